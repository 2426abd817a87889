' Drives the calculator window through its controls to check catalogue loading, resistor and
' capacitor sizing, saving and loading, help and closing. Each test opens the form with Start
' inside a ModalAnswers scope, which collects the messages shown during the test in Messages, so
' tests can assert on them. Boxes are typed into directly, and derived boxes are read back without
' a click where the form updates them as inputs change. Helpers such as Raise, WithoutCatalogues,
' WithCatalogueText and WithCulture come from WindowTests.
Imports System.IO
Imports BallastCalculator.My

Public Class Form1Tests
    Inherits WindowTests

    ''' <summary>
    ''' Uses the default instance and pumps pending messages once, so handlers that run on showing,
    ''' such as catalogue loading, finish before the caller asserts.
    ''' </summary>
    Private Shared Function Start() As Form1
        Dim f As Form1 = MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub StartFillsTheCataloguesAndSetsTheDefaults()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Assert.Equal("ZALROVEX Sizing Tools Suite 1.0 - Ballast Calculator 1.0", f.Text)
            Assert.Equal(4, f.CmbMotXML.Items.Count)
            Assert.Equal(4, f.CmbDrvXML.Items.Count)
            Assert.Equal("0", f.TxtJtot.Text)
            Assert.Equal("1", f.TxtEff.Text)
            Assert.True(f.RadioButton1.Checked)
            Assert.True(f.RadioButton3.Checked)
            f.Close()
            Assert.Empty(answers.Messages)
        End Using
        ' A second start from the temp directory must also raise no message, so the catalogues are
        ' not looked up through the current directory; Finally restores that directory for later
        ' tests.
        Dim here = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Try
            Using answers As New ModalAnswers()
                Start().Close()
                Assert.Empty(answers.Messages)
            End Using
        Finally
            Directory.SetCurrentDirectory(here)
        End Try
    End Sub

    <Fact>
    Public Sub ApplyTakesTheMotorAndTheDriveFromTheCatalogues()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.CmbMotXML.SelectedIndex = 2
            f.BtnMotListApply.PerformClick()
            Assert.Equal({"2.9", "1.472", "2.59", "8.49", "DMW 80-12"}, {f.TxtRmot.Text, f.TxtKtMot.Text, f.TxtInomMot.Text, f.TxtImaxMot.Text, f.TxtMotType.Text})
            f.CmbDrvXML.SelectedIndex = 2
            f.BtnDrvListApply.PerformClick()
            Assert.Equal({"780", "8", "24", "47", "400", "470", "830", "DDS 8-400"}, {f.TxtThresholdDrive.Text, f.TxtInomVar.Text, f.TxtImaxVar.Text, f.TxtRmin.Text, f.TxtAC.Text, f.TxtCapaDrive.Text, f.TxtUover.Text, f.TxtDrvType.Text})
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Sets one consistent set of motor, drive and cycle inputs that the sizing tests below start
    ''' from and then vary.
    ''' </summary>
    Private Shared Sub Fill(f As Form1)
        f.TxtRmot.Text = "1" : f.TxtKtMot.Text = "1.5" : f.TxtInomMot.Text = "20" : f.TxtImaxMot.Text = "60" : f.TxtEff.Text = "0.9"
        f.TxtInomVar.Text = "30" : f.TxtImaxVar.Text = "90" : f.TxtThresholdDrive.Text = "750" : f.TxtRmin.Text = "10"
        f.TxtAC.Text = "400" : f.TxtCapaDrive.Text = "470" : f.TxtUover.Text = "800"
        f.TxtN1.Text = "3000" : f.TxtN2.Text = "0" : f.TxtJtot.Text = "0.1" : f.TxtMload.Text = "10" : f.TxtTdec.Text = "1" : f.TxtTcycle.Text = "10"
    End Sub

    <Fact>
    Public Sub SizingGivesTheResistorAndItsPowers()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Fill(f)
            ' The load power already reads 6.571 before any click, so it follows the typed inputs.
            Assert.Equal("6.571", f.TxtLoadPower.Text)
            f.CmdCalcR.PerformClick()
            Assert.Equal({"5.914", "4.984", "56", "0.997", "9.968"}, {f.TxtMotPower.Text, f.TxtElecPower.Text, f.TxtResVal.Text, f.TxtResAvPower.Text, f.TxtResMaxPower.Text})
            Assert.Equal("24.85", f.TxtAverageI.Text)
            ' The average current of 24.85 is above the nominal 20, so exactly one warning is
            ' expected while the results are still filled in.
            Assert.Contains("exceeds the nominal motor current", Assert.Single(answers.Messages))
            ' A zero deceleration time empties the load power, and the next calculation clears the
            ' resistor boxes; Assert.Single confirms it adds no further message.
            f.TxtTdec.Text = "0"
            Assert.Equal("", f.TxtLoadPower.Text)
            f.CmdCalcR.PerformClick()
            Assert.Equal({"", ""}, {f.TxtResVal.Text, f.TxtResMaxPower.Text})
            Assert.Single(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MotorAsBrakeAndBrakingLoadChangeThePower()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Fill(f)
            f.RadioButton4.Checked = True
            Assert.Equal("3.429", f.TxtLoadPower.Text)
            ' Selecting the motor-as-brake option must raise one notice and hide the inertia box,
            ' and the load power drops from 3.429 to 3.142.
            f.RadioButton2.Checked = True
            Assert.Contains("motor acts as a brake", Assert.Single(answers.Messages))
            Assert.False(f.TxtJtot.Visible)
            Assert.Equal("3.142", f.TxtLoadPower.Text)
            f.CmdCalcR.PerformClick()
            Assert.Equal({"6", "2.773", "101", "0.555", "5.547"}, {f.TxtAverageI.Text, f.TxtElecPower.Text, f.TxtResVal.Text, f.TxtResAvPower.Text, f.TxtResMaxPower.Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SizingReportsWhatTheMotorAndDriveCannotTake()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Fill(f)
            ' With the earlier average current of 24.85, a maximal motor current of 20 is
            ' exceeded, and in that case no resistor value is given.
            f.TxtInomMot.Text = "10" : f.TxtImaxMot.Text = "20"
            f.CmdCalcR.PerformClick()
            Assert.Contains("exceeds the maximal motor current!", answers.Messages.Last())
            Assert.Equal("", f.TxtResVal.Text)
            ' The motor limit is restored so that only the drive's maximal current of 22 is below
            ' 24.85.
            f.TxtImaxMot.Text = "60" : f.TxtInomVar.Text = "20" : f.TxtImaxVar.Text = "22"
            f.CmdCalcR.PerformClick()
            Assert.Contains("exceeds the maximal drive current!", answers.Messages.Last())
            ' A minimal resistor of 100 is above the computed 56. The message is raised, but 56 is
            ' still shown.
            f.TxtImaxVar.Text = "90" : f.TxtRmin.Text = "100"
            f.CmdCalcR.PerformClick()
            Assert.Contains("lower than the minimal drive braking resistor", answers.Messages.Last())
            Assert.Equal("56", f.TxtResVal.Text)
            ' Selecting the other load option and raising the mass to 40 leads to the message that
            ' no resistor is needed.
            f.RadioButton4.Checked = True
            f.TxtMload.Text = "40"
            f.CmdCalcR.PerformClick()
            Assert.Equal("The resistor is not necessary", answers.Messages.Last())
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CapaBoxGivesEnergyAndCapacitance()
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.TxtKtMot.Text = "1.5" : f.TxtThresholdDrive.Text = "750" : f.TxtCapaDrive.Text = "470"
            f.TxtAverageI.Text = "10" : f.TxtAverageS.Text = "1500" : f.TxtRegPhase.Text = "2"
            ' The expected values are consistent with 1.5 × 10 = 15 of torque, 15 at 1500 rpm
            ' giving 2.356 kW, and 2.356 kW over 2 s giving 4712.
            Assert.Equal({"15", "2.356", "4712"}, {f.TxtAverageT.Text, f.TxtAverageP.Text, f.TxtCalcEnergy.Text})
            f.CmdCalcC.PerformClick()
            Assert.Equal({"16754", "17224"}, {f.TxtCapaBoxVal.Text, f.TxtCapaTot.Text})
            ' Double-clicking the label copies the total capacitance of 17224 into the drive
            ' capacitance box.
            Raise(f.Label52, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("17224", f.TxtCapaDrive.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveLoadImportClearAndOnTop()
        ' The save path is a unique name that does not yet exist, while GetTempFileName creates
        ' the import file.
        Dim saved = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        Dim imported = Path.GetTempFileName()
        File.WriteAllLines(imported, {"Axis 2", "0.1", "3000", "1", "10", "10", "1", "1.5", "20", "60", "400", "30", "90", "10", "470", "750", "800"})
        ' Both the save and load dialogs receive the same path, so the load reads back what was
        ' just saved, and the last path feeds the import.
        Using answers As New ModalAnswers(saved, saved, imported)
            Dim f = Start()
            Fill(f)
            f.TextFile.Text = "Axis 1"
            f.MnuSave.PerformClick()
            Assert.Equal("File created", answers.Messages.Last())
            Assert.Equal("0.1", Xml.Linq.XDocument.Load(saved).Root.Element("DataSet").Element("TextJtot").Value)
            ' Clear empties the name and returns the numeric boxes to "0". The load that follows
            ' must bring back the values and recompute the resistor to 56.
            f.MnuClear.PerformClick()
            Assert.Equal({"", "0", "0"}, {f.TextFile.Text, f.TxtJtot.Text, f.TxtKtMot.Text})
            f.MnuLoad.PerformClick()
            Assert.Equal({"Axis 1", "0.1", "1.5", "56"}, {f.TextFile.Text, f.TxtJtot.Text, f.TxtKtMot.Text, f.TxtResVal.Text})
            ' The import reads the plain line file written above, starting with its name line, and
            ' gives a different resistor, 52.
            f.MnuDataInfMotCalc.PerformClick()
            Assert.Equal({"Axis 2", "3000", "800", "52"}, {f.TextFile.Text, f.TxtN1.Text, f.TxtUover.Text, f.TxtResVal.Text})
            f.MnuOnTop.PerformClick()
            ' And on two Booleans evaluates both, so the test needs both the window and the menu
            ' item to be on top.
            Assert.True(f.TopMost And f.MnuOnTop.Checked)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensThePageBesideTheProgram()
        Dim log = Path.GetTempFileName()
        ' The help opener is expected to log each page it opens to the file named by XDG_OPEN_LOG,
        ' one path per line.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Using answers As New ModalAnswers()
            Dim f = Start()
            f.MnuHelp.PerformClick()
            Dim page = Assert.Single(File.ReadAllLines(log))
            Assert.EndsWith("/DriveBallastHelp.htm", page)
            Assert.True(File.Exists(page))
            Assert.Empty(answers.Messages)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingBringsTheLauncherBack()
        ' The launcher is a plain form titled with the text of AppRelease.txt.
        Using answers As New ModalAnswers(), launcher As New Form With {.Text = File.ReadAllText("AppRelease.txt")}
            Dim activated = False
            AddHandler launcher.Activated, Sub() activated = True
            launcher.Show()
            Dim f = Start()
            f.Activate()
            Application.DoEvents()
            ' The flag is reset after the test's own activations, so only an activation caused by
            ' closing the form counts.
            activated = False
            f.Close()
            ' The loop pumps messages for about half a second so that a queued reactivation of the
            ' launcher can arrive.
            For i = 1 To 50
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Next
            Assert.True(activated)
            Assert.True(f.IsDisposed)
            Assert.Empty(answers.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxesAndKtZeroAreAccepted()
        Using answers As New ModalAnswers()
            Dim f = Start()
            Fill(f)
            ' Emptied boxes must stay empty rather than being refilled with a default.
            f.TxtRmot.Text = ""
            f.TxtKtMot.Text = ""
            Assert.Equal({"", ""}, {f.TxtRmot.Text, f.TxtKtMot.Text})
            ' A zero torque constant must end in the overflow message instead of an unhandled
            ' exception.
            f.TxtKtMot.Text = "0"
            f.CmdCalcR.PerformClick()
            Assert.Equal("Calculation overflow", answers.Messages.Last())
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutUsableCataloguesTheWindowStillOpens()
        Using answers As New ModalAnswers()
            WithoutCatalogues(Sub()
                                  Dim f = Start()
                                  ' With no catalogues, exactly one message is shown, the combo
                                  ' stays empty and the defaults are still set.
                                  Assert.StartsWith("XML motors & drives list not found", Assert.Single(answers.Messages))
                                  Assert.Equal(0, f.CmbMotXML.Items.Count)
                                  Assert.Equal("0", f.TxtJtot.Text)
                                  f.Close()
                              End Sub)
        End Using
        Using answers As New ModalAnswers()
            ' An empty motor catalogue gives the single message "Empty file!" and still leaves the
            ' defaults in place.
            WithCatalogueText("XmlMotorList.xml", "", Sub()
                                                          Dim f = Start()
                                                          Assert.Equal("Empty file!", Assert.Single(answers.Messages))
                                                          Assert.Equal("0", f.TxtJtot.Text)
                                                          f.Close()
                                                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LoadingAFileThatIsNotACalculationIsReported()
        Dim notXml = Path.GetTempFileName()
        File.WriteAllText(notXml, "not a calculation")
        Using answers As New ModalAnswers(notXml)
            Dim f = Start()
            Fill(f)
            f.MnuLoad.PerformClick()
            ' The failed load shows one message, and TxtJtot then reads "0" rather than Fill's
            ' 0.1.
            Assert.Single(answers.Messages)
            Assert.Equal("0", f.TxtJtot.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResultsUseAPeriodUnderACommaCulture()
        ' Under a culture that uses a decimal comma, the result must still be written with a
        ' period.
        WithCulture("de-DE", Sub()
                                 Using answers As New ModalAnswers()
                                     Dim f = Start()
                                     Fill(f)
                                     Assert.Equal("6.571", f.TxtLoadPower.Text)
                                     f.Close()
                                 End Using
                             End Sub)
    End Sub

End Class
