Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	
	' Modif 08/12/2011
    ' Version 1.0 beta
    ' -Check all value
    ' -Table for entering inertia value
    ' -optimizing menu
    ' -change texte in option explanation

#Region "Windows Form Designer generated code "
	Public WithEvents MnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents MnuHelpSearchForHelpOn As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents TextResultRedm As System.Windows.Forms.TextBox
	Public WithEvents TextJRedm As System.Windows.Forms.TextBox
	Public WithEvents FrameInertiaRatio As System.Windows.Forms.GroupBox
	Public WithEvents TextJMotm As System.Windows.Forms.TextBox
	Public WithEvents Texttot3m As System.Windows.Forms.TextBox
	Public WithEvents TextJtotalem As System.Windows.Forms.TextBox
	Public WithEvents TextEff As System.Windows.Forms.TextBox
	Public WithEvents TextRatio As System.Windows.Forms.TextBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label55 As System.Windows.Forms.Label
	Public WithEvents TextRatioFinal As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents FrameGear As System.Windows.Forms.GroupBox
	Public WithEvents Label64 As System.Windows.Forms.Label
	Public WithEvents TextResultatm As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents TextLoadTorque As System.Windows.Forms.TextBox
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents TextAddJMotm As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents TextLoadTorqueAfterGear As System.Windows.Forms.TextBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents LblLoadTorque As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Runs once when the window opens. It fixes the number format, sets the caption and tooltips,
    ''' sizes the inertia table, selects the default profile, then closes the sub-forms. Any
    ''' exception shows a warning box and skips every step after the one that failed.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Dim cloneCult As System.Globalization.CultureInfo
            ' Only cultures whose decimal separator is not a period are changed, so CStr output
            ' and the values typed by the user use "." on every machine.
            If System.Windows.Forms.Application.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "." Then
                ' The culture is cloned because the current culture object can be read-only. The
                ' clone can be edited and is then installed as the application culture.
                cloneCult = CType(System.Windows.Forms.Application.CurrentCulture.Clone,  _
                System.Globalization.CultureInfo)

                cloneCult.NumberFormat.NumberDecimalSeparator = "."
                System.Windows.Forms.Application.CurrentCulture = cloneCult
                System.Threading.Thread.CurrentThread.CurrentCulture = cloneCult
            End If
            'Apply current car of decimal separator

            Me.Text = "ZALROVEX Sizing Tools Suite 1.0 - Motion Calculator for rotative AC servomotors applications " & AppVersion
            'Display version of application (see module)

            'Put ToolTip on Buttons of toolbar
            ToolTip1.SetToolTip(CmdCyl, "Cylinder inertia")
            ToolTip1.SetToolTip(CmdFix, "Inertia with known value")
            ToolTip1.SetToolTip(CmdMotVar, "Motor and drive selection, electrical data")
            ToolTip1.SetToolTip(CmdRay, "Pulley drive")
            ToolTip1.SetToolTip(CmdScrew, "Ball-screw drive")
            ToolTip1.SetToolTip(CmdTraj, "Trajectory calculation")
            ToolTip1.SetToolTip(List1, "Double-click on a line to delete it")

            ToolTip1.SetToolTip(Trapezoid, "Linear acceleration")
            ToolTip1.SetToolTip(Scubic, "S-cubic acceleration")
            ToolTip1.SetToolTip(Ssinus, "S-sinus acceleration")
            ToolTip1.SetToolTip(TextAccTime, "Motor acceleration time")
            ToolTip1.SetToolTip(TextConstTime, "Holding time at constant speed")
            ToolTip1.SetToolTip(TextDecTime, "Motor deceleration time")
            ToolTip1.SetToolTip(TextEff, "Gearbox efficiency")
            ToolTip1.SetToolTip(TextJMotm, "Motor rotor inertia")
            ToolTip1.SetToolTip(TextAddJMotm, "Additional motor rotor inertia")
            ToolTip1.SetToolTip(TextJRedm, "Gearbox inertia")
            ToolTip1.SetToolTip(TextRatio, "Gear ratio")
            ToolTip1.SetToolTip(TextSpeed, "Motor maximal speed")
            ToolTip1.SetToolTip(TextTypRed, "Gearbox type")
            ToolTip1.SetToolTip(TextWaitTime, "Waiting time")

            ToolTip1.SetToolTip(Label47, "Manual entry of torque load if known")
            ToolTip1.SetToolTip(Label1, "Torque resulting from acceleration, deceleration and effective on motor shaft")

            ' ReDim makes both arrays run from 0 to TabSize. Entries are used from index 1 only,
            ' as the erase loops below show.
            ReDim InertiaDbl(TabSize)
            ReDim InertiaStr(TabSize)
            ' Called after the arrays exist, so the table is built from freshly zeroed entries.
            TabRefresh()
            'Initialization of arrays and table of inertias

            Trapezoid.Checked = True
            ' ProfileFactor 1 goes with the trapezoid option checked just above. The two must be
            ' set together or the profile shown and the one used would differ.
            ProfileFactor = 1
            'Default value of acceleration profile: trapezoidal

            UnloaderForms()
            'Close all sub-forms

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Clears the VB Err object, so an error from startup does not carry over into later
            ' Err.Description reads.
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Brings the suite's launcher to the front when this window closes. The launcher is found by
    ''' its exact caption, read from AppRelease.txt in the program's own folder.
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim WindowCaption As String = System.IO.File.ReadAllText(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppRelease.txt"))
            ' FindWindow with no class name matches any top-level window whose title equals the
            ' whole file text. Trailing spaces or a newline in the file would prevent a match.
            Dim hWnd As IntPtr = FindWindow(Nothing, WindowCaption)
            ' If no window has that caption, nothing is activated and the form is still disposed.
            If hWnd <> IntPtr.Zero Then
                ' The window is first shown with ShowWindow, then SetForegroundWindow gives it
                ' focus.
                ShowWindow(hWnd, SW_RESTORE)
                SetForegroundWindow(hWnd)
            End If
            'Set focus on MDI Parent Form, to use with dynamic PLC linking
            Dispose() 'Dispose current form

        Catch ex As Exception
            MessageBox.Show(Err.Description,"")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Ratio 1 with efficiency 1 is a 1:1 gear without losses, so nothing is scaled until the user
    ''' enters real gearbox data. Each value is written to its global and its text box.
    ''' </summary>
    Private Sub InitRatio()
        Ratio = 1
        TextRatio.Text = CStr(Ratio)
        GearEfficiency = 1
        TextEff.Text = CStr(GearEfficiency)
    End Sub

    ''' <summary>
    ''' Resets only the global inertia values. The inertia text boxes are updated later, when
    ''' RefreshMain runs.
    ''' </summary>
    Private Sub InitInertia()
        InertiaAdd = 0
        InertiaAfterGear = 0
        GearInertia = 0
        GearType = ""
        MotorInertia = 0
        ReflectedInertia = 0
        DirectInertia = 0
        TotalInertia = 0
        RatioMotLoad = 0
    End Sub

    ''' <summary>
    ''' All four cycle times are set to zero in both the globals and their text boxes. MathCycle
    ''' runs last so the derived cycle values are rebuilt from these zeros.
    ''' </summary>
    Friend Sub InitTime()
        AccTime = 0
        TextAccTime.Text = CStr(AccTime)
        ContTime = 0
        TextConstTime.Text = CStr(ContTime)
        DecTime = 0
        TextDecTime.Text = CStr(DecTime)
        HoldTime = 0
        TextWaitTime.Text = CStr(HoldTime)
        MathCycle()
    End Sub

    ''' <summary>
    ''' Only the global torque values are cleared here. No text box is touched, so the display
    ''' changes only after a refresh.
    ''' </summary>
    Friend Sub InitTorque()
        AccLoadTorque = 0
        AccLoadMaxTorque = 0
        DecLoadlessTorque = 0
        DecLoadlessMaxTorque = 0
        LoadTorqueBeforeGear = 0
        LoadTorqueAfterGear = 0
    End Sub

    ''' <summary>
    ''' Clears the selected motor: its type label on this form, every motor field on FrmElectrical,
    ''' and the motor constants and derived electrical values. Referring to FrmElectrical by name
    ''' uses its default instance.
    ''' </summary>
    Friend Sub InitMotor()
        MotType = ""
        Label73.Text = ""
        With FrmElectrical
            .TextTypMot.Text = ""
            .TextPole.Text = ""
            .TextKt.Text = ""
            .TextKe.Text = ""
            .TextRes.Text = ""
            .TextInd.Text = ""
            .TextJrotor.Text = ""
            .TextI.Text = ""
            .TextIPeak.Text = ""
            .TextSpeedInd.Text = ""
            .TextResult.Text = ""
            .TextBand.Text = ""
        End With
        ' MotorInertia is also set to zero by InitInertia. Either routine alone leaves it at zero.
        MotorInertia = 0
        MotPole = 0
        MotEMF = 0
        MotKT = 0
        MotRes = 0
        MotInd = 0
        MotNomSpeed = 0
        MotStallTorque = 0
        MotNomTorque = 0
        MotMaxTorque = 0
        MotStallCurrent = 0
        MotNomCurrent = 0
        MotMaxCurrent = 0
        AccCurrent = 0
        AccMaxCurrent = 0
        OmegaMec = 0
        OmegaEl = 0
        ErI = 0
        LomegaI = 0
        U = 0
        Vdc = 0
        CurrBandWidth = 0
    End Sub

    ''' <summary>
    ''' Clears the drive selection the same way as InitMotor: the label on this form, the drive
    ''' fields on FrmElectrical, and the drive ratings and braking values.
    ''' </summary>
    Friend Sub InitDrive()
        DrvType = ""
        Label75.Text = ""
        With FrmElectrical
            .TextTypVar.Text = ""
            .TextNetz.Text = ""
            .TextImax.Text = ""
            .TextBandWidth.Text = ""
        End With
        DrvMains = 0
        DrvNomCurrent = 0
        DrvMaxCurrent = 0
        DrvCurrBandWidth = 0
        DrvBrMin = 0
        DrvCapa = 0
        DrvBrThresold = 0
        DrvOverVolt = 0
    End Sub

    ''' <summary>
    ''' Resets the ball-screw resonance data: stiffnesses, frequencies, estimates and their text
    ''' forms. It also clears every input and result box on FrmFrequence.
    ''' </summary>
    Friend Sub InitFreqScrew()
        FreqTotInertia = 0
        FreqReflInertia = 0
        FreqAddInertia = 0
        FreqPulsComp = 0
        FreqPulsTors = 0
        FreqKcomp = 0
        FreqKtors = 0
        FreqHscrew = 0
        FreqDscrew = 0
        FreqLscrew = 0
        FreqComp = 0
        FreqTors = 0
        FreqEstComp1 = 0
        FreqEstTors1 = 0
        FreqEstComp2 = 0
        FreqEstTors2 = 0
        FreqTotInertiaStr = ""
        FreqReflInertiaStr = ""
        With FrmFrequence
            .TextJ1.Text = ""
            .TextJ2.Text = ""
            .TextHvis.Text = ""
            .TextDvis.Text = ""
            .TextLvis.Text = ""
            .TextFcomp.Text = ""
            .TextFtors.Text = ""
            .TextEstComp.Text = ""
            .TextEstTors.Text = ""
            .TextEstComp2.Text = ""
            .TextEstTors2.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Puts FrmTrajectory back to its starting state. It clears results, hides the numeric inputs
    ''' and option buttons, shows the default labels and re-enables the motion menu.
    ''' </summary>
    Friend Sub InitTrajectory()
        TypeMotion = ""
        TrajAcc = 0
        TrajMotAcc = 0
        TrajDec = 0
        TrajMotDec = 0
        TrajSpeed = 0
        TrajMotSpeed = 0
        TrajDistAcc = 0
        TrajDistDec = 0
        TrajDistTrans = 0
        TrajDistTot = 0
        TrajWay = 0
        ' The gear ratio falls back to 1, and NumRatio shows that value rather than staying blank
        ' like the other inputs.
        TrajGearRatio = 1
        TrajMotUnits = 0
        TrajSector = False
        With FrmTrajectory
            .Label1.Visible = False
            .Label2.Visible = False
            .Label3.Visible = False
            .Label4.Text = ""
            .Label5.Text = ""
            .Label6.Text = ""
            .Label7.Visible = False
            .Label8.Visible = False
            .Label9.Visible = False
            .Label10.Visible = False
            .Label11.Visible = False
            .Label12.Text = ""
            .Label13.Visible = False
            .Label17.Text = ""
            .Label20.Visible = True
            .Label21.Visible = True
            .Label21.Text = ""
            .Label25.Text = ""
            .Label26.Visible = False
            .Label27.Visible = True
            .Label28.Text = ""
            .Label28.Visible = True
            .Label36.Text = ""
            .NumAcc.Text = ""
            .NumCourse.Text = ""
            .NumDec.Text = ""
            .NumDpull.Text = ""
            .NumHvis.Text = ""
            .NumRatio.Text = CStr(TrajGearRatio)
            .NumSpeed.Text = ""
            .NumRatio.Visible = False
            .NumAcc.Visible = False
            .NumSpeed.Visible = False
            .NumDec.Visible = False
            .NumHvis.Visible = False
            .NumDpull.Visible = False
            .NumCourse.Visible = False
            .Frame1.Visible = False
            .MnuMotion.Enabled = True
            .TextTrajAcc.Text = ""
            .TextTrajDec.Text = ""
            .TextTrajSpeed.Visible = True
            .TextTrajCalc.Visible = True
            .TextTimeSpeed.Visible = True
            .TextTrajSpeed.Text = ""
            .TextTrajCalc.Text = ""
            .TextMotAcc.Text = ""
            .TextMotDec.Text = ""
            .TextMotSpeed.Text = ""
            .TextTimeSpeed.Text = ""
            .TextTimeSpeed.Text = ""
            .TextMotDist.Text = ""
            .OptContinue.Visible = False
            .OptSector.Visible = False
            .CmdValidate.Visible = False
            ' Moves Frame2 up and shrinks the window, because the frames and inputs hidden above
            ' no longer need space.
            .Frame2.Top = 31
            .Height = 222
        End With
    End Sub


	''' <summary>
	''' Full reset used to start a new sizing. It clears the inertia list, every calculation group
	''' and the motor and drive selection. Each Init step runs before its Refresh so the windows
	''' show zeros, and the trajectory window is reset last.
	''' </summary>
	Friend Sub EraseForm1Var1()
        Dim i As Integer
        List1.Items.Clear()
		' Clears slots 1 to TabSize, matching the range used by the table. Slot 0 is not touched.
		For i = 1 To TabSize
			InertiaDbl(i) = 0
			InertiaStr(i) = ""
		Next i
		' InertiaNumber counts entries in the table, so zero marks it empty for the next addition.
		InertiaNumber = 0
        InitRatio()
        InitTime()
        InitTorque()
        InitInertia()
        InitMotor()
        InitDrive()
        InitFreqScrew()

		RefreshTab()
		' Checking the trapezoid option here restores the default profile along with the main
		' window refresh that follows.
		Trapezoid.Checked = True
		RefreshMain()
		RefreshElectrical()
        RefreshFrequence()
        InitTrajectory()
		' These captions are put back to their default wording, in case other code has changed
		' them.
		LblLoadTorque.Text = "Load (e.g. friction)"
		LblAcc.Text = "Acceleration"
		LblDec.Text = "Deceleration"
		FrameCycle.Text = "2 - Cycle, motion profile and torque"
	End Sub
	
	''' <summary>
	''' Partial reset: clears inertias, gearbox, times, torques and resonance data. It leaves the
	''' motor, drive and trajectory untouched, and it does not run RefreshTab or reset the profile
	''' option and captions as EraseForm1Var1 does.
	''' </summary>
	Friend Sub EraseForm1Var2()
        Dim i As Integer

        List1.Items.Clear()
		For i = 1 To TabSize
			InertiaDbl(i) = 0
			InertiaStr(i) = ""
		Next i
		InertiaNumber = 0
		InitRatio()
		InitTime()
		InitTorque()
		InitInertia()
		InitFreqScrew()
		RefreshMain()
		RefreshElectrical()
		RefreshFrequence()
	End Sub
End Class
