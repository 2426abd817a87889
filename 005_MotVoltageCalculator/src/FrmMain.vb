Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows form that keeps shared state for the other windows: motor data arrays, the selected
    ''' motor's electrical values and the load point. It also positions and shows the companion
    ''' windows FrmData, FrmEMF and FrmReactor. On load it forces a dot decimal separator, calls
    ''' ReadXMLMotDrv and then StartFrmMain, so culture is fixed before anything else runs. Picking
    ''' an entry in CmbMotXML opens the data sheet window to the left and closes FrmEMF, and
    ''' hovering the box can reselect a stored index. On closing it restores and focuses another
    ''' top-level window whose title is read from a text file.
    ''' </summary>
    Const SW_RESTORE = 9

    ''' <summary>
    ''' Win32 calls used by Form1_FormClosing to find a window by its exact title, then restore it
    ''' with SW_RESTORE and bring it to the foreground.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function FindWindow(lpClassName As String, lpWindowName As String) As IntPtr
    End Function

    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(hWnd As IntPtr, nCmdShow As Integer) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(hWnd As IntPtr) As Boolean
    End Function

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend AppVersion As String = "1.0"
    Friend AppDate As String = "22.09.2026"
    ''' <summary>
    ''' Both folders sit under the user's Documents folder and end in a backslash, so a file name
    ''' can be appended directly to build a full path.
    ''' </summary>
    Friend ReadOnly FilesPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ZALROVEX Sizing Tools Suite 1.0\Motor Voltage Calculator\"
    Friend ReadOnly FilesPathMc As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ZALROVEX Sizing Tools Suite 1.0\Zalrovex Calculator\"
    Friend MotTypeVar() As String
    Friend MotInertiaVar() As String
    Friend MotPoleVar() As String
    Friend MotPowerVar() As String
    Friend MotNomSpeedVar() As String
    Friend MotMaxSpeedVar() As String
    Friend MotEMFVar() As String
    Friend MotStallTorqueVar() As String
    Friend MotNomTorqueVar() As String
    Friend MotMaxTorqueVar() As String
    Friend MotKTVar() As String
    Friend MotIstallVar() As String
    Friend MotInomVar() As String
    Friend MotImaxVar() As String
    Friend MotResVar() As String
    Friend MotIndVar() As String
    Friend MotSupplier() As String
    Friend PolePair As Short
    Friend EMFrad As Double
    Friend EMFkRMP As Double
    Friend Const KeRad As Double = 104.71975511965977
    Friend KtMot As Double
    Friend PhPhR As Double
    Friend PhPhL As Double
    Friend AppTorque As Double
    Friend PkAppCurrent As Double
    Friend AppSpeed As Double
    Friend Mains3phVAC As Double
    Friend Mains1phVAC As Double
    Friend DriveDCbus As Double
    Friend DrvIbw As Double
    Friend ConfigFileCfg As String
    Friend ConfigFileVolt As String
    Friend CalculatedKt As String
    Friend IstallMot As Double
    Friend ImaxMot As Double
    Friend SelectedMotor As String
    Friend AccProfile As String
    ''' <summary>
    ''' Starts at 0, and CmbMotXML_MouseHover only recalls a selection when this is greater than 0.
    ''' Until other code stores an index, hovering does nothing.
    ''' </summary>
    Friend cmbMotXMLindex As Integer = 0
    Friend Zpercent As Single
    Friend Induct As Single
    Friend strAddReactor As String
    Friend MotStallTorque As Double
    Friend MotMaxTorque As Double
    Friend MotCalcAck As Boolean = False
    Friend AccAck As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Only a culture whose decimal separator is not "." is replaced. For example, a
            ' culture that writes 1,5 is switched so values read and written as text use 1.5.
            If Application.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "." Then
                'changes the current thread's current culture
                Dim cultureInfo As CultureInfo = CType(Application.CurrentCulture.Clone(), CultureInfo)
                cultureInfo.NumberFormat.NumberDecimalSeparator = "."
                System.Windows.Forms.Application.CurrentCulture = cultureInfo
                System.Threading.Thread.CurrentThread.CurrentCulture = cultureInfo
            End If

            ' Appends the version to the designer caption with a space, so a caption "X" becomes
            ' "X 1.0".
            Text = $"{Text} {AppVersion}"
            ' Runs after the culture change, so any number parsing or formatting in ReadXMLMotDrv
            ' already uses the dot separator.
            ReadXMLMotDrv()
            StartFrmMain()
        Catch ex As Exception
            ' Any failure in the culture change, ReadXMLMotDrv or StartFrmMain is shown as a
            ' warning. The form still opens, but the later steps of this block are skipped.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Err.Clear()
        End Try
    End Sub

    Private Sub StartFrmMain()
        ' Makes FrmReactor's visibility follow the checkbox state when the form starts.
        Select Case (ChkAddReactor.Checked)
            Case True
                FrmReactor.Show()
                ' Right and Top are this form's screen coordinates, so the reactor window's
                ' top-left corner is placed at this form's top-right corner. It is set after Show
                ' so the position applies to the visible window.
                FrmReactor.Location = New Point(Right, Top)
            Case Else
                FrmReactor.Hide()
        End Select
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Dim AppRelease As String
            ' The file is read from the program's own folder, whatever the working directory.
            ' A missing file throws, and the Catch reports it.
            AppRelease = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppRelease.txt"))
            ' FindWindow matches the whole title text exactly, including any trailing line break
            ' in the file. IntPtr.Zero means no window has that title, so nothing is restored.
            Dim handle As IntPtr = FindWindow(Nothing, AppRelease)
            If handle <> IntPtr.Zero Then
                ShowWindow(handle, SW_RESTORE)
                SetForegroundWindow(handle)

            End If
            ' Dispose is reached only when the file was read. Any exception jumps to the Catch and
            ' skips it.
            Dispose()
        Catch ex As Exception
            MessageBox.Show(Err.Description, "")
            Err.Clear()
        End Try
    End Sub
    Private Sub CmbMotXML_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbMotXML.SelectedIndexChanged
        Try
            ' An empty Text means nothing is selected. In that case the data sheet window is
            ' hidden and the apply button is not offered.
            If CmbMotXML.Text <> "" Then
                BtnAppMot.Visible = True

                ' Puts FrmData 400 pixels to the left of this form, aligned with its top edge. The
                ' offset is fixed, so a form near the left edge of the screen pushes FrmData
                ' partly off screen.
                FrmData.Location = New Point(Left - 400, Top)
                FrmData.Show()
                FrmData.OnTop()
                ' FrmData is shown and raised before ShowMotorData fills it. Focus is then
                ' returned to the combo box so the keyboard keeps working on it.
                FrmData.ShowMotorData()
                CmbMotXML.Focus()
            Else
                FrmData.Hide()
                BtnAppMot.Visible = False

            End If
            ' Runs for every selection change, including clearing it. This hides the EMF button
            ' and closes FrmEMF, so no EMF window from an earlier motor stays open.
            BtnNewEMF.Visible = False
            FrmEMF.Close()
        Catch
            Err.Clear()
        End Try
    End Sub
    Private Sub CmbMotXML_MouseHover(sender As Object, e As EventArgs) Handles CmbMotXML.MouseHover
        ' Acts only when an index was stored and FrmData already holds data sheet text, meaning a
        ' motor was shown before.
        If cmbMotXMLindex > 0 AndAlso FrmData.RtfMotorData.Text <> "" Then
            ToolTip1.SetToolTip(CmbMotXML, "Recall selected motor from ZALROVEX CONSULTING list")
            ' Assigning SelectedIndex raises SelectedIndexChanged only when the index actually
            ' changes. In that case the data sheet is refreshed and FrmEMF is closed again.
            CmbMotXML.SelectedIndex = cmbMotXMLindex
            ' The green background marks the recall while the pointer is over the box.
            ' CmbMotXML_MouseLeave restores the normal window colour.
            CmbMotXML.BackColor = Color.PaleGreen
            FrmData.Location = New Point(Left - 400, Top)
            FrmData.Show()
        End If
    End Sub
    Private Sub CmbMotXML_MouseLeave(sender As Object, e As EventArgs) Handles CmbMotXML.MouseLeave
        CmbMotXML.BackColor = SystemColors.Window
    End Sub
End Class
