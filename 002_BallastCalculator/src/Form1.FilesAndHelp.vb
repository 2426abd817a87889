Imports System.Xml

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Lets the user pick a saved XML calculation, copies each recognised value into its form
    ''' control and then recalculates. Any exception inside the Try is caught, so a bad file never
    ''' ends the program.
    ''' </summary>
    Private Sub LoadXMLFile()
        Dim MyDataSetNode As XmlNode
        Dim MyDataNode As XmlNode

        Try
            Using MyOpenFileDialog As New OpenFileDialog
                With MyOpenFileDialog
                    .InitialDirectory = FilesPath
                    .Title = "Load saved calculation"
                    .Filter = "XML calculation file (*.xml)|*.xml"
                    .ShowDialog()
                    ' A dialog closed without choosing a file leaves FileName empty, so the method
                    ' returns before InitForm and leaves the current values untouched.
                    If Len(.FileName) = 0 Then Exit Sub
                    ' InitForm runs only after a file has been chosen and before any field is
                    ' filled, so values that come from the file overwrite whatever it sets.
                    InitForm()
                    Dim MyXmlDoc As New XmlDocument
                    MyXmlDoc.Load(.FileName)
                    ' GetElementsByTagName finds every DataSet element at any depth. A child
                    ' element whose name has no Case here is ignored. If a name appears twice, the
                    ' later value wins, because each match simply overwrites the control.
                    Using MyNodeList As XmlNodeList = MyXmlDoc.DocumentElement.GetElementsByTagName("DataSet")
                        For Each MyDataSetNode In MyNodeList
                            For Each MyDataNode In MyDataSetNode.ChildNodes
                                Select Case MyDataNode.LocalName
                                    Case "TextFile"
                                        ' Element names are matched exactly against the Case
                                        ' strings, with case counted. For example, a "TextJtot"
                                        ' element fills TxtJtot, while "textjtot" is skipped.
                                        TextFile.Text = MyDataNode.InnerText
                                    Case "TextJtot"
                                        TxtJtot.Text = MyDataNode.InnerText
                                    Case "TextMload"
                                        TxtMload.Text = MyDataNode.InnerText
                                    Case "TextTdec"
                                        TxtTdec.Text = MyDataNode.InnerText
                                    Case "TextTcycle"
                                        TxtTcycle.Text = MyDataNode.InnerText
                                    Case "TextN1"
                                        TxtN1.Text = MyDataNode.InnerText
                                    Case "TextN2"
                                        TxtN2.Text = MyDataNode.InnerText
                                    Case "TextRmot"
                                        TxtRmot.Text = MyDataNode.InnerText
                                    Case "TextKtMot"
                                        TxtKtMot.Text = MyDataNode.InnerText
                                    Case "TextInomMot"
                                        TxtInomMot.Text = MyDataNode.InnerText
                                    Case "TextImaxMot"
                                        TxtImaxMot.Text = MyDataNode.InnerText
                                    Case "TextEff"
                                        TxtEff.Text = MyDataNode.InnerText
                                    Case "TextInomVar"
                                        TxtInomVar.Text = MyDataNode.InnerText
                                    Case "TextImaxVar"
                                        TxtImaxVar.Text = MyDataNode.InnerText
                                    Case "TextAC"
                                        TxtAC.Text = MyDataNode.InnerText
                                    Case "TextCapa"
                                        TxtCapaDrive.Text = MyDataNode.InnerText
                                    Case "TextRmin"
                                        TxtRmin.Text = MyDataNode.InnerText
                                    Case "TextUbr"
                                        TxtThresholdDrive.Text = MyDataNode.InnerText
                                    Case "TextUover"
                                        TxtUover.Text = MyDataNode.InnerText
                                    Case "cmbMotXML"
                                        TxtMotType.Text = MyDataNode.InnerText
                                    Case "cmbDrvXML"
                                        TxtDrvType.Text = MyDataNode.InnerText
                                    Case "RadioButton1"
                                        ' The element text is converted to Boolean by Visual
                                        ' Basic's implicit String conversion, so "True" or "False"
                                        ' is expected. Other text throws, and the Catch below
                                        ' reports it; fields already filled by then keep their new
                                        ' values.
                                        RadioButton1.Checked = MyDataNode.InnerText
                                    Case "RadioButton2"
                                        RadioButton2.Checked = MyDataNode.InnerText
                                    Case "RadioButton3"
                                        RadioButton3.Checked = MyDataNode.InnerText
                                    Case "RadioButton4"
                                        RadioButton4.Checked = MyDataNode.InnerText
                                End Select
                            Next
                        Next
                    End Using
                    ' The calculation handler is called directly with a placeholder sender, and
                    ' only after every element has been read, so it sees the complete loaded set.
                    CmdCalcR_Click(New Object(), New EventArgs())
                End With
            End Using
        Catch ex As Exception
            ' Error number 32755 leaves quietly with no message. Any other error shows its
            ' description.
            Select Case Err.Number
                Case 32755
                    Exit Sub
                Case Else
                    MessageBox.Show(Err.Description)
                    Err.Clear()
            End Select
        End Try

    End Sub

    ''' <summary>
    ''' Imports a plain-text .ibrc file in which each line is one value, read strictly by position.
    ''' The import then recalculates in the same way as the XML load.
    ''' </summary>
    Private Sub LoadFileBr()

        Using MyOpenFileDialog As New OpenFileDialog
            Try
                With MyOpenFileDialog
                    .InitialDirectory = FilesPathBr
                    .Title = "Load data from ZALROVEX CONSULTING Motion Calculator"
                    .Filter = "Motion Calculator file (*.ibrc)|*.ibrc"
                End With
                ' Unlike LoadXMLFile, this method tests the dialog result, so pressing Cancel
                ' skips the whole import.
                Dim MyResult As DialogResult = MyOpenFileDialog.ShowDialog()
                If MyResult = DialogResult.OK Then
                    ' File number 1 is hard-coded for the Visual Basic file functions. It must not
                    ' already be open elsewhere when this runs, or FileOpen throws.
                    FileOpen(1, MyOpenFileDialog.FileName, OpenMode.Input)
                    ' The next seventeen lines are read in this exact order, so the file layout
                    ' must match it line for line. A file with fewer lines throws on the first
                    ' missing line. The radio buttons, the motor and drive type fields and TxtN2
                    ' are not read, so they keep their current values.
                    TextFile.Text = LineInput(1)
                    TxtJtot.Text = LineInput(1)
                    TxtN1.Text = LineInput(1)
                    TxtTdec.Text = LineInput(1)
                    TxtTcycle.Text = LineInput(1)
                    TxtMload.Text = LineInput(1)
                    TxtRmot.Text = LineInput(1)
                    TxtKtMot.Text = LineInput(1)
                    TxtInomMot.Text = LineInput(1)
                    TxtImaxMot.Text = LineInput(1)
                    TxtAC.Text = LineInput(1)
                    TxtInomVar.Text = LineInput(1)
                    TxtImaxVar.Text = LineInput(1)
                    TxtRmin.Text = LineInput(1)
                    TxtCapaDrive.Text = LineInput(1)
                    TxtThresholdDrive.Text = LineInput(1)
                    TxtUover.Text = LineInput(1)
                    FileClose(1)
                    CmdCalcR_Click(New Object(), New EventArgs())
                End If

            Catch ex As Exception
                MessageBox.Show(Err.Number & " " & Err.Description)
                Err.Clear()
                ' FileClose is called here again so that the file number is released when an error
                ' happens after FileOpen. For example, a file with only ten lines fails on the
                ' eleventh read and is closed here.
                FileClose(1)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Switches the form between two layouts according to RadioButton1. When it is checked, the
    ''' extra labels, TxtJtot, TxtN2 and GroupBox7 are shown and two captions are set for
    ''' deceleration and start speed. Otherwise those controls are hidden and the captions read
    ''' running time and speed.
    ''' </summary>
    Private Sub TextAssignment()

        Select Case RadioButton1.Checked
            Case True
                Label1.Visible = True
                Label2.Visible = True
                Label6.Text = "Deceleration time"
                Label9.Visible = True
                Label10.Visible = True
                TxtJtot.Visible = True
                Label12.Text = "Start speed"
                TxtN2.Visible = True
                GroupBox7.Visible = True
            Case Else
                Label1.Visible = False
                Label2.Visible = False
                ' The leading spaces are part of the caption text, so they change how this caption
                ' lines up compared with the checked-mode text.
                Label6.Text = "       Running time"
                Label9.Visible = False
                Label10.Visible = False
                TxtJtot.Visible = False
                Label12.Text = "       Speed"
                TxtN2.Visible = False
                GroupBox7.Visible = False
        End Select
        ' InitCalcR runs after every layout change, in both branches.
        InitCalcR()

    End Sub

    ''' <summary>
    ''' Opens a help file with whatever program is associated with its type. Any failure, such as a
    ''' missing file, is shown as a message instead of being thrown.
    ''' </summary>
    Friend Sub ShowHelp(HelpFile As String)

        Try
            ' No separator is added between the application folder and HelpFile, so HelpFile must
            ' start with a backslash, for example "\Help.pdf". Disposing the returned Process only
            ' releases the handle; it does not close the viewer.
            Using System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & HelpFile)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Err.Clear()
        End Try

    End Sub

    Private Sub ShowMsg(Msg As String, Title As String, Button As MessageBoxButtons, Icon As MessageBoxIcon)

        MessageBox.Show(Msg, Title, Button, Icon)
    End Sub

    ''' <summary>
    ''' Double-clicking the label copies the computed total capacitance into the drive capacitance
    ''' field. No recalculation is started from here.
    ''' </summary>
    Private Sub Label52_DoubleClick(sender As Object, e As EventArgs) Handles Label52.DoubleClick

        TxtCapaDrive.Text = TxtCapaTot.Text

    End Sub
    Private Sub Label52_MouseHover(sender As Object, e As EventArgs) Handles Label52.MouseHover

        ' A colour change on hover shows that the label reacts to a double-click; MouseLeave sets
        ' the colour back.
        Label52.ForeColor = Color.PaleGreen
    End Sub

    Private Sub Label52_MouseLeave(sender As Object, e As EventArgs) Handles Label52.MouseLeave

        Label52.ForeColor = SystemColors.ControlLightLight
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the designer
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
