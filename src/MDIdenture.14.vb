Imports System.Drawing.Printing

Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region "Selection d'un etages"

    ''' <summary>
    ''' Single handler for every gear-type menu item of stages 1 to 6. It picks the stage from the
    ''' sender's name, stores the chosen type, fills example values on the geometry, housing and
    ''' load forms, saves both files and shows one wheel's geometry. sender is used late-bound
    ''' (.name, .Image, .Text), so each handled control must expose those members.
    ''' </summary>
    Sub SelectionEngrenageParEtage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem601.Click, ToolStripMenuItem602.Click, ToolStripMenuItem603.Click, ToolStripMenuItem604.Click, ToolStripMenuItem605.Click, ToolStripMenuItem606.Click, ToolStripMenuItem501.Click, ToolStripMenuItem502.Click, ToolStripMenuItem503.Click, ToolStripMenuItem504.Click, ToolStripMenuItem505.Click, ToolStripMenuItem506.Click, ToolStripMenuItem401.Click, ToolStripMenuItem402.Click, ToolStripMenuItem403.Click, ToolStripMenuItem404.Click, ToolStripMenuItem405.Click, ToolStripMenuItem406.Click, ToolStripMenuItem301.Click, ToolStripMenuItem302.Click, ToolStripMenuItem303.Click, ToolStripMenuItem304.Click, ToolStripMenuItem305.Click, ToolStripMenuItem306.Click, ToolStripMenuItem201.Click, ToolStripMenuItem202.Click, ToolStripMenuItem203.Click, ToolStripMenuItem204.Click, ToolStripMenuItem205.Click, ToolStripMenuItem206.Click, ToolStripMenuItem101.Click, ToolStripMenuItem102.Click, ToolStripMenuItem103.Click, ToolStripMenuItem104.Click, ToolStripMenuItem105.Click, ToolStripMenuItem106.Click, ToolStripMenuItem107.Click, ToolStripMenuItem607.Click, ToolStripMenuItem507.Click, ToolStripMenuItem407.Click, ToolStripMenuItem307.Click, ToolStripMenuItem207.Click, ToolStripMenuItem11.Click, ToolStripMenuItem12.Click, ToolStripMenuItem21.Click, ToolStripMenuItem22.Click, ToolStripMenuItem24.Click, ToolStripMenuItem23.Click, ToolStripMenuItem26.Click, ToolStripMenuItem14.Click, ToolStripMenuItem13.Click, ToolStripMenuItem16.Click, ToolStripMenuItem31.Click, ToolStripMenuItem32.Click, ToolStripMenuItem33.Click, ToolStripMenuItem34.Click, ToolStripMenuItem36.Click


        ' Filled only inside the stage Case that matches the sender. It is passed to
        ' SaveFile_Fichier_etage_V6 after the example values below are in place.
        Dim CheminFichier As String = ""
        ' Reset on every click. Only stages 1 to 3 can clear it and show it through their Label;
        ' stages 4 to 6 leave their labels untouched.
        affiche_element2 = True

        ' Dispatch is by control Name, not by reference. A sender whose name matches no Case
        ' leaves CheminFichier and type_engrenage unchanged from before this Select.
        Select Case sender.name
            ' Matches both the 1xx items and the short 1x items of the first stage, so either menu
            ' routes here. Every stage block writes the same shared state: No_etage_train, its
            ' button image and caption, type_engrenage and CheminFichier.
            Case ToolStripMenuItem101.Name, ToolStripMenuItem102.Name, ToolStripMenuItem103.Name, ToolStripMenuItem104.Name, ToolStripMenuItem105.Name, ToolStripMenuItem106.Name, ToolStripMenuItem107.Name, ToolStripMenuItem108.Name, ToolStripMenuItem11.Name, ToolStripMenuItem12.Name, ToolStripMenuItem13.Name, ToolStripMenuItem14.Name, ToolStripMenuItem16.Name

                ' Stage key is set before the save calls further down in this method.
                No_etage_train = "etage_1"
                ' Copies the clicked item's icon onto this stage's main button, so the chosen type
                ' shows on the toolbar.
                Button100.Image = sender.Image
                ' The drop-down caption takes the clicked item's text. From here on, this stage
                ' block reads the type only from that caption.
                ToolStripDropDownButton100.Text = sender.Text



                ' The type is resolved from the button's new Text, not from the sender. Each type
                ' is reachable from two menus (1xx and 1x items); only 105 and 107 have no
                ' short-menu twin. If two items share a text, the first matching Case wins.
                Select Case ToolStripDropDownButton100.Text

                    ' Example: clicking short item 11 puts its text in the caption, which matches
                    ' here and gives "exter". The check further down then hides Label100.
                    Case ToolStripMenuItem101.Text, ToolStripMenuItem11.Text
                        type_engrenage = "exter"

                    ' Item 12's text is also one of the three values that the last Select of this
                    ' method compares against aff1_type_engrenage.Text.
                    Case ToolStripMenuItem102.Text, ToolStripMenuItem12.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem103.Text, ToolStripMenuItem13.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem104.Text, ToolStripMenuItem14.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem105.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem106.Text, ToolStripMenuItem16.Text
                        type_engrenage = "cremaillere"

                    ' Choosing this type is what makes the defaults below fill the third element
                    ' on frm3_roue.
                    Case ToolStripMenuItem107.Text
                        type_engrenage = "epicycloidal"

                End Select

                ' Choosing from the short 1x menu hides the second-element label; the 1xx menu
                ' keeps it visible.
                If ToolStripDropDownButton100.Text = ToolStripMenuItem11.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem12.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem13.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem14.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem16.Text Then
                    affiche_element2 = False
                End If

                ' Visibility is written on every click of this stage. A later 1xx click therefore
                ' shows the label again after a 1x click hid it, because affiche_element2 starts
                ' True each time.
                Label100.Visible = affiche_element2

                ' Per-stage temp file. NoLogicielOuvert is in the name, so open instances write
                ' different files.
                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage1_" & NoLogicielOuvert & ".tmp"


            ' Stage 2 mirrors stage 1 item for item: the same type mapping, its own button pair,
            ' Label200 and an etage2_ file.
            Case ToolStripMenuItem201.Name, ToolStripMenuItem202.Name, ToolStripMenuItem203.Name, ToolStripMenuItem204.Name, ToolStripMenuItem205.Name, ToolStripMenuItem206.Name, ToolStripMenuItem207.Name, ToolStripMenuItem208.Name, ToolStripMenuItem21.Name, ToolStripMenuItem22.Name, ToolStripMenuItem23.Name, ToolStripMenuItem24.Name, ToolStripMenuItem26.Name

                ' Overwrites the shared stage key, so it always names whichever stage was clicked
                ' last.
                No_etage_train = "etage_2"
                Button200.Image = sender.Image
                ToolStripDropDownButton200.Text = sender.Text

                ' As in stage 1, the caption just copied from sender decides the type, and each
                ' 20x item is paired with its 2x twin.
                Select Case ToolStripDropDownButton200.Text

                    Case ToolStripMenuItem201.Text, ToolStripMenuItem21.Text
                        type_engrenage = "exter"

                    Case ToolStripMenuItem202.Text, ToolStripMenuItem22.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem203.Text, ToolStripMenuItem23.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem204.Text, ToolStripMenuItem24.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem205.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem206.Text, ToolStripMenuItem26.Text
                        type_engrenage = "cremaillere"

                    Case ToolStripMenuItem207.Text
                        type_engrenage = "epicycloidal"

                End Select
                ' Same rule as stage 1: the five short 2x items hide Label200, while 205 and 207,
                ' having no short twin, leave it visible.
                If ToolStripDropDownButton200.Text = ToolStripMenuItem21.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem22.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem23.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem24.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem26.Text Then
                    affiche_element2 = False
                End If
                Label200.Visible = affiche_element2

                ' Stage 2 file: same DOCS folder and instance number as stage 1; only the etage
                ' prefix differs.
                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage2_" & NoLogicielOuvert & ".tmp"


            ' Stage 3 repeats the stage 1 pattern with the 30x and 3x items, Label300 and an
            ' etage3_ file.
            Case ToolStripMenuItem301.Name, ToolStripMenuItem302.Name, ToolStripMenuItem303.Name, ToolStripMenuItem304.Name, ToolStripMenuItem305.Name, ToolStripMenuItem306.Name, ToolStripMenuItem307.Name, ToolStripMenuItem308.Name, ToolStripMenuItem31.Name, ToolStripMenuItem32.Name, ToolStripMenuItem33.Name, ToolStripMenuItem34.Name, ToolStripMenuItem36.Name


                No_etage_train = "etage_3"
                Button300.Image = sender.Image
                ToolStripDropDownButton300.Text = sender.Text

                Select Case ToolStripDropDownButton300.Text

                    Case ToolStripMenuItem301.Text, ToolStripMenuItem31.Text
                        type_engrenage = "exter"

                    Case ToolStripMenuItem302.Text, ToolStripMenuItem32.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem303.Text, ToolStripMenuItem33.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem304.Text, ToolStripMenuItem34.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem305.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem306.Text, ToolStripMenuItem36.Text
                        type_engrenage = "cremaillere"

                    Case ToolStripMenuItem307.Text
                        type_engrenage = "epicycloidal"

                End Select
                ' The short 3x items hide Label300, exactly as the 1x and 2x items do for their
                ' stages.
                If ToolStripDropDownButton300.Text = ToolStripMenuItem31.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem32.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem33.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem34.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem36.Text Then
                    affiche_element2 = False
                End If
                Label300.Visible = affiche_element2

                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage3_" & NoLogicielOuvert & ".tmp"

            ' Stages 4 to 6 only have the 1-digit-suffixed menu, and no label visibility is
            ' changed.
            Case ToolStripMenuItem401.Name, ToolStripMenuItem402.Name, ToolStripMenuItem403.Name, ToolStripMenuItem404.Name, ToolStripMenuItem405.Name, ToolStripMenuItem406.Name, ToolStripMenuItem407.Name


                ' Stage 4 has no short twin items, so each type is reached from exactly one 40x
                ' text.
                No_etage_train = "etage_4"
                Button400.Image = sender.Image
                ToolStripDropDownButton400.Text = sender.Text

                Select Case ToolStripDropDownButton400.Text

                    Case ToolStripMenuItem401.Text
                        type_engrenage = "exter"

                    Case ToolStripMenuItem402.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem403.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem404.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem405.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem406.Text
                        type_engrenage = "cremaillere"

                    Case ToolStripMenuItem407.Text
                        type_engrenage = "epicycloidal"

                End Select

                ' Same naming rule as the first three stages; stages 4 to 6 write the etage4_ to
                ' etage6_ files.
                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage4_" & NoLogicielOuvert & ".tmp"


            ' Stage 5 has the same shape as stage 4, with the 50x items and the Button500 pair.
            Case ToolStripMenuItem501.Name, ToolStripMenuItem502.Name, ToolStripMenuItem503.Name, ToolStripMenuItem504.Name, ToolStripMenuItem505.Name, ToolStripMenuItem506.Name, ToolStripMenuItem507.Name

                No_etage_train = "etage_5"
                Button500.Image = sender.Image
                ToolStripDropDownButton500.Text = sender.Text

                Select Case ToolStripDropDownButton500.Text

                    Case ToolStripMenuItem501.Text
                        type_engrenage = "exter"

                    Case ToolStripMenuItem502.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem503.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem504.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem505.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem506.Text
                        type_engrenage = "cremaillere"

                    Case ToolStripMenuItem507.Text
                        type_engrenage = "epicycloidal"

                End Select

                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage5_" & NoLogicielOuvert & ".tmp"


            ' Stage 6 has the same shape as stage 4, with the 60x items and the Button600 pair.
            Case ToolStripMenuItem601.Name, ToolStripMenuItem602.Name, ToolStripMenuItem603.Name, ToolStripMenuItem604.Name, ToolStripMenuItem605.Name, ToolStripMenuItem606.Name, ToolStripMenuItem607.Name
                No_etage_train = "etage_6"
                Button600.Image = sender.Image
                ToolStripDropDownButton600.Text = sender.Text

                Select Case ToolStripDropDownButton600.Text

                    Case ToolStripMenuItem601.Text
                        type_engrenage = "exter"

                    Case ToolStripMenuItem602.Text
                        type_engrenage = "inter"

                    Case ToolStripMenuItem603.Text
                        type_engrenage = "roue-vis"

                    Case ToolStripMenuItem604.Text
                        type_engrenage = "conique"

                    Case ToolStripMenuItem605.Text
                        type_engrenage = "gauche"

                    Case ToolStripMenuItem606.Text
                        type_engrenage = "cremaillere"

                    Case ToolStripMenuItem607.Text
                        type_engrenage = "epicycloidal"

                End Select

                CheminFichier = My.Application.Info.DirectoryPath & "\DOCS\" & "etage6_" & NoLogicielOuvert & ".tmp"

        End Select

        ' type_engrenage is a field that is not reset above. If no text matched, the previous
        ' type's defaults are written again.
        Select Case type_engrenage
            ' Each type case writes Text values onto frm1_pignon, frm2_roue, frm0_carter and
            ' frm_resistance. Any field a case does not write keeps whatever an earlier selection
            ' left in it.
            Case "exter"
                ' Example spur pair, mn = 1: d1 = 20, da1 = d1 + 2·mn = 22, df1 = d1 − 2.5·mn =
                ' 17.5. Likewise d2 = 50 gives 52 / 47.5. aw = (20 + 50) / 2 = 35.
                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                ' A beta of 0 goes with the "/" sense marks and the straight-tooth radio button.
                ' Only the two cases with a non-zero beta use sensHeliceDroite and
                ' RbtDentureHelical instead.
                frm1_pignon.aff_beta.Text = "0"
                frm1_pignon.aff_sens1.Text = "/"
                frm2_roue.aff_sens2.Text = "/"

                ' Z2/Z1 = 50/20 = 2.5 is the ratio that the load figures below follow.
                frm1_pignon.aff_Z1.Text = "20"
                frm2_roue.aff_Z2.Text = "50"
                frm1_pignon.aff_x1.Text = "0"
                frm2_roue.aff_x2.Text = "0"
                frm1_pignon.aff_da1.Text = "22"
                frm1_pignon.aff_df1.Text = "17.5"
                frm2_roue.aff_da2.Text = "52"
                frm2_roue.aff_df2.Text = "47.5"
                ' ra gets 0.2 and rf gets 0.3 on every element in every case.
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                ' Every width written by any case is 10. The worm case writes only b2.
                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"

                frm0_carter.aff_aw.Text = "35"

                ' The load example follows the tooth ratio: w1/w2 = 250/100 = 2.5, C2/C1 = 250/100
                ' = 2.5 and NbTours1/NbTours2 = 2500/1000 = 2.5, all matching Z2/Z1 = 50/20.
                frm_resistance.aff_w1.Text = "250"
                frm_resistance.aff_w2.Text = "100"
                frm_resistance.aff_C1.Text = "100"
                frm_resistance.aff_C2.Text = "250"
                frm_resistance.aff_NbTours1.Text = "2500"
                frm_resistance.aff_NbTours2.Text = "1000"

                ' Only the pinion form's tooth-form radio buttons are set. No case touches such a
                ' control on frm2_roue or frm3_roue.
                frm1_pignon.RbtDentureDroit.Checked = True

                ' All seven cases clear aff_ISO53 on both the pinion and wheel forms.
                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Internal ring: tip and root swap sides of d2 = 50, so da2 = 50 − 2 = 48 and df2 = 50
            ' + 2.5 = 52.5. Centre distance is the difference: aw = (50 − 20) / 2 = 15.
            Case "inter"
                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                frm1_pignon.aff_beta.Text = "0"
                frm1_pignon.aff_sens1.Text = "/"
                frm2_roue.aff_sens2.Text = "/"

                frm1_pignon.aff_Z1.Text = "20"
                ' Z1 = 20 and Z2 = 50 are the same as for the external pair. Against that case,
                ' only da2, df2 and aw differ.
                frm2_roue.aff_Z2.Text = "50"
                frm1_pignon.aff_x1.Text = "0"
                frm2_roue.aff_x2.Text = "0"
                frm1_pignon.aff_da1.Text = "22"
                frm1_pignon.aff_df1.Text = "17.5"
                frm2_roue.aff_da2.Text = "48"
                frm2_roue.aff_df2.Text = "52.5"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"

                frm0_carter.aff_aw.Text = "15"

                ' The load figures are identical to the external case, so the 2.5 ratio still
                ' matches 50/20.
                frm_resistance.aff_w1.Text = "250"
                frm_resistance.aff_w2.Text = "100"
                frm_resistance.aff_C1.Text = "100"
                frm_resistance.aff_C2.Text = "250"
                frm_resistance.aff_NbTours1.Text = "2500"
                frm_resistance.aff_NbTours2.Text = "1000"

                frm1_pignon.RbtDentureDroit.Checked = True

                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Worm with one start and beta = 5: d1 = mn·Z1 / sin 5° ≈ 11.474, so da1 = 13.474 and
            ' df1 = 8.974. aw ≈ (11.474 + 50) / 2 ≈ 30.7, entered as 31. This case sets Csx1
            ' instead of x1 and leaves b1 unchanged.
            Case "roue-vis"


                ' Only this case and the crossed helical case give beta a non-zero value.
                frm1_pignon.aff_beta.Text = "5"
                ' Both elements take the same sense, sensHeliceDroite.
                frm1_pignon.aff_sens1.Text = sensHeliceDroite
                frm2_roue.aff_sens2.Text = sensHeliceDroite

                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                ' With Z1 = 1, the tooth ratio Z2/Z1 becomes 50/1 = 50 instead of 2.5.
                frm1_pignon.aff_Z1.Text = "1"
                frm2_roue.aff_Z2.Text = "50"

                frm1_pignon.aff_Csx1.Text = "0.5"
                frm2_roue.aff_x2.Text = "0"
                frm1_pignon.aff_da1.Text = "13.474"
                frm1_pignon.aff_df1.Text = "8.974"
                frm2_roue.aff_da2.Text = "52"
                frm2_roue.aff_df2.Text = "47.5"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                frm2_roue.aff_b2.Text = "10"

                frm0_carter.aff_aw.Text = "31"

                ' The loads are scaled to that ratio of 50: w1/w2 = 500/10, C2/C1 = 500/10 and
                ' NbTours1/NbTours2 = 50000/1000 all equal Z2/Z1 = 50/1.
                frm_resistance.aff_w1.Text = "500"
                frm_resistance.aff_w2.Text = "10"
                frm_resistance.aff_C1.Text = "10"
                frm_resistance.aff_C2.Text = "500"
                frm_resistance.aff_NbTours1.Text = "50000"
                frm_resistance.aff_NbTours2.Text = "1000"

                ' The helical button is chosen here because beta is 5, not 0.
                frm1_pignon.RbtDentureHelical.Checked = True

                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Rack case sets Csx1 and dp1 but not x1, and writes no values on frm_resistance. The
            ' load fields keep whatever they held before.
            Case "cremaillere"
                ' The rack case keeps the straight external values for mn, An, beta and the sense
                ' marks, but its da1 and df1 differ from the external 22 and 17.5.
                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                frm1_pignon.aff_beta.Text = "0"
                frm1_pignon.aff_sens1.Text = "/"
                frm2_roue.aff_sens2.Text = "/"

                frm1_pignon.aff_Z1.Text = "20"
                frm2_roue.aff_Z2.Text = "50"

                frm1_pignon.aff_Csx1.Text = "0.5"
                frm2_roue.aff_x2.Text = "0"
                ' The tip-to-root span here is 21 − 18.75 = 2.25, half of the external pinion's 22
                ' − 17.5 = 4.5.
                frm1_pignon.aff_da1.Text = "21"
                frm1_pignon.aff_df1.Text = "18.75"
                frm2_roue.aff_da2.Text = "52"
                frm2_roue.aff_df2.Text = "47.5"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"

                frm0_carter.aff_aw.Text = "45"

                ' Only this case writes dp1; every other type leaves it as it was.
                frm1_pignon.aff_dp1.Text = "20"


                frm1_pignon.RbtDentureDroit.Checked = True

                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Crossed helical with different helix angles per element: d1 = 20 / cos 30° ≈ 23.094
            ' and d2 = 50 / cos 10° ≈ 50.771. Each takes ±2 / −2.5 for da and df. aw ≈ (23.094 +
            ' 50.771) / 2 ≈ 36.9, entered as 37.
            Case "gauche"
                ' The two elements get different helix angles. This is the only case that writes
                ' frm2_roue.aff_beta, so every other type leaves its last value.
                frm1_pignon.aff_beta.Text = "30"
                frm2_roue.aff_beta.Text = "10"

                frm1_pignon.aff_sens1.Text = sensHeliceDroite
                frm2_roue.aff_sens2.Text = sensHeliceDroite

                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"

                frm1_pignon.aff_Z1.Text = "20"
                frm2_roue.aff_Z2.Text = "50"

                frm1_pignon.aff_x1.Text = "0"
                frm2_roue.aff_x2.Text = "0"

                frm1_pignon.aff_da1.Text = "25.094"
                frm1_pignon.aff_df1.Text = "20.594"
                frm2_roue.aff_da2.Text = "52.771"
                frm2_roue.aff_df2.Text = "48.271"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"

                frm0_carter.aff_aw.Text = "37"

                ' The load figures are the same as for the external pair, with ratio 2.5 = 50/20.
                frm_resistance.aff_w1.Text = "250"
                frm_resistance.aff_w2.Text = "100"
                frm_resistance.aff_C1.Text = "100"
                frm_resistance.aff_C2.Text = "250"
                frm_resistance.aff_NbTours1.Text = "2500"
                frm_resistance.aff_NbTours2.Text = "1000"

                frm1_pignon.RbtDentureHelical.Checked = True

                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Bevel pair on a 90° shaft angle, entered in aff_epsilon; aw is not written here.
            ' With δ1 = atan(20/50) ≈ 21.8°, da1 = 20 + 2·cos δ1 ≈ 21.857 and df1 = 20 − 2.5·cos
            ' δ1 ≈ 17.679. With δ2 ≈ 68.2°, da2 ≈ 50.743 and df2 ≈ 49.072.
            Case "conique"
                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                frm1_pignon.aff_beta.Text = "0"
                frm1_pignon.aff_sens1.Text = "/"
                frm2_roue.aff_sens2.Text = "/"

                frm1_pignon.aff_Z1.Text = "20"
                frm2_roue.aff_Z2.Text = "50"
                frm1_pignon.aff_x1.Text = "0"
                frm2_roue.aff_x2.Text = "0"
                frm1_pignon.aff_da1.Text = "21.857"
                frm1_pignon.aff_df1.Text = "17.679"
                frm2_roue.aff_da2.Text = "50.743"
                frm2_roue.aff_df2.Text = "49.072"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"

                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"

                ' aff_epsilon is written only in this case; the other types leave it untouched.
                frm0_carter.aff_epsilon.Text = "90"

                ' The load figures are the same as for the external pair, with the 2.5 ratio
                ' matching 50/20.
                frm_resistance.aff_w1.Text = "250"
                frm_resistance.aff_w2.Text = "100"
                frm_resistance.aff_C1.Text = "100"
                frm_resistance.aff_C2.Text = "250"
                frm_resistance.aff_NbTours1.Text = "2500"
                frm_resistance.aff_NbTours2.Text = "1000"

                frm1_pignon.RbtDentureDroit.Checked = True

                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False

            ' Planetary set uses a third element, frm3_roue. Z3 = Z1 + 2·Z2 (54 = 18 + 36) keeps
            ' the ring coaxial with the first gear. aw = (18 + 18) / 2 = 18. The ring's da3 = 54 −
            ' 2 = 52 and df3 = 54 + 2.5 = 56.5 lie on opposite sides as for an internal gear.
            Case "epicycloidal"
                ' Every value for the third element goes to frm3_roue, which no other case writes.
                frm1_pignon.aff_mn.Text = "1"
                frm1_pignon.aff_An.Text = "20"
                frm1_pignon.aff_beta.Text = "0"
                frm1_pignon.aff_sens1.Text = "/"
                frm2_roue.aff_sens2.Text = "/"
                frm3_roue.aff_sens3.Text = "/"
                ' Z1 = Z2 = 18 gives da = 18 + 2 = 20 and df = 18 − 2.5 = 15.5 for both elements,
                ' as set below.
                frm1_pignon.aff_Z1.Text = "18"
                frm2_roue.aff_Z2.Text = "18"
                frm3_roue.aff_Z3.Text = "54"
                frm1_pignon.aff_x1.Text = "0"
                frm2_roue.aff_x2.Text = "0"
                frm3_roue.aff_x3.Text = "0"
                frm1_pignon.aff_da1.Text = "20"
                frm2_roue.aff_da2.Text = "20"
                frm3_roue.aff_da3.Text = "52"
                frm1_pignon.aff_df1.Text = "15.5"
                frm2_roue.aff_df2.Text = "15.5"
                frm3_roue.aff_df3.Text = "56.5"
                frm1_pignon.aff_ra1.Text = "0.2"
                frm2_roue.aff_ra2.Text = "0.2"
                frm3_roue.aff_ra3.Text = "0.2"
                frm1_pignon.aff_rf1.Text = "0.3"
                frm2_roue.aff_rf2.Text = "0.3"
                frm3_roue.aff_rf3.Text = "0.3"

                frm1_pignon.aff_b1.Text = "10"
                frm2_roue.aff_b2.Text = "10"
                frm3_roue.aff_b3.Text = "10"

                frm0_carter.aff_aw.Text = "18"

                ' The load figures are copied unchanged from the external pair's case.
                frm_resistance.aff_w1.Text = "250"
                frm_resistance.aff_w2.Text = "100"
                frm_resistance.aff_C1.Text = "100"
                frm_resistance.aff_C2.Text = "250"
                frm_resistance.aff_NbTours1.Text = "2500"
                frm_resistance.aff_NbTours2.Text = "1000"

                frm1_pignon.RbtDentureDroit.Checked = True
                frm1_pignon.aff_ISO53.Checked = False
                frm2_roue.aff_ISO53.Checked = False
        End Select

        ' Saving must come after the defaults above are written, or the files would hold the
        ' previous type's values.
        SaveFile_Fichier_etage_V6(CheminFichier)
        ' Called second, with no path argument, after the per-stage file has been written with the
        ' same field values in place.
        SaveFile_Fichier_complet_V6()

        affichage_boutons()


        ' Refreshes the reducer view after the files are saved, so it reflects the new stage type.
        frm_reducteur.affichage_elements()


        ' Matched by text against the stage 1 to 3 short-menu internal items only. Any other text
        ' shows element 1. Both handlers are called with Nothing as sender, so they must not read
        ' it.
        Select Case aff1_type_engrenage.Text
            Case ToolStripMenuItem12.Text, ToolStripMenuItem22.Text, ToolStripMenuItem32.Text
            ' Cas des inter, on affiche la 2eme roue
                mnuAffichGeoElement2(Nothing, New EventArgs)

            Case Else
            ' cas général, on affiche la premiere roue
                mnuAffichGeoElement1(Nothing, New EventArgs)

        End Select

    End Sub


#End Region

End Class
