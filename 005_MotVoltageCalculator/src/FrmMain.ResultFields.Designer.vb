Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents RdbAccCub As System.Windows.Forms.RadioButton
    Public WithEvents LblImax As System.Windows.Forms.Label
    Public WithEvents LblTxtAccTorque As System.Windows.Forms.Label
    Friend WithEvents LblValAccTorque As System.Windows.Forms.Label
    Public WithEvents LblEg2 As System.Windows.Forms.Label
    Public WithEvents LblEg1 As System.Windows.Forms.Label
    Friend WithEvents Help_Reactor As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents TxtMmax As System.Windows.Forms.TextBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents TxtMstall As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ChkAddReactor As System.Windows.Forms.CheckBox
    Friend WithEvents MnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblCurrFact As System.Windows.Forms.Label
    Public WithEvents LblIstallImax As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblCosPhiMot As System.Windows.Forms.Label
    Public WithEvents LblAllCosPhi As System.Windows.Forms.Label
    Friend WithEvents LblPfl As System.Windows.Forms.Label
    Public WithEvents LblResLosses As System.Windows.Forms.Label
    Friend WithEvents LblPjs As System.Windows.Forms.Label
    Public WithEvents LblStatorLosses As System.Windows.Forms.Label
    Friend WithEvents LblPmecMot As System.Windows.Forms.Label
    Friend WithEvents LblEffMot As System.Windows.Forms.Label
    Public WithEvents LblMechPower As System.Windows.Forms.Label
    Public WithEvents LblAllEfficiency As System.Windows.Forms.Label
    Public WithEvents LblAllElPower As System.Windows.Forms.Label
    Friend WithEvents LblPelMot As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents LblVphPh As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
End Class
