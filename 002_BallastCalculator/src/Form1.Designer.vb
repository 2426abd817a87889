Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtJtot = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtN1 = New System.Windows.Forms.TextBox()
        Me.TxtN2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtTcycle = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTdec = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtMload = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmdCalcR = New System.Windows.Forms.Button()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.MnuFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDataInfMotCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnMotListApply = New System.Windows.Forms.Button()
        Me.TxtMotType = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CmbMotXML = New System.Windows.Forms.ComboBox()
        Me.TxtEff = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtImaxMot = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtInomMot = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtKtMot = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtRmot = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnDrvListApply = New System.Windows.Forms.Button()
        Me.TxtDrvType = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TxtUover = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TxtCapaDrive = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TxtAC = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CmbDrvXML = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtImaxVar = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtInomVar = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtRmin = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtThresholdDrive = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextFile = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TxtCapaTot = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TxtCapaBoxVal = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CmdCalcC = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TxtCalcEnergy = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TxtRegPhase = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TxtAverageP = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TxtAverageS = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TxtAverageT = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TxtAverageI = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TxtResMaxPower = New System.Windows.Forms.TextBox()
        Me.TxtResAvPower = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TxtResVal = New System.Windows.Forms.TextBox()
        Me.TxtElecPower = New System.Windows.Forms.TextBox()
        Me.TxtMotPower = New System.Windows.Forms.TextBox()
        Me.TxtLoadPower = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TxtJtot)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtN1)
        Me.GroupBox1.Controls.Add(Me.TxtN2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtTcycle)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtTdec)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtMload)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(6, 292)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 137)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "3 - Application data, motor and load behavior"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox5.Location = New System.Drawing.Point(13, 79)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(218, 50)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Motor behavior"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioButton2.Location = New System.Drawing.Point(108, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton2.TabIndex = 21
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Motor as brake"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioButton1.Location = New System.Drawing.Point(9, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(93, 17)
        Me.RadioButton1.TabIndex = 20
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Braking phase"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox7.Location = New System.Drawing.Point(276, 79)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(175, 50)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Load behavior"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioButton4.Location = New System.Drawing.Point(92, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton4.TabIndex = 20
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Braking"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioButton3.Location = New System.Drawing.Point(9, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton3.TabIndex = 19
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Generating"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(186, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "rpm"
        '
        'TxtJtot
        '
        Me.TxtJtot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtJtot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJtot.Location = New System.Drawing.Point(110, 53)
        Me.TxtJtot.Name = "TxtJtot"
        Me.TxtJtot.Size = New System.Drawing.Size(72, 20)
        Me.TxtJtot.TabIndex = 1
        Me.TxtJtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(42, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total inertia"
        '
        'Label11
        '
        Me.Label11.AccessibleName = ""
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(186, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "rpm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(186, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Kg*m2"
        '
        'TxtN1
        '
        Me.TxtN1.BackColor = System.Drawing.SystemColors.Window
        Me.TxtN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtN1.Location = New System.Drawing.Point(110, 16)
        Me.TxtN1.Name = "TxtN1"
        Me.TxtN1.Size = New System.Drawing.Size(72, 20)
        Me.TxtN1.TabIndex = 13
        Me.TxtN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtN2
        '
        Me.TxtN2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtN2.Location = New System.Drawing.Point(110, 35)
        Me.TxtN2.Name = "TxtN2"
        Me.TxtN2.Size = New System.Drawing.Size(72, 20)
        Me.TxtN2.TabIndex = 16
        Me.TxtN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(46, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "End speed"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(43, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Start speed"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(416, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "s"
        '
        'TxtTcycle
        '
        Me.TxtTcycle.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTcycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTcycle.Location = New System.Drawing.Point(372, 53)
        Me.TxtTcycle.Name = "TxtTcycle"
        Me.TxtTcycle.Size = New System.Drawing.Size(40, 20)
        Me.TxtTcycle.TabIndex = 10
        Me.TxtTcycle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(311, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Cycle time"
        '
        'Label5
        '
        Me.Label5.AccessibleName = ""
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(416, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "s"
        '
        'TxtTdec
        '
        Me.TxtTdec.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTdec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTdec.Location = New System.Drawing.Point(372, 35)
        Me.TxtTdec.Name = "TxtTdec"
        Me.TxtTdec.Size = New System.Drawing.Size(40, 20)
        Me.TxtTdec.TabIndex = 7
        Me.TxtTdec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(277, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Deceleration time"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(416, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nm"
        '
        'TxtMload
        '
        Me.TxtMload.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMload.Location = New System.Drawing.Point(372, 16)
        Me.TxtMload.Name = "TxtMload"
        Me.TxtMload.Size = New System.Drawing.Size(40, 20)
        Me.TxtMload.TabIndex = 4
        Me.TxtMload.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(302, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Load torque"
        '
        'CmdCalcR
        '
        Me.CmdCalcR.BackColor = System.Drawing.Color.LightCoral
        Me.CmdCalcR.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.CmdCalcR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalcR.Location = New System.Drawing.Point(349, 10)
        Me.CmdCalcR.Name = "CmdCalcR"
        Me.CmdCalcR.Size = New System.Drawing.Size(63, 25)
        Me.CmdCalcR.TabIndex = 30
        Me.CmdCalcR.Text = "Sizing"
        Me.CmdCalcR.UseVisualStyleBackColor = True
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFiles, Me.MnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(472, 24)
        Me.MainMenu1.TabIndex = 14
        '
        'MnuFiles
        '
        Me.MnuFiles.BackColor = System.Drawing.SystemColors.Control
        Me.MnuFiles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOnTop, Me.MnuSave, Me.MnuLoad, Me.MnuDataInfMotCalc, Me.MnuClear})
        Me.MnuFiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MnuFiles.Name = "MnuFiles"
        Me.MnuFiles.Size = New System.Drawing.Size(42, 20)
        Me.MnuFiles.Text = "Files"
        '
        'MnuOnTop
        '
        Me.MnuOnTop.Name = "MnuOnTop"
        Me.MnuOnTop.Size = New System.Drawing.Size(272, 22)
        Me.MnuOnTop.Text = "Window always on top"
        '
        'MnuSave
        '
        Me.MnuSave.Name = "MnuSave"
        Me.MnuSave.Size = New System.Drawing.Size(272, 22)
        Me.MnuSave.Text = "Save current calculation"
        '
        'MnuLoad
        '
        Me.MnuLoad.Name = "MnuLoad"
        Me.MnuLoad.Size = New System.Drawing.Size(272, 22)
        Me.MnuLoad.Text = "Load saved calculation"
        '
        'MnuDataInfMotCalc
        '
        Me.MnuDataInfMotCalc.Name = "MnuDataInfMotCalc"
        Me.MnuDataInfMotCalc.Size = New System.Drawing.Size(272, 22)
        Me.MnuDataInfMotCalc.Text = "Import data from Zalrovex Calculator"
        '
        'MnuClear
        '
        Me.MnuClear.Name = "MnuClear"
        Me.MnuClear.Size = New System.Drawing.Size(272, 22)
        Me.MnuClear.Text = "Clear all"
        '
        'MnuHelp
        '
        Me.MnuHelp.BackColor = System.Drawing.SystemColors.Control
        Me.MnuHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MnuHelp.Name = "MnuHelp"
        Me.MnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.MnuHelp.Text = "Help"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnMotListApply)
        Me.GroupBox2.Controls.Add(Me.TxtMotType)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.CmbMotXML)
        Me.GroupBox2.Controls.Add(Me.TxtEff)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TxtImaxMot)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.TxtInomMot)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TxtKtMot)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TxtRmot)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(6, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(460, 102)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1 - Motor and transmission data"
        '
        'BtnMotListApply
        '
        Me.BtnMotListApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotListApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMotListApply.Location = New System.Drawing.Point(285, 16)
        Me.BtnMotListApply.Name = "BtnMotListApply"
        Me.BtnMotListApply.Size = New System.Drawing.Size(54, 23)
        Me.BtnMotListApply.TabIndex = 21
        Me.BtnMotListApply.Text = "Apply"
        Me.BtnMotListApply.UseVisualStyleBackColor = False
        '
        'TxtMotType
        '
        Me.TxtMotType.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMotType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotType.Location = New System.Drawing.Point(110, 75)
        Me.TxtMotType.Name = "TxtMotType"
        Me.TxtMotType.Size = New System.Drawing.Size(170, 20)
        Me.TxtMotType.TabIndex = 20
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label67.Location = New System.Drawing.Point(43, 79)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(61, 13)
        Me.Label67.TabIndex = 19
        Me.Label67.Text = "Motor Type"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label37.Location = New System.Drawing.Point(7, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 13)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "XML motors list"
        '
        'CmbMotXML
        '
        Me.CmbMotXML.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMotXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMotXML.FormattingEnabled = True
        Me.CmbMotXML.Location = New System.Drawing.Point(110, 17)
        Me.CmbMotXML.Name = "CmbMotXML"
        Me.CmbMotXML.Size = New System.Drawing.Size(170, 21)
        Me.CmbMotXML.TabIndex = 16
        '
        'TxtEff
        '
        Me.TxtEff.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEff.Location = New System.Drawing.Point(372, 77)
        Me.TxtEff.Name = "TxtEff"
        Me.TxtEff.Size = New System.Drawing.Size(40, 20)
        Me.TxtEff.TabIndex = 17
        Me.TxtEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(313, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Efficiency"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(416, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Arms"
        '
        'TxtImaxMot
        '
        Me.TxtImaxMot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtImaxMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtImaxMot.Location = New System.Drawing.Point(372, 58)
        Me.TxtImaxMot.Name = "TxtImaxMot"
        Me.TxtImaxMot.Size = New System.Drawing.Size(40, 20)
        Me.TxtImaxMot.TabIndex = 10
        Me.TxtImaxMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(285, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Maximal current"
        '
        'Label19
        '
        Me.Label19.AccessibleName = ""
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(155, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Arms"
        '
        'TxtInomMot
        '
        Me.TxtInomMot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtInomMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInomMot.Location = New System.Drawing.Point(110, 56)
        Me.TxtInomMot.Name = "TxtInomMot"
        Me.TxtInomMot.Size = New System.Drawing.Size(40, 20)
        Me.TxtInomMot.TabIndex = 7
        Me.TxtInomMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(23, 60)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(81, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Nominal current"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(416, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Nm/A"
        '
        'TxtKtMot
        '
        Me.TxtKtMot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtKtMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtKtMot.Location = New System.Drawing.Point(372, 39)
        Me.TxtKtMot.Name = "TxtKtMot"
        Me.TxtKtMot.Size = New System.Drawing.Size(40, 20)
        Me.TxtKtMot.TabIndex = 4
        Me.TxtKtMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label22.Location = New System.Drawing.Point(281, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Torque constant"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(156, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Ohm"
        '
        'TxtRmot
        '
        Me.TxtRmot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRmot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRmot.Location = New System.Drawing.Point(110, 37)
        Me.TxtRmot.Name = "TxtRmot"
        Me.TxtRmot.Size = New System.Drawing.Size(40, 20)
        Me.TxtRmot.TabIndex = 1
        Me.TxtRmot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label24.Location = New System.Drawing.Point(7, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Winding resistance"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnDrvListApply)
        Me.GroupBox3.Controls.Add(Me.TxtDrvType)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.TxtUover)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.TxtCapaDrive)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.TxtAC)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.CmbDrvXML)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TxtImaxVar)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.TxtInomVar)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TxtRmin)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.TxtThresholdDrive)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(6, 165)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(460, 121)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2 - Drive data"
        '
        'BtnDrvListApply
        '
        Me.BtnDrvListApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDrvListApply.Location = New System.Drawing.Point(285, 16)
        Me.BtnDrvListApply.Name = "BtnDrvListApply"
        Me.BtnDrvListApply.Size = New System.Drawing.Size(51, 23)
        Me.BtnDrvListApply.TabIndex = 25
        Me.BtnDrvListApply.Text = "Apply"
        Me.BtnDrvListApply.UseVisualStyleBackColor = False
        '
        'TxtDrvType
        '
        Me.TxtDrvType.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDrvType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDrvType.Location = New System.Drawing.Point(110, 93)
        Me.TxtDrvType.Name = "TxtDrvType"
        Me.TxtDrvType.Size = New System.Drawing.Size(170, 20)
        Me.TxtDrvType.TabIndex = 24
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label68.Location = New System.Drawing.Point(49, 97)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(55, 13)
        Me.Label68.TabIndex = 23
        Me.Label68.Text = "Drive type"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Location = New System.Drawing.Point(416, 98)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(26, 13)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Vdc"
        '
        'TxtUover
        '
        Me.TxtUover.BackColor = System.Drawing.SystemColors.Window
        Me.TxtUover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUover.Location = New System.Drawing.Point(372, 93)
        Me.TxtUover.Name = "TxtUover"
        Me.TxtUover.Size = New System.Drawing.Size(40, 20)
        Me.TxtUover.TabIndex = 14
        Me.TxtUover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label49.Location = New System.Drawing.Point(298, 97)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "Overvolt. thr."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Location = New System.Drawing.Point(416, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "uF"
        '
        'TxtCapaDrive
        '
        Me.TxtCapaDrive.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCapaDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapaDrive.Location = New System.Drawing.Point(372, 55)
        Me.TxtCapaDrive.Name = "TxtCapaDrive"
        Me.TxtCapaDrive.Size = New System.Drawing.Size(40, 20)
        Me.TxtCapaDrive.TabIndex = 10
        Me.TxtCapaDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label44.Location = New System.Drawing.Point(280, 59)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 13)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "Supply capacitor"
        '
        'Label46
        '
        Me.Label46.AccessibleName = ""
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label46.Location = New System.Drawing.Point(154, 59)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 13)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "VAC"
        '
        'TxtAC
        '
        Me.TxtAC.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAC.Location = New System.Drawing.Point(110, 55)
        Me.TxtAC.Name = "TxtAC"
        Me.TxtAC.Size = New System.Drawing.Size(40, 20)
        Me.TxtAC.TabIndex = 9
        Me.TxtAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Location = New System.Drawing.Point(45, 59)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(59, 13)
        Me.Label47.TabIndex = 14
        Me.Label47.Text = "AC voltage"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(10, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "XML drives list"
        '
        'CmbDrvXML
        '
        Me.CmbDrvXML.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDrvXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDrvXML.FormattingEnabled = True
        Me.CmbDrvXML.Location = New System.Drawing.Point(110, 17)
        Me.CmbDrvXML.Name = "CmbDrvXML"
        Me.CmbDrvXML.Size = New System.Drawing.Size(170, 21)
        Me.CmbDrvXML.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(416, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Arms"
        '
        'TxtImaxVar
        '
        Me.TxtImaxVar.BackColor = System.Drawing.SystemColors.Window
        Me.TxtImaxVar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtImaxVar.Location = New System.Drawing.Point(372, 37)
        Me.TxtImaxVar.Name = "TxtImaxVar"
        Me.TxtImaxVar.Size = New System.Drawing.Size(40, 20)
        Me.TxtImaxVar.TabIndex = 8
        Me.TxtImaxVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(285, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Maximal current"
        '
        'Label25
        '
        Me.Label25.AccessibleName = ""
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label25.Location = New System.Drawing.Point(155, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Arms"
        '
        'TxtInomVar
        '
        Me.TxtInomVar.BackColor = System.Drawing.SystemColors.Window
        Me.TxtInomVar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInomVar.Location = New System.Drawing.Point(110, 37)
        Me.TxtInomVar.Name = "TxtInomVar"
        Me.TxtInomVar.Size = New System.Drawing.Size(40, 20)
        Me.TxtInomVar.TabIndex = 7
        Me.TxtInomVar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label26.Location = New System.Drawing.Point(23, 41)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Nominal current"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(155, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Ohm"
        '
        'TxtRmin
        '
        Me.TxtRmin.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRmin.Location = New System.Drawing.Point(110, 74)
        Me.TxtRmin.Name = "TxtRmin"
        Me.TxtRmin.Size = New System.Drawing.Size(40, 20)
        Me.TxtRmin.TabIndex = 11
        Me.TxtRmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Location = New System.Drawing.Point(26, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(78, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Minimal resistor"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Location = New System.Drawing.Point(416, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(26, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Vdc"
        '
        'TxtThresholdDrive
        '
        Me.TxtThresholdDrive.BackColor = System.Drawing.SystemColors.Window
        Me.TxtThresholdDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtThresholdDrive.Location = New System.Drawing.Point(372, 74)
        Me.TxtThresholdDrive.Name = "TxtThresholdDrive"
        Me.TxtThresholdDrive.Size = New System.Drawing.Size(40, 20)
        Me.TxtThresholdDrive.TabIndex = 12
        Me.TxtThresholdDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(277, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(89, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Braking threshold"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label50.Location = New System.Drawing.Point(29, 34)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(81, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "Project name"
        '
        'TextFile
        '
        Me.TextFile.BackColor = System.Drawing.SystemColors.Window
        Me.TextFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFile.Location = New System.Drawing.Point(116, 31)
        Me.TextFile.Name = "TextFile"
        Me.TextFile.Size = New System.Drawing.Size(350, 20)
        Me.TextFile.TabIndex = 0
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label51.Location = New System.Drawing.Point(416, 93)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(21, 13)
        Me.Label51.TabIndex = 55
        Me.Label51.Text = "uF"
        '
        'TxtCapaTot
        '
        Me.TxtCapaTot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCapaTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapaTot.Location = New System.Drawing.Point(349, 90)
        Me.TxtCapaTot.Name = "TxtCapaTot"
        Me.TxtCapaTot.ReadOnly = True
        Me.TxtCapaTot.Size = New System.Drawing.Size(63, 20)
        Me.TxtCapaTot.TabIndex = 54
        Me.TxtCapaTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label52.Location = New System.Drawing.Point(158, 93)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(185, 13)
        Me.Label52.TabIndex = 53
        Me.Label52.Text = "Total (dbl-clik => copy to drive)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label53.Location = New System.Drawing.Point(416, 74)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 13)
        Me.Label53.TabIndex = 52
        Me.Label53.Text = "uF"
        '
        'TxtCapaBoxVal
        '
        Me.TxtCapaBoxVal.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCapaBoxVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapaBoxVal.Location = New System.Drawing.Point(349, 71)
        Me.TxtCapaBoxVal.Name = "TxtCapaBoxVal"
        Me.TxtCapaBoxVal.ReadOnly = True
        Me.TxtCapaBoxVal.Size = New System.Drawing.Size(63, 20)
        Me.TxtCapaBoxVal.TabIndex = 51
        Me.TxtCapaBoxVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label54.Location = New System.Drawing.Point(255, 74)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 13)
        Me.Label54.TabIndex = 50
        Me.Label54.Text = "Estimated size"
        '
        'CmdCalcC
        '
        Me.CmdCalcC.BackColor = System.Drawing.Color.LightCoral
        Me.CmdCalcC.FlatAppearance.BorderColor = System.Drawing.SystemColors.Highlight
        Me.CmdCalcC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalcC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCalcC.Location = New System.Drawing.Point(43, 83)
        Me.CmdCalcC.Name = "CmdCalcC"
        Me.CmdCalcC.Size = New System.Drawing.Size(61, 25)
        Me.CmdCalcC.TabIndex = 48
        Me.CmdCalcC.Text = "Sizing"
        Me.CmdCalcC.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.TxtCapaTot)
        Me.GroupBox8.Controls.Add(Me.TxtCalcEnergy)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.TxtRegPhase)
        Me.GroupBox8.Controls.Add(Me.TxtCapaBoxVal)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.CmdCalcC)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.TxtAverageP)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.TxtAverageS)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.TxtAverageT)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.TxtAverageI)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox8.Location = New System.Drawing.Point(6, 543)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(460, 115)
        Me.GroupBox8.TabIndex = 49
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "5 - Additional CapaBox sizing"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label55.Location = New System.Drawing.Point(312, 55)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(19, 13)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "=>"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label56.Location = New System.Drawing.Point(415, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(12, 13)
        Me.Label56.TabIndex = 21
        Me.Label56.Text = "J"
        '
        'TxtCalcEnergy
        '
        Me.TxtCalcEnergy.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCalcEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCalcEnergy.Location = New System.Drawing.Point(349, 52)
        Me.TxtCalcEnergy.Name = "TxtCalcEnergy"
        Me.TxtCalcEnergy.ReadOnly = True
        Me.TxtCalcEnergy.Size = New System.Drawing.Size(63, 20)
        Me.TxtCalcEnergy.TabIndex = 20
        Me.TxtCalcEnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label57.Location = New System.Drawing.Point(282, 55)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(12, 13)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "s"
        '
        'TxtRegPhase
        '
        Me.TxtRegPhase.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRegPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRegPhase.Location = New System.Drawing.Point(216, 52)
        Me.TxtRegPhase.Name = "TxtRegPhase"
        Me.TxtRegPhase.Size = New System.Drawing.Size(60, 20)
        Me.TxtRegPhase.TabIndex = 8
        Me.TxtRegPhase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(17, 55)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(193, 13)
        Me.Label58.TabIndex = 17
        Me.Label58.Text = "Duration of motor segment as generator"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Location = New System.Drawing.Point(312, 37)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(19, 13)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "=>"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label60.Location = New System.Drawing.Point(415, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 13)
        Me.Label60.TabIndex = 15
        Me.Label60.Text = "kW"
        '
        'TxtAverageP
        '
        Me.TxtAverageP.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAverageP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageP.Location = New System.Drawing.Point(349, 34)
        Me.TxtAverageP.Name = "TxtAverageP"
        Me.TxtAverageP.ReadOnly = True
        Me.TxtAverageP.Size = New System.Drawing.Size(63, 20)
        Me.TxtAverageP.TabIndex = 14
        Me.TxtAverageP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label61.Location = New System.Drawing.Point(282, 37)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 13)
        Me.Label61.TabIndex = 13
        Me.Label61.Text = "rpm"
        '
        'TxtAverageS
        '
        Me.TxtAverageS.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAverageS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageS.Location = New System.Drawing.Point(216, 34)
        Me.TxtAverageS.Name = "TxtAverageS"
        Me.TxtAverageS.Size = New System.Drawing.Size(60, 20)
        Me.TxtAverageS.TabIndex = 7
        Me.TxtAverageS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(40, 37)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(170, 13)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "Average speed motor as generator"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label63.Location = New System.Drawing.Point(312, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(19, 13)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "=>"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label64.Location = New System.Drawing.Point(416, 18)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(23, 13)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Nm"
        '
        'TxtAverageT
        '
        Me.TxtAverageT.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAverageT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageT.Location = New System.Drawing.Point(349, 15)
        Me.TxtAverageT.Name = "TxtAverageT"
        Me.TxtAverageT.ReadOnly = True
        Me.TxtAverageT.Size = New System.Drawing.Size(63, 20)
        Me.TxtAverageT.TabIndex = 8
        Me.TxtAverageT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label65.Location = New System.Drawing.Point(282, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 13)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "Arms"
        '
        'TxtAverageI
        '
        Me.TxtAverageI.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAverageI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAverageI.Location = New System.Drawing.Point(216, 15)
        Me.TxtAverageI.Name = "TxtAverageI"
        Me.TxtAverageI.Size = New System.Drawing.Size(60, 20)
        Me.TxtAverageI.TabIndex = 6
        Me.TxtAverageI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(36, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(174, 13)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Average current motor as generator"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TxtResMaxPower)
        Me.GroupBox4.Controls.Add(Me.TxtResAvPower)
        Me.GroupBox4.Controls.Add(Me.Label69)
        Me.GroupBox4.Controls.Add(Me.TxtResVal)
        Me.GroupBox4.Controls.Add(Me.TxtElecPower)
        Me.GroupBox4.Controls.Add(Me.TxtMotPower)
        Me.GroupBox4.Controls.Add(Me.TxtLoadPower)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.CmdCalcR)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox4.Location = New System.Drawing.Point(6, 435)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(460, 102)
        Me.GroupBox4.TabIndex = 56
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "4 - Braking resistor sizing"
        '
        'TxtResMaxPower
        '
        Me.TxtResMaxPower.BackColor = System.Drawing.SystemColors.Window
        Me.TxtResMaxPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtResMaxPower.Location = New System.Drawing.Point(349, 75)
        Me.TxtResMaxPower.Name = "TxtResMaxPower"
        Me.TxtResMaxPower.ReadOnly = True
        Me.TxtResMaxPower.Size = New System.Drawing.Size(63, 20)
        Me.TxtResMaxPower.TabIndex = 75
        Me.TxtResMaxPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtResAvPower
        '
        Me.TxtResAvPower.BackColor = System.Drawing.SystemColors.Window
        Me.TxtResAvPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtResAvPower.Location = New System.Drawing.Point(349, 57)
        Me.TxtResAvPower.Name = "TxtResAvPower"
        Me.TxtResAvPower.ReadOnly = True
        Me.TxtResAvPower.Size = New System.Drawing.Size(63, 20)
        Me.TxtResAvPower.TabIndex = 74
        Me.TxtResAvPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label69.Location = New System.Drawing.Point(43, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(274, 13)
        Me.Label69.TabIndex = 68
        Me.Label69.Text = "Estimated regenerative power and resistor data"
        '
        'TxtResVal
        '
        Me.TxtResVal.BackColor = System.Drawing.SystemColors.Window
        Me.TxtResVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtResVal.Location = New System.Drawing.Point(349, 38)
        Me.TxtResVal.Name = "TxtResVal"
        Me.TxtResVal.ReadOnly = True
        Me.TxtResVal.Size = New System.Drawing.Size(63, 20)
        Me.TxtResVal.TabIndex = 73
        Me.TxtResVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtElecPower
        '
        Me.TxtElecPower.BackColor = System.Drawing.SystemColors.Window
        Me.TxtElecPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtElecPower.Location = New System.Drawing.Point(110, 75)
        Me.TxtElecPower.Name = "TxtElecPower"
        Me.TxtElecPower.ReadOnly = True
        Me.TxtElecPower.Size = New System.Drawing.Size(74, 20)
        Me.TxtElecPower.TabIndex = 72
        Me.TxtElecPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMotPower
        '
        Me.TxtMotPower.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMotPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotPower.Location = New System.Drawing.Point(110, 57)
        Me.TxtMotPower.Name = "TxtMotPower"
        Me.TxtMotPower.ReadOnly = True
        Me.TxtMotPower.Size = New System.Drawing.Size(74, 20)
        Me.TxtMotPower.TabIndex = 71
        Me.TxtMotPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtLoadPower
        '
        Me.TxtLoadPower.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLoadPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLoadPower.Location = New System.Drawing.Point(110, 38)
        Me.TxtLoadPower.Name = "TxtLoadPower"
        Me.TxtLoadPower.ReadOnly = True
        Me.TxtLoadPower.Size = New System.Drawing.Size(74, 20)
        Me.TxtLoadPower.TabIndex = 70
        Me.TxtLoadPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Location = New System.Drawing.Point(251, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(92, 13)
        Me.Label41.TabIndex = 66
        Me.Label41.Text = "Average power"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label32.Location = New System.Drawing.Point(190, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 13)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "kW"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Location = New System.Drawing.Point(418, 78)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 13)
        Me.Label34.TabIndex = 65
        Me.Label34.Text = "kW"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Location = New System.Drawing.Point(269, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(74, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = "Peak power"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Location = New System.Drawing.Point(44, 60)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 13)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Mot. power"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(41, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 13)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "Load power"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label45.Location = New System.Drawing.Point(256, 41)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(87, 13)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "Maximal value"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label33.Location = New System.Drawing.Point(190, 60)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "kW"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Location = New System.Drawing.Point(418, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 13)
        Me.Label40.TabIndex = 60
        Me.Label40.Text = "kW"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Location = New System.Drawing.Point(40, 78)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(63, 13)
        Me.Label38.TabIndex = 62
        Me.Label38.Text = "Elec. power"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label36.Location = New System.Drawing.Point(190, 78)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 13)
        Me.Label36.TabIndex = 64
        Me.Label36.Text = "kW"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label43.Location = New System.Drawing.Point(418, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 13)
        Me.Label43.TabIndex = 58
        Me.Label43.Text = "Ohm"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(472, 663)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextFile)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALROVEX Sizing Tools Suite 1.0 - Ballast Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
