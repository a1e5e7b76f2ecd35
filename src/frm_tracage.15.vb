' Draws gear tooth profiles on the form together with their tolerance limits, picking a data set
' by the sketch name shown in nom_epure. The method first loads element data through a
' data_element routine. It then copies the mean, lower and upper tip diameter, root diameter and
' shift (or, for the screw and rack, a spacing value) from index i into shared fields. It then
' runs up to four drawing passes, one per checked box; each pass overwrites the shared dtete,
' dpied, deport, st and colour fields before calling the profile routine that reads them.
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

#Region "Traçage du profils avec tolérances"

    Public Sub tracage_tolerance_mini_maxi()
        ' Any runtime error is skipped and execution carries on at the next statement, so a
        ' failing load or index leaves earlier shared values in place for the drawing passes.
        On Error Resume Next

        ' The shared index is set before the data_element call, and every tolerance array below is
        ' read at this same index.
        i = 5
        Select Case nom_epure.Text

            Case texte_objets(5110)

                Call data_element1()
                dtete_moy = dtete1_moy(i)
                dpied_moy = dpied1_moy(i)
                deport_moy = deport1_moy(i)

                dtete_min = dtete1_arith_min(i)
                dpied_min = dpied1_arith_min(i)
                deport_min = deport1_arith_min(i)

                dtete_max = dtete1_arith_max(i)
                dpied_max = dpied1_arith_max(i)
                deport_max = deport1_arith_max(i)

            Case texte_objets(5120)
                Call data_element2()
                Select Case type_engrenage ' choix du profil
                    Case "exter", "gauche", "roue-vis", "cremaillere", "conique", "epicycloidal"

                        dtete_moy = dtete2_moy(i)
                        dpied_moy = dpied2_moy(i)
                        deport_moy = deport2_moy(i)

                        dtete_min = dtete2_arith_min(i)
                        dpied_min = dpied2_arith_min(i)
                        deport_min = deport2_arith_min(i)

                        dtete_max = dtete2_arith_max(i)
                        dpied_max = dpied2_arith_max(i)
                        deport_max = deport2_arith_max(i)

                    ' For "inter" the tip and root roles swap and the limits cross: the lower tip
                    ' value comes from the root maximum array and the upper tip value from the
                    ' root minimum, while the shift keeps its own min and max.
                    Case "inter", "epicycloidal"

                        dtete_moy = dpied2_moy(i)
                        dpied_moy = dtete2_moy(i)
                        deport_moy = deport2_moy(i)

                        dtete_min = dpied2_arith_max(i)
                        dpied_min = dtete2_arith_max(i)
                        deport_min = deport2_arith_min(i)

                        dtete_max = dpied2_arith_min(i)
                        dpied_max = dtete2_arith_min(i)
                        deport_max = deport2_arith_max(i)

                End Select

            Case texte_objets(5130)
                Call data_element3()
                Select Case type_engrenage ' choix du profil
                    Case "exter", "gauche", "roue-vis", "cremaillere", "conique"

                        dtete_moy = dtete3_moy(i)
                        dpied_moy = dpied3_moy(i)
                        deport_moy = deport3_moy(i)

                        dtete_min = dtete3_arith_min(i)
                        dpied_min = dpied3_arith_min(i)
                        deport_min = deport3_arith_min(i)

                        dtete_max = dtete3_arith_max(i)
                        dpied_max = dpied3_arith_max(i)
                        deport_max = deport3_arith_max(i)

                    ' Same crossed swap as for element 2, reached here by both "inter" and
                    ' "epicycloidal"; a type_engrenage matching neither branch leaves the previous
                    ' shared values unchanged.
                    Case "inter", "epicycloidal"
                        dtete_moy = dpied3_moy(i)
                        dpied_moy = dtete3_moy(i)
                        deport_moy = deport3_moy(i)

                        dtete_min = dpied3_arith_max(i)
                        dpied_min = dtete3_arith_max(i)
                        deport_min = deport3_arith_min(i)

                        dtete_max = dpied3_arith_min(i)
                        dpied_max = dtete3_arith_min(i)
                        deport_max = deport3_arith_max(i)

                End Select

            Case texte_objets(5140)
                Call data_element1_vsf()

                dtete_moy = dtete1_moy(i)
                dpied_moy = dpied1_moy(i)
                ' Turns the coefficient into a length using the normal module and the helix angle.
                ' With module_n = 2, a coefficient of 0.5 and beta = 0 (in radians, as Math.Cos
                ' takes), the result is 2 × pi × 0.5 / 1 = pi.
                coef_rep_st_moyen = module_n * pi * coef_rep_st_moy(i) / Math.Cos(beta)

                dtete_min = dtete1_arith_min(i)
                dpied_min = dpied1_arith_min(i)
                coef_rep_st_min = module_n * pi * coef_rep_st_arith_min(i) / Math.Cos(beta)

                dtete_max = dtete1_arith_max(i)
                dpied_max = dpied1_arith_max(i)
                coef_rep_st_max = module_n * pi * coef_rep_st_arith_max(i) / Math.Cos(beta)

            Case texte_objets(5150)
                Call data_element1_crem()

                ' The rack case doubles each tip and root value before drawing, so a stored tip
                ' value of 10 becomes 20; the spacing value uses the same formula as the screw
                ' case.
                dtete_moy = dtete1_moy(i) * 2 ' rayon dans le cas d'une crémaillère
                dpied_moy = dpied1_moy(i) * 2

                coef_rep_st_moyen = module_n * pi * coef_rep_st_moy(i) / Math.Cos(beta)

                dtete_min = dtete1_arith_min(i) * 2
                dpied_min = dpied1_arith_min(i) * 2

                coef_rep_st_min = module_n * pi * coef_rep_st_arith_min(i) / Math.Cos(beta)

                dtete_max = dtete1_arith_max(i) * 2
                dpied_max = dpied1_arith_max(i) * 2

                coef_rep_st_max = module_n * pi * coef_rep_st_arith_max(i) / Math.Cos(beta)

        End Select

        ' The nominal pass runs first and assigns no diameters or colours, so it draws with
        ' whatever dtete, dpied, deport, st and colours the shared state already holds.
        If CheckBox_Prf_Nominal.CheckState = CheckState.Checked Then
            Select Case nom_epure.Text

                Case texte_objets(5110), _
                     texte_objets(5120), _
                     texte_objets(5130)
                    tracage_profil_denture()

                Case texte_objets(5140)
                    tracage_profil_vis()

                Case texte_objets(5150)
                    tracage_profil_cremaillere()
            End Select

        End If

        ' The mid-tolerance pass loads the mean values into the shared drawing inputs and draws in
        ' black; the profile routines read only these shared fields, so they must be set before
        ' the call.
        If CheckBox_Prf_Milieu_Tol.CheckState = CheckState.Checked Then

            dtete = dtete_moy
            dpied = dpied_moy
            deport = deport_moy
            st = coef_rep_st_moyen

            CouleurDeveloppante = Color.Black
            CouleurDtete = Color.Black
            CouleurDpied = Color.Black
            CouleurRaccordTete = Color.Black
            CouleurRaccordPied = Color.Black

            Select Case nom_epure.Text

                Case texte_objets(5110), _
                     texte_objets(5120), _
                     texte_objets(5130)
                    tracage_profil_denture()

                Case texte_objets(5140)
                    tracage_profil_vis()

                Case texte_objets(5150)
                    tracage_profil_cremaillere()
            End Select

        End If

        ' The Maxi box draws with the _min set and the Mini box below draws with the _max set,
        ' both in green. Each pass overwrites the shared fields, so after the method they hold the
        ' values of the last pass that ran.
        If CheckBox_Prf_Maxi.CheckState = CheckState.Checked Then

            dtete = dtete_min
            dpied = dpied_min
            deport = deport_min
            st = coef_rep_st_min

            CouleurDeveloppante = Color.Green
            CouleurDtete = Color.Green
            CouleurDpied = Color.Green
            CouleurRaccordTete = Color.Green
            CouleurRaccordPied = Color.Green

            Select Case nom_epure.Text

                Case texte_objets(5110), _
                     texte_objets(5120), _
                     texte_objets(5130)
                    tracage_profil_denture()

                Case texte_objets(5140)
                    tracage_profil_vis()

                Case texte_objets(5150)
                    tracage_profil_cremaillere()
            End Select
        End If

        If CheckBox_Prf_Mini.CheckState = CheckState.Checked Then

            ' For "inter" these upper values came from the root minimum arrays above, so the
            ' crossed swap carries through into this pass.
            dtete = dtete_max
            dpied = dpied_max
            deport = deport_max
            st = coef_rep_st_max

            CouleurDeveloppante = Color.Green
            CouleurDtete = Color.Green
            CouleurDpied = Color.Green
            CouleurRaccordTete = Color.Green
            CouleurRaccordPied = Color.Green

            Select Case nom_epure.Text

                Case texte_objets(5110), _
                     texte_objets(5120), _
                     texte_objets(5130)
                    tracage_profil_denture()

                Case texte_objets(5140)
                    tracage_profil_vis()

                Case texte_objets(5150)
                    tracage_profil_cremaillere()
            End Select
        End If
    End Sub

#End Region

End Class
