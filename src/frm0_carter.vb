''' <summary>
''' Lays out, per gear type in type_engrenage, a page of center-distance results and draws a
''' to-scale sketch of the pair on image_entraxe. Changes to the satellite count, shaft angle or
''' dynamic factor flow through entree_donnee_1 into shared globals, then to calcul_engrenage and
''' Trace_epure_entraxe. The floating panel choix_entraxe proposes a working center distance in one
''' of three ways: typed by hand, the minimum, or the minimum adjusted by a slack.
''' CalculerBoiteEntraxe checks that proposal against tip and base diameter limits before writing
''' aff_aw. Each write to aff_aw, aff_a, aff_a_couronne or aff_montage_OK runs analyse_resultat,
''' which recolors the boxes using the same limits. All state lives in module-level globals shared
''' with the other forms, so these handlers read and overwrite values those forms also use.
''' </summary>
Friend Class frm0_carter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays True until the constructor's InitializeComponent returns. Designer-set Text and
    ''' Checked values raise TextChanged and CheckedChanged during that call, and the guarded
    ''' handlers return early instead of running calculations on a half-built form.
    ''' </summary>
    Private IsInitializing As Boolean = True
    ''' <summary>
    ''' A single tooltip instance serves all six element radio buttons;
    ''' Choix_element_fixe_ou_moteur_epicycloidal clears and resets its texts on every change.
    ''' </summary>
    Private ReadOnly toolTip1 As New ToolTip

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Cleared only after InitializeComponent, so events raised by designer code are ignored;
        ' from here on every guarded TextChanged and CheckedChanged recomputes.
        IsInitializing = False
    End Sub

    '**********************************************
    ' Initialisation des variables 
    Private Sub frm0_carter_Load(ByVal eventSender As System.Object, _
                                    ByVal eventArgs As System.EventArgs) _
              Handles MyBase.Load

        ' The form becomes a child of the MDIdenture window and copies its background color, so
        ' that window must exist before this form loads.
        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor

        ' The counter takes fractional steps of 0.05, giving 21 entries from 0 to about 1. The end
        ' bound 1.025 sits half a step past 1, so rounding drift in the repeated additions cannot
        ' drop the last entry.
        For i = 0 To 1.025 Step 0.05
            aff_jeu_entraxe.Items.Add(i)
        Next
        For i = 0 To 0.5 Step 0.05
            aff_phi_dyn.Items.Add(i)
        Next
        ' Shaft-angle choices in 5-degree steps from 0 through 175, 36 entries; entree_donnee_1
        ' converts the chosen degrees to radians.
        For i = 0 To 175 Step 5
            aff_epsilon.Items.Add(i)
        Next
        ' Satellite counts 1 to 15; Trace_epure_entraxe draws that many satellites evenly around
        ' the center.
        For i = 1 To 15 Step 1
            aff_NbSatellites.Items.Add(i)
        Next

        ' aff_epsilon is stacked exactly over aff_Sigma. affichage_elements hides aff_epsilon for
        ' each listed type except "conique", which hides aff_Sigma instead, so only one control
        ' occupies that spot for a listed type.
        aff_epsilon.Location = aff_Sigma.Location
        ' Docked to fill, Panel1 follows every resize of the form.
        Panel1.Dock = DockStyle.Fill
    End Sub
    Private Sub frm0_carter_Activated(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) _
            Handles MyBase.Activated
        ' Focus goes to Panel1 on each activation, so activation does not itself give focus to
        ' aff_aw, whose Enter event opens and resets the entry panel.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)
        Panel1.Focus()
    End Sub

    Private Sub frm1_carter_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Centers the entry panel against the MDI parent's width, not this form's, at a fixed top
        ' of 150 pixels. For example, a 1000-pixel parent and a 400-pixel panel give x = 300.
        ' AfficherBoiteEntraxe moves the panel again when it opens.
        choix_entraxe.Location = New System.Drawing.Point((MDIdenture.Width - choix_entraxe.Width) / 2, 150)
    End Sub

    ''' <summary>
    ''' Fits the page to type_engrenage in four steps: it switches every result control on, hides
    ''' the ones the current type does not use, picks the captions, then lets basic_expert decide
    ''' the phi_dyn, rendement and reversible rows. It also redraws the sketch, so the globals read
    ''' by Trace_epure_entraxe must already hold the current gear.
    ''' </summary>
    Sub affichage_elements()

        ' The icon and caption reuse the parent toolbar button's image and text, with string 3308
        ' in front, so they follow whatever that button currently shows.
        image_icone.Image = MDIdenture.ToolStripButtonAccueilCarter.Image
        image_icone2.Image = My.Resources.btn_epicy_PetR1
        affichage_texte_3308.Text = texte_objets(3308) & MDIdenture.ToolStripButtonAccueilCarter.Text

        Trace_epure_entraxe()

        ' Switching everything on first means hiding from a previous type never carries over. A
        ' type_engrenage value missing from the Select below leaves every one of these controls
        ' shown.
        aff_a.Visible = True
        affichage_texte_3050.Visible = True
        affichage_texte1_3050.Visible = True
        aff_a_couronne.Visible = True
        affichage_texte_3051.Visible = True
        affichage_texte3_3050.Visible = True
        aff_aw.Visible = True
        affichage_texte_3052.Visible = True
        affichage_texte1_3052.Visible = True
        aff_Sigma.Visible = True
        aff_epsilon.Visible = True
        affichage_texte_3123.Visible = True
        affichage_texte1_3124.Visible = True
        aff_Z2_Z1.Visible = True
        affichage_texte_3062.Visible = True
        affichage_texte1_3062.Visible = True
        aff_phi_dyn.Visible = True
        affichage_texte_3126.Visible = True
        affichage_texte1_3126.Visible = True
        aff_rendement1.Visible = True
        affichage_texte_3128.Visible = True
        affichage_texte1_3128.Visible = True
        aff_rendement2.Visible = True
        affichage_texte_3129.Visible = True
        affichage_texte1_3129.Visible = True
        aff_reversible.Visible = True
        affichage_texte_3130.Visible = True
        aff_L.Visible = True
        affichage_texte_4450.Visible = True
        affichage_texte1_4450.Visible = True
        image_icone3.Visible = True
        image_icone4.Visible = True

        ' Each branch repeats its full hide list, so a control added to the page must be checked
        ' against every branch.
        Select Case type_engrenage
            Case "exter"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_epsilon.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

            Case "inter"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_epsilon.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

            Case "cremaillere"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_epsilon.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False
                ' Only "cremaillere" also hides the Z2/Z1 row and its two labels.
                aff_Z2_Z1.Visible = False
                affichage_texte_3062.Visible = False
                affichage_texte1_3062.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

            Case "gauche"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_epsilon.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

            ' "roue-vis" is the only branch that leaves aff_reversible and affichage_texte_3130
            ' visible, subject to the basic_expert override at the end.
            Case "roue-vis"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_epsilon.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

            ' "conique" is the only branch that hides aff_a, aff_aw and aff_Sigma with their
            ' labels. It leaves aff_epsilon and the aff_L row visible.
            Case "conique"
                aff_a_couronne.Visible = False
                affichage_texte_3051.Visible = False
                affichage_texte3_3050.Visible = False
                image_icone3.Visible = False
                image_icone4.Visible = False
                Panel2.Visible = False
                aff_a.Visible = False
                affichage_texte_3050.Visible = False
                affichage_texte1_3050.Visible = False
                aff_aw.Visible = False
                affichage_texte_3052.Visible = False
                affichage_texte1_3052.Visible = False
                aff_Sigma.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False

            ' "epicycloidal" is the only branch that shows aff_a_couronne, its labels, both extra
            ' icons and Panel2.
            Case "epicycloidal"
                aff_a_couronne.Visible = True
                affichage_texte_3051.Visible = True
                affichage_texte3_3050.Visible = True
                image_icone3.Visible = True
                image_icone4.Visible = True
                Panel2.Visible = True
                aff_epsilon.Visible = False
                aff_reversible.Visible = False
                affichage_texte_3130.Visible = False
                aff_L.Visible = False
                affichage_texte_4450.Visible = False
                affichage_texte1_4450.Visible = False

        End Select

        ' Captions: unlisted types keep the previous captions. "conique" takes the same captions
        ' as the external types, even though it hides those labels.
        Select Case type_engrenage
            Case "exter", "gauche", "roue-vis", "cremaillere", "conique"
                affichage_texte_3050.Text = texte_objets(3050)
                affichage_texte_3051.Text = texte_objets(3051)
                affichage_texte_3052.Text = texte_objets(3052)
                Option2.Text = texte_objets(3083)
            Case "inter"
                ' For "inter", the label named 3050 shows string 3051, the same text as its
                ' neighbour. affichage_info maps a click on that label to help entry 3051 to
                ' match.
                affichage_texte_3050.Text = texte_objets(3051)
                affichage_texte_3051.Text = texte_objets(3051)
                affichage_texte_3052.Text = texte_objets(3052)
                Option2.Text = texte_objets(3083)
            Case "epicycloidal"
                ' For "epicycloidal", each distance caption gets a pair of element names. Strings
                ' 1216 and 1222 are also the captions of the Rbt_*_pignon and Rbt_*_couronne
                ' buttons.
                affichage_texte_3050.Text = texte_objets(3050) & "  " & texte_objets(1216) & " - " & texte_objets(1217)
                affichage_texte_3051.Text = texte_objets(3051) & "  " & texte_objets(1217) & " - " & texte_objets(1222)
                affichage_texte_3052.Text = texte_objets(3053)
                Option2.Text = texte_objets(3084)
        End Select

        ' Runs after both Selects, so basic_expert alone decides these eleven controls for every
        ' type. That includes aff_reversible and affichage_texte_3130, which the branches above
        ' may have hidden.
        affichage_texte_3126.Visible = basic_expert
        affichage_texte1_3126.Visible = basic_expert
        aff_phi_dyn.Visible = basic_expert
        affichage_texte_3128.Visible = basic_expert
        affichage_texte1_3128.Visible = basic_expert
        aff_rendement1.Visible = basic_expert
        affichage_texte_3129.Visible = basic_expert
        affichage_texte1_3129.Visible = basic_expert
        aff_rendement2.Visible = basic_expert
        affichage_texte_3130.Visible = basic_expert
        aff_reversible.Visible = basic_expert

    End Sub
    ''' <summary>
    ''' Sets the captions that do not depend on gear type; affichage_elements sets the
    ''' type-dependent ones, so both must run after texte_objets changes.
    ''' </summary>
    Sub affichage_texte()
        ' A failing lookup or assignment skips to the next line, leaving that one caption as it
        ' was, and the rest still run.
        On Error Resume Next

        GroupBox1.Text = texte_objets(1282)
        GroupBox2.Text = texte_objets(1283)
        Option1.Text = texte_objets(3082)
        Option3.Text = texte_objets(3088)
        Command8.Text = texte_objets(2010)
        Command9.Text = texte_objets(2020)

        affichage_texte_3062.Text = texte_objets(3062)
        affichage_texte_3126.Text = texte_objets(3126)
        affichage_texte_3128.Text = texte_objets(3128)
        affichage_texte_3129.Text = texte_objets(3129)
        affichage_texte_3130.Text = texte_objets(3130)
        affichage_texte_3123.Text = texte_objets(3123)
        affichage_texte_4450.Text = texte_objets(4450)
        affichage_texte_1219.Text = texte_objets(1219)
        affichage_texte_1290.Text = texte_objets(1290)
        Rbt_1_pignon.Text = texte_objets(1216)
        Rbt_2_pignon.Text = texte_objets(1216)
        Rbt_1_porte_sat.Text = texte_objets(1218)
        Rbt_2_porte_sat.Text = texte_objets(1218)
        Rbt_1_couronne.Text = texte_objets(1222)
        Rbt_2_couronne.Text = texte_objets(1222)

    End Sub
    Private Sub affichage_info(sender As Object, e As EventArgs) _
                 Handles affichage_texte_3308.Click, _
                         affichage_texte_3130.Click, _
                         affichage_texte_3123.Click, _
                         affichage_texte_4450.Click, _
                         affichage_texte_3129.Click, _
                         affichage_texte_3128.Click, _
                         affichage_texte_3126.Click, _
                         affichage_texte_3062.Click, _
                         affichage_texte_1219.Click, _
                         affichage_texte_3052.Click, _
                         affichage_texte_3051.Click, _
                         affichage_texte_3050.Click, _
                         affichage_texte_1290.Click

        ' The help index is the last four characters of the clicked label's name, so every label
        ' wired here must end in its four-digit string number: "affichage_texte_3308" gives 3308.
        ' sender is late-bound, so any control with a Name works.
        index_information = Strings.Right(sender.Name, 4)

        Select Case type_engrenage
            Case "inter"
                ' Mirrors the "inter" caption swap in affichage_elements, so the help shown
                ' matches the text the label displays.
                If index_information = 3050 Then index_information = 3051
        End Select

        MDIdenture.affichage_information(index_information)

    End Sub

    Private Sub entree_donnee_1(ByVal eventSender As System.Object, _
                                ByVal eventArgs As System.EventArgs) _
                                Handles aff_NbSatellites.TextChanged, _
                                        aff_epsilon.TextChanged, _
                                        aff_phi_dyn.TextChanged

        ' Designer-time text changes stop here.
        If IsInitializing Then Return

        ' index_calcul_boucle is 0 when no linked update is running. It is raised to 1 only around
        ' the write to frm2_roue's box, so any handler there that tests the flag skips its own
        ' recomputation. If that write leads back into this method, the test fails and nothing is
        ' recomputed twice.
        If index_calcul_boucle = 0 Then
            ' NbSatellites is read for every gear type, not only "epicycloidal", and
            ' Trace_epure_entraxe loops over it.
            NbSatellites = F_ContValNum(aff_NbSatellites.Text, aff_NbSatellites)

            index_calcul_boucle = 1
            frm2_roue.aff_NbSatellites.Text = aff_NbSatellites.Text
            index_calcul_boucle = 0

            Select Case type_engrenage
                Case "conique"
                    ' The combo offers degrees; epsilon stores radians because Math.Sin and
                    ' Math.Cos below take radians.
                    epsilon = F_ContValNum(aff_epsilon.Text, aff_epsilon) * pi / 180
                    ' ha1, hf1, ha2 and hf2 are re-read from the pinion and wheel forms' current
                    ' text. Below they are multiplied by module_n, so they act as factors of the
                    ' module.
                    ha1 = F_ContValNum(frm1_pignon.aff_ha1.Text, frm1_pignon.aff_ha1)
                    hf1 = F_ContValNum(frm1_pignon.aff_hf1.Text, frm1_pignon.aff_hf1)
                    ha2 = F_ContValNum(frm2_roue.aff_ha2.Text, frm2_roue.aff_ha2)
                    hf2 = F_ContValNum(frm2_roue.aff_hf2.Text, frm2_roue.aff_hf2)
                    dprimitif1 = module_n * nbdent1
                    ' delta_1 comes from the tooth ratio and the shaft angle. With 20 and 40 teeth
                    ' at 90°, it is atan(0.5·1/(1+0)) ≈ 0.4636 rad (26.57°). delta_2 uses the same
                    ' formula with the ratio inverted, giving atan(2) ≈ 63.43°, so the two add up
                    ' to the shaft angle.
                    delta_1 = Math.Atan(nbdent1 / nbdent2 * Math.Sin(epsilon) / (1 + (nbdent1 / nbdent2) * Math.Cos(epsilon)))
                    ' Continuing that example with module_n 2 and ha1 1: the pitch diameter 40
                    ' gains 2·2·cos(26.57°)·1 ≈ 3.578, so dtete1 ≈ 43.578. dpied1 subtracts the
                    ' same term scaled by hf1, so hf1 = 1.25 gives ≈ 35.528.
                    dtete1 = dprimitif1 + 2 * module_n * Math.Cos(delta_1) * ha1
                    dpied1 = dprimitif1 - 2 * module_n * Math.Cos(delta_1) * hf1

                    dprimitif2 = module_n * nbdent2
                    delta_2 = Math.Atan(nbdent2 / nbdent1 * Math.Sin(epsilon) / (1 + (nbdent2 / nbdent1) * Math.Cos(epsilon)))
                    dtete2 = dprimitif2 + 2 * module_n * Math.Cos(delta_2) * ha2
                    dpied2 = dprimitif2 - 2 * module_n * Math.Cos(delta_2) * hf2

                    ' Results go to the other two forms' boxes with three decimals, and each write
                    ' raises that box's TextChanged on its own form.
                    frm1_pignon.aff_da1.Text = Format(dtete1, "0.000")
                    frm1_pignon.aff_df1.Text = Format(dpied1, "0.000")
                    frm2_roue.aff_da2.Text = Format(dtete2, "0.000")
                    frm2_roue.aff_df2.Text = Format(dpied2, "0.000")
            End Select

            ' Runs for every gear type after the "conique" diameters are set, so calcul_engrenage
            ' sees the new NbSatellites and, for cones, the new diameters; the sketch is then
            ' redrawn from the results.
            calcul_engrenage()
            Trace_epure_entraxe()

        End If

    End Sub
    Private Sub AfficherBoiteEntraxe(ByVal sender As System.Object, _
                                       ByVal eventArgs As System.EventArgs) _
                                   Handles Option2.CheckedChanged, _
                                           Option1.CheckedChanged, _
                                           Option3.CheckedChanged, _
                                           aff_jeu_entraxe.TextChanged, _
                                           aff_aw.Enter

        ' Designer-set Checked and Text values stop here.
        If IsInitializing Then Return

        ' Every sender path opens the panel 320 pixels left of aff_aw at y = 250 and brings it to
        ' the front. That includes edits to the slack box made while the panel is already open.
        choix_entraxe.Location = New System.Drawing.Point(aff_aw.Left - 320, 250)
        choix_entraxe.Visible = True
        choix_entraxe.BringToFront()

        Select Case sender.Name
            Case aff_aw.Name
                ' Entering aff_aw resets the panel. Checking Option1 and clearing aff_jeu_entraxe
                ' can raise events that re-enter this method, and the slack branch then writes a
                ' computed value into aff2_aw. aff2_aw is therefore blanked only afterwards,
                ' leaving the hand-entry box empty with focus.
                Option1.Checked = True
                aff_jeu_entraxe.Text = ""
                MDIdenture.ErrorProvider.SetError(aff_jeu_entraxe, "")
                aff2_aw.Text = ""
                aff2_aw.Focus()
            ' Checked is never tested, so this branch also runs when Option2 loses its check.
            Case Option2.Name
                Select Case type_engrenage
                    Case "exter", "inter", "cremaillere", "gauche", "roue-vis"
                        ' For these types the minimum is copied from aff_a's displayed text.
                        ' "conique" has no case, so aff2_aw keeps whatever it held.
                        aff2_aw.Text = aff_a.Text
                    Case "epicycloidal"
                        ' The proposal is halfway between entraxe_min and entraxe_min_couronne: 50
                        ' and 51 give 50.5, shown as "50.500". This overwrites the shared
                        ' entraxe_w before any validation.
                        entraxe_w = (entraxe_min + entraxe_min_couronne) / 2
                        aff2_aw.Text = Format(entraxe_w, "0.000")
                End Select

            ' The slack is added to entraxe_min for the external-type cases and subtracted for
            ' "inter": a minimum of 60 and slack 0.2 give 60.200 or 59.800. Each keystroke in
            ' aff_jeu_entraxe lands here and changes entraxe_w at once; "conique" keeps the
            ' previous entraxe_w.
            Case Option3.Name, aff_jeu_entraxe.Name
                jeu_entraxe = F_ContValNum(aff_jeu_entraxe.Text, aff_jeu_entraxe)
                Select Case type_engrenage
                    Case "exter", "cremaillere", "gauche", "roue-vis"
                        entraxe_w = entraxe_min + jeu_entraxe
                    Case "inter"
                        entraxe_w = entraxe_min - jeu_entraxe
                    Case "epicycloidal"
                        entraxe_w = entraxe_min + jeu_entraxe
                End Select
                aff2_aw.Text = Format(entraxe_w, "0.000")

        End Select

    End Sub
    Private Sub CalculerBoiteEntraxe(ByVal eventSender As System.Object, _
                                       ByVal eventArgs As System.EventArgs) _
                                       Handles Command8.Click

        ' Reads the proposal, and re-reads the minimum from aff_a's displayed text, overwriting
        ' the shared entraxe_min.
        entraxe_demande = F_ContValNum(aff2_aw.Text, aff2_aw)
        entraxe_min = F_ContValNum(aff_a.Text, aff_a)

        Select Case type_engrenage
            Case "exter", "gauche"
                ' Each check shows its own message box and none stops the others, so one proposal
                ' can raise several messages. Only the final combined test writes aff_aw. A zero
                ' tip diameter raises 6510 and always fails that final test.
                If dtete1 = 0 Or dtete2 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If entraxe_demande < entraxe_min Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                ' For "exter" and "gauche" the upper limit is half the sum of the tip diameters:
                ' dtete1 44 and dtete2 84 give 64. With entraxe_min 60, a request of 62 is written
                ' as "62.000", while 65 raises 6530 and is not applied.
                If entraxe_demande > (dtete2 + dtete1) / 2 And dtete1 > 0 And dtete2 > 0 Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If


                If dtete1 > 0 And dtete2 > 0 And _
                entraxe_demande >= entraxe_min And entraxe_demande <= (dtete2 + dtete1) / 2 Then
                    aff_aw.Text = Format(entraxe_demande, "0.000")
                End If

            Case "inter"

                If dtete1 = 0 Or dtete2 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                ' For "inter", the proposal must exceed half the base-diameter difference, be at
                ' least half the tip-diameter difference and not exceed entraxe_min. For example,
                ' dtete2 120 and dtete1 44 require at least 38.
                If entraxe_demande < (dbase2 - dbase1) / 2 Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < (dtete2 - dtete1) / 2 Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If entraxe_demande > entraxe_min Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If dtete1 > 0 And dtete2 > 0 And _
                entraxe_demande <= entraxe_min And _
                entraxe_demande > (dbase2 - dbase1) / 2 And _
                entraxe_demande >= (dtete2 - dtete1) / 2 Then

                    aff_aw.Text = Format(entraxe_demande, "0.000")
                End If

            Case "cremaillere"
                If dtete1 = 0 Or dtete2 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < entraxe_min Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                ' By operator precedence this bound is dtete1 plus half of dtete2: 44 and 20 give
                ' 54. analyse_resultat uses the same expression, so the two must change together.
                If entraxe_demande > dtete1 + dtete2 / 2 And dtete1 > 0 And dtete2 > 0 Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If dtete1 > 0 And dtete2 > 0 And _
                entraxe_demande >= entraxe_min And entraxe_demande <= dtete1 + dtete2 / 2 Then
                    aff_aw.Text = Format(entraxe_demande, "0.000")
                End If

            Case "roue-vis"
                If dtete1 = 0 Or dtete2 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < entraxe_min Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande > (dtete2 + dtete1) / 2 And dtete1 > 0 And dtete2 > 0 Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If


                If dtete1 > 0 And dtete2 > 0 And _
                entraxe_demande >= entraxe_min And entraxe_demande <= (dtete2 + dtete1) / 2 Then
                    aff_aw.Text = Format(entraxe_demande, "0.000")
                End If

            ' Combines the external limits for gears 1 and 2 with the internal limits for gears 2
            ' and 3, plus the entraxe_min_couronne ceiling.
            Case "epicycloidal"
                If dtete1 = 0 Or dtete2 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < entraxe_min Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande > (dtete2 + dtete1) / 2 And dtete1 > 0 And dtete2 > 0 Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If dtete2 = 0 Or dtete3 = 0 Then
                    message = texte_objets(6510)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < (dbase3 - dbase2) / 2 Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If
                If entraxe_demande < (dtete3 - dtete2) / 2 Then
                    message = texte_objets(6520)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                ' The ceiling is rounded to three decimals, away from zero, before the comparison:
                ' 50.0005 becomes 50.001, so a request of 50.001 passes instead of failing on a
                ' fourth decimal the user never sees.
                If entraxe_demande > Math.Round(entraxe_min_couronne, 3, MidpointRounding.AwayFromZero) Then
                    message = texte_objets(6530)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                End If

                If dtete1 > 0 And dtete2 > 0 And dtete3 > 0 And _
                entraxe_demande >= entraxe_min And entraxe_demande <= (dtete2 + dtete1) / 2 And _
                entraxe_demande <= Math.Round(entraxe_min_couronne, 3, MidpointRounding.AwayFromZero) And _
                entraxe_demande > (dbase3 - dbase2) / 2 And _
                entraxe_demande >= (dtete3 - dtete2) / 2 Then
                    aff_aw.Text = Format(entraxe_demande, "0.000")

                End If
        End Select

        ' The panel closes and the gear is recomputed and redrawn even when the proposal was
        ' rejected and aff_aw kept its old text. "conique" has no case above, so for it this
        ' method only closes and recomputes.
        choix_entraxe.Visible = False
        calcul_engrenage()
        Trace_epure_entraxe()

    End Sub
    Private Sub FermerBoiteEntraxe(ByVal eventSender As System.Object, _
                                       ByVal eventArgs As System.EventArgs) _
                                       Handles Command9.Click

        ' Closes without recomputing. entraxe_w may already have been changed by the preview in
        ' AfficherBoiteEntraxe and is not restored here.
        choix_entraxe.Visible = False

    End Sub
    Private Sub Choix_element_fixe_ou_moteur_epicycloidal(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
            Handles Rbt_1_pignon.CheckedChanged, _
                    Rbt_1_porte_sat.CheckedChanged, _
                    Rbt_1_couronne.CheckedChanged, _
                    Rbt_2_pignon.CheckedChanged, _
                    Rbt_2_porte_sat.CheckedChanged, _
                    Rbt_2_couronne.CheckedChanged

        ' The Rbt_1 buttons set element_fixe_epicycloidal and the Rbt_2 buttons set
        ' element_moteur_epicycloidal, coded 1, 2 or 3 for pignon, porte_sat and couronne. Checked
        ' is not tested, so a button losing its check writes its code as well.
        Select Case sender.Name
            Case Rbt_1_pignon.Name
                element_fixe_epicycloidal = 1
            Case Rbt_1_porte_sat.Name
                element_fixe_epicycloidal = 2
            Case Rbt_1_couronne.Name
                element_fixe_epicycloidal = 3
            Case Rbt_2_pignon.Name
                element_moteur_epicycloidal = 1
            Case Rbt_2_porte_sat.Name
                element_moteur_epicycloidal = 2
            Case Rbt_2_couronne.Name
                element_moteur_epicycloidal = 3
        End Select

        ' All six buttons are re-enabled and their tooltips cleared before the conflict check, so
        ' a lock from an earlier conflict lifts as soon as either group changes.
        Rbt_1_pignon.Enabled = True
        Rbt_1_porte_sat.Enabled = True
        Rbt_1_couronne.Enabled = True
        Rbt_2_pignon.Enabled = True
        Rbt_2_porte_sat.Enabled = True
        Rbt_2_couronne.Enabled = True

        toolTip1.SetToolTip(Rbt_1_pignon, vbNullString)
        toolTip1.SetToolTip(Rbt_2_pignon, vbNullString)
        toolTip1.SetToolTip(Rbt_1_porte_sat, vbNullString)
        toolTip1.SetToolTip(Rbt_2_porte_sat, vbNullString)
        toolTip1.SetToolTip(Rbt_1_couronne, vbNullString)
        toolTip1.SetToolTip(Rbt_2_couronne, vbNullString)

        Select Case sender.Name
            Case Rbt_1_pignon.Name
                ' When the same element is checked in both groups, its twin in the other group is
                ' disabled and the clicked button gets the warning tooltip. For example, checking
                ' Rbt_1_pignon while Rbt_2_pignon is checked disables Rbt_2_pignon and shows
                ' string 6610. Only the clicked button's pair is examined.
                If Rbt_1_pignon.Checked And Rbt_2_pignon.Checked Then
                    Rbt_2_pignon.Enabled = False
                    toolTip1.SetToolTip(Rbt_1_pignon, texte_objets(6610))
                End If
            Case Rbt_1_porte_sat.Name
                If Rbt_1_porte_sat.Checked And Rbt_2_porte_sat.Checked Then
                    Rbt_2_porte_sat.Enabled = False
                    toolTip1.SetToolTip(Rbt_1_porte_sat, texte_objets(6620))
                End If
            Case Rbt_1_couronne.Name
                If Rbt_1_couronne.Checked And Rbt_2_couronne.Checked Then
                    Rbt_2_couronne.Enabled = False
                    toolTip1.SetToolTip(Rbt_1_couronne, texte_objets(6630))
                End If
            Case Rbt_2_pignon.Name
                If Rbt_1_pignon.Checked And Rbt_2_pignon.Checked Then
                    Rbt_1_pignon.Enabled = False
                    toolTip1.SetToolTip(Rbt_2_pignon, texte_objets(6610))
                End If
            Case Rbt_2_porte_sat.Name
                If Rbt_1_porte_sat.Checked And Rbt_2_porte_sat.Checked Then
                    Rbt_1_porte_sat.Enabled = False
                    toolTip1.SetToolTip(Rbt_2_porte_sat, texte_objets(6620))
                End If
            Case Rbt_2_couronne.Name
                If Rbt_1_couronne.Checked And Rbt_2_couronne.Checked Then
                    Rbt_1_couronne.Enabled = False
                    toolTip1.SetToolTip(Rbt_2_couronne, texte_objets(6630))
                End If
        End Select

        ' Recomputes through entree_donnee_1, which still applies IsInitializing and
        ' index_calcul_boucle. Designer-time CheckedChanged events therefore stop there, although
        ' this handler has no guard of its own.
        entree_donnee_1(Nothing, New System.EventArgs)

    End Sub
    Private Sub analyse_resultat(ByVal eventSender As System.Object, _
                                           ByVal eventArgs As System.EventArgs) _
                                           Handles aff_aw.TextChanged, _
                                                   aff_a.TextChanged, _
                                                   aff_montage_OK.TextChanged, _
                                                   aff_a_couronne.TextChanged

        ' Only the exact strings "OK" and "Not OK" recolor the box; any other montage_OK value
        ' leaves its last color.
        If montage_OK = "OK" Then aff_montage_OK.BackColor = Color.White
        If montage_OK = "Not OK" Then aff_montage_OK.BackColor = Color.LightCoral

        ' These reads overwrite the shared globals that the entry panel also uses. The ring's limit
        ' is the kernel's own: its box is still the previous one while aff_a and aff_aw are shown.
        entraxe_demande = F_ContValNum(aff_aw.Text, aff_aw)
        entraxe_min = F_ContValNum(aff_a.Text, aff_a)

        ' Uses the same limits as CalculerBoiteEntraxe, type by type, but only colors aff_aw white
        ' or light coral, so a value set elsewhere is flagged rather than rejected. "conique" and
        ' unlisted types leave the color unchanged. The two methods must be kept in step.
        Select Case type_engrenage

            Case "exter", "gauche"
                If dtete1 > 0 And dtete2 > 0 And entraxe_demande >= entraxe_min _
                And entraxe_demande <= (dtete2 + dtete1) / 2 Then
                    aff_aw.BackColor = Color.White
                Else
                    aff_aw.BackColor = Color.LightCoral
                End If
            Case "inter"
                If dtete1 > 0 And dtete2 > 0 And entraxe_demande <= entraxe_min _
                And entraxe_demande > (dbase2 - dbase1) / 2 _
                And entraxe_demande >= (dtete2 - dtete1) / 2 Then
                    aff_aw.BackColor = Color.White
                Else
                    aff_aw.BackColor = Color.LightCoral
                End If
            Case "cremaillere"
                If dtete1 > 0 And dtete2 > 0 And entraxe_demande >= entraxe_min _
                And entraxe_demande <= dtete1 + dtete2 / 2 Then
                    aff_aw.BackColor = Color.White
                Else
                    aff_aw.BackColor = Color.LightCoral
                End If
            Case "roue-vis"
                If dtete1 > 0 And dtete2 > 0 And entraxe_demande >= entraxe_min _
                And entraxe_demande <= (dtete2 + dtete1) / 2 Then
                    aff_aw.BackColor = Color.White
                Else
                    aff_aw.BackColor = Color.LightCoral
                End If
            Case "epicycloidal"

                If dtete1 > 0 And dtete2 > 0 And dtete3 > 0 _
                And entraxe_demande >= entraxe_min _
                And entraxe_demande <= (dtete2 + dtete1) / 2 _
                And entraxe_demande <= Math.Round(entraxe_min_couronne, 3, MidpointRounding.AwayFromZero) _
                And entraxe_demande > (dbase3 - dbase2) / 2 _
                And entraxe_demande >= (dtete3 - dtete2) / 2 Then
                    aff_aw.BackColor = Color.White
                Else
                    aff_aw.BackColor = Color.LightCoral
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Redraws the sketch from shared globals. A scale sca and origin (scrx, scry) are chosen per
    ''' type, then circles and lines are drawn in model units multiplied by sca. Drawing goes to an
    ''' off-screen buffer, so the picture changes in one step at Render.
    ''' </summary>
    Private Sub Trace_epure_entraxe()

        'Déclaration des objets
        Dim objBC As BufferedGraphicsContext = BufferedGraphicsManager.Current
        ' The buffer covers image_entraxe's display rectangle and is cleared to white, so each
        ' call paints the whole sketch from scratch.
        Dim objBG As BufferedGraphics

        'Création du cache
        objBG = objBC.Allocate(image_entraxe.CreateGraphics(), image_entraxe.DisplayRectangle)
        objBG.Graphics.Clear(Color.White)

        Select Case type_engrenage

            Case "exter", "gauche", "roue-vis", "cremaillere"

                ' Fits the center distance to 200 pixels and centers it. entraxe_w 60 gives sca ≈
                ' 3.333; in a 400-pixel-wide picture, scrx = 200 − 100 = 100, which puts the
                ' second center at 300.
                sca = 200 / entraxe_w
                scrx = image_entraxe.Width / 2 - entraxe_w * sca / 2
                scry = image_entraxe.Height / 2

            Case "inter"

                ' For "inter", the dprimitif2 circle spans 400 pixels and the origin shifts left
                ' by half the diameter difference.
                sca = 400 / dprimitif2
                scrx = image_entraxe.Width / 2 - (dprimitif2 - dprimitif1) * sca / 2
                scry = image_entraxe.Height / 2

            Case "conique"

                ' For "conique", both the scale and the vertical offset come from Lg times the
                ' cosine of delta_2·pi/180; scry subtracts that product without applying sca.
                sca = 150 / (Lg * Math.Cos(delta_2 * pi / 180))
                scrx = image_entraxe.Width / 2
                scry = image_entraxe.Height / 2 - CInt(Lg * Math.Cos(delta_2 * pi / 180))

            Case "epicycloidal"

                ' For "epicycloidal", the dprimitif3 circle spans 250 pixels and the center sits
                ' mid-picture.
                sca = 250 / dprimitif3
                scrx = image_entraxe.Width / 2
                scry = image_entraxe.Height / 2

        End Select

        ' The thick pens are used for the "roue-vis" and "conique" lines; circles use the stock
        ' one-pixel pens.
        Dim penED As Pen = New Pen(Color.Gold)
        penED.Width = 10

        Dim penRP As Pen = New Pen(Color.Red)
        penRP.Width = 6

        Dim penBR As Pen = New Pen(Color.Blue)
        penBR.Width = 6

        Select Case type_engrenage

            Case "exter", "gauche", "inter"

                ' Each wheel gets a gold disc of diameter dprimitif/5 and an outline of diameter
                ' dprimitif. The second wheel's center lies entraxe_w·sca right of the first, and
                ' a black line joins the two centers; "inter" uses the same layout with its own
                ' scale.
                objBG.Graphics.FillEllipse(Brushes.Gold, _
                                            -dprimitif1 / 10 * sca + scrx, _
                                            -dprimitif1 / 10 * sca + scry, _
                                            dprimitif1 / 10 * sca * 2, _
                                            dprimitif1 / 10 * sca * 2)

                objBG.Graphics.FillEllipse(Brushes.Gold, _
                                            -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 10 * sca + scry, _
                                            dprimitif2 / 10 * sca * 2, _
                                            dprimitif2 / 10 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Red, _
                                            -dprimitif1 / 10 * sca + scrx, _
                                            -dprimitif1 / 10 * sca + scry, _
                                            dprimitif1 / 10 * sca * 2, _
                                            dprimitif1 / 10 * sca * 2)
                objBG.Graphics.DrawEllipse(Pens.Blue, _
                                            -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 10 * sca + scry, _
                                            dprimitif2 / 10 * sca * 2, _
                                            dprimitif2 / 10 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Red, _
                                    -dprimitif1 / 2 * sca + scrx, _
                                    -dprimitif1 / 2 * sca + scry, _
                                    dprimitif1 / 2 * sca * 2, _
                                    dprimitif1 / 2 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Blue, _
                                            -dprimitif2 / 2 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 2 * sca + scry, _
                                            dprimitif2 / 2 * sca * 2, _
                                            dprimitif2 / 2 * sca * 2)

                objBG.Graphics.DrawLine(Pens.Black, _
                                              scrx, scry, _
                                              scrx + entraxe_w * sca, scry)

            Case "roue-vis"

                objBG.Graphics.FillEllipse(Brushes.Gold, _
                                    -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                                    -dprimitif2 / 10 * sca + scry, _
                                    dprimitif2 / 10 * sca * 2, _
                                    dprimitif2 / 10 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Blue, _
                                            -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 10 * sca + scry, _
                                            dprimitif2 / 10 * sca * 2, _
                                            dprimitif2 / 10 * sca * 2)

                ' For "roue-vis", gear 1 is drawn side-on as a 10-pixel gold line at scrx with red
                ' lines dprimitif1/2 to either side. All three span pixels 0 to 260 whatever the
                ' picture height.
                objBG.Graphics.DrawLine(penED, scrx, 0, scrx, 260)
                objBG.Graphics.DrawLine(Pens.Red, -dprimitif1 / 2 * sca + scrx, 0, -dprimitif1 / 2 * sca + scrx, 260)
                objBG.Graphics.DrawLine(Pens.Red, dprimitif1 / 2 * sca + scrx, 0, dprimitif1 / 2 * sca + scrx, 260)

                objBG.Graphics.DrawEllipse(Pens.Blue, _
                                            -dprimitif2 / 2 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 2 * sca + scry, _
                                            dprimitif2 / 2 * sca * 2, _
                                            dprimitif2 / 2 * sca * 2)

                objBG.Graphics.DrawLine(Pens.Black, scrx, scry, scrx + entraxe_w * sca, scry)

            Case "cremaillere"

                objBG.Graphics.FillEllipse(Brushes.Gold, _
                            -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                            -dprimitif2 / 10 * sca + scry, _
                            dprimitif2 / 10 * sca * 2, _
                            dprimitif2 / 10 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Blue, _
                            -dprimitif2 / 10 * sca + scrx + entraxe_w * sca, _
                            -dprimitif2 / 10 * sca + scry, _
                            dprimitif2 / 10 * sca * 2, _
                            dprimitif2 / 10 * sca * 2)

                ' For "cremaillere", gear 1 is a gold vertical line at scrx and a red one
                ' dprimitif1·sca to its right, also over pixels 0 to 260.
                objBG.Graphics.DrawLine(Pens.Gold, scrx, 0, scrx, 260)

                objBG.Graphics.DrawLine(Pens.Red, _
                            dprimitif1 * sca + scrx, 0, _
                            dprimitif1 * sca + scrx, 260)

                objBG.Graphics.DrawEllipse(Pens.Blue, _
                                            -dprimitif2 / 2 * sca + scrx + entraxe_w * sca, _
                                            -dprimitif2 / 2 * sca + scry, _
                                           dprimitif2 / 2 * sca * 2, _
                                            dprimitif2 / 2 * sca * 2)

                objBG.Graphics.DrawLine(Pens.Black, scrx, scry, scrx + entraxe_w * sca, scry)

            Case "conique"

                Dim Xdebut As Single = 0
                Dim Ydebut As Single = 0
                Dim Xfin, Yfin As Single

                ' Traced at epsilon 90°, dprimitif1 40, dprimitif2 80, in model units with y
                ' downward from the origin. The first gold line ends near (−40, 0) and the second
                ' at (0, 20). The black line runs to (−40, 20). The red line runs from (−40, 20)
                ' to (−40, −20), and the blue one from (−40, 20) to (40, 20).
                Xfin = -dprimitif2 / 2 - dprimitif1 / 2 * Math.Cos(epsilon)
                Yfin = (dprimitif1 / 2 * Math.Cos(epsilon) + dprimitif2 / 2) / Math.Tan(epsilon)
                objBG.Graphics.DrawLine(penED, Xdebut * sca + scrx, Ydebut * sca + scry, Xfin * sca + scrx, Yfin * sca + scry)

                Xdebut = 0
                Ydebut = 0
                Xfin = 0
                Yfin = dprimitif1 / 2 * Math.Sin(epsilon) + (dprimitif1 / 2 * Math.Cos(epsilon) + dprimitif2 / 2) / Math.Tan(epsilon)
                objBG.Graphics.DrawLine(penED, Xdebut * sca + scrx, Ydebut * sca + scry, Xfin * sca + scrx, Yfin * sca + scry)

                Xdebut = 0
                Ydebut = 0
                Xfin = -dprimitif2 / 2
                Yfin = dprimitif1 / 2 * Math.Sin(epsilon) + (dprimitif1 / 2 * Math.Cos(epsilon) + dprimitif2 / 2) / Math.Tan(epsilon)
                objBG.Graphics.DrawLine(Pens.Black, Xdebut * sca + scrx, Ydebut * sca + scry, Xfin * sca + scrx, Yfin * sca + scry)

                Xdebut = -dprimitif2 / 2
                Ydebut = dprimitif1 / 2 * Math.Sin(epsilon) + (dprimitif1 / 2 * Math.Cos(epsilon) + dprimitif2 / 2) / Math.Tan(epsilon)
                Xfin = -dprimitif2 / 2 - dprimitif1 * Math.Cos(epsilon)
                Yfin = Ydebut - dprimitif1 * Math.Sin(epsilon)
                objBG.Graphics.DrawLine(penRP, Xdebut * sca + scrx, Ydebut * sca + scry, Xfin * sca + scrx, Yfin * sca + scry)

                Xdebut = -dprimitif2 / 2
                Ydebut = dprimitif1 / 2 * Math.Sin(epsilon) + (dprimitif1 / 2 * Math.Cos(epsilon) + dprimitif2 / 2) / Math.Tan(epsilon)
                Xfin = dprimitif2 / 2
                Yfin = Ydebut
                objBG.Graphics.DrawLine(penBR, Xdebut * sca + scrx, Ydebut * sca + scry, Xfin * sca + scrx, Yfin * sca + scry)

            Case "epicycloidal"

                objBG.Graphics.FillEllipse(Brushes.Gold, _
                                            -dprimitif1 / 10 * sca + scrx, _
                                            -dprimitif1 / 10 * sca + scry, _
                                            dprimitif1 / 10 * sca * 2, _
                                            dprimitif1 / 10 * sca * 2)

                objBG.Graphics.DrawEllipse(Pens.Red, _
                                            -dprimitif1 / 10 * sca + scrx, _
                                            -dprimitif1 / 10 * sca + scry, _
                                            dprimitif1 / 10 * sca * 2, _
                                            dprimitif1 / 10 * sca * 2)

                Dim n As Integer
                Dim x, y, Lx, Ly As Single
                ' Satellite centers sit at angles 2πn/N on a circle of radius entraxe_w: 3
                ' satellites give 120°, 240° and 360°, and the last lies on the black center line.
                ' With NbSatellites 0 the loop body never runs.
                For n = 1 To NbSatellites
                    ' x and y are top-left corners, so the disc is offset by its radius
                    ' dprimitif2/10 and the outer circle by dtete2/2 before drawing boxes of those
                    ' diameters.
                    x = entraxe_w * Math.Cos(2 * pi * n / NbSatellites) * sca + -dprimitif2 / 10 * sca + scrx
                    y = entraxe_w * Math.Sin(2 * pi * n / NbSatellites) * sca + -dprimitif2 / 10 * sca + scry
                    Lx = dprimitif2 / 5 * sca
                    Ly = dprimitif2 / 5 * sca
                    objBG.Graphics.FillEllipse(Brushes.Gold, x, y, Lx, Ly)
                    objBG.Graphics.DrawEllipse(Pens.Blue, x, y, Lx, Ly)

                    x = entraxe_w * Math.Cos(2 * pi * n / NbSatellites) * sca + -dtete2 / 2 * sca + scrx
                    y = entraxe_w * Math.Sin(2 * pi * n / NbSatellites) * sca + -dtete2 / 2 * sca + scry
                    Lx = dtete2 * sca
                    Ly = dtete2 * sca
                    objBG.Graphics.DrawEllipse(Pens.Blue, x, y, Lx, Ly)
                Next

                objBG.Graphics.DrawEllipse(Pens.Red, _
                             -dprimitif1 / 2 * sca + scrx, _
                             -dprimitif1 / 2 * sca + scry, _
                             dprimitif1 / 2 * sca * 2, _
                             dprimitif1 / 2 * sca * 2)

                ' The outer element is drawn only as its dprimitif3 circle, which the scale above
                ' makes 250 pixels across.
                objBG.Graphics.DrawEllipse(Pens.Red, _
                            -dprimitif3 / 2 * sca + scrx, _
                            -dprimitif3 / 2 * sca + scry, _
                            dprimitif3 / 2 * sca * 2, _
                            dprimitif3 / 2 * sca * 2)

                objBG.Graphics.DrawLine(Pens.Black, scrx, scry, scrx + entraxe_w * sca, scry)

        End Select

        ' Render copies the finished buffer onto image_entraxe's surface.
        objBG.Render()

    End Sub
    Private Sub image_entraxe_Paint(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.PaintEventArgs) Handles image_entraxe.Paint

        ' Drawing done through CreateGraphics is not retained by the control, so the sketch is
        ' redrawn on every repaint; the event's own Graphics is not used.
        Trace_epure_entraxe()

    End Sub
    Private Sub ControleValeurNumerique(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
            Handles aff2_aw.TextChanged

        ' Every keystroke in aff2_aw goes through F_ContValNum with the box itself passed in. The
        ' result lands in the shared valeur, and CalculerBoiteEntraxe reads the box again on its
        ' own.
        valeur = F_ContValNum(sender.Text, sender)

    End Sub
    Private Sub KeyReturn(ByVal sender As Object, _
                           ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
           Handles aff2_aw.KeyDown, _
                   aff_jeu_entraxe.KeyDown, _
                   aff_epsilon.KeyDown, _
                   aff_phi_dyn.KeyDown

        Select Case eventArgs.KeyCode

            Case Keys.Return ' Validation

                ' Enter in aff2_aw or aff_jeu_entraxe validates exactly as a click on Command8
                ' would. aff_epsilon and aff_phi_dyn are wired here but match no branch.
                Select Case sender.Name
                    Case aff2_aw.Name, aff_jeu_entraxe.Name
                        CalculerBoiteEntraxe(Command8, New System.EventArgs)
                End Select

            ' Escape closes the panel only from aff2_aw; in the slack box it leaves the panel
            ' open.
            Case Keys.Escape ' annulation
                Select Case sender.Name
                    Case aff2_aw.Name
                        FermerBoiteEntraxe(Nothing, New System.EventArgs)
                End Select

        End Select
    End Sub
    Private Sub erreurClick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
            Handles aff_a.Click, aff_Z2_Z1.Click, aff_Sigma.Click, aff_reversible.Click, aff_rendement2.Click, aff_rendement1.Click
        ' All six boxes open the fixed help entry 4810, unlike the labels, which pass their own
        ' numbers through affichage_info.
        MDIdenture.affichage_information("4810")
    End Sub
    Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, _
                                              ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_entraxe.MouseDown
        ' Mouse down, move and up on choix_entraxe are all passed to the parent's DeplaceObjet
        ' routines with the panel as sender, so that shared code sees one sequence.
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub
    Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_entraxe.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub
    Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_entraxe.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
    End Sub
End Class
