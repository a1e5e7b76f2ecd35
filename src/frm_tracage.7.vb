' Redraws the tooth-drawing panel whenever one of many display controls changes, and loads the
' working gear fields used to generate a second or third element. retracage_dessin first blanks
' image_dent through a fresh buffered surface. It then loads the data set matching the drawing
' named in nom_epure, derives the drawing origin and scale from that data, and updates the scale
' displays. Finally it reloads the data, calls the matching tracing routine and renders the buffer
' to the panel. The two generation routines write tool values read from text boxes, or the
' element-2 values, into the same shared fields the tracing routines read, so those fields hold
' whatever the last caller wrote.
Partial Friend Class frm_tracage
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Kept between redraws so that each redraw can dispose the previous Graphics before creating a
    ''' new one.
    ''' </summary>
    Private graphique_panneau As System.Drawing.Graphics

    Public Sub data_element2_generation()

        ' In this branch dtete, dpied, nbdent, dprimitif and st are left untouched; only the tool
        ' tooth count, ra, rf and the two form fields change.
        If type_engrenage = "inter" Then
            nbdent_outil = F_ContValNum(nb_dents_outil.Text, nb_dents_outil)
            ra = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
            rf = F_ContValNum(rayon_pied_outil.Text, rayon_pied_outil)
            FormeTete = "rayon"
            FormePied = "rayon"
        Else
            ' The working diameters, tooth count and st are overwritten with the element-2 values,
            ' so later code sees element 2 through the same fields it uses for element 1.
            dtete = dtete2
            dpied = dpied2
            nbdent = nbdent2
            dprimitif = dprimitif2
            st = st2
            ' Here rayon_pied_outil feeds ra and rayon_sommet_outil feeds rf, the reverse of the
            ' pairing in the first branch.
            ra = F_ContValNum(rayon_pied_outil.Text, rayon_pied_outil)
            rf = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
            ' Both heights are diameter differences: dtete2 = 44, dprimitif2 = 40 and dpied2 = 35
            ' give saillie_ha = 4 and creux_hf = 5.
            saillie_ha = dtete2 - dprimitif2
            creux_hf = dprimitif2 - dpied2
            ' Only "gauche" also takes module_t and alpha_t from element 2; every other type keeps
            ' the current values.
            If type_engrenage = "gauche" Then
                module_t = module_t2
                alpha_t = alpha_t2
            End If
        End If
	End Sub
	''' <summary>
	''' Makes the same assignments as data_element2_generation, except that the tool-input branch is
	''' taken for "epicycloidal" instead of "inter", so an "inter" gear goes through the copy branch
	''' here.
	''' </summary>
	Public Sub data_element3_generation()

        If type_engrenage = "epicycloidal" Then
            nbdent_outil = F_ContValNum(nb_dents_outil.Text, nb_dents_outil)
            ra = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
            rf = F_ContValNum(rayon_pied_outil.Text, rayon_pied_outil)
            FormeTete = "rayon"
            FormePied = "rayon"
        Else
            dtete = dtete2
            dpied = dpied2
            nbdent = nbdent2
            dprimitif = dprimitif2
            st = st2
            ra = F_ContValNum(rayon_pied_outil.Text, rayon_pied_outil)
            rf = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
            saillie_ha = dtete2 - dprimitif2
            creux_hf = dprimitif2 - dpied2
            If type_engrenage = "gauche" Then
                module_t = module_t2
                alpha_t = alpha_t2
            End If
        End If
	End Sub
    ''' <summary>
    ''' Handles text edits, check box and radio clicks, TrackBar4 scrolling and the form's Enter
    ''' event, so any of these rebuilds the whole panel from scratch.
    ''' </summary>
    Public Sub retracage_dessin(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox4.TextChanged, CheckBox21.Click, CheckBox24.Click, CheckBox15.Click, CheckBox22.Click, CheckBox25.Click, CheckBox23.Click, CheckBox27.Click, CheckBox28.Click, TrackBar4.Scroll, Me.Enter, RadioButton21.Click, RadioButton22.Click, CheckBox212.Click, CheckBox211.Click, nb_dents_outil.TextChanged, CheckBox11.Click, rayon_sommet_outil.TextChanged, rayon_pied_outil.TextChanged, nb_cremaillere.TextChanged, TextBox1.TextChanged, CheckBox_Prf_Milieu_Tol.Click, CheckBox_Prf_Mini.Click, CheckBox_Prf_Nominal.Click, CheckBox_Prf_Maxi.Click, CheckBox26.Click, CheckBox12.Click, CheckBox13.Click, CheckBox14.Click, CheckBox16.Click, CheckBox17.Click, CheckBox18.Click, CheckBox19.Click

        ' A failing statement is skipped and execution continues, so an error in one step does not
        ' stop the later steps or the final Render.
        On Error Resume Next

        currentContext = BufferedGraphicsManager.Current
        ' Each call allocates a new buffer and Graphics, so the previous ones are released first.
        If dessinBufferred IsNot Nothing Then dessinBufferred.Dispose()
        If graphique_panneau IsNot Nothing Then graphique_panneau.Dispose()
        graphique_panneau = image_dent.CreateGraphics()
        ' The buffer covers image_dent's display rectangle; drawing goes into
        ' dessinBufferred.Graphics and reaches the screen only on Render.
        dessinBufferred = currentContext.Allocate(graphique_panneau, image_dent.DisplayRectangle)
        ' Clearing and rendering straight away blanks the panel even when the tracing below
        ' produces nothing.
        dessinBufferred.Graphics.Clear(System.Drawing.Color.White)
        dessinBufferred.Render()
        ' Data is loaded before the origin is computed, so module_n, beta and nbdent below belong
        ' to the chosen drawing; a name matching no case loads nothing and keeps the previous
        ' values.
        Select Case nom_epure.Text
            Case texte_objets(5010)
                data_element1()
            Case texte_objets(5020)
                data_element2()
            Case texte_objets(5030)
                data_element3()

            Case texte_objets(5040)
                data_element1_vsf()

            Case texte_objets(5050)
                data_element1_crem()

            Case texte_objets(5060)
                data_element1_conique()

            Case texte_objets(5070)
                data_element2_conique()

            Case texte_objets(5610)
                data_element1()
            Case texte_objets(5620)
                data_element1()
            Case texte_objets(5630)
                data_element1()
            Case texte_objets(5640)
                data_element1()

            Case texte_objets(5360)
                data_element1_moule()
            Case texte_objets(5370)
                data_element2_moule()
            Case texte_objets(5380)
                data_element3_moule()

            Case texte_objets(5210)
                data_element1()
            Case texte_objets(5220)
                data_element2()
            Case texte_objets(5230)
                data_element3()

            Case texte_objets(5240)
                data_element1_vsf()

            Case texte_objets(5250)
                data_element1_crem()

            Case texte_objets(5310)
                data_element1()
            Case texte_objets(5320)
                data_element2()
            Case texte_objets(5330)
                data_element3()

            Case texte_objets(5110)
                data_element1()
            Case texte_objets(5120)
                data_element2()
            Case texte_objets(5130)
                data_element3()

            Case texte_objets(5140)
                data_element1_vsf()

            Case texte_objets(5150)
                data_element1_crem()

            Case texte_objets(5410), texte_objets(5460)

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "epicycloidal"
                        data_element1()

                    ' For "cremaillere" and "roue-vis" nothing is loaded here, and the second
                    ' Select draws nothing for them either.
                    Case "cremaillere"
                   
                    Case "roue-vis"

                    Case "conique"
                        data_element1_conique()

                End Select

            Case texte_objets(5420), texte_objets(5470)

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "epicycloidal"
                
                        data_element2()

                    ' No data is loaded for these types, yet the second Select still traces with
                    ' whatever values remain.
                    Case "cremaillere"

                    Case "roue-vis"

                    Case "conique"
                        data_element2_conique()
                End Select

            ' Only "epicycloidal" loads element-3 data; other types keep the fields from earlier
            ' calls, but the second Select still traces them.
            Case texte_objets(5430), texte_objets(5480)

                Select Case type_engrenage
                    Case "epicycloidal"
                        data_element3()

                End Select

        End Select

        ' A zero or negative scale is replaced by 0.1, which keeps the 10 / echelle display below
        ' finite and positive.
        If echelle <= 0 Then echelle = 0.1
        If Not nom_epure.Text = texte_objets(5650) Then
            ' The vertical origin is shifted by the scaled pitch radius, module_n / cos(beta) *
            ' nbdent / 2: module_n = 2, beta = 0, nbdent = 20 and echelle = 3 give an offset of
            ' 60.
            hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent / 2 * echelle
            hauteur = hauteur_base + VScroll1.Value / 1
            largeur_base = scr_base_X
            largeur = largeur_base + HScroll1.Value / 1
            echelle_base1 = echelle
        Else
            ' The drawing that calls tracage_train_complet uses the bare base point with no
            ' pitch-radius offset and stores its scale in echelle_base3 instead of echelle_base1.
            hauteur_base = scr_base_Y 
            hauteur = hauteur_base + VScroll1.Value / 1
            largeur_base = scr_base_X
            largeur = largeur_base + HScroll1.Value / 1
            echelle_base3 = echelle
        End If


        text_echelle.Text = Format(echelle, "0.00")
        combo_echelle.Text = Format(echelle, "0.00")
        ' Shows ten times the reciprocal of the scale: echelle = 2.5 displays 4.00.
        index_echelle.Text = Format(10 / echelle, "0.00")

        ' Each control is set only when the value lies strictly inside its Minimum and Maximum, so
        ' a value at or beyond a bound leaves the control unchanged.
        If (largeur - scr_base_X < HScroll1.Maximum) And largeur - scr_base_X > HScroll1.Minimum Then HScroll1.Value = largeur - scr_base_X
        ' The Double scale is rounded on assignment to the integer Value, so 3.6 becomes 4.
        If (echelle < TrackBar1.Maximum) And echelle > TrackBar1.Minimum Then TrackBar1.Value = echelle

        ' Each drawing's data is loaded again right before its tracing call, so the tracing
        ' routine starts from that drawing's values.
        Select Case nom_epure.Text
            Case texte_objets(5010)
                data_element1()
                tracage_profil_denture()

            Case texte_objets(5020)
                data_element2()
                tracage_profil_denture()

            Case texte_objets(5030)
                data_element3()
                tracage_profil_denture()

            Case texte_objets(5040)
                data_element1_vsf()
                tracage_profil_vis()

            Case texte_objets(5050)
                data_element1_crem()
                tracage_profil_cremaillere()

            Case texte_objets(5060)
                data_element1_conique()
                tracage_profil_denture()

            Case texte_objets(5070)
                data_element2_conique()
                tracage_profil_denture()

            ' No reload here; tracage_engrenement relies on the data_element1 call made in the
            ' first Select.
            Case texte_objets(5610), texte_objets(5620), texte_objets(5630), texte_objets(5640)
                tracage_engrenement()

            ' The two passes trace into the same buffer, first with the _moule data and then with
            ' the plain element data, so both profiles appear overlaid.
            Case texte_objets(5360)
                data_element1_moule()
                tracage_profil_denture()
                data_element1()
                tracage_profil_denture()
            Case texte_objets(5370)
                data_element2_moule()
                tracage_profil_denture()
                data_element2()
                tracage_profil_denture()
            Case texte_objets(5380)
                data_element3_moule()
                tracage_profil_denture()
                data_element3()
                tracage_profil_denture()

            Case texte_objets(5210), texte_objets(5220), texte_objets(5230), texte_objets(5240), texte_objets(5250)
                tracage_cote_pige()

            Case texte_objets(5310), texte_objets(5320), texte_objets(5330)
                tracage_generation()

            Case texte_objets(5110), texte_objets(5120), texte_objets(5130), texte_objets(5140), texte_objets(5150)
                tracage_tolerance_mini_maxi()

            ' Only the listed types get the profile and tangent radii; "cremaillere" and
            ' "roue-vis" draw nothing.
            Case texte_objets(5410), texte_objets(5460)

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "conique", "epicycloidal"
                        tracage_profil_denture()
                        tracage_rayons_tangents(FileFichier)

                    Case "cremaillere"

                    Case "roue-vis"
                End Select

            Case texte_objets(5420), texte_objets(5470)
                tracage_profil_denture()
                tracage_rayons_tangents(FileFichier)

            ' Traced for every type, even though the first Select loaded element-3 data only for
            ' "epicycloidal".
            Case texte_objets(5430), texte_objets(5480)
                tracage_profil_denture()
                tracage_rayons_tangents(FileFichier)

            Case texte_objets(5650)
                tracage_train_complet()
        End Select

        ' Copies everything traced into the buffer onto image_dent in a single step.
        dessinBufferred.Render()

    End Sub
End Class
