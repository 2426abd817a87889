Partial Friend Class FrmMain
    Inherits Form

    '----------------------------Variables----------------------------------------------------
    'Variables Pages
    'Variables Frequencies
    'Cycle variables
    'Motor variables
    'Drive variables
    'Motor-drive variables   

    'electrical requirments

    'Verifications
    Friend Sub MathElectricalData()   'function calculations for the electrical data ()

        ' Needs every motor, drive and ramp-time value to be non-zero. It converts the required
        ' torques into currents through MotKT and builds the supply voltage needed at MotMaxSpeed
        ' and peak current. It then fills FrmElectrical with values, a colored voltage label and
        ' five load bars, and warns with message boxes along the way.
        Dim BusVoltage As Double 'define bus-produced voltage
        ' Holds the truncated label width as text; it is converted to an Integer before the range
        ' check.
        Dim RoundTimer As String 'width of the voltage label
        ' The larger of the acceleration and deceleration peak torques, measured against
        ' MotMaxTorque.
        Dim MaxTorque As Double 'Maximal torquea

        ' CInt on an extreme bar ratio throws an OverflowException, which lands in the Catch with
        ' part of FrmElectrical already updated.
        Try

            'check if all required data are filled

            If MotPole = 0 _
                Or MotKT = 0 _
                Or MotEMF = 0 _
                Or MotRes = 0 _
                Or MotInd = 0 _
                Or MotorInertia = 0 _
                Or MotNomSpeed = 0 _
                Or MotStallTorque = 0 _
                Or MotNomTorque = 0 _
                Or MotMaxTorque = 0 _
                Or MotStallCurrent = 0 _
                Or MotNomCurrent = 0 _
                Or MotMaxCurrent = 0 _
                Or DrvMains = 0 _
                Or DrvNomCurrent = 0 _
                Or DrvMaxCurrent = 0 _
                Or DrvCurrBandWidth = 0 _
                Or DrvBrThresold = 0 _
                Or DrvOverVolt = 0 _
                Or DrvBrMin = 0 _
                Or DrvCapa = 0 _
                Or MotMaxSpeed = 0 _
                Or AccTime = 0 _
                Or DecTime = 0 Then
                ' A zero anywhere counts as missing data. Nothing is computed or shown, and
                ' FrmElectrical keeps its earlier values.
                MessageBox.Show("If cycle values are missing, fill them in! If the electrical values of the motor or the drive are missing, select these elements again or fill the correct values in manually!",
                    "Check the cycle, motor and drive data!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'current spec
            AccCurrent = System.Math.Round(AccLoadTorque / MotKT, 3)
            ' Current is torque divided by the torque constant, kept to three decimals: 2.4 / 0.8
            ' gives AccCurrent 3.0.
            AccMaxCurrent = System.Math.Round(AccLoadMaxTorque / MotKT, 3)

            'check if the currents are within the drive data

            If AccCurrent > DrvNomCurrent And AccTime > 1 Then
                ' Warns only when the current exceeds the drive's nominal rating for more than one
                ' second; a shorter ramp passes without a message. The routine continues either
                ' way.
                MessageBox.Show("The average acceleration current is bigger than the nominal drive current." & vbCrLf &
                                "Acceleration time is over 1s. Check the I2t parameters", "I2t limit data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            'if the currents are out of limits, shows message windows
            If AccMaxCurrent > DrvMaxCurrent Then
                ' The peak current is checked against the drive peak whatever the ramp time; the
                ' warning does not stop the routine.
                MessageBox.Show("The peak acceleration current is bigger than the maximal drive current.", "Peak acceleration current too high!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            'showing current spec
            With FrmElectrical
                ' Values are rounded to three decimals and converted to text implicitly.
                .TextSpeedInd.Text = System.Math.Round(MotMaxSpeed, 3)
                .TextI.Text = System.Math.Round(AccCurrent, 3)
                .TextIPeak.Text = System.Math.Round(AccMaxCurrent, 3)
            End With
            'mechanical pulsation
            OmegaMec = 2 * System.Math.PI * MotMaxSpeed / 60
            'electrical pulsation
            OmegaEl = OmegaMec * MotPole

            'if electrical pulsation is 0, means it is a DC motor and so there is no need for electrical spec
            If OmegaEl <> 0 Then

                'electromotor force
                ErI = OmegaMec * MotEMF + MotRes * AccMaxCurrent 'electromotor force
                ' Example at 3000 rpm, MotEMF 0.5, MotRes 2, MotInd 0.01, MotPole 4 and
                ' AccMaxCurrent 5: OmegaMec = 314.16, OmegaEl = 1256.6, ErI = 157.08 + 10 =
                ' 167.08, LomegaI = 62.83.
                LomegaI = MotInd * OmegaEl * AccMaxCurrent 'inductive component
                'intermediary voltages
                U = Math.Sqrt(ErI ^ 2 + LomegaI ^ 2) 'mains supply voltage at automatic torque output
                ' U is the magnitude of both components: sqrt(167.08² + 62.83²) ≈ 178.5, shown as
                ' 179.
                FrmElectrical.TextResult.Text = System.Math.Round(U, 0)
                'intermediate circuit voltage
                BusVoltage = System.Math.Round(U * AccMaxCurrent * System.Math.Sqrt(3) / 1000, 3)
                ' The BusVoltage step multiplies by AccMaxCurrent and √3, and this line divides
                ' them out again. So Vdc is U × √2 / 0.95 apart from BusVoltage's three-decimal
                ' rounding: 178.5 gives 265.7, stored as 266.
                Vdc = System.Math.Round(BusVoltage * 1000 / AccMaxCurrent / (System.Math.Sqrt(3) / Math.Sqrt(2)) / 0.95, 0)
                'procedure for stretching the label according to the voltage
                RoundTimer = Fix(0.5632352941176471 * Vdc)
                ' The label width scales with Vdc and is held between 65 and 280: 266 gives
                ' Fix(149.8) = 149, and a Vdc of about 500 or more is held at 280.
                Dim RoundTimerI As Integer = RoundTimer
                If RoundTimerI > 280 Then
                    FrmElectrical.LabelVdc.Width = 280
                ElseIf RoundTimerI < 65 Then
                    FrmElectrical.LabelVdc.Width = 65
                Else
                    FrmElectrical.LabelVdc.Width = RoundTimer
                End If
                'displays the voltage in the label
                FrmElectrical.LabelVdc.Text = Fix(Vdc) & " VDC"

                'selection of color
                If Vdc <= 325 Then
                    ' Bands: up to 325 V green, up to 565 sky blue, up to 680 violet, above that
                    ' orange-red with light text. 266 falls in the green band.
                    FrmElectrical.LabelVdc.BackColor = Color.PaleGreen
                    FrmElectrical.LabelVdc.ForeColor = SystemColors.ControlText
                ElseIf Vdc > 325 And Vdc <= 565 Then
                    FrmElectrical.LabelVdc.BackColor = Color.SkyBlue
                    FrmElectrical.LabelVdc.ForeColor = SystemColors.ControlText
                ElseIf Vdc > 565 And Vdc <= 680 Then
                    FrmElectrical.LabelVdc.BackColor = Color.Violet
                    FrmElectrical.LabelVdc.ForeColor = SystemColors.ControlText
                ElseIf Vdc > 680 Then
                    FrmElectrical.LabelVdc.BackColor = Color.OrangeRed
                    FrmElectrical.LabelVdc.ForeColor = SystemColors.ControlLightLight
                End If

                'verification if voltages are compatible
                If DrvMains < Vdc / System.Math.Sqrt(2) Then
                    ' Vdc / √2 is the AC supply needed, and the warning appears when DrvMains is
                    ' lower: 266 / 1.414 = 188.1 needs a DrvMains of at least 188.1.
                    MessageBox.Show("Required voltage is bigger than maximal drive voltage !", "Overvoltage !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                'current bandwidth
                CurrBandWidth = MotMaxSpeed * MotPole / 60 'electrical frequency at max speed
                ' With 3000 rpm and MotPole 4 this gives 200, which is compared with
                ' DrvCurrBandWidth.
                FrmElectrical.TextBand.Text = System.Math.Round(CurrBandWidth, 3)

                'if bandwidth is over drive capabilities, it shows a warning
                If CurrBandWidth > DrvCurrBandWidth Then
                    ' Only a warning; the routine still fills the bars.
                    MessageBox.Show("The requiered bandwidth: " & System.Math.Round(CurrBandWidth, 3) & "Hz is bigger than the drive limit (1000Hz) !" & vbCr &
                                    "Decrease the speed !", "Bandwidth overflow !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

                'selects the maximal torque between acceleration and deceleration
                If AccLoadMaxTorque > DecLoadlessMaxTorque Then
                    ' A tie goes to DecLoadlessMaxTorque, which is the same value. If either value
                    ' is NaN, neither branch runs and MaxTorque stays 0.
                    MaxTorque = AccLoadMaxTorque
                ElseIf AccLoadMaxTorque <= DecLoadlessMaxTorque Then
                    MaxTorque = DecLoadlessMaxTorque
                End If

                'shows the graphic stuff and voltage design
                With FrmElectrical

                    ' Sets the form height before the bars are filled.
                    .Height = 644

                    'writes the values in %
                    .PercentMav.Text = System.Math.Round((AvTorque / MotNomTorque * 100), 0) & "%"
                    ' Each bar uses 2 pixels per percent, so width 200 means 100 % of the rating.
                    ' AvTorque 1.5 against MotNomTorque 1.0 shows 150 % and width 300 before
                    ' clipping.
                    .PercentMav.Width = CInt(Fix(AvTorque / MotNomTorque * 200))

                    'changes the color if it reaches too high values
                    If .PercentMav.Width < 180 Then
                        ' Colors come from the unclipped width: below 180 (90 %) green, 181 to 199
                        ' orange, above 200 orange-red. A width of exactly 180 or 200 matches no
                        ' branch and keeps the previous colors.
                        .PercentMav.BackColor = Color.PaleGreen
                        .PercentMav.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentMav.Width > 180 And .PercentMav.Width < 200 Then
                        .PercentMav.BackColor = Color.Orange
                        .PercentMav.ForeColor = SystemColors.ControlText
                    End If

                    ' Coloring happens before clipping, so the 150 % example turns orange-red and
                    ' is then held at width 200. Anything under 15 % is widened to 30.
                    If .PercentMav.Width > 200 Then
                        .PercentMav.BackColor = Color.OrangeRed
                        .PercentMav.ForeColor = SystemColors.ControlLightLight
                    End If

                    'if too high, clips the value to 100% (200)
                    If .PercentMav.Width > 200 Then .PercentMav.Width = 200
                    'if too low, clips the value to 15% (30)
                    If .PercentMav.Width < 30 Then .PercentMav.Width = 30

                    'instant maximum torque

                    .PercentMpk.Text = System.Math.Round((MaxTorque / MotMaxTorque * 100), 0) & "%"
                    ' Same 200-pixel scale for MaxTorque against MotMaxTorque, with the same color
                    ' bands and the same 30 to 200 clipping.
                    .PercentMpk.Width = CInt(Fix(MaxTorque / MotMaxTorque * 200))

                    If .PercentMpk.Width < 180 Then
                        .PercentMpk.BackColor = Color.PaleGreen
                        .PercentMpk.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentMpk.Width > 180 And .PercentMpk.Width < 200 Then
                        .PercentMpk.BackColor = Color.Orange
                        .PercentMpk.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentMpk.Width > 200 Then
                        .PercentMpk.BackColor = Color.OrangeRed
                        .PercentMpk.ForeColor = SystemColors.ControlLightLight
                    End If

                    If .PercentMpk.Width > 200 Then .PercentMpk.Width = 200
                    If .PercentMpk.Width < 30 Then .PercentMpk.Width = 30

                    'average current

                    .PercentIav.Text = System.Math.Round((AvTorque / MotKT / DrvNomCurrent * 100), 0) & "%"
                    ' Average current is AvTorque / MotKT against DrvNomCurrent: 1.6 / 0.8 = 2 A
                    ' on a 4 A drive gives 50 % and width 100.
                    .PercentIav.Width = CInt(Fix(AvTorque / MotKT / DrvNomCurrent * 200))

                    If .PercentIav.Width < 180 Then
                        .PercentIav.BackColor = Color.PaleGreen
                        .PercentIav.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentIav.Width > 180 And .PercentIav.Width < 200 Then
                        .PercentIav.BackColor = Color.Orange
                        .PercentIav.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentIav.Width > 200 Then
                        .PercentIav.BackColor = Color.OrangeRed
                        .PercentIav.ForeColor = SystemColors.ControlLightLight
                    End If

                    If .PercentIav.Width > 200 Then .PercentIav.Width = 200
                    If .PercentIav.Width < 30 Then .PercentIav.Width = 30

                    'maximum current

                    .PercentIpk.Text = System.Math.Round((AccMaxCurrent / DrvMaxCurrent * 100), 0) & "%"
                    ' Peak current against the drive peak: AccMaxCurrent 5 with DrvMaxCurrent 10
                    ' gives 50 % and width 100.
                    .PercentIpk.Width = CInt(Fix(AccMaxCurrent / DrvMaxCurrent * 200))

                    If .PercentIpk.Width < 180 Then
                        .PercentIpk.BackColor = Color.PaleGreen
                        .PercentIpk.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentIpk.Width > 180 And .PercentIpk.Width < 200 Then
                        .PercentIpk.BackColor = Color.Orange
                        .PercentIpk.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentIpk.Width > 200 Then
                        .PercentIpk.BackColor = Color.OrangeRed
                        .PercentIpk.ForeColor = SystemColors.ControlLightLight
                    End If

                    If .PercentIpk.Width > 200 Then .PercentIpk.Width = 200
                    If .PercentIpk.Width < 30 Then .PercentIpk.Width = 30

                    'supply voltage (Vdc/Sqrt(2)/Vmains)

                    .PercentSpeed.Text = System.Math.Round((Vdc / Math.Sqrt(2) / DrvMains * 100), 0) & "%"
                    ' This bar shows the supply voltage needed, Vdc / √2, as a share of DrvMains:
                    ' 188.1 / 230 gives 82 % and width 163, which is green.
                    .PercentSpeed.Width = CInt(Fix(Vdc / Math.Sqrt(2) / DrvMains * 200))

                    If .PercentSpeed.Width < 180 Then
                        .PercentSpeed.BackColor = Color.PaleGreen
                        .PercentSpeed.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentSpeed.Width > 180 And .PercentSpeed.Width < 200 Then
                        .PercentSpeed.BackColor = Color.Orange
                        .PercentSpeed.ForeColor = SystemColors.ControlText
                    End If

                    If .PercentSpeed.Width > 200 Then
                        .PercentSpeed.BackColor = Color.OrangeRed
                        .PercentSpeed.ForeColor = SystemColors.ControlLightLight
                    End If

                    If .PercentSpeed.Width > 200 Then .PercentSpeed.Width = 200
                    If .PercentSpeed.Width < 30 Then .PercentSpeed.Width = 30

                End With

            Else : FrmElectrical.Hide()
                'if DC, doesn't do any calculation
            End If

        Catch exc As Exception
            ' Shows the exception text and ends the routine with whatever was written so far left
            ' on FrmElectrical. Err.Clear also resets the Visual Basic Err object.
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning) 'if any error it displays ir
            Err.Clear()
        End Try

    End Sub

    'resonant frequencies
    Friend Sub MathBallScrewResonance()    'resonant frequencies calculation function ()

        ' Turns screw diameter, lead and length into axial and torsional stiffness. Each is
        ' combined with the two inertias into a natural frequency in Hz, and half and third
        ' estimates are written to FrmFrequence. There is no Try here; zero inputs give Infinity
        ' or NaN, because Double division does not throw.
        Dim DscrewExp2 As Double 'diameter of the screw
        ' Travel per radian of screw rotation, squared.
        Dim HscrewExp2_4Pi2 As Double 'lift squared when divided by 4*pi squared
        Dim Lscrew4 As Double 'length of the screw multiplied by 4
        Dim Lscrew32 As Double 'length of the screw multiplied by 32
        Dim DscrewExp4 As Double ' diamater of the screw to the power of 4

        '-----------------------------------------------------------
        '---Modal stiffness for the first resonant mode-------------
        '-----------------------------------------------------------

        DscrewExp2 = FreqDscrew ^ 2
        HscrewExp2_4Pi2 = (FreqHscrew / (2 * Math.PI)) ^ 2
        ' Compression stiffness grows with D² and the squared lead term and falls with length.
        ' Doubling FreqLscrew halves it and divides FreqComp by √2, about 0.707.
        Lscrew4 = FreqLscrew * 4

        '------compression--------------------------------------------

        FreqKcomp = 659734457253.8566 * DscrewExp2 / Lscrew4 * HscrewExp2_4Pi2
        ' Torsion stiffness grows with D⁴ and falls with length, so the same doubling of length
        ' also divides FreqTors by √2.
        Lscrew32 = FreqLscrew * 32
        DscrewExp4 = DscrewExp2 ^ 2

        '-------torsion stiffness modal-------------------------------

        FreqKtors = 219911485751.28552 * DscrewExp4 / Lscrew32

        '-------pulsation frequencies---------------------------------

        FreqPulsComp = Math.Sqrt((FreqTotInertia + FreqReflInertia) / (FreqTotInertia * FreqReflInertia) * FreqKcomp)
        ' Two-mass natural pulsation, sqrt(K × (J1 + J2) / (J1 × J2)). With equal inertias J this
        ' is sqrt(2K / J); a zero inertia gives Infinity.
        FreqPulsTors = Math.Sqrt((FreqTotInertia + FreqReflInertia) / (FreqTotInertia * FreqReflInertia) * FreqKtors)

        '-------frequencies in Hertz----------------------------------

        FreqComp = FreqPulsComp / (2 * Math.PI)
        ' Each frequency is rounded before the estimates are derived: 123.456 becomes 123.46, with
        ' half 61.73 and third 41.15.
        FreqComp = System.Math.Round(FreqComp, 2)
        FreqEstComp1 = FreqComp / 2
        FreqEstComp1 = System.Math.Round(FreqEstComp1, 2)
        FreqEstComp2 = FreqComp / 3
        FreqEstComp2 = System.Math.Round(FreqEstComp2, 2)
        FreqTors = FreqPulsTors / (2 * Math.PI)
        FreqTors = System.Math.Round(FreqTors, 2)
        FreqEstTors1 = FreqTors / 2
        FreqEstTors1 = System.Math.Round(FreqEstTors1, 2)
        FreqEstTors2 = FreqTors / 3
        FreqEstTors2 = System.Math.Round(FreqEstTors2, 2)

        'shows the values obtained
        With FrmFrequence
            ' This rounding repeats the one already applied and changes nothing.
            .TextFcomp.Text = System.Math.Round(FreqComp, 2)
            .TextFtors.Text = System.Math.Round(FreqTors, 2)
            .TextEstComp.Text = System.Math.Round(FreqEstComp1, 2)
            .TextEstTors.Text = System.Math.Round(FreqEstTors1, 2)
            .TextEstComp2.Text = System.Math.Round(FreqEstComp2, 2)
            .TextEstTors2.Text = System.Math.Round(FreqEstTors2, 2)
        End With

    End Sub

    'trajectory values
    'Cycle
    Friend Sub MathTrajectory()  'Cycle function ()

        'if neither translative nor circular
        If TrajTypeMotion = False And TrajLinMotion = False Then 'if translative is not selected or linear

            ' Dispatch on the two flags. TrajTypeMotion True with TrajLinMotion False runs
            ' nothing, and every Traj result and FrmTrajectory stay as they were.
            MathLinearScrewDrive()

        ElseIf TrajTypeMotion = False And TrajLinMotion = True Then 'if translative is not selected but linear is

            MathLinearPulleyDrive()

        ElseIf TrajTypeMotion = True And TrajLinMotion = True Then

            MathRotativeDrive()

        End If

    End Sub

    'linear motions
    Friend Sub MathLinearScrewDrive() 'software offering linear motion

        ' Ramp distances come from v²/2a, then the constant-speed remainder of TrajWay, then motor
        ' speed and travel per motor turn through the lead TrajHscrew and TrajGearRatio. A zero
        ' divisor gives Infinity or NaN rather than an exception.
        Try

            With FrmTrajectory

                ' Distance covered while ramping up: TrajSpeed 100 with TrajAcc 1000 gives 10000 /
                ' 2000 = 5.
                TrajDistAcc = TrajSpeed * TrajSpeed / (2 * TrajAcc)
                .TextTrajAcc.Text = System.Math.Round(TrajDistAcc, 3)

                ' With TrajDec 500 the braking distance is 10.
                TrajDistDec = TrajSpeed * TrajSpeed / (2 * TrajDec)
                .TextTrajDec.Text = System.Math.Round(TrajDistDec, 3)

                ' The rest of the way runs at full speed: TrajWay 100 leaves 85. With a way of 10
                ' the result would be negative and is clipped to 0.
                TrajDistTrans = TrajWay - (TrajDistAcc + TrajDistDec)
                If TrajDistTrans < 0 Then TrajDistTrans = 0 'if the results are negative, we clip them to 0
                .TextTrajSpeed.Text = System.Math.Round(TrajDistTrans, 3)

                ' Equals TrajWay unless clipping happened. With a way of 10 and ramps of 5 + 10 it
                ' is 15, which triggers the warning below.
                TrajDistTot = TrajDistAcc + TrajDistDec + TrajDistTrans
                .TextTrajCalc.Text = System.Math.Round(TrajDistTot, 3)

                ' 85 / 100 gives 0.85 at constant speed.
                TrajTimeAtSpd = TrajDistTrans / TrajSpeed
                .TextTimeSpeed.Text = System.Math.Round(TrajTimeAtSpd, 3)

                'if calculated stroke is bigger than wanted way, shows a warning

                If TrajDistTot > TrajWay Then MathTrajectoryWarning()

                TrajMotAcc = TrajSpeed / TrajAcc
                .TextMotAcc.Text = System.Math.Round(TrajMotAcc, 3)

                TrajMotDec = TrajSpeed / TrajDec
                .TextMotDec.Text = System.Math.Round(TrajMotDec, 3)

                ' Load speed divided by the travel per screw turn, times 60, times the ratio:
                ' speed 100, lead 10 and ratio 1 give 600.
                TrajMotSpeed = (TrajSpeed / TrajHscrew * 60) * TrajGearRatio
                .TextMotSpeed.Text = System.Math.Round(TrajMotSpeed, 3)

                ' Load travel per motor turn: lead 10 with TrajGearRatio 2 gives 5.
                TrajMotUnits = TrajHscrew / TrajGearRatio
                ' Rounded to three decimals, turned to text and read back with Val.
                TrajMotUnits = Val(CStr(System.Math.Round(TrajMotUnits, 3)))
                .TextMotDist.Text = TrajMotUnits

                ' The results are complete here, so the validate button is shown; an exception
                ' earlier skips this line.
                .CmdValidate.Visible = True

            End With

        Catch exc As Exception
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try

    End Sub

    'Same but with a pulley instead of a screw
    Friend Sub MathLinearPulleyDrive() 'software offering linear motion

        ' Same profile steps as the screw routine. Only the motor-side conversion differs: it uses
        ' the pulley circumference 2π × TrajRpulley in place of the lead.
        Try

            With FrmTrajectory

                TrajDistAcc = TrajSpeed * TrajSpeed / (2 * TrajAcc)
                .TextTrajAcc.Text = System.Math.Round(TrajDistAcc, 3)

                TrajDistDec = TrajSpeed * TrajSpeed / (2 * TrajDec)
                .TextTrajDec.Text = System.Math.Round(TrajDistDec, 3)

                TrajDistTrans = TrajWay - (TrajDistAcc + TrajDistDec)
                If TrajDistTrans < 0 Then TrajDistTrans = 0
                .TextTrajSpeed.Text = System.Math.Round(TrajDistTrans, 3)

                TrajDistTot = TrajDistAcc + TrajDistDec + TrajDistTrans
                .TextTrajCalc.Text = System.Math.Round(TrajDistTot, 3)

                TrajTimeAtSpd = TrajDistTrans / TrajSpeed
                .TextTimeSpeed.Text = System.Math.Round(TrajTimeAtSpd, 3)

                If TrajDistTot > TrajWay Then MathTrajectoryWarning()

                TrajMotAcc = TrajSpeed / TrajAcc
                .TextMotAcc.Text = System.Math.Round(TrajMotAcc, 3)

                TrajMotDec = TrajSpeed / TrajDec
                .TextMotDec.Text = System.Math.Round(TrajMotDec, 3)

                ' Radius 0.05 gives a circumference of 0.314, so speed 1 with ratio 1 becomes 1 /
                ' 0.314 × 60 ≈ 191.
                TrajMotSpeed = ((TrajSpeed / (2 * Math.PI * TrajRpulley)) * 60) * TrajGearRatio
                .TextMotSpeed.Text = System.Math.Round(TrajMotSpeed, 3)

                ' Circumference divided by the ratio: 0.314 / 2 = 0.157 per motor turn.
                TrajMotUnits = (2 * Math.PI * TrajRpulley) / TrajGearRatio
                TrajMotUnits = Val(CStr(System.Math.Round(TrajMotUnits, 3)))
                .TextMotDist.Text = TrajMotUnits

                .CmdValidate.Visible = True

            End With

        Catch exc As Exception
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try

    End Sub

    'rotative motions
    Friend Sub MathRotativeDrive()

        ' Rotary variant in which one revolution counts as 360 units. The ramp distances are
        ' always computed.
        Try

            With FrmTrajectory
                TrajDistAcc = TrajSpeed * TrajSpeed / (2 * TrajAcc)
                .TextTrajAcc.Text = System.Math.Round(TrajDistAcc, 3)

                TrajDistDec = TrajSpeed * TrajSpeed / (2 * TrajDec)
                .TextTrajDec.Text = System.Math.Round(TrajDistDec, 3)

                'doesn't calculate sector if not checked
                If .OptSector.Checked = True Then

                    ' Only with OptSector checked is the way treated as a bounded sector.
                    ' Otherwise TrajDistTrans, TrajDistTot, TrajTimeAtSpd and their text boxes
                    ' keep earlier values, and no warning is checked.
                    TrajDistTrans = TrajWay - (TrajDistAcc + TrajDistDec)
                    If TrajDistTrans < 0 Then TrajDistTrans = 0
                    .TextTrajSpeed.Text = System.Math.Round(TrajDistTrans, 3)

                    TrajDistTot = TrajDistAcc + TrajDistDec + TrajDistTrans
                    .TextTrajCalc.Text = System.Math.Round(TrajDistTot, 3)

                    TrajTimeAtSpd = TrajDistTrans / TrajSpeed
                    .TextTimeSpeed.Text = System.Math.Round(TrajTimeAtSpd, 3)

                    If TrajDistTot > TrajWay Then MathTrajectoryWarning()

                End If

                ' Ramp times are computed for every rotary move, sector or not.
                TrajMotAcc = TrajSpeed / TrajAcc
                .TextMotAcc.Text = System.Math.Round(TrajMotAcc, 3)

                TrajMotDec = TrajSpeed / TrajDec
                .TextMotDec.Text = System.Math.Round(TrajMotDec, 3)

                ' Speed 3600 with ratio 1 gives 3600 / 360 × 60 = 600.
                TrajMotSpeed = (TrajSpeed / 360) * 60 * TrajGearRatio
                .TextMotSpeed.Text = System.Math.Round(TrajMotSpeed, 3)

                ' Ratio 5 gives 72 units of load travel per motor turn.
                TrajMotUnits = 360 / TrajGearRatio
                TrajMotUnits = Val(CStr(System.Math.Round(TrajMotUnits, 3)))
                .TextMotDist.Text = TrajMotUnits

                .CmdValidate.Visible = True

            End With

        Catch exc As Exception
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try

    End Sub

    'if calculated stroke is bigger than wanted way, shows a warning
    Private Sub MathTrajectoryWarning()
        ' Called by the three profile routines only when clipping made TrajDistTot exceed TrajWay.
        ' It only informs, and the caller goes on.
        MessageBox.Show("The calculated displacement is bigger than the effective displacement!" & vbCr &
                "Decrease the speed and/or increase the acceleration.", "Invalid parameters", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    'to get from a textbox numerals and commas only
    Friend Sub TextFilter(tmpBox As TextBox)

        ' Meant to run on each edit, since only the last character is checked; an invalid
        ' character earlier in the text stays. Commas become points first, so "12,5" reads "12.5",
        ' and "12a" is cut to "12".
        Try
            ' An empty box is accepted as it is (Replace would give Nothing, and writing that back
            ' raises TextChanged again under Mono).
            If tmpBox.Text = "" Then Exit Sub
            'replaces the comma by the point 
            tmpBox.Text = Replace(tmpBox.Text, ",", ".")
            'positions at the end of the line
            tmpBox.SelectionStart = Len(tmpBox.Text)
            'I check if the last character is a number or a point
            If Not (IsNumeric(Strings.Right(tmpBox.Text, 1)) Or Strings.Right(tmpBox.Text, 1) = "." Or Strings.Right(tmpBox.Text, 1) = "-") Then
                ' if not, I remove that characther
                If Len(tmpBox.Text) > 0 Then
                    ' Setting Text moves the caret, hence the repositioning.
                    tmpBox.Text = Strings.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
                    'repositions at the end
                    tmpBox.SelectionStart = Len(tmpBox.Text)
                End If
            End If

        Catch exc As Exception
            ' Shows the exception text; Err.Clear resets the Visual Basic Err object.
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try

    End Sub

    ''' <summary>
    ''' Returns only the last part of the path: "folder\help.pdf" gives "help.pdf". FileInfo does
    ''' not need the file to exist.
    ''' </summary>
    Private Function GetFileName(ByVal Path As String) As String
        Dim FI As New IO.FileInfo(Path)
        Return FI.Name
    End Function

    ''' <summary>
    ''' Opens HelpFile through the shell with its associated program.
    ''' </summary>
    Friend Sub ShowHelp(HelpFile As String)


        ' The path is plain concatenation with the application folder, so HelpFile must start with
        ' a separator, as in "\help.pdf". Using disposes only the returned Process object; the
        ' viewer keeps running.
        Try

            ' Start a PDF file
            Using helpViewer As Process = Process.Start(My.Application.Info.DirectoryPath & HelpFile)
            End Using

        Catch exc As Exception
            ' A missing file or a missing associated program arrives here as an exception and is
            ' shown as a plain message.
            MessageBox.Show(exc.Message)
            Err.Clear()
        End Try


    End Sub

End Class
