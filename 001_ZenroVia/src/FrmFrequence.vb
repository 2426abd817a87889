''' <summary>
''' Ball-screw resonance window. Total inertia in rotation and load inertia (kg·m²), screw lead,
''' diameter and length (m) go to FrmMain's Freq values, the inertias also as the text that the
''' project file saves. Command2, which its callers show once all five are there, runs
''' FrmMain.MathBallScrewResonance, which writes the compression and torsion frequencies and their
''' estimates back here.
''' </summary>
Friend Class FrmFrequence

    Private Sub TextJ1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJ1.TextChanged
        FrmMain.TextFilter(TextJ1)
        FrmMain.FreqTotInertia = Val(TextJ1.Text)
        FrmMain.FreqTotInertiaStr = TextJ1.Text
    End Sub

    Private Sub TextJ2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJ2.TextChanged
        FrmMain.TextFilter(TextJ2)
        FrmMain.FreqReflInertia = Val(TextJ2.Text)
        FrmMain.FreqReflInertiaStr = TextJ2.Text
    End Sub

    Private Sub TextHvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextHvis.TextChanged
        FrmMain.TextFilter(TextHvis)
        FrmMain.FreqHscrew = Val(TextHvis.Text)
    End Sub

    Private Sub TextDvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDvis.TextChanged
        FrmMain.TextFilter(TextDvis)
        FrmMain.FreqDscrew = Val(TextDvis.Text)
    End Sub

    Private Sub TextLvis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextLvis.TextChanged
        FrmMain.TextFilter(TextLvis)
        FrmMain.FreqLscrew = Val(TextLvis.Text)
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        FrmMain.MathBallScrewResonance()
    End Sub

End Class
