Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    'Reactors variables

    'Electrical and Mechanical Constants Calculator

    'JERK calculator

#Region "Form 7 controls"

#End Region

    'Import / Export data in a CSV file

    Private Sub BtnMotCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMotCsv.Click
        ' The whole export runs inside Try. Any exception, including an index past the end of a
        ' motor box's Lines array, ends in the Catch below.
        Try
            'Save file dialog  button click
            Using SaveDAF As New SaveFileDialog
                With SaveDAF
                    .Title = "Export to CSV"
                    .FileName = RtfMot1.Lines(1) & " - " & RtfMot2.Lines(1)
                    .Filter = "CSV file (*.csv)|*.csv"
                    ' OverwritePrompt has the dialog confirm replacing an existing file. This
                    ' matters because OpenMode.Output below truncates whatever file is chosen.
                    .OverwritePrompt = True

                    If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        ' File number 1 is a fixed Visual Basic file handle, the same one the
                        ' drive export uses. Output mode creates or truncates the file, and -1
                        ' keeps the default record length.
                        FileOpen(1, .FileName, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
                        ' These four heading lines carry no semicolons, so a spreadsheet reads
                        ' each one as a single-cell row above the semicolon-separated table.
                        PrintLine(1, "Contoso Engineering motor data comparator")
                        PrintLine(1, "Librairie: " & LblMotList.Text)
                        PrintLine(1, RtfMot1.Lines(1) & " - " & RtfMot2.Lines(1) & " data comparison")
                        PrintLine(1, "Dimensions with resolver and straight or angles connectors towards rear!")
                        ' Each table row is label;motor 1;motor 2;percent. The motor boxes start
                        ' with a supplier line, so row i takes their line i + 1 and the percent
                        ' box's line i; the motor boxes need 25 lines, in the order of these labels.
                        PrintLine(1, LblTypeMot.Text & ";" & RtfMot1.Lines(1) & ";" & RtfMot2.Lines(1) & ";" & RtfMotPerCent.Lines(0))
                        PrintLine(1, LblFlangeMot.Text & ";" & RtfMot1.Lines(2) & ";" & RtfMot2.Lines(2) & ";" & RtfMotPerCent.Lines(1))
                        PrintLine(1, LblLenghtMot.Text & ";" & RtfMot1.Lines(3) & ";" & RtfMot2.Lines(3) & ";" & RtfMotPerCent.Lines(2))
                        PrintLine(1, LblLenghtBrMot.Text & ";" & RtfMot1.Lines(4) & ";" & RtfMot2.Lines(4) & ";" & RtfMotPerCent.Lines(3))
                        PrintLine(1, LblJmot.Text & ";" & RtfMot1.Lines(5) & ";" & RtfMot2.Lines(5) & ";" & RtfMotPerCent.Lines(4))
                        PrintLine(1, LblNomPowMot.Text & ";" & RtfMot1.Lines(6) & ";" & RtfMot2.Lines(6) & ";" & RtfMotPerCent.Lines(5))
                        PrintLine(1, LblNomSpdMot.Text & ";" & RtfMot1.Lines(7) & ";" & RtfMot2.Lines(7) & ";" & RtfMotPerCent.Lines(6))
                        PrintLine(1, LblMaxSpdMot.Text & ";" & RtfMot1.Lines(8) & ";" & RtfMot2.Lines(8) & ";" & RtfMotPerCent.Lines(7))
                        PrintLine(1, LblVoltNomSpdMot.Text & ";" & RtfMot1.Lines(9) & ";" & RtfMot2.Lines(9) & ";" & RtfMotPerCent.Lines(8))
                        PrintLine(1, LblVoltMaxSpdMot.Text & ";" & RtfMot1.Lines(10) & ";" & RtfMot2.Lines(10) & ";" & RtfMotPerCent.Lines(9))
                        PrintLine(1, LblEmfMot.Text & ";" & RtfMot1.Lines(11) & ";" & RtfMot2.Lines(11) & ";" & RtfMotPerCent.Lines(10))
                        PrintLine(1, LblEmfMotV.Text & ";" & RtfMot1.Lines(12) & ";" & RtfMot2.Lines(12) & ";" & RtfMotPerCent.Lines(11))
                        PrintLine(1, LblKtMot.Text & ";" & RtfMot1.Lines(13) & ";" & RtfMot2.Lines(13) & ";" & RtfMotPerCent.Lines(12))
                        PrintLine(1, LblMstallMot.Text & ";" & RtfMot1.Lines(14) & ";" & RtfMot2.Lines(14) & ";" & RtfMotPerCent.Lines(13))
                        PrintLine(1, LblMnomMot.Text & ";" & RtfMot1.Lines(15) & ";" & RtfMot2.Lines(15) & ";" & RtfMotPerCent.Lines(14))
                        PrintLine(1, LblMmaxMot.Text & ";" & RtfMot1.Lines(16) & ";" & RtfMot2.Lines(16) & ";" & RtfMotPerCent.Lines(15))
                        PrintLine(1, LblIstallMot.Text & ";" & RtfMot1.Lines(17) & ";" & RtfMot2.Lines(17) & ";" & RtfMotPerCent.Lines(16))
                        PrintLine(1, LblInomMot.Text & ";" & RtfMot1.Lines(18) & ";" & RtfMot2.Lines(18) & ";" & RtfMotPerCent.Lines(17))
                        PrintLine(1, LblImaxMot.Text & ";" & RtfMot1.Lines(19) & ";" & RtfMot2.Lines(19) & ";" & RtfMotPerCent.Lines(18))
                        PrintLine(1, LblPoleMot.Text & ";" & RtfMot1.Lines(20) & ";" & RtfMot2.Lines(20) & ";" & RtfMotPerCent.Lines(19))
                        PrintLine(1, LblRmot.Text & ";" & RtfMot1.Lines(21) & ";" & RtfMot2.Lines(21) & ";" & RtfMotPerCent.Lines(20))
                        PrintLine(1, LblLmot.Text & ";" & RtfMot1.Lines(22) & ";" & RtfMot2.Lines(22) & ";" & RtfMotPerCent.Lines(21))
                        PrintLine(1, LblTeMot.Text & ";" & RtfMot1.Lines(23) & ";" & RtfMot2.Lines(23) & ";" & RtfMotPerCent.Lines(22))
                        PrintLine(1, LblMecMot.Text & ";" & RtfMot1.Lines(24) & ";" & RtfMot2.Lines(24) & ";" & RtfMotPerCent.Lines(23))

                        PrintLine(1, "Copyrights © Contoso Engineering")
                        ' FileClose(1) runs before the confirmation box appears, so the file is
                        ' fully written and released by the time the user is told it is
                        ' registered.
                        FileClose(1)
                        ShowMsg("Registered file", "Contoso Engineering motor data comparator", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If
                End With
            End Using
        Catch ex As Exception
            FileClose(1)
            ' Err.Number reflects the caught exception. Number 53 gets an invalid file name message;
            ' every other number except 32755 shows the exception message.
            If Err.Number = 53 Then
                ShowMsg("Invalid file name !", "Contoso Engineering motor data comparator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf Err.Number = 32755 Then
            Else
                ShowMsg(ex.Message, "Contoso Engineering motor data comparator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    'Clear combo and clipboard
    Private Sub BtnMotClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMotClear1.Click
        ' Assigning SelectedIndex raises each combo's SelectedIndexChanged event. Each combo needs
        ' at least one item, or assigning index 0 throws.
        CmbMotXML1.SelectedIndex = 0
        CmbMotXML2.SelectedIndex = 0
        ' Emptying the clipboard removes any text left there by an earlier copy, so the reset
        ' leaves nothing of the old comparison behind.
        My.Computer.Clipboard.Clear()
    End Sub

    'Copy data to clipboard
    Private Sub BtnDrvClip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvClip1.Click

        'No Copy data to clipboard if both combo box at index 0
        If DriveCatalogCombo1.SelectedIndex = 0 And DriveCatalogCombo2.SelectedIndex = 0 Then
            ' Only the both-zero case exits. Combo 1 set with combo 2 at 0 copies a single-drive
            ' sheet. Any nonzero combo 2 copies a comparison, even when combo 1 is at 0.
            Exit Sub
        End If

        My.Computer.Clipboard.Clear()

        ' Combo 2's index alone chooses the layout. Index 0 gives a sheet built only from
        ' DriveTextBox1; any other index gives a side-by-side comparison.
        Select Case DriveCatalogCombo2.SelectedIndex
            Case 0
                ' Lines are joined with vbCr only, the separator every copy button in this form
                ' uses. DriveTextBox1 must hold at least 13 lines here (line 0 is the supplier).
                My.Computer.Clipboard.SetText("Contoso Engineering drive data viewer" & vbCr &
                                              "Librairie: " & LblDrvList.Text & vbCr &
                                              LblTypeDrv.Text & " " & DriveTextBox1.Lines(1) & vbCr &
                                              LblMainsDrv.Text & " " & DriveTextBox1.Lines(2) & vbCr &
                                              LblAcDrv.Text & " " & DriveTextBox1.Lines(3) & vbCr &
                                              LblInomDrv.Text & " " & DriveTextBox1.Lines(4) & vbCr &
                                              LblImaxDrv.Text & " " & DriveTextBox1.Lines(5) & vbCr &
                                              LblIbandDrv.Text & " " & DriveTextBox1.Lines(6) & vbCr &
                                              LblCapaDrv.Text & " " & DriveTextBox1.Lines(7) & vbCr &
                                              LblBrDrv.Text & " " & DriveTextBox1.Lines(8) & vbCr &
                                              LblBrThDrv.Text & " " & DriveTextBox1.Lines(9) & vbCr &
                                              LblUoverDrv.Text & " " & DriveTextBox1.Lines(10) & vbCr &
                                              LblDimDrv.Text & " " & DriveTextBox1.Lines(11) & vbCr &
                                              LblDimGDPS.Text & " " & DriveTextBox1.Lines(12) & vbCr &
                                              "Copyrights © Contoso Engineering")

            Case Else
                My.Computer.Clipboard.SetText("Contoso Engineering drive data comparator" & vbCr &
                                              "Librairie: " & LblDrvList.Text & vbCr &
                                              DriveTextBox1.Lines(1) & " - " & DriveTextBox2.Lines(1) & " data comparison" & vbCr &
                                              LblTypeDrv.Text & " " & DriveTextBox1.Lines(1) & " / " & DriveTextBox2.Lines(1) & " / " & RtfDrvPerCent.Lines(0) & vbCr &
                                              LblMainsDrv.Text & " " & DriveTextBox1.Lines(2) & " / " & DriveTextBox2.Lines(2) & vbCr &
                                              LblAcDrv.Text & " " & DriveTextBox1.Lines(3) & " / " & DriveTextBox2.Lines(3) & " / " & RtfDrvPerCent.Lines(2) & vbCr &
                                              LblInomDrv.Text & " " & DriveTextBox1.Lines(4) & " / " & DriveTextBox2.Lines(4) & " / " & RtfDrvPerCent.Lines(3) & vbCr &
                                              LblImaxDrv.Text & " " & DriveTextBox1.Lines(5) & " / " & DriveTextBox2.Lines(5) & " / " & RtfDrvPerCent.Lines(4) & vbCr &
                                              LblIbandDrv.Text & " " & DriveTextBox1.Lines(6) & " / " & DriveTextBox2.Lines(6) & " / " & RtfDrvPerCent.Lines(5) & vbCr &
                                              LblCapaDrv.Text & " " & DriveTextBox1.Lines(7) & " / " & DriveTextBox2.Lines(7) & " / " & RtfDrvPerCent.Lines(6) & vbCr &
                                              LblBrDrv.Text & " " & DriveTextBox1.Lines(8) & " / " & DriveTextBox2.Lines(8) & " / " & RtfDrvPerCent.Lines(7) & vbCr &
                                              LblBrThDrv.Text & " " & DriveTextBox1.Lines(9) & " / " & DriveTextBox2.Lines(9) & " / " & RtfDrvPerCent.Lines(8) & vbCr &
                                              LblUoverDrv.Text & " " & DriveTextBox1.Lines(10) & " / " & DriveTextBox2.Lines(10) & " / " & RtfDrvPerCent.Lines(9) & vbCr &
                                              LblDimDrv.Text & " " & DriveTextBox1.Lines(11) & " / " & DriveTextBox2.Lines(11) & vbCr &
                                              LblDimGDPS.Text & " " & DriveTextBox1.Lines(12) & " / " & DriveTextBox2.Lines(12) & vbCr &
                                              "Copyrights © Contoso Engineering")
        End Select

        ' The restyle runs only after SetText returns, so the green "Data copied" state appears
        ' only once the clipboard holds the text.
        BtnDrvClip1.Text = "Data copied"
        BtnDrvClip1.BackColor = Color.PaleGreen
        BtnDrvClip1.ForeColor = SystemColors.ControlText
        Timer1.Enabled = True
    End Sub

    'Import / Export data in a CSV file

    Private Sub BtnDrvCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvCsv.Click
        'Save file dialog  button click
        Dim SaveDAF2 As New SaveFileDialog
        ' The dialog is created before Try, so the Catch covers only the dialog settings, the file
        ' writes and the confirmation message.
        Try
            With SaveDAF2
                .Title = "Export to CSV"
                .FileName = DriveTextBox1.Lines(1) & " - " & DriveTextBox2.Lines(1)
                .Filter = "CSV file (*.csv)|*.csv"
                .OverwritePrompt = True

                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' This uses the same file number 1 as the motor export, with the same Output
                    ' truncation and default record length.
                    FileOpen(1, .FileName, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
                    PrintLine(1, "Contoso Engineering drive data comparator")
                    PrintLine(1, "Librairie: " & LblDrvList.Text)
                    PrintLine(1, DriveTextBox1.Lines(1) & " - " & DriveTextBox2.Lines(1) & " data comparison")
                    ' Rows follow label;drive 1;drive 2;percent. Mains and the two dimension rows
                    ' stop after the drive 2 column, matching the clipboard comparison layout.
                    PrintLine(1, LblTypeDrv.Text & ";" & DriveTextBox1.Lines(1) & ";" & DriveTextBox2.Lines(1) & ";" & RtfDrvPerCent.Lines(0))
                    PrintLine(1, LblMainsDrv.Text & ";" & DriveTextBox1.Lines(2) & ";" & DriveTextBox2.Lines(2))
                    PrintLine(1, LblAcDrv.Text & ";" & DriveTextBox1.Lines(3) & ";" & DriveTextBox2.Lines(3) & ";" & RtfDrvPerCent.Lines(2))
                    PrintLine(1, LblInomDrv.Text & ";" & DriveTextBox1.Lines(4) & ";" & DriveTextBox2.Lines(4) & ";" & RtfDrvPerCent.Lines(3))
                    PrintLine(1, LblImaxDrv.Text & ";" & DriveTextBox1.Lines(5) & ";" & DriveTextBox2.Lines(5) & ";" & RtfDrvPerCent.Lines(4))
                    PrintLine(1, LblIbandDrv.Text & ";" & DriveTextBox1.Lines(6) & ";" & DriveTextBox2.Lines(6) & ";" & RtfDrvPerCent.Lines(5))
                    PrintLine(1, LblCapaDrv.Text & ";" & DriveTextBox1.Lines(7) & ";" & DriveTextBox2.Lines(7) & ";" & RtfDrvPerCent.Lines(6))
                    PrintLine(1, LblBrDrv.Text & ";" & DriveTextBox1.Lines(8) & ";" & DriveTextBox2.Lines(8) & ";" & RtfDrvPerCent.Lines(7))
                    PrintLine(1, LblBrThDrv.Text & ";" & DriveTextBox1.Lines(9) & ";" & DriveTextBox2.Lines(9) & ";" & RtfDrvPerCent.Lines(8))
                    PrintLine(1, LblUoverDrv.Text & ";" & DriveTextBox1.Lines(10) & ";" & DriveTextBox2.Lines(10) & ";" & RtfDrvPerCent.Lines(9))
                    PrintLine(1, LblDimDrv.Text & ";" & DriveTextBox1.Lines(11) & ";" & DriveTextBox2.Lines(11))
                    PrintLine(1, LblDimGDPS.Text & ";" & DriveTextBox1.Lines(12) & ";" & DriveTextBox2.Lines(12))
                    PrintLine(1, "Copyrights © Contoso Engineering")
                    FileClose(1)
                    ShowMsg("Registered file", "Contoso Engineering drive data comparator", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End With
        Catch ex As Exception
            FileClose(1)
            ' As in the motor export, error number 53 gets an invalid file name message; other
            ' errors except 32755 show the exception message.
            If Err.Number = 53 Then
                ShowMsg("Invalid file name !", "Contoso Engineering drive data comparator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf Err.Number = 32755 Then
            Else
                ShowMsg(ex.Message, "Contoso Engineering drive data comparator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    'Clear combo and clipboard
    Private Sub BtnDrvClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvClear1.Click
        ' The drive combos return to index 0, the state BtnDrvClip1 treats as nothing to copy, and
        ' the clipboard is emptied.
        DriveCatalogCombo1.SelectedIndex = 0
        DriveCatalogCombo2.SelectedIndex = 0
        My.Computer.Clipboard.Clear()
    End Sub


    'MOTORS

    'Invert Compare

    Private Sub BtnMotInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMotInvert.Click
        ' Both indices are read before either is written; assigning combo 1 first would otherwise
        ' lose the value meant for combo 2. For example, indices 3 and 7 become 7 and 3. Each
        ' assignment raises SelectedIndexChanged, so combo 1 changes while combo 2 still holds its
        ' old selection.
        Dim tmp1 As Integer = CmbMotXML1.SelectedIndex
        Dim tmp2 As Integer = CmbMotXML2.SelectedIndex

        CmbMotXML1.SelectedIndex = tmp2
        CmbMotXML2.SelectedIndex = tmp1
    End Sub


    'DRIVES

    'Invert Compare

    Private Sub BtnDrvInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrvInvert.Click
        ' Same two-step swap as the motor invert: read both indices, then assign crosswise, so
        ' drive 1 and drive 2 trade places in the comparison.
        Dim tmp1 As Integer = DriveCatalogCombo1.SelectedIndex
        Dim tmp2 As Integer = DriveCatalogCombo2.SelectedIndex

        DriveCatalogCombo1.SelectedIndex = tmp2
        DriveCatalogCombo2.SelectedIndex = tmp1
    End Sub

    'Copy data to clipboard
    Private Sub BtnReacCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReacCopy.Click
        ' An empty TxtInduct means no inductance has been sized. In that case nothing is copied
        ' and the button keeps its normal look.
        If TxtInduct.Text <> "" Then
            ' When ReacChoice is True, the load reactor sheet is copied, with motor speed, pole
            ' pairs and drive frequency. Otherwise the line reactor sheet is copied, with the
            ' mains frequency from TxtFreq.
            Select Case ReacChoice
                Case True
                    With My.Computer
                        .Clipboard.Clear()
                        .Clipboard.SetText("Load reactor calculator" & vbCr &
                                       "Motor speed         : " & TxtMotSpeed.Text & " rmp" & vbCr &
                                       "Motor pole pairs    : " & TxtPpole.Text & vbCr &
                                       "Motor AC voltage    : " & TxtVac.Text & " VAC" & vbCr &
                                       "Motor phase current : " & TxtIac.Text & " Arms" & vbCr &
                                       "Drive frequency     : " & TxtMotFrequency.Text & " Hz" & vbCr &
                                       "Impedance ratio     : " & LblReac11.Text & vbCr &
                                       "Sized inductance    : " & TxtInduct.Text & " mH" & vbCr &
                                       "Copyrights © Contoso Engineering")
                    End With
                Case Else
                    With My.Computer
                        .Clipboard.Clear()
                        .Clipboard.SetText("Line reactor calculator" & vbCr &
                                           "Mains AC voltage    : " & TxtVac.Text & " VAC" & vbCr &
                                           "Mains phase current : " & TxtIac.Text & " Arms" & vbCr &
                                           "Mains frequency     : " & TxtFreq.Text & " Hz" & vbCr &
                                           "Impedance ratio     : " & LblReac11.Text & vbCr &
                                           "Sized inductance    : " & TxtInduct.Text & " mH" & vbCr &
                                           "Copyrights © Contoso Engineering")
                    End With
            End Select
            ' The restyle and timer start sit inside the non-empty test, so the button only turns
            ' green when one of the two sheets was placed on the clipboard.
            BtnReacCopy.Text = "Data copied"
            BtnReacCopy.BackColor = Color.PaleGreen
            BtnReacCopy.ForeColor = SystemColors.ControlText
            Timer1.Enabled = True
        End If
    End Sub
    'Efface 
    Private Sub BntReacClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReacClear.Click
        ' ClrReactorData runs first, then RbtnLine is checked. The calculator therefore restarts
        ' with the line reactor option selected.
        ClrReactorData()
        RbtnLine.Checked = True
    End Sub
    Private Sub BtnReacHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReacHelp.Click
        ShowHelp("\ReactorHelp.htm")
    End Sub


    'Copy data to clipboard
    Private Sub BtnDecHexCopyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDecHexCopyAll.Click

        ' A non-empty LblBitNr is the only condition checked. The four value boxes are copied as
        ' they stand, each on its own line.
        If LblBitNr.Text <> "" Then
            With My.Computer
                .Clipboard.Clear()
                .Clipboard.SetText("64-bit HexDecBin Converter" & vbCr &
                                   "Decimal signed   : " & TxtDec.Text & vbCr &
                                   "Decimal unsigned : " & TxtDecU.Text & vbCr &
                                   "Hexadecimal      : " & TxtHex.Text & vbCr &
                                   "Binary           : " & TxtBin.Text & vbCr &
                                   LblBitNr.Text & vbCr &
                                   "Copyrights © Contoso Engineering")
            End With
            BtnDecHexCopyAll.Text = "Data copied"
            BtnDecHexCopyAll.BackColor = Color.PaleGreen
            BtnDecHexCopyAll.ForeColor = SystemColors.ControlText
            Timer1.Enabled = True
        End If
    End Sub
    Private Sub BtnDecHexClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDecHexClear.Click
        ' Only the four value boxes are emptied. LblBitNr keeps its text.
        TxtDec.Text = ""
        TxtDecU.Text = ""
        TxtHex.Text = ""
        TxtBin.Text = ""
    End Sub

    'Copy data to clipboard
    Private Sub BtnCstCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCstCopy.Click
        ' All five tests use And, so each is evaluated. The copy needs a motor type and nonzero
        ' Inductance, Resistance, Inertia and EMFrad, but the lines placed on the clipboard are
        ' the text boxes' own contents.
        If TxtMotType.Text <> "" And Inductance <> 0.0 And Resistance <> 0.0 And Inertia <> 0.0 And EMFrad <> 0.0 Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText("Motor Electrical & Mechanical Time Constants Calculator" & vbCr &
                                          "Motor type: " & TxtMotType.Text & vbCr &
                                          "Motor phase-to-phase inductance [mH]: " & TxtInd.Text & vbCr &
                                          "Motor phase-to-phase resistance [Ohm]: " & TxtRes.Text & vbCr &
                                          "Inertia [kgm2*10-4]: " & TxtInertia.Text & vbCr &
                                          "EMF constant [V/rad/s]: " & TxtEMFrad.Text & vbCr &
                                          "Calculated or defined EMF constant [V/1000rpm]: " & TxtEMFspd.Text & vbCr &
                                          "Calculated torque constant [Nm/Arms]: " & TxtCalcTqCst.Text & vbCr &
                                          "Calculated electrical time constant [ms]: " & TxtElCst.Text & vbCr &
                                          "Calculated mechanical time constant [ms]: " & TxtMecCst.Text & vbCr &
                                          "Copyrights © Contoso Engineering")
            ' The restyle runs only when the full set of constants was present, so a partly filled
            ' form never shows "Data copied".
            BtnCstCopy.Text = "Data copied"
            BtnCstCopy.BackColor = Color.PaleGreen
            BtnCstCopy.ForeColor = SystemColors.ControlText
            Timer1.Enabled = True
        End If
    End Sub
    'Clear Data
    Private Sub BtnCstClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCstClear.Click
        ClrCstData()
    End Sub

    Private Sub BtnJerkCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJerkCalc.Click
        Try
            ' Double division by zero yields Infinity or NaN rather than throwing. This test is
            ' what keeps a zero interval from producing a result, and it also rejects negative
            ' intervals.
            If DeltaTime > 0.0 Then

                ' Math.Round to 2 decimals rounds midpoints to even by default. For example, Acc1
                ' = 2, Acc2 = 8 and DeltaTime = 0.5 give (8 - 2) / 0.5 = 12, shown as "12". The
                ' Double is converted to text implicitly.
                TxtJerkResult.Text = Math.Round((Acc2 - Acc1) / DeltaTime, 2)

            End If
        Catch ex As Exception
            ' The exception message is shown to the user. Err.Clear then resets the Err object, so
            ' a later Err.Number check does not see this error.
            ShowMsg(ex.Message, "Jerk calculation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub
    Private Sub BtnJerkCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJerkCopy.Click
        ' An empty result box means no jerk has been computed yet, so nothing is copied and the
        ' button stays unchanged.
        If TxtJerkResult.Text <> "" Then
            My.Computer.Clipboard.Clear()
            ' Only the rounded result text is copied; the accelerations and interval behind it are
            ' not included.
            My.Computer.Clipboard.SetText("Jerk Calculator" & vbCr &
                "Jerk [m/s3]: " & TxtJerkResult.Text & vbCr &
                "Copyrights © Contoso Engineering")
            BtnJerkCopy.Text = "Data copied"
            BtnJerkCopy.BackColor = Color.PaleGreen
            BtnJerkCopy.ForeColor = SystemColors.ControlText
            Timer1.Enabled = True
        End If
    End Sub
    Private Sub BtnJerkClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJerkClear.Click
        ' ClrJerkData handles the reset for the jerk inputs and result.
        ClrJerkData()
    End Sub
End Class
