<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScrew
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScrew))
        Me.TextResultmVis = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.TextVertVis = New System.Windows.Forms.TextBox
        Me.TextAlphaVis = New System.Windows.Forms.TextBox
        Me.TextFrotVis = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.CmdResScrew = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.TextJvis = New System.Windows.Forms.TextBox
        Me.TextMasseVis = New System.Windows.Forms.TextBox
        Me.TextVis = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextCoupleForceVis = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.LblVertWarn = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextResultmVis
        '
        Me.TextResultmVis.AcceptsReturn = True
        Me.TextResultmVis.BackColor = System.Drawing.SystemColors.Info
        Me.TextResultmVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextResultmVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextResultmVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextResultmVis.Location = New System.Drawing.Point(120, 80)
        Me.TextResultmVis.MaxLength = 0
        Me.TextResultmVis.Name = "TextResultmVis"
        Me.TextResultmVis.ReadOnly = True
        Me.TextResultmVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextResultmVis.Size = New System.Drawing.Size(137, 20)
        Me.TextResultmVis.TabIndex = 12
        Me.TextResultmVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(264, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "kg * m2"
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command5.Location = New System.Drawing.Point(100, 21)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(17, 17)
        Me.Command5.TabIndex = 6
        Me.Command5.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Command5, "Effacer charge verticale")
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command4.Location = New System.Drawing.Point(250, 44)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(73, 41)
        Me.Command4.TabIndex = 10
        Me.Command4.Text = "Torque validation"
        Me.ToolTip1.SetToolTip(Me.Command4, "Couple de charge inhérant à la somme des forces et au pas de vis")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'TextVertVis
        '
        Me.TextVertVis.AcceptsReturn = True
        Me.TextVertVis.BackColor = System.Drawing.SystemColors.Window
        Me.TextVertVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextVertVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVertVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextVertVis.Location = New System.Drawing.Point(120, 20)
        Me.TextVertVis.MaxLength = 0
        Me.TextVertVis.Name = "TextVertVis"
        Me.TextVertVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextVertVis.Size = New System.Drawing.Size(81, 20)
        Me.TextVertVis.TabIndex = 7
        Me.TextVertVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextVertVis, "Désignation de l'entraînement")
        '
        'TextAlphaVis
        '
        Me.TextAlphaVis.AcceptsReturn = True
        Me.TextAlphaVis.BackColor = System.Drawing.SystemColors.Window
        Me.TextAlphaVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextAlphaVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAlphaVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextAlphaVis.Location = New System.Drawing.Point(280, 20)
        Me.TextAlphaVis.MaxLength = 0
        Me.TextAlphaVis.Name = "TextAlphaVis"
        Me.TextAlphaVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextAlphaVis.Size = New System.Drawing.Size(25, 20)
        Me.TextAlphaVis.TabIndex = 8
        Me.TextAlphaVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextAlphaVis, "Angle de la charge verticale")
        '
        'TextFrotVis
        '
        Me.TextFrotVis.AcceptsReturn = True
        Me.TextFrotVis.BackColor = System.Drawing.SystemColors.Window
        Me.TextFrotVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextFrotVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFrotVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextFrotVis.Location = New System.Drawing.Point(120, 40)
        Me.TextFrotVis.MaxLength = 0
        Me.TextFrotVis.Name = "TextFrotVis"
        Me.TextFrotVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextFrotVis.Size = New System.Drawing.Size(81, 20)
        Me.TextFrotVis.TabIndex = 9
        Me.TextFrotVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextFrotVis, "Somme des forces (p.ex. frottements)")
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command1.Location = New System.Drawing.Point(265, 107)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(58, 24)
        Me.Command1.TabIndex = 5
        Me.Command1.Text = "Erase"
        Me.ToolTip1.SetToolTip(Me.Command1, "Effacement des variables locales")
        Me.Command1.UseVisualStyleBackColor = False
        '
        'CmdResScrew
        '
        Me.CmdResScrew.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmdResScrew.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdResScrew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdResScrew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdResScrew.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CmdResScrew.Location = New System.Drawing.Point(122, 107)
        Me.CmdResScrew.Name = "CmdResScrew"
        Me.CmdResScrew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdResScrew.Size = New System.Drawing.Size(135, 24)
        Me.CmdResScrew.TabIndex = 4
        Me.CmdResScrew.Text = "Screw resonance"
        Me.ToolTip1.SetToolTip(Me.CmdResScrew, "Données relatives au calcul des fréquences propres de la vis")
        Me.CmdResScrew.UseVisualStyleBackColor = False
        Me.CmdResScrew.Visible = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command3.Location = New System.Drawing.Point(7, 107)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(109, 24)
        Me.Command3.TabIndex = 3
        Me.Command3.Text = "Add to table"
        Me.ToolTip1.SetToolTip(Me.Command3, "Addition de l'inertie au tableau")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'TextJvis
        '
        Me.TextJvis.AcceptsReturn = True
        Me.TextJvis.BackColor = System.Drawing.SystemColors.Window
        Me.TextJvis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJvis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJvis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJvis.Location = New System.Drawing.Point(120, 20)
        Me.TextJvis.MaxLength = 0
        Me.TextJvis.Name = "TextJvis"
        Me.TextJvis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJvis.Size = New System.Drawing.Size(137, 20)
        Me.TextJvis.TabIndex = 0
        Me.TextJvis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextJvis, "Désignation de l'entraînement")
        '
        'TextMasseVis
        '
        Me.TextMasseVis.AcceptsReturn = True
        Me.TextMasseVis.BackColor = System.Drawing.SystemColors.Window
        Me.TextMasseVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextMasseVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMasseVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMasseVis.Location = New System.Drawing.Point(120, 40)
        Me.TextMasseVis.MaxLength = 0
        Me.TextMasseVis.Name = "TextMasseVis"
        Me.TextMasseVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextMasseVis.Size = New System.Drawing.Size(137, 20)
        Me.TextMasseVis.TabIndex = 1
        Me.TextMasseVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextMasseVis, "Désignation de l'entraînement")
        '
        'TextVis
        '
        Me.TextVis.AcceptsReturn = True
        Me.TextVis.BackColor = System.Drawing.SystemColors.Window
        Me.TextVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextVis.Location = New System.Drawing.Point(120, 60)
        Me.TextVis.MaxLength = 0
        Me.TextVis.Name = "TextVis"
        Me.TextVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextVis.Size = New System.Drawing.Size(137, 20)
        Me.TextVis.TabIndex = 2
        Me.TextVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextVis, "Désignation de l'entraînement")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(3, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Result inertia"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(264, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(4, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Ball-screw pitch"
        '
        'TextCoupleForceVis
        '
        Me.TextCoupleForceVis.AcceptsReturn = True
        Me.TextCoupleForceVis.BackColor = System.Drawing.SystemColors.Info
        Me.TextCoupleForceVis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextCoupleForceVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCoupleForceVis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextCoupleForceVis.Location = New System.Drawing.Point(120, 60)
        Me.TextCoupleForceVis.MaxLength = 0
        Me.TextCoupleForceVis.Name = "TextCoupleForceVis"
        Me.TextCoupleForceVis.ReadOnly = True
        Me.TextCoupleForceVis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextCoupleForceVis.Size = New System.Drawing.Size(81, 20)
        Me.TextCoupleForceVis.TabIndex = 22
        Me.TextCoupleForceVis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(4, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Vertical load"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(264, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "kg"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(4, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Weight"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.CmdResScrew)
        Me.Frame1.Controls.Add(Me.TextResultmVis)
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Frame1.Controls.Add(Me.TextJvis)
        Me.Frame1.Controls.Add(Me.TextMasseVis)
        Me.Frame1.Controls.Add(Me.TextVis)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame1.Location = New System.Drawing.Point(12, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(329, 140)
        Me.Frame1.TabIndex = 22
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "1 - Axis data"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(4, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Description"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(4, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Result torque"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame2.Controls.Add(Me.LblVertWarn)
        Me.Frame2.Controls.Add(Me.Command5)
        Me.Frame2.Controls.Add(Me.TextCoupleForceVis)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.TextVertVis)
        Me.Frame2.Controls.Add(Me.TextAlphaVis)
        Me.Frame2.Controls.Add(Me.TextFrotVis)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.Image1)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.Label17)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame2.Location = New System.Drawing.Point(12, 158)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(329, 125)
        Me.Frame2.TabIndex = 23
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "2 - Load data"
        '
        'LblVertWarn
        '
        Me.LblVertWarn.Location = New System.Drawing.Point(4, 88)
        Me.LblVertWarn.Name = "LblVertWarn"
        Me.LblVertWarn.Size = New System.Drawing.Size(319, 34)
        Me.LblVertWarn.TabIndex = 31
        Me.LblVertWarn.Text = "Warning: calculating a vertical axis with this program means a bottom-up trajecto" & _
            "ry!"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(207, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "N"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(207, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Nm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(307, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(11, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "°"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(240, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(36, 28)
        Me.Image1.TabIndex = 30
        Me.Image1.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(207, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "N"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(4, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Other (i.e.frictions)"
        '
        'FrmScrew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(352, 291)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmScrew"
        Me.Text = "Ball-screw drive"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents TextResultmVis As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents TextVertVis As System.Windows.Forms.TextBox
	Public WithEvents TextAlphaVis As System.Windows.Forms.TextBox
	Public WithEvents TextFrotVis As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents CmdResScrew As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents TextJvis As System.Windows.Forms.TextBox
	Public WithEvents TextMasseVis As System.Windows.Forms.TextBox
	Public WithEvents TextVis As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents TextCoupleForceVis As System.Windows.Forms.TextBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LblVertWarn As System.Windows.Forms.Label
#End Region 
End Class
