' Drives the motor voltage calculator's main window through the user's actions and checks the
' texts it shows. Each test opens the window from the project's default form instance, usually
' with a catalogue motor applied, then sets boxes, radio buttons and menu items and reads the
' labels back. ModalAnswers closes every message box and records its text for the asserts. It also
' fills the file dialogs from its queued names, taken in the order the dialogs appear. Each test
' closes the window itself, and WindowTests disposes whatever is left open.
Imports System.IO
Imports MotVoltageCalculator.My

Public Class FrmMainTests
    Inherits WindowTests

    ''' <summary>
    ''' The My.Forms default instance is used, so the data sheet, reactor and EMF windows the tests
    ''' read later are the same instances the main form works with. DoEvents lets queued window
    ''' messages run before the caller reads the controls.
    ''' </summary>
    Private Shared Function Start() As FrmMain
        Dim f As FrmMain = MyProject.Forms.FrmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Picks the catalogue's first motor and applies it, with 1 Nm at 3000 rpm.</summary>
    Private Shared Function StartWithMotor() As FrmMain
        Dim f = Start()
        ' The list returns to index 0 after applying (see ApplyMotorFillsTheMotorData), so the
        ' first motor sits at index 1.
        f.CmbMotXML.SelectedIndex = 1
        f.BtnAppMot.PerformClick()
        f.TxtTorque.Text = "1"
        f.TxtSpeed.Text = "3000"
        Return f
    End Function

    <Fact>
    Public Sub StartFillsTheMotorListAndResetsTheFields()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Assert.EndsWith(" 1.0", f.Text)
            Assert.Equal(4, f.CmbMotXML.Items.Count)
            Assert.Equal({"1", "0", "0"}, {f.TxtPole.Text, f.TxtKe.Text, f.TxtRes.Text})
            Assert.True(f.RdbContRun.Checked)
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PickingAMotorShowsItsDataSheet()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmbMotXML.SelectedIndex = 1
            Dim sheet = MyProject.Forms.FrmData
            Assert.True(sheet.Visible)
            ' Blank lines are skipped in the count, but the indices 6 and 16 below still count
            ' them.
            Assert.Equal(17, sheet.RtfMotorData.Lines.Count(Function(l) l <> ""))
            Assert.Equal("EMF constant [V/rad/s]: 0.4", sheet.RtfMotorData.Lines(6))
            Assert.Equal("Ph/ph inductance  [mH]: 18", sheet.RtfMotorData.Lines(16))
            sheet.BtnHide.PerformClick()
            Assert.False(sheet.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ApplyMotorFillsTheMotorData()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            Assert.Equal({"Demo Motor Works - DMW 60-04", "4", "1.35", "4.0", "1.95", "5.77", "6.2", "18", "0.4"},
                         {f.TxtMotType.Text, f.TxtPole.Text, f.TxtMstall.Text, f.TxtMmax.Text, f.TxtIstall.Text, f.TxtImax.Text, f.TxtRes.Text, f.TxtInd.Text, f.TxtKe.Text})
            ' Kt follows from Ke as 0.4 V/rad/s × √3 ≈ 0.693.
            Assert.Equal("0.693 Nm/Arms", f.LblKt.Text)
            Assert.Equal(0, f.CmbMotXML.SelectedIndex)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TypedDataRecalculateAtOnce()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            Assert.Equal("138 Vrms", f.LblVphPh.Text)
            f.TxtKeV.Text = "52.36"
            ' 0.5 V/rad/s at 1000 rpm (104.72 rad/s) gives 52.36 V, and 0.5 × √3 gives 0.866, so
            ' one typed box updates the other two.
            Assert.Equal({"0.5", "= 52.4 Vrms/1000 rpm", "0.866 Nm/Arms"}, {f.TxtKe.Text, f.LblKeV.Text, f.LblKt.Text})
            Assert.NotEqual("138 Vrms", f.LblVphPh.Text)
            f.TxtTorque.Text = "3"
            ' 3 Nm / 0.866 Nm/Arms = 3.46 Arms.
            Assert.Equal("3.46 Arms", f.LblI.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SegmentsGiveCurrentsPowersAndVoltages()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            Assert.Equal({"1.44 Arms", "74%", "0.314 kW", "0.345 kVA", "0.972", "0.91", "138 Vrms", "206 VDC", "154 VAC", "168 VAC"},
                         {f.LblI.Text, f.LblCurrFact.Text, f.LblPmecMot.Text, f.LblPelMot.Text, f.LblCosPhiMot.Text, f.LblEffMot.Text, f.LblVphPh.Text, f.LblVdc.Text, f.LblVac.Text, f.LblVacSingle.Text})
            f.RdbAccTrap.Checked = True
            Assert.Equal({"25%", "148 VAC"}, {f.LblCurrFact.Text, f.LblVac.Text})
            f.RdbAccCub.Checked = True
            ' The cubic profile multiplies the torque by 1.5: 1.44 × 1.5 = 2.17 Arms and 0.314 ×
            ' 1.5 = 0.471 kW.
            Assert.Equal({"2.17 Arms", "1.5", "0.314 / 0.471 kW", "148 Vrms", "219 VDC"}, {f.LblImax.Text, f.LblValAccTorque.Text, f.LblPmecMot.Text, f.LblVphPh.Text, f.LblVdc.Text})
            f.RdbContRun.Checked = True
            f.TxtTorque.Text = "3"
            ' 3 Nm draws 4.33 Arms, 222% of the stall current, which starts the warning timer.
            Assert.Equal("222%", f.LblCurrFact.Text)
            Assert.True(f.TimerWarning.Enabled)
            Dim blinked = False
            ' Pumps messages for about a second so the timer can tick, and passes if the warning
            ' label is visible on any pass.
            For i = 1 To 100
                Application.DoEvents()
                blinked = blinked Or f.LblWarning.Visible
                Threading.Thread.Sleep(10)
            Next
            Assert.True(blinked)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub OutputReactorRaisesTheVoltages()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            f.ChkAddReactor.Checked = True
            Dim reactor = MyProject.Forms.FrmReactor
            Assert.True(reactor.Visible)
            reactor.ScrImpRatio.Value = 40
            ' Setting Value does not raise Scroll, so OnScroll is invoked the way a thumb drag
            ' would invoke it.
            Raise(reactor.ScrImpRatio, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 40))
            Assert.Equal({"4%", "1.77", "21.53"}, {reactor.Label13.Text, reactor.TxtInduct.Text, reactor.TxtTotInduct.Text})
            Assert.Equal({"144 Vrms", "214 VDC"}, {f.LblVphPh.Text, f.LblVdc.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ChangeEmfShowsTheRewoundMotor()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            Assert.True(f.BtnNewEMF.Visible)
            f.BtnNewEMF.PerformClick()
            Dim emf = MyProject.Forms.FrmEMF
            Assert.True(emf.Visible)
            ' 41.89 is 0.4 V/rad/s × 104.72 rad/s, the EMF per 1000 rpm.
            Assert.Equal({"Demo Motor Works - DMW 60-04", "41.89", "0.693", "6.2", "18", "1.95", "5.77"},
                         {emf.LblMotor.Text, emf.TxtActEMF.Text, emf.TxtActKt.Text, emf.TxtActR.Text, emf.TxtActL.Text, emf.TxtActIstall.Text, emf.TxtActImax.Text})
            emf.TxtNewEMF.Text = "52.36"
            ' The ratio 52.36 / 41.89 ≈ 1.25 scales Kt up (0.866), scales R and L by its square
            ' (6.2 → 9.687, 18 → 28.122) and divides the currents (1.95 → 1.56, 5.77 → 4.616).
            Assert.Equal({"0.866", "9.687", "28.122", "1.56", "4.616"}, {emf.TxtNewKt.Text, emf.TxtNewR.Text, emf.TxtNewL.Text, emf.TxtNewIstall.Text, emf.TxtNewImax.Text})
            emf.BtnHide.PerformClick()
            Assert.False(emf.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveLoadImportClearCopyOnTopAndHelp()
        ' A fresh name that does not exist yet; it is queued twice, once for the save dialog and
        ' once for the load dialog, followed by the import file.
        Dim saved = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        Dim imported = Path.GetTempFileName()
        ' One value per line, read in this order by the import menu; the expected results below
        ' come from these values.
        File.WriteAllLines(imported, {"Axis 2", "4", "6.2", "18", "0.4", "1.95", "5.77", "1", "3000", "1.35", "4", "False", "True", "False"})
        Dim log = Path.GetTempFileName()
        ' Help opening is recorded into this log, which the final assert reads back.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using answers As New ModalAnswers(saved, saved, imported)
            Dim f = StartWithMotor()
            f.TxtProject.Text = "Axis 1"
            f.SaveFile.PerformClick()
            Assert.Equal("File created", answers.Messages.Last())
            f.ClearData.PerformClick()
            ' Clearing empties the project name, zeroes the data and recalculates the voltages.
            Assert.Equal({"", "0", "0 VDC"}, {f.TxtProject.Text, f.TxtRes.Text, f.LblVdc.Text})
            f.MnuLoadXML.PerformClick()
            ' Loading the saved file restores both the typed data and the computed results.
            Assert.Equal({"Axis 1", "6.2", "0.4", "206 VDC"}, {f.TxtProject.Text, f.TxtRes.Text, f.TxtKe.Text, f.LblVdc.Text})
            f.MnuDataInfMotCalc.PerformClick()
            Assert.Equal({"Axis 2", "2.17 Arms", "219 VDC"}, {f.TxtProject.Text, f.LblImax.Text, f.LblVdc.Text})
            Assert.True(f.RdbAccCub.Checked)
            f.MnuCopy.PerformClick()
            Assert.Equal("All the data are copied to the clipboard", answers.Messages.Last())
            Assert.Contains("Acceleration profile: S cubic", Clipboard.GetText())
            f.MnuOnTop.PerformClick()
            Assert.True(f.TopMost And f.MnuOnTop.Checked)
            f.Help_Calculation.PerformClick()
            f.Help_EMF.PerformClick()
            f.Help_Reactor.PerformClick()
            ' The first 18 characters of each logged file name are cut off, leaving only the
            ' topic, in click order.
            Assert.Equal({"MotorVoltage", "ChangeEMF", "Reactor"}, File.ReadAllLines(log).Select(Function(l) Path.GetFileNameWithoutExtension(l).Substring(18)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ChangeEmfAfterAnImportAsksToSaveFirst()
        Dim imported = Path.GetTempFileName()
        File.WriteAllLines(imported, {"Axis 2", "4", "6.2", "18", "0.4", "1.95", "5.77", "1", "3000", "1.35", "4", "True", "False", "False"})
        Using answers As New ModalAnswers(imported)
            Dim f = Start()
            f.MnuDataInfMotCalc.PerformClick()
            f.BtnNewEMF.PerformClick()
            ' After an import the EMF window stays hidden; the question is answered with its first
            ' button.
            Assert.StartsWith("Save before this project", answers.Messages.Last())
            Assert.False(MyProject.Forms.FrmEMF.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EmptiedBoxesAndALoneDotAreAccepted()
        Using answers As New ModalAnswers()
            Dim f = StartWithMotor()
            For Each box In {f.TxtRes, f.TxtInd, f.TxtKe, f.TxtKeV, f.TxtIstall, f.TxtImax, f.TxtMstall, f.TxtMmax, f.TxtTorque, f.TxtSpeed}
                ' A lone dot and an emptied box are both accepted as typing states, with no
                ' message and no rewrite.
                box.Text = "."
                box.Text = ""
                Assert.Equal("", box.Text)
            Next
            ' The pole box is the exception: a dot becomes "0" and an empty box falls back to "1".
            f.TxtPole.Text = "."
            Assert.Equal("0", f.TxtPole.Text)
            f.TxtPole.Text = ""
            Assert.Equal("1", f.TxtPole.Text)
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTheCatalogueTheWindowStillOpens()
        Using answers As New ModalAnswers()
            WithoutCatalogues(Sub()
                                  Dim f = Start()
                                  ' Exactly one message, the missing-catalogue notice, is
                                  ' expected, and the window opens with an empty motor list.
                                  Assert.StartsWith("XML motors & drives list not found", Assert.Single(answers.Messages))
                                  Assert.Equal(0, f.CmbMotXML.Items.Count)
                                  f.Close()
                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LoadingAFileThatIsNotAProjectIsReported()
        Dim notXml = Path.GetTempFileName()
        File.WriteAllText(notXml, "not a project")
        Using answers As New ModalAnswers(notXml)
            Dim f = StartWithMotor()
            f.MnuLoadXML.PerformClick()
            Assert.Single(answers.Messages)
            ' A failed load leaves the data already in the window untouched.
            Assert.Equal("6.2", f.TxtRes.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResultsUseAPeriodUnderACommaCulture()
        ' German formatting uses a decimal comma, yet the results still use a period.
        WithCulture("de-DE", Sub()
                                 Using answers As New ModalAnswers()
                                     Dim f = StartWithMotor()
                                     Assert.Equal("0.693 Nm/Arms", f.LblKt.Text)
                                     f.Close()
                                 End Using
                             End Sub)
    End Sub

End Class
