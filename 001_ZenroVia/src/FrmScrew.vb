''' <summary>
''' Form that turns moved mass and ball-screw pitch into reflected inertia, and vertical plus other
''' forces into load torque. Text boxes drive the math through their TextChanged handlers, and
''' buttons push the results into FrmMain or FrmFrequence.
''' </summary>
Friend Class FrmScrew
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Inputs and results: mass in kg, pitch in mm as typed, and inertia in kg·m² (jVisResultcm
	''' holds the same value times 10000).
	''' </summary>
	Dim mVis As Double = 0
	Dim hLocVis As Double = 0
	Friend jVisResultm As Double = 0
	Dim jVisResultcm As Double = 0
	
	''' <summary>
	''' fVertVisAlpha is the full weight force; fVertVis is its component at angle aAlpha in
	''' degrees, plus fFrotVis giving fVis.
	''' </summary>
	Dim fVertVis As Double = 0
	Dim fVertVisAlpha As Double = 0
	Dim fFrotVis As Double = 0
	Dim fVis As Double = 0
	Dim aAlpha As Double = 0
	
	Dim mCoupleVis As Double = 0
	
    ''' <summary>
    ''' OR-ing &amp;H200 into the window class style disables the title-bar close button.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = &H200
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub FrmScrew_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ToolTip1.SetToolTip(Command1, "Delete locals variables")
        ToolTip1.SetToolTip(CmdResScrew, "Data for ball-screw natural mode calculation")
        ToolTip1.SetToolTip(Command3, "Add inertia to table")
        ToolTip1.SetToolTip(Command4, "Load torque in relation with globals forces and ball-screw pitch")
        ToolTip1.SetToolTip(Command5, "Erase vertical load")
        ToolTip1.SetToolTip(TextAlphaVis, "Vertical load angle")
        ToolTip1.SetToolTip(TextFrotVis, "Total load (i.e. frictions)")
        ToolTip1.SetToolTip(TextJvis, "Label of axis")
        ToolTip1.SetToolTip(TextMasseVis, "Weight moved")
        ToolTip1.SetToolTip(TextVertVis, "Vertical load")
        ToolTip1.SetToolTip(TextVis, "Ball-screw pitch")

        ' Resetting on load also sets the angle to 90, so the full weight counts as vertical load
        ' by default.
        Command1_Click(Command1, New System.EventArgs())

    End Sub

    Private Sub CmdResScrew_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CmdResScrew.Click

        Try

            ' The pitch is passed in metres, e.g. 10 mm becomes 0.01.
            FrmMain.FreqReflInertia = jVisResultm
            With FrmFrequence 'Use of "with" to the next block (faster)
            .TextJ2.Text = CStr(Math.Round(FrmMain.FreqReflInertia, 12))
            FrmMain.FreqHscrew = hLocVis / 1000
            .TextHvis.Text = CStr(FrmMain.FreqHscrew)

            ' The compute button on FrmFrequence is shown only when all five inputs there are
            ' non-empty and not "0".
            If .TextJ1.Text = "" Or .TextJ1.Text = "0" Then
                .Command2.Visible = False
            ElseIf .TextJ2.Text = "" Or .TextJ2.Text = "0" Then
                .Command2.Visible = False
            ElseIf .TextHvis.Text = "" Or .TextHvis.Text = "0" Then
                .Command2.Visible = False
            ElseIf .TextDvis.Text = "" Or .TextDvis.Text = "0" Then
                .Command2.Visible = False
            ElseIf .TextLvis.Text = "" Or .TextLvis.Text = "0" Then
                .Command2.Visible = False
            Else
                .Command2.Visible = True
            End If
            .Show()
        End With

        Catch ex As Exception

            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()

        End Try

    End Sub
    Friend Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Call EraseVar()

    End Sub
	
	Private Sub EraseVar()
		
		TextMasseVis.Text = ""
		TextVis.Text = ""
		TextResultmVis.Text = ""
		
		TextJvis.Text = ""
		TextVertVis.Text = ""
		' Each assignment fires its TextChanged handler, so the cached numbers are recomputed from
		' the cleared text; with mass at 0 the angle handler writes "0" into TextVertVis.
		TextAlphaVis.Text = "90"
		TextFrotVis.Text = ""
        TextCoupleForceVis.Text = ""

		CmdResScrew.Visible = False
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		
		Try
			
			'Handle error
			If jVisResultm >= 10000000 Then Call EraseVar() : Exit Sub
			If jVisResultm <= 0 Then Exit Sub
			
			' The counter is moved first and rolled back when it reaches TabSize, so a full table
			' silently ignores the add.
			FrmMain.InertiaNumber = FrmMain.InertiaNumber + 1
			If FrmMain.InertiaNumber = FrmMain.TabSize Then
				FrmMain.InertiaNumber = FrmMain.InertiaNumber - 1
				Exit Sub
			End If
			
			FrmMain.InertiaDbl(FrmMain.InertiaNumber) = jVisResultm
			FrmMain.InertiaStr(FrmMain.InertiaNumber) = TextJvis.Text & " " & TextMasseVis.Text & " Kg" & " " & "pitch:" & " " & TextVis.Text & " mm" & " " & "(Inertia & screw)"
			
			FrmMain.RefreshTab()
			Call FrmMain.MathAfterGearRatio()
			Call FrmMain.MathInertiaRatio()
			With FrmMain
				' Torques are recomputed only when a speed is entered; otherwise the torque fields
				' are cleared.
				Select Case .TextSpeed.Text
					Case ""
						.TextAccTorque.Text = ""
						.TextDecTorque.Text = ""
						.TextTotTorque.Text = ""
					Case Else
						Call FrmMain.MathTorques()
				End Select
			End With
			
		Catch ex As Exception

			MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Err.Clear()

		End Try
		
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		
		Try
			
			'Handle errors

			Select Case TextVertVis.Text
				' Only an empty vertical-load box clears the flag; "0" still counts as a vertical
				' load.
				Case ""
					FrmMain.VerticalLoadAck = False
				Case Else
					FrmMain.VerticalLoadAck = True
			End Select
			
			FrmMain.LoadTorqueAck = True
			FrmMain.LoadTorqueBeforeGear = mCoupleVis
			Call FrmMain.MathTorques()
			
		Catch ex As Exception

			MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Err.Clear()

		End Try

	End Sub
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		
		fVertVis = 0
		TextVertVis.Text = ""
		
	End Sub
	
	Private Sub TextVertVis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextVertVis.TextChanged
		
		FrmMain.TextFilter(CType(TextVertVis, TextBox))
		' Val reads the leading number and yields 0 for empty text.
		fVertVis = Val(TextVertVis.Text)
		Call CalculCoupleForce()
		
	End Sub
	
	Private Sub TextAlphaVis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextAlphaVis.TextChanged
		
		FrmMain.TextFilter(CType(TextAlphaVis, TextBox))
		aAlpha = Val(TextAlphaVis.Text)
		Call CalculVert()
		Call CalculCoupleForce()
		
	End Sub
	
	Private Sub TextFrotVis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextFrotVis.TextChanged
		
		FrmMain.TextFilter(CType(TextFrotVis, TextBox))
		fFrotVis = Val(TextFrotVis.Text)
		Call CalculCoupleForce()
		
	End Sub
	
	Private Sub TextMasseVis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextMasseVis.TextChanged
		
		FrmMain.TextFilter(CType(TextMasseVis, TextBox))
		mVis = Val(TextMasseVis.Text)
		' Changing the mass rescales the weight force by FrmMain.cstN, then re-projects it through
		' the angle.
		fVertVisAlpha = mVis * FrmMain.cstN
		Call CalculVert()
		
		Call CalculJVis()
		
	End Sub
	
	Private Sub TextVis_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextVis.TextChanged
		
		FrmMain.TextFilter(CType(TextVis, TextBox))
		hLocVis = Val(TextVis.Text)
		
		Call CalculJVis()
		Call CalculCoupleForce()
		
	End Sub
	
	Private Sub CalculJVis()
		
		' J = m·(h/(2000π))², the pitch converted from mm to metres of travel per radian. Example:
		' m = 100 kg, h = 10 mm gives 0.0015915², i.e. 2.533e-6, times 100 = 2.533e-4 kg·m².
		Dim tmp As Double = ((hLocVis / 6283.18530718) ^ 2) * mVis
		
		jVisResultm = tmp
		jVisResultcm = jVisResultm * 10000
		
		TextResultmVis.Text = CStr(Math.Round(jVisResultm, 12))
        ' The resonance button is never hidden here; once shown it stays until EraseVar runs.
        If TextResultmVis.Text <> "0" Then CmdResScrew.Visible = True
		
	End Sub

    Private Sub CalculVert()

        ' Example: at 30° only half of fVertVisAlpha counts. Writing TextVertVis re-enters
        ' TextVertVis_TextChanged when the text changes, which replaces fVertVis with the
        ' 3-decimal rounded value.
        fVertVis = fVertVisAlpha * Math.Sin(aAlpha * (Math.PI / 180)) 'convert degree in radian
        TextVertVis.Text = CStr(Math.Round(fVertVis, 3))

    End Sub
	
	Private Sub CalculCoupleForce()
		
		'Calcul de la charge à vide (i.e. frottements)
		fVis = fFrotVis + fVertVis
		' T = F·h/(2000π) with h in mm gives Nm. Example: 500 N at 10 mm pitch gives 5000/6283.19
		' = 0.796 Nm.
		mCoupleVis = fVis * (hLocVis / (2000 * Math.PI))
		TextCoupleForceVis.Text = CStr(Math.Round(mCoupleVis, 3))
		
	End Sub
	
End Class
