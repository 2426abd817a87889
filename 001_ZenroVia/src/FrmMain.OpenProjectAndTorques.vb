Imports System
Imports System.IO
Imports System.Math
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32.Registry

Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form
    Private Sub ReadFileStructure()
        Try
            EraseForm1Var1() 'project purge

            ' Every value below is read in a fixed order from channel 1, one line per field, so
            ' the sequence of LineInput calls must match the order in which the project was
            ' written; adding, removing or swapping a read shifts every later field. Val turns
            ' unreadable numeric text into 0 instead of failing.
            FileOpen(1, FileNameStructure, OpenMode.Input)
            ProjectTitle = LineInput(1)
            TextProjet.Text = GetFileName(ProjectTitle)
            Ratio = Val(LineInput(1))
            TextRatio.Text = Ratio
            GearType = LineInput(1)
            TextTypRed.Text = GearType
            GearInertia = Val(LineInput(1))
            TextJRedm.Text = GearInertia
            ' The value is read only so that the next line lands on the motor type; the same holds
            ' for the other ObsoleteVar reads below.
            ObsoleteVar = LineInput(1)
            MotType = LineInput(1)
            Label73.Text = MotType
            DrvType = LineInput(1)
            Label75.Text = DrvType
            DirectInertia = Val(LineInput(1))
            TextJdirm.Text = DirectInertia
            ObsoleteVar = LineInput(1)
            MotorInertia = Val(LineInput(1))
            TextJMotm.Text = MotorInertia
            ObsoleteVar = LineInput(1)
            LoadTorqueBeforeGear = Val(LineInput(1))
            ' Only the displayed text is rounded to 3 decimals; the variable keeps full precision
            ' for the later calculations.
            TextLoadTorque.Text = Math.Round(LoadTorqueBeforeGear, 3)
            MotMaxSpeed = Val(LineInput(1))
            TextSpeed.Text = Math.Round(MotMaxSpeed, 3)
            AccTime = Val(LineInput(1))
            TextAccTime.Text = Math.Round(AccTime, 3)
            ContTime = Val(LineInput(1))
            TextConstTime.Text = Math.Round(ContTime, 3)
            DecTime = Val(LineInput(1))
            TextDecTime.Text = Math.Round(DecTime, 3)
            HoldTime = Val(LineInput(1))
            TextWaitTime.Text = Math.Round(HoldTime, 3)
            ProfileFactor = Val(LineInput(1))
            ' ProfileFactor is matched exactly against 1, 1.5 and Math.Round(PI/2, 4), which is
            ' 1.5708. Any other stored value leaves the three option buttons as they were, but the
            ' value is still used as the peak-torque multiplier in MathTorques.
            If ProfileFactor = 1 Then
                Trapezoid.Checked = True
                Scubic.Checked = False
                Ssinus.Checked = False
            ElseIf ProfileFactor = 1.5 Then
                Trapezoid.Checked = False
                Scubic.Checked = True
                Ssinus.Checked = False
            ElseIf ProfileFactor = Math.Round(Math.PI / 2.0#, 4) Then
                Trapezoid.Checked = False
                Scubic.Checked = False
                Ssinus.Checked = True
            End If
            FreqTotInertiaStr = LineInput(1)
            FreqReflInertiaStr = LineInput(1)
            FreqHscrew = Val(LineInput(1))
            FreqDscrew = Val(LineInput(1))
            FreqLscrew = Val(LineInput(1))
            FreqComp = Val(LineInput(1))
            FreqEstComp1 = Val(LineInput(1))
            FreqEstComp2 = Val(LineInput(1))
            FreqTors = Val(LineInput(1))
            FreqEstTors1 = Val(LineInput(1))
            FreqEstTors2 = Val(LineInput(1))
            ' The frequency form is filled only when a compliance frequency was stored; a zero
            ' means no frequency data was saved, so the form is hidden instead.
            If Not FreqComp = 0 Then
                With FrmFrequence
                    .TextJ1.Text = FreqTotInertiaStr
                    .TextJ2.Text = FreqReflInertiaStr
                    .TextHvis.Text = FreqHscrew
                    .TextDvis.Text = FreqDscrew
                    .TextLvis.Text = FreqLscrew
                    .TextFcomp.Text = FreqComp
                    .TextFtors.Text = FreqTors
                    .TextEstComp.Text = FreqEstComp1
                    .TextEstTors.Text = FreqEstTors1
                    .TextEstComp2.Text = FreqEstComp2
                    .TextEstTors2.Text = FreqEstTors2
                End With
            Else
                FrmFrequence.Hide()
            End If

            MotKT = Val(LineInput(1))
            MotPole = LineInput(1)
            MotEMF = Val(LineInput(1))
            MotRes = Val(LineInput(1))
            ' Inductance is held internally divided by 1000 and multiplied back by 1000 for
            ' display on the electrical form, so the stored and shown units match.
            MotInd = Val(LineInput(1)) / 1000
            MotNomSpeed = Val(LineInput(1))
            MotStallTorque = Val(LineInput(1))
            MotNomTorque = Val(LineInput(1))
            MotMaxTorque = Val(LineInput(1))
            MotStallCurrent = Val(LineInput(1))
            MotNomCurrent = Val(LineInput(1))
            MotMaxCurrent = Val(LineInput(1))
            DrvMains = Val(LineInput(1))
            DrvMaxCurrent = Val(LineInput(1))
            DrvCurrBandWidth = Val(LineInput(1))
            ' The electrical form is filled only when both motor and drive are defined and a
            ' maximum speed exists. It is hidden only when both are defined but the speed is zero;
            ' otherwise it is left untouched.
            If Not (MotType = "" Or MotType = "Not defined") Then
                If Not (DrvType = "" Or DrvType = "Not defined") Then
                    If Not MotMaxSpeed = 0.0# Then
                        With FrmElectrical
                            .TextTypMot.Text = MotType
                            .TextTypVar.Text = DrvType
                            .TextJrotor.Text = MotorInertia
                            .TextKt.Text = MotKT
                            .TextPole.Text = MotPole
                            .TextKe.Text = MotEMF
                            .TextRes.Text = MotRes
                            .TextInd.Text = MotInd * 1000
                            .TextNomSpd.Text = MotNomSpeed
                            .TextStallM.Text = MotStallTorque
                            .TextNomM.Text = MotNomTorque
                            .TextMaxM.Text = MotMaxTorque
                            .TextStallI.Text = MotStallCurrent
                            .TextNomI.Text = MotNomCurrent
                            .TextMaxI.Text = MotMaxCurrent
                            .TextNetz.Text = DrvMains
                            .TextImax.Text = DrvMaxCurrent
                            .TextBandWidth.Text = DrvCurrBandWidth
                        End With
                    Else
                        FrmElectrical.Hide()
                    End If
                End If
            End If

            TrajAcc = Val(LineInput(1))
            TrajSpeed = Val(LineInput(1))
            TrajDec = Val(LineInput(1))
            TrajWay = Val(LineInput(1))
            TrajUnit = LineInput(1)
            DrvNomCurrent = Val(LineInput(1))
            ' Str adds a leading space for positive numbers, unlike the implicit conversions used
            ' for the other text boxes.
            FrmElectrical.TextInom.Text = Str(DrvNomCurrent)
            ObsoleteVar = LineInput(1)
            ObsoleteVar = LineInput(1)
            ObsoleteVar = LineInput(1)
            ObsoleteVar = LineInput(1)
            ObsoleteVar = LineInput(1)
            ObsoleteVar = LineInput(1)
            TrajMotUnits = Val(LineInput(1))
            GearEfficiency = Val(LineInput(1))
            ' A missing or non-positive efficiency falls back to 1, so the later divisions by
            ' GearEfficiency never divide by zero; in that case the efficiency box keeps its
            ' previous text.
            If GearEfficiency <= 0.0# Then
                GearEfficiency = 1.0#
            Else
                TextEff.Text = GearEfficiency
            End If
            DrvBrMin = Val(LineInput(1))
            DrvCapa = Val(LineInput(1))
            DrvBrThresold = Val(LineInput(1))
            DrvOverVolt = Val(LineInput(1))
            With FrmElectrical
                .TextRmin.Text = DrvBrMin
                .TextCapa.Text = DrvCapa
                .TextUbr.Text = DrvBrThresold
                .TextUover.Text = DrvOverVolt
            End With
            TypeMotion = LineInput(1)
            TrajHscrew = Val(LineInput(1))
            TrajRpulley = Val(LineInput(1))
            ' TypeMotion selects the trajectory form's layout before its fields are set, because
            ' LinScrew, LinPulley and Rotative run first and the field values are written only
            ' afterwards. Calculation then runs on the restored values. An unknown code matches no
            ' case and changes nothing.
            If Not TypeMotion = "" Then
                With FrmTrajectory
                    Select Case TypeMotion
                        Case "1"
                            FrmTrajectory.LinScrew()
                            .NumAcc.Text = TrajAcc
                            .NumSpeed.Text = TrajSpeed
                            .NumDec.Text = TrajDec
                            .NumHvis.Text = TrajHscrew
                            .NumCourse.Text = TrajWay
                            .NumRatio.Text = Ratio
                            .Calculation()
                        Case "2"
                            FrmTrajectory.LinPulley()
                            .NumAcc.Text = TrajAcc
                            .NumSpeed.Text = TrajSpeed
                            .NumDec.Text = TrajDec
                            .NumDpull.Text = TrajRpulley
                            .NumCourse.Text = TrajWay
                            .NumRatio.Text = Ratio
                            .Calculation()
                        Case "3"
                            FrmTrajectory.Rotative()
                            FrmTrajectory.OptContinue.Checked = True
                            .NumAcc.Text = TrajAcc
                            .NumSpeed.Text = TrajSpeed
                            .NumDec.Text = TrajDec
                            .NumRatio.Text = Ratio
                            .Calculation()
                        Case "4"
                            FrmTrajectory.Rotative()
                            FrmTrajectory.OptSector.Checked = True
                            .NumAcc.Text = TrajAcc
                            .NumSpeed.Text = TrajSpeed
                            .NumDec.Text = TrajDec
                            .NumCourse.Text = TrajWay
                            .NumRatio.Text = Ratio
                            .Calculation()
                    End Select
                End With
            Else
                FrmTrajectory.Hide()
            End If
            AddMotorInertia = Val(LineInput(1))
            TextAddJMotm.Text = AddMotorInertia
            Dim StringVertical As String = LineInput(1)
            ' Only the exact text "True" sets the vertical-load flag; anything else, including an
            ' empty line, means a horizontal load.
            If StringVertical = "True" Then
                VerticalLoadAck = True
            Else
                VerticalLoadAck = False
            End If

            ' These fields are read from ResVar21 down to ResVar01, and that descending order is
            ' what the file layout requires.
            ResVar21 = LineInput(1)
            ResVar20 = LineInput(1)
            ResVar19 = LineInput(1)
            ResVar18 = LineInput(1)
            ResVar17 = LineInput(1)
            ResVar16 = LineInput(1)
            ResVar15 = LineInput(1)
            ResVar14 = LineInput(1)
            ResVar13 = LineInput(1)
            ResVar12 = LineInput(1)
            ResVar11 = LineInput(1)
            ResVar10 = LineInput(1)
            ResVar09 = LineInput(1)
            ResVar08 = LineInput(1)
            ResVar07 = LineInput(1)
            ResVar06 = LineInput(1)
            ResVar05 = LineInput(1)
            ResVar04 = LineInput(1)
            ResVar03 = LineInput(1)
            ResVar02 = LineInput(1)
            ResVar01 = LineInput(1)
            Dim J As Integer = 1
            ' The remaining records are comma-delimited triples. The first field is discarded, the
            ' second becomes the inertia label and the third its value. Slots start at 1, so three
            ' records give InertiaNumber = 3 in slots 1 to 3.
            Do While Not EOF(1)
                Input(1, VarTabA)
                Input(1, VarTabB)
                Input(1, VarTabC)
                ' The bound is checked only after a record has been read, so the first record
                ' beyond TabSize triggers the warning. In that case the sub returns before
                ' RefreshTabStr and MathElectricalData, and the records already loaded stay in the
                ' arrays.
                If J > TabSize Then
                    MessageBox.Show("Size overflow !", "Invalid array size !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    FileClose(1)
                    Exit Sub
                End If
                InertiaStr(J) = VarTabB
                InertiaDbl(J) = Val(VarTabC)
                J = J + 1
                InertiaNumber = J - 1
            Loop

            FileClose(1)
            RefreshTabStr()
            MathElectricalData()

        Catch exp As Exception
            ' Error 13 is the Visual Basic type-mismatch error, raised when a field's content does
            ' not fit its target. That case unloads the forms as well as closing the file; any
            ' other error only reports its message and closes the file.
            Select Case Err.Number
                Case 13
                    MessageBox.Show("Defect or uncompatible file." & Chr(13) & Chr(10) _
                                    & "Reopen the programm.", "Error", _
                                     MessageBoxButtons.OK, _
                                      MessageBoxIcon.Exclamation)
                    UnloaderForms()
                    FileClose(1)
                Case Else
                    MessageBox.Show(exp.Message, "", _
                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Err.Clear()
                    FileClose(1)
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Load inertia seen through the gear scales with the inverse square of the ratio: for example,
    ''' InertiaAdd 0.04 with Ratio 10 gives 0.0004. A zero ratio skips the division and leaves the
    ''' previous InertiaAfterGear in place. The reflected and total inertias are then recomputed in
    ''' that order, because both use InertiaAfterGear.
    ''' </summary>
    Friend Sub MathAfterGearRatio()
        If Ratio < 0.0# Or Ratio > 0.0# Then
            InertiaAfterGear = InertiaAdd / Ratio ^ 2.0#
        End If
        TextResultRedm.Text = Math.Round(InertiaAfterGear, 6)
        MathReflectedInertia()
        MathTotalInertia()
    End Sub
    ''' <summary>
    ''' The gearbox's own inertia is added to the load inertia after reduction.
    ''' </summary>
    Friend Sub MathReflectedInertia()
        ReflectedInertia = InertiaAfterGear + GearInertia
        Texttot3m.Text = Math.Round(ReflectedInertia, 6)
    End Sub
    ''' <summary>
    ''' The ratio compares everything on the load side with everything on the motor side. For
    ''' example, reflected 0.002 plus direct 0.001 over motor 0.001 plus added 0.0005 gives 2. A
    ''' non-positive motor inertia sets the ratio to 0 and resets a negative motor inertia to 0.
    ''' </summary>
    Friend Sub MathInertiaRatio()
        If MotorInertia > 0.0# Then
            RatioMotLoad = (ReflectedInertia + DirectInertia) / (MotorInertia + AddMotorInertia)
            TextRatioFinal.Text = Math.Round(RatioMotLoad, 3)
        Else
            MotorInertia = 0.0#
            RatioMotLoad = 0.0#
            TextRatioFinal.Text = "0"
        End If
    End Sub
    Friend Sub MathTotalInertia()
        TotalInertia = InertiaAfterGear + GearInertia + DirectInertia + MotorInertia + AddMotorInertia
        ' A total above 1E8 clears the project through EraseForm1Var2 and leaves the displayed
        ' total unchanged.
        If TotalInertia > 100000000.0# Then
            MessageBox.Show("Total inertia too high, global erasing !", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EraseForm1Var2()
        Else
            TextJtotalem.Text = Math.Round(TotalInertia, 6)
        End If
    End Sub
    Friend Sub MathCycle()
        ' The hold time enters the cycle; TotalCycleTime is the divisor of the RMS torque in
        ' MathTorques, so MathCycle must run first.
        TotalCycleTime = AccTime + ContTime + DecTime + HoldTime
        TextTotTime.Text = Math.Round(TotalCycleTime, 3)
    End Sub
    Friend Sub MathTorques()
        Try
            FrmElectrical.Height = 510
            Dim LoadMaxTorqueAfterGear As Double
            ' On a vertical axis the load torque is multiplied by the efficiency; otherwise it is
            ' divided by it. For example, 10 with efficiency 0.8 and ratio 5 gives 1.6 when
            ' vertical and 2.5 when horizontal.
            Select Case VerticalLoadAck
                Case True
                    LoadTorqueAfterGear = Math.Round(LoadTorqueBeforeGear * GearEfficiency / Ratio, 3)
                    FrameCycle.Text = "2 - Cycle, motion profile and torque for a vertical axis"
                    LblLoadTorque.Text = "Static vertical load"
                    LblAcc.Text = "Acceleration ↑↑↑"
                    LblDec.Text = "Deceleration ↑↑↑"
                Case Else
                    LoadTorqueAfterGear = Math.Round(LoadTorqueBeforeGear / GearEfficiency / Ratio, 3)
                    LblLoadTorque.Text = "Load (e.g. friction)"
                    LblAcc.Text = "Acceleration"
                    LblDec.Text = "Deceleration"
                    FrameCycle.Text = "2 - Cycle, motion profile and torque"
            End Select
            TextLoadTorqueAfterGear.Text = Math.Round(LoadTorqueAfterGear, 3)
            ' LoadTorqueAck asks for the load-torque box to be rewritten once, then the flag is
            ' cleared so later calls leave it alone.
            If LoadTorqueAck = True Then
                TextLoadTorque.Text = Math.Round(LoadTorqueBeforeGear, 3)
                LoadTorqueAck = False
            End If
            ' ProfileFactor turns mean torques into peak torques, so a trapezoid (1) keeps them
            ' equal and 1.5 raises them by half.
            LoadMaxTorqueAfterGear = LoadTorqueAfterGear * ProfileFactor
            ' Acceleration torque is divided by the efficiency and deceleration torque (below) is
            ' multiplied by it, so with 0.9 the first grows to 1/0.9 of the raw value and the
            ' second shrinks to 0.9 of it. A zero acceleration time leaves the sub before any
            ' torque text is updated.
            If Not AccTime = 0.0# Then
                AccTorque = TotalInertia * MotMaxSpeed / (PiRad * AccTime) / GearEfficiency
                AccMaxTorque = AccTorque * ProfileFactor
                If Not LoadTorqueAfterGear = 0.0# Then
                    AccLoadTorque = Math.Round(AccTorque + LoadTorqueAfterGear, 3)
                    AccLoadMaxTorque = Math.Round(AccMaxTorque + LoadMaxTorqueAfterGear, 3)
                Else
                    AccLoadTorque = Math.Round(AccTorque, 3)
                    AccLoadMaxTorque = Math.Round(AccMaxTorque, 3)
                End If
            Else
                Exit Sub
            End If
            If Not DecTime = 0.0# Then
                DecTorque = TotalInertia * MotMaxSpeed / (PiRad * DecTime) * GearEfficiency
                DecMaxTorque = DecTorque * ProfileFactor
                ' During deceleration the load torque is subtracted from the inertial torque,
                ' whereas during acceleration it is added.
                If Not LoadTorqueAfterGear = 0.0# Then
                    DecLoadlessTorque = Math.Round(DecTorque - LoadTorqueAfterGear, 3)
                    DecLoadlessMaxTorque = Math.Round(DecMaxTorque - LoadMaxTorqueAfterGear, 3)
                Else
                    DecLoadlessTorque = Math.Round(DecTorque, 3)
                    DecLoadlessMaxTorque = Math.Round(DecMaxTorque, 3)
                End If
                ' The acceleration results are displayed only here, so a zero deceleration time
                ' exits before they appear even though they were computed.
                TextAccTorque.Text = AccLoadTorque
                TextAccTorqueMax.Text = AccLoadMaxTorque
                TextDecTorque.Text = DecLoadlessTorque
                TextDecTorqueMax.Text = DecLoadlessMaxTorque
            Else
                Exit Sub
            End If

            If TotalInertia = 0.0# And MotMaxSpeed = 0.0# Then
                TextTotTorque.Text = ""
            Else
                ' RMS torque weights each squared phase torque by its duration and divides by the
                ' whole cycle, so hold time counts as zero torque. For example, 2, 1 and 1 over
                ' 0.1, 0.8 and 0.1 s in a 1 s cycle give the square root of 1.3, about 1.14.
                AvTorque = Math.Round(Math.Sqrt((AccLoadTorque ^ 2.0# * AccTime + LoadTorqueAfterGear ^ 2.0# * ContTime + DecLoadlessTorque ^ 2.0# * DecTime) / TotalCycleTime), 3)
                TextTotTorque.Text = AvTorque
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

End Class
