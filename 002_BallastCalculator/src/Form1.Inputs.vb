Imports System.Xml
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    'init
    Private Sub InitForm()
        ' When the catalogue lists have loaded (XMLack still False), both combos go back to their
        ' first entry and their text is blanked, so no catalogue item shows as chosen. Once XMLack
        ' has been set by a load failure, the combos are left alone.
        If XMLack = False Then
            CmbMotXML.SelectedIndex = 0
            CmbDrvXML.SelectedIndex = 0
            CmbMotXML.Text = ""
            CmbDrvXML.Text = ""
        End If
        TxtMotType.Text = ""
        TxtDrvType.Text = ""
        TextFile.Text = ""

        ' Each assignment below raises that box's TextChanged handler. So every default is
        ' filtered, copied into its shared field and followed by a fresh InitCalcR run before the
        ' next line executes.
        TxtJtot.Text = "0"
        TxtMload.Text = "0"
        TxtTdec.Text = "0"
        TxtTcycle.Text = "0"
        TxtN1.Text = "0"
        TxtN2.Text = "0"
        RadioButton1.Checked = True
        RadioButton3.Checked = True

        TxtRmot.Text = "0"
        TxtKtMot.Text = "0"
        TxtInomMot.Text = "0"
        TxtImaxMot.Text = "0"
        ' Efficiency starts at 1, which is also the upper limit that TextEff_TextChanged enforces,
        ' rather than 0 like the other inputs.
        TxtEff.Text = "1"

        TxtInomVar.Text = "0"
        TxtImaxVar.Text = "0"
        TxtThresholdDrive.Text = "0"
        TxtRmin.Text = "0"
        TxtAC.Text = "0"
        TxtCapaDrive.Text = "0"
        TxtUover.Text = "0"

        ' Result boxes are emptied. The boxes after them are reset to "0" instead because their
        ' handlers parse with CDbl, which throws on empty text and would leave the shared value as
        ' it was.
        TxtLoadPower.Text = ""
        TxtMotPower.Text = ""
        TxtElecPower.Text = ""
        TxtResVal.Text = ""
        TxtResAvPower.Text = ""
        TxtResMaxPower.Text = ""

        TxtAverageI.Text = "0"
        TxtAverageS.Text = "0"
        TxtRegPhase.Text = "0"
        TxtAverageT.Text = "0"
        TxtAverageP.Text = "0"
        TxtCalcEnergy.Text = "0"
        ' TextAssignment runs only after every default and the handler chain it triggers have
        ' settled.
        TextAssignment()

    End Sub

    'load XML lists
    'be cautious: it doesn't verify data value string length, it loads the string data only
    Private Sub ReadXMLMotDrv()
        Try
            ' The combo is cleared first so that a reload does not append duplicate entries.
            CmbMotXML.Items.Clear()
            Dim motorDoc As XmlDocument = New XmlDocument()
            ' With no resolver, the parser does not fetch external DTDs or entities referenced by
            ' the catalogue file.
            motorDoc.XmlResolver = Nothing
            ' The catalogue is read from a fixed file under the machine-wide common application
            ' data folder. Any load or parse failure jumps to the Catch below.
            motorDoc.Load(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\ZalrovexDimToolsSuite10\XmlMotorList.xml")
            ' GetElementsByTagName collects every MotorDataSet element under the root in document
            ' order. That order becomes the index shared by all the motor arrays and the combo
            ' items.
            Using root As XmlNodeList = motorDoc.DocumentElement.GetElementsByTagName("MotorDataSet")
                Dim nodeTO As XmlNode
                Dim count As Integer = root.Count
                For Each nodeTO In root
                    ' ReDim with count gives an upper bound of count, so there are count + 1
                    ' slots: for 3 data sets, slots 0 to 3 exist and slot 3 stays Nothing. Each
                    ' pass recreates the same empty arrays, discarding earlier contents.
                    ReDim MotTypeVar(count)
                    ReDim MotInertiaVar(count)
                    ReDim MotPoleVar(count)
                    ReDim MotPowerVar(count)
                    ReDim MotNomSpeedVar(count)
                    ReDim MotMaxSpeedVar(count)
                    ReDim MotEMFVar(count)
                    ReDim MotStallTorqueVar(count)
                    ReDim MotNomTorqueVar(count)
                    ReDim MotMaxTorqueVar(count)
                    ReDim MotKTVar(count)
                    ReDim MotStallCurrentVar(count)
                    ReDim MotInomVar(count)
                    ReDim MotImaxVar(count)
                    ReDim MotResVar(count)
                    ReDim MotIndVar(count)
                    ReDim MotSupplier(count)
                Next
                ' l starts at -1 and is incremented before the children are read, so the first
                ' data set fills slot 0.
                Dim l As Integer = -1
                For Each nodeTO In root
                    Dim nodeT2 As XmlNode
                    l = l + 1
                    For Each nodeT2 In nodeTO.ChildNodes
                        ' Values are stored as raw strings with no numeric check. A data set
                        ' missing an element leaves that slot Nothing, and unknown element names
                        ' are ignored.
                        Select Case nodeT2.LocalName
                            Case "MotorType"
                                MotTypeVar(l) = nodeT2.InnerText
                                ' One combo item is added per MotorType element, so combo index i
                                ' matches array slot i only when every data set has exactly one
                                ' MotorType.
                                CmbMotXML.Items.Add(nodeT2.InnerText)
                            Case "RotorInertia"
                                MotInertiaVar(l) = nodeT2.InnerText
                            Case "PolePairs"
                                MotPoleVar(l) = nodeT2.InnerText
                            Case "NomPower"
                                MotPowerVar(l) = nodeT2.InnerText
                            Case "NomSpeed"
                                MotNomSpeedVar(l) = nodeT2.InnerText
                            Case "MaxSpeed"
                                MotMaxSpeedVar(l) = nodeT2.InnerText
                            Case "EMF"
                                MotEMFVar(l) = nodeT2.InnerText
                            Case "StallTorque"
                                MotStallTorqueVar(l) = nodeT2.InnerText
                            Case "NomTorque"
                                MotNomTorqueVar(l) = nodeT2.InnerText
                            Case "MaxTorque"
                                MotMaxTorqueVar(l) = nodeT2.InnerText
                            Case "KT"
                                MotKTVar(l) = nodeT2.InnerText
                            Case "StallCurrent"
                                MotStallCurrentVar(l) = nodeT2.InnerText
                            Case "NomCurrent"
                                MotInomVar(l) = nodeT2.InnerText
                            Case "MaxCurrent"
                                MotImaxVar(l) = nodeT2.InnerText
                            Case "Resistance"
                                MotResVar(l) = nodeT2.InnerText
                            Case "Inductance"
                                MotIndVar(l) = nodeT2.InnerText
                            Case "MotorSupplier"
                                MotSupplier(l) = nodeT2.InnerText
                        End Select
                    Next
                Next
            End Using

            ' The drive catalogue follows the same steps as the motor one: clear the combo, size
            ' the arrays from the DriveDataSet count, then fill slot l and the combo in document
            ' order.
            CmbDrvXML.Items.Clear()
            Dim driveDoc As XmlDocument = New XmlDocument()
            driveDoc.XmlResolver = Nothing
            driveDoc.Load(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\ZalrovexDimToolsSuite10\XmlDriveList.xml")
            Using root As XmlNodeList = driveDoc.DocumentElement.GetElementsByTagName("DriveDataSet")
                Dim nodeTO As XmlNode
                Dim count As Integer = root.Count
                For Each nodeTO In root
                    ReDim DrvTypeVar(count)
                    ReDim DrvSupplyVar(count)
                    ReDim DrvAcVar(count)
                    ReDim DrvInomVar(count)
                    ReDim DrvImaxVar(count)
                    ReDim DrvBandVar(count)
                    ReDim DrvCapaVar(count)
                    ReDim DrvRbrakeVar(count)
                    ReDim DrvThresholdVar(count)
                    ReDim DrvOvervoltVar(count)
                    ReDim DrvSupplier(count)
                Next
                Dim l As Integer = -1
                For Each nodeTO In root
                    Dim nodeT2 As XmlNode
                    l = l + 1
                    For Each nodeT2 In nodeTO.ChildNodes
                        Select Case nodeT2.LocalName
                            Case "DriveType"
                                DrvTypeVar(l) = nodeT2.InnerText
                                CmbDrvXML.Items.Add(nodeT2.InnerText)
                            Case "MainsInfo"
                                DrvSupplyVar(l) = nodeT2.InnerText
                            Case "AcMains"
                                DrvAcVar(l) = nodeT2.InnerText
                            Case "NomCurrent"
                                DrvInomVar(l) = nodeT2.InnerText
                            Case "MaxCurrent"
                                DrvImaxVar(l) = nodeT2.InnerText
                            Case "Band"
                                DrvBandVar(l) = nodeT2.InnerText
                            Case "Capacitor"
                                DrvCapaVar(l) = nodeT2.InnerText
                            Case "Resistor"
                                DrvRbrakeVar(l) = nodeT2.InnerText
                            Case "Threshold"
                                DrvThresholdVar(l) = nodeT2.InnerText
                            Case "Overvoltage"
                                DrvOvervoltVar(l) = nodeT2.InnerText
                            Case "DriveSupplier"
                                DrvSupplier(l) = nodeT2.InnerText
                        End Select
                    Next
                Next

            End Using

            ' After a reload, the combos again show their first entry with blank text.
            If XMLack = False Then
                CmbMotXML.SelectedIndex = 0
                CmbDrvXML.SelectedIndex = 0
                CmbMotXML.Text = ""
                CmbDrvXML.Text = ""
            End If

        Catch ex As Exception
            ' Err.Number is taken from the caught exception. Loading stops at the failure, so
            ' motor arrays already filled stay in place if only the drive file fails.
            Select Case Err.Number
                Case 5
                    MessageBox.Show("Empty file!", "Motors & drives list", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    XMLack = True
                    Exit Sub
                ' Setting XMLack here makes InitForm and the end of this method skip the combo
                ' resets from then on.
                Case 53, 76
                    MessageBox.Show("XML motors & drives list not found. Install before the Motors & Drives libraries for ZALROVEX CONSULTING Dimensioning Tools to use directly ZALROVEX CONSULTING motors & drives data.", "Motors & drives list not installed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    XMLack = True
                    Exit Sub
                Case Else
                    ' Any other error is reported, and the form keeps whatever lists were filled
                    ' before the failure.
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    XMLack = True
            End Select
        End Try

    End Sub
    ' Mot res, kt, Inom, Imax pars
    Private Sub TextRmot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRmot.TextChanged
        ' Motor and drive parameter handlers like this one filter the box and rerun InitCalcR
        ' without storing a shared field themselves.
        TextFilter(TxtRmot)
        InitCalcR()
    End Sub
    Private Sub TextKtMot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtKtMot.TextChanged
        TextFilter(TxtKtMot)
        InitCalcR()
    End Sub
    Private Sub TextInomMot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtInomMot.TextChanged
        TextFilter(TxtInomMot)
        InitCalcR()
    End Sub
    Private Sub TextImaxMot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtImaxMot.TextChanged
        TextFilter(TxtImaxMot)
        InitCalcR()
    End Sub
    Private Sub TextEff_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtEff.TextChanged
        TextFilter(TxtEff)
        ' Values above 1 are clamped. Writing "1" raises this handler again, which stores 1 and
        ' reruns InitCalcR before this outer pass finishes. Val reads only the leading number and
        ' gives 0 for empty text.
        If Val(TxtEff.Text) > 1 Then TxtEff.Text = "1"
        Efficiency = CSng(Val(TxtEff.Text))
        InitCalcR()
    End Sub
    Private Sub BtnMotListApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMotListApply.Click
        Try
            ' Only entries after index 0 are applied; index 0 or no selection (-1) does nothing.
            ' Each of the four text writes fires its own handler and so its own InitCalcR run.
            If CmbMotXML.SelectedIndex > 0 Then
                TxtRmot.Text = MotResVar(CmbMotXML.SelectedIndex)
                TxtKtMot.Text = MotKTVar(CmbMotXML.SelectedIndex)
                TxtInomMot.Text = MotInomVar(CmbMotXML.SelectedIndex)
                TxtImaxMot.Text = MotImaxVar(CmbMotXML.SelectedIndex)
                TxtMotType.Text = CmbMotXML.Text
                InitCalcR()
            End If
        Catch ex As Exception
            ' A selected index with no matching array slot ends up here and is reported; the error
            ' is then cleared.
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try
    End Sub
    ' Drv threshold, res, Inom, Imax, AC, capacitor, overvoltage pars
    Private Sub TextUbr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtThresholdDrive.TextChanged
        TextFilter(TxtThresholdDrive)
        InitCalcR()
    End Sub
    Private Sub TextRmin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRmin.TextChanged
        TextFilter(TxtRmin)
        InitCalcR()
    End Sub
    Private Sub TextInomVar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtInomVar.TextChanged
        TextFilter(TxtInomVar)
        InitCalcR()
    End Sub
    Private Sub TextImaxVar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtImaxVar.TextChanged
        TextFilter(TxtImaxVar)
        InitCalcR()
    End Sub
    Private Sub TextAC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAC.TextChanged
        TextFilter(TxtAC)
        ' Multiplying by the square root of 2 turns 400 into about 565.7 in DrvDCbus. Empty or
        ' non-numeric text gives 0.
        DrvDCbus = CSng(Val(TxtAC.Text) * Math.Sqrt(2))
        InitCalcR()
    End Sub
    Private Sub TextCapa_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCapaDrive.TextChanged
        TextFilter(TxtCapaDrive)
        ' The entry is divided by 1,000,000, so 470 becomes 0.00047 in DrvCapacitor.
        DrvCapacitor = CSng(Val(TxtCapaDrive.Text) / 1000000)
        InitCalcR()
    End Sub
    Private Sub TextUover_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtUover.TextChanged
        TextFilter(TxtUover)
        InitCalcR()
    End Sub
    Private Sub BtnDrvListApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDrvListApply.Click
        Try
            If CmbDrvXML.SelectedIndex > 0 Then
                ' These two fields are computed straight from the catalogue strings with CDbl. A
                ' non-numeric entry throws here, before any box has changed. The TxtAC and
                ' TxtCapaDrive writes below can compute the same fields again through their
                ' handlers, using Val.
                DrvDCbus = Math.Sqrt(2) * CDbl(DrvAcVar(CmbDrvXML.SelectedIndex))
                DrvCapacitor = CDbl(DrvCapaVar(CmbDrvXML.SelectedIndex)) / 1000000
                TxtThresholdDrive.Text = DrvThresholdVar(CmbDrvXML.SelectedIndex)
                TxtInomVar.Text = DrvInomVar(CmbDrvXML.SelectedIndex)
                TxtImaxVar.Text = DrvImaxVar(CmbDrvXML.SelectedIndex)
                TxtRmin.Text = DrvRbrakeVar(CmbDrvXML.SelectedIndex)
                TxtAC.Text = DrvAcVar(CmbDrvXML.SelectedIndex)
                TxtCapaDrive.Text = DrvCapaVar(CmbDrvXML.SelectedIndex)
                TxtUover.Text = DrvOvervoltVar(CmbDrvXML.SelectedIndex)
                TxtDrvType.Text = CmbDrvXML.Text
                ' The warning is shown when the selected index is from 15 to 28 inclusive. The
                ' drive values are applied regardless.
                For i As Int16 = 15 To 28
                    If CmbDrvXML.SelectedIndex = i Then MessageBox.Show("CD1 drive series: dont'select this range for new projects!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Next
                InitCalcR()
            End If
        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try
    End Sub
    Private Sub TextJtot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtJtot.TextChanged
        TextFilter(TxtJtot)
        ' RotInertia and the fields set in the handlers below come from Val, so partial text such
        ' as "2." reads as 2 and empty text as 0.
        RotInertia = CSng(Val(TxtJtot.Text))
        InitCalcR()
    End Sub
    Private Sub TextMload_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtMload.TextChanged
        TextFilter(TxtMload)
        LoadTorque = CSng(Val(TxtMload.Text))
        InitCalcR()
    End Sub
    Private Sub TextTdec_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTdec.TextChanged
        TextFilter(TxtTdec)
        DecTime = CSng(Val(TxtTdec.Text))
        ' The deceleration time is copied into TxtRegPhase, whose handler sets TregPhase and runs
        ' InitCalcC. The capacitor calculation therefore follows this value until that box is
        ' edited directly.
        TxtRegPhase.Text = TxtTdec.Text
        InitCalcR()
    End Sub
    Private Sub TextTcycle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTcycle.TextChanged
        TextFilter(TxtTcycle)
        CycTime = CSng(Val(TxtTcycle.Text))
        InitCalcR()
    End Sub
    Private Sub TextN1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtN1.TextChanged
        TextFilter(TxtN1)
        StartSpeed = CSng(Val(TxtN1.Text))
        ' Likewise, the start speed becomes the default AverageSpeed through TxtAverageS's
        ' handler.
        TxtAverageS.Text = TxtN1.Text
        InitCalcR()
    End Sub
    Private Sub TextN2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtN2.TextChanged
        TextFilter(TxtN2)
        EndSpeed = CSng(Val(TxtN2.Text))
        InitCalcR()
    End Sub
    Private Sub TxtAverageI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAverageI.TextChanged
        Try
            TextFilter(TxtAverageI)
            ' CDbl throws on empty text or a lone "." that TextFilter lets through. The Case 13
            ' branch clears its error silently, while others are shown. Either way AverageCurrent
            ' keeps its previous value and InitCalcC is skipped.
            AverageCurrent = CDbl(TxtAverageI.Text)
            InitCalcC()
        Catch ex As Exception
            Select Case Err.Number
                Case 13
                    Err.Clear()
                Case Else
                    MessageBox.Show(Err.Number & " " & Err.Description)
                    Err.Clear()
            End Select
        End Try
    End Sub
    Private Sub TxtAverageS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAverageS.TextChanged
        Try
            TextFilter(TxtAverageS)
            ' Same parsing and error handling as TxtAverageI, applied to AverageSpeed.
            AverageSpeed = CDbl(TxtAverageS.Text)
            InitCalcC()
        Catch ex As Exception
            Select Case Err.Number
                Case 13
                    Err.Clear()
                Case Else
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Err.Clear()
            End Select
        End Try
    End Sub
    Private Sub TxtTregPhase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRegPhase.TextChanged
        Try
            TextFilter(TxtRegPhase)
            ' Same pattern for TregPhase, which is also fed automatically from TxtTdec.
            TregPhase = CDbl(TxtRegPhase.Text)
            InitCalcC()
        Catch ex As Exception
            Select Case Err.Number
                Case 13
                    Err.Clear()
                Case Else
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Err.Clear()
            End Select
        End Try
    End Sub
    Private Sub MnuOnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuOnTop.Click
        ' The menu tick and TopMost are flipped together, so the tick always shows the current
        ' state.
        Select Case MnuOnTop.Checked
            Case True
                Me.TopMost = False
                MnuOnTop.Checked = False
            Case False
                Me.TopMost = True
                MnuOnTop.Checked = True
        End Select
    End Sub
    Private Sub MnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuSave.Click
        SaveFile()
    End Sub
    Private Sub MnuLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuLoad.Click
        ' The form is reset first so the loaded project starts from the defaults, not from the
        ' previous entries.
        InitForm()
        LoadXMLFile()
    End Sub
    Private Sub MnuDataInfMotCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuDataInfMotCalc.Click
        InitForm()
        ' The same reset-then-load order is used for this file type.
        LoadFileBr()
    End Sub
    Private Sub MnuClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuClear.Click
        InitForm()
    End Sub
    Private Sub MnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        ' The help page name is passed with a leading backslash for ShowHelp to resolve.
        ShowHelp("\DriveBallastHelp.htm")
    End Sub
    'number text filter: a comma is replaced by a dot; a last character that is neither a number nor a dot is removed
    Private Sub TextFilter(ByVal tmpBox As TextBox)
        Try
            ' An empty box is accepted as it is (Replace would give Nothing, and writing that back
            ' raises TextChanged again under Mono).
            If tmpBox.Text = "" Then Exit Sub
            ' Commas become dots, so "1,5" turns into "1.5"; Val stops at a comma and would
            ' otherwise read only 1.
            tmpBox.Text = Replace(tmpBox.Text, ",", ".")
            ' The caret is moved to the end so typing continues after the rewritten text.
            tmpBox.SelectionStart = Len(tmpBox.Text)
            ' Only the last character is checked. "12a" loses its "a", but pasted "1a2" ends in a
            ' digit and is kept. A trailing minus is removed too.
            If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Or Microsoft.VisualBasic.Right(tmpBox.Text, 1) = "." Then Exit Sub
            If Len(tmpBox.Text) > 0 Then
                ' Shortening the text raises the box's TextChanged again, so the calling handler
                ' runs once more on the shorter text before this call returns.
                tmpBox.Text = Microsoft.VisualBasic.Left(tmpBox.Text, Microsoft.VisualBasic.Len(tmpBox.Text) - 1)
                tmpBox.SelectionStart = Len(tmpBox.Text)
            End If
            ' Only the local reference is cleared; the text box itself is unaffected.
            tmpBox = Nothing
        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try
    End Sub
End Class
