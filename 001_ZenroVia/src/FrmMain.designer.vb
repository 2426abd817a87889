Partial Class FrmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Trapezoid = New System.Windows.Forms.RadioButton()
        Me.Scubic = New System.Windows.Forms.RadioButton()
        Me.Ssinus = New System.Windows.Forms.RadioButton()
        Me.TextTypRed = New System.Windows.Forms.TextBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.CmdTraj = New System.Windows.Forms.Button()
        Me.CmdScrew = New System.Windows.Forms.Button()
        Me.CmdRay = New System.Windows.Forms.Button()
        Me.CmdCyl = New System.Windows.Forms.Button()
        Me.CmdFix = New System.Windows.Forms.Button()
        Me.CmdMotVar = New System.Windows.Forms.Button()
        Me.TextAccTorque = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextLoadTorque = New System.Windows.Forms.TextBox()
        Me.TextDecTorque = New System.Windows.Forms.TextBox()
        Me.TextTotTorque = New System.Windows.Forms.TextBox()
        Me.TextAccTorqueMax = New System.Windows.Forms.TextBox()
        Me.TextDecTorqueMax = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LblAcc = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LblDec = New System.Windows.Forms.Label()
        Me.LblMean = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextWaitTime = New System.Windows.Forms.TextBox()
        Me.TextDecTime = New System.Windows.Forms.TextBox()
        Me.TextConstTime = New System.Windows.Forms.TextBox()
        Me.TextAccTime = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextSpeed = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextTotTime = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextProjet = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.FrameCycle = New System.Windows.Forms.GroupBox()
        Me.LblLoadTorque = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextLoadTorqueAfterGear = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextJdirm = New System.Windows.Forms.TextBox()
        Me.MnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOpenStructure = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInitialize = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.MnuHelpSearchForHelpOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextResultRedm = New System.Windows.Forms.TextBox()
        Me.TextJRedm = New System.Windows.Forms.TextBox()
        Me.FrameInertiaRatio = New System.Windows.Forms.GroupBox()
        Me.TextAddJMotm = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextJMotm = New System.Windows.Forms.TextBox()
        Me.Texttot3m = New System.Windows.Forms.TextBox()
        Me.TextJtotalem = New System.Windows.Forms.TextBox()
        Me.TextRatioFinal = New System.Windows.Forms.TextBox()
        Me.TextEff = New System.Windows.Forms.TextBox()
        Me.TextRatio = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FrameGear = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextResultatm = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.FrameOp = New System.Windows.Forms.GroupBox()
        Me.FrameComponents = New System.Windows.Forms.GroupBox()
        Me.FrameCycle.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.FrameInertiaRatio.SuspendLayout()
        Me.FrameGear.SuspendLayout()
        Me.FrameOp.SuspendLayout()
        Me.FrameComponents.SuspendLayout()
        Me.SuspendLayout()
        '
        'Trapezoid
        '
        Me.Trapezoid.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Trapezoid.Cursor = System.Windows.Forms.Cursors.Default
        Me.Trapezoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trapezoid.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Trapezoid.Location = New System.Drawing.Point(235, 32)
        Me.Trapezoid.Name = "Trapezoid"
        Me.Trapezoid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Trapezoid.Size = New System.Drawing.Size(81, 33)
        Me.Trapezoid.TabIndex = 3
        Me.Trapezoid.TabStop = True
        Me.Trapezoid.Text = "Trapezoid profile"
        Me.ToolTip1.SetToolTip(Me.Trapezoid, "Accélération linéaire")
        Me.Trapezoid.UseVisualStyleBackColor = False
        '
        'Scubic
        '
        Me.Scubic.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Scubic.Cursor = System.Windows.Forms.Cursors.Default
        Me.Scubic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Scubic.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Scubic.Location = New System.Drawing.Point(235, 68)
        Me.Scubic.Name = "Scubic"
        Me.Scubic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Scubic.Size = New System.Drawing.Size(81, 33)
        Me.Scubic.TabIndex = 4
        Me.Scubic.TabStop = True
        Me.Scubic.Text = "S cubic profile"
        Me.ToolTip1.SetToolTip(Me.Scubic, "Accélération en S fonction cubique")
        Me.Scubic.UseVisualStyleBackColor = False
        '
        'Ssinus
        '
        Me.Ssinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Ssinus.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ssinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ssinus.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Ssinus.Location = New System.Drawing.Point(235, 104)
        Me.Ssinus.Name = "Ssinus"
        Me.Ssinus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ssinus.Size = New System.Drawing.Size(81, 33)
        Me.Ssinus.TabIndex = 5
        Me.Ssinus.TabStop = True
        Me.Ssinus.Text = "S sinus profile"
        Me.ToolTip1.SetToolTip(Me.Ssinus, "Accélération en S fonction sinus")
        Me.Ssinus.UseVisualStyleBackColor = False
        '
        'TextTypRed
        '
        Me.TextTypRed.AcceptsReturn = True
        Me.TextTypRed.BackColor = System.Drawing.SystemColors.Window
        Me.TextTypRed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTypRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTypRed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTypRed.Location = New System.Drawing.Point(46, 20)
        Me.TextTypRed.MaxLength = 0
        Me.TextTypRed.Name = "TextTypRed"
        Me.TextTypRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTypRed.Size = New System.Drawing.Size(437, 20)
        Me.TextTypRed.TabIndex = 87
        Me.ToolTip1.SetToolTip(Me.TextTypRed, "Saisie du type de réducteur")
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.List1.HorizontalScrollbar = True
        Me.List1.Location = New System.Drawing.Point(7, 87)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(484, 80)
        Me.List1.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.List1, "Doublecliquer sur un élément pour l'effacer")
        '
        'CmdTraj
        '
        Me.CmdTraj.BackColor = System.Drawing.SystemColors.Control
        Me.CmdTraj.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdTraj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdTraj.Image = CType(resources.GetObject("CmdTraj.Image"), System.Drawing.Image)
        Me.CmdTraj.Location = New System.Drawing.Point(7, 19)
        Me.CmdTraj.Name = "CmdTraj"
        Me.CmdTraj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdTraj.Size = New System.Drawing.Size(70, 62)
        Me.CmdTraj.TabIndex = 130
        Me.CmdTraj.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdTraj, "Evaluation de la trajectoire")
        Me.CmdTraj.UseVisualStyleBackColor = False
        '
        'CmdScrew
        '
        Me.CmdScrew.BackColor = System.Drawing.SystemColors.Control
        Me.CmdScrew.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdScrew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdScrew.Image = CType(resources.GetObject("CmdScrew.Image"), System.Drawing.Image)
        Me.CmdScrew.Location = New System.Drawing.Point(83, 19)
        Me.CmdScrew.Name = "CmdScrew"
        Me.CmdScrew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdScrew.Size = New System.Drawing.Size(70, 62)
        Me.CmdScrew.TabIndex = 131
        Me.CmdScrew.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdScrew, "Entraînement par vis")
        Me.CmdScrew.UseVisualStyleBackColor = False
        '
        'CmdRay
        '
        Me.CmdRay.BackColor = System.Drawing.SystemColors.Control
        Me.CmdRay.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdRay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdRay.Image = CType(resources.GetObject("CmdRay.Image"), System.Drawing.Image)
        Me.CmdRay.Location = New System.Drawing.Point(159, 19)
        Me.CmdRay.Name = "CmdRay"
        Me.CmdRay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdRay.Size = New System.Drawing.Size(70, 62)
        Me.CmdRay.TabIndex = 132
        Me.CmdRay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdRay, "Entraînement par poulies et courroie")
        Me.CmdRay.UseVisualStyleBackColor = False
        '
        'CmdCyl
        '
        Me.CmdCyl.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdCyl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCyl.Image = CType(resources.GetObject("CmdCyl.Image"), System.Drawing.Image)
        Me.CmdCyl.Location = New System.Drawing.Point(235, 19)
        Me.CmdCyl.Name = "CmdCyl"
        Me.CmdCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdCyl.Size = New System.Drawing.Size(70, 62)
        Me.CmdCyl.TabIndex = 133
        Me.CmdCyl.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdCyl, "Inertie des cylindres pleins et creux")
        Me.CmdCyl.UseVisualStyleBackColor = False
        '
        'CmdFix
        '
        Me.CmdFix.BackColor = System.Drawing.SystemColors.Control
        Me.CmdFix.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdFix.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdFix.Image = CType(resources.GetObject("CmdFix.Image"), System.Drawing.Image)
        Me.CmdFix.Location = New System.Drawing.Point(311, 19)
        Me.CmdFix.Name = "CmdFix"
        Me.CmdFix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdFix.Size = New System.Drawing.Size(70, 62)
        Me.CmdFix.TabIndex = 134
        Me.CmdFix.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdFix, "Introduction d'inerties fixes")
        Me.CmdFix.UseVisualStyleBackColor = False
        '
        'CmdMotVar
        '
        Me.CmdMotVar.BackColor = System.Drawing.SystemColors.Control
        Me.CmdMotVar.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdMotVar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdMotVar.Image = CType(resources.GetObject("CmdMotVar.Image"), System.Drawing.Image)
        Me.CmdMotVar.Location = New System.Drawing.Point(387, 19)
        Me.CmdMotVar.Name = "CmdMotVar"
        Me.CmdMotVar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdMotVar.Size = New System.Drawing.Size(104, 62)
        Me.CmdMotVar.TabIndex = 136
        Me.CmdMotVar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdMotVar, "Saisie du moteur et du variateur, calculs paramètres électriques")
        Me.CmdMotVar.UseVisualStyleBackColor = False
        '
        'TextAccTorque
        '
        Me.TextAccTorque.AcceptsReturn = True
        Me.TextAccTorque.BackColor = System.Drawing.SystemColors.Info
        Me.TextAccTorque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextAccTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAccTorque.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextAccTorque.Location = New System.Drawing.Point(101, 220)
        Me.TextAccTorque.MaxLength = 0
        Me.TextAccTorque.Name = "TextAccTorque"
        Me.TextAccTorque.ReadOnly = True
        Me.TextAccTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextAccTorque.Size = New System.Drawing.Size(75, 20)
        Me.TextAccTorque.TabIndex = 27
        Me.TextAccTorque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(8, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Torque on the motor shaft"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Location = New System.Drawing.Point(100, 155)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(184, 13)
        Me.Label47.TabIndex = 141
        Me.Label47.Text = "Before gearbox              After gearbox"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label52.Location = New System.Drawing.Point(182, 171)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(23, 13)
        Me.Label52.TabIndex = 139
        Me.Label52.Text = "Nm"
        '
        'TextLoadTorque
        '
        Me.TextLoadTorque.AcceptsReturn = True
        Me.TextLoadTorque.BackColor = System.Drawing.SystemColors.Window
        Me.TextLoadTorque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextLoadTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLoadTorque.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextLoadTorque.Location = New System.Drawing.Point(101, 169)
        Me.TextLoadTorque.MaxLength = 0
        Me.TextLoadTorque.Name = "TextLoadTorque"
        Me.TextLoadTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLoadTorque.Size = New System.Drawing.Size(75, 20)
        Me.TextLoadTorque.TabIndex = 140
        Me.TextLoadTorque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextDecTorque
        '
        Me.TextDecTorque.AcceptsReturn = True
        Me.TextDecTorque.BackColor = System.Drawing.SystemColors.Info
        Me.TextDecTorque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDecTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecTorque.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDecTorque.Location = New System.Drawing.Point(101, 240)
        Me.TextDecTorque.MaxLength = 0
        Me.TextDecTorque.Name = "TextDecTorque"
        Me.TextDecTorque.ReadOnly = True
        Me.TextDecTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDecTorque.Size = New System.Drawing.Size(75, 20)
        Me.TextDecTorque.TabIndex = 26
        Me.TextDecTorque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTotTorque
        '
        Me.TextTotTorque.AcceptsReturn = True
        Me.TextTotTorque.BackColor = System.Drawing.SystemColors.Info
        Me.TextTotTorque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTotTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTotTorque.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTotTorque.Location = New System.Drawing.Point(212, 260)
        Me.TextTotTorque.MaxLength = 0
        Me.TextTotTorque.Name = "TextTotTorque"
        Me.TextTotTorque.ReadOnly = True
        Me.TextTotTorque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTotTorque.Size = New System.Drawing.Size(75, 20)
        Me.TextTotTorque.TabIndex = 25
        Me.TextTotTorque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAccTorqueMax
        '
        Me.TextAccTorqueMax.AcceptsReturn = True
        Me.TextAccTorqueMax.BackColor = System.Drawing.SystemColors.Info
        Me.TextAccTorqueMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextAccTorqueMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAccTorqueMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextAccTorqueMax.Location = New System.Drawing.Point(212, 220)
        Me.TextAccTorqueMax.MaxLength = 0
        Me.TextAccTorqueMax.Name = "TextAccTorqueMax"
        Me.TextAccTorqueMax.ReadOnly = True
        Me.TextAccTorqueMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextAccTorqueMax.Size = New System.Drawing.Size(75, 20)
        Me.TextAccTorqueMax.TabIndex = 24
        Me.TextAccTorqueMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextDecTorqueMax
        '
        Me.TextDecTorqueMax.AcceptsReturn = True
        Me.TextDecTorqueMax.BackColor = System.Drawing.SystemColors.Info
        Me.TextDecTorqueMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDecTorqueMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecTorqueMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDecTorqueMax.Location = New System.Drawing.Point(212, 240)
        Me.TextDecTorqueMax.MaxLength = 0
        Me.TextDecTorqueMax.Name = "TextDecTorqueMax"
        Me.TextDecTorqueMax.ReadOnly = True
        Me.TextDecTorqueMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDecTorqueMax.Size = New System.Drawing.Size(75, 20)
        Me.TextDecTorqueMax.TabIndex = 23
        Me.TextDecTorqueMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label57.Location = New System.Drawing.Point(186, 242)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(20, 13)
        Me.Label57.TabIndex = 54
        Me.Label57.Text = "Pk"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label56.Location = New System.Drawing.Point(186, 222)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(20, 13)
        Me.Label56.TabIndex = 53
        Me.Label56.Text = "Pk"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Location = New System.Drawing.Point(293, 242)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 35
        Me.Label48.Text = "Nm"
        '
        'LblAcc
        '
        Me.LblAcc.AutoSize = True
        Me.LblAcc.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblAcc.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAcc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAcc.Location = New System.Drawing.Point(8, 222)
        Me.LblAcc.Name = "LblAcc"
        Me.LblAcc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAcc.Size = New System.Drawing.Size(66, 13)
        Me.LblAcc.TabIndex = 34
        Me.LblAcc.Text = "Acceleration"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label50.Location = New System.Drawing.Point(293, 222)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(23, 13)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "Nm"
        '
        'LblDec
        '
        Me.LblDec.AutoSize = True
        Me.LblDec.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDec.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDec.Location = New System.Drawing.Point(8, 242)
        Me.LblDec.Name = "LblDec"
        Me.LblDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDec.Size = New System.Drawing.Size(67, 13)
        Me.LblDec.TabIndex = 32
        Me.LblDec.Text = "Deceleration"
        '
        'LblMean
        '
        Me.LblMean.AutoSize = True
        Me.LblMean.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblMean.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblMean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMean.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMean.Location = New System.Drawing.Point(96, 262)
        Me.LblMean.Name = "LblMean"
        Me.LblMean.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblMean.Size = New System.Drawing.Size(109, 13)
        Me.LblMean.TabIndex = 30
        Me.LblMean.Text = "Average motor torque"
        Me.LblMean.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label54.Location = New System.Drawing.Point(293, 262)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(23, 13)
        Me.Label54.TabIndex = 29
        Me.Label54.Text = "Nm"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label60.Location = New System.Drawing.Point(191, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(43, 13)
        Me.Label60.TabIndex = 41
        Me.Label60.Text = "kg * m2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label24.Location = New System.Drawing.Point(273, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Motor inertia"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Location = New System.Drawing.Point(439, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 47
        Me.Label28.Text = "kg * m2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(28, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Total inertia"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(191, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "kg * m2"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Location = New System.Drawing.Point(14, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(76, 13)
        Me.Label58.TabIndex = 43
        Me.Label58.Text = "Direct to motor"
        '
        'TextWaitTime
        '
        Me.TextWaitTime.AcceptsReturn = True
        Me.TextWaitTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextWaitTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextWaitTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWaitTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextWaitTime.Location = New System.Drawing.Point(101, 104)
        Me.TextWaitTime.MaxLength = 0
        Me.TextWaitTime.Name = "TextWaitTime"
        Me.TextWaitTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextWaitTime.Size = New System.Drawing.Size(75, 20)
        Me.TextWaitTime.TabIndex = 77
        Me.TextWaitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextDecTime
        '
        Me.TextDecTime.AcceptsReturn = True
        Me.TextDecTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextDecTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDecTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDecTime.Location = New System.Drawing.Point(101, 84)
        Me.TextDecTime.MaxLength = 0
        Me.TextDecTime.Name = "TextDecTime"
        Me.TextDecTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDecTime.Size = New System.Drawing.Size(75, 20)
        Me.TextDecTime.TabIndex = 76
        Me.TextDecTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextConstTime
        '
        Me.TextConstTime.AcceptsReturn = True
        Me.TextConstTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextConstTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextConstTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextConstTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextConstTime.Location = New System.Drawing.Point(101, 64)
        Me.TextConstTime.MaxLength = 0
        Me.TextConstTime.Name = "TextConstTime"
        Me.TextConstTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextConstTime.Size = New System.Drawing.Size(75, 20)
        Me.TextConstTime.TabIndex = 75
        Me.TextConstTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAccTime
        '
        Me.TextAccTime.AcceptsReturn = True
        Me.TextAccTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextAccTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextAccTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAccTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextAccTime.Location = New System.Drawing.Point(101, 44)
        Me.TextAccTime.MaxLength = 0
        Me.TextAccTime.Name = "TextAccTime"
        Me.TextAccTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextAccTime.Size = New System.Drawing.Size(75, 20)
        Me.TextAccTime.TabIndex = 74
        Me.TextAccTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Location = New System.Drawing.Point(120, 83)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(217, 13)
        Me.Label29.TabIndex = 129
        Me.Label29.Text = "Load inertia / motor rotor inertia ratio"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.SystemColors.Window
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(53, 70)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(263, 20)
        Me.Label75.TabIndex = 123
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextSpeed
        '
        Me.TextSpeed.AcceptsReturn = True
        Me.TextSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.TextSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSpeed.Location = New System.Drawing.Point(101, 24)
        Me.TextSpeed.MaxLength = 0
        Me.TextSpeed.Name = "TextSpeed"
        Me.TextSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSpeed.Size = New System.Drawing.Size(75, 20)
        Me.TextSpeed.TabIndex = 73
        Me.TextSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label74.Location = New System.Drawing.Point(10, 74)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(37, 13)
        Me.Label74.TabIndex = 122
        Me.Label74.Text = "Drive"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(12, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 115
        Me.Label15.Text = "Project title"
        '
        'TextTotTime
        '
        Me.TextTotTime.AcceptsReturn = True
        Me.TextTotTime.BackColor = System.Drawing.SystemColors.Info
        Me.TextTotTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTotTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTotTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTotTime.Location = New System.Drawing.Point(101, 124)
        Me.TextTotTime.MaxLength = 0
        Me.TextTotTime.Name = "TextTotTime"
        Me.TextTotTime.ReadOnly = True
        Me.TextTotTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTotTime.Size = New System.Drawing.Size(75, 20)
        Me.TextTotTime.TabIndex = 9
        Me.TextTotTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label69.Location = New System.Drawing.Point(8, 34)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(39, 13)
        Me.Label69.TabIndex = 120
        Me.Label69.Text = "Motor"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Location = New System.Drawing.Point(8, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(66, 13)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "Motor speed"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label36.Location = New System.Drawing.Point(182, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(24, 13)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "rpm"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Window
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Red
        Me.Label73.Location = New System.Drawing.Point(53, 30)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(263, 20)
        Me.Label73.TabIndex = 121
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Location = New System.Drawing.Point(182, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(12, 13)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "s"
        '
        'TextProjet
        '
        Me.TextProjet.AcceptsReturn = True
        Me.TextProjet.BackColor = System.Drawing.SystemColors.Window
        Me.TextProjet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProjet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextProjet.Location = New System.Drawing.Point(91, 27)
        Me.TextProjet.MaxLength = 0
        Me.TextProjet.Name = "TextProjet"
        Me.TextProjet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProjet.Size = New System.Drawing.Size(745, 20)
        Me.TextProjet.TabIndex = 111
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label37.Location = New System.Drawing.Point(8, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(66, 13)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Acceleration"
        '
        'FrameCycle
        '
        Me.FrameCycle.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FrameCycle.Controls.Add(Me.LblLoadTorque)
        Me.FrameCycle.Controls.Add(Me.Label10)
        Me.FrameCycle.Controls.Add(Me.TextLoadTorqueAfterGear)
        Me.FrameCycle.Controls.Add(Me.LblMean)
        Me.FrameCycle.Controls.Add(Me.Label57)
        Me.FrameCycle.Controls.Add(Me.TextTotTorque)
        Me.FrameCycle.Controls.Add(Me.Label56)
        Me.FrameCycle.Controls.Add(Me.TextDecTorque)
        Me.FrameCycle.Controls.Add(Me.Label48)
        Me.FrameCycle.Controls.Add(Me.Label54)
        Me.FrameCycle.Controls.Add(Me.TextDecTorqueMax)
        Me.FrameCycle.Controls.Add(Me.Label50)
        Me.FrameCycle.Controls.Add(Me.TextAccTorqueMax)
        Me.FrameCycle.Controls.Add(Me.Label1)
        Me.FrameCycle.Controls.Add(Me.TextWaitTime)
        Me.FrameCycle.Controls.Add(Me.TextAccTorque)
        Me.FrameCycle.Controls.Add(Me.Label47)
        Me.FrameCycle.Controls.Add(Me.TextDecTime)
        Me.FrameCycle.Controls.Add(Me.LblAcc)
        Me.FrameCycle.Controls.Add(Me.LblDec)
        Me.FrameCycle.Controls.Add(Me.Label52)
        Me.FrameCycle.Controls.Add(Me.TextConstTime)
        Me.FrameCycle.Controls.Add(Me.TextLoadTorque)
        Me.FrameCycle.Controls.Add(Me.TextAccTime)
        Me.FrameCycle.Controls.Add(Me.TextSpeed)
        Me.FrameCycle.Controls.Add(Me.TextTotTime)
        Me.FrameCycle.Controls.Add(Me.Trapezoid)
        Me.FrameCycle.Controls.Add(Me.Scubic)
        Me.FrameCycle.Controls.Add(Me.Ssinus)
        Me.FrameCycle.Controls.Add(Me.Label35)
        Me.FrameCycle.Controls.Add(Me.Label36)
        Me.FrameCycle.Controls.Add(Me.Label37)
        Me.FrameCycle.Controls.Add(Me.Label38)
        Me.FrameCycle.Controls.Add(Me.Label39)
        Me.FrameCycle.Controls.Add(Me.Label40)
        Me.FrameCycle.Controls.Add(Me.Label41)
        Me.FrameCycle.Controls.Add(Me.Label42)
        Me.FrameCycle.Controls.Add(Me.Label43)
        Me.FrameCycle.Controls.Add(Me.Label44)
        Me.FrameCycle.Controls.Add(Me.Label45)
        Me.FrameCycle.Controls.Add(Me.Label46)
        Me.FrameCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCycle.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FrameCycle.Location = New System.Drawing.Point(511, 53)
        Me.FrameCycle.Name = "FrameCycle"
        Me.FrameCycle.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCycle.Size = New System.Drawing.Size(325, 286)
        Me.FrameCycle.TabIndex = 116
        Me.FrameCycle.TabStop = False
        Me.FrameCycle.Text = "2 - Cycle, motion profile and torque"
        '
        'LblLoadTorque
        '
        Me.LblLoadTorque.AutoSize = True
        Me.LblLoadTorque.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LblLoadTorque.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblLoadTorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLoadTorque.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblLoadTorque.Location = New System.Drawing.Point(8, 172)
        Me.LblLoadTorque.Name = "LblLoadTorque"
        Me.LblLoadTorque.Size = New System.Drawing.Size(92, 13)
        Me.LblLoadTorque.TabIndex = 145
        Me.LblLoadTorque.Text = "Load (e.g. friction)"
        Me.LblLoadTorque.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(293, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 144
        Me.Label10.Text = "Nm"
        '
        'TextLoadTorqueAfterGear
        '
        Me.TextLoadTorqueAfterGear.AcceptsReturn = True
        Me.TextLoadTorqueAfterGear.BackColor = System.Drawing.SystemColors.Info
        Me.TextLoadTorqueAfterGear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextLoadTorqueAfterGear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLoadTorqueAfterGear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextLoadTorqueAfterGear.Location = New System.Drawing.Point(212, 169)
        Me.TextLoadTorqueAfterGear.MaxLength = 0
        Me.TextLoadTorqueAfterGear.Name = "TextLoadTorqueAfterGear"
        Me.TextLoadTorqueAfterGear.ReadOnly = True
        Me.TextLoadTorqueAfterGear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLoadTorqueAfterGear.Size = New System.Drawing.Size(75, 20)
        Me.TextLoadTorqueAfterGear.TabIndex = 143
        Me.TextLoadTorqueAfterGear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Location = New System.Drawing.Point(8, 66)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(61, 13)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Speed step"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Location = New System.Drawing.Point(182, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(12, 13)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "s"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Location = New System.Drawing.Point(8, 86)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(67, 13)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Deceleration"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Location = New System.Drawing.Point(182, 86)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(12, 13)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "s"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label43.Location = New System.Drawing.Point(8, 106)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(57, 13)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "Break time"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label44.Location = New System.Drawing.Point(182, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(12, 13)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "s"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label45.Location = New System.Drawing.Point(8, 126)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "Cycle time"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label46.Location = New System.Drawing.Point(182, 126)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(12, 13)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "s"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(439, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(43, 13)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "kg * m2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(285, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Reflected"
        '
        'TextJdirm
        '
        Me.TextJdirm.AcceptsReturn = True
        Me.TextJdirm.BackColor = System.Drawing.SystemColors.Info
        Me.TextJdirm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJdirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJdirm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJdirm.Location = New System.Drawing.Point(96, 20)
        Me.TextJdirm.MaxLength = 0
        Me.TextJdirm.Name = "TextJdirm"
        Me.TextJdirm.ReadOnly = True
        Me.TextJdirm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJdirm.Size = New System.Drawing.Size(89, 20)
        Me.TextJdirm.TabIndex = 38
        Me.TextJdirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MnuOpen
        '
        Me.MnuOpen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOpenStructure, Me.MnuFileOpen})
        Me.MnuOpen.Name = "MnuOpen"
        Me.MnuOpen.Size = New System.Drawing.Size(199, 22)
        Me.MnuOpen.Text = "Open"
        '
        'MnuOpenStructure
        '
        Me.MnuOpenStructure.Name = "MnuOpenStructure"
        Me.MnuOpenStructure.Size = New System.Drawing.Size(111, 22)
        Me.MnuOpenStructure.Text = "Project"
        '
        'MnuFileOpen
        '
        Me.MnuFileOpen.Name = "MnuFileOpen"
        Me.MnuFileOpen.Size = New System.Drawing.Size(111, 22)
        Me.MnuFileOpen.Text = "Report"
        '
        'MnuInitialize
        '
        Me.MnuInitialize.Name = "MnuInitialize"
        Me.MnuInitialize.Size = New System.Drawing.Size(199, 22)
        Me.MnuInitialize.Text = "Clear all"
        '
        'MnuFileSave
        '
        Me.MnuFileSave.Name = "MnuFileSave"
        Me.MnuFileSave.Size = New System.Drawing.Size(199, 22)
        Me.MnuFileSave.Text = "Save the current project"
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOpen, Me.MnuFileSave, Me.MnuInitialize})
        Me.MnuFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Size = New System.Drawing.Size(42, 20)
        Me.MnuFile.Text = "Files"
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuHelpSearchForHelpOn})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(843, 24)
        Me.MainMenu1.TabIndex = 137
        '
        'MnuHelpSearchForHelpOn
        '
        Me.MnuHelpSearchForHelpOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MnuHelpSearchForHelpOn.Name = "MnuHelpSearchForHelpOn"
        Me.MnuHelpSearchForHelpOn.Size = New System.Drawing.Size(44, 20)
        Me.MnuHelpSearchForHelpOn.Text = "Help"
        '
        'TextResultRedm
        '
        Me.TextResultRedm.AcceptsReturn = True
        Me.TextResultRedm.BackColor = System.Drawing.SystemColors.Info
        Me.TextResultRedm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextResultRedm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextResultRedm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextResultRedm.Location = New System.Drawing.Point(343, 84)
        Me.TextResultRedm.MaxLength = 0
        Me.TextResultRedm.Name = "TextResultRedm"
        Me.TextResultRedm.ReadOnly = True
        Me.TextResultRedm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextResultRedm.Size = New System.Drawing.Size(89, 20)
        Me.TextResultRedm.TabIndex = 93
        Me.TextResultRedm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextJRedm
        '
        Me.TextJRedm.AcceptsReturn = True
        Me.TextJRedm.BackColor = System.Drawing.SystemColors.Window
        Me.TextJRedm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJRedm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJRedm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJRedm.Location = New System.Drawing.Point(46, 40)
        Me.TextJRedm.MaxLength = 0
        Me.TextJRedm.Name = "TextJRedm"
        Me.TextJRedm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJRedm.Size = New System.Drawing.Size(63, 20)
        Me.TextJRedm.TabIndex = 97
        Me.TextJRedm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrameInertiaRatio
        '
        Me.FrameInertiaRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FrameInertiaRatio.Controls.Add(Me.TextAddJMotm)
        Me.FrameInertiaRatio.Controls.Add(Me.Label6)
        Me.FrameInertiaRatio.Controls.Add(Me.Label7)
        Me.FrameInertiaRatio.Controls.Add(Me.TextJMotm)
        Me.FrameInertiaRatio.Controls.Add(Me.Label29)
        Me.FrameInertiaRatio.Controls.Add(Me.Texttot3m)
        Me.FrameInertiaRatio.Controls.Add(Me.TextJtotalem)
        Me.FrameInertiaRatio.Controls.Add(Me.TextJdirm)
        Me.FrameInertiaRatio.Controls.Add(Me.Label19)
        Me.FrameInertiaRatio.Controls.Add(Me.Label20)
        Me.FrameInertiaRatio.Controls.Add(Me.Label24)
        Me.FrameInertiaRatio.Controls.Add(Me.Label28)
        Me.FrameInertiaRatio.Controls.Add(Me.Label30)
        Me.FrameInertiaRatio.Controls.Add(Me.Label31)
        Me.FrameInertiaRatio.Controls.Add(Me.Label58)
        Me.FrameInertiaRatio.Controls.Add(Me.Label60)
        Me.FrameInertiaRatio.Controls.Add(Me.TextRatioFinal)
        Me.FrameInertiaRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInertiaRatio.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FrameInertiaRatio.Location = New System.Drawing.Point(8, 345)
        Me.FrameInertiaRatio.Name = "FrameInertiaRatio"
        Me.FrameInertiaRatio.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameInertiaRatio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameInertiaRatio.Size = New System.Drawing.Size(497, 113)
        Me.FrameInertiaRatio.TabIndex = 118
        Me.FrameInertiaRatio.TabStop = False
        Me.FrameInertiaRatio.Text = "4 - Summary and load / motor inetia ratio"
        '
        'TextAddJMotm
        '
        Me.TextAddJMotm.AcceptsReturn = True
        Me.TextAddJMotm.BackColor = System.Drawing.SystemColors.Window
        Me.TextAddJMotm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextAddJMotm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAddJMotm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextAddJMotm.Location = New System.Drawing.Point(344, 60)
        Me.TextAddJMotm.MaxLength = 0
        Me.TextAddJMotm.Name = "TextAddJMotm"
        Me.TextAddJMotm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextAddJMotm.Size = New System.Drawing.Size(89, 20)
        Me.TextAddJMotm.TabIndex = 132
        Me.TextAddJMotm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(168, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(170, 13)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "Additional motor inertia (e.g. brake)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(439, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "kg * m2"
        '
        'TextJMotm
        '
        Me.TextJMotm.AcceptsReturn = True
        Me.TextJMotm.BackColor = System.Drawing.SystemColors.Window
        Me.TextJMotm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJMotm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJMotm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJMotm.Location = New System.Drawing.Point(344, 40)
        Me.TextJMotm.MaxLength = 0
        Me.TextJMotm.Name = "TextJMotm"
        Me.TextJMotm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJMotm.Size = New System.Drawing.Size(89, 20)
        Me.TextJMotm.TabIndex = 78
        Me.TextJMotm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Texttot3m
        '
        Me.Texttot3m.AcceptsReturn = True
        Me.Texttot3m.BackColor = System.Drawing.SystemColors.Info
        Me.Texttot3m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Texttot3m.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texttot3m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Texttot3m.Location = New System.Drawing.Point(344, 20)
        Me.Texttot3m.MaxLength = 0
        Me.Texttot3m.Name = "Texttot3m"
        Me.Texttot3m.ReadOnly = True
        Me.Texttot3m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Texttot3m.Size = New System.Drawing.Size(89, 20)
        Me.Texttot3m.TabIndex = 40
        Me.Texttot3m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextJtotalem
        '
        Me.TextJtotalem.AcceptsReturn = True
        Me.TextJtotalem.BackColor = System.Drawing.SystemColors.Info
        Me.TextJtotalem.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJtotalem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJtotalem.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJtotalem.Location = New System.Drawing.Point(96, 40)
        Me.TextJtotalem.MaxLength = 0
        Me.TextJtotalem.Name = "TextJtotalem"
        Me.TextJtotalem.ReadOnly = True
        Me.TextJtotalem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJtotalem.Size = New System.Drawing.Size(89, 20)
        Me.TextJtotalem.TabIndex = 39
        Me.TextJtotalem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextRatioFinal
        '
        Me.TextRatioFinal.AcceptsReturn = True
        Me.TextRatioFinal.BackColor = System.Drawing.SystemColors.Window
        Me.TextRatioFinal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextRatioFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextRatioFinal.ForeColor = System.Drawing.Color.Red
        Me.TextRatioFinal.Location = New System.Drawing.Point(344, 80)
        Me.TextRatioFinal.MaxLength = 0
        Me.TextRatioFinal.Name = "TextRatioFinal"
        Me.TextRatioFinal.ReadOnly = True
        Me.TextRatioFinal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextRatioFinal.Size = New System.Drawing.Size(89, 20)
        Me.TextRatioFinal.TabIndex = 128
        Me.TextRatioFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextEff
        '
        Me.TextEff.AcceptsReturn = True
        Me.TextEff.BackColor = System.Drawing.SystemColors.Window
        Me.TextEff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextEff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextEff.Location = New System.Drawing.Point(387, 40)
        Me.TextEff.MaxLength = 0
        Me.TextEff.Name = "TextEff"
        Me.TextEff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextEff.Size = New System.Drawing.Size(46, 20)
        Me.TextEff.TabIndex = 89
        Me.TextEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextRatio
        '
        Me.TextRatio.AcceptsReturn = True
        Me.TextRatio.BackColor = System.Drawing.SystemColors.Window
        Me.TextRatio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextRatio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextRatio.Location = New System.Drawing.Point(256, 40)
        Me.TextRatio.MaxLength = 0
        Me.TextRatio.Name = "TextRatio"
        Me.TextRatio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextRatio.Size = New System.Drawing.Size(62, 20)
        Me.TextRatio.TabIndex = 88
        Me.TextRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(4, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 100
        Me.Label16.Text = "Inertia"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(115, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "kg * m2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(438, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "kg * m2"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(115, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(222, 13)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Sum of calculated inertia after gearbox"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label55.Location = New System.Drawing.Point(324, 42)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(62, 13)
        Me.Label55.TabIndex = 92
        Me.Label55.Text = "Efficiency"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(168, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "Gear ratio [ i:1 ]"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameGear
        '
        Me.FrameGear.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FrameGear.Controls.Add(Me.Label4)
        Me.FrameGear.Controls.Add(Me.TextResultatm)
        Me.FrameGear.Controls.Add(Me.Label3)
        Me.FrameGear.Controls.Add(Me.Label2)
        Me.FrameGear.Controls.Add(Me.TextJRedm)
        Me.FrameGear.Controls.Add(Me.TextResultRedm)
        Me.FrameGear.Controls.Add(Me.TextEff)
        Me.FrameGear.Controls.Add(Me.TextRatio)
        Me.FrameGear.Controls.Add(Me.TextTypRed)
        Me.FrameGear.Controls.Add(Me.Label16)
        Me.FrameGear.Controls.Add(Me.Label5)
        Me.FrameGear.Controls.Add(Me.Label11)
        Me.FrameGear.Controls.Add(Me.Label9)
        Me.FrameGear.Controls.Add(Me.Label55)
        Me.FrameGear.Controls.Add(Me.Label8)
        Me.FrameGear.Controls.Add(Me.Label64)
        Me.FrameGear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameGear.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FrameGear.Location = New System.Drawing.Point(8, 229)
        Me.FrameGear.Name = "FrameGear"
        Me.FrameGear.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameGear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameGear.Size = New System.Drawing.Size(497, 110)
        Me.FrameGear.TabIndex = 127
        Me.FrameGear.TabStop = False
        Me.FrameGear.Text = "3 - Gearbox"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(439, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "[0..1]"
        '
        'TextResultatm
        '
        Me.TextResultatm.AcceptsReturn = True
        Me.TextResultatm.BackColor = System.Drawing.SystemColors.Info
        Me.TextResultatm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextResultatm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextResultatm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextResultatm.Location = New System.Drawing.Point(343, 64)
        Me.TextResultatm.MaxLength = 0
        Me.TextResultatm.Name = "TextResultatm"
        Me.TextResultatm.ReadOnly = True
        Me.TextResultatm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextResultatm.Size = New System.Drawing.Size(89, 20)
        Me.TextResultatm.TabIndex = 141
        Me.TextResultatm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(438, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "kg * m2"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(114, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(223, 13)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Sum of calculated inertia before gearbox"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label64.Location = New System.Drawing.Point(9, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(31, 13)
        Me.Label64.TabIndex = 90
        Me.Label64.Text = "Type"
        '
        'FrameOp
        '
        Me.FrameOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FrameOp.Controls.Add(Me.List1)
        Me.FrameOp.Controls.Add(Me.CmdTraj)
        Me.FrameOp.Controls.Add(Me.CmdScrew)
        Me.FrameOp.Controls.Add(Me.CmdRay)
        Me.FrameOp.Controls.Add(Me.CmdCyl)
        Me.FrameOp.Controls.Add(Me.CmdFix)
        Me.FrameOp.Controls.Add(Me.CmdMotVar)
        Me.FrameOp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameOp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FrameOp.Location = New System.Drawing.Point(8, 53)
        Me.FrameOp.Name = "FrameOp"
        Me.FrameOp.Size = New System.Drawing.Size(497, 170)
        Me.FrameOp.TabIndex = 138
        Me.FrameOp.TabStop = False
        Me.FrameOp.Text = "1 - Operations and table of calculated inertia [kg * m2]"
        '
        'FrameComponents
        '
        Me.FrameComponents.Controls.Add(Me.Label69)
        Me.FrameComponents.Controls.Add(Me.Label73)
        Me.FrameComponents.Controls.Add(Me.Label75)
        Me.FrameComponents.Controls.Add(Me.Label74)
        Me.FrameComponents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameComponents.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FrameComponents.Location = New System.Drawing.Point(511, 345)
        Me.FrameComponents.Name = "FrameComponents"
        Me.FrameComponents.Size = New System.Drawing.Size(325, 113)
        Me.FrameComponents.TabIndex = 137
        Me.FrameComponents.TabStop = False
        Me.FrameComponents.Text = "5 - Selected motor and drive"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(843, 465)
        Me.Controls.Add(Me.FrameComponents)
        Me.Controls.Add(Me.FrameOp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextProjet)
        Me.Controls.Add(Me.FrameCycle)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.FrameInertiaRatio)
        Me.Controls.Add(Me.FrameGear)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.FrameCycle.ResumeLayout(False)
        Me.FrameCycle.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.FrameInertiaRatio.ResumeLayout(False)
        Me.FrameInertiaRatio.PerformLayout()
        Me.FrameGear.ResumeLayout(False)
        Me.FrameGear.PerformLayout()
        Me.FrameOp.ResumeLayout(False)
        Me.FrameComponents.ResumeLayout(False)
        Me.FrameComponents.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
