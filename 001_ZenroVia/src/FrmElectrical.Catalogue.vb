Imports System.Xml
Partial Friend Class FrmElectrical
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Loads the motor and drive catalogues from two XML files under the common application data
	''' folder into parallel string arrays held on FrmMain, one array per electrical property, and
	''' lists each entry's type name in the motor or drive combo box. An entry's array index equals
	''' its position in the file, which is also its combo index. The motor file is read in full
	''' before the drive file, and both combos are set to their first entry only after both loads
	''' succeed. That selection raises the SelectedIndexChanged handlers below, which copy the
	''' chosen entry into the text boxes and on into FrmMain. Any failure jumps to the Catch block,
	''' which leaves the remaining steps undone.
	''' </summary>
	Private Sub ReadXMLMotDrv()
		Dim NumMotors As Integer
		Dim NumDrives As Integer
		Dim Counter As Integer
		
		
		Try
			
			
			' The combo is cleared before reloading so that calling this again does not append a
			' second copy of every motor.
			CmbMotXML.Items.Clear()
			Dim doc As XmlDocument = New XmlDocument()
			' If loading fails here, control goes straight to Catch, so the drive file is never
			' read and neither combo gets a selection.
			doc.Load(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlMotorList.xml")
			
			Using listmot As XmlNodeList = doc.DocumentElement.GetElementsByTagName("MotorDataSet")
				NumMotors = listmot.Count
				' Each ReDim gives the array an upper bound of NumMotors, which is NumMotors+1
				' slots, and discards its old contents. The loop repeats this with the same size,
				' so the result matches a single pass. With no MotorDataSet nodes the body never
				' runs and the arrays keep their earlier contents.
				For Each xnode As XmlNode In listmot
					
					ReDim FrmMain.MotTypeStr(NumMotors)
					ReDim FrmMain.MotInertiaStr(NumMotors)
					ReDim FrmMain.MotPoleStr(NumMotors)
					ReDim FrmMain.MotPowerStr(NumMotors)
					ReDim FrmMain.MotNomSpeedStr(NumMotors)
					ReDim FrmMain.MotMaxSpeedStr(NumMotors)
					ReDim FrmMain.MotEMFStr(NumMotors)
					ReDim FrmMain.MotStallTorqueStr(NumMotors)
					ReDim FrmMain.MotNomTorqueStr(NumMotors)
					ReDim FrmMain.MotMaxTorqueStr(NumMotors)
					ReDim FrmMain.MotKTStr(NumMotors)
					ReDim FrmMain.MotStallCurrentStr(NumMotors)
					ReDim FrmMain.MotNomCurrentStr(NumMotors)
					ReDim FrmMain.MotMaxCurrentStr(NumMotors)
					ReDim FrmMain.MotResStr(NumMotors)
					ReDim FrmMain.MotIndStr(NumMotors)
					ReDim FrmMain.MotSupplier(NumMotors)
				Next xnode
				' Counter starts at -1 so that the first increment gives index 0, matching the
				' node's position in the list.
				Counter = -1
				
				
				For Each xnode As XmlNode In listmot
					Counter = Counter + 1
					
					For Each xchildnode As XmlNode In xnode.ChildNodes
						
						' Children are matched by local name. Unknown elements are ignored. A
						' repeated element overwrites the earlier value, and a missing one leaves
						' that slot as Nothing.
						Select Case xchildnode.LocalName
							
							Case "MotorType"
								FrmMain.MotTypeStr(Counter) = xchildnode.InnerText
								' This is the only place a motor is added to the combo, so combo
								' index and array index stay aligned only while every MotorDataSet
								' has exactly one MotorType child.
								CmbMotXML.Items.Add(xchildnode.InnerText)
							Case "RotorInertia"
								FrmMain.MotInertiaStr(Counter) = xchildnode.InnerText
							Case "PolePairs"
								FrmMain.MotPoleStr(Counter) = xchildnode.InnerText
								
							Case "NomPower"
								FrmMain.MotPowerStr(Counter) = xchildnode.InnerText
								
							Case "NomSpeed"
								FrmMain.MotNomSpeedStr(Counter) = xchildnode.InnerText
								
							Case "MaxSpeed"
								FrmMain.MotMaxSpeedStr(Counter) = xchildnode.InnerText
								
							Case "EMF"
								FrmMain.MotEMFStr(Counter) = xchildnode.InnerText
								
							Case "StallTorque"
								FrmMain.MotStallTorqueStr(Counter) = xchildnode.InnerText
								
							Case "NomTorque"
								FrmMain.MotNomTorqueStr(Counter) = xchildnode.InnerText
								
							Case "MaxTorque"
								FrmMain.MotMaxTorqueStr(Counter) = xchildnode.InnerText
								
							Case "KT"
								FrmMain.MotKTStr(Counter) = xchildnode.InnerText
								
							Case "StallCurrent"
								FrmMain.MotStallCurrentStr(Counter) = xchildnode.InnerText
							Case "NomCurrent"
								FrmMain.MotNomCurrentStr(Counter) = xchildnode.InnerText
							Case "MaxCurrent"
								FrmMain.MotMaxCurrentStr(Counter) = xchildnode.InnerText
							Case "Resistance"
								FrmMain.MotResStr(Counter) = xchildnode.InnerText
							Case "Inductance"
								FrmMain.MotIndStr(Counter) = xchildnode.InnerText
							Case "MotorSupplier"
								FrmMain.MotSupplier(Counter) = xchildnode.InnerText
						End Select
					Next xchildnode
				Next xnode
			End Using
			

			CmbDrvXML.Items.Clear()

			Dim doc2 As XmlDocument = New XmlDocument()
			doc2.Load(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZalrovexDimToolsSuite10\XmlDriveList.xml")
			Using listdrv As XmlNodeList = doc2.DocumentElement.GetElementsByTagName("DriveDataSet")
				NumDrives = listdrv.Count
				' Same sizing as for the motors: every drive array gets upper bound NumDrives and
				' is emptied first.
				For Each xnode As XmlNode In listdrv
					
					ReDim FrmMain.DrvTypeStr(NumDrives)
					ReDim FrmMain.DrvMainsStr(NumDrives)
					ReDim FrmMain.DrvAcMainsStr(NumDrives)
					ReDim FrmMain.DrvNomCurrentStr(NumDrives)
					ReDim FrmMain.DrvMaxCurrentStr(NumDrives)
					ReDim FrmMain.DrvCurrBandWidthStr(NumDrives)
					ReDim FrmMain.DrvCapaStr(NumDrives)
					ReDim FrmMain.DrvBrMinStr(NumDrives)
					ReDim FrmMain.DrvBrThresoldStr(NumDrives)
					ReDim FrmMain.DrvOverVoltStr(NumDrives)
					ReDim FrmMain.DrvSupplier(NumDrives)
				Next xnode
				Counter = -1


				For Each xnode As XmlNode In listdrv
					Counter = Counter + 1
					
					For Each xchildnode As XmlNode In xnode.ChildNodes
						
						Select Case xchildnode.LocalName
							
							Case "DriveType"
								FrmMain.DrvTypeStr(Counter) = xchildnode.InnerText
								CmbDrvXML.Items.Add(xchildnode.InnerText)
							Case "MainsInfo"
								FrmMain.DrvMainsStr(Counter) = xchildnode.InnerText
								
							Case "AcMains"
								FrmMain.DrvAcMainsStr(Counter) = xchildnode.InnerText
								
							Case "NomCurrent"
								FrmMain.DrvNomCurrentStr(Counter) = xchildnode.InnerText
								
							Case "MaxCurrent"
								FrmMain.DrvMaxCurrentStr(Counter) = xchildnode.InnerText
								
							' Several tag names differ from the arrays they fill. Band fills the
							' current bandwidth, and Resistor and Threshold fill the brake minimum
							' and brake threshold.
							Case "Band"
								FrmMain.DrvCurrBandWidthStr(Counter) = xchildnode.InnerText
								
							Case "Capacitor"
								FrmMain.DrvCapaStr(Counter) = xchildnode.InnerText
								
							Case "Resistor"
								FrmMain.DrvBrMinStr(Counter) = xchildnode.InnerText
								
							Case "Threshold"
								FrmMain.DrvBrThresoldStr(Counter) = xchildnode.InnerText
								
							Case "Overvoltage"
								FrmMain.DrvOverVoltStr(Counter) = xchildnode.InnerText
								
							Case "DriveSupplier"
								FrmMain.DrvSupplier(Counter) = xchildnode.InnerText
						End Select
					Next xchildnode
				Next xnode
			End Using
			
			' Setting the index raises each combo's SelectedIndexChanged handler, which pushes the
			' first motor and the first drive into the form and FrmMain.
			CmbMotXML.SelectedIndex = 0
			CmbDrvXML.SelectedIndex = 0
			
		Catch ex As Exception
			' Error number 5 is reported as an empty file and numbers 53 and 76 as missing libraries. Both
			' leave without the generic message.
			Select Case Err.Number
				Case 5
					MessageBox.Show("Empty file!", "Motors & drives list", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					Exit Sub
				Case 53, 76
					MessageBox.Show("XML motors & drives list not found. Install before the Motors & Drives libraries for ZALROVEX CONSULTING Dimensioning Tools to use directly ZALROVEX CONSULTING motors & drives data.", "Motors & drives libraries not installed", MessageBoxButtons.OK, MessageBoxIcon.Information)
					Exit Sub
			End Select
			' Any other error shows its number and description without an icon, and the method
			' ends with the lists only partly filled.
			MessageBox.Show(Err.Number & " " & Err.Description, "", MessageBoxButtons.OK, MessageBoxIcon.None)

            Err.Clear()
		End Try
	End Sub
	''' <summary>
	''' Copies the selected motor's catalogue strings into the text boxes. Each assignment raises
	''' that box's TextChanged handler, which parses the text into FrmMain's numeric motor fields.
	''' </summary>
	Private Sub CmbMotXML_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbMotXML.SelectedIndexChanged
		Try
			FrmMain.MotType = FrmMain.MotTypeStr(CmbMotXML.SelectedIndex)
			
			FrmMain.Label73.Text = FrmMain.MotType
			Select Case FrmMain.MotType
				' An empty type name resets the motor through FrmMain.InitMotor and blanks every
				' box. The blanked boxes then feed Val("") = 0 to their TextChanged handlers.
				Case ""
					FrmMain.InitMotor()
					
					TextTypMot.Text = ""
					TextPole.Text = ""
					TextKt.Text = ""
					TextKe.Text = ""
					TextRes.Text = ""
					TextInd.Text = ""
					TextJrotor.Text = ""
					TextNomSpd.Text = ""
					TextStallM.Text = ""
					TextNomM.Text = ""
					TextMaxM.Text = ""
					TextStallI.Text = ""
					TextNomI.Text = ""
					TextMaxI.Text = ""
					TextNomSpd.Text = ""
					TextStallM.Text = ""
					TextNomM.Text = ""
					TextMaxM.Text = ""
					TextStallI.Text = ""
					TextNomI.Text = ""
					TextMaxI.Text = ""
					

					FrmMain.TextJMotm.Text = ""
				Case Else
					
					' The shown name combines supplier and type, while Label73 and MotType receive
					' the bare type.
					TextTypMot.Text = FrmMain.MotSupplier(CmbMotXML.SelectedIndex) & " - " & FrmMain.MotType
					TextJrotor.Text = FrmMain.MotInertiaStr(CmbMotXML.SelectedIndex)
					TextPole.Text = FrmMain.MotPoleStr(CmbMotXML.SelectedIndex)
					TextKt.Text = FrmMain.MotKTStr(CmbMotXML.SelectedIndex)
					TextKe.Text = FrmMain.MotEMFStr(CmbMotXML.SelectedIndex)
					TextRes.Text = FrmMain.MotResStr(CmbMotXML.SelectedIndex)
					' The catalogue inductance is multiplied by 1000 for display, and
					' TextInd_TextChanged divides by 1000 again. For example, "0.0025" displays as
					' 2.5 and sets MotInd back to 0.0025.
					TextInd.Text = Val(FrmMain.MotIndStr(CmbMotXML.SelectedIndex)) * 1000
					TextNomSpd.Text = FrmMain.MotNomSpeedStr(CmbMotXML.SelectedIndex)
					TextStallM.Text = FrmMain.MotStallTorqueStr(CmbMotXML.SelectedIndex)
					TextNomM.Text = FrmMain.MotNomTorqueStr(CmbMotXML.SelectedIndex)
					TextMaxM.Text = FrmMain.MotMaxTorqueStr(CmbMotXML.SelectedIndex)
					TextStallI.Text = FrmMain.MotStallCurrentStr(CmbMotXML.SelectedIndex)
					TextNomI.Text = FrmMain.MotNomCurrentStr(CmbMotXML.SelectedIndex)
					TextMaxI.Text = FrmMain.MotMaxCurrentStr(CmbMotXML.SelectedIndex)
					
					' TextJMotm is written again here after TextJrotor's handler has already set
					' it from the parsed inertia, so it ends with the raw catalogue string.
					FrmMain.TextJMotm.Text = FrmMain.MotInertiaStr(CmbMotXML.SelectedIndex)
			End Select ' Select Case MotType
			
			
		Catch ex As Exception
			
			Select Case Err.Number
				
				Case 91 ' error in select index at the start, second pass on initialization
					Err.Clear()
					
				Case Else
					' Any error other than 91 is shown as a warning and then cleared, so the
					' selection stays in place.
					MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					Err.Clear()
			End Select
		End Try
	End Sub
	
	''' <summary>
	''' Works like the motor handler. It first warns about a range of combo positions, then copies
	''' the drive strings into the text boxes.
	''' </summary>
	Private Sub CmbDrvXML_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbDrvXML.SelectedIndexChanged
		Try

			Dim DrvSel As Short
			' The warning depends on combo position and not on the drive's name. Positions 15 to
			' 28 inclusive trigger it, and it appears at most once because only one value of
			' DrvSel can match.
			For DrvSel = 15 To 28
				If (CmbDrvXML.SelectedIndex = DrvSel) Then
					MessageBox.Show("CD1 drive series: dont'select this range for new projects!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)

				End If
			Next DrvSel
			' The drive is still loaded after the warning, so the user can keep the selection.
			FrmMain.DrvType = FrmMain.DrvTypeStr(CmbDrvXML.SelectedIndex)
			
			FrmMain.Label75.Text = FrmMain.DrvType
			Select Case FrmMain.DrvType
				Case ""
					' An empty drive type resets the drive through FrmMain.InitDrive and blanks
					' every drive box.
					FrmMain.InitDrive()
					TextTypVar.Text = ""
					TextNetz.Text = ""
					TextInom.Text = ""
					TextImax.Text = ""
					TextRmin.Text = ""
					TextCapa.Text = ""
					TextUbr.Text = ""
					TextUover.Text = ""
					TextBandWidth.Text = ""
					
				Case Else
					TextTypVar.Text = FrmMain.DrvSupplier(CmbDrvXML.SelectedIndex) & " - " & FrmMain.DrvType
					' TextNetz shows the AcMains value. The MainsInfo string is loaded but not
					' displayed here.
					TextNetz.Text = FrmMain.DrvAcMainsStr(CmbDrvXML.SelectedIndex)
					TextInom.Text = FrmMain.DrvNomCurrentStr(CmbDrvXML.SelectedIndex)
					TextImax.Text = FrmMain.DrvMaxCurrentStr(CmbDrvXML.SelectedIndex)
					TextRmin.Text = FrmMain.DrvBrMinStr(CmbDrvXML.SelectedIndex)
					TextCapa.Text = FrmMain.DrvCapaStr(CmbDrvXML.SelectedIndex)
					TextUbr.Text = FrmMain.DrvBrThresoldStr(CmbDrvXML.SelectedIndex)
					TextUover.Text = FrmMain.DrvOverVoltStr(CmbDrvXML.SelectedIndex)
					TextBandWidth.Text = FrmMain.DrvCurrBandWidthStr(CmbDrvXML.SelectedIndex)
					
			End Select ' Select Case DrvType
			
		Catch ex As Exception
			
			Select Case Err.Number
				
				Case 91 ' error in select index at the start, second pass on initialization
					Err.Clear()
				Case Else
					MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					Err.Clear()
			End Select
		End Try
	End Sub
	
	
	''' <summary>
	''' These TextChanged handlers keep FrmMain's numeric fields in step with the boxes, whether the
	''' user types or a combo selection fills them. Each one passes its box to FrmMain.TextFilter
	''' before parsing it.
	''' </summary>
	Private Sub TextPole_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextPole.TextChanged
		FrmMain.TextFilter(TextPole)
		' Val reads the leading number and Fix truncates toward zero, so "3.7" gives 3 pole pairs
		' and empty or non-numeric text gives 0.
		FrmMain.MotPole = CShort(Fix(Val(TextPole.Text)))
	End Sub
	
	Private Sub TextKt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextKt.TextChanged
		FrmMain.TextFilter(TextKt)
		FrmMain.MotKT = Val(TextKt.Text)
	End Sub
	
	Private Sub TextKe_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextKe.TextChanged
		FrmMain.TextFilter(TextKe)
		FrmMain.MotEMF = Val(TextKe.Text)
	End Sub
	
	Private Sub TextRes_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextRes.TextChanged
		FrmMain.TextFilter(TextRes)
		FrmMain.MotRes = Val(TextRes.Text)
	End Sub
	
	Private Sub TextInd_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextInd.TextChanged
		FrmMain.TextFilter(TextInd)
		' The box holds the value scaled by 1000 relative to MotInd, so typing 1.2 stores 0.0012.
		FrmMain.MotInd = Val(TextInd.Text) / 1000
	End Sub
	
	Private Sub TextJrotor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextJrotor.TextChanged
		FrmMain.TextFilter(TextJrotor)
		FrmMain.MotorInertia = Val(TextJrotor.Text)
		' Mirrors the parsed inertia into FrmMain's TextJMotm, so a typed value replaces whatever
		' the catalogue selection put there.
		FrmMain.TextJMotm.Text = FrmMain.MotorInertia
		
	End Sub
	
	Private Sub TextNomSpd_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextNomSpd.TextChanged
		FrmMain.TextFilter(TextNomSpd)
		' Val stops at the first character it cannot parse and uses a dot as the decimal separator
		' regardless of culture, so "3000 rpm" gives 3000.
		FrmMain.MotNomSpeed = Val(TextNomSpd.Text)
		
	End Sub
	
	
	
End Class
