''' <summary>
''' Edits four values kept in shared clsDaten fields. On load it sits to the right of fBasic and
''' prefills only stored values above zero; confirming parses the inputs, writes them back,
''' refreshes fBasic's labels, clears its result labels, closes fBerechnung and calls
''' ButtonBerechnung.
''' </summary>
Public Class frmTrafo

  Private Sub frmTrafo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    clsDaten.fTrafo.MdiParent = MDIFormular
    clsDaten.fTrafo.Left = clsDaten.fBasic.Left + clsDaten.fBasic.Width
    clsDaten.fTrafo.Top = clsDaten.fBasic.Top

    ' A zero or negative stored value keeps the field's designer text.
    If clsDaten.SNT > 0 Then numSNT.Text = clsDaten.SNT.ToString()
    If clsDaten.UK > 0 Then numUK.Text = clsDaten.UK.ToString()
    If clsDaten.PV > 0 Then numPV.Text = clsDaten.PV.ToString()
    If clsDaten.U > 0 Then numU.Text = clsDaten.U.ToString()

  End Sub

  Private Sub btnEingabe_Click(sender As System.Object, e As System.EventArgs) Handles btnEingabe.Click

    ' Übernahme der Daten:

    clsDaten.SNT = CDbl(numSNT.Text)
    ' CDbl throws on empty or non-numeric text, leaving SNT already assigned and skipping every
    ' later step.
    clsDaten.PV = CDbl(numPV.Text)
    clsDaten.UK = CDbl(numUK.Text)
    clsDaten.U = CDbl(numU.Text)

    ' Anzeige der eingegebenen Daten in fBasic.lblSNT usw.:
    clsDaten.fBasic.lblSNT.Text = "Sr = " & clsDaten.SNT.ToString() & " kVA"
    clsDaten.fBasic.lblUK.Text = "uk = " & clsDaten.UK.ToString() & " %"
    clsDaten.fBasic.lblPV.Text = "Pk = " & clsDaten.PV.ToString() & " kW"
    clsDaten.fBasic.lblU.Text = "Uus = " & clsDaten.U.ToString() & " V"

    ' Texte löschen:
    clsDaten.fBasic.lblUSV.Text = Nothing
    clsDaten.fBasic.lblUMV.Text = Nothing
    clsDaten.fBasic.lblUPV.Text = Nothing
    clsDaten.fBasic.lblTH.Text = Nothing

    ' Fenster schließen
    clsDaten.fBerechnung.Close()

    ' Runs after the new values are stored.
    clsDaten.ButtonBerechnung()

    Me.Close()

  End Sub

  Private Sub btnAbbruch_Click(sender As System.Object, e As System.EventArgs) Handles btnAbbruch.Click

    ' Cancelling writes nothing back to clsDaten.
    Me.Close()

  End Sub
End Class
