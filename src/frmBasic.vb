' Acts as a launcher for the Netz, Trafo, Vorbelastung, Kabel, Motor and Berechnung windows, and
' can print a picture of itself. Each launcher handler reuses the window stored in clsDaten,
' creates a new one if it is missing or disposed, attaches it to the MDI parent and shows it.
' Loading this form opens five of those windows in turn and then calls clsDaten.ButtonBerechnung.
' Printing first copies the window's pixels into memoryImage, which the PrintPage handler then
' draws, so a capture must happen before any page is rendered.
Imports System.Drawing.Printing

Public Class frmBasic
  Private Sub frmBasic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    clsDaten.fBasic.MdiParent = My.Forms.MDIFormular
    GroupBox1.Visible = False
    ' The click handlers ignore sender and e, so calling them with Nothing opens each window
    ' exactly as a click would; the call order is the order the windows appear.
    picNetz_Click(Nothing, Nothing)
    picTrafo_Click(Nothing, Nothing)
    picVorbelastung_Click(Nothing, Nothing)
    btnKabel_Click(Nothing, Nothing)
    picMotor_Click(Nothing, Nothing)
    clsDaten.ButtonBerechnung()
  End Sub

  Private Sub picNetz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNetz.Click
    ' A closed form is disposed and cannot be shown again, so a new instance replaces it. Mono
    ' cannot close a form whose MdiParent was first set in its Load, so it is set before Show.
    If clsDaten.fNetz Is Nothing OrElse clsDaten.fNetz.IsDisposed Then clsDaten.fNetz = New frmNetz
    clsDaten.fNetz.MdiParent = My.Forms.MDIFormular
    clsDaten.fNetz.Show()
  End Sub

  Private Sub picTrafo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTrafo.Click
    ' Same reuse-or-recreate rule as picNetz_Click, so repeated clicks bring back one instance
    ' instead of stacking copies.
    If clsDaten.fTrafo Is Nothing OrElse clsDaten.fTrafo.IsDisposed Then clsDaten.fTrafo = New frmTrafo
    clsDaten.fTrafo.MdiParent = My.Forms.MDIFormular
    clsDaten.fTrafo.Show()
  End Sub

  Private Sub picVorbelastung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVorbelastung.Click
    If clsDaten.fVorbelastung Is Nothing OrElse clsDaten.fVorbelastung.IsDisposed Then clsDaten.fVorbelastung = New frmVorbelastung
    clsDaten.fVorbelastung.MdiParent = My.Forms.MDIFormular
    clsDaten.fVorbelastung.Show()
  End Sub

  Private Sub btnKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKabel.Click
    If clsDaten.fKabel Is Nothing OrElse clsDaten.fKabel.IsDisposed Then clsDaten.fKabel = New frmKabel
    clsDaten.fKabel.MdiParent = My.Forms.MDIFormular
    clsDaten.fKabel.Show()
  End Sub

  Private Sub picMotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMotor.Click
    If clsDaten.fMotor Is Nothing OrElse clsDaten.fMotor.IsDisposed Then clsDaten.fMotor = New frmMotor
    clsDaten.fMotor.MdiParent = My.Forms.MDIFormular
    clsDaten.fMotor.Show()
  End Sub

  Private Sub btnBerechnung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBerechnung.Click
    If clsDaten.fBerechnung Is Nothing OrElse clsDaten.fBerechnung.IsDisposed Then clsDaten.fBerechnung = New frmBerechnung
    clsDaten.fBerechnung.MdiParent = My.Forms.MDIFormular
    clsDaten.fBerechnung.Show()
  End Sub

#Region " Drucken "
    ''' <summary>
    ''' Copies the form's on-screen client area into memoryImage with GDI BitBlt, going from the
    ''' window's device context to one for the bitmap.
    ''' </summary>
    Private Sub CaptureForm()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' The earlier capture is disposed before it is replaced, so repeated prints do not keep
        ' old bitmaps alive.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, SRCCOPY)
        ' Each handle from GetHdc must be released before its Graphics is disposed or drawn on
        ' again.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Raster operation that copies the source pixels unchanged to the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
                ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, _
                ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
                ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private memoryImage As Bitmap
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
                        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                        Handles PrintDocument1.PrintPage
        ' Draws the captured image at offset 25, 60 in page units, which are hundredths of an inch
        ' by default; it relies on CaptureForm having run first.
        e.Graphics.DrawImage(memoryImage, 25, 60)
    End Sub
#End Region

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The capture is taken while the form is still fully visible, before the preview dialog
        ' covers it.
        CaptureForm()
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        If PrintPreviewDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                PrintDocument1.Print()
            Catch
                MessageBox.Show("Fehler beim Drucken", _
                                "Fehler")
            End Try
        End If
    End Sub

End Class
