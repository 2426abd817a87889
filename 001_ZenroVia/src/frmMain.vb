Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents FrameOp As System.Windows.Forms.GroupBox
    Friend WithEvents FrameComponents As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' A Friend field rather than a Const, so code elsewhere in the assembly can change it after
    ''' construction.
    ''' </summary>
    Friend TabSize As Int32 = 1024
    ''' <summary>
    ''' AppVersion and AppDate are plain Friend strings set when the form instance is built, so each
    ''' new FrmMain starts with these values.
    ''' </summary>
    Friend AppVersion As String = "1.0"
    Friend AppDate As String = "22.09.2026"

    ''' <summary>
    ''' Multiplying an angular speed in rad/s by 30/π gives rpm, because 60/(2π) = 30/π. For
    ''' example, 100 rad/s × 9.549 ≈ 954.9 rpm; dividing rpm by PiRad converts back.
    ''' </summary>
    Friend PiRad As Double = 30.0 / Math.PI
    ''' <summary>
    ''' Multiplying a mass in kg by this value gives its weight in newtons, for example 10 kg ×
    ''' 9.80665 = 98.07 N.
    ''' </summary>
    Friend cstN As Double = 9.80665  'costante peso standard[m/s2]
    ''' <summary>
    ''' Built once per instance from the current user's Documents folder plus a fixed subfolder
    ''' path. The trailing backslash lets a file name be appended directly. ReadOnly means only the
    ''' declaration or a constructor can set it.
    ''' </summary>
    ReadOnly Friend DocPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\ZALROVEX Sizing Tools Suite 1.0\ZenroVia\"

    'WORKING VARIABLES
    Friend VarTabA As String    'current file version string
    Friend VarTabB As String
    Friend VarTabC As String
    ''' <summary>
    ''' Declared without a size, so this array is Nothing until allocated with ReDim or assignment,
    ''' and indexing it before then throws NullReferenceException.
    ''' </summary>
    Friend InertiaDbl As Double()     'array for inserted inertia with automatic tabulations
    Friend InertiaStr As String()     'array for inserted inertia with automatic tabulations
    ''' <summary>
    ''' Starts at 0, the Integer default.
    ''' </summary>
    Friend InertiaNumber As Integer
    Friend LastInertia As String
    Friend InertiaValueStr As String
    Friend InertiaAdd As Double

    'Gear data
    Friend Ratio As Double
    ''' <summary>
    ''' These gear values are Doubles defaulting to 0. Dividing by an unset Ratio or GearEfficiency
    ''' yields Infinity or NaN instead of raising an exception.
    ''' </summary>
    Friend GearEfficiency As Double
    Friend InertiaAfterGear As Double
    Friend RatioMotLoad As Double  'ratio between motor and load speed
    Friend GearType As String

    'Inertias
    Friend GearInertia As Double
    ''' <summary>
    ''' All inertia fields start at 0.0 until assigned; nothing in these declarations links
    ''' TotalInertia to the other inertia values.
    ''' </summary>
    Friend DirectInertia As Double
    Friend MotorInertia As Double
    Friend ReflectedInertia As Double
    Friend TotalInertia As Double
    Friend AddMotorInertia As Double

    'Torque results
    Friend AvTorque As Double
    ''' <summary>
    ''' Torque results are separate Double fields with no initial values, so each reads 0 until some
    ''' code stores a result in it.
    ''' </summary>
    Friend AccTorque As Double
    Friend AccMaxTorque As Double
    Friend AccLoadTorque As Double
    Friend AccLoadMaxTorque As Double
    Friend LoadTorqueBeforeGear As Double
    Friend LoadTorqueAfterGear As Double
    Friend DecTorque As Double
    Friend DecMaxTorque As Double
    Friend DecLoadlessTorque As Double
    Friend DecLoadlessMaxTorque As Double

    'Cycle Times
    Friend TotalCycleTime As Double  'Total cycle time
    ''' <summary>
    ''' Cycle phase times default to 0, and TotalCycleTime is a separate field rather than a
    ''' computed property, so it is not updated when these change.
    ''' </summary>
    Friend AccTime As Double
    Friend ContTime As Double
    Friend DecTime As Double
    Friend HoldTime As Double
    Friend ProfileFactor As Double
    ''' <summary>
    ''' ProfileFactorStr is a separate string copy and is not tied to ProfileFactor; changing one
    ''' leaves the other as it was.
    ''' </summary>
    Friend ProfileFactorStr As String
    ''' <summary>
    ''' The explicit False initialisers match the Boolean default.
    ''' </summary>
    Friend LoadTorqueAck As Boolean = False
    Friend VerticalLoadAck As Boolean = False


    'Frequencies for Servo selecter
    Friend FreqTotInertia As Double
    Friend FreqReflInertia As Double
    Friend FreqAddInertia As Double
    Friend FreqPulsComp As Double
    Friend FreqPulsTors As Double
    Friend FreqKcomp As Double
    Friend FreqKtors As Double
    Friend FreqHscrew As Double
    Friend FreqDscrew As Double
    Friend FreqLscrew As Double
    ''' <summary>
    ''' These string fields are independent of the numeric frequency fields above and start as
    ''' Nothing.
    ''' </summary>
    Friend FreqTotInertiaStr As String
    Friend FreqReflInertiaStr As String

    Friend FreqComp As Double
    Friend FreqTors As Double
    Friend FreqEstComp1 As Double
    Friend FreqEstTors1 As Double
    Friend FreqEstComp2 As Double
    Friend FreqEstTors2 As Double

    'Trajectory parameters definitions
    Friend TypeMotion As String
    Friend TrajMotUnits As Double '[mm,deg]

    ''' <summary>
    ''' Being Const, TrajUnitLin and TrajUnitRot are implicitly Shared and their values are compiled
    ''' into any code that reads them; TrajUnit below is an ordinary instance field.
    ''' </summary>
    Friend Const TrajUnitLin = "mm"
    Friend Const TrajUnitRot = "deg"

    Friend TrajUnit As String

    Friend TrajTypeMotion As Boolean 'false=sing movement, true=multiple movement
    Friend TrajLinMotion As Boolean 'false=rotative, true=linear

    ''' <summary>
    ''' The trajectory Doubles default to 0, so any ratio taken between them before they are set
    ''' gives NaN or Infinity.
    ''' </summary>
    Friend TrajSector As Boolean
    Friend TrajAcc As Double
    Friend TrajMotAcc As Double
    Friend TrajDec As Double
    Friend TrajMotDec As Double
    Friend TrajTimeAtSpd As Double
    Friend TrajSpeed As Double
    Friend TrajMotSpeed As Double
    Friend TrajDistAcc As Double
    Friend TrajDistDec As Double
    Friend TrajDistTrans As Double
    Friend TrajDistTot As Double

    Friend TrajHscrew As Double
    Friend TrajRpulley As Double
    Friend TrajWay As Double
    Friend TrajGearRatio As Double

    'Motor Variables
    Friend MotType As String
    ''' <summary>
    ''' MotPole is the only Integer among the motor values; the rest are Doubles.
    ''' </summary>
    Friend MotPole As Integer
    Friend MotEMF As Double
    Friend MotKT As Double
    Friend MotRes As Double
    Friend MotInd As Double
    Friend MotNomSpeed As Double
    Friend MotMaxSpeed As Double
    Friend MotStallTorque As Double
    Friend MotNomTorque As Double
    Friend MotMaxTorque As Double
    Friend MotStallCurrent As Double
    Friend MotNomCurrent As Double
    Friend MotMaxCurrent As Double

    ''' <summary>
    ''' The motor catalogue arrays are declared unsized and stay Nothing until assigned. Nothing in
    ''' their declarations ties their lengths or indices together.
    ''' </summary>
    Friend MotTypeStr As String()
    Friend MotInertiaStr As String()
    Friend MotPoleStr As String()
    Friend MotPowerStr As String()
    Friend MotNomSpeedStr As String()
    Friend MotMaxSpeedStr As String()
    Friend MotEMFStr As String()
    Friend MotStallTorqueStr As String()
    Friend MotNomTorqueStr As String()
    Friend MotMaxTorqueStr As String()
    Friend MotKTStr As String()
    Friend MotStallCurrentStr As String()
    Friend MotNomCurrentStr As String()
    Friend MotMaxCurrentStr As String()
    Friend MotResStr As String()
    Friend MotIndStr As String()
    Friend MotSupplier As String()

    'Drive Variables
    Friend DrvType As String
    Friend DrvMains As Double
    Friend DrvNomCurrent As Double
    Friend DrvMaxCurrent As Double
    Friend DrvCurrBandWidth As Double
    Friend DrvCapa As Double
    Friend DrvBrMin As Double
    Friend DrvBrThresold As Double
    Friend DrvOverVolt As Double

    ''' <summary>
    ''' Like the motor arrays, the drive catalogue arrays are Nothing until assigned and carry no
    ''' declared length.
    ''' </summary>
    Friend DrvTypeStr As String()
    Friend DrvMainsStr As String()
    Friend DrvAcMainsStr As String()
    Friend DrvNomCurrentStr As String()
    Friend DrvMaxCurrentStr As String()
    Friend DrvCurrBandWidthStr As String()
    Friend DrvCapaStr As String()
    Friend DrvBrMinStr As String()
    Friend DrvBrThresoldStr As String()
    Friend DrvOverVoltStr As String()

    Friend DrvSupplier As String()

    'Servo Analysis results
    Friend AccCurrent As Double
    Friend AccMaxCurrent As Double
    Friend OmegaMec As Double
    Friend OmegaEl As Double
    Friend ErI As Double
    Friend LomegaI As Double
    Friend U As Double
    Friend Vdc As Double
    Friend CurrBandWidth As Double


    ''' <summary>
    ''' ProjectTitle and FileNameStructure are Nothing until assigned, so string operations on them
    ''' need a Nothing check first.
    ''' </summary>
    Friend ProjectTitle As String
    Friend FileNameStructure As String
    Friend FileBr As String  'Brake Database file
    Friend FileVolt As String 'Over voltage database file
    'RESERVED VARIABLES
    Friend ObsoleteVar As String = ""
    ''' <summary>
    ''' The ResVar strings carry no initialiser and read as Nothing until set.
    ''' </summary>
    Friend ResVar21 As String
    Friend ResVar20 As String
    Friend ResVar19 As String
    Friend ResVar18 As String
    Friend ResVar17 As String
    Friend ResVar16 As String
    Friend ResVar15 As String
    Friend ResVar14 As String
    Friend ResVar13 As String
    Friend ResVar12 As String
    Friend ResVar11 As String
    Friend ResVar10 As String
    Friend ResVar09 As String
    Friend ResVar08 As String
    Friend ResVar07 As String
    Friend ResVar06 As String
    Friend ResVar05 As String
    Friend ResVar04 As String
    Friend ResVar03 As String
    Friend ResVar02 As String
    Friend ResVar01 As String

#Region "Application bringing in front"
    ' Declare Win32 API functions to find the window and bring it
    ' to the foreground.
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function

    ''' <summary>
    ''' Unlike FindWindow, this and SetForegroundWindow are declared without SetLastError, so
    ''' Marshal.GetLastWin32Error is not meaningful after them. FindWindow returns IntPtr.Zero when
    ''' no window matches, and that handle should be checked before it is passed here.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    End Function

    ''' <summary>
    ''' SetForegroundWindow returns False when Windows refuses to move the window to the foreground.
    ''' Windows limits which processes may take the foreground.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Per the Win32 ShowWindow constants, 9 restores a minimised or maximised window to its normal
    ''' size and position when passed as nCmdShow.
    ''' </summary>
    Private Const SW_RESTORE = 9

#End Region

    ''' <summary>
    ''' Field initialisers such as DocPath and PiRad run before this constructor body, so they
    ''' already hold their values when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method and treat it as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalisation, and the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal releases the window handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
