Option Explicit On
Imports System.IO
Imports System.Xml

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Cleans a numeric entry in place. With NoDot True it removes dots, commas and minus signs,
    ''' giving an integer. Otherwise commas become dots and minus signs are removed. It then tests
    ''' only the last character and drops it if it is not a digit (or a dot in decimal mode).
    ''' Example: "12,5" gives "12.5" in decimal mode and "125" in integer mode; "12a" gives "12". At
    ''' most one character is removed per call.
    ''' </summary>
    Private Sub TextFilterNoDot(tmpBox As TextBox, NoDot As Boolean)
        Dim DotOK = True
        Try
            ' Case DotOK compares NoDot with True, so this Select acts as an If/Else on NoDot.
            Select Case NoDot
                Case DotOK
                    tmpBox.Text = Replace(tmpBox.Text, ".", "")
                    tmpBox.Text = Replace(tmpBox.Text, ",", "")
                    tmpBox.Text = Replace(tmpBox.Text, "-", "")
                    ' Assigning Text resets the caret, so it is moved back to the end for further
                    ' typing.
                    tmpBox.SelectionStart = Len(tmpBox.Text)
                    If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Then Exit Sub
                Case Else
                    tmpBox.Text = Replace(tmpBox.Text, ",", ".")
                    tmpBox.Text = Replace(tmpBox.Text, "-", "")
                    tmpBox.SelectionStart = Len(tmpBox.Text)
                    If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Or Microsoft.VisualBasic.Right(tmpBox.Text, 1) = "." Then Exit Sub
            End Select
            ' Needed for an empty box: Right returns "", which passes neither test. Without this
            ' guard, Left would be called with length -1.
            If Len(tmpBox.Text) <= 0 Then Exit Sub
            tmpBox.Text = Microsoft.VisualBasic.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
            tmpBox.SelectionStart = Len(tmpBox.Text)
        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "Value check", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, and TypeOfRun is set here whatever the
    ''' Checked state is.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        TypeOfRun = 1
        TextAssignment()
        InitCalcR()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Only the warning depends on Checked. The mode assignment and recalculation happen on
        ' uncheck too.
        If RadioButton2.Checked = True Then MessageBox.Show("If the motor acts as a brake for a long time, it's advisable to significantly oversize the discharge power!", "Behavior: motor as brake", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        TypeOfRun = 2
        TextAssignment()
        InitCalcR()
    End Sub

    ''' <summary>
    ''' Only RadioButton3.Checked is read by the calculations. RadioButton4 just triggers a
    ''' recalculation when its state changes.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        InitCalcR()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        InitCalcR()
    End Sub
    ''' <summary>
    ''' Marks the results stale (coral button, cleared result boxes) and recomputes LoadPower for
    ''' the chosen mode. CmdCalcR_Click depends on the DecTorque and LoadPower set here, so this
    ''' must run whenever an input changes.
    ''' </summary>
    Private Sub InitCalcR()
        ' Used as a Case value, so Select Case RadioButton3.Checked behaves like an If on that
        ' button.
        Dim AddLoad = True
        Try
            CmdCalcR.BackColor = Color.LightCoral
            TxtMotPower.Text = ""
            TxtElecPower.Text = ""
            TxtResVal.Text = ""
            TxtResAvPower.Text = ""
            TxtResMaxPower.Text = ""
            ' A zero deceleration time would divide by zero below. If any of the three values is
            ' zero, LoadPower is set to zero and TxtLoadPower is cleared.
            If Not DecTime = 0 And Not CycTime = 0 And Not StartSpeed = 0 Then
                Select Case TypeOfRun
                    Case 1
                        ' 9.5493… is 60/2π, so this is J·Δω/t with the speeds taken in rpm.
                        ' Example: J=0.1, 3000→0 rpm, t=1 gives 31.4 Nm. CSng cuts the result to
                        ' Single precision.
                        DecTorque = CSng(RotInertia * (StartSpeed - EndSpeed) / (9.549296379089355 * DecTime))
                        ' Load torque times the mean speed in rad/s, which is a power despite the
                        ' name. Example: 10 Nm at 3000→0 rpm gives 10·3000/19.099 = 1570.8 W.
                        Dim TmpDecTorque1 = LoadTorque * (StartSpeed + EndSpeed) / (2 * 9.549296379089355)
                        ' Kinetic-energy power from the squared-speed difference scaled by 180·t.
                        ' Example: 0.1·3000²/(180·1) = 5000 W.
                        Dim TmpLoadPower1 As Double = CSng(RotInertia * (StartSpeed ^ 2 - EndSpeed ^ 2) / (180 * DecTime))
                        ' If RadioButton3 is checked the load term is added (5000+1571 = 6571 W),
                        ' otherwise subtracted (3429 W). A negative result later means no
                        ' resistor.
                        Select Case RadioButton3.Checked
                            Case AddLoad
                                LoadPower = TmpLoadPower1 + TmpDecTorque1
                            Case Else
                                LoadPower = TmpLoadPower1 - TmpDecTorque1
                        End Select
                    Case 2
                        ' Continuous braking: load torque times speed in rad/s, e.g. 20 Nm at 1500
                        ' rpm gives 3141.6 W. EndSpeed and DecTime are not used here, but the
                        ' guard above still requires non-zero values.
                        LoadPower = LoadTorque * StartSpeed / 9.549296379089355
                End Select
                ' Shown in kW to three decimals through implicit Double-to-String conversion.
                TxtLoadPower.Text = Math.Round(LoadPower / 1000, 3)
            Else
                LoadPower = 0
                TxtLoadPower.Text = ""
            End If
        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Sizes the resistor from LoadPower. In mode 1 it first checks whether the DC bus would reach
    ''' the overvoltage level, then checks motor and drive currents, then derives the electrical
    ''' power, resistance, and average and peak power. Every early exit calls InitCalcR, which
    ''' leaves the button coral and the results blank.
    ''' </summary>
    Private Sub CmdCalcR_Click(sender As Object, e As EventArgs) Handles CmdCalcR.Click
        ' Serves only as the True Case value for the RadioButton3 selects below.
        Dim UpperSpeed = True
        Try
            ' Clamps the cycle time up to the deceleration time, so the duty ratio used for the
            ' average power never exceeds 1.
            If CycTime < DecTime Then
                CycTime = CSng(Val(TxtTdec.Text))
                TxtTcycle.Text = TxtTdec.Text
            End If

            ' A zero LoadPower means InitCalcR produced nothing usable. The handler then does
            ' nothing and the button stays coral.
            If Not LoadPower = 0 Then
                Dim dTresh = 0.0
                Dim TmpDecCurrent = 0.0

                ' Val reads only the leading number, uses a dot as decimal separator whatever the
                ' culture, and returns 0 for non-numeric text.
                Dim Rs = CSng(Val(TxtRmot.Text))
                Dim Kc = CSng(Val(TxtKtMot.Text))
                Dim Uthresh = CSng(Val(TxtThresholdDrive.Text))

                Select Case TypeOfRun
                    Case 1
                        If LoadPower < 0 Then
                            MessageBox.Show("The resistor is not necessary", "Braking phase", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            InitCalcR()
                            Exit Sub
                        End If
                        ' Converts rpm to rad/s, e.g. 3000 rpm gives 314.16 rad/s.
                        Dim Wm1 = CSng(2 * Math.PI * StartSpeed / 60)
                        Dim Wm2 = CSng(2 * Math.PI * EndSpeed / 60)
                        Dim dW As Double = Wm1 - Wm2
                        Dim TmpMotTorque = 0.0
                        Select Case RadioButton3.Checked
                            Case UpperSpeed
                                TmpMotTorque = DecTorque + LoadTorque
                            Case Else
                                TmpMotTorque = DecTorque - LoadTorque
                        End Select
                        ' Evaluated as (torque/Kc)·efficiency. Example: (31.4+10)/1.5·0.9 = 24.84
                        ' A. A zero Kc gives infinity, which then fails the maximum-current check.
                        TmpDecCurrent = TmpMotTorque / Kc * Efficiency
                        TxtAverageI.Text = Math.Round(TmpDecCurrent, 3)
                        ' Expresses the load torque as an equivalent inertia T·t/Δω, e.g.
                        ' 10·1/314.16 = 0.0318 kg·m². Equal start and end speeds make Δω zero.
                        Dim TorqueLoadInertia = LoadTorque / dW * DecTime
                        Dim TmpDecJtot = 0.0
                        Select Case RadioButton3.Checked
                            Case UpperSpeed
                                TmpDecJtot = RotInertia + TorqueLoadInertia
                            Case Else
                                TmpDecJtot = RotInertia - TorqueLoadInertia
                        End Select
                        ' Braking energy from the equivalent inertia and the speed difference
                        ' squared. Example: 0.1318·314.16²/2·0.9 ≈ 5854 J.
                        Dim TmpDecEnergy As Double = CSng(TmpDecJtot * dW ^ 2 / 2 * Efficiency)
                        ' Three-phase copper loss over the ramp, 3·R·I²·t/2. With R=1 Ω and
                        ' I=24.84 A for 1 s this is ≈ 926 J, leaving ≈ 4928 J for the bus.
                        Dim TmpJouleLoss As Double = CSng(3 * Rs * TmpDecCurrent ^ 2 * DecTime / 2)
                        Dim TmpDecPowerBraking = TmpDecEnergy - TmpJouleLoss
                        ' Computed only in mode 1, and subtracted from the electrical power
                        ' further down. Example: 750·0.00047·10/1 ≈ 3.5.
                        dTresh = Uthresh * (DrvCapacitor * (10 / DecTime))
                        ' Solves E = C·(U²−U0²)/2 for the final bus voltage U. A net energy more
                        ' negative than the bus energy makes the radicand negative and the result
                        ' NaN.
                        Dim TmpBusVoltage As Double = CSng(Math.Sqrt(DrvDCbus ^ 2 + 2 * TmpDecPowerBraking / DrvCapacitor))
                        If Double.IsNaN(TmpBusVoltage) Then
                            MessageBox.Show("Calculation overflow", "Overflow!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            InitCalcR()
                            Exit Sub
                        End If
                        ' The ordering decides the outcome. Below the starting bus level means net
                        ' energy was absorbed, so no resistor. Between the bus level and Uover the
                        ' capacitor takes the energy. At or above Uover, Exit Select continues to
                        ' the sizing below.
                        If TmpBusVoltage >= DrvDCbus Then
                            Dim Uover = CSng(Val(TxtUover.Text))
                            If TmpBusVoltage >= Uover Then
                                Exit Select
                            Else
                                MessageBox.Show("The DC bus level is " & Math.Round(TmpBusVoltage, 0) & " Vdc. It's lower than the drive overvoltage threshold. The resistor is not necessary", "Braking phase", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                InitCalcR()
                                Exit Sub
                            End If
                        Else
                            MessageBox.Show("The resistor is not necessary", "Braking phase", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            InitCalcR()
                            Exit Sub

                        End If
                    Case 2
                        ' In motor-as-brake mode the current comes from the load torque alone.
                        TmpDecCurrent = LoadTorque / Kc * Efficiency
                        TxtAverageI.Text = Math.Round(TmpDecCurrent, 3)
                End Select

                Dim NmotStart = CSng(Val(TxtInomMot.Text))
                Dim ImotMax = CSng(Val(TxtImaxMot.Text))
                ' Between nominal and maximum current only an information message is shown. Above
                ' maximum the calculation aborts. A current exactly equal to either limit triggers
                ' neither message.
                If TmpDecCurrent > NmotStart And TmpDecCurrent < ImotMax Then
                    MessageBox.Show("The current of " & Math.Round(TmpDecCurrent, 2) & " Arms during the deceleration phase exceeds the nominal motor current", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf TmpDecCurrent > ImotMax Then
                    MessageBox.Show("The current of " & Math.Round(TmpDecCurrent, 2) & " Arms during the deceleration phase exceeds the maximal motor current!", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    InitCalcR()
                    Exit Sub
                End If

                ' Same two-level check against the drive's nominal and maximum current.
                Dim NdriveStart = CSng(Val(TxtInomVar.Text))
                Dim IdriveMax = CSng(Val(TxtImaxVar.Text))
                If TmpDecCurrent > NdriveStart And TmpDecCurrent < IdriveMax Then
                    MessageBox.Show("The current of " & Math.Round(TmpDecCurrent, 2) & " Arms during the deceleration phase exceeds the nominal drive current", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf TmpDecCurrent > IdriveMax Then
                    MessageBox.Show("The current of " & Math.Round(TmpDecCurrent, 2) & " Arms during the deceleration phase exceeds the maximal drive current!", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    InitCalcR()
                    Exit Sub
                End If

                Dim TmpMotPower = LoadPower * Efficiency
                TxtMotPower.Text = Math.Round(TmpMotPower / 1000, 3)

                ' Same 3·R·I²/2 copper loss as above, but as a power without the time factor.
                Dim TmpLoss As Double = CSng(1.5 * Rs * TmpDecCurrent ^ 2)
                Dim TmpElecPower = 0.0

                Select Case TypeOfRun
                    Case 1
                        TmpElecPower = TmpMotPower - TmpLoss - dTresh
                    Case 2
                        TmpElecPower = TmpMotPower - TmpLoss
                End Select

                TxtElecPower.Text = Math.Round(TmpElecPower / 1000, 3)

                Dim TmpRes = 0.0
                ' R = U²/(2P). Example: 750 V and 5000 W give 56.25 Ω, shown as 56. Zero power
                ' gives +∞ and negative power gives a negative R; both end with "not necessary".
                TmpRes = CSng(Uthresh ^ 2 / (2 * TmpElecPower))
                If Double.IsPositiveInfinity(TmpRes) Or TmpRes <= 0 Then
                    MessageBox.Show("The resistor is not necessary", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    InitCalcR()
                    Exit Sub
                Else
                    TxtResVal.Text = Math.Round(TmpRes, 0)

                End If
                ' Falling below the drive minimum only warns. The results are still completed.
                Dim Rmin = CSng(Val(TxtRmin.Text))
                If TmpRes < Rmin Then
                    MessageBox.Show("The calculated resistor value " & Math.Round(TmpRes, 0) & " Ohm is lower than the minimal " & "drive braking resistor!" & vbNewLine & "If the operating voltage Is lower than the drive's rated operating voltage, check the compatibility of this " & "resistance value using (help file, chapter 6).", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                ' Peak power U²/R equals 2P, so this is the peak power scaled by the duty ratio.
                ' Example: 2·5000·1/10 = 1000 W, shown as 1 kW.
                Dim TmpResAv = 2 * TmpElecPower * DecTime / CycTime
                TxtResAvPower.Text = Math.Round(TmpResAv / 1000, 3)

                ' Equals 2·TmpElecPower apart from Single rounding, e.g. 10 kW for 5000 W.
                Dim TmpResMax As Double = CSng(Uthresh ^ 2 / TmpRes)
                TxtResMaxPower.Text = Math.Round(TmpResMax / 1000, 3)

                ' Green marks the shown results as current until InitCalcR turns the button coral
                ' again.
                CmdCalcR.BackColor = Color.LightGreen
            End If

        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Chains average current, then torque (×Kt), then power (×π·n/30), then energy (×phase time).
    ''' Each step runs only when its input is non-zero, and each reads back the previous rounded
    ''' text. Example: 10 A, Kt 1.5, 1500 rpm, 2 s gives 15 Nm, 2.356 kW and 4712 J. The capacitance
    ''' boxes are reset to "0" so CmdCalcC_Click must run again.
    ''' </summary>
    Private Sub InitCalcC()
        Try
            If Not AverageCurrent = 0 Then
                TxtAverageT.Text = Math.Round(AverageCurrent * CDbl(TxtKtMot.Text), 3)
                If Not AverageSpeed = 0 Then
                    TxtAverageP.Text = Math.Round(CDbl(TxtAverageT.Text) * (Math.PI * AverageSpeed / 30) / 1000, 3)
                    If Not TregPhase = 0 Then
                        TxtCalcEnergy.Text = Math.Round(CDbl(TxtAverageP.Text) * TregPhase * 1000, 3)
                        Energy = CDbl(TxtCalcEnergy.Text)
                    End If
                End If
            End If
            TxtCapaBoxVal.Text = "0"
            TxtCapaTot.Text = "0"
        Catch ex As Exception
            ' Error 13 is a type mismatch, raised when CDbl meets non-numeric text. It is cleared
            ' without a message.
            Select Case Err.Number
                Case 13
                    Energy = 0
                    TxtCapaBoxVal.Text = "0"
                    TxtCapaTot.Text = "0"
                    Err.Clear()
                Case Else
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Err.Clear()
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' C = 2E/U² in farads, ×10⁶ for the displayed value, then added to the drive capacitance.
    ''' Example: 4712 J at 750 V gives 0.016754 F, shown as 16754.
    ''' </summary>
    Private Sub CmdCalcC_Click(sender As Object, e As EventArgs) Handles CmdCalcC.Click
        Try
            ' This is a text comparison, so only exactly "0" skips the calculation; "0.0" or an
            ' empty box does not.
            If Not TxtCapaDrive.Text = "0" Then
                Dim TmpPowerResS = 2.0 * Energy / CDbl(TxtThresholdDrive.Text) ^ 2
                TxtCapaBoxVal.Text = Math.Round(TmpPowerResS * 1000000, 0)
                TxtCapaTot.Text = CDbl(TxtCapaBoxVal.Text) + CDbl(TxtCapaDrive.Text)
            End If

        Catch ex As Exception
            Select Case Err.Number
                Case 13
                    Err.Clear()
                Case Else
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Err.Clear()
            End Select
        End Try
    End Sub


    ''' <summary>
    ''' Writes the inputs, motor and drive names, and radio-button states to an XML file chosen in a
    ''' save dialog. Calculated results are not stored.
    ''' </summary>
    Private Sub SaveFile()
        Try
            Using SaveFileDialog1 = New SaveFileDialog()
                With SaveFileDialog1
                    .InitialDirectory = FilesPath
                    .Title = "Save the current calculation"
                    .Filter = "XML calculation files (*.xml)|*.xml"
                    .FileName = TextFile.Text
                    .FilterIndex = 1
                    .RestoreDirectory = True
                    If .ShowDialog = DialogResult.OK Then
                        ' OpenFile creates or truncates the chosen file. It returns Nothing if no
                        ' file can be opened, and then nothing is written.
                        Using str As Stream = (.OpenFile)
                            If str IsNot Nothing Then
                                Dim XMLdoc As XmlDocument = New XmlDocument
                                ' Added as the first node, so Save writes the declaration at the
                                ' top of the file.
                                Dim XMLdecl As XmlProcessingInstruction = XMLdoc.CreateProcessingInstruction("xml", "version=""1.0"" encoding=""UTF-8""")
                                XMLdoc.AppendChild(XMLdecl)
                                ' Root element holding Header and DataSet. The DataSet element
                                ' names differ from some control names (TextCapa, TextUbr,
                                ' cmbMotXML, cmbDrvXML), so anything reading the file must use
                                ' these names.
                                Dim newElem As XmlElement = XMLdoc.CreateElement("XmlBrResistor")
                                XMLdoc.AppendChild(newElem)
                                Dim headerElem As XmlElement = XMLdoc.CreateElement("Header")
                                newElem.AppendChild(headerElem)
                                Dim subElem As XmlElement = XMLdoc.CreateElement("Author")
                                subElem.InnerText = "EXAMPLE ENGINEERING"
                                headerElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("Date")
                                ' Local date and time joined as text in the current culture's
                                ' format.
                                subElem.InnerText = Date.Today & " " & TimeOfDay
                                headerElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("FileVersion")
                                subElem.InnerText = "1.0"
                                headerElem.AppendChild(subElem)
                                Dim dataElem As XmlElement = XMLdoc.CreateElement("DataSet")
                                newElem.AppendChild(dataElem)
                                subElem = XMLdoc.CreateElement("TextFile")
                                subElem.InnerText = TextFile.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextJtot")
                                subElem.InnerText = TxtJtot.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextMload")
                                subElem.InnerText = TxtMload.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextTdec")
                                subElem.InnerText = TxtTdec.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextTcycle")
                                subElem.InnerText = TxtTcycle.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextN1")
                                subElem.InnerText = TxtN1.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextN2")
                                subElem.InnerText = TxtN2.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextRmot")
                                subElem.InnerText = TxtRmot.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextKtMot")
                                subElem.InnerText = TxtKtMot.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextInomMot")
                                subElem.InnerText = TxtInomMot.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextImaxMot")
                                subElem.InnerText = TxtImaxMot.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextEff")
                                subElem.InnerText = TxtEff.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextInomVar")
                                subElem.InnerText = TxtInomVar.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextImaxVar")
                                subElem.InnerText = TxtImaxVar.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextAC")
                                subElem.InnerText = TxtAC.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextCapa")
                                subElem.InnerText = TxtCapaDrive.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextRmin")
                                subElem.InnerText = TxtRmin.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextUbr")
                                subElem.InnerText = TxtThresholdDrive.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("TextUover")
                                subElem.InnerText = TxtUover.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("cmbMotXML")
                                subElem.InnerText = TxtMotType.Text
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("cmbDrvXML")
                                subElem.InnerText = TxtDrvType.Text
                                dataElem.AppendChild(subElem)
                                ' CStr writes each radio state as "True" or "False".
                                subElem = XMLdoc.CreateElement("RadioButton1")
                                subElem.InnerText = CStr(RadioButton1.Checked)
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("RadioButton2")
                                subElem.InnerText = CStr(RadioButton2.Checked)
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("RadioButton3")
                                subElem.InnerText = CStr(RadioButton3.Checked)
                                dataElem.AppendChild(subElem)
                                subElem = XMLdoc.CreateElement("RadioButton4")
                                subElem.InnerText = CStr(RadioButton4.Checked)
                                dataElem.AppendChild(subElem)
                                ' The dialog's stream holds the file open, so it is closed before
                                ' Save reopens the file by its full path.
                                str.Close()
                                XMLdoc.Save(.FileName)
                                MessageBox.Show("File created", "Calculation file", MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                            End If
                        End Using
                    End If
                End With
            End Using
        Catch ex As Exception
            ' Error 53 (file not found) shows an invalid file name message. Any other exception
            ' shows its number and description.
            Select Case Err.Number
                Case 53
                    MessageBox.Show("Invalid file name !", "Braking Resistor Calculator", MessageBoxButtons.OK,
                        MessageBoxIcon.Exclamation)
                Case Else
                    MessageBox.Show(Err.Number & " " & Err.Description, "Braking Resistor Calculator", MessageBoxButtons.OK,
                        MessageBoxIcon.Exclamation)
            End Select
        End Try
    End Sub
End Class
