Option Strict Off
Option Explicit On
''' <summary>
''' Fills a read-only notes box from a text file when loaded, and opens a mail message or a web page
''' when the link or logo is clicked. A timer widens a thin bar by 4 pixels per tick and hides the
''' form once the bar is wider than 400 pixels. Hovering over the notes stops the timer, and leaving
''' them restarts it.
''' </summary>
Friend Class FormAbout
	Inherits System.Windows.Forms.Form

    Private Sub FormAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.TopMost = True
        Me.Text = "About ZALROVEX Sizing Tools Suite 1.0"

        Try
            ' The file is read from the program's own folder. If the read fails, the notes box
            ' stays empty and the window still opens.
            TxtInfo.Text = System.IO.File.ReadAllText(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Versions.txt"))
            Me.TopMost = True
        Catch ex As Exception
            Err.Clear()
        End Try

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The mailto URI goes to the system's default mail handler, with its subject already
        ' percent-encoded.
        System.Diagnostics.Process.Start("mailto:contact@sizingtools.example?Subject=ZALROVEX%20Sizing%20Tools%20Suite%201.0")
    End Sub
    Private Sub FrmAbout_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Dispose()

    End Sub
    Friend Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        LblProgBar.Width += 4

        ' The timer stops and the form is hidden rather than closed, so the instance remains.
        If LblProgBar.Width > 400 Then
            Timer1.Enabled = False
            Hide()
        End If
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        System.Diagnostics.Process.Start("https://zalrovex.ch/")
    End Sub
    Private Sub TxtInfo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtInfo.MouseHover
        Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Leaving the notes resumes the bar from its current width.
    ''' </summary>
    Private Sub TxtInfo_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles TxtInfo.MouseLeave
        Timer1.Enabled = True
    End Sub

End Class
