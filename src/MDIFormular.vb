Public Class MDIFormular
    Private Sub MDIFormular_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmBasic_Load opens the five input windows. As there, MdiParent is set before Show.
        clsDaten.fBasic.MdiParent = Me
        clsDaten.fBasic.Show()
        ' Mono stacks the overview's labels under the topology picture; after Show, this lifts them.
        For Each c As Control In clsDaten.fBasic.Controls
            If TypeOf c Is Label Then c.BringToFront()
        Next
    End Sub
End Class
