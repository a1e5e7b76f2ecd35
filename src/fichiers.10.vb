' Appends one simulation result record to a text file. Each gear parameter, contact figure, load
' and stress value held in the module's shared variables is written as a quoted, formatted field,
' and a line terminator closes the record. The set and order of fields depend on type_engrenage
' and on each gear's tip and root shape strings, so records for different gear types do not have
' the same columns. The only computation is converting angles to degrees, so the shared variables
' must already hold a finished calculation when the routine is called. A runtime error closes the
' file and shows a message instead of reaching the caller.
Partial Module fichiers

    ''' <summary>
    ''' FileName is only read. Append mode creates the file if it is absent and otherwise adds after
    ''' the existing content, so each call adds one record.
    ''' </summary>
    Public Sub SaveFile_Simulation_TXT2(ByRef FileName As String)


3431:
' An error anywhere below, including a failed open, jumps to the handler at the end, which closes
' the file number and reports. Fields already written before the error stay in the file.
On Error GoTo 3532

        ' FreeFile returns an unused file number. The error handler closes this same number, so F1
        ' must be set before anything can fail after the open.
        F1 = FreeFile()
        FileOpen(F1, FileName, OpenMode.Append)


        ' Write puts each string in quotes and separates fields with commas. Format follows the
        ' current culture, so the decimal separator may be a comma, which the quotes keep inside
        ' one field. These first four fields are written for every gear type.
        Write(F1, Format(GearRatio_i, "0.0000"))

        Write(F1, Format(phi_dyn, "0.000"))

        Write(F1, Format(rendement1, "0.000"))

        Write(F1, Format(rendement2, "0.000"))


3439:
        Write(F1)


        ' First gear block. The cylindrical types exter, inter and gauche write the fullest set,
        ' including deport1, k1_t, wkn1, wkt1, dbase1 and sta1. A type that matches none of the
        ' Case lists writes no field for gear 1.
        Select Case (type_engrenage)
            Case "exter", "inter", "gauche" 'cylindrique
                Write(F1, Format(nbdent1, "0.00"))

3855:
                Write(F1, Format(module_n, "0.0000"))

3857:
                Write(F1, Format(module_t, "0.0000"))

3859:
                ' Angles are held in radians and written in degrees. For example, alpha_n =
                ' 0.349066 gives 0.349066 × 180 / π = 20.000.
                Write(F1, Format(alpha_n * 180 / Math.PI, "0.000"))

3861:
                Write(F1, Format(alpha_t * 180 / Math.PI, "0.000"))
3863:
                Write(F1, Format(beta * 180 / Math.PI, "0.000"))
                ' sensHelice1 goes out as it is, without a Format pattern.
                Write(F1, sensHelice1)

                Write(F1, Format(dtete1, "0.00"))

                Write(F1, Format(dpied1, "0.00"))

                Write(F1, Format(ha1, "0.00"))

                Write(F1, Format(hf1, "0.000"))

                Write(F1, Format(deport1, "0.000"))

3879:
                Write(F1, Format(sn1, "0.000"))
                Write(F1, Format(st1, "0.000"))

