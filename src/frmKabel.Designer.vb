<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKabel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKabel))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numKA = New NumValueInputLib.NumValueInput
        Me.lblKA = New System.Windows.Forms.Label
        Me.numXK = New NumValueInputLib.NumValueInput
        Me.lblXK_ = New System.Windows.Forms.Label
        Me.lblXK = New System.Windows.Forms.Label
        Me.lblLK_ = New System.Windows.Forms.Label
        Me.numLK = New NumValueInputLib.NumValueInput
        Me.lblQ_ = New System.Windows.Forms.Label
        Me.numQ = New NumValueInputLib.NumValueInput
        Me.lblLK = New System.Windows.Forms.Label
        Me.lblQ = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnEingabe = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numKA)
        Me.GroupBox1.Controls.Add(Me.lblKA)
        Me.GroupBox1.Controls.Add(Me.numXK)
        Me.GroupBox1.Controls.Add(Me.lblXK_)
        Me.GroupBox1.Controls.Add(Me.lblXK)
        Me.GroupBox1.Controls.Add(Me.lblLK_)
        Me.GroupBox1.Controls.Add(Me.numLK)
        Me.GroupBox1.Controls.Add(Me.lblQ_)
        Me.GroupBox1.Controls.Add(Me.numQ)
        Me.GroupBox1.Controls.Add(Me.lblLK)
        Me.GroupBox1.Controls.Add(Me.lblQ)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 128)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kabeldaten:"
        '
        'numKA
        '
        Me.numKA.CalculateExact = True
        Me.numKA.Decimale = 0
        Me.numKA.ErrorColor = System.Drawing.Color.Red
        Me.numKA.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numKA.ErrorMsg = "Nur numerische Eingaben!"
        Me.numKA.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numKA.ErrorMsgTitle = "Eingabefehler"
        Me.numKA.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numKA.Location = New System.Drawing.Point(117, 96)
        Me.numKA.MaximumValue = 60.0R
        Me.numKA.MinimumValue = 50.0R
        Me.numKA.Name = "numKA"
        Me.numKA.NegativColor = System.Drawing.Color.Red
        Me.numKA.NegativValue = True
        Me.numKA.NumValue = 0.0R
        Me.numKA.Size = New System.Drawing.Size(68, 20)
        Me.numKA.TabIndex = 11
        Me.numKA.Text = "56"
        Me.numKA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numKA.ToolTip = "Nur numerische Eingaben"
        '
        'lblKA
        '
        Me.lblKA.AutoSize = True
        Me.lblKA.Location = New System.Drawing.Point(6, 98)
        Me.lblKA.Name = "lblKA"
        Me.lblKA.Size = New System.Drawing.Size(78, 13)
        Me.lblKA.TabIndex = 9
        Me.lblKA.Text = "Leitwert Kappa"
        '
        'numXK
        '
        Me.numXK.CalculateExact = True
        Me.numXK.Decimale = 5
        Me.numXK.ErrorColor = System.Drawing.Color.Red
        Me.numXK.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numXK.ErrorMsg = "Nur numerische Eingaben!"
        Me.numXK.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numXK.ErrorMsgTitle = "Eingabefehler"
        Me.numXK.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numXK.Location = New System.Drawing.Point(117, 72)
        Me.numXK.MaximumValue = 100.0R
        Me.numXK.MinimumValue = 0.0001R
        Me.numXK.Name = "numXK"
        Me.numXK.NegativColor = System.Drawing.Color.Red
        Me.numXK.NegativValue = True
        Me.numXK.NumValue = 0.0R
        Me.numXK.Size = New System.Drawing.Size(68, 20)
        Me.numXK.TabIndex = 8
        Me.numXK.Text = "0,09"
        Me.numXK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numXK.ToolTip = "Nur numerische Eingaben"
        '
        'lblXK_
        '
        Me.lblXK_.AutoSize = True
        Me.lblXK_.Location = New System.Drawing.Point(191, 75)
        Me.lblXK_.Name = "lblXK_"
        Me.lblXK_.Size = New System.Drawing.Size(48, 13)
        Me.lblXK_.TabIndex = 7
        Me.lblXK_.Text = "Ohm/km"
        '
        'lblXK
        '
        Me.lblXK.AutoSize = True
        Me.lblXK.Location = New System.Drawing.Point(6, 74)
        Me.lblXK.Name = "lblXK"
        Me.lblXK.Size = New System.Drawing.Size(71, 13)
        Me.lblXK.TabIndex = 6
        Me.lblXK.Text = "Reaktanz Xk'"
        '
        'lblLK_
        '
        Me.lblLK_.AutoSize = True
        Me.lblLK_.Location = New System.Drawing.Point(191, 51)
        Me.lblLK_.Name = "lblLK_"
        Me.lblLK_.Size = New System.Drawing.Size(15, 13)
        Me.lblLK_.TabIndex = 5
        Me.lblLK_.Text = "m"
        '
        'numLK
        '
        Me.numLK.CalculateExact = True
        Me.numLK.Decimale = 0
        Me.numLK.ErrorColor = System.Drawing.Color.Red
        Me.numLK.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numLK.ErrorMsg = "Nur numerische Eingaben!"
        Me.numLK.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numLK.ErrorMsgTitle = "Eingabefehler"
        Me.numLK.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numLK.Location = New System.Drawing.Point(117, 48)
        Me.numLK.MaximumValue = 10000.0R
        Me.numLK.MinimumValue = 1.0R
        Me.numLK.Name = "numLK"
        Me.numLK.NegativColor = System.Drawing.Color.Red
        Me.numLK.NegativValue = True
        Me.numLK.NumValue = 0.0R
        Me.numLK.Size = New System.Drawing.Size(68, 20)
        Me.numLK.TabIndex = 4
        Me.numLK.Text = "190"
        Me.numLK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLK.ToolTip = "Nur numerische Eingaben"
        '
        'lblQ_
        '
        Me.lblQ_.AutoSize = True
        Me.lblQ_.Location = New System.Drawing.Point(191, 26)
        Me.lblQ_.Name = "lblQ_"
        Me.lblQ_.Size = New System.Drawing.Size(26, 13)
        Me.lblQ_.TabIndex = 3
        Me.lblQ_.Text = "mm²"
        '
        'numQ
        '
        Me.numQ.CalculateExact = True
        Me.numQ.Decimale = 0
        Me.numQ.ErrorColor = System.Drawing.Color.Red
        Me.numQ.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numQ.ErrorMsg = "Nur numerische Eingaben!"
        Me.numQ.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numQ.ErrorMsgTitle = "Eingabefehler"
        Me.numQ.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numQ.Location = New System.Drawing.Point(117, 23)
        Me.numQ.MaximumValue = 500.0R
        Me.numQ.MinimumValue = 1.0R
        Me.numQ.Name = "numQ"
        Me.numQ.NegativColor = System.Drawing.Color.Red
        Me.numQ.NegativValue = True
        Me.numQ.NumValue = 0.0R
        Me.numQ.Size = New System.Drawing.Size(68, 20)
        Me.numQ.TabIndex = 2
        Me.numQ.Text = "16"
        Me.numQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numQ.ToolTip = "Nur numerische Eingaben"
        '
        'lblLK
        '
        Me.lblLK.AutoSize = True
        Me.lblLK.Location = New System.Drawing.Point(6, 50)
        Me.lblLK.Name = "lblLK"
        Me.lblLK.Size = New System.Drawing.Size(46, 13)
        Me.lblLK.TabIndex = 1
        Me.lblLK.Text = "Länge L"
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Location = New System.Drawing.Point(6, 26)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(71, 13)
        Me.lblQ.TabIndex = 0
        Me.lblQ.Text = "Querschnitt A"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAbbruch)
        Me.GroupBox2.Controls.Add(Me.btnEingabe)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(263, 79)
        Me.GroupBox2.TabIndex = 3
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
        'frmKabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 238)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmKabel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Motorkabel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numKA As NumValueInputLib.NumValueInput
    Friend WithEvents lblKA As System.Windows.Forms.Label
    Friend WithEvents numXK As NumValueInputLib.NumValueInput
    Friend WithEvents lblXK_ As System.Windows.Forms.Label
    Friend WithEvents lblXK As System.Windows.Forms.Label
    Friend WithEvents lblLK_ As System.Windows.Forms.Label
    Friend WithEvents numLK As NumValueInputLib.NumValueInput
    Friend WithEvents lblQ_ As System.Windows.Forms.Label
    Friend WithEvents numQ As NumValueInputLib.NumValueInput
    Friend WithEvents lblLK As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnEingabe As System.Windows.Forms.Button
End Class
