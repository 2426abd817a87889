Option Strict Off
Option Explicit On
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	'==> inertia array size

    '==> form title

	'==> application path
	'==> array variable

	'==> Others variables

	'==> controls

	'-----------------------------
	'--> Forms displaying methods
	'-----------------------------
    '--> unload all forms
    Friend Sub UnloaderForms()

        ' Disposes every secondary form, enables both conversion buttons again, resets state
        ' through EraseForm1Var1 and puts focus on the project name, which returns the tool to a
        ' starting state.
        FrmCylinder.Dispose()
        FrmElectrical.Dispose()
        FrmFrequence.Dispose()
        FrmJfix.Dispose()
        FrmRay.Dispose()
        FrmScrew.Dispose()
        FrmTrajectory.Dispose()
        CmdRay.Enabled = True
        CmdScrew.Enabled = True
        EraseForm1Var1()
        TextProjet.Focus()

    End Sub


    '--> Refresh Main form
    Friend Sub RefreshMain()

        ' Ratio goes back to "1" rather than blank, so TextRatio_TextChanged reads Ratio = 1.
        ' Clearing the other boxes also fires their TextChanged handlers: Val("") gives 0, so, for
        ' example, a blank speed box blanks the torque outputs.
        TextRatio.Text = "1"
        TextResultatm.Text = ""
        TextProjet.Text = ""
        TextResultRedm.Text = ""
        TextTypRed.Text = ""
        TextJRedm.Text = ""
        Texttot3m.Text = ""
        TextJMotm.Text = ""
        TextAddJMotm.Text = ""
        TextRatioFinal.Text = ""
        TextJtotalem.Text = ""
        TextSpeed.Text = ""
        TextLoadTorque.Text = ""
        TextLoadTorqueAfterGear.Text = ""
        TextAccTorque.Text = ""
        TextDecTorque.Text = ""
        TextAccTorqueMax.Text = ""
        TextDecTorqueMax.Text = ""
        TextTotTorque.Text = ""
        TextJdirm.Text = ""
    End Sub

    '--> Refresh Electrical form
    Friend Sub RefreshElectrical()

        ' Clears every motor and drive field, sets the percentage bars and the Vdc label to zero
        ' width, and puts the form back to a height of 510.
        With FrmElectrical
            .CmbMotXML.Text = ""
            .CmbDrvXML.Text = ""
            .TextBand.Text = ""
            .TextBandWidth.Text = ""
            .TextI.Text = ""
            .TextImax.Text = ""
            .TextInd.Text = ""
            .TextIPeak.Text = ""
            .TextKe.Text = ""
            .TextKt.Text = ""
            .TextNetz.Text = ""
            .TextPole.Text = ""
            .TextRes.Text = ""
            .TextJrotor.Text = ""
            .TextNomSpd.Text = ""
            .TextStallM.Text = ""
            .TextNomM.Text = ""
            .TextMaxM.Text = ""
            .TextStallI.Text = ""
            .TextNomI.Text = ""
            .TextMaxI.Text = ""
            .TextResult.Text = ""
            .TextSpeedInd.Text = ""
            .TextTypMot.Text = ""
            .TextTypVar.Text = ""
            .PercentMav.Text = ""
            .PercentMpk.Text = ""
            .PercentIav.Text = ""
            .PercentIpk.Text = ""
            .PercentSpeed.Text = ""
            .LabelVdc.Width = 0
            .PercentMav.Width = 0
            .PercentMpk.Width = 0
            .PercentIav.Width = 0
            .PercentIpk.Width = 0
            .PercentSpeed.Width = 0
            .Height = 510
        End With

    End Sub

    '--> Refresh Frequence form
    Friend Sub RefreshFrequence()

        With FrmFrequence
            .TextJ1.Text = ""
            .TextJ2.Text = ""
            .TextHvis.Text = ""
            .TextDvis.Text = ""
            .TextLvis.Text = ""
            .TextFcomp.Text = ""
            .TextFtors.Text = ""
            ' Command2 is hidden as part of the reset.
            .Command2.Visible = False
        End With

    End Sub

    '-------------------------------------
    '--> Show forms
    '-------------------------------------
	Private Sub CmdCyl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdCyl.Click

		FrmCylinder.Show()

	End Sub

	Private Sub CmdFix_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdFix.Click

		FrmJfix.Show()

	End Sub

	Private Sub CmdMotVar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdMotVar.Click

		FrmElectrical.Show()

	End Sub

	Private Sub CmdRay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdRay.Click

		FrmRay.Show()
		' The ray form's Command1_Click is called directly with a Nothing sender, so its handler
		' runs as if the button had been clicked; the screw button is then disabled so only one of
		' the two forms is in use.
		FrmRay.Command1_Click(Nothing, New System.EventArgs())
		CmdScrew.Enabled = False

	End Sub

	Private Sub CmdScrew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdScrew.Click

		FrmScrew.Show()
		' The same pattern as CmdRay: show the form, run its Command1_Click handler at once, then
		' lock out the ray button.
		FrmScrew.Command1_Click(Nothing, New System.EventArgs())
		CmdRay.Enabled = False

	End Sub

	Private Sub CmdTraj_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdTraj.Click

		FrmTrajectory.Show()

	End Sub

	'-------------------------------------
	'Profile Factor
	'-------------------------------------
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Trapezoid.CheckedChanged

		' CheckedChanged fires for each radio button whose state changes, so one switch of profile
		' can run AccProfile more than once; the result depends only on which button is checked at
		' that moment.
		AccProfile()

	End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Scubic.CheckedChanged

        AccProfile()

    End Sub

	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Ssinus.CheckedChanged

		AccProfile()

	End Sub

	Private Sub AccProfile()
		'--> Select Acceleration - Deceleration profile
		If Trapezoid.Checked = True Then	'=> Trapezoid
			ProfileFactor = 1
			ProfileFactorStr = "Trapezoid profile"
		ElseIf Scubic.Checked = True Then	'=> S cubic
			ProfileFactor = 1.5
			ProfileFactorStr = "S cubic profile"
		ElseIf Ssinus.Checked = True Then	'=> S sinus
			' PI/2 = 1.5707963... is stored as 1.5708 after rounding to 4 decimals.
			ProfileFactor = System.Math.Round(System.Math.PI / 2, 4)
			ProfileFactorStr = "S sinus profile"
		End If

		' Torques are recalculated after every profile change, even when no button is checked and
		' ProfileFactor keeps its previous value.
		MathTorques()
	End Sub
	'-------------------------------------
	'--> Main values
	'-------------------------------------
	'--> get project name
	Private Sub TextProjet_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextProjet.TextChanged

		' This is the only place ProjectTitle is set in the shown code, so it always matches the
		' text box.
		ProjectTitle = TextProjet.Text

	End Sub

	'-------------------------------------
	'--> get inertia
	'-------------------------------------
    '--> Delete this line when double click on listbox pane
	Private Sub List1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.DoubleClick
		Dim MSelect As Integer
		Dim CourWork As Boolean

		' SelectedIndex starts at 0 and the arrays start at 1, so the +1 below maps the row to its
		' entry; double-clicking the first row clears InertiaDbl(1).
		MSelect = List1.SelectedIndex
		If InertiaNumber < 0 Then
			InertiaNumber = 0
		End If
		CourWork = False
		If DialogResult.Yes = MessageBox.Show("Delete this line?", "Motion Calculator " & AppVersion, MessageBoxButtons.YesNo, MessageBoxIcon.None) Then
			CourWork = True
		End If

		If CourWork = True Then
			' The entry is zeroed and relabelled rather than removed, so the remaining J numbers
			' and indexes stay the same; the row stays in the list as "Line deleted = 0".
			InertiaDbl(MSelect + 1) = 0
			InertiaStr(MSelect + 1) = "Line deleted"
			' The full chain runs here (list, ratio, reflected and total inertia, torques), not
			' just the list and sum that RefreshTab updates.
			RefreshTabStr()
			Exit Sub
		End If

	End Sub

	'-------------------------------------
	'--> Time
	'-------------------------------------
	'--> speed of the motor
	Private Sub TextSpeed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextSpeed.TextChanged
		' TextFilter runs on the box before Val reads it; Val takes the leading numeric part and
		' returns 0 for empty text.
		TextFilter(TextSpeed)
		MotMaxSpeed = Val(TextSpeed.Text)
		' With zero speed the torque outputs are blanked and MathTorques is skipped.
		If MotMaxSpeed = 0 Then
            TextAccTorque.Text = ""
            TextDecTorque.Text = ""
            TextTotTorque.Text = ""
			Exit Sub
		Else
			MathTorques()
		End If
	End Sub

	'--> Acceleration time
	Private Sub TextAccTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextAccTime.TextChanged
		TextFilter(TextAccTime)
		AccTime = Val(TextAccTime.Text)
		' Every change to a time box recalculates the cycle first and the torques second, with no
		' guard for zero or empty times.
		MathCycle()
		MathTorques()
	End Sub

	'--> constant time
	Private Sub TextConstTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextConstTime.TextChanged
		TextFilter(TextConstTime)
		ContTime = Val(TextConstTime.Text)
		MathCycle()
		MathTorques()
	End Sub

	'--> deceleration time
	Private Sub TextDecTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDecTime.TextChanged
		TextFilter(TextDecTime)
		DecTime = Val(TextDecTime.Text)
		MathCycle()
		MathTorques()
	End Sub

	'--> waiting time
	Private Sub TextWaitTime_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextWaitTime.TextChanged
		TextFilter(TextWaitTime)
		HoldTime = Val(TextWaitTime.Text)
		MathCycle()
		MathTorques()
	End Sub

    '-------------------------------------
    '--> Load torque
    '-------------------------------------
    '--> Load torque
    Private Sub TextLoadTorque_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextLoadTorque.TextChanged
        TextFilter(TextLoadTorque)
        LoadTorqueBeforeGear = Val(TextLoadTorque.Text)
        ' The new load torque is always stored, but it only triggers a recalculation when motor
        ' inertia is positive; otherwise the torque boxes are blanked.
        If MotorInertia <= 0 Then
            TextAccTorque.Text = ""
            TextDecTorque.Text = ""
            TextTotTorque.Text = ""
            Exit Sub
        Else
            MathTorques()
        End If
    End Sub

	'-------------------------------------
	'--> Inertia
	'-------------------------------------
	'--> Reflected inertia
	Private Sub TextJredm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJRedm.TextChanged
		TextFilter(TextJRedm)
		GearInertia = Val(TextJRedm.Text)
		' Reflected inertia, inertia ratio and total inertia are updated in this order before the
		' limit check reads TotalInertia.
		MathReflectedInertia()
		MathInertiaRatio()
		MathTotalInertia()
		' The limit is tested on the total inertia, not on the gearbox value alone. Clearing the
		' text fires this handler again with empty text, which recalculates with GearInertia = 0.
		If TotalInertia > 10000000 Then
			MessageBox.Show("Gearbox inertia too high !", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			GearInertia = 0
			TextJRedm.Text = ""
		End If
		' Torques are computed only when both speed and motor inertia are usable; otherwise the
		' three torque boxes are emptied.
		If MotMaxSpeed = 0 Or MotorInertia <= 0 Then
            TextAccTorque.Text = ""
            TextDecTorque.Text = ""
            TextTotTorque.Text = ""
			Exit Sub
		Else
			MathTorques()
		End If
	End Sub

	'--> type of gear
	Private Sub TextTypRed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextTypRed.TextChanged
		' The gear type is stored exactly as typed, without TextFilter, because it is a
		' description and not a number.
		GearType = TextTypRed.Text
	End Sub

	'--> motor inertia
	Private Sub TextJMotm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJMotm.TextChanged
		TextFilter(TextJMotm)
		MotorInertia = Val(TextJMotm.Text)
		MathInertiaRatio()
		MathTotalInertia()
		' Unlike the gearbox check, this limit is tested on the motor inertia itself (10000000).
		' Clearing the box fires the handler again with 0, which blanks the torque outputs.
		If MotorInertia > 10000000 Then
			MessageBox.Show("Motor inertia too high !", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			MotorInertia = 0
			TextJMotm.Text = ""
		End If
		If MotMaxSpeed = 0 Or MotorInertia <= 0 Then
            TextAccTorque.Text = ""
            TextDecTorque.Text = ""
            TextTotTorque.Text = ""
			Exit Sub
		Else
			MathTorques()
		End If
	End Sub

	'--> additional motor inertia
	Private Sub TextAddJMotm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAddJMotm.TextChanged
		TextFilter(TextAddJMotm)
		' The additional inertia always leads to a torque recalculation, with no check on speed or
		' motor inertia.
		AddMotorInertia = Val(TextAddJMotm.Text)
		MathInertiaRatio()
		MathTotalInertia()
		MathTorques()
	End Sub

	'-------------------------------------
	'--> Gear ratio
	'-------------------------------------
	'--> get ratio
	Private Sub TextRatio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextRatio.TextChanged
		TextFilter(TextRatio)
        ' The ratio feeds the after-gear ratio first, then the inertia ratio and total, before any
        ' torque calculation.
        Ratio = Val(TextRatio.Text)
        MathAfterGearRatio()
        MathInertiaRatio()
		MathTotalInertia()
        MathTorques()
		' MathTorques has already run once above; when the ratio or motor inertia is not usable
		' the torque boxes are blanked afterwards, and otherwise MathTorques runs again.
		If Ratio = 0 Or MotorInertia <= 0 Then
            TextAccTorque.Text = ""
            TextDecTorque.Text = ""
            TextTotTorque.Text = ""
			Exit Sub
		Else
			MathTorques()
		End If
	End Sub

	'-------------------------------------
	'--> Gear efficiency
	'-------------------------------------
	'--> get efficiency
	Private Sub TextEff_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextEff.TextChanged
		TextFilter(TextEff)
		GearEfficiency = Val(TextEff.Text)
		' 0 (including empty text) does nothing. Above 1 the text is rewritten as "1", which fires
		' this handler again and reaches Case Else, so 1.2 ends up as an efficiency of 1. All
		' other values, negatives included, go straight to MathTorques.
		Select Case GearEfficiency
			Case 0
			Case Is > 1
				TextEff.Text = "1"
			Case Else
				MathTorques()
		End Select
	End Sub

	'-------------------------------------
	'--> main menu
	'-------------------------------------
	'--> initialise all forms
	Private Sub MnuInitialize_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuInitialize.Click

		' Initialize resets through UnloaderForms alone; the main form's boxes are left as they
		' are.
		UnloaderForms()

	End Sub

	'--> help menu
	Private Sub MnuHelpSearchForHelpOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuHelpSearchForHelpOn.Click

		ShowHelp("\MotionCalculatorHelp.htm")

	End Sub

	'--> save file
	Private Sub MnuFileSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuFileSave.Click
		Dim CheckSelect As String

		' Saving depends only on the project title: an empty title stops with a warning, and
		' anything else goes straight to WriteFile.
		CheckSelect = ProjectTitle
       
		Select Case CheckSelect
            Case "" 'no file name
                MessageBox.Show("No file name !", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
			Case Else
				WriteFile()
		End Select

	End Sub

	'--> open a project report
	Private Sub MnuFileOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuFileOpen.Click
		' Bloc de code simple pour ouvrir le fichier xxx.txt
        Try
            ' The result of ShowDialog is not checked; cancel is detected because FileName stays
            ' empty. Process.Start opens the chosen report in the program Windows has associated
            ' with .txt files.
            Using OpenDialog1 As New OpenFileDialog
                With OpenDialog1
                    .InitialDirectory = DocPath
                    .Title = "Open project report"
                    .Filter = "Project report (*.txt)|*.txt"
                    .ShowDialog() 'this line opens the dialog
                    If Len(.FileName) = 0 Then
                        Exit Sub 'in case the user clicks the cancel button
                    Else
						Process.Start(.FileName) 'open the report
                    End If
                End With 'end the with block
            End Using 'exit dialog
        Catch ex As Exception
            ' Any error other than the cancel code is reported to the user in a message.
            If Err.Number = 32755 Then '32755 is the user hits the cancel button  
                Exit Sub
            End If
            MessageBox.Show(ex.Message, "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Fin du bloc simple pour ouvrir le fichier xxx.txt
	End Sub
	'--> open a project structure
	Private Sub MnuOpenStructure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuOpenStructure.Click

        ' UnloaderForms runs before the dialog opens, so all forms are reset even if the user then
        ' cancels.
        Try
            UnloaderForms()
            Using OpenDialog1 As New OpenFileDialog
                With OpenDialog1
                    .InitialDirectory = DocPath
                    .Title = "Open project"
                    .Filter = "Project file (*.ime2)|*.ime2"
                    .ShowDialog() 'this line opens the dialog
                    If Len(.FileName) = 0 Then
                        Exit Sub
                    End If
                    FileNameStructure = .FileName
                End With
                ' The path is copied into FileNameStructure before the dialog's FileName is
                ' cleared, and the three forms are shown before ReadFileStructure runs.
                OpenDialog1.FileName = ""
                FrmFrequence.Show()
                FrmElectrical.Show()
                FrmTrajectory.Show()
                ReadFileStructure()
            End Using
        Catch ex As Exception
            If Err.Number = 32755 Then '32755 is the user hits the cancel button  
                Exit Sub
            End If
        End Try

    End Sub

	'-------------------------------------
	'--> others methods
	'-------------------------------------
	'--> refresh after delete or add a line of inertia
	Friend Sub RefreshTab()

		' Only the list, the load sum and the total inertia are updated; ratio, reflected inertia
		' and torques are left as they are, unlike RefreshTabStr.
		TabRefresh()
		MathTotalInertia()

	End Sub

	'--> refresh after a double click on pane
	Friend Sub RefreshTabStr()

		' The order matters: the list and load sum come first, because the ratio, inertia and
		' torque steps read the values they produce.
		TabRefresh()
		MathAfterGearRatio()
		MathReflectedInertia()
		MathTotalInertia()
		MathInertiaRatio()
		MathTorques()

	End Sub

	'--> summation of inertia values
	Private Sub TabRefresh()
		'--> refresh list box
		List1.Items.Clear()
		' Both arrays must have an upper bound of at least TabSize, because the loop reads indexes
		' 1 through TabSize.
		For i As Integer = 1 To TabSize
			InertiaValueStr = Math.Round(InertiaDbl(i), 12)
			' For i = 2, description "Pulley" and value 0.0035, the row reads "J2 : Pulley =
			' 0.0035".
			LastInertia = "J" & CStr(i) & " : " & InertiaStr(i) & " = " & InertiaValueStr
			List1.Items.Add(LastInertia)
		Next i

		' The sum is reset here so that repeated refreshes do not add the same entries twice.
		InertiaAdd = 0

		'--> sum of the load inertia
		For i As Integer = 1 To TabSize
			InertiaAdd += InertiaDbl(i)
		Next i
		' Only the display is rounded, to 6 decimals (0.0012345678 shows as 0.001235); InertiaAdd
		' keeps the full value.
		TextResultatm.Text = Math.Round(InertiaAdd, 6)

	End Sub

End Class
