Imports System
Imports System.Windows.Forms

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the signed decimal box and the hex, binary and unsigned boxes in step; writing those
    ''' boxes raises their own TextChanged handlers, which write back into this box.
    ''' </summary>
    Private Sub TxtDec_TextChanged(sender As Object, e As EventArgs) Handles TxtDec.TextChanged
        Try
            TxtDec.SelectionStart = Len(TxtDec.Text)
            ' The last character must be a digit and the whole text a number; a failing text loses
            ' its last character until it passes. A lone "-" passes, Val gives 0, and CLng below then throws.
            If IsNumeric(Microsoft.VisualBasic.Right(TxtDec.Text, 1)) And IsNumeric(TxtDec.Text) Or TxtDec.Text = "-" Then
                Dim tmpVal As Double
                tmpVal = Val(TxtDec.Text)
                ' Val returns a Double, so a typed value beyond the Long range can still be
                ' compared and clamped; assigning the limit raises this handler again with the
                ' clamped text.
                If tmpVal < Long.MinValue Then
                    TxtDec.Text = Long.MinValue
                ElseIf tmpVal > Long.MaxValue Then
                    TxtDec.Text = Long.MaxValue
                End If
            ElseIf Len(TxtDec.Text) > 0 Then
                TxtDec.Text = Microsoft.VisualBasic.Left(TxtDec.Text, Len(TxtDec.Text) - 1)
                TxtDec.SelectionStart = Len(TxtDec.Text)
            End If
            If Trim(TxtDec.Text) <> "" Then
                ' Hex of a negative Long gives its 64-bit two's complement, e.g. -1 gives
                ' FFFFFFFFFFFFFFFF, so TxtDecU shows the same bits read unsigned,
                ' 18446744073709551615, and TxtBin shows 64 ones.
                TxtHex.Text = Hex(CLng(TxtDec.Text))
                TxtBin.Text = Convert.ToString(CLng(TxtDec.Text), 2)
                TxtDecU.Text = Convert.ToUInt64(TxtHex.Text, 16).ToString  'My accepted format
            Else
                TxtDecU.Text = ""
                TxtBin.Text = ""
                TxtHex.Text = ""
            End If
        Catch ex As Exception
            ' Errors with this number end the handler silently, so a half-typed value such as "-"
            ' raises no message box; any other error is shown.
            If Err.Number = 13 Then
                Err.Clear()
                Exit Sub
            End If
            MessageBox.Show(Err.Description, "Signed decimal value")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The hex box drives the decimal, binary and unsigned boxes.
    ''' </summary>
    Private Sub TxtHex_TextChanged(sender As Object, e As EventArgs) Handles TxtHex.TextChanged
        Try
            ' The comparison is case-sensitive, so a lowercase a to f typed at the end is stripped
            ' rather than accepted.
            If IsNumeric(Microsoft.VisualBasic.Right(TxtHex.Text, 1)) Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "A" Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "B" Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "C" Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "D" Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "E" Or Microsoft.VisualBasic.Right(TxtHex.Text, 1) = "F" Then
            ElseIf Len(TxtHex.Text) > 0 Then
                TxtHex.Text = Microsoft.VisualBasic.Left(TxtHex.Text, Len(TxtHex.Text) - 1)
                TxtHex.SelectionStart = Len(TxtHex.Text)
            End If
            If Trim(TxtHex.Text) <> "" Then
                Dim tmpIndex As Integer
                ' Assigning Text moves the caret, so its position is saved and restored around the
                ' upper-casing.
                tmpIndex = TxtHex.SelectionStart
                TxtHex.Text = UCase(TxtHex.Text)
                TxtHex.SelectionStart = tmpIndex
                ' Convert.ToInt64 reads up to 16 hex digits as two's complement, so
                ' FFFFFFFFFFFFFFFF becomes -1 here; a 17th digit overflows and lands in the
                ' message box below.
                TxtDec.Text = Convert.ToInt64(TxtHex.Text, 16).ToString()
                TxtBin.Text = Convert.ToString(CLng(TxtDec.Text), 2)
                TxtDecU.Text = Convert.ToUInt64(TxtHex.Text, 16).ToString  'My accepted format
            Else
                TxtDecU.Text = ""
                TxtDec.Text = ""
                TxtBin.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description, "Hexadecimal value")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' The binary box drives the others and reports its digit count in LblBitNr.
    ''' </summary>
    Private Sub TxtBin_TextChanged(sender As Object, e As EventArgs) Handles TxtBin.TextChanged
        Try
            Dim BitNr As Short
            TxtBin.SelectionStart = Len(TxtBin.Text)
            ' Only a trailing 0 or 1 is kept; any other last character is dropped and the caret is
            ' put back at the end.
            Select Case Microsoft.VisualBasic.Right(TxtBin.Text, 1)
                Case "0", "1"
                Case Else
                    If Len(TxtBin.Text) > 0 Then
                        TxtBin.Text = Microsoft.VisualBasic.Left(TxtBin.Text, Len(TxtBin.Text) - 1)
                        TxtBin.SelectionStart = Len(TxtBin.Text)
                    End If
            End Select
            BitNr = CShort(Len(TxtBin.Text))
            If BitNr <> 0 Then
                LblBitNr.Text = "Number of bit: " + BitNr.ToString
            Else
                LblBitNr.Text = ""
            End If
            If Trim(TxtBin.Text) <> "" Then
                ' A 64-digit value starting with 1 reads as negative, e.g. 64 ones gives -1 here
                ' and FFFFFFFFFFFFFFFF in the hex box.
                TxtDec.Text = Convert.ToInt64(TxtBin.Text, 2).ToString()
                TxtHex.Text = Hex(Convert.ToInt64(TxtBin.Text, 2))
                TxtDecU.Text = Convert.ToUInt64(TxtHex.Text, 16).ToString  'My accepted format
            Else
                TxtDecU.Text = ""
                TxtDec.Text = ""
                TxtHex.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description, "Binary value")
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Restores the caption and colours of all six copy buttons at once, whichever one was pressed,
    ''' then stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        BtnMotClip1.Text = "Copy to clipboard"
        BtnDrvClip1.Text = "Copy to clipboard"
        BtnCstCopy.Text = "Copy to clipboard"
        BtnJerkCopy.Text = "Copy to clipboard"
        BtnDecHexCopyAll.Text = "Copy to clipboard"
        BtnReacCopy.Text = "Copy to clipboard"

        BtnMotClip1.BackColor = Color.FromArgb(15, 43, 72)
        BtnMotClip1.ForeColor = SystemColors.ControlLightLight
        BtnDrvClip1.BackColor = Color.FromArgb(15, 43, 72)
        BtnDrvClip1.ForeColor = SystemColors.ControlLightLight
        BtnCstCopy.BackColor = Color.FromArgb(15, 43, 72)
        BtnCstCopy.ForeColor = SystemColors.ControlLightLight
        BtnJerkCopy.BackColor = Color.FromArgb(15, 43, 72)
        BtnJerkCopy.ForeColor = SystemColors.ControlLightLight
        BtnDecHexCopyAll.BackColor = Color.FromArgb(15, 43, 72)
        BtnDecHexCopyAll.ForeColor = SystemColors.ControlLightLight
        BtnReacCopy.BackColor = Color.FromArgb(15, 43, 72)
        BtnReacCopy.ForeColor = SystemColors.ControlLightLight
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Speed times Ppole over 60, e.g. 1500 and 2 give 50; the field is set before SizingL is
    ''' called because SizingL reads it when the motor frequency is selected.
    ''' </summary>
    Private Sub ComFrequ()
        Try
            MotFrequency = Speed * Ppole / 60
            TxtMotFrequency.Text = MotFrequency
            SizingL()
        Catch ex As Exception
            ShowMsg(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Picks the frequency by RbtnLine and writes the inductance to TxtInduct.
    ''' </summary>
    Private Sub SizingL()
        Dim tmpBool As Boolean = True
        Try
            ' Select Case against a True variable works as an If: checked selects the mains
            ' frequency, otherwise the motor frequency.
            Select Case RbtnLine.Checked
                Case tmpBool
                    CalcFrequency = MainsFrequency
                Case Else
                    CalcFrequency = MotFrequency
            End Select
            ' Zpercent times Vmains over (100 times sqrt 3 times 2 pi f times Imains), e.g. 4 %,
            ' 400, 10 and 50 give 4 / 1360.35, about 0.00294, shown as 2.94; Single division by
            ' zero does not throw, so the guard below decides what is shown.
            Induct = Zpercent / (Imains * 2 * Math.PI * CalcFrequency * Math.Sqrt(3) * 100 / Vmains)
            If (Vmains > 0 And Imains > 0 And CalcFrequency > 0) Then
                If IsNumeric(Induct) Then
                    ' Shown multiplied by 1000 and rounded to two decimals.
                    TxtInduct.Text = Math.Round(Induct * 1000, 2)
                End If
            Else
                ' With any of voltage, current or frequency not positive, the result box is
                ' cleared instead.
                TxtInduct.Text = ""
            End If

        Catch ex As Exception
            ShowMsg(Err.Description, "Inductance sizing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a comma into a dot, removes minus signs and keeps the caret at the end, so only a
    ''' positive decimal can be typed; a last character that is neither a digit nor a dot is
    ''' dropped.
    ''' </summary>
    Private Sub TextFilter(tmpBox As TextBox)
        Try
            ' An empty box is accepted as it is (Replace would give Nothing, and writing that back
            ' raises TextChanged again under Mono).
            If tmpBox.Text = "" Then Exit Sub
            tmpBox.Text = Replace(tmpBox.Text, ",", ".")
            tmpBox.Text = Replace(tmpBox.Text, "-", "")
            tmpBox.SelectionStart = Len(tmpBox.Text)
            If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Or Microsoft.VisualBasic.Right(tmpBox.Text, 1) = "." Then
                Exit Sub
            ElseIf Len(tmpBox.Text) > 0 Then
                tmpBox.Text = Microsoft.VisualBasic.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
                tmpBox.SelectionStart = Len(tmpBox.Text)
            End If
            tmpBox = Nothing
        Catch ex As Exception
            ShowMsg(Err.Number & " " & Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' With NoDot set, dots, commas and minus signs are removed, so only digits remain; otherwise
    ''' it behaves like TextFilter.
    ''' </summary>
    Private Sub TextFilterNoDot(tmpBox As TextBox, NoDot As Boolean)
        Dim tmpBool As Boolean = True
        Try
            ' An empty box is accepted as it is, as in TextFilter.
            If tmpBox.Text = "" Then Exit Sub
            Select Case NoDot
                Case tmpBool
                    tmpBox.Text = Replace(tmpBox.Text, ".", "")
                    tmpBox.Text = Replace(tmpBox.Text, ",", "")
                    tmpBox.Text = Replace(tmpBox.Text, "-", "")
                    tmpBox.SelectionStart = Len(tmpBox.Text)
                    If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Then
                    Else
                        If Len(tmpBox.Text) > 0 Then
                            tmpBox.Text = Microsoft.VisualBasic.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
                            tmpBox.SelectionStart = Len(tmpBox.Text)
                        End If
                        Exit Sub
                    End If
                ' Same steps as TextFilter.
                Case Else 'Allowed the dot in te string
                    tmpBox.Text = Replace(tmpBox.Text, ",", ".")
                    tmpBox.Text = Replace(tmpBox.Text, "-", "")
                    tmpBox.SelectionStart = Len(tmpBox.Text)
                    If IsNumeric(Microsoft.VisualBasic.Right(tmpBox.Text, 1)) Or Microsoft.VisualBasic.Right(tmpBox.Text, 1) = "." Then
                    Else
                        If Len(tmpBox.Text) > 0 Then
                            tmpBox.Text = Microsoft.VisualBasic.Left(tmpBox.Text, Len(tmpBox.Text) - 1)
                            tmpBox.SelectionStart = Len(tmpBox.Text)
                        End If
                        Exit Sub
                    End If
            End Select

        Catch ex As Exception
            ShowMsg(Err.Description, "Value check", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' HelpFile is appended to the program folder without a separator, so it must begin with one,
    ''' e.g. "\help.pdf"; Using releases the process handle at once while the opened file stays
    ''' open.
    ''' </summary>
    Friend Sub ShowHelp(HelpFile As String)
        Try
            Using Process.Start(My.Application.Info.DirectoryPath + HelpFile) : End Using
        Catch ex As Exception
            ' A missing file or no program to open it ends up here as a message box.
            ShowMsg(ex.Message, "File not found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    Private Sub ShowMsg(Msg As String, Title As String, Button As MessageBoxButtons, Icon As MessageBoxIcon)
        MessageBox.Show(Msg, Title, Button, Icon)
    End Sub

    ''' <summary>
    ''' Mirrors the check box into TopMost, keeping the window above other windows while it is
    ''' checked.
    ''' </summary>
    Friend Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Dim tmpBool As Boolean = True
        Select Case CheckBox1.Checked
            Case tmpBool
                Me.TopMost = True
            Case Else
                Me.TopMost = False
        End Select
    End Sub

End Class
