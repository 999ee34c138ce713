' Dialog that edits the network preload ratio SB and its power factor COSPHB, which are shared
' globals shown on fBasic. Loading pre-fills both fields, and confirming writes them back and
' clears fBasic's earlier results.
Option Explicit On

Public Class frmVorbelastung

    Private Sub frmVorbelastung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fVorbelastung.MdiParent = MDIFormular
        ' Docks the dialog against fBasic's right edge.
        fVorbelastung.Left = fBasic.Left + fBasic.Width
        fVorbelastung.Top = fBasic.Top
        ' Only positive values are pre-filled, so a zero leaves the field's designer default.
        If SB > 0 Then numSB.Text = SB.ToString
        If COSPHB > 0 Then numCOSPHB.Text = COSPHB.ToString
    End Sub

    Private Sub btnEingabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEingabe.Click
        Dim sTMP As String
        ' A ratio of 0.8 triggers the warning and resets SB to 0, while exactly 0.75 is still
        ' accepted.
        If CDbl(numSB.Text) > 0.75 Then
            sTMP = "Zu hohe Vorbelastung des Netzes, es  wird" + Chr(13) + "eine andere Anschlussvariante empfolen!"
            MessageBox.Show(sTMP, "Warnung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            SB = 0
            fBasic.lblSB.Text = Nothing
        Else
            SB = CDbl(numSB.Text)
            fBasic.lblSB.Text = "Sb/SnT = " + SB.ToString
        End If

        ' Stored even when the ratio was rejected.
        COSPHB = CDbl(numCOSPHB.Text)
        fBasic.lblCOSPHB.Text = "cos phi = " + COSPHB.ToString
        ' These labels are blanked because they no longer match the new inputs.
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
