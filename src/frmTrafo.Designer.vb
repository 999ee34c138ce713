<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrafo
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrafo))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.numU = New NumValueInputLib.NumValueInput
    Me.lblU_ = New System.Windows.Forms.Label
    Me.lblU = New System.Windows.Forms.Label
    Me.numUK = New NumValueInputLib.NumValueInput
    Me.lblUK_ = New System.Windows.Forms.Label
    Me.lblUK = New System.Windows.Forms.Label
    Me.lblPV_ = New System.Windows.Forms.Label
    Me.numPV = New NumValueInputLib.NumValueInput
    Me.lblSNT_ = New System.Windows.Forms.Label
    Me.numSNT = New NumValueInputLib.NumValueInput
    Me.lblPV = New System.Windows.Forms.Label
    Me.lblSNT = New System.Windows.Forms.Label
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.btnAbbruch = New System.Windows.Forms.Button
    Me.btnEingabe = New System.Windows.Forms.Button
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.numU)
    Me.GroupBox1.Controls.Add(Me.lblU_)
    Me.GroupBox1.Controls.Add(Me.lblU)
    Me.GroupBox1.Controls.Add(Me.numUK)
    Me.GroupBox1.Controls.Add(Me.lblUK_)
    Me.GroupBox1.Controls.Add(Me.lblUK)
    Me.GroupBox1.Controls.Add(Me.lblPV_)
    Me.GroupBox1.Controls.Add(Me.numPV)
    Me.GroupBox1.Controls.Add(Me.lblSNT_)
    Me.GroupBox1.Controls.Add(Me.numSNT)
    Me.GroupBox1.Controls.Add(Me.lblPV)
    Me.GroupBox1.Controls.Add(Me.lblSNT)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(263, 128)
    Me.GroupBox1.TabIndex = 1
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Transformatordaten:"
    '
    'numU
    '
    Me.numU.CalculateExact = True
    Me.numU.Decimale = CType(2, Short)
    Me.numU.ErrorColor = System.Drawing.Color.Red
    Me.numU.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
    Me.numU.ErrorMsg = "Nur numerische Eingaben!"
    Me.numU.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
    Me.numU.ErrorMsgTitle = "Eingabefehler"
    Me.numU.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
    Me.numU.Location = New System.Drawing.Point(149, 96)
    Me.numU.MaximumValue = 1000000.0R
    Me.numU.MinimumValue = 100.0R
    Me.numU.Name = "numU"
    Me.numU.NegativColor = System.Drawing.Color.Red
    Me.numU.NegativValue = True
    Me.numU.NumValue = 0
    Me.numU.Size = New System.Drawing.Size(68, 20)
    Me.numU.TabIndex = 11
    Me.numU.Text = "525"
    Me.numU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.numU.ToolTip = "Nur numerische Eingaben"
    '
    'lblU_
    '
    Me.lblU_.AutoSize = True
    Me.lblU_.Location = New System.Drawing.Point(223, 99)
    Me.lblU_.Name = "lblU_"
    Me.lblU_.Size = New System.Drawing.Size(14, 13)
    Me.lblU_.TabIndex = 10
    Me.lblU_.Text = "V"
    '
    'lblU
    '
    Me.lblU.AutoSize = True
    Me.lblU.Location = New System.Drawing.Point(6, 98)
    Me.lblU.Name = "lblU"
    Me.lblU.Size = New System.Drawing.Size(126, 13)
    Me.lblU.TabIndex = 9
    Me.lblU.Text = "Nennunterspannung Uus"
    '
    'numUK
    '
    Me.numUK.CalculateExact = True
    Me.numUK.Decimale = CType(2, Short)
    Me.numUK.ErrorColor = System.Drawing.Color.Red
    Me.numUK.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
    Me.numUK.ErrorMsg = "Nur numerische Eingaben!"
    Me.numUK.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
    Me.numUK.ErrorMsgTitle = "Eingabefehler"
    Me.numUK.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
    Me.numUK.Location = New System.Drawing.Point(149, 48)
    Me.numUK.MaximumValue = 100.0R
    Me.numUK.MinimumValue = 1.0R
    Me.numUK.Name = "numUK"
    Me.numUK.NegativColor = System.Drawing.Color.Red
    Me.numUK.NegativValue = True
    Me.numUK.NumValue = 0
    Me.numUK.Size = New System.Drawing.Size(68, 20)
    Me.numUK.TabIndex = 8
    Me.numUK.Text = "6"
    Me.numUK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.numUK.ToolTip = "Nur numerische Eingaben"
    '
    'lblUK_
    '
    Me.lblUK_.AutoSize = True
    Me.lblUK_.Location = New System.Drawing.Point(223, 51)
    Me.lblUK_.Name = "lblUK_"
    Me.lblUK_.Size = New System.Drawing.Size(15, 13)
    Me.lblUK_.TabIndex = 7
    Me.lblUK_.Text = "%"
    '
    'lblUK
    '
    Me.lblUK.AutoSize = True
    Me.lblUK.Location = New System.Drawing.Point(6, 51)
    Me.lblUK.Name = "lblUK"
    Me.lblUK.Size = New System.Drawing.Size(125, 13)
    Me.lblUK.TabIndex = 6
    Me.lblUK.Text = "Kurzschlussspannung uk"
    '
    'lblPV_
    '
    Me.lblPV_.AutoSize = True
    Me.lblPV_.Location = New System.Drawing.Point(223, 74)
    Me.lblPV_.Name = "lblPV_"
    Me.lblPV_.Size = New System.Drawing.Size(24, 13)
    Me.lblPV_.TabIndex = 5
    Me.lblPV_.Text = "kW"
    '
    'numPV
    '
    Me.numPV.CalculateExact = True
    Me.numPV.Decimale = CType(2, Short)
    Me.numPV.ErrorColor = System.Drawing.Color.Red
    Me.numPV.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
    Me.numPV.ErrorMsg = "Nur numerische Eingaben!"
    Me.numPV.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
    Me.numPV.ErrorMsgTitle = "Eingabefehler"
    Me.numPV.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
    Me.numPV.Location = New System.Drawing.Point(149, 71)
    Me.numPV.MaximumValue = 1000.0R
    Me.numPV.MinimumValue = 1.0R
    Me.numPV.Name = "numPV"
    Me.numPV.NegativColor = System.Drawing.Color.Red
    Me.numPV.NegativValue = True
    Me.numPV.NumValue = 0
    Me.numPV.Size = New System.Drawing.Size(68, 20)
    Me.numPV.TabIndex = 4
    Me.numPV.Text = "13"
    Me.numPV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.numPV.ToolTip = "Nur numerische Eingaben"
    '
    'lblSNT_
    '
    Me.lblSNT_.AutoSize = True
    Me.lblSNT_.Location = New System.Drawing.Point(223, 26)
    Me.lblSNT_.Name = "lblSNT_"
    Me.lblSNT_.Size = New System.Drawing.Size(27, 13)
    Me.lblSNT_.TabIndex = 3
    Me.lblSNT_.Text = "kVA"
    '
    'numSNT
    '
    Me.numSNT.CalculateExact = True
    Me.numSNT.Decimale = CType(2, Short)
    Me.numSNT.ErrorColor = System.Drawing.Color.Red
    Me.numSNT.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
    Me.numSNT.ErrorMsg = "Nur numerische Eingaben!"
    Me.numSNT.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
    Me.numSNT.ErrorMsgTitle = "Eingabefehler"
    Me.numSNT.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
    Me.numSNT.Location = New System.Drawing.Point(149, 23)
    Me.numSNT.MaximumValue = 500000.0R
    Me.numSNT.MinimumValue = 1.0R
    Me.numSNT.Name = "numSNT"
    Me.numSNT.NegativColor = System.Drawing.Color.Red
    Me.numSNT.NegativValue = True
    Me.numSNT.NumValue = 0
    Me.numSNT.Size = New System.Drawing.Size(68, 20)
    Me.numSNT.TabIndex = 2
    Me.numSNT.Text = "1000"
    Me.numSNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.numSNT.ToolTip = "Nur numerische Eingaben"
    '
    'lblPV
    '
    Me.lblPV.AutoSize = True
    Me.lblPV.Location = New System.Drawing.Point(6, 74)
    Me.lblPV.Name = "lblPV"
    Me.lblPV.Size = New System.Drawing.Size(116, 13)
    Me.lblPV.TabIndex = 1
    Me.lblPV.Text = "Kurzschlussverluste Pk"
    '
    'lblSNT
    '
    Me.lblSNT.AutoSize = True
    Me.lblSNT.Location = New System.Drawing.Point(6, 26)
    Me.lblSNT.Name = "lblSNT"
    Me.lblSNT.Size = New System.Drawing.Size(90, 13)
    Me.lblSNT.TabIndex = 0
    Me.lblSNT.Text = "Nennleistung S""k"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.btnAbbruch)
    Me.GroupBox2.Controls.Add(Me.btnEingabe)
    Me.GroupBox2.Location = New System.Drawing.Point(12, 146)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(263, 79)
    Me.GroupBox2.TabIndex = 2
    Me.GroupBox2.TabStop = False
    '
    'btnAbbruch
    '
    Me.btnAbbruch.Image = My.Resources.Resources.Clear_16x16
    Me.btnAbbruch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btnAbbruch.Location = New System.Drawing.Point(19, 19)
    Me.btnAbbruch.Name = "btnAbbruch"
    Me.btnAbbruch.Size = New System.Drawing.Size(93, 43)
    Me.btnAbbruch.TabIndex = 1
    Me.btnAbbruch.Text = "Schließen"
    Me.btnAbbruch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.btnAbbruch.UseVisualStyleBackColor = True
    '
    'btnEingabe
    '
    Me.btnEingabe.Image = My.Resources.Resources._36_OK_32x32
    Me.btnEingabe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btnEingabe.Location = New System.Drawing.Point(149, 19)
    Me.btnEingabe.Name = "btnEingabe"
    Me.btnEingabe.Size = New System.Drawing.Size(93, 43)
    Me.btnEingabe.TabIndex = 0
    Me.btnEingabe.Text = "Eingabe"
    Me.btnEingabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.btnEingabe.UseVisualStyleBackColor = True
    '
    'frmTrafo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(288, 236)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmTrafo"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Transformator"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents numPV As NumValueInputLib.NumValueInput
  Friend WithEvents lblSNT_ As System.Windows.Forms.Label
  Friend WithEvents numSNT As NumValueInputLib.NumValueInput
  Friend WithEvents lblPV As System.Windows.Forms.Label
  Friend WithEvents lblSNT As System.Windows.Forms.Label
  Friend WithEvents lblPV_ As System.Windows.Forms.Label
  Friend WithEvents numUK As NumValueInputLib.NumValueInput
  Friend WithEvents lblUK_ As System.Windows.Forms.Label
  Friend WithEvents lblUK As System.Windows.Forms.Label
  Friend WithEvents numU As NumValueInputLib.NumValueInput
  Friend WithEvents lblU_ As System.Windows.Forms.Label
  Friend WithEvents lblU As System.Windows.Forms.Label
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents btnAbbruch As System.Windows.Forms.Button
  Friend WithEvents btnEingabe As System.Windows.Forms.Button
End Class
