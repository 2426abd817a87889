Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLoadXML = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDataInfMotCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help_Calculation = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help_EMF = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help_Reactor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CmbMotXML = New System.Windows.Forms.ComboBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LblIstallImax = New System.Windows.Forms.Label()
        Me.LblWarning = New System.Windows.Forms.Label()
        Me.LblCurrFact = New System.Windows.Forms.Label()
        Me.TxtInd = New System.Windows.Forms.TextBox()
        Me.TxtPole = New System.Windows.Forms.TextBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LblEg2 = New System.Windows.Forms.Label()
        Me.LblEg1 = New System.Windows.Forms.Label()
        Me.LblValAccTorque = New System.Windows.Forms.Label()
        Me.LblTxtAccTorque = New System.Windows.Forms.Label()
        Me.LblImax = New System.Windows.Forms.Label()
        Me.TxtMotType = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblI = New System.Windows.Forms.Label()
        Me.TxtSpeed = New System.Windows.Forms.TextBox()
        Me.TxtTorque = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtProject = New System.Windows.Forms.TextBox()
        Me.TxtRes = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BtnNewEMF = New System.Windows.Forms.Button()
        Me.BtnAppMot = New System.Windows.Forms.Button()
        Me.ChkAddReactor = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtMmax = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtMstall = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LblKt = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtImax = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtIstall = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtKeV = New System.Windows.Forms.TextBox()
        Me.LblKeV = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtKe = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RdbAccSin = New System.Windows.Forms.RadioButton()
        Me.RdbAccCub = New System.Windows.Forms.RadioButton()
        Me.RdbAccTrap = New System.Windows.Forms.RadioButton()
        Me.RdbContRun = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LblVacSingle = New System.Windows.Forms.Label()
        Me.LblVac = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblVdc = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TimerWarning = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblCosPhiMot = New System.Windows.Forms.Label()
        Me.LblAllCosPhi = New System.Windows.Forms.Label()
        Me.LblPfl = New System.Windows.Forms.Label()
        Me.LblResLosses = New System.Windows.Forms.Label()
        Me.LblPjs = New System.Windows.Forms.Label()
        Me.LblStatorLosses = New System.Windows.Forms.Label()
        Me.LblPmecMot = New System.Windows.Forms.Label()
        Me.LblEffMot = New System.Windows.Forms.Label()
        Me.LblMechPower = New System.Windows.Forms.Label()
        Me.LblAllEfficiency = New System.Windows.Forms.Label()
        Me.LblAllElPower = New System.Windows.Forms.Label()
        Me.LblPelMot = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblVphPh = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MainMenu1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.MnuCopy, Me.Help})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(761, 24)
        Me.MainMenu1.TabIndex = 14
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOnTop, Me.SaveFile, Me.LoadFileToolStripMenuItem, Me.ClearData})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(42, 20)
        Me.ToolStripMenuItem1.Text = "Files"
        '
        'MnuOnTop
        '
        Me.MnuOnTop.Name = "MnuOnTop"
        Me.MnuOnTop.Size = New System.Drawing.Size(203, 22)
        Me.MnuOnTop.Text = "Window always on top"
        '
        'SaveFile
        '
        Me.SaveFile.Name = "SaveFile"
        Me.SaveFile.Size = New System.Drawing.Size(203, 22)
        Me.SaveFile.Text = "Save current project"
        '
        'LoadFileToolStripMenuItem
        '
        Me.LoadFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuLoadXML, Me.MnuDataInfMotCalc})
        Me.LoadFileToolStripMenuItem.Name = "LoadFileToolStripMenuItem"
        Me.LoadFileToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.LoadFileToolStripMenuItem.Text = "Load file"
        '
        'MnuLoadXML
        '
        Me.MnuLoadXML.Name = "MnuLoadXML"
        Me.MnuLoadXML.Size = New System.Drawing.Size(374, 22)
        Me.MnuLoadXML.Text = "Load saved calculation"
        '
        'MnuDataInfMotCalc
        '
        Me.MnuDataInfMotCalc.Name = "MnuDataInfMotCalc"
        Me.MnuDataInfMotCalc.Size = New System.Drawing.Size(246, 22)
        Me.MnuDataInfMotCalc.Text = "Import from Zalrovex Calculator"
        '
        'ClearData
        '
        Me.ClearData.Name = "ClearData"
        Me.ClearData.Size = New System.Drawing.Size(203, 22)
        Me.ClearData.Text = "Clear data and clipboard"
        '
        'MnuCopy
        '
        Me.MnuCopy.Enabled = False
        Me.MnuCopy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MnuCopy.Name = "MnuCopy"
        Me.MnuCopy.Size = New System.Drawing.Size(151, 20)
        Me.MnuCopy.Text = "Copy results to clipboard"
        '
        'Help
        '
        Me.Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Help_Calculation, Me.Help_EMF, Me.Help_Reactor})
        Me.Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(44, 20)
        Me.Help.Text = "Help"
        '
        'Help_Calculation
        '
        Me.Help_Calculation.Name = "Help_Calculation"
        Me.Help_Calculation.Size = New System.Drawing.Size(332, 22)
        Me.Help_Calculation.Text = "Calculation"
        '
        'Help_EMF
        '
        Me.Help_EMF.Name = "Help_EMF"
        Me.Help_EMF.Size = New System.Drawing.Size(332, 22)
        Me.Help_EMF.Text = "When the motor EMF constant is not appropriate"
        '
        'Help_Reactor
        '
        Me.Help_Reactor.Name = "Help_Reactor"
        Me.Help_Reactor.Size = New System.Drawing.Size(332, 22)
        Me.Help_Reactor.Text = "Drive additional output reactor"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 13)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "XML motor list"
        '
        'CmbMotXML
        '
        Me.CmbMotXML.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMotXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMotXML.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmbMotXML.FormattingEnabled = True
        Me.CmbMotXML.Location = New System.Drawing.Point(8, 34)
        Me.CmbMotXML.Name = "CmbMotXML"
        Me.CmbMotXML.Size = New System.Drawing.Size(175, 21)
        Me.CmbMotXML.TabIndex = 0
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Controls.Add(Me.LblIstallImax)
        Me.Frame1.Controls.Add(Me.LblWarning)
        Me.Frame1.Controls.Add(Me.LblCurrFact)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame1.Location = New System.Drawing.Point(4, 269)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(346, 79)
        Me.Frame1.TabIndex = 44
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "4 - Required motor current*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label17.Location = New System.Drawing.Point(8, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(269, 13)
        Me.Label17.TabIndex = 107
        Me.Label17.Text = "* Current: the torque constant used is that at low speed!"
        '
        'LblIstallImax
        '
        Me.LblIstallImax.AutoSize = True
        Me.LblIstallImax.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblIstallImax.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblIstallImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIstallImax.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIstallImax.Location = New System.Drawing.Point(59, 46)
        Me.LblIstallImax.Name = "LblIstallImax"
        Me.LblIstallImax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIstallImax.Size = New System.Drawing.Size(132, 13)
        Me.LblIstallImax.TabIndex = 106
        Me.LblIstallImax.Text = "of motor low speed current"
        '
        'LblWarning
        '
        Me.LblWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWarning.ForeColor = System.Drawing.Color.Black
        Me.LblWarning.Image = CType(resources.GetObject("LblWarning.Image"), System.Drawing.Image)
        Me.LblWarning.Location = New System.Drawing.Point(290, 37)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblWarning.Size = New System.Drawing.Size(25, 25)
        Me.LblWarning.TabIndex = 105
        Me.LblWarning.Visible = False
        '
        'LblCurrFact
        '
        Me.LblCurrFact.BackColor = System.Drawing.SystemColors.Window
        Me.LblCurrFact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCurrFact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCurrFact.Location = New System.Drawing.Point(11, 42)
        Me.LblCurrFact.Name = "LblCurrFact"
        Me.LblCurrFact.Size = New System.Drawing.Size(45, 20)
        Me.LblCurrFact.TabIndex = 93
        Me.LblCurrFact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtInd
        '
        Me.TxtInd.AcceptsReturn = True
        Me.TxtInd.BackColor = System.Drawing.SystemColors.Window
        Me.TxtInd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtInd.Location = New System.Drawing.Point(516, 20)
        Me.TxtInd.MaxLength = 0
        Me.TxtInd.Name = "TxtInd"
        Me.TxtInd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtInd.Size = New System.Drawing.Size(49, 20)
        Me.TxtInd.TabIndex = 6
        Me.TxtInd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPole
        '
        Me.TxtPole.AcceptsReturn = True
        Me.TxtPole.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPole.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPole.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPole.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPole.Location = New System.Drawing.Point(693, 20)
        Me.TxtPole.MaxLength = 0
        Me.TxtPole.Name = "TxtPole"
        Me.TxtPole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPole.Size = New System.Drawing.Size(54, 20)
        Me.TxtPole.TabIndex = 4
        Me.TxtPole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Label18)
        Me.Frame4.Controls.Add(Me.LblEg2)
        Me.Frame4.Controls.Add(Me.LblEg1)
        Me.Frame4.Controls.Add(Me.LblValAccTorque)
        Me.Frame4.Controls.Add(Me.LblTxtAccTorque)
        Me.Frame4.Controls.Add(Me.LblImax)
        Me.Frame4.Controls.Add(Me.TxtMotType)
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Frame4.Controls.Add(Me.LblI)
        Me.Frame4.Controls.Add(Me.TxtSpeed)
        Me.Frame4.Controls.Add(Me.TxtTorque)
        Me.Frame4.Controls.Add(Me.Label10)
        Me.Frame4.Controls.Add(Me.Label6)
        Me.Frame4.Controls.Add(Me.Label9)
        Me.Frame4.Controls.Add(Me.TxtProject)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame4.Location = New System.Drawing.Point(4, 27)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(752, 65)
        Me.Frame4.TabIndex = 30
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "1 - Application data"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(118, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "(rpm)"
        '
        'LblEg2
        '
        Me.LblEg2.AutoSize = True
        Me.LblEg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblEg2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEg2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblEg2.Location = New System.Drawing.Point(676, 42)
        Me.LblEg2.Name = "LblEg2"
        Me.LblEg2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEg2.Size = New System.Drawing.Size(13, 13)
        Me.LblEg2.TabIndex = 96
        Me.LblEg2.Text = "="
        Me.LblEg2.Visible = False
        '
        'LblEg1
        '
        Me.LblEg1.AutoSize = True
        Me.LblEg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblEg1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEg1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblEg1.Location = New System.Drawing.Point(381, 41)
        Me.LblEg1.Name = "LblEg1"
        Me.LblEg1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEg1.Size = New System.Drawing.Size(13, 13)
        Me.LblEg1.TabIndex = 95
        Me.LblEg1.Text = "="
        Me.LblEg1.Visible = False
        '
        'LblValAccTorque
        '
        Me.LblValAccTorque.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblValAccTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValAccTorque.ForeColor = System.Drawing.Color.Yellow
        Me.LblValAccTorque.Location = New System.Drawing.Point(624, 38)
        Me.LblValAccTorque.Name = "LblValAccTorque"
        Me.LblValAccTorque.Size = New System.Drawing.Size(49, 20)
        Me.LblValAccTorque.TabIndex = 94
        Me.LblValAccTorque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTxtAccTorque
        '
        Me.LblTxtAccTorque.AutoSize = True
        Me.LblTxtAccTorque.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblTxtAccTorque.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTxtAccTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTxtAccTorque.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTxtAccTorque.Location = New System.Drawing.Point(467, 42)
        Me.LblTxtAccTorque.Name = "LblTxtAccTorque"
        Me.LblTxtAccTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTxtAccTorque.Size = New System.Drawing.Size(151, 13)
        Me.LblTxtAccTorque.TabIndex = 36
        Me.LblTxtAccTorque.Text = "Peak acceleration torque (Nm)"
        '
        'LblImax
        '
        Me.LblImax.AutoSize = True
        Me.LblImax.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblImax.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImax.ForeColor = System.Drawing.Color.Yellow
        Me.LblImax.Location = New System.Drawing.Point(689, 42)
        Me.LblImax.Name = "LblImax"
        Me.LblImax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblImax.Size = New System.Drawing.Size(0, 13)
        Me.LblImax.TabIndex = 34
        '
        'TxtMotType
        '
        Me.TxtMotType.AcceptsReturn = True
        Me.TxtMotType.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMotType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtMotType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtMotType.Location = New System.Drawing.Point(507, 19)
        Me.TxtMotType.MaxLength = 0
        Me.TxtMotType.Name = "TxtMotType"
        Me.TxtMotType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtMotType.Size = New System.Drawing.Size(240, 20)
        Me.TxtMotType.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(467, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Motor"
        '
        'LblI
        '
        Me.LblI.AutoSize = True
        Me.LblI.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblI.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI.ForeColor = System.Drawing.Color.Yellow
        Me.LblI.Location = New System.Drawing.Point(391, 41)
        Me.LblI.Name = "LblI"
        Me.LblI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblI.Size = New System.Drawing.Size(0, 13)
        Me.LblI.TabIndex = 22
        '
        'TxtSpeed
        '
        Me.TxtSpeed.AcceptsReturn = True
        Me.TxtSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.TxtSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSpeed.Location = New System.Drawing.Point(51, 39)
        Me.TxtSpeed.MaxLength = 0
        Me.TxtSpeed.Name = "TxtSpeed"
        Me.TxtSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSpeed.Size = New System.Drawing.Size(61, 20)
        Me.TxtSpeed.TabIndex = 4
        Me.TxtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTorque
        '
        Me.TxtTorque.AcceptsReturn = True
        Me.TxtTorque.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTorque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTorque.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTorque.Location = New System.Drawing.Point(326, 39)
        Me.TxtTorque.MaxLength = 0
        Me.TxtTorque.Name = "TxtTorque"
        Me.TxtTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTorque.Size = New System.Drawing.Size(49, 20)
        Me.TxtTorque.TabIndex = 3
        Me.TxtTorque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(5, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Speed"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(254, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Torque (Nm)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(5, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Project"
        '
        'TxtProject
        '
        Me.TxtProject.AcceptsReturn = True
        Me.TxtProject.BackColor = System.Drawing.SystemColors.Window
        Me.TxtProject.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtProject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProject.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtProject.Location = New System.Drawing.Point(51, 19)
        Me.TxtProject.MaxLength = 0
        Me.TxtProject.Name = "TxtProject"
        Me.TxtProject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtProject.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtProject.Size = New System.Drawing.Size(404, 20)
        Me.TxtProject.TabIndex = 1
        '
        'TxtRes
        '
        Me.TxtRes.AcceptsReturn = True
        Me.TxtRes.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtRes.Location = New System.Drawing.Point(516, 40)
        Me.TxtRes.MaxLength = 0
        Me.TxtRes.Name = "TxtRes"
        Me.TxtRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtRes.Size = New System.Drawing.Size(49, 20)
        Me.TxtRes.TabIndex = 5
        Me.TxtRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.BtnNewEMF)
        Me.Frame2.Controls.Add(Me.BtnAppMot)
        Me.Frame2.Controls.Add(Me.ChkAddReactor)
        Me.Frame2.Controls.Add(Me.Label32)
        Me.Frame2.Controls.Add(Me.Label33)
        Me.Frame2.Controls.Add(Me.TxtMmax)
        Me.Frame2.Controls.Add(Me.Label37)
        Me.Frame2.Controls.Add(Me.Label34)
        Me.Frame2.Controls.Add(Me.TxtMstall)
        Me.Frame2.Controls.Add(Me.Label35)
        Me.Frame2.Controls.Add(Me.CmbMotXML)
        Me.Frame2.Controls.Add(Me.Label31)
        Me.Frame2.Controls.Add(Me.Label30)
        Me.Frame2.Controls.Add(Me.Label29)
        Me.Frame2.Controls.Add(Me.Label27)
        Me.Frame2.Controls.Add(Me.Label26)
        Me.Frame2.Controls.Add(Me.LblKt)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.TxtImax)
        Me.Frame2.Controls.Add(Me.Label21)
        Me.Frame2.Controls.Add(Me.TxtIstall)
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.Controls.Add(Me.TxtRes)
        Me.Frame2.Controls.Add(Me.TxtInd)
        Me.Frame2.Controls.Add(Me.TxtPole)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Controls.Add(Me.TxtKeV)
        Me.Frame2.Controls.Add(Me.LblKeV)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.TxtKe)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame2.Location = New System.Drawing.Point(4, 153)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(752, 110)
        Me.Frame2.TabIndex = 45
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "3 - Motor data [select a motor from the list or fill in manually]"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(637, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 102
        Me.Label14.Text = "Additional reactor"
        '
        'BtnNewEMF
        '
        Me.BtnNewEMF.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnNewEMF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewEMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewEMF.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNewEMF.Location = New System.Drawing.Point(9, 81)
        Me.BtnNewEMF.Name = "BtnNewEMF"
        Me.BtnNewEMF.Size = New System.Drawing.Size(174, 23)
        Me.BtnNewEMF.TabIndex = 68
        Me.BtnNewEMF.Text = "Change EMF"
        Me.BtnNewEMF.UseVisualStyleBackColor = False
        Me.BtnNewEMF.Visible = False
        '
        'BtnAppMot
        '
        Me.BtnAppMot.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnAppMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAppMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAppMot.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAppMot.Location = New System.Drawing.Point(9, 56)
        Me.BtnAppMot.Name = "BtnAppMot"
        Me.BtnAppMot.Size = New System.Drawing.Size(174, 23)
        Me.BtnAppMot.TabIndex = 94
        Me.BtnAppMot.Text = "Apply selected motor"
        Me.BtnAppMot.UseVisualStyleBackColor = False
        '
        'ChkAddReactor
        '
        Me.ChkAddReactor.AutoSize = True
        Me.ChkAddReactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAddReactor.Location = New System.Drawing.Point(732, 43)
        Me.ChkAddReactor.Name = "ChkAddReactor"
        Me.ChkAddReactor.Size = New System.Drawing.Size(15, 14)
        Me.ChkAddReactor.TabIndex = 101
        Me.ChkAddReactor.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label32.Location = New System.Drawing.Point(570, 83)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "Nm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label33.Location = New System.Drawing.Point(344, 83)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 76
        Me.Label33.Text = "Nm"
        '
        'TxtMmax
        '
        Me.TxtMmax.AcceptsReturn = True
        Me.TxtMmax.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMmax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtMmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMmax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtMmax.Location = New System.Drawing.Point(516, 80)
        Me.TxtMmax.MaxLength = 0
        Me.TxtMmax.Name = "TxtMmax"
        Me.TxtMmax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtMmax.Size = New System.Drawing.Size(49, 20)
        Me.TxtMmax.TabIndex = 73
        Me.TxtMmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Location = New System.Drawing.Point(428, 83)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(78, 13)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "Maximal torque"
        '
        'TxtMstall
        '
        Me.TxtMstall.AcceptsReturn = True
        Me.TxtMstall.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMstall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtMstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMstall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtMstall.Location = New System.Drawing.Point(289, 80)
        Me.TxtMstall.MaxLength = 0
        Me.TxtMstall.Name = "TxtMstall"
        Me.TxtMstall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtMstall.Size = New System.Drawing.Size(49, 20)
        Me.TxtMstall.TabIndex = 72
        Me.TxtMstall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Location = New System.Drawing.Point(193, 83)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(92, 13)
        Me.Label35.TabIndex = 74
        Me.Label35.Text = "Low speed torque"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(570, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(23, 13)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = "mH"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(571, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "Ω"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Location = New System.Drawing.Point(570, 63)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "Arms"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(344, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(60, 13)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "V/1000rpm"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label26.Location = New System.Drawing.Point(344, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Arms"
        '
        'LblKt
        '
        Me.LblKt.AutoSize = True
        Me.LblKt.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblKt.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblKt.ForeColor = System.Drawing.Color.Yellow
        Me.LblKt.Location = New System.Drawing.Point(629, 83)
        Me.LblKt.Name = "LblKt"
        Me.LblKt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblKt.Size = New System.Drawing.Size(0, 13)
        Me.LblKt.TabIndex = 66
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(629, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(111, 13)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Calc. torque constant:"
        '
        'TxtImax
        '
        Me.TxtImax.AcceptsReturn = True
        Me.TxtImax.BackColor = System.Drawing.SystemColors.Window
        Me.TxtImax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtImax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtImax.Location = New System.Drawing.Point(516, 60)
        Me.TxtImax.MaxLength = 0
        Me.TxtImax.Name = "TxtImax"
        Me.TxtImax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtImax.Size = New System.Drawing.Size(49, 20)
        Me.TxtImax.TabIndex = 10
        Me.TxtImax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(428, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(81, 13)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Maximal current"
        '
        'TxtIstall
        '
        Me.TxtIstall.AcceptsReturn = True
        Me.TxtIstall.BackColor = System.Drawing.SystemColors.Window
        Me.TxtIstall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtIstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIstall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtIstall.Location = New System.Drawing.Point(289, 60)
        Me.TxtIstall.MaxLength = 0
        Me.TxtIstall.Name = "TxtIstall"
        Me.TxtIstall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtIstall.Size = New System.Drawing.Size(49, 20)
        Me.TxtIstall.TabIndex = 9
        Me.TxtIstall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(191, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(95, 13)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "Low speed current"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(629, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Poles pairs"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(265, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Ke"
        '
        'TxtKeV
        '
        Me.TxtKeV.AcceptsReturn = True
        Me.TxtKeV.BackColor = System.Drawing.SystemColors.Window
        Me.TxtKeV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtKeV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKeV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtKeV.Location = New System.Drawing.Point(289, 20)
        Me.TxtKeV.MaxLength = 0
        Me.TxtKeV.Name = "TxtKeV"
        Me.TxtKeV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtKeV.Size = New System.Drawing.Size(49, 20)
        Me.TxtKeV.TabIndex = 8
        Me.TxtKeV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblKeV
        '
        Me.LblKeV.AutoSize = True
        Me.LblKeV.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblKeV.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblKeV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblKeV.ForeColor = System.Drawing.Color.Yellow
        Me.LblKeV.Location = New System.Drawing.Point(344, 42)
        Me.LblKeV.Name = "LblKeV"
        Me.LblKeV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblKeV.Size = New System.Drawing.Size(0, 13)
        Me.LblKeV.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(459, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "R (ph-ph)"
        '
        'TxtKe
        '
        Me.TxtKe.AcceptsReturn = True
        Me.TxtKe.BackColor = System.Drawing.SystemColors.Window
        Me.TxtKe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtKe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtKe.Location = New System.Drawing.Point(289, 40)
        Me.TxtKe.MaxLength = 0
        Me.TxtKe.Name = "TxtKe"
        Me.TxtKe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtKe.Size = New System.Drawing.Size(49, 20)
        Me.TxtKe.TabIndex = 7
        Me.TxtKe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(209, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Ke Vrms/rad/s"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(461, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "L (ph-ph)"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.RdbAccSin)
        Me.GroupBox3.Controls.Add(Me.RdbAccCub)
        Me.GroupBox3.Controls.Add(Me.RdbAccTrap)
        Me.GroupBox3.Controls.Add(Me.RdbContRun)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(4, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(752, 43)
        Me.GroupBox3.TabIndex = 86
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2 - Trajectory segment"
        '
        'RdbAccSin
        '
        Me.RdbAccSin.AutoSize = True
        Me.RdbAccSin.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RdbAccSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbAccSin.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RdbAccSin.Location = New System.Drawing.Point(584, 19)
        Me.RdbAccSin.Name = "RdbAccSin"
        Me.RdbAccSin.Size = New System.Drawing.Size(120, 17)
        Me.RdbAccSin.TabIndex = 3
        Me.RdbAccSin.Text = "S-sinus acceleration"
        Me.RdbAccSin.UseVisualStyleBackColor = False
        '
        'RdbAccCub
        '
        Me.RdbAccCub.AutoSize = True
        Me.RdbAccCub.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RdbAccCub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbAccCub.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RdbAccCub.Location = New System.Drawing.Point(417, 19)
        Me.RdbAccCub.Name = "RdbAccCub"
        Me.RdbAccCub.Size = New System.Drawing.Size(122, 17)
        Me.RdbAccCub.TabIndex = 2
        Me.RdbAccCub.Text = "S-cubic acceleration"
        Me.RdbAccCub.UseVisualStyleBackColor = False
        '
        'RdbAccTrap
        '
        Me.RdbAccTrap.AutoSize = True
        Me.RdbAccTrap.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RdbAccTrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbAccTrap.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RdbAccTrap.Location = New System.Drawing.Point(227, 19)
        Me.RdbAccTrap.Name = "RdbAccTrap"
        Me.RdbAccTrap.Size = New System.Drawing.Size(141, 17)
        Me.RdbAccTrap.TabIndex = 1
        Me.RdbAccTrap.Text = "Trapezoidal acceleration"
        Me.RdbAccTrap.UseVisualStyleBackColor = False
        '
        'RdbContRun
        '
        Me.RdbContRun.AutoSize = True
        Me.RdbContRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RdbContRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.RdbContRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdbContRun.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RdbContRun.Location = New System.Drawing.Point(8, 19)
        Me.RdbContRun.Name = "RdbContRun"
        Me.RdbContRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RdbContRun.Size = New System.Drawing.Size(163, 17)
        Me.RdbContRun.TabIndex = 0
        Me.RdbContRun.TabStop = True
        Me.RdbContRun.Text = "Movement at constant speed"
        Me.RdbContRun.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(8, 87)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(133, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "1-phase mains AC voltage:"
        '
        'LblVacSingle
        '
        Me.LblVacSingle.BackColor = System.Drawing.Color.PaleGreen
        Me.LblVacSingle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblVacSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVacSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVacSingle.Location = New System.Drawing.Point(11, 103)
        Me.LblVacSingle.MinimumSize = New System.Drawing.Size(45, 0)
        Me.LblVacSingle.Name = "LblVacSingle"
        Me.LblVacSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblVacSingle.Size = New System.Drawing.Size(45, 15)
        Me.LblVacSingle.TabIndex = 59
        Me.LblVacSingle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVac
        '
        Me.LblVac.BackColor = System.Drawing.Color.PaleGreen
        Me.LblVac.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblVac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVac.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVac.Location = New System.Drawing.Point(11, 70)
        Me.LblVac.MinimumSize = New System.Drawing.Size(45, 0)
        Me.LblVac.Name = "LblVac"
        Me.LblVac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblVac.Size = New System.Drawing.Size(45, 15)
        Me.LblVac.TabIndex = 57
        Me.LblVac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(8, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(133, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "3-phase mains AC voltage:"
        '
        'LblVdc
        '
        Me.LblVdc.BackColor = System.Drawing.Color.PaleGreen
        Me.LblVdc.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblVdc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVdc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVdc.Location = New System.Drawing.Point(11, 36)
        Me.LblVdc.MinimumSize = New System.Drawing.Size(45, 0)
        Me.LblVdc.Name = "LblVdc"
        Me.LblVdc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblVdc.Size = New System.Drawing.Size(45, 15)
        Me.LblVdc.TabIndex = 55
        Me.LblVdc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label24.Location = New System.Drawing.Point(8, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(111, 13)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Drive DC bus voltage:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.LblVacSingle)
        Me.GroupBox4.Controls.Add(Me.LblVdc)
        Me.GroupBox4.Controls.Add(Me.LblVac)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox4.Location = New System.Drawing.Point(4, 421)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(752, 125)
        Me.GroupBox4.TabIndex = 33
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "7 - Estimation of supply requirements, including all losses"
        '
        'TimerWarning
        '
        Me.TimerWarning.Interval = 250
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblCosPhiMot)
        Me.GroupBox1.Controls.Add(Me.LblAllCosPhi)
        Me.GroupBox1.Controls.Add(Me.LblPfl)
        Me.GroupBox1.Controls.Add(Me.LblResLosses)
        Me.GroupBox1.Controls.Add(Me.LblPjs)
        Me.GroupBox1.Controls.Add(Me.LblStatorLosses)
        Me.GroupBox1.Controls.Add(Me.LblPmecMot)
        Me.GroupBox1.Controls.Add(Me.LblEffMot)
        Me.GroupBox1.Controls.Add(Me.LblMechPower)
        Me.GroupBox1.Controls.Add(Me.LblAllEfficiency)
        Me.GroupBox1.Controls.Add(Me.LblAllElPower)
        Me.GroupBox1.Controls.Add(Me.LblPelMot)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(356, 269)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 146)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "6 - Power and efficiency"
        '
        'LblCosPhiMot
        '
        Me.LblCosPhiMot.BackColor = System.Drawing.SystemColors.Window
        Me.LblCosPhiMot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCosPhiMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosPhiMot.ForeColor = System.Drawing.Color.Black
        Me.LblCosPhiMot.Location = New System.Drawing.Point(199, 99)
        Me.LblCosPhiMot.Name = "LblCosPhiMot"
        Me.LblCosPhiMot.Size = New System.Drawing.Size(196, 20)
        Me.LblCosPhiMot.TabIndex = 95
        Me.LblCosPhiMot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAllCosPhi
        '
        Me.LblAllCosPhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblAllCosPhi.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAllCosPhi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAllCosPhi.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAllCosPhi.Location = New System.Drawing.Point(13, 103)
        Me.LblAllCosPhi.Name = "LblAllCosPhi"
        Me.LblAllCosPhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAllCosPhi.Size = New System.Drawing.Size(180, 13)
        Me.LblAllCosPhi.TabIndex = 94
        Me.LblAllCosPhi.Text = "Mean/peak theoretical cos [φ]"
        Me.LblAllCosPhi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPfl
        '
        Me.LblPfl.BackColor = System.Drawing.SystemColors.Window
        Me.LblPfl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPfl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPfl.ForeColor = System.Drawing.Color.Black
        Me.LblPfl.Location = New System.Drawing.Point(199, 78)
        Me.LblPfl.Name = "LblPfl"
        Me.LblPfl.Size = New System.Drawing.Size(196, 20)
        Me.LblPfl.TabIndex = 93
        Me.LblPfl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblResLosses
        '
        Me.LblResLosses.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblResLosses.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblResLosses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResLosses.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblResLosses.Location = New System.Drawing.Point(13, 82)
        Me.LblResLosses.Name = "LblResLosses"
        Me.LblResLosses.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblResLosses.Size = New System.Drawing.Size(180, 13)
        Me.LblResLosses.TabIndex = 92
        Me.LblResLosses.Text = "Mean/peak other losses [Pfl]"
        Me.LblResLosses.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPjs
        '
        Me.LblPjs.BackColor = System.Drawing.SystemColors.Window
        Me.LblPjs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPjs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPjs.ForeColor = System.Drawing.Color.Black
        Me.LblPjs.Location = New System.Drawing.Point(199, 57)
        Me.LblPjs.Name = "LblPjs"
        Me.LblPjs.Size = New System.Drawing.Size(196, 20)
        Me.LblPjs.TabIndex = 91
        Me.LblPjs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatorLosses
        '
        Me.LblStatorLosses.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblStatorLosses.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblStatorLosses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatorLosses.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblStatorLosses.Location = New System.Drawing.Point(13, 61)
        Me.LblStatorLosses.Name = "LblStatorLosses"
        Me.LblStatorLosses.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblStatorLosses.Size = New System.Drawing.Size(180, 13)
        Me.LblStatorLosses.TabIndex = 90
        Me.LblStatorLosses.Text = "Mean/peak Joule stator losses [Pjs]"
        Me.LblStatorLosses.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPmecMot
        '
        Me.LblPmecMot.BackColor = System.Drawing.SystemColors.Window
        Me.LblPmecMot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPmecMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPmecMot.ForeColor = System.Drawing.Color.Black
        Me.LblPmecMot.Location = New System.Drawing.Point(199, 15)
        Me.LblPmecMot.Name = "LblPmecMot"
        Me.LblPmecMot.Size = New System.Drawing.Size(196, 20)
        Me.LblPmecMot.TabIndex = 87
        Me.LblPmecMot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEffMot
        '
        Me.LblEffMot.BackColor = System.Drawing.SystemColors.Window
        Me.LblEffMot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblEffMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEffMot.ForeColor = System.Drawing.Color.Black
        Me.LblEffMot.Location = New System.Drawing.Point(199, 120)
        Me.LblEffMot.Name = "LblEffMot"
        Me.LblEffMot.Size = New System.Drawing.Size(196, 20)
        Me.LblEffMot.TabIndex = 89
        Me.LblEffMot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMechPower
        '
        Me.LblMechPower.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblMechPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblMechPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMechPower.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMechPower.Location = New System.Drawing.Point(5, 19)
        Me.LblMechPower.Name = "LblMechPower"
        Me.LblMechPower.Size = New System.Drawing.Size(188, 13)
        Me.LblMechPower.TabIndex = 85
        Me.LblMechPower.Text = "Mean/peak mechanical power [Pmec]"
        Me.LblMechPower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblAllEfficiency
        '
        Me.LblAllEfficiency.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblAllEfficiency.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAllEfficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAllEfficiency.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAllEfficiency.Location = New System.Drawing.Point(13, 124)
        Me.LblAllEfficiency.Name = "LblAllEfficiency"
        Me.LblAllEfficiency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAllEfficiency.Size = New System.Drawing.Size(180, 13)
        Me.LblAllEfficiency.TabIndex = 88
        Me.LblAllEfficiency.Text = "Mean/peak theoretical efficiency [ƞ]"
        Me.LblAllEfficiency.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblAllElPower
        '
        Me.LblAllElPower.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblAllElPower.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAllElPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAllElPower.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAllElPower.Location = New System.Drawing.Point(13, 40)
        Me.LblAllElPower.Name = "LblAllElPower"
        Me.LblAllElPower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAllElPower.Size = New System.Drawing.Size(180, 13)
        Me.LblAllElPower.TabIndex = 84
        Me.LblAllElPower.Text = "Mean/peak electrical power [Pel]"
        Me.LblAllElPower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPelMot
        '
        Me.LblPelMot.BackColor = System.Drawing.SystemColors.Window
        Me.LblPelMot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPelMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPelMot.ForeColor = System.Drawing.Color.Black
        Me.LblPelMot.Location = New System.Drawing.Point(199, 36)
        Me.LblPelMot.Name = "LblPelMot"
        Me.LblPelMot.Size = New System.Drawing.Size(196, 20)
        Me.LblPelMot.TabIndex = 86
        Me.LblPelMot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblVphPh)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox5.Location = New System.Drawing.Point(4, 354)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(346, 61)
        Me.GroupBox5.TabIndex = 88
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "5 - Estimation of the motor voltage"
        '
        'LblVphPh
        '
        Me.LblVphPh.BackColor = System.Drawing.Color.SkyBlue
        Me.LblVphPh.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblVphPh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVphPh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVphPh.Location = New System.Drawing.Point(11, 35)
        Me.LblVphPh.MinimumSize = New System.Drawing.Size(45, 0)
        Me.LblVphPh.Name = "LblVphPh"
        Me.LblVphPh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblVphPh.Size = New System.Drawing.Size(45, 15)
        Me.LblVphPh.TabIndex = 33
        Me.LblVphPh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(8, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(242, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Requiered motor phase-to-phase voltage [+/- 5%]:"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(761, 551)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.MainMenu1)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALROVEX Sizing Tools Suite 1.0 - Advanced Synchrone Sinusoidal AC Motor Volt" &
    "age Calculator"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
