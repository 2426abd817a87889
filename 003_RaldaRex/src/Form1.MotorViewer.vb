Imports System
Imports System.CodeDom
Imports System.ComponentModel
Imports System.IO.Ports

Imports System.Drawing
Imports System.Windows.Forms

Imports System.Runtime.InteropServices


Partial Friend Class Form1
    Inherits System.Windows.Forms.Form


    'variables for motors attributes

    ''' <summary>
    ''' Rebuilds the motor 1 pane one value per line, in a fixed order that must match the motor 2
    ''' handler so rows line up for the comparison. Each colour marks a group of related values.
    ''' </summary>
    Private Sub CmbMotXML1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMotXML1.SelectedIndexChanged
        Try
            'sequence of displaying operations depending on the selected motor
            RtfMot1.Text = ""
            ' An invalid index or a non-numeric string anywhere below throws, and the Catch at the
            ' end reports it. The pane is then left partly filled.
            RtfView(RtfMot1, MotSupplier(CmbMotXML1.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(RtfMot1, MotTypeVar(CmbMotXML1.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(RtfMot1, MotFlangeVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Salmon)
            RtfView(RtfMot1, MotLenghtVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Salmon)
            ' For a real motor, a stored zero length is shown as "not available" instead of 0.
            ' Index 0 falls through and prints its stored entry.
            If CmbMotXML1.SelectedIndex > 0 And MotLenghtBrVar(CmbMotXML1.SelectedIndex) = 0 Then
                RtfView(RtfMot1, "not available" & vbCr, Color.Salmon)
            Else
                RtfView(RtfMot1, MotLenghtBrVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Salmon)
            End If
            ' Inertia is scaled by 10000 for display, so "0.00012" shows as 1.2.
            RtfView(RtfMot1, MotInertiaVar(CmbMotXML1.SelectedIndex) * 10000 & vbCr, Color.Salmon)
            RtfView(RtfMot1, MotPowerVar(CmbMotXML1.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot1, MotNomSpeedVar(CmbMotXML1.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot1, MotMaxSpeedVar(CmbMotXML1.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot1, MotVoltNomSpeedVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Yellow)
            RtfView(RtfMot1, MotVoltMaxSpeedVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Yellow)
            ' CDbl parses with the current culture. The result is rounded to 3 decimals before
            ' display.
            RtfView(RtfMot1, Math.Round(CDbl(MotEMFVar(CmbMotXML1.SelectedIndex)), 3) & vbCr, Color.Yellow)
            RtfView(RtfMot1, Math.Round(CDbl(MotEMFVrpmVar(CmbMotXML1.SelectedIndex)), 3) & vbCr, Color.Yellow)
            RtfView(RtfMot1, MotKTVar(CmbMotXML1.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot1, MotStallTorqueVar(CmbMotXML1.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot1, MotNomTorqueVar(CmbMotXML1.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot1, MotMaxTorqueVar(CmbMotXML1.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot1, MotStallCurrentVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot1, MotInomVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot1, MotImaxVar(CmbMotXML1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot1, MotPoleVar(CmbMotXML1.SelectedIndex) & vbCr, Color.DeepSkyBlue)
            RtfView(RtfMot1, MotResVar(CmbMotXML1.SelectedIndex) & vbCr, Color.DeepSkyBlue)
            ' Inductance is shown times 1000, so "0.0025" shows as 2.5.
            RtfView(RtfMot1, MotIndVar(CmbMotXML1.SelectedIndex) * 1000 & vbCr, Color.DeepSkyBlue)
            If CmbMotXML1.SelectedIndex > 0 Then
                'calculation of electrical and mechanical time constants in msec and display
                _motorElectricalConstant1 = Math.Round((MotIndVar(CmbMotXML1.SelectedIndex) * 1000 / MotResVar(CmbMotXML1.SelectedIndex)), 3)
                ' Example: J = 0.0001, R = 2, Kt = 0.5 and EMF = 0.5 give 0.0002 / 0.25 = 0.0008,
                ' which times 1000 is 0.8.
                _motorMechanicalConstant1 = Math.Round(((MotInertiaVar(CmbMotXML1.SelectedIndex) * MotResVar(CmbMotXML1.SelectedIndex)) / (MotKTVar(CmbMotXML1.SelectedIndex) * MotEMFVar(CmbMotXML1.SelectedIndex))) * 1000, 3)
                ' The second motor can be picked only once a first motor is chosen.
                CmbMotXML2.Enabled = True
                RtfView(RtfMot1, _motorElectricalConstant1 & vbCr, Color.DeepPink)
                RtfView(RtfMot1, _motorMechanicalConstant1 & vbCr, Color.DeepPink)
            Else
                ' If motor 2's index changes here, its SelectedIndexChanged handler runs and hides
                ' the comparison controls.
                CmbMotXML2.SelectedIndex = 0
                CmbMotXML2.Enabled = False
                ' Zeros keep this pane the same number of rows as a pane showing a real motor.
                RtfView(RtfMot1, "0" & vbCr, Color.DeepPink)
                RtfView(RtfMot1, "0" & vbCr, Color.DeepPink)
            End If
            'if both motors are selected a percentage comparison is possible
            If CmbMotXML2.SelectedIndex > 0 Then
                MotPerCent()
            End If
            ' The Integer index is implicitly converted to text.
            LblIdxMot1.Text = CmbMotXML1.SelectedIndex
        Catch ex As Exception
            ' In a Catch block, Err holds the caught exception's number and description. Clearing
            ' it afterwards leaves no stale error state for later code.
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors the motor 1 handler for the right-hand pane. Instead of enabling another combo, it
    ''' switches the form between viewer and comparator mode.
    ''' </summary>
    Private Sub CmbMotXML2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMotXML2.SelectedIndexChanged
        Try
            'sequence of displaying operations depending on the selected motor
            RtfMot2.Text = ""
            RtfView(RtfMot2, MotSupplier(CmbMotXML2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(RtfMot2, MotTypeVar(CmbMotXML2.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(RtfMot2, MotFlangeVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Salmon)
            RtfView(RtfMot2, MotLenghtVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Salmon)
            ' For a real motor, a stored zero length is shown as "not available" instead of 0.
            If CmbMotXML2.SelectedIndex > 0 And MotLenghtBrVar(CmbMotXML2.SelectedIndex) = 0 Then
                RtfView(RtfMot2, "not available" & vbCr, Color.Salmon)
            Else
                RtfView(RtfMot2, MotLenghtBrVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Salmon)
            End If
            ' Same 10000 display scaling as for motor 1.
            RtfView(RtfMot2, MotInertiaVar(CmbMotXML2.SelectedIndex) * 10000 & vbCr, Color.Salmon)
            RtfView(RtfMot2, MotPowerVar(CmbMotXML2.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot2, MotNomSpeedVar(CmbMotXML2.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot2, MotMaxSpeedVar(CmbMotXML2.SelectedIndex) & vbCr, Color.SkyBlue)
            RtfView(RtfMot2, MotVoltNomSpeedVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Yellow)
            RtfView(RtfMot2, MotVoltMaxSpeedVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Yellow)
            ' Rounded to 3 decimals, parsed with the current culture.
            RtfView(RtfMot2, Math.Round(CDbl(MotEMFVar(CmbMotXML2.SelectedIndex)), 3) & vbCr, Color.Yellow)
            RtfView(RtfMot2, Math.Round(CDbl(MotEMFVrpmVar(CmbMotXML2.SelectedIndex)), 3) & vbCr, Color.Yellow)
            RtfView(RtfMot2, MotKTVar(CmbMotXML2.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot2, MotStallTorqueVar(CmbMotXML2.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot2, MotNomTorqueVar(CmbMotXML2.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot2, MotMaxTorqueVar(CmbMotXML2.SelectedIndex) & vbCr, Color.PaleGreen)
            RtfView(RtfMot2, MotStallCurrentVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot2, MotInomVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot2, MotImaxVar(CmbMotXML2.SelectedIndex) & vbCr, Color.Orange)
            RtfView(RtfMot2, MotPoleVar(CmbMotXML2.SelectedIndex) & vbCr, Color.DeepSkyBlue)
            RtfView(RtfMot2, MotResVar(CmbMotXML2.SelectedIndex) & vbCr, Color.DeepSkyBlue)
            ' Same times-1000 display scaling as for motor 1.
            RtfView(RtfMot2, MotIndVar(CmbMotXML2.SelectedIndex) * 1000 & vbCr, Color.DeepSkyBlue)
            If CmbMotXML2.SelectedIndex > 0 Then
                'calculation of electrical and mechanical time constants in msec and display
                _motorElectricalConstant2 = Math.Round((MotIndVar(CmbMotXML2.SelectedIndex) * 1000 / MotResVar(CmbMotXML2.SelectedIndex)), 3)
                ' Same formula as for motor 1, J times R over Kt times EMF, then times 1000 and
                ' rounded.
                _motorMechanicalConstant2 = Math.Round(((MotInertiaVar(CmbMotXML2.SelectedIndex) * MotResVar(CmbMotXML2.SelectedIndex)) / (MotKTVar(CmbMotXML2.SelectedIndex) * MotEMFVar(CmbMotXML2.SelectedIndex))) * 1000, 3)
                ' Choosing a second motor relabels the first tab and shows the swap, CSV and
                ' percentage controls.
                TabControl1.TabPages(0).Text = "Motor data comparator"
                BtnMotInvert.Visible = True
                RtfMotPerCent.Visible = True
                BtnMotCsv.Visible = True
                RtfView(RtfMot2, _motorElectricalConstant2 & vbCr, Color.DeepPink)
                RtfView(RtfMot2, _motorMechanicalConstant2 & vbCr, Color.DeepPink)
            Else
                ' Index 0 returns the form to single-motor viewer mode by hiding the comparison
                ' controls.
                TabControl1.TabPages(0).Text = "Motor data viewer"
                BtnMotInvert.Visible = False
                RtfMotPerCent.Visible = False
                BtnMotCsv.Visible = False
                ' Zeros keep the row count aligned with the motor 1 pane.
                RtfView(RtfMot2, "0" & vbCr, Color.DeepPink)
                RtfView(RtfMot2, "0" & vbCr, Color.DeepPink)
            End If
            ' Unlike the motor 1 handler, this calls MotPerCent in both branches, including when
            ' motor 2 is at index 0.
            MotPerCent()
            ' The Integer index is implicitly converted to text.
            LblIdxMot2.Text = CmbMotXML2.SelectedIndex
        Catch ex As Exception
            ' Err carries the caught exception's number and description. It is cleared after the
            ' message box.
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

End Class
