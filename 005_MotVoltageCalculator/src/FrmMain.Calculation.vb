Imports System.Xml

Partial Friend Class FrmMain
    Inherits Form

    Public Sub VoltageCalculation()

        ' AccAckNew copies AccAck so the profile choice can be tested against AccAckValidity.
        ' AccAckValidity is simply a True constant that this method uses for every boolean
        ' comparison.
        Dim AccAckNew As Boolean
        Dim ImpPf As Double, PhPhLImp As Double
        Dim ElecMotSpd As Double, VsphPhEMF As Double, VsphPhEMFReact As Double
        Dim AccAckValidity As Boolean = True

        '##### DC bus voltage calculation for permanent magnet synchronous motor #####

        Try

            ' Nothing is computed unless the e.m.f. constant, resistance and inductance are all
            ' positive. Otherwise the Else branch zeroes the voltage fields but leaves every label
            ' showing its previous text.
            If EMFrad > 0 And PhPhR > 0 And PhPhL > 0 Then

                AccAckNew = AccAck

                'calculation of Ka constant
                Dim Ka As Double, VFact3ph As Double, VFact1ph As Double

                ' Ka is the peak-to-mean torque ratio of the acceleration profile: 1 for
                ' trapezoidal, 1.5 for cubic, and π/2 rounded to 1.5708 for sinusoidal. When
                ' acceleration is not acknowledged Ka is 1, so continuous running uses the plain
                ' application torque.
                If AccAckNew = AccAckValidity Then
                    If RdbAccTrap.Checked = True Then
                        Ka = 1
                    Else
                        If RdbAccCub.Checked = True Then
                            Ka = 1.5
                        Else
                            If RdbAccSin.Checked = True Then
                                Ka = Math.Round(Math.PI / 2, 4)
                            End If
                        End If
                    End If
                Else
                    Ka = 1
                End If

                'calculation of electrical motor speed
                DrvIbw = (AppSpeed * PolePair) / 60

                'calculation of mean and peak motor mechanical power
                Dim PmecMot As Double, PmecMotAcc As Double

                ' 9.549296585513721 is 60/(2π), which turns Nm·rpm into watts. For example, 4 Nm
                ' at 3000 rpm gives 12000/9.5493 = 1256.6 W, shown as 1.257 kW. The peak value on
                ' the next line multiplies by Ka, so a cubic profile (Ka 1.5) gives 1.885 kW.
                PmecMot = Math.Round(((AppTorque * AppSpeed) / 9.549296585513721) / 1000, 3)
                PmecMotAcc = Math.Round(((AppTorque * Ka * AppSpeed) / 9.549296585513721) / 1000, 3)
                ' Two values appear only for cubic or sinusoidal profiles, because with
                ' trapezoidal or continuous running Ka is 1 and mean and peak would be equal. The
                ' same condition later selects the two-value display for electrical power, losses,
                ' cos φ and efficiency.
                LblPmecMot.Text = If(AccAck = True And (RdbAccCub.Checked = True Or RdbAccSin.Checked = True),
                                    $"{PmecMot} / {PmecMotAcc} kW",
                                    $"{PmecMot} kW")

                'calculation of peak motor current
                PkAppCurrent = Math.Round((AppTorque * Ka) / (KtMot), 2)

                Dim MeanMotCurrent As Double, PeakMotCurrent As Double
                Dim MeanFactBthdStall As Double, PeakFactBthdMax As Double, CosPhiBthdLoLamd As Double, CosPhiBthdHiLamd As Double
                Dim AccAckDefault As Boolean

                'calculation of the motor currents when if PkAppCurrent is positive
                If PkAppCurrent > 0 Then
                    'calculation of motor mean and peak currents for rms torque and cos phi if acceleration calculations required with trapezoidal acceleration
                    LblEg1.Visible = True
                    ' PkAppCurrent is Torque×Ka/KtMot rounded to 2 decimals, so the mean current
                    ' is recovered by dividing Ka back out. For example, 4 Nm with KtMot 1.33 and
                    ' Ka 1.5 gives PkAppCurrent 4.51 and a mean of 3.007 Arms.
                    LblI.Text = $"{Math.Round((PkAppCurrent) / Ka, 3)} Arms"
                    LblImax.Text = $"{Math.Round(PkAppCurrent, 3)} Arms"
                    ' A Double is assigned to Text here, relying on implicit conversion to string.
                    LblValAccTorque.Text = Math.Round((AppTorque) * Ka, 3)

                    'E.g. 400V/4Nm/3000rpm/1Kw/3Arms/8.5Arms

                    'calculation of I rms current factor for trapezoidal profile
                    MeanMotCurrent = Math.Round(PkAppCurrent / IstallMot, 3)
                    ' Despite its name, MeanMotCurrent is a ratio: peak application current over
                    ' the low-speed (stall) current. For example, 4.51 A against IstallMot 3 A
                    ' gives 1.503. An IstallMot of 0 makes the ratio infinite.
                    MeanFactBthdStall = MeanMotCurrent

                    'calculation of I max current factor for trapezoidal profile
                    PeakMotCurrent = Math.Round(PkAppCurrent / ImaxMot, 3)
                    ' This is the ratio of peak application current to the motor's maximal
                    ' current; 4.51 A against ImaxMot 8.5 A gives 0.531.
                    PeakFactBthdMax = PeakMotCurrent

                    ' These two factors act as slopes. Each mains voltage factor rises linearly
                    ' from 1 at a zero load ratio by (factor − 1) per unit of ratio. The 3-phase
                    ' factor uses the 200% value and the 1-phase factor uses the 20% value.
                    CosPhiBthdLoLamd = 1.2071 'cos φ BTHD at low current lambda: 20%
                    CosPhiBthdHiLamd = 1.0774 'cos φ BTHD at high current lambda: 200%


                    'calculation of the current and cos phi factors in function of continuous ot trapezoidal acceleration numbers
                    AccAckDefault = RdbContRun.Checked
                    ' Continuous running scales by the stall ratio; any acceleration profile
                    ' scales by the peak ratio. For example, a ratio of 0.5 gives VFact3ph =
                    ' 0.0774×0.5+1 = 1.0387 and VFact1ph = 0.2071×0.5+1 = 1.1036. The label shows
                    ' the chosen ratio as a whole percentage.
                    If AccAckDefault = AccAckValidity Then 'continuous run
                        VFact3ph = (CosPhiBthdHiLamd - 1) * MeanMotCurrent + 1
                        VFact1ph = (CosPhiBthdLoLamd - 1) * MeanMotCurrent + 1
                        LblCurrFact.Text = $"{(Math.Round(MeanFactBthdStall * 100, 0))}%"
                    Else 'trapezoidal acceleration running
                        VFact3ph = (CosPhiBthdHiLamd - 1) * PeakMotCurrent + 1
                        VFact1ph = (CosPhiBthdLoLamd - 1) * PeakMotCurrent + 1
                        LblCurrFact.Text = $"{(Math.Round(PeakFactBthdMax * 100, 0))}%"
                    End If
                    'E.g. 400V/1Nm/3000rpm/0.3Kw/1Arms/2.55Arms/50% etc..........



                    If (Math.Round(MeanFactBthdStall * 100, 0) > 100 And RdbContRun.Checked = True) Or
                   (Math.Round(PeakFactBthdMax * 100, 0) > 100 And AccAck = True) Then
                        ' The ratio is compared after rounding to a whole percent, so 1.004 (100%)
                        ' raises no warning while 1.01 (101%) does. The mean ratio is tested only
                        ' for continuous running, and the peak ratio only when acceleration is
                        ' acknowledged.
                        TimerWarning.Enabled = True
                        LblCurrFact.ForeColor = Color.Red
                    Else
                        TimerWarning.Enabled = False
                        LblCurrFact.ForeColor = Color.Black
                        ' Disabling the timer does not change the warning label, so the label is
                        ' hidden here explicitly.
                        LblWarning.Visible = False
                    End If


                Else
                    ' With no positive peak current (for example zero torque), the current labels
                    ' are blanked. VFact3ph and VFact1ph then stay at 0, so both mains voltages
                    ' below come out as 0.
                    LblEg1.Visible = False
                    LblI.Text = ""
                    LblImax.Text = ""
                    LblValAccTorque.Text = ""
                End If


                'calculation of angular motor speed
                Dim AngMotSpd As Double
                ' This is the mechanical angular speed in rad/s; 3000 rpm gives 314.16 rad/s. The
                ' next line multiplies by the pole pairs, so 4 pole pairs give 1256.6 electrical
                ' rad/s.
                AngMotSpd = (2 * Math.PI * AppSpeed) / 60

                'calculation of electric motor speed (elec. Radians/elec. Rad/s)
                ElecMotSpd = AngMotSpd * PolePair

                'calculation of the e.m.f.
                Dim EMFmax As Double, EMFmin As Double, EMFmaxImp As Double, EMFimp As Double

                EMFmax = (AngMotSpd * EMFrad) + (PhPhR * PkAppCurrent)
                EMFmin = PhPhL * ElecMotSpd * PkAppCurrent
                VsphPhEMF = Math.Sqrt((EMFmax ^ 2) + (EMFmin ^ 2))

                'optional calculation in case of pure sine current
                ImpPf = Math.Round(AppTorque / KtMot, 2)
                ' This repeats the vector sum using the mean current Torque/KtMot instead of the
                ' Ka-scaled peak. It gives the continuous-load voltage used later for mean power
                ' and mean cos φ.
                PhPhLImp = PhPhL * ElecMotSpd * ImpPf
                EMFmaxImp = (AngMotSpd * EMFrad) + (PhPhR * ImpPf)
                EMFimp = Math.Sqrt((EMFmaxImp ^ 2) + (PhPhLImp ^ 2))

                'calculation of additional calculation 'strAddReactor'= a reactor between the drive output and
                'the loader is required because E=L di/dt event, in this case the EMFimp must be increases
                Dim EMFimpReact As Double
                Dim AddReactorAck As Boolean

                AddReactorAck = ChkAddReactor.Checked
                If AddReactorAck = AccAckValidity Then
                    ' This inverts the percent-impedance relation: Induct = Zpercent·V /
                    ' (I·2π·f·√3·100) in henries, with f = DrvIbw = rpm×pole pairs/60. For
                    ' example, Zpercent 3, V 266.4, I 4.51 and f 200 Hz give 0.81 mH, and the
                    ' total shown for a 10 mH motor is 2×0.81+10 = 11.63 mH. Induct is computed
                    ' before the guard below, so a zero current or frequency only suppresses the
                    ' display.
                    Induct = (Zpercent / ((PkAppCurrent * 2 * Math.PI * DrvIbw * Math.Sqrt(3) * 100) / VsphPhEMF))
                    If VsphPhEMF > 0 And PkAppCurrent > 0 And DrvIbw > 0 Then
                        If IsNumeric(Induct) Then
                            FrmReactor.TxtInduct.Text = Math.Round(Induct * 1000, 2)
                            FrmReactor.TxtTotInduct.Text = Math.Round(((2 * Induct * 1000) + (PhPhL * 1000)), 2)
                            ' This sentence is the reactor line inserted into every CopyResults
                            ' report.
                            strAddReactor = $"Drive additional output reactor: {FrmReactor.TxtInduct.Text} mH, total ph-ph inductance: {FrmReactor.TxtTotInduct.Text} mH"
                        End If
                    Else
                        FrmReactor.TxtInduct.Text = ""
                    End If

                    ' Both voltages are raised by ScrImpRatio per mille, whether or not an
                    ' inductance could be displayed. A scroll value of 50 gives ×1.05, and the
                    ' value 1 set by EraseAll gives ×1.001.
                    EMFimpReact = EMFimp * (1 + FrmReactor.ScrImpRatio.Value / 1000)
                    VsphPhEMFReact = VsphPhEMF * (1 + FrmReactor.ScrImpRatio.Value / 1000)

                Else
                    EMFimpReact = EMFimp
                    VsphPhEMFReact = VsphPhEMF
                    ' Without a reactor the unscaled voltages are passed on, and the report line
                    ' states that no reactor is used.
                    strAddReactor = "No drive additional output reactor"
                End If

                ' The bar length is proportional to the voltage (266 V gives 127 px) and is capped
                ' at 325. Assigning the Double to Width converts it to Integer, so an infinite or
                ' NaN voltage raises the overflow that the Catch block handles.
                LblVphPh.Width = (Math.Round(VsphPhEMFReact * 0.47794117647058826, 0))
                If LblVphPh.Width > 325 Then
                    LblVphPh.Width = 325
                End If
                LblVphPh.Text = $"{Math.Round(VsphPhEMFReact, 0)} Vrms"

                'calculation of the active power
                Dim Pel As Double, PelAcc As Double, Pjsl As Double, PflMot As Double, PjslAcc As Double, PflMotAcc As Double

                ' Electrical power is apparent power, √3·V·I, hence the kVA unit. The mean value
                ' uses the mean current with the reactor-scaled mean voltage; the peak value uses
                ' the peak current with the peak voltage.
                Pel = Math.Round((EMFimpReact * ImpPf * Math.Sqrt(3)) / 1000, 3)
                PelAcc = Math.Round((VsphPhEMFReact * PkAppCurrent * Math.Sqrt(3)) / 1000, 3)
                ' The Joule losses 3/2·R·I² equal three times R/2 times I². For example, R 2 Ω at
                ' 3 A gives 27 W, shown as 0.027 kW. Pfl, computed two lines below, is simply what
                ' remains of electrical power after mechanical power and Joule losses.
                Pjsl = Math.Round(((3 / 2) * PhPhR * ImpPf ^ 2) / 1000, 3)
                PjslAcc = Math.Round(((3 / 2) * PhPhR * PkAppCurrent ^ 2) / 1000, 3)
                PflMot = Math.Round((Pel - PmecMot - Pjsl), 3)

                'display Pel, PJs and Pfl
                If AccAck = True And (RdbAccCub.Checked = True Or RdbAccSin.Checked = True) Then
                    LblPelMot.Text = $"{Pel} / {PelAcc} kVA"
                    LblPjs.Text = $"{Pjsl} / {PjslAcc} kW"
                    ' The peak remainder is needed, and computed, only for the two-value display.
                    PflMotAcc = Math.Round((PelAcc - PmecMotAcc - PjslAcc), 3)
                    LblPfl.Text = $"{PflMot} / {PflMotAcc} kW"
                Else
                    LblPelMot.Text = $"{Pel} kVA"
                    LblPjs.Text = $"{Pjsl} kW"
                    LblPfl.Text = $"{PflMot} kW"
                End If

                'calculation of the motor efficiency and cos phi

                Dim CosPhiMot As Double, EffMot As Double

                'calculation of cos phi and motor efficiency values
                If PmecMot / Pel > 0 Then
                    ' cos φ is the in-phase component over the vector magnitude, and efficiency is
                    ' mechanical power over apparent electrical power. The guard blanks both when
                    ' the ratio is zero, negative or NaN, as with zero torque giving 0/0.
                    CosPhiMot = Math.Round(EMFmaxImp / EMFimp, 3)
                    EffMot = Math.Round(PmecMot / Pel, 3)

                    'display the cos phi values
                    If AccAck = True And (RdbAccCub.Checked = True Or RdbAccSin.Checked = True) Then
                        Dim CosPhiMotAcc As Double
                        ' Peak cos φ uses the peak vector before the reactor factor; with the
                        ' example above it is 260.3/266.4 = 0.977.
                        CosPhiMotAcc = Math.Round(EMFmax / VsphPhEMF, 3)
                        LblCosPhiMot.Text = $"{CosPhiMot} / {CosPhiMotAcc}"
                        'display the  Motor efficiency values
                        Dim EffMotAcc As Double
                        ' Peak efficiency divides the Ka-scaled mechanical power by the peak
                        ' apparent power.
                        EffMotAcc = (Math.Round(PmecMotAcc / PelAcc, 3))
                        LblEffMot.Text = $"{EffMot} / {EffMotAcc}"
                    Else
                        ' Doubles are assigned to Text here through implicit conversion.
                        LblCosPhiMot.Text = CosPhiMot
                        'display the  Motor efficiency values
                        LblEffMot.Text = EffMot
                    End If

                Else
                    LblEffMot.Text = ""
                    LblCosPhiMot.Text = ""
                End If


                'display DC bus voltage value
                If PkAppCurrent > 0 Then
                    ' PelAcc·1000/I gives back √3·V, and dividing by √3/√2 leaves √2·V, the peak
                    ' of the line voltage. The final division by 0.95 raises it by about 5.3%. For
                    ' example, V = 266.4 gives 376.7/0.95, which rounds to 397 V. PelAcc was
                    ' rounded to whole watts, so the result can differ slightly from √2·V/0.95.
                    ' When the peak current is not positive, DriveDCbus keeps the value it held
                    ' before.
                    DriveDCbus = Math.Round(((PelAcc * 1000) / PkAppCurrent) / (Math.Sqrt(3) / Math.Sqrt(2)) / 0.95, 0)
                End If

                'display drive bus voltage
                LblVdc.Width = (Math.Round(DriveDCbus * 1.0823529411764705, 0))
                ' This is the same proportional bar as for the phase voltage, capped at 736 px;
                ' 397 V gives 430 px.
                If LblVdc.Width > 736 Then
                    LblVdc.Width = 736
                End If
                LblVdc.Text = $"{Math.Round(DriveDCbus, 0)} VDC"

                'enable "Copy results" button when a result is available
                If LblVdc.Text <> "0 VDC" Then
                    ' Enabling depends on the label text, so any bus voltage that rounds to 0
                    ' keeps copying disabled.
                    MnuCopy.Enabled = True
                Else
                    MnuCopy.Enabled = False
                End If

                'Warning display

                'display required DC bus voltage options in function of the voltage mains and standard drives internal voltage
                If Math.Round(DriveDCbus, 0) <= 325 Then
                    ' The bands use the rounded voltage: up to 325 V green, 326–565 blue, 566–680
                    ' violet, and above 680 red with a warning caption. Rounding first leaves no
                    ' value between bands, and 397 V falls in the blue band.
                    LblVdc.BackColor = Color.PaleGreen
                    Label24.Text = "Drive DC bus voltage:"
                    Label24.ForeColor = Color.White
                ElseIf Math.Round(DriveDCbus, 0) > 325 And Math.Round(DriveDCbus, 0) <= 565 Then
                    LblVdc.BackColor = Color.SkyBlue
                    Label24.Text = "Drive DC bus voltage:"
                    Label24.ForeColor = Color.White
                ElseIf Math.Round(DriveDCbus, 0) > 565 And Math.Round(DriveDCbus, 0) <= 680 Then
                    LblVdc.BackColor = Color.Violet
                    Label24.Text = "Drive DC bus voltage:"
                    Label24.ForeColor = Color.White
                ElseIf Math.Round(DriveDCbus, 0) > 680 Then
                    LblVdc.BackColor = Color.PaleVioletRed
                    Label24.Text = "Drive DC bus voltage: requiered voltage too high!"
                    Label24.ForeColor = Color.Yellow
                End If

                'calculation of 3 phase AC mains voltage (rectifier input voltage line to line) with BTHD factor
                Mains3phVAC = (DriveDCbus / Math.Sqrt(2)) * VFact3ph

                'display 3 phase AC mains voltage required for full-wave rectifier
                LblVac.Width = (Math.Round(Mains3phVAC * 1.0823529411764705, 0))
                ' This bar is capped at 736 px, like the DC bus bar.
                If LblVac.Width > 736 Then
                    LblVac.Width = 736
                End If
                LblVac.Text = $"{Math.Round(Mains3phVAC, 0)} VAC"

                'display required 3 phase AC mains voltage for full-wave 3-phase rectifier
                If Math.Round(Mains3phVAC, 0) <= 230 Then
                    ' The rectifier input is the DC bus over √2, scaled by VFact3ph; 397 V with
                    ' 1.0387 gives 291.6 VAC, in the 240–400 blue band. The bands are: up to 230
                    ' green, 231–239 salmon warning, 240–400 blue, 401–480 violet, above 480 red.
                    LblVac.BackColor = Color.PaleGreen
                    Label11.Text = "3-phase mains up to 230VAC:"
                    Label11.ForeColor = Color.White
                ElseIf Math.Round(Mains3phVAC, 0) > 230 And Math.Round(Mains3phVAC, 0) < 240 Then
                    LblVac.BackColor = Color.Salmon
                    Label11.Text = "3-phase mains up to 230VAC: warning, check the available mains voltage!"
                    Label11.ForeColor = Color.Yellow
                ElseIf Math.Round(Mains3phVAC, 0) >= 240 And Math.Round(Mains3phVAC, 0) <= 400 Then
                    LblVac.BackColor = Color.SkyBlue
                    Label11.Text = "3-phase mains up to 400VAC:"
                    Label11.ForeColor = Color.White
                ElseIf Math.Round(Mains3phVAC, 0) > 400 And Math.Round(Mains3phVAC, 0) <= 480 Then
                    LblVac.BackColor = Color.Violet
                    Label11.Text = "3-phase mains: more than 3 x 400VAC required!"
                    Label11.ForeColor = Color.White
                ElseIf Math.Round(Mains3phVAC, 0) > 480 Then
                    LblVac.BackColor = Color.PaleVioletRed
                    Label11.Text = "3-phase mains: requiered voltage too high!"
                    Label11.ForeColor = Color.Yellow
                End If

                'calculation of single phase AC mains voltage input with BTHD factor
                Mains1phVAC = (DriveDCbus / Math.Sqrt(2)) * VFact1ph

                'display single 1 phase AC mains voltage required for full-wave rectifier
                LblVacSingle.Width = (Math.Round(Mains1phVAC * 1.0823529411764705, 0))
                ' This bar is capped at the same width as the other bars.
                If LblVacSingle.Width > 736 Then
                    LblVacSingle.Width = 736
                End If
                LblVacSingle.Text = $"{Math.Round(Mains1phVAC, 0)} VAC"

                'display required AC mains voltage for full-wave 1-phase rectifier
                If Math.Round(Mains1phVAC, 0) <= 230 Then
                    ' The 1-phase value uses the steeper VFact1ph, so 397 V with 1.1036 gives
                    ' 309.8 VAC, which shows red. Only three bands exist here: up to 230, 231–239,
                    ' and 240 upwards.
                    LblVacSingle.BackColor = Color.PaleGreen
                    Label16.Text = "1-phase mains up to 230VAC"
                    Label16.ForeColor = Color.White
                ElseIf Math.Round(Mains1phVAC, 0) > 230 And Math.Round(Mains1phVAC, 0) < 240 Then
                    LblVacSingle.BackColor = Color.Salmon
                    Label16.Text = "1-phase mains up to 230VAC: warning, check the available mains voltage!"
                    Label16.ForeColor = Color.Yellow
                ElseIf Math.Round(Mains1phVAC, 0) >= 240 Then
                    LblVacSingle.BackColor = Color.PaleVioletRed
                    Label16.Text = "1-phase mains: requiered voltage too high!"
                    Label16.ForeColor = Color.Yellow
                End If
            Else
                ' Invalid motor data zeroes only these four fields. PkAppCurrent, the mains
                ' voltages and all labels keep their previous values.
                ElecMotSpd = 0
                VsphPhEMF = 0
                VsphPhEMFReact = 0
                DriveDCbus = 0
            End If

        Catch ex As Exception

            ' Inside Catch, Visual Basic fills the Err object from the exception; number 6 is the
            ' overflow error. It is reached, for example, when a zero motor current makes a ratio
            ' infinite and a bar width conversion then fails. That case only warns and keeps the
            ' entries; any other error shows its message and wipes everything through EraseAll.
            If Err.Number <> 6 Then
                'message
                MessageBox.Show(ex.Message)
                'clear error source
                Err.Clear()
                'erase all the existing calculation and variables
                EraseAll()
            Else
                MessageBox.Show("Specify nominal & maximal motor current!",
                                               "Warning!",
                                               MessageBoxButtons.OK,
                                               MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' EraseAll returns every shared input and result to its start state and every control to the
    ''' matching default. The next VoltageCalculation therefore starts from PolePair 1, all other
    ''' constants 0, continuous running and no reactor. It also clears the whole system clipboard,
    ''' not just a copied report, and hides FrmEMF.
    ''' </summary>
    Public Sub EraseAll()

        'erase all the existing calculation and variables

        Label6.Visible = True
        TxtTorque.Visible = True
        Zpercent = 0
        Induct = 0
        ' Pole pairs reset to 1, matching TxtPole and the minimum that BtnAppMot_Click applies.
        PolePair = 1
        EMFrad = 0
        EMFkRMP = 0
        KtMot = 0
        PhPhR = 0
        PhPhL = 0
        PkAppCurrent = 0
        AppSpeed = 0
        Mains3phVAC = 0
        IstallMot = 0
        ImaxMot = 0
        MotStallTorque = 0
        MotMaxTorque = 0
        Mains1phVAC = 0
        DriveDCbus = 0

        TxtProject.Text = ""
        TxtPole.Text = "1"
        TxtKe.Text = "0"
        LblKeV.Text = ""
        TxtKeV.Text = "0"
        TxtRes.Text = "0"
        TxtInd.Text = "0"
        TxtTorque.Text = "0"
        TxtIstall.Text = "0"
        TxtImax.Text = "0"
        TxtMstall.Text = "0"
        TxtMmax.Text = "0"
        FrmReactor.TxtInduct.Text = ""
        FrmReactor.TxtTotInduct.Text = ""
        LblI.Text = ""
        LblImax.Text = ""
        LblValAccTorque.Text = ""
        TxtSpeed.Text = "0"
        'reset voltage bar display
        LblVphPh.Width = 45
        LblVphPh.Text = "0 Vrms"
        LblVdc.Text = "0 VDC"
        LblVdc.BackColor = Color.PaleGreen
        LblVdc.Width = 45
        Label24.Text = "Drive DC bus voltage:"
        Label24.ForeColor = Color.White

        LblVac.Text = "0 VAC"
        LblVac.BackColor = Color.PaleGreen
        LblVac.Width = 45
        Label11.Text = "3-phase mains AC voltage:"
        Label11.ForeColor = Color.White

        LblVacSingle.Text = "0 VAC"
        LblVacSingle.BackColor = Color.PaleGreen
        LblVacSingle.Width = 45
        Label16.Text = "1-phase mains AC voltage:"
        Label16.ForeColor = Color.White

        'erase result data
        LblPmecMot.Text = ""
        LblPjs.Text = ""
        LblPfl.Text = ""
        LblPelMot.Text = ""
        LblCosPhiMot.Text = ""
        LblEffMot.Text = ""
        LblCurrFact.Text = ""

        'disable "Copy results" button
        MnuCopy.Enabled = False

        'set focus
        TxtProject.Focus()

        'reset kT calculated indicator
        CalculatedKt = ""

        'reset Xml motor combo box status and value
        CmbMotXML.SelectedIndex = 0
        ' The stored motor index and the combo box are reset together.
        cmbMotXMLindex = 0

        'reset acceleration parameters
        AccAck = False
        ' With AccAck False and continuous running checked, the next calculation uses Ka 1.
        RdbContRun.Checked = True
        RdbAccTrap.Checked = False
        RdbAccCub.Checked = False
        RdbAccSin.Checked = False
        ChkAddReactor.Checked = False
        ' This leaves a factor of 1.001 if the reactor option is switched on again without moving
        ' the scroll bar.
        FrmReactor.ScrImpRatio.Value = 1

        'erase clipboard
        My.Computer.Clipboard.Clear()

        'stop timer warning
        TimerWarning.Enabled = False
        LblWarning.Visible = False
        TxtMotType.Text = ""
        FrmEMF.Hide()

    End Sub

    Private Sub Label37_Click(sender As Object, e As EventArgs) Handles Label37.Click

    End Sub

    ''' <summary>
    ''' The tooltip text matches the 3/2·R·I² formula used for Pjsl. The highlight set on hover is
    ''' undone by the MouseLeave handler below.
    ''' </summary>
    Private Sub LblPjs_MouseHover(sender As Object, e As EventArgs)
        LblPjs.BackColor = Color.PaleGreen
        ToolTip1.SetToolTip(LblPjs, "Joule stator losses: 3/2 * R * I²")
    End Sub

    Private Sub LblPjs_MouseLeave(sender As Object, e As EventArgs)
        LblPjs.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' This follows the same hover pattern as LblPjs; Pfl is the remainder after mechanical power
    ''' and Joule losses.
    ''' </summary>
    Private Sub LblPfl_MouseHover(sender As Object, e As EventArgs)
        LblPfl.BackColor = Color.PaleGreen
        ToolTip1.SetToolTip(LblPfl, "All undefined losses (iron losses, friction losses, etc.")
    End Sub

    Private Sub LblPfl_MouseLeave(sender As Object, e As EventArgs)
        LblPfl.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' Copies the chosen database motor into the input fields. All the arrays are indexed by
    ''' CmbMotXML.SelectedIndex, so every read must happen before that index is stored in
    ''' cmbMotXMLindex and the combo box is set back to 0.
    ''' </summary>
    Private Sub BtnAppMot_Click(sender As Object, e As EventArgs) Handles BtnAppMot.Click
        'approuve the motor after the corresponding motor selection and parameters set

        TxtMotType.Text = MotSupplier(CmbMotXML.SelectedIndex) & " - " & CmbMotXML.Text

        ' A pole-pair count below 1 falls back to 1.
        If MotPoleVar(CmbMotXML.SelectedIndex) >= 1 Then
            TxtPole.Text = MotPoleVar(CmbMotXML.SelectedIndex)
        Else
            TxtPole.Text = "1"
        End If

        TxtMstall.Text = MotStallTorqueVar(CmbMotXML.SelectedIndex)
        TxtMmax.Text = MotMaxTorqueVar(CmbMotXML.SelectedIndex)
        TxtIstall.Text = MotIstallVar(CmbMotXML.SelectedIndex)
        TxtImax.Text = MotImaxVar(CmbMotXML.SelectedIndex)
        TxtRes.Text = MotResVar(CmbMotXML.SelectedIndex)
        ' The database holds inductance in henries; multiplying by 1000 shows it in mH, so 0.0125
        ' H becomes 12.5.
        TxtInd.Text = (MotIndVar(CmbMotXML.SelectedIndex)) * 1000 'mH
        TxtKe.Text = MotEMFVar(CmbMotXML.SelectedIndex)
        TxtTorque_Assignation()
        TxtSpeed_Assignation()
        'reset motor database
        cmbMotXMLindex = CmbMotXML.SelectedIndex
        CmbMotXML.SelectedIndex = 0
        MotCalcAck = False
        TxtProject.Focus()
        ShowbtnNewEMF()
    End Sub

    ''' <summary>
    ''' Builds one plain-text report from the current label and text box contents, so it reflects
    ''' the last VoltageCalculation; lines are separated by vbCr only. There are three variants.
    ''' Continuous running is the base report; trapezoidal adds the profile name. Cubic or
    ''' sinusoidal adds peak torque and current, and labels the results mean/peak because those
    ''' labels then hold two values.
    ''' </summary>
    Private Sub CopyResults()

        'Copy to clipboard all values required with different options in function of motor running (continuous/acceleration) and acceleration profile

        Try

            'copy all value to clipboard in case of continuous profile
            If RdbContRun.Checked = True Then
                ' Clearing first leaves no older clipboard format alongside the new text.
                With My.Computer.Clipboard
                    .Clear()
                    .SetText("Advanced Synchrone AC Motor Voltage Calculator " &
                                    AppVersion & vbCr &
                                    vbCr &
                                    "Project title: " & TxtProject.Text & vbCr &
                                    vbCr &
                                    "MOTOR DATA" & vbCr &
                                    "Motor type: " & TxtMotType.Text & vbCr &
                                    "Pole pairs: " & TxtPole.Text & vbCr &
                                    "Phase-to-phase resistance: " & TxtRes.Text & " Ohm" & vbCr &
                                    "Phase-to-phase inductance: " & TxtInd.Text & " mH" & vbCr &
                                    "E.m.f. constant: " & TxtKe.Text & " Vrms/rad/s => " & LblKeV.Text & vbCr &
                                    "Torque constant: " & CalculatedKt & " Nm/Arms" & vbCr &
                                    "Low speed current: " & TxtIstall.Text & " Arms" & vbCr &
                                    "Maximal current: " & TxtImax.Text & " Arms" & vbCr &
                                    "Low speed torque: " & TxtMstall.Text & " Nm" & vbCr &
                                    "Maximal torque: " & TxtMmax.Text & " Nm" & vbCr &
                                    strAddReactor & vbCr &
                                    vbCr &
                                    "APPLICATION VALUES" & vbCr &
                                    "Segment profile: continuous running" & vbCr &
                                    "Rated torque: " & TxtTorque.Text & " Nm" & vbCr &
                                    "Rated current: " & LblI.Text & vbCr &
                                    "Speed: " & TxtSpeed.Text & " rpm" & vbCr &
                                    vbCr &
                                    "RESULTS" & vbCr &
                                    "Motor mechanical power: " & LblPmecMot.Text & vbCr &
                                    "Motor electrical power: " & LblPelMot.Text & vbCr &
                                    "Joule stator losses [Pjs]: " & LblPjs.Text & vbCr &
                                    "Other losses [Pfl]: " & LblPfl.Text & vbCr &
                                    "Motor cos φ: " & LblCosPhiMot.Text & vbCr &
                                    "Motor efficiency: " & LblEffMot.Text & vbCr &
                                    "Required motor phase-to-phase voltage [+/- 5%]: " & LblVphPh.Text & vbCr &
                                    "Drive DC bus voltage required: " & LblVdc.Text & vbCr &
                                    "Mains voltage required with full-wave 3-phase rectifier: " & LblVac.Text & vbCr &
                                    "Mains voltage required with full-wave 1-phase rectifier: " & LblVacSingle.Text & vbCr &
                                    vbCr &
                                    "Copyrights © ZALROVEX CONSULTING")
                End With

                'if acceleration value in function of type of profile, these values will be display only if the acceleration option is activate

                'copy all value to clipboard in case of trapezoidal
            ElseIf RdbAccTrap.Checked = True Then
                ' Trapezoidal has Ka 1, so its results hold single values and no peak lines are
                ' added.
                With My.Computer.Clipboard
                    .Clear()
                    .SetText("Advanced Synchrone AC Motor Voltage Calculator " &
                                    AppVersion & vbCr &
                                    vbCr &
                                    "Project title: " & TxtProject.Text & vbCr &
                                    vbCr &
                                    "MOTOR DATA" & vbCr &
                                    "Motor type: " & TxtMotType.Text & vbCr &
                                    "Pole pairs: " & TxtPole.Text & vbCr &
                                    "Phase-to-phase resistance: " & TxtRes.Text & " Ohm" & vbCr &
                                    "Phase-to-phase inductance: " & TxtInd.Text & " mH" & vbCr &
                                    "E.m.f. constant: " & TxtKe.Text & " Vrms/rad/s => " & LblKeV.Text & vbCr &
                                    "Torque constant: " & CalculatedKt & " Nm/Arms" & vbCr &
                                    "Low speed current: " & TxtIstall.Text & " Arms" & vbCr &
                                    "Maximal current: " & TxtImax.Text & " Arms" & vbCr &
                                    "Low speed torque: " & TxtMstall.Text & " Nm" & vbCr &
                                    "Maximal torque: " & TxtMmax.Text & " Nm" & vbCr &
                                    strAddReactor & vbCr &
                                    vbCr &
                                    "APPLICATION VALUES" & vbCr &
                                    "Segment profile: acceleration" & vbCr &
                                    "Acceleration profile: " & AccProfile & vbCr &
                                    "Rated torque: " & TxtTorque.Text & " Nm" & vbCr &
                                    "Rated current: " & LblI.Text & vbCr &
                                    "Speed: " & TxtSpeed.Text & " rpm" & vbCr &
                                    vbCr &
                                    "RESULTS" & vbCr &
                                    "Motor mechanical power: " & LblPmecMot.Text & vbCr &
                                    "Motor electrical power: " & LblPelMot.Text & vbCr &
                                    "Joule stator losses [Pjs]: " & LblPjs.Text & vbCr &
                                    "Other losses [Pfl]: " & LblPfl.Text & vbCr &
                                    "Motor cos φ: " & LblCosPhiMot.Text & vbCr &
                                    "Motor efficiency: " & LblEffMot.Text & vbCr &
                                    "Required motor phase-to-phase voltage [+/- 5%]: " & LblVphPh.Text & vbCr &
                                    "Drive DC bus voltage required: " & LblVdc.Text & vbCr &
                                    "Mains voltage required with full-wave 3-phase rectifier: " & LblVac.Text & vbCr &
                                    "Mains voltage required with full-wave 1-phase rectifier: " & LblVacSingle.Text & vbCr &
                                    vbCr &
                                    "Copyrights © ZALROVEX CONSULTING")
                End With

                'copy all value to clipboard in case of cubic or sinusoidal
            ElseIf AccAck = True And (RdbAccCub.Checked = True Or RdbAccSin.Checked = True) Then
                ' This variant applies only when acceleration is acknowledged. These labels were
                ' filled in "mean / peak" form by VoltageCalculation.
                With My.Computer.Clipboard
                    .Clear()
                    .SetText("Advanced Synchrone AC Motor Voltage Calculator " &
                                    AppVersion & vbCr &
                                    vbCr &
                                    "Project title: " & TxtProject.Text & vbCr &
                                    vbCr &
                                    "MOTOR DATA" & vbCr &
                                    "Motor type: " & TxtMotType.Text & vbCr &
                                    "Pole pairs: " & TxtPole.Text & vbCr &
                                    "Phase-to-phase resistance: " & TxtRes.Text & " Ohm" & vbCr &
                                    "Phase-to-phase inductance: " & TxtInd.Text & " mH" & vbCr &
                                    "E.m.f. constant: " & TxtKe.Text & " Vrms/rad/s => " & LblKeV.Text & vbCr &
                                    "Torque constant: " & CalculatedKt & " Nm/Arms" & vbCr &
                                    "Low speed current: " & TxtIstall.Text & " Arms" & vbCr &
                                    "Maximal current: " & TxtImax.Text & " Arms" & vbCr &
                                    "Low speed torque: " & TxtMstall.Text & " Nm" & vbCr &
                                    "Maximal torque: " & TxtMmax.Text & " Nm" & vbCr &
                                    strAddReactor & vbCr &
                                    vbCr &
                                    "APPLICATION VALUES" & vbCr &
                                    "Segment profile: acceleration" & vbCr &
                                    "Acceleration profile: " & AccProfile & vbCr &
                                    "Rated torque: " & TxtTorque.Text & " Nm" & vbCr &
                                    "Peak acceleration torque: " & LblValAccTorque.Text & " Nm" & vbCr &
                                    "Rated current: " & LblI.Text & vbCr &
                                    "Peak acceleration current: " & LblImax.Text & vbCr &
                                    "Speed: " & TxtSpeed.Text & " rpm" & vbCr &
                                    vbCr &
                                    "RESULTS" & vbCr &
                                    "Mean / peak motor mechanical power: " & LblPmecMot.Text & vbCr &
                                    "Mean / peak motor electrical power: " & LblPelMot.Text & vbCr &
                                    "Mean / peak Joule stator losses [Pjs]: " & LblPjs.Text & vbCr &
                                    "Mean / peak other losses [Pfl]: " & LblPfl.Text & vbCr &
                                    "Mean / peak motor cos φ: " & LblCosPhiMot.Text & vbCr &
                                    "Mean / peak motor efficiency: " & LblEffMot.Text & vbCr &
                                    "Required motor phase-to-phase voltage [+/- 5%]: " & LblVphPh.Text & vbCr &
                                    "Drive DC bus voltage required: " & LblVdc.Text & vbCr &
                                    "Mains voltage required with full-wave 3-phase rectifier: " & LblVac.Text & vbCr &
                                    "Mains voltage required with full-wave 1-phase rectifier: " & LblVacSingle.Text & vbCr &
                                    vbCr &
                                    "Copyrights © ZALROVEX CONSULTING")
                End With
            End If
            'display results copied to clipboard
            MessageBox.Show("All the data are copied to the clipboard",
                            "Results",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        Catch ex As Exception

            'display error message and clear error source
            MessageBox.Show(ex.Message)
            ' Clears the Visual Basic Err state set by the caught exception.
            Err.Clear()

        End Try

    End Sub

    ''' <summary>
    ''' The help path is the application folder joined directly to HelpFile with no separator, so
    ''' HelpFile must start with one. Process.Start opens the file with its associated viewer. The
    ''' Using block only releases the returned Process object, which may be Nothing, and does not
    ''' close the viewer.
    ''' </summary>
    Public Sub ShowHelp(HelpFile As String)
        'show help function referring to help file in Acc & page variables

        Try
            'call the Help document up and specify the correct entry page
            Using chm As Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath + HelpFile)

            End Using
        Catch ex As Exception
            'display error message an clear error source
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub

End Class
