' Test helper shared by the parts' tests: answers the modal windows that a job opens, as a user would.
' Each message box is read and closed with its first button (OK or Yes); each file dialog gets the
' next of the given file names and its Open or Save button is pressed.
Imports System.Reflection

Public NotInheritable Class ModalAnswers
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly FileNames As New Queue(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 20}

    Public Sub New(ParamArray fileNames As String())
        For Each name In fileNames
            Me.FileNames.Enqueue(name)
        Next
        Ticker.Start()
    End Sub

    Private Sub Answer() Handles Ticker.Tick
        For Each window In Application.OpenForms.Cast(Of Form)().ToArray()
            If Answered.Contains(window) Then Continue For
            Dim kind = window.GetType()
            Dim button As Button = Nothing
            If kind.Name = "MessageBoxForm" Then
                Messages.Add(CStr(Field(window, "msgbox_text")))
                button = CType(Field(window, "buttons"), Button())(0)
            ElseIf FileNames.Count > 0 Then
                button = Controls(window).OfType(Of Button)().FirstOrDefault(Function(b) {"Open", "Save"}.Contains(b.Text.Replace("&", "")))
                If button Is Nothing Then Continue For
                Controls(window).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileNames.Dequeue()
            End If
            If button IsNot Nothing Then
                Answered.Add(window)
                window.BeginInvoke(New Action(AddressOf button.PerformClick))
            End If
        Next
    End Sub

    Private Shared Function Field(owner As Object, name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
    End Sub
End Class
