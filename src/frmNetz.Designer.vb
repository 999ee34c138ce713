<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNetz))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numRX = New NumValueInputLib.NumValueInput
        Me.lblSk_ = New System.Windows.Forms.Label
        Me.numSK = New NumValueInputLib.NumValueInput
        Me.lblRnXn = New System.Windows.Forms.Label
        Me.lblSk = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnEingabe = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numRX)
        Me.GroupBox1.Controls.Add(Me.lblSk_)
        Me.GroupBox1.Controls.Add(Me.numSK)
        Me.GroupBox1.Controls.Add(Me.lblRnXn)
        Me.GroupBox1.Controls.Add(Me.lblSk)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 79)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Daten des übergeordneten Netzes:"
        '
        'numRX
        '
        Me.numRX.CalculateExact = True
        Me.numRX.Decimale = 3
        Me.numRX.ErrorColor = System.Drawing.Color.Red
        Me.numRX.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numRX.ErrorMsg = "Nur numerische Eingaben!"
        Me.numRX.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numRX.ErrorMsgTitle = "Eingabefehler"
        Me.numRX.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numRX.Location = New System.Drawing.Point(202, 47)
        Me.numRX.MaximumValue = 1.0R
        Me.numRX.MinimumValue = 0.001R
        Me.numRX.Name = "numRX"
        Me.numRX.NegativColor = System.Drawing.Color.Red
        Me.numRX.NegativValue = True
        Me.numRX.NumValue = 0.2R
        Me.numRX.Size = New System.Drawing.Size(68, 20)
        Me.numRX.TabIndex = 4
        Me.numRX.Text = "0,2"
        Me.numRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRX.ToolTip = "Nur numerische Eingaben"
        '
        'lblSk_
        '
        Me.lblSk_.AutoSize = True
        Me.lblSk_.Location = New System.Drawing.Point(276, 25)
        Me.lblSk_.Name = "lblSk_"
        Me.lblSk_.Size = New System.Drawing.Size(30, 13)
        Me.lblSk_.TabIndex = 3
        Me.lblSk_.Text = "MVA"
        '
        'numSK
        '
        Me.numSK.CalculateExact = True
        Me.numSK.Decimale = 2
        Me.numSK.ErrorColor = System.Drawing.Color.Red
        Me.numSK.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numSK.ErrorMsg = "Nur numerische Eingaben!"
        Me.numSK.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numSK.ErrorMsgTitle = "Eingabefehler"
        Me.numSK.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numSK.Location = New System.Drawing.Point(202, 22)
        Me.numSK.MaximumValue = 10000.0R
        Me.numSK.MinimumValue = 1.0R
        Me.numSK.Name = "numSK"
        Me.numSK.NegativColor = System.Drawing.Color.Red
        Me.numSK.NegativValue = True
        Me.numSK.NumValue = 0.0R
        Me.numSK.Size = New System.Drawing.Size(68, 20)
        Me.numSK.TabIndex = 2
        Me.numSK.Text = "150"
        Me.numSK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numSK.ToolTip = "Nur numerische Eingaben"
        '
        'lblRnXn
        '
        Me.lblRnXn.AutoSize = True
        Me.lblRnXn.Location = New System.Drawing.Point(6, 50)
        Me.lblRnXn.Name = "lblRnXn"
        Me.lblRnXn.Size = New System.Drawing.Size(186, 13)
        Me.lblRnXn.TabIndex = 1
        Me.lblRnXn.Text = "Resistanz-Reaktanz-Verhältnis Rn/Xn"
        '
        'lblSk
        '
        Me.lblSk.AutoSize = True
        Me.lblSk.Location = New System.Drawing.Point(6, 26)
        Me.lblSk.Name = "lblSk"
        Me.lblSk.Size = New System.Drawing.Size(120, 13)
        Me.lblSk.TabIndex = 0
        Me.lblSk.Text = "Kurzschlussleistung S""k"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAbbruch)
        Me.GroupBox2.Controls.Add(Me.btnEingabe)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 79)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Image = My.Resources.Resources.Clear_16x16
        Me.btnAbbruch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbbruch.Location = New System.Drawing.Point(33, 19)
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
        Me.btnEingabe.Location = New System.Drawing.Point(177, 19)
        Me.btnEingabe.Name = "btnEingabe"
        Me.btnEingabe.Size = New System.Drawing.Size(93, 43)
        Me.btnEingabe.TabIndex = 0
        Me.btnEingabe.Text = "Eingabe"
        Me.btnEingabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEingabe.UseVisualStyleBackColor = True
        '
        'frmNetz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 188)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNetz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Netz"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRnXn As System.Windows.Forms.Label
    Friend WithEvents lblSk As System.Windows.Forms.Label
    Friend WithEvents numSK As NumValueInputLib.NumValueInput
    Friend WithEvents numRX As NumValueInputLib.NumValueInput
    Friend WithEvents lblSk_ As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEingabe As System.Windows.Forms.Button
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
End Class
