<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents RtfMotorData As System.Windows.Forms.RichTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmData))
        Me.RtfMotorData = New System.Windows.Forms.RichTextBox()
        Me.BtnHide = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RtfMotorData
        '
        Me.RtfMotorData.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RtfMotorData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtfMotorData.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfMotorData.Location = New System.Drawing.Point(12, 12)
        Me.RtfMotorData.Name = "RtfMotorData"
        Me.RtfMotorData.ReadOnly = True
        Me.RtfMotorData.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RtfMotorData.Size = New System.Drawing.Size(360, 291)
        Me.RtfMotorData.TabIndex = 7
        Me.RtfMotorData.Text = ""
        '
        'BtnHide
        '
        Me.BtnHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHide.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnHide.Location = New System.Drawing.Point(327, 280)
        Me.BtnHide.Name = "BtnHide"
        Me.BtnHide.Size = New System.Drawing.Size(45, 23)
        Me.BtnHide.TabIndex = 8
        Me.BtnHide.Text = "Hide"
        Me.BtnHide.UseVisualStyleBackColor = False
        '
        'FrmData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(384, 316)
        Me.Controls.Add(Me.BtnHide)
        Me.Controls.Add(Me.RtfMotorData)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MaximizeBox = False
        Me.Name = "FrmData"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Motor data"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnHide As System.Windows.Forms.Button
End Class
