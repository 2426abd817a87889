Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the project as four files side by side. The first is a readable .txt report built from
    ''' the text shown on this form, FrmTrajectory and FrmElectrical. The others are .ibrc, .amvc
    ''' and .ime2 data files built from the numeric fields, one value per line. All four use VB file
    ''' number 1, so each FileClose(1) must come before the next FileOpen(1). The success message
    ''' appears only after the last file is closed.
    ''' </summary>
    Private Sub WriteFile()
        Try
            ' file open dialog settings

            Using SaveFileDialog1 As New SaveFileDialog()
                With SaveFileDialog1
                    .InitialDirectory = DocPath
                    .Title = "Save a project"
                    .Filter = "Project (*.txt)|*.txt"
                    ' The dialog starts in DocPath and proposes the current text of TextProjet as
                    ' the file name, so an empty project box gives an empty proposed name.
                    .FileName = TextProjet.Text
                    ' Only the chosen .txt gets an overwrite prompt. The three data files derived
                    ' from its name below are opened in Output mode and replaced without asking.
                    .OverwritePrompt = True
                    ' for the file... open the dialog and open if ok pushed, else return.
                    If .ShowDialog = DialogResult.OK Then

                        ' reinitialize 
                        FileOpen(1, .FileName, OpenMode.Output)

                        ' write the header
                        PrintLine(1, "MOTION CALCULATOR SOFTWARE " & AppVersion)
                        ' Empty lines separate the report sections; the report has no fixed line
                        ' positions, unlike the data files written after it.
                        PrintLine(1, "")

                        ' write the project title
                        PrintLine(1, "PROJECT TITLE: " & ProjectTitle)
                        PrintLine(1, "")

                        ' write trajectory data
                        If TypeMotion <> "" Then
                            PrintLine(1, "TRAJECTORY")
                            Select Case TypeMotion
                                Case "1" 'Linear ball-screw
                                    PrintLine(1, "Type of drive: linear ball-screw")
                                Case "2" 'Liner pulley
                                    PrintLine(1, "Type of drive: linear pulley")
                                Case "3" 'Rotative continuous
                                    PrintLine(1, "Type of drive: rotative continue")
                                Case "4" 'Rotative angular
                                    PrintLine(1, "Type of drive: rotative angular segment")
                            End Select
                            ' Each value is followed by the unit label shown beside it on
                            ' FrmTrajectory, so the report carries whatever units that form
                            ' displays at the moment of saving.
                            PrintLine(1, "Acceleration: " & FrmTrajectory.NumAcc.Text & " " & FrmTrajectory.Label4.Text)
                            PrintLine(1, "Speed: " & FrmTrajectory.NumSpeed.Text & " " & FrmTrajectory.Label5.Text)
                            PrintLine(1, "Deceleration: " & FrmTrajectory.NumDec.Text & " " & FrmTrajectory.Label6.Text)
                            PrintLine(1, "Displacement: " & FrmTrajectory.NumCourse.Text & " " & FrmTrajectory.Label12.Text)
                            PrintLine(1, "")
                        End If

                        ' write inertia table
                        PrintLine(1, "CALCULATED INERTIA TABLE")
                        ' Slots run from 1 to TabSize, and only slots with a positive inertia are
                        ' listed, so zero or negative rows leave no gap in the report.
                        For i = 1 To TabSize
                            If InertiaDbl(i) > 0 Then
                                ' Str puts a leading space before a non-negative number, so slot 3
                                ' named Disk holding 0.002 prints as "J 3 Disk: 0.002 Kgm2".
                                PrintLine(1, "J" & Str(i) & " " & InertiaStr(i) & ": " & InertiaDbl(i) & " Kgm2")
                            End If
                        Next
                        PrintLine(1, "")
                        ' From here the report copies text boxes as displayed, so its figures
                        ' carry the on-screen formatting. The data files below use the numeric
                        ' fields instead, rounded only where Math.Round is called.
                        PrintLine(1, "Total table: " & TextResultatm.Text & " Kgm2")
                        PrintLine(1, "Gear ratio: " & TextRatio.Text)
                        PrintLine(1, "Gear efficiency: " & TextEff.Text)
                        PrintLine(1, "Gear type: " & TextTypRed.Text)
                        PrintLine(1, "After reduction: " & TextResultRedm.Text & " Kgm2")
                        PrintLine(1, "Gearbox inertia: " & TextJRedm.Text & " Kgm2")
                        PrintLine(1, "Total inertia taked back to the motor shaft: " & Texttot3m.Text & " Kgm2")
                        PrintLine(1, "Direct to the motor shaft output (considered as a real load inertia): " & TextJdirm.Text & " Kgm2")
                        PrintLine(1, "Motor inertia: " & TextJMotm.Text & " Kgm2")
                        PrintLine(1, "Additional motor inertia (e.g. brake): " & TextAddJMotm.Text & " Kgm2")
                        PrintLine(1, "Total inertia: " & TextJtotalem.Text & " Kgm2")
                        PrintLine(1, "")

                        ' write ratio inertia
                        PrintLine(1, "Load/motor rotor inertia ratio: " & TextRatioFinal.Text)
                        PrintLine(1, "")

                        ' write profile and cycle data
                        PrintLine(1, "CYCLE AND MOTION PROFILE")
                        ' ProfileFactorStr is the text form of the profile. The .ime2 file stores
                        ' the numeric ProfileFactor, and the .amvc file stores the three profile
                        ' check boxes.
                        PrintLine(1, "Acceleration profile: " & ProfileFactorStr)
                        PrintLine(1, "Maximal motor  speed: " & TextSpeed.Text & " t/min")
                        PrintLine(1, "Acceleration time: " & TextAccTime.Text & " s")
                        PrintLine(1, "Constant speed time: " & TextConstTime.Text & " s")
                        PrintLine(1, "Deceleration time: " & TextDecTime.Text & " s")
                        PrintLine(1, "Wait time: " & TextWaitTime.Text & " s")
                        PrintLine(1, "Total cycle time: " & TextTotTime.Text & " s")
                        PrintLine(1, "")

                        ' write torques
                        PrintLine(1, "TORQUES")
                        PrintLine(1, "Load torque before gearbox: " & TextLoadTorque.Text & " Nm")
                        PrintLine(1, "Load torque after gearbox: " & TextLoadTorqueAfterGear.Text & " Nm")
                        PrintLine(1, "Acceleration torque: " & TextAccTorque.Text & " Nm")
                        PrintLine(1, "Peak acceleration torque: " & TextAccTorqueMax.Text & " Nm")
                        PrintLine(1, "Load torque: " & TextLoadTorque.Text & " Nm")
                        PrintLine(1, "Deceleration torque: " & TextDecTorque.Text & " Nm")
                        PrintLine(1, "Peak deceleration torque: " & TextDecTorqueMax.Text & " Nm")
                        PrintLine(1, "average torque: " & TextTotTorque.Text & " Nm")
                        PrintLine(1, "")

                        ' write motor data
                        PrintLine(1, "MOTOR DATA")
                        ' Motor and drive values come straight from FrmElectrical's text boxes
                        ' with fixed unit strings appended, unlike the trajectory lines, whose
                        ' units come from labels on the form.
                        PrintLine(1, "Motor type: " & FrmElectrical.TextTypMot.Text)
                        PrintLine(1, "Torque constant: " & FrmElectrical.TextKt.Text & " Nm/A")
                        PrintLine(1, "E.m.f. constant: " & FrmElectrical.TextKe.Text & " V/rad/s")
                        PrintLine(1, "Pole pairs: " & FrmElectrical.TextPole.Text)
                        PrintLine(1, "Winding phase-to-phase resistance: " & FrmElectrical.TextRes.Text & " Ohm")
                        PrintLine(1, "Winding phase-to-phase inductance: " & FrmElectrical.TextInd.Text & " mH")
                        PrintLine(1, "Acceleration current: " & FrmElectrical.TextI.Text & " Arms")
                        PrintLine(1, "Peak acceleration current: " & FrmElectrical.TextIPeak.Text & " Arms")
                        PrintLine(1, "Minimal motor voltage: " & FrmElectrical.TextResult.Text & " Vrms")
                        PrintLine(1, "Current regulator bandwidth: " & FrmElectrical.TextBand.Text & " Hz")
                        PrintLine(1, "")

                        ' write drive data
                        PrintLine(1, "DRIVE DATA")
                        PrintLine(1, "Drive type: " & FrmElectrical.TextTypVar.Text)
                        PrintLine(1, "Network voltage: " & FrmElectrical.TextNetz.Text & " Vac")
                        PrintLine(1, "Nominal current of drive: " & FrmElectrical.TextInom.Text & " Arms")
                        PrintLine(1, "Peak current of drive: " & FrmElectrical.TextImax.Text & " Arms")
                        PrintLine(1, "Minimal braking resistor: " & FrmElectrical.TextRmin.Text & " Ohm")
                        PrintLine(1, "Supply capacitors: " & FrmElectrical.TextCapa.Text & " uF")
                        PrintLine(1, "Braking threshold: " & FrmElectrical.TextUbr.Text & " VDC")
                        PrintLine(1, "Overvoltage error threshold: " & FrmElectrical.TextUover.Text & " VDC")
                        PrintLine(1, "Minimal current regulator bandwidth: " & FrmElectrical.TextBandWidth.Text & " Hz")
                        PrintLine(1, "")

                        ' writes result of compression and torsion formula
                        If FreqComp <> 0 Then
                            PrintLine(1, "BALL-SCREW DRIVE RESONANCE FREQUENCIES")
                            PrintLine(1, "Total inertia in rotation: " & FreqTotInertia & " Kgm2")
                            PrintLine(1, "Load inertia: " & FreqReflInertia & " Kgm2")
                            PrintLine(1, "Ball-screw pitch: " & FreqHscrew & " m")
                            PrintLine(1, "Ball-screw diameter: " & FreqDscrew & " m")
                            PrintLine(1, "Ball-screw lenght: " & FreqLscrew & " m")
                            ' Frequencies are rounded to two decimals only in the report, e.g.
                            ' 152.3478 becomes 152.35; the .ime2 file writes them through CStr
                            ' without this rounding.
                            PrintLine(1, "Compression frequency resonance: " & Math.Round(FreqComp, 2) & " Hz")
                            PrintLine(1, "Estimated frequency between " & Math.Round(FreqEstComp2, 2) & " and " & Math.Round(FreqEstComp1, 2) & " Hz")
                            PrintLine(1, "Torsion frequency resonance: " & Math.Round(FreqTors, 2) & " Hz")
                            PrintLine(1, "Estimated frequency between " & Math.Round(FreqEstTors2, 2) & " and " & Math.Round(FreqEstTors1, 2) & " Hz")
                            PrintLine(1, "")
                        End If

                        ' wrtie loads...
                        PrintLine(1, "MOTOR & DRIVE LOAD")
                        ' Val reads the leading number of the text and ignores the rest, so "120
                        ' %" gives 120 and an empty box gives 0. Val always takes a period as the
                        ' decimal separator, so "100,5" reads as 100 and adds no warning.
                        If Val(FrmElectrical.PercentMav.Text) > 100 Then
                            ' Only a load strictly above 100 percent gets the ATTENTION suffix;
                            ' exactly 100 is written plainly.
                            PrintLine(1, FrmElectrical.lblMav.Text & " " & FrmElectrical.PercentMav.Text & " " & FrmElectrical.lblMavDesc.Text & ", ATTENTION!")
                        Else
                            PrintLine(1, FrmElectrical.lblMav.Text & " " & FrmElectrical.PercentMav.Text & " " & FrmElectrical.lblMavDesc.Text)
                        End If
                        If Val(FrmElectrical.PercentMpk.Text) > 100 Then
                            PrintLine(1, FrmElectrical.lblMpk.Text & " " & FrmElectrical.PercentMpk.Text & " " & FrmElectrical.lblMpkDesc.Text & ", ATTENTION!")
                        Else
                            PrintLine(1, FrmElectrical.lblMpk.Text & " " & FrmElectrical.PercentMpk.Text & " " & FrmElectrical.lblMpkDesc.Text)
                        End If
                        If Val(FrmElectrical.PercentIav.Text) > 100 Then
                            PrintLine(1, FrmElectrical.lblIav.Text & " " & FrmElectrical.PercentIav.Text & " " & FrmElectrical.lblIavDesc.Text & ", ATTENTION!")
                        Else
                            PrintLine(1, FrmElectrical.lblIav.Text & " " & FrmElectrical.PercentIav.Text & " " & FrmElectrical.lblIavDesc.Text)
                        End If
                        If Val(FrmElectrical.PercentIpk.Text) > 100 Then
                            PrintLine(1, FrmElectrical.lblIpk.Text & " " & FrmElectrical.PercentIpk.Text & " " & FrmElectrical.lblIpkDesc.Text & ", ATTENTION!")
                        Else
                            PrintLine(1, FrmElectrical.lblIpk.Text & " " & FrmElectrical.PercentIpk.Text & " " & FrmElectrical.lblIpkDesc.Text)
                        End If
                        If Val(FrmElectrical.PercentSpeed.Text) > 100 Then
                            PrintLine(1, FrmElectrical.lblSpeed.Text & " " & FrmElectrical.PercentSpeed.Text & " " & FrmElectrical.lblSpeedDesc.Text & ", ATTENTION!")
                        Else
                            PrintLine(1, FrmElectrical.lblSpeed.Text & " " & FrmElectrical.PercentSpeed.Text & " " & FrmElectrical.lblSpeedDesc.Text)
                        End If
                        PrintLine(1, "")

                        ' write copyright
                        PrintLine(1, "Copyrights © BLUEPEAK ENGINEERING")

                        ' file close
                        FileClose(1)
                    Else
                        ' A cancelled dialog leaves before any data file name is derived, so
                        ' nothing at all is written and no message is shown.
                        Exit Sub
                    End If
                    ' Each data file path is derived by changing the extension of the full chosen path,
                    ' e.g. C:\Projects\Axis1.txt becomes C:\Projects\Axis1.ibrc. The path is kept
                    ' in FileBr, a class-level field, so it outlives this method.
                    FileBr = System.IO.Path.ChangeExtension(New System.IO.DirectoryInfo(.FileName).FullName, ".ibrc")
                    FileOpen(1, FileBr, OpenMode.Output)
                    ' The first line joins motor type, drive type and project title with
                    ' underscores. The lines after it carry no labels, so each value is known only
                    ' by its position, and the order must stay fixed for anything reading the file
                    ' line by line.
                    PrintLine(1, MotType & "_" & DrvType & "_" & ProjectTitle)
                    ' Inertia is rounded to six decimals, e.g. 0.00123456 becomes 0.001235, while
                    ' the times below are rounded to three.
                    PrintLine(1, CStr(Math.Round(TotalInertia, 6)))
                    ' CStr formats a Double with the current culture, so on a system using a comma
                    ' as decimal separator 1.5 is written as "1,5".
                    PrintLine(1, CStr(MotMaxSpeed))
                    PrintLine(1, CStr(Math.Round(DecTime, 3)))
                    PrintLine(1, CStr(Math.Round(TotalCycleTime, 3)))
                    PrintLine(1, CStr(LoadTorqueAfterGear))
                    PrintLine(1, CStr(MotRes))
                    PrintLine(1, CStr(MotKT))
                    PrintLine(1, CStr(MotNomCurrent))
                    PrintLine(1, CStr(MotMaxCurrent))
                    PrintLine(1, CStr(DrvMains))
                    PrintLine(1, CStr(DrvNomCurrent))
                    PrintLine(1, CStr(DrvMaxCurrent))
                    PrintLine(1, CStr(DrvBrMin))
                    PrintLine(1, CStr(DrvCapa))
                    PrintLine(1, CStr(DrvBrThresold))
                    PrintLine(1, CStr(DrvOverVolt))
                    FileClose(1)
                    'file voltage
                    FileVolt = System.IO.Path.ChangeExtension(New System.IO.DirectoryInfo(.FileName).FullName, ".amvc")
                    FileOpen(1, FileVolt, OpenMode.Output)
                    ' The .amvc header holds only the motor type and project title, without the
                    ' drive type used in the .ibrc header.
                    PrintLine(1, MotType & "_" & ProjectTitle)
                    PrintLine(1, CStr(MotPole))
                    PrintLine(1, CStr(MotRes))
                    ' MotInd is multiplied by 1000 to match the mH unit the report uses for
                    ' inductance, e.g. 0.0045 becomes 4.5; the .ime2 file applies the same
                    ' scaling.
                    PrintLine(1, CStr(MotInd * 1000))
                    PrintLine(1, CStr(MotEMF))
                    PrintLine(1, CStr(MotStallCurrent))
                    PrintLine(1, CStr(MotMaxCurrent))
                    PrintLine(1, CStr(Math.Round(AccLoadTorque, 3)))
                    PrintLine(1, CStr(MotMaxSpeed))
                    PrintLine(1, CStr(MotStallTorque))
                    PrintLine(1, CStr(MotMaxTorque))
                    ' CStr of a Boolean writes "True" or "False"; the three check boxes together
                    ' record which acceleration profile is selected.
                    PrintLine(1, CStr(Trapezoid.Checked))
                    PrintLine(1, CStr(Scubic.Checked))
                    PrintLine(1, CStr(Ssinus.Checked))
                    FileClose(1)
                    ' The .ime2 file holds the fullest project state: a long run of fixed
                    ' positions followed by a variable-length inertia table.
                    FileNameStructure = System.IO.Path.ChangeExtension(New System.IO.DirectoryInfo(.FileName).FullName, ".ime2")
                    FileOpen(1, FileNameStructure, OpenMode.Output)
                    PrintLine(1, ProjectTitle)
                    PrintLine(1, CStr(Ratio))
                    ' An empty gear, motor or drive type is replaced by "Not defined" in the field
                    ' itself, so the change persists after saving. The .ibrc and .amvc headers
                    ' were already written earlier in this save with the value as it was.
                    If GearType = "" Then GearType = "Not defined"
                    PrintLine(1, GearType)
                    PrintLine(1, CStr(GearInertia)) 'Inertie rdc
                    ' ObsoleteVar fills positions that no current value uses, so every value after
                    ' it keeps its line position; the six ObsoleteVar lines further down serve the
                    ' same purpose.
                    PrintLine(1, ObsoleteVar) 'Inertie rdc valeur obsolet
                    If MotType = "" Then MotType = "Not defined"
                    PrintLine(1, MotType)
                    If DrvType = "" Then DrvType = "Not defined"
                    PrintLine(1, DrvType)
                    PrintLine(1, CStr(DirectInertia)) 'Inertie directe equi mot
                    PrintLine(1, ObsoleteVar) 'Inertie directe obsolet
                    PrintLine(1, CStr(MotorInertia)) 'Inertie moteur
                    PrintLine(1, ObsoleteVar) 'Inertie moteur obsolet
                    PrintLine(1, CStr(LoadTorqueBeforeGear)) 'couple chargem (avance r)
                    PrintLine(1, CStr(MotMaxSpeed)) 'Vitesse maxi moteur
                    PrintLine(1, CStr(Math.Round(AccTime, 3))) 'Temps acceleration
                    PrintLine(1, CStr(Math.Round(ContTime, 3))) 'Temps vitesse constante
                    PrintLine(1, CStr(Math.Round(DecTime, 3))) 'Temps deceleration
                    PrintLine(1, CStr(Math.Round(HoldTime, 3))) 'Temps d'arret avant le cycle suivant
                    PrintLine(1, CStr(ProfileFactor)) 'Facteur travail d'acceleration
                    PrintLine(1, FreqTotInertiaStr) '"Inertie totale" frequence resonance
                    PrintLine(1, FreqReflInertiaStr) '"Inertie charge" frequence resonance
                    PrintLine(1, CStr(FreqHscrew)) 'vis pas de la vis
                    PrintLine(1, CStr(FreqDscrew)) 'vis diametre de la vis
                    PrintLine(1, CStr(FreqLscrew)) 'vis longeur de la vis
                    PrintLine(1, CStr(FreqComp)) 'compression
                    PrintLine(1, CStr(FreqEstComp1)) 'compression fre min
                    PrintLine(1, CStr(FreqEstComp2)) 'compression freq maxi
                    PrintLine(1, CStr(FreqTors)) 'torsion
                    PrintLine(1, CStr(FreqEstTors1)) 'torsion freq min
                    PrintLine(1, CStr(FreqEstTors2)) 'torsion freq max
                    PrintLine(1, CStr(MotKT)) 'Couple constant
                    PrintLine(1, CStr(MotPole)) 'Nombre de poles moteur
                    PrintLine(1, CStr(MotEMF)) 'tension E.M.F
                    PrintLine(1, CStr(MotRes)) 'resistance bobinage
                    PrintLine(1, CStr(MotInd * 1000)) 'inductance mH
                    PrintLine(1, CStr(MotNomSpeed)) 'Vitesse nominal moteur
                    PrintLine(1, CStr(MotStallTorque)) 'couple nominal
                    PrintLine(1, CStr(MotNomTorque)) 'couple nominal
                    PrintLine(1, CStr(MotMaxTorque)) 'couple maxi
                    PrintLine(1, CStr(MotStallCurrent))
                    PrintLine(1, CStr(MotNomCurrent)) 'courant nominal
                    PrintLine(1, CStr(MotMaxCurrent)) 'courant pic
                    PrintLine(1, CStr(DrvMains)) 'Tension reseau
                    PrintLine(1, CStr(DrvMaxCurrent)) 'Courant pic varilal
                    PrintLine(1, CStr(DrvCurrBandWidth)) 'Bande passante
                    PrintLine(1, CStr(TrajAcc)) 'Acceleration trajectoire
                    PrintLine(1, CStr(TrajSpeed)) 'Vitesse trajectoire
                    PrintLine(1, CStr(TrajDec)) 'Deceleration trajectoire
                    PrintLine(1, CStr(TrajWay)) 'Parcours trajectoire
                    PrintLine(1, TrajUnit) 'Parcours/tour trajectoire
                    PrintLine(1, CStr(DrvNomCurrent)) 'Courant nominal variateur
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, ObsoleteVar) 'ResVar 
                    PrintLine(1, CStr(TrajMotUnits)) 'Trajectoire motor units 
                    PrintLine(1, CStr(GearEfficiency)) 'Rdt motoreducteur
                    PrintLine(1, CStr(DrvBrMin))
                    PrintLine(1, CStr(DrvCapa))
                    PrintLine(1, CStr(DrvBrThresold))
                    PrintLine(1, CStr(DrvOverVolt))
                    PrintLine(1, TypeMotion)
                    PrintLine(1, CStr(TrajHscrew))
                    PrintLine(1, CStr(TrajRpulley))
                    PrintLine(1, CStr(AddMotorInertia))
                    PrintLine(1, CStr(VerticalLoadAck))
                    ' The ResVar fields fill the last fixed positions, written from 21 down to 01,
                    ' and the variable-length inertia table starts only after them.
                    PrintLine(1, ResVar21)
                    PrintLine(1, ResVar20)
                    PrintLine(1, ResVar19)
                    PrintLine(1, ResVar18)
                    PrintLine(1, ResVar17)
                    PrintLine(1, ResVar16)
                    PrintLine(1, ResVar15)
                    PrintLine(1, ResVar14)
                    PrintLine(1, ResVar13)
                    PrintLine(1, ResVar12)
                    PrintLine(1, ResVar11)
                    PrintLine(1, ResVar10)
                    PrintLine(1, ResVar09)
                    PrintLine(1, ResVar08)
                    PrintLine(1, ResVar07)
                    PrintLine(1, ResVar06)
                    PrintLine(1, ResVar05)
                    PrintLine(1, ResVar04)
                    PrintLine(1, ResVar03)
                    PrintLine(1, ResVar02)
                    PrintLine(1, ResVar01)
                    For i = 1 To TabSize
                        ' Each listed inertia becomes a comma-separated line of slot, name and
                        ' value. Str uses a period and drops the leading zero, so slot 2 named
                        ' Pulley holding 0.0015 gives " 2, "Pulley",  .0015". The name is quoted,
                        ' so Input reads it back whole even when it holds a comma. Only positive slots
                        ' appear, so the slot number, not the line position, identifies each row.
                        If InertiaDbl(i) > 0 Then PrintLine(1, Str(i) & ", " & Chr(34) & InertiaStr(i) & Chr(34) & ", " & Str(InertiaDbl(i)))
                    Next
                    FileClose(1)

                    ' Reached only when all four files have been written; an error in any of them
                    ' jumps to the Catch before this line.
                    MessageBox.Show("Project saved", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End With
            End Using
        Catch ex As Exception

            ' The error is classified through Err.Number, which the runtime fills from the caught
            ' exception. Any number not listed falls through Case Else, which shows the error
            ' message.
            Select Case Err.Number
                Case 53
                    MessageBox.Show("Invalid file name !", "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' After an invalid name, both the stored title and the name box are cleared,
                    ' so the next save proposes an empty file name.
                    ProjectTitle = String.Empty
                    TextProjet.Text = String.Empty
                    Exit Sub
                ' Leaves without a message, the same outcome as cancelling the dialog.
                Case 32755
                    ' user click on cancel button on save file box... do nothing.
                    Exit Sub
                Case Else
                    MessageBox.Show(ex.Message, "Motion Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Select
        Finally
            FileClose(1)
        End Try
    End Sub

End Class
