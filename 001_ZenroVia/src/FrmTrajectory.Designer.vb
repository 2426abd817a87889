<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTrajectory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTrajectory))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuMotion = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLinScrew = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuLinPulley = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRotative = New System.Windows.Forms.ToolStripMenuItem()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumAcc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumSpeed = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumDec = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumCourse = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumHvis = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumDpull = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumRatio = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OptContinue = New System.Windows.Forms.RadioButton()
        Me.OptSector = New System.Windows.Forms.RadioButton()
        Me.CmdCalculation = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextTrajAcc = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextTrajDec = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextTrajSpeed = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextTrajCalc = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextTimeSpeed = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextMotAcc = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextMotDec = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextMotSpeed = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextMotDist = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.CmdValidate = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuMotion})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'MnuMotion
        '
        Me.MnuMotion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuLinScrew, Me.MnuLinPulley, Me.MnuRotative})
        Me.MnuMotion.Name = "MnuMotion"
        Me.MnuMotion.Text = "Kind of motion"
        '
        'MnuLinScrew
        '
        Me.MnuLinScrew.Name = "MnuLinScrew"
        Me.MnuLinScrew.Text = "Linear ball-screw"
        '
        'MnuLinPulley
        '
        Me.MnuLinPulley.Name = "MnuLinPulley"
        Me.MnuLinPulley.Text = "Linear pulley"
        '
        'MnuRotative
        '
        Me.MnuRotative.Name = "MnuRotative"
        Me.MnuRotative.Text = "Rotative"
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.NumAcc)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.NumSpeed)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.NumDec)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.NumCourse)
        Me.Frame1.Controls.Add(Me.Label12)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.NumHvis)
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.NumDpull)
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.NumRatio)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.OptContinue)
        Me.Frame1.Controls.Add(Me.OptSector)
        Me.Frame1.Controls.Add(Me.CmdCalculation)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.Location = New System.Drawing.Point(12, 31)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(520, 118)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "1 - Motion data"
        Me.Frame1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Acceleration"
        Me.Label1.Visible = False
        '
        'NumAcc
        '
        Me.NumAcc.BackColor = System.Drawing.SystemColors.Window
        Me.NumAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumAcc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumAcc.Location = New System.Drawing.Point(110, 20)
        Me.NumAcc.Name = "NumAcc"
        Me.NumAcc.Size = New System.Drawing.Size(70, 20)
        Me.NumAcc.TabIndex = 7
        Me.NumAcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumAcc.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Speed"
        Me.Label2.Visible = False
        '
        'NumSpeed
        '
        Me.NumSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.NumSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumSpeed.Location = New System.Drawing.Point(110, 40)
        Me.NumSpeed.Name = "NumSpeed"
        Me.NumSpeed.Size = New System.Drawing.Size(70, 20)
        Me.NumSpeed.TabIndex = 10
        Me.NumSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumSpeed.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(184, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Deceleration"
        Me.Label3.Visible = False
        '
        'NumDec
        '
        Me.NumDec.BackColor = System.Drawing.SystemColors.Window
        Me.NumDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumDec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumDec.Location = New System.Drawing.Point(110, 60)
        Me.NumDec.Name = "NumDec"
        Me.NumDec.Size = New System.Drawing.Size(70, 20)
        Me.NumDec.TabIndex = 13
        Me.NumDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumDec.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(184, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 14
        Me.Label6.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Displacement"
        Me.Label7.Visible = False
        '
        'NumCourse
        '
        Me.NumCourse.BackColor = System.Drawing.SystemColors.Window
        Me.NumCourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumCourse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumCourse.Location = New System.Drawing.Point(110, 80)
        Me.NumCourse.Name = "NumCourse"
        Me.NumCourse.Size = New System.Drawing.Size(70, 20)
        Me.NumCourse.TabIndex = 16
        Me.NumCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumCourse.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(184, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 17
        Me.Label12.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(250, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Ball-screw lead"
        Me.Label8.Visible = False
        '
        'NumHvis
        '
        Me.NumHvis.BackColor = System.Drawing.SystemColors.Window
        Me.NumHvis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumHvis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumHvis.Location = New System.Drawing.Point(380, 20)
        Me.NumHvis.Name = "NumHvis"
        Me.NumHvis.Size = New System.Drawing.Size(70, 20)
        Me.NumHvis.TabIndex = 19
        Me.NumHvis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumHvis.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(454, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "mm"
        Me.Label13.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(250, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Pulley radius"
        Me.Label9.Visible = False
        '
        'NumDpull
        '
        Me.NumDpull.BackColor = System.Drawing.SystemColors.Window
        Me.NumDpull.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumDpull.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumDpull.Location = New System.Drawing.Point(380, 20)
        Me.NumDpull.Name = "NumDpull"
        Me.NumDpull.Size = New System.Drawing.Size(70, 20)
        Me.NumDpull.TabIndex = 22
        Me.NumDpull.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumDpull.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(454, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 23
        Me.Label17.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(250, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Gear ratio"
        Me.Label10.Visible = False
        '
        'NumRatio
        '
        Me.NumRatio.BackColor = System.Drawing.SystemColors.Window
        Me.NumRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumRatio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumRatio.Location = New System.Drawing.Point(380, 40)
        Me.NumRatio.Name = "NumRatio"
        Me.NumRatio.Size = New System.Drawing.Size(70, 20)
        Me.NumRatio.TabIndex = 25
        Me.NumRatio.Text = "1"
        Me.NumRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumRatio.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(454, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "motor/load"
        Me.Label11.Visible = False
        '
        'OptContinue
        '
        Me.OptContinue.AutoSize = True
        Me.OptContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptContinue.Location = New System.Drawing.Point(250, 64)
        Me.OptContinue.Name = "OptContinue"
        Me.OptContinue.TabIndex = 27
        Me.OptContinue.Text = "Continuous rotation"
        Me.OptContinue.Visible = False
        '
        'OptSector
        '
        Me.OptSector.AutoSize = True
        Me.OptSector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptSector.Location = New System.Drawing.Point(380, 64)
        Me.OptSector.Name = "OptSector"
        Me.OptSector.TabIndex = 28
        Me.OptSector.Text = "Angular sector"
        Me.OptSector.Visible = False
        '
        'CmdCalculation
        '
        Me.CmdCalculation.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmdCalculation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCalculation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalculation.Location = New System.Drawing.Point(380, 86)
        Me.CmdCalculation.Name = "CmdCalculation"
        Me.CmdCalculation.Size = New System.Drawing.Size(109, 24)
        Me.CmdCalculation.TabIndex = 29
        Me.CmdCalculation.Text = "Calculation"
        Me.CmdCalculation.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.TextTrajAcc)
        Me.Frame2.Controls.Add(Me.Label25)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.TextTrajDec)
        Me.Frame2.Controls.Add(Me.Label36)
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.Controls.Add(Me.TextTrajSpeed)
        Me.Frame2.Controls.Add(Me.Label21)
        Me.Frame2.Controls.Add(Me.Label27)
        Me.Frame2.Controls.Add(Me.TextTrajCalc)
        Me.Frame2.Controls.Add(Me.Label28)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.TextTimeSpeed)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label26)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.TextMotAcc)
        Me.Frame2.Controls.Add(Me.Label22)
        Me.Frame2.Controls.Add(Me.Label23)
        Me.Frame2.Controls.Add(Me.TextMotDec)
        Me.Frame2.Controls.Add(Me.Label24)
        Me.Frame2.Controls.Add(Me.Label29)
        Me.Frame2.Controls.Add(Me.TextMotSpeed)
        Me.Frame2.Controls.Add(Me.Label30)
        Me.Frame2.Controls.Add(Me.Label31)
        Me.Frame2.Controls.Add(Me.TextMotDist)
        Me.Frame2.Controls.Add(Me.Label32)
        Me.Frame2.Controls.Add(Me.CmdValidate)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.Location = New System.Drawing.Point(12, 31)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(520, 140)
        Me.Frame2.TabIndex = 30
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "2 - Results"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Acceleration ramp"
        '
        'TextTrajAcc
        '
        Me.TextTrajAcc.BackColor = System.Drawing.SystemColors.Info
        Me.TextTrajAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrajAcc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTrajAcc.ReadOnly = True
        Me.TextTrajAcc.Location = New System.Drawing.Point(150, 20)
        Me.TextTrajAcc.Name = "TextTrajAcc"
        Me.TextTrajAcc.Size = New System.Drawing.Size(70, 20)
        Me.TextTrajAcc.TabIndex = 32
        Me.TextTrajAcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(224, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 33
        Me.Label25.Text = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Deceleration ramp"
        '
        'TextTrajDec
        '
        Me.TextTrajDec.BackColor = System.Drawing.SystemColors.Info
        Me.TextTrajDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrajDec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTrajDec.ReadOnly = True
        Me.TextTrajDec.Location = New System.Drawing.Point(150, 40)
        Me.TextTrajDec.Name = "TextTrajDec"
        Me.TextTrajDec.Size = New System.Drawing.Size(70, 20)
        Me.TextTrajDec.TabIndex = 35
        Me.TextTrajDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(224, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 36
        Me.Label36.Text = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "At constant speed"
        '
        'TextTrajSpeed
        '
        Me.TextTrajSpeed.BackColor = System.Drawing.SystemColors.Info
        Me.TextTrajSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrajSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTrajSpeed.ReadOnly = True
        Me.TextTrajSpeed.Location = New System.Drawing.Point(150, 60)
        Me.TextTrajSpeed.Name = "TextTrajSpeed"
        Me.TextTrajSpeed.Size = New System.Drawing.Size(70, 20)
        Me.TextTrajSpeed.TabIndex = 38
        Me.TextTrajSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(224, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 39
        Me.Label21.Text = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(4, 83)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Calculated displacement"
        '
        'TextTrajCalc
        '
        Me.TextTrajCalc.BackColor = System.Drawing.SystemColors.Info
        Me.TextTrajCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrajCalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTrajCalc.ReadOnly = True
        Me.TextTrajCalc.Location = New System.Drawing.Point(150, 80)
        Me.TextTrajCalc.Name = "TextTrajCalc"
        Me.TextTrajCalc.Size = New System.Drawing.Size(70, 20)
        Me.TextTrajCalc.TabIndex = 41
        Me.TextTrajCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(224, 83)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 42
        Me.Label28.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Time at constant speed"
        '
        'TextTimeSpeed
        '
        Me.TextTimeSpeed.BackColor = System.Drawing.SystemColors.Info
        Me.TextTimeSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTimeSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTimeSpeed.ReadOnly = True
        Me.TextTimeSpeed.Location = New System.Drawing.Point(150, 100)
        Me.TextTimeSpeed.Name = "TextTimeSpeed"
        Me.TextTimeSpeed.Size = New System.Drawing.Size(70, 20)
        Me.TextTimeSpeed.TabIndex = 44
        Me.TextTimeSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(224, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "s"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Continuous rotation: no displacement to reach"
        Me.Label26.AutoSize = False
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label26.Size = New System.Drawing.Size(240, 60)
        Me.Label26.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(260, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Motor acceleration time"
        '
        'TextMotAcc
        '
        Me.TextMotAcc.BackColor = System.Drawing.SystemColors.Info
        Me.TextMotAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMotAcc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMotAcc.ReadOnly = True
        Me.TextMotAcc.Location = New System.Drawing.Point(390, 20)
        Me.TextMotAcc.Name = "TextMotAcc"
        Me.TextMotAcc.Size = New System.Drawing.Size(70, 20)
        Me.TextMotAcc.TabIndex = 48
        Me.TextMotAcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(464, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "s"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(260, 43)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "Motor deceleration time"
        '
        'TextMotDec
        '
        Me.TextMotDec.BackColor = System.Drawing.SystemColors.Info
        Me.TextMotDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMotDec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMotDec.ReadOnly = True
        Me.TextMotDec.Location = New System.Drawing.Point(390, 40)
        Me.TextMotDec.Name = "TextMotDec"
        Me.TextMotDec.Size = New System.Drawing.Size(70, 20)
        Me.TextMotDec.TabIndex = 51
        Me.TextMotDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(464, 43)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "s"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(260, 63)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Motor speed"
        '
        'TextMotSpeed
        '
        Me.TextMotSpeed.BackColor = System.Drawing.SystemColors.Info
        Me.TextMotSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMotSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMotSpeed.ReadOnly = True
        Me.TextMotSpeed.Location = New System.Drawing.Point(390, 60)
        Me.TextMotSpeed.Name = "TextMotSpeed"
        Me.TextMotSpeed.Size = New System.Drawing.Size(70, 20)
        Me.TextMotSpeed.TabIndex = 54
        Me.TextMotSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(464, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "rpm"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(260, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Travel per motor turn"
        '
        'TextMotDist
        '
        Me.TextMotDist.BackColor = System.Drawing.SystemColors.Info
        Me.TextMotDist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMotDist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMotDist.ReadOnly = True
        Me.TextMotDist.Location = New System.Drawing.Point(390, 80)
        Me.TextMotDist.Name = "TextMotDist"
        Me.TextMotDist.Size = New System.Drawing.Size(70, 20)
        Me.TextMotDist.TabIndex = 57
        Me.TextMotDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(464, 83)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 58
        Me.Label32.Text = ""
        '
        'CmdValidate
        '
        Me.CmdValidate.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmdValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdValidate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdValidate.Location = New System.Drawing.Point(390, 106)
        Me.CmdValidate.Name = "CmdValidate"
        Me.CmdValidate.Size = New System.Drawing.Size(70, 24)
        Me.CmdValidate.TabIndex = 59
        Me.CmdValidate.Text = "Validate"
        Me.CmdValidate.UseVisualStyleBackColor = False
        Me.CmdValidate.Visible = False
        '
        'FrmTrajectory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(544, 183)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FrmTrajectory"
        Me.Text = "Trajectory"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuMotion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLinScrew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuLinPulley As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRotative As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumAcc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumDec As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumCourse As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumHvis As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumDpull As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumRatio As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OptContinue As System.Windows.Forms.RadioButton
    Friend WithEvents OptSector As System.Windows.Forms.RadioButton
    Friend WithEvents CmdCalculation As System.Windows.Forms.Button
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextTrajAcc As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextTrajDec As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextTrajSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextTrajCalc As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextTimeSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextMotAcc As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextMotDec As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextMotSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextMotDist As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CmdValidate As System.Windows.Forms.Button
End Class
