''' <summary>
''' Edits four shared values, Q, LK, XK and KA, for the form fBasic. On load, each positive value is
''' copied into its input field. On confirm, the fields are parsed back into the shared values,
''' fBasic's labels are rewritten and its four result labels cleared, fBerechnung is closed,
''' ButtonBerechnung runs, and the form closes. Cancel closes the form without changing anything.
''' </summary>
Public Class frmKabel
    Private Sub frmKabel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fKabel.MdiParent = MDIFormular
        ' Places this form to the right of fBasic, with their top edges aligned.
        fKabel.Left = fBasic.Left + fBasic.Width
        fKabel.Top = fBasic.Top

        ' A value of zero or below is not shown, so its field keeps its designer default.
        If Q > 0 Then
            numQ.Text = Q.ToString
        End If
        If LK > 0 Then
            numLK.Text = LK.ToString
        End If
        If XK > 0 Then
            numXK.Text = XK.ToString
        End If
        If KA > 0 Then
            numKA.Text = KA.ToString
        End If
    End Sub

    Private Sub btnEingabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEingabe.Click
        ' CDbl throws on empty or non-numeric text. The fields are read in order, so a throw
        ' leaves any earlier values already updated.
        Q = CDbl(numQ.Text)
        LK = CDbl(numLK.Text)
        XK = CDbl(numXK.Text)
        KA = CDbl(numKA.Text)

        fBasic.lblQ.Text = "A = " & Q.ToString & " mm²"
        fBasic.lblLK.Text = "L = " & LK.ToString & " m"
        fBasic.lblXK.Text = "Xk' = " & XK.ToString & " Ohm/km"
        fBasic.lblKA.Text = "kappa = " & KA.ToString
        ' The results from the earlier values are cleared and fBerechnung is closed before
        ' ButtonBerechnung runs.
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
