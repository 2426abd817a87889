''' <summary>
''' Pulley drive window, the pulley counterpart of FrmScrew: moved mass and pulley radius give the
''' reflected inertia J = m·r², vertical and other forces give the load torque T = F·r. Buttons add
''' the inertia to the main window's table or send the load torque to it.
''' </summary>
Friend Class FrmRay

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

    ''' <summary>
    ''' Mass in kg, radius in mm as typed, inertia in kg·m², forces in N (fVertRayAlpha is the full
    ''' weight, fVertRay its component at the angle aAlpha in degrees), torque in Nm.
    ''' </summary>
    Dim mRay As Double = 0
    Dim rRay As Double = 0
    Dim jRayResultm As Double = 0
    Dim fVertRay As Double = 0
    Dim fVertRayAlpha As Double = 0
    Dim fFrotRay As Double = 0
    Dim aAlpha As Double = 0
    Dim mCoupleRay As Double = 0

    ''' <summary>
    ''' Erase; FrmMain calls it when it shows the window. The angle goes back to 90, so the full
    ''' weight counts as vertical load.
    ''' </summary>
    Friend Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        TextMasseRay.Text = ""
        TextRay.Text = ""
        TextJRay.Text = ""
        TextVertRay.Text = ""
        TextAlphaRay.Text = "90"
        TextFrotRay.Text = ""
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Try
            If jRayResultm >= 10000000 Then Command1_Click(Command1, New System.EventArgs()) : Exit Sub
            If jRayResultm <= 0 Then Exit Sub
            FrmMain.InertiaNumber = FrmMain.InertiaNumber + 1
            If FrmMain.InertiaNumber = FrmMain.TabSize Then
                FrmMain.InertiaNumber = FrmMain.InertiaNumber - 1
                Exit Sub
            End If
            FrmMain.InertiaDbl(FrmMain.InertiaNumber) = jRayResultm
            FrmMain.InertiaStr(FrmMain.InertiaNumber) = TextJRay.Text & " " & TextMasseRay.Text & " Kg radius: " & TextRay.Text & " mm (Inertia & pulley)"
            FrmMain.RefreshTab()
            FrmMain.MathAfterGearRatio()
            FrmMain.MathInertiaRatio()
            With FrmMain
                If .TextSpeed.Text = "" Then
                    .TextAccTorque.Text = ""
                    .TextDecTorque.Text = ""
                    .TextTotTorque.Text = ""
                Else
                    .MathTorques()
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Torque validation: the load torque goes to the main window, as a vertical load when the
    ''' vertical-load box is not empty.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        Try
            FrmMain.VerticalLoadAck = TextVertRay.Text <> ""
            FrmMain.LoadTorqueAck = True
            FrmMain.LoadTorqueBeforeGear = mCoupleRay
            FrmMain.MathTorques()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        fVertRay = 0
        TextVertRay.Text = ""
    End Sub

    Private Sub TextVertRay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextVertRay.TextChanged
        FrmMain.TextFilter(TextVertRay)
        fVertRay = Val(TextVertRay.Text)
        CalculCoupleForce()
    End Sub

    Private Sub TextAlphaRay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextAlphaRay.TextChanged
        FrmMain.TextFilter(TextAlphaRay)
        aAlpha = Val(TextAlphaRay.Text)
        CalculVert()
        CalculCoupleForce()
    End Sub

    Private Sub TextFrotRay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextFrotRay.TextChanged
        FrmMain.TextFilter(TextFrotRay)
        fFrotRay = Val(TextFrotRay.Text)
        CalculCoupleForce()
    End Sub

    Private Sub TextMasseRay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextMasseRay.TextChanged
        FrmMain.TextFilter(TextMasseRay)
        mRay = Val(TextMasseRay.Text)
        fVertRayAlpha = mRay * FrmMain.cstN
        CalculVert()
        CalculJRay()
    End Sub

    Private Sub TextRay_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextRay.TextChanged
        FrmMain.TextFilter(TextRay)
        rRay = Val(TextRay.Text)
        CalculJRay()
        CalculCoupleForce()
    End Sub

    ''' <summary>
    ''' J = m·r² with r from mm to m: 10 kg on a 50 mm radius gives 0.025 kg·m².
    ''' </summary>
    Private Sub CalculJRay()
        jRayResultm = mRay * (rRay / 1000) ^ 2
        TextResultmRay.Text = CStr(Math.Round(jRayResultm, 12))
    End Sub

    Private Sub CalculVert()
        fVertRay = fVertRayAlpha * Math.Sin(aAlpha * (Math.PI / 180))
        TextVertRay.Text = CStr(Math.Round(fVertRay, 3))
    End Sub

    ''' <summary>
    ''' T = F·r with r from mm to m: 98.067 N on a 50 mm radius gives 4.903 Nm.
    ''' </summary>
    Private Sub CalculCoupleForce()
        mCoupleRay = (fFrotRay + fVertRay) * rRay / 1000
        TextCoupleForceRay.Text = CStr(Math.Round(mCoupleRay, 3))
    End Sub

End Class
