''' <summary>
''' Ball-screw resonance window. Total inertia in rotation and load inertia (kg·m²), screw lead,
''' diameter and length (m) go to FrmMain's Freq values, the inertias also as the text that the
''' project file saves. Command2, shown once all five are there, runs
''' FrmMain.MathBallScrewResonance, which writes the compression and torsion frequencies and their
''' estimates back here.
''' </summary>
Friend Class FrmFrequence

    ''' <summary>
    ''' Window class style that removes the close button from the title bar, as in FrmCylinder:
    ''' FrmMain keeps this window for the program's life and disposes it itself.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ' Disable the close button of the window:
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim baseCreateParams As CreateParams = MyBase.CreateParams
            baseCreateParams.ClassStyle = (baseCreateParams.ClassStyle Or CP_NOCLOSE_BUTTON)
            Return baseCreateParams
        End Get
    End Property

    Private Sub TextJ1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJ1.TextChanged
        FrmMain.TextFilter(TextJ1)
        FrmMain.FreqTotInertia = Val(TextJ1.Text)
        FrmMain.FreqTotInertiaStr = TextJ1.Text
        ShowCalculation()
    End Sub

    Private Sub TextJ2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJ2.TextChanged
        FrmMain.TextFilter(TextJ2)
        FrmMain.FreqReflInertia = Val(TextJ2.Text)
        FrmMain.FreqReflInertiaStr = TextJ2.Text
        ShowCalculation()
    End Sub

    Private Sub TextHvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextHvis.TextChanged
        FrmMain.TextFilter(TextHvis)
        FrmMain.FreqHscrew = Val(TextHvis.Text)
        ShowCalculation()
    End Sub

    Private Sub TextDvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDvis.TextChanged
        FrmMain.TextFilter(TextDvis)
        FrmMain.FreqDscrew = Val(TextDvis.Text)
        ShowCalculation()
    End Sub

    Private Sub TextLvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextLvis.TextChanged
        FrmMain.TextFilter(TextLvis)
        FrmMain.FreqLscrew = Val(TextLvis.Text)
        ShowCalculation()
    End Sub

    ''' <summary>
    ''' Shows Calculation only when all five inputs are non-empty and not "0", the rule that
    ''' FrmScrew and FrmCylinder apply when they fill this window.
    ''' </summary>
    Private Sub ShowCalculation()
        Dim ready As Boolean = True
        For Each box As TextBox In {TextJ1, TextJ2, TextHvis, TextDvis, TextLvis}
            If box.Text = "" Or box.Text = "0" Then ready = False
        Next
        Command2.Visible = ready
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        FrmMain.MathBallScrewResonance()
    End Sub

End Class