3883:
                Write(F1, Format(k1_t, "0.00"))

                Write(F1, Format(wkn1, "0.000"))
                Write(F1, Format(wkt1, "0.000"))


                ' The tip shape decides how many fields follow. rayon writes one (ra1), chanfrein
                ' writes two (chanfreinA1, chanfreinB1), vif writes a literal 0.00, and any other
                ' value writes none, which moves every later column. A reader of the file must
                ' branch the same way.
                Select Case (FormeTete1)
                    Case "rayon"
                        Write(F1, Format(ra1, "0.00"))
                    Case "chanfrein"
                        Write(F1, Format(chanfreinA1, "0.00"))
                        Write(F1, Format(chanfreinB1, "0.00"))

                    Case "vif"
                        Write(F1, Format(0, "0.00"))

                End Select

                ' rayon and trocoide both write rf1, so the file does not record which of the two
                ' root shapes was used. vif writes 0.00.
                Select Case (FormePied1)
                    Case "rayon"
                        Write(F1, Format(rf1, "0.00"))
                    Case "trocoide"
                        Write(F1, Format(rf1, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Write(F1, Format(largdent1, "0.00"))
                Write(F1, Format(dprimitif1, "0.000"))
                Write(F1, Format(dbase1, "0.000"))
                Write(F1, Format(sta1, "0.000"))
                Write(F1, Format(pasHelice1, "0.000"))


            ' The worm wheel and the rack share one block. nbdent1 appears only for roue-vis and
            ' largdent1 only for cremaillere. coef_rep_st takes the place deport1 has for
            ' cylindrical gears, and dbase1 is not written.
            Case "roue-vis", "cremaillere"
                'nb dents roue
                If (type_engrenage = "roue-vis") Then
                    Write(F1, Format(nbdent1, "0.00"))
                End If

                Write(F1, Format(module_n, "0.0000"))
                Write(F1, Format(module_t, "0.0000"))

                Write(F1, Format(alpha_n * 180 / Math.PI, "0.000"))
                Write(F1, Format(alpha_t * 180 / Math.PI, "0.000"))
                Write(F1, Format(beta * 180 / Math.PI, "0.000"))
                Write(F1, sensHelice1)

                Write(F1, Format(dtete1, "0.00"))
                Write(F1, Format(dpied1, "0.00"))
                Write(F1, Format(ha1, "0.00"))
                Write(F1, Format(hf1, "0.000"))
                Write(F1, Format(coef_rep_st, "0.000"))

                Write(F1, Format(sn1, "0.000"))
                Write(F1, Format(st1, "0.000"))

                ' Only rayon and vif are handled here, so a chanfrein tip or a trocoide root
                ' writes no field for these types.
                Select Case (FormeTete1)
                    Case "rayon"
                        Write(F1, Format(ra1, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select


                Select Case (FormePied1)
                    Case "rayon"
                        Write(F1, Format(rf1, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                If (type_engrenage = "cremaillere") Then
                    Write(F1, Format(largdent1, "0.00"))

                End If

                Write(F1, Format(dprimitif1, "0.000"))
                Write(F1, Format(sta1, "0.000"))
                Write(F1, Format(pasHelice1, "0.000"))

            ' Bevel gears write the same leading geometry as the other types. After dbase1 they
            ' add nine fields, teta_a1 through Ra1_V, in a fixed order.
            Case "conique" 'coniq
                Write(F1, Format(nbdent1, "0.00"))

4128:
                Write(F1, Format(module_n, "0.0000"))
                Write(F1, Format(module_t, "0.0000"))

4132:
                Write(F1, Format(alpha_n * 180 / Math.PI, "0.000"))
                Write(F1, Format(alpha_t * 180 / Math.PI, "0.000"))
                Write(F1, Format(beta * 180 / Math.PI, "0.000"))
                Write(F1, sensHelice1)

                Write(F1, Format(dtete1, "0.00"))

                Write(F1, Format(dpied1, "0.00"))

                Write(F1, Format(ha1, "0.00"))
                Write(F1, Format(hf1, "0.000"))

                ' As for the worm and rack, only rayon and vif write a field for the tip and root
                ' shapes.
                Select Case (FormeTete1)
                    Case "rayon"
                        Write(F1, Format(ra1, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Select Case (FormePied1)
                    Case "rayon"
                        Write(F1, Format(rf1, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Write(F1, Format(largdent1, "0.00"))
                Write(F1, Format(dprimitif1, "0.000"))
                Write(F1, Format(dbase1, "0.000"))
                Write(F1, Format(teta_a1, "0.000"))
                Write(F1, Format(teta_f1, "0.000"))
                Write(F1, Format(delta_a1, "0.000"))
                Write(F1, Format(delta_f1, "0.000"))
                Write(F1, Format(delta_1, "0.000"))
                Write(F1, Format(Zvirtuel1, "0.00"))
                Write(F1, Format(Rp1_V, "0.000"))
                Write(F1, Format(Rb1_V, "0.000"))
                Write(F1, Format(Ra1_V, "0.000"))
        End Select

        ' Second gear block. Unlike the first, it gives cylindrical, worm and rack types one
        ' layout. Gear 2 of a worm or rack pair therefore gets deport2, k2_t, wkn2, wkt2, the
        ' chanfrein and trocoide cases and dbase2, which its gear 1 does not get in the same form.
        Select Case (type_engrenage)
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                Write(F1, Format(nbdent2, "0.00"))
                Write(F1, Format(module_n, "0.0000"))
                Write(F1, Format(module_t, "0.0000"))
                Write(F1, Format(alpha_n * 180 / Math.PI, "0.000"))
                Write(F1, Format(alpha_t * 180 / Math.PI, "0.000"))
                Write(F1, Format(beta * 180 / Math.PI, "0.000"))
                Write(F1, sensHelice2)

                Write(F1, Format(dtete2, "0.00"))
                Write(F1, Format(dpied2, "0.00"))
                Write(F1, Format(ha2, "0.00"))
                Write(F1, Format(hf2, "0.000"))
                Write(F1, Format(deport2, "0.000"))

                Write(F1, Format(sn2, "0.000"))
                Write(F1, Format(st2, "0.000"))

                Write(F1, Format(k2_t, "0.00"))

                Write(F1, Format(wkn2, "0.000"))
                Write(F1, Format(wkt2, "0.000"))

                Select Case (FormeTete2)
                    Case "rayon"
                        Write(F1, Format(ra2, "0.00"))
                    Case "chanfrein"
                        Write(F1, Format(chanfreinA2, "0.00"))
                        Write(F1, Format(chanfreinB2, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Select Case (FormePied2)
                    Case "rayon"
                        Write(F1, Format(rf2, "0.00"))
                    Case "trocoide"
                        Write(F1, Format(rf2, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Write(F1, Format(largdent2, "0.00"))
                Write(F1, Format(dprimitif2, "0.000"))
                Write(F1, Format(dbase2, "0.000"))
                Write(F1, Format(sta2, "0.000"))
                Write(F1, Format(pasHelice2, "0.000"))

            ' The bevel layout mirrors the gear 1 bevel fields, using the gear 2 variables.
            Case "conique"
                Write(F1, Format(nbdent2, "0.00"))
                Write(F1, Format(module_n, "0.0000"))
                Write(F1, Format(module_t, "0.0000"))
                Write(F1, Format(alpha_n * 180 / Math.PI, "0.000"))
                Write(F1, Format(alpha_t * 180 / Math.PI, "0.000"))
                Write(F1, Format(beta * 180 / Math.PI, "0.000"))
                Write(F1, sensHelice2)

                Write(F1, Format(dtete2, "0.00"))
                Write(F1, Format(dpied2, "0.00"))
                Write(F1, Format(ha2, "0.00"))
                Write(F1, Format(hf2, "0.000"))

                Select Case (FormeTete2)
                    Case "rayon"
                        Write(F1, Format(ra2, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Select Case (FormePied2)
                    Case "rayon"
                        Write(F1, Format(rf2, "0.00"))
                    Case "vif"
                        Write(F1, Format(0, "0.00"))
                End Select

                Write(F1, Format(largdent2, "0.00"))
                Write(F1, Format(dprimitif2, "0.000"))
                Write(F1, Format(dbase2, "0.000"))
                Write(F1, Format(teta_a2, "0.000"))
                Write(F1, Format(teta_f2, "0.000"))
                Write(F1, Format(delta_a2, "0.000"))
                Write(F1, Format(delta_f2, "0.000"))
                Write(F1, Format(delta_2, "0.000"))
                Write(F1, Format(Zvirtuel2, "0.00"))
                Write(F1, Format(Rp2_V, "0.000"))
                Write(F1, Format(Rb2_V, "0.000"))
                Write(F1, Format(Ra2_V, "0.000"))
        End Select

4385:
        ' Both centre distances are written for every type.
        Write(F1, Format(entraxe_min, "0.000"))
        Write(F1, Format(entraxe_w, "0.000"))

        ' Both branches write the same sigma value in degrees. The split only means that a type
        ' outside the listed ones writes no shaft-angle field.
        Select Case (type_engrenage)
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                Write(F1, Format(sigma * 180 / Math.PI, "0.000"))

            Case "conique"
                Write(F1, Format(sigma * 180 / Math.PI, "0.000"))

        End Select

        ' The length of the contact and clearance block varies by type. exter, inter and
        ' cremaillere write 15 fields, roue-vis 11, gauche 5 and conique 6.
        Select Case (type_engrenage)
            Case "exter", "inter", "cremaillere"
                ' interference is written without a Format pattern.
                Write(F1, interference)
                Write(F1, Format(epsilonA, "0.000"))
                Write(F1, Format(epsilonB, "0.000"))
                Write(F1, Format(epsilonG, "0.000"))
                Write(F1, Format(jeu_battement, "0.00"))
                Write(F1, Format(jeu_fondDent1, "0.00"))
                Write(F1, Format(jeu_fondDent2, "0.00"))
                Write(F1, Format(jeu_rActifPied1, "0.00"))
                Write(F1, Format(jeu_rActifPied2, "0.00"))
                Write(F1, Format(rActifTete1, "0.00"))
                Write(F1, Format(rActifTete2, "0.00"))
                Write(F1, Format(rActifPied1, "0.00"))
                Write(F1, Format(rActifPied2, "0.00"))

                Write(F1, Format(gs1, "0.000"))
                Write(F1, Format(gs2, "0.000"))

            Case "roue-vis"
                Write(F1, interference)
                Write(F1, Format(epsilonA, "0.000"))
                Write(F1, Format(jeu_battement, "0.00"))
                Write(F1, Format(jeu_fondDent1, "0.00"))
                Write(F1, Format(jeu_fondDent2, "0.00"))
                Write(F1, Format(jeu_rActifPied1, "0.00"))
                Write(F1, Format(jeu_rActifPied2, "0.00"))
                Write(F1, Format(rActifTete1, "0.00"))
                Write(F1, Format(rActifTete2, "0.00"))
                Write(F1, Format(rActifPied1, "0.00"))
                Write(F1, Format(rActifPied2, "0.00"))

            Case "gauche"
                Write(F1, interference)
                Write(F1, Format(epsilonG, "0.000"))

                Write(F1, Format(jeu_battement, "0.00"))
                Write(F1, Format(jeu_fondDent1, "0.00"))
                Write(F1, Format(jeu_fondDent2, "0.00"))

            Case "conique"
                Write(F1, interference)
                Write(F1, Format(epsilonA, "0.000"))
                Write(F1, Format(jeu_fondDent1, "0.00"))
                Write(F1, Format(jeu_fondDent2, "0.00"))
                ' For bevel gears gs1 and gs2 use two decimals, against three in the cylindrical
                ' branch.
                Write(F1, Format(gs1, "0.00"))
                Write(F1, Format(gs2, "0.00"))

        End Select

        ' For a rack, the gear 1 speed, torque and cycle count are left out, so its record has
        ' three fewer fields here. The gear 2 values are written for every type.
        If (type_engrenage <> "cremaillere") Then
            Write(F1, Format(VitRotation1, "0.00"))

        End If

        Write(F1, Format(VitRotation2, "0.00"))

        If (type_engrenage <> "cremaillere") Then
            Write(F1, Format(couple1, "0.00"))
        End If
        Write(F1, Format(couple2, "0.00"))

        If (type_engrenage <> "cremaillere") Then
            Write(F1, Format(NbCycles1, "0.00"))

        End If
        Write(F1, Format(NbCycles2, "0.00"))


        ' The elastic moduli, tangential force and power are written for every type.
        Write(F1, Format(modElast1, "0.00"))
        Write(F1, Format(modElast2, "0.00"))


        Write(F1, Format(forceTang_1_2, "0.00"))

        Write(F1, Format(puissance, "0.00"))

4400:
        ' Stress block. For exter and inter, the two ep_jante values come first. A rack skips
        ' both.
        Select Case (type_engrenage)
            Case "exter", "inter", "cremaillere" 'engrenages cylindriques
                If (type_engrenage <> "cremaillere") Then
                    Write(F1, Format(ep_jante1, "0.00"))

                End If

                If (type_engrenage <> "cremaillere") Then
                    Write(F1, Format(ep_jante2, "0.00"))

                End If

                ' The root stress fields follow the root shape. rayon gives one value, trocoide
                ' gives two (NF, then ISO), and vif writes nothing, unlike the geometry block
                ' where vif wrote 0.00.
                Select Case (FormePied1)
                    Case "rayon"
1484:
                        Write(F1, Format(sigmaF0_1_DR, "0.00"))

                    Case "trocoide"
1478:
                        Write(F1, Format(sigmaF0_1_NF, "0.00"))
                        Write(F1, Format(sigmaF0_1_ISO, "0.00"))

                    Case "vif"
                End Select


                Select Case (FormePied2)
                    Case "rayon"
1489:
                        Write(F1, Format(sigmaF0_2_DR, "0.00"))

                    Case "trocoide"
1491:
                        Write(F1, Format(sigmaF0_2_NF, "0.00"))
                        Write(F1, Format(sigmaF0_2_ISO, "0.00"))

                    Case "vif"
                End Select

                ' This test is on the tip shape of gear 2, not its root shape. When both are
                ' trocoide, sigmaF0_2_NF and sigmaF0_2_ISO appear twice in the record.
                If FormeTete2 = "trocoide" Then 'pour cremaillere
1498:
                    Write(F1, Format(sigmaF0_2_NF, "0.00"))
                    Write(F1, Format(sigmaF0_2_ISO, "0.00"))

                End If


            ' The worm pair writes five fields of its own instead of root stresses.
            Case "roue-vis"
4409:
                Write(F1, Format(contrainte_tho_F_VDI, "0.00"))

                Write(F1, Format(nb_dents_t_cisaille_roue, "0.00"))

                Write(F1, Format(sigmaHm_VDI, "0.00"))

                Write(F1, Format(vitTangentielle, "0.00"))

                Write(F1, Format(vitGlissementVis, "0.00"))


            ' Bevel gears write two root stress fields, then Rm1, Rm2 and module_n_Vmoy, all to
            ' two decimals.
            Case "conique" 'conique
4422:
                Write(F1, Format(sigmaF0_1_NF, "0.00")) 'ROUE
                Write(F1, Format(sigmaF0_2_NF, "0.00"))

4426:

                Write(F1, Format(Rm1, "0.00"))
                Write(F1, Format(Rm2, "0.00"))
                Write(F1, Format(module_n_Vmoy, "0.00"))
        End Select


4434:

        ' Force components are written only for exter, inter and cremaillere. roue-vis and conique
        ' fall into empty Case branches and add nothing.
        Select Case (type_engrenage)
            Case "exter", "inter", "cremaillere" 'cyl
                Write(F1, Format(Fl1, "0.00"))
                Write(F1, Format(Fl2, "0.00"))


                Write(F1, Format(Fa1, "0.00"))
                Write(F1, Format(Fa2, "0.00"))

            Case "roue-vis"


            Case "conique" 'conique
        End Select

        ' PrintLine with no values ends the line, closing the record built by the Write calls. The
        ' file is then closed so the appended data reaches disk.
        PrintLine(F1)

        FileClose(F1)


        ' Exit Sub keeps the normal path from falling into the handler below.
        Exit Sub
3532:
        ' The handler closes the file number and shows texte_objets(6202) with a fixed error
        ' suffix. The error is not passed to the caller, and the routine ends after the message.
        FileClose(F1)

        message = texte_objets(6202)

        MsgBox(message & " error 585", vbCritical, Titre_logiciel)

    End Sub

End Module
