<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class FrmElectrical
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PercentMav As System.Windows.Forms.Label
    Friend WithEvents PercentSpeed As System.Windows.Forms.Label
    Friend WithEvents PercentIpk As System.Windows.Forms.Label
    Friend WithEvents PercentIav As System.Windows.Forms.Label
    Friend WithEvents PercentMpk As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Each form instance has its own counter, starting at 0. A new instance of the window
    ''' therefore always starts counting from zero.
    ''' </summary>
    Private counter As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because the control fields above stay Nothing until it
    ''' has executed. Any extra setup added to this constructor belongs after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default, so breakpoints
    ''' inside it need Just My Code turned off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees that the base Form is disposed even if disposing the
        ' components container throws.
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched, so only the base call runs. The container is Nothing when the form
            ' registered no components in it.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it, in one
                ' call.
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose releases the window handle and disposes the child controls,
            ' which is why the controls declared above need no individual disposal here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
