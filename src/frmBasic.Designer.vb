<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBasic
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBasic))
      Me.btnBerechnung = New System.Windows.Forms.Button
      Me.btnKabel = New System.Windows.Forms.Button
      Me.lblRX = New System.Windows.Forms.Label
      Me.lblSK = New System.Windows.Forms.Label
      Me.lblSNT = New System.Windows.Forms.Label
      Me.lblUK = New System.Windows.Forms.Label
      Me.lblPV = New System.Windows.Forms.Label
      Me.lblU = New System.Windows.Forms.Label
      Me.lblSB = New System.Windows.Forms.Label
      Me.lblCOSPHB = New System.Windows.Forms.Label
      Me.lblQ = New System.Windows.Forms.Label
      Me.lblLK = New System.Windows.Forms.Label
      Me.lblXK = New System.Windows.Forms.Label
      Me.lblKA = New System.Windows.Forms.Label
      Me.lblPM = New System.Windows.Forms.Label
      Me.lblIA = New System.Windows.Forms.Label
      Me.lblMA = New System.Windows.Forms.Label
      Me.GroupBox1 = New System.Windows.Forms.GroupBox
      Me.lblMW = New System.Windows.Forms.Label
      Me.lblMK = New System.Windows.Forms.Label
      Me.lblIAM = New System.Windows.Forms.Label
      Me.lblIM = New System.Windows.Forms.Label
      Me.lblIB = New System.Windows.Forms.Label
      Me.lblCOSPH = New System.Windows.Forms.Label
      Me.lblETA = New System.Windows.Forms.Label
      Me.lblN = New System.Windows.Forms.Label
      Me.picMotor = New System.Windows.Forms.PictureBox
      Me.picVorbelastung = New System.Windows.Forms.PictureBox
      Me.picTrafo = New System.Windows.Forms.PictureBox
      Me.picNetz = New System.Windows.Forms.PictureBox
      Me.PictureBox1 = New System.Windows.Forms.PictureBox
      Me.lblTH = New System.Windows.Forms.Label
      Me.lblUMV = New System.Windows.Forms.Label
      Me.lblUPV = New System.Windows.Forms.Label
      Me.lblUSV = New System.Windows.Forms.Label
      Me.btnPrint = New System.Windows.Forms.Button
      Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
      Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
      Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
      Me.GroupBox1.SuspendLayout()
      CType(Me.picMotor, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.picVorbelastung, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.picTrafo, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.picNetz, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'btnBerechnung
      '
      Me.btnBerechnung.Location = New System.Drawing.Point(218, 8)
      Me.btnBerechnung.Name = "btnBerechnung"
      Me.btnBerechnung.Size = New System.Drawing.Size(74, 31)
      Me.btnBerechnung.TabIndex = 3
      Me.btnBerechnung.Text = "Berechnen"
      Me.btnBerechnung.UseVisualStyleBackColor = True
      '
      'btnKabel
      '
      Me.btnKabel.Cursor = System.Windows.Forms.Cursors.AppStarting
      Me.btnKabel.Location = New System.Drawing.Point(139, 166)
      Me.btnKabel.Name = "btnKabel"
      Me.btnKabel.Size = New System.Drawing.Size(42, 23)
      Me.btnKabel.TabIndex = 6
      Me.btnKabel.Text = "Kabel"
      Me.btnKabel.UseVisualStyleBackColor = True
      '
      'lblRX
      '
      Me.lblRX.AutoSize = True
      Me.lblRX.Location = New System.Drawing.Point(110, 30)
      Me.lblRX.Name = "lblRX"
      Me.lblRX.Size = New System.Drawing.Size(0, 13)
      Me.lblRX.TabIndex = 13
      '
      'lblSK
      '
      Me.lblSK.AutoSize = True
      Me.lblSK.Location = New System.Drawing.Point(110, 17)
      Me.lblSK.Name = "lblSK"
      Me.lblSK.Size = New System.Drawing.Size(0, 13)
      Me.lblSK.TabIndex = 12
      '
      'lblSNT
      '
      Me.lblSNT.AutoSize = True
      Me.lblSNT.Location = New System.Drawing.Point(113, 70)
      Me.lblSNT.Name = "lblSNT"
      Me.lblSNT.Size = New System.Drawing.Size(0, 13)
      Me.lblSNT.TabIndex = 14
      '
      'lblUK
      '
      Me.lblUK.AutoSize = True
      Me.lblUK.Location = New System.Drawing.Point(113, 83)
      Me.lblUK.Name = "lblUK"
      Me.lblUK.Size = New System.Drawing.Size(0, 13)
      Me.lblUK.TabIndex = 15
      '
      'lblPV
      '
      Me.lblPV.AutoSize = True
      Me.lblPV.Location = New System.Drawing.Point(113, 96)
      Me.lblPV.Name = "lblPV"
      Me.lblPV.Size = New System.Drawing.Size(0, 13)
      Me.lblPV.TabIndex = 16
      '
      'lblU
      '
      Me.lblU.AutoSize = True
      Me.lblU.Location = New System.Drawing.Point(113, 112)
      Me.lblU.Name = "lblU"
      Me.lblU.Size = New System.Drawing.Size(0, 13)
      Me.lblU.TabIndex = 17
      '
      'lblSB
      '
      Me.lblSB.AutoSize = True
      Me.lblSB.Location = New System.Drawing.Point(3, 240)
      Me.lblSB.Name = "lblSB"
      Me.lblSB.Size = New System.Drawing.Size(0, 13)
      Me.lblSB.TabIndex = 18
      '
      'lblCOSPHB
      '
      Me.lblCOSPHB.AutoSize = True
      Me.lblCOSPHB.Location = New System.Drawing.Point(3, 253)
      Me.lblCOSPHB.Name = "lblCOSPHB"
      Me.lblCOSPHB.Size = New System.Drawing.Size(0, 13)
      Me.lblCOSPHB.TabIndex = 19
      '
      'lblQ
      '
      Me.lblQ.AutoSize = True
      Me.lblQ.Location = New System.Drawing.Point(136, 192)
      Me.lblQ.Name = "lblQ"
      Me.lblQ.Size = New System.Drawing.Size(0, 13)
      Me.lblQ.TabIndex = 20
      '
      'lblLK
      '
      Me.lblLK.AutoSize = True
      Me.lblLK.Location = New System.Drawing.Point(136, 205)
      Me.lblLK.Name = "lblLK"
      Me.lblLK.Size = New System.Drawing.Size(0, 13)
      Me.lblLK.TabIndex = 21
      '
      'lblXK
      '
      Me.lblXK.AutoSize = True
      Me.lblXK.Location = New System.Drawing.Point(136, 218)
      Me.lblXK.Name = "lblXK"
      Me.lblXK.Size = New System.Drawing.Size(0, 13)
      Me.lblXK.TabIndex = 22
      '
      'lblKA
      '
      Me.lblKA.AutoSize = True
      Me.lblKA.Location = New System.Drawing.Point(136, 231)
      Me.lblKA.Name = "lblKA"
      Me.lblKA.Size = New System.Drawing.Size(0, 13)
      Me.lblKA.TabIndex = 23
      '
      'lblPM
      '
      Me.lblPM.AutoSize = True
      Me.lblPM.Location = New System.Drawing.Point(6, 13)
      Me.lblPM.Name = "lblPM"
      Me.lblPM.Size = New System.Drawing.Size(0, 13)
      Me.lblPM.TabIndex = 24
      '
      'lblIA
      '
      Me.lblIA.AutoSize = True
      Me.lblIA.Location = New System.Drawing.Point(93, 13)
      Me.lblIA.Name = "lblIA"
      Me.lblIA.Size = New System.Drawing.Size(0, 13)
      Me.lblIA.TabIndex = 28
      '
      'lblMA
      '
      Me.lblMA.AutoSize = True
      Me.lblMA.Location = New System.Drawing.Point(191, 12)
      Me.lblMA.Name = "lblMA"
      Me.lblMA.Size = New System.Drawing.Size(0, 13)
      Me.lblMA.TabIndex = 32
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.lblMW)
      Me.GroupBox1.Controls.Add(Me.lblMA)
      Me.GroupBox1.Controls.Add(Me.lblMK)
      Me.GroupBox1.Controls.Add(Me.lblIA)
      Me.GroupBox1.Controls.Add(Me.lblIAM)
      Me.GroupBox1.Controls.Add(Me.lblPM)
      Me.GroupBox1.Controls.Add(Me.lblIM)
      Me.GroupBox1.Controls.Add(Me.lblIB)
      Me.GroupBox1.Controls.Add(Me.lblCOSPH)
      Me.GroupBox1.Controls.Add(Me.lblETA)
      Me.GroupBox1.Controls.Add(Me.lblN)
      Me.GroupBox1.Location = New System.Drawing.Point(12, 325)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(280, 74)
      Me.GroupBox1.TabIndex = 35
      Me.GroupBox1.TabStop = False
      '
      'lblMW
      '
      Me.lblMW.AutoSize = True
      Me.lblMW.Location = New System.Drawing.Point(191, 39)
      Me.lblMW.Name = "lblMW"
      Me.lblMW.Size = New System.Drawing.Size(0, 13)
      Me.lblMW.TabIndex = 42
      '
      'lblMK
      '
      Me.lblMK.AutoSize = True
      Me.lblMK.Location = New System.Drawing.Point(191, 26)
      Me.lblMK.Name = "lblMK"
      Me.lblMK.Size = New System.Drawing.Size(0, 13)
      Me.lblMK.TabIndex = 41
      '
      'lblIAM
      '
      Me.lblIAM.AutoSize = True
      Me.lblIAM.Location = New System.Drawing.Point(93, 52)
      Me.lblIAM.Name = "lblIAM"
      Me.lblIAM.Size = New System.Drawing.Size(0, 13)
      Me.lblIAM.TabIndex = 40
      '
      'lblIM
      '
      Me.lblIM.AutoSize = True
      Me.lblIM.Location = New System.Drawing.Point(93, 39)
      Me.lblIM.Name = "lblIM"
      Me.lblIM.Size = New System.Drawing.Size(0, 13)
      Me.lblIM.TabIndex = 39
      '
      'lblIB
      '
      Me.lblIB.AutoSize = True
      Me.lblIB.Location = New System.Drawing.Point(93, 26)
      Me.lblIB.Name = "lblIB"
      Me.lblIB.Size = New System.Drawing.Size(0, 13)
      Me.lblIB.TabIndex = 38
      '
      'lblCOSPH
      '
      Me.lblCOSPH.AutoSize = True
      Me.lblCOSPH.Location = New System.Drawing.Point(6, 53)
      Me.lblCOSPH.Name = "lblCOSPH"
      Me.lblCOSPH.Size = New System.Drawing.Size(0, 13)
      Me.lblCOSPH.TabIndex = 37
      '
      'lblETA
      '
      Me.lblETA.AutoSize = True
      Me.lblETA.Location = New System.Drawing.Point(6, 40)
      Me.lblETA.Name = "lblETA"
      Me.lblETA.Size = New System.Drawing.Size(0, 13)
      Me.lblETA.TabIndex = 36
      '
      'lblN
      '
      Me.lblN.AutoSize = True
      Me.lblN.Location = New System.Drawing.Point(6, 26)
      Me.lblN.Name = "lblN"
      Me.lblN.Size = New System.Drawing.Size(0, 13)
      Me.lblN.TabIndex = 35
      '
      'picMotor
      '
      Me.picMotor.Cursor = System.Windows.Forms.Cursors.AppStarting
      Me.picMotor.Image = My.Resources.Resources.Motor
      Me.picMotor.Location = New System.Drawing.Point(106, 276)
      Me.picMotor.Name = "picMotor"
      Me.picMotor.Size = New System.Drawing.Size(43, 43)
      Me.picMotor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
      Me.picMotor.TabIndex = 11
      Me.picMotor.TabStop = False
      '
      'picVorbelastung
      '
      Me.picVorbelastung.Cursor = System.Windows.Forms.Cursors.AppStarting
      Me.picVorbelastung.Image = My.Resources.Resources.Vorbelastung
      Me.picVorbelastung.Location = New System.Drawing.Point(34, 189)
      Me.picVorbelastung.Name = "picVorbelastung"
      Me.picVorbelastung.Size = New System.Drawing.Size(17, 44)
      Me.picVorbelastung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
      Me.picVorbelastung.TabIndex = 10
      Me.picVorbelastung.TabStop = False
      '
      'picTrafo
      '
      Me.picTrafo.Cursor = System.Windows.Forms.Cursors.AppStarting
      Me.picTrafo.Image = My.Resources.Resources.Trafo
      Me.picTrafo.Location = New System.Drawing.Point(72, 70)
      Me.picTrafo.Name = "picTrafo"
      Me.picTrafo.Size = New System.Drawing.Size(35, 55)
      Me.picTrafo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
      Me.picTrafo.TabIndex = 9
      Me.picTrafo.TabStop = False
      '
      'picNetz
      '
      Me.picNetz.Cursor = System.Windows.Forms.Cursors.AppStarting
      Me.picNetz.Image = My.Resources.Resources.Netz
      Me.picNetz.Location = New System.Drawing.Point(72, 12)
      Me.picNetz.Name = "picNetz"
      Me.picNetz.Size = New System.Drawing.Size(35, 35)
      Me.picNetz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
      Me.picNetz.TabIndex = 8
      Me.picNetz.TabStop = False
      '
      'PictureBox1
      '
      Me.PictureBox1.Image = My.Resources.Resources.Topologie
      Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
      Me.PictureBox1.Name = "PictureBox1"
      Me.PictureBox1.Size = New System.Drawing.Size(154, 328)
      Me.PictureBox1.TabIndex = 0
      Me.PictureBox1.TabStop = False
      '
      'lblTH
      '
      Me.lblTH.AutoSize = True
      Me.lblTH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblTH.ForeColor = System.Drawing.Color.DarkGreen
      Me.lblTH.Location = New System.Drawing.Point(155, 304)
      Me.lblTH.Name = "lblTH"
      Me.lblTH.Size = New System.Drawing.Size(0, 15)
      Me.lblTH.TabIndex = 37
      '
      'lblUMV
      '
      Me.lblUMV.AutoSize = True
      Me.lblUMV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblUMV.ForeColor = System.Drawing.SystemColors.HotTrack
      Me.lblUMV.Location = New System.Drawing.Point(155, 274)
      Me.lblUMV.Name = "lblUMV"
      Me.lblUMV.Size = New System.Drawing.Size(0, 13)
      Me.lblUMV.TabIndex = 38
      '
      'lblUPV
      '
      Me.lblUPV.AutoSize = True
      Me.lblUPV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblUPV.ForeColor = System.Drawing.SystemColors.HotTrack
      Me.lblUPV.Location = New System.Drawing.Point(155, 291)
      Me.lblUPV.Name = "lblUPV"
      Me.lblUPV.Size = New System.Drawing.Size(0, 13)
      Me.lblUPV.TabIndex = 39
      '
      'lblUSV
      '
      Me.lblUSV.AutoSize = True
      Me.lblUSV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblUSV.ForeColor = System.Drawing.SystemColors.HotTrack
      Me.lblUSV.Location = New System.Drawing.Point(155, 139)
      Me.lblUSV.Name = "lblUSV"
      Me.lblUSV.Size = New System.Drawing.Size(0, 13)
      Me.lblUSV.TabIndex = 40
      '
      'btnPrint
      '
      Me.btnPrint.Location = New System.Drawing.Point(236, 45)
      Me.btnPrint.Name = "btnPrint"
      Me.btnPrint.Size = New System.Drawing.Size(56, 22)
      Me.btnPrint.TabIndex = 41
      Me.btnPrint.Text = "Drucken"
      Me.btnPrint.UseVisualStyleBackColor = True
      '
      'PrintDialog1
      '
      Me.PrintDialog1.UseEXDialog = True
      '
      'PrintPreviewDialog1
      '
      Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
      Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
      Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
      Me.PrintPreviewDialog1.Document = Me.PrintDocument1
      Me.PrintPreviewDialog1.Enabled = True
      Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
      Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
      Me.PrintPreviewDialog1.Visible = False
      '
      'frmBasic
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(304, 409)
      Me.Controls.Add(Me.btnPrint)
      Me.Controls.Add(Me.lblUSV)
      Me.Controls.Add(Me.lblUPV)
      Me.Controls.Add(Me.lblUMV)
      Me.Controls.Add(Me.lblTH)
      Me.Controls.Add(Me.GroupBox1)
      Me.Controls.Add(Me.lblKA)
      Me.Controls.Add(Me.lblXK)
      Me.Controls.Add(Me.lblLK)
      Me.Controls.Add(Me.lblQ)
      Me.Controls.Add(Me.lblCOSPHB)
      Me.Controls.Add(Me.lblSB)
      Me.Controls.Add(Me.lblU)
      Me.Controls.Add(Me.lblPV)
      Me.Controls.Add(Me.lblUK)
      Me.Controls.Add(Me.lblSNT)
      Me.Controls.Add(Me.lblRX)
      Me.Controls.Add(Me.lblSK)
      Me.Controls.Add(Me.picMotor)
      Me.Controls.Add(Me.picVorbelastung)
      Me.Controls.Add(Me.picTrafo)
      Me.Controls.Add(Me.picNetz)
      Me.Controls.Add(Me.btnKabel)
      Me.Controls.Add(Me.btnBerechnung)
      Me.Controls.Add(Me.PictureBox1)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "frmBasic"
      Me.Text = "Motorhochlauf"
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox1.PerformLayout()
      CType(Me.picMotor, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.picVorbelastung, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.picTrafo, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.picNetz, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnBerechnung As System.Windows.Forms.Button
    Friend WithEvents btnKabel As System.Windows.Forms.Button
    Friend WithEvents picNetz As System.Windows.Forms.PictureBox
    Friend WithEvents picTrafo As System.Windows.Forms.PictureBox
    Friend WithEvents picVorbelastung As System.Windows.Forms.PictureBox
    Friend WithEvents picMotor As System.Windows.Forms.PictureBox
    Friend WithEvents lblRX As System.Windows.Forms.Label
    Friend WithEvents lblSK As System.Windows.Forms.Label
    Friend WithEvents lblSNT As System.Windows.Forms.Label
    Friend WithEvents lblUK As System.Windows.Forms.Label
    Friend WithEvents lblPV As System.Windows.Forms.Label
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents lblSB As System.Windows.Forms.Label
    Friend WithEvents lblCOSPHB As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblLK As System.Windows.Forms.Label
    Friend WithEvents lblXK As System.Windows.Forms.Label
    Friend WithEvents lblKA As System.Windows.Forms.Label
    Friend WithEvents lblPM As System.Windows.Forms.Label
    Friend WithEvents lblIA As System.Windows.Forms.Label
    Friend WithEvents lblMA As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMW As System.Windows.Forms.Label
    Friend WithEvents lblMK As System.Windows.Forms.Label
    Friend WithEvents lblIAM As System.Windows.Forms.Label
    Friend WithEvents lblIM As System.Windows.Forms.Label
    Friend WithEvents lblIB As System.Windows.Forms.Label
    Friend WithEvents lblCOSPH As System.Windows.Forms.Label
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents lblTH As System.Windows.Forms.Label
    Friend WithEvents lblUMV As System.Windows.Forms.Label
    Friend WithEvents lblUPV As System.Windows.Forms.Label
    Friend WithEvents lblUSV As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
