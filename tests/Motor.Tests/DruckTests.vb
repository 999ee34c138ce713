Imports System.Reflection
Imports Motor

Public Class DruckTests
    <Fact>
    Public Sub Drucken_der_Uebersicht_zeigt_das_erfasste_Fenster_in_der_Vorschau()
        ImProgramm(Sub()
            Starten()
            Dim b As frmBasic = clsDaten.fBasic
            Dim seiten As Integer = 0
            AddHandler b.PrintDocument1.PrintPage, Sub() seiten += 1
            Dim titel = Schliessend(Sub() b.btnPrint.PerformClick(), Function(f) seiten > 0)
            Assert.Single(titel)
            Assert.True(seiten > 0)
            ' The capture holds the window: the topology picture where the window shows it.
            Dim bild As Bitmap = GetType(frmBasic).GetField("memoryImage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b)
            Dim punkt As New Point(b.PictureBox1.Left + 5, b.PictureBox1.Bottom - 60)
            Assert.Equal(CType(b.PictureBox1.Image, Bitmap).GetPixel(5, b.PictureBox1.Height - 60).ToArgb(), bild.GetPixel(punkt.X, punkt.Y).ToArgb())
        End Sub)
    End Sub

    <Fact>
    Public Sub Drucken_des_Diagramms_zeigt_die_Vorschau()
        ImProgramm(Sub()
            Starten()
            AlleEingeben()
            clsDaten.fBasic.btnBerechnung.PerformClick()
            Dim chart = clsDaten.fBerechnung.Chart1
            Dim seiten As Integer = 0
            AddHandler chart.PrintDocument.PrintPage, Sub() seiten += 1
            Dim titel = Schliessend(Sub() clsDaten.fBerechnung.btnPrint.PerformClick(), Function(f) seiten > 0)
            Assert.Single(titel)
            Assert.True(seiten > 0)
        End Sub)
    End Sub
End Class
