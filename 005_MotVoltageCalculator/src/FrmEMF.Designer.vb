<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEMF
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
        Me.LblMotor = New System.Windows.Forms.Label()
        Me.LblActual = New System.Windows.Forms.Label()
        Me.LblNew = New System.Windows.Forms.Label()
        Me.LblEMF = New System.Windows.Forms.Label()
        Me.TxtActEMF = New System.Windows.Forms.TextBox()
        Me.TxtNewEMF = New System.Windows.Forms.TextBox()
        Me.LblKt = New System.Windows.Forms.Label()
        Me.TxtActKt = New System.Windows.Forms.TextBox()
        Me.TxtNewKt = New System.Windows.Forms.TextBox()
        Me.LblR = New System.Windows.Forms.Label()
        Me.TxtActR = New System.Windows.Forms.TextBox()
        Me.TxtNewR = New System.Windows.Forms.TextBox()
        Me.LblL = New System.Windows.Forms.Label()
        Me.TxtActL = New System.Windows.Forms.TextBox()
        Me.TxtNewL = New System.Windows.Forms.TextBox()
        Me.LblIstall = New System.Windows.Forms.Label()
        Me.TxtActIstall = New System.Windows.Forms.TextBox()
        Me.TxtNewIstall = New System.Windows.Forms.TextBox()
        Me.LblImax = New System.Windows.Forms.Label()
        Me.TxtActImax = New System.Windows.Forms.TextBox()
        Me.TxtNewImax = New System.Windows.Forms.TextBox()
        Me.BtnHide = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblMotor
        '
        Me.LblMotor.AutoSize = True
        Me.LblMotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotor.Location = New System.Drawing.Point(6, 9)
        Me.LblMotor.Name = "LblMotor"
        Me.LblMotor.TabIndex = 0
        Me.LblMotor.Text = ""
        '
        'LblActual
        '
        Me.LblActual.AutoSize = True
        Me.LblActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblActual.Location = New System.Drawing.Point(172, 32)
        Me.LblActual.Name = "LblActual"
        Me.LblActual.TabIndex = 1
        Me.LblActual.Text = "Actual"
        '
        'LblNew
        '
        Me.LblNew.AutoSize = True
        Me.LblNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNew.Location = New System.Drawing.Point(237, 32)
        Me.LblNew.Name = "LblNew"
        Me.LblNew.TabIndex = 2
        Me.LblNew.Text = "New"
        '
        'LblEMF
        '
        Me.LblEMF.AutoSize = True
        Me.LblEMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEMF.Location = New System.Drawing.Point(6, 53)
        Me.LblEMF.Name = "LblEMF"
        Me.LblEMF.TabIndex = 3
        Me.LblEMF.Text = "EMF constant [Vrms/1000 rpm]"
        '
        'TxtActEMF
        '
        Me.TxtActEMF.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActEMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActEMF.Location = New System.Drawing.Point(166, 50)
        Me.TxtActEMF.Name = "TxtActEMF"
        Me.TxtActEMF.ReadOnly = True
        Me.TxtActEMF.Size = New System.Drawing.Size(55, 20)
        Me.TxtActEMF.TabIndex = 4
        Me.TxtActEMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewEMF
        '
        Me.TxtNewEMF.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewEMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewEMF.Location = New System.Drawing.Point(229, 50)
        Me.TxtNewEMF.Name = "TxtNewEMF"
        Me.TxtNewEMF.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewEMF.TabIndex = 5
        Me.TxtNewEMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblKt
        '
        Me.LblKt.AutoSize = True
        Me.LblKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblKt.Location = New System.Drawing.Point(6, 77)
        Me.LblKt.Name = "LblKt"
        Me.LblKt.TabIndex = 6
        Me.LblKt.Text = "Torque constant [Nm/Arms]"
        '
        'TxtActKt
        '
        Me.TxtActKt.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActKt.Location = New System.Drawing.Point(166, 74)
        Me.TxtActKt.Name = "TxtActKt"
        Me.TxtActKt.ReadOnly = True
        Me.TxtActKt.Size = New System.Drawing.Size(55, 20)
        Me.TxtActKt.TabIndex = 7
        Me.TxtActKt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewKt
        '
        Me.TxtNewKt.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewKt.Location = New System.Drawing.Point(229, 74)
        Me.TxtNewKt.Name = "TxtNewKt"
        Me.TxtNewKt.ReadOnly = True
        Me.TxtNewKt.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewKt.TabIndex = 8
        Me.TxtNewKt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblR
        '
        Me.LblR.AutoSize = True
        Me.LblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR.Location = New System.Drawing.Point(6, 101)
        Me.LblR.Name = "LblR"
        Me.LblR.TabIndex = 9
        Me.LblR.Text = "Ph-ph resistance [Ohm]"
        '
        'TxtActR
        '
        Me.TxtActR.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActR.Location = New System.Drawing.Point(166, 98)
        Me.TxtActR.Name = "TxtActR"
        Me.TxtActR.ReadOnly = True
        Me.TxtActR.Size = New System.Drawing.Size(55, 20)
        Me.TxtActR.TabIndex = 10
        Me.TxtActR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewR
        '
        Me.TxtNewR.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewR.Location = New System.Drawing.Point(229, 98)
        Me.TxtNewR.Name = "TxtNewR"
        Me.TxtNewR.ReadOnly = True
        Me.TxtNewR.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewR.TabIndex = 11
        Me.TxtNewR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblL
        '
        Me.LblL.AutoSize = True
        Me.LblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblL.Location = New System.Drawing.Point(6, 125)
        Me.LblL.Name = "LblL"
        Me.LblL.TabIndex = 12
        Me.LblL.Text = "Ph-ph inductance [mH]"
        '
        'TxtActL
        '
        Me.TxtActL.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActL.Location = New System.Drawing.Point(166, 122)
        Me.TxtActL.Name = "TxtActL"
        Me.TxtActL.ReadOnly = True
        Me.TxtActL.Size = New System.Drawing.Size(55, 20)
        Me.TxtActL.TabIndex = 13
        Me.TxtActL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewL
        '
        Me.TxtNewL.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewL.Location = New System.Drawing.Point(229, 122)
        Me.TxtNewL.Name = "TxtNewL"
        Me.TxtNewL.ReadOnly = True
        Me.TxtNewL.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewL.TabIndex = 14
        Me.TxtNewL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblIstall
        '
        Me.LblIstall.AutoSize = True
        Me.LblIstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIstall.Location = New System.Drawing.Point(6, 149)
        Me.LblIstall.Name = "LblIstall"
        Me.LblIstall.TabIndex = 15
        Me.LblIstall.Text = "Low speed current [Arms]"
        '
        'TxtActIstall
        '
        Me.TxtActIstall.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActIstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActIstall.Location = New System.Drawing.Point(166, 146)
        Me.TxtActIstall.Name = "TxtActIstall"
        Me.TxtActIstall.ReadOnly = True
        Me.TxtActIstall.Size = New System.Drawing.Size(55, 20)
        Me.TxtActIstall.TabIndex = 16
        Me.TxtActIstall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewIstall
        '
        Me.TxtNewIstall.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewIstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewIstall.Location = New System.Drawing.Point(229, 146)
        Me.TxtNewIstall.Name = "TxtNewIstall"
        Me.TxtNewIstall.ReadOnly = True
        Me.TxtNewIstall.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewIstall.TabIndex = 17
        Me.TxtNewIstall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblImax
        '
        Me.LblImax.AutoSize = True
        Me.LblImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImax.Location = New System.Drawing.Point(6, 173)
        Me.LblImax.Name = "LblImax"
        Me.LblImax.TabIndex = 18
        Me.LblImax.Text = "Maximal current [Arms]"
        '
        'TxtActImax
        '
        Me.TxtActImax.BackColor = System.Drawing.SystemColors.Window
        Me.TxtActImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtActImax.Location = New System.Drawing.Point(166, 170)
        Me.TxtActImax.Name = "TxtActImax"
        Me.TxtActImax.ReadOnly = True
        Me.TxtActImax.Size = New System.Drawing.Size(55, 20)
        Me.TxtActImax.TabIndex = 19
        Me.TxtActImax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNewImax
        '
        Me.TxtNewImax.BackColor = System.Drawing.SystemColors.Window
        Me.TxtNewImax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNewImax.Location = New System.Drawing.Point(229, 170)
        Me.TxtNewImax.Name = "TxtNewImax"
        Me.TxtNewImax.ReadOnly = True
        Me.TxtNewImax.Size = New System.Drawing.Size(55, 20)
        Me.TxtNewImax.TabIndex = 20
        Me.TxtNewImax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnHide
        '
        Me.BtnHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHide.Location = New System.Drawing.Point(239, 198)
        Me.BtnHide.Name = "BtnHide"
        Me.BtnHide.Size = New System.Drawing.Size(45, 23)
        Me.BtnHide.TabIndex = 21
        Me.BtnHide.Text = "Hide"
        Me.BtnHide.UseVisualStyleBackColor = False
        '
        'FrmEMF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(294, 228)
        Me.Controls.Add(Me.LblMotor)
        Me.Controls.Add(Me.LblActual)
        Me.Controls.Add(Me.LblNew)
        Me.Controls.Add(Me.LblEMF)
        Me.Controls.Add(Me.TxtActEMF)
        Me.Controls.Add(Me.TxtNewEMF)
        Me.Controls.Add(Me.LblKt)
        Me.Controls.Add(Me.TxtActKt)
        Me.Controls.Add(Me.TxtNewKt)
        Me.Controls.Add(Me.LblR)
        Me.Controls.Add(Me.TxtActR)
        Me.Controls.Add(Me.TxtNewR)
        Me.Controls.Add(Me.LblL)
        Me.Controls.Add(Me.TxtActL)
        Me.Controls.Add(Me.TxtNewL)
        Me.Controls.Add(Me.LblIstall)
        Me.Controls.Add(Me.TxtActIstall)
        Me.Controls.Add(Me.TxtNewIstall)
        Me.Controls.Add(Me.LblImax)
        Me.Controls.Add(Me.TxtActImax)
        Me.Controls.Add(Me.TxtNewImax)
        Me.Controls.Add(Me.BtnHide)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmEMF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Change EMF"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblMotor As Label
    Friend WithEvents LblActual As Label
    Friend WithEvents LblNew As Label
    Friend WithEvents LblEMF As Label
    Friend WithEvents TxtActEMF As TextBox
    Friend WithEvents TxtNewEMF As TextBox
    Friend WithEvents LblKt As Label
    Friend WithEvents TxtActKt As TextBox
    Friend WithEvents TxtNewKt As TextBox
    Friend WithEvents LblR As Label
    Friend WithEvents TxtActR As TextBox
    Friend WithEvents TxtNewR As TextBox
    Friend WithEvents LblL As Label
    Friend WithEvents TxtActL As TextBox
    Friend WithEvents TxtNewL As TextBox
    Friend WithEvents LblIstall As Label
    Friend WithEvents TxtActIstall As TextBox
    Friend WithEvents TxtNewIstall As TextBox
    Friend WithEvents LblImax As Label
    Friend WithEvents TxtActImax As TextBox
    Friend WithEvents TxtNewImax As TextBox
    Friend WithEvents BtnHide As Button
End Class
