<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVorbelastung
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVorbelastung))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numCOSPHB = New NumValueInputLib.NumValueInput
        Me.numSB = New NumValueInputLib.NumValueInput
        Me.lblCOSPHB = New System.Windows.Forms.Label
        Me.lblSb = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnEingabe = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numCOSPHB)
        Me.GroupBox1.Controls.Add(Me.numSB)
        Me.GroupBox1.Controls.Add(Me.lblCOSPHB)
        Me.GroupBox1.Controls.Add(Me.lblSb)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 79)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Daten des vorgeschalteten Netzes:"
        '
        'numCOSPHB
        '
        Me.numCOSPHB.CalculateExact = True
        Me.numCOSPHB.Decimale = 3
        Me.numCOSPHB.ErrorColor = System.Drawing.Color.Red
        Me.numCOSPHB.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numCOSPHB.ErrorMsg = "Nur numerische Eingaben!"
        Me.numCOSPHB.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numCOSPHB.ErrorMsgTitle = "Eingabefehler"
        Me.numCOSPHB.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numCOSPHB.Location = New System.Drawing.Point(156, 47)
        Me.numCOSPHB.MaximumValue = 1.0
        Me.numCOSPHB.MinimumValue = 0.001
        Me.numCOSPHB.Name = "numCOSPHB"
        Me.numCOSPHB.NegativColor = System.Drawing.Color.Red
        Me.numCOSPHB.NegativValue = True
        Me.numCOSPHB.NumValue = 0
        Me.numCOSPHB.Size = New System.Drawing.Size(68, 20)
        Me.numCOSPHB.TabIndex = 4
        Me.numCOSPHB.Text = "0,8"
        Me.numCOSPHB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numCOSPHB.ToolTip = "Nur numerische Eingaben"
        '
        'numSB
        '
        Me.numSB.CalculateExact = True
        Me.numSB.Decimale = 3
        Me.numSB.ErrorColor = System.Drawing.Color.Red
        Me.numSB.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numSB.ErrorMsg = "Nur numerische Eingaben!"
        Me.numSB.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numSB.ErrorMsgTitle = "Eingabefehler"
        Me.numSB.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numSB.Location = New System.Drawing.Point(156, 23)
        Me.numSB.MaximumValue = 0.9999
        Me.numSB.MinimumValue = 0.0001
        Me.numSB.Name = "numSB"
        Me.numSB.NegativColor = System.Drawing.Color.Red
        Me.numSB.NegativValue = True
        Me.numSB.NumValue = 0
        Me.numSB.Size = New System.Drawing.Size(68, 20)
        Me.numSB.TabIndex = 2
        Me.numSB.Text = "0,5"
        Me.numSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numSB.ToolTip = "Nur numerische Eingaben"
        Me.ToolTip1.SetToolTip(Me.numSB, "Verhältnis der Vorbelastung zur Transformator-Nennleistung  (<= 0,75) ")
        '
        'lblCOSPHB
        '
        Me.lblCOSPHB.AutoSize = True
        Me.lblCOSPHB.Location = New System.Drawing.Point(6, 50)
        Me.lblCOSPHB.Name = "lblCOSPHB"
        Me.lblCOSPHB.Size = New System.Drawing.Size(116, 13)
        Me.lblCOSPHB.TabIndex = 1
        Me.lblCOSPHB.Text = "Leistungsfaktor cos phi"
        '
        'lblSb
        '
        Me.lblSb.AutoSize = True
        Me.lblSb.Location = New System.Drawing.Point(6, 26)
        Me.lblSb.Name = "lblSb"
        Me.lblSb.Size = New System.Drawing.Size(106, 13)
        Me.lblSb.TabIndex = 0
        Me.lblSb.Text = "Vorbelastung Sb/Snt"
        Me.ToolTip1.SetToolTip(Me.lblSb, "Verhältnis der Vorbelastung zur Transformator-Nennleistung  (<= 0,75) ")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAbbruch)
        Me.GroupBox2.Controls.Add(Me.btnEingabe)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 79)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Image = My.Resources.Resources.Clear_16x16
        Me.btnAbbruch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbbruch.Location = New System.Drawing.Point(16, 19)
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
        Me.btnEingabe.Location = New System.Drawing.Point(131, 19)
        Me.btnEingabe.Name = "btnEingabe"
        Me.btnEingabe.Size = New System.Drawing.Size(93, 43)
        Me.btnEingabe.TabIndex = 0
        Me.btnEingabe.Text = "Eingabe"
        Me.btnEingabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEingabe.UseVisualStyleBackColor = True
        '
        'frmVorbelastung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 191)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVorbelastung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Vorbelastung"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numCOSPHB As NumValueInputLib.NumValueInput
    Friend WithEvents numSB As NumValueInputLib.NumValueInput
    Friend WithEvents lblCOSPHB As System.Windows.Forms.Label
    Friend WithEvents lblSb As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnEingabe As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
