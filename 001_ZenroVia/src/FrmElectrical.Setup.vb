Option Strict Off
Option Explicit On
Partial Friend Class FrmElectrical
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents lblRmin As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents TextUbr As System.Windows.Forms.TextBox
    Public WithEvents lblUbr As System.Windows.Forms.Label
    Public WithEvents CmbDrvXML As System.Windows.Forms.ComboBox
    Public WithEvents CmbMotXML As System.Windows.Forms.ComboBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer

    'Hides the close button of the dialog
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    ''' <summary>
    ''' Windows Forms reads this property when it creates the window handle, so the added style only
    ''' takes effect on a handle created after this override is in place.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starting from the base class's parameters keeps every other style the form already
            ' asks for and changes only the class style.
            Dim zParams As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' A bitwise Or sets the one bit and leaves the others alone: a ClassStyle of 8 becomes
            ' 8 Or 512 = 520. Applying it to a value that already has the bit changes nothing.
            zParams.ClassStyle = zParams.ClassStyle Or CP_NOCLOSE_BUTTON
            Return zParams
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Runs once, before the form is first shown. All set-up for this window happens here, in the
    ''' order below.
    ''' </summary>
    Private Sub FrmElectrical_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Tooltip texts are set in code, and calling SetToolTip again for the same control
        ' replaces its earlier text. Command1 and LabelVdc get tooltips as well as the input
        ' boxes.
        ToolTip1.SetToolTip(Command1, "Voltage, current & bandwidth calculation")
        ToolTip1.SetToolTip(LabelVdc, "DC bus drive voltage required")
        ToolTip1.SetToolTip(TextBandWidth, "Bandwidth of current regulator")
        ToolTip1.SetToolTip(TextImax, "Drive maximal current")
        ToolTip1.SetToolTip(TextInd, "Winding inductance")
        ToolTip1.SetToolTip(TextInom, "Drive nominal current")
        ToolTip1.SetToolTip(TextJrotor, "Motor rotor inertia")
        ToolTip1.SetToolTip(TextKe, "EMF constant")
        ToolTip1.SetToolTip(TextKt, "Torque constant")
        ToolTip1.SetToolTip(TextNetz, "Network AC voltage")
        ToolTip1.SetToolTip(TextPole, "Poles pair")
        ToolTip1.SetToolTip(TextRes, "Winding resistance")
        ToolTip1.SetToolTip(TextTypMot, "Motor type")
        ToolTip1.SetToolTip(TextTypVar, "Drive type")
        ' Clears the shared pole, EMF, resistance, inductance, mechanical and electrical speed, U
        ' and Vdc values before the refresh below, so the refresh does not show numbers left in
        ' these fields from earlier work.
        FrmMain.MotPole = 0
        FrmMain.MotEMF = 0
        FrmMain.MotRes = 0
        FrmMain.MotInd = 0
        FrmMain.OmegaMec = 0
        FrmMain.OmegaEl = 0
        FrmMain.U = 0
        FrmMain.Vdc = 0

        'Refresh values in Electrical form
        FrmMain.RefreshElectrical()

        'Call function to read the Motor Drive XML file
        ReadXMLMotDrv()

    End Sub

End Class
