' Opens the about window through its default instance and checks its notes text, the progress bar
' that hides the window and the hover handling of its timer. Tick and mouse handlers are called
' directly or through Raise, so no real timer or pointer is needed.
Imports System.IO
Imports PeldeLix.My

Public Class FormAboutTests
    Inherits WindowTests

    Private Shared Function OpenAbout() As FormAbout
        Dim f As FormAbout = MyProject.Forms.FormAbout
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub NotesShowTheVersionsFile()
        Dim f = OpenAbout()
        Assert.Equal(File.ReadAllText("Versions.txt"), f.TxtInfo.Text)
        Assert.Contains("Suite 1.0", f.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub NotesComeFromTheProgramFolderOrStayEmpty()
        Dim here = Directory.GetCurrentDirectory()
        ' With the current directory moved to the temp folder the notes must still come from the
        ' program folder; Finally restores the directory.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Try
            Dim f = OpenAbout()
            Assert.Equal(File.ReadAllText(Path.Combine(here, "Versions.txt")), f.TxtInfo.Text)
            f.Close()
        Finally
            Directory.SetCurrentDirectory(here)
        End Try
        ' Without the file the window still opens with empty notes; Finally moves the file back
        ' even if an assertion fails.
        File.Move("Versions.txt", "Versions.txt.away")
        Try
            Dim f = OpenAbout()
            Assert.True(f.Visible)
            Assert.Equal("", f.TxtInfo.Text)
            f.Close()
        Finally
            File.Move("Versions.txt.away", "Versions.txt")
        End Try
    End Sub

    <Fact>
    Public Sub TimerWidensTheBarAndHidesTheWindowPast400()
        Dim f = OpenAbout()
        ' Each tick widens the bar by 4: 390 to 394, then 398, still shown, then 402, past 400,
        ' which hides the window.
        f.LblProgBar.Width = 390
        f.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.Equal(394, f.LblProgBar.Width)
        Assert.True(f.Visible)
        f.Timer1_Tick(Nothing, EventArgs.Empty)
        f.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.Equal(402, f.LblProgBar.Width)
        Assert.False(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverStopsTheTimerAndLeavingRestartsIt()
        Dim f = OpenAbout()
        f.Timer1.Enabled = True
        Raise(f.TxtInfo, "OnMouseHover", EventArgs.Empty)
        Assert.False(f.Timer1.Enabled)
        Raise(f.TxtInfo, "OnMouseLeave", EventArgs.Empty)
        Assert.True(f.Timer1.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ContactLinkAndLogoReachTheDesktopOpener()
        Dim log = Path.GetTempFileName()
        ' The log gets one line per opened target, in call order: the link first, then the logo.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Dim f = OpenAbout()
        Raise(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
        Raise(f.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.Equal({"mailto:contact@sizingtools.example?Subject=ZALROVEX%20Sizing%20Tools%20Suite%201.0", "https://zalrovex.ch/"}, File.ReadAllLines(log))
        f.Close()
    End Sub

End Class
