''' <summary>
''' Reads SK and RX from the two input fields into shared variables, shows them on fBasic's labels,
''' blanks four other fBasic labels, then closes fBerechnung and calls ButtonBerechnung before
''' closing itself.
''' </summary>
Public Class frmNetz

    Private Sub frmNetz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fNetz.MdiParent = MDIFormular
        ' Places this form directly to the right of fBasic, with their top edges aligned.
        fNetz.Left = fBasic.Left + fBasic.Width
        fNetz.Top = fBasic.Top

        ' Prefills only positive stored values; a zero or negative value leaves the field's
        ' default text.
        If SK > 0 Then numSK.Text = SK.ToString
        If RX > 0 Then numRX.Text = RX.ToString
    End Sub

    Private Sub btnEingabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEingabe.Click
        SK = CDbl(numSK.Text)
        RX = CDbl(numRX.Text)

        fBasic.lblSK.Text = "Sk" & Chr(34) & " = " & SK.ToString & " MVA"
        fBasic.lblRX.Text = "R/X = " & RX.ToString

        fBasic.lblUSV.Text = Nothing
        fBasic.lblUMV.Text = Nothing
        fBasic.lblUPV.Text = Nothing
        fBasic.lblTH.Text = Nothing

        fBerechnung.Close()
        ButtonBerechnung()
        Me.Close()
    End Sub

    Private Sub btnAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbruch.Click
        Me.Close()
    End Sub
End Class
