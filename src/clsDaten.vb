''' <summary>
''' Holds the open windows and the values that the input windows store and frmBerechnung reads.
''' </summary>
Module clsDaten
    ' Created up front: every Eingabe closes fBerechnung before any calculation ran.
    Public fBasic As New frmBasic
    Public fNetz As New frmNetz
    Public fTrafo As New frmTrafo
    Public fVorbelastung As New frmVorbelastung
    Public fKabel As New frmKabel
    Public fMotor As New frmMotor
    Public fBerechnung As New frmBerechnung

    'Netz
    Public SK, RX As Double
    'Transformator
    Public SNT, UK, PV, U As Double
    'Vorbelastung
    Public SB, COSPHB As Double
    'Motorkabel
    Public Q, LK, XK, KA As Double
    'Motor
    Public PM, NN, ETA, COSPH, IA, IB, IM, IAM, MA, MK, MW As Double
    'Ergebnisse der Berechnung
    Public USV, UMV, TH, ZT As Double

    ''' <summary>
    ''' Berechnen is enabled only when every stored input is above zero, since the calculation
    ''' divides by them; IB may be 0.
    ''' </summary>
    Public Sub ButtonBerechnung()
        fBasic.btnBerechnung.Enabled = SK > 0 And RX > 0 And SNT > 0 And UK > 0 And PV > 0 And U > 0 _
            And SB > 0 And COSPHB > 0 And Q > 0 And LK > 0 And XK > 0 And KA > 0 _
            And PM > 0 And NN > 0 And ETA > 0 And COSPH > 0 And IA > 0 _
            And IM > 0 And IAM > 0 And MA > 0 And MK > 0 And MW > 0
    End Sub
End Module
