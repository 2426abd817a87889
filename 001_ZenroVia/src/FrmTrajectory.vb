''' <summary>
''' Trajectory window. The kind of motion is chosen from the menu: linear ball-screw, linear pulley,
''' or rotative, continuous or on an angular sector. Acceleration, speed, deceleration,
''' displacement, lead or pulley radius and gear ratio go to FrmMain's Traj values, and Calculation
''' runs FrmMain.MathTrajectory, which fills the results. Validate hands the motor-side results to
''' the main window's cycle inputs. FrmMain.InitTrajectory puts the window back to its start.
''' </summary>
Friend Class FrmTrajectory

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

    Private Sub MnuLinScrew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuLinScrew.Click
        LinScrew()
    End Sub

    Private Sub MnuLinPulley_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuLinPulley.Click
        LinPulley()
    End Sub

    Private Sub MnuRotative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuRotative.Click
        Rotative()
    End Sub

    ''' <summary>
    ''' Linear ball-screw, TypeMotion "1": MathTrajectory runs MathLinearScrewDrive when both flags
    ''' are False.
    ''' </summary>
    Friend Sub LinScrew()
        FrmMain.TypeMotion = "1"
        FrmMain.TrajTypeMotion = False
        FrmMain.TrajLinMotion = False
        ShowInputs(FrmMain.TrajUnitLin)
        Label8.Visible = True
        NumHvis.Visible = True
        Label13.Visible = True
    End Sub

    ''' <summary>
    ''' Linear pulley, TypeMotion "2": MathLinearPulleyDrive.
    ''' </summary>
    Friend Sub LinPulley()
        FrmMain.TypeMotion = "2"
        FrmMain.TrajTypeMotion = False
        FrmMain.TrajLinMotion = True
        ShowInputs(FrmMain.TrajUnitLin)
        Label9.Visible = True
        NumDpull.Visible = True
        Label17.Text = "mm"
    End Sub

    ''' <summary>
    ''' Rotative, TypeMotion "3" continuous or "4" angular sector: MathRotativeDrive. Continuous
    ''' rotation is chosen unless the sector already is.
    ''' </summary>
    Friend Sub Rotative()
        FrmMain.TrajTypeMotion = True
        FrmMain.TrajLinMotion = True
        ShowInputs(FrmMain.TrajUnitRot)
        OptContinue.Visible = True
        OptSector.Visible = True
        If Not OptSector.Checked Then OptContinue.Checked = True
        RotativeKind()
    End Sub

    Private Sub Opt_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles OptContinue.CheckedChanged, OptSector.CheckedChanged
        If OptContinue.Visible Then RotativeKind()
    End Sub

    ''' <summary>
    ''' A continuous rotation has no displacement to reach, so its input and the constant-speed
    ''' results give way to a note.
    ''' </summary>
    Private Sub RotativeKind()
        FrmMain.TrajSector = OptSector.Checked
        FrmMain.TypeMotion = If(OptSector.Checked, "4", "3")
        For Each Item As Control In New Control() {Label7, NumCourse, Label12, Label20, TextTrajSpeed, Label21, Label27, TextTrajCalc, Label28, TextTimeSpeed}
            Item.Visible = OptSector.Checked
        Next
        Label26.Visible = Not OptSector.Checked
        Label26.BringToFront()
    End Sub

    ''' <summary>
    ''' Shows the inputs that every kind of motion uses, with its unit ("mm" or "deg"), below the
    ''' menu, which stays locked until the main window clears all.
    ''' </summary>
    Private Sub ShowInputs(ByVal Unit As String)
        FrmMain.TrajUnit = Unit
        Label4.Text = Unit & "/s2"
        Label5.Text = Unit & "/s"
        Label6.Text = Unit & "/s2"
        Label12.Text = Unit
        Label25.Text = Unit
        Label36.Text = Unit
        Label21.Text = Unit
        Label28.Text = Unit
        Label32.Text = Unit & "/turn"
        For Each Item As Control In New Control() {Label1, NumAcc, Label2, NumSpeed, Label3, NumDec, Label7, NumCourse, Label12, Label10, NumRatio, Label11}
            Item.Visible = True
        Next
        Frame1.Visible = True
        MnuMotion.Enabled = False
        Frame2.Top = Frame1.Bottom + 6
        Height = 222 + Frame1.Height + 6
    End Sub

    Private Sub NumAcc_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumAcc.TextChanged
        FrmMain.TextFilter(NumAcc)
        FrmMain.TrajAcc = Val(NumAcc.Text)
    End Sub

    Private Sub NumSpeed_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumSpeed.TextChanged
        FrmMain.TextFilter(NumSpeed)
        FrmMain.TrajSpeed = Val(NumSpeed.Text)
    End Sub

    Private Sub NumDec_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumDec.TextChanged
        FrmMain.TextFilter(NumDec)
        FrmMain.TrajDec = Val(NumDec.Text)
    End Sub

    Private Sub NumCourse_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumCourse.TextChanged
        FrmMain.TextFilter(NumCourse)
        FrmMain.TrajWay = Val(NumCourse.Text)
    End Sub

    Private Sub NumHvis_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumHvis.TextChanged
        FrmMain.TextFilter(NumHvis)
        FrmMain.TrajHscrew = Val(NumHvis.Text)
    End Sub

    Private Sub NumDpull_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumDpull.TextChanged
        FrmMain.TextFilter(NumDpull)
        FrmMain.TrajRpulley = Val(NumDpull.Text)
    End Sub

    Private Sub NumRatio_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumRatio.TextChanged
        FrmMain.TextFilter(NumRatio)
        FrmMain.TrajGearRatio = Val(NumRatio.Text)
    End Sub

    Private Sub CmdCalculation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdCalculation.Click
        Calculation()
    End Sub

    Friend Sub Calculation()
        FrmMain.MathTrajectory()
    End Sub

    ''' <summary>
    ''' The motor speed, the ramp times, the time at constant speed (none for a continuous
    ''' rotation) and the gear ratio become the main window's cycle and gear inputs.
    ''' </summary>
    Private Sub CmdValidate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdValidate.Click
        With FrmMain
            .TextRatio.Text = NumRatio.Text
            .TextSpeed.Text = TextMotSpeed.Text
            .TextAccTime.Text = TextMotAcc.Text
            .TextDecTime.Text = TextMotDec.Text
            If TextTimeSpeed.Visible Then .TextConstTime.Text = TextTimeSpeed.Text
        End With
    End Sub

End Class
