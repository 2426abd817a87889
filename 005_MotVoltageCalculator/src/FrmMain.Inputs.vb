Imports System.Math
Imports System.ComponentModel
Imports System.IO
Imports System.Xml

Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Form Interface"
#End Region
#Region "Load Drive XML"
    ''' <summary>
    ''' Fills the parallel motor arrays and the motor combo box from the shared XML motor list, then
    ''' clears the input fields through EraseAll.
    ''' </summary>
    Private Sub ReadXMLMotDrv()
        Try
            CmbMotXML.Items.Clear()
            Dim srcMotDrv As New XmlDocument
            srcMotDrv.Load(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlMotorList.xml")
            ' Every MotorDataSet element anywhere under the root becomes one motor entry, in
            ' document order.
            Using xmlNodes As XmlNodeList = srcMotDrv.DocumentElement.GetElementsByTagName("MotorDataSet")
                Dim Nodecount As Integer = xmlNodes.Count
                Dim xmlNode As XmlNode
                ' Each pass re-creates every array with the same upper bound Nodecount, so each
                ' array holds Nodecount + 1 slots and the last one stays Nothing. With no
                ' MotorDataSet elements the loop body never runs and the arrays are left
                ' unchanged.
                For Each xmlNode In xmlNodes
                    ReDim MotTypeVar(Nodecount)
                    ReDim MotInertiaVar(Nodecount)
                    ReDim MotPoleVar(Nodecount)
                    ReDim MotPowerVar(Nodecount)
                    ReDim MotNomSpeedVar(Nodecount)
                    ReDim MotMaxSpeedVar(Nodecount)
                    ReDim MotEMFVar(Nodecount)
                    ReDim MotStallTorqueVar(Nodecount)
                    ReDim MotNomTorqueVar(Nodecount)
                    ReDim MotMaxTorqueVar(Nodecount)
                    ReDim MotKTVar(Nodecount)
                    ReDim MotIstallVar(Nodecount)
                    ReDim MotInomVar(Nodecount)
                    ReDim MotImaxVar(Nodecount)
                    ReDim MotResVar(Nodecount)
                    ReDim MotIndVar(Nodecount)
                    ReDim MotSupplier(Nodecount)
                Next

                ' Starts at -1 so the first dataset lands at index 0.
                Dim n As Integer = -1

                For Each xmlNode In xmlNodes
                    n += 1
                    ' Children are matched by local name, and unknown elements are ignored. A
                    ' dataset missing a field leaves that array slot as Nothing.
                    For Each tmpStr As XmlNode In xmlNode.ChildNodes
                        Select Case tmpStr.LocalName
                            Case "MotorType"
                                MotTypeVar(n) = tmpStr.InnerText
                                ' Only MotorType adds a combo entry, so combo index i matches
                                ' array index i only while every dataset has a MotorType element.
                                CmbMotXML.Items.Add(tmpStr.InnerText)
                            Case "RotorInertia"
                                MotInertiaVar(n) = tmpStr.InnerText
                            Case "PolePairs"
                                MotPoleVar(n) = tmpStr.InnerText
                            Case "NomPower"
                                MotPowerVar(n) = tmpStr.InnerText
                            Case "NomSpeed"
                                MotNomSpeedVar(n) = tmpStr.InnerText
                            Case "MaxSpeed"
                                MotMaxSpeedVar(n) = tmpStr.InnerText
                            Case "EMF"
                                MotEMFVar(n) = tmpStr.InnerText
                            Case "StallTorque"
                                MotStallTorqueVar(n) = tmpStr.InnerText
                            Case "NomTorque"
                                MotNomTorqueVar(n) = tmpStr.InnerText
                            Case "MaxTorque"
                                MotMaxTorqueVar(n) = tmpStr.InnerText
                            Case "KT"
                                MotKTVar(n) = tmpStr.InnerText
                            Case "StallCurrent"
                                MotIstallVar(n) = tmpStr.InnerText
                            Case "NomCurrent"
                                MotInomVar(n) = tmpStr.InnerText
                            Case "MaxCurrent"
                                MotImaxVar(n) = tmpStr.InnerText
                            Case "Resistance"
                                MotResVar(n) = tmpStr.InnerText
                            Case "Inductance"
                                MotIndVar(n) = tmpStr.InnerText
                            Case "MotorSupplier"
                                MotSupplier(n) = tmpStr.InnerText
                        End Select
                    Next
                Next
            End Using
            EraseAll()

        Catch ex As Exception
            ' Err.Number is filled from the caught exception, so failures are sorted by their
            ' Visual Basic error code. Any other code is shown together with the exception
            ' message. Every branch leaves without calling EraseAll.
            Select Case Err.Number
                Case 5 '--------------------------- File empty
                    MessageBox.Show("Empty file!", "Motors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                Case 53, 76
                    MessageBox.Show("XML motors & drives list not found. Install before the Motors & Drives libraries for ZALROVEX CONSULTING Dimensioning Tools to use directly ZALROVEX CONSULTING motors & drives data.", "Motors & drives libraries not installed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Case Else
                    MessageBox.Show(Err.Number & " " & ex.Message)
                    Err.Clear()
                    Exit Sub
            End Select
        End Try
    End Sub

    Private Sub SaveFile_Click(sender As Object, e As EventArgs) Handles SaveFile.Click
        WriteXml()
    End Sub

    Private Sub MnuLoadXML_Click(sender As Object, e As EventArgs) Handles MnuLoadXML.Click
        MotCalcAck = False
        ReadXml()
    End Sub

    ''' <summary>
    ''' Loads a project file written as plain lines in a fixed order. Each text assignment fires
    ''' that box's TextChanged handler, so values are parsed and VoltageCalculation runs after every
    ''' line read.
    ''' </summary>
    Private Sub MnuDataInfMotCalc_Click_1(sender As Object, e As EventArgs) Handles MnuDataInfMotCalc.Click
        Try
            Using CfgOpen = New OpenFileDialog
                With CfgOpen
                    .InitialDirectory = FilesPathMc
                    .Title = "Load data from ZALROVEX CONSULTING Motion Calculator"
                    .Filter = "Motion Calculator file (*.amvc)|*.amvc"

                    Dim result As DialogResult = .ShowDialog()

                    If result = Windows.Forms.DialogResult.OK Then
                        ' Fields are cleared before reading, so a field the file does not set is
                        ' left empty rather than keeping the previous motor's value.
                        EraseAll()
                        ConfigFileVolt = .FileName
                        CfgOpen.FileName = ""
                        ' File number 1 is used here and closed again in the Catch block, so a
                        ' read that fails part-way does not leave the file open.
                        FileOpen(1, ConfigFileVolt, OpenMode.Input)
                        ' The line order must match the order the file was written in, because
                        ' nothing in the file labels its values.
                        TxtProject.Text = LineInput(1)
                        TxtPole.Text = LineInput(1)
                        TxtRes.Text = LineInput(1)
                        TxtInd.Text = LineInput(1)
                        TxtKe.Text = LineInput(1)
                        TxtIstall.Text = LineInput(1)
                        TxtImax.Text = LineInput(1)
                        TxtTorque.Text = LineInput(1)
                        TxtSpeed.Text = LineInput(1)
                        TxtMstall.Text = LineInput(1)
                        TxtMmax.Text = LineInput(1)
                        ' The last three lines are the trapeze, S cubic and S sinus flags, parsed
                        ' by CBool, so each line must hold text CBool accepts, such as True or
                        ' False.
                        Dim Trapeze As Boolean = CBool(LineInput(1))
                        Dim Cub As Boolean = CBool(LineInput(1))
                        Dim Sinus As Boolean = CBool(LineInput(1))
                        RdbContRun.Checked = False

                        ' Both flags are set before the profile buttons are restored below.
                        ' Checking one of those buttons runs SegmentTreatment and recalculates.
                        AccAck = True : MotCalcAck = True
                        FileClose(1)

                        ' Applied after the file is closed, so the handlers they fire run with no
                        ' file open.
                        RdbAccTrap.Checked = Trapeze
                        RdbAccCub.Checked = Cub
                        RdbAccSin.Checked = Sinus
                    Else
                        MotCalcAck = False
                    End If
                End With
            End Using
        Catch ex As Exception
            MessageBox.Show(Err.Number & " " & ex.Message)
            Err.Clear()
            FileClose(1)
        End Try
    End Sub

    Private Sub ClearData_Click(sender As Object, e As EventArgs) Handles ClearData.Click
        EraseAll()
    End Sub
#End Region
#Region "On Top"
    ''' <summary>
    ''' Toggles the form's TopMost state and the menu check mark together. Turning it off also hides
    ''' FrmData and FrmEMF.
    ''' </summary>
    Private Sub MnuOnTop_Click(sender As Object, e As EventArgs) Handles MnuOnTop.Click
        Select Case MnuOnTop.Checked
            Case False
                Me.TopMost = True
                MnuOnTop.Checked = True
            Case True
                Me.TopMost = False
                MnuOnTop.Checked = False
                FrmData.Hide()
                FrmEMF.Hide()
        End Select
    End Sub
#End Region
#Region "Help"
    Private Sub Help_Calculation_Click(sender As Object, e As EventArgs) Handles Help_Calculation.Click
        ShowHelp("\VoltageCalculator_MotorVoltage.htm")
    End Sub

    Private Sub Help_EMF_Click(sender As Object, e As EventArgs) Handles Help_EMF.Click
        ShowHelp("\VoltageCalculator_ChangeEMF.htm")
    End Sub

    Private Sub Help_Reactor_Click(sender As Object, e As EventArgs) Handles Help_Reactor.Click
        ShowHelp("\VoltageCalculator_Reactor.htm")
    End Sub

    Private Sub MnuCopy_Click(sender As Object, e As EventArgs) Handles MnuCopy.Click
        CopyResults()
    End Sub
#End Region
#Region "Calculation Data"
    Private Sub TxtMotType_TextChanged(sender As Object, e As System.EventArgs) Handles TxtMotType.TextChanged
        SelectedMotor = TxtMotType.Text
    End Sub

    ''' <summary>
    ''' An empty box is refilled with "1". Passing the text through CShort normalises it, so "07"
    ''' becomes "7" before PolePair is set.
    ''' </summary>
    Private Sub TxtPole_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtPole.TextChanged
        TxtFilter(TxtPole)
        If TxtPole.Text = "" Then TxtPole.Text = "1"

        TxtPole.Text = CStr(CShort(Min(Val(TxtPole.Text), Short.MaxValue)))

        PolePair = CShort(TxtPole.Text)

        VoltageCalculation()
    End Sub

    Private Sub TxtKe_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtKe.TextChanged
        ' Empty text stops here, so EMFrad, Kt and the results keep their previous values until a
        ' number is typed.
        TxtFilter(TxtKe)
        If TxtKe.Text = "" Then Exit Sub
        EMFrad = Val(TxtKe.Text)
        ' Example: EMFrad 0.5 gives 0.5 × 104.7198 = 52.36, which is shown rounded to one decimal
        ' as "= 52.4 Vrms/1000 rpm".
        If EMFrad > 0 Then
            LblKeV.Text = "= " & CStr(Round(EMFrad * KeRad, 1)) & " Vrms/1000 rpm"
        Else
            LblKeV.Text = ""
        End If

        ' Kt is EMFrad times √3, so EMFrad 0.5 gives 0.866 Nm/Arms. A zero EMF blanks both labels.
        KtMot = EMFrad * Sqrt(3)
        If KtMot > 0 Then
            CalculatedKt = CStr(Round(KtMot, 3))
            LblKt.Text = CalculatedKt & " Nm/Arms"
        Else
            LblKt.Text = ""
        End If

        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    ''' <summary>
    ''' Converts the per-1000 rpm entry into TxtKe instead of setting EMFrad directly. Writing TxtKe
    ''' fires its handler, which then sets EMFrad and Kt and recalculates.
    ''' </summary>
    Private Sub TxtKeV_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtKeV.TextChanged
        TxtFilter(TxtKeV)
        If TxtKeV.Text = "" Then Exit Sub
        EMFkRMP = Val(TxtKeV.Text)
        ' Rounded to three decimals first. Example: 60 / 104.7198 = 0.57296, which becomes 0.573,
        ' and LblKeV then shows 0.573 × 104.7198 = 60.0.
        Dim tEMFrad As Double = Round(EMFkRMP / KeRad, 3)
        TxtKe.Text = CStr(tEMFrad)
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtRes_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtRes.TextChanged
        TxtFilter(TxtRes)
        If TxtRes.Text = "" Then Exit Sub
        PhPhR = Val(TxtRes.Text)
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtInd_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtInd.TextChanged
        TxtFilter(TxtInd)
        If TxtInd.Text = "" Then Exit Sub
        ' The typed value is divided by 1000 before use, so an entry of 12.5 is stored as 0.0125.
        PhPhL = Val(TxtInd.Text) / 1000
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtIstall_TextChanged(sender As Object, e As EventArgs) Handles TxtIstall.TextChanged
        TxtFilter(TxtIstall)
        If TxtIstall.Text = "" Then Exit Sub
        IstallMot = Val(TxtIstall.Text)
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtImax_TextChanged(sender As Object, e As EventArgs) Handles TxtImax.TextChanged
        TxtFilter(TxtImax)
        If TxtImax.Text = "" Then Exit Sub
        ImaxMot = Val(TxtImax.Text)
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtMstall_TextChanged(sender As Object, e As EventArgs) Handles TxtMstall.TextChanged
        TxtFilter(TxtMstall)
        If TxtMstall.Text = "" Then Exit Sub
        MotStallTorque = Val(TxtMstall.Text)
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtMmax_TextChanged(sender As Object, e As EventArgs) Handles TxtMmax.TextChanged
        TxtFilter(TxtMmax)
        If TxtMmax.Text = "" Then Exit Sub
        MotMaxTorque = Val(TxtMmax.Text)
        VoltageCalculation()
        ShowbtnNewEMF()
    End Sub

    Private Sub TxtTorque_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtTorque.TextChanged
        TxtTorque_Assignation()
    End Sub

    ''' <summary>
    ''' Kept apart from the event handler so the torque can be re-read and recalculated with the
    ''' same filtering.
    ''' </summary>
    Private Sub TxtTorque_Assignation()
        TxtFilter(TxtTorque)
        If TxtTorque.Text = "" Then Exit Sub
        AppTorque = Val(TxtTorque.Text)
        VoltageCalculation()
    End Sub

    Private Sub TxtSpeed_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles TxtSpeed.TextChanged
        TxtSpeed_Assignation()
    End Sub

    Private Sub TxtSpeed_Assignation()
        TxtFilter(TxtSpeed)
        If TxtSpeed.Text = "" Then Exit Sub
        AppSpeed = Val(TxtSpeed.Text)

        VoltageCalculation()
    End Sub

    ''' <summary>
    ''' Cleans a numeric box in place. Commas become dots and minus signs are removed, so parsed
    ''' values are never negative.
    ''' </summary>
    Private Sub TxtFilter(tmpBox As TextBox)
        Try
            ' An empty box is accepted as it is (Replace would give Nothing, and writing that back
            ' raises TextChanged again under Mono).
            If tmpBox.Text = "" Then Exit Sub
            tmpBox.Text = Replace(tmpBox.Text, ",", ".")
            tmpBox.Text = Replace(tmpBox.Text, "-", "")

            ' The caret is moved to the end before the check and again after the trim, because
            ' only the last character is tested. A bad character typed in the middle is not
            ' removed.
            tmpBox.SelectionStart = Strings.Len(tmpBox.Text)
            ' Drops the final character when it is neither a digit nor a dot, so "12a" becomes
            ' "12". Changing Text here fires the box's TextChanged handler again with the trimmed
            ' value.
            If (Not (IsNumeric(Strings.Right(tmpBox.Text, 1)) Or Strings.Right(tmpBox.Text, 1) = ".")) AndAlso Len(tmpBox.Text) > 0 Then
                tmpBox.Text = Strings.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
                tmpBox.SelectionStart = Len(tmpBox.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try
    End Sub

#End Region
#Region "Applied Current Field"
    Private Sub LblCurrFact_MouseHover(sender As Object, e As EventArgs) Handles LblCurrFact.MouseHover
        ' The tooltip text is set again on every hover. The label turns green until the mouse
        ' leaves, when MouseLeave restores the window colour.
        ToolTip1.SetToolTip(LblCurrFact, "Requiered motor current calculation:" & Chr(13) & " - constant speed = Iapp / Inom motor" & Chr(13) & " - acceleration = Iapp / Imax motor ")
        LblCurrFact.BackColor = Color.PaleGreen
    End Sub

    Private Sub LblCurrFact_MouseLeave(sender As Object, e As EventArgs) Handles LblCurrFact.MouseLeave
        LblCurrFact.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. It hides the acceleration-torque labels and labels the
    ''' current factor against the low-speed current.
    ''' </summary>
    Private Sub RdbContRun_CheckedChanged(sender As Object, e As EventArgs) Handles RdbContRun.CheckedChanged
        LblEg2.Visible = False : LblImax.Visible = False : LblValAccTorque.Visible = False : LblTxtAccTorque.Visible = False
        LblIstallImax.Text = "of motor low speed current"
        ' AccAck is cleared before CheckReactor and VoltageCalculation run, so any of them reading
        ' it sees the constant-speed state.
        AccAck = False : CheckReactor() : VoltageCalculation()
    End Sub

    Private Sub RdbAccTrap_CheckedChanged(sender As Object, e As EventArgs) Handles RdbAccTrap.CheckedChanged
        ' Each profile button records its profile name and then shares SegmentTreatment. These
        ' handlers also fire when the button is unchecked.
        AccProfile = "trapezoid" : SegmentTreatment()
    End Sub

    Private Sub RdbAccCub_CheckedChanged(sender As Object, e As EventArgs) Handles RdbAccCub.CheckedChanged
        AccProfile = "S cubic" : SegmentTreatment()
    End Sub

    Private Sub RdbAccSin_CheckedChanged(sender As Object, e As EventArgs) Handles RdbAccSin.CheckedChanged
        AccProfile = "S sinus" : SegmentTreatment()
    End Sub

    ''' <summary>
    ''' Shows the acceleration-torque labels, labels the current factor against the motor maximal
    ''' current, and sets AccAck before the reactor check and the recalculation.
    ''' </summary>
    Private Sub SegmentTreatment()
        LblEg2.Visible = True : LblImax.Visible = True : LblValAccTorque.Visible = True : LblTxtAccTorque.Visible = True
        LblIstallImax.Text = "of motor maximal current"

        AccAck = True : CheckReactor() : VoltageCalculation()
    End Sub
#End Region
#Region "Add Reactor Calculator"
    ''' <summary>
    ''' Refreshes the reactor ratio and results before CheckReactor runs, and only then brings
    ''' FrmReactor forward.
    ''' </summary>
    Private Sub ChkAddReactor_CheckedChanged_1(sender As Object, e As EventArgs) Handles ChkAddReactor.CheckedChanged
        StartFrmMain() : AddReactor() : CheckReactor()

        FrmReactor.OnTop()
    End Sub

    ''' <summary>
    ''' Reads the reactor ratio from the FrmReactor scroll bar in tenths of a percent. A scroll
    ''' value of 35 shows "3.5%" and sets Zpercent to 3.5 before the voltage is recalculated.
    ''' </summary>
    Public Sub AddReactor()
        FrmReactor.Label13.Text = String.Format("{0}%", CStr(FrmReactor.ScrImpRatio.Value / 10))

        Zpercent = Val(FrmReactor.ScrImpRatio.Value / 10)
        VoltageCalculation()
    End Sub
#End Region
End Class
