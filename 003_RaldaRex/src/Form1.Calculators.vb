Partial Friend Class Form1
    Inherits Form


    ''' <summary>
    ''' Index 0 of the second catalogue combo, or no selection, puts the tab in single-drive viewer
    ''' mode and hides the invert, ratio and CSV controls. Any other index turns on comparator mode.
    ''' Either way the second box is rebuilt with one catalogue field per line, colour-grouped in
    ''' the same colours DrvPerCent uses for its ratio lines.
    ''' </summary>
    Private Sub CmbDrvXML2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriveCatalogCombo2.SelectedIndexChanged
        Try
            If DriveCatalogCombo2.SelectedIndex > 0 Then
                TabControl1.TabPages(1).Text = "Drive data comparator"
                BtnDrvInvert.Visible = True
                RtfDrvPerCent.Visible = True
                BtnDrvCsv.Visible = True
            Else
                TabControl1.TabPages(1).Text = "Drive data viewer"
                BtnDrvInvert.Visible = False
                RtfDrvPerCent.Visible = False
                BtnDrvCsv.Visible = False
            End If
            ' RtfView always appends at the end of the box, so the box must be emptied first or
            ' the new drive's lines would stack under the old ones.
            DriveTextBox2.Text = ""

            RtfView(DriveTextBox2, DrvSupplier(DriveCatalogCombo2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox2, DrvTypeVar(DriveCatalogCombo2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox2, DrvSupplyVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox2, DrvAcVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox2, DrvInomVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox2, DrvImaxVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox2, DrvBandVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(DriveTextBox2, DrvCapaVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(DriveTextBox2, DrvRbrakeVar(DriveCatalogCombo2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox2, DrvThresholdVar(DriveCatalogCombo2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox2, DrvOvervoltVar(DriveCatalogCombo2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox2, DrvDimVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Yellow)
            RtfView(DriveTextBox2, GDPSDimVar(DriveCatalogCombo2.SelectedIndex) & vbCr, Color.Yellow)

            ' Runs on every change of the second combo and reads both combos' current indices, so
            ' the ratio panel is refreshed even in viewer mode, where it is hidden.
            DrvPerCent()        'Compare drives

            LblIdxDrv2.Text = DriveCatalogCombo2.SelectedIndex
        Catch ex As Exception
            ' Any failure, such as an index outside the catalogue arrays, lands here and is
            ' reported through the VB Err object, which holds the caught exception's number and
            ' description.
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' For each numeric catalogue field, divides drive 2's value by drive 1's value and rounds to
    ''' two decimals. A ratio that rounds to exactly 1 is marked "EQU" and later printed as a blank
    ''' line. For example, Inom 8 against 5 gives 1.6, shown as "1.6 x drive 1", while 10.04 against
    ''' 10 gives 1.004, which rounds to 1 and shows blank.
    ''' </summary>
    Private Sub DrvPerCent()
        Try
            Dim VacPerCent As Double = System.Math.Round(DrvAcVar(DriveCatalogCombo2.SelectedIndex) / DrvAcVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrVac As String = ""
            If VacPerCent = 1 Then
                StrVac = "EQU"
            Else
                StrVac = " x drive 1"
            End If
            Dim InomPerCent As Double = System.Math.Round(DrvInomVar(DriveCatalogCombo2.SelectedIndex) / DrvInomVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrInom As String = ""
            If InomPerCent = 1 Then
                StrInom = "EQU"
            Else
                StrInom = " x drive 1"
            End If
            Dim ImaxPerCent As Double = System.Math.Round(DrvImaxVar(DriveCatalogCombo2.SelectedIndex) / DrvImaxVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrImax As String = ""
            If ImaxPerCent = 1 Then
                StrImax = "EQU"
            Else
                StrImax = " x drive 1"
            End If
            Dim BandPerCent As Double = System.Math.Round(DrvBandVar(DriveCatalogCombo2.SelectedIndex) / DrvBandVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrBand As String = ""
            If BandPerCent = 1 Then
                StrBand = "EQU"
            Else
                StrBand = " x drive 1"
            End If
            Dim CapaPerCent As Double = System.Math.Round(DrvCapaVar(DriveCatalogCombo2.SelectedIndex) / DrvCapaVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrCapa As String = ""
            If CapaPerCent = 1 Then
                StrCapa = "EQU"
            Else
                StrCapa = " x drive 1"
            End If
            Dim RbrakePerCent As Double = System.Math.Round(DrvRbrakeVar(DriveCatalogCombo2.SelectedIndex) / DrvRbrakeVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrRbrake As String = ""
            If RbrakePerCent = 1 Then
                StrRbrake = "EQU"
            Else
                StrRbrake = " x drive 1"
            End If
            Dim ThresholdPerCent As Double = System.Math.Round(DrvThresholdVar(DriveCatalogCombo2.SelectedIndex) / DrvThresholdVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrThreshold As String = ""
            If ThresholdPerCent = 1 Then
                StrThreshold = "EQU"
            Else
                StrThreshold = " x drive 1"
            End If
            Dim OvervoltPerCent As Double = System.Math.Round(DrvOvervoltVar(DriveCatalogCombo2.SelectedIndex) / DrvOvervoltVar(DriveCatalogCombo1.SelectedIndex), 2)
            Dim StrOvervolt As String = ""
            If OvervoltPerCent = 1 Then
                StrOvervolt = "EQU"
            Else
                StrOvervolt = " x drive 1"
            End If
            ' Cleared only after every ratio has been computed, so an exception in any division
            ' above leaves the previous comparison on screen.
            RtfDrvPerCent.Text = ""
            RtfView(RtfDrvPerCent, "Differences:" & vbCr, SystemColors.Window)
            ' Every field writes exactly one line, either its ratio or an empty line. The row
            ' positions therefore stay fixed whether or not the drives differ.
            RtfView(RtfDrvPerCent, vbCr, Color.Orange)
            If StrVac <> "EQU" Then RtfView(RtfDrvPerCent, VacPerCent & StrVac & vbCr, Color.Orange) Else RtfView(RtfDrvPerCent, vbCr, Color.Orange)
            If StrInom <> "EQU" Then RtfView(RtfDrvPerCent, InomPerCent & StrInom & vbCr, Color.Orange) Else RtfView(RtfDrvPerCent, vbCr, Color.Orange)
            If StrImax <> "EQU" Then RtfView(RtfDrvPerCent, ImaxPerCent & StrImax & vbCr, Color.Orange) Else RtfView(RtfDrvPerCent, vbCr, Color.Orange)
            If StrBand <> "EQU" Then RtfView(RtfDrvPerCent, BandPerCent & StrBand & vbCr, Color.PaleGreen) Else RtfView(RtfDrvPerCent, vbCr, Color.PaleGreen)
            ' Nested single-line If: the outer test skips equal ratios, and the inner one also
            ' blanks infinite, NaN or zero capacitance ratios. This is the only field filtered
            ' this way.
            If StrCapa <> "EQU" Then If Double.IsInfinity(CapaPerCent) Or Double.IsNaN(CapaPerCent) Or CapaPerCent = 0 Then RtfView(RtfDrvPerCent, vbCr, Color.SkyBlue) Else RtfView(RtfDrvPerCent, CapaPerCent & StrCapa & vbCr, Color.SkyBlue) Else RtfView(RtfDrvPerCent, vbCr, Color.SkyBlue)
            If StrRbrake <> "EQU" Then RtfView(RtfDrvPerCent, RbrakePerCent & StrRbrake & vbCr, SystemColors.Window) Else RtfView(RtfDrvPerCent, vbCr, SystemColors.Window)
            If StrThreshold <> "EQU" Then RtfView(RtfDrvPerCent, ThresholdPerCent & StrThreshold & vbCr, SystemColors.Window) Else RtfView(RtfDrvPerCent, vbCr, SystemColors.Window)
            If StrOvervolt <> "EQU" Then RtfView(RtfDrvPerCent, OvervoltPerCent & StrOvervolt & vbCr, SystemColors.Window) Else RtfView(RtfDrvPerCent, vbCr, SystemColors.Window)

        Catch ex As Exception
            ' Failures end the comparison silently, with no message, leaving any lines already
            ' appended.
            Err.Clear()
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Appends text at the end of a RichTextBox in the given colour after rewriting control
    ''' characters. A leading backspace selects the last character already in the box so the insert
    ''' replaces it. A backspace elsewhere deletes itself and the character before it, so "a" &amp;
    ''' Chr(8) &amp; "X" becomes "X". LF characters are dropped and each CR becomes CR LF. In the
    ''' loops, k = False compares as 0, so each loop ends when InStr finds nothing.
    ''' </summary>
    Private Sub RtfView(ByRef RtfToShow As RichTextBox, ByVal ViewScreen As Object, ByRef TxtColor As Color)
        '---->print screen RICH TEXT formatted + LF---------
        Dim k As Short
        Try
            Dim vFin As Integer = Len(RtfToShow.Text)
            RtfToShow.SelectionStart = vFin
            Do                                      'Gestion of \b single backspace
                k = InStr(ViewScreen, Chr(8))
                If k Then
                    If k = 1 Then
                        ' With an empty box vFin is 0, so this start is -1. The resulting
                        ' exception is caught below and nothing is appended.
                        RtfToShow.SelectionStart = vFin - 1
                        RtfToShow.SelectionLength = 1
                        ViewScreen = Mid$(ViewScreen, k + 1)
                    Else
                        ViewScreen = Strings.Left(ViewScreen, k - 2) & Mid$(ViewScreen, k + 1)
                    End If
                End If
            Loop Until k = False

            Do                                      'Gestion of LF
                k = InStr(ViewScreen, Chr(10))
                If k Then ViewScreen = Strings.Left(ViewScreen, k - 1) & Mid$(ViewScreen, k + 1)
            Loop Until k = False

            ' The search restarts just past each inserted LF so the same CR is not found again.
            ' For example, "a" & vbCr & "b" finds the CR at 2, becomes "a", CR, LF, "b", then
            ' searches from 3 and finds none.
            k = 1
            Do
                k = InStr(k, ViewScreen, Chr(13))   'Gestion of CR
                If k Then
                    ViewScreen = Strings.Left(ViewScreen, k) & Chr(10) & Mid$(ViewScreen, k + 1)
                    k = k + 1
                End If
            Loop Until k = False

            ' The colour must be set before SelectedText so it applies to the inserted run. The
            ' insert lands at the end, or over the character selected for a backspace.
            RtfToShow.SelectionColor = TxtColor
            RtfToShow.SelectedText = ViewScreen
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub


    Private Sub RbtnLine_CheckedChanged(sender As Object, e As EventArgs) Handles RbtnLine.CheckedChanged
        ' The reset runs before ReacChoice is updated. Each text assignment inside ClrReactorData
        ' raises its TextChanged handler, so the SizingL and ComFrequ calls made during the reset
        ' still see the previous ReacChoice.
        ClrReactorData()        'Clear reactor sizing data
        Select Case RbtnLine.Checked
            Case True
                LineReactor()
                ReacChoice = False
            Case Else
                LoadReactor()
                ReacChoice = True
        End Select
    End Sub

    Private Sub TxtVac_TextChanged(sender As Object, e As EventArgs) Handles TxtVac.TextChanged
        TextFilterNoDot(TxtVac, False)
        ' Val reads only the leading number, so "400V" gives 400 and an empty box gives 0. Sizing
        ' is recomputed on every keystroke.
        Vmains = Val(TxtVac.Text)
        SizingL()
    End Sub

    Private Sub TxtIac_TextChanged(sender As Object, e As EventArgs) Handles TxtIac.TextChanged
        TextFilterNoDot(TxtIac, False)
        Imains = Val(TxtIac.Text)
        SizingL()
    End Sub

    Private Sub TxtFreq_TextChanged(sender As Object, e As EventArgs) Handles TxtFreq.TextChanged
        TextFilterNoDot(TxtFreq, False)
        MainsFrequency = Val(TxtFreq.Text)
        SizingL()
    End Sub

    Private Sub TxtMotSpeed_TextChanged(sender As Object, e As EventArgs) Handles TxtMotSpeed.TextChanged
        TextFilterNoDot(TxtMotSpeed, False)
        Speed = Val(TxtMotSpeed.Text)
        ComFrequ()      'Compute Motor frequency
    End Sub

    ''' <summary>
    ''' Clamps the pole-pair count to 1..32767, the range CShort accepts; an empty box gives Val 0
    ''' and becomes "1". Rewriting Text raises this handler again, so the nested call computes with
    ''' the clamped value and the outer call then repeats ComFrequ.
    ''' </summary>
    Private Sub TxtPpole_TextChanged(sender As Object, e As EventArgs) Handles TxtPpole.TextChanged
        Try
            Dim Min As Double = Val(TxtPpole.Text)
            Select Case Min
                Case Is < 1
                    TxtPpole.Text = "1"     'Poles pairs
                Case Is > 32767
                    TxtPpole.Text = "32767"
                Case Else
            End Select
            TextFilterNoDot(TxtPpole, True)
            ' CShort rounds any fraction left in the text to a whole number, so Fix has nothing
            ' further to truncate.
            Ppole = Fix(CShort(TxtPpole.Text))
            ComFrequ()       'Compute Motor frequency
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        ' The scroll bar holds tenths of a percent: a value of 40 means 4 % series impedance.
        LblReac11.Text = CStr(HScrollBar1.Value / 10) & " %"
        Zpercent = Val(HScrollBar1.Value / 10)
        SizingL()       'Reactor size
    End Sub

    Private Sub ClrReactorData()
        TxtFreq.Text = "50"
        MainsFrequency = 50
        MotFrequency = 0
        TxtPpole.Text = "1"
        Ppole = 1
        Vmains = 0
        Imains = 0
        Zpercent = 4
        ' Setting Value in code does not raise the Scroll event. That is why Zpercent and the
        ' label are set directly here instead of through HScrollBar1_Scroll.
        HScrollBar1.Value = 40                                  '4% impedance series
        LblReac11.Text = String.Format("{0} %", CStr(HScrollBar1.Value / 10))
        TxtVac.Text = ""
        TxtIac.Text = ""
        TxtInduct.Text = ""
        TxtMotSpeed.Text = ""
        TxtMotFrequency.Text = ""
    End Sub

    ''' <summary>
    ''' Line mode places voltage, current and frequency at rows 30, 50 and 70 and hides the motor
    ''' speed, pole and motor-frequency inputs. LoadReactor moves the same rows down by 40 to make
    ''' room for those motor inputs.
    ''' </summary>
    Private Sub LineReactor()
        PictBoxLine.Visible = True
        PictBoxLoad.Visible = False

        LblReac03.Text = "Mains AC voltage"
        LblReac03.Top = 30
        TxtVac.Top = 28
        LblReac08.Top = 30
        LblReac04.Text = "Mains phase current"
        LblReac04.Top = 50
        TxtIac.Top = 48
        LblReac09.Top = 50
        LblReac05.Text = "Mains frequency"
        LblReac05.Top = 70
        LblReac10.Top = 70

        LblReac07.Visible = False
        LblReac02.Visible = False
        LblReac01.Visible = False
        TxtMotFrequency.Visible = False
        TxtMotSpeed.Visible = False
        TxtPpole.Visible = False

        TxtFreq.Visible = True
        TxtVac.Focus()
    End Sub

    Private Sub LoadReactor()
        PictBoxLine.Visible = False
        PictBoxLoad.Visible = True

        LblReac03.Text = "Motor AC voltage"
        LblReac03.Top = 70
        TxtVac.Top = 68
        LblReac08.Top = 70
        LblReac04.Text = "Motor phase current"
        LblReac04.Top = 90
        TxtIac.Top = 88
        LblReac09.Top = 90
        LblReac05.Text = "Drive frequency"
        LblReac05.Top = 110
        LblReac10.Top = 110

        LblReac07.Visible = True
        LblReac02.Visible = True
        LblReac01.Visible = True
        TxtMotFrequency.Visible = True
        TxtMotSpeed.Visible = True
        TxtPpole.Visible = True

        ' In load mode the frequency box is hidden, but MainsFrequency keeps the value set by
        ' ClrReactorData.
        TxtFreq.Visible = False
        TxtMotSpeed.Focus()
    End Sub

#Region "EC motor design and online computing..."

    Private Sub TxtMotType_TextChanged(sender As Object, e As EventArgs) Handles TxtMotType.TextChanged
        Try
            MotorType = TxtMotType.Text
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TxtInd_TextChanged(sender As Object, e As EventArgs) Handles TxtInd.TextChanged
        TextFilter(TxtInd)
        Try
            ' CDbl throws on empty or non-numeric text. The global then keeps its last value and
            ' the constants are not recomputed.
            Inductance = CDbl(TxtInd.Text)
            MathOperations()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TxtRes_TextChanged(sender As Object, e As EventArgs) Handles TxtRes.TextChanged
        TextFilter(TxtRes)
        Try
            Resistance = CDbl(TxtRes.Text)
            MathOperations()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TxtInertia_TextChanged(sender As Object, e As EventArgs) Handles TxtInertia.TextChanged
        TextFilter(TxtInertia)
        Try
            Inertia = CDbl(TxtInertia.Text)
            MathOperations()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub TxtEMFrad_TextChanged(sender As Object, e As EventArgs) Handles TxtEMFrad.TextChanged
        TextFilter(TxtEMFrad)
        Try
            EMFrad = CDbl(TxtEMFrad.Text)
            EMFrmp = System.Math.Round(EMFrad * RpmToRadianFactor, 2)
            ' Writing TxtEMFspd runs its handler at once, which recomputes EMFrad from the rounded
            ' speed value. KtMot on the next line therefore uses that round-tripped EMFrad. Kt is
            ' EMF × √3, so 0.1 gives 0.173.
            TxtEMFspd.Text = EMFrmp
            KtMot = System.Math.Round(EMFrad * System.Math.Sqrt(3), 3)
            TxtCalcTqCst.Text = KtMot
            MathOperations()
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Editing the speed-based EMF updates only the two EMF globals. KtMot, TxtEMFrad and the time
    ''' constants stay as they were until the box is double-clicked.
    ''' </summary>
    Private Sub TxtEMFspd_TextChanged(sender As Object, e As EventArgs) Handles TxtEMFspd.TextChanged
        TextFilter(TxtEMFspd)
        Try
            EMFrmp = CDbl(TxtEMFspd.Text)
            EMFrad = System.Math.Round(EMFrmp / RpmToRadianFactor, 3)
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on double-click and copies EMFrad back into TxtEMFrad, whose handler then recomputes
    ''' the speed text, KtMot and both constants.
    ''' </summary>
    Private Sub TxtEMFspd_MouseDoubleClick(sender As Object, e As EventArgs) Handles TxtEMFspd.MouseDoubleClick
        Try
            TxtEMFrad.Text = EMFrad
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub CmbMotXML3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMotXML3.SelectedIndexChanged
        Try
            Select Case CmbMotXML3.SelectedIndex
                Case 0
                    ClrCstData()
                Case Else
                    TxtMotType.Text = MotTypeVar(CmbMotXML3.SelectedIndex)
                    ' Inductance is shown multiplied by 1000 and inertia by 10000, so a stored
                    ' 0.005 appears as 5. Each assignment fires its handler, so MathOperations
                    ' runs after every field, with a mix of old and new values until the EMF line
                    ' completes.
                    TxtInd.Text = CDbl(MotIndVar(CmbMotXML3.SelectedIndex)) * 1000
                    TxtRes.Text = MotResVar(CmbMotXML3.SelectedIndex)
                    TxtInertia.Text = CDbl(MotInertiaVar(CmbMotXML3.SelectedIndex)) * 10000
                    TxtEMFrad.Text = CStr(System.Math.Round(CDbl(MotEMFVar(CmbMotXML3.SelectedIndex)), 3))
            End Select
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Private Sub MathOperations()
        Try
            ' With inductance in its ×1000 display units and resistance in ohms, L/R comes out in
            ' ms: 5 / 2 gives 2.5. Double division by zero yields Infinity or NaN text here rather
            ' than an exception.
            TxtElCst.Text = CStr(System.Math.Round(Inductance / Resistance, 3)) 'electric constant in ms
            ' τm = J·R / (Kt·Ke). Inertia is in its ×10000 display units, so /10 both undoes that
            ' scaling and converts seconds to ms. For example, J 2, R 2, Kt 0.173 and EMF 0.1 give
            ' 4 / 0.0173 / 10 ≈ 23.121.
            TxtMecCst.Text = CStr(System.Math.Round((Inertia * Resistance) / (KtMot * EMFrad) / 10, 3)) 'mechanical constant in ms
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Each "0" assignment fires its handler, so the globals are zeroed too. TxtEMFrad's handler
    ''' also zeroes KtMot.
    ''' </summary>
    Private Sub ClrCstData()
        TxtMotType.Text = ""
        TxtInd.Text = "0"
        TxtRes.Text = "0"
        TxtInertia.Text = "0"
        TxtEMFrad.Text = "0"
        TxtEMFspd.Text = "0"
        TxtCalcTqCst.Text = "0"
        TxtElCst.Text = "0"
        TxtMecCst.Text = "0"
        CmbMotXML3.SelectedIndex = 0
    End Sub

#End Region

#Region "Jerk computing.........................."

    ''' <summary>
    ''' An empty box is not numeric, so the TextChanged handlers leave Acc2, Acc1 and DeltaTime at
    ''' their previous values.
    ''' </summary>
    Private Sub ClrJerkData()
        TxtAcc2Jerk.Text = ""
        TxtAcc1Jerk.Text = ""
        TxtTimeJerk.Text = ""
        TxtJerkResult.Text = ""
    End Sub

    Private Sub TxtAcc2Jerk_TextChanged(sender As Object, e As EventArgs) Handles TxtAcc2Jerk.TextChanged
        ' Any non-numeric entry other than a lone leading sign or decimal point wipes the whole
        ' box rather than the last keystroke, so "1.5a" becomes empty and Acc2 keeps its last valid value.
        If IsNumeric(TxtAcc2Jerk.Text) = True Then
            Acc2 = CDbl(TxtAcc2Jerk.Text)
        ElseIf TxtAcc2Jerk.Text <> "-" AndAlso TxtAcc2Jerk.Text <> "." AndAlso TxtAcc2Jerk.Text <> "-." Then
            TxtAcc2Jerk.Text = ""
        End If
    End Sub

    Private Sub TxtAcc1Jerk_TextChanged(sender As Object, e As EventArgs) Handles TxtAcc1Jerk.TextChanged
        If IsNumeric(TxtAcc1Jerk.Text) = True Then
            Acc1 = CDbl(TxtAcc1Jerk.Text)
        ElseIf TxtAcc1Jerk.Text <> "-" AndAlso TxtAcc1Jerk.Text <> "." AndAlso TxtAcc1Jerk.Text <> "-." Then
            TxtAcc1Jerk.Text = ""
        End If
    End Sub

    Private Sub TxtTimeJerk_TextChanged(sender As Object, e As EventArgs) Handles TxtTimeJerk.TextChanged
        If IsNumeric(TxtTimeJerk.Text) = True Then
            DeltaTime = CDbl(TxtTimeJerk.Text)
        ElseIf TxtTimeJerk.Text <> "-" AndAlso TxtTimeJerk.Text <> "." AndAlso TxtTimeJerk.Text <> "-." Then
            TxtTimeJerk.Text = ""
        End If
    End Sub

#End Region

End Class
