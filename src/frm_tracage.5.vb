' Lets the user recolour each traced element through swatch controls, and loads the data of one
' gear (1, 2 or 3, or its bevel "_V", vertical-section "_vsf", rack "_crem" or mould "_M" variant)
' into one shared set of working variables. Every data_element loader writes to the same
' variables, such as dbase, dtete, nbdent, FormeTete and the Couleur fields. The values in place
' are therefore those of the last loader called, plus anything an earlier call set that the last
' one leaves out. The colour handler updates a swatch, asks MDIdenture to refresh the colours, and
' then calls retracage_dessin so the picture is redrawn.
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

#Region "Fonctions qui changent de couleur la trace-- "
    Private Sub Tracage_Modif_Couleur_Trace(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
    ColorDev1.Click, ColorDpied1.Click, _
    ColorDtete1.Click, ColorDev2.Click, _
    ColorDpied2.Click, ColorDtete2.Click, _
    ColorRaccordPied1.Click, ColorRaccordPied2.Click, _
    ColorRaccordTete1.Click, ColorRaccordTete2.Click, _
    ColorDprimitif1.Click, ColorDprimitif2.Click, _
    ColorDbase1.Click, ColorDbase2.Click, _
    ColorDactifPied1.Click, ColorDactifPied2.Click, _
    ColorLigneAction.Click, ColorOutilTaillage.Click, _
    ColorDev3.Click, ColorDpied3.Click, _
    ColorDtete3.Click, ColorRaccordPied3.Click, _
    ColorRaccordTete3.Click, ColorDprimitif3.Click, _
    ColorDbase3.Click, ColorDactifPied3.Click, _
    ColorCercle1.Click, ColorCercle2.Click, _
    X3D_color1.Click, X3D_color2.Click, X3D_color3.Click

        'ColorDialog permet de choisir la couleur
        Dim couleur_choisie As Color
        ' Uses the shared dialog owned by MDIdenture. Cancelling leaves every swatch unchanged and
        ' skips both the colour refresh and the redraw.
        If MDIdenture.ColorDialog0.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            couleur_choisie = MDIdenture.ColorDialog0.Color
        Else
            Exit Sub
        End If
        ' The clicked control is matched by its Name through late binding. A sender whose name is
        ' in no Case changes no swatch but still triggers the refresh and redraw below.
        Select Case sender.Name
            Case ColorDev1.Name : ColorDev1.BackColor = couleur_choisie
            Case ColorDev2.Name : ColorDev2.BackColor = couleur_choisie
            Case ColorDev3.Name : ColorDev3.BackColor = couleur_choisie
            Case ColorDtete1.Name : ColorDtete1.BackColor = couleur_choisie
            Case ColorDtete2.Name : ColorDtete2.BackColor = couleur_choisie
            Case ColorDtete3.Name : ColorDtete3.BackColor = couleur_choisie
            Case ColorDpied1.Name : ColorDpied1.BackColor = couleur_choisie
            Case ColorDpied2.Name : ColorDpied2.BackColor = couleur_choisie
            Case ColorDpied3.Name : ColorDpied3.BackColor = couleur_choisie
            Case ColorRaccordTete1.Name : ColorRaccordTete1.BackColor = couleur_choisie
            Case ColorRaccordTete2.Name : ColorRaccordTete2.BackColor = couleur_choisie
            Case ColorRaccordTete3.Name : ColorRaccordTete3.BackColor = couleur_choisie
            Case ColorRaccordPied1.Name : ColorRaccordPied1.BackColor = couleur_choisie
            Case ColorRaccordPied2.Name : ColorRaccordPied2.BackColor = couleur_choisie
            Case ColorRaccordPied3.Name : ColorRaccordPied3.BackColor = couleur_choisie
            Case ColorDprimitif1.Name : ColorDprimitif1.BackColor = couleur_choisie
            Case ColorDprimitif2.Name : ColorDprimitif2.BackColor = couleur_choisie
            Case ColorDprimitif3.Name : ColorDprimitif3.BackColor = couleur_choisie
            Case ColorDbase1.Name : ColorDbase1.BackColor = couleur_choisie
            Case ColorDbase2.Name : ColorDbase2.BackColor = couleur_choisie
            Case ColorDbase3.Name : ColorDbase3.BackColor = couleur_choisie
            Case ColorDactifPied1.Name : ColorDactifPied1.BackColor = couleur_choisie
            Case ColorDactifPied2.Name : ColorDactifPied2.BackColor = couleur_choisie
            Case ColorDactifPied3.Name : ColorDactifPied3.BackColor = couleur_choisie
            Case ColorLigneAction.Name : ColorLigneAction.BackColor = couleur_choisie
            Case ColorOutilTaillage.Name : ColorOutilTaillage.BackColor = couleur_choisie
            Case ColorCercle1.Name : ColorCercle1.BackColor = couleur_choisie
            Case ColorCercle2.Name : ColorCercle2.BackColor = couleur_choisie

            Case X3D_color1.Name : X3D_color1.BackColor = couleur_choisie
            Case X3D_color2.Name : X3D_color2.BackColor = couleur_choisie
            Case X3D_color3.Name : X3D_color3.BackColor = couleur_choisie
        End Select
        ' The refresh must come after the BackColor change so it sees the new swatch colour. The
        ' redraw is called directly with a Nothing sender, which is not a real event.
        MDIdenture.affichage_couleurs_tracage()
        retracage_dessin(Nothing, New EventArgs())
    End Sub
#End Region
    ''' <summary>
    ''' Copies gear 1's geometry, helix and colours into the working variables. ra_w is taken from
    ''' rf1, the root value, not from ra1.
    ''' </summary>
    Public Sub data_element1()
        dbase = dbase1 : dtete = dtete1 : dpied = dpied1 : nbdent = nbdent1 : deport = deport1
        dprimitif = dprimitif1
        FormeTete = FormeTete1 : FormePied = FormePied1
        ra = ra1 : rf = rf1 : ra_w = rf1 : chanfreinA = chanfreinA1 : chanfreinB = chanfreinB1
        rActifPied = rActifPied1
        sensHelice = sensHelice1
        pasHelice = pasHelice1
        largdent = largdent1

        ' module_t and invalpha_t are copied only when type_engrenage is "gauche". Otherwise they
        ' keep whatever value they held before this call.
        If type_engrenage = "gauche" Then module_t = module_t1 : invalpha_t = invalpha_t1

        CouleurDeveloppante = CouleurDeveloppante1
        CouleurDtete = CouleurDtete1
        CouleurDpied = CouleurDpied1
        CouleurRaccordTete = CouleurRaccordTete1
        CouleurRaccordPied = CouleurRaccordPied1
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        ' The line-of-action and cutting-tool colours are assigned to themselves, so they keep
        ' their current values.
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 2. For an "inter" assembly, head and root data are then swapped.
    ''' </summary>
    Public Sub data_element2()
        dbase = dbase2 : dtete = dtete2 : dpied = dpied2 : nbdent = nbdent2 : deport = deport2
        dprimitif = dprimitif2
        FormeTete = FormeTete2 : FormePied = FormePied2
        ra = ra2 : rf = rf2 : ra_w = rf2 : chanfreinA = chanfreinA2 : chanfreinB = chanfreinB2
        rActifPied = rActifPied2
        sensHelice = sensHelice2
        pasHelice = pasHelice2
        largdent = largdent2

        ' The swap overwrites the direct copies made above. For example, with dtete2 = 50 and
        ' dpied2 = 40, the result is dtete = 40 and dpied = 50. FormeTete/FormePied and ra/rf are
        ' exchanged the same way. ra_w stays rf2, and rActifPied is not swapped.
        If type_engrenage = "inter" Then
            dtete = dpied2
            dpied = dtete2
            FormeTete = FormePied2
            FormePied = FormeTete2
            ra = rf2
            rf = ra2
            chanfreinA = chanfreinA2
            chanfreinB = chanfreinB2
        End If
        If type_engrenage = "gauche" Then module_t = module_t2 : invalpha_t = invalpha_t2
        CouleurDeveloppante = CouleurDeveloppante2
        CouleurDtete = CouleurDtete2
        CouleurDpied = CouleurDpied2
        CouleurRaccordTete = CouleurRaccordTete2
        CouleurRaccordPied = CouleurRaccordPied2
        CouleurDprimitif = CouleurDprimitif2
        CouleurDbase = CouleurDbase2
        CouleurDactifPied = CouleurDactifPied2
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 3 the same way, with no module_t branch. The active root value comes from
    ''' rActifPied3_1, whereas data_element3_moule uses rActifPied3_2.
    ''' </summary>
    Public Sub data_element3()
        dbase = dbase3 : dtete = dtete3 : dpied = dpied3 : nbdent = nbdent3 : deport = deport3
        dprimitif = dprimitif3
        FormeTete = FormeTete3 : FormePied = FormePied3
        ra = ra3 : rf = rf3 : ra_w = rf3 : chanfreinA = chanfreinA3 : chanfreinB = chanfreinB3
        rActifPied = rActifPied3_1

        sensHelice = sensHelice3
        pasHelice = pasHelice3
        largdent = largdent3

        ' For "epicycloidal", head and root are exchanged just as in data_element2 for "inter".
        If type_engrenage = "epicycloidal" Then
            dtete = dpied3
            dpied = dtete3
            FormeTete = FormePied3
            FormePied = FormeTete3
            ra = rf3
            rf = ra3
            chanfreinA = chanfreinA3
            chanfreinB = chanfreinB3
        End If

        CouleurDeveloppante = CouleurDeveloppante3
        CouleurDtete = CouleurDtete3
        CouleurDpied = CouleurDpied3
        CouleurRaccordTete = CouleurRaccordTete3
        CouleurRaccordPied = CouleurRaccordPied3
        CouleurDprimitif = CouleurDprimitif3
        CouleurDbase = CouleurDbase3
        CouleurDactifPied = CouleurDactifPied3
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 1 with st from st1. dbase, deport and largdent are not assigned, so they keep the
    ''' values of an earlier loader.
    ''' </summary>
    Public Sub data_element1_vsf()
        dtete = dtete1 : dpied = dpied1 : dprimitif = dprimitif1 : nbdent = nbdent1 : st = st1
        FormeTete = FormeTete1 : FormePied = FormePied1
        ra = ra1 : rf = rf1 : ra_w = rf1 : chanfreinA = chanfreinA1 : chanfreinB = chanfreinB1
        rActifPied = rActifPied1
        sensHelice = sensHelice1
        pasHelice = pasHelice1
        ' The trace length comes from gear 2's head diameter, not from gear 1.
        LgTrace = dtete2

        'Couleurs
        CouleurDeveloppante = CouleurDeveloppante1
        CouleurDtete = CouleurDtete1
        CouleurDpied = CouleurDpied1
        CouleurRaccordTete = CouleurRaccordTete1
        CouleurRaccordPied = CouleurRaccordPied1
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 1 for the rack drawing. pasHelice and dbase are not assigned here.
    ''' </summary>
    Public Sub data_element1_crem()
        dtete = dtete1 : dpied = dpied1 : dprimitif = dprimitif1 : st = st1
        FormeTete = FormeTete1 : FormePied = FormePied1
        ra = ra1 : rf = rf1 : ra_w = rf1 : chanfreinA = chanfreinA1 : chanfreinB = chanfreinB1
        rActifPied = rActifPied1

        sensHelice = sensHelice1
        largdent = largdent1
        LgTrace = dtete2

        'grandeurs géométriques
        nbdent = 1

        ' The diameters are doubled after being copied fresh from gear 1. For example, dtete1 = 10
        ' gives dtete = 20. Calling this loader again gives 20 again, not 40, because each call
        ' starts from dtete1.
        dtete = 2 * dtete
        dpied = 2 * dpied
        dprimitif = 2 * dprimitif

        CouleurDeveloppante = CouleurDeveloppante1
        CouleurDtete = CouleurDtete1
        CouleurDpied = CouleurDpied1
        CouleurRaccordTete = CouleurRaccordTete1
        CouleurRaccordPied = CouleurRaccordPied1
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 1 for the bevel drawing. Diameters and tooth count come from the "_V" values,
    ''' while deport, edges and colours come from the plain gear 1 fields. The three delta angles
    ''' are set here too. pasHelice is not assigned.
    ''' </summary>
    Public Sub data_element1_conique()
        'grandeurs geométriques
        dbase = dbase1_V : dtete = dtete1_V : dpied = dpied1_V : nbdent = nbdent1_V : deport = deport1
        dprimitif = dprimitif1_V
        FormeTete = FormeTete1 : FormePied = FormePied1
        ra = ra1 : rf = rf1 : ra_w = rf1 : chanfreinA = chanfreinA1 : chanfreinB = chanfreinB1
        rActifPied = rActifPied1
        sensHelice = sensHelice1
        largdent = largdent1
        delta = delta_1
        delta_a = delta_a1
        delta_f = delta_f1
        ' Couleurs
        CouleurDeveloppante = CouleurDeveloppante1
        CouleurDtete = CouleurDtete1
        CouleurDpied = CouleurDpied1
        CouleurRaccordTete = CouleurRaccordTete1
        CouleurRaccordPied = CouleurRaccordPied1
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 2 for the bevel drawing, mirroring data_element1_conique with deport2 and the
    ''' delta_2 angles.
    ''' </summary>
    Public Sub data_element2_conique()
        'grandeurs geométriques
        dbase = dbase2_V : dtete = dtete2_V : dpied = dpied2_V : nbdent = nbdent2_V : deport = deport2
        dprimitif = dprimitif2_V
        FormeTete = FormeTete2 : FormePied = FormePied2
        ra = ra2 : rf = rf2 : ra_w = rf2 : chanfreinA = chanfreinA2 : chanfreinB = chanfreinB2
        rActifPied = rActifPied2
        sensHelice = sensHelice2
        largdent = largdent2
        delta = delta_2
        delta_a = delta_a2
        delta_f = delta_f2
        ' Couleurs
        CouleurDeveloppante = CouleurDeveloppante2
        CouleurDtete = CouleurDtete2
        CouleurDpied = CouleurDpied2
        CouleurRaccordTete = CouleurRaccordTete2
        CouleurRaccordPied = CouleurRaccordPied2
        CouleurDprimitif = CouleurDprimitif2
        CouleurDbase = CouleurDbase2
        CouleurDactifPied = CouleurDactifPied2
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 1 for the mould drawing from the "_M" diameters and deport. nbdent still comes
    ''' from nbdent1. FormeTete, FormePied, ra_w and the chamfers are not assigned and keep their
    ''' earlier values.
    ''' </summary>
    Public Sub data_element1_moule()
        dbase = dbase1_M : dtete = dtete1_M : dpied = dpied1_M : nbdent = nbdent1 : deport = deport1_M
        dprimitif = dprimitif1_M
        ra = ra1 : rf = rf1
        rActifPied = rActifPied1
        sensHelice = sensHelice1
        pasHelice = pasHelice1
        largdent = largdent1
        ' The profile colours (involute, head, root and both fillets) are forced to violet. The
        ' reference circles keep gear 1's colours.
        CouleurDeveloppante = System.Drawing.Color.Violet
        CouleurDtete = System.Drawing.Color.Violet
        CouleurDpied = System.Drawing.Color.Violet
        CouleurRaccordTete = System.Drawing.Color.Violet
        CouleurRaccordPied = System.Drawing.Color.Violet
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 2's mould data. Both branches assign dtete, dpied, ra and rf, so no stale
    ''' head/root value remains whichever type is active.
    ''' </summary>
    Public Sub data_element2_moule()
        ' For "inter", head and root are exchanged: dtete takes dpied2_M, and ra takes rf2.
        If type_engrenage = "inter" Then
            dtete = dpied2_M : dpied = dtete2_M
            ra = rf2 : rf = ra2
        Else
            dtete = dtete2_M : dpied = dpied2_M
            ra = ra2 : rf = rf2
        End If
        dbase = dbase2_M : nbdent = nbdent2 : deport = deport2_M
        dprimitif = dprimitif2_M
        rActifPied = rActifPied2
        sensHelice = sensHelice2
        pasHelice = pasHelice2
        largdent = largdent2

        CouleurDeveloppante = System.Drawing.Color.Violet
        CouleurDtete = System.Drawing.Color.Violet
        CouleurDpied = System.Drawing.Color.Violet
        CouleurRaccordTete = System.Drawing.Color.Violet
        CouleurRaccordPied = System.Drawing.Color.Violet
        ' Gear 1's colours are used for the reference circles here too, not gear 2's.
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

    ''' <summary>
    ''' Loads gear 3's mould data, swapping head and root for "epicycloidal" as data_element2_moule
    ''' does for "inter".
    ''' </summary>
    Public Sub data_element3_moule()
        If type_engrenage = "epicycloidal" Then
            dtete = dpied3_M : dpied = dtete3_M
            ra = rf3 : rf = ra3
        Else
            dtete = dtete3_M : dpied = dpied3_M
            ra = ra3 : rf = rf3
        End If
        dbase = dbase3_M : nbdent = nbdent3 : deport = deport3_M
        dprimitif = dprimitif3_M
        ' Uses rActifPied3_2, unlike data_element3, which uses rActifPied3_1.
        rActifPied = rActifPied3_2
        sensHelice = sensHelice3
        pasHelice = pasHelice3
        largdent = largdent3

        ' The profile colours are violet and the circles use gear 1's colours, as in the other
        ' mould loaders.
        CouleurDeveloppante = System.Drawing.Color.Violet
        CouleurDtete = System.Drawing.Color.Violet
        CouleurDpied = System.Drawing.Color.Violet
        CouleurRaccordTete = System.Drawing.Color.Violet
        CouleurRaccordPied = System.Drawing.Color.Violet
        CouleurDprimitif = CouleurDprimitif1
        CouleurDbase = CouleurDbase1
        CouleurDactifPied = CouleurDactifPied1
        CouleurLigneAction = CouleurLigneAction
        CouleurOutilTaillage = CouleurOutilTaillage
    End Sub

End Class
