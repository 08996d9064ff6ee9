Partial Class MainForm
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'txtPDLong90Qty
        '
        Me.txtPDLong90Qty.Name = "txtPDLong90Qty"
        Me.txtPDLong90Qty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDLong90Qty.TabIndex = 121
        Me.txtPDLong90Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDLong90
        '
        Me.lblPDLong90.AutoSize = True
        Me.lblPDLong90.Location = New System.Drawing.Point(12, 69)
        Me.lblPDLong90.Name = "lblPDLong90"
        Me.lblPDLong90.Size = New System.Drawing.Size(118, 13)
        Me.lblPDLong90.TabIndex = 122
        Me.lblPDLong90.Text = "Long Radius 90° Elbow"
        Me.lblPDLong90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPDReg90Qty
        '
        Me.txtPDReg90Qty.Location = New System.Drawing.Point(130, 43)
        Me.txtPDReg90Qty.Name = "txtPDReg90Qty"
        Me.txtPDReg90Qty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDReg90Qty.TabIndex = 119
        Me.txtPDReg90Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDRegElbow
        '
        Me.lblPDRegElbow.Location = New System.Drawing.Point(15, 45)
        Me.lblPDRegElbow.Name = "lblPDRegElbow"
        Me.lblPDRegElbow.Size = New System.Drawing.Size(115, 13)
        Me.lblPDRegElbow.TabIndex = 120
        Me.lblPDRegElbow.Text = " Regular 90° Elbow"
        Me.lblPDRegElbow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPDRun
        '
        Me.txtPDRun.Location = New System.Drawing.Point(193, 13)
        Me.txtPDRun.Name = "txtPDRun"
        Me.txtPDRun.Size = New System.Drawing.Size(51, 20)
        Me.txtPDRun.TabIndex = 116
        Me.txtPDRun.Text = "0"
        Me.txtPDRun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(143, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 117
        Me.Label16.Text = "Pipe Run"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDRunUnits
        '
        Me.lblPDRunUnits.AutoSize = True
        Me.lblPDRunUnits.Location = New System.Drawing.Point(247, 15)
        Me.lblPDRunUnits.Name = "lblPDRunUnits"
        Me.lblPDRunUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPDRunUnits.TabIndex = 118
        Me.lblPDRunUnits.Text = "Feet"
        '
        'checkLenTELHelp
        '
        Me.checkLenTELHelp.AutoSize = True
        Me.checkLenTELHelp.Location = New System.Drawing.Point(410, 6)
        Me.checkLenTELHelp.Name = "checkLenTELHelp"
        Me.checkLenTELHelp.Size = New System.Drawing.Size(232, 17)
        Me.checkLenTELHelp.TabIndex = 153
        Me.checkLenTELHelp.Text = "Help with Total Equivalent Length (T.E.L.)**"
        Me.checkLenTELHelp.UseVisualStyleBackColor = True
        '
        'txtPDInstr1
        '
        Me.txtPDInstr1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPDInstr1.ForeColor = System.Drawing.Color.Black
        Me.txtPDInstr1.Location = New System.Drawing.Point(8, 320)
        Me.txtPDInstr1.Multiline = True
        Me.txtPDInstr1.Name = "txtPDInstr1"
        Me.txtPDInstr1.ReadOnly = True
        Me.txtPDInstr1.Size = New System.Drawing.Size(389, 30)
        Me.txtPDInstr1.TabIndex = 152
        Me.txtPDInstr1.Text = "*If available, friction is carried from Flow/Pressure Drop Scale"
        '
        'groupPDTotal
        '
        groupPDTotal.Controls.Add(Me.Label2)
        groupPDTotal.Controls.Add(Me.txtPDConvTOTkPa)
        groupPDTotal.Controls.Add(Me.txtPDConvTOTFeet)
        groupPDTotal.Controls.Add(Me.txtPDConvTOTPSI)
        groupPDTotal.Controls.Add(Me.Label19)
        groupPDTotal.Controls.Add(Me.lblPDConvFeetTotUnits)
        groupPDTotal.Controls.Add(Me.lblPDConvMeterTOTUnits)
        groupPDTotal.Controls.Add(Me.Label21)
        groupPDTotal.Controls.Add(Me.txtPDConvTOTBars)
        groupPDTotal.Controls.Add(Me.txtPDConvTOTMeters)
        Me.groupPDTotal.Location = New System.Drawing.Point(240, 112)
        Me.groupPDTotal.Name = "groupPDTotal"
        Me.groupPDTotal.Size = New System.Drawing.Size(164, 144)
        Me.groupPDTotal.TabIndex = 150
        Me.groupPDTotal.TabStop = False
        Me.groupPDTotal.Text = "Total Head Loss"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "kPa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPDConvTOTkPa
        '
        Me.txtPDConvTOTkPa.Enabled = False
        Me.txtPDConvTOTkPa.Location = New System.Drawing.Point(6, 119)
        Me.txtPDConvTOTkPa.Name = "txtPDConvTOTkPa"
        Me.txtPDConvTOTkPa.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTOTkPa.TabIndex = 149
        Me.txtPDConvTOTkPa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPDConvTOTFeet
        '
        Me.txtPDConvTOTFeet.Enabled = False
        Me.txtPDConvTOTFeet.Location = New System.Drawing.Point(6, 18)
        Me.txtPDConvTOTFeet.Name = "txtPDConvTOTFeet"
        Me.txtPDConvTOTFeet.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTOTFeet.TabIndex = 141
        Me.txtPDConvTOTFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPDConvTOTPSI
        '
        Me.txtPDConvTOTPSI.Enabled = False
        Me.txtPDConvTOTPSI.Location = New System.Drawing.Point(6, 44)
        Me.txtPDConvTOTPSI.Name = "txtPDConvTOTPSI"
        Me.txtPDConvTOTPSI.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTOTPSI.TabIndex = 142
        Me.txtPDConvTOTPSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(80, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 148
        Me.Label19.Text = "Bar"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDConvFeetTotUnits
        '
        Me.lblPDConvFeetTotUnits.AutoSize = True
        Me.lblPDConvFeetTotUnits.Location = New System.Drawing.Point(80, 21)
        Me.lblPDConvFeetTotUnits.Name = "lblPDConvFeetTotUnits"
        Me.lblPDConvFeetTotUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPDConvFeetTotUnits.TabIndex = 143
        Me.lblPDConvFeetTotUnits.Text = "Feet"
        Me.lblPDConvFeetTotUnits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDConvMeterTOTUnits
        '
        Me.lblPDConvMeterTOTUnits.AutoSize = True
        Me.lblPDConvMeterTOTUnits.Location = New System.Drawing.Point(80, 73)
        Me.lblPDConvMeterTOTUnits.Name = "lblPDConvMeterTOTUnits"
        Me.lblPDConvMeterTOTUnits.Size = New System.Drawing.Size(39, 13)
        Me.lblPDConvMeterTOTUnits.TabIndex = 147
        Me.lblPDConvMeterTOTUnits.Text = "Meters"
        Me.lblPDConvMeterTOTUnits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(80, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 144
        Me.Label21.Text = "PSI"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPDConvTOTBars
        '
        Me.txtPDConvTOTBars.Enabled = False
        Me.txtPDConvTOTBars.Location = New System.Drawing.Point(6, 95)
        Me.txtPDConvTOTBars.Name = "txtPDConvTOTBars"
        Me.txtPDConvTOTBars.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTOTBars.TabIndex = 146
        Me.txtPDConvTOTBars.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPDConvTOTMeters
        '
        Me.txtPDConvTOTMeters.Enabled = False
        Me.txtPDConvTOTMeters.Location = New System.Drawing.Point(6, 70)
        Me.txtPDConvTOTMeters.Name = "txtPDConvTOTMeters"
        Me.txtPDConvTOTMeters.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTOTMeters.TabIndex = 145
        Me.txtPDConvTOTMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'groupPDTEL
        '
        groupPDTEL.Controls.Add(Me.txtPDConvTELFeet)
        groupPDTEL.Controls.Add(Me.lblPDConvFeetUnits)
        groupPDTEL.Controls.Add(Me.txtPDConvTELMeters)
        groupPDTEL.Controls.Add(Me.lblPDConvMeterUnits)
        Me.groupPDTEL.Location = New System.Drawing.Point(240, 8)
        Me.groupPDTEL.Name = "groupPDTEL"
        Me.groupPDTEL.Size = New System.Drawing.Size(164, 90)
        Me.groupPDTEL.TabIndex = 149
        Me.groupPDTEL.TabStop = False
        Me.groupPDTEL.Text = "Pipe Length"
        '
        'txtPDConvTELFeet
        '
        Me.txtPDConvTELFeet.Enabled = False
        Me.txtPDConvTELFeet.Location = New System.Drawing.Point(6, 26)
        Me.txtPDConvTELFeet.Name = "txtPDConvTELFeet"
        Me.txtPDConvTELFeet.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTELFeet.TabIndex = 133
        Me.txtPDConvTELFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPDConvFeetUnits
        '
        Me.lblPDConvFeetUnits.AutoSize = True
        Me.lblPDConvFeetUnits.Location = New System.Drawing.Point(80, 29)
        Me.lblPDConvFeetUnits.Name = "lblPDConvFeetUnits"
        Me.lblPDConvFeetUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPDConvFeetUnits.TabIndex = 135
        Me.lblPDConvFeetUnits.Text = "Feet"
        Me.lblPDConvFeetUnits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPDConvTELMeters
        '
        Me.txtPDConvTELMeters.Enabled = False
        Me.txtPDConvTELMeters.Location = New System.Drawing.Point(6, 52)
        Me.txtPDConvTELMeters.Name = "txtPDConvTELMeters"
        Me.txtPDConvTELMeters.Size = New System.Drawing.Size(68, 20)
        Me.txtPDConvTELMeters.TabIndex = 137
        Me.txtPDConvTELMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPDConvMeterUnits
        '
        Me.lblPDConvMeterUnits.AutoSize = True
        Me.lblPDConvMeterUnits.Location = New System.Drawing.Point(80, 52)
        Me.lblPDConvMeterUnits.Name = "lblPDConvMeterUnits"
        Me.lblPDConvMeterUnits.Size = New System.Drawing.Size(39, 13)
        Me.lblPDConvMeterUnits.TabIndex = 139
        Me.lblPDConvMeterUnits.Text = "Meters"
        Me.lblPDConvMeterUnits.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLenTitle
        '
        Me.lblLenTitle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblLenTitle.Controls.Add(Me.txtPDLength)
        Me.lblLenTitle.Controls.Add(Me.picPDLockTotal)
        Me.lblLenTitle.Controls.Add(Me.lblPDLength)
        Me.lblLenTitle.Controls.Add(Me.picPDLockLoss)
        Me.lblLenTitle.Controls.Add(Me.lblPDLengthUnits)
        Me.lblLenTitle.Controls.Add(Me.picPDLockLength)
        Me.lblLenTitle.Controls.Add(Me.txtPDLoss)
        Me.lblLenTitle.Controls.Add(Me.lblPDTotalUnits)
        Me.lblLenTitle.Controls.Add(Me.lblPDLoss)
        Me.lblLenTitle.Controls.Add(Me.lblPDTotal)
        Me.lblLenTitle.Controls.Add(Me.lblPDLossUnits)
        Me.lblLenTitle.Controls.Add(Me.txtPDTotal)
        Me.lblLenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLenTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblLenTitle.Name = "lblLenTitle"
        Me.lblLenTitle.Size = New System.Drawing.Size(222, 291)
        Me.lblLenTitle.TabIndex = 132
        Me.lblLenTitle.TabStop = False
        Me.lblLenTitle.Text = "Length/Pressure Drop"
        '
        'txtPDLength
        '
        Me.txtPDLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDLength.Location = New System.Drawing.Point(30, 49)
        Me.txtPDLength.Name = "txtPDLength"
        Me.txtPDLength.Size = New System.Drawing.Size(64, 20)
        Me.txtPDLength.TabIndex = 113
        Me.txtPDLength.Text = "500"
        Me.txtPDLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picPDLockTotal
        '
        Me.picPDLockTotal.Image = CType(resources.GetObject("picPDLockTotal.Image"), System.Drawing.Image)
        Me.picPDLockTotal.InitialImage = CType(resources.GetObject("picPDLockTotal.InitialImage"), System.Drawing.Image)
        Me.picPDLockTotal.Location = New System.Drawing.Point(4, 176)
        Me.picPDLockTotal.Name = "picPDLockTotal"
        Me.picPDLockTotal.Size = New System.Drawing.Size(17, 17)
        Me.picPDLockTotal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPDLockTotal.TabIndex = 131
        Me.picPDLockTotal.TabStop = False
        '
        'lblPDLength
        '
        Me.lblPDLength.AutoSize = True
        Me.lblPDLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDLength.Location = New System.Drawing.Point(27, 33)
        Me.lblPDLength.Name = "lblPDLength"
        Me.lblPDLength.Size = New System.Drawing.Size(102, 13)
        Me.lblPDLength.TabIndex = 114
        Me.lblPDLength.Text = "Pipe Length (T.E.L.)"
        '
        'picPDLockLoss
        '
        Me.picPDLockLoss.Image = CType(resources.GetObject("picPDLockLoss.Image"), System.Drawing.Image)
        Me.picPDLockLoss.InitialImage = CType(resources.GetObject("picPDLockLoss.InitialImage"), System.Drawing.Image)
        Me.picPDLockLoss.Location = New System.Drawing.Point(4, 115)
        Me.picPDLockLoss.Name = "picPDLockLoss"
        Me.picPDLockLoss.Size = New System.Drawing.Size(17, 17)
        Me.picPDLockLoss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPDLockLoss.TabIndex = 130
        Me.picPDLockLoss.TabStop = False
        '
        'lblPDLengthUnits
        '
        Me.lblPDLengthUnits.AutoSize = True
        Me.lblPDLengthUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDLengthUnits.Location = New System.Drawing.Point(100, 50)
        Me.lblPDLengthUnits.Name = "lblPDLengthUnits"
        Me.lblPDLengthUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPDLengthUnits.TabIndex = 115
        Me.lblPDLengthUnits.Text = "Feet"
        '
        'picPDLockLength
        '
        Me.picPDLockLength.Image = CType(resources.GetObject("picPDLockLength.Image"), System.Drawing.Image)
        Me.picPDLockLength.InitialImage = CType(resources.GetObject("picPDLockLength.InitialImage"), System.Drawing.Image)
        Me.picPDLockLength.Location = New System.Drawing.Point(4, 52)
        Me.picPDLockLength.Name = "picPDLockLength"
        Me.picPDLockLength.Size = New System.Drawing.Size(17, 17)
        Me.picPDLockLength.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPDLockLength.TabIndex = 129
        Me.picPDLockLength.TabStop = False
        '
        'txtPDLoss
        '
        Me.txtPDLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDLoss.Location = New System.Drawing.Point(30, 111)
        Me.txtPDLoss.Name = "txtPDLoss"
        Me.txtPDLoss.Size = New System.Drawing.Size(64, 20)
        Me.txtPDLoss.TabIndex = 123
        Me.txtPDLoss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPDTotalUnits
        '
        Me.lblPDTotalUnits.AutoSize = True
        Me.lblPDTotalUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDTotalUnits.Location = New System.Drawing.Point(97, 176)
        Me.lblPDTotalUnits.Name = "lblPDTotalUnits"
        Me.lblPDTotalUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPDTotalUnits.TabIndex = 128
        Me.lblPDTotalUnits.Text = "Feet"
        '
        'lblPDLoss
        '
        Me.lblPDLoss.AutoSize = True
        Me.lblPDLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDLoss.Location = New System.Drawing.Point(27, 92)
        Me.lblPDLoss.Name = "lblPDLoss"
        Me.lblPDLoss.Size = New System.Drawing.Size(70, 13)
        Me.lblPDLoss.TabIndex = 124
        Me.lblPDLoss.Text = "*Friction Loss"
        '
        'lblPDTotal
        '
        Me.lblPDTotal.AutoSize = True
        Me.lblPDTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDTotal.Location = New System.Drawing.Point(27, 157)
        Me.lblPDTotal.Name = "lblPDTotal"
        Me.lblPDTotal.Size = New System.Drawing.Size(101, 13)
        Me.lblPDTotal.TabIndex = 127
        Me.lblPDTotal.Text = "Total Pressure Drop"
        '
        'lblPDLossUnits
        '
        Me.lblPDLossUnits.AutoSize = True
        Me.lblPDLossUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDLossUnits.Location = New System.Drawing.Point(100, 114)
        Me.lblPDLossUnits.Name = "lblPDLossUnits"
        Me.lblPDLossUnits.Size = New System.Drawing.Size(111, 13)
        Me.lblPDLossUnits.TabIndex = 125
        Me.lblPDLossUnits.Text = "Feet/100 Feet of Pipe"
        '
        'txtPDTotal
        '
        Me.txtPDTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDTotal.Location = New System.Drawing.Point(30, 173)
        Me.txtPDTotal.Name = "txtPDTotal"
        Me.txtPDTotal.Size = New System.Drawing.Size(64, 20)
        Me.txtPDTotal.TabIndex = 126
        Me.txtPDTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Image7
        Me.PictureBox6.Location = New System.Drawing.Point(191, 128)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(456, 277)
        Me.PictureBox6.TabIndex = 161
        Me.PictureBox6.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtNPSHInstr1)
        Me.TabPage6.Controls.Add(Me.lblNSPHVPInstruct)
        Me.TabPage6.Controls.Add(Me.groupNPSH)
        Me.TabPage6.Controls.Add(Me.txtNPSHInstr2)
        Me.TabPage6.Controls.Add(Me.groupNPSHType)
        Me.TabPage6.Controls.Add(Me.picNPSH4)
        Me.TabPage6.Controls.Add(Me.picNPSH3)
        Me.TabPage6.Controls.Add(Me.picNPSH1)
        Me.TabPage6.Controls.Add(Me.picNPSH2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(821, 430)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "NSPHa "
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtNPSHInstr1
        '
        Me.txtNPSHInstr1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNPSHInstr1.ForeColor = System.Drawing.Color.Black
        Me.txtNPSHInstr1.Location = New System.Drawing.Point(6, 304)
        Me.txtNPSHInstr1.Multiline = True
        Me.txtNPSHInstr1.Name = "txtNPSHInstr1"
        Me.txtNPSHInstr1.ReadOnly = True
        Me.txtNPSHInstr1.Size = New System.Drawing.Size(396, 23)
        Me.txtNPSHInstr1.TabIndex = 162
        Me.txtNPSHInstr1.Text = "*Suction Piping Friction Loss from Point A to B. Brought over from PD scale."
        '
        'lblNSPHVPInstruct
        '
        Me.lblNSPHVPInstruct.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNSPHVPInstruct.ForeColor = System.Drawing.Color.Black
        Me.lblNSPHVPInstruct.Location = New System.Drawing.Point(6, 375)
        Me.lblNSPHVPInstruct.Multiline = True
        Me.lblNSPHVPInstruct.Name = "lblNSPHVPInstruct"
        Me.lblNSPHVPInstruct.ReadOnly = True
        Me.lblNSPHVPInstruct.Size = New System.Drawing.Size(396, 52)
        Me.lblNSPHVPInstruct.TabIndex = 159
        Me.lblNSPHVPInstruct.Text = "Water Vapor Pressure at the design temperature  is being used.  Since glycol solu" &
            "tions have a lower vapor pressure than water, the actual NPSHa will be slightly " &
            "higher."
        '
        'groupNPSH
        '
        Me.groupNPSH.BackColor = System.Drawing.Color.LightSteelBlue
        Me.groupNPSH.Controls.Add(Me.txtNPSHFlash)
        Me.groupNPSH.Controls.Add(Me.lblNPSHPointAUnits)
        Me.groupNPSH.Controls.Add(Me.txtNPSHPointA)
        Me.groupNPSH.Controls.Add(Me.lblNPSHDimZUnits)
        Me.groupNPSH.Controls.Add(Me.lblNPSHPointA)
        Me.groupNPSH.Controls.Add(Me.txtNPSHDimZ)
        Me.groupNPSH.Controls.Add(Me.lblSuctionLossUnits)
        Me.groupNPSH.Controls.Add(Me.lblNPSHHeight)
        Me.groupNPSH.Controls.Add(Me.lblNPSHElevation)
        Me.groupNPSH.Controls.Add(Me.lblNPSHEleUnits)
        Me.groupNPSH.Controls.Add(Me.checkNPSHVelHead)
        Me.groupNPSH.Controls.Add(Me.lblNSPHAnswer)
        Me.groupNPSH.Controls.Add(Me.lblNPSHAnswerUnits)
        Me.groupNPSH.Controls.Add(Me.txtNPSHAnswer)
        Me.groupNPSH.Controls.Add(Me.txtNPSHFriction)
        Me.groupNPSH.Controls.Add(Me.lblNPSHLoss)
        Me.groupNPSH.Controls.Add(Me.Label5)
        Me.groupNPSH.Controls.Add(Me.cboxElevation)
        Me.groupNPSH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupNPSH.Location = New System.Drawing.Point(6, 8)
        Me.groupNPSH.Name = "groupNPSH"
        Me.groupNPSH.Size = New System.Drawing.Size(396, 290)
        Me.groupNPSH.TabIndex = 156
        Me.groupNPSH.TabStop = False
        Me.groupNPSH.Text = "NPSHa Calculator"
        '
        'lblNPSHPointAUnits
        '
        Me.lblNPSHPointAUnits.AutoSize = True
        Me.lblNPSHPointAUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHPointAUnits.Location = New System.Drawing.Point(253, 207)
        Me.lblNPSHPointAUnits.Name = "lblNPSHPointAUnits"
        Me.lblNPSHPointAUnits.Size = New System.Drawing.Size(30, 13)
        Me.lblNPSHPointAUnits.TabIndex = 172
        Me.lblNPSHPointAUnits.Text = "PSIg"
        '
        'txtNPSHPointA
        '
        Me.txtNPSHPointA.Location = New System.Drawing.Point(192, 204)
        Me.txtNPSHPointA.Name = "txtNPSHPointA"
        Me.txtNPSHPointA.Size = New System.Drawing.Size(55, 20)
        Me.txtNPSHPointA.TabIndex = 171
        Me.txtNPSHPointA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNPSHDimZUnits
        '
        Me.lblNPSHDimZUnits.AutoSize = True
        Me.lblNPSHDimZUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHDimZUnits.Location = New System.Drawing.Point(253, 154)
        Me.lblNPSHDimZUnits.Name = "lblNPSHDimZUnits"
        Me.lblNPSHDimZUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblNPSHDimZUnits.TabIndex = 153
        Me.lblNPSHDimZUnits.Text = "Feet"
        '
        'lblNPSHPointA
        '
        Me.lblNPSHPointA.AutoSize = True
        Me.lblNPSHPointA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHPointA.Location = New System.Drawing.Point(189, 188)
        Me.lblNPSHPointA.Name = "lblNPSHPointA"
        Me.lblNPSHPointA.Size = New System.Drawing.Size(96, 13)
        Me.lblNPSHPointA.TabIndex = 154
        Me.lblNPSHPointA.Text = "Pressure at point A"
        Me.lblNPSHPointA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNPSHDimZ
        '
        Me.txtNPSHDimZ.Location = New System.Drawing.Point(192, 150)
        Me.txtNPSHDimZ.Name = "txtNPSHDimZ"
        Me.txtNPSHDimZ.Size = New System.Drawing.Size(55, 20)
        Me.txtNPSHDimZ.TabIndex = 151
        Me.txtNPSHDimZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSuctionLossUnits
        '
        Me.lblSuctionLossUnits.AutoSize = True
        Me.lblSuctionLossUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuctionLossUnits.Location = New System.Drawing.Point(286, 106)
        Me.lblSuctionLossUnits.Name = "lblSuctionLossUnits"
        Me.lblSuctionLossUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblSuctionLossUnits.TabIndex = 170
        Me.lblSuctionLossUnits.Text = "Feet"
        Me.lblSuctionLossUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNPSHHeight
        '
        Me.lblNPSHHeight.AutoSize = True
        Me.lblNPSHHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHHeight.Location = New System.Drawing.Point(189, 131)
        Me.lblNPSHHeight.Name = "lblNPSHHeight"
        Me.lblNPSHHeight.Size = New System.Drawing.Size(81, 13)
        Me.lblNPSHHeight.TabIndex = 152
        Me.lblNPSHHeight.Text = "Height of Dim Z"
        Me.lblNPSHHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNPSHElevation
        '
        Me.lblNPSHElevation.AutoSize = True
        Me.lblNPSHElevation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHElevation.Location = New System.Drawing.Point(185, 35)
        Me.lblNPSHElevation.Name = "lblNPSHElevation"
        Me.lblNPSHElevation.Size = New System.Drawing.Size(95, 13)
        Me.lblNPSHElevation.TabIndex = 169
        Me.lblNPSHElevation.Text = "Location Elevation"
        '
        'lblNPSHEleUnits
        '
        Me.lblNPSHEleUnits.AutoSize = True
        Me.lblNPSHEleUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHEleUnits.Location = New System.Drawing.Point(302, 54)
        Me.lblNPSHEleUnits.Name = "lblNPSHEleUnits"
        Me.lblNPSHEleUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblNPSHEleUnits.TabIndex = 168
        Me.lblNPSHEleUnits.Text = "Feet"
        Me.lblNPSHEleUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'checkNPSHVelHead
        '
        Me.checkNPSHVelHead.AutoSize = True
        Me.checkNPSHVelHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkNPSHVelHead.Location = New System.Drawing.Point(192, 242)
        Me.checkNPSHVelHead.Name = "checkNPSHVelHead"
        Me.checkNPSHVelHead.Size = New System.Drawing.Size(138, 17)
        Me.checkNPSHVelHead.TabIndex = 167
        Me.checkNPSHVelHead.Text = "Include Velocity Head**"
        Me.checkNPSHVelHead.UseVisualStyleBackColor = True
        '
        'lblNSPHAnswer
        '
        Me.lblNSPHAnswer.AutoSize = True
        Me.lblNSPHAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNSPHAnswer.Location = New System.Drawing.Point(19, 35)
        Me.lblNSPHAnswer.Name = "lblNSPHAnswer"
        Me.lblNSPHAnswer.Size = New System.Drawing.Size(125, 13)
        Me.lblNSPHAnswer.TabIndex = 166
        Me.lblNSPHAnswer.Text = "NPSH Available to Pump"
        '
        'lblNPSHAnswerUnits
        '
        Me.lblNPSHAnswerUnits.AutoSize = True
        Me.lblNPSHAnswerUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHAnswerUnits.Location = New System.Drawing.Point(106, 54)
        Me.lblNPSHAnswerUnits.Name = "lblNPSHAnswerUnits"
        Me.lblNPSHAnswerUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblNPSHAnswerUnits.TabIndex = 165
        Me.lblNPSHAnswerUnits.Text = "Feet"
        Me.lblNPSHAnswerUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNPSHAnswer
        '
        Me.txtNPSHAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNPSHAnswer.Location = New System.Drawing.Point(22, 51)
        Me.txtNPSHAnswer.Name = "txtNPSHAnswer"
        Me.txtNPSHAnswer.ReadOnly = True
        Me.txtNPSHAnswer.Size = New System.Drawing.Size(78, 20)
        Me.txtNPSHAnswer.TabIndex = 164
        Me.txtNPSHAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNPSHFriction
        '
        Me.txtNPSHFriction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNPSHFriction.ForeColor = System.Drawing.Color.Black
        Me.txtNPSHFriction.Location = New System.Drawing.Point(192, 103)
        Me.txtNPSHFriction.Name = "txtNPSHFriction"
        Me.txtNPSHFriction.Size = New System.Drawing.Size(88, 20)
        Me.txtNPSHFriction.TabIndex = 159
        Me.txtNPSHFriction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNPSHLoss
        '
        Me.lblNPSHLoss.AutoSize = True
        Me.lblNPSHLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNPSHLoss.Location = New System.Drawing.Point(189, 87)
        Me.lblNPSHLoss.Name = "lblNPSHLoss"
        Me.lblNPSHLoss.Size = New System.Drawing.Size(94, 13)
        Me.lblNPSHLoss.TabIndex = 158
        Me.lblNPSHLoss.Text = "Pipe Friction Loss*"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(148, -45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "Location Elevation"
        '
        'cboxElevation
        '
        Me.cboxElevation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxElevation.FormattingEnabled = True
        Me.cboxElevation.Location = New System.Drawing.Point(188, 51)
        Me.cboxElevation.Name = "cboxElevation"
        Me.cboxElevation.Size = New System.Drawing.Size(108, 21)
        Me.cboxElevation.TabIndex = 156
        '
        'txtNPSHInstr2
        '
        Me.txtNPSHInstr2.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNPSHInstr2.ForeColor = System.Drawing.Color.Black
        Me.txtNPSHInstr2.Location = New System.Drawing.Point(6, 334)
        Me.txtNPSHInstr2.Multiline = True
        Me.txtNPSHInstr2.Name = "txtNPSHInstr2"
        Me.txtNPSHInstr2.ReadOnly = True
        Me.txtNPSHInstr2.Size = New System.Drawing.Size(396, 35)
        Me.txtNPSHInstr2.TabIndex = 111
        Me.txtNPSHInstr2.Text = "**Do not include velocity head for system design.  Program uses pipe size & flow " &
            "from PD scale to calculate velocity."
        '
        'groupNPSHType
        '
        Me.groupNPSHType.Controls.Add(Me.picNPSHType)
        Me.groupNPSHType.Controls.Add(Me.rbNPSHClosedTop)
        Me.groupNPSHType.Controls.Add(Me.rbNPSHClosedNear)
        Me.groupNPSHType.Controls.Add(Me.rbNPSHOpenAbove)
        Me.groupNPSHType.Controls.Add(Me.rbNPSHOpenBelow)
        Me.groupNPSHType.Location = New System.Drawing.Point(415, 8)
        Me.groupNPSHType.Name = "groupNPSHType"
        Me.groupNPSHType.Size = New System.Drawing.Size(270, 290)
        Me.groupNPSHType.TabIndex = 4
        Me.groupNPSHType.TabStop = False
        Me.groupNPSHType.Text = "System Type"
        '
        'picNPSHType
        '
        Me.picNPSHType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picNPSHType.Image = My.Resources.Resources.system_o2
        Me.picNPSHType.Location = New System.Drawing.Point(30, 17)
        Me.picNPSHType.Name = "picNPSHType"
        Me.picNPSHType.Size = New System.Drawing.Size(218, 127)
        Me.picNPSHType.TabIndex = 6
        Me.picNPSHType.TabStop = False
        '
        'rbNPSHClosedTop
        '
        Me.rbNPSHClosedTop.AutoSize = True
        Me.rbNPSHClosedTop.Location = New System.Drawing.Point(15, 219)
        Me.rbNPSHClosedTop.Name = "rbNPSHClosedTop"
        Me.rbNPSHClosedTop.Size = New System.Drawing.Size(188, 17)
        Me.rbNPSHClosedTop.TabIndex = 5
        Me.rbNPSHClosedTop.Text = "Closed System - Tank below pump"
        Me.rbNPSHClosedTop.UseVisualStyleBackColor = True
        '
        'rbNPSHClosedNear
        '
        Me.rbNPSHClosedNear.AutoSize = True
        Me.rbNPSHClosedNear.Location = New System.Drawing.Point(15, 196)
        Me.rbNPSHClosedNear.Name = "rbNPSHClosedNear"
        Me.rbNPSHClosedNear.Size = New System.Drawing.Size(190, 17)
        Me.rbNPSHClosedNear.TabIndex = 4
        Me.rbNPSHClosedNear.Text = "Closed System - Tank above pump"
        Me.rbNPSHClosedNear.UseVisualStyleBackColor = True
        '
        'rbNPSHOpenAbove
        '
        Me.rbNPSHOpenAbove.AutoSize = True
        Me.rbNPSHOpenAbove.Checked = True
        Me.rbNPSHOpenAbove.Location = New System.Drawing.Point(15, 151)
        Me.rbNPSHOpenAbove.Name = "rbNPSHOpenAbove"
        Me.rbNPSHOpenAbove.Size = New System.Drawing.Size(179, 17)
        Me.rbNPSHOpenAbove.TabIndex = 3
        Me.rbNPSHOpenAbove.TabStop = True
        Me.rbNPSHOpenAbove.Text = "Open System - Inlet above pump"
        Me.rbNPSHOpenAbove.UseVisualStyleBackColor = True
        '
        'rbNPSHOpenBelow
        '
        Me.rbNPSHOpenBelow.AutoSize = True
        Me.rbNPSHOpenBelow.Location = New System.Drawing.Point(15, 174)
        Me.rbNPSHOpenBelow.Name = "rbNPSHOpenBelow"
        Me.rbNPSHOpenBelow.Size = New System.Drawing.Size(177, 17)
        Me.rbNPSHOpenBelow.TabIndex = 2
        Me.rbNPSHOpenBelow.Text = "Open System - Inlet below pump"
        Me.rbNPSHOpenBelow.UseVisualStyleBackColor = True
        '
        'picNPSH4
        '
        Me.picNPSH4.Image = My.Resources.Resources.system_c2
        Me.picNPSH4.Location = New System.Drawing.Point(554, 339)
        Me.picNPSH4.Name = "picNPSH4"
        Me.picNPSH4.Size = New System.Drawing.Size(64, 47)
        Me.picNPSH4.TabIndex = 161
        Me.picNPSH4.TabStop = False
        Me.picNPSH4.Visible = False
        '
        'picNPSH3
        '
        Me.picNPSH3.Image = My.Resources.Resources.system_c1
        Me.picNPSH3.Location = New System.Drawing.Point(566, 336)
        Me.picNPSH3.Name = "picNPSH3"
        Me.picNPSH3.Size = New System.Drawing.Size(64, 47)
        Me.picNPSH3.TabIndex = 160
        Me.picNPSH3.TabStop = False
        Me.picNPSH3.Visible = False
        '
        'picNPSH1
        '
        Me.picNPSH1.Image = My.Resources.Resources.system_o2
        Me.picNPSH1.Location = New System.Drawing.Point(566, 339)
        Me.picNPSH1.Name = "picNPSH1"
        Me.picNPSH1.Size = New System.Drawing.Size(64, 47)
        Me.picNPSH1.TabIndex = 158
        Me.picNPSH1.TabStop = False
        Me.picNPSH1.Visible = False
        '
        'picNPSH2
        '
        Me.picNPSH2.Image = My.Resources.Resources.system_o1
        Me.picNPSH2.Location = New System.Drawing.Point(578, 336)
        Me.picNPSH2.Name = "picNPSH2"
        Me.picNPSH2.Size = New System.Drawing.Size(64, 47)
        Me.picNPSH2.TabIndex = 157
        Me.picNPSH2.TabStop = False
        Me.picNPSH2.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.txtCSViscosity)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.txtCSConvkPa)
        Me.TabPage5.Controls.Add(Me.txtCSMinHeadInstructions)
        Me.TabPage5.Controls.Add(Me.lblCSConvInches)
        Me.TabPage5.Controls.Add(Me.txtCSConvInches)
        Me.TabPage5.Controls.Add(Me.txtCSConvFlow)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.lblCSConvCMH)
        Me.TabPage5.Controls.Add(Me.txtCSConvCMHr)
        Me.TabPage5.Controls.Add(Me.txtCSConvCMM)
        Me.TabPage5.Controls.Add(Me.lblCSConvCMM)
        Me.TabPage5.Controls.Add(Me.txtCSLiterHr)
        Me.TabPage5.Controls.Add(Me.lblCSConvLiterHour)
        Me.TabPage5.Controls.Add(Me.txtCSLiterSec)
        Me.TabPage5.Controls.Add(Me.lblCSConvLiterSec)
        Me.TabPage5.Controls.Add(Me.txtCSLiterMin)
        Me.TabPage5.Controls.Add(Me.lblCSConvLitersMin)
        Me.TabPage5.Controls.Add(Me.txtCSConvCFM)
        Me.TabPage5.Controls.Add(Me.lblCSConvCFM)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.lblCSConvMeters)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.lblCSConvFeet)
        Me.TabPage5.Controls.Add(Me.txtCSConvBars)
        Me.TabPage5.Controls.Add(Me.txtCSConvMeters)
        Me.TabPage5.Controls.Add(Me.txtCSConvPSI)
        Me.TabPage5.Controls.Add(Me.txtCSConvFeet)
        Me.TabPage5.Controls.Add(Me.txtCSInstructions)
        Me.TabPage5.Controls.Add(Me.groupCSMode)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(821, 430)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Circuit Setter"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(590, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 163
        Me.Label20.Text = "kPa"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSConvkPa
        '
        Me.txtCSConvkPa.Enabled = False
        Me.txtCSConvkPa.Location = New System.Drawing.Point(516, 136)
        Me.txtCSConvkPa.Name = "txtCSConvkPa"
        Me.txtCSConvkPa.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvkPa.TabIndex = 162
        Me.txtCSConvkPa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSMinHeadInstructions
        '
        Me.txtCSMinHeadInstructions.AccessibleDescription = "atxt"
        Me.txtCSMinHeadInstructions.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCSMinHeadInstructions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSMinHeadInstructions.ForeColor = System.Drawing.Color.Black
        Me.txtCSMinHeadInstructions.Location = New System.Drawing.Point(319, 215)
        Me.txtCSMinHeadInstructions.Multiline = True
        Me.txtCSMinHeadInstructions.Name = "txtCSMinHeadInstructions"
        Me.txtCSMinHeadInstructions.ReadOnly = True
        Me.txtCSMinHeadInstructions.Size = New System.Drawing.Size(336, 45)
        Me.txtCSMinHeadInstructions.TabIndex = 161
        Me.txtCSMinHeadInstructions.TabStop = False
        Me.txtCSMinHeadInstructions.Text = "Minimum 3 Feet of P.D. required for accurate reading"
        Me.txtCSMinHeadInstructions.Visible = False
        '
        'lblCSConvInches
        '
        Me.lblCSConvInches.AutoSize = True
        Me.lblCSConvInches.Location = New System.Drawing.Point(590, 38)
        Me.lblCSConvInches.Name = "lblCSConvInches"
        Me.lblCSConvInches.Size = New System.Drawing.Size(65, 13)
        Me.lblCSConvInches.TabIndex = 160
        Me.lblCSConvInches.Text = "inches W.C."
        Me.lblCSConvInches.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSConvInches
        '
        Me.txtCSConvInches.Enabled = False
        Me.txtCSConvInches.Location = New System.Drawing.Point(516, 34)
        Me.txtCSConvInches.Name = "txtCSConvInches"
        Me.txtCSConvInches.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvInches.TabIndex = 159
        Me.txtCSConvInches.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSConvFlow
        '
        Me.txtCSConvFlow.Enabled = False
        Me.txtCSConvFlow.ForeColor = System.Drawing.Color.Black
        Me.txtCSConvFlow.Location = New System.Drawing.Point(319, 8)
        Me.txtCSConvFlow.Name = "txtCSConvFlow"
        Me.txtCSConvFlow.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvFlow.TabIndex = 158
        Me.txtCSConvFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(393, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 13)
        Me.Label42.TabIndex = 157
        Me.Label42.Text = "GPM"
        '
        'lblCSConvCMH
        '
        Me.lblCSConvCMH.AutoSize = True
        Me.lblCSConvCMH.Location = New System.Drawing.Point(393, 88)
        Me.lblCSConvCMH.Name = "lblCSConvCMH"
        Me.lblCSConvCMH.Size = New System.Drawing.Size(85, 13)
        Me.lblCSConvCMH.TabIndex = 156
        Me.lblCSConvCMH.Text = "Cubic Meters/Hr"
        '
        'txtCSConvCMHr
        '
        Me.txtCSConvCMHr.Enabled = False
        Me.txtCSConvCMHr.ForeColor = System.Drawing.Color.Black
        Me.txtCSConvCMHr.Location = New System.Drawing.Point(319, 85)
        Me.txtCSConvCMHr.Name = "txtCSConvCMHr"
        Me.txtCSConvCMHr.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvCMHr.TabIndex = 155
        Me.txtCSConvCMHr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSConvCMM
        '
        Me.txtCSConvCMM.Enabled = False
        Me.txtCSConvCMM.ForeColor = System.Drawing.Color.Black
        Me.txtCSConvCMM.Location = New System.Drawing.Point(319, 59)
        Me.txtCSConvCMM.Name = "txtCSConvCMM"
        Me.txtCSConvCMM.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvCMM.TabIndex = 154
        Me.txtCSConvCMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSConvCMM
        '
        Me.lblCSConvCMM.AutoSize = True
        Me.lblCSConvCMM.Location = New System.Drawing.Point(393, 62)
        Me.lblCSConvCMM.Name = "lblCSConvCMM"
        Me.lblCSConvCMM.Size = New System.Drawing.Size(91, 13)
        Me.lblCSConvCMM.TabIndex = 153
        Me.lblCSConvCMM.Text = "Cubic Meters/Min"
        '
        'txtCSLiterHr
        '
        Me.txtCSLiterHr.Enabled = False
        Me.txtCSLiterHr.ForeColor = System.Drawing.Color.Black
        Me.txtCSLiterHr.Location = New System.Drawing.Point(319, 163)
        Me.txtCSLiterHr.Name = "txtCSLiterHr"
        Me.txtCSLiterHr.Size = New System.Drawing.Size(68, 20)
        Me.txtCSLiterHr.TabIndex = 152
        Me.txtCSLiterHr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSConvLiterHour
        '
        Me.lblCSConvLiterHour.AutoSize = True
        Me.lblCSConvLiterHour.Location = New System.Drawing.Point(393, 166)
        Me.lblCSConvLiterHour.Name = "lblCSConvLiterHour"
        Me.lblCSConvLiterHour.Size = New System.Drawing.Size(48, 13)
        Me.lblCSConvLiterHour.TabIndex = 151
        Me.lblCSConvLiterHour.Text = "Liters/Hr"
        Me.lblCSConvLiterHour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSLiterSec
        '
        Me.txtCSLiterSec.Enabled = False
        Me.txtCSLiterSec.ForeColor = System.Drawing.Color.Black
        Me.txtCSLiterSec.Location = New System.Drawing.Point(319, 111)
        Me.txtCSLiterSec.Name = "txtCSLiterSec"
        Me.txtCSLiterSec.Size = New System.Drawing.Size(68, 20)
        Me.txtCSLiterSec.TabIndex = 150
        Me.txtCSLiterSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSConvLiterSec
        '
        Me.lblCSConvLiterSec.AutoSize = True
        Me.lblCSConvLiterSec.Location = New System.Drawing.Point(393, 114)
        Me.lblCSConvLiterSec.Name = "lblCSConvLiterSec"
        Me.lblCSConvLiterSec.Size = New System.Drawing.Size(56, 13)
        Me.lblCSConvLiterSec.TabIndex = 149
        Me.lblCSConvLiterSec.Text = "Liters/Sec"
        Me.lblCSConvLiterSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSLiterMin
        '
        Me.txtCSLiterMin.Enabled = False
        Me.txtCSLiterMin.ForeColor = System.Drawing.Color.Black
        Me.txtCSLiterMin.Location = New System.Drawing.Point(319, 137)
        Me.txtCSLiterMin.Name = "txtCSLiterMin"
        Me.txtCSLiterMin.Size = New System.Drawing.Size(68, 20)
        Me.txtCSLiterMin.TabIndex = 148
        Me.txtCSLiterMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSConvLitersMin
        '
        Me.lblCSConvLitersMin.AutoSize = True
        Me.lblCSConvLitersMin.Location = New System.Drawing.Point(393, 140)
        Me.lblCSConvLitersMin.Name = "lblCSConvLitersMin"
        Me.lblCSConvLitersMin.Size = New System.Drawing.Size(54, 13)
        Me.lblCSConvLitersMin.TabIndex = 147
        Me.lblCSConvLitersMin.Text = "Liters/Min"
        Me.lblCSConvLitersMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSConvCFM
        '
        Me.txtCSConvCFM.Enabled = False
        Me.txtCSConvCFM.ForeColor = System.Drawing.Color.Black
        Me.txtCSConvCFM.Location = New System.Drawing.Point(319, 33)
        Me.txtCSConvCFM.Name = "txtCSConvCFM"
        Me.txtCSConvCFM.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvCFM.TabIndex = 146
        Me.txtCSConvCFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSConvCFM
        '
        Me.lblCSConvCFM.AutoSize = True
        Me.lblCSConvCFM.Location = New System.Drawing.Point(393, 34)
        Me.lblCSConvCFM.Name = "lblCSConvCFM"
        Me.lblCSConvCFM.Size = New System.Drawing.Size(80, 13)
        Me.lblCSConvCFM.TabIndex = 145
        Me.lblCSConvCFM.Text = "Cubic Feet/Min"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.groupCSUnits)
        Me.GroupBox2.Controls.Add(Me.rbCSTypeTDV_B)
        Me.GroupBox2.Controls.Add(Me.rbCSTypeTDV)
        Me.GroupBox2.Controls.Add(Me.rbCSTypeCS)
        Me.GroupBox2.Controls.Add(Me.cboxValveSize)
        Me.GroupBox2.Controls.Add(Me.lblCSValveSize)
        Me.GroupBox2.Controls.Add(Me.lblCSHeadUnits)
        Me.GroupBox2.Controls.Add(Me.lblCSHeadLoss)
        Me.GroupBox2.Controls.Add(Me.txtCSFlow)
        Me.GroupBox2.Controls.Add(Me.lblCSFlowRate)
        Me.GroupBox2.Controls.Add(Me.lblCSFlowUnits)
        Me.GroupBox2.Controls.Add(Me.txtCSHead)
        Me.GroupBox2.Controls.Add(Me.txtCSUserSetting)
        Me.GroupBox2.Controls.Add(Me.lblCSCvValue)
        Me.GroupBox2.Controls.Add(Me.lblCSetting)
        Me.GroupBox2.Controls.Add(Me.txtCSCvValue)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 263)
        Me.GroupBox2.TabIndex = 144
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Circuit Setter"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rbCSHead)
        Me.GroupBox6.Controls.Add(Me.rbCSPressure)
        Me.GroupBox6.Location = New System.Drawing.Point(129, 194)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(159, 26)
        Me.GroupBox6.TabIndex = 161
        Me.GroupBox6.TabStop = False
        '
        'rbCSHead
        '
        Me.rbCSHead.AutoSize = True
    End Sub
End Class
