Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'rbCSHead
        '
        Me.rbCSHead.Checked = True
        Me.rbCSHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSHead.Location = New System.Drawing.Point(7, 7)
        Me.rbCSHead.Name = "rbCSHead"
        Me.rbCSHead.Size = New System.Drawing.Size(51, 17)
        Me.rbCSHead.TabIndex = 138
        Me.rbCSHead.TabStop = True
        Me.rbCSHead.Text = "Head"
        Me.rbCSHead.UseVisualStyleBackColor = True
        '
        'rbCSPressure
        '
        Me.rbCSPressure.AutoSize = True
        Me.rbCSPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSPressure.Location = New System.Drawing.Point(64, 7)
        Me.rbCSPressure.Name = "rbCSPressure"
        Me.rbCSPressure.Size = New System.Drawing.Size(66, 17)
        Me.rbCSPressure.TabIndex = 139
        Me.rbCSPressure.Text = "Pressure"
        Me.rbCSPressure.UseVisualStyleBackColor = True
        '
        'groupCSUnits
        '
        Me.groupCSUnits.Controls.Add(Me.rbCSHeadInches)
        Me.groupCSUnits.Controls.Add(Me.rbCSHeadFeet)
        Me.groupCSUnits.Location = New System.Drawing.Point(129, 226)
        Me.groupCSUnits.Name = "groupCSUnits"
        Me.groupCSUnits.Size = New System.Drawing.Size(159, 26)
        Me.groupCSUnits.TabIndex = 140
        Me.groupCSUnits.TabStop = False
        '
        'rbCSHeadInches
        '
        Me.rbCSHeadInches.AutoSize = True
        Me.rbCSHeadInches.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSHeadInches.Location = New System.Drawing.Point(64, 6)
        Me.rbCSHeadInches.Name = "rbCSHeadInches"
        Me.rbCSHeadInches.Size = New System.Drawing.Size(83, 17)
        Me.rbCSHeadInches.TabIndex = 140
        Me.rbCSHeadInches.Text = "inches W.C."
        Me.rbCSHeadInches.UseVisualStyleBackColor = True
        '
        'rbCSHeadFeet
        '
        Me.rbCSHeadFeet.AutoSize = True
        Me.rbCSHeadFeet.Checked = True
        Me.rbCSHeadFeet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSHeadFeet.Location = New System.Drawing.Point(6, 6)
        Me.rbCSHeadFeet.Name = "rbCSHeadFeet"
        Me.rbCSHeadFeet.Size = New System.Drawing.Size(46, 17)
        Me.rbCSHeadFeet.TabIndex = 139
        Me.rbCSHeadFeet.TabStop = True
        Me.rbCSHeadFeet.Text = "Feet"
        Me.rbCSHeadFeet.UseVisualStyleBackColor = True
        '
        'rbCSTypeTDV_B
        '
        Me.rbCSTypeTDV_B.AutoSize = True
        Me.rbCSTypeTDV_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSTypeTDV_B.Location = New System.Drawing.Point(139, 56)
        Me.rbCSTypeTDV_B.Name = "rbCSTypeTDV_B"
        Me.rbCSTypeTDV_B.Size = New System.Drawing.Size(95, 17)
        Me.rbCSTypeTDV_B.TabIndex = 137
        Me.rbCSTypeTDV_B.Text = "Balanced TDV"
        Me.rbCSTypeTDV_B.UseVisualStyleBackColor = True
        '
        'rbCSTypeTDV
        '
        Me.rbCSTypeTDV.AutoSize = True
        Me.rbCSTypeTDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSTypeTDV.Location = New System.Drawing.Point(139, 36)
        Me.rbCSTypeTDV.Name = "rbCSTypeTDV"
        Me.rbCSTypeTDV.Size = New System.Drawing.Size(47, 17)
        Me.rbCSTypeTDV.TabIndex = 136
        Me.rbCSTypeTDV.Text = "TDV"
        Me.rbCSTypeTDV.UseVisualStyleBackColor = True
        '
        'rbCSTypeCS
        '
        Me.rbCSTypeCS.AutoSize = True
        Me.rbCSTypeCS.Checked = True
        Me.rbCSTypeCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCSTypeCS.Location = New System.Drawing.Point(139, 18)
        Me.rbCSTypeCS.Name = "rbCSTypeCS"
        Me.rbCSTypeCS.Size = New System.Drawing.Size(85, 17)
        Me.rbCSTypeCS.TabIndex = 132
        Me.rbCSTypeCS.TabStop = True
        Me.rbCSTypeCS.Text = "Circuit Setter"
        Me.rbCSTypeCS.UseVisualStyleBackColor = True
        '
        'cboxValveSize
        '
        Me.cboxValveSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxValveSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxValveSize.FormattingEnabled = True
        Me.cboxValveSize.Location = New System.Drawing.Point(16, 42)
        Me.cboxValveSize.Name = "cboxValveSize"
        Me.cboxValveSize.Size = New System.Drawing.Size(99, 21)
        Me.cboxValveSize.TabIndex = 124
        '
        'lblCSValveSize
        '
        Me.lblCSValveSize.AutoSize = True
        Me.lblCSValveSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSValveSize.Location = New System.Drawing.Point(13, 23)
        Me.lblCSValveSize.Name = "lblCSValveSize"
        Me.lblCSValveSize.Size = New System.Drawing.Size(86, 13)
        Me.lblCSValveSize.TabIndex = 125
        Me.lblCSValveSize.Text = "Valve Size/Type"
        '
        'lblCSHeadUnits
        '
        Me.lblCSHeadUnits.AutoSize = True
        Me.lblCSHeadUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSHeadUnits.Location = New System.Drawing.Point(214, 168)
        Me.lblCSHeadUnits.Name = "lblCSHeadUnits"
        Me.lblCSHeadUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblCSHeadUnits.TabIndex = 129
        Me.lblCSHeadUnits.Text = "Feet"
        '
        'lblCSHeadLoss
        '
        Me.lblCSHeadLoss.AutoSize = True
        Me.lblCSHeadLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSHeadLoss.Location = New System.Drawing.Point(137, 151)
        Me.lblCSHeadLoss.Name = "lblCSHeadLoss"
        Me.lblCSHeadLoss.Size = New System.Drawing.Size(58, 13)
        Me.lblCSHeadLoss.TabIndex = 128
        Me.lblCSHeadLoss.Text = "Head Loss"
        '
        'txtCSFlow
        '
        Me.txtCSFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSFlow.ForeColor = System.Drawing.Color.Black
        Me.txtCSFlow.Location = New System.Drawing.Point(17, 165)
        Me.txtCSFlow.Name = "txtCSFlow"
        Me.txtCSFlow.Size = New System.Drawing.Size(68, 20)
        Me.txtCSFlow.TabIndex = 130
        Me.txtCSFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSFlowRate
        '
        Me.lblCSFlowRate.AutoSize = True
        Me.lblCSFlowRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSFlowRate.Location = New System.Drawing.Point(14, 149)
        Me.lblCSFlowRate.Name = "lblCSFlowRate"
        Me.lblCSFlowRate.Size = New System.Drawing.Size(55, 13)
        Me.lblCSFlowRate.TabIndex = 127
        Me.lblCSFlowRate.Text = "Flow Rate"
        '
        'lblCSFlowUnits
        '
        Me.lblCSFlowUnits.AutoSize = True
        Me.lblCSFlowUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSFlowUnits.Location = New System.Drawing.Point(91, 168)
        Me.lblCSFlowUnits.Name = "lblCSFlowUnits"
        Me.lblCSFlowUnits.Size = New System.Drawing.Size(31, 13)
        Me.lblCSFlowUnits.TabIndex = 131
        Me.lblCSFlowUnits.Text = "GPM"
        '
        'txtCSHead
        '
        Me.txtCSHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSHead.ForeColor = System.Drawing.Color.Black
        Me.txtCSHead.Location = New System.Drawing.Point(140, 165)
        Me.txtCSHead.Name = "txtCSHead"
        Me.txtCSHead.Size = New System.Drawing.Size(68, 20)
        Me.txtCSHead.TabIndex = 126
        Me.txtCSHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSUserSetting
        '
        Me.txtCSUserSetting.BackColor = System.Drawing.SystemColors.Window
        Me.txtCSUserSetting.Enabled = False
        Me.txtCSUserSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSUserSetting.ForeColor = System.Drawing.Color.Black
        Me.txtCSUserSetting.Location = New System.Drawing.Point(139, 114)
        Me.txtCSUserSetting.Name = "txtCSUserSetting"
        Me.txtCSUserSetting.Size = New System.Drawing.Size(68, 20)
        Me.txtCSUserSetting.TabIndex = 133
        Me.txtCSUserSetting.Text = "0"
        Me.txtCSUserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCSCvValue
        '
        Me.lblCSCvValue.AutoSize = True
        Me.lblCSCvValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSCvValue.Location = New System.Drawing.Point(13, 96)
        Me.lblCSCvValue.Name = "lblCSCvValue"
        Me.lblCSCvValue.Size = New System.Drawing.Size(50, 13)
        Me.lblCSCvValue.TabIndex = 134
        Me.lblCSCvValue.Text = "Cv Value"
        '
        'lblCSetting
        '
        Me.lblCSetting.AutoSize = True
        Me.lblCSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCSetting.Location = New System.Drawing.Point(136, 98)
        Me.lblCSetting.Name = "lblCSetting"
        Me.lblCSetting.Size = New System.Drawing.Size(40, 13)
        Me.lblCSetting.TabIndex = 132
        Me.lblCSetting.Text = "Setting"
        '
        'txtCSCvValue
        '
        Me.txtCSCvValue.Enabled = False
        Me.txtCSCvValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSCvValue.ForeColor = System.Drawing.Color.Black
        Me.txtCSCvValue.Location = New System.Drawing.Point(16, 112)
        Me.txtCSCvValue.Name = "txtCSCvValue"
        Me.txtCSCvValue.Size = New System.Drawing.Size(68, 20)
        Me.txtCSCvValue.TabIndex = 135
        Me.txtCSCvValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(590, 113)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 13)
        Me.Label34.TabIndex = 143
        Me.Label34.Text = "Bar"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCSConvMeters
        '
        Me.lblCSConvMeters.AutoSize = True
        Me.lblCSConvMeters.Location = New System.Drawing.Point(590, 88)
        Me.lblCSConvMeters.Name = "lblCSConvMeters"
        Me.lblCSConvMeters.Size = New System.Drawing.Size(39, 13)
        Me.lblCSConvMeters.TabIndex = 142
        Me.lblCSConvMeters.Text = "Meters"
        Me.lblCSConvMeters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(590, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 13)
        Me.Label38.TabIndex = 141
        Me.Label38.Text = "PSI"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCSConvFeet
        '
        Me.lblCSConvFeet.AutoSize = True
        Me.lblCSConvFeet.Location = New System.Drawing.Point(590, 11)
        Me.lblCSConvFeet.Name = "lblCSConvFeet"
        Me.lblCSConvFeet.Size = New System.Drawing.Size(28, 13)
        Me.lblCSConvFeet.TabIndex = 140
        Me.lblCSConvFeet.Text = "Feet"
        Me.lblCSConvFeet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCSConvBars
        '
        Me.txtCSConvBars.Enabled = False
        Me.txtCSConvBars.Location = New System.Drawing.Point(516, 110)
        Me.txtCSConvBars.Name = "txtCSConvBars"
        Me.txtCSConvBars.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvBars.TabIndex = 139
        Me.txtCSConvBars.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSConvMeters
        '
        Me.txtCSConvMeters.Enabled = False
        Me.txtCSConvMeters.Location = New System.Drawing.Point(516, 85)
        Me.txtCSConvMeters.Name = "txtCSConvMeters"
        Me.txtCSConvMeters.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvMeters.TabIndex = 138
        Me.txtCSConvMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSConvPSI
        '
        Me.txtCSConvPSI.Enabled = False
        Me.txtCSConvPSI.Location = New System.Drawing.Point(516, 59)
        Me.txtCSConvPSI.Name = "txtCSConvPSI"
        Me.txtCSConvPSI.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvPSI.TabIndex = 137
        Me.txtCSConvPSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSConvFeet
        '
        Me.txtCSConvFeet.Enabled = False
        Me.txtCSConvFeet.Location = New System.Drawing.Point(516, 8)
        Me.txtCSConvFeet.Name = "txtCSConvFeet"
        Me.txtCSConvFeet.Size = New System.Drawing.Size(68, 20)
        Me.txtCSConvFeet.TabIndex = 136
        Me.txtCSConvFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCSInstructions
        '
        Me.txtCSInstructions.AccessibleDescription = "atxt"
        Me.txtCSInstructions.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCSInstructions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSInstructions.ForeColor = System.Drawing.Color.Black
        Me.txtCSInstructions.Location = New System.Drawing.Point(319, 292)
        Me.txtCSInstructions.Multiline = True
        Me.txtCSInstructions.Name = "txtCSInstructions"
        Me.txtCSInstructions.ReadOnly = True
        Me.txtCSInstructions.Size = New System.Drawing.Size(339, 66)
        Me.txtCSInstructions.TabIndex = 123
        Me.txtCSInstructions.TabStop = False
        Me.txtCSInstructions.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Enter required head loss and flow." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Read setting."
        '
        'groupCSMode
        '
        Me.groupCSMode.Controls.Add(Me.rbCSPreSetMode)
        Me.groupCSMode.Controls.Add(Me.rbCSGaugeMode)
        Me.groupCSMode.Location = New System.Drawing.Point(8, 299)
        Me.groupCSMode.Name = "groupCSMode"
        Me.groupCSMode.Size = New System.Drawing.Size(292, 48)
        Me.groupCSMode.TabIndex = 0
        Me.groupCSMode.TabStop = False
        Me.groupCSMode.Text = "Calculator Mode"
        '
        'rbCSPreSetMode
        '
        Me.rbCSPreSetMode.AutoSize = True
        Me.rbCSPreSetMode.Location = New System.Drawing.Point(127, 18)
        Me.rbCSPreSetMode.Name = "rbCSPreSetMode"
        Me.rbCSPreSetMode.Size = New System.Drawing.Size(60, 17)
        Me.rbCSPreSetMode.TabIndex = 2
        Me.rbCSPreSetMode.Text = "Pre-Set"
        Me.rbCSPreSetMode.UseVisualStyleBackColor = True
        '
        'rbCSGaugeMode
        '
        Me.rbCSGaugeMode.AutoSize = True
        Me.rbCSGaugeMode.Checked = True
        Me.rbCSGaugeMode.Location = New System.Drawing.Point(23, 19)
        Me.rbCSGaugeMode.Name = "rbCSGaugeMode"
        Me.rbCSGaugeMode.Size = New System.Drawing.Size(57, 17)
        Me.rbCSGaugeMode.TabIndex = 1
        Me.rbCSGaugeMode.TabStop = True
        Me.rbCSGaugeMode.Text = "Gauge"
        Me.rbCSGaugeMode.UseVisualStyleBackColor = True
        '
        'ToolStripContainer2
        '
        '
        'ToolStripContainer2.ContentPanel
        '
        Me.ToolStripContainer2.ContentPanel.AutoScroll = True
        Me.ToolStripContainer2.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripContainer2.ContentPanel.BackgroundImage = CType(resources.GetObject("ToolStripContainer2.ContentPanel.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripContainer2.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.picMasterUnlock)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.picMasterLock)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.Panel2)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.Panel1)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.TabControl1)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.txtDocument)
        Me.ToolStripContainer2.ContentPanel.Size = New System.Drawing.Size(1086, 748)
        Me.ToolStripContainer2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer2.Name = "ToolStripContainer2"
        Me.ToolStripContainer2.Size = New System.Drawing.Size(1086, 791)
        Me.ToolStripContainer2.TabIndex = 3
        Me.ToolStripContainer2.Text = "ToolStripContainer2"
        '
        'ToolStripContainer2.TopToolStripPanel
        '
        Me.ToolStripContainer2.TopToolStripPanel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripContainer2.TopToolStripPanel.Controls.Add(Me.MenuStrip1)
        Me.ToolStripContainer2.TopToolStripPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolStripContainer2.TopToolStripPanel.MinimumSize = New System.Drawing.Size(0, 20)
        '
        'picMasterUnlock
        '
        Me.picMasterUnlock.Image = My.Resources.Resources.lock2g
        Me.picMasterUnlock.InitialImage = CType(resources.GetObject("picMasterUnlock.InitialImage"), System.Drawing.Image)
        Me.picMasterUnlock.Location = New System.Drawing.Point(799, 136)
        Me.picMasterUnlock.Name = "picMasterUnlock"
        Me.picMasterUnlock.Size = New System.Drawing.Size(17, 17)
        Me.picMasterUnlock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMasterUnlock.TabIndex = 131
        Me.picMasterUnlock.TabStop = False
        Me.picMasterUnlock.Visible = False
        '
        'picMasterLock
        '
        Me.picMasterLock.Image = My.Resources.Resources.lock1g
        Me.picMasterLock.InitialImage = CType(resources.GetObject("picMasterLock.InitialImage"), System.Drawing.Image)
        Me.picMasterLock.Location = New System.Drawing.Point(776, 136)
        Me.picMasterLock.Name = "picMasterLock"
        Me.picMasterLock.Size = New System.Drawing.Size(17, 17)
        Me.picMasterLock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMasterLock.TabIndex = 130
        Me.picMasterLock.TabStop = False
        Me.picMasterLock.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 130)
        Me.Panel2.TabIndex = 3
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(312, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(164, 125)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 59
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(160, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(125, 125)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 58
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(125, 125)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.groupTemperature)
        Me.Panel1.Controls.Add(Me.frameUnits)
        Me.Panel1.Controls.Add(Me.lblLanguageFrame)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(918, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel1.Size = New System.Drawing.Size(164, 744)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.bgoval
        Me.PictureBox9.Location = New System.Drawing.Point(21, 554)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(85, 104)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 3
        Me.PictureBox9.TabStop = False
        '
        'groupTemperature
        '
        Me.groupTemperature.Controls.Add(Me.lblFluidVPUnit)
        Me.groupTemperature.Controls.Add(Me.lblVaporPressure)
        Me.groupTemperature.Controls.Add(Me.txtFluidVP)
        Me.groupTemperature.Controls.Add(Me.lblFluidSHUnit)
        Me.groupTemperature.Controls.Add(Me.lblOutofRange)
        Me.groupTemperature.Controls.Add(Me.txtFluidSpecificHeat)
        Me.groupTemperature.Controls.Add(Me.lblFluidSpecificHeat)
        Me.groupTemperature.Controls.Add(Me.txtFluidSpecificGravity)
        Me.groupTemperature.Controls.Add(Me.lblSpecificGravity)
        Me.groupTemperature.Controls.Add(Me.Label15)
        Me.groupTemperature.Controls.Add(Me.lblViscosity)
        Me.groupTemperature.Controls.Add(Me.txtFluidViscosity)
        Me.groupTemperature.Controls.Add(Me.Label12)
        Me.groupTemperature.Controls.Add(Me.txtFluidConcentration)
        Me.groupTemperature.Controls.Add(Me.lblFluidPercentage)
        Me.groupTemperature.Controls.Add(Me.lblFluidTempUnit)
        Me.groupTemperature.Controls.Add(Me.lblMinFluidTemp)
        Me.groupTemperature.Controls.Add(Me.txtMinFluidTemperature)
        Me.groupTemperature.Controls.Add(Me.cboxFluidType)
        Me.groupTemperature.Controls.Add(Me.ckboxCVTemperateWater)
        Me.groupTemperature.Dock = System.Windows.Forms.DockStyle.Top
        Me.groupTemperature.Location = New System.Drawing.Point(2, 149)
        Me.groupTemperature.Name = "groupTemperature"
        Me.groupTemperature.Size = New System.Drawing.Size(156, 405)
        Me.groupTemperature.TabIndex = 2
        Me.groupTemperature.TabStop = False
        Me.groupTemperature.Text = "Fluid Properties"
        '
        'lblFluidVPUnit
        '
        Me.lblFluidVPUnit.AutoSize = True
        Me.lblFluidVPUnit.Location = New System.Drawing.Point(74, 382)
        Me.lblFluidVPUnit.Name = "lblFluidVPUnit"
        Me.lblFluidVPUnit.Size = New System.Drawing.Size(30, 13)
        Me.lblFluidVPUnit.TabIndex = 25
        Me.lblFluidVPUnit.Text = "PSIa"
        '
        'lblVaporPressure
        '
        Me.lblVaporPressure.AutoSize = True
        Me.lblVaporPressure.Location = New System.Drawing.Point(3, 361)
        Me.lblVaporPressure.Name = "lblVaporPressure"
        Me.lblVaporPressure.Size = New System.Drawing.Size(79, 13)
        Me.lblVaporPressure.TabIndex = 24
        Me.lblVaporPressure.Text = "Vapor Pressure"
        '
        'txtFluidVP
        '
        Me.txtFluidVP.Enabled = False
        Me.txtFluidVP.Location = New System.Drawing.Point(7, 379)
        Me.txtFluidVP.Name = "txtFluidVP"
        Me.txtFluidVP.Size = New System.Drawing.Size(61, 20)
        Me.txtFluidVP.TabIndex = 23
        '
        'lblFluidSHUnit
        '
        Me.lblFluidSHUnit.AutoSize = True
        Me.lblFluidSHUnit.Location = New System.Drawing.Point(71, 336)
        Me.lblFluidSHUnit.Name = "lblFluidSHUnit"
        Me.lblFluidSHUnit.Size = New System.Drawing.Size(55, 13)
        Me.lblFluidSHUnit.TabIndex = 22
        Me.lblFluidSHUnit.Text = "BTU/lb-˚F"
        '
        'lblOutofRange
        '
        Me.lblOutofRange.AutoSize = True
        Me.lblOutofRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutofRange.ForeColor = System.Drawing.Color.Red
        Me.lblOutofRange.Location = New System.Drawing.Point(4, 104)
        Me.lblOutofRange.Name = "lblOutofRange"
        Me.lblOutofRange.Size = New System.Drawing.Size(100, 13)
        Me.lblOutofRange.TabIndex = 21
        Me.lblOutofRange.Text = "OUT OF RANGE"
        '
        'txtFluidSpecificHeat
        '
        Me.txtFluidSpecificHeat.Enabled = False
        Me.txtFluidSpecificHeat.Location = New System.Drawing.Point(6, 333)
        Me.txtFluidSpecificHeat.Name = "txtFluidSpecificHeat"
        Me.txtFluidSpecificHeat.Size = New System.Drawing.Size(62, 20)
        Me.txtFluidSpecificHeat.TabIndex = 20
        '
        'lblFluidSpecificHeat
        '
        Me.lblFluidSpecificHeat.AutoSize = True
        Me.lblFluidSpecificHeat.Location = New System.Drawing.Point(3, 317)
        Me.lblFluidSpecificHeat.Name = "lblFluidSpecificHeat"
        Me.lblFluidSpecificHeat.Size = New System.Drawing.Size(71, 13)
        Me.lblFluidSpecificHeat.TabIndex = 19
        Me.lblFluidSpecificHeat.Text = "Specific Heat"
        '
        'txtFluidSpecificGravity
        '
        Me.txtFluidSpecificGravity.Enabled = False
        Me.txtFluidSpecificGravity.Location = New System.Drawing.Point(6, 288)
        Me.txtFluidSpecificGravity.Name = "txtFluidSpecificGravity"
        Me.txtFluidSpecificGravity.Size = New System.Drawing.Size(62, 20)
        Me.txtFluidSpecificGravity.TabIndex = 18
        '
        'lblSpecificGravity
        '
        Me.lblSpecificGravity.AutoSize = True
        Me.lblSpecificGravity.Location = New System.Drawing.Point(3, 272)
        Me.lblSpecificGravity.Name = "lblSpecificGravity"
        Me.lblSpecificGravity.Size = New System.Drawing.Size(81, 13)
        Me.lblSpecificGravity.TabIndex = 17
        Me.lblSpecificGravity.Text = "Specific Gravity"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(68, 247)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Centipoise"
        '
        'lblViscosity
        '
        Me.lblViscosity.AutoSize = True
        Me.lblViscosity.Location = New System.Drawing.Point(3, 228)
        Me.lblViscosity.Name = "lblViscosity"
        Me.lblViscosity.Size = New System.Drawing.Size(48, 13)
        Me.lblViscosity.TabIndex = 15
        Me.lblViscosity.Text = "Viscosity"
        '
        'txtFluidViscosity
        '
        Me.txtFluidViscosity.Enabled = False
        Me.txtFluidViscosity.Location = New System.Drawing.Point(6, 244)
        Me.txtFluidViscosity.Name = "txtFluidViscosity"
        Me.txtFluidViscosity.Size = New System.Drawing.Size(62, 20)
        Me.txtFluidViscosity.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(77, 180)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "%"
        '
        'txtFluidConcentration
        '
        Me.txtFluidConcentration.Enabled = False
        Me.txtFluidConcentration.Location = New System.Drawing.Point(9, 177)
        Me.txtFluidConcentration.Name = "txtFluidConcentration"
        Me.txtFluidConcentration.Size = New System.Drawing.Size(62, 20)
        Me.txtFluidConcentration.TabIndex = 12
        '
        'lblFluidPercentage
        '
        Me.lblFluidPercentage.AutoSize = True
        Me.lblFluidPercentage.Location = New System.Drawing.Point(6, 161)
        Me.lblFluidPercentage.Name = "lblFluidPercentage"
        Me.lblFluidPercentage.Size = New System.Drawing.Size(98, 13)
        Me.lblFluidPercentage.TabIndex = 11
        Me.lblFluidPercentage.Text = "Fluid Concentration"
        '
        'lblFluidTempUnit
        '
        Me.lblFluidTempUnit.AutoSize = True
        Me.lblFluidTempUnit.Location = New System.Drawing.Point(71, 136)
        Me.lblFluidTempUnit.Name = "lblFluidTempUnit"
        Me.lblFluidTempUnit.Size = New System.Drawing.Size(17, 13)
        Me.lblFluidTempUnit.TabIndex = 10
        Me.lblFluidTempUnit.Text = "˚F"
        '
        'lblMinFluidTemp
        '
        Me.lblMinFluidTemp.AutoSize = True
        Me.lblMinFluidTemp.Location = New System.Drawing.Point(6, 117)
        Me.lblMinFluidTemp.Name = "lblMinFluidTemp"
        Me.lblMinFluidTemp.Size = New System.Drawing.Size(136, 13)
        Me.lblMinFluidTemp.TabIndex = 3
        Me.lblMinFluidTemp.Text = "Minimum Fluid Temperature"
        '
        'txtMinFluidTemperature
        '
        Me.txtMinFluidTemperature.Enabled = False
        Me.txtMinFluidTemperature.Location = New System.Drawing.Point(9, 133)
        Me.txtMinFluidTemperature.Name = "txtMinFluidTemperature"
        Me.txtMinFluidTemperature.Size = New System.Drawing.Size(62, 20)
        Me.txtMinFluidTemperature.TabIndex = 2
        '
        'cboxFluidType
        '
        Me.cboxFluidType.BackColor = System.Drawing.Color.White
        Me.cboxFluidType.Enabled = False
        Me.cboxFluidType.ForeColor = System.Drawing.Color.Black
        Me.cboxFluidType.FormattingEnabled = True
        Me.cboxFluidType.Location = New System.Drawing.Point(6, 65)
        Me.cboxFluidType.Name = "cboxFluidType"
        Me.cboxFluidType.Size = New System.Drawing.Size(130, 21)
        Me.cboxFluidType.TabIndex = 1
        '
        'ckboxCVTemperateWater
        '
        Me.ckboxCVTemperateWater.AutoSize = True
        Me.ckboxCVTemperateWater.Checked = True
        Me.ckboxCVTemperateWater.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckboxCVTemperateWater.Location = New System.Drawing.Point(6, 27)
        Me.ckboxCVTemperateWater.Name = "ckboxCVTemperateWater"
        Me.ckboxCVTemperateWater.Size = New System.Drawing.Size(131, 17)
        Me.ckboxCVTemperateWater.TabIndex = 0
        Me.ckboxCVTemperateWater.Text = "Use Temperate Water"
        Me.ckboxCVTemperateWater.UseVisualStyleBackColor = True
        '
        'frameUnits
        '
        Me.frameUnits.Controls.Add(Me.rbMetricUnits)
        Me.frameUnits.Controls.Add(Me.rbEnglishUnits)
        Me.frameUnits.Dock = System.Windows.Forms.DockStyle.Top
        Me.frameUnits.Location = New System.Drawing.Point(2, 76)
        Me.frameUnits.Name = "frameUnits"
        Me.frameUnits.Size = New System.Drawing.Size(156, 73)
        Me.frameUnits.TabIndex = 1
        Me.frameUnits.TabStop = False
        Me.frameUnits.Text = "Units of Measurement"
        '
        'rbMetricUnits
        '
        Me.rbMetricUnits.AutoSize = True
        Me.rbMetricUnits.Location = New System.Drawing.Point(6, 42)
        Me.rbMetricUnits.Name = "rbMetricUnits"
        Me.rbMetricUnits.Size = New System.Drawing.Size(54, 17)
        Me.rbMetricUnits.TabIndex = 1
        Me.rbMetricUnits.Text = "Metric"
        Me.rbMetricUnits.UseVisualStyleBackColor = True
        '
        'rbEnglishUnits
        '
        Me.rbEnglishUnits.AutoSize = True
        Me.rbEnglishUnits.Checked = True
        Me.rbEnglishUnits.Location = New System.Drawing.Point(6, 19)
        Me.rbEnglishUnits.Name = "rbEnglishUnits"
        Me.rbEnglishUnits.Size = New System.Drawing.Size(59, 17)
        Me.rbEnglishUnits.TabIndex = 0
        Me.rbEnglishUnits.TabStop = True
        Me.rbEnglishUnits.Text = "English"
        Me.rbEnglishUnits.UseVisualStyleBackColor = True
        '
        'lblLanguageFrame
        '
        Me.lblLanguageFrame.Controls.Add(Me.rbLanguageTALDEVAN)
        Me.lblLanguageFrame.Controls.Add(Me.rbLanguageENG)
        Me.lblLanguageFrame.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLanguageFrame.Location = New System.Drawing.Point(2, 2)
        Me.lblLanguageFrame.Name = "lblLanguageFrame"
        Me.lblLanguageFrame.Size = New System.Drawing.Size(156, 74)
        Me.lblLanguageFrame.TabIndex = 0
        Me.lblLanguageFrame.TabStop = False
        Me.lblLanguageFrame.Text = "Language"
        '
        'rbLanguageTALDEVAN
        '
        Me.rbLanguageTALDEVAN.AutoSize = True
        Me.rbLanguageTALDEVAN.ForeColor = System.Drawing.Color.Black
        Me.rbLanguageTALDEVAN.Location = New System.Drawing.Point(6, 42)
        Me.rbLanguageTALDEVAN.Name = "rbLanguageTALDEVAN"
        Me.rbLanguageTALDEVAN.Size = New System.Drawing.Size(63, 17)
        Me.rbLanguageTALDEVAN.TabIndex = 1
        Me.rbLanguageTALDEVAN.Text = "Español"
        Me.rbLanguageTALDEVAN.UseVisualStyleBackColor = True
        '
        'rbLanguageENG
        '
        Me.rbLanguageENG.AutoSize = True
        Me.rbLanguageENG.Checked = True
        Me.rbLanguageENG.Location = New System.Drawing.Point(6, 19)
        Me.rbLanguageENG.Name = "rbLanguageENG"
        Me.rbLanguageENG.Size = New System.Drawing.Size(59, 17)
        Me.rbLanguageENG.TabIndex = 0
        Me.rbLanguageENG.TabStop = True
        Me.rbLanguageENG.Text = "English"
        Me.rbLanguageENG.UseVisualStyleBackColor = True
        '
        'txtDocument
        '
        Me.txtDocument.Location = New System.Drawing.Point(541, 164)
        Me.txtDocument.Multiline = True
        Me.txtDocument.Name = "txtDocument"
        Me.txtDocument.Size = New System.Drawing.Size(359, 209)
        Me.txtDocument.TabIndex = 132
        Me.txtDocument.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1086, 43)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.print
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(78, 39)
        Me.ToolStripMenuItem2.Text = "Print"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(182, 258)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 13)
        Me.Label53.TabIndex = 153
        Me.Label53.Text = "Feet"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(106, 65)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 13)
        Me.Label56.TabIndex = 165
        Me.Label56.Text = "Feet"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Image = My.Resources.Resources.system_o2
        Me.PictureBox8.Location = New System.Drawing.Point(17, 16)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(218, 127)
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'txtNPSHFlash
        '
        Me.txtNPSHFlash.BackColor = System.Drawing.Color.Gainsboro
        Me.txtNPSHFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNPSHFlash.Location = New System.Drawing.Point(22, 95)
        Me.txtNPSHFlash.Multiline = True
        Me.txtNPSHFlash.Name = "txtNPSHFlash"
        Me.txtNPSHFlash.ReadOnly = True
        Me.txtNPSHFlash.Size = New System.Drawing.Size(143, 96)
        Me.txtNPSHFlash.TabIndex = 173
        Me.txtNPSHFlash.Text = "Pvap > Pa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The system you have configured would result in flashing of fluid.  Please " & _
            "review your inputs."
        '
        'txtCSViscosity
        '
        Me.txtCSViscosity.AccessibleDescription = "atxt"
        Me.txtCSViscosity.BackColor = System.Drawing.Color.Gainsboro
        Me.txtCSViscosity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSViscosity.ForeColor = System.Drawing.Color.Red
        Me.txtCSViscosity.Location = New System.Drawing.Point(319, 364)
        Me.txtCSViscosity.Multiline = True
        Me.txtCSViscosity.Name = "txtCSViscosity"
        Me.txtCSViscosity.ReadOnly = True
        Me.txtCSViscosity.Size = New System.Drawing.Size(339, 45)
        Me.txtCSViscosity.TabIndex = 164
        Me.txtCSViscosity.TabStop = False
        Me.txtCSViscosity.Text = "No viscosity corrections are made to 'Valves' for values above 500 cp."
        Me.txtCSViscosity.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1102, 713)
        Me.Controls.Add(Me.ToolStripContainer2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "System Syzer"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.lblTLTempLoadRelationship.ResumeLayout(False)
        Me.lblTLTempLoadRelationship.PerformLayout()
        CType(Me.picTLTempOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTLTempIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTLFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTLLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.lblCvTitle.ResumeLayout(False)
        Me.lblCvTitle.PerformLayout()
        CType(Me.picCVHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCVFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCVCv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.framePipeCost.ResumeLayout(False)
        Me.framePipeCost.PerformLayout()
        Me.framePipeASHRAE.ResumeLayout(False)
        Me.framePipeASHRAE.PerformLayout()
        Me.lblPipeTitle.ResumeLayout(False)
        Me.lblPipeTitle.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.frameLenTELHelp.ResumeLayout(False)
        Me.frameLenTELHelp.PerformLayout()
        Me.groupPDTotal.ResumeLayout(False)
        Me.groupPDTotal.PerformLayout()
        Me.groupPDTEL.ResumeLayout(False)
        Me.groupPDTEL.PerformLayout()
        Me.lblLenTitle.ResumeLayout(False)
        Me.lblLenTitle.PerformLayout()
        CType(Me.picPDLockTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPDLockLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPDLockLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.groupNPSH.ResumeLayout(False)
        Me.groupNPSH.PerformLayout()
        Me.groupNPSHType.ResumeLayout(False)
        Me.groupNPSHType.PerformLayout()
        CType(Me.picNPSHType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNPSH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNPSH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNPSH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNPSH2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.groupCSUnits.ResumeLayout(False)
        Me.groupCSUnits.PerformLayout()
        Me.groupCSMode.ResumeLayout(False)
        Me.groupCSMode.PerformLayout()
        Me.ToolStripContainer2.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer2.ContentPanel.PerformLayout()
        Me.ToolStripContainer2.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer2.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer2.ResumeLayout(False)
        Me.ToolStripContainer2.PerformLayout()
        CType(Me.picMasterUnlock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMasterLock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupTemperature.ResumeLayout(False)
        Me.groupTemperature.PerformLayout()
        Me.frameUnits.ResumeLayout(False)
        Me.frameUnits.PerformLayout()
        Me.lblLanguageFrame.ResumeLayout(False)
        Me.lblLanguageFrame.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
