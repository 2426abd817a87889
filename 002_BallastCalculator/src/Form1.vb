Imports System.IO
Imports System.Globalization
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appended to the window title on load; the leading space keeps the version apart from the
    ''' existing title text.
    ''' </summary>
    Friend AppVersion As String = " 1.0" '---> App release
    Friend AppDate As String = " / 22.09.2026"
    ''' <summary>
    ''' Both folders sit under the user's Documents folder, and each path ends in a backslash, so a
    ''' file name can be appended directly to form a full path.
    ''' </summary>
    ReadOnly FilesPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\ZALROVEX Sizing Tools Suite 1.0\Braking Resistor\"
    ReadOnly FilesPathBr As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\ZALROVEX Sizing Tools Suite 1.0\Zalrovex Calculator\"
    ''' <summary>
    ''' Starts False; no member shown here reads or changes it.
    ''' </summary>
    Private XMLack As Boolean = False

    '+++++++++++++ feeding arrays ++++++++++++++++++++
    Private MotTypeVar() As String
    ''' <summary>
    ''' These motor and drive arrays are declared without bounds, so each one stays Nothing until it
    ''' is assigned. Because they hold strings, any numeric use has to parse the values, and parsing
    ''' follows the culture set on load.
    ''' </summary>
    Private MotInertiaVar() As String
    Private MotPoleVar() As String
    Private MotPowerVar() As String
    Private MotNomSpeedVar() As String
    Private MotMaxSpeedVar() As String
    Private MotEMFVar() As String
    Private MotStallTorqueVar() As String
    Private MotNomTorqueVar() As String
    Private MotMaxTorqueVar() As String
    Private MotKTVar() As String
    Private MotStallCurrentVar() As String
    Private MotInomVar() As String
    Private MotImaxVar() As String
    Private MotResVar() As String
    Private MotIndVar() As String
    Private MotSupplier() As String

    ''' <summary>
    ''' The drive arrays below follow the same pattern as the motor arrays above.
    ''' </summary>
    Private DrvTypeVar() As String '--> Siemens, Beckhoff, ABB,Schneider, Lenze, Elettrovetttura, Omron, Danaher (Kollmorgen, Yaskawa) 
    Private DrvSupplyVar() As String
    Private DrvAcVar() As String
    Private DrvInomVar() As String
    Private DrvImaxVar() As String
    Private DrvBandVar() As String
    Private DrvCapaVar() As String
    Private DrvRbrakeVar() As String
    Private DrvThresholdVar() As String
    Private DrvOvervoltVar() As String
    Private DrvSupplier() As String
    '++++++++++++++ end of feeding arrays
    '+++++++++++++  Variables +++++++++++++++++++ 
    Private Efficiency As Double = 1
    ''' <summary>
    ''' All working values start at 0, and Efficiency starts at 1. They keep these values until the
    ''' form's inputs are read into them.
    ''' </summary>
    Private RotInertia As Double = 0
    Private LoadTorque As Double = 0
    Private DecTime As Double = 0
    Private CycTime As Double = 0
    Private StartSpeed As Double = 0
    Private EndSpeed As Double = 0
    ''' <summary>
    ''' The only non-zero integer default among these fields; the code shown does not give its
    ''' values a meaning.
    ''' </summary>
    Private TypeOfRun As Integer = 1
    Private AverageCurrent As Double = 0
    Private AverageSpeed As Double = 0
    Private TregPhase As Double = 0
    Private Energy As Double = 0
    Private DecTorque As Double = 0
    Private LoadPower As Double = 0
    Private DrvDCbus As Double = 0
    Private DrvCapacitor As Double = 0

    ''' <summary>
    ''' This container belongs to the designer pattern and is the place where non-control components
    ''' created by InitializeComponent are kept.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    '---------- screen window showing a message -------
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function
    ''' <summary>
    ''' ShowWindow returns the window's previous visibility rather than success, and both return
    ''' values are ignored here. SetForegroundWindow can be refused under Windows' foreground rules,
    ''' in which case the restored window simply stays behind.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    End Function
    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Passing this value to ShowWindow restores a minimized or maximized window to its previous
    ''' size and position.
    ''' </summary>
    Const SW_RESTORE As Integer = 9

    ''' <summary>
    ''' The WithEvents controls above exist only after InitializeComponent runs, so their Handles
    ''' clauses take effect from this point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Everything in the load sequence shares one Try. If any step throws, the steps after it are
    ''' skipped and only the message is shown.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The culture is changed only when its decimal separator differs, so a culture that
            ' already uses a point is left untouched.
            If (Application.CurrentCulture.NumberFormat.NumberDecimalSeparator <> ".") Then
                ' The current culture's NumberFormat can be read-only, so a clone is changed and
                ' then assigned back. After this, a value such as 1.5 formats and parses as "1.5"
                ' instead of "1,5".
                Dim cultureInfo As CultureInfo = CType(Application.CurrentCulture.Clone(), CultureInfo)
                cultureInfo.NumberFormat.NumberDecimalSeparator = "."
                Application.CurrentCulture = cultureInfo
                System.Threading.Thread.CurrentThread.CurrentCulture = cultureInfo
            End If

            ' The title is changed after the culture switch, which has no effect on it.
            Text = Text & AppVersion

            ' The lists are read before InitForm runs, and both depend on the culture already
            ' being set above.
            ReadXMLMotDrv()
            InitForm()

        Catch ex As Exception
            ' Inside the Catch, the VB Err object carries the caught exception's message.
            ' Err.Clear then resets it so later checks of Err do not see this error.
            ShowMsg(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' On close, the form looks for another top-level window whose title is stored in a text file,
    ''' brings that window back, and then disposes itself.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            '++ this restore the main form (here !!!..text) and then set the focus on it
            Dim RelFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppRelease.txt")
            ' The path is built from the application's own folder, so it does not depend on the
            ' current working directory. If the file cannot be read, ReadAllText throws, control jumps to the
            ' Catch, and the Dispose call below is not reached.
            Dim RelElem As String = File.ReadAllText(RelFile)
            ' With a null class name, FindWindow matches any top-level window whose title equals
            ' the file's whole text exactly, including any trailing line break. It returns
            ' IntPtr.Zero when no window matches.
            Dim hWnd As IntPtr = FindWindow(Nothing, RelElem) '--> Frm = Parent of the App (with its release details -> see options form) and RelFile = file where the Parent name is saved...
            ' When no window matches, nothing is restored and closing goes on.
            If hWnd <> IntPtr.Zero Then 'if found...:
                ShowWindow(hWnd, SW_RESTORE)
                SetForegroundWindow(hWnd)
            End If

            ' Dispose runs inside FormClosing, so the form's controls and the designer components
            ' are released while the close is still in progress.
            Dispose() 'Dispose all form

        Catch ex As Exception
            ' The same message-and-clear handling as on load; a failure here reports the error
            ' without cancelling the close.
            ShowMsg(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub
End Class
