Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.lblCVConvKNmeters)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNBars)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNBars)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNMeters)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNMeters)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.lblCVConvKNFeet)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNPSI)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNFeet)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNLPHR)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNLPS)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNLPM)
        Me.TabPage2.Controls.Add(Me.txtCVConvUNCFM)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNPSI)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNFeet)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNLPHR)
        Me.TabPage2.Controls.Add(Me.lblCvConvKNLiterHr)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNLPS)
        Me.TabPage2.Controls.Add(Me.lblCvConvKNLiterSec)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNLPM)
        Me.TabPage2.Controls.Add(Me.lblCvConvKNLiterMin)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNCFM)
        Me.TabPage2.Controls.Add(Me.lblCVConvKNCFM)
        Me.TabPage2.Controls.Add(Me.lblCvTALDEVANInstructions)
        Me.TabPage2.Controls.Add(Me.lblCvEngInstructions)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(821, 430)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cv"
        '
        'txtCVConvUNkPa
        '
        Me.txtCVConvUNkPa.Enabled = False
        Me.txtCVConvUNkPa.Location = New System.Drawing.Point(228, 407)
        Me.txtCVConvUNkPa.Name = "txtCVConvUNkPa"
        Me.txtCVConvUNkPa.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNkPa.TabIndex = 70
        Me.txtCVConvUNkPa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(302, 409)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 69
        Me.Label18.Text = "kPa"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(82, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "kPa"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvKNkPa
        '
        Me.txtCVConvKNkPa.Enabled = False
        Me.txtCVConvKNkPa.Location = New System.Drawing.Point(8, 407)
        Me.txtCVConvKNkPa.Name = "txtCVConvKNkPa"
        Me.txtCVConvKNkPa.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNkPa.TabIndex = 66
        Me.txtCVConvKNkPa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCvTitle
        '
        Me.lblCvTitle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblCvTitle.Controls.Add(Me.picCVHead)
        Me.lblCvTitle.Controls.Add(Me.picCVFlow)
        Me.lblCvTitle.Controls.Add(Me.picCVCv)
        Me.lblCvTitle.Controls.Add(Me.txtCVCv)
        Me.lblCvTitle.Controls.Add(Me.lblCvKv)
        Me.lblCvTitle.Controls.Add(Me.txtCVKNFlow)
        Me.lblCvTitle.Controls.Add(Me.lblKnownFlow)
        Me.lblCvTitle.Controls.Add(Me.lblKnownFlowUnit)
        Me.lblCvTitle.Controls.Add(Me.txtCVUNFlow)
        Me.lblCvTitle.Controls.Add(Me.lblUnKnownFlow)
        Me.lblCvTitle.Controls.Add(Me.lblUnKnownFlowUnit)
        Me.lblCvTitle.Controls.Add(Me.txtCVKNHead)
        Me.lblCvTitle.Controls.Add(Me.lblKnownHead)
        Me.lblCvTitle.Controls.Add(Me.lblCVKnownHeadUnit)
        Me.lblCvTitle.Controls.Add(Me.txtCVUNHead)
        Me.lblCvTitle.Controls.Add(Me.lblUnKnownHead)
        Me.lblCvTitle.Controls.Add(Me.lblCVUnKnownHeadUnit)
        Me.lblCvTitle.Controls.Add(Me.rbShowHead)
        Me.lblCvTitle.Controls.Add(Me.rbPressure)
        Me.lblCvTitle.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblCvTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCvTitle.ForeColor = System.Drawing.Color.Black
        Me.lblCvTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblCvTitle.Name = "lblCvTitle"
        Me.lblCvTitle.Size = New System.Drawing.Size(368, 178)
        Me.lblCvTitle.TabIndex = 64
        Me.lblCvTitle.TabStop = False
        Me.lblCvTitle.Text = "Pressure Drop/System Curve/Cv"
        '
        'picCVHead
        '
        Me.picCVHead.Image = My.Resources.Resources.lock2g
        Me.picCVHead.InitialImage = CType(resources.GetObject("picCVHead.InitialImage"), System.Drawing.Image)
        Me.picCVHead.Location = New System.Drawing.Point(6, 127)
        Me.picCVHead.Name = "picCVHead"
        Me.picCVHead.Size = New System.Drawing.Size(17, 17)
        Me.picCVHead.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCVHead.TabIndex = 45
        Me.picCVHead.TabStop = False
        '
        'picCVFlow
        '
        Me.picCVFlow.Image = My.Resources.Resources.lock2g
        Me.picCVFlow.InitialImage = CType(resources.GetObject("picCVFlow.InitialImage"), System.Drawing.Image)
        Me.picCVFlow.Location = New System.Drawing.Point(6, 82)
        Me.picCVFlow.Name = "picCVFlow"
        Me.picCVFlow.Size = New System.Drawing.Size(17, 17)
        Me.picCVFlow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCVFlow.TabIndex = 44
        Me.picCVFlow.TabStop = False
        '
        'picCVCv
        '
        Me.picCVCv.Image = My.Resources.Resources.lock2g
        Me.picCVCv.InitialImage = CType(resources.GetObject("picCVCv.InitialImage"), System.Drawing.Image)
        Me.picCVCv.Location = New System.Drawing.Point(7, 33)
        Me.picCVCv.Name = "picCVCv"
        Me.picCVCv.Size = New System.Drawing.Size(17, 17)
        Me.picCVCv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCVCv.TabIndex = 43
        Me.picCVCv.TabStop = False
        '
        'txtCVCv
        '
        Me.txtCVCv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCVCv.Location = New System.Drawing.Point(30, 33)
        Me.txtCVCv.Name = "txtCVCv"
        Me.txtCVCv.Size = New System.Drawing.Size(64, 20)
        Me.txtCVCv.TabIndex = 14
        Me.txtCVCv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCvKv
        '
        Me.lblCvKv.AutoSize = True
        Me.lblCvKv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCvKv.Location = New System.Drawing.Point(100, 36)
        Me.lblCvKv.Name = "lblCvKv"
        Me.lblCvKv.Size = New System.Drawing.Size(50, 13)
        Me.lblCvKv.TabIndex = 15
        Me.lblCvKv.Text = "Cv Value"
        '
        'txtCVKNFlow
        '
        Me.txtCVKNFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCVKNFlow.Location = New System.Drawing.Point(28, 82)
        Me.txtCVKNFlow.Name = "txtCVKNFlow"
        Me.txtCVKNFlow.Size = New System.Drawing.Size(64, 20)
        Me.txtCVKNFlow.TabIndex = 16
        Me.txtCVKNFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKnownFlow
        '
        Me.lblKnownFlow.AutoSize = True
        Me.lblKnownFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKnownFlow.Location = New System.Drawing.Point(29, 66)
        Me.lblKnownFlow.Name = "lblKnownFlow"
        Me.lblKnownFlow.Size = New System.Drawing.Size(65, 13)
        Me.lblKnownFlow.TabIndex = 17
        Me.lblKnownFlow.Text = "Known Flow"
        '
        'lblKnownFlowUnit
        '
        Me.lblKnownFlowUnit.AutoSize = True
        Me.lblKnownFlowUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKnownFlowUnit.Location = New System.Drawing.Point(98, 85)
        Me.lblKnownFlowUnit.Name = "lblKnownFlowUnit"
        Me.lblKnownFlowUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblKnownFlowUnit.TabIndex = 18
        Me.lblKnownFlowUnit.Text = "GPM"
        '
        'txtCVUNFlow
        '
        Me.txtCVUNFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCVUNFlow.Location = New System.Drawing.Point(219, 82)
        Me.txtCVUNFlow.Name = "txtCVUNFlow"
        Me.txtCVUNFlow.Size = New System.Drawing.Size(64, 20)
        Me.txtCVUNFlow.TabIndex = 19
        Me.txtCVUNFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUnKnownFlow
        '
        Me.lblUnKnownFlow.AutoSize = True
        Me.lblUnKnownFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnKnownFlow.Location = New System.Drawing.Point(216, 66)
        Me.lblUnKnownFlow.Name = "lblUnKnownFlow"
        Me.lblUnKnownFlow.Size = New System.Drawing.Size(78, 13)
        Me.lblUnKnownFlow.TabIndex = 20
        Me.lblUnKnownFlow.Text = "Unknown Flow"
        '
        'lblUnKnownFlowUnit
        '
        Me.lblUnKnownFlowUnit.AutoSize = True
        Me.lblUnKnownFlowUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnKnownFlowUnit.Location = New System.Drawing.Point(289, 85)
        Me.lblUnKnownFlowUnit.Name = "lblUnKnownFlowUnit"
        Me.lblUnKnownFlowUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblUnKnownFlowUnit.TabIndex = 21
        Me.lblUnKnownFlowUnit.Text = "GPM"
        '
        'txtCVKNHead
        '
        Me.txtCVKNHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCVKNHead.Location = New System.Drawing.Point(28, 124)
        Me.txtCVKNHead.Name = "txtCVKNHead"
        Me.txtCVKNHead.Size = New System.Drawing.Size(64, 20)
        Me.txtCVKNHead.TabIndex = 22
        Me.txtCVKNHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKnownHead
        '
        Me.lblKnownHead.AutoSize = True
        Me.lblKnownHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKnownHead.Location = New System.Drawing.Point(29, 108)
        Me.lblKnownHead.Name = "lblKnownHead"
        Me.lblKnownHead.Size = New System.Drawing.Size(69, 13)
        Me.lblKnownHead.TabIndex = 23
        Me.lblKnownHead.Text = "Known Head"
        '
        'lblCVKnownHeadUnit
        '
        Me.lblCVKnownHeadUnit.AutoSize = True
        Me.lblCVKnownHeadUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCVKnownHeadUnit.Location = New System.Drawing.Point(99, 127)
        Me.lblCVKnownHeadUnit.Name = "lblCVKnownHeadUnit"
        Me.lblCVKnownHeadUnit.Size = New System.Drawing.Size(28, 13)
        Me.lblCVKnownHeadUnit.TabIndex = 24
        Me.lblCVKnownHeadUnit.Text = "Feet"
        '
        'txtCVUNHead
        '
        Me.txtCVUNHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCVUNHead.Location = New System.Drawing.Point(220, 124)
        Me.txtCVUNHead.Name = "txtCVUNHead"
        Me.txtCVUNHead.Size = New System.Drawing.Size(64, 20)
        Me.txtCVUNHead.TabIndex = 25
        Me.txtCVUNHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUnKnownHead
        '
        Me.lblUnKnownHead.AutoSize = True
        Me.lblUnKnownHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnKnownHead.Location = New System.Drawing.Point(217, 108)
        Me.lblUnKnownHead.Name = "lblUnKnownHead"
        Me.lblUnKnownHead.Size = New System.Drawing.Size(82, 13)
        Me.lblUnKnownHead.TabIndex = 26
        Me.lblUnKnownHead.Text = "Unknown Head"
        '
        'lblCVUnKnownHeadUnit
        '
        Me.lblCVUnKnownHeadUnit.AutoSize = True
        Me.lblCVUnKnownHeadUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCVUnKnownHeadUnit.Location = New System.Drawing.Point(290, 127)
        Me.lblCVUnKnownHeadUnit.Name = "lblCVUnKnownHeadUnit"
        Me.lblCVUnKnownHeadUnit.Size = New System.Drawing.Size(28, 13)
        Me.lblCVUnKnownHeadUnit.TabIndex = 27
        Me.lblCVUnKnownHeadUnit.Text = "Feet"
        '
        'rbShowHead
        '
        Me.rbShowHead.AutoSize = True
        Me.rbShowHead.Checked = True
        Me.rbShowHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbShowHead.Location = New System.Drawing.Point(12, 150)
        Me.rbShowHead.Name = "rbShowHead"
        Me.rbShowHead.Size = New System.Drawing.Size(51, 17)
        Me.rbShowHead.TabIndex = 28
        Me.rbShowHead.TabStop = True
        Me.rbShowHead.Text = "Head"
        Me.rbShowHead.UseVisualStyleBackColor = True
        '
        'rbPressure
        '
        Me.rbPressure.AutoSize = True
        Me.rbPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPressure.Location = New System.Drawing.Point(78, 149)
        Me.rbPressure.Name = "rbPressure"
        Me.rbPressure.Size = New System.Drawing.Size(66, 17)
        Me.rbPressure.TabIndex = 29
        Me.rbPressure.Text = "Pressure"
        Me.rbPressure.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(301, 384)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Bar"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCVConvUNmeters
        '
        Me.lblCVConvUNmeters.AutoSize = True
        Me.lblCVConvUNmeters.Location = New System.Drawing.Point(301, 362)
        Me.lblCVConvUNmeters.Name = "lblCVConvUNmeters"
        Me.lblCVConvUNmeters.Size = New System.Drawing.Size(39, 13)
        Me.lblCVConvUNmeters.TabIndex = 62
        Me.lblCVConvUNmeters.Text = "Meters"
        Me.lblCVConvUNmeters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(301, 340)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 13)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "PSI"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCVConvUNFeet
        '
        Me.lblCVConvUNFeet.AutoSize = True
        Me.lblCVConvUNFeet.Location = New System.Drawing.Point(301, 310)
        Me.lblCVConvUNFeet.Name = "lblCVConvUNFeet"
        Me.lblCVConvUNFeet.Size = New System.Drawing.Size(28, 13)
        Me.lblCVConvUNFeet.TabIndex = 60
        Me.lblCVConvUNFeet.Text = "Feet"
        Me.lblCVConvUNFeet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCvConvUNLiterHr
        '
        Me.lblCvConvUNLiterHr.AutoSize = True
        Me.lblCvConvUNLiterHr.Location = New System.Drawing.Point(301, 284)
        Me.lblCvConvUNLiterHr.Name = "lblCvConvUNLiterHr"
        Me.lblCvConvUNLiterHr.Size = New System.Drawing.Size(48, 13)
        Me.lblCvConvUNLiterHr.TabIndex = 59
        Me.lblCvConvUNLiterHr.Text = "Liters/Hr"
        Me.lblCvConvUNLiterHr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCvConvUNLiterSec
        '
        Me.lblCvConvUNLiterSec.AutoSize = True
        Me.lblCvConvUNLiterSec.Location = New System.Drawing.Point(301, 235)
        Me.lblCvConvUNLiterSec.Name = "lblCvConvUNLiterSec"
        Me.lblCvConvUNLiterSec.Size = New System.Drawing.Size(56, 13)
        Me.lblCvConvUNLiterSec.TabIndex = 58
        Me.lblCvConvUNLiterSec.Text = "Liters/Sec"
        Me.lblCvConvUNLiterSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCvConvUNLiterMin
        '
        Me.lblCvConvUNLiterMin.AutoSize = True
        Me.lblCvConvUNLiterMin.Location = New System.Drawing.Point(301, 261)
        Me.lblCvConvUNLiterMin.Name = "lblCvConvUNLiterMin"
        Me.lblCvConvUNLiterMin.Size = New System.Drawing.Size(54, 13)
        Me.lblCvConvUNLiterMin.TabIndex = 57
        Me.lblCvConvUNLiterMin.Text = "Liters/Min"
        Me.lblCvConvUNLiterMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCVConvUnCFM
        '
        Me.lblCVConvUnCFM.AutoSize = True
        Me.lblCVConvUnCFM.Location = New System.Drawing.Point(301, 209)
        Me.lblCVConvUnCFM.Name = "lblCVConvUnCFM"
        Me.lblCVConvUnCFM.Size = New System.Drawing.Size(68, 13)
        Me.lblCVConvUnCFM.TabIndex = 56
        Me.lblCVConvUnCFM.Text = "Cubic Ft/Min"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(82, 385)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "Bar"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCVConvKNmeters
        '
        Me.lblCVConvKNmeters.AutoSize = True
        Me.lblCVConvKNmeters.Location = New System.Drawing.Point(82, 362)
        Me.lblCVConvKNmeters.Name = "lblCVConvKNmeters"
        Me.lblCVConvKNmeters.Size = New System.Drawing.Size(39, 13)
        Me.lblCVConvKNmeters.TabIndex = 54
        Me.lblCVConvKNmeters.Text = "Meters"
        Me.lblCVConvKNmeters.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvUNBars
        '
        Me.txtCVConvUNBars.Enabled = False
        Me.txtCVConvUNBars.Location = New System.Drawing.Point(227, 384)
        Me.txtCVConvUNBars.Name = "txtCVConvUNBars"
        Me.txtCVConvUNBars.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNBars.TabIndex = 53
        Me.txtCVConvUNBars.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvKNBars
        '
        Me.txtCVConvKNBars.Enabled = False
        Me.txtCVConvKNBars.Location = New System.Drawing.Point(8, 384)
        Me.txtCVConvKNBars.Name = "txtCVConvKNBars"
        Me.txtCVConvKNBars.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNBars.TabIndex = 52
        Me.txtCVConvKNBars.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNMeters
        '
        Me.txtCVConvUNMeters.Enabled = False
        Me.txtCVConvUNMeters.Location = New System.Drawing.Point(227, 359)
        Me.txtCVConvUNMeters.Name = "txtCVConvUNMeters"
        Me.txtCVConvUNMeters.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNMeters.TabIndex = 51
        Me.txtCVConvUNMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvKNMeters
        '
        Me.txtCVConvKNMeters.Enabled = False
        Me.txtCVConvKNMeters.Location = New System.Drawing.Point(8, 359)
        Me.txtCVConvKNMeters.Name = "txtCVConvKNMeters"
        Me.txtCVConvKNMeters.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNMeters.TabIndex = 50
        Me.txtCVConvKNMeters.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(82, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "PSI"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCVConvKNFeet
        '
        Me.lblCVConvKNFeet.AutoSize = True
        Me.lblCVConvKNFeet.Location = New System.Drawing.Point(82, 310)
        Me.lblCVConvKNFeet.Name = "lblCVConvKNFeet"
        Me.lblCVConvKNFeet.Size = New System.Drawing.Size(28, 13)
        Me.lblCVConvKNFeet.TabIndex = 48
        Me.lblCVConvKNFeet.Text = "Feet"
        Me.lblCVConvKNFeet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvUNPSI
        '
        Me.txtCVConvUNPSI.Enabled = False
        Me.txtCVConvUNPSI.Location = New System.Drawing.Point(227, 333)
        Me.txtCVConvUNPSI.Name = "txtCVConvUNPSI"
        Me.txtCVConvUNPSI.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNPSI.TabIndex = 47
        Me.txtCVConvUNPSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNFeet
        '
        Me.txtCVConvUNFeet.Enabled = False
        Me.txtCVConvUNFeet.Location = New System.Drawing.Point(227, 307)
        Me.txtCVConvUNFeet.Name = "txtCVConvUNFeet"
        Me.txtCVConvUNFeet.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNFeet.TabIndex = 46
        Me.txtCVConvUNFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNLPHR
        '
        Me.txtCVConvUNLPHR.Enabled = False
        Me.txtCVConvUNLPHR.Location = New System.Drawing.Point(227, 281)
        Me.txtCVConvUNLPHR.Name = "txtCVConvUNLPHR"
        Me.txtCVConvUNLPHR.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNLPHR.TabIndex = 45
        Me.txtCVConvUNLPHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNLPS
        '
        Me.txtCVConvUNLPS.Enabled = False
        Me.txtCVConvUNLPS.Location = New System.Drawing.Point(227, 229)
        Me.txtCVConvUNLPS.Name = "txtCVConvUNLPS"
        Me.txtCVConvUNLPS.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNLPS.TabIndex = 44
        Me.txtCVConvUNLPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNLPM
        '
        Me.txtCVConvUNLPM.Enabled = False
        Me.txtCVConvUNLPM.Location = New System.Drawing.Point(227, 255)
        Me.txtCVConvUNLPM.Name = "txtCVConvUNLPM"
        Me.txtCVConvUNLPM.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNLPM.TabIndex = 43
        Me.txtCVConvUNLPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvUNCFM
        '
        Me.txtCVConvUNCFM.Enabled = False
        Me.txtCVConvUNCFM.Location = New System.Drawing.Point(227, 203)
        Me.txtCVConvUNCFM.Name = "txtCVConvUNCFM"
        Me.txtCVConvUNCFM.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvUNCFM.TabIndex = 42
        Me.txtCVConvUNCFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvKNPSI
        '
        Me.txtCVConvKNPSI.Enabled = False
        Me.txtCVConvKNPSI.Location = New System.Drawing.Point(8, 333)
        Me.txtCVConvKNPSI.Name = "txtCVConvKNPSI"
        Me.txtCVConvKNPSI.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNPSI.TabIndex = 41
        Me.txtCVConvKNPSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvKNFeet
        '
        Me.txtCVConvKNFeet.Enabled = False
        Me.txtCVConvKNFeet.Location = New System.Drawing.Point(8, 307)
        Me.txtCVConvKNFeet.Name = "txtCVConvKNFeet"
        Me.txtCVConvKNFeet.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNFeet.TabIndex = 40
        Me.txtCVConvKNFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCVConvKNLPHR
        '
        Me.txtCVConvKNLPHR.Enabled = False
        Me.txtCVConvKNLPHR.Location = New System.Drawing.Point(8, 281)
        Me.txtCVConvKNLPHR.Name = "txtCVConvKNLPHR"
        Me.txtCVConvKNLPHR.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNLPHR.TabIndex = 39
        Me.txtCVConvKNLPHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCvConvKNLiterHr
        '
        Me.lblCvConvKNLiterHr.AutoSize = True
        Me.lblCvConvKNLiterHr.Location = New System.Drawing.Point(82, 285)
        Me.lblCvConvKNLiterHr.Name = "lblCvConvKNLiterHr"
        Me.lblCvConvKNLiterHr.Size = New System.Drawing.Size(48, 13)
        Me.lblCvConvKNLiterHr.TabIndex = 38
        Me.lblCvConvKNLiterHr.Text = "Liters/Hr"
        Me.lblCvConvKNLiterHr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvKNLPS
        '
        Me.txtCVConvKNLPS.Enabled = False
        Me.txtCVConvKNLPS.Location = New System.Drawing.Point(8, 229)
        Me.txtCVConvKNLPS.Name = "txtCVConvKNLPS"
        Me.txtCVConvKNLPS.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNLPS.TabIndex = 37
        Me.txtCVConvKNLPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCvConvKNLiterSec
        '
        Me.lblCvConvKNLiterSec.AutoSize = True
        Me.lblCvConvKNLiterSec.Location = New System.Drawing.Point(82, 236)
        Me.lblCvConvKNLiterSec.Name = "lblCvConvKNLiterSec"
        Me.lblCvConvKNLiterSec.Size = New System.Drawing.Size(56, 13)
        Me.lblCvConvKNLiterSec.TabIndex = 36
        Me.lblCvConvKNLiterSec.Text = "Liters/Sec"
        Me.lblCvConvKNLiterSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvKNLPM
        '
        Me.txtCVConvKNLPM.Enabled = False
        Me.txtCVConvKNLPM.Location = New System.Drawing.Point(8, 255)
        Me.txtCVConvKNLPM.Name = "txtCVConvKNLPM"
        Me.txtCVConvKNLPM.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNLPM.TabIndex = 35
        Me.txtCVConvKNLPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCvConvKNLiterMin
        '
        Me.lblCvConvKNLiterMin.AutoSize = True
        Me.lblCvConvKNLiterMin.Location = New System.Drawing.Point(82, 262)
        Me.lblCvConvKNLiterMin.Name = "lblCvConvKNLiterMin"
        Me.lblCvConvKNLiterMin.Size = New System.Drawing.Size(54, 13)
        Me.lblCvConvKNLiterMin.TabIndex = 34
        Me.lblCvConvKNLiterMin.Text = "Liters/Min"
        Me.lblCvConvKNLiterMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCVConvKNCFM
        '
        Me.txtCVConvKNCFM.Enabled = False
        Me.txtCVConvKNCFM.Location = New System.Drawing.Point(8, 203)
        Me.txtCVConvKNCFM.Name = "txtCVConvKNCFM"
        Me.txtCVConvKNCFM.Size = New System.Drawing.Size(68, 20)
        Me.txtCVConvKNCFM.TabIndex = 33
        Me.txtCVConvKNCFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCVConvKNCFM
        '
        Me.lblCVConvKNCFM.AutoSize = True
        Me.lblCVConvKNCFM.Location = New System.Drawing.Point(82, 210)
        Me.lblCVConvKNCFM.Name = "lblCVConvKNCFM"
        Me.lblCVConvKNCFM.Size = New System.Drawing.Size(68, 13)
        Me.lblCVConvKNCFM.TabIndex = 32
        Me.lblCVConvKNCFM.Text = "Cubic Ft/Min"
        '
        'lblCvTALDEVANInstructions
        '
        Me.lblCvTALDEVANInstructions.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCvTALDEVANInstructions.Location = New System.Drawing.Point(380, 6)
        Me.lblCvTALDEVANInstructions.Multiline = True
        Me.lblCvTALDEVANInstructions.Name = "lblCvTALDEVANInstructions"
        Me.lblCvTALDEVANInstructions.Size = New System.Drawing.Size(290, 198)
        Me.lblCvTALDEVANInstructions.TabIndex = 31
        Me.lblCvTALDEVANInstructions.Text = resources.GetString("lblCvTALDEVANInstructions.Text")
        Me.lblCvTALDEVANInstructions.Visible = False
        '
        'lblCvEngInstructions
        '
        Me.lblCvEngInstructions.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCvEngInstructions.Location = New System.Drawing.Point(380, 6)
        Me.lblCvEngInstructions.Multiline = True
        Me.lblCvEngInstructions.Name = "lblCvEngInstructions"
        Me.lblCvEngInstructions.Size = New System.Drawing.Size(280, 198)
        Me.lblCvEngInstructions.TabIndex = 30
        Me.lblCvEngInstructions.Text = resources.GetString("lblCvEngInstructions.Text")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Image6
        Me.PictureBox5.Location = New System.Drawing.Point(380, 235)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(307, 205)
        Me.PictureBox5.TabIndex = 65
        Me.PictureBox5.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.framePipeCost)
        Me.TabPage3.Controls.Add(Me.lblPipeConvMetersSec)
        Me.TabPage3.Controls.Add(Me.txtPipeVelocityMS)
        Me.TabPage3.Controls.Add(Me.lblPipeConvFeetSec)
        Me.TabPage3.Controls.Add(Me.txtPipeVelFTSEC)
        Me.TabPage3.Controls.Add(Me.framePipeASHRAE)
        Me.TabPage3.Controls.Add(Me.lblPipeFrictionFactor)
        Me.TabPage3.Controls.Add(Me.txtPipeFrictionFactor)
        Me.TabPage3.Controls.Add(Me.lblPipeFlowType)
        Me.TabPage3.Controls.Add(Me.txtPipeFlowType)
        Me.TabPage3.Controls.Add(Me.lblPipeRelativeRoughness)
        Me.TabPage3.Controls.Add(Me.txtPipeRelativeRoughness)
        Me.TabPage3.Controls.Add(Me.lblPipeReynoldsNumber)
        Me.TabPage3.Controls.Add(Me.txtReynoldsNumber)
        Me.TabPage3.Controls.Add(Me.txtPipeCMH)
        Me.TabPage3.Controls.Add(Me.lblPipeConvCMH)
        Me.TabPage3.Controls.Add(Me.txtPipeCFM)
        Me.TabPage3.Controls.Add(Me.lblPipeConvCFM)
        Me.TabPage3.Controls.Add(Me.txtPipeFlowGPM)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.txtPipeLPH)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.txtPipeLPS)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtPipeLPM)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.lblPipeTitle)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(821, 430)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Flow/Pressure Drop"
        '
        'framePipeCost
        '
        Me.framePipeCost.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.framePipeCost.Controls.Add(Me.lblPipeCostHours)
        Me.framePipeCost.Controls.Add(Me.txtPipeHours)
        Me.framePipeCost.Controls.Add(Me.lblPipeCostQualifier)
        Me.framePipeCost.Controls.Add(Me.lblPipeLengthUnits)
        Me.framePipeCost.Controls.Add(Me.Label40)
        Me.framePipeCost.Controls.Add(Me.Label39)
        Me.framePipeCost.Controls.Add(Me.lblPipeAnnualCost)
        Me.framePipeCost.Controls.Add(Me.txtPipeCost)
        Me.framePipeCost.Controls.Add(Me.lblPipeTEL)
        Me.framePipeCost.Controls.Add(Me.txtPipeLength)
        Me.framePipeCost.Controls.Add(Me.lblPipePumpEff)
        Me.framePipeCost.Controls.Add(Me.txtPipePumpEff)
        Me.framePipeCost.Controls.Add(Me.lblPipeCostKW)
        Me.framePipeCost.Controls.Add(Me.txtPipeCOSTKWHR)
        Me.framePipeCost.Location = New System.Drawing.Point(386, 183)
        Me.framePipeCost.Name = "framePipeCost"
        Me.framePipeCost.Size = New System.Drawing.Size(278, 206)
        Me.framePipeCost.TabIndex = 120
        Me.framePipeCost.TabStop = False
        Me.framePipeCost.Text = "Annual Energy Cost"
        '
        'lblPipeCostHours
        '
        Me.lblPipeCostHours.AutoSize = True
        Me.lblPipeCostHours.Location = New System.Drawing.Point(10, 103)
        Me.lblPipeCostHours.Name = "lblPipeCostHours"
        Me.lblPipeCostHours.Size = New System.Drawing.Size(120, 13)
        Me.lblPipeCostHours.TabIndex = 126
        Me.lblPipeCostHours.Text = "Hours of Operaion/Year"
        '
        'txtPipeHours
        '
        Me.txtPipeHours.Location = New System.Drawing.Point(13, 119)
        Me.txtPipeHours.Name = "txtPipeHours"
        Me.txtPipeHours.Size = New System.Drawing.Size(75, 20)
        Me.txtPipeHours.TabIndex = 125
        Me.txtPipeHours.Text = "8760"
        Me.txtPipeHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeCostQualifier
        '
        Me.lblPipeCostQualifier.AutoSize = True
        Me.lblPipeCostQualifier.Location = New System.Drawing.Point(7, 181)
        Me.lblPipeCostQualifier.Name = "lblPipeCostQualifier"
        Me.lblPipeCostQualifier.Size = New System.Drawing.Size(158, 13)
        Me.lblPipeCostQualifier.TabIndex = 124
        Me.lblPipeCostQualifier.Text = "*Pump/Driver cost at 100% load"
        '
        'lblPipeLengthUnits
        '
        Me.lblPipeLengthUnits.AutoSize = True
        Me.lblPipeLengthUnits.Location = New System.Drawing.Point(219, 38)
        Me.lblPipeLengthUnits.Name = "lblPipeLengthUnits"
        Me.lblPipeLengthUnits.Size = New System.Drawing.Size(28, 13)
        Me.lblPipeLengthUnits.TabIndex = 122
        Me.lblPipeLengthUnits.Text = "Feet"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(91, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 13)
        Me.Label40.TabIndex = 121
        Me.Label40.Text = "$/KwHr"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(91, 81)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 13)
        Me.Label39.TabIndex = 120
        Me.Label39.Text = "%"
        '
        'lblPipeAnnualCost
        '
        Me.lblPipeAnnualCost.AutoSize = True
        Me.lblPipeAnnualCost.Location = New System.Drawing.Point(8, 141)
        Me.lblPipeAnnualCost.Name = "lblPipeAnnualCost"
        Me.lblPipeAnnualCost.Size = New System.Drawing.Size(104, 13)
        Me.lblPipeAnnualCost.TabIndex = 119
        Me.lblPipeAnnualCost.Text = "Annual Energy Cost*"
        '
        'txtPipeCost
        '
        Me.txtPipeCost.Enabled = False
        Me.txtPipeCost.Location = New System.Drawing.Point(10, 157)
        Me.txtPipeCost.Name = "txtPipeCost"
        Me.txtPipeCost.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeCost.TabIndex = 118
        Me.txtPipeCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeTEL
        '
        Me.lblPipeTEL.AutoSize = True
        Me.lblPipeTEL.Location = New System.Drawing.Point(133, 16)
        Me.lblPipeTEL.Name = "lblPipeTEL"
        Me.lblPipeTEL.Size = New System.Drawing.Size(102, 13)
        Me.lblPipeTEL.TabIndex = 117
        Me.lblPipeTEL.Text = "Pipe Length (T.E.L.)"
        '
        'txtPipeLength
        '
        Me.txtPipeLength.Location = New System.Drawing.Point(136, 35)
        Me.txtPipeLength.Name = "txtPipeLength"
        Me.txtPipeLength.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeLength.TabIndex = 116
        Me.txtPipeLength.Text = "500"
        Me.txtPipeLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipePumpEff
        '
        Me.lblPipePumpEff.AutoSize = True
        Me.lblPipePumpEff.Location = New System.Drawing.Point(8, 62)
        Me.lblPipePumpEff.Name = "lblPipePumpEff"
        Me.lblPipePumpEff.Size = New System.Drawing.Size(104, 13)
        Me.lblPipePumpEff.TabIndex = 115
        Me.lblPipePumpEff.Text = "Est. Pump/Driver Eff"
        '
        'txtPipePumpEff
        '
        Me.txtPipePumpEff.Location = New System.Drawing.Point(11, 78)
        Me.txtPipePumpEff.Name = "txtPipePumpEff"
        Me.txtPipePumpEff.Size = New System.Drawing.Size(75, 20)
        Me.txtPipePumpEff.TabIndex = 114
        Me.txtPipePumpEff.Text = "80"
        Me.txtPipePumpEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeCostKW
        '
        Me.lblPipeCostKW.AutoSize = True
        Me.lblPipeCostKW.Location = New System.Drawing.Point(7, 16)
        Me.lblPipeCostKW.Name = "lblPipeCostKW"
        Me.lblPipeCostKW.Size = New System.Drawing.Size(74, 13)
        Me.lblPipeCostKW.TabIndex = 113
        Me.lblPipeCostKW.Text = "Cost/Kw Hour"
        '
        'txtPipeCOSTKWHR
        '
        Me.txtPipeCOSTKWHR.Location = New System.Drawing.Point(10, 32)
        Me.txtPipeCOSTKWHR.Name = "txtPipeCOSTKWHR"
        Me.txtPipeCOSTKWHR.Size = New System.Drawing.Size(75, 20)
        Me.txtPipeCOSTKWHR.TabIndex = 112
        Me.txtPipeCOSTKWHR.Text = "0.10"
        Me.txtPipeCOSTKWHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeConvMetersSec
        '
        Me.lblPipeConvMetersSec.AutoSize = True
        Me.lblPipeConvMetersSec.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeConvMetersSec.Location = New System.Drawing.Point(256, 376)
        Me.lblPipeConvMetersSec.Name = "lblPipeConvMetersSec"
        Me.lblPipeConvMetersSec.Size = New System.Drawing.Size(63, 13)
        Me.lblPipeConvMetersSec.TabIndex = 121
        Me.lblPipeConvMetersSec.Text = "Meters/Sec"
        Me.lblPipeConvMetersSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeVelocityMS
        '
        Me.txtPipeVelocityMS.Enabled = False
        Me.txtPipeVelocityMS.Location = New System.Drawing.Point(172, 373)
        Me.txtPipeVelocityMS.Name = "txtPipeVelocityMS"
        Me.txtPipeVelocityMS.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeVelocityMS.TabIndex = 120
        Me.txtPipeVelocityMS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeConvFeetSec
        '
        Me.lblPipeConvFeetSec.AutoSize = True
        Me.lblPipeConvFeetSec.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeConvFeetSec.Location = New System.Drawing.Point(256, 350)
        Me.lblPipeConvFeetSec.Name = "lblPipeConvFeetSec"
        Me.lblPipeConvFeetSec.Size = New System.Drawing.Size(52, 13)
        Me.lblPipeConvFeetSec.TabIndex = 119
        Me.lblPipeConvFeetSec.Text = "Feet/Sec"
        Me.lblPipeConvFeetSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeVelFTSEC
        '
        Me.txtPipeVelFTSEC.Enabled = False
        Me.txtPipeVelFTSEC.Location = New System.Drawing.Point(172, 347)
        Me.txtPipeVelFTSEC.Name = "txtPipeVelFTSEC"
        Me.txtPipeVelFTSEC.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeVelFTSEC.TabIndex = 118
        Me.txtPipeVelFTSEC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'framePipeASHRAE
        '
        Me.framePipeASHRAE.Controls.Add(Me.txtPipeInstr)
        Me.framePipeASHRAE.Controls.Add(Me.txtAshraeUnitLabel)
        Me.framePipeASHRAE.Controls.Add(Me.lblPipeOperRange)
        Me.framePipeASHRAE.Controls.Add(Me.txtASHRAEMaxValue)
        Me.framePipeASHRAE.Controls.Add(Me.rbPipeOtherOperation)
        Me.framePipeASHRAE.Controls.Add(Me.rbPipeVarVolume)
        Me.framePipeASHRAE.Controls.Add(Me.lblPipeHoursYear)
        Me.framePipeASHRAE.Controls.Add(Me.cboxPipeHoursofOperation)
        Me.framePipeASHRAE.Controls.Add(Me.lblPipeASHRAEInfo)
        Me.framePipeASHRAE.Location = New System.Drawing.Point(386, 6)
        Me.framePipeASHRAE.Name = "framePipeASHRAE"
        Me.framePipeASHRAE.Size = New System.Drawing.Size(278, 171)
        Me.framePipeASHRAE.TabIndex = 107
        Me.framePipeASHRAE.TabStop = False
        Me.framePipeASHRAE.Text = "ASHRAE Information"
        '
        'txtPipeInstr
        '
        Me.txtPipeInstr.AccessibleDescription = "atxt"
        Me.txtPipeInstr.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPipeInstr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPipeInstr.ForeColor = System.Drawing.Color.Black
        Me.txtPipeInstr.Location = New System.Drawing.Point(6, 15)
        Me.txtPipeInstr.Multiline = True
        Me.txtPipeInstr.Name = "txtPipeInstr"
        Me.txtPipeInstr.ReadOnly = True
        Me.txtPipeInstr.Size = New System.Drawing.Size(266, 145)
        Me.txtPipeInstr.TabIndex = 122
        Me.txtPipeInstr.Text = vbCrLf & "The general range of pipe friction loss used for the design of hydronic systems i" & _
            "s between 1 and 4 ft of loss per 100 ft of pipe according to the ASHRAE Fundament" & _
            "als Handbook."
        '
        'txtAshraeUnitLabel
        '
        Me.txtAshraeUnitLabel.AutoSize = True
        Me.txtAshraeUnitLabel.Location = New System.Drawing.Point(91, 140)
        Me.txtAshraeUnitLabel.Name = "txtAshraeUnitLabel"
        Me.txtAshraeUnitLabel.Size = New System.Drawing.Size(31, 13)
        Me.txtAshraeUnitLabel.TabIndex = 121
        Me.txtAshraeUnitLabel.Text = "GPM"
        '
        'lblPipeOperRange
        '
        Me.lblPipeOperRange.AutoSize = True
        Me.lblPipeOperRange.Location = New System.Drawing.Point(142, 15)
        Me.lblPipeOperRange.Name = "lblPipeOperRange"
        Me.lblPipeOperRange.Size = New System.Drawing.Size(88, 13)
        Me.lblPipeOperRange.TabIndex = 120
        Me.lblPipeOperRange.Text = "Operation Range"
        '
        'txtASHRAEMaxValue
        '
        Me.txtASHRAEMaxValue.Enabled = False
        Me.txtASHRAEMaxValue.ForeColor = System.Drawing.Color.Blue
        Me.txtASHRAEMaxValue.Location = New System.Drawing.Point(10, 137)
        Me.txtASHRAEMaxValue.Name = "txtASHRAEMaxValue"
        Me.txtASHRAEMaxValue.Size = New System.Drawing.Size(75, 20)
        Me.txtASHRAEMaxValue.TabIndex = 119
        Me.txtASHRAEMaxValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rbPipeOtherOperation
        '
        Me.rbPipeOtherOperation.AutoSize = True
        Me.rbPipeOtherOperation.Location = New System.Drawing.Point(10, 77)
        Me.rbPipeOtherOperation.Name = "rbPipeOtherOperation"
        Me.rbPipeOtherOperation.Size = New System.Drawing.Size(100, 17)
        Me.rbPipeOtherOperation.TabIndex = 114
        Me.rbPipeOtherOperation.Text = "Other Operation"
        Me.rbPipeOtherOperation.UseVisualStyleBackColor = True
        '
        'rbPipeVarVolume
        '
        Me.rbPipeVarVolume.AutoSize = True
        Me.rbPipeVarVolume.Checked = True
        Me.rbPipeVarVolume.Location = New System.Drawing.Point(10, 54)
        Me.rbPipeVarVolume.Name = "rbPipeVarVolume"
        Me.rbPipeVarVolume.Size = New System.Drawing.Size(137, 17)
        Me.rbPipeVarVolume.TabIndex = 113
        Me.rbPipeVarVolume.TabStop = True
        Me.rbPipeVarVolume.Text = "Variable Flow Operation"
        Me.rbPipeVarVolume.UseVisualStyleBackColor = True
        '
        'lblPipeHoursYear
        '
        Me.lblPipeHoursYear.AutoSize = True
        Me.lblPipeHoursYear.Location = New System.Drawing.Point(142, 29)
        Me.lblPipeHoursYear.Name = "lblPipeHoursYear"
        Me.lblPipeHoursYear.Size = New System.Drawing.Size(62, 13)
        Me.lblPipeHoursYear.TabIndex = 112
        Me.lblPipeHoursYear.Text = "Hours/Year"
        '
        'cboxPipeHoursofOperation
        '
        Me.cboxPipeHoursofOperation.FormattingEnabled = True
        Me.cboxPipeHoursofOperation.Location = New System.Drawing.Point(10, 15)
        Me.cboxPipeHoursofOperation.Name = "cboxPipeHoursofOperation"
        Me.cboxPipeHoursofOperation.Size = New System.Drawing.Size(126, 21)
        Me.cboxPipeHoursofOperation.TabIndex = 111
        '
        'lblPipeASHRAEInfo
        '
        Me.lblPipeASHRAEInfo.AutoSize = True
        Me.lblPipeASHRAEInfo.Location = New System.Drawing.Point(7, 117)
        Me.lblPipeASHRAEInfo.Name = "lblPipeASHRAEInfo"
        Me.lblPipeASHRAEInfo.Size = New System.Drawing.Size(258, 13)
        Me.lblPipeASHRAEInfo.TabIndex = 110
        Me.lblPipeASHRAEInfo.Text = "ASHRAE 90.1-2010 Max Rate for Pipe Size Selected"
        '
        'lblPipeFrictionFactor
        '
        Me.lblPipeFrictionFactor.AutoSize = True
        Me.lblPipeFrictionFactor.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeFrictionFactor.Location = New System.Drawing.Point(259, 321)
        Me.lblPipeFrictionFactor.Name = "lblPipeFrictionFactor"
        Me.lblPipeFrictionFactor.Size = New System.Drawing.Size(77, 13)
        Me.lblPipeFrictionFactor.TabIndex = 102
        Me.lblPipeFrictionFactor.Text = "Friction Factor "
        Me.lblPipeFrictionFactor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeFrictionFactor
        '
        Me.txtPipeFrictionFactor.Enabled = False
        Me.txtPipeFrictionFactor.Location = New System.Drawing.Point(172, 321)
        Me.txtPipeFrictionFactor.Name = "txtPipeFrictionFactor"
        Me.txtPipeFrictionFactor.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeFrictionFactor.TabIndex = 101
        Me.txtPipeFrictionFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeFlowType
        '
        Me.lblPipeFlowType.AutoSize = True
        Me.lblPipeFlowType.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeFlowType.Location = New System.Drawing.Point(259, 298)
        Me.lblPipeFlowType.Name = "lblPipeFlowType"
        Me.lblPipeFlowType.Size = New System.Drawing.Size(56, 13)
        Me.lblPipeFlowType.TabIndex = 100
        Me.lblPipeFlowType.Text = "Flow Type"
        Me.lblPipeFlowType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeFlowType
        '
        Me.txtPipeFlowType.Enabled = False
        Me.txtPipeFlowType.Location = New System.Drawing.Point(172, 295)
        Me.txtPipeFlowType.Name = "txtPipeFlowType"
        Me.txtPipeFlowType.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeFlowType.TabIndex = 99
        Me.txtPipeFlowType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeRelativeRoughness
        '
        Me.lblPipeRelativeRoughness.AutoSize = True
        Me.lblPipeRelativeRoughness.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeRelativeRoughness.Location = New System.Drawing.Point(259, 271)
        Me.lblPipeRelativeRoughness.Name = "lblPipeRelativeRoughness"
        Me.lblPipeRelativeRoughness.Size = New System.Drawing.Size(125, 13)
        Me.lblPipeRelativeRoughness.TabIndex = 98
        Me.lblPipeRelativeRoughness.Text = "Relative Roughness ε/D"
        Me.lblPipeRelativeRoughness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPipeRelativeRoughness
        '
        Me.txtPipeRelativeRoughness.Enabled = False
        Me.txtPipeRelativeRoughness.Location = New System.Drawing.Point(172, 269)
        Me.txtPipeRelativeRoughness.Name = "txtPipeRelativeRoughness"
        Me.txtPipeRelativeRoughness.Size = New System.Drawing.Size(78, 20)
        Me.txtPipeRelativeRoughness.TabIndex = 97
        Me.txtPipeRelativeRoughness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPipeReynoldsNumber
        '
        Me.lblPipeReynoldsNumber.AutoSize = True
        Me.lblPipeReynoldsNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblPipeReynoldsNumber.Location = New System.Drawing.Point(259, 248)
        Me.lblPipeReynoldsNumber.Name = "lblPipeReynoldsNumber"
        Me.lblPipeReynoldsNumber.Size = New System.Drawing.Size(91, 13)
        Me.lblPipeReynoldsNumber.TabIndex = 96
        Me.lblPipeReynoldsNumber.Text = "Reynolds Number"
        Me.lblPipeReynoldsNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReynoldsNumber
        '
        Me.txtReynoldsNumber.Enabled = False
        Me.txtReynoldsNumber.Location = New System.Drawing.Point(172, 245)
        Me.txtReynoldsNumber.Name = "txtReynoldsNumber"
    End Sub
End Class
