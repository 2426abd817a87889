Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnDecHexClear = New System.Windows.Forms.Button()
        Me.LblBitNr = New System.Windows.Forms.Label()
        Me.BtnDecHexCopyAll = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtDecU = New System.Windows.Forms.TextBox()
        Me.TxtBin = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtHex = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtDec = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnJerkClear = New System.Windows.Forms.Button()
        Me.BtnJerkCopy = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtJerkResult = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnJerkCalc = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtTimeJerk = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtAcc1Jerk = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAcc2Jerk = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.BtnReacCopy = New System.Windows.Forms.Button()
        Me.PictBoxLoad = New System.Windows.Forms.PictureBox()
        Me.BtnReacClear = New System.Windows.Forms.Button()
        Me.TxtMotFrequency = New System.Windows.Forms.TextBox()
        Me.BtnReacHelp = New System.Windows.Forms.Button()
        Me.LblReac07 = New System.Windows.Forms.Label()
        Me.PictBoxLine = New System.Windows.Forms.PictureBox()
        Me.TxtMotSpeed = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.LblReac01 = New System.Windows.Forms.Label()
        Me.TxtInduct = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TxtPpole = New System.Windows.Forms.TextBox()
        Me.LblReac02 = New System.Windows.Forms.Label()
        Me.RbtnLoad = New System.Windows.Forms.RadioButton()
        Me.RbtnLine = New System.Windows.Forms.RadioButton()
        Me.LblReac10 = New System.Windows.Forms.Label()
        Me.TxtFreq = New System.Windows.Forms.TextBox()
        Me.LblReac05 = New System.Windows.Forms.Label()
        Me.LblReac11 = New System.Windows.Forms.Label()
        Me.LblReac06 = New System.Windows.Forms.Label()
        Me.LblReac08 = New System.Windows.Forms.Label()
        Me.LblReac09 = New System.Windows.Forms.Label()
        Me.TxtIac = New System.Windows.Forms.TextBox()
        Me.LblReac04 = New System.Windows.Forms.Label()
        Me.TxtVac = New System.Windows.Forms.TextBox()
        Me.LblReac03 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtEMFrad = New System.Windows.Forms.TextBox()
        Me.Lbl03 = New System.Windows.Forms.Label()
        Me.BtnCstClear = New System.Windows.Forms.Button()
        Me.Lbl16 = New System.Windows.Forms.Label()
        Me.BtnCstCopy = New System.Windows.Forms.Button()
        Me.Lbl04 = New System.Windows.Forms.Label()
        Me.LblMotList2 = New System.Windows.Forms.Label()
        Me.CmbMotXML3 = New System.Windows.Forms.ComboBox()
        Me.Lbl08 = New System.Windows.Forms.Label()
        Me.Lbl05 = New System.Windows.Forms.Label()
        Me.TxtCalcTqCst = New System.Windows.Forms.TextBox()
        Me.TxtInd = New System.Windows.Forms.TextBox()
        Me.Lbl02 = New System.Windows.Forms.Label()
        Me.TxtRes = New System.Windows.Forms.TextBox()
        Me.TxtMotType = New System.Windows.Forms.TextBox()
        Me.TxtInertia = New System.Windows.Forms.TextBox()
        Me.Lbl11 = New System.Windows.Forms.Label()
        Me.Lbl12 = New System.Windows.Forms.Label()
        Me.Lbl18 = New System.Windows.Forms.Label()
        Me.Lbl13 = New System.Windows.Forms.Label()
        Me.Lbl17 = New System.Windows.Forms.Label()
        Me.TxtEMFspd = New System.Windows.Forms.TextBox()
        Me.Lbl10 = New System.Windows.Forms.Label()
        Me.Lbl06 = New System.Windows.Forms.Label()
        Me.Lbl09 = New System.Windows.Forms.Label()
        Me.Lbl14 = New System.Windows.Forms.Label()
        Me.TxtMecCst = New System.Windows.Forms.TextBox()
        Me.Lbl07 = New System.Windows.Forms.Label()
        Me.TxtElCst = New System.Windows.Forms.TextBox()
        Me.Lbl15 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LblIdxDrv2 = New System.Windows.Forms.Label()
        Me.LblIdxDrv1 = New System.Windows.Forms.Label()
        Me.BtnDrvInvert = New System.Windows.Forms.Button()
        Me.LblDimGDPS = New System.Windows.Forms.Label()
        Me.BtnDrvCsv = New System.Windows.Forms.Button()
        Me.RtfDrvPerCent = New System.Windows.Forms.RichTextBox()
        Me.DriveTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.DriveTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnDrvClip1 = New System.Windows.Forms.Button()
        Me.BtnDrvClear1 = New System.Windows.Forms.Button()
        Me.LblDrv2 = New System.Windows.Forms.Label()
        Me.LblDrv1 = New System.Windows.Forms.Label()
        Me.LblTypeDrv = New System.Windows.Forms.Label()
        Me.LblDrvList = New System.Windows.Forms.Label()
        Me.DriveCatalogCombo2 = New System.Windows.Forms.ComboBox()
        Me.LblBrDrv = New System.Windows.Forms.Label()
        Me.DriveCatalogCombo1 = New System.Windows.Forms.ComboBox()
        Me.LblDimDrv = New System.Windows.Forms.Label()
        Me.LblUoverDrv = New System.Windows.Forms.Label()
        Me.LblMainsDrv = New System.Windows.Forms.Label()
        Me.LblBrThDrv = New System.Windows.Forms.Label()
        Me.LblInomDrv = New System.Windows.Forms.Label()
        Me.LblCapaDrv = New System.Windows.Forms.Label()
        Me.LblIbandDrv = New System.Windows.Forms.Label()
        Me.LblImaxDrv = New System.Windows.Forms.Label()
        Me.LblAcDrv = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblMotSupp = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblMecMot = New System.Windows.Forms.Label()
        Me.LblEmfMotV = New System.Windows.Forms.Label()
        Me.LblVoltMaxSpdMot = New System.Windows.Forms.Label()
        Me.LblVoltNomSpdMot = New System.Windows.Forms.Label()
        Me.LblIdxMot2 = New System.Windows.Forms.Label()
        Me.LblIdxMot1 = New System.Windows.Forms.Label()
        Me.BtnMotInvert = New System.Windows.Forms.Button()
        Me.BtnMotCsv = New System.Windows.Forms.Button()
        Me.LblTeMot = New System.Windows.Forms.Label()
        Me.RtfMotPerCent = New System.Windows.Forms.RichTextBox()
        Me.RtfMot2 = New System.Windows.Forms.RichTextBox()
        Me.RtfMot1 = New System.Windows.Forms.RichTextBox()
        Me.LblLmot = New System.Windows.Forms.Label()
        Me.BtnMotClear1 = New System.Windows.Forms.Button()
        Me.BtnMotClip1 = New System.Windows.Forms.Button()
        Me.LblRmot = New System.Windows.Forms.Label()
        Me.LblMot2 = New System.Windows.Forms.Label()
        Me.LblPoleMot = New System.Windows.Forms.Label()
        Me.LblImaxMot = New System.Windows.Forms.Label()
        Me.CmbMotXML2 = New System.Windows.Forms.ComboBox()
        Me.LblInomMot = New System.Windows.Forms.Label()
        Me.LblMot1 = New System.Windows.Forms.Label()
        Me.LblIstallMot = New System.Windows.Forms.Label()
        Me.LblMmaxMot = New System.Windows.Forms.Label()
        Me.CmbMotXML1 = New System.Windows.Forms.ComboBox()
        Me.LblMnomMot = New System.Windows.Forms.Label()
        Me.LblMstallMot = New System.Windows.Forms.Label()
        Me.LblMotList = New System.Windows.Forms.Label()
        Me.LblKtMot = New System.Windows.Forms.Label()
        Me.LblTypeMot = New System.Windows.Forms.Label()
        Me.LblEmfMot = New System.Windows.Forms.Label()
        Me.LblFlangeMot = New System.Windows.Forms.Label()
        Me.LblMaxSpdMot = New System.Windows.Forms.Label()
        Me.LblLenghtMot = New System.Windows.Forms.Label()
        Me.LblNomSpdMot = New System.Windows.Forms.Label()
        Me.LblLenghtBrMot = New System.Windows.Forms.Label()
        Me.LblNomPowMot = New System.Windows.Forms.Label()
        Me.LblJmot = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.LblDrvSupp = New System.Windows.Forms.Label()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictBoxLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictBoxLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CheckBox1.Location = New System.Drawing.Point(4, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox1.TabIndex = 32
        Me.CheckBox1.Text = "Window always on top"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(842, 508)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Additional calculators"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnDecHexClear)
        Me.GroupBox3.Controls.Add(Me.LblBitNr)
        Me.GroupBox3.Controls.Add(Me.BtnDecHexCopyAll)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TxtDecU)
        Me.GroupBox3.Controls.Add(Me.TxtBin)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TxtHex)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TxtDec)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(6, 345)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(444, 160)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Decimal, Hexadecimal and Binary 64-bit converter"
        '
        'BtnDecHexClear
        '
        Me.BtnDecHexClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnDecHexClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDecHexClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDecHexClear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDecHexClear.Location = New System.Drawing.Point(378, 125)
        Me.BtnDecHexClear.Name = "BtnDecHexClear"
        Me.BtnDecHexClear.Size = New System.Drawing.Size(60, 23)
        Me.BtnDecHexClear.TabIndex = 74
        Me.BtnDecHexClear.Text = "Clear"
        Me.BtnDecHexClear.UseVisualStyleBackColor = False
        '
        'LblBitNr
        '
        Me.LblBitNr.AutoSize = True
        Me.LblBitNr.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblBitNr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBitNr.Location = New System.Drawing.Point(189, 121)
        Me.LblBitNr.Name = "LblBitNr"
        Me.LblBitNr.Size = New System.Drawing.Size(0, 13)
        Me.LblBitNr.TabIndex = 52
        Me.LblBitNr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDecHexCopyAll
        '
        Me.BtnDecHexCopyAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDecHexCopyAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDecHexCopyAll.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDecHexCopyAll.Location = New System.Drawing.Point(6, 127)
        Me.BtnDecHexCopyAll.Name = "BtnDecHexCopyAll"
        Me.BtnDecHexCopyAll.Size = New System.Drawing.Size(110, 23)
        Me.BtnDecHexCopyAll.TabIndex = 51
        Me.BtnDecHexCopyAll.Text = "Copy to clipboard"
        Me.BtnDecHexCopyAll.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(6, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "UNS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtDecU
        '
        Me.TxtDecU.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtDecU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDecU.Location = New System.Drawing.Point(40, 50)
        Me.TxtDecU.Multiline = True
        Me.TxtDecU.Name = "TxtDecU"
        Me.TxtDecU.ReadOnly = True
        Me.TxtDecU.Size = New System.Drawing.Size(396, 20)
        Me.TxtDecU.TabIndex = 48
        '
        'TxtBin
        '
        Me.TxtBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBin.Location = New System.Drawing.Point(40, 90)
        Me.TxtBin.MaxLength = 64
        Me.TxtBin.Name = "TxtBin"
        Me.TxtBin.Size = New System.Drawing.Size(396, 20)
        Me.TxtBin.TabIndex = 43
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(9, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "BIN"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtHex
        '
        Me.TxtHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHex.Location = New System.Drawing.Point(40, 70)
        Me.TxtHex.MaxLength = 16
        Me.TxtHex.Name = "TxtHex"
        Me.TxtHex.Size = New System.Drawing.Size(396, 20)
        Me.TxtHex.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(6, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "HEX"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtDec
        '
        Me.TxtDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDec.Location = New System.Drawing.Point(40, 30)
        Me.TxtDec.MaxLength = 20
        Me.TxtDec.Name = "TxtDec"
        Me.TxtDec.Size = New System.Drawing.Size(396, 20)
        Me.TxtDec.TabIndex = 39
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(6, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "DEC"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnJerkClear)
        Me.GroupBox2.Controls.Add(Me.BtnJerkCopy)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TxtJerkResult)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.BtnJerkCalc)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtTimeJerk)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TxtAcc1Jerk)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TxtAcc2Jerk)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(456, 345)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 160)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Jerk calculator"
        '
        'BtnJerkClear
        '
        Me.BtnJerkClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnJerkClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJerkClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJerkClear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnJerkClear.Location = New System.Drawing.Point(311, 125)
        Me.BtnJerkClear.Name = "BtnJerkClear"
        Me.BtnJerkClear.Size = New System.Drawing.Size(60, 23)
        Me.BtnJerkClear.TabIndex = 72
        Me.BtnJerkClear.Text = "Clear"
        Me.BtnJerkClear.UseVisualStyleBackColor = False
        '
        'BtnJerkCopy
        '
        Me.BtnJerkCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnJerkCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJerkCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJerkCopy.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnJerkCopy.Location = New System.Drawing.Point(14, 125)
        Me.BtnJerkCopy.Name = "BtnJerkCopy"
        Me.BtnJerkCopy.Size = New System.Drawing.Size(110, 23)
        Me.BtnJerkCopy.TabIndex = 71
        Me.BtnJerkCopy.Text = "Copy to clipboard"
        Me.BtnJerkCopy.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(308, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "m/s3"
        '
        'TxtJerkResult
        '
        Me.TxtJerkResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJerkResult.Location = New System.Drawing.Point(192, 90)
        Me.TxtJerkResult.Name = "TxtJerkResult"
        Me.TxtJerkResult.ReadOnly = True
        Me.TxtJerkResult.Size = New System.Drawing.Size(110, 20)
        Me.TxtJerkResult.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(189, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Jerk"
        '
        'BtnJerkCalc
        '
        Me.BtnJerkCalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJerkCalc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnJerkCalc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnJerkCalc.Location = New System.Drawing.Point(192, 125)
        Me.BtnJerkCalc.Name = "BtnJerkCalc"
        Me.BtnJerkCalc.Size = New System.Drawing.Size(110, 23)
        Me.BtnJerkCalc.TabIndex = 18
        Me.BtnJerkCalc.Text = "Calculation"
        Me.BtnJerkCalc.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(130, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "s"
        '
        'TxtTimeJerk
        '
        Me.TxtTimeJerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTimeJerk.Location = New System.Drawing.Point(14, 90)
        Me.TxtTimeJerk.Name = "TxtTimeJerk"
        Me.TxtTimeJerk.Size = New System.Drawing.Size(110, 20)
        Me.TxtTimeJerk.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Divide by delta time"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(308, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "m/s2"
        '
        'TxtAcc1Jerk
        '
        Me.TxtAcc1Jerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAcc1Jerk.Location = New System.Drawing.Point(192, 50)
        Me.TxtAcc1Jerk.Name = "TxtAcc1Jerk"
        Me.TxtAcc1Jerk.Size = New System.Drawing.Size(110, 20)
        Me.TxtAcc1Jerk.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(189, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Minus acceleration 1 ->"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(130, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "m/s2"
        '
        'TxtAcc2Jerk
        '
        Me.TxtAcc2Jerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAcc2Jerk.Location = New System.Drawing.Point(14, 50)
        Me.TxtAcc2Jerk.Name = "TxtAcc2Jerk"
        Me.TxtAcc2Jerk.Size = New System.Drawing.Size(110, 20)
        Me.TxtAcc2Jerk.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Acceleration 2 ->"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.BtnReacCopy)
        Me.GroupBox10.Controls.Add(Me.PictBoxLoad)
        Me.GroupBox10.Controls.Add(Me.BtnReacClear)
        Me.GroupBox10.Controls.Add(Me.TxtMotFrequency)
        Me.GroupBox10.Controls.Add(Me.BtnReacHelp)
        Me.GroupBox10.Controls.Add(Me.LblReac07)
        Me.GroupBox10.Controls.Add(Me.PictBoxLine)
        Me.GroupBox10.Controls.Add(Me.TxtMotSpeed)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.LblReac01)
        Me.GroupBox10.Controls.Add(Me.TxtInduct)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.TxtPpole)
        Me.GroupBox10.Controls.Add(Me.LblReac02)
        Me.GroupBox10.Controls.Add(Me.RbtnLoad)
        Me.GroupBox10.Controls.Add(Me.RbtnLine)
        Me.GroupBox10.Controls.Add(Me.LblReac10)
        Me.GroupBox10.Controls.Add(Me.TxtFreq)
        Me.GroupBox10.Controls.Add(Me.LblReac05)
        Me.GroupBox10.Controls.Add(Me.LblReac11)
        Me.GroupBox10.Controls.Add(Me.LblReac06)
        Me.GroupBox10.Controls.Add(Me.LblReac08)
        Me.GroupBox10.Controls.Add(Me.LblReac09)
        Me.GroupBox10.Controls.Add(Me.TxtIac)
        Me.GroupBox10.Controls.Add(Me.LblReac04)
        Me.GroupBox10.Controls.Add(Me.TxtVac)
        Me.GroupBox10.Controls.Add(Me.LblReac03)
        Me.GroupBox10.Controls.Add(Me.HScrollBar1)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.Window
        Me.GroupBox10.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(444, 335)
        Me.GroupBox10.TabIndex = 74
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Line and load reactor calculator"
        '
        'BtnReacCopy
        '
        Me.BtnReacCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReacCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReacCopy.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnReacCopy.Location = New System.Drawing.Point(6, 300)
        Me.BtnReacCopy.Name = "BtnReacCopy"
        Me.BtnReacCopy.Size = New System.Drawing.Size(114, 23)
        Me.BtnReacCopy.TabIndex = 75
        Me.BtnReacCopy.Text = "Copy to clipboard"
        Me.BtnReacCopy.UseVisualStyleBackColor = False
        '
        'PictBoxLoad
        '
        Me.PictBoxLoad.Image = CType(resources.GetObject("PictBoxLoad.Image"), System.Drawing.Image)
        Me.PictBoxLoad.InitialImage = Nothing
        Me.PictBoxLoad.Location = New System.Drawing.Point(40, 214)
        Me.PictBoxLoad.Name = "PictBoxLoad"
        Me.PictBoxLoad.Size = New System.Drawing.Size(208, 77)
        Me.PictBoxLoad.TabIndex = 74
        Me.PictBoxLoad.TabStop = False
        Me.PictBoxLoad.Visible = False
        '
        'BtnReacClear
        '
        Me.BtnReacClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnReacClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReacClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReacClear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnReacClear.Location = New System.Drawing.Point(378, 300)
        Me.BtnReacClear.Name = "BtnReacClear"
        Me.BtnReacClear.Size = New System.Drawing.Size(60, 23)
        Me.BtnReacClear.TabIndex = 73
        Me.BtnReacClear.Text = "Clear"
        Me.BtnReacClear.UseVisualStyleBackColor = False
        '
        'TxtMotFrequency
        '
        Me.TxtMotFrequency.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMotFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotFrequency.Location = New System.Drawing.Point(144, 108)
        Me.TxtMotFrequency.Name = "TxtMotFrequency"
        Me.TxtMotFrequency.ReadOnly = True
        Me.TxtMotFrequency.Size = New System.Drawing.Size(110, 20)
        Me.TxtMotFrequency.TabIndex = 33
        Me.TxtMotFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnReacHelp
        '
        Me.BtnReacHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnReacHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReacHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReacHelp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnReacHelp.Location = New System.Drawing.Point(146, 300)
        Me.BtnReacHelp.Name = "BtnReacHelp"
        Me.BtnReacHelp.Size = New System.Drawing.Size(102, 23)
        Me.BtnReacHelp.TabIndex = 72
        Me.BtnReacHelp.Text = "Help"
        Me.BtnReacHelp.UseVisualStyleBackColor = False
        '
        'LblReac07
        '
        Me.LblReac07.AutoSize = True
        Me.LblReac07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac07.Location = New System.Drawing.Point(260, 30)
        Me.LblReac07.Name = "LblReac07"
        Me.LblReac07.Size = New System.Drawing.Size(24, 13)
        Me.LblReac07.TabIndex = 32
        Me.LblReac07.Text = "rpm"
        '
        'PictBoxLine
        '
        Me.PictBoxLine.Image = CType(resources.GetObject("PictBoxLine.Image"), System.Drawing.Image)
        Me.PictBoxLine.InitialImage = Nothing
        Me.PictBoxLine.Location = New System.Drawing.Point(40, 214)
        Me.PictBoxLine.Name = "PictBoxLine"
        Me.PictBoxLine.Size = New System.Drawing.Size(208, 77)
        Me.PictBoxLine.TabIndex = 25
        Me.PictBoxLine.TabStop = False
        '
        'TxtMotSpeed
        '
        Me.TxtMotSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMotSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotSpeed.Location = New System.Drawing.Point(144, 28)
        Me.TxtMotSpeed.Name = "TxtMotSpeed"
        Me.TxtMotSpeed.Size = New System.Drawing.Size(110, 20)
        Me.TxtMotSpeed.TabIndex = 1
        Me.TxtMotSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(371, 252)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 13)
        Me.Label67.TabIndex = 24
        Me.Label67.Text = "mH"
        '
        'LblReac01
        '
        Me.LblReac01.AutoSize = True
        Me.LblReac01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac01.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac01.Location = New System.Drawing.Point(72, 30)
        Me.LblReac01.Name = "LblReac01"
        Me.LblReac01.Size = New System.Drawing.Size(66, 13)
        Me.LblReac01.TabIndex = 30
        Me.LblReac01.Text = "Motor speed"
        '
        'TxtInduct
        '
        Me.TxtInduct.BackColor = System.Drawing.Color.LemonChiffon
        Me.TxtInduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInduct.Location = New System.Drawing.Point(263, 249)
        Me.TxtInduct.Name = "TxtInduct"
        Me.TxtInduct.Size = New System.Drawing.Size(102, 20)
        Me.TxtInduct.TabIndex = 15
        Me.TxtInduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(260, 228)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(105, 13)
        Me.Label68.TabIndex = 13
        Me.Label68.Text = "Sized inductance"
        '
        'TxtPpole
        '
        Me.TxtPpole.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPpole.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPpole.Location = New System.Drawing.Point(144, 48)
        Me.TxtPpole.Name = "TxtPpole"
        Me.TxtPpole.Size = New System.Drawing.Size(110, 20)
        Me.TxtPpole.TabIndex = 2
        Me.TxtPpole.Text = "1"
        Me.TxtPpole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblReac02
        '
        Me.LblReac02.AutoSize = True
        Me.LblReac02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac02.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac02.Location = New System.Drawing.Point(56, 51)
        Me.LblReac02.Name = "LblReac02"
        Me.LblReac02.Size = New System.Drawing.Size(82, 13)
        Me.LblReac02.TabIndex = 28
        Me.LblReac02.Text = "Motor pole pairs"
        '
        'RbtnLoad
        '
        Me.RbtnLoad.AutoSize = True
        Me.RbtnLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnLoad.ForeColor = System.Drawing.SystemColors.Window
        Me.RbtnLoad.Location = New System.Drawing.Point(159, 191)
        Me.RbtnLoad.Name = "RbtnLoad"
        Me.RbtnLoad.Size = New System.Drawing.Size(85, 17)
        Me.RbtnLoad.TabIndex = 25
        Me.RbtnLoad.Text = "Load reactor"
        Me.RbtnLoad.UseVisualStyleBackColor = True
        '
        'RbtnLine
        '
        Me.RbtnLine.AutoSize = True
        Me.RbtnLine.Checked = True
        Me.RbtnLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnLine.ForeColor = System.Drawing.SystemColors.Window
        Me.RbtnLine.Location = New System.Drawing.Point(39, 191)
        Me.RbtnLine.Name = "RbtnLine"
        Me.RbtnLine.Size = New System.Drawing.Size(81, 17)
        Me.RbtnLine.TabIndex = 24
        Me.RbtnLine.TabStop = True
        Me.RbtnLine.Text = "Line reactor"
        Me.RbtnLine.UseVisualStyleBackColor = True
        '
        'LblReac10
        '
        Me.LblReac10.AutoSize = True
        Me.LblReac10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac10.Location = New System.Drawing.Point(260, 110)
        Me.LblReac10.Name = "LblReac10"
        Me.LblReac10.Size = New System.Drawing.Size(20, 13)
        Me.LblReac10.TabIndex = 23
        Me.LblReac10.Text = "Hz"
        '
        'TxtFreq
        '
        Me.TxtFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TxtFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFreq.Location = New System.Drawing.Point(144, 68)
        Me.TxtFreq.Name = "TxtFreq"
        Me.TxtFreq.Size = New System.Drawing.Size(110, 20)
        Me.TxtFreq.TabIndex = 22
        Me.TxtFreq.Text = "50"
        Me.TxtFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblReac05
        '
        Me.LblReac05.AutoSize = True
        Me.LblReac05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac05.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac05.Location = New System.Drawing.Point(53, 110)
        Me.LblReac05.Name = "LblReac05"
        Me.LblReac05.Size = New System.Drawing.Size(85, 13)
        Me.LblReac05.TabIndex = 21
        Me.LblReac05.Text = "Mains frequency"
        '
        'LblReac11
        '
        Me.LblReac11.AutoSize = True
        Me.LblReac11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac11.Location = New System.Drawing.Point(359, 143)
        Me.LblReac11.Name = "LblReac11"
        Me.LblReac11.Size = New System.Drawing.Size(27, 13)
        Me.LblReac11.TabIndex = 20
        Me.LblReac11.Text = "4 %"
        '
        'LblReac06
        '
        Me.LblReac06.AutoSize = True
        Me.LblReac06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac06.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac06.Location = New System.Drawing.Point(33, 143)
        Me.LblReac06.Name = "LblReac06"
        Me.LblReac06.Size = New System.Drawing.Size(230, 13)
        Me.LblReac06.TabIndex = 19
        Me.LblReac06.Text = "Inductance impedance ratio (0.1 - 20%)"
        '
        'LblReac08
        '
        Me.LblReac08.AutoSize = True
        Me.LblReac08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac08.Location = New System.Drawing.Point(260, 70)
        Me.LblReac08.Name = "LblReac08"
        Me.LblReac08.Size = New System.Drawing.Size(26, 13)
        Me.LblReac08.TabIndex = 18
        Me.LblReac08.Text = "Vac"
        '
        'LblReac09
        '
        Me.LblReac09.AutoSize = True
        Me.LblReac09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac09.Location = New System.Drawing.Point(260, 90)
        Me.LblReac09.Name = "LblReac09"
        Me.LblReac09.Size = New System.Drawing.Size(30, 13)
        Me.LblReac09.TabIndex = 17
        Me.LblReac09.Text = "Arms"
        '
        'TxtIac
        '
        Me.TxtIac.BackColor = System.Drawing.SystemColors.Window
        Me.TxtIac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIac.Location = New System.Drawing.Point(144, 88)
        Me.TxtIac.Name = "TxtIac"
        Me.TxtIac.Size = New System.Drawing.Size(110, 20)
        Me.TxtIac.TabIndex = 4
        Me.TxtIac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblReac04
        '
        Me.LblReac04.AutoSize = True
        Me.LblReac04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac04.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac04.Location = New System.Drawing.Point(35, 91)
        Me.LblReac04.Name = "LblReac04"
        Me.LblReac04.Size = New System.Drawing.Size(103, 13)
        Me.LblReac04.TabIndex = 15
        Me.LblReac04.Text = "Mains phase current"
        '
        'TxtVac
        '
        Me.TxtVac.BackColor = System.Drawing.SystemColors.Window
        Me.TxtVac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVac.Location = New System.Drawing.Point(144, 68)
        Me.TxtVac.Name = "TxtVac"
        Me.TxtVac.Size = New System.Drawing.Size(110, 20)
        Me.TxtVac.TabIndex = 3
        Me.TxtVac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblReac03
        '
        Me.LblReac03.AutoSize = True
        Me.LblReac03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReac03.ForeColor = System.Drawing.SystemColors.Window
        Me.LblReac03.Location = New System.Drawing.Point(48, 71)
        Me.LblReac03.Name = "LblReac03"
        Me.LblReac03.Size = New System.Drawing.Size(90, 13)
        Me.LblReac03.TabIndex = 13
        Me.LblReac03.Text = "Mains AC voltage"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(38, 162)
        Me.HScrollBar1.Maximum = 209
        Me.HScrollBar1.Minimum = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(323, 18)
        Me.HScrollBar1.TabIndex = 6
        Me.HScrollBar1.Value = 40
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtEMFrad)
        Me.GroupBox1.Controls.Add(Me.Lbl03)
        Me.GroupBox1.Controls.Add(Me.BtnCstClear)
        Me.GroupBox1.Controls.Add(Me.Lbl16)
        Me.GroupBox1.Controls.Add(Me.BtnCstCopy)
        Me.GroupBox1.Controls.Add(Me.Lbl04)
        Me.GroupBox1.Controls.Add(Me.LblMotList2)
        Me.GroupBox1.Controls.Add(Me.CmbMotXML3)
        Me.GroupBox1.Controls.Add(Me.Lbl08)
        Me.GroupBox1.Controls.Add(Me.Lbl05)
        Me.GroupBox1.Controls.Add(Me.TxtCalcTqCst)
        Me.GroupBox1.Controls.Add(Me.TxtInd)
        Me.GroupBox1.Controls.Add(Me.Lbl02)
        Me.GroupBox1.Controls.Add(Me.TxtRes)
        Me.GroupBox1.Controls.Add(Me.TxtMotType)
        Me.GroupBox1.Controls.Add(Me.TxtInertia)
        Me.GroupBox1.Controls.Add(Me.Lbl11)
        Me.GroupBox1.Controls.Add(Me.Lbl12)
        Me.GroupBox1.Controls.Add(Me.Lbl18)
        Me.GroupBox1.Controls.Add(Me.Lbl13)
        Me.GroupBox1.Controls.Add(Me.Lbl17)
        Me.GroupBox1.Controls.Add(Me.TxtEMFspd)
        Me.GroupBox1.Controls.Add(Me.Lbl10)
        Me.GroupBox1.Controls.Add(Me.Lbl06)
        Me.GroupBox1.Controls.Add(Me.Lbl09)
        Me.GroupBox1.Controls.Add(Me.Lbl14)
        Me.GroupBox1.Controls.Add(Me.TxtMecCst)
        Me.GroupBox1.Controls.Add(Me.Lbl07)
        Me.GroupBox1.Controls.Add(Me.TxtElCst)
        Me.GroupBox1.Controls.Add(Me.Lbl15)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(456, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 335)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Motor constants calculator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 13)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Calculated motor constants"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(7, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Select data from motor list or fill in manually"
        '
        'TxtEMFrad
        '
        Me.TxtEMFrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEMFrad.Location = New System.Drawing.Point(192, 163)
        Me.TxtEMFrad.Name = "TxtEMFrad"
        Me.TxtEMFrad.Size = New System.Drawing.Size(110, 20)
        Me.TxtEMFrad.TabIndex = 49
        '
        'Lbl03
        '
        Me.Lbl03.AutoSize = True
        Me.Lbl03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl03.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl03.Location = New System.Drawing.Point(20, 106)
        Me.Lbl03.Name = "Lbl03"
        Me.Lbl03.Size = New System.Drawing.Size(166, 13)
        Me.Lbl03.TabIndex = 42
        Me.Lbl03.Text = "Phase-to-phase motor inductance"
        '
        'BtnCstClear
        '
        Me.BtnCstClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnCstClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCstClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCstClear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCstClear.Location = New System.Drawing.Point(311, 300)
        Me.BtnCstClear.Name = "BtnCstClear"
        Me.BtnCstClear.Size = New System.Drawing.Size(60, 23)
        Me.BtnCstClear.TabIndex = 70
        Me.BtnCstClear.Text = "Clear"
        Me.BtnCstClear.UseVisualStyleBackColor = False
        '
        'Lbl16
        '
        Me.Lbl16.AutoSize = True
        Me.Lbl16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl16.Location = New System.Drawing.Point(308, 238)
        Me.Lbl16.Name = "Lbl16"
        Me.Lbl16.Size = New System.Drawing.Size(58, 13)
        Me.Lbl16.TabIndex = 69
        Me.Lbl16.Text = "Nm/Arms"
        '
        'BtnCstCopy
        '
        Me.BtnCstCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnCstCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCstCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCstCopy.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCstCopy.Location = New System.Drawing.Point(14, 300)
        Me.BtnCstCopy.Name = "BtnCstCopy"
        Me.BtnCstCopy.Size = New System.Drawing.Size(110, 23)
        Me.BtnCstCopy.TabIndex = 51
        Me.BtnCstCopy.Text = "Copy to clipboard"
        Me.BtnCstCopy.UseVisualStyleBackColor = False
        '
        'Lbl04
        '
        Me.Lbl04.AutoSize = True
        Me.Lbl04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl04.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl04.Location = New System.Drawing.Point(25, 126)
        Me.Lbl04.Name = "Lbl04"
        Me.Lbl04.Size = New System.Drawing.Size(161, 13)
        Me.Lbl04.TabIndex = 43
        Me.Lbl04.Text = "Phase-to-phase motor resistance"
        '
        'LblMotList2
        '
        Me.LblMotList2.AutoSize = True
        Me.LblMotList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotList2.Location = New System.Drawing.Point(7, 21)
        Me.LblMotList2.Name = "LblMotList2"
        Me.LblMotList2.Size = New System.Drawing.Size(243, 13)
        Me.LblMotList2.TabIndex = 10
        Me.LblMotList2.Text = "NORTHWIND XML motors list"
        '
        'CmbMotXML3
        '
        Me.CmbMotXML3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmbMotXML3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMotXML3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMotXML3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMotXML3.ForeColor = System.Drawing.SystemColors.Window
        Me.CmbMotXML3.Location = New System.Drawing.Point(10, 37)
        Me.CmbMotXML3.Name = "CmbMotXML3"
        Me.CmbMotXML3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMotXML3.Size = New System.Drawing.Size(358, 21)
        Me.CmbMotXML3.TabIndex = 11
        '
        'Lbl08
        '
        Me.Lbl08.AutoSize = True
        Me.Lbl08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl08.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl08.Location = New System.Drawing.Point(86, 238)
        Me.Lbl08.Name = "Lbl08"
        Me.Lbl08.Size = New System.Drawing.Size(100, 13)
        Me.Lbl08.TabIndex = 68
        Me.Lbl08.Text = "Torque constant"
        '
        'Lbl05
        '
        Me.Lbl05.AutoSize = True
        Me.Lbl05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl05.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl05.Location = New System.Drawing.Point(64, 146)
        Me.Lbl05.Name = "Lbl05"
        Me.Lbl05.Size = New System.Drawing.Size(122, 13)
        Me.Lbl05.TabIndex = 45
        Me.Lbl05.Text = "Rotor inertia (incl. brake)"
        '
        'TxtCalcTqCst
        '
        Me.TxtCalcTqCst.BackColor = System.Drawing.Color.LemonChiffon
        Me.TxtCalcTqCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCalcTqCst.Location = New System.Drawing.Point(192, 235)
        Me.TxtCalcTqCst.Name = "TxtCalcTqCst"
        Me.TxtCalcTqCst.ReadOnly = True
        Me.TxtCalcTqCst.Size = New System.Drawing.Size(110, 20)
        Me.TxtCalcTqCst.TabIndex = 67
        '
        'TxtInd
        '
        Me.TxtInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInd.Location = New System.Drawing.Point(192, 103)
        Me.TxtInd.Name = "TxtInd"
        Me.TxtInd.Size = New System.Drawing.Size(110, 20)
        Me.TxtInd.TabIndex = 46
        '
        'Lbl02
        '
        Me.Lbl02.AutoSize = True
        Me.Lbl02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl02.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl02.Location = New System.Drawing.Point(7, 86)
        Me.Lbl02.Name = "Lbl02"
        Me.Lbl02.Size = New System.Drawing.Size(57, 13)
        Me.Lbl02.TabIndex = 66
        Me.Lbl02.Text = "Motor type"
        '
        'TxtRes
        '
        Me.TxtRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRes.Location = New System.Drawing.Point(192, 123)
        Me.TxtRes.Name = "TxtRes"
        Me.TxtRes.Size = New System.Drawing.Size(110, 20)
        Me.TxtRes.TabIndex = 47
        '
        'TxtMotType
        '
        Me.TxtMotType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotType.Location = New System.Drawing.Point(89, 83)
        Me.TxtMotType.Name = "TxtMotType"
        Me.TxtMotType.Size = New System.Drawing.Size(279, 20)
        Me.TxtMotType.TabIndex = 44
        '
        'TxtInertia
        '
        Me.TxtInertia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInertia.Location = New System.Drawing.Point(192, 143)
        Me.TxtInertia.Name = "TxtInertia"
        Me.TxtInertia.Size = New System.Drawing.Size(110, 20)
        Me.TxtInertia.TabIndex = 48
        '
        'Lbl11
        '
        Me.Lbl11.AutoSize = True
        Me.Lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl11.Location = New System.Drawing.Point(308, 106)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Size = New System.Drawing.Size(23, 13)
        Me.Lbl11.TabIndex = 52
        Me.Lbl11.Text = "mH"
        '
        'Lbl12
        '
        Me.Lbl12.AutoSize = True
        Me.Lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl12.Location = New System.Drawing.Point(308, 126)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Size = New System.Drawing.Size(29, 13)
        Me.Lbl12.TabIndex = 53
        Me.Lbl12.Text = "Ohm"
        '
        'Lbl18
        '
        Me.Lbl18.AutoSize = True
        Me.Lbl18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl18.Location = New System.Drawing.Point(308, 278)
        Me.Lbl18.Name = "Lbl18"
        Me.Lbl18.Size = New System.Drawing.Size(22, 13)
        Me.Lbl18.TabIndex = 64
        Me.Lbl18.Text = "ms"
        '
        'Lbl13
        '
        Me.Lbl13.AutoSize = True
        Me.Lbl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl13.Location = New System.Drawing.Point(308, 146)
        Me.Lbl13.Name = "Lbl13"
        Me.Lbl13.Size = New System.Drawing.Size(59, 13)
        Me.Lbl13.TabIndex = 54
        Me.Lbl13.Text = "Kgm2*10-4"
        '
        'Lbl17
        '
        Me.Lbl17.AutoSize = True
        Me.Lbl17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl17.Location = New System.Drawing.Point(308, 258)
        Me.Lbl17.Name = "Lbl17"
        Me.Lbl17.Size = New System.Drawing.Size(22, 13)
        Me.Lbl17.TabIndex = 63
        Me.Lbl17.Text = "ms"
        '
        'TxtEMFspd
        '
        Me.TxtEMFspd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtEMFspd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEMFspd.Location = New System.Drawing.Point(192, 183)
        Me.TxtEMFspd.Name = "TxtEMFspd"
        Me.TxtEMFspd.Size = New System.Drawing.Size(110, 20)
        Me.TxtEMFspd.TabIndex = 50
        '
        'Lbl10
        '
        Me.Lbl10.AutoSize = True
        Me.Lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl10.Location = New System.Drawing.Point(34, 278)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Size = New System.Drawing.Size(152, 13)
        Me.Lbl10.TabIndex = 62
        Me.Lbl10.Text = "Mechanical time constant"
        '
        'Lbl06
        '
        Me.Lbl06.AutoSize = True
        Me.Lbl06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl06.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl06.Location = New System.Drawing.Point(157, 167)
        Me.Lbl06.Name = "Lbl06"
        Me.Lbl06.Size = New System.Drawing.Size(29, 13)
        Me.Lbl06.TabIndex = 55
        Me.Lbl06.Text = "EMF"
        '
        'Lbl09
        '
        Me.Lbl09.AutoSize = True
        Me.Lbl09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl09.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl09.Location = New System.Drawing.Point(46, 258)
        Me.Lbl09.Name = "Lbl09"
        Me.Lbl09.Size = New System.Drawing.Size(140, 13)
        Me.Lbl09.TabIndex = 61
        Me.Lbl09.Text = "Electrical time constant"
        '
        'Lbl14
        '
        Me.Lbl14.AutoSize = True
        Me.Lbl14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl14.Location = New System.Drawing.Point(308, 166)
        Me.Lbl14.Name = "Lbl14"
        Me.Lbl14.Size = New System.Drawing.Size(44, 13)
        Me.Lbl14.TabIndex = 56
        Me.Lbl14.Text = "V/rad/s"
        '
        'TxtMecCst
        '
        Me.TxtMecCst.BackColor = System.Drawing.Color.LemonChiffon
        Me.TxtMecCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMecCst.Location = New System.Drawing.Point(192, 275)
        Me.TxtMecCst.Name = "TxtMecCst"
        Me.TxtMecCst.ReadOnly = True
        Me.TxtMecCst.Size = New System.Drawing.Size(110, 20)
        Me.TxtMecCst.TabIndex = 60
        '
        'Lbl07
        '
        Me.Lbl07.AutoSize = True
        Me.Lbl07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl07.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl07.Location = New System.Drawing.Point(7, 186)
        Me.Lbl07.Name = "Lbl07"
        Me.Lbl07.Size = New System.Drawing.Size(179, 13)
        Me.Lbl07.TabIndex = 57
        Me.Lbl07.Text = "EMF (dbl-click to convert in V/rad/s)"
        '
        'TxtElCst
        '
        Me.TxtElCst.BackColor = System.Drawing.Color.LemonChiffon
        Me.TxtElCst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtElCst.Location = New System.Drawing.Point(192, 255)
        Me.TxtElCst.Name = "TxtElCst"
        Me.TxtElCst.ReadOnly = True
        Me.TxtElCst.Size = New System.Drawing.Size(110, 20)
        Me.TxtElCst.TabIndex = 59
        '
        'Lbl15
        '
        Me.Lbl15.AutoSize = True
        Me.Lbl15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl15.Location = New System.Drawing.Point(308, 186)
        Me.Lbl15.Name = "Lbl15"
        Me.Lbl15.Size = New System.Drawing.Size(60, 13)
        Me.Lbl15.TabIndex = 58
        Me.Lbl15.Text = "V/1000rpm"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.LblDrvSupp)
        Me.TabPage2.Controls.Add(Me.LblIdxDrv2)
        Me.TabPage2.Controls.Add(Me.LblIdxDrv1)
        Me.TabPage2.Controls.Add(Me.BtnDrvInvert)
        Me.TabPage2.Controls.Add(Me.LblDimGDPS)
        Me.TabPage2.Controls.Add(Me.BtnDrvCsv)
        Me.TabPage2.Controls.Add(Me.RtfDrvPerCent)
        Me.TabPage2.Controls.Add(Me.DriveTextBox2)
        Me.TabPage2.Controls.Add(Me.DriveTextBox1)
        Me.TabPage2.Controls.Add(Me.BtnDrvClip1)
        Me.TabPage2.Controls.Add(Me.BtnDrvClear1)
        Me.TabPage2.Controls.Add(Me.LblDrv2)
        Me.TabPage2.Controls.Add(Me.LblDrv1)
        Me.TabPage2.Controls.Add(Me.LblTypeDrv)
        Me.TabPage2.Controls.Add(Me.LblDrvList)
        Me.TabPage2.Controls.Add(Me.DriveCatalogCombo2)
        Me.TabPage2.Controls.Add(Me.LblBrDrv)
        Me.TabPage2.Controls.Add(Me.DriveCatalogCombo1)
        Me.TabPage2.Controls.Add(Me.LblDimDrv)
        Me.TabPage2.Controls.Add(Me.LblUoverDrv)
        Me.TabPage2.Controls.Add(Me.LblMainsDrv)
        Me.TabPage2.Controls.Add(Me.LblBrThDrv)
        Me.TabPage2.Controls.Add(Me.LblInomDrv)
        Me.TabPage2.Controls.Add(Me.LblCapaDrv)
        Me.TabPage2.Controls.Add(Me.LblIbandDrv)
        Me.TabPage2.Controls.Add(Me.LblImaxDrv)
        Me.TabPage2.Controls.Add(Me.LblAcDrv)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.Window
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(842, 508)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Drive data viewer"
        '
        'LblIdxDrv2
        '
        Me.LblIdxDrv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdxDrv2.Location = New System.Drawing.Point(662, 28)
        Me.LblIdxDrv2.Name = "LblIdxDrv2"
        Me.LblIdxDrv2.Size = New System.Drawing.Size(30, 13)
        Me.LblIdxDrv2.TabIndex = 46
        Me.LblIdxDrv2.Text = "0"
        Me.LblIdxDrv2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblIdxDrv1
        '
        Me.LblIdxDrv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdxDrv1.Location = New System.Drawing.Point(406, 28)
        Me.LblIdxDrv1.Name = "LblIdxDrv1"
        Me.LblIdxDrv1.Size = New System.Drawing.Size(30, 13)
        Me.LblIdxDrv1.TabIndex = 45
        Me.LblIdxDrv1.Text = "0"
        Me.LblIdxDrv1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDrvInvert
        '
        Me.BtnDrvInvert.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnDrvInvert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDrvInvert.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDrvInvert.Location = New System.Drawing.Point(698, 42)
        Me.BtnDrvInvert.Name = "BtnDrvInvert"
        Me.BtnDrvInvert.Size = New System.Drawing.Size(135, 23)
        Me.BtnDrvInvert.TabIndex = 44
        Me.BtnDrvInvert.Text = "Invert selection"
        Me.BtnDrvInvert.UseVisualStyleBackColor = False
        Me.BtnDrvInvert.Visible = False
        '
        'LblDimGDPS
        '
        Me.LblDimGDPS.AutoSize = True
        Me.LblDimGDPS.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDimGDPS.ForeColor = System.Drawing.Color.Yellow
        Me.LblDimGDPS.Location = New System.Drawing.Point(9, 267)
        Me.LblDimGDPS.Name = "LblDimGDPS"
        Me.LblDimGDPS.Size = New System.Drawing.Size(168, 16)
        Me.LblDimGDPS.TabIndex = 43
        Me.LblDimGDPS.Text = "GDPS dim.  HxWxD   [mm]"
        '
        'BtnDrvCsv
        '
        Me.BtnDrvCsv.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnDrvCsv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDrvCsv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDrvCsv.Location = New System.Drawing.Point(120, 479)
        Me.BtnDrvCsv.Name = "BtnDrvCsv"
        Me.BtnDrvCsv.Size = New System.Drawing.Size(135, 23)
        Me.BtnDrvCsv.TabIndex = 41
        Me.BtnDrvCsv.Text = "Export to CSV"
        Me.BtnDrvCsv.UseVisualStyleBackColor = False
        '
        'RtfDrvPerCent
        '
        Me.RtfDrvPerCent.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RtfDrvPerCent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfDrvPerCent.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfDrvPerCent.ForeColor = System.Drawing.SystemColors.Window
        Me.RtfDrvPerCent.Location = New System.Drawing.Point(698, 91)
        Me.RtfDrvPerCent.Name = "RtfDrvPerCent"
        Me.RtfDrvPerCent.ReadOnly = True
        Me.RtfDrvPerCent.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RtfDrvPerCent.Size = New System.Drawing.Size(135, 368)
        Me.RtfDrvPerCent.TabIndex = 39
        Me.RtfDrvPerCent.Text = ""
        '
        'DriveTextBox2
        '
        Me.DriveTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DriveTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriveTextBox2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveTextBox2.ForeColor = System.Drawing.SystemColors.Window
        Me.DriveTextBox2.Location = New System.Drawing.Point(442, 75)
        Me.DriveTextBox2.Name = "DriveTextBox2"
        Me.DriveTextBox2.ReadOnly = True
        Me.DriveTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DriveTextBox2.Size = New System.Drawing.Size(250, 384)
        Me.DriveTextBox2.TabIndex = 6
        Me.DriveTextBox2.Text = ""
        '
        'DriveTextBox1
        '
        Me.DriveTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DriveTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DriveTextBox1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveTextBox1.ForeColor = System.Drawing.SystemColors.Window
        Me.DriveTextBox1.Location = New System.Drawing.Point(186, 75)
        Me.DriveTextBox1.Name = "DriveTextBox1"
        Me.DriveTextBox1.ReadOnly = True
        Me.DriveTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DriveTextBox1.Size = New System.Drawing.Size(250, 384)
        Me.DriveTextBox1.TabIndex = 6
        Me.DriveTextBox1.Text = ""
        '
        'BtnDrvClip1
        '
        Me.BtnDrvClip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnDrvClip1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDrvClip1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDrvClip1.Location = New System.Drawing.Point(12, 479)
        Me.BtnDrvClip1.Name = "BtnDrvClip1"
        Me.BtnDrvClip1.Size = New System.Drawing.Size(102, 23)
        Me.BtnDrvClip1.TabIndex = 4
        Me.BtnDrvClip1.Text = "Copy to clipboard"
        Me.BtnDrvClip1.UseVisualStyleBackColor = False
        '
        'BtnDrvClear1
        '
        Me.BtnDrvClear1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnDrvClear1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDrvClear1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDrvClear1.Location = New System.Drawing.Point(261, 479)
        Me.BtnDrvClear1.Name = "BtnDrvClear1"
        Me.BtnDrvClear1.Size = New System.Drawing.Size(50, 23)
        Me.BtnDrvClear1.TabIndex = 5
        Me.BtnDrvClear1.Text = "Clear"
        Me.BtnDrvClear1.UseVisualStyleBackColor = False
        '
        'LblDrv2
        '
        Me.LblDrv2.AutoSize = True
        Me.LblDrv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDrv2.Location = New System.Drawing.Point(442, 28)
        Me.LblDrv2.Name = "LblDrv2"
        Me.LblDrv2.Size = New System.Drawing.Size(48, 13)
        Me.LblDrv2.TabIndex = 28
        Me.LblDrv2.Text = "Drive 2"
        '
        'LblDrv1
        '
        Me.LblDrv1.AutoSize = True
        Me.LblDrv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDrv1.Location = New System.Drawing.Point(187, 28)
        Me.LblDrv1.Name = "LblDrv1"
        Me.LblDrv1.Size = New System.Drawing.Size(48, 13)
        Me.LblDrv1.TabIndex = 27
        Me.LblDrv1.Text = "Drive 1"
        '
        'LblTypeDrv
        '
        Me.LblTypeDrv.AutoSize = True
        Me.LblTypeDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTypeDrv.Location = New System.Drawing.Point(9, 91)
        Me.LblTypeDrv.Name = "LblTypeDrv"
        Me.LblTypeDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblTypeDrv.TabIndex = 26
        Me.LblTypeDrv.Text = "Drive type             "
        '
        'LblDrvList
        '
        Me.LblDrvList.AutoSize = True
        Me.LblDrvList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDrvList.Location = New System.Drawing.Point(9, 3)
        Me.LblDrvList.Name = "LblDrvList"
        Me.LblDrvList.Size = New System.Drawing.Size(90, 13)
        Me.LblDrvList.TabIndex = 10
        Me.LblDrvList.Text = "XML drives list"
        '
        'DriveCatalogCombo2
        '
        Me.DriveCatalogCombo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DriveCatalogCombo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DriveCatalogCombo2.Enabled = False
        Me.DriveCatalogCombo2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DriveCatalogCombo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveCatalogCombo2.ForeColor = System.Drawing.SystemColors.Window
        Me.DriveCatalogCombo2.Location = New System.Drawing.Point(442, 44)
        Me.DriveCatalogCombo2.Name = "DriveCatalogCombo2"
        Me.DriveCatalogCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DriveCatalogCombo2.Size = New System.Drawing.Size(250, 21)
        Me.DriveCatalogCombo2.TabIndex = 3
        '
        'LblBrDrv
        '
        Me.LblBrDrv.AutoSize = True
        Me.LblBrDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBrDrv.Location = New System.Drawing.Point(9, 203)
        Me.LblBrDrv.Name = "LblBrDrv"
        Me.LblBrDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblBrDrv.TabIndex = 19
        Me.LblBrDrv.Text = "Min. brak. res.   [Ohm]"
        '
        'DriveCatalogCombo1
        '
        Me.DriveCatalogCombo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DriveCatalogCombo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DriveCatalogCombo1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DriveCatalogCombo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveCatalogCombo1.ForeColor = System.Drawing.SystemColors.Window
        Me.DriveCatalogCombo1.Location = New System.Drawing.Point(186, 44)
        Me.DriveCatalogCombo1.Name = "DriveCatalogCombo1"
        Me.DriveCatalogCombo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DriveCatalogCombo1.Size = New System.Drawing.Size(250, 21)
        Me.DriveCatalogCombo1.TabIndex = 3
        '
        'LblDimDrv
        '
        Me.LblDimDrv.AutoSize = True
        Me.LblDimDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDimDrv.ForeColor = System.Drawing.Color.Yellow
        Me.LblDimDrv.Location = New System.Drawing.Point(9, 251)
        Me.LblDimDrv.Name = "LblDimDrv"
        Me.LblDimDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblDimDrv.TabIndex = 16
        Me.LblDimDrv.Text = "Drive dim. HxWxD   [mm]"
        '
        'LblUoverDrv
        '
        Me.LblUoverDrv.AutoSize = True
        Me.LblUoverDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUoverDrv.Location = New System.Drawing.Point(9, 235)
        Me.LblUoverDrv.Name = "LblUoverDrv"
        Me.LblUoverDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblUoverDrv.TabIndex = 17
        Me.LblUoverDrv.Text = "Overvoltage       [Vdc]"
        '
        'LblMainsDrv
        '
        Me.LblMainsDrv.AutoSize = True
        Me.LblMainsDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMainsDrv.ForeColor = System.Drawing.Color.Orange
        Me.LblMainsDrv.Location = New System.Drawing.Point(9, 107)
        Me.LblMainsDrv.Name = "LblMainsDrv"
        Me.LblMainsDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblMainsDrv.TabIndex = 25
        Me.LblMainsDrv.Text = "Mains informations     "
        '
        'LblBrThDrv
        '
        Me.LblBrThDrv.AutoSize = True
        Me.LblBrThDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBrThDrv.Location = New System.Drawing.Point(9, 219)
        Me.LblBrThDrv.Name = "LblBrThDrv"
        Me.LblBrThDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblBrThDrv.TabIndex = 18
        Me.LblBrThDrv.Text = "Brak. threshold   [Vdc]"
        '
        'LblInomDrv
        '
        Me.LblInomDrv.AutoSize = True
        Me.LblInomDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInomDrv.ForeColor = System.Drawing.Color.Orange
        Me.LblInomDrv.Location = New System.Drawing.Point(9, 139)
        Me.LblInomDrv.Name = "LblInomDrv"
        Me.LblInomDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblInomDrv.TabIndex = 24
        Me.LblInomDrv.Text = "Nominal current  [Arms]"
        '
        'LblCapaDrv
        '
        Me.LblCapaDrv.AutoSize = True
        Me.LblCapaDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCapaDrv.ForeColor = System.Drawing.Color.SkyBlue
        Me.LblCapaDrv.Location = New System.Drawing.Point(9, 187)
        Me.LblCapaDrv.Name = "LblCapaDrv"
        Me.LblCapaDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblCapaDrv.TabIndex = 20
        Me.LblCapaDrv.Text = "Supply capacitors  [µF]"
        '
        'LblIbandDrv
        '
        Me.LblIbandDrv.AutoSize = True
        Me.LblIbandDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIbandDrv.ForeColor = System.Drawing.Color.PaleGreen
        Me.LblIbandDrv.Location = New System.Drawing.Point(9, 171)
        Me.LblIbandDrv.Name = "LblIbandDrv"
        Me.LblIbandDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblIbandDrv.TabIndex = 21
        Me.LblIbandDrv.Text = "I reg. bandwidth   [Hz]"
        '
        'LblImaxDrv
        '
        Me.LblImaxDrv.AutoSize = True
        Me.LblImaxDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImaxDrv.ForeColor = System.Drawing.Color.Orange
        Me.LblImaxDrv.Location = New System.Drawing.Point(9, 155)
        Me.LblImaxDrv.Name = "LblImaxDrv"
        Me.LblImaxDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblImaxDrv.TabIndex = 22
        Me.LblImaxDrv.Text = "Maximal current  [Arms]"
        '
        'LblAcDrv
        '
        Me.LblAcDrv.AutoSize = True
        Me.LblAcDrv.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAcDrv.ForeColor = System.Drawing.Color.Orange
        Me.LblAcDrv.Location = New System.Drawing.Point(9, 123)
        Me.LblAcDrv.Name = "LblAcDrv"
        Me.LblAcDrv.Size = New System.Drawing.Size(168, 16)
        Me.LblAcDrv.TabIndex = 23
        Me.LblAcDrv.Text = "Ref. AC mains     [Vac]"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.LblMotSupp)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.LblMecMot)
        Me.TabPage1.Controls.Add(Me.LblEmfMotV)
        Me.TabPage1.Controls.Add(Me.LblVoltMaxSpdMot)
        Me.TabPage1.Controls.Add(Me.LblVoltNomSpdMot)
        Me.TabPage1.Controls.Add(Me.LblIdxMot2)
        Me.TabPage1.Controls.Add(Me.LblIdxMot1)
        Me.TabPage1.Controls.Add(Me.BtnMotInvert)
        Me.TabPage1.Controls.Add(Me.BtnMotCsv)
        Me.TabPage1.Controls.Add(Me.LblTeMot)
        Me.TabPage1.Controls.Add(Me.RtfMotPerCent)
        Me.TabPage1.Controls.Add(Me.RtfMot2)
        Me.TabPage1.Controls.Add(Me.RtfMot1)
        Me.TabPage1.Controls.Add(Me.LblLmot)
        Me.TabPage1.Controls.Add(Me.BtnMotClear1)
        Me.TabPage1.Controls.Add(Me.BtnMotClip1)
        Me.TabPage1.Controls.Add(Me.LblRmot)
        Me.TabPage1.Controls.Add(Me.LblMot2)
        Me.TabPage1.Controls.Add(Me.LblPoleMot)
        Me.TabPage1.Controls.Add(Me.LblImaxMot)
        Me.TabPage1.Controls.Add(Me.CmbMotXML2)
        Me.TabPage1.Controls.Add(Me.LblInomMot)
        Me.TabPage1.Controls.Add(Me.LblMot1)
        Me.TabPage1.Controls.Add(Me.LblIstallMot)
        Me.TabPage1.Controls.Add(Me.LblMmaxMot)
        Me.TabPage1.Controls.Add(Me.CmbMotXML1)
        Me.TabPage1.Controls.Add(Me.LblMnomMot)
        Me.TabPage1.Controls.Add(Me.LblMstallMot)
        Me.TabPage1.Controls.Add(Me.LblMotList)
        Me.TabPage1.Controls.Add(Me.LblKtMot)
        Me.TabPage1.Controls.Add(Me.LblTypeMot)
        Me.TabPage1.Controls.Add(Me.LblEmfMot)
        Me.TabPage1.Controls.Add(Me.LblFlangeMot)
        Me.TabPage1.Controls.Add(Me.LblMaxSpdMot)
        Me.TabPage1.Controls.Add(Me.LblLenghtMot)
        Me.TabPage1.Controls.Add(Me.LblNomSpdMot)
        Me.TabPage1.Controls.Add(Me.LblLenghtBrMot)
        Me.TabPage1.Controls.Add(Me.LblNomPowMot)
        Me.TabPage1.Controls.Add(Me.LblJmot)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.Window
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(842, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Motor data viewer"
        '
        'LblMotSupp
        '
        Me.LblMotSupp.AutoSize = True
        Me.LblMotSupp.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotSupp.Location = New System.Drawing.Point(9, 75)
        Me.LblMotSupp.Name = "LblMotSupp"
        Me.LblMotSupp.Size = New System.Drawing.Size(91, 16)
        Me.LblMotSupp.TabIndex = 49
        Me.LblMotSupp.Text = "Manufacturer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "toward rear"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "straight or angled connectors"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Lenght with resolver and"
        '
        'LblMecMot
        '
        Me.LblMecMot.AutoSize = True
        Me.LblMecMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMecMot.ForeColor = System.Drawing.Color.DeepPink
        Me.LblMecMot.Location = New System.Drawing.Point(9, 459)
        Me.LblMecMot.Name = "LblMecMot"
        Me.LblMecMot.Size = New System.Drawing.Size(168, 16)
        Me.LblMecMot.TabIndex = 45
        Me.LblMecMot.Text = "Mechanical t. cst. [ms]"
        '
        'LblEmfMotV
        '
        Me.LblEmfMotV.AutoSize = True
        Me.LblEmfMotV.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmfMotV.ForeColor = System.Drawing.Color.Yellow
        Me.LblEmfMotV.Location = New System.Drawing.Point(9, 267)
        Me.LblEmfMotV.Name = "LblEmfMotV"
        Me.LblEmfMotV.Size = New System.Drawing.Size(168, 16)
        Me.LblEmfMotV.TabIndex = 44
        Me.LblEmfMotV.Text = "EMF cst.    [V/1000rpm]"
        '
        'LblVoltMaxSpdMot
        '
        Me.LblVoltMaxSpdMot.AutoSize = True
        Me.LblVoltMaxSpdMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltMaxSpdMot.ForeColor = System.Drawing.Color.Yellow
        Me.LblVoltMaxSpdMot.Location = New System.Drawing.Point(9, 235)
        Me.LblVoltMaxSpdMot.Name = "LblVoltMaxSpdMot"
        Me.LblVoltMaxSpdMot.Size = New System.Drawing.Size(168, 16)
        Me.LblVoltMaxSpdMot.TabIndex = 43
        Me.LblVoltMaxSpdMot.Text = "Max speed voltage [VAC]"
        '
        'LblVoltNomSpdMot
        '
        Me.LblVoltNomSpdMot.AutoSize = True
        Me.LblVoltNomSpdMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVoltNomSpdMot.ForeColor = System.Drawing.Color.Yellow
        Me.LblVoltNomSpdMot.Location = New System.Drawing.Point(9, 219)
        Me.LblVoltNomSpdMot.Name = "LblVoltNomSpdMot"
        Me.LblVoltNomSpdMot.Size = New System.Drawing.Size(168, 16)
        Me.LblVoltNomSpdMot.TabIndex = 42
        Me.LblVoltNomSpdMot.Text = "Nom speed voltage [VAC]"
        '
        'LblIdxMot2
        '
        Me.LblIdxMot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdxMot2.Location = New System.Drawing.Point(662, 28)
        Me.LblIdxMot2.Name = "LblIdxMot2"
        Me.LblIdxMot2.Size = New System.Drawing.Size(30, 13)
        Me.LblIdxMot2.TabIndex = 41
        Me.LblIdxMot2.Text = "0"
        Me.LblIdxMot2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblIdxMot1
        '
        Me.LblIdxMot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdxMot1.Location = New System.Drawing.Point(406, 28)
        Me.LblIdxMot1.Name = "LblIdxMot1"
        Me.LblIdxMot1.Size = New System.Drawing.Size(30, 13)
        Me.LblIdxMot1.TabIndex = 40
        Me.LblIdxMot1.Text = "0"
        Me.LblIdxMot1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnMotInvert
        '
        Me.BtnMotInvert.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnMotInvert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotInvert.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMotInvert.Location = New System.Drawing.Point(698, 42)
        Me.BtnMotInvert.Name = "BtnMotInvert"
        Me.BtnMotInvert.Size = New System.Drawing.Size(135, 23)
        Me.BtnMotInvert.TabIndex = 39
        Me.BtnMotInvert.Text = "Invert selection"
        Me.BtnMotInvert.UseVisualStyleBackColor = False
        Me.BtnMotInvert.Visible = False
        '
        'BtnMotCsv
        '
        Me.BtnMotCsv.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnMotCsv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotCsv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMotCsv.Location = New System.Drawing.Point(120, 479)
        Me.BtnMotCsv.Name = "BtnMotCsv"
        Me.BtnMotCsv.Size = New System.Drawing.Size(135, 23)
        Me.BtnMotCsv.TabIndex = 38
        Me.BtnMotCsv.Text = "Export to CSV"
        Me.BtnMotCsv.UseVisualStyleBackColor = False
        '
        'LblTeMot
        '
        Me.LblTeMot.AutoSize = True
        Me.LblTeMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTeMot.ForeColor = System.Drawing.Color.DeepPink
        Me.LblTeMot.Location = New System.Drawing.Point(9, 443)
        Me.LblTeMot.Name = "LblTeMot"
        Me.LblTeMot.Size = New System.Drawing.Size(168, 16)
        Me.LblTeMot.TabIndex = 37
        Me.LblTeMot.Text = "Electric time cst. [ms]"
        '
        'RtfMotPerCent
        '
        Me.RtfMotPerCent.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RtfMotPerCent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfMotPerCent.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfMotPerCent.ForeColor = System.Drawing.SystemColors.Window
        Me.RtfMotPerCent.Location = New System.Drawing.Point(698, 91)
        Me.RtfMotPerCent.Name = "RtfMotPerCent"
        Me.RtfMotPerCent.ReadOnly = True
        Me.RtfMotPerCent.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RtfMotPerCent.Size = New System.Drawing.Size(135, 384)
        Me.RtfMotPerCent.TabIndex = 36
        Me.RtfMotPerCent.Text = ""
        '
        'RtfMot2
        '
        Me.RtfMot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RtfMot2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfMot2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfMot2.ForeColor = System.Drawing.SystemColors.Window
        Me.RtfMot2.Location = New System.Drawing.Point(442, 75)
        Me.RtfMot2.Name = "RtfMot2"
        Me.RtfMot2.ReadOnly = True
        Me.RtfMot2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RtfMot2.Size = New System.Drawing.Size(250, 400)
        Me.RtfMot2.TabIndex = 7
        Me.RtfMot2.Text = ""
        '
        'RtfMot1
        '
        Me.RtfMot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RtfMot1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfMot1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfMot1.ForeColor = System.Drawing.SystemColors.Window
        Me.RtfMot1.Location = New System.Drawing.Point(186, 75)
        Me.RtfMot1.Name = "RtfMot1"
        Me.RtfMot1.ReadOnly = True
        Me.RtfMot1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RtfMot1.Size = New System.Drawing.Size(250, 400)
        Me.RtfMot1.TabIndex = 7
        Me.RtfMot1.Text = ""
        '
        'LblLmot
        '
        Me.LblLmot.AutoSize = True
        Me.LblLmot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLmot.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LblLmot.Location = New System.Drawing.Point(9, 427)
        Me.LblLmot.Name = "LblLmot"
        Me.LblLmot.Size = New System.Drawing.Size(168, 16)
        Me.LblLmot.TabIndex = 32
        Me.LblLmot.Text = "Ph/ph inductance   [mH]"
        '
        'BtnMotClear1
        '
        Me.BtnMotClear1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnMotClear1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotClear1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMotClear1.Location = New System.Drawing.Point(261, 479)
        Me.BtnMotClear1.Name = "BtnMotClear1"
        Me.BtnMotClear1.Size = New System.Drawing.Size(50, 23)
        Me.BtnMotClear1.TabIndex = 4
        Me.BtnMotClear1.Text = "Clear"
        Me.BtnMotClear1.UseVisualStyleBackColor = False
        '
        'BtnMotClip1
        '
        Me.BtnMotClip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnMotClip1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotClip1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMotClip1.Location = New System.Drawing.Point(12, 479)
        Me.BtnMotClip1.Name = "BtnMotClip1"
        Me.BtnMotClip1.Size = New System.Drawing.Size(102, 23)
        Me.BtnMotClip1.TabIndex = 3
        Me.BtnMotClip1.Text = "Copy to clipboard"
        Me.BtnMotClip1.UseVisualStyleBackColor = False
        '
        'LblRmot
        '
        Me.LblRmot.AutoSize = True
        Me.LblRmot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRmot.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LblRmot.Location = New System.Drawing.Point(9, 411)
        Me.LblRmot.Name = "LblRmot"
        Me.LblRmot.Size = New System.Drawing.Size(168, 16)
        Me.LblRmot.TabIndex = 31
        Me.LblRmot.Text = "Ph/ph resistance  [Ohm]"
        '
        'LblMot2
        '
        Me.LblMot2.AutoSize = True
        Me.LblMot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMot2.Location = New System.Drawing.Point(442, 28)
        Me.LblMot2.Name = "LblMot2"
        Me.LblMot2.Size = New System.Drawing.Size(50, 13)
        Me.LblMot2.TabIndex = 12
        Me.LblMot2.Text = "Motor 2"
        '
        'LblPoleMot
        '
        Me.LblPoleMot.AutoSize = True
        Me.LblPoleMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoleMot.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.LblPoleMot.Location = New System.Drawing.Point(9, 395)
        Me.LblPoleMot.Name = "LblPoleMot"
        Me.LblPoleMot.Size = New System.Drawing.Size(168, 16)
        Me.LblPoleMot.TabIndex = 30
        Me.LblPoleMot.Text = "Poles            [pair]"
        '
        'LblImaxMot
        '
        Me.LblImaxMot.AutoSize = True
        Me.LblImaxMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImaxMot.ForeColor = System.Drawing.Color.Orange
        Me.LblImaxMot.Location = New System.Drawing.Point(9, 379)
        Me.LblImaxMot.Name = "LblImaxMot"
        Me.LblImaxMot.Size = New System.Drawing.Size(168, 16)
        Me.LblImaxMot.TabIndex = 29
        Me.LblImaxMot.Text = "Maximal current  [Arms]"
        '
        'CmbMotXML2
        '
        Me.CmbMotXML2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmbMotXML2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMotXML2.Enabled = False
        Me.CmbMotXML2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMotXML2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMotXML2.ForeColor = System.Drawing.SystemColors.Window
        Me.CmbMotXML2.Location = New System.Drawing.Point(442, 44)
        Me.CmbMotXML2.Name = "CmbMotXML2"
        Me.CmbMotXML2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMotXML2.Size = New System.Drawing.Size(250, 21)
        Me.CmbMotXML2.TabIndex = 1
        '
        'LblInomMot
        '
        Me.LblInomMot.AutoSize = True
        Me.LblInomMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInomMot.ForeColor = System.Drawing.Color.Orange
        Me.LblInomMot.Location = New System.Drawing.Point(9, 363)
        Me.LblInomMot.Name = "LblInomMot"
        Me.LblInomMot.Size = New System.Drawing.Size(168, 16)
        Me.LblInomMot.TabIndex = 28
        Me.LblInomMot.Text = "Nominal current  [Arms]"
        '
        'LblMot1
        '
        Me.LblMot1.AutoSize = True
        Me.LblMot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMot1.Location = New System.Drawing.Point(187, 28)
        Me.LblMot1.Name = "LblMot1"
        Me.LblMot1.Size = New System.Drawing.Size(50, 13)
        Me.LblMot1.TabIndex = 11
        Me.LblMot1.Text = "Motor 1"
        '
        'LblIstallMot
        '
        Me.LblIstallMot.AutoSize = True
        Me.LblIstallMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIstallMot.ForeColor = System.Drawing.Color.Orange
        Me.LblIstallMot.Location = New System.Drawing.Point(9, 347)
        Me.LblIstallMot.Name = "LblIstallMot"
        Me.LblIstallMot.Size = New System.Drawing.Size(168, 16)
        Me.LblIstallMot.TabIndex = 27
        Me.LblIstallMot.Text = "Stall current    [Arms]"
        '
        'LblMmaxMot
        '
        Me.LblMmaxMot.AutoSize = True
        Me.LblMmaxMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMmaxMot.ForeColor = System.Drawing.Color.PaleGreen
        Me.LblMmaxMot.Location = New System.Drawing.Point(9, 331)
        Me.LblMmaxMot.Name = "LblMmaxMot"
        Me.LblMmaxMot.Size = New System.Drawing.Size(168, 16)
        Me.LblMmaxMot.TabIndex = 26
        Me.LblMmaxMot.Text = "Maximal torque     [Nm]"
        '
        'CmbMotXML1
        '
        Me.CmbMotXML1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmbMotXML1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMotXML1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbMotXML1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMotXML1.ForeColor = System.Drawing.SystemColors.Window
        Me.CmbMotXML1.Location = New System.Drawing.Point(186, 44)
        Me.CmbMotXML1.Name = "CmbMotXML1"
        Me.CmbMotXML1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMotXML1.Size = New System.Drawing.Size(250, 21)
        Me.CmbMotXML1.TabIndex = 0
        '
        'LblMnomMot
        '
        Me.LblMnomMot.AutoSize = True
        Me.LblMnomMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMnomMot.ForeColor = System.Drawing.Color.PaleGreen
        Me.LblMnomMot.Location = New System.Drawing.Point(9, 315)
        Me.LblMnomMot.Name = "LblMnomMot"
        Me.LblMnomMot.Size = New System.Drawing.Size(168, 16)
        Me.LblMnomMot.TabIndex = 25
        Me.LblMnomMot.Text = "Nominal torque     [Nm]"
        '
        'LblMstallMot
        '
        Me.LblMstallMot.AutoSize = True
        Me.LblMstallMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMstallMot.ForeColor = System.Drawing.Color.PaleGreen
        Me.LblMstallMot.Location = New System.Drawing.Point(9, 299)
        Me.LblMstallMot.Name = "LblMstallMot"
        Me.LblMstallMot.Size = New System.Drawing.Size(168, 16)
        Me.LblMstallMot.TabIndex = 24
        Me.LblMstallMot.Text = "Stall torque       [Nm]"
        '
        'LblMotList
        '
        Me.LblMotList.AutoSize = True
        Me.LblMotList.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblMotList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotList.Location = New System.Drawing.Point(9, 3)
        Me.LblMotList.Name = "LblMotList"
        Me.LblMotList.Size = New System.Drawing.Size(93, 13)
        Me.LblMotList.TabIndex = 9
        Me.LblMotList.Text = "XML motors list"
        '
        'LblKtMot
        '
        Me.LblKtMot.AutoSize = True
        Me.LblKtMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblKtMot.ForeColor = System.Drawing.Color.PaleGreen
        Me.LblKtMot.Location = New System.Drawing.Point(9, 283)
        Me.LblKtMot.Name = "LblKtMot"
        Me.LblKtMot.Size = New System.Drawing.Size(168, 16)
        Me.LblKtMot.TabIndex = 23
        Me.LblKtMot.Text = "Torque cst.      [Nm/A]"
        '
        'LblTypeMot
        '
        Me.LblTypeMot.AutoSize = True
        Me.LblTypeMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTypeMot.Location = New System.Drawing.Point(9, 91)
        Me.LblTypeMot.Name = "LblTypeMot"
        Me.LblTypeMot.Size = New System.Drawing.Size(77, 16)
        Me.LblTypeMot.TabIndex = 14
        Me.LblTypeMot.Text = "Motor type"
        '
        'LblEmfMot
        '
        Me.LblEmfMot.AutoSize = True
        Me.LblEmfMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEmfMot.ForeColor = System.Drawing.Color.Yellow
        Me.LblEmfMot.Location = New System.Drawing.Point(9, 251)
        Me.LblEmfMot.Name = "LblEmfMot"
        Me.LblEmfMot.Size = New System.Drawing.Size(168, 16)
        Me.LblEmfMot.TabIndex = 22
        Me.LblEmfMot.Text = "EMF cst.      [V/rad/s]"
        '
        'LblFlangeMot
        '
        Me.LblFlangeMot.AutoSize = True
        Me.LblFlangeMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFlangeMot.ForeColor = System.Drawing.Color.Salmon
        Me.LblFlangeMot.Location = New System.Drawing.Point(9, 107)
        Me.LblFlangeMot.Name = "LblFlangeMot"
        Me.LblFlangeMot.Size = New System.Drawing.Size(168, 16)
        Me.LblFlangeMot.TabIndex = 15
        Me.LblFlangeMot.Text = "Front flange       [mm]"
        '
        'LblMaxSpdMot
        '
        Me.LblMaxSpdMot.AutoSize = True
        Me.LblMaxSpdMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMaxSpdMot.ForeColor = System.Drawing.Color.SkyBlue
        Me.LblMaxSpdMot.Location = New System.Drawing.Point(9, 203)
        Me.LblMaxSpdMot.Name = "LblMaxSpdMot"
        Me.LblMaxSpdMot.Size = New System.Drawing.Size(168, 16)
        Me.LblMaxSpdMot.TabIndex = 21
        Me.LblMaxSpdMot.Text = "Maximal speed     [rpm]"
        '
        'LblLenghtMot
        '
        Me.LblLenghtMot.AutoSize = True
        Me.LblLenghtMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLenghtMot.ForeColor = System.Drawing.Color.Salmon
        Me.LblLenghtMot.Location = New System.Drawing.Point(9, 123)
        Me.LblLenghtMot.Name = "LblLenghtMot"
        Me.LblLenghtMot.Size = New System.Drawing.Size(168, 16)
        Me.LblLenghtMot.TabIndex = 16
        Me.LblLenghtMot.Text = "Lenght             [mm]"
        '
        'LblNomSpdMot
        '
        Me.LblNomSpdMot.AutoSize = True
        Me.LblNomSpdMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomSpdMot.ForeColor = System.Drawing.Color.SkyBlue
        Me.LblNomSpdMot.Location = New System.Drawing.Point(9, 187)
        Me.LblNomSpdMot.Name = "LblNomSpdMot"
        Me.LblNomSpdMot.Size = New System.Drawing.Size(168, 16)
        Me.LblNomSpdMot.TabIndex = 20
        Me.LblNomSpdMot.Text = "Nominal speed     [rpm]"
        '
        'LblLenghtBrMot
        '
        Me.LblLenghtBrMot.AutoSize = True
        Me.LblLenghtBrMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLenghtBrMot.ForeColor = System.Drawing.Color.Salmon
        Me.LblLenghtBrMot.Location = New System.Drawing.Point(9, 139)
        Me.LblLenghtBrMot.Name = "LblLenghtBrMot"
        Me.LblLenghtBrMot.Size = New System.Drawing.Size(168, 16)
        Me.LblLenghtBrMot.TabIndex = 17
        Me.LblLenghtBrMot.Text = "Lenght with brake  [mm]"
        '
        'LblNomPowMot
        '
        Me.LblNomPowMot.AutoSize = True
        Me.LblNomPowMot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomPowMot.ForeColor = System.Drawing.Color.SkyBlue
        Me.LblNomPowMot.Location = New System.Drawing.Point(9, 171)
        Me.LblNomPowMot.Name = "LblNomPowMot"
        Me.LblNomPowMot.Size = New System.Drawing.Size(168, 16)
        Me.LblNomPowMot.TabIndex = 19
        Me.LblNomPowMot.Text = "Nominal power      [kW]"
        '
        'LblJmot
        '
        Me.LblJmot.AutoSize = True
        Me.LblJmot.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblJmot.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblJmot.ForeColor = System.Drawing.Color.Salmon
        Me.LblJmot.Location = New System.Drawing.Point(9, 155)
        Me.LblJmot.Name = "LblJmot"
        Me.LblJmot.Size = New System.Drawing.Size(168, 16)
        Me.LblJmot.TabIndex = 18
        Me.LblJmot.Text = "Rotor inertia   [kgcm2]"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(4, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(850, 534)
        Me.TabControl1.TabIndex = 0
        '
        'LblDrvSupp
        '
        Me.LblDrvSupp.AutoSize = True
        Me.LblDrvSupp.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDrvSupp.Location = New System.Drawing.Point(9, 75)
        Me.LblDrvSupp.Name = "LblDrvSupp"
        Me.LblDrvSupp.Size = New System.Drawing.Size(91, 16)
        Me.LblDrvSupp.TabIndex = 47
        Me.LblDrvSupp.Text = "Manufacturer"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 570)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NORTHWIND Sizing Tools Suite 1.0 - ToolsKit"
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictBoxLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictBoxLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
