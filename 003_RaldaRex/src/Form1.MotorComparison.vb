Partial Friend Class Form1
    Inherits System.Windows.Forms.Form


#Region "MO% motor versus motor "

    ''' <summary>
    ''' Needs both motor combos to point at valid entries in every Mot array. Each ratio is motor 2
    ''' over motor 1 and is rounded to two decimals with Math.Round's default midpoint-to-even rule.
    ''' A ratio that rounds to exactly 1 is flagged "EQU" and later shown as a blank line, so only
    ''' real differences carry text.
    ''' </summary>
    Private Sub MotPerCent()
        Try
            ' The flange ratio: for example, flange 100 for motor 2 over 80 for motor 1 gives 1.25,
            ' which is shown as "1.25 x motor 1".
            Dim totalFlange = Math.Round((CDbl(Me.MotFlangeVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotFlangeVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalFlangep = ""
            ' The equality test runs on the rounded value, so ratios from 0.995 up to about 1.005
            ' count as equal. For example, 1.004 rounds to 1.00 and is hidden, while 1.006 rounds
            ' to 1.01 and is shown.
            If totalFlange = 1 Then
                totalFlangep = "EQU"
            Else
                totalFlangep = " x motor 1"
            End If
            Dim totalLenght = Math.Round((CDbl(Me.MotLenghtVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotLenghtVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalLenghtp = ""
            If totalLenght = 1 Then
                totalLenghtp = "EQU"
            Else
                totalLenghtp = " x motor 1"
            End If
            ' Dividing by a zero braked length gives Infinity or NaN with Double division rather
            ' than an exception. That value never reaches the box, because the zero check further
            ' down writes a blank line first.
            Dim totalLenghtBR = Math.Round((CDbl(Me.MotLenghtBrVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotLenghtBrVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalLenghtBRp = ""
            If totalLenghtBR = 1 Then
                totalLenghtBRp = "EQU"
            Else
                totalLenghtBRp = " x motor 1"
            End If
            'Principali      
            Dim totalInertia = Math.Round((CDbl(Me.MotInertiaVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotInertiaVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalInertiap = ""
            If totalInertia = 1 Then
                totalInertiap = "EQU"
            Else
                totalInertiap = " x motor 1"
            End If

            ' This ratio and the ones below follow the same pattern as the ones above. Because the
            ' divisions are on Doubles, a zero in motor 1's entry yields Infinity or NaN, and that
            ' text is printed instead of the method stopping.
            Dim totalPower = Math.Round((CDbl(Me.MotPowerVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotPowerVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalPowerp = ""
            If totalPower = 1 Then
                totalPowerp = "EQU"
            Else
                totalPowerp = " x motor 1"
            End If

            Dim totalNomSpeed = Math.Round((CDbl(Me.MotNomSpeedVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotNomSpeedVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalNomSpeedp = ""
            If totalNomSpeed = 1 Then
                totalNomSpeedp = "EQU"
            Else
                totalNomSpeedp = " x motor 1"
            End If
            Dim totalMaxSpeed = Math.Round((CDbl(Me.MotMaxSpeedVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotMaxSpeedVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalMaxSpeedp = ""
            If totalMaxSpeed = 1 Then
                totalMaxSpeedp = "EQU"
            Else
                totalMaxSpeedp = " x motor 1"
            End If

            Dim totalVoltNomSpeed = Math.Round((CDbl(Me.MotVoltNomSpeedVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotVoltNomSpeedVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalVoltNomSpeedp = ""
            If totalVoltNomSpeed = 1 Then
                totalVoltNomSpeedp = "EQU"
            Else
                totalVoltNomSpeedp = " x motor 1"
            End If
            Dim totalVoltMaxSpeed = Math.Round((CDbl(Me.MotVoltMaxSpeedVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotVoltMaxSpeedVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalVoltMaxSpeedp = ""
            If totalVoltMaxSpeed = 1 Then
                totalVoltMaxSpeedp = "EQU"
            Else
                totalVoltMaxSpeedp = " x motor 1"
            End If

            Dim totalEMF = Math.Round((CDbl(Me.MotEMFVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotEMFVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalEMFp = ""
            If totalEMF = 1 Then
                totalEMFp = "EQU"
            Else
                totalEMFp = " x motor 1"
            End If
            ' The same factor appears above and below the division line, so this ratio equals the
            ' plain EMF ratio. For example, EMF values of 30 and 20 give 1.5 for both totalEMF and
            ' totalE_alpha.
            Dim totalE_alpha = Math.Round(((RpmToRadianFactor * CDbl(Me.MotEMFVar(Me.CmbMotXML2.SelectedIndex))) / (RpmToRadianFactor * CDbl(Me.MotEMFVar(Me.CmbMotXML1.SelectedIndex)))), 2)
            Dim totalE_alphap = ""
            If totalE_alpha = 1 Then
                totalE_alphap = "EQU"
            Else
                totalE_alphap = " x motor 1"
            End If
            Dim totalKT = Math.Round((CDbl(Me.MotKTVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotKTVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalKTp = ""
            If totalKT = 1 Then
                totalKTp = "EQU"
            Else
                totalKTp = " x motor 1"
            End If

            Dim totalStallTorque = Math.Round((CDbl(Me.MotStallTorqueVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotStallTorqueVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalStallTorquep = ""
            If totalStallTorque = 1 Then
                totalStallTorquep = "EQU"
            Else
                totalStallTorquep = " x motor 1"
            End If

            Dim totalNomTorque = Math.Round((CDbl(Me.MotNomTorqueVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotNomTorqueVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalNomTorquep = ""
            If totalNomTorque = 1 Then
                totalNomTorquep = "EQU"
            Else
                totalNomTorquep = " x motor 1"
            End If

            Dim totalMaxTorque = Math.Round((CDbl(Me.MotMaxTorqueVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotMaxTorqueVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalMaxTorquep = ""
            If totalMaxTorque = 1 Then
                totalMaxTorquep = "EQU"
            Else
                totalMaxTorquep = " x motor 1"
            End If

            Dim totalStallCurrent = Math.Round((CDbl(Me.MotStallCurrentVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotStallCurrentVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalStallCurrentp = ""
            If totalStallCurrent = 1 Then
                totalStallCurrentp = "EQU"
            Else
                totalStallCurrentp = " x motor 1"
            End If

            Dim totalNomCurrent = Math.Round((CDbl(Me.MotInomVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotInomVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalNomCurrentp = ""
            If totalNomCurrent = 1 Then
                totalNomCurrentp = "EQU"
            Else
                totalNomCurrentp = " x motor 1"
            End If

            Dim totalMaxCurrent = Math.Round((CDbl(Me.MotImaxVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotImaxVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalMaxCurrentp = ""
            If totalMaxCurrent = 1 Then
                totalMaxCurrentp = "EQU"
            Else
                totalMaxCurrentp = " x motor 1"
            End If

            ' The pole counts are read as Doubles, so 8 poles against 4 gives 2 and 6 against 4
            ' gives 1.5.
            Dim totalPoles = Math.Round((CDbl(Me.MotPoleVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotPoleVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalPolesp = ""
            If totalPoles = 1 Then
                totalPolesp = "EQU"
            Else
                totalPolesp = " x motor 1"
            End If

            Dim totalRes = Math.Round((CDbl(Me.MotResVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotResVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalResp = ""
            If totalRes = 1 Then
                totalResp = "EQU"
            Else
                totalResp = " x motor 1"
            End If

            Dim totalInd = Math.Round((CDbl(Me.MotIndVar(Me.CmbMotXML2.SelectedIndex)) / CDbl(Me.MotIndVar(Me.CmbMotXML1.SelectedIndex))), 2)
            Dim totalIndp = ""
            If totalInd = 1 Then
                totalIndp = "EQU"
            Else
                totalIndp = " x motor 1"
            End If

            ' Unlike the ratios above, these two use the form fields directly, with no array
            ' lookup or CDbl. Their values must be in place before MotPerCent runs.
            Dim totalElTimeCst = Math.Round(_motorElectricalConstant2 / _motorElectricalConstant1, 2)
            Dim totalElTimeCstp = ""
            If totalElTimeCst = 1 Then
                totalElTimeCstp = "EQU"
            Else
                totalElTimeCstp = " x motor 1"
            End If

            Dim totalMecTimeCst = Math.Round((_motorMechanicalConstant2 / _motorMechanicalConstant1), 2)
            Dim totalMecTimeCstp = ""
            If totalMecTimeCst = 1 Then
                totalMecTimeCstp = "EQU"
            Else
                totalMecTimeCstp = " x motor 1"
            End If

            ' Clearing first makes each call rebuild the whole list. RtfView only appends, so
            ' without this the lines from earlier selections would pile up.
            Me.RtfMotPerCent.Text = ""
            'colore bianco
            RtfView(RtfMotPerCent, "Differences:" & vbCr, SystemColors.Window)

            ' Every parameter writes exactly one line, either the ratio or an empty line. This
            ' keeps the row order fixed: flange, length, braked length, inertia, power, speeds,
            ' voltages, EMF, E_alpha, KT, torques, currents, poles, resistance, inductance, then
            ' the two time constants.
            If totalFlangep <> "EQU" Then
                RtfView(RtfMotPerCent, totalFlange & totalFlangep & vbCr, Color.Salmon)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Salmon)
            End If

            If totalLenghtp <> "EQU" Then
                RtfView(RtfMotPerCent, totalLenght & totalLenghtp & vbCr, Color.Salmon)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Salmon)
            End If

            ' The braked-length strings are compared with 0 through VB's implicit conversion. If
            ' either motor's value reads as zero, a blank line is written and no ratio is shown. A
            ' non-numeric string here throws, and control goes to the Catch.
            If Me.MotLenghtBrVar(Me.CmbMotXML1.SelectedIndex) = 0 Or
               Me.MotLenghtBrVar(Me.CmbMotXML2.SelectedIndex) = 0 Then
                RtfView(RtfMotPerCent, vbCr, Color.Salmon)
            ElseIf totalLenghtBRp <> "EQU" Then
                RtfView(RtfMotPerCent, totalLenghtBR & totalLenghtBRp & vbCr, Color.Salmon)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Salmon)
            End If

            If totalInertiap <> "EQU" Then
                RtfView(RtfMotPerCent, totalInertia & totalInertiap & vbCr, Color.Salmon)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Salmon)
            End If

            ' The colour argument changes by group of parameters. Power and speeds use SkyBlue,
            ' voltages and EMF use Yellow, KT and torques use PaleGreen, currents use Orange,
            ' poles and resistance and inductance use DeepSkyBlue, and the time constants use
            ' DeepPink.
            If totalPowerp <> "EQU" Then
                RtfView(RtfMotPerCent, totalPower & totalPowerp & vbCr, Color.SkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.SkyBlue)
            End If

            If totalNomSpeedp <> "EQU" Then
                RtfView(RtfMotPerCent, totalNomSpeed & totalNomSpeedp & vbCr, Color.SkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.SkyBlue)
            End If

            If totalMaxSpeedp <> "EQU" Then
                RtfView(RtfMotPerCent, totalMaxSpeed & totalMaxSpeedp & vbCr, Color.SkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.SkyBlue)
            End If

            If totalVoltNomSpeedp <> "EQU" Then
                RtfView(RtfMotPerCent, totalVoltNomSpeed & totalVoltNomSpeedp & vbCr, Color.Yellow)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Yellow)
            End If

            If totalVoltMaxSpeedp <> "EQU" Then
                RtfView(RtfMotPerCent, totalVoltMaxSpeed & totalVoltMaxSpeedp & vbCr, Color.Yellow)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Yellow)
            End If
            If totalEMFp <> "EQU" Then
                RtfView(RtfMotPerCent, totalEMF & totalEMFp & vbCr, Color.Yellow)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Yellow)
            End If
            If totalE_alphap <> "EQU" Then
                RtfView(RtfMotPerCent, totalE_alpha & totalE_alphap & vbCr, Color.Yellow)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Yellow)
            End If
            ' When the KT line is shown it uses PaleGreen. Its blank line in the Else branch uses
            ' Yellow.
            If totalKTp <> "EQU" Then
                RtfView(RtfMotPerCent, totalKT & totalKTp & vbCr, Color.PaleGreen)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Yellow)
            End If

            If totalStallTorquep <> "EQU" Then
                RtfView(RtfMotPerCent, totalStallTorque & totalStallTorquep & vbCr, Color.PaleGreen)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.PaleGreen)
            End If

            If totalNomTorquep <> "EQU" Then
                RtfView(RtfMotPerCent, totalNomTorque & totalNomTorquep & vbCr, Color.PaleGreen)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.PaleGreen)
            End If

            If totalMaxTorquep <> "EQU" Then
                RtfView(RtfMotPerCent, totalMaxTorque & totalMaxTorquep & vbCr, Color.PaleGreen)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.PaleGreen)
            End If

            If totalStallCurrentp <> "EQU" Then
                RtfView(RtfMotPerCent, totalStallCurrent & totalStallCurrentp & vbCr, Color.Orange)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Orange)
            End If

            If totalNomCurrentp <> "EQU" Then
                RtfView(RtfMotPerCent, totalNomCurrent & totalNomCurrentp & vbCr, Color.Orange)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Orange)
            End If

            If totalMaxCurrentp <> "EQU" Then
                RtfView(RtfMotPerCent, totalMaxCurrent & totalMaxCurrentp & vbCr, Color.Orange)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.Orange)
            End If

            If totalPolesp <> "EQU" Then
                RtfView(RtfMotPerCent, totalPoles & totalPolesp & vbCr, Color.DeepSkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.DeepSkyBlue)
            End If

            If totalResp <> "EQU" Then
                RtfView(RtfMotPerCent, totalRes & totalResp & vbCr, Color.DeepSkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.DeepSkyBlue)
            End If

            If totalIndp <> "EQU" Then
                RtfView(RtfMotPerCent, totalInd & totalIndp & vbCr, Color.DeepSkyBlue)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.DeepSkyBlue)
            End If

            If totalElTimeCstp <> "EQU" Then
                RtfView(RtfMotPerCent, totalElTimeCst & totalElTimeCstp & vbCr, Color.DeepPink)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.DeepPink)
            End If

            If totalMecTimeCstp <> "EQU" Then
                RtfView(RtfMotPerCent, totalMecTimeCst & totalMecTimeCstp & vbCr, Color.DeepPink)
            Else
                RtfView(RtfMotPerCent, vbCr, Color.DeepPink)
            End If
        Catch ex As Exception
            ' Any exception, such as a bad index or an unparsable string, ends the method with
            ' a message. Lines already appended are cleared from RtfMotPerCent, so the box does
            ' not hold only part of the list.
            Me.RtfMotPerCent.Text = ""
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

#End Region

#Region "DRV varie e GDPS"

    ''' <summary>
    ''' Each RtfView append changes the text and fires this handler, which puts the caret back at
    ''' position 0 after every line.
    ''' </summary>
    Private Sub RtfDrv1_TextChanged(sender As Object, e As EventArgs) Handles DriveTextBox1.TextChanged
        Me.DriveTextBox1.SelectionStart = 0
    End Sub

    Private Sub RtfDrv2_TextChanged(sender As Object, e As EventArgs) Handles DriveTextBox2.TextChanged
        Me.DriveTextBox2.SelectionStart = 0
    End Sub
    ''' <summary>
    ''' Index 0 acts as the no-drive entry. A selection above 0 unlocks the second drive combo.
    ''' Otherwise the second combo is reset and locked so it cannot hold a drive without a first
    ''' one. The details are then written for whatever index is selected, including 0.
    ''' </summary>
    Private Sub CmbDrvXML1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DriveCatalogCombo1.SelectedIndexChanged
        Try
            If Me.DriveCatalogCombo1.SelectedIndex > 0 Then
                Me.DriveCatalogCombo2.Enabled = True
            Else
                ' Setting index 0 happens before disabling. It can raise DriveCatalogCombo2's own
                ' SelectedIndexChanged, and it ensures the check at the end of this method skips
                ' DrvPerCent.
                Me.DriveCatalogCombo2.SelectedIndex = 0
                Me.DriveCatalogCombo2.Enabled = False
            End If

            ' Clears the box so the appended lines below replace the previous drive's details
            ' instead of adding to them.
            Me.DriveTextBox1.Text = ""

            'colore bianco
            RtfView(DriveTextBox1, DrvSupplier(DriveCatalogCombo1.SelectedIndex) & vbCr, SystemColors.Window)
            ' The lines go in a fixed order: supplier, type, supply, AC, nominal and maximum
            ' current, band, capacity, brake resistor, threshold, overvoltage, then the two
            ' dimension entries. All of them are read at DriveCatalogCombo1.SelectedIndex. A
            ' SelectedIndex of -1 throws here and the Catch reports it.
            RtfView(DriveTextBox1, DrvTypeVar(DriveCatalogCombo1.SelectedIndex) & vbCr, SystemColors.Window)
            'colore arancio
            RtfView(DriveTextBox1, DrvSupplyVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox1, DrvAcVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox1, DrvInomVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Orange)
            RtfView(DriveTextBox1, DrvImaxVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Orange)
            'colore verde
            RtfView(DriveTextBox1, DrvBandVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.PaleGreen)
            'colore blu
            RtfView(DriveTextBox1, DrvCapaVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.SkyBlue)
            'colore bianco
            RtfView(DriveTextBox1, DrvRbrakeVar(DriveCatalogCombo1.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox1, DrvThresholdVar(DriveCatalogCombo1.SelectedIndex) & vbCr, SystemColors.Window)
            RtfView(DriveTextBox1, DrvOvervoltVar(DriveCatalogCombo1.SelectedIndex) & vbCr, SystemColors.Window)
            'colore giallo
            RtfView(DriveTextBox1, DrvDimVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Yellow)
            RtfView(DriveTextBox1, GDPSDimVar(DriveCatalogCombo1.SelectedIndex) & vbCr, Color.Yellow)

            ' The comparison with the second drive runs only when both combos have a real
            ' selection. After the reset above, DriveCatalogCombo2 is at 0 whenever the first
            ' combo is at 0 or below, so the comparison is skipped.
            If Me.DriveCatalogCombo2.SelectedIndex > 0 Then
                DrvPerCent()
            End If
            ' The Integer index is converted to text implicitly. This label update comes after the
            ' drive lines and the comparison, so it is skipped if anything above throws.
            Me.LblIdxDrv1.Text = Me.DriveCatalogCombo1.SelectedIndex
        Catch ex As Exception
            ' Err is filled from the caught exception, so the message shows its number and
            ' description. Err.Clear then resets it, and any lines already appended remain in
            ' DriveTextBox1.
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

#End Region
End Class
