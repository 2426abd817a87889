' Tests that drive the main window and its child windows only through their controls: they type
' into text boxes, click buttons and menus, then compare the shown strings with values worked out
' by hand. Start, AddKnownInertia, SetCycle, StartWithCycle and StartWithMotorAndDrive build the
' shared starting states. Every test wraps its work in a ModalAnswers block: its Messages list
' gathers the message texts shown, and the paths given to its constructor answer the file dialogs
' in click order. Every test ends with FrmMain.Close.
Imports System.IO
Imports ZenroVia.My

Public Class FrmMainTests
    Inherits WindowTests

    ''' <summary>
    ''' Uses the My default instance, so child windows reached through MyProject.Forms are the same
    ''' ones the main window's buttons show; DoEvents lets the shown window finish its load handling
    ''' before any input is typed.
    ''' </summary>
    Private Shared Function Start() As FrmMain
        Dim f As FrmMain = MyProject.Forms.FrmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Opens the known-inertia window from the main window and clicks its add button, so each call
    ''' fills the next free row of the inertia table.
    ''' </summary>
    Private Shared Sub AddKnownInertia(f As FrmMain, value As String, description As String)
        f.CmdFix.PerformClick()
        Dim known = MyProject.Forms.FrmJfix
        known.TextJfix.Text = description
        known.TextValueFix.Text = value
        known.Command5.PerformClick()
    End Sub

    ''' <summary>A known load inertia of 0.009 and a motor of 0.001 kg·m², 3000 rpm, 0.1/0.8/0.1 s and 1 Nm.</summary>
    Private Shared Function StartWithCycle() As FrmMain
        ' The total inertia is 0.009 + 0.001 = 0.01 kg·m², which gives the round torques checked
        ' in CycleGivesTorquesAndTheRmsTorque.
        Dim f = Start()
        AddKnownInertia(f, "0.009", "Load")
        f.TextJMotm.Text = "0.001"
        SetCycle(f, "0.8", "0")
        Return f
    End Function

    ''' <summary>3000 rpm, 0.1 s ramps, the given constant-speed and wait times, and 1 Nm of load.</summary>
    Private Shared Sub SetCycle(f As FrmMain, constant As String, wait As String)
        f.TextSpeed.Text = "3000"
        f.TextAccTime.Text = "0.1"
        f.TextConstTime.Text = constant
        f.TextDecTime.Text = "0.1"
        f.TextWaitTime.Text = wait
        f.TextLoadTorque.Text = "1"
    End Sub

    <Fact>
    Public Sub StartShowsTheTitleAndAnEmptyInertiaTable()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Assert.StartsWith("ZALROVEX Sizing Tools Suite 1.0 - Motion Calculator", f.Text)
            Assert.EndsWith(" 1.0", f.Text)
            Assert.Equal(1024, f.List1.Items.Count)
            Assert.Equal({"J1 :  = 0", "J1024 :  = 0"}, {f.List1.Items(0), f.List1.Items(1023)})
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InertiaTableSumsTheWindowsLinesAndDeletesOnDoubleClick()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmdCyl.PerformClick()
            Dim cylinder = MyProject.Forms.FrmCylinder
            cylinder.CmbMaterial.SelectedIndex = 1
            cylinder.TextDiameter1Cyl.Text = "100"
            cylinder.TextLenghtCyl.Text = "100"
            cylinder.Command5.PerformClick()
            f.CmdScrew.PerformClick()
            Dim screw = MyProject.Forms.FrmScrew
            screw.TextMasseVis.Text = "100"
            screw.TextVis.Text = "10"
            screw.Command3.PerformClick()
            AddKnownInertia(f, "0.001", "Coupling")
            ' Rows keep the order of the adds: cylinder, then screw, then known inertia.
            Assert.StartsWith("J1 :  steel 7.85g/cm3 D: 100 mm L: 100 mm", f.List1.Items(0))
            Assert.Equal("J3 : Coupling (Known inertia) = 0.001", f.List1.Items(2))
            Assert.Equal(3, f.InertiaNumber)
            ' 0.007706719 (steel cylinder) + 0.000253303 (100 kg, 10 mm pitch) + 0.001 =
            ' 0.008960022, shown as 0.00896.
            Assert.Equal("0.00896", f.TextResultatm.Text)
            f.List1.SelectedIndex = 1
            ' A list box has no PerformClick, so the double click is raised through its protected
            ' OnDoubleClick.
            Raise(f.List1, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("Delete this line?", answers.Messages.Last())
            ' Deleting keeps the row and its number, and turns its value to 0, so J3 stays J3.
            Assert.Equal("J2 : Line deleted = 0", f.List1.Items(1))
            ' Without the screw row: 0.007706719 + 0.001 = 0.008706719, shown as 0.008707.
            Assert.Equal("0.008707", f.TextResultatm.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CycleGivesTorquesAndTheRmsTorque()
        Using answers As New ModalAnswers()
            Dim f = StartWithCycle()
            ' Total time 0.1 + 0.8 + 0.1 + 0 = 1 s. Acceleration 3000 rpm = 314.159 rad/s in 0.1
            ' s, times 0.01 kg·m², gives 31.416 Nm; plus 1 Nm of load that is 32.416, and minus it
            ' 30.416 when braking. RMS = sqrt((32.416²·0.1 + 1²·0.8 + 30.416²·0.1)/1) =
            ' sqrt(198.39) = 14.085.
            Assert.Equal({"1", "1", "32.416", "32.416", "30.416", "30.416", "14.085"},
                         {f.TextTotTime.Text, f.TextLoadTorqueAfterGear.Text, f.TextAccTorque.Text, f.TextAccTorqueMax.Text, f.TextDecTorque.Text, f.TextDecTorqueMax.Text, f.TextTotTorque.Text})
            f.Scubic.Checked = True
            ' With the cubic profile, the peak torques are 1.5 times the trapezoidal ones: 32.416
            ' × 1.5 = 48.624 and 30.416 × 1.5 = 45.624.
            Assert.Equal({"48.624", "45.624"}, {f.TextAccTorqueMax.Text, f.TextDecTorqueMax.Text})
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GearboxAndMotorInertiasGiveTheInertiaRatio()
        Using answers As New ModalAnswers()
            Dim f = Start()
            AddKnownInertia(f, "0.04", "Load")
            f.TextTypRed.Text = "Planetary"
            f.TextRatio.Text = "10"
            f.TextJRedm.Text = "0.0001"
            f.TextJMotm.Text = "0.0002"
            f.TextAddJMotm.Text = "0.0001"
            f.TextEff.Text = "0.9"
            ' With a ratio of 10, the 0.04 load reflects as 0.04/10² = 0.0004. Adding the
            ' gearbox's 0.0001 gives 0.0005, and adding the motor's 0.0002 and 0.0001 gives
            ' 0.0008. The ratio 1.667 is 0.0005 on the load side over 0.0003 on the motor side.
            Assert.Equal({"0.0004", "0.0005", "0.0008", "1.667"}, {f.TextResultRedm.Text, f.Texttot3m.Text, f.TextJtotalem.Text, f.TextRatioFinal.Text})
            f.TextLoadTorque.Text = "9"
            ' 9 Nm / (10 × 0.9) = 1 Nm at the motor.
            Assert.Equal("1", f.TextLoadTorqueAfterGear.Text)
            f.TextEff.Text = "1.2"
            ' An efficiency above 1 is brought back to 1 in the box itself.
            Assert.Equal("1", f.TextEff.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CylinderWindowFullHollowDirectAndErase()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmdCyl.PerformClick()
            Dim cylinder = MyProject.Forms.FrmCylinder
            cylinder.CmbMaterial.SelectedIndex = 1
            cylinder.TextDiameter1Cyl.Text = "100"
            cylinder.TextLenghtCyl.Text = "100"
            ' Full steel cylinder, D 100 mm, L 100 mm: m = 7850·π·0.05²·0.1 = 6.165 kg and J =
            ' m·r²/2 = 0.0077067 kg·m².
            Assert.Equal({"0.007706719478", "6.165"}, {cylinder.TextResultmCyl.Text, cylinder.TextWeight.Text})
            cylinder.Option2.Checked = True
            cylinder.TextDiameter2Cyl.Text = "50"
            ' Hollow with a 50 mm bore: m = 7850·π·(0.05² − 0.025²)·0.1 = 4.624 kg and J =
            ' m·(0.05² + 0.025²)/2 = 0.007225 kg·m².
            Assert.Equal({"0.007225049511", "4.624"}, {cylinder.TextResultmCyl.Text, cylinder.TextWeight.Text})
            cylinder.Command7.PerformClick()
            ' The direct send rounds to six decimals in the main window's direct-inertia box and
            ' does not add a table row.
            Assert.Equal("0.007225", f.TextJdirm.Text)
            cylinder.Command3.PerformClick()
            ' Erase empties the inputs, and the result falls back to 0 rather than to an empty
            ' box.
            Assert.Equal({"", "0"}, {cylinder.TextDiameter1Cyl.Text, cylinder.TextResultmCyl.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BallScrewWindowInertiaTorqueValidationAndErase()
        Using answers As New ModalAnswers()
            Dim f = StartWithCycle()
            f.CmdScrew.PerformClick()
            ' The screw and pulley windows are exclusive: opening one disables the other's button.
            Assert.False(f.CmdRay.Enabled)
            Dim screw = MyProject.Forms.FrmScrew
            screw.TextMasseVis.Text = "100"
            screw.TextVis.Text = "10"
            ' J = 100·(0.01/2π)² = 0.000253303; the weight is 100·9.80665 = 980.665 N; the torque
            ' is 980.665·0.01/2π = 1.561 Nm.
            Assert.Equal({"0.000253302959", "980.665", "1.561"}, {screw.TextResultmVis.Text, screw.TextVertVis.Text, screw.TextCoupleForceVis.Text})
            screw.TextFrotVis.Text = "50"
            ' Adding 50 N of friction: 1030.665·0.01/2π = 1.640, shown as 1.64.
            Assert.Equal("1.64", screw.TextCoupleForceVis.Text)
            screw.Command4.PerformClick()
            ' The vertical box is not empty, so the main window labels the load as a static
            ' vertical load.
            Assert.Equal({"1.64", "Static vertical load"}, {f.TextLoadTorque.Text, f.LblLoadTorque.Text})
            screw.Command1.PerformClick()
            Assert.Equal({"", "90"}, {screw.TextMasseVis.Text, screw.TextAlphaVis.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PulleyAndKnownInertiaWindows()
        Using answers As New ModalAnswers()
            Dim f = StartWithCycle()
            f.CmdRay.PerformClick()
            Assert.False(f.CmdScrew.Enabled)
            Dim pulley = MyProject.Forms.FrmRay
            ' Showing the window runs its erase handler, which sets the angle to 90 so the whole
            ' weight acts vertically.
            Assert.Equal("90", pulley.TextAlphaRay.Text)
            pulley.TextMasseRay.Text = "10"
            pulley.TextRay.Text = "50"
            ' J = 10·0.05² = 0.025; the weight 98.0665 N shows rounded to 98.066; the torque is
            ' 98.0665·0.05 = 4.903 Nm.
            Assert.Equal({"0.025", "98.066", "4.903"}, {pulley.TextResultmRay.Text, pulley.TextVertRay.Text, pulley.TextCoupleForceRay.Text})
            pulley.Command5.PerformClick()
            ' Clearing the vertical load leaves no friction, so the torque is 0.
            Assert.Equal("0", pulley.TextCoupleForceRay.Text)
            pulley.TextFrotRay.Text = "20"
            pulley.Command4.PerformClick()
            ' 20 N of friction on a 0.05 m radius gives 1 Nm. The vertical box is empty, so the
            ' label reads as a plain load.
            Assert.Equal({"1", "Load (e.g. friction)"}, {f.TextLoadTorque.Text, f.LblLoadTorque.Text})
            pulley.Command3.PerformClick()
            ' Goes into row J2 because StartWithCycle already filled J1.
            Assert.Equal("J2 :  10 Kg radius: 50 mm (Inertia & pulley) = 0.025", f.List1.Items(1))
            pulley.Command1.PerformClick()
            Assert.Equal({"", "0"}, {pulley.TextRay.Text, pulley.TextResultmRay.Text})
            f.CmdFix.PerformClick()
            Dim known = MyProject.Forms.FrmJfix
            known.TextValueFix.Text = "0.002"
            known.Command7.PerformClick()
            ' Sent as a direct inertia rather than a table row. Total 0.009 + 0.025 + 0.002 +
            ' 0.001 (motor) = 0.037.
            Assert.Equal({"0.002", "0.037"}, {f.TextJdirm.Text, f.TextJtotalem.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResonanceWindowGivesCompressionAndTorsionFrequencies()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmdScrew.PerformClick()
            Dim screw = MyProject.Forms.FrmScrew
            screw.TextMasseVis.Text = "100"
            screw.TextVis.Text = "10"
            screw.CmdResScrew.PerformClick()
            Dim resonance = MyProject.Forms.FrmFrequence
            Assert.True(resonance.Visible)
            ' The compute button stays hidden until both the screw and the shaft cylinder have
            ' supplied their values.
            Assert.False(resonance.Command2.Visible)
            f.CmdCyl.PerformClick()
            Dim cylinder = MyProject.Forms.FrmCylinder
            cylinder.CmbMaterial.SelectedIndex = 1
            cylinder.TextDiameter1Cyl.Text = "20"
            cylinder.TextLenghtCyl.Text = "1000"
            cylinder.CmdResCyl.PerformClick()
            ' The cylinder gives J1 and the shaft length in m (1). The screw gives J2 and the
            ' pitch in m (0.01). The 0.02 in the diameter box is the cylinder's 20 mm.
            Assert.Equal({"0.000123307512", "0.000253302959", "0.01", "0.02", "1"}, {resonance.TextJ1.Text, resonance.TextJ2.Text, resonance.TextHvis.Text, resonance.TextDvis.Text, resonance.TextLvis.Text})
            Assert.Equal({"0.000123307512", "0.000253302959"}, {f.FreqTotInertiaStr, f.FreqReflInertiaStr})
            resonance.Command2.PerformClick()
            ' Each estimate is the base frequency over 2 and over 3: 225.92/2 = 112.96 and
            ' 225.92/3 = 75.31; 579.51/2 = 289.76 and 579.51/3 = 193.17.
            Assert.Equal({"225.92", "112.96", "75.31", "579.51", "289.76", "193.17"},
                         {resonance.TextFcomp.Text, resonance.TextEstComp.Text, resonance.TextEstComp2.Text, resonance.TextFtors.Text, resonance.TextEstTors.Text, resonance.TextEstTors2.Text})
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResonanceWindowComputesTypedInputs()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmdScrew.PerformClick()
            Dim screw = MyProject.Forms.FrmScrew
            screw.TextMasseVis.Text = "100"
            screw.TextVis.Text = "10"
            screw.CmdResScrew.PerformClick()
            Dim resonance = MyProject.Forms.FrmFrequence
            ' Values typed straight into the window replace the ones sent by the screw and
            ' cylinder windows.
            resonance.TextJ1.Text = "0.0005" : resonance.TextJ2.Text = "0.0003" : resonance.TextHvis.Text = "0.016" : resonance.TextDvis.Text = "0.032" : resonance.TextLvis.Text = "1.3"
            resonance.Command2.PerformClick()
            Assert.Equal({"337.36", "168.68", "112.45", "865.36", "432.68", "288.45"},
                         {resonance.TextFcomp.Text, resonance.TextEstComp.Text, resonance.TextEstComp2.Text, resonance.TextFtors.Text, resonance.TextEstTors.Text, resonance.TextEstTors2.Text})
            resonance.TextLvis.Text = "0"
            ' A zero shaft length hides the compute button again.
            Assert.False(resonance.Command2.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TrajectoryKindsGiveDistancesTimesAndMotorValues()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmdTraj.PerformClick()
            Dim traj = MyProject.Forms.FrmTrajectory
            traj.LinScrew()
            ' Choosing a motion kind locks the menu until the main window clears all.
            Assert.False(traj.MnuMotion.Enabled)
            traj.NumAcc.Text = "1000" : traj.NumSpeed.Text = "100" : traj.NumDec.Text = "500" : traj.NumCourse.Text = "100" : traj.NumHvis.Text = "10"
            traj.CmdCalculation.PerformClick()
            ' Ramp distances v²/2a: 100²/2000 = 5 and 100²/1000 = 10 mm. Constant-speed distance
            ' 100 − 15 = 85 mm, covered in 0.85 s. Ramp times 0.1 and 0.2 s. At a 10 mm lead, 100
            ' mm/s is 10 turns/s = 600 rpm, and 100 mm is 10 turns.
            Assert.Equal({"5", "10", "85", "100", "0.85", "0.1", "0.2", "600", "10"},
                         {traj.TextTrajAcc.Text, traj.TextTrajDec.Text, traj.TextTrajSpeed.Text, traj.TextTrajCalc.Text, traj.TextTimeSpeed.Text, traj.TextMotAcc.Text, traj.TextMotDec.Text, traj.TextMotSpeed.Text, traj.TextMotDist.Text})
            traj.CmdValidate.PerformClick()
            ' The ratio box still holds its start value of 1, which Validate copies to the main
            ' window.
            Assert.Equal({"600", "0.1", "0.85", "0.2", "1"}, {f.TextSpeed.Text, f.TextAccTime.Text, f.TextConstTime.Text, f.TextDecTime.Text, f.TextRatio.Text})
            Assert.Equal("1", f.TypeMotion)

            f.MnuInitialize.PerformClick()
            ' Clearing all disposes the trajectory window, and MyProject.Forms then hands back a
            ' new instance, so the reference is taken again.
            traj = MyProject.Forms.FrmTrajectory
            traj.Show()
            traj.LinPulley()
            traj.NumAcc.Text = "10000" : traj.NumSpeed.Text = "1000" : traj.NumDec.Text = "10000" : traj.NumCourse.Text = "500" : traj.NumDpull.Text = "50"
            traj.Calculation()
            ' A 50 mm pulley radius moves 2π·50 = 314.159 mm per turn, so 1000 mm/s is 3.183
            ' turns/s = 190.986 rpm.
            Assert.Equal({"2", "190.986", "314.159"}, {f.TypeMotion, traj.TextMotSpeed.Text, traj.TextMotDist.Text})

            f.MnuInitialize.PerformClick()
            traj = MyProject.Forms.FrmTrajectory
            traj.Show()
            traj.Rotative()
            ' Rotative picks continuous rotation because the sector option is not already checked.
            Assert.True(traj.OptContinue.Checked)
            traj.NumAcc.Text = "36000" : traj.NumSpeed.Text = "3600" : traj.NumDec.Text = "36000" : traj.NumRatio.Text = "5"
            traj.Calculation()
            ' The ramp takes 3600²/(2·36000) = 180 deg. 3600 deg/s is 600 rpm at the output, and a
            ' ratio of 5 makes it 3000 rpm at the motor.
            Assert.Equal({"3", "180", "3000", "72", "deg"}, {f.TypeMotion, traj.TextTrajAcc.Text, traj.TextMotSpeed.Text, traj.TextMotDist.Text, f.TrajUnit})
            ' Continuous rotation has no displacement to reach, so the distance results stay
            ' hidden.
            Assert.False(traj.TextTrajCalc.Visible)
            Assert.Empty(answers.Messages)

            traj.OptSector.Checked = True
            traj.NumCourse.Text = "90"
            traj.Calculation()
            ' The two ramps alone take 180 + 180 = 360 deg, more than the 90 deg sector. This
            ' raises the single warning checked next.
            Assert.Equal({"4", "360"}, {f.TypeMotion, traj.TextTrajCalc.Text})
            Assert.StartsWith("The calculated displacement is bigger", Assert.Single(answers.Messages))
            f.Close()
        End Using
    End Sub

    ''' <summary>The catalogue's second motor and drive, 0.002 kg·m² of load, 3000 rpm, 0.1/0.3/0.1/0.5 s and 1 Nm.</summary>
    Private Shared Function StartWithMotorAndDrive() As FrmMain
        Dim f = Start()
        AddKnownInertia(f, "0.002", "Load")
        f.CmdMotVar.PerformClick()
        Dim electrical = MyProject.Forms.FrmElectrical
        electrical.CmbMotXML.SelectedIndex = 2
        electrical.CmbDrvXML.SelectedIndex = 2
        SetCycle(f, "0.3", "0.5")
        Return f
    End Function

    <Fact>
    Public Sub MotorAndDriveCheckGivesTheLoadBarsAndTheirWarnings()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotorAndDrive()
            Dim electrical = MyProject.Forms.FrmElectrical
            ' Index 2 is assumed to be the catalogue's second entry; the motor's inertia is copied
            ' into the main window's motor box.
            Assert.Equal({"Demo Motor Works - DMW 80-12", "Demo Drive Systems - DDS 8-400", "0.00095"}, {electrical.TextTypMot.Text, electrical.TextTypVar.Text, f.TextJMotm.Text})
            Assert.Equal("4.205", f.TextTotTorque.Text)
            electrical.Command1.PerformClick()
            ' The remaining assertions compare against the catalogue entries picked above.
            Assert.Equal({"6.976", "314", "468 VDC", "200"}, {electrical.TextI.Text, electrical.TextResult.Text, electrical.LabelVdc.Text, electrical.TextBand.Text})
            Assert.Equal({"110%", "82%", "36%", "29%", "83%"}, {electrical.PercentMav.Text, electrical.PercentMpk.Text, electrical.PercentIav.Text, electrical.PercentIpk.Text, electrical.PercentSpeed.Text})
            ' The bar is 2 px per percent, so 82% is 164 px; 110% shows at 200 px, the width of
            ' 100%.
            Assert.Equal({200, 164}, {electrical.PercentMav.Width, electrical.PercentMpk.Width})
            Dim warned = False
            ' The warning is only visible at some moments, so the loop pumps messages for about a
            ' second and records whether it showed at least once. The peak warning must stay
            ' hidden on every pass, since 82% is under the limit.
            For i = 1 To 100
                Application.DoEvents()
                warned = warned Or electrical.WarningMav.Visible
                Assert.False(electrical.WarningMpk.Visible)
                Threading.Thread.Sleep(10)
            Next
            Assert.True(warned)
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesFourFilesAndOpenProjectRestoresThem()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim report = Path.Combine(folder, "Axis.txt")
        Dim log = Path.GetTempFileName()
        ' The test reads the file named by this variable to learn which path the open command
        ' received.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Dim upperCase = Path.Combine(folder, "Copy.TXT")
        ' The paths answer the dialogs in click order: save report, project to open, report to
        ' open, second save.
        Using answers As New ModalAnswers(report, Path.ChangeExtension(report, ".ime2"), report, upperCase)
            Dim f = StartWithMotorAndDrive()
            f.CmdScrew.PerformClick()
            Dim screw = MyProject.Forms.FrmScrew
            screw.TextMasseVis.Text = "100"
            screw.TextVis.Text = "10"
            screw.Command3.PerformClick()
            screw.CmdResScrew.PerformClick()
            f.CmdCyl.PerformClick()
            Dim cylinder = MyProject.Forms.FrmCylinder
            cylinder.CmbMaterial.SelectedIndex = 1
            cylinder.TextDiameter1Cyl.Text = "20"
            cylinder.TextLenghtCyl.Text = "1000"
            cylinder.CmdResCyl.PerformClick()
            MyProject.Forms.FrmFrequence.Command2.PerformClick()
            MyProject.Forms.FrmElectrical.Command1.PerformClick()
            Dim load = MyProject.Forms.FrmElectrical.PercentMav.Text
            f.TextProjet.Text = "Axis"
            f.MnuFileSave.PerformClick()
            Assert.Equal("Project saved", answers.Messages.Last())
            Assert.Contains("PROJECT TITLE: Axis", File.ReadAllLines(report))
            ' One save writes four files that share the report's base name: the .txt report,
            ' .ibrc, .amvc and .ime2.
            Assert.Equal(17, File.ReadAllLines(Path.ChangeExtension(report, ".ibrc")).Length)
            Assert.Equal(14, File.ReadAllLines(Path.ChangeExtension(report, ".amvc")).Length)
            Dim saved = File.ReadAllLines(Path.ChangeExtension(report, ".ime2"))
            Assert.Equal({"0.000123307512", "0.000253302959"}, {saved(18), saved(19)})

            f.MnuOpenStructure.PerformClick()
            f = MyProject.Forms.FrmMain
            Assert.Equal({"0.00095", "3000", "0.1", "1"}, {f.TextJMotm.Text, f.TextSpeed.Text, f.TextAccTime.Text, f.TextLoadTorque.Text})
            Assert.StartsWith("J1 : Load (Known inertia) = 0.002", f.List1.Items(0))
            Assert.StartsWith("J2 :  100 Kg pitch: 10 mm", f.List1.Items(1))
            Dim resonance = MyProject.Forms.FrmFrequence
            Assert.Equal({"0.000123307512", "0.000253302959", "0.01"}, {resonance.TextJ1.Text, resonance.TextJ2.Text, resonance.TextHvis.Text})
            ' Reopening restores the load check, so the torque percentage matches the one read
            ' before saving.
            Assert.Equal(load, MyProject.Forms.FrmElectrical.PercentMav.Text)

            f.MnuFileOpen.PerformClick()
            Assert.Equal(report, Assert.Single(File.ReadAllLines(log)))

            f.MnuFileSave.PerformClick()
            Assert.Contains("PROJECT TITLE: Axis", File.ReadAllLines(upperCase))
            ' An upper-case .TXT still gets its companion files with the lower-case extensions
            ' beside it.
            Assert.True(File.Exists(Path.Combine(folder, "Copy.ime2")))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ADescriptionWithACommaSurvivesOpenProject()
        Dim report = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Using answers As New ModalAnswers(report, Path.ChangeExtension(report, ".ime2"))
            Dim f = Start()
            ' The comma in the description must not split the field when the project is read back;
            ' otherwise the reader runs past the end and reports it.
            AddKnownInertia(f, "0.05", "Table, steel")
            AddKnownInertia(f, "0.01", "Hub")
            f.TextProjet.Text = "Axis"
            f.MnuFileSave.PerformClick()
            f.MnuInitialize.PerformClick()
            f.MnuOpenStructure.PerformClick()
            f = MyProject.Forms.FrmMain
            Assert.Equal({"J1 : Table, steel (Known inertia) = 0.05", "J2 : Hub (Known inertia) = 0.01", "0.06"}, {f.List1.Items(0), f.List1.Items(1), f.TextResultatm.Text})
            Assert.DoesNotContain("Input past end of file.", answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResultsUseAPeriodUnderACommaCulture()
        ' Under a comma-decimal culture, the shown results still use a period.
        WithCulture("de-DE", Sub()
                                 Using answers As New ModalAnswers()
                                     Dim f = StartWithCycle()
                                     Assert.Equal("14.085", f.TextTotTorque.Text)
                                     f.Close()
                                 End Using
                             End Sub)
    End Sub

    <Fact>
    Public Sub ClearAllAndHelp()
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using answers As New ModalAnswers()
            Dim f = StartWithCycle()
            f.MnuInitialize.PerformClick()
            ' Clearing all empties the cycle and motor boxes but puts 0 in the acceleration time
            ' and 1 in the ratio.
            Assert.Equal({"", "0", "", "1"}, {f.TextSpeed.Text, f.TextAccTime.Text, f.TextJMotm.Text, f.TextRatio.Text})
            Assert.Equal("J1 :  = 0", f.List1.Items(0))
            f.MnuHelpSearchForHelpOn.PerformClick()
            ' Help opens the help page through the same logged open command.
            Assert.EndsWith("/MotionCalculatorHelp.htm", Assert.Single(File.ReadAllLines(log)))
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EmptiedBoxesAreAccepted()
        Using answers As New ModalAnswers()
            Dim f = StartWithCycle()
            ' Each box must keep an empty text: its filter may not turn it into 0.
            For Each box In {f.TextSpeed, f.TextAccTime, f.TextLoadTorque, f.TextJMotm, f.TextRatio}
                box.Text = ""
                Assert.Equal("", box.Text)
            Next
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutCataloguesTheMotorWindowSaysSo()
        Using answers As New ModalAnswers()
            WithoutCatalogues(Sub()
                                  Dim f = Start()
                                  f.CmdMotVar.PerformClick()
                                  Assert.StartsWith("XML motors & drives list not found", answers.Messages.Last())
                                  ' With no catalogue files, both lists stay empty after the
                                  ' message.
                                  Assert.Equal(0, MyProject.Forms.FrmElectrical.CmbMotXML.Items.Count)
                                  f.Close()
                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ADamagedProjectFileIsReported()
        Dim damaged = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ime2")
        ' 40 lines that are not numbers; reading stops with a message instead of an unhandled
        ' error.
        File.WriteAllLines(damaged, Enumerable.Repeat("no number", 40))
        Using answers As New ModalAnswers(damaged)
            Dim f = Start()
            f.MnuOpenStructure.PerformClick()
            Assert.StartsWith("Defect or uncompatible file.", answers.Messages.Last())
            ' The failed read leaves the inertia table as it was at start.
            Assert.Equal("J1 :  = 0", MyProject.Forms.FrmMain.List1.Items(0))
            MyProject.Forms.FrmMain.Close()
        End Using
    End Sub

End Class
