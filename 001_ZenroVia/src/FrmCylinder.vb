''' <summary>
''' Computes the inertia in kg·m² and the mass in kg of a full or hollow cylinder from a density in
''' g/cm³ and dimensions in mm, and passes the result to other forms. Every input handler parses its
''' box into a form field and then calls CalculCylindre. The fields Density, OutDiameter, InDiameter
''' and Lenght are therefore the shared state, and Resultm always holds the latest result. The three
''' action buttons read only Resultm and the text boxes, so their output reflects the last
''' calculation. Load clears the inputs through EraseVar and then selects the full-cylinder option,
''' which triggers a calculation.
''' </summary>
Friend Class FrmCylinder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Window class style that removes the close button from the title bar; the maximize button is
    ''' already turned off in the designer.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ' Disable the close button of the window:
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim baseCreateParams As CreateParams = MyBase.CreateParams
            ' The Or keeps every class style the base form already set and only adds the no-close
            ' flag.
            baseCreateParams.ClassStyle = (baseCreateParams.ClassStyle Or CP_NOCLOSE_BUTTON)

            Return baseCreateParams
        End Get
    End Property

    'ParamÞtre :  Pour le message cadre "densitÚ"
    Dim Density As Double = 0.0#

    'ParamÞtre :  Pour le message cadre "diamÞtre1"
    Dim OutDiameter As Double = 0.0#

    'ParamÞtre :  Pour le message cadre "diamÞtre2"
    Dim InDiameter As Double = 0.0#

    'ParamÞtre :  Pour le message cadre "Longueur"
    Dim Lenght As Double = 0.0#

    'ParamÞtre :  Pour le message cadre "RÚsultat"
    Dim Resultm As Double = 0.0#

    'ParamÞtre :  Pour le message cadre "RÚsultat"
    Dim Resultcm As Double = 0.0#

    ''' <summary>
    ''' Replaces the designer's French tooltips with English text, so a tooltip change must be made
    ''' here as well as in the designer.
    ''' </summary>
    Private Sub FrmCylinder_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ToolTip1.SetToolTip(CmdResCyl, "Data for ball-screw natural mode calculation")
        ToolTip1.SetToolTip(Command3, "Delete locals variables")
        ToolTip1.SetToolTip(Command5, "Add inertia to table")
        ToolTip1.SetToolTip(Command7, "Direct to the motor shaft output: considered as a real load inertia, e.g. pulley before reduction")

        ToolTip1.SetToolTip(CmbMaterial, "Material of component")
        ToolTip1.SetToolTip(Option1, "Full cylinder calculation")
        ToolTip1.SetToolTip(Option2, "Hollow cylinder calculation")

        ToolTip1.SetToolTip(TextDiameter1Cyl, "External diameter")
        ToolTip1.SetToolTip(TextDiameter2Cyl, "Internal diameter")
        ToolTip1.SetToolTip(TextJcyl, "Label of component")
        ToolTip1.SetToolTip(TextLenghtCyl, "Lenght")

        ' Erasing fires the TextChanged and SelectedIndexChanged handlers of every input, so all
        ' fields start at zero before the option is set.
        Call Command3_Click(Command3, New System.EventArgs())
        Label3.Visible = False
        Label14.Visible = False
        TextDiameter2Cyl.Visible = False
        ' When Option1 was not already checked, this raises Option1.CheckedChanged, which
        ' recalculates and re-applies the same visibility rules; the three lines above only make
        ' the hidden state hold until then.
        Option1.Checked = True


    End Sub

    Private Sub CmdResCyl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdResCyl.Click

        'Calcul frÚquentiel de vis pour le crochet de jonction de dialogue FrmFrequence

        Try
            'Calcul inertie totale
            My.Forms.FrmMain.FreqAddInertia = Resultm
            ' Each click adds the current result to the running total again, so clicking twice
            ' counts the cylinder twice; FreqAddInertia keeps only the last amount added.
            My.Forms.FrmMain.FreqTotInertia = My.Forms.FrmMain.FreqTotInertia + My.Forms.FrmMain.FreqAddInertia
            'Rappatrie l'inertie total dans FrmFrequence () avec formatage
            With My.Forms.FrmFrequence
                .TextJ1.Text = CStr(Math.Round(My.Forms.FrmMain.FreqTotInertia, 12))
                'Rappatrie d'autres variables dans FrmFrequence ()
                My.Forms.FrmMain.FreqDscrew = OutDiameter / 1000
                ' Both screw dimensions go from millimetres to metres, e.g. a 20 mm diameter
                ' becomes 0.02 and a 1500 mm length becomes 1.5; the outer diameter is used even
                ' for a hollow cylinder.
                My.Forms.FrmMain.FreqLscrew = Lenght / 1000
                .TextDvis.Text = CStr(My.Forms.FrmMain.FreqDscrew)
                .TextLvis.Text = CStr(My.Forms.FrmMain.FreqLscrew)

                'visibilitÚ du (.Command2) dans la (FrmFrequence)
                If (.TextJ1.Text = "") Or (.TextJ1.Text = "0") Then
                    ' The frequency form's button is shown only when all five of its inputs are
                    ' non-empty and differ from the literal text "0"; the first failing test hides
                    ' it.
                    .Command2.Visible = False
                ElseIf (.TextJ2.Text = "") Or (.TextJ2.Text = "0") Then
                    .Command2.Visible = False
                ElseIf (.TextHvis.Text = "") Or (.TextHvis.Text = "0") Then
                    .Command2.Visible = False
                ElseIf (.TextDvis.Text = "") Or (.TextDvis.Text = "0") Then
                    .Command2.Visible = False
                ElseIf (.TextLvis.Text = "") Or (.TextLvis.Text = "0") Then
                    .Command2.Visible = False
                Else
                    .Command2.Visible = True
                End If

                'Appel de la boite (FrmFrequence)
                .Show()

            End With


        Catch exc As Exception
            ' Steps already done, such as the added total, are not rolled back when a later step
            ' fails.
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'Uniquement Effacement des locaux
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        EraseVar()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'Uniquement Effacement des locaux
    Private Sub EraseVar()
        'Effacement des ÚlÚments de la frame1 et Calcul
        CmdResCyl.Visible = False
        ' Index -1 fires the material handler, which matches no case and so leaves the density box
        ' to the line below.
        CmbMaterial.SelectedIndex = -1
        ' Emptying each box fires its TextChanged handler; Val of an empty string is 0, so the
        ' matching field is reset and the result recomputed. The inner diameter is cleared even
        ' while hidden, so a later switch to hollow starts at zero.
        TextDiameter1Cyl.Text = ""
        TextDiameter2Cyl.Text = ""
        TextLenghtCyl.Text = ""
        TextResultmCyl.Text = "0"
        TextWeight.Text = "0"
        TextJcyl.Text = ""
        TextDens.Text = ""
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'Ajout au tableau Command5 1 effacement des valeurs aprÞs l'appel oubli ou 2 en cas de modif du tableau
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click

        Try
            ' A result of 10,000,000 kg·m² or more clears the inputs instead of being stored; a
            ' zero or negative result leaves the table untouched.
            If Resultm < 10000000 Then
                If Resultm > 0 Then
                    ' The counter is advanced before the bound test. When it reaches TabSize it is
                    ' stepped back and nothing is stored, e.g. TabSize 20: 19 becomes 20, then 19
                    ' again, so the highest index ever written is TabSize − 1.
                    My.Forms.FrmMain.InertiaNumber = CShort(My.Forms.FrmMain.InertiaNumber + 1)

                    If My.Forms.FrmMain.InertiaNumber = My.Forms.FrmMain.TabSize Then
                        My.Forms.FrmMain.InertiaNumber = CShort(My.Forms.FrmMain.InertiaNumber - 1)
                        Exit Try
                    End If

                    My.Forms.FrmMain.InertiaDbl(My.Forms.FrmMain.InertiaNumber) = Resultm

                    ' A hidden inner-diameter box marks a full cylinder, so that description omits
                    ' the d: part; both descriptions copy the box texts, not the parsed values.
                    If TextDiameter2Cyl.Visible = False Then
                        My.Forms.FrmMain.InertiaStr(My.Forms.FrmMain.InertiaNumber) = TextJcyl.Text & " " & CmbMaterial.Text & " " _
                        & TextDens.Text & "g/cm3" & " D: " & TextDiameter1Cyl.Text & " mm L: " & TextLenghtCyl.Text & " mm" & " Weight: " _
                        & TextWeight.Text & " Kg (Cylinder inertia)"
                    Else
                        My.Forms.FrmMain.InertiaStr(My.Forms.FrmMain.InertiaNumber) = TextJcyl.Text & " " & CmbMaterial.Text & " " _
                          & TextDens.Text & "g/cm3" & " D: " & TextDiameter1Cyl.Text & " mm d: " & TextDiameter2Cyl.Text & " mm L: " & TextLenghtCyl.Text & " mm" & " Weight: " _
                          & TextWeight.Text & " Kg (Cylinder inertia)"

                    End If

                    ' The table is redrawn and the ratios recomputed before the torques. Torques
                    ' are computed only when a speed has been entered; otherwise the three torque
                    ' boxes are blanked.
                    My.Forms.FrmMain.RefreshTab()
                    My.Forms.FrmMain.MathAfterGearRatio()
                    My.Forms.FrmMain.MathInertiaRatio()
                    With My.Forms.FrmMain
                        Select Case .TextSpeed.Text
                            Case ""
                                .TextAccTorque.Text = ""
                                .TextDecTorque.Text = ""
                                .TextTotTorque.Text = ""
                            Case Else
                                My.Forms.FrmMain.MathTorques()
                        End Select
                    End With
                Else
                    Exit Sub
                End If
                ' RAZ des variables aprÞs plus de 10000000
            Else
                EraseVar()
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'Inertie ramenÚe directement au moteur aprÞs rÚduction
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click

        Try
            ' Unlike the table entries, the direct inertia is replaced rather than added to, so a
            ' second click with another cylinder discards the first.
            My.Forms.FrmMain.DirectInertia = Resultm
            With My.Forms.FrmMain
                ' Shown rounded to 6 decimals, so an inertia below 0.0000005 kg·m² displays as 0,
                ' although DirectInertia keeps the full value.
                .TextJdirm.Text = CStr(Math.Round(My.Forms.FrmMain.DirectInertia, 6))
                My.Forms.FrmMain.MathTotalInertia()
                My.Forms.FrmMain.MathInertiaRatio()
                Select Case .TextSpeed.Text
                    Case ""
                        .TextAccTorque.Text = ""
                        .TextDecTorque.Text = ""
                        .TextTotTorque.Text = ""
                    Case Else
                        My.Forms.FrmMain.MathTorques()
                End Select
            End With
        Catch exc As Exception
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Material 
    Private Sub Imaterial_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbMaterial.SelectedIndexChanged

        'DonnÚes, affectation de la densitÚ en g/cm3
        Select Case CmbMaterial.SelectedIndex

            ' Densities are in g/cm³. Writing the box fires TextDens_TextChanged, which already
            ' recalculates once.
            Case 0  'aluminium
                TextDens.Text = "2.7"
            Case 1  'steel
                TextDens.Text = "7.85"
            Case 2  'hardened steel 
                TextDens.Text = "7.861"
            Case 3  'inox304
                TextDens.Text = "8.03"
            Case 4  'silver
                TextDens.Text = "10.5"
            Case 5  'bronze
                TextDens.Text = "8.8"
            Case 6  'copper
                TextDens.Text = "8.91"
            Case 7  'iron
                TextDens.Text = "7.86"
            Case 8  'cast
                TextDens.Text = "7.3"
            Case 9  'brass
                TextDens.Text = "8.5"
            Case 10 'nylon
                TextDens.Text = "1.14"
            Case 11 'gold
                TextDens.Text = "19.3"
            Case 12 'lead
                TextDens.Text = "11.3"
            Case 13 'glass
                TextDens.Text = "2.5"
            Case 14 'autre/other
                TextDens.Text = "1"
        End Select
        ' Still needed when the chosen density equals the text already typed: TextChanged does not
        ' fire then, yet the screw-resonance button depends on the selected index.
        CalculCylindre()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Force la frame 4 Ó se rafraichir si on est en Option 2
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged

        ' Fires both when Option1 is checked and when choosing Option2 clears it, so one handler
        ' serves both options.
        CalculCylindre()

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Caract 1
    Private Sub TextDens_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDens.TextChanged
        My.Forms.FrmMain.TextFilter(TextDens)
        ' Val reads the leading number with a dot as the decimal separator and gives 0 for empty
        ' text. Dividing by 10^12 makes a product with mm³ come out in units of 10^-6 kg, e.g.
        ' 7.85 g/cm³ is stored as 7.85E-12.
        Density = (Val(TextDens.Text)) / 1000000000000.0R
        CalculCylindre()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Caract 2
    Private Sub TextDiameter1Cyl_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDiameter1Cyl.TextChanged
        My.Forms.FrmMain.TextFilter(TextDiameter1Cyl)
        ' Diameters and length stay in millimetres; the unit conversions are folded into Density
        ' and into the mass display.
        OutDiameter = Val(TextDiameter1Cyl.Text)
        CalculCylindre()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Caract 3
    Private Sub TextDiameter2Cyl_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextDiameter2Cyl.TextChanged
        My.Forms.FrmMain.TextFilter(TextDiameter2Cyl)

        InDiameter = Val(TextDiameter2Cyl.Text)
        CalculCylindre()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Caract 4
    Private Sub TextLenghtCyl_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextLenghtCyl.TextChanged
        My.Forms.FrmMain.TextFilter(TextLenghtCyl)
        Lenght = Val(TextLenghtCyl.Text)
        CalculCylindre()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    ' Fonction de calcul
    Private Sub CalculCylindre()
        Try
            ' A full cylinder uses 0 here but leaves InDiameter untouched, so switching back to
            ' hollow restores the last typed inner diameter.
            Dim InnerDiameter As Double
            'Affichage du cadre si cylindre creux coche option 2

            If (Option1.Checked = True) Then
                Label3.Visible = False
                Label14.Visible = False
                TextDiameter2Cyl.Visible = False
                InnerDiameter = 0.0#
            Else
                Label3.Visible = True
                Label14.Visible = True
                TextDiameter2Cyl.Visible = True
                InnerDiameter = InDiameter
            End If

            'Calcul du poids en fonction des caracter D et d et Longueur pour disque plein ou crÚux
            Dim Weight As Double = ((((Math.PI * (Math.Pow(OutDiameter, 2.0#) - (Math.Pow(InnerDiameter, 2.0#))) / 4.0#) * Lenght)))
            ' An inner diameter larger than the outer one, or a negative length, gives zero volume
            ' and therefore zero mass and inertia.
            If (Weight < 0.0#) Or (Lenght < 0.0#) Then Weight = 0.0#

            'IntermÚdiaire Calcul intermediaire du poids x DensitÚ donc en kg/m3

            Dim Mass As Double = ((Weight * Density))

            'Inertie totale en kg * m2 (J)
            Dim VarJ As Double = (((Mass / 8 * (Math.Pow(OutDiameter, 2) + Math.Pow(InnerDiameter, 2)))))

            'Inertie totale kg * m2
            Resultm = VarJ
            'Inertie totale kg * cm2
            Resultcm = (Resultm * 10000)
            'Afficharge de la valeur en kg.m2 (J)
            TextResultmCyl.Text = CStr(Math.Round(Resultm, 12))

            'Affichage masse KG final
            Dim MasseKg As Double = Math.Round(Mass * 1000000.0R, 3)
            ' Mass holds kilograms times 10^-6, so multiplying by 10^6 gives kg rounded to grams,
            ' and m/8·(D²+d²) with D in mm lands directly in kg·m². Example: full steel cylinder,
            ' D 100, L 100: volume 785,398 mm³, Mass 6.165E-6, weight 6.165 kg, J = 6.165E-6 / 8 ×
            ' 10,000 ≈ 0.00771 kg·m².
            TextWeight.Text = CStr(MasseKg)


            '2 changer le matÚriaux dans la combobox pour mettre le cmdResCyl de suite visible si acier sinon non
            'Remet l'option du calcul frÚquentiel de vis de transmission visible
            Select Case CmbMaterial.SelectedIndex

                Case 1  'steel
                    ' Only plain steel (index 1, not hardened steel or stainless) with a non-zero
                    ' result and a non-zero jVisResultm on the screw form offers the
                    ' screw-resonance transfer.
                    If (Not (Resultm = 0)) And (Not (My.Forms.FrmScrew.jVisResultm = 0)) Then
                        CmdResCyl.Visible = True
                    Else
                        CmdResCyl.Visible = False
                    End If
                Case Else
                    CmdResCyl.Visible = False
            End Select

        Catch exc As Exception
            ' After a failure, whatever was assigned to Resultm and the result boxes before it
            ' stays in place.
            MessageBox.Show(exc.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Err.Clear()
        End Try
    End Sub


End Class
