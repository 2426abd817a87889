<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCylinder
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCylinder))
        Me.Command3 = New System.Windows.Forms.Button()
        Me.CmbMaterial = New System.Windows.Forms.ComboBox()
        Me.TextResultmCyl = New System.Windows.Forms.TextBox()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.TextJcyl = New System.Windows.Forms.TextBox()
        Me.Command7 = New System.Windows.Forms.Button()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdResCyl = New System.Windows.Forms.Button()
        Me.TextDens = New System.Windows.Forms.TextBox()
        Me.TextDiameter1Cyl = New System.Windows.Forms.TextBox()
        Me.TextDiameter2Cyl = New System.Windows.Forms.TextBox()
        Me.TextLenghtCyl = New System.Windows.Forms.TextBox()
        Me.TextWeight = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command3.Location = New System.Drawing.Point(131, 234)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(142, 24)
        Me.Command3.TabIndex = 9
        Me.Command3.Text = "Erase"
        Me.ToolTip1.SetToolTip(Me.Command3, "Effacement des variables locales")
        Me.Command3.UseVisualStyleBackColor = False
        '
        'CmbMaterial
        '
        Me.CmbMaterial.BackColor = System.Drawing.SystemColors.Window
        Me.CmbMaterial.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMaterial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbMaterial.Items.AddRange(New Object() {"aluminium", "steel", "hardened steel", "inox 304", "silver", "bronze", "copper", "iron", "cast", "brass", "nylon", "gold", "lead", "glass", "autre /other"})
        Me.CmbMaterial.Location = New System.Drawing.Point(103, 61)
        Me.CmbMaterial.Name = "CmbMaterial"
        Me.CmbMaterial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbMaterial.Size = New System.Drawing.Size(170, 21)
        Me.CmbMaterial.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.CmbMaterial, "Matière de l'élément")
        '
        'TextResultmCyl
        '
        Me.TextResultmCyl.AcceptsReturn = True
        Me.TextResultmCyl.BackColor = System.Drawing.SystemColors.Info
        Me.TextResultmCyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextResultmCyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextResultmCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextResultmCyl.Location = New System.Drawing.Point(103, 162)
        Me.TextResultmCyl.MaxLength = 0
        Me.TextResultmCyl.Name = "TextResultmCyl"
        Me.TextResultmCyl.ReadOnly = True
        Me.TextResultmCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextResultmCyl.Size = New System.Drawing.Size(115, 20)
        Me.TextResultmCyl.TabIndex = 14
        Me.TextResultmCyl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command5.Location = New System.Drawing.Point(9, 206)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(116, 24)
        Me.Command5.TabIndex = 6
        Me.Command5.Text = "Add to table"
        Me.ToolTip1.SetToolTip(Me.Command5, "Addition de l'inertie au tableau")
        Me.Command5.UseVisualStyleBackColor = False
        '
        'TextJcyl
        '
        Me.TextJcyl.AcceptsReturn = True
        Me.TextJcyl.BackColor = System.Drawing.SystemColors.Window
        Me.TextJcyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextJcyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextJcyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextJcyl.Location = New System.Drawing.Point(103, 41)
        Me.TextJcyl.MaxLength = 0
        Me.TextJcyl.Name = "TextJcyl"
        Me.TextJcyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextJcyl.Size = New System.Drawing.Size(170, 20)
        Me.TextJcyl.TabIndex = 0
        Me.TextJcyl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextJcyl, "Désignation de l'élément")
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Command7.Location = New System.Drawing.Point(131, 206)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(142, 24)
        Me.Command7.TabIndex = 7
        Me.Command7.Text = "Direct to the motor shaft"
        Me.ToolTip1.SetToolTip(Me.Command7, "Inertie ramenée directement au moteur après réduction")
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.AutoSize = True
        Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Option1.Location = New System.Drawing.Point(9, 22)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(80, 17)
        Me.Option1.TabIndex = 13
        Me.Option1.TabStop = True
        Me.Option1.Text = "Full cylinder"
        Me.ToolTip1.SetToolTip(Me.Option1, "Calcul pour un cylindre plein")
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.AutoSize = True
        Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Option2.Location = New System.Drawing.Point(182, 22)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(96, 17)
        Me.Option2.TabIndex = 12
        Me.Option2.TabStop = True
        Me.Option2.Text = "Hollow cylinder"
        Me.ToolTip1.SetToolTip(Me.Option2, "Calcul pour un cylindre creux")
        Me.Option2.UseVisualStyleBackColor = False
        '
        'CmdResCyl
        '
        Me.CmdResCyl.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CmdResCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdResCyl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdResCyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdResCyl.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CmdResCyl.Location = New System.Drawing.Point(9, 234)
        Me.CmdResCyl.Name = "CmdResCyl"
        Me.CmdResCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdResCyl.Size = New System.Drawing.Size(116, 24)
        Me.CmdResCyl.TabIndex = 8
        Me.CmdResCyl.Text = "Screw resonance"
        Me.ToolTip1.SetToolTip(Me.CmdResCyl, "Données relatives au calcul des fréquences propres de la vis")
        Me.CmdResCyl.UseVisualStyleBackColor = False
        Me.CmdResCyl.Visible = False
        '
        'TextDens
        '
        Me.TextDens.AcceptsReturn = True
        Me.TextDens.BackColor = System.Drawing.SystemColors.Window
        Me.TextDens.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDens.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDens.Location = New System.Drawing.Point(103, 82)
        Me.TextDens.MaxLength = 0
        Me.TextDens.Name = "TextDens"
        Me.TextDens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDens.Size = New System.Drawing.Size(115, 20)
        Me.TextDens.TabIndex = 2
        Me.TextDens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextDens, "Désignation de l'élément")
        '
        'TextDiameter1Cyl
        '
        Me.TextDiameter1Cyl.AcceptsReturn = True
        Me.TextDiameter1Cyl.BackColor = System.Drawing.SystemColors.Window
        Me.TextDiameter1Cyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDiameter1Cyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDiameter1Cyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDiameter1Cyl.Location = New System.Drawing.Point(103, 102)
        Me.TextDiameter1Cyl.MaxLength = 0
        Me.TextDiameter1Cyl.Name = "TextDiameter1Cyl"
        Me.TextDiameter1Cyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDiameter1Cyl.Size = New System.Drawing.Size(115, 20)
        Me.TextDiameter1Cyl.TabIndex = 3
        Me.TextDiameter1Cyl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextDiameter1Cyl, "Désignation de l'élément")
        '
        'TextDiameter2Cyl
        '
        Me.TextDiameter2Cyl.AcceptsReturn = True
        Me.TextDiameter2Cyl.BackColor = System.Drawing.SystemColors.Window
        Me.TextDiameter2Cyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDiameter2Cyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDiameter2Cyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDiameter2Cyl.Location = New System.Drawing.Point(103, 122)
        Me.TextDiameter2Cyl.MaxLength = 0
        Me.TextDiameter2Cyl.Name = "TextDiameter2Cyl"
        Me.TextDiameter2Cyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDiameter2Cyl.Size = New System.Drawing.Size(115, 20)
        Me.TextDiameter2Cyl.TabIndex = 4
        Me.TextDiameter2Cyl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextDiameter2Cyl, "Désignation de l'élément")
        '
        'TextLenghtCyl
        '
        Me.TextLenghtCyl.AcceptsReturn = True
        Me.TextLenghtCyl.BackColor = System.Drawing.SystemColors.Window
        Me.TextLenghtCyl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextLenghtCyl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLenghtCyl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextLenghtCyl.Location = New System.Drawing.Point(103, 142)
        Me.TextLenghtCyl.MaxLength = 0
        Me.TextLenghtCyl.Name = "TextLenghtCyl"
        Me.TextLenghtCyl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLenghtCyl.Size = New System.Drawing.Size(115, 20)
        Me.TextLenghtCyl.TabIndex = 5
        Me.TextLenghtCyl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextLenghtCyl, "Désignation de l'élément")
        '
        'TextWeight
        '
        Me.TextWeight.AcceptsReturn = True
        Me.TextWeight.BackColor = System.Drawing.SystemColors.Info
        Me.TextWeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextWeight.Location = New System.Drawing.Point(103, 182)
        Me.TextWeight.MaxLength = 0
        Me.TextWeight.Name = "TextWeight"
        Me.TextWeight.ReadOnly = True
        Me.TextWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextWeight.Size = New System.Drawing.Size(115, 20)
        Me.TextWeight.TabIndex = 11
        Me.TextWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(224, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "kg * m2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(7, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Result in"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(7, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Lenght"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(7, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Internal diameter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(7, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "External diameter"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(7, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Material"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(224, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "mm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(224, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(224, 146)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "mm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(7, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Description"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(7, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Weight"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(224, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "kg"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(7, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Density"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Frame1.Controls.Add(Me.CmbMaterial)
        Me.Frame1.Controls.Add(Me.TextResultmCyl)
        Me.Frame1.Controls.Add(Me.Command5)
        Me.Frame1.Controls.Add(Me.TextJcyl)
        Me.Frame1.Controls.Add(Me.Command7)
        Me.Frame1.Controls.Add(Me.Option1)
        Me.Frame1.Controls.Add(Me.Option2)
        Me.Frame1.Controls.Add(Me.CmdResCyl)
        Me.Frame1.Controls.Add(Me.TextWeight)
        Me.Frame1.Controls.Add(Me.TextDens)
        Me.Frame1.Controls.Add(Me.TextDiameter1Cyl)
        Me.Frame1.Controls.Add(Me.TextDiameter2Cyl)
        Me.Frame1.Controls.Add(Me.TextLenghtCyl)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.Controls.Add(Me.Label14)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Frame1.Location = New System.Drawing.Point(12, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(282, 266)
        Me.Frame1.TabIndex = 11
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "1 - Cylinder data"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(224, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "g/cm3"
        '
        'FrmCylinder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(306, 286)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCylinder"
        Me.Text = "Cylinder inertia"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CmbMaterial As System.Windows.Forms.ComboBox
    Public WithEvents TextResultmCyl As System.Windows.Forms.TextBox
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents TextJcyl As System.Windows.Forms.TextBox
    Public WithEvents Command7 As System.Windows.Forms.Button
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents CmdResCyl As System.Windows.Forms.Button
    Public WithEvents TextDens As System.Windows.Forms.TextBox
    Public WithEvents TextDiameter1Cyl As System.Windows.Forms.TextBox
    Public WithEvents TextDiameter2Cyl As System.Windows.Forms.TextBox
    Public WithEvents TextLenghtCyl As System.Windows.Forms.TextBox
    Public WithEvents TextWeight As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label7 As System.Windows.Forms.Label
End Class
