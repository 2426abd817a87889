Imports System.Runtime.InteropServices
Imports System.Math


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-control components, such as timers, so they can be disposed together with the
    ''' form. It stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The constants are kept in pairs, suffixed 1 and 2. As Doubles they start at 0, so dividing
    ''' by one before it is set gives Infinity or NaN instead of raising an exception.
    ''' </summary>
    Private _motorElectricalConstant1, _motorElectricalConstant2 As Double
    Private _motorMechanicalConstant1, _motorMechanicalConstant2 As Double

    ''' <summary>
    ''' There is one string array for each motor catalogue field. An array declared without a size
    ''' stays Nothing until it is assigned or ReDim'd, so indexing it earlier throws
    ''' NullReferenceException. The entries are text, so they must be parsed before any arithmetic,
    ''' and the result depends on the decimal separator the text uses.
    ''' </summary>
    Private MotTypeVar() As String
    Private MotInertiaVar() As String
    Private MotPoleVar() As String
    Private MotPowerVar() As String
    Private MotNomSpeedVar() As String
    Private MotMaxSpeedVar() As String
    Private MotVoltNomSpeedVar() As String
    Private MotVoltMaxSpeedVar() As String
    Private MotEMFVar() As String
    Private MotEMFVrpmVar() As String
    Private MotStallTorqueVar() As String
    Private MotNomTorqueVar() As String
    Private MotMaxTorqueVar() As String
    Private MotKTVar() As String
    Private MotStallCurrentVar() As String
    Private MotInomVar() As String
    Private MotImaxVar() As String
    Private MotResVar() As String
    Private MotIndVar() As String
    Private MotFlangeVar() As String
    Private MotLenghtVar() As String
    Private MotLenghtBrVar() As String
    Private MotSupplier() As String

    ''' <summary>
    ''' The drive catalogue fields follow the same rules as the motor arrays. Each is Nothing until
    ''' assigned, holds unparsed text, and must be converted before it is compared or computed with.
    ''' </summary>
    Private DrvTypeVar() As String
    Private DrvSupplyVar() As String
    Private DrvAcVar() As String
    Private DrvInomVar() As String
    Private DrvImaxVar() As String
    Private DrvBandVar() As String
    Private DrvCapaVar() As String
    Private DrvRbrakeVar() As String
    Private DrvThresholdVar() As String
    Private DrvOvervoltVar() As String
    Private DrvDimVar() As String
    Private GDPSDimVar() As String
    Private DrvSupplier() As String

    ''' <summary>
    ''' These values are Single, which carries about seven significant digits. Mixing them with the
    ''' Double fields widens them to Double without error, but keeps only Single precision.
    ''' </summary>
    Private MainsFrequency, MotFrequency, CalcFrequency As Single
    Private Vmains, Imains, Zpercent As Single
    Private Induct As Single
    Private Speed As Single
    ''' <summary>
    ''' Short holds −32768 to 32767. Integer division (\) or Mod by a zero Ppole throws
    ''' DivideByZeroException. Plain / first converts to Double, so dividing by zero yields
    ''' Infinity.
    ''' </summary>
    Private Ppole As Short
    ''' <summary>
    ''' The value equals 1000 × 2π / 60. One rpm is 2π/60 ≈ 0.10472 rad/s, so this factor is that
    ''' conversion scaled by 1000. For example, 3000 rpm divided by it gives about 28.65, while 3000
    ''' × 0.10472 gives about 314.16.
    ''' </summary>
    Private Const RpmToRadianFactor As Double = 104.71975511965977
    Private KtMot As Double
    ''' <summary>
    ''' A zero DeltaTime used as a divisor gives Infinity, and gives NaN when the numerator is also
    ''' zero (for example Acc2 = Acc1). Neither case throws, so a bad result can reach the display
    ''' unnoticed.
    ''' </summary>
    Private Acc2, Acc1 As Double
    Private DeltaTime As Double

    ''' <summary>
    ''' 9 is the Win32 SW_RESTORE command for ShowWindow. It activates and displays a window, and
    ''' returns a minimized or maximized window to its earlier size and position.
    ''' </summary>
    Private Const SW_RESTORE As Integer = 9

    ''' <summary>
    ''' Returns the handle of a top-level window whose class name and title match; passing Nothing
    ''' for either matches any value. It returns IntPtr.Zero when no window matches. SetLastError
    ''' lets Marshal.GetLastWin32Error report why the call failed.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="FindWindow", SetLastError:=True)>
    Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function

    ''' <summary>
    ''' The Boolean result reports whether the window was visible before the call, not whether the
    ''' call succeeded. A False result is therefore not an error.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ShowWindow")>
    Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Windows limits which process may take the foreground, so this can return False and leave
    ''' another window in front even when the handle is valid.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetForegroundWindow")>
    Private Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
    End Function

    Friend WithEvents LblMaxSpdMot As System.Windows.Forms.Label
    Friend WithEvents LblLenghtMot As System.Windows.Forms.Label
    Friend WithEvents LblNomSpdMot As System.Windows.Forms.Label
    Friend WithEvents LblLenghtBrMot As System.Windows.Forms.Label
    Friend WithEvents LblNomPowMot As System.Windows.Forms.Label
    Friend WithEvents LblJmot As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtTimeJerk As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtAcc1Jerk As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtAcc2Jerk As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BtnJerkCalc As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtJerkResult As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BtnJerkClear As System.Windows.Forms.Button
    Friend WithEvents BtnJerkCopy As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblBitNr As System.Windows.Forms.Label
    Friend WithEvents BtnDecHexCopyAll As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' An empty TextBox returns an empty string, never Nothing. Integer.Parse rejects an empty
    ''' string with FormatException, while TryParse returns False. Hexadecimal text needs
    ''' NumberStyles.HexNumber and must not include a prefix; for example "FF" parses to 255.
    ''' </summary>
    Friend WithEvents TxtDecU As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Convert.ToString(value, 2) drops leading zeros, so 5 becomes "101". Padding with PadLeft is
    ''' needed if a fixed bit width must be shown.
    ''' </summary>
    Friend WithEvents TxtBin As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtHex As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Parsing a value beyond the chosen integer type's range throws OverflowException. For
    ''' example, "4294967296" does not fit in UInteger, whose largest value is 4294967295.
    ''' </summary>
    Friend WithEvents TxtDec As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtnReacCopy As System.Windows.Forms.Button
    Friend WithEvents BtnDecHexClear As System.Windows.Forms.Button
    Friend WithEvents LblMotSupp As System.Windows.Forms.Label
    Friend WithEvents LblDrvSupp As System.Windows.Forms.Label
End Class
