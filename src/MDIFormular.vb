Public Class MDIFormular
    Private Sub MDIFormular_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmBasic_Load opens the five input windows. As there, MdiParent is set before Show.
        clsDaten.fBasic.MdiParent = Me
        clsDaten.fBasic.Show()
    End Sub
End Class
