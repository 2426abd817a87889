Partial Class FrmElectrical
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numeric handler first passes the box to FrmMain.TextFilter, then stores Val of whatever
    ''' text remains. Val reads only the leading number, so "12.5 Nm" stores 12.5, while empty or
    ''' non-numeric text stores 0. Every change overwrites the stored value at once, but nothing is
    ''' recalculated until Command1 is clicked.
    ''' </summary>
    Private Sub TextStallM_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextStallM.TextChanged
        FrmMain.TextFilter(TextStallM)
        FrmMain.MotStallTorque = Val(TextStallM.Text)
    End Sub

    Private Sub TextNomM_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextNomM.TextChanged
        FrmMain.TextFilter(TextNomM)
        FrmMain.MotNomTorque = Val(TextNomM.Text)
    End Sub

    Private Sub TextMaxM_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextMaxM.TextChanged
        FrmMain.TextFilter(TextMaxM)
        FrmMain.MotMaxTorque = Val(TextMaxM.Text)
    End Sub

    Private Sub TextStallI_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextStallI.TextChanged
        FrmMain.TextFilter(TextStallI)
        FrmMain.MotStallCurrent = Val(TextStallI.Text)
    End Sub

    Private Sub TextNomI_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextNomI.TextChanged
        FrmMain.TextFilter(TextNomI)
        FrmMain.MotNomCurrent = Val(TextNomI.Text)
    End Sub

    Private Sub TextMaxI_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextMaxI.TextChanged
        FrmMain.TextFilter(TextMaxI)
        FrmMain.MotMaxCurrent = Val(TextMaxI.Text)
    End Sub

    ''' <summary>
    ''' The drive fields follow the same filter-then-Val pattern as the motor fields. Val always
    ''' treats the period as the decimal point, whatever the culture setting.
    ''' </summary>
    Private Sub TextNetz_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextNetz.TextChanged
        FrmMain.TextFilter(TextNetz)
        FrmMain.DrvMains = Val(TextNetz.Text)
    End Sub

    Private Sub TextInom_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextInom.TextChanged
        FrmMain.TextFilter(TextInom)
        FrmMain.DrvNomCurrent = Val(TextInom.Text)
    End Sub

    Private Sub TextImax_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextImax.TextChanged
        FrmMain.TextFilter(TextImax)
        FrmMain.DrvMaxCurrent = Val(TextImax.Text)
    End Sub

    Private Sub TextRmin_TextChanged(sender As Object, e As EventArgs) Handles TextRmin.TextChanged
        FrmMain.TextFilter(TextRmin)
        FrmMain.DrvBrMin = Val(TextRmin.Text)
    End Sub

    Private Sub TextCapa_TextChanged(sender As Object, e As EventArgs) Handles TextCapa.TextChanged
        FrmMain.TextFilter(TextCapa)
        FrmMain.DrvCapa = Val(TextCapa.Text)
    End Sub

    Private Sub TextUbr_TextChanged(sender As Object, e As EventArgs) Handles TextUbr.TextChanged
        FrmMain.TextFilter(TextUbr)
        FrmMain.DrvBrThresold = Val(TextUbr.Text)
    End Sub

    Private Sub TextUover_TextChanged(sender As Object, e As EventArgs) Handles TextUover.TextChanged
        FrmMain.TextFilter(TextUover)
        FrmMain.DrvOverVolt = Val(TextUover.Text)
    End Sub

    Private Sub TextBandWidth_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextBandWidth.TextChanged
        FrmMain.TextFilter(TextBandWidth)
        FrmMain.DrvCurrBandWidth = Val(TextBandWidth.Text)
    End Sub

    ''' <summary>
    ''' Free text, so no TextFilter call and no Val conversion. The name is stored and also copied
    ''' to Label73 on FrmMain, so the main form shows it immediately.
    ''' </summary>
    Private Sub TextTypMot_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextTypMot.TextChanged
        FrmMain.MotType = TextTypMot.Text
        FrmMain.Label73.Text = FrmMain.MotType
    End Sub

    ''' <summary>
    ''' Mirrors the drive type onto Label75 of FrmMain, in the same way as the motor type.
    ''' </summary>
    Private Sub TextTypVar_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TextTypVar.TextChanged
        FrmMain.DrvType = TextTypVar.Text
        FrmMain.Label75.Text = FrmMain.DrvType
    End Sub

    ''' <summary>
    ''' MathElectricalData works from the values most recently stored by the handlers above. A field
    ''' the user never touched keeps whatever FrmMain already held.
    ''' </summary>
    Private Sub Command1_Click_1(sender As Object, e As EventArgs) Handles Command1.Click
        FrmMain.MathElectricalData()
    End Sub

    ''' <summary>
    ''' Warnings blink at half the timer rate: one tick shows the over-limit icons and the next
    ''' hides all five.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Static, so the phase survives between ticks and starts at 0 when the form is first used.
        Static blinkState As Integer
        Try
            Select Case blinkState
                Case 0
                    ' Only values strictly above 100 show an icon. For example, "112.3" shows the
                    ' icon, while "100" or non-numeric text (read as 0) leaves it hidden.
                    If Val(PercentMav.Text) > 100 Then WarningMav.Visible = True
                    If Val(PercentMpk.Text) > 100 Then WarningMpk.Visible = True
                    If Val(PercentIav.Text) > 100 Then WarningIav.Visible = True
                    If Val(PercentIpk.Text) > 100 Then WarningIpk.Visible = True
                    If Val(PercentSpeed.Text) > 100 Then WarningSpeed.Visible = True
                    blinkState = 1
                ' All icons are hidden on this tick without checking the labels, so an icon whose
                ' value dropped below the limit disappears within one tick.
                Case 1
                    WarningMav.Visible = False
                    WarningMpk.Visible = False
                    WarningIav.Visible = False
                    WarningIpk.Visible = False
                    WarningSpeed.Visible = False
                    blinkState = 0
            End Select
        Catch ex As Exception
            ' Error number 6 resets the phase so the next tick starts with the show step. Any
            ' other error is swallowed and leaves the phase as it was.
            If Err.Number = 6 Then
                blinkState = 0
            End If
        End Try
    End Sub
End Class
