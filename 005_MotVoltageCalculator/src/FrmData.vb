''' <summary>
''' Form half of the designer-built window that lists the motor chosen in FrmMain.CmbMotXML; every
''' value comes from FrmMain arrays indexed by that selection.
''' </summary>
Friend Class FrmData

    ''' <summary>
    ''' Win32 class style that removes the window's close box, so the form is left through Hide
    ''' rather than closed by the user.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = &H200

    ''' <summary>
    ''' Windows reads these parameters when the form's handle is created, so the flag is in place
    ''' from the first time the form is shown.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams

        Get

            Dim myCp As CreateParams = MyBase.CreateParams

            ' Or keeps the base class styles; plain assignment would discard them.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return myCp

        End Get

    End Property

    Private Sub BtnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHide.Click
        ' Hiding keeps the instance and its text, so a later Show needs no rebuild.
        Me.Hide()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposes on closing, so this instance cannot be shown again afterwards.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Clears the box, then appends seventeen CR-terminated lines in a fixed order, all read at the
    ''' same selected index, so the FrmMain arrays must be parallel. Colours group the lines: speeds
    ''' sky blue, constants violet, torques pale green, currents orange.
    ''' </summary>
    Public Sub ShowMotorData()
        Try
            '-------- clear window
            RtfMotorData.Text = ""
            RtfView("Motor manufacturer    : " + FrmMain.MotSupplier(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.White)
            RtfView("Motor type            : " + FrmMain.MotTypeVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.White)
            ' Scaled for the kgcm2 label, e.g. 0.00012 becomes 1.2.
            RtfView("Rotor inertia  [kgcm2]: " + CStr(FrmMain.MotInertiaVar(FrmMain.CmbMotXML.SelectedIndex) * 10000) + Chr(13), Color.White)
            RtfView("Nominal power     [kW]: " + FrmMain.MotPowerVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.White)
            RtfView("Nominal speed    [rpm]: " + FrmMain.MotNomSpeedVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.SkyBlue)
            RtfView("Maximal speed    [rpm]: " + FrmMain.MotMaxSpeedVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.SkyBlue)
            ' Rounded to three decimals, e.g. 0.45678 shows as 0.457.
            RtfView("EMF constant [V/rad/s]: " + CStr(Math.Round(CDbl(FrmMain.MotEMFVar(FrmMain.CmbMotXML.SelectedIndex)), 3)) + Chr(13), Color.Violet)
            RtfView("Torque constant [Nm/A]: " + FrmMain.MotKTVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.Violet)
            RtfView("Stall torque      [Nm]: " + FrmMain.MotStallTorqueVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.PaleGreen)
            RtfView("Nominal torque    [Nm]: " + FrmMain.MotNomTorqueVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.PaleGreen)
            RtfView("Maximal torque    [Nm]: " + FrmMain.MotMaxTorqueVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.PaleGreen)
            RtfView("Stall current   [Arms]: " + FrmMain.MotIstallVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.Orange)
            RtfView("Nominal current [Arms]: " + FrmMain.MotInomVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.Orange)
            RtfView("Maximal current [Arms]: " + FrmMain.MotImaxVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.Orange)
            RtfView("Pole pairs            : " + FrmMain.MotPoleVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.White)
            RtfView("Ph/ph resistance [Ohm]: " + FrmMain.MotResVar(FrmMain.CmbMotXML.SelectedIndex) + Chr(13), Color.White)
            ' Scaled for the mH label, e.g. 0.0125 becomes 12.5.
            RtfView("Ph/ph inductance  [mH]: " + CStr(FrmMain.MotIndVar(FrmMain.CmbMotXML.SelectedIndex) * 1000) + Chr(13), Color.White)
        Catch ex As Exception
            ' A bad index or value stops the listing silently, leaving the lines already written.
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Appends one piece of text at the end of the box in the given colour, after reworking
    ''' backspaces and line breaks.
    ''' </summary>
    Private Sub RtfView(ByRef ViewScreen As Object, ByRef TxtColor As Color)
        Try
            Dim valueLen As Integer
            Dim newlinepos As Short
            valueLen = Len(RtfMotorData.Text)
            RtfMotorData.SelectionStart = valueLen
            Do
                ' A leading backspace selects the box's last character so the new text replaces
                ' it; an inner one deletes itself and the character before it, e.g. "ab",
                ' backspace, "c" becomes "ac".
                newlinepos = InStr(ViewScreen, Chr(8))
                If newlinepos Then
                    If (newlinepos = 1) Then  ' Does control character begin string?
                        RtfMotorData.SelectionStart = valueLen - 1 ' / yes, then erase previous character
                        RtfMotorData.SelectionLength = 1 ' / from Textbox
                        ViewScreen = Mid(ViewScreen, newlinepos + 1) ' / and remove it from Incoming
                    Else ' / (Control character exists within incoming)
                        ViewScreen = Strings.Left(ViewScreen, newlinepos - 2) + Mid(ViewScreen, newlinepos + 1) 'Else erase it by recreating 
                    End If ' / and removing the previous character
                End If
            Loop Until (newlinepos = 0)

            Do
                ' Strips every LF first, so the CR pass below never doubles an existing pair.
                newlinepos = InStr(ViewScreen, Chr(10))
                'Find the new line pos in text line
                If newlinepos Then
                    ViewScreen = Strings.Left(ViewScreen, newlinepos - 1) + Mid(ViewScreen, newlinepos + 1) ' Remove the linefeed character
                End If
            Loop Until (newlinepos = 0)

            newlinepos = 1
            Do Until (newlinepos = 0)
                newlinepos = InStr(newlinepos, ViewScreen, Chr(13))
                If newlinepos Then    ' Find carriage return in text line
                    ' Each CR gets an LF after it; the search then resumes from the inserted LF,
                    ' e.g. "a", CR, "b" becomes "a", CR, LF, "b".
                    ViewScreen = Strings.Left(ViewScreen, newlinepos) + Chr(10) + Mid(ViewScreen, newlinepos + 1) 'Insert a linefeed (LF) after the carriage return (CR)
                    newlinepos = newlinepos + 1
                End If
            Loop

            ' The colour applies to the selection that SelectedText replaces, i.e. the end of the
            ' box or a character selected by a backspace.
            RtfMotorData.SelectionColor = TxtColor
            RtfMotorData.SelectedText = ViewScreen
        Catch ex As Exception
            Err.Clear()
        End Try
    End Sub

    Friend Sub OnTop()
        ' Copies the main window's menu check into TopMost, so this must be called again whenever
        ' that check changes.
        Select Case FrmMain.MnuOnTop.Checked
            Case = True
                Me.TopMost = True
            Case Else
                Me.TopMost = False
        End Select
    End Sub

End Class
