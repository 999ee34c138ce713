Imports Motor

Public Class BerechnungTests
    ''' <summary>Confirms the five windows, the cable with laenge metres, and clicks Berechnen;
    ''' returns the titles of the notices that the calculation showed.</summary>
    Private Function Berechnen(ByVal laenge As String) As List(Of String)
        Starten()
        clsDaten.fKabel.numLK.Text = laenge
        AlleEingeben()
        Return Schliessend(Sub() clsDaten.fBasic.btnBerechnung.PerformClick())
    End Function

    <Fact>
    Public Sub Berechnen_zeigt_Ergebnisse_und_vier_Kurven_neben_der_Uebersicht()
        ImProgramm(Sub()
            Assert.Empty(Berechnen("190"))
            Dim f As frmBerechnung = clsDaten.fBerechnung
            Assert.True(f.Visible)
            Assert.Equal("Motorhochlaufkennlinien", f.Text)
            Assert.Equal(clsDaten.fBasic.Right, f.Left)
            Assert.Equal("Spannung t=0 = 503,74 V", clsDaten.fBasic.lblUSV.Text)
            Assert.Equal("Spannung t=0 = 464,57 V", clsDaten.fBasic.lblUMV.Text)
            Assert.Equal("Spannung t>tH = 512,87 V", clsDaten.fBasic.lblUPV.Text)
            Assert.Equal("Hochlaufzeit tH = 7,09 s", clsDaten.fBasic.lblTH.Text)
            Assert.Equal(10.0, clsDaten.ZT)
            Assert.Equal({"Hochlaufstrom", "Therm. wirksamer Mittelwert des Hochlaufstromes", "Klemmenspannung", "Drehzahl"},
                         f.Chart1.Series.Select(Function(s) s.Name))
            For Each s In f.Chart1.Series
                Assert.Equal(175, s.Points.Count)
                Assert.Equal(0.06, s.Points(0).X, 9)
                Assert.Equal(10.5, s.Points(174).X, 9)
            Next
            ' At the start the current is nearly the starting current Ia/In, at the end the load current Ib/In.
            Assert.Equal(6.5, f.Chart1.Series(0).Points(0).Y, 1)
            Assert.Equal(0.8, f.Chart1.Series(0).Points(174).Y, 9)
            ' The thermal mean is the root mean square of the plotted current, also past the run-up.
            Dim strom = f.Chart1.Series(0).Points
            Assert.Equal(Math.Sqrt(strom.Sum(Function(p) 0.06 * p.Y ^ 2) / strom(174).X), f.Chart1.Series(1).Points(174).Y, 9)
        End Sub)
    End Sub

    <Fact>
    Public Sub Zu_langes_Kabel_zeigt_den_Hinweis_einmal()
        ImProgramm(Sub()
            Assert.Equal({"Hinweis!"}, Berechnen("2000"))
            Assert.Equal("Hochlaufzeit tH = 6,21 s", clsDaten.fBasic.lblTH.Text)
            Assert.Equal(10.0, clsDaten.ZT)
        End Sub)
    End Sub

    <Fact>
    Public Sub Laengere_Hochlaufzeit_waehlt_die_naechste_Zeiteinheit()
        ImProgramm(Sub()
            Assert.Empty(Berechnen("1000"))
            Assert.Equal("Hochlaufzeit tH = 14,22 s", clsDaten.fBasic.lblTH.Text)
            Assert.Equal(20.0, clsDaten.ZT)
            Assert.Equal(20.4, clsDaten.fBerechnung.Chart1.Series(0).Points.Last().X, 6)

            ' A run-up time between 39 and 40 s still takes the 40 s unit.
            Klicken(clsDaten.fBasic.btnKabel)
            clsDaten.fKabel.numLK.Text = "190"
            clsDaten.fKabel.btnEingabe.PerformClick()
            Klicken(clsDaten.fBasic.picMotor)
            clsDaten.fMotor.numIAM.Text = "57,3"
            clsDaten.fMotor.btnEingabe.PerformClick()
            clsDaten.fBasic.btnBerechnung.PerformClick()
            Assert.InRange(clsDaten.TH, 39.0, 40.0)
            Assert.Equal(40.0, clsDaten.ZT)

            ' A run-up time above 60 s takes the 60 s unit.
            Klicken(clsDaten.fBasic.picMotor)
            clsDaten.fMotor.numIAM.Text = "100"
            clsDaten.fMotor.btnEingabe.PerformClick()
            clsDaten.fBasic.btnBerechnung.PerformClick()
            Assert.True(clsDaten.TH > 60)
            Assert.Equal(60.0, clsDaten.ZT)
        End Sub)
    End Sub
End Class
