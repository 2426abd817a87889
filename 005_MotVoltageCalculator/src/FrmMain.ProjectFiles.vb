Imports System.IO
Imports System.Xml
Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

#Region "Read & Write XML - Add ke"

    ''' <summary>
    ''' Saves the project as an XML file with a Header and a DataSet element, through a save dialog
    ''' opened on FilesPath. The DataSet tag names must match the Select Case in ReadXml, or a saved
    ''' value will be skipped silently on load.
    ''' </summary>
    Private Sub WriteXml()
        'write the XML parameters file
        Dim Doc As XmlDocument
        Dim Root As XmlElement


        Dim Elem As XmlElement
        Try
            ' The project title is required because it is both the default file name in the dialog
            ' and the "Type" value read back into TxtProject.
            If TxtProject.Text <> "" Then
                Using SaveFileDialog1 = New SaveFileDialog With {
                    .InitialDirectory = FilesPath,
                    .Filter = "XML files (*.xml)|*.xml",
                   .FileName = TxtProject.Text,
                    .FilterIndex = 1,
                    .RestoreDirectory = True
                }
                    If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                        ' OpenFile creates the chosen file and returns a stream; the document is
                        ' built in memory and written later by file name.
                        Using Stream As Stream = SaveFileDialog1.OpenFile()
                            If Stream IsNot Nothing Then

                                Elem = Nothing
                                Doc = New XmlDocument

                                ' Writes the UTF-8 XML declaration before the root element.
                                Dim xdeclaration As XmlProcessingInstruction = Doc.CreateProcessingInstruction("xml", "version=""1.0"" encoding=""UTF-8""")
                                Doc.AppendChild(xdeclaration)

                                'Create root with child Header and Dataset

                                Root = Doc.CreateElement("XmlMotDrv")
                                Doc.AppendChild(Root)

                                'build the header
                                Dim eHead As XmlElement = Doc.CreateElement("Header")
                                Root.AppendChild(eHead)

                                Elem = Doc.CreateElement("Author")
                                Dim Author = "SAMPLE DRIVE ENGINEERING"

                                Elem.InnerText = Author
                                eHead.AppendChild(Elem)

                                Elem = Doc.CreateElement("Date")
                                ' The date and time are joined as text in the current culture's
                                ' format. ReadXml reads only DataSet, so the whole Header is
                                ' informative and never loaded back.
                                Elem.InnerText = Date.Today & " " & TimeOfDay
                                eHead.AppendChild(Elem)

                                Elem = Doc.CreateElement("FileVersion")
                                Dim V = "1.0"

                                Elem.InnerText = V
                                eHead.AppendChild(Elem)


                                'Write the data
                                Dim eData As XmlElement = Doc.CreateElement("DataSet")
                                Root.AppendChild(eData)


                                Elem = Doc.CreateElement("Type")
                                Elem.InnerText = TxtProject.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("rdbContRun")
                                ' Booleans are stored with CStr as "True" or "False"; ReadXml
                                ' turns them back with CBool, so the two conversions must stay in
                                ' step.
                                Elem.InnerText = CStr(RdbContRun.Checked)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("rdbAccRun")
                                ' AccAck is stored under this tag even though it is a separate
                                ' flag, not the Checked state of a radio button.
                                Elem.InnerText = CStr(AccAck)  'AccAck is a boolean variable not from rdbAccRun but from rdbAcc...
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("rdbTrap")
                                Elem.InnerText = CStr(RdbAccTrap.Checked)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("rdbScub")
                                Elem.InnerText = CStr(RdbAccCub.Checked)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("rdbSsin")
                                Elem.InnerText = CStr(RdbAccSin.Checked)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Pole")
                                Elem.InnerText = TxtPole.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Resistance")
                                Elem.InnerText = TxtRes.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Inductance")
                                Elem.InnerText = TxtInd.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Ke")
                                Elem.InnerText = TxtKe.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Istall")
                                Elem.InnerText = TxtIstall.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Imax")
                                Elem.InnerText = TxtImax.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Torque")
                                Elem.InnerText = TxtTorque.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("Speed")
                                Elem.InnerText = TxtSpeed.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("txtMotType")
                                Elem.InnerText = TxtMotType.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("chkAddReactor")
                                Elem.InnerText = CStr(ChkAddReactor.Checked)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("scrImpRatio")
                                ' The reactor impedance ratio comes from the scroll bar on
                                ' FrmReactor, not from this form. It is stored as its integer
                                ' Value and read back with CInt.
                                Elem.InnerText = CStr(FrmReactor.ScrImpRatio.Value)
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("txtMstall")
                                Elem.InnerText = TxtMstall.Text
                                eData.AppendChild(Elem)

                                Elem = Doc.CreateElement("txtMmax")
                                Elem.InnerText = TxtMmax.Text
                                eData.AppendChild(Elem)

                                ' The stream from OpenFile is closed first, so only Doc.Save has
                                ' the file open when it writes by name.
                                Stream.Close()

                                Doc.Save(SaveFileDialog1.FileName)
                                ' Clearing MotCalcAck after a successful save lets BtnNewEMF_Click
                                ' open the EMF editor.
                                MotCalcAck = False

                                MessageBox.Show("File created", "Calculation file", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            End If
                        End Using
                    End If
                End Using
            Else
                MessageBox.Show("Please give a project title before save it!", "No project title", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' The error cases are chosen by Err.Number, which the Catch fills in: 53 shows the
            ' invalid file name warning, 32755 is ignored as a cancel, and any other error shows
            ' its message.
            Select Case Err.Number
                Case 53
                    MessageBox.Show("Invalid file name !", "Advanced AC Motor Voltage Calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Case 32755
                    ' Choose No or Cancel; do nothing
                Case Else
                    MessageBox.Show(ex.Message, "Calculation file", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Loads a project saved by WriteXml. Every child of every DataSet element is matched by tag
    ''' name; unknown tags are ignored, and a tag that appears again overwrites the earlier value.
    ''' </summary>
    Private Sub ReadXml()
        'Read the XML parameters and load them
        Dim Doc As XmlDocument


        Dim Data As XmlNode
        Dim Param As XmlNode
        Try
            Using OpenFileDialog1 = New OpenFileDialog With {
                    .InitialDirectory = FilesPath,
                    .Title = "Load saved calculation",
                    .Filter = "Calculation file (*.xml)|*.xml"
                }

                ' The dialog result is not checked. An empty FileName is what stops the load after
                ' Cancel, so the current values stay in place.
                OpenFileDialog1.ShowDialog()
                If Len(OpenFileDialog1.FileName) = 0 Then Exit Sub

                ' EraseAll runs only once the chosen file has loaded as XML, so the existing
                ' project is cleared only when a new one is about to be read.
                Doc = New XmlDocument
                Doc.Load(OpenFileDialog1.FileName)

                EraseAll()

                Using DataList As XmlNodeList = Doc.DocumentElement.GetElementsByTagName("DataSet")


                    ' Values are applied one by one in file order. If a CBool or CInt conversion
                    ' fails partway, the values already applied stay on the form and the error
                    ' goes to the Catch.
                    For Each Data In DataList
                        For Each Param In Data.ChildNodes

                            Select Case Param.LocalName
                                Case "Type"
                                    TxtProject.Text = Param.InnerText
                                Case "rdbContRun"
                                    RdbContRun.Checked = CBool(Param.InnerText)
                                Case "rdbAccRun"
                                    AccAck = CBool(Param.InnerText)
                                Case "rdbTrap"
                                    RdbAccTrap.Checked = CBool(Param.InnerText)
                                Case "rdbScub"
                                    RdbAccCub.Checked = CBool(Param.InnerText)
                                Case "rdbSsin"
                                    RdbAccSin.Checked = CBool(Param.InnerText)
                                Case "Pole"
                                    TxtPole.Text = Param.InnerText
                                Case "Resistance"
                                    TxtRes.Text = Param.InnerText
                                Case "Inductance"
                                    TxtInd.Text = Param.InnerText
                                Case "Ke"
                                    TxtKe.Text = Param.InnerText
                                Case "Istall"
                                    TxtIstall.Text = Param.InnerText
                                Case "Imax"
                                    TxtImax.Text = Param.InnerText
                                Case "Torque"
                                    TxtTorque.Text = Param.InnerText
                                Case "Speed"
                                    TxtSpeed.Text = Param.InnerText
                                Case "txtMotType"
                                    TxtMotType.Text = Param.InnerText
                                Case "chkAddReactor"
                                    ChkAddReactor.Checked = CBool(Param.InnerText)
                                Case "scrImpRatio"
                                    ' AddReactor runs right after the ratio is set, so it uses the
                                    ' loaded value. In files written by WriteXml, chkAddReactor
                                    ' comes before this tag, so the checkbox is already restored
                                    ' at that point.
                                    FrmReactor.ScrImpRatio.Value = CInt(Param.InnerText)
                                    AddReactor()
                                Case "txtMstall"
                                    TxtMstall.Text = Param.InnerText
                                Case "txtMmax"
                                    TxtMmax.Text = Param.InnerText
                            End Select
                        Next
                    Next
                End Using

                ' Setting the motor list to its first entry is done after all fields are loaded.
                CmbMotXML.SelectedIndex = 0
                TxtProject.Focus()

                ' The warning appears only when both torques are zero. For example, a stall torque
                ' of 0 with a maximum torque of 3 gives no message.
                If MotStallTorque = 0 And MotMaxTorque = 0 Then
                    MessageBox.Show("Specify nominal & maximal motor torque!", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End Using

        Catch ex As Exception
            ' Choose No or Cancel; do nothing
            Select Case Err.Number
                ' 32755 is ignored as a cancel; any other error shows its message and then clears
                ' Err.
                Case 32755
                Case Else
                    MessageBox.Show(ex.Message)
                    Err.Clear()
            End Select
        End Try
    End Sub

#End Region

#Region "Warning X Label"

    ''' <summary>
    ''' Each tick flips the warning label, so one full blink takes two timer intervals. The Static
    ''' counter keeps its value between ticks and starts at 0, so the first tick shows the label.
    ''' </summary>
    Private Sub TimerWarning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWarning.Tick
        Static _spareCounter As Integer

        Select Case _spareCounter
            Case 0
                LblWarning.Visible = True
                _spareCounter = 1

            Case 1
                LblWarning.Visible = False
                _spareCounter = 0
        End Select
    End Sub

#End Region

#Region "EMF PAGE & data transfer"

    'PAGE EMF
    '\Conv K: 60/(2 x pi) = 9.5492965855
    '\Conv K: rad to rmp: 2pi/60 = 0,1047197551

    ''' <summary>
    ''' Copies the current motor values into FrmEMF, places it 314 pixels left of this form at the
    ''' same top, shows it and brings it to the front. It does this only while MotCalcAck is False.
    ''' </summary>
    Private Sub BtnNewEMF_Click(sender As Object, e As EventArgs) Handles BtnNewEMF.Click
        If MotCalcAck = False Then
            ' Converts EMFrad with KeRad and rounds it to two decimals. For example, 0.05 ×
            ' 104.7198 = 5.23599, which becomes 5.24.
            FrmEMF.ActEMF = Math.Round(EMFrad * KeRad, 2)
            FrmEMF.ActKt = KtMot
            FrmEMF.ActR = PhPhR
            ' The inductance is multiplied by 1000 before it is sent. For example, 0.0025 becomes
            ' 2.5.
            FrmEMF.ActL = PhPhL * 1000
            FrmEMF.ActIstall = IstallMot
            FrmEMF.ActImax = ImaxMot
            FrmEMF.MotFromList = SelectedMotor
            FrmEMF.Location = New Point(Me.Left - 314, Me.Top)
            FrmEMF.Show()
            FrmEMF.OnTop()
        Else
            ' MotCalcAck True blocks the editor; in the code shown here, only a successful
            ' WriteXml sets it back to False.
            MessageBox.Show("Save before this project, ensure that the stall/max current and the stall/max torque are different than 0", "Change EMF from a file imported from Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ShowbtnNewEMF()
        ' VB's And evaluates every term, and the button is shown only when all are true. For
        ' example, R=1.2, L=0.003, Istall=2, Imax=6, EMFrad=0 and EMFkRMP=40 make it visible, but
        ' Imax=0 hides it.
        BtnNewEMF.Visible = PhPhR > 0 And PhPhL > 0 And IstallMot > 0 And ImaxMot > 0 And (EMFrad > 0 Or EMFkRMP > 0)

    End Sub

#End Region

#Region "Results tables"


    ''' <summary>
    ''' Trapezoidal motion gets single-value captions. Any other selection, including continuous
    ''' run, gets "Mean/peak" captions. In both cases the cos φ caption adds "(motor only)" when the
    ''' reactor checkbox is ticked.
    ''' </summary>
    Private Sub CheckReactor()
        If RdbAccTrap.Checked = True Then
            LblMechPower.Text = "Mechanical power [Pmec]"
            LblAllElPower.Text = "Electrical power [Pel]"
            LblStatorLosses.Text = "Joule stator losses [Pjs]"
            LblResLosses.Text = "Other losses [Pfl]"
            LblAllEfficiency.Text = "Theoretical efficiency [ƞ]"
            If ChkAddReactor.Checked = True Then
                LblAllCosPhi.Text = "Theoretical cos [φ] (motor only)"
            Else
                LblAllCosPhi.Text = "Theoretical cos [φ]"
            End If
        Else
            LblMechPower.Text = "Mean/peak mechanical power [Pmec]"
            LblAllElPower.Text = "Mean/peak electrical power [Pel]"
            LblStatorLosses.Text = "Mean/peak Joule stator losses [Pjs]"
            LblResLosses.Text = "Mean/peak other losses [Pfl]"
            LblAllEfficiency.Text = "Mean/peak theoretical efficiency [ƞ]"
            If ChkAddReactor.Checked = True Then
                LblAllCosPhi.Text = "Mean/peak theoretical cos [φ] (motor only)"
            Else
                LblAllCosPhi.Text = "Mean/peak theoretical cos [φ]"
            End If
        End If
    End Sub

#End Region

#Region "Dispose"

    ''' <summary>
    ''' Designer-generated disposal. It releases the components container only on explicit disposal,
    ''' and the base Form is disposed in Finally even if that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region


End Class
