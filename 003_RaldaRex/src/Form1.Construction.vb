Partial Class Form1

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Friend, so other code in the assembly can show these strings; each starts with a space.
    ''' </summary>
    Friend AppVersion As String = " 1.0"
    Friend AppDate As String = " 22.09.2026"

    Private ReacChoice As Boolean = False
    'Keep all variables <<private>>
    Private MotorType As String = ""
    Private Inductance As Double = 0.0
    Private Resistance As Double = 0.0
    Private Inertia As Double = 0.0
    Private EMFrad As Double = 0.0
    Private EMFrmp As Double = 0.0

    <DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only on an explicit dispose, and only when the container was
        ' created.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's own cleanup always runs, whether or not components existed.
        MyBase.Dispose(Disposing)
    End Sub
End Class
