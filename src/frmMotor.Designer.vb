<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMotor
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numMW = New NumValueInputLib.NumValueInput
        Me.lblMW = New System.Windows.Forms.Label
        Me.numMK = New NumValueInputLib.NumValueInput
        Me.numMA = New NumValueInputLib.NumValueInput
        Me.lblMK = New System.Windows.Forms.Label
        Me.lblMA = New System.Windows.Forms.Label
        Me.numIAM = New NumValueInputLib.NumValueInput
        Me.lblIAM_ = New System.Windows.Forms.Label
        Me.lblIAM = New System.Windows.Forms.Label
        Me.numIM = New NumValueInputLib.NumValueInput
        Me.lblIM_ = New System.Windows.Forms.Label
        Me.lblIM = New System.Windows.Forms.Label
        Me.numIB = New NumValueInputLib.NumValueInput
        Me.lblIB = New System.Windows.Forms.Label
        Me.numIA = New NumValueInputLib.NumValueInput
        Me.lblIA = New System.Windows.Forms.Label
        Me.lblNN_ = New System.Windows.Forms.Label
        Me.lblPM_ = New System.Windows.Forms.Label
        Me.numN = New NumValueInputLib.NumValueInput
        Me.lblNN = New System.Windows.Forms.Label
        Me.numCOSPH = New NumValueInputLib.NumValueInput
        Me.lblCOSPH = New System.Windows.Forms.Label
        Me.numETA = New NumValueInputLib.NumValueInput
        Me.numPM = New NumValueInputLib.NumValueInput
        Me.lblETA = New System.Windows.Forms.Label
        Me.lblPM = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAbbruch = New System.Windows.Forms.Button
        Me.btnEingabe = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numMW)
        Me.GroupBox1.Controls.Add(Me.lblMW)
        Me.GroupBox1.Controls.Add(Me.numMK)
        Me.GroupBox1.Controls.Add(Me.numMA)
        Me.GroupBox1.Controls.Add(Me.lblMK)
        Me.GroupBox1.Controls.Add(Me.lblMA)
        Me.GroupBox1.Controls.Add(Me.numIAM)
        Me.GroupBox1.Controls.Add(Me.lblIAM_)
        Me.GroupBox1.Controls.Add(Me.lblIAM)
        Me.GroupBox1.Controls.Add(Me.numIM)
        Me.GroupBox1.Controls.Add(Me.lblIM_)
        Me.GroupBox1.Controls.Add(Me.lblIM)
        Me.GroupBox1.Controls.Add(Me.numIB)
        Me.GroupBox1.Controls.Add(Me.lblIB)
        Me.GroupBox1.Controls.Add(Me.numIA)
        Me.GroupBox1.Controls.Add(Me.lblIA)
        Me.GroupBox1.Controls.Add(Me.lblNN_)
        Me.GroupBox1.Controls.Add(Me.lblPM_)
        Me.GroupBox1.Controls.Add(Me.numN)
        Me.GroupBox1.Controls.Add(Me.lblNN)
        Me.GroupBox1.Controls.Add(Me.numCOSPH)
        Me.GroupBox1.Controls.Add(Me.lblCOSPH)
        Me.GroupBox1.Controls.Add(Me.numETA)
        Me.GroupBox1.Controls.Add(Me.numPM)
        Me.GroupBox1.Controls.Add(Me.lblETA)
        Me.GroupBox1.Controls.Add(Me.lblPM)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 315)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Motordaten:"
        '
        'numMW
        '
        Me.numMW.CalculateExact = True
        Me.numMW.Decimale = 3
        Me.numMW.ErrorColor = System.Drawing.Color.Red
        Me.numMW.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numMW.ErrorMsg = "Nur numerische Eingaben!"
        Me.numMW.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numMW.ErrorMsgTitle = "Eingabefehler"
        Me.numMW.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numMW.Location = New System.Drawing.Point(256, 282)
        Me.numMW.MaximumValue = 0.999
        Me.numMW.MinimumValue = 0.001
        Me.numMW.Name = "numMW"
        Me.numMW.NegativColor = System.Drawing.Color.Red
        Me.numMW.NegativValue = True
        Me.numMW.NumValue = 0.75
        Me.numMW.Size = New System.Drawing.Size(68, 20)
        Me.numMW.TabIndex = 26
        Me.numMW.Text = "0,75"
        Me.numMW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMW.ToolTip = "Nur numerische Eingaben"
        '
        'lblMW
        '
        Me.lblMW.AutoSize = True
        Me.lblMW.Location = New System.Drawing.Point(6, 286)
        Me.lblMW.Name = "lblMW"
        Me.lblMW.Size = New System.Drawing.Size(244, 13)
        Me.lblMW.TabIndex = 25
        Me.lblMW.Text = "Mittleres Lastmoment der Arbeitsmaschine Mw/Mn"
        '
        'numMK
        '
        Me.numMK.CalculateExact = True
        Me.numMK.Decimale = 3
        Me.numMK.ErrorColor = System.Drawing.Color.Red
        Me.numMK.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numMK.ErrorMsg = "Nur numerische Eingaben!"
        Me.numMK.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numMK.ErrorMsgTitle = "Eingabefehler"
        Me.numMK.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numMK.Location = New System.Drawing.Point(256, 256)
        Me.numMK.MaximumValue = 100
        Me.numMK.MinimumValue = 0.001
        Me.numMK.Name = "numMK"
        Me.numMK.NegativColor = System.Drawing.Color.Red
        Me.numMK.NegativValue = True
        Me.numMK.NumValue = 2.6
        Me.numMK.Size = New System.Drawing.Size(68, 20)
        Me.numMK.TabIndex = 24
        Me.numMK.Text = "2,6"
        Me.numMK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMK.ToolTip = "Nur numerische Eingaben"
        '
        'numMA
        '
        Me.numMA.CalculateExact = True
        Me.numMA.Decimale = 3
        Me.numMA.ErrorColor = System.Drawing.Color.Red
        Me.numMA.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numMA.ErrorMsg = "Nur numerische Eingaben!"
        Me.numMA.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numMA.ErrorMsgTitle = "Eingabefehler"
        Me.numMA.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numMA.Location = New System.Drawing.Point(256, 230)
        Me.numMA.MaximumValue = 100
        Me.numMA.MinimumValue = 0.001
        Me.numMA.Name = "numMA"
        Me.numMA.NegativColor = System.Drawing.Color.Red
        Me.numMA.NegativValue = True
        Me.numMA.NumValue = 2.3
        Me.numMA.Size = New System.Drawing.Size(68, 20)
        Me.numMA.TabIndex = 23
        Me.numMA.Text = "2,3"
        Me.numMA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMA.ToolTip = "Nur numerische Eingaben"
        '
        'lblMK
        '
        Me.lblMK.AutoSize = True
        Me.lblMK.Location = New System.Drawing.Point(6, 259)
        Me.lblMK.Name = "lblMK"
        Me.lblMK.Size = New System.Drawing.Size(161, 13)
        Me.lblMK.TabIndex = 22
        Me.lblMK.Text = "Nominiertes Kippmoment Mk/Mn"
        '
        'lblMA
        '
        Me.lblMA.AutoSize = True
        Me.lblMA.Location = New System.Drawing.Point(6, 233)
        Me.lblMA.Name = "lblMA"
        Me.lblMA.Size = New System.Drawing.Size(170, 13)
        Me.lblMA.TabIndex = 21
        Me.lblMA.Text = "Nominiertes Anlaufmoment Ma/Mn"
        '
        'numIAM
        '
        Me.numIAM.CalculateExact = True
        Me.numIAM.Decimale = 2
        Me.numIAM.ErrorColor = System.Drawing.Color.Red
        Me.numIAM.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numIAM.ErrorMsg = "Nur numerische Eingaben!"
        Me.numIAM.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numIAM.ErrorMsgTitle = "Eingabefehler"
        Me.numIAM.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numIAM.Location = New System.Drawing.Point(256, 204)
        Me.numIAM.MaximumValue = 1000
        Me.numIAM.MinimumValue = 0.001
        Me.numIAM.Name = "numIAM"
        Me.numIAM.NegativColor = System.Drawing.Color.Red
        Me.numIAM.NegativValue = True
        Me.numIAM.NumValue = 10
        Me.numIAM.Size = New System.Drawing.Size(68, 20)
        Me.numIAM.TabIndex = 20
        Me.numIAM.Text = "10"
        Me.numIAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numIAM.ToolTip = "Nur numerische Eingaben"
        '
        'lblIAM_
        '
        Me.lblIAM_.AutoSize = True
        Me.lblIAM_.Location = New System.Drawing.Point(330, 207)
        Me.lblIAM_.Name = "lblIAM_"
        Me.lblIAM_.Size = New System.Drawing.Size(30, 13)
        Me.lblIAM_.TabIndex = 19
        Me.lblIAM_.Text = "kgm²"
        '
        'lblIAM
        '
        Me.lblIAM.AutoSize = True
        Me.lblIAM.Location = New System.Drawing.Point(6, 207)
        Me.lblIAM.Name = "lblIAM"
        Me.lblIAM.Size = New System.Drawing.Size(239, 13)
        Me.lblIAM.TabIndex = 18
        Me.lblIAM.Text = "Massenträgheitsmoment der Arbeitsmaschine Iam"
        '
        'numIM
        '
        Me.numIM.CalculateExact = True
        Me.numIM.Decimale = 3
        Me.numIM.ErrorColor = System.Drawing.Color.Red
        Me.numIM.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numIM.ErrorMsg = "Nur numerische Eingaben!"
        Me.numIM.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numIM.ErrorMsgTitle = "Eingabefehler"
        Me.numIM.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numIM.Location = New System.Drawing.Point(256, 178)
        Me.numIM.MaximumValue = 100
        Me.numIM.MinimumValue = 0.001
        Me.numIM.Name = "numIM"
        Me.numIM.NegativColor = System.Drawing.Color.Red
        Me.numIM.NegativValue = True
        Me.numIM.NumValue = 0.35
        Me.numIM.Size = New System.Drawing.Size(68, 20)
        Me.numIM.TabIndex = 17
        Me.numIM.Text = "0,35"
        Me.numIM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numIM.ToolTip = "Nur numerische Eingaben"
        '
        'lblIM_
        '
        Me.lblIM_.AutoSize = True
        Me.lblIM_.Location = New System.Drawing.Point(331, 181)
        Me.lblIM_.Name = "lblIM_"
        Me.lblIM_.Size = New System.Drawing.Size(30, 13)
        Me.lblIM_.TabIndex = 16
        Me.lblIM_.Text = "kgm²"
        '
        'lblIM
        '
        Me.lblIM.AutoSize = True
        Me.lblIM.Location = New System.Drawing.Point(6, 181)
        Me.lblIM.Name = "lblIM"
        Me.lblIM.Size = New System.Drawing.Size(190, 13)
        Me.lblIM.TabIndex = 15
        Me.lblIM.Text = "Massenträgheitsmoment des Motors Im"
        '
        'numIB
        '
        Me.numIB.CalculateExact = True
        Me.numIB.Decimale = 3
        Me.numIB.ErrorColor = System.Drawing.Color.Red
        Me.numIB.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numIB.ErrorMsg = "Nur numerische Eingaben!"
        Me.numIB.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numIB.ErrorMsgTitle = "Eingabefehler"
        Me.numIB.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numIB.Location = New System.Drawing.Point(256, 152)
        Me.numIB.MaximumValue = 1
        Me.numIB.MinimumValue = 0
        Me.numIB.Name = "numIB"
        Me.numIB.NegativColor = System.Drawing.Color.Red
        Me.numIB.NegativValue = True
        Me.numIB.NumValue = 0.8
        Me.numIB.Size = New System.Drawing.Size(68, 20)
        Me.numIB.TabIndex = 14
        Me.numIB.Text = "0,8"
        Me.numIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numIB.ToolTip = "Nur numerische Eingaben"
        '
        'lblIB
        '
        Me.lblIB.AutoSize = True
        Me.lblIB.Location = New System.Drawing.Point(6, 155)
        Me.lblIB.Name = "lblIB"
        Me.lblIB.Size = New System.Drawing.Size(179, 13)
        Me.lblIB.TabIndex = 13
        Me.lblIB.Text = "Verhältnis Betriebs-/Nennstrom Ib/In"
        '
        'numIA
        '
        Me.numIA.CalculateExact = True
        Me.numIA.Decimale = 3
        Me.numIA.ErrorColor = System.Drawing.Color.Red
        Me.numIA.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numIA.ErrorMsg = "Nur numerische Eingaben!"
        Me.numIA.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numIA.ErrorMsgTitle = "Eingabefehler"
        Me.numIA.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numIA.Location = New System.Drawing.Point(256, 126)
        Me.numIA.MaximumValue = 20
        Me.numIA.MinimumValue = 1
        Me.numIA.Name = "numIA"
        Me.numIA.NegativColor = System.Drawing.Color.Red
        Me.numIA.NegativValue = True
        Me.numIA.NumValue = 6.5
        Me.numIA.Size = New System.Drawing.Size(68, 20)
        Me.numIA.TabIndex = 12
        Me.numIA.Text = "6,5"
        Me.numIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numIA.ToolTip = "Nur numerische Eingaben"
        '
        'lblIA
        '
        Me.lblIA.AutoSize = True
        Me.lblIA.Location = New System.Drawing.Point(6, 129)
        Me.lblIA.Name = "lblIA"
        Me.lblIA.Size = New System.Drawing.Size(171, 13)
        Me.lblIA.TabIndex = 11
        Me.lblIA.Text = "Verhältnis Anlauf-/Nennstrom Ia/In"
        '
        'lblNN_
        '
        Me.lblNN_.AutoSize = True
        Me.lblNN_.Location = New System.Drawing.Point(331, 52)
        Me.lblNN_.Name = "lblNN_"
        Me.lblNN_.Size = New System.Drawing.Size(32, 13)
        Me.lblNN_.TabIndex = 10
        Me.lblNN_.Text = "min-1"
        '
        'lblPM_
        '
        Me.lblPM_.AutoSize = True
        Me.lblPM_.Location = New System.Drawing.Point(331, 26)
        Me.lblPM_.Name = "lblPM_"
        Me.lblPM_.Size = New System.Drawing.Size(24, 13)
        Me.lblPM_.TabIndex = 9
        Me.lblPM_.Text = "kW"
        '
        'numN
        '
        Me.numN.CalculateExact = True
        Me.numN.Decimale = 0
        Me.numN.ErrorColor = System.Drawing.Color.Red
        Me.numN.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numN.ErrorMsg = "Nur numerische Eingaben!"
        Me.numN.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numN.ErrorMsgTitle = "Eingabefehler"
        Me.numN.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numN.Location = New System.Drawing.Point(257, 49)
        Me.numN.MaximumValue = 5000
        Me.numN.MinimumValue = 1
        Me.numN.Name = "numN"
        Me.numN.NegativColor = System.Drawing.Color.Red
        Me.numN.NegativValue = True
        Me.numN.NumValue = 1480
        Me.numN.Size = New System.Drawing.Size(68, 20)
        Me.numN.TabIndex = 8
        Me.numN.Text = "1480"
        Me.numN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numN.ToolTip = "Nur numerische Eingaben"
        '
        'lblNN
        '
        Me.lblNN.AutoSize = True
        Me.lblNN.Location = New System.Drawing.Point(6, 52)
        Me.lblNN.Name = "lblNN"
        Me.lblNN.Size = New System.Drawing.Size(82, 13)
        Me.lblNN.TabIndex = 7
        Me.lblNN.Text = "Nenndrehzahl n"
        '
        'numCOSPH
        '
        Me.numCOSPH.CalculateExact = True
        Me.numCOSPH.Decimale = 3
        Me.numCOSPH.ErrorColor = System.Drawing.Color.Red
        Me.numCOSPH.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numCOSPH.ErrorMsg = "Nur numerische Eingaben!"
        Me.numCOSPH.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numCOSPH.ErrorMsgTitle = "Eingabefehler"
        Me.numCOSPH.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numCOSPH.Location = New System.Drawing.Point(257, 100)
        Me.numCOSPH.MaximumValue = 0.999
        Me.numCOSPH.MinimumValue = 0.001
        Me.numCOSPH.Name = "numCOSPH"
        Me.numCOSPH.NegativColor = System.Drawing.Color.Red
        Me.numCOSPH.NegativValue = True
        Me.numCOSPH.NumValue = 0.85
        Me.numCOSPH.Size = New System.Drawing.Size(68, 20)
        Me.numCOSPH.TabIndex = 6
        Me.numCOSPH.Text = "0,85"
        Me.numCOSPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numCOSPH.ToolTip = "Nur numerische Eingaben"
        '
        'lblCOSPH
        '
        Me.lblCOSPH.AutoSize = True
        Me.lblCOSPH.Location = New System.Drawing.Point(6, 103)
        Me.lblCOSPH.Name = "lblCOSPH"
        Me.lblCOSPH.Size = New System.Drawing.Size(138, 13)
        Me.lblCOSPH.TabIndex = 5
        Me.lblCOSPH.Text = "Nennleistungsfaktor cos-phi"
        '
        'numETA
        '
        Me.numETA.CalculateExact = True
        Me.numETA.Decimale = 3
        Me.numETA.ErrorColor = System.Drawing.Color.Red
        Me.numETA.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numETA.ErrorMsg = "Nur numerische Eingaben!"
        Me.numETA.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numETA.ErrorMsgTitle = "Eingabefehler"
        Me.numETA.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numETA.Location = New System.Drawing.Point(257, 73)
        Me.numETA.MaximumValue = 0.999
        Me.numETA.MinimumValue = 0.001
        Me.numETA.Name = "numETA"
        Me.numETA.NegativColor = System.Drawing.Color.Red
        Me.numETA.NegativValue = True
        Me.numETA.NumValue = 0.93
        Me.numETA.Size = New System.Drawing.Size(68, 20)
        Me.numETA.TabIndex = 4
        Me.numETA.Text = "0,93"
        Me.numETA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numETA.ToolTip = "Nur numerische Eingaben"
        '
        'numPM
        '
        Me.numPM.CalculateExact = True
        Me.numPM.Decimale = 2
        Me.numPM.ErrorColor = System.Drawing.Color.Red
        Me.numPM.ErrorMinMaxMsg = "Die Eingabe ist nicht im zulässigen Wertebereich!"
        Me.numPM.ErrorMsg = "Nur numerische Eingaben!"
        Me.numPM.ErrorMsgPart = "Weiter (und die Eingabe auf 0 setzen)? "
        Me.numPM.ErrorMsgTitle = "Eingabefehler"
        Me.numPM.ErrorNegativMsg = "Negative Eingaben sind nicht zulässig!"
        Me.numPM.Location = New System.Drawing.Point(257, 23)
        Me.numPM.MaximumValue = 10000
        Me.numPM.MinimumValue = 1
        Me.numPM.Name = "numPM"
        Me.numPM.NegativColor = System.Drawing.Color.Red
        Me.numPM.NegativValue = True
        Me.numPM.NumValue = 30
        Me.numPM.Size = New System.Drawing.Size(68, 20)
        Me.numPM.TabIndex = 2
        Me.numPM.Text = "30"
        Me.numPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numPM.ToolTip = "Nur numerische Eingaben"
        '
        'lblETA
        '
        Me.lblETA.AutoSize = True
        Me.lblETA.Location = New System.Drawing.Point(6, 76)
        Me.lblETA.Name = "lblETA"
        Me.lblETA.Size = New System.Drawing.Size(114, 13)
        Me.lblETA.TabIndex = 1
        Me.lblETA.Text = "Nennwirkungsgrad eta"
        '
        'lblPM
        '
        Me.lblPM.AutoSize = True
        Me.lblPM.Location = New System.Drawing.Point(6, 26)
        Me.lblPM.Name = "lblPM"
        Me.lblPM.Size = New System.Drawing.Size(85, 13)
        Me.lblPM.TabIndex = 0
        Me.lblPM.Text = "Nennleistung Pn"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAbbruch)
        Me.GroupBox2.Controls.Add(Me.btnEingabe)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 333)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(370, 79)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Image = My.Resources.Resources.Clear_16x16
        Me.btnAbbruch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbbruch.Location = New System.Drawing.Point(51, 19)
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
        Me.btnEingabe.Location = New System.Drawing.Point(232, 19)
        Me.btnEingabe.Name = "btnEingabe"
        Me.btnEingabe.Size = New System.Drawing.Size(93, 43)
        Me.btnEingabe.TabIndex = 0
        Me.btnEingabe.Text = "Eingabe"
        Me.btnEingabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEingabe.UseVisualStyleBackColor = True
        '
        'frmMotor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 425)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMotor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Motor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numETA As NumValueInputLib.NumValueInput
    Friend WithEvents numPM As NumValueInputLib.NumValueInput
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents lblPM As System.Windows.Forms.Label
    Friend WithEvents numCOSPH As NumValueInputLib.NumValueInput
    Friend WithEvents lblCOSPH As System.Windows.Forms.Label
    Friend WithEvents numN As NumValueInputLib.NumValueInput
    Friend WithEvents lblNN As System.Windows.Forms.Label
    Friend WithEvents lblNN_ As System.Windows.Forms.Label
    Friend WithEvents lblPM_ As System.Windows.Forms.Label
    Friend WithEvents numIA As NumValueInputLib.NumValueInput
    Friend WithEvents lblIA As System.Windows.Forms.Label
    Friend WithEvents numIB As NumValueInputLib.NumValueInput
    Friend WithEvents lblIB As System.Windows.Forms.Label
    Friend WithEvents numIM As NumValueInputLib.NumValueInput
    Friend WithEvents lblIM_ As System.Windows.Forms.Label
    Friend WithEvents lblIM As System.Windows.Forms.Label
    Friend WithEvents lblIAM_ As System.Windows.Forms.Label
    Friend WithEvents lblIAM As System.Windows.Forms.Label
    Friend WithEvents numIAM As NumValueInputLib.NumValueInput
    Friend WithEvents numMK As NumValueInputLib.NumValueInput
    Friend WithEvents numMA As NumValueInputLib.NumValueInput
    Friend WithEvents lblMK As System.Windows.Forms.Label
    Friend WithEvents lblMA As System.Windows.Forms.Label
    Friend WithEvents numMW As NumValueInputLib.NumValueInput
    Friend WithEvents lblMW As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnEingabe As System.Windows.Forms.Button
End Class
