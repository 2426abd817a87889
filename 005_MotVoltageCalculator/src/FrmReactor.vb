''' <summary>
''' Tool window whose slider scrolls hand recalculation to FrmMain.AddReactor; its close button is
''' removed and TopMost follows the main menu's on-top item.
''' </summary>
Public Class FrmReactor


    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the window-class style that disables the title-bar close button.
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp

        End Get
    End Property

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Private Sub ScrImpRatio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrImpRatio.Scroll

        ' Runs on every scroll event, so results update while dragging.
        FrmMain.AddReactor()

    End Sub

    ''' <summary>
    ''' Applies the menu state only when called.
    ''' </summary>
    Friend Sub OnTop()

        REM On Top checked
        If FrmMain.MnuOnTop.Checked = True Then Me.TopMost = True Else Me.TopMost = False

    End Sub


End Class
