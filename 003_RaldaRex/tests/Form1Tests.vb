' Drives the main window through its default instance: each test shows the form, sets control text
' or combo indexes, presses buttons with PerformClick and then reads the boxes, the clipboard, an
' exported CSV file or a desktop-opener log. Setting Text or SelectedIndex runs the form's change
' handlers at once, so a result can be asserted on the very next line. Most tests run inside
' ModalAnswers, whose Messages the assertions read to see which message boxes appeared. The CSV
' tests also hand it the temporary path that the export then writes to. Tests that open the form
' close it at their end.
Imports System.IO
Imports RaldaRex.My

Public Class Form1Tests
    Inherits WindowTests

    ''' <summary>
    ''' Returns the project's default Form1 after showing it; DoEvents handles the messages queued
    ''' by Show before any control is read.
    ''' </summary>
    Private Shared Function Start() As Form1
        Dim f As Form1 = MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Splits the clipboard text at carriage returns and returns the one line starting with
    ''' startText; Single throws when no line or more than one line matches, which fails the test.
    ''' </summary>
    Private Shared Function ClipboardLine(startText As String) As String
        Return Clipboard.GetText().Split(ChrW(13)).Single(Function(l) l.StartsWith(startText))
    End Function

    <Fact>
    Public Sub StartShowsTheCatalogueVersionsAndFillsTheCombos()
        Using answers As New ModalAnswers()
            Dim f = Start()
            ' The title ends with the program version and both list labels with the catalogue
            ' version; each of the four catalogue combos holds four entries, and no message box is
            ' raised while starting.
            Assert.EndsWith(" 1.0", f.Text)
            Assert.EndsWith("version 1", f.LblMotList.Text)
            Assert.EndsWith("version 1", f.LblDrvList.Text)
            Assert.Equal({4, 4, 4, 4}, {f.CmbMotXML1.Items.Count, f.CmbMotXML3.Items.Count, f.DriveCatalogCombo1.Items.Count, f.DriveCatalogCombo2.Items.Count})
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MotorViewerComparatorSwapCopyCsvAndClear()
        Dim csv = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
        Using answers As New ModalAnswers(csv)
            Dim f = Start()
            f.CmbMotXML1.SelectedIndex = 1
            Assert.Equal({"Demo Motor Works", "DMW 60-04", "60"}, f.RtfMot1.Lines.Take(3))
            ' Indexes 23 and 24 of the viewer hold 2.903 and 2.684, the same numbers the constants
            ' test below reads as electrical and mechanical constants for this motor.
            Assert.Equal({"2.903", "2.684"}, f.RtfMot1.Lines.Skip(23).Take(2))
            f.CmbMotXML2.SelectedIndex = 2
            Assert.True(f.RtfMotPerCent.Visible)
            ' The ratio 1.33 is 80 over 60, the third lines of the two viewers; the percent box
            ' holds it one line higher, at index 1.
            Assert.Equal("1.33 x motor 1", f.RtfMotPerCent.Lines(1))
            ' Swap exchanges the two selections, so the ratio flips to 60 over 80, 0.75, as the
            ' clipboard and CSV lines then show.
            f.BtnMotInvert.PerformClick()
            Assert.Equal({2, 1}, {f.CmbMotXML1.SelectedIndex, f.CmbMotXML2.SelectedIndex})
            f.BtnMotClip1.PerformClick()
            Assert.Equal(f.LblTypeMot.Text & " DMW 80-12 / DMW 60-04 / Differences:", ClipboardLine(f.LblTypeMot.Text))
            Assert.Equal(f.LblFlangeMot.Text & " 80 / 60 / 0.75 x motor 1", ClipboardLine(f.LblFlangeMot.Text))
            ' Only the start is pinned; index 24 of the viewers pairs with index 23 of the percent
            ' box, the same one-line offset the CSV row below uses.
            Assert.StartsWith(f.LblMecMot.Text & " " & f.RtfMot1.Lines(24) & " / " & f.RtfMot2.Lines(24) & " / ", ClipboardLine(f.LblMecMot.Text))
            f.BtnMotCsv.PerformClick()
            Dim rows = File.ReadAllLines(csv)
            ' Row 2 is the comparison title; data rows join label, motor 1, motor 2 and ratio with
            ' semicolons where the clipboard uses slashes.
            Assert.Equal("DMW 80-12 - DMW 60-04 data comparison", rows(2))
            Assert.Contains(f.LblFlangeMot.Text & ";80;60;0.75 x motor 1", rows)
            Assert.Contains(f.LblMecMot.Text & ";" & f.RtfMot1.Lines(24) & ";" & f.RtfMot2.Lines(24) & ";" & f.RtfMotPerCent.Lines(23), rows)
            ' The export ends with a message box, the last one recorded.
            Assert.Equal("Registered file", answers.Messages.Last())
            f.BtnMotClear1.PerformClick()
            Assert.Equal({0, 0}, {f.CmbMotXML1.SelectedIndex, f.CmbMotXML2.SelectedIndex})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DriveViewerComparatorSwapCopyCsvAndClear()
        Dim csv = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
        Using answers As New ModalAnswers(csv)
            Dim f = Start()
            f.TabControl1.SelectedIndex = 1
            f.DriveCatalogCombo1.SelectedIndex = 1
            Assert.Equal({"Demo Drive Systems", "DDS 3-400", "3 x 380-480 VAC", "400", "3"}, f.DriveTextBox1.Lines.Take(5))
            f.DriveCatalogCombo2.SelectedIndex = 2
            Assert.True(f.RtfDrvPerCent.Visible)
            ' 8 against 3 gives 2.67; after the swap the same line reads 3 over 8, 0.375, shown as
            ' 0.38.
            Assert.Equal("2.67 x drive 1", f.RtfDrvPerCent.Lines(3))
            f.BtnDrvInvert.PerformClick()
            Assert.Equal({2, 1}, {f.DriveCatalogCombo1.SelectedIndex, f.DriveCatalogCombo2.SelectedIndex})
            f.BtnDrvClip1.PerformClick()
            Assert.Equal(f.LblInomDrv.Text & " 8 / 3 / 0.38 x drive 1", ClipboardLine(f.LblInomDrv.Text))
            ' Dimension lines have no ratio part, neither on the clipboard nor in the CSV.
            Assert.Equal(f.LblDimGDPS.Text & " 90 x 310 x 230 mm / 70 x 260 x 210 mm", ClipboardLine(f.LblDimGDPS.Text))
            f.BtnDrvCsv.PerformClick()
            Dim rows = File.ReadAllLines(csv)
            Assert.Equal("DDS 8-400 - DDS 3-400 data comparison", rows(2))
            Assert.Contains(f.LblInomDrv.Text & ";8;3;0.38 x drive 1", rows)
            Assert.Contains(f.LblDimGDPS.Text & ";90 x 310 x 230 mm;70 x 260 x 210 mm", rows)
            f.BtnDrvClear1.PerformClick()
            Assert.Equal({0, 0}, {f.DriveCatalogCombo1.SelectedIndex, f.DriveCatalogCombo2.SelectedIndex})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ReactorInLineAndLoadModeCopyClearAndHelp()
        Dim log = Path.GetTempFileName()
        ' Points the desktop opener at an empty temporary log, whose lines the test later reads as
        ' the opened paths.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TabControl1.SelectedIndex = 2
            ' 400 V, 10 A and 50 Hz give 4 / (10 x 2 pi x 50 x sqrt 3 x 100 / 400) = 0.00294,
            ' shown times 1000 as 2.94, which matches SizingL with Zpercent at 4.
            f.TxtVac.Text = "400" : f.TxtIac.Text = "10" : f.TxtFreq.Text = "50"
            Assert.Equal("2.94", f.TxtInduct.Text)
            f.BtnReacCopy.PerformClick()
            Assert.Equal("Sized inductance    : 2.94 mH", ClipboardLine("Sized"))
            f.RbtnLoad.Checked = True
            Assert.True(f.PictBoxLoad.Visible)
            ' In load mode the frequency comes from ComFrequ: 750 x 4 / 60 = 50, so SizingL
            ' repeats the 2.94 of line mode.
            f.TxtVac.Text = "400" : f.TxtIac.Text = "10" : f.TxtMotSpeed.Text = "750" : f.TxtPpole.Text = "4"
            Assert.Equal("50", f.TxtMotFrequency.Text)
            Assert.Equal("2.94", f.TxtInduct.Text)
            ' Clear goes back to line mode and empties the inputs and the result.
            f.BtnReacClear.PerformClick()
            Assert.True(f.RbtnLine.Checked)
            Assert.Equal({"", ""}, {f.TxtVac.Text, f.TxtInduct.Text})
            f.BtnReacHelp.PerformClick()
            ' Exactly one path is logged, so the help button opens one file.
            Assert.EndsWith("/ReactorHelp.htm", Assert.Single(File.ReadAllLines(log)))
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MotorConstantsFromTheCatalogueAndTyped()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TabControl1.SelectedIndex = 2
            f.CmbMotXML3.SelectedIndex = 1
            ' 0.693 agrees with 41.89 over 104.72, the rad/s of 1000 rpm, times the square root of
            ' 3.
            Assert.Equal({"DMW 60-04", "41.89", "0.693", "2.903", "2.684"}, {f.TxtMotType.Text, f.TxtEMFspd.Text, f.TxtCalcTqCst.Text, f.TxtElCst.Text, f.TxtMecCst.Text})
            f.TxtEMFspd.Text = "52.36"
            ' The rad value follows the raised double click: 52.36 / 104.72 = 0.5, and 0.5 x sqrt
            ' 3 = 0.866.
            Raise(f.TxtEMFspd, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.Equal({"0.5", "0.866"}, {f.TxtEMFrad.Text, f.TxtCalcTqCst.Text})
            f.BtnCstCopy.PerformClick()
            Assert.Equal("Calculated torque constant [Nm/Arms]: 0.866", ClipboardLine("Calculated torque"))
            f.BtnCstClear.PerformClick()
            ' After clear the type box is empty while the inductance and mechanical constant boxes
            ' hold 0.
            Assert.Equal({"", "0", "0"}, {f.TxtMotType.Text, f.TxtInd.Text, f.TxtMecCst.Text})
            f.TxtMotType.Text = "typed" : f.TxtInd.Text = "5" : f.TxtRes.Text = "2" : f.TxtInertia.Text = "2" : f.TxtEMFrad.Text = "0.1"
            ' Typed boxes recompute as each changes: 0.1 x sqrt 3 = 0.173 and 5 / 2 = 2.5.
            Assert.Equal({"0.173", "2.5", "23.121"}, {f.TxtCalcTqCst.Text, f.TxtElCst.Text, f.TxtMecCst.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub JerkCopyAndClear()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TabControl1.SelectedIndex = 2
            f.TxtAcc2Jerk.Text = "8" : f.TxtAcc1Jerk.Text = "2" : f.TxtTimeJerk.Text = "0.5"
            ' The result comes from the calculate button: (8 - 2) / 0.5 = 12.
            f.BtnJerkCalc.PerformClick()
            Assert.Equal("12", f.TxtJerkResult.Text)
            f.BtnJerkCopy.PerformClick()
            Assert.Equal("Jerk [m/s3]: 12", ClipboardLine("Jerk ["))
            f.BtnJerkClear.PerformClick()
            Assert.Equal("", f.TxtJerkResult.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NumberConverterKeepsTheFourBoxesInStep()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TabControl1.SelectedIndex = 2
            ' -1 passes the decimal box's check; writing the binary box runs its own handler,
            ' which sets the bit count to 64.
            f.TxtDec.Text = "-1"
            Assert.Equal({"FFFFFFFFFFFFFFFF", "18446744073709551615", New String("1"c, 64), "Number of bit: 64"}, {f.TxtHex.Text, f.TxtDecU.Text, f.TxtBin.Text, f.LblBitNr.Text})
            ' FF is upper-case, so the hex handler keeps it and the other boxes read 255 and 8
            ' bits.
            f.TxtHex.Text = "FF"
            Assert.Equal({"FF", "255", "11111111", "Number of bit: 8"}, {f.TxtHex.Text, f.TxtDec.Text, f.TxtBin.Text, f.LblBitNr.Text})
            f.BtnDecHexCopyAll.PerformClick()
            Assert.Equal("Hexadecimal      : FF", ClipboardLine("Hexadecimal"))
            f.BtnDecHexClear.PerformClick()
            Assert.Equal({"", "", "", ""}, {f.TxtDec.Text, f.TxtDecU.Text, f.TxtHex.Text, f.TxtBin.Text})
            ' Writes between the four boxes in both directions raise no message box.
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AlwaysOnTop()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CheckBox1.Checked = True
            Assert.True(f.TopMost)
            f.CheckBox1.Checked = False
            Assert.False(f.TopMost)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EmptiedBoxesAreAccepted()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TabControl1.SelectedIndex = 2
            ' Each box is filled and then emptied; the empty text must stay empty and raise no
            ' message box.
            For Each box In {f.TxtVac, f.TxtIac, f.TxtFreq, f.TxtInd, f.TxtRes, f.TxtInertia, f.TxtEMFrad, f.TxtEMFspd}
                box.Text = "12"
                box.Text = ""
                Assert.Equal("", box.Text)
            Next
            f.RbtnLoad.Checked = True
            f.TxtMotSpeed.Text = "1500"
            f.TxtMotSpeed.Text = ""
            ' Going back to line mode after the speed is emptied shows 50 in the frequency box
            ' again.
            f.RbtnLine.Checked = True
            Assert.Equal("50", f.TxtFreq.Text)
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ACatalogueWithAWrongHeaderIsReported()
        Using answers As New ModalAnswers()
            ' The catalogue header carries no version, so loading must show a message, leave the
            ' combo empty and keep the word version out of the label.
            WithCatalogueText("XmlMotorList.xml", "<XmlMotorList.xml><Header><Date>2026</Date></Header></XmlMotorList.xml>",
                              Sub()
                                  Dim f = Start()
                                  Assert.NotEmpty(answers.Messages)
                                  Assert.Equal(0, f.CmbMotXML1.Items.Count)
                                  Assert.False(f.LblMotList.Text.Contains("version"))
                                  f.Close()
                              End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Native lookup of a window by its caption, used to find the message window of a separate
    ''' process.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libuser32x11.so")>
    Private Shared Function FindWindow(className As String, caption As String) As IntPtr
    End Function

    <Fact>
    Public Sub WithoutCataloguesTheProgramSaysSo()
        WithoutCatalogues(Sub()
                              ' Runs the program as its own process under mono, polling for the
                              ' message caption 200 times at 100 ms, about 20 seconds.
                              Using program = Process.Start(New ProcessStartInfo("mono", "RaldaRex.exe") With {.UseShellExecute = False})
                                  Dim message = IntPtr.Zero
                                  For i = 1 To 200
                                      message = FindWindow(Nothing, "Motors & drives libraries not installed")
                                      If message <> IntPtr.Zero Then Exit For
                                      Threading.Thread.Sleep(100)
                                  Next
                                  ' The process is killed before the assertion, so it never
                                  ' outlives a failing test.
                                  program.Kill()
                                  Assert.NotEqual(IntPtr.Zero, message)
                              End Using
                          End Sub)
    End Sub

    <Fact>
    Public Sub ResultsUseAPeriodUnderACommaCulture()
        ' Under de-DE the decimal separator is a comma, yet the result box must show a period.
        WithCulture("de-DE", Sub()
                                 Using answers As New ModalAnswers()
                                     Dim f = Start()
                                     f.TabControl1.SelectedIndex = 2
                                     f.CmbMotXML3.SelectedIndex = 1
                                     Assert.Equal("0.693", f.TxtCalcTqCst.Text)
                                     f.Close()
                                 End Using
                             End Sub)
    End Sub

End Class
