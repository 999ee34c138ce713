Imports Motor

Public Class StartTests
    <Fact>
    Public Sub Start_zeigt_Uebersicht_und_die_fuenf_Eingabefenster()
        ImProgramm(Sub()
            Dim mdi As MDIFormular = Starten()
            Assert.True(mdi.IsMdiContainer)
            Assert.Same(mdi, clsDaten.fBasic.MdiParent)
            Dim titel = mdi.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Text).ToList()
            For Each t In {"Motorhochlauf", "Netz", "Transformator", "Vorbelastung", "Motorkabel", "Motor"}
                Assert.Contains(t, titel)
            Next
            Assert.Equal(clsDaten.fBasic.Right, clsDaten.fNetz.Left)
            Assert.False(clsDaten.fBasic.btnBerechnung.Enabled)
            Assert.False(clsDaten.fBasic.GroupBox1.Visible)
        End Sub)
    End Sub
End Class
