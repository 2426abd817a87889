Imports System.Globalization
Imports System.ComponentModel

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and prepares the state the other handlers rely on: the thread
    ''' culture, the title, the catalogue versions and the four combo boxes. Every step sits in one
    ''' Try block, so the steps run strictly in order and a failure in any one stops all those after
    ''' it.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Remplacer la virgule par un point si le séparateur décimal n'est pas un point
            If Application.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "." Then
                ' CultureInfo.Clone returns a writable copy, so the separator can be changed
                ' without touching the culture object the thread held before. After the
                ' assignment, number formatting and parsing that use the current culture on this
                ' thread read "." as the decimal point: under a culture whose separator is a
                ' comma, "2.5" then parses as 2.5 and 2.5 prints as "2.5". Only the decimal
                ' separator changes; every other number setting of the culture is kept.
                Dim customCulture As System.Globalization.CultureInfo = CType(Application.CurrentCulture.Clone(), CultureInfo)
                customCulture.NumberFormat.NumberDecimalSeparator = "."
                Application.CurrentCulture = customCulture
                System.Threading.Thread.CurrentThread.CurrentCulture = customCulture
            End If
            ' retrieve the AppVersion in case the AssemblyInfo.vb contain specified values for assembly and/or fileversions
            Me.Text = Me.Text & AppVersion
            MotFileVersion() ' retrieve version of Motorlist.XML file
            DrvFileVersion() ' retrieve version of Drivelist.XML file

            ' initialise les quatre listes déroulantes avec 0
            CmbMotXML1.SelectedIndex = 0
            ' Index 0 is the entry that BtnMotClip1_Click treats as nothing selected: with both
            ' motor lists at 0 nothing is copied, and with CmbMotXML2 at 0 only one motor is
            ' copied. Assigning SelectedIndex raises SelectedIndexChanged when the index actually
            ' changes, so any handler for these lists runs here as well. Each list must hold at
            ' least one item, otherwise the assignment throws and the Catch below skips the
            ' remaining steps.
            CmbMotXML2.SelectedIndex = 0
            DriveCatalogCombo1.SelectedIndex = 0
            DriveCatalogCombo2.SelectedIndex = 0

            ' Permet de capter l'image du presse papier lorsque l'idée vient avant que le soft ait été lancé
            Dim image = My.Computer.Clipboard.GetImage
            ' LineReactor is the last step; it runs only if every earlier step succeeded.
            LineReactor()
        Catch ex As Exception
            ' The message of the first exception is shown and loading ends; the form still opens,
            ' but with the steps after the failing one left undone, for example the combo boxes
            ' unset when a catalogue version read fails.
            ShowMsg(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' When the form closes, brings another top-level window to the front, matched by its title,
    ''' and then releases this form. The title is the full content of AppRelease.txt, read from the
    ''' program's own folder, and FindWindow needs an exact match with a window's caption since no
    ''' class name is given.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Étape 1 : Lire l'emplacement de l'application à partir d'un fichier texte
            Dim windowCaption As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppRelease.txt"))

            ' Étape 2 : Rechercher la fenêtre de l'application existante par son titre
            Dim hWnd As IntPtr = FindWindow(Nothing, windowCaption)

            ' FindWindow returns IntPtr.Zero when no window has that title; the restore and
            ' foreground calls are then skipped and closing goes on.
            If hWnd <> IntPtr.Zero Then
                ' Si la fenêtre est trouvée, la restaurer si elle est minimisée et la mettre au premier plan
                ShowWindow(hWnd, SW_RESTORE)
                SetForegroundWindow(hWnd)
            End If

            ' Disposer la fenêtre
            Me.Dispose()

        Catch ex As Exception
            ' A missing or unreadable AppRelease.txt lands here before Me.Dispose runs; the text
            ' shown comes from the VB Err object, which mirrors the caught exception.
            ShowMsg(Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub
    Private Sub BtnMotClip1_Click(sender As Object, e As EventArgs) Handles BtnMotClip1.Click

        ' if both paremeters are set to 0, do not send result to clipboard
        If CmbMotXML1.SelectedIndex = 0 And CmbMotXML2.SelectedIndex = 0 Then Exit Sub

        ' Clearing first empties every format on the clipboard, so only the text set below
        ' remains; lines within that text are split by a bare carriage return (vbCr), not CR+LF.
        My.Computer.Clipboard.Clear()
        ' The layout depends on CmbMotXML2 alone: CmbMotXML1 = 3 with CmbMotXML2 = 0 gives the
        ' single-motor text, while CmbMotXML1 = 0 with CmbMotXML2 = 2 still gives the comparator
        ' with whatever RtfMot1 holds.
        Select Case CmbMotXML2.SelectedIndex
            Case 0 ' one motor
                My.Computer.Clipboard.SetText("NORTHWIND ENGINEERING motor data viewer" _
                                             & vbCr & "Librairie: " & LblMotList.Text & vbCr _
                                             & "Dimensions with resolver and straight or angles connectors towards rear!" & vbCr _
                                             & LblTypeMot.Text & " " & RtfMot1.Lines(1) & vbCr _
                                             & LblFlangeMot.Text & " " & RtfMot1.Lines(2) & vbCr _
                                             & LblLenghtMot.Text & " " & RtfMot1.Lines(3) & vbCr _
                                             & LblLenghtBrMot.Text & " " & RtfMot1.Lines(4) & vbCr _
                                             & LblJmot.Text & " " & RtfMot1.Lines(5) & vbCr _
                                             & LblNomPowMot.Text & " " & RtfMot1.Lines(6) & vbCr _
                                             & LblNomSpdMot.Text & " " & RtfMot1.Lines(7) & vbCr _
                                             & LblMaxSpdMot.Text & " " & RtfMot1.Lines(8) & vbCr _
                                             & LblVoltNomSpdMot.Text & " " & RtfMot1.Lines(9) & vbCr _
                                             & LblVoltMaxSpdMot.Text & " " & RtfMot1.Lines(10) & vbCr _
                                             & LblEmfMot.Text & " " & RtfMot1.Lines(11) & vbCr _
                                             & LblEmfMotV.Text & " " & RtfMot1.Lines(12) & vbCr _
                                             & LblKtMot.Text & " " & RtfMot1.Lines(13) & vbCr _
                                             & LblMstallMot.Text & " " & RtfMot1.Lines(14) & vbCr _
                                             & LblMnomMot.Text & " " & RtfMot1.Lines(15) & vbCr _
                                             & LblMmaxMot.Text & " " & RtfMot1.Lines(16) & vbCr _
                                             & LblIstallMot.Text & " " & RtfMot1.Lines(17) & vbCr _
                                             & LblInomMot.Text & " " & RtfMot1.Lines(18) & vbCr _
                                             & LblImaxMot.Text & " " & RtfMot1.Lines(19) & vbCr _
                                             & LblPoleMot.Text & " " & RtfMot1.Lines(20) & vbCr _
                                             & LblRmot.Text & " " & RtfMot1.Lines(21) & vbCr _
                                             & LblLmot.Text & " " & RtfMot1.Lines(22) & vbCr _
                                             & LblTeMot.Text & " " & RtfMot1.Lines(23) & vbCr _
                                             & LblMecMot.Text & " " & RtfMot1.Lines(24) & vbCr _
                                             & "Copyrights © NORTHWIND ENGINEERING")
            Case Else ' two motors comparator
                My.Computer.Clipboard.SetText("NORTHWIND ENGINEERING motor data comparator" _
                                             & vbCr & "Librairie: " & LblMotList.Text & vbCr _
                                              & RtfMot1.Lines(1) & " - " & RtfMot2.Lines(1) & " data comparison" & vbCr _
                                             & "Dimensions with resolver and straight or angles connectors towards rear!" & vbCr _
                                             & LblTypeMot.Text & " " & RtfMot1.Lines(1) & " / " & RtfMot2.Lines(1) & " / " & RtfMotPerCent.Lines(0) & vbCr _
                                             & LblFlangeMot.Text & " " & RtfMot1.Lines(2) & " / " & RtfMot2.Lines(2) & " / " & RtfMotPerCent.Lines(1) & vbCr _
                                             & LblLenghtMot.Text & " " & RtfMot1.Lines(3) & " / " & RtfMot2.Lines(3) & " / " & RtfMotPerCent.Lines(2) & vbCr _
                                             & LblLenghtBrMot.Text & " " & RtfMot1.Lines(4) & " / " & RtfMot2.Lines(4) & " / " & RtfMotPerCent.Lines(3) & vbCr _
                                             & LblJmot.Text & " " & RtfMot1.Lines(5) & " / " & RtfMot2.Lines(5) & " / " & RtfMotPerCent.Lines(4) & vbCr _
                                             & LblNomPowMot.Text & " " & RtfMot1.Lines(6) & " / " & RtfMot2.Lines(6) & " / " & RtfMotPerCent.Lines(5) & vbCr _
                                             & LblNomSpdMot.Text & " " & RtfMot1.Lines(7) & " / " & RtfMot2.Lines(7) & " / " & RtfMotPerCent.Lines(6) & vbCr _
                                             & LblMaxSpdMot.Text & " " & RtfMot1.Lines(8) & " / " & RtfMot2.Lines(8) & " / " & RtfMotPerCent.Lines(7) & vbCr _
                                             & LblVoltNomSpdMot.Text & " " & RtfMot1.Lines(9) & " / " & RtfMot2.Lines(9) & " / " & RtfMotPerCent.Lines(8) & vbCr _
                                             & LblVoltMaxSpdMot.Text & " " & RtfMot1.Lines(10) & " / " & RtfMot2.Lines(10) & " / " & RtfMotPerCent.Lines(9) & vbCr _
                                             & LblEmfMot.Text & " " & RtfMot1.Lines(11) & " / " & RtfMot2.Lines(11) & " / " & RtfMotPerCent.Lines(10) & vbCr _
                                             & LblEmfMotV.Text & " " & RtfMot1.Lines(12) & " / " & RtfMot2.Lines(12) & " / " & RtfMotPerCent.Lines(11) & vbCr _
                                             & LblKtMot.Text & " " & RtfMot1.Lines(13) & " / " & RtfMot2.Lines(13) & " / " & RtfMotPerCent.Lines(12) & vbCr _
                                             & LblMstallMot.Text & " " & RtfMot1.Lines(14) & " / " & RtfMot2.Lines(14) & " / " & RtfMotPerCent.Lines(13) & vbCr _
                                             & LblMnomMot.Text & " " & RtfMot1.Lines(15) & " / " & RtfMot2.Lines(15) & " / " & RtfMotPerCent.Lines(14) & vbCr _
                                             & LblMmaxMot.Text & " " & RtfMot1.Lines(16) & " / " & RtfMot2.Lines(16) & " / " & RtfMotPerCent.Lines(15) & vbCr _
                                             & LblIstallMot.Text & " " & RtfMot1.Lines(17) & " / " & RtfMot2.Lines(17) & " / " & RtfMotPerCent.Lines(16) & vbCr _
                                             & LblInomMot.Text & " " & RtfMot1.Lines(18) & " / " & RtfMot2.Lines(18) & " / " & RtfMotPerCent.Lines(17) & vbCr _
                                             & LblImaxMot.Text & " " & RtfMot1.Lines(19) & " / " & RtfMot2.Lines(19) & " / " & RtfMotPerCent.Lines(18) & vbCr _
                                             & LblPoleMot.Text & " " & RtfMot1.Lines(20) & " / " & RtfMot2.Lines(20) & " / " & RtfMotPerCent.Lines(19) & vbCr _
                                             & LblRmot.Text & " " & RtfMot1.Lines(21) & " / " & RtfMot2.Lines(21) & " / " & RtfMotPerCent.Lines(20) & vbCr _
                                             & LblLmot.Text & " " & RtfMot1.Lines(22) & " / " & RtfMot2.Lines(22) & " / " & RtfMotPerCent.Lines(21) & vbCr _
                                             & LblTeMot.Text & " " & RtfMot1.Lines(23) & " / " & RtfMot2.Lines(23) & " / " & RtfMotPerCent.Lines(22) & vbCr _
                                             & LblMecMot.Text & " " & RtfMot1.Lines(24) & " / " & RtfMot2.Lines(24) & " / " & RtfMotPerCent.Lines(23) & vbCr _
                                             & "Copyrights © NORTHWIND ENGINEERING")

        End Select

        ' The caption and colours change only after SetText has returned, so they confirm that the
        ' copy went through; the early Exit Sub above leaves the button untouched.
        BtnMotClip1.Text = "Data copied"
        BtnMotClip1.BackColor = Color.PaleGreen
        BtnMotClip1.ForeColor = SystemColors.ControlText
        ' Enabling Timer1 starts its interval from now, so its Tick event follows this
        ' confirmation.
        Timer1.Enabled = True

    End Sub

End Class
