' Relabels the form's tabs, tool strip buttons, drop-down menus, labels and plain buttons. Each
' caption and tooltip is read from texte_objets by a fixed number, so calling the method again
' after that table changes switches the visible interface to another language. The single method
' affichage_menu works through the file strip, the Accueil, Outils, Rapports and Exports tabs,
' then six numbered drop-down groups. In each group it first matches the drop-down button's
' current caption against its menu items' current captions, and only then rewrites the item
' captions, so the button keeps showing the same choice in the new language. Many entries are
' shared by several controls, so changing one entry number can change captions in more than one
' place.
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only effect is assigning Text and ToolTipText,
    ''' and controls it never touches keep their designer captions. The drop-down group logic near
    ''' the end reads captions already on screen, so the result for those buttons depends on what
    ''' the previous call, or the designer, left in them, not only on the current contents of
    ''' texte_objets.
    ''' </summary>
    Public Sub affichage_menu()
        'affichage des textes des objet dans la bonne langue

        'onglets
        TabPage0.Text = texte_objets(1000)

        'menu accueil
        ToolStripButtonFichierNouveau.Text = texte_objets(1010)
        ' Text and tooltip read the same entry here, and for most file strip buttons. A button
        ' whose hint should differ from its caption needs its two entry numbers changed
        ' separately.
        ToolStripButtonFichierNouveau.ToolTipText = texte_objets(1010)

        ToolStripButtonFichierOuvrir.Text = texte_objets(1020)
        ToolStripButtonFichierOuvrir.ToolTipText = texte_objets(1020)

        ToolStripButtonFichierFermer.Text = texte_objets(1025)
        ToolStripButtonFichierFermer.ToolTipText = texte_objets(1025)

        ToolStripButtonFichierEnregistrer.Text = texte_objets(1030)
        ToolStripButtonFichierEnregistrer.ToolTipText = texte_objets(1030)

        ToolStripButtonFichierEnregistrerSous.Text = texte_objets(1040)
        ToolStripButtonFichierEnregistrerSous.ToolTipText = texte_objets(1040)

        ToolStripButtonFichierOptions.Text = texte_objets(1610)
        ToolStripButtonFichierOptions.ToolTipText = texte_objets(1610)

        ToolStripButtonFichierA_Propos.Text = texte_objets(1710)
        ToolStripButtonFichierA_Propos.ToolTipText = texte_objets(1710)

        ToolStripButtonFichierQuitter.Text = texte_objets(1070)
        ToolStripButtonFichierQuitter.ToolTipText = texte_objets(1070)

        'onglet "accueil"
        TabPage1.Text = texte_objets(1090)
        ' Entry 1000 also captions TabPage0 and LabelOutilsFichier, so the file group heading
        ' reads the same on the Accueil and Outils tabs as the first tab's title.
        LabelAccueilFichier.Text = texte_objets(1000)

        'bouton nouveau (Identique au menu "fichier")

        'bouton Ouvrir (Identique au menu "fichier")

        'bouton Fermer (Identique au menu "fichier")

        'bouton Enregistrer (Identique au menu "fichier")

        'bouton Enregistrer sous (Identique au menu "fichier")

        'bouton Options (Identique au menu "fichier")

        'bouton A propos (Identique au menu "fichier")

        'bouton Quitter (Identique au menu "fichier")

        LabelAccueilTypeEngrenage.Text = texte_objets(1100)

        ' The Accueil group headings use 1180, 1300, 1190 and 1500, and 1500 is also the caption
        ' of TabPage2, so the tools group and the tools tab always share one label.
        LabelAccueilComposants.Text = texte_objets(1180)

        LabelAccueilTraces.Text = texte_objets(1300)

        LabelAccueilAnalyses.Text = texte_objets(1190)

        LabelAccueilOutils.Text = texte_objets(1500)
        ' Only ToolTipText is set for these two Accueil buttons, so their Text stays as designed.
        ' They reuse 1020 and 1030 from the file strip Ouvrir and Enregistrer buttons, so the
        ' hints always match those buttons.
        ToolStripButtonAccueilOuvrir.ToolTipText = texte_objets(1020)
        ToolStripButtonAccueilEnregistrer.ToolTipText = texte_objets(1030)
        ' This caption is built from two entries joined by a spaced hyphen. Entry 1231 also
        ' appears alone on ToolStripMenuAccueilOutilsGeometrie and
        ' ToolStripButtonRapportEngrenement, so editing it changes all three.
        ToolStripMenuAccueilTraceEngrenement.Text = texte_objets(1320) + " - " + texte_objets(1231)

        ToolStripButtonAccueilResistance.Text = texte_objets(1270)
        ' From here on, many buttons take their text and tooltip from neighbouring but different
        ' entries, for example 1270 and 1260, or 3140 and 3141. That gives a short caption with a
        ' longer hint, so both numbers must be kept paired when either is changed.
        ToolStripButtonAccueilResistance.ToolTipText = texte_objets(1260)

        ToolStripButtonAccueilTolerance.Text = texte_objets(1506)
        ToolStripButtonAccueilTolerance.ToolTipText = texte_objets(1505)

        ToolStripButtonAccueilControle.Text = texte_objets(1236)
        ToolStripButtonAccueilControle.ToolTipText = texte_objets(1235)

        ToolStripButtonAccueilHauteurDent.Text = texte_objets(3140)
        ToolStripButtonAccueilHauteurDent.ToolTipText = texte_objets(3141)

        ToolStripButtonAccueilRayon_pied.Text = texte_objets(3139)
        ToolStripButtonAccueilRayon_pied.ToolTipText = texte_objets(3138)

        ToolStripButtonAccueilOptionOpti_gs.Text = texte_objets(3100)
        ToolStripButtonAccueilOptionOpti_gs.ToolTipText = texte_objets(3101)

        ToolStripButtonAccueilCalculsPartic.Text = texte_objets(3095)
        ToolStripButtonAccueilCalculsPartic.ToolTipText = texte_objets(3095)

        ToolStripDropDownButtonAccueilCompl.Text = texte_objets(3500)
        ToolStripDropDownButtonAccueilCompl.ToolTipText = texte_objets(3500)

        ToolStripMenuAccueilOutilsGeometrie.Text = texte_objets(1231)
        ToolStripMenuAccueilOutilsGeometrie.ToolTipText = texte_objets(1231)

        ToolStripMenuAccueilOutilsResistance.Text = texte_objets(1270)
        ToolStripMenuAccueilOutilsResistance.ToolTipText = texte_objets(1270)

        'Onglet "OUTILS"
        TabPage2.Text = texte_objets(1500)
        ' The Outils tab repeats the Accueil headings 1000, 1100 and 1500 and adds 2083, 2084 and
        ' 1080 for its own groups.
        LabelOutilsFichier.Text = texte_objets(1000)
        LabelOutilsTypeEngrenage.Text = texte_objets(1100)
        LabelOutilsOutils.Text = texte_objets(1500)
        LabelOutilsAideDefinition.Text = texte_objets(2083)
        LabelOutilsInformation.Text = texte_objets(2084)
        LabelOutilsAide.Text = texte_objets(1080)


        ' As on the Accueil tab, these buttons get a tooltip only. Ouvrir and Enregistrer reuse
        ' the file strip entries, and the calculator, conversion and lexicon buttons use 1535,
        ' 1540 and 1537.
        ToolStripButtonOutilsOuvrir.ToolTipText = texte_objets(1020)

        ToolStripButtonOutilsEnregistrer.ToolTipText = texte_objets(1030)

        ToolStripButtonOutilsCalculatrice.ToolTipText = texte_objets(1535)

        ToolStripButtonOutilsConversion.ToolTipText = texte_objets(1540)

        ToolStripButtonOutilsLexique.ToolTipText = texte_objets(1537)

        ' ToolStripSplitButton1 and the language drop-down receive only a tooltip; their Text is
        ' not changed here.
        ToolStripSplitButton1.ToolTipText = texte_objets(2262)
        ToolStripDropDownButtonOutilLangue.ToolTipText = texte_objets(1714)
        ToolStripDropDownButtonOutilLangueFR.Text = texte_objets(1715)
        ' Each language item's tooltip is entry 1714, a spaced hyphen, then the language entry
        ' (1716 for FR, 1721 for EN), while the item Text uses 1715 and 1720. A new language item
        ' would need the same three-part pattern.
        ToolStripDropDownButtonOutilLangueFR.ToolTipText = texte_objets(1714) + " - " + texte_objets(1716)
        ToolStripDropDownButtonOutilLangueEN.Text = texte_objets(1720)
        ToolStripDropDownButtonOutilLangueEN.ToolTipText = texte_objets(1714) + " - " + texte_objets(1721)

        ToolStripButtonOutilsPreDefinition.Text = texte_objets(1521)
        ToolStripButtonOutilsPreDefinition.ToolTipText = texte_objets(1520)

        ToolStripButtonOutilsTrains.Text = texte_objets(1531)
        ToolStripButtonOutilsTrains.ToolTipText = texte_objets(1530)

        ToolStripButtonOutilsDeports.Text = texte_objets(1526)
        ToolStripButtonOutilsDeports.ToolTipText = texte_objets(1525)

        ToolStripButtonOutilsSimulations.Text = texte_objets(1516)
        ToolStripButtonOutilsSimulations.ToolTipText = texte_objets(1515)

        ToolStripMenuOutilsMoule.Text = texte_objets(1240)
        ToolStripMenuOutilsMoule.ToolTipText = texte_objets(1240)

        ToolStripButtonOutilsCourbesMatiere.Text = texte_objets(1626)
        ToolStripButtonOutilsCourbesMatiere.ToolTipText = texte_objets(1625)

        ToolStripButtonOutilsMatiere.Text = texte_objets(1636)
        ToolStripButtonOutilsMatiere.ToolTipText = texte_objets(1635)

        ToolStripDropDownButtonQualite.Text = texte_objets(1638)
        ToolStripDropDownButtonQualite.ToolTipText = texte_objets(1639)

        ' The two quality menu items follow the same caption/hint pairing, 1642 with 1641 and 1644
        ' with 1643.
        ToolStripMenuOutilsQualiteISOFi.Text = texte_objets(1642)
        ToolStripMenuOutilsQualiteISOFi.ToolTipText = texte_objets(1641)
        ToolStripMenuOutilsQualiteISO_fi.Text = texte_objets(1644)
        ToolStripMenuOutilsQualiteISO_fi.ToolTipText = texte_objets(1643)

        ToolStripDropDownButtonOutilsGeneral.Text = texte_objets(1646)
        ToolStripDropDownButtonOutilsGeneral.ToolTipText = texte_objets(1645)

        ' The five Info items take consecutive entries, so Info n reads entry 1650 + n, for n from
        ' 0 to 4. Only Text is set for them and for the other General menu items below.
        ToolStripMenuOutilsGeneralInfo0.Text = texte_objets(1650)
        ToolStripMenuOutilsGeneralInfo1.Text = texte_objets(1651)
        ToolStripMenuOutilsGeneralInfo2.Text = texte_objets(1652)
        ToolStripMenuOutilsGeneralInfo3.Text = texte_objets(1653)
        ToolStripMenuOutilsGeneralInfo4.Text = texte_objets(1654)

        ToolStripMenuOutilsGeneralReducteurs.Text = texte_objets(1647)

        ToolStripMenuOutilsGeneralCdc.Text = texte_objets(1615)

        ToolStripMenuOutilsGeneralUnites.Text = texte_objets(1705)

        ToolStripMenuOutilsGeneralNbPremiers.Text = texte_objets(1707)

        ' The two software items get Text only, from 1725 and 1730.
        ToolStripButtonOutilsLogicielPresentation.Text = texte_objets(1725)

        ToolStripButtonOutilsLogicielUtilisation.Text = texte_objets(1730)


        'Onglet "Rapports"

        TabPage3.Text = texte_objets(1400)
        ' Entry 1050 labels both this group heading and ToolStripButtonRapportImprimer, so they
        ' always read alike.
        LabelRapportImprimer.Text = texte_objets(1050)
        LabelRapportRapports1.Text = texte_objets(1401)
        LabelRapportRapports2.Text = texte_objets(1402)


        ' Page setup, preview and print get Text only, from 1042, 1045 and 1050. Only the export
        ' button further down pairs a caption (1808) with a hint (1807).
        ToolStripButtonRapportMise_page.Text = texte_objets(1042)

        ToolStripButtonRapportApercu.Text = texte_objets(1045)

        ToolStripButtonRapportImprimer.Text = texte_objets(1050)

        ToolStripButtonRapportExport.Text = texte_objets(1808)
        ToolStripButtonRapportExport.ToolTipText = texte_objets(1807)

        ' The report language buttons use 1716 and 1721 as Text and 1715 and 1720 as tooltip. That
        ' is the reverse of the Outils language items, which take 1715 and 1720 as Text.
        ToolStripButtonRapportFrancais.Text = texte_objets(1716)
        ToolStripButtonRapportFrancais.ToolTipText = texte_objets(1715)

        ToolStripButtonRapportAnglais.Text = texte_objets(1721)
        ToolStripButtonRapportAnglais.ToolTipText = texte_objets(1720)

        ToolStripButtonRapportEn_tete.Text = texte_objets(1416)
        ToolStripButtonRapportEn_tete.ToolTipText = texte_objets(1415)

        ToolStripButtonRapportPersonalise.Text = texte_objets(1411)
        ToolStripButtonRapportPersonalise.ToolTipText = texte_objets(1410)

        ' From here to the end of the Rapports tab only Text is set, so these report buttons keep
        ' their designer tooltips.
        ToolStripButtonRapportPignon.Text = texte_objets(1216)

        ToolStripButtonRapportRoue.Text = texte_objets(1221)

        ' ToolStripButtonRapportCouronne reads entry 1221, as ToolStripButtonRapportRoue does, so
        ' both show the same caption. ToolStripButtonRapportMoule2 and
        ' ToolStripButtonRapportMoule3 likewise share 1248.
        ToolStripButtonRapportCouronne.Text = texte_objets(1221)

        ToolStripButtonRapportCarter.Text = texte_objets(1223)

        ToolStripButtonRapportEngrenement.Text = texte_objets(1231)

        ToolStripButtonRapportResistance.Text = texte_objets(1270)

        ToolStripButtonRapportControle.Text = texte_objets(1236)

        ToolStripButtonRapportTolerance.Text = texte_objets(1506)

        ToolStripButtonRapportMoule1.Text = texte_objets(1246)

        ToolStripButtonRapportMoule2.Text = texte_objets(1248)

        ToolStripButtonRapportMoule3.Text = texte_objets(1248)

        'Onglet "EXPORTS"

        TabPage4.Text = texte_objets(1800)

        ' The Exports tab reuses 1400, the caption of TabPage3, as the heading of its report
        ' group.
        LabelExportRapports.Text = texte_objets(1400)
        LabelExportGeometrie.Text = texte_objets(1420)

        ToolStripButtonExportTxt.Text = texte_objets(1821)
        ToolStripButtonExportTxt.ToolTipText = texte_objets(1820)

        ' The DXF parameter and DXF export drop-downs pair caption and hint as 1803/1806 and
        ' 1804/1805. The mould DXF menu item below gets Text only.
        ToolStripDropDownButtonParamDxf.Text = texte_objets(1803)
        ToolStripDropDownButtonParamDxf.ToolTipText = texte_objets(1806)

        ToolStripDropDownButtonExportDxf.Text = texte_objets(1804)
        ToolStripDropDownButtonExportDxf.ToolTipText = texte_objets(1805)

        ToolStripMenuExportMouleDXF.Text = texte_objets(1335)

        ToolStripDropDownButtonExportDev_point.Text = texte_objets(1816)
        ToolStripDropDownButtonExportDev_point.ToolTipText = texte_objets(1815)

        ToolStripDropDownButtonExportDev_cercle.Text = texte_objets(1811)
        ToolStripDropDownButtonExportDev_cercle.ToolTipText = texte_objets(1810)

        ' The three plain labels take entries 1092, 1094 and 1096.
        Me.Label001.Text = texte_objets(1092)
        Me.Label002.Text = texte_objets(1094)
        Me.Label003.Text = texte_objets(1096)
        Me.Button002.Text = texte_objets(1109)
        ' This caption joins entry 1108 and entry 1101 with no separator. Button200 to Button600
        ' follow the same rule with 1102 to 1106, so any space between the two parts must be
        ' inside the entries themselves.
        Me.Button100.Text = texte_objets(1108) + texte_objets(1101)
        ' The button's caption is compared with its items' captions before those items are
        ' relabelled further down, while both still hold the previous language's text. Example: if
        ' the button shows what ToolStripMenuItem103 shows, it becomes entry 1160, and item 103 is
        ' then also set to 1160, so they match again on the next call. If the items were
        ' relabelled first, no Case would match and the button would fall to Case Else.
        Select Case ToolStripDropDownButton100.Text
            ' The Case-to-entry mapping here must stay identical to the item relabelling for the
            ' group (101 to 1110, 103 to 1160, 104 to 1130 and so on, not in numeric order).
            ' Otherwise the button and its chosen item would show different text. If two items
            ' already share a caption, the first matching Case wins.
            Case ToolStripMenuItem101.Text
                ToolStripDropDownButton100.Text = texte_objets(1110)
            Case ToolStripMenuItem102.Text
                ToolStripDropDownButton100.Text = texte_objets(1120)
            Case ToolStripMenuItem103.Text
                ToolStripDropDownButton100.Text = texte_objets(1160)
            Case ToolStripMenuItem104.Text
                ToolStripDropDownButton100.Text = texte_objets(1130)
            Case ToolStripMenuItem105.Text
                ToolStripDropDownButton100.Text = texte_objets(1170)
            Case ToolStripMenuItem106.Text
                ToolStripDropDownButton100.Text = texte_objets(1140)
            Case ToolStripMenuItem107.Text
                ToolStripDropDownButton100.Text = texte_objets(1150)
            Case ToolStripMenuItem108.Text
                ToolStripDropDownButton100.Text = texte_objets(1175)
            ' A caption that matches no item resets the button to entry 1100, the same heading
            ' shown by LabelAccueilTypeEngrenage. Items 110 and 111 are not listed as Cases, so a
            ' button showing their caption is reset as well.
            Case Else
                ToolStripDropDownButton100.Text = texte_objets(1100)
        End Select
        ' Group 200 repeats group 100's mapping against its own items 201 to 208. Each group
        ' compares only with its own items, so the groups stay independent.
        Select Case ToolStripDropDownButton200.Text
            Case ToolStripMenuItem201.Text
                ToolStripDropDownButton200.Text = texte_objets(1110)
            Case ToolStripMenuItem202.Text
                ToolStripDropDownButton200.Text = texte_objets(1120)
            Case ToolStripMenuItem203.Text
                ToolStripDropDownButton200.Text = texte_objets(1160)
            Case ToolStripMenuItem204.Text
                ToolStripDropDownButton200.Text = texte_objets(1130)
            Case ToolStripMenuItem205.Text
                ToolStripDropDownButton200.Text = texte_objets(1170)
            Case ToolStripMenuItem206.Text
                ToolStripDropDownButton200.Text = texte_objets(1140)
            Case ToolStripMenuItem207.Text
                ToolStripDropDownButton200.Text = texte_objets(1150)
            Case ToolStripMenuItem208.Text
                ToolStripDropDownButton200.Text = texte_objets(1175)
            Case Else
                ToolStripDropDownButton200.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton300.Text
            Case ToolStripMenuItem301.Text
                ToolStripDropDownButton300.Text = texte_objets(1110)
            Case ToolStripMenuItem302.Text
                ToolStripDropDownButton300.Text = texte_objets(1120)
            Case ToolStripMenuItem303.Text
                ToolStripDropDownButton300.Text = texte_objets(1160)
            Case ToolStripMenuItem304.Text
                ToolStripDropDownButton300.Text = texte_objets(1130)
            Case ToolStripMenuItem305.Text
                ToolStripDropDownButton300.Text = texte_objets(1170)
            Case ToolStripMenuItem306.Text
                ToolStripDropDownButton300.Text = texte_objets(1140)
            Case ToolStripMenuItem307.Text
                ToolStripDropDownButton300.Text = texte_objets(1150)
            Case ToolStripMenuItem308.Text
                ToolStripDropDownButton300.Text = texte_objets(1175)
            Case Else
                ToolStripDropDownButton300.Text = texte_objets(1100)
        End Select

        ' Groups 400, 500 and 600 have only seven matched items, with no Case leading to entry
        ' 1175. A caption taken from 1175 in these groups therefore ends up at entry 1100.
        Select Case ToolStripDropDownButton400.Text
            Case ToolStripMenuItem401.Text
                ToolStripDropDownButton400.Text = texte_objets(1110)
            Case ToolStripMenuItem402.Text
                ToolStripDropDownButton400.Text = texte_objets(1120)
            Case ToolStripMenuItem403.Text
                ToolStripDropDownButton400.Text = texte_objets(1160)
            Case ToolStripMenuItem404.Text
                ToolStripDropDownButton400.Text = texte_objets(1130)
            Case ToolStripMenuItem405.Text
                ToolStripDropDownButton400.Text = texte_objets(1170)
            Case ToolStripMenuItem406.Text
                ToolStripDropDownButton400.Text = texte_objets(1140)
            Case ToolStripMenuItem407.Text
                ToolStripDropDownButton400.Text = texte_objets(1150)
            Case Else
                ToolStripDropDownButton400.Text = texte_objets(1100)
        End Select
        Select Case ToolStripDropDownButton500.Text
            Case ToolStripMenuItem501.Text
                ToolStripDropDownButton500.Text = texte_objets(1110)
            Case ToolStripMenuItem502.Text
                ToolStripDropDownButton500.Text = texte_objets(1120)
            Case ToolStripMenuItem503.Text
                ToolStripDropDownButton500.Text = texte_objets(1160)
            Case ToolStripMenuItem504.Text
                ToolStripDropDownButton500.Text = texte_objets(1130)
            Case ToolStripMenuItem505.Text
                ToolStripDropDownButton500.Text = texte_objets(1170)
            Case ToolStripMenuItem506.Text
                ToolStripDropDownButton500.Text = texte_objets(1140)
            Case ToolStripMenuItem507.Text
                ToolStripDropDownButton500.Text = texte_objets(1150)
            Case Else
                ToolStripDropDownButton500.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton600.Text
            Case ToolStripMenuItem601.Text
                ToolStripDropDownButton600.Text = texte_objets(1110)
            Case ToolStripMenuItem602.Text
                ToolStripDropDownButton600.Text = texte_objets(1120)
            Case ToolStripMenuItem603.Text
                ToolStripDropDownButton600.Text = texte_objets(1160)
            Case ToolStripMenuItem604.Text
                ToolStripDropDownButton600.Text = texte_objets(1130)
            Case ToolStripMenuItem605.Text
                ToolStripDropDownButton600.Text = texte_objets(1170)
            Case ToolStripMenuItem606.Text
                ToolStripDropDownButton600.Text = texte_objets(1140)
            Case ToolStripMenuItem607.Text
                ToolStripDropDownButton600.Text = texte_objets(1150)
            Case Else
                ToolStripDropDownButton600.Text = texte_objets(1100)
        End Select

        ' The items are relabelled only after all six Select Case blocks have run, because those
        ' blocks need the old item captions to recognise the current choice.
        ToolStripMenuItem101.Text = texte_objets(1110)
        ToolStripMenuItem102.Text = texte_objets(1120)
        ToolStripMenuItem103.Text = texte_objets(1160)
        ToolStripMenuItem104.Text = texte_objets(1130)
        ToolStripMenuItem105.Text = texte_objets(1170)
        ToolStripMenuItem106.Text = texte_objets(1140)
        ToolStripMenuItem107.Text = texte_objets(1150)
        ToolStripMenuItem108.Text = texte_objets(1175)
        ' Items 110 and 111, and their counterparts in every group, get 1097 and 1098. They are
        ' never matched against the drop-down button's caption above.
        ToolStripMenuItem110.Text = texte_objets(1097)
        ToolStripMenuItem111.Text = texte_objets(1098)

        ' Each group's button caption is set just before its items. This uses the same entry 1108
        ' prefix as Button100, with the group's own suffix entry.
        Button200.Text = texte_objets(1108) + texte_objets(1102)

        ToolStripMenuItem201.Text = texte_objets(1110)
        ToolStripMenuItem202.Text = texte_objets(1120)
        ToolStripMenuItem203.Text = texte_objets(1160)
        ToolStripMenuItem204.Text = texte_objets(1130)
        ToolStripMenuItem205.Text = texte_objets(1170)
        ToolStripMenuItem206.Text = texte_objets(1140)
        ToolStripMenuItem207.Text = texte_objets(1150)
        ToolStripMenuItem208.Text = texte_objets(1175)
        ToolStripMenuItem210.Text = texte_objets(1097)
        ToolStripMenuItem211.Text = texte_objets(1098)

        Button300.Text = texte_objets(1108) + texte_objets(1103)

        ToolStripMenuItem301.Text = texte_objets(1110)
        ToolStripMenuItem302.Text = texte_objets(1120)
        ToolStripMenuItem303.Text = texte_objets(1160)
        ToolStripMenuItem304.Text = texte_objets(1130)
        ToolStripMenuItem305.Text = texte_objets(1170)
        ToolStripMenuItem306.Text = texte_objets(1140)
        ToolStripMenuItem307.Text = texte_objets(1150)
        ToolStripMenuItem308.Text = texte_objets(1175)
        ToolStripMenuItem310.Text = texte_objets(1097)
        ToolStripMenuItem311.Text = texte_objets(1098)

        Button400.Text = texte_objets(1108) + texte_objets(1104)

        ' Group 400 relabels items 401 to 407 only, matching the seven Cases its Select Case block
        ' tests.
        ToolStripMenuItem401.Text = texte_objets(1110)
        ToolStripMenuItem402.Text = texte_objets(1120)
        ToolStripMenuItem403.Text = texte_objets(1160)
        ToolStripMenuItem404.Text = texte_objets(1130)
        ToolStripMenuItem405.Text = texte_objets(1170)
        ToolStripMenuItem406.Text = texte_objets(1140)
        ToolStripMenuItem407.Text = texte_objets(1150)
        ToolStripMenuItem410.Text = texte_objets(1097)
        ToolStripMenuItem411.Text = texte_objets(1098)

        Button500.Text = texte_objets(1108) + texte_objets(1105)

        ToolStripMenuItem501.Text = texte_objets(1110)
        ToolStripMenuItem502.Text = texte_objets(1120)
        ToolStripMenuItem503.Text = texte_objets(1160)
        ToolStripMenuItem504.Text = texte_objets(1130)
        ToolStripMenuItem505.Text = texte_objets(1170)
        ToolStripMenuItem506.Text = texte_objets(1140)
        ToolStripMenuItem507.Text = texte_objets(1150)
        ToolStripMenuItem510.Text = texte_objets(1097)
        ToolStripMenuItem511.Text = texte_objets(1098)

        Button600.Text = texte_objets(1108) + texte_objets(1106)

        ToolStripMenuItem601.Text = texte_objets(1110)
        ToolStripMenuItem602.Text = texte_objets(1120)
        ToolStripMenuItem603.Text = texte_objets(1160)
        ToolStripMenuItem604.Text = texte_objets(1130)
        ToolStripMenuItem605.Text = texte_objets(1170)
        ToolStripMenuItem606.Text = texte_objets(1140)
        ToolStripMenuItem607.Text = texte_objets(1150)
        ToolStripMenuItem610.Text = texte_objets(1097)
        ToolStripMenuItem611.Text = texte_objets(1098)

        ' Each trio of items ending in 1, 2 and 3 across groups 1x, 2x and 3x shares one entry
        ' (1228, 1222, 1227, then 1229 and 1225 below). Editing one entry changes all three groups
        ' at once.
        ToolStripMenuItem11.Text = texte_objets(1228)
        ToolStripMenuItem21.Text = texte_objets(1228)
        ToolStripMenuItem31.Text = texte_objets(1228)

        ToolStripMenuItem12.Text = texte_objets(1222)
        ToolStripMenuItem22.Text = texte_objets(1222)
        ToolStripMenuItem32.Text = texte_objets(1222)

        ToolStripMenuItem13.Text = texte_objets(1227)
        ToolStripMenuItem23.Text = texte_objets(1227)
        ToolStripMenuItem33.Text = texte_objets(1227)

        'Outils: Menus Simulations
        ToolStripMenuItem14.Text = texte_objets(1229)
        ToolStripMenuItem24.Text = texte_objets(1229)
        ToolStripMenuItem34.Text = texte_objets(1229)


        ToolStripMenuItem16.Text = texte_objets(1225)
        ToolStripMenuItem26.Text = texte_objets(1225)
        ToolStripMenuItem36.Text = texte_objets(1225)
        ' Button4 is the last control relabelled, from entry 2050.
        Button4.Text = texte_objets(2050)
    End Sub

End Class
