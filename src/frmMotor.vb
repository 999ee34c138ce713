' Edits the motor values PM, NN, ETA and the others, and shows them as labels on fBasic. On load
' the form docks right of fBasic inside the MDI parent and fills only fields whose stored value is
' above zero. The Eingabe button stores every field, refreshes fBasic's labels, clears the timing
' labels, closes fBerechnung and calls ButtonBerechnung before closing itself.
Imports Motor.clsDaten

Public Class frmMotor

#Region " Form Anzeigen "

    Private Sub frmMotor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form anzeigen:
        fMotor.MdiParent = MDIFormular
        fMotor.Left = fBasic.Left + fBasic.Width
        fMotor.Top = fBasic.Top

        ' Eingabe anzeigen:

        If PM > 0 Then numPM.Text = PM.ToString
        ' A stored value of zero or below counts as not yet entered and leaves its field
        ' untouched, as for PM above.
        If NN > 0 Then numN.Text = NN.ToString
        If ETA > 0 Then numETA.Text = ETA.ToString
        If COSPH > 0 Then numCOSPH.Text = COSPH.ToString
        If IA > 0 Then numIA.Text = IA.ToString
        If IB > 0 Then numIB.Text = IB.ToString
        If IM > 0 Then numIM.Text = IM.ToString
        If IAM > 0 Then numIAM.Text = IAM.ToString
        If MA > 0 Then numMA.Text = MA.ToString
        If MK > 0 Then numMK.Text = MK.ToString
        If MW > 0 Then numMW.Text = MW.ToString

    End Sub

#End Region

    Private Sub btnEingabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEingabe.Click

        ' Werte prüfen und speichern:
        If (SNT > 0) And (numPM.NumValue > (0.3 * SNT)) Then
            ' With SNT positive, a PM above 0.3 × SNT is rejected and PM keeps its earlier value;
            ' e.g. SNT = 100 rejects 31 but accepts 30. If SNT is zero, any PM is taken.
            Dim Warndlg As String
            Warndlg = "Zu hohe Motornennleistung für Direktanlauf," & Chr(13) & "bitte eine andere Anschlussvariante wählen!"
            MessageBox.Show(Warndlg, "Warnung", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            PM = numPM.NumValue
            fBasic.lblPM.Text = "PM = " + PM.ToString + " kW"
        End If
        ' The group box is shown even after a rejected entry if PM kept an earlier positive value.
        If PM > 0 Then fBasic.GroupBox1.Visible = True

        ' Unlike PM, these values are stored without any check.
        NN = numN.NumValue
        ETA = numETA.NumValue
        COSPH = numCOSPH.NumValue
        IA = numIA.NumValue
        IB = numIB.NumValue
        IM = numIM.NumValue
        IAM = numIAM.NumValue
        MA = numMA.NumValue
        MK = numMK.NumValue
        MW = numMW.NumValue

        ' Werte anzeigen:
        fBasic.lblN.Text = "n = " + NN.ToString + " min-1"
        fBasic.lblETA.Text = "eta = " + ETA.ToString
        fBasic.lblCOSPH.Text = "cos phi = " + COSPH.ToString
        fBasic.lblIA.Text = "Ia/In = " + IA.ToString
        fBasic.lblIB.Text = "Ib/In = " + IB.ToString
        fBasic.lblIM.Text = "Im = " + IM.ToString + " kgm²"
        fBasic.lblIAM.Text = "Iam = " + IAM.ToString + " kgm²"
        fBasic.lblMA.Text = "Ma/Mn = " + MA.ToString
        fBasic.lblMK.Text = "Mk/Mn = " + MK.ToString
        fBasic.lblMW.Text = "Mw/Mn = " + MW.ToString

        ' Start-, Umschaltverzögerungs-, Umschaltpausenzeit und diverse Hinweise löschen:
        fBasic.lblUSV.Text = vbNullString
        fBasic.lblUMV.Text = vbNullString
        fBasic.lblUPV.Text = vbNullString
        fBasic.lblTH.Text = vbNullString

        ' Formulare schließen:
        fBerechnung.Close()
        ButtonBerechnung()
        Me.Close()
    End Sub

    Private Sub btnAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbruch.Click
        ' Nothing is stored, so the values and fBasic's labels stay as they were.
        Me.Close()
    End Sub


End Class
