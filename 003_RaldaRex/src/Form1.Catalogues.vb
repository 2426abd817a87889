Imports System.Xml
Imports System.IO
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ' New motor database 
    ' New drive database

    ''' <summary>
    ''' Reads the motor catalog twice. A forward-only reader first checks the root and header layout
    ''' and adds the file version to the label. An XmlDocument then fills the three motor combos and
    ''' the parallel Mot arrays. Each array holds raw strings indexed by the catalog position of a
    ''' MotorDataSet, so one index reads every rating of a motor.
    ''' </summary>
    Private Sub MotFileVersion()
        Try
            ' Read Current version
            Using reader As XmlTextReader = New XmlTextReader(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlMotorList.xml")
                ' With no resolver, DTDs or entities that the file refers to are not fetched while
                ' the header is read.
                reader.XmlResolver = Nothing
                ' The reads must match the file exactly: a root named XmlMotorList.xml, then
                ' Header with Author, Date and File_Version in that order. Any other name or order
                ' throws an XmlException, which the Catch block handles.
                reader.ReadStartElement("XmlMotorList.xml")
                reader.ReadStartElement("Header")
                ' Author and Date are read only to move past them, and their values are discarded.
                reader.ReadElementString("Author")
                reader.ReadElementString("Date")
                ' The version is appended to the existing text, so each call adds another suffix.
                ' For example, a label reading "Motors" with File_Version 3 becomes "Motors
                ' version 3".
                LblMotList.Text = LblMotList.Text & " version " & reader.ReadElementString("File_Version")
                ' The second label copies the whole text, suffix included, so both motor lists
                ' show the same caption.
                LblMotList2.Text = LblMotList.Text
                ' This closes Header, and the reader stops there. The full catalog is parsed again
                ' below.
                reader.ReadEndElement()
                reader.Close()
            End Using


            ' Clearing first keeps a reload from appending the catalog a second time after the old
            ' entries.
            CmbMotXML1.Items.Clear()
            CmbMotXML2.Items.Clear()
            CmbMotXML3.Items.Clear()

            Dim XMLMotList As Xml.XmlDocument = New XmlDocument

            XMLMotList.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlMotorList.xml")
            ' GetElementsByTagName finds MotorDataSet elements at any depth below the root, in
            ' document order. That order decides the idx each motor gets below.
            Using MotorDataNodes As Xml.XmlNodeList = XMLMotList.DocumentElement.GetElementsByTagName("MotorDataSet")
                ' With 3 motor sets, nMot is 3 and each array below gets indexes 0 to 3. Slots 0
                ' to 2 are filled and slot 3 stays Nothing.
                Dim nMot As Integer = MotorDataNodes.Count
                Dim MotorNode As Xml.XmlNode

                'populate dynamic arrays
                For Each MotorNode In MotorDataNodes
                    ' ReDim drops any earlier contents. Because it runs once per node, the result
                    ' is one set of fresh arrays with nMot+1 slots. If there are no sets, the loop
                    ' body never runs and the arrays keep whatever they held before.
                    ReDim MotTypeVar(0 To nMot)
                    ReDim MotInertiaVar(0 To nMot)
                    ReDim MotPoleVar(0 To nMot)
                    ReDim MotPowerVar(0 To nMot)
                    ReDim MotNomSpeedVar(0 To nMot)
                    ReDim MotMaxSpeedVar(0 To nMot)
                    ReDim MotVoltNomSpeedVar(0 To nMot)
                    ReDim MotVoltMaxSpeedVar(0 To nMot)
                    ReDim MotEMFVar(0 To nMot)
                    ReDim MotEMFVrpmVar(0 To nMot)
                    ReDim MotStallTorqueVar(0 To nMot)
                    ReDim MotNomTorqueVar(0 To nMot)
                    ReDim MotMaxTorqueVar(0 To nMot)
                    ReDim MotKTVar(0 To nMot)
                    ReDim MotStallCurrentVar(0 To nMot)
                    ReDim MotInomVar(0 To nMot)
                    ReDim MotImaxVar(0 To nMot)
                    ReDim MotResVar(0 To nMot)
                    ReDim MotIndVar(0 To nMot)
                    ReDim MotFlangeVar(0 To nMot)
                    ReDim MotLenghtVar(0 To nMot)
                    ReDim MotLenghtBrVar(0 To nMot)
                    ReDim MotSupplier(0 To nMot)
                Next
                'list
                Dim idx As Integer = -1
                ' idx moves forward once per MotorDataSet, even for a set that has no MotorType,
                ' so all arrays stay aligned by catalog position.
                For Each MotorNode In MotorDataNodes
                    idx += 1
                    ' Child names that match no Case are ignored. A missing child leaves that slot
                    ' Nothing, and a repeated child overwrites it, so the last value wins.
                    For Each MotorMainChildNode As Xml.XmlNode In MotorNode.ChildNodes
                        Select Case MotorMainChildNode.LocalName
                            ' A combo's item index equals idx only while every set has exactly one
                            ' MotorType. A set with none, or with two, shifts the combo items
                            ' against the arrays.
                            Case "MotorType"
                                ' InnerText joins the text of all descendants, so any markup
                                ' nested in the element is flattened into one string.
                                MotTypeVar(idx) = MotorMainChildNode.InnerText()
                                CmbMotXML1.Items.Add(MotorMainChildNode.InnerText())
                                CmbMotXML2.Items.Add(MotorMainChildNode.InnerText())
                                CmbMotXML3.Items.Add(MotorMainChildNode.InnerText())
                            Case "RotorInertia"
                                MotInertiaVar(idx) = MotorMainChildNode.InnerText()
                            Case "PolePairs"
                                MotPoleVar(idx) = MotorMainChildNode.InnerText()
                            Case "NomPower"
                                MotPowerVar(idx) = MotorMainChildNode.InnerText()
                            Case "NomSpeed"
                                MotNomSpeedVar(idx) = MotorMainChildNode.InnerText()
                            Case "MaxSpeed"
                                MotMaxSpeedVar(idx) = MotorMainChildNode.InnerText()
                            Case "VoltNomSpeed"
                                MotVoltNomSpeedVar(idx) = MotorMainChildNode.InnerText()
                            Case "VoltMaxSpeed"
                                MotVoltMaxSpeedVar(idx) = MotorMainChildNode.InnerText()
                            Case "EMF"
                                MotEMFVar(idx) = MotorMainChildNode.InnerText()
                            Case "EMFVrpm"
                                MotEMFVrpmVar(idx) = MotorMainChildNode.InnerText()
                            Case "StallTorque"
                                MotStallTorqueVar(idx) = MotorMainChildNode.InnerText()
                            Case "NomTorque"
                                MotNomTorqueVar(idx) = MotorMainChildNode.InnerText()
                            Case "MaxTorque"
                                MotMaxTorqueVar(idx) = MotorMainChildNode.InnerText()
                            Case "KT"
                                MotKTVar(idx) = MotorMainChildNode.InnerText()
                            Case "StallCurrent"
                                MotStallCurrentVar(idx) = MotorMainChildNode.InnerText()
                            Case "NomCurrent"
                                MotInomVar(idx) = MotorMainChildNode.InnerText()
                            Case "MaxCurrent"
                                MotImaxVar(idx) = MotorMainChildNode.InnerText()
                            Case "Resistance"
                                MotResVar(idx) = MotorMainChildNode.InnerText()
                            Case "Inductance"
                                MotIndVar(idx) = MotorMainChildNode.InnerText()
                            Case "Flange"
                                MotFlangeVar(idx) = MotorMainChildNode.InnerText()
                            Case "Lenght"
                                MotLenghtVar(idx) = MotorMainChildNode.InnerText()
                            Case "LenghtBr"
                                MotLenghtBrVar(idx) = MotorMainChildNode.InnerText()
                            Case "MotorSupplier"
                                MotSupplier(idx) = MotorMainChildNode.InnerText()
                        End Select
                    Next
                Next
            End Using
            'display item
            CmbMotXML1.SelectedIndex = 0
            ' If the catalog holds no MotorType entries, the combos are empty and setting index 0
            ' throws ArgumentOutOfRangeException. That exception reaches the Catch as error number
            ' 5.
            CmbMotXML2.SelectedIndex = 0
            CmbMotXML3.SelectedIndex = 0
        Catch ex As Exception
            ' Err is filled from the caught exception, and Err.Number maps .NET exceptions onto
            ' classic Visual Basic error numbers.
            Select Case Err.Number
                ' Number 5 covers ArgumentException and its subclasses, which includes the
                ' empty-catalog case above. The label already carries the version when this
                ' message appears.
                Case 5
                    ShowMsg("Empty file!", "Motors list", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                ' Numbers 53 and 76 are the Visual Basic codes for a file and a path that cannot be found.
                Case 53, 76
                    ' The End statement after this message shuts down the whole application at
                    ' once, so nothing else in the form runs.
                    ShowMsg("XML motors & drives list not found. Install before the Motors & Drives libraries for ZALROVEX CONSULTING Dimensioning Tools!", "Motors & drives libraries not installed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End
                Case Else
                    ' Handle other errors here
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Clearing Err stops this error number from lingering for later code that
                    ' reads Err.
                    Err.Clear()
            End Select

        End Try

    End Sub
    ''' <summary>
    ''' Reads the drive catalog in the same two passes as the motor routine: a header read for the
    ''' version, then a full parse into the two drive combos and the parallel Drv arrays, all
    ''' indexed by the position of each DriveDataSet.
    ''' </summary>
    Private Sub DrvFileVersion()
        Try
            ' Read Current version
            Using reader As XmlTextReader = New XmlTextReader(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlDriveList.xml")
                reader.XmlResolver = Nothing
                ' Read the file version.  
                reader.ReadStartElement("XmlDriveList.xml")
                ' The root must be XmlDriveList.xml, and Header must hold Author, Date and
                ' File_Version in that order. Here the version goes only to LblDrvList, with no
                ' second label to copy it to.
                reader.ReadStartElement("Header")
                reader.ReadElementString("Author")
                reader.ReadElementString("Date")
                ' Like the motor label, the text is appended, so repeated calls stack " version"
                ' suffixes.
                LblDrvList.Text = $"{LblDrvList.Text} version {reader.ReadElementString("File_Version")}"
                reader.ReadEndElement()
                reader.Close()
            End Using

            ' You can reset the combo
            DriveCatalogCombo1.Items.Clear()
            DriveCatalogCombo2.Items.Clear()

            Dim XMLDrvList As Xml.XmlDocument = New XmlDocument

            XMLDrvList.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlDriveList.xml")
            ' DriveDataSet elements are collected in document order, and that order sets idx for
            ' every Drv array.
            Using DriveDataNodes As Xml.XmlNodeList = XMLDrvList.DocumentElement.GetElementsByTagName("DriveDataSet")
                ' Sizing works as for motors: 4 drive sets give indexes 0 to 4, and the last slot
                ' stays Nothing.
                Dim nDrv As Integer = DriveDataNodes.Count
                Dim DriveNode As Xml.XmlNode

                'populate dynamic array
                For Each DriveNode In DriveDataNodes
                    ' The repeated ReDim leaves one set of fresh, empty arrays. With no drive
                    ' sets, the arrays keep their earlier contents.
                    ReDim DrvTypeVar(0 To nDrv)
                    ReDim DrvSupplyVar(0 To nDrv)
                    ReDim DrvAcVar(0 To nDrv)
                    ReDim DrvInomVar(0 To nDrv)
                    ReDim DrvImaxVar(0 To nDrv)
                    ReDim DrvBandVar(0 To nDrv)
                    ReDim DrvCapaVar(0 To nDrv)
                    ReDim DrvRbrakeVar(0 To nDrv)
                    ReDim DrvThresholdVar(0 To nDrv)
                    ReDim DrvOvervoltVar(0 To nDrv)
                    ReDim DrvDimVar(0 To nDrv)
                    ReDim GDPSDimVar(0 To nDrv)
                    ReDim DrvSupplier(0 To nDrv)
                Next
                Dim idx As Integer = -1
                ' idx counts every DriveDataSet, whether or not it has a DriveType.
                For Each DriveNode In DriveDataNodes
                    idx += 1
                    'list
                    For Each DriveMainChildNode As Xml.XmlNode In DriveNode.ChildNodes
                        Select Case DriveMainChildNode.LocalName
                            ' Combo indexes line up with idx only when each set has exactly one
                            ' DriveType.
                            Case "DriveType"
                                DrvTypeVar(idx) = DriveMainChildNode.InnerText()
                                DriveCatalogCombo1.Items.Add(DriveMainChildNode.InnerText())
                                DriveCatalogCombo2.Items.Add(DriveMainChildNode.InnerText())
                            Case "MainsInfo"
                                DrvSupplyVar(idx) = DriveMainChildNode.InnerText()
                            Case "AcMains"
                                DrvAcVar(idx) = DriveMainChildNode.InnerText()
                            Case "NomCurrent"
                                DrvInomVar(idx) = DriveMainChildNode.InnerText()
                            Case "MaxCurrent"
                                DrvImaxVar(idx) = DriveMainChildNode.InnerText()
                            Case "Band"
                                DrvBandVar(idx) = DriveMainChildNode.InnerText()
                            Case "Capacitor"
                                DrvCapaVar(idx) = DriveMainChildNode.InnerText()
                            Case "Resistor"
                                DrvRbrakeVar(idx) = DriveMainChildNode.InnerText()
                            Case "Threshold"
                                DrvThresholdVar(idx) = DriveMainChildNode.InnerText()
                            Case "Overvoltage"
                                DrvOvervoltVar(idx) = DriveMainChildNode.InnerText()
                            Case "Dimensions"
                                DrvDimVar(idx) = DriveMainChildNode.InnerText()
                            Case "GDPS_Dimensions"
                                ' GDPSDimVar shares the same idx as the Drv arrays even though its
                                ' name lacks the Drv prefix.
                                GDPSDimVar(idx) = DriveMainChildNode.InnerText()
                            Case "DriveSupplier"
                                DrvSupplier(idx) = DriveMainChildNode.InnerText()
                        End Select
                    Next
                Next
            End Using
            'display item
            DriveCatalogCombo1.SelectedIndex = 0
            ' An empty drive catalog leaves both combos without items, so this line throws and the
            ' Catch takes the number 5 branch.
            DriveCatalogCombo2.SelectedIndex = 0
        Catch ex As Exception
            ' The mapping from exceptions to numbers is the same as in the motor routine.
            Select Case Err.Number
                Case 5
                    ShowMsg("Empty file!", "Drives list", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Case 53, 76
                    ' As with motors, End right after this message closes the application.
                    ShowMsg("XML motors & drives list not found. Install before the Motors & Drives libraries for ZALROVEX CONSULTING Dimensioning Tools!", "Motors & drives libraries not installed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End
                Case Else
                    ' Handle other errors here
                    ShowMsg(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Err.Clear()
            End Select
        End Try
    End Sub
    ''' <summary>
    ''' The caret goes back to the start whenever the text changes, including when code replaces the
    ''' contents.
    ''' </summary>
    Private Sub RtfMot1_TextChanged(sender As Object, e As EventArgs) Handles RtfMot1.TextChanged
        RtfMot1.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' This handler does the same for the second motor box, so both boxes behave alike after an
    ''' update.
    ''' </summary>
    Private Sub RtfMot2_TextChanged(sender As Object, e As EventArgs) Handles RtfMot2.TextChanged
        RtfMot2.SelectionStart = 0
    End Sub
End Class
