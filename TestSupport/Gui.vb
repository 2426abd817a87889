' Test helpers shared by the parts' tests: raise a control's event as the user's action does, and
' the folder from which the suite's programs read the motor and drive catalogues.
Imports System.Reflection

Public Module Gui

    Public ReadOnly CatalogueFolder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "ZalrovexDimToolsSuite10")

    Public Sub Raise(target As Control, onEvent As String, e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Runs a job while the catalogue folder is moved away (as on a machine without it).</summary>
    Public Sub WithoutCatalogues(job As Action)
        IO.Directory.Move(CatalogueFolder, CatalogueFolder & ".away")
        Try
            job()
        Finally
            IO.Directory.Move(CatalogueFolder & ".away", CatalogueFolder)
        End Try
    End Sub

    ''' <summary>Runs a job while a catalogue file holds the given text instead of the shipped one.</summary>
    Public Sub WithCatalogueText(fileName As String, text As String, job As Action)
        Dim shipped = IO.Path.Combine(CatalogueFolder, fileName)
        Dim kept = IO.File.ReadAllText(shipped)
        IO.File.WriteAllText(shipped, text)
        Try
            job()
        Finally
            IO.File.WriteAllText(shipped, kept)
        End Try
    End Sub

    ''' <summary>Runs a job on this thread under the given culture, as on a machine set to it.</summary>
    Public Sub WithCulture(name As String, job As Action)
        Dim thread = Threading.Thread.CurrentThread
        Dim kept = {thread.CurrentCulture, thread.CurrentUICulture}
        thread.CurrentCulture = New Globalization.CultureInfo(name)
        thread.CurrentUICulture = thread.CurrentCulture
        Try
            job()
        Finally
            thread.CurrentCulture = kept(0)
            thread.CurrentUICulture = kept(1)
        End Try
    End Sub

End Module

''' <summary>
''' Base of the test classes: after each test the windows it left open are disposed, so that a test
''' that fails half-way does not hand its window to the next one.
''' </summary>
Public MustInherit Class WindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToArray()
            window.Dispose()
        Next
    End Sub

End Class
