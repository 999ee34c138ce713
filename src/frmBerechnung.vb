Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmBerechnung
    Dim C1(), D1(), F1(), G1(), H1(), E1() As Double       'Dimensionieren der Dynamischen Arrays
    Dim L1(), U1(), N1() As Double
    Dim i, Y11, K1, UST, UM As Double
    Dim n As Integer

    Private Sub frmBerechnung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clsDaten.fBerechnung.MdiParent = MDIFormular
        clsDaten.fBerechnung.Left = clsDaten.fBasic.Left + clsDaten.fBasic.Width
        clsDaten.fBerechnung.Top = clsDaten.fBasic.Top
        Berechnung()
    End Sub
    Private Sub Berechnung()
        'Berechnung hier
        'Hilfsgrößen
        Dim UAZ, Y0, F0, B, Y, C, H, G, L, K, M As Double
        Dim TP, TPB As Double
        Dim J As Double
        Dim T0 As Double
        Dim URel, UT, UNA, UFT, UFG As Double

        UAZ = clsDaten.MA / clsDaten.IA                 'Spannung im Augenblick des Schaltens UAZ = Ua/Un
        ' UAZ must not exceed 1, and the same holds for the cosines below. Otherwise Math.Sqrt
        ' returns NaN and every later value carries it.
        TP = Math.Sqrt(1 - (UAZ * UAZ))                 'Phasenwinkel
        TPB = Math.Sqrt(1 - (clsDaten.COSPHB * clsDaten.COSPHB))
        K = Math.Sqrt(1 - (clsDaten.COSPH * clsDaten.COSPH))

        'Ersatzwiderstand: Y0 Scheinwiderstand

        Y0 = 1000 / (clsDaten.KA * clsDaten.Q)
        B = clsDaten.SB * clsDaten.SNT
        ' Y and C split 0.0011/SK by the ratio RX so that Y² + C² = (0.0011/SK)². With RX = 1 both
        ' are 0.0011/(SK·√2).
        Y = 0.0011 / (clsDaten.SK * Math.Sqrt((clsDaten.RX ^ -2) + 1))
        C = 0.0011 / (clsDaten.SK * Math.Sqrt((clsDaten.RX ^ 2) + 1))
        H = clsDaten.PV / (clsDaten.SNT * clsDaten.SNT)
        ' UK/100 must be at least PV/SNT, otherwise the root is NaN.
        G = Math.Sqrt((clsDaten.UK / 100) ^ 2 - (clsDaten.PV / clsDaten.SNT) ^ 2) / clsDaten.SNT
        'Bestimmung der Motorklemmenspannung
        M = clsDaten.IA
        ' The loop runs exactly twice. The second pass repeats the voltage-drop estimate with M
        ' scaled by the relative terminal voltage UM from the first pass.
        n = 1
        Do
            'Erste Schätzung der Motorklemmenspannung
            M = M

            J = 1.05 * M * clsDaten.PM / (clsDaten.ETA * clsDaten.COSPH)

            'Kabelersatzwiderstand
            K = ((J * UAZ + B * clsDaten.COSPHB) * (Y + H) + (J * TP + B * TPB) * (C + G)) * 100
            K = K * 100
            ' Multiplying by 100, adding 0.5 and flooring rounds to two decimals, so 3.456 becomes
            ' 3.46.
            K = Int(K + 0.5)
            K = K / 100

            'Spannungsfall im Kabelwiderstand
            L = K * clsDaten.U / 100
            L = L * 100
            L = Int(L + 0.5)
            L = L / 100

            'Relative Klemmenspannung
            URel = 100 - K

            'Spannung an der Motorklemme Zeile 16
            clsDaten.USV = clsDaten.U - L


            'Überprüfung auf zulässigen Spannungsabstieg
            UT = J * clsDaten.LK * 100
            UT = UT * (UAZ * Y0 + TP * clsDaten.XK) / (clsDaten.U * clsDaten.U)

            'Spannungsfall des transienten Spannungsabstiegs
            If UT >= 50 Then
                ' Being inside the loop, this notice can appear once per pass. The check uses UT
                ' before it is rounded.
                MsgBox("Der transiente Spannungsabstieg ist zu groß," & _
                 vbLf & "eventuell einen größeren Kabelquerschnitt wählen!", 0, "Hinweis!")
            End If

            UT = UT * 100
            UT = Int(UT + 0.5)
            UT = UT / 100

            'Spannung nach dem Spannungsabstieg
            UNA = K + UT

            'Spannungsfall zu Beginn des transienten Spannungsabstiegs
            UFT = UT * clsDaten.U / 100
            UFT = UFT * 100
            UFT = Int(UFT + 0.5)
            UFT = UFT / 100

            'Gesamter Spannungsfall
            UFG = L + UFT

            'Spannung an der Motorklemme zu Beginn des transienten Spannungsabstiegs
            clsDaten.UMV = clsDaten.U - L - UFT

            'Relative Klemmenspannung zu Beginn des transienten Spannungsabstiegs
            UM = 100 - K - UT
            M = M * UM / 100
            n = n + 1
        Loop While n <= 2
        'Ermittlung der Hochlaufzeit
        'Anlaufbeschleunigungsmoment
        'Stoß- unmd Widerstandmoment aller umlaufenden Massem
        J = 2 * (clsDaten.IM + clsDaten.IAM) * clsDaten.NN ^ 2
        ' K must be positive for a positive start-up time. At zero, the Double division gives
        ' Infinity.
        K = (clsDaten.MA + clsDaten.MK) * (UM / 100) ^ 2 - 2 * clsDaten.MW

        clsDaten.TH = J / (91250 * clsDaten.PM * K)
        'Zeiteinheit für die Kennlinienberechnung
        If clsDaten.TH <= 4 Then
            clsDaten.ZT = 5
        End If
        If clsDaten.TH > 4 And clsDaten.TH <= 9 Then
            clsDaten.ZT = 10
        End If
        If clsDaten.TH > 9 And clsDaten.TH <= 19 Then
            clsDaten.ZT = 20
        End If
        If clsDaten.TH > 19 And clsDaten.TH <= 40 Then
            clsDaten.ZT = 40
        End If
        If clsDaten.TH > 40 Then
            clsDaten.ZT = 60
        End If

        'Erholungsfaktor des Widerstandes
        Y0 = 12 * Math.Sqrt(Math.Sqrt((clsDaten.IM + clsDaten.IAM) * clsDaten.TH * clsDaten.MK * clsDaten.PM / (clsDaten.NN ^ 2 * clsDaten.IM ^ 2))) + 2
        F0 = clsDaten.TH * (1 / (1 + (1 / Y0))) ^ 2
        ' L is the time at which D1 = Exp(-C1) falls to 0.01/IA, since (L/F0)^Y0 equals
        ' -Log(0.01/IA). IA must exceed 0.01 or the inner Log gives NaN.
        L = F0 * Math.Exp(Math.Log(-Math.Log(0.01 / clsDaten.IA)) / Y0)
        G = 1000 * clsDaten.LK * clsDaten.PM / (clsDaten.KA * clsDaten.Q * clsDaten.U * clsDaten.U)

        'Relative Klemmenspannung zu Beginn des Hochlaufes
        UST = 1 - G

        'Prozentsatz,zul Erhaltung einer relativen Klemmenspannung
        M = UST * 100
        M = M * 100
        M = Int(M + 0.5)
        M = M / 100

        'Spannung an der Motorklemme zu Beginn des HochlaufvorgangsZeile29
        G = clsDaten.U * M / 100
        G = G * 100
        G = Int(G + 0.5)
        G = G / 100

        'Prozentsatz ve Spannungslfalls  zu Beginn des Hochlaufes Zeile30
        J = 100 - M
        J = J * 100
        J = Int(J + 0.5)
        J = J / 100

        ' ZT sets the time step Y11 and the plot end T0. For ZT = 10 the curves are sampled every
        ' 0.06 s up to about 10.5 s.
        Select Case clsDaten.ZT
            Case Is = 5
                Y11 = 3 / 100
                T0 = 5
            Case Is = 10
                Y11 = 6 / 100
                T0 = 10
            Case Is = 20
                Y11 = 10 / 100
                T0 = 20
            Case Is = 40
                Y11 = 20 / 100
                T0 = 40
            Case Is = 60
                Y11 = 30 / 100
                T0 = 60
        End Select

        ' K1, i and n are fields, so they are reset here; otherwise a second calculation would
        ' keep adding to the previous sum and index.
        K1 = 0
        i = 0
        n = 0

        '##########################################
        '' Das Diagramm einstellen

        With Chart1
            ' Clearing first removes the designer's default legend, area and "Series1", and keeps
            ' repeated calculations from adding duplicates.
            .Legends.Clear()
            .Legends.Add("Legend1")
            .Legends.Item("Legend1").Title = "Legende:"
            .Legends.Item("Legend1").ForeColor = Color.Black    'Farbe der Legende
            .Legends.Item("Legend1").Font = New Font("Arial", 10, FontStyle.Regular)
            .Legends.Item("Legend1").TitleSeparator = LegendSeparatorStyle.DoubleLine
            .Legends.Item("Legend1").Docking = Docking.Bottom
            .Legends.Item("Legend1").Alignment = StringAlignment.Center

            '' Eigenschaften der Achsen einstellen
            .ChartAreas.Clear()
            .ChartAreas.Add("ChartArea1")

            .ChartAreas("ChartArea1").AxisX.Title = "t/Sekunden"
            .ChartAreas("ChartArea1").AxisY.Title = "Ia/In"

            .ChartAreas("ChartArea1").AxisX.TitleFont = New Font("Arial", 10, FontStyle.Bold)
            .ChartAreas("ChartArea1").AxisY.TitleFont = New Font("Arial", 10, FontStyle.Bold)

            .ChartAreas("ChartArea1").AxisX.TitleForeColor = Color.Black
            .ChartAreas("ChartArea1").AxisY.TitleForeColor = Color.Black

            ' 4 Linien der Grafik einstellen
            .Series.Clear()
            .Series.Add("Hochlaufstrom")
            .Series("Hochlaufstrom").ChartType = SeriesChartType.Spline
            .Series("Hochlaufstrom").Color = Color.Red
            .Series("Hochlaufstrom").BorderWidth = 3

            .Series.Add("Therm. wirksamer Mittelwert des Hochlaufstromes")
            .Series("Therm. wirksamer Mittelwert des Hochlaufstromes").ChartType = SeriesChartType.Spline
            .Series("Therm. wirksamer Mittelwert des Hochlaufstromes").Color = Color.DarkRed
            .Series("Therm. wirksamer Mittelwert des Hochlaufstromes").BorderWidth = 3


            .Series.Add("Klemmenspannung")
            .Series("Klemmenspannung").ChartType = SeriesChartType.Spline
            .Series("Klemmenspannung").Color = Color.Blue
            .Series("Klemmenspannung").BorderWidth = 3


            .Series.Add("Drehzahl")
            .Series("Drehzahl").ChartType = SeriesChartType.Spline
            .Series("Drehzahl").Color = Color.Green
            .Series("Drehzahl").BorderWidth = 3

        End With

        '#######################################################

        For i = Y11 To T0 + 0.5 Step Y11

            'Die Arrays immer dynamisch neu dimensionieren, so wie sie gebraucht werden
            ReDim C1(n)
            ' ReDim without Preserve gives fresh zeroed arrays each step, so only index n holds
            ' this step's values.
            ReDim D1(n)
            ReDim F1(n)
            ReDim G1(n)
            ReDim H1(n)
            ReDim E1(n)
            ReDim L1(n)
            ReDim U1(n)
            ReDim N1(n)

            'Zeile 36
            C1(n) = (i / F0) ^ Y0 'Intregrale des Erholungsfaktors
            If i >= L Then             'siehe Kapitel 12.6 
                Kurven_t_groesser_tH()
            End If
            'Zeile 37
            D1(n) = Math.Exp(-C1(n)) 'Erholungsfunktion des Widerstandes

            'Wenn D1 kleiner gleich 1e-26 dann ist
            If D1(n) <= (1E-26) And i < L Then    'Größere Werte als 1e-26 führen zum Overflow beim Ausführen
                Kurven_t_groesser_tH()
            End If

            ' This branch runs last, so when both branches fire in one step its values are the
            ' ones plotted.
            If i < L Then               'Formeln siehe Kapitel
                Kurven_t_kleiner_tH()
            End If

            Chart1.Series("Hochlaufstrom").Points.AddXY(i, E1(n))
            Chart1.Series("Therm. wirksamer Mittelwert des Hochlaufstromes").Points.AddXY(i, L1(n))
            Chart1.Series("Klemmenspannung").Points.AddXY(i, U1(n))
            Chart1.Series("Drehzahl").Points.AddXY(i, N1(n))

            n = n + 1
        Next

        'Die labels ausgeben incl der Berechneten Werte
        clsDaten.fBasic.lblUSV.Text = "Spannung t=0 = " & FormatNumber(clsDaten.USV.ToString, 2) & " V"
        clsDaten.fBasic.lblUMV.Text = "Spannung t=0 = " & FormatNumber(clsDaten.UMV.ToString, 2) & " V"
        clsDaten.fBasic.lblUPV.Text = "Spannung t>tH = " & FormatNumber(G.ToString, 2) & " V"
        clsDaten.fBasic.lblTH.Text = "Hochlaufzeit tH = " & FormatNumber(clsDaten.TH.ToString, 2) & " s"
        '' + FormatNumber(....,2) ist die Auszugebende zahl *100/100 An fester der 2 Stelle

    End Sub
    Private Sub Kurven_t_kleiner_tH()

        'Stromwert
        E1(n) = 0.05 * clsDaten.IA * Math.Exp(-(i / (-clsDaten.TH / Math.Log(0.02 * clsDaten.IA)))) + (0.95 * clsDaten.IA - clsDaten.IB) * D1(n) _
                    + clsDaten.IB

        Kurven_Dummy()

        'Spannungswert zur Anzeige auf dem Diagramm als Kurve
        U1(n) = 20 * UM / 100 - 13 + 20 * (UST - UM / 100) * (1 - (D1(n) ^ 6))

        'Drehzahlwert
        N1(n) = 1 + (i / clsDaten.TH - D1(n))

    End Sub
    Private Sub Kurven_t_groesser_tH()  'Gleiches im Falle groesser entsprechend einfacher 
        ' i starts at Y11, which every ZT case sets above zero, so i / i is 1.
        E1(n) = clsDaten.IB * (i / i)
        Kurven_Dummy()
        U1(n) = (20 * UST - 13) * (i / i)
        N1(n) = 1 + (i / i)


    End Sub

    ''' <summary>
    ''' L1 is the thermal RMS current: the running sum K1 of step times current squared, divided by
    ''' the elapsed time i. With E1 = 2 and Y11 = 0.06, ten steps give K1 = 2.4, i = 0.6 and L1 = 2.
    ''' </summary>
    Private Sub Kurven_Dummy()
        'Hilfsreihe zur Berechnung des Effektivwertes des Netzstromes Zeile 38 & 39
        F1(n) = i
        G1(n) = 0#
        G1(n) = G1(n) + F1(n)

        'Zeilen 41 & 42
        H1(n) = (Y11 * E1(n) ^ 2)
        K1 = K1 + H1(n)

        'Zeile 43
        L1(n) = Math.Sqrt(K1 / G1(n))
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Chart1.Printing.PrintPreview()
        ' Für mich Besser weil das Ausdrucken direkt nicht in dem formatierten
        ' Zustand das Diagramm ausgibt wie auf dem Bildschirm
    End Sub
End Class
