Partial Class FrmElectrical
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmElectrical))
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.TextIPeak = New System.Windows.Forms.TextBox()
		Me.TextI = New System.Windows.Forms.TextBox()
		Me.TextSpeedInd = New System.Windows.Forms.TextBox()
		Me.TextResult = New System.Windows.Forms.TextBox()
		Me.TextBand = New System.Windows.Forms.TextBox()
		Me.LabelVdc = New System.Windows.Forms.Label()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.PercentSpeed = New System.Windows.Forms.Label()
		Me.PercentIpk = New System.Windows.Forms.Label()
		Me.PercentIav = New System.Windows.Forms.Label()
		Me.PercentMpk = New System.Windows.Forms.Label()
		Me.PercentMav = New System.Windows.Forms.Label()
		Me.lblSpeedDesc = New System.Windows.Forms.Label()
		Me.lblIpkDesc = New System.Windows.Forms.Label()
		Me.lblSpeed = New System.Windows.Forms.Label()
		Me.lblIpk = New System.Windows.Forms.Label()
		Me.lblIavDesc = New System.Windows.Forms.Label()
		Me.lblIav = New System.Windows.Forms.Label()
		Me.lblMpkDesc = New System.Windows.Forms.Label()
		Me.lblMpk = New System.Windows.Forms.Label()
		Me.lblMavDesc = New System.Windows.Forms.Label()
		Me.lblMav = New System.Windows.Forms.Label()
		Me.lblUover = New System.Windows.Forms.Label()
		Me.TextUover = New System.Windows.Forms.TextBox()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.TextCapa = New System.Windows.Forms.TextBox()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.TextMaxI = New System.Windows.Forms.TextBox()
		Me.TextNomI = New System.Windows.Forms.TextBox()
		Me.TextStallI = New System.Windows.Forms.TextBox()
		Me.TextMaxM = New System.Windows.Forms.TextBox()
		Me.TextNomM = New System.Windows.Forms.TextBox()
		Me.TextStallM = New System.Windows.Forms.TextBox()
		Me.TextNomSpd = New System.Windows.Forms.TextBox()
		Me.TextBandWidth = New System.Windows.Forms.TextBox()
		Me.TextImax = New System.Windows.Forms.TextBox()
		Me.TextInom = New System.Windows.Forms.TextBox()
		Me.TextNetz = New System.Windows.Forms.TextBox()
		Me.TextJrotor = New System.Windows.Forms.TextBox()
		Me.TextInd = New System.Windows.Forms.TextBox()
		Me.TextRes = New System.Windows.Forms.TextBox()
		Me.TextKe = New System.Windows.Forms.TextBox()
		Me.TextKt = New System.Windows.Forms.TextBox()
		Me.TextPole = New System.Windows.Forms.TextBox()
		Me.TextTypVar = New System.Windows.Forms.TextBox()
		Me.TextTypMot = New System.Windows.Forms.TextBox()
		Me.lblCapa = New System.Windows.Forms.Label()
		Me.Label40 = New System.Windows.Forms.Label()
		Me.TextRmin = New System.Windows.Forms.TextBox()
		Me.lblRmin = New System.Windows.Forms.Label()
		Me.Label58 = New System.Windows.Forms.Label()
		Me.TextUbr = New System.Windows.Forms.TextBox()
		Me.lblUbr = New System.Windows.Forms.Label()
		Me.CmbDrvXML = New System.Windows.Forms.ComboBox()
		Me.CmbMotXML = New System.Windows.Forms.ComboBox()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Label56 = New System.Windows.Forms.Label()
		Me.Label55 = New System.Windows.Forms.Label()
		Me.Label54 = New System.Windows.Forms.Label()
		Me.Label53 = New System.Windows.Forms.Label()
		Me.Label52 = New System.Windows.Forms.Label()
		Me.Label51 = New System.Windows.Forms.Label()
		Me.Label50 = New System.Windows.Forms.Label()
		Me.Label49 = New System.Windows.Forms.Label()
		Me.Label48 = New System.Windows.Forms.Label()
		Me.Label47 = New System.Windows.Forms.Label()
		Me.Label46 = New System.Windows.Forms.Label()
		Me.Label45 = New System.Windows.Forms.Label()
		Me.Label44 = New System.Windows.Forms.Label()
		Me.Label43 = New System.Windows.Forms.Label()
		Me.Label42 = New System.Windows.Forms.Label()
		Me.Label41 = New System.Windows.Forms.Label()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Label35 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.Label28 = New System.Windows.Forms.Label()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.WarningMav = New System.Windows.Forms.PictureBox()
		Me.WarningSpeed = New System.Windows.Forms.PictureBox()
		Me.WarningMpk = New System.Windows.Forms.PictureBox()
		Me.WarningIpk = New System.Windows.Forms.PictureBox()
		Me.WarningIav = New System.Windows.Forms.PictureBox()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.WarningMav, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WarningSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WarningMpk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WarningIpk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WarningIav, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Frame1.Controls.Add(Me.TextIPeak)
		Me.Frame1.Controls.Add(Me.TextI)
		Me.Frame1.Controls.Add(Me.TextSpeedInd)
		Me.Frame1.Controls.Add(Me.TextResult)
		Me.Frame1.Controls.Add(Me.TextBand)
		Me.Frame1.Controls.Add(Me.LabelVdc)
		Me.Frame1.Controls.Add(Me.Label33)
		Me.Frame1.Controls.Add(Me.Label30)
		Me.Frame1.Controls.Add(Me.Label29)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Controls.Add(Me.Label9)
		Me.Frame1.Controls.Add(Me.Label10)
		Me.Frame1.Controls.Add(Me.Label11)
		Me.Frame1.Controls.Add(Me.Label12)
		Me.Frame1.Controls.Add(Me.Label13)
		Me.Frame1.Controls.Add(Me.Command1)
		Me.Frame1.Controls.Add(Me.Label15)
		Me.Frame1.Controls.Add(Me.Label16)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Frame1.Location = New System.Drawing.Point(8, 354)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(569, 110)
		Me.Frame1.TabIndex = 170
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "2 - Results"
		'
		'TextIPeak
		'
		Me.TextIPeak.AcceptsReturn = True
		Me.TextIPeak.BackColor = System.Drawing.SystemColors.Info
		Me.TextIPeak.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextIPeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextIPeak.ForeColor = System.Drawing.Color.Red
		Me.TextIPeak.Location = New System.Drawing.Point(439, 20)
		Me.TextIPeak.MaxLength = 0
		Me.TextIPeak.Name = "TextIPeak"
		Me.TextIPeak.ReadOnly = True
		Me.TextIPeak.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextIPeak.Size = New System.Drawing.Size(65, 20)
		Me.TextIPeak.TabIndex = 66
		Me.TextIPeak.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextI
		'
		Me.TextI.AcceptsReturn = True
		Me.TextI.BackColor = System.Drawing.SystemColors.Info
		Me.TextI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextI.ForeColor = System.Drawing.Color.Red
		Me.TextI.Location = New System.Drawing.Point(153, 20)
		Me.TextI.MaxLength = 0
		Me.TextI.Name = "TextI"
		Me.TextI.ReadOnly = True
		Me.TextI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextI.Size = New System.Drawing.Size(65, 20)
		Me.TextI.TabIndex = 57
		Me.TextI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextSpeedInd
		'
		Me.TextSpeedInd.AcceptsReturn = True
		Me.TextSpeedInd.BackColor = System.Drawing.SystemColors.Info
		Me.TextSpeedInd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextSpeedInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextSpeedInd.ForeColor = System.Drawing.Color.Red
		Me.TextSpeedInd.Location = New System.Drawing.Point(153, 40)
		Me.TextSpeedInd.MaxLength = 0
		Me.TextSpeedInd.Name = "TextSpeedInd"
		Me.TextSpeedInd.ReadOnly = True
		Me.TextSpeedInd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextSpeedInd.Size = New System.Drawing.Size(65, 20)
		Me.TextSpeedInd.TabIndex = 56
		Me.TextSpeedInd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextResult
		'
		Me.TextResult.AcceptsReturn = True
		Me.TextResult.BackColor = System.Drawing.SystemColors.Info
		Me.TextResult.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextResult.ForeColor = System.Drawing.Color.Red
		Me.TextResult.Location = New System.Drawing.Point(153, 60)
		Me.TextResult.MaxLength = 0
		Me.TextResult.Name = "TextResult"
		Me.TextResult.ReadOnly = True
		Me.TextResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextResult.Size = New System.Drawing.Size(65, 20)
		Me.TextResult.TabIndex = 55
		Me.TextResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBand
		'
		Me.TextBand.AcceptsReturn = True
		Me.TextBand.BackColor = System.Drawing.SystemColors.Info
		Me.TextBand.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBand.ForeColor = System.Drawing.Color.Red
		Me.TextBand.Location = New System.Drawing.Point(439, 40)
		Me.TextBand.MaxLength = 0
		Me.TextBand.Name = "TextBand"
		Me.TextBand.ReadOnly = True
		Me.TextBand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBand.Size = New System.Drawing.Size(65, 20)
		Me.TextBand.TabIndex = 54
		Me.TextBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LabelVdc
		'
		Me.LabelVdc.BackColor = System.Drawing.SystemColors.Control
		Me.LabelVdc.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelVdc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelVdc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelVdc.Location = New System.Drawing.Point(153, 81)
		Me.LabelVdc.Name = "LabelVdc"
		Me.LabelVdc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelVdc.Size = New System.Drawing.Size(65, 18)
		Me.LabelVdc.TabIndex = 70
		Me.LabelVdc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label33
		'
		Me.Label33.AutoSize = True
		Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label33.Location = New System.Drawing.Point(7, 84)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(73, 13)
		Me.Label33.TabIndex = 69
		Me.Label33.Text = "Drive DC bus "
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label30.Location = New System.Drawing.Point(510, 23)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(30, 13)
		Me.Label30.TabIndex = 68
		Me.Label30.Text = "Arms"
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label29.Location = New System.Drawing.Point(287, 23)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(124, 13)
		Me.Label29.TabIndex = 67
		Me.Label29.Text = "Max acceleration current"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label6.Location = New System.Drawing.Point(7, 23)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(128, 13)
		Me.Label6.TabIndex = 65
		Me.Label6.Text = "RMS acceleration current"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label9.Location = New System.Drawing.Point(226, 23)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(33, 17)
		Me.Label9.TabIndex = 64
		Me.Label9.Text = "Arms"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label10.Location = New System.Drawing.Point(7, 43)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(121, 17)
		Me.Label10.TabIndex = 63
		Me.Label10.Text = "Maximal speed"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label11.Location = New System.Drawing.Point(226, 43)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(41, 17)
		Me.Label11.TabIndex = 62
		Me.Label11.Text = "rpm"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label12.Location = New System.Drawing.Point(7, 62)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(124, 13)
		Me.Label12.TabIndex = 61
		Me.Label12.Text = "Phase-phase voltage (U)"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label13.Location = New System.Drawing.Point(226, 62)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(33, 17)
		Me.Label13.TabIndex = 60
		Me.Label13.Text = "Vrms"
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Command1.Location = New System.Drawing.Point(439, 79)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(122, 23)
		Me.Command1.TabIndex = 2
		Me.Command1.Text = "Calculation"
		Me.ToolTip1.SetToolTip(Me.Command1, "Calcul des tension, courant et bande passante")
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label15.Location = New System.Drawing.Point(287, 36)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(137, 33)
		Me.Label15.TabIndex = 59
		Me.Label15.Text = "Minimal bandwidth of current regulator"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label16.Location = New System.Drawing.Point(510, 43)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(20, 13)
		Me.Label16.TabIndex = 58
		Me.Label16.Text = "Hz"
		'
		'PercentSpeed
		'
		Me.PercentSpeed.BackColor = System.Drawing.SystemColors.Control
		Me.PercentSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PercentSpeed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PercentSpeed.Location = New System.Drawing.Point(153, 90)
		Me.PercentSpeed.Name = "PercentSpeed"
		Me.PercentSpeed.Size = New System.Drawing.Size(30, 15)
		Me.PercentSpeed.TabIndex = 113
		Me.PercentSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PercentIpk
		'
		Me.PercentIpk.BackColor = System.Drawing.SystemColors.Control
		Me.PercentIpk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PercentIpk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PercentIpk.Location = New System.Drawing.Point(153, 73)
		Me.PercentIpk.Name = "PercentIpk"
		Me.PercentIpk.Size = New System.Drawing.Size(30, 15)
		Me.PercentIpk.TabIndex = 112
		Me.PercentIpk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PercentIav
		'
		Me.PercentIav.BackColor = System.Drawing.SystemColors.Control
		Me.PercentIav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PercentIav.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PercentIav.Location = New System.Drawing.Point(153, 56)
		Me.PercentIav.Name = "PercentIav"
		Me.PercentIav.Size = New System.Drawing.Size(30, 15)
		Me.PercentIav.TabIndex = 111
		Me.PercentIav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PercentMpk
		'
		Me.PercentMpk.BackColor = System.Drawing.SystemColors.Control
		Me.PercentMpk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PercentMpk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PercentMpk.Location = New System.Drawing.Point(153, 39)
		Me.PercentMpk.Name = "PercentMpk"
		Me.PercentMpk.Size = New System.Drawing.Size(30, 15)
		Me.PercentMpk.TabIndex = 110
		Me.PercentMpk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PercentMav
		'
		Me.PercentMav.BackColor = System.Drawing.SystemColors.Control
		Me.PercentMav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PercentMav.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PercentMav.Location = New System.Drawing.Point(153, 22)
		Me.PercentMav.Name = "PercentMav"
		Me.PercentMav.Size = New System.Drawing.Size(30, 15)
		Me.PercentMav.TabIndex = 109
		Me.PercentMav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSpeedDesc
		'
		Me.lblSpeedDesc.AutoSize = True
		Me.lblSpeedDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblSpeedDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSpeedDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpeedDesc.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblSpeedDesc.Location = New System.Drawing.Point(355, 91)
		Me.lblSpeedDesc.Name = "lblSpeedDesc"
		Me.lblSpeedDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSpeedDesc.Size = New System.Drawing.Size(152, 13)
		Me.lblSpeedDesc.TabIndex = 101
		Me.lblSpeedDesc.Text = "of drive and motor combination"
		'
		'lblIpkDesc
		'
		Me.lblIpkDesc.AutoSize = True
		Me.lblIpkDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblIpkDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIpkDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIpkDesc.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblIpkDesc.Location = New System.Drawing.Point(355, 74)
		Me.lblIpkDesc.Name = "lblIpkDesc"
		Me.lblIpkDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIpkDesc.Size = New System.Drawing.Size(105, 13)
		Me.lblIpkDesc.TabIndex = 89
		Me.lblIpkDesc.Text = "of drive peak current"
		'
		'lblSpeed
		'
		Me.lblSpeed.AutoSize = True
		Me.lblSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblSpeed.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpeed.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblSpeed.Location = New System.Drawing.Point(7, 91)
		Me.lblSpeed.Name = "lblSpeed"
		Me.lblSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSpeed.Size = New System.Drawing.Size(77, 13)
		Me.lblSpeed.TabIndex = 98
		Me.lblSpeed.Text = "Maximal speed"
		'
		'lblIpk
		'
		Me.lblIpk.AutoSize = True
		Me.lblIpk.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblIpk.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIpk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIpk.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblIpk.Location = New System.Drawing.Point(7, 74)
		Me.lblIpk.Name = "lblIpk"
		Me.lblIpk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIpk.Size = New System.Drawing.Size(68, 13)
		Me.lblIpk.TabIndex = 86
		Me.lblIpk.Text = "Peak current"
		'
		'lblIavDesc
		'
		Me.lblIavDesc.AutoSize = True
		Me.lblIavDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblIavDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIavDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIavDesc.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblIavDesc.Location = New System.Drawing.Point(355, 57)
		Me.lblIavDesc.Name = "lblIavDesc"
		Me.lblIavDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIavDesc.Size = New System.Drawing.Size(117, 13)
		Me.lblIavDesc.TabIndex = 85
		Me.lblIavDesc.Text = "of drive nominal current"
		'
		'lblIav
		'
		Me.lblIav.AutoSize = True
		Me.lblIav.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblIav.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIav.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblIav.Location = New System.Drawing.Point(7, 57)
		Me.lblIav.Name = "lblIav"
		Me.lblIav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIav.Size = New System.Drawing.Size(83, 13)
		Me.lblIav.TabIndex = 82
		Me.lblIav.Text = "Average current"
		'
		'lblMpkDesc
		'
		Me.lblMpkDesc.AutoSize = True
		Me.lblMpkDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblMpkDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMpkDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMpkDesc.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblMpkDesc.Location = New System.Drawing.Point(355, 40)
		Me.lblMpkDesc.Name = "lblMpkDesc"
		Me.lblMpkDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMpkDesc.Size = New System.Drawing.Size(105, 13)
		Me.lblMpkDesc.TabIndex = 81
		Me.lblMpkDesc.Text = "of motor peak torque"
		'
		'lblMpk
		'
		Me.lblMpk.AutoSize = True
		Me.lblMpk.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblMpk.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMpk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMpk.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblMpk.Location = New System.Drawing.Point(7, 40)
		Me.lblMpk.Name = "lblMpk"
		Me.lblMpk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMpk.Size = New System.Drawing.Size(65, 13)
		Me.lblMpk.TabIndex = 78
		Me.lblMpk.Text = "Peak torque"
		'
		'lblMavDesc
		'
		Me.lblMavDesc.AutoSize = True
		Me.lblMavDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblMavDesc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMavDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMavDesc.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblMavDesc.Location = New System.Drawing.Point(355, 23)
		Me.lblMavDesc.Name = "lblMavDesc"
		Me.lblMavDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMavDesc.Size = New System.Drawing.Size(117, 13)
		Me.lblMavDesc.TabIndex = 77
		Me.lblMavDesc.Text = "of motor nominal torque"
		'
		'lblMav
		'
		Me.lblMav.AutoSize = True
		Me.lblMav.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblMav.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMav.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblMav.Location = New System.Drawing.Point(7, 23)
		Me.lblMav.Name = "lblMav"
		Me.lblMav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMav.Size = New System.Drawing.Size(80, 13)
		Me.lblMav.TabIndex = 74
		Me.lblMav.Text = "Average torque"
		'
		'lblUover
		'
		Me.lblUover.AutoSize = True
		Me.lblUover.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblUover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.lblUover.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblUover.Location = New System.Drawing.Point(294, 251)
		Me.lblUover.Name = "lblUover"
		Me.lblUover.Size = New System.Drawing.Size(135, 13)
		Me.lblUover.TabIndex = 167
		Me.lblUover.Text = "Overvoltage error threshold"
		'
		'TextUover
		'
		Me.TextUover.BackColor = System.Drawing.SystemColors.Window
		Me.TextUover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextUover.Location = New System.Drawing.Point(446, 247)
		Me.TextUover.Name = "TextUover"
		Me.TextUover.Size = New System.Drawing.Size(65, 20)
		Me.TextUover.TabIndex = 164
		Me.TextUover.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label34.Location = New System.Drawing.Point(517, 251)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(26, 13)
		Me.Label34.TabIndex = 168
		Me.Label34.Text = "Vdc"
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label38.Location = New System.Drawing.Point(517, 291)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(19, 13)
		Me.Label38.TabIndex = 166
		Me.Label38.Text = "uF"
		'
		'TextCapa
		'
		Me.TextCapa.BackColor = System.Drawing.SystemColors.Window
		Me.TextCapa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextCapa.Location = New System.Drawing.Point(446, 287)
		Me.TextCapa.Name = "TextCapa"
		Me.TextCapa.Size = New System.Drawing.Size(65, 20)
		Me.TextCapa.TabIndex = 161
		Me.TextCapa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextMaxI
		'
		Me.TextMaxI.AcceptsReturn = True
		Me.TextMaxI.BackColor = System.Drawing.SystemColors.Window
		Me.TextMaxI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextMaxI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextMaxI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextMaxI.Location = New System.Drawing.Point(160, 182)
		Me.TextMaxI.MaxLength = 0
		Me.TextMaxI.Name = "TextMaxI"
		Me.TextMaxI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextMaxI.Size = New System.Drawing.Size(65, 20)
		Me.TextMaxI.TabIndex = 149
		Me.TextMaxI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextMaxI, "Type de moteur")
		'
		'TextNomI
		'
		Me.TextNomI.AcceptsReturn = True
		Me.TextNomI.BackColor = System.Drawing.SystemColors.Window
		Me.TextNomI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNomI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNomI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNomI.Location = New System.Drawing.Point(160, 162)
		Me.TextNomI.MaxLength = 0
		Me.TextNomI.Name = "TextNomI"
		Me.TextNomI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNomI.Size = New System.Drawing.Size(65, 20)
		Me.TextNomI.TabIndex = 146
		Me.TextNomI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextNomI, "Type de moteur")
		'
		'TextStallI
		'
		Me.TextStallI.AcceptsReturn = True
		Me.TextStallI.BackColor = System.Drawing.SystemColors.Window
		Me.TextStallI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextStallI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextStallI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextStallI.Location = New System.Drawing.Point(160, 142)
		Me.TextStallI.MaxLength = 0
		Me.TextStallI.Name = "TextStallI"
		Me.TextStallI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextStallI.Size = New System.Drawing.Size(65, 20)
		Me.TextStallI.TabIndex = 143
		Me.TextStallI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextStallI, "Type de moteur")
		'
		'TextMaxM
		'
		Me.TextMaxM.AcceptsReturn = True
		Me.TextMaxM.BackColor = System.Drawing.SystemColors.Window
		Me.TextMaxM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextMaxM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextMaxM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextMaxM.Location = New System.Drawing.Point(446, 182)
		Me.TextMaxM.MaxLength = 0
		Me.TextMaxM.Name = "TextMaxM"
		Me.TextMaxM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextMaxM.Size = New System.Drawing.Size(65, 20)
		Me.TextMaxM.TabIndex = 140
		Me.TextMaxM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextMaxM, "Type de moteur")
		'
		'TextNomM
		'
		Me.TextNomM.AcceptsReturn = True
		Me.TextNomM.BackColor = System.Drawing.SystemColors.Window
		Me.TextNomM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNomM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNomM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNomM.Location = New System.Drawing.Point(446, 162)
		Me.TextNomM.MaxLength = 0
		Me.TextNomM.Name = "TextNomM"
		Me.TextNomM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNomM.Size = New System.Drawing.Size(65, 20)
		Me.TextNomM.TabIndex = 137
		Me.TextNomM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextNomM, "Type de moteur")
		'
		'TextStallM
		'
		Me.TextStallM.AcceptsReturn = True
		Me.TextStallM.BackColor = System.Drawing.SystemColors.Window
		Me.TextStallM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextStallM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextStallM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextStallM.Location = New System.Drawing.Point(446, 142)
		Me.TextStallM.MaxLength = 0
		Me.TextStallM.Name = "TextStallM"
		Me.TextStallM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextStallM.Size = New System.Drawing.Size(65, 20)
		Me.TextStallM.TabIndex = 134
		Me.TextStallM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextStallM, "Type de moteur")
		'
		'TextNomSpd
		'
		Me.TextNomSpd.AcceptsReturn = True
		Me.TextNomSpd.BackColor = System.Drawing.SystemColors.Window
		Me.TextNomSpd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNomSpd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNomSpd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNomSpd.Location = New System.Drawing.Point(160, 122)
		Me.TextNomSpd.MaxLength = 0
		Me.TextNomSpd.Name = "TextNomSpd"
		Me.TextNomSpd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNomSpd.Size = New System.Drawing.Size(65, 20)
		Me.TextNomSpd.TabIndex = 131
		Me.TextNomSpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextNomSpd, "Type de moteur")
		'
		'TextBandWidth
		'
		Me.TextBandWidth.AcceptsReturn = True
		Me.TextBandWidth.BackColor = System.Drawing.SystemColors.Window
		Me.TextBandWidth.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBandWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBandWidth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBandWidth.Location = New System.Drawing.Point(446, 307)
		Me.TextBandWidth.MaxLength = 0
		Me.TextBandWidth.Name = "TextBandWidth"
		Me.TextBandWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBandWidth.Size = New System.Drawing.Size(65, 20)
		Me.TextBandWidth.TabIndex = 109
		Me.TextBandWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextBandWidth, "Type de moteur")
		'
		'TextImax
		'
		Me.TextImax.AcceptsReturn = True
		Me.TextImax.BackColor = System.Drawing.SystemColors.Window
		Me.TextImax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextImax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextImax.Location = New System.Drawing.Point(161, 288)
		Me.TextImax.MaxLength = 0
		Me.TextImax.Name = "TextImax"
		Me.TextImax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextImax.Size = New System.Drawing.Size(65, 20)
		Me.TextImax.TabIndex = 108
		Me.TextImax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextImax, "Type de moteur")
		'
		'TextInom
		'
		Me.TextInom.AcceptsReturn = True
		Me.TextInom.BackColor = System.Drawing.SystemColors.Window
		Me.TextInom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextInom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextInom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextInom.Location = New System.Drawing.Point(161, 268)
		Me.TextInom.MaxLength = 0
		Me.TextInom.Name = "TextInom"
		Me.TextInom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextInom.Size = New System.Drawing.Size(65, 20)
		Me.TextInom.TabIndex = 107
		Me.TextInom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextInom, "Type de moteur")
		'
		'TextNetz
		'
		Me.TextNetz.AcceptsReturn = True
		Me.TextNetz.BackColor = System.Drawing.SystemColors.Window
		Me.TextNetz.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNetz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNetz.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNetz.Location = New System.Drawing.Point(161, 248)
		Me.TextNetz.MaxLength = 0
		Me.TextNetz.Name = "TextNetz"
		Me.TextNetz.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNetz.Size = New System.Drawing.Size(65, 20)
		Me.TextNetz.TabIndex = 106
		Me.TextNetz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextNetz, "Type de moteur")
		'
		'TextJrotor
		'
		Me.TextJrotor.AcceptsReturn = True
		Me.TextJrotor.BackColor = System.Drawing.SystemColors.Window
		Me.TextJrotor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextJrotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextJrotor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextJrotor.Location = New System.Drawing.Point(446, 122)
		Me.TextJrotor.MaxLength = 0
		Me.TextJrotor.Name = "TextJrotor"
		Me.TextJrotor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextJrotor.Size = New System.Drawing.Size(65, 20)
		Me.TextJrotor.TabIndex = 104
		Me.TextJrotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextJrotor, "Type de moteur")
		'
		'TextInd
		'
		Me.TextInd.AcceptsReturn = True
		Me.TextInd.BackColor = System.Drawing.SystemColors.Window
		Me.TextInd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextInd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextInd.Location = New System.Drawing.Point(160, 102)
		Me.TextInd.MaxLength = 0
		Me.TextInd.Name = "TextInd"
		Me.TextInd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextInd.Size = New System.Drawing.Size(65, 20)
		Me.TextInd.TabIndex = 103
		Me.TextInd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextInd, "Type de moteur")
		'
		'TextRes
		'
		Me.TextRes.AcceptsReturn = True
		Me.TextRes.BackColor = System.Drawing.SystemColors.Window
		Me.TextRes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextRes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextRes.Location = New System.Drawing.Point(446, 102)
		Me.TextRes.MaxLength = 0
		Me.TextRes.Name = "TextRes"
		Me.TextRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextRes.Size = New System.Drawing.Size(65, 20)
		Me.TextRes.TabIndex = 102
		Me.TextRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextRes, "Type de moteur")
		'
		'TextKe
		'
		Me.TextKe.AcceptsReturn = True
		Me.TextKe.BackColor = System.Drawing.SystemColors.Window
		Me.TextKe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextKe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextKe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextKe.Location = New System.Drawing.Point(160, 82)
		Me.TextKe.MaxLength = 0
		Me.TextKe.Name = "TextKe"
		Me.TextKe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextKe.Size = New System.Drawing.Size(65, 20)
		Me.TextKe.TabIndex = 101
		Me.TextKe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextKe, "Type de moteur")
		'
		'TextKt
		'
		Me.TextKt.AcceptsReturn = True
		Me.TextKt.BackColor = System.Drawing.SystemColors.Window
		Me.TextKt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextKt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextKt.Location = New System.Drawing.Point(446, 82)
		Me.TextKt.MaxLength = 0
		Me.TextKt.Name = "TextKt"
		Me.TextKt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextKt.Size = New System.Drawing.Size(65, 20)
		Me.TextKt.TabIndex = 100
		Me.TextKt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextKt, "Type de moteur")
		'
		'TextPole
		'
		Me.TextPole.AcceptsReturn = True
		Me.TextPole.BackColor = System.Drawing.SystemColors.Window
		Me.TextPole.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextPole.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextPole.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPole.Location = New System.Drawing.Point(160, 62)
		Me.TextPole.MaxLength = 0
		Me.TextPole.Name = "TextPole"
		Me.TextPole.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextPole.Size = New System.Drawing.Size(65, 20)
		Me.TextPole.TabIndex = 99
		Me.TextPole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextPole, "Type de moteur")
		'
		'TextTypVar
		'
		Me.TextTypVar.AcceptsReturn = True
		Me.TextTypVar.BackColor = System.Drawing.SystemColors.Window
		Me.TextTypVar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextTypVar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextTypVar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTypVar.Location = New System.Drawing.Point(334, 225)
		Me.TextTypVar.MaxLength = 0
		Me.TextTypVar.Name = "TextTypVar"
		Me.TextTypVar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextTypVar.Size = New System.Drawing.Size(227, 20)
		Me.TextTypVar.TabIndex = 105
		Me.TextTypVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextTypVar, "Type de variateur")
		'
		'TextTypMot
		'
		Me.TextTypMot.AcceptsReturn = True
		Me.TextTypMot.BackColor = System.Drawing.SystemColors.Window
		Me.TextTypMot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextTypMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextTypMot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTypMot.Location = New System.Drawing.Point(334, 40)
		Me.TextTypMot.MaxLength = 0
		Me.TextTypMot.Name = "TextTypMot"
		Me.TextTypMot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextTypMot.Size = New System.Drawing.Size(227, 20)
		Me.TextTypMot.TabIndex = 98
		Me.TextTypMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.TextTypMot, "Type de moteur")
		'
		'lblCapa
		'
		Me.lblCapa.AutoSize = True
		Me.lblCapa.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblCapa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.lblCapa.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblCapa.Location = New System.Drawing.Point(294, 291)
		Me.lblCapa.Name = "lblCapa"
		Me.lblCapa.Size = New System.Drawing.Size(91, 13)
		Me.lblCapa.TabIndex = 165
		Me.lblCapa.Text = "Supply capacitors"
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label40.Location = New System.Drawing.Point(517, 271)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(29, 13)
		Me.Label40.TabIndex = 160
		Me.Label40.Text = "Ohm"
		'
		'TextRmin
		'
		Me.TextRmin.BackColor = System.Drawing.SystemColors.Window
		Me.TextRmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextRmin.Location = New System.Drawing.Point(446, 267)
		Me.TextRmin.Name = "TextRmin"
		Me.TextRmin.Size = New System.Drawing.Size(65, 20)
		Me.TextRmin.TabIndex = 162
		Me.TextRmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblRmin
		'
		Me.lblRmin.AutoSize = True
		Me.lblRmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblRmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.lblRmin.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblRmin.Location = New System.Drawing.Point(294, 271)
		Me.lblRmin.Name = "lblRmin"
		Me.lblRmin.Size = New System.Drawing.Size(78, 13)
		Me.lblRmin.TabIndex = 159
		Me.lblRmin.Text = "Minimal resistor"
		'
		'Label58
		'
		Me.Label58.AutoSize = True
		Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label58.Location = New System.Drawing.Point(233, 311)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(26, 13)
		Me.Label58.TabIndex = 158
		Me.Label58.Text = "Vdc"
		'
		'TextUbr
		'
		Me.TextUbr.BackColor = System.Drawing.SystemColors.Window
		Me.TextUbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextUbr.Location = New System.Drawing.Point(161, 308)
		Me.TextUbr.Name = "TextUbr"
		Me.TextUbr.Size = New System.Drawing.Size(65, 20)
		Me.TextUbr.TabIndex = 163
		Me.TextUbr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblUbr
		'
		Me.lblUbr.AutoSize = True
		Me.lblUbr.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.lblUbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		Me.lblUbr.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblUbr.Location = New System.Drawing.Point(7, 311)
		Me.lblUbr.Name = "lblUbr"
		Me.lblUbr.Size = New System.Drawing.Size(89, 13)
		Me.lblUbr.TabIndex = 157
		Me.lblUbr.Text = "Braking threshold"
		'
		'CmbDrvXML
		'
		Me.CmbDrvXML.BackColor = System.Drawing.SystemColors.Window
		Me.CmbDrvXML.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmbDrvXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmbDrvXML.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CmbDrvXML.Location = New System.Drawing.Point(7, 225)
		Me.CmbDrvXML.Name = "CmbDrvXML"
		Me.CmbDrvXML.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmbDrvXML.Size = New System.Drawing.Size(265, 21)
		Me.CmbDrvXML.TabIndex = 1
		'
		'CmbMotXML
		'
		Me.CmbMotXML.BackColor = System.Drawing.SystemColors.Window
		Me.CmbMotXML.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmbMotXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmbMotXML.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CmbMotXML.Location = New System.Drawing.Point(7, 39)
		Me.CmbMotXML.Name = "CmbMotXML"
		Me.CmbMotXML.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmbMotXML.Size = New System.Drawing.Size(265, 21)
		Me.CmbMotXML.TabIndex = 0
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label24.Location = New System.Drawing.Point(294, 311)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(138, 13)
		Me.Label24.TabIndex = 156
		Me.Label24.Text = "Current regulator Bandwidth"
		'
		'Label56
		'
		Me.Label56.AutoSize = True
		Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label56.Location = New System.Drawing.Point(7, 209)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(75, 13)
		Me.Label56.TabIndex = 153
		Me.Label56.Text = "XML drives list"
		'
		'Label55
		'
		Me.Label55.AutoSize = True
		Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label55.Location = New System.Drawing.Point(7, 23)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(78, 13)
		Me.Label55.TabIndex = 152
		Me.Label55.Text = "XML motors list"
		'
		'Label54
		'
		Me.Label54.AutoSize = True
		Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label54.Location = New System.Drawing.Point(6, 185)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(68, 13)
		Me.Label54.TabIndex = 151
		Me.Label54.Text = "Peak current"
		'
		'Label53
		'
		Me.Label53.AutoSize = True
		Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label53.Location = New System.Drawing.Point(232, 185)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(30, 13)
		Me.Label53.TabIndex = 150
		Me.Label53.Text = "Arms"
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label52.Location = New System.Drawing.Point(6, 165)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(81, 13)
		Me.Label52.TabIndex = 148
		Me.Label52.Text = "Nominal current"
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label51.Location = New System.Drawing.Point(232, 165)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(30, 13)
		Me.Label51.TabIndex = 147
		Me.Label51.Text = "Arms"
		'
		'Label50
		'
		Me.Label50.AutoSize = True
		Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label50.Location = New System.Drawing.Point(6, 145)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(63, 13)
		Me.Label50.TabIndex = 145
		Me.Label50.Text = "Stall current"
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label49.Location = New System.Drawing.Point(232, 145)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(30, 13)
		Me.Label49.TabIndex = 144
		Me.Label49.Text = "Arms"
		'
		'Label48
		'
		Me.Label48.AutoSize = True
		Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label48.Location = New System.Drawing.Point(294, 185)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(65, 13)
		Me.Label48.TabIndex = 142
		Me.Label48.Text = "Peak torque"
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label47.Location = New System.Drawing.Point(517, 185)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(23, 13)
		Me.Label47.TabIndex = 141
		Me.Label47.Text = "Nm"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label46.Location = New System.Drawing.Point(294, 165)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(78, 13)
		Me.Label46.TabIndex = 139
		Me.Label46.Text = "Nominal torque"
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label45.Location = New System.Drawing.Point(517, 165)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(23, 13)
		Me.Label45.TabIndex = 138
		Me.Label45.Text = "Nm"
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label44.Location = New System.Drawing.Point(294, 145)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(60, 13)
		Me.Label44.TabIndex = 136
		Me.Label44.Text = "Stall torque"
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label43.Location = New System.Drawing.Point(517, 145)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(23, 13)
		Me.Label43.TabIndex = 135
		Me.Label43.Text = "Nm"
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label42.Location = New System.Drawing.Point(6, 125)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(77, 13)
		Me.Label42.TabIndex = 133
		Me.Label42.Text = "Nominal speed"
		'
		'Label41
		'
		Me.Label41.AutoSize = True
		Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label41.Location = New System.Drawing.Point(232, 125)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(24, 13)
		Me.Label41.TabIndex = 132
		Me.Label41.Text = "rpm"
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label36.Location = New System.Drawing.Point(233, 271)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(30, 13)
		Me.Label36.TabIndex = 130
		Me.Label36.Text = "Arms"
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label35.Location = New System.Drawing.Point(7, 271)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(107, 13)
		Me.Label35.TabIndex = 129
		Me.Label35.Text = "Drive nominal current"
		'
		'Label32
		'
		Me.Label32.AutoSize = True
		Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label32.Location = New System.Drawing.Point(517, 125)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(44, 13)
		Me.Label32.TabIndex = 128
		Me.Label32.Text = "Kg * m2"
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label31.Location = New System.Drawing.Point(294, 125)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(89, 13)
		Me.Label31.TabIndex = 127
		Me.Label31.Text = "Motor rotor inertia"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label28.Location = New System.Drawing.Point(232, 69)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(38, 13)
		Me.Label28.TabIndex = 126
		Me.Label28.Text = "(min.1)"
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label27.Location = New System.Drawing.Point(294, 85)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(98, 13)
		Me.Label27.TabIndex = 125
		Me.Label27.Text = "Torque constant Kt"
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label26.Location = New System.Drawing.Point(517, 85)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(35, 13)
		Me.Label26.TabIndex = 124
		Me.Label26.Text = "Nm/A"
		'
		'Label25
		'
		Me.Label25.AutoSize = True
		Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label25.Location = New System.Drawing.Point(294, 42)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(34, 13)
		Me.Label25.TabIndex = 123
		Me.Label25.Text = "Motor"
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label23.Location = New System.Drawing.Point(517, 311)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(20, 13)
		Me.Label23.TabIndex = 122
		Me.Label23.Text = "Hz"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label22.Location = New System.Drawing.Point(7, 251)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(73, 13)
		Me.Label22.TabIndex = 121
		Me.Label22.Text = "Mains voltage"
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label20.Location = New System.Drawing.Point(7, 291)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(108, 13)
		Me.Label20.TabIndex = 119
		Me.Label20.Text = "Drive maximal current"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label21.Location = New System.Drawing.Point(233, 251)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(26, 13)
		Me.Label21.TabIndex = 120
		Me.Label21.Text = "Vac"
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label19.Location = New System.Drawing.Point(233, 291)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(30, 13)
		Me.Label19.TabIndex = 118
		Me.Label19.Text = "Arms"
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label18.Location = New System.Drawing.Point(294, 228)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(32, 13)
		Me.Label18.TabIndex = 117
		Me.Label18.Text = "Drive"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label1.Location = New System.Drawing.Point(6, 85)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(73, 13)
		Me.Label1.TabIndex = 116
		Me.Label1.Text = "EMF constant"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label2.Location = New System.Drawing.Point(232, 85)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(44, 13)
		Me.Label2.TabIndex = 115
		Me.Label2.Text = "V/rad/s"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label3.Location = New System.Drawing.Point(6, 69)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(53, 13)
		Me.Label3.TabIndex = 114
		Me.Label3.Text = "Poles pair"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label4.Location = New System.Drawing.Point(294, 105)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(97, 13)
		Me.Label4.TabIndex = 113
		Me.Label4.Text = "Winding resistance"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label5.Location = New System.Drawing.Point(6, 105)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(102, 13)
		Me.Label5.TabIndex = 112
		Me.Label5.Text = "Winding inductance"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label7.Location = New System.Drawing.Point(517, 105)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(29, 13)
		Me.Label7.TabIndex = 111
		Me.Label7.Text = "Ohm"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label8.Location = New System.Drawing.Point(232, 105)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(23, 13)
		Me.Label8.TabIndex = 110
		Me.Label8.Text = "mH"
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		Me.Timer1.Interval = 250
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.Frame2.Controls.Add(Me.lblSpeedDesc)
		Me.Frame2.Controls.Add(Me.PercentSpeed)
		Me.Frame2.Controls.Add(Me.lblMav)
		Me.Frame2.Controls.Add(Me.lblMavDesc)
		Me.Frame2.Controls.Add(Me.PercentIpk)
		Me.Frame2.Controls.Add(Me.lblMpk)
		Me.Frame2.Controls.Add(Me.lblMpkDesc)
		Me.Frame2.Controls.Add(Me.PercentIav)
		Me.Frame2.Controls.Add(Me.lblIav)
		Me.Frame2.Controls.Add(Me.lblIavDesc)
		Me.Frame2.Controls.Add(Me.PercentMpk)
		Me.Frame2.Controls.Add(Me.lblIpk)
		Me.Frame2.Controls.Add(Me.lblSpeed)
		Me.Frame2.Controls.Add(Me.PercentMav)
		Me.Frame2.Controls.Add(Me.lblIpkDesc)
		Me.Frame2.Controls.Add(Me.WarningMav)
		Me.Frame2.Controls.Add(Me.WarningSpeed)
		Me.Frame2.Controls.Add(Me.WarningMpk)
		Me.Frame2.Controls.Add(Me.WarningIpk)
		Me.Frame2.Controls.Add(Me.WarningIav)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.Frame2.Location = New System.Drawing.Point(8, 470)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(569, 113)
		Me.Frame2.TabIndex = 170
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "3 - Performances"
		'
		'WarningMav
		'
		Me.WarningMav.Image = My.Resources.Resources.Warning1
		Me.WarningMav.Location = New System.Drawing.Point(532, 19)
		Me.WarningMav.Name = "WarningMav"
		Me.WarningMav.Size = New System.Drawing.Size(17, 17)
		Me.WarningMav.TabIndex = 103
		Me.WarningMav.TabStop = False
		Me.WarningMav.Visible = False
		'
		'WarningSpeed
		'
		Me.WarningSpeed.Image = My.Resources.Resources.Warning1
		Me.WarningSpeed.Location = New System.Drawing.Point(532, 87)
		Me.WarningSpeed.Name = "WarningSpeed"
		Me.WarningSpeed.Size = New System.Drawing.Size(17, 17)
		Me.WarningSpeed.TabIndex = 107
		Me.WarningSpeed.TabStop = False
		Me.WarningSpeed.Visible = False
		'
		'WarningMpk
		'
		Me.WarningMpk.Image = My.Resources.Resources.Warning1
		Me.WarningMpk.Location = New System.Drawing.Point(532, 36)
		Me.WarningMpk.Name = "WarningMpk"
		Me.WarningMpk.Size = New System.Drawing.Size(17, 17)
		Me.WarningMpk.TabIndex = 104
		Me.WarningMpk.TabStop = False
		Me.WarningMpk.Visible = False
		'
		'WarningIpk
		'
		Me.WarningIpk.Image = My.Resources.Resources.Warning1
		Me.WarningIpk.Location = New System.Drawing.Point(532, 70)
		Me.WarningIpk.Name = "WarningIpk"
		Me.WarningIpk.Size = New System.Drawing.Size(17, 17)
		Me.WarningIpk.TabIndex = 106
		Me.WarningIpk.TabStop = False
		Me.WarningIpk.Visible = False
		'
		'WarningIav
		'
		Me.WarningIav.Image = My.Resources.Resources.Warning1
		Me.WarningIav.Location = New System.Drawing.Point(532, 53)
		Me.WarningIav.Name = "WarningIav"
		Me.WarningIav.Size = New System.Drawing.Size(17, 17)
		Me.WarningIav.TabIndex = 105
		Me.WarningIav.TabStop = False
		Me.WarningIav.Visible = False
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.CmbMotXML)
		Me.GroupBox1.Controls.Add(Me.Label8)
		Me.GroupBox1.Controls.Add(Me.Label7)
		Me.GroupBox1.Controls.Add(Me.lblUover)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.TextUover)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label34)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label38)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.TextCapa)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.lblCapa)
		Me.GroupBox1.Controls.Add(Me.Label18)
		Me.GroupBox1.Controls.Add(Me.Label40)
		Me.GroupBox1.Controls.Add(Me.Label19)
		Me.GroupBox1.Controls.Add(Me.TextRmin)
		Me.GroupBox1.Controls.Add(Me.Label21)
		Me.GroupBox1.Controls.Add(Me.lblRmin)
		Me.GroupBox1.Controls.Add(Me.Label20)
		Me.GroupBox1.Controls.Add(Me.Label58)
		Me.GroupBox1.Controls.Add(Me.Label22)
		Me.GroupBox1.Controls.Add(Me.TextUbr)
		Me.GroupBox1.Controls.Add(Me.Label23)
		Me.GroupBox1.Controls.Add(Me.lblUbr)
		Me.GroupBox1.Controls.Add(Me.Label25)
		Me.GroupBox1.Controls.Add(Me.CmbDrvXML)
		Me.GroupBox1.Controls.Add(Me.Label26)
		Me.GroupBox1.Controls.Add(Me.Label27)
		Me.GroupBox1.Controls.Add(Me.TextMaxI)
		Me.GroupBox1.Controls.Add(Me.Label28)
		Me.GroupBox1.Controls.Add(Me.TextNomI)
		Me.GroupBox1.Controls.Add(Me.Label31)
		Me.GroupBox1.Controls.Add(Me.TextStallI)
		Me.GroupBox1.Controls.Add(Me.Label32)
		Me.GroupBox1.Controls.Add(Me.TextMaxM)
		Me.GroupBox1.Controls.Add(Me.Label35)
		Me.GroupBox1.Controls.Add(Me.TextNomM)
		Me.GroupBox1.Controls.Add(Me.Label36)
		Me.GroupBox1.Controls.Add(Me.TextStallM)
		Me.GroupBox1.Controls.Add(Me.Label41)
		Me.GroupBox1.Controls.Add(Me.TextNomSpd)
		Me.GroupBox1.Controls.Add(Me.Label42)
		Me.GroupBox1.Controls.Add(Me.TextBandWidth)
		Me.GroupBox1.Controls.Add(Me.Label43)
		Me.GroupBox1.Controls.Add(Me.TextImax)
		Me.GroupBox1.Controls.Add(Me.Label44)
		Me.GroupBox1.Controls.Add(Me.TextInom)
		Me.GroupBox1.Controls.Add(Me.Label45)
		Me.GroupBox1.Controls.Add(Me.TextNetz)
		Me.GroupBox1.Controls.Add(Me.Label46)
		Me.GroupBox1.Controls.Add(Me.TextJrotor)
		Me.GroupBox1.Controls.Add(Me.Label47)
		Me.GroupBox1.Controls.Add(Me.TextInd)
		Me.GroupBox1.Controls.Add(Me.Label48)
		Me.GroupBox1.Controls.Add(Me.TextRes)
		Me.GroupBox1.Controls.Add(Me.Label49)
		Me.GroupBox1.Controls.Add(Me.TextKe)
		Me.GroupBox1.Controls.Add(Me.Label50)
		Me.GroupBox1.Controls.Add(Me.TextKt)
		Me.GroupBox1.Controls.Add(Me.Label51)
		Me.GroupBox1.Controls.Add(Me.TextPole)
		Me.GroupBox1.Controls.Add(Me.Label52)
		Me.GroupBox1.Controls.Add(Me.TextTypVar)
		Me.GroupBox1.Controls.Add(Me.Label53)
		Me.GroupBox1.Controls.Add(Me.TextTypMot)
		Me.GroupBox1.Controls.Add(Me.Label54)
		Me.GroupBox1.Controls.Add(Me.Label24)
		Me.GroupBox1.Controls.Add(Me.Label55)
		Me.GroupBox1.Controls.Add(Me.Label56)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(569, 336)
		Me.GroupBox1.TabIndex = 172
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "1 - Motor and drive data"
		'
		'FrmElectrical
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(586, 589)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "FrmElectrical"
		Me.Text = "Motion Calculator - Motor & servodrive electrical data"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		CType(Me.WarningMav, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.WarningSpeed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.WarningMpk, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.WarningIpk, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.WarningIav, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
End Class
