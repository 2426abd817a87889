<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReactor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReactor))
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtTotInduct = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtInduct = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ScrImpRatio = New System.Windows.Forms.HScrollBar()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(206, 129)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "mH"
        '
        'TxtTotInduct
        '
        Me.TxtTotInduct.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTotInduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotInduct.Location = New System.Drawing.Point(151, 126)
        Me.TxtTotInduct.Name = "TxtTotInduct"
        Me.TxtTotInduct.ReadOnly = True
        Me.TxtTotInduct.Size = New System.Drawing.Size(49, 20)
        Me.TxtTotInduct.TabIndex = 29
        Me.TxtTotInduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(145, 110)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Total ph-ph inductance"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(111, 129)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "mH"
        '
        'TxtInduct
        '
        Me.TxtInduct.BackColor = System.Drawing.SystemColors.Window
        Me.TxtInduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInduct.Location = New System.Drawing.Point(56, 126)
        Me.TxtInduct.Name = "TxtInduct"
        Me.TxtInduct.ReadOnly = True
        Me.TxtInduct.Size = New System.Drawing.Size(49, 20)
        Me.TxtInduct.TabIndex = 26
        Me.TxtInduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(52, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Reactor value"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Image = My.Resources.Resources.Output_React
        Me.Label17.Location = New System.Drawing.Point(51, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(184, 57)
        Me.Label17.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(275, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "4%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(3, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(275, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Inductance impedance ratio => voltage drop (0.1 - 100%)"
        '
        'ScrImpRatio
        '
        Me.ScrImpRatio.Location = New System.Drawing.Point(6, 89)
        Me.ScrImpRatio.Maximum = 1009
        Me.ScrImpRatio.Minimum = 1
        Me.ScrImpRatio.Name = "ScrImpRatio"
        Me.ScrImpRatio.Size = New System.Drawing.Size(266, 18)
        Me.ScrImpRatio.TabIndex = 21
        Me.ScrImpRatio.Value = 1
        '
        'FrmReactor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(311, 154)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TxtTotInduct)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ScrImpRatio)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtInduct)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label19)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FrmReactor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Additional output reactor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As Label
    Friend WithEvents TxtTotInduct As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TxtInduct As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents ScrImpRatio As HScrollBar
End Class
