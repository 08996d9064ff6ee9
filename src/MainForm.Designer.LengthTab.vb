Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtReynoldsNumber.Size = New System.Drawing.Size(78, 20)
        Me.txtReynoldsNumber.TabIndex = 95
        Me.txtReynoldsNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPipeCMH
        '
        Me.txtPipeCMH.Enabled = False
        Me.txtPipeCMH.Location = New System.Drawing.Point(9, 295)
        Me.txtPipeCMH.Name = "txtPipeCMH"
        Me.txtPipeCMH.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeCMH.TabIndex = 91
        Me.txtPipeCMH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeConvCMH
        '
        Me.lblPipeConvCMH.AutoSize = True
        Me.lblPipeConvCMH.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeConvCMH.Location = New System.Drawing.Point(83, 298)
        Me.lblPipeConvCMH.Name = "lblPipeConvCMH"
        Me.lblPipeConvCMH.Size = New System.Drawing.Size(85, 13)
        Me.lblPipeConvCMH.TabIndex = 90
        Me.lblPipeConvCMH.Text = "Cubic Meters/Hr"
        Me.lblPipeConvCMH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeCFM
        '
        Me.txtPipeCFM.Enabled = False
        Me.txtPipeCFM.Location = New System.Drawing.Point(9, 269)
        Me.txtPipeCFM.Name = "txtPipeCFM"
        Me.txtPipeCFM.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeCFM.TabIndex = 83
        Me.txtPipeCFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeConvCFM
        '
        Me.lblPipeConvCFM.AutoSize = True
        Me.lblPipeConvCFM.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeConvCFM.Location = New System.Drawing.Point(83, 273)
        Me.lblPipeConvCFM.Name = "lblPipeConvCFM"
        Me.lblPipeConvCFM.Size = New System.Drawing.Size(80, 13)
        Me.lblPipeConvCFM.TabIndex = 82
        Me.lblPipeConvCFM.Text = "Cubic Feet/Min"
        Me.lblPipeConvCFM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeFlowGPM
        '
        Me.txtPipeFlowGPM.Enabled = False
        Me.txtPipeFlowGPM.Location = New System.Drawing.Point(9, 245)
        Me.txtPipeFlowGPM.Name = "txtPipeFlowGPM"
        Me.txtPipeFlowGPM.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeFlowGPM.TabIndex = 81
        Me.txtPipeFlowGPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(83, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "GPM"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeLPH
        '
        Me.txtPipeLPH.Enabled = False
        Me.txtPipeLPH.Location = New System.Drawing.Point(9, 373)
        Me.txtPipeLPH.Name = "txtPipeLPH"
        Me.txtPipeLPH.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeLPH.TabIndex = 63
        Me.txtPipeLPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(83, 376)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "Liters/Hr"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeLPS
        '
        Me.txtPipeLPS.Enabled = False
        Me.txtPipeLPS.Location = New System.Drawing.Point(9, 321)
        Me.txtPipeLPS.Name = "txtPipeLPS"
        Me.txtPipeLPS.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeLPS.TabIndex = 61
        Me.txtPipeLPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(83, 324)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Liters/Sec"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeLPM
        '
        Me.txtPipeLPM.Enabled = False
        Me.txtPipeLPM.Location = New System.Drawing.Point(9, 347)
        Me.txtPipeLPM.Name = "txtPipeLPM"
        Me.txtPipeLPM.Size = New System.Drawing.Size(68, 20)
        Me.txtPipeLPM.TabIndex = 59
        Me.txtPipeLPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(83, 351)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 13)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "Liters/Min"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPipeTitle
        '
        Me.lblPipeTitle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblPipeTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.lblPipeTitle.Controls.Add(Me.lblPipeSteelNote2)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeSteelNote)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeVelocity)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeVelocityUnits)
        Me.lblPipeTitle.Controls.Add(Me.txtPipeVelocity)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeFrictionLoss)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeLossUnits)
        Me.lblPipeTitle.Controls.Add(Me.txtPipeLoss)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeFlowUnits)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeFlow)
        Me.lblPipeTitle.Controls.Add(Me.txtPipeFlow)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeMaterial)
        Me.lblPipeTitle.Controls.Add(Me.lblPipeSize)
        Me.lblPipeTitle.Controls.Add(Me.cboxPipeMaterial)
        Me.lblPipeTitle.Controls.Add(Me.cboxPipeSize)
        Me.lblPipeTitle.Controls.Add(Me.PictureBox7)
        Me.lblPipeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblPipeTitle.Name = "lblPipeTitle"
        Me.lblPipeTitle.Size = New System.Drawing.Size(372, 230)
        Me.lblPipeTitle.TabIndex = 106
        Me.lblPipeTitle.TabStop = False
        Me.lblPipeTitle.Text = "Flow/Pressure Drop Relationship"
        '
        'lblPipeSteelNote2
        '
        Me.lblPipeSteelNote2.AutoSize = True
        Me.lblPipeSteelNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeSteelNote2.Location = New System.Drawing.Point(162, 186)
        Me.lblPipeSteelNote2.Name = "lblPipeSteelNote2"
        Me.lblPipeSteelNote2.Size = New System.Drawing.Size(172, 13)
        Me.lblPipeSteelNote2.TabIndex = 120
        Me.lblPipeSteelNote2.Text = "Steel Pipe 30 - 36 "" is Schedule 30"
        '
        'lblPipeSteelNote
        '
        Me.lblPipeSteelNote.AutoSize = True
        Me.lblPipeSteelNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeSteelNote.Location = New System.Drawing.Point(162, 173)
        Me.lblPipeSteelNote.Name = "lblPipeSteelNote"
        Me.lblPipeSteelNote.Size = New System.Drawing.Size(169, 13)
        Me.lblPipeSteelNote.TabIndex = 119
        Me.lblPipeSteelNote.Text = "Steel Pipe thru 24"" is Schedule 40"
        '
        'lblPipeVelocity
        '
        Me.lblPipeVelocity.AutoSize = True
        Me.lblPipeVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeVelocity.Location = New System.Drawing.Point(162, 118)
        Me.lblPipeVelocity.Name = "lblPipeVelocity"
        Me.lblPipeVelocity.Size = New System.Drawing.Size(44, 13)
        Me.lblPipeVelocity.TabIndex = 118
        Me.lblPipeVelocity.Text = "Velocity"
        '
        'lblPipeVelocityUnits
        '
        Me.lblPipeVelocityUnits.AutoSize = True
        Me.lblPipeVelocityUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeVelocityUnits.Location = New System.Drawing.Point(249, 140)
        Me.lblPipeVelocityUnits.Name = "lblPipeVelocityUnits"
        Me.lblPipeVelocityUnits.Size = New System.Drawing.Size(52, 13)
        Me.lblPipeVelocityUnits.TabIndex = 117
        Me.lblPipeVelocityUnits.Text = "Feet/Sec"
        Me.lblPipeVelocityUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeVelocity
        '
        Me.txtPipeVelocity.Enabled = False
        Me.txtPipeVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPipeVelocity.Location = New System.Drawing.Point(165, 137)
        Me.txtPipeVelocity.Name = "txtPipeVelocity"
        Me.txtPipeVelocity.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeVelocity.TabIndex = 116
        Me.txtPipeVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeFrictionLoss
        '
        Me.lblPipeFrictionLoss.AutoSize = True
        Me.lblPipeFrictionLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeFrictionLoss.Location = New System.Drawing.Point(162, 68)
        Me.lblPipeFrictionLoss.Name = "lblPipeFrictionLoss"
        Me.lblPipeFrictionLoss.Size = New System.Drawing.Size(66, 13)
        Me.lblPipeFrictionLoss.TabIndex = 115
        Me.lblPipeFrictionLoss.Text = "Friction Loss"
        '
        'lblPipeLossUnits
        '
        Me.lblPipeLossUnits.AutoSize = True
        Me.lblPipeLossUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeLossUnits.Location = New System.Drawing.Point(249, 90)
        Me.lblPipeLossUnits.Name = "lblPipeLossUnits"
        Me.lblPipeLossUnits.Size = New System.Drawing.Size(67, 13)
        Me.lblPipeLossUnits.TabIndex = 114
        Me.lblPipeLossUnits.Text = "Feet/100 FT"
        Me.lblPipeLossUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeLoss
        '
        Me.txtPipeLoss.Enabled = False
        Me.txtPipeLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPipeLoss.Location = New System.Drawing.Point(165, 87)
        Me.txtPipeLoss.Name = "txtPipeLoss"
        Me.txtPipeLoss.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeLoss.TabIndex = 113
        Me.txtPipeLoss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeFlowUnits
        '
        Me.lblPipeFlowUnits.AutoSize = True
        Me.lblPipeFlowUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeFlowUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeFlowUnits.Location = New System.Drawing.Point(74, 87)
        Me.lblPipeFlowUnits.Name = "lblPipeFlowUnits"
        Me.lblPipeFlowUnits.Size = New System.Drawing.Size(31, 13)
        Me.lblPipeFlowUnits.TabIndex = 112
        Me.lblPipeFlowUnits.Text = "GPM"
        '
        'lblPipeFlow
        '
        Me.lblPipeFlow.AutoSize = True
        Me.lblPipeFlow.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeFlow.Location = New System.Drawing.Point(3, 68)
        Me.lblPipeFlow.Name = "lblPipeFlow"
        Me.lblPipeFlow.Size = New System.Drawing.Size(55, 13)
        Me.lblPipeFlow.TabIndex = 111
        Me.lblPipeFlow.Text = "Flow Rate"
        '
        'txtPipeFlow
        '
        Me.txtPipeFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPipeFlow.Location = New System.Drawing.Point(6, 84)
        Me.txtPipeFlow.Name = "txtPipeFlow"
        Me.txtPipeFlow.Size = New System.Drawing.Size(64, 20)
        Me.txtPipeFlow.TabIndex = 110
        Me.txtPipeFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeMaterial
        '
        Me.lblPipeMaterial.AutoSize = True
        Me.lblPipeMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeMaterial.Location = New System.Drawing.Point(162, 13)
        Me.lblPipeMaterial.Name = "lblPipeMaterial"
        Me.lblPipeMaterial.Size = New System.Drawing.Size(68, 13)
        Me.lblPipeMaterial.TabIndex = 109
        Me.lblPipeMaterial.Text = "Pipe Material"
        '
        'lblPipeSize
        '
        Me.lblPipeSize.AutoSize = True
        Me.lblPipeSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPipeSize.Location = New System.Drawing.Point(3, 13)
        Me.lblPipeSize.Name = "lblPipeSize"
        Me.lblPipeSize.Size = New System.Drawing.Size(51, 13)
        Me.lblPipeSize.TabIndex = 108
        Me.lblPipeSize.Text = "Pipe Size"
        '
        'cboxPipeMaterial
        '
        Me.cboxPipeMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPipeMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPipeMaterial.FormattingEnabled = True
        Me.cboxPipeMaterial.Location = New System.Drawing.Point(165, 29)
        Me.cboxPipeMaterial.Name = "cboxPipeMaterial"
        Me.cboxPipeMaterial.Size = New System.Drawing.Size(139, 21)
        Me.cboxPipeMaterial.TabIndex = 107
        '
        'cboxPipeSize
        '
        Me.cboxPipeSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPipeSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPipeSize.FormattingEnabled = True
        Me.cboxPipeSize.Location = New System.Drawing.Point(6, 29)
        Me.cboxPipeSize.Name = "cboxPipeSize"
        Me.cboxPipeSize.Size = New System.Drawing.Size(99, 21)
        Me.cboxPipeSize.TabIndex = 106
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox7.Image = My.Resources.Resources.Image5
        Me.PictureBox7.Location = New System.Drawing.Point(-10, 87)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(400, 144)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 162
        Me.PictureBox7.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.lblPDFlow)
        Me.TabPage4.Controls.Add(Me.lblPDFlowUnit)
        Me.TabPage4.Controls.Add(Me.txtPDFlow)
        Me.TabPage4.Controls.Add(Me.txtPDPipeSize)
        Me.TabPage4.Controls.Add(Me.lblPDpipeSize)
        Me.TabPage4.Controls.Add(Me.txtPDSizeInstr)
        Me.TabPage4.Controls.Add(Me.frameLenTELHelp)
        Me.TabPage4.Controls.Add(Me.checkLenTELHelp)
        Me.TabPage4.Controls.Add(Me.txtPDInstr1)
        Me.TabPage4.Controls.Add(Me.groupPDTotal)
        Me.TabPage4.Controls.Add(Me.groupPDTEL)
        Me.TabPage4.Controls.Add(Me.lblLenTitle)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(821, 430)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Length/Pressure Drop"
        '
        'lblPDFlow
        '
        Me.lblPDFlow.AutoSize = True
        Me.lblPDFlow.BackColor = System.Drawing.Color.Transparent
        Me.lblPDFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFlow.Location = New System.Drawing.Point(239, 293)
        Me.lblPDFlow.Name = "lblPDFlow"
        Me.lblPDFlow.Size = New System.Drawing.Size(55, 13)
        Me.lblPDFlow.TabIndex = 164
        Me.lblPDFlow.Text = "Flow Rate"
        Me.lblPDFlow.Visible = False
        '
        'lblPDFlowUnit
        '
        Me.lblPDFlowUnit.AutoSize = True
        Me.lblPDFlowUnit.BackColor = System.Drawing.Color.Transparent
        Me.lblPDFlowUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDFlowUnit.Location = New System.Drawing.Point(366, 293)
        Me.lblPDFlowUnit.Name = "lblPDFlowUnit"
        Me.lblPDFlowUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblPDFlowUnit.TabIndex = 163
        Me.lblPDFlowUnit.Text = "GPM"
        Me.lblPDFlowUnit.Visible = False
        '
        'txtPDFlow
        '
        Me.txtPDFlow.Enabled = False
        Me.txtPDFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDFlow.Location = New System.Drawing.Point(296, 290)
        Me.txtPDFlow.Name = "txtPDFlow"
        Me.txtPDFlow.Size = New System.Drawing.Size(64, 20)
        Me.txtPDFlow.TabIndex = 162
        Me.txtPDFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPDFlow.Visible = False
        '
        'txtPDPipeSize
        '
        Me.txtPDPipeSize.Enabled = False
        Me.txtPDPipeSize.ForeColor = System.Drawing.Color.Black
        Me.txtPDPipeSize.Location = New System.Drawing.Point(296, 264)
        Me.txtPDPipeSize.Name = "txtPDPipeSize"
        Me.txtPDPipeSize.Size = New System.Drawing.Size(64, 20)
        Me.txtPDPipeSize.TabIndex = 157
        Me.txtPDPipeSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPDPipeSize.Visible = False
        '
        'lblPDpipeSize
        '
        Me.lblPDpipeSize.AutoSize = True
        Me.lblPDpipeSize.Location = New System.Drawing.Point(239, 268)
        Me.lblPDpipeSize.Name = "lblPDpipeSize"
        Me.lblPDpipeSize.Size = New System.Drawing.Size(59, 13)
        Me.lblPDpipeSize.TabIndex = 156
        Me.lblPDpipeSize.Text = "Pipe Size**"
        Me.lblPDpipeSize.Visible = False
        '
        'txtPDSizeInstr
        '
        Me.txtPDSizeInstr.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPDSizeInstr.ForeColor = System.Drawing.Color.Black
        Me.txtPDSizeInstr.Location = New System.Drawing.Point(8, 367)
        Me.txtPDSizeInstr.Multiline = True
        Me.txtPDSizeInstr.Name = "txtPDSizeInstr"
        Me.txtPDSizeInstr.ReadOnly = True
        Me.txtPDSizeInstr.Size = New System.Drawing.Size(389, 25)
        Me.txtPDSizeInstr.TabIndex = 155
        Me.txtPDSizeInstr.Text = "**Line Size/Flow from Flow/Pressure Drop Scale"
        Me.txtPDSizeInstr.Visible = False
        '
        'frameLenTELHelp
        '
        Me.frameLenTELHelp.Controls.Add(Me.Label6)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDBallQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDBall)
        Me.frameLenTELHelp.Controls.Add(Me.cBoxPDReducer)
        Me.frameLenTELHelp.Controls.Add(Me.cBoxPDIncreaser)
        Me.frameLenTELHelp.Controls.Add(Me.TextBox13)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDUnits4)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDComp4)
        Me.frameLenTELHelp.Controls.Add(Me.Label62)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDEntranceSharpQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label63)
        Me.frameLenTELHelp.Controls.Add(Me.Label60)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDEntranceProjQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label61)
        Me.frameLenTELHelp.Controls.Add(Me.Label58)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDPipeExitQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label59)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDQtyButterfly)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDButterflyQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDButterfly)
        Me.frameLenTELHelp.Controls.Add(Me.Label49)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDLiftCheckQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label50)
        Me.frameLenTELHelp.Controls.Add(Me.Label10)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDHingedFootQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label17)
        Me.frameLenTELHelp.Controls.Add(Me.Label1)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDPoppetQty)
        Me.frameLenTELHelp.Controls.Add(Me.Label8)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDPumpSD)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDPumpTDV)
        Me.frameLenTELHelp.Controls.Add(Me.TextBox25)
        Me.frameLenTELHelp.Controls.Add(Me.TextBox24)
        Me.frameLenTELHelp.Controls.Add(Me.TextBox21)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDUnits3)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDComp3)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDUnits2)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDComp2)
        Me.frameLenTELHelp.Controls.Add(Me.cboxPDUnits1)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDComp1)
        Me.frameLenTELHelp.Controls.Add(Me.Label47)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDSwingQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDSwing)
        Me.frameLenTELHelp.Controls.Add(Me.Label45)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDAngleQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDAngle)
        Me.frameLenTELHelp.Controls.Add(Me.Label43)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDGateQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDGate)
        Me.frameLenTELHelp.Controls.Add(Me.Label37)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDGlobeQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDGlobe)
        Me.frameLenTELHelp.Controls.Add(Me.Label35)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDReturnQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDReturn)
        Me.frameLenTELHelp.Controls.Add(Me.Label32)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDTeeBranchQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDTeeBranch)
        Me.frameLenTELHelp.Controls.Add(Me.Label30)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDTeeLineQty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDTeeLine)
        Me.frameLenTELHelp.Controls.Add(Me.Label28)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDreg45Qty)
        Me.frameLenTELHelp.Controls.Add(Me.Label29)
        Me.frameLenTELHelp.Controls.Add(Me.Label27)
        Me.frameLenTELHelp.Controls.Add(Me.Label25)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDLong90Qty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDLong90)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDReg90Qty)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDRegElbow)
        Me.frameLenTELHelp.Controls.Add(Me.txtPDRun)
        Me.frameLenTELHelp.Controls.Add(Me.Label16)
        Me.frameLenTELHelp.Controls.Add(Me.lblPDRunUnits)
        Me.frameLenTELHelp.Location = New System.Drawing.Point(410, 20)
        Me.frameLenTELHelp.Name = "frameLenTELHelp"
        Me.frameLenTELHelp.Size = New System.Drawing.Size(414, 404)
        Me.frameLenTELHelp.TabIndex = 154
        Me.frameLenTELHelp.TabStop = False
        Me.frameLenTELHelp.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(385, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 196
        Me.Label6.Text = "Qty"
        '
        'txtPDBallQty
        '
        Me.txtPDBallQty.Location = New System.Drawing.Point(348, 207)
        Me.txtPDBallQty.Name = "txtPDBallQty"
        Me.txtPDBallQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDBallQty.TabIndex = 195
        Me.txtPDBallQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDBall
        '
        Me.lblPDBall.Location = New System.Drawing.Point(209, 208)
        Me.lblPDBall.Name = "lblPDBall"
        Me.lblPDBall.Size = New System.Drawing.Size(140, 17)
        Me.lblPDBall.TabIndex = 194
        Me.lblPDBall.Text = "Ball Valve"
        Me.lblPDBall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cBoxPDReducer
        '
        Me.cBoxPDReducer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cBoxPDReducer.FormattingEnabled = True
        Me.cBoxPDReducer.Location = New System.Drawing.Point(249, 323)
        Me.cBoxPDReducer.Name = "cBoxPDReducer"
        Me.cBoxPDReducer.Size = New System.Drawing.Size(161, 21)
        Me.cBoxPDReducer.TabIndex = 193
        '
        'cBoxPDIncreaser
        '
        Me.cBoxPDIncreaser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cBoxPDIncreaser.FormattingEnabled = True
        Me.cBoxPDIncreaser.Location = New System.Drawing.Point(249, 296)
        Me.cBoxPDIncreaser.Name = "cBoxPDIncreaser"
        Me.cBoxPDIncreaser.Size = New System.Drawing.Size(161, 21)
        Me.cBoxPDIncreaser.TabIndex = 192
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(11, 377)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(98, 20)
        Me.TextBox13.TabIndex = 191
        Me.TextBox13.Text = "Component #4"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxPDUnits4
        '
        Me.cboxPDUnits4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDUnits4.FormattingEnabled = True
        Me.cboxPDUnits4.Location = New System.Drawing.Point(176, 377)
        Me.cboxPDUnits4.Name = "cboxPDUnits4"
        Me.cboxPDUnits4.Size = New System.Drawing.Size(67, 21)
        Me.cboxPDUnits4.TabIndex = 190
        '
        'txtPDComp4
        '
        Me.txtPDComp4.Location = New System.Drawing.Point(115, 377)
        Me.txtPDComp4.Name = "txtPDComp4"
        Me.txtPDComp4.Size = New System.Drawing.Size(55, 20)
        Me.txtPDComp4.TabIndex = 189
        Me.txtPDComp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(384, 123)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 13)
        Me.Label62.TabIndex = 188
        Me.Label62.Text = "Qty"
        '
        'txtPDEntranceSharpQty
        '
        Me.txtPDEntranceSharpQty.Location = New System.Drawing.Point(348, 121)
        Me.txtPDEntranceSharpQty.Name = "txtPDEntranceSharpQty"
        Me.txtPDEntranceSharpQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDEntranceSharpQty.TabIndex = 186
        Me.txtPDEntranceSharpQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(205, 123)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(142, 13)
        Me.Label63.TabIndex = 187
        Me.Label63.Text = "Pipe Entrance -  Sharp Edge"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(384, 99)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 185
        Me.Label60.Text = "Qty"
        '
        'txtPDEntranceProjQty
        '
        Me.txtPDEntranceProjQty.Location = New System.Drawing.Point(348, 97)
        Me.txtPDEntranceProjQty.Name = "txtPDEntranceProjQty"
        Me.txtPDEntranceProjQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDEntranceProjQty.TabIndex = 183
        Me.txtPDEntranceProjQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(217, 99)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(130, 13)
        Me.Label61.TabIndex = 184
        Me.Label61.Text = "Pipe Entrance - Projecting"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(384, 147)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 182
        Me.Label58.Text = "Qty"
        '
        'txtPDPipeExitQty
        '
        Me.txtPDPipeExitQty.Location = New System.Drawing.Point(348, 145)
        Me.txtPDPipeExitQty.Name = "txtPDPipeExitQty"
        Me.txtPDPipeExitQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDPipeExitQty.TabIndex = 180
        Me.txtPDPipeExitQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(198, 147)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(150, 13)
        Me.Label59.TabIndex = 181
        Me.Label59.Text = "Pipe Exit -  Projecting or Sharp"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDQtyButterfly
        '
        Me.lblPDQtyButterfly.AutoSize = True
        Me.lblPDQtyButterfly.Location = New System.Drawing.Point(384, 231)
        Me.lblPDQtyButterfly.Name = "lblPDQtyButterfly"
        Me.lblPDQtyButterfly.Size = New System.Drawing.Size(23, 13)
        Me.lblPDQtyButterfly.TabIndex = 179
        Me.lblPDQtyButterfly.Text = "Qty"
        '
        'txtPDButterflyQty
        '
        Me.txtPDButterflyQty.Location = New System.Drawing.Point(348, 229)
        Me.txtPDButterflyQty.Name = "txtPDButterflyQty"
        Me.txtPDButterflyQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDButterflyQty.TabIndex = 177
        Me.txtPDButterflyQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDButterfly
        '
        Me.lblPDButterfly.Location = New System.Drawing.Point(234, 229)
        Me.lblPDButterfly.Name = "lblPDButterfly"
        Me.lblPDButterfly.Size = New System.Drawing.Size(116, 14)
        Me.lblPDButterfly.TabIndex = 178
        Me.lblPDButterfly.Text = "Butterfly Valve"
        Me.lblPDButterfly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(169, 232)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 13)
        Me.Label49.TabIndex = 173
        Me.Label49.Text = "Qty"
        '
        'txtPDLiftCheckQty
        '
        Me.txtPDLiftCheckQty.Location = New System.Drawing.Point(130, 229)
        Me.txtPDLiftCheckQty.Name = "txtPDLiftCheckQty"
        Me.txtPDLiftCheckQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDLiftCheckQty.TabIndex = 171
        Me.txtPDLiftCheckQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(44, 232)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(85, 13)
        Me.Label50.TabIndex = 172
        Me.Label50.Text = "Lift Check Valve"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(384, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 170
        Me.Label10.Text = "Qty"
        '
        'txtPDHingedFootQty
        '
        Me.txtPDHingedFootQty.Location = New System.Drawing.Point(349, 67)
        Me.txtPDHingedFootQty.Name = "txtPDHingedFootQty"
        Me.txtPDHingedFootQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDHingedFootQty.TabIndex = 168
        Me.txtPDHingedFootQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(196, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 13)
        Me.Label17.TabIndex = 169
        Me.Label17.Text = "Hinged Disc Foot Valve w/ Str"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(384, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Qty"
        '
        'txtPDPoppetQty
        '
        Me.txtPDPoppetQty.Location = New System.Drawing.Point(349, 43)
        Me.txtPDPoppetQty.Name = "txtPDPoppetQty"
        Me.txtPDPoppetQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDPoppetQty.TabIndex = 165
        Me.txtPDPoppetQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(195, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 13)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = " Poppet Foot Valve w/ Strainer"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPDPumpSD
        '
        Me.cboxPDPumpSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDPumpSD.FormattingEnabled = True
        Me.cboxPDPumpSD.Location = New System.Drawing.Point(249, 376)
        Me.cboxPDPumpSD.Name = "cboxPDPumpSD"
        Me.cboxPDPumpSD.Size = New System.Drawing.Size(161, 21)
        Me.cboxPDPumpSD.TabIndex = 164
        '
        'cboxPDPumpTDV
        '
        Me.cboxPDPumpTDV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDPumpTDV.FormattingEnabled = True
        Me.cboxPDPumpTDV.Location = New System.Drawing.Point(249, 350)
        Me.cboxPDPumpTDV.Name = "cboxPDPumpTDV"
        Me.cboxPDPumpTDV.Size = New System.Drawing.Size(161, 21)
        Me.cboxPDPumpTDV.TabIndex = 161
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(11, 351)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(98, 20)
        Me.TextBox25.TabIndex = 160
        Me.TextBox25.Text = "Component #3"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(11, 325)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(98, 20)
        Me.TextBox24.TabIndex = 159
        Me.TextBox24.Text = "Component #2"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(11, 300)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(98, 20)
        Me.TextBox21.TabIndex = 158
        Me.TextBox21.Text = "Component #1"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxPDUnits3
        '
        Me.cboxPDUnits3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDUnits3.FormattingEnabled = True
        Me.cboxPDUnits3.Location = New System.Drawing.Point(176, 351)
        Me.cboxPDUnits3.Name = "cboxPDUnits3"
        Me.cboxPDUnits3.Size = New System.Drawing.Size(67, 21)
        Me.cboxPDUnits3.TabIndex = 157
        '
        'txtPDComp3
        '
        Me.txtPDComp3.Location = New System.Drawing.Point(115, 350)
        Me.txtPDComp3.Name = "txtPDComp3"
        Me.txtPDComp3.Size = New System.Drawing.Size(55, 20)
        Me.txtPDComp3.TabIndex = 155
        Me.txtPDComp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxPDUnits2
        '
        Me.cboxPDUnits2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDUnits2.FormattingEnabled = True
        Me.cboxPDUnits2.Location = New System.Drawing.Point(176, 325)
        Me.cboxPDUnits2.Name = "cboxPDUnits2"
        Me.cboxPDUnits2.Size = New System.Drawing.Size(67, 21)
        Me.cboxPDUnits2.TabIndex = 154
        '
        'txtPDComp2
        '
        Me.txtPDComp2.Location = New System.Drawing.Point(115, 326)
        Me.txtPDComp2.Name = "txtPDComp2"
        Me.txtPDComp2.Size = New System.Drawing.Size(55, 20)
        Me.txtPDComp2.TabIndex = 152
        Me.txtPDComp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxPDUnits1
        '
        Me.cboxPDUnits1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPDUnits1.FormattingEnabled = True
        Me.cboxPDUnits1.Location = New System.Drawing.Point(176, 299)
        Me.cboxPDUnits1.Name = "cboxPDUnits1"
        Me.cboxPDUnits1.Size = New System.Drawing.Size(67, 21)
        Me.cboxPDUnits1.TabIndex = 151
        '
        'txtPDComp1
        '
        Me.txtPDComp1.Location = New System.Drawing.Point(115, 299)
        Me.txtPDComp1.Name = "txtPDComp1"
        Me.txtPDComp1.Size = New System.Drawing.Size(55, 20)
        Me.txtPDComp1.TabIndex = 149
        Me.txtPDComp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(171, 254)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(23, 13)
        Me.Label47.TabIndex = 148
        Me.Label47.Text = "Qty"
        '
        'txtPDSwingQty
        '
        Me.txtPDSwingQty.Location = New System.Drawing.Point(131, 251)
        Me.txtPDSwingQty.Name = "txtPDSwingQty"
        Me.txtPDSwingQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDSwingQty.TabIndex = 146
        Me.txtPDSwingQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDSwing
        '
        Me.lblPDSwing.AutoSize = True
        Me.lblPDSwing.Location = New System.Drawing.Point(29, 258)
        Me.lblPDSwing.Name = "lblPDSwing"
        Me.lblPDSwing.Size = New System.Drawing.Size(100, 13)
        Me.lblPDSwing.TabIndex = 147
        Me.lblPDSwing.Text = "Swing Check Valve"
        Me.lblPDSwing.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(384, 186)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 13)
        Me.Label45.TabIndex = 145
        Me.Label45.Text = "Qty"
        '
        'txtPDAngleQty
        '
        Me.txtPDAngleQty.Location = New System.Drawing.Point(348, 184)
        Me.txtPDAngleQty.Name = "txtPDAngleQty"
        Me.txtPDAngleQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDAngleQty.TabIndex = 143
        Me.txtPDAngleQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDAngle
        '
        Me.lblPDAngle.Location = New System.Drawing.Point(230, 185)
        Me.lblPDAngle.Name = "lblPDAngle"
        Me.lblPDAngle.Size = New System.Drawing.Size(118, 16)
        Me.lblPDAngle.TabIndex = 144
        Me.lblPDAngle.Text = "Angle Valve"
        Me.lblPDAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(384, 254)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 13)
        Me.Label43.TabIndex = 142
        Me.Label43.Text = "Qty"
        '
        'txtPDGateQty
        '
        Me.txtPDGateQty.Location = New System.Drawing.Point(348, 252)
        Me.txtPDGateQty.Name = "txtPDGateQty"
        Me.txtPDGateQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDGateQty.TabIndex = 140
        Me.txtPDGateQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDGate
        '
        Me.lblPDGate.Location = New System.Drawing.Point(230, 252)
        Me.lblPDGate.Name = "lblPDGate"
        Me.lblPDGate.Size = New System.Drawing.Size(119, 16)
        Me.lblPDGate.TabIndex = 141
        Me.lblPDGate.Text = "Gate Valve"
        Me.lblPDGate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(384, 277)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 13)
        Me.Label37.TabIndex = 139
        Me.Label37.Text = "Qty"
        '
        'txtPDGlobeQty
        '
        Me.txtPDGlobeQty.Location = New System.Drawing.Point(348, 275)
        Me.txtPDGlobeQty.Name = "txtPDGlobeQty"
        Me.txtPDGlobeQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDGlobeQty.TabIndex = 137
        Me.txtPDGlobeQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDGlobe
        '
        Me.lblPDGlobe.Location = New System.Drawing.Point(232, 275)
        Me.lblPDGlobe.Name = "lblPDGlobe"
        Me.lblPDGlobe.Size = New System.Drawing.Size(118, 18)
        Me.lblPDGlobe.TabIndex = 138
        Me.lblPDGlobe.Text = "Globe Valve"
        Me.lblPDGlobe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(167, 118)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 136
        Me.Label35.Text = "Qty"
        '
        'txtPDReturnQty
        '
        Me.txtPDReturnQty.Location = New System.Drawing.Point(131, 116)
        Me.txtPDReturnQty.Name = "txtPDReturnQty"
        Me.txtPDReturnQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDReturnQty.TabIndex = 134
        Me.txtPDReturnQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDReturn
        '
        Me.lblPDReturn.Location = New System.Drawing.Point(12, 118)
        Me.lblPDReturn.Name = "lblPDReturn"
        Me.lblPDReturn.Size = New System.Drawing.Size(120, 14)
        Me.lblPDReturn.TabIndex = 135
        Me.lblPDReturn.Text = "Return 180° Elbow"
        Me.lblPDReturn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(166, 183)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 133
        Me.Label32.Text = "Qty"
        '
        'txtPDTeeBranchQty
        '
        Me.txtPDTeeBranchQty.Location = New System.Drawing.Point(130, 181)
        Me.txtPDTeeBranchQty.Name = "txtPDTeeBranchQty"
        Me.txtPDTeeBranchQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDTeeBranchQty.TabIndex = 131
        Me.txtPDTeeBranchQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDTeeBranch
        '
        Me.lblPDTeeBranch.Location = New System.Drawing.Point(11, 180)
        Me.lblPDTeeBranch.Name = "lblPDTeeBranch"
        Me.lblPDTeeBranch.Size = New System.Drawing.Size(120, 16)
        Me.lblPDTeeBranch.TabIndex = 132
        Me.lblPDTeeBranch.Text = "Tee - Branch Flow"
        Me.lblPDTeeBranch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(166, 159)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 130
        Me.Label30.Text = "Qty"
        '
        'txtPDTeeLineQty
        '
        Me.txtPDTeeLineQty.Location = New System.Drawing.Point(130, 157)
        Me.txtPDTeeLineQty.Name = "txtPDTeeLineQty"
        Me.txtPDTeeLineQty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDTeeLineQty.TabIndex = 128
        Me.txtPDTeeLineQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPDTeeLine
        '
        Me.lblPDTeeLine.Location = New System.Drawing.Point(15, 157)
        Me.lblPDTeeLine.Name = "lblPDTeeLine"
        Me.lblPDTeeLine.Size = New System.Drawing.Size(116, 15)
        Me.lblPDTeeLine.TabIndex = 129
        Me.lblPDTeeLine.Text = "Tee - Line Flow"
        Me.lblPDTeeLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(166, 93)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 127
        Me.Label28.Text = "Qty"
        '
        'txtPDreg45Qty
        '
        Me.txtPDreg45Qty.Location = New System.Drawing.Point(130, 91)
        Me.txtPDreg45Qty.Name = "txtPDreg45Qty"
        Me.txtPDreg45Qty.Size = New System.Drawing.Size(33, 20)
        Me.txtPDreg45Qty.TabIndex = 125
        Me.txtPDreg45Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(15, 92)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(114, 17)
        Me.Label29.TabIndex = 126
        Me.Label29.Text = "Regular 45° Elbow"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(166, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 124
        Me.Label27.Text = "Qty"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(166, 45)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "Qty"
        '
        'txtPDLong90Qty
        '
        Me.txtPDLong90Qty.Location = New System.Drawing.Point(130, 67)
    End Sub

End Class
