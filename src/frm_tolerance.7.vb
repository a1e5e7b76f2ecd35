' Redraws a chart of one gear quantity against temperature or humidity in Picture2 whenever the
' abscissa choice, the quantity radio buttons, the scale boxes or the display check boxes change.
' The abscissa text picks three indices into nine-slot arrays. For each index, the selected
' quantity's arithmetic max/min, statistical max/min and mean values are copied into shared i*_A,
' i*_S and i*_M fields. The axes are then scaled from those values and from temp_min/temp_max, and
' each series is drawn as a two-segment polyline through three points. Selection must finish
' before scaling, and the vertical origin scry1 is shifted only after the abscissa grid is drawn,
' so the order of the drawing steps matters.
Option Strict Off
Option Explicit On

Imports SelleLia.mod_variables
Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both CheckedChanged and TextChanged, so switching radio buttons raises
    ''' CheckedChanged on the one being cleared and on the one being set, and the chart is redrawn
    ''' for each event; only the final drawing stays visible.
    ''' </summary>
    Private Sub Affichage_graphique(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo_abcisse.SelectedIndexChanged, ChkBox_max.CheckedChanged, ChkBox_min.CheckedChanged, RbtGraph_Battement.CheckedChanged, RbtGraph_Gs1.CheckedChanged, RbtGraph_Gs2.CheckedChanged, RbtGraph_Jfd1.CheckedChanged, RbtGraph_Jfd2.CheckedChanged, RbtGraph_Jrap1.CheckedChanged, RbtGraph_Jrap2.CheckedChanged, RbtGraph_SigmaF1.CheckedChanged, RbtGraph_SigmaF2.CheckedChanged, CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, RbtGraph_Interference.CheckedChanged, RbtGraph_Conduite.CheckedChanged, RbtGraph_Conduite.TextChanged, RbtGraph_Battement.TextChanged, RbtGraph_Gs1.TextChanged, RbtGraph_Gs2.TextChanged, RbtGraph_Jfd1.TextChanged, RbtGraph_Jfd2.TextChanged, RbtGraph_Jrap1.TextChanged, RbtGraph_Jrap2.TextChanged, RbtGraph_SigmaF1.TextChanged, RbtGraph_SigmaF2.TextChanged, RbtGraph_Interference.TextChanged
        ' Any failing statement, such as an array index outside its bounds, is skipped and
        ' execution goes on with the next one, so a partial chart can be drawn instead of an error
        ' being raised.
        On Error Resume Next

        ' Only these three scale values are local; index1..3, the i* values, scrx1, scry1, scaX,
        ' scaY, i and X_/Y_ are fields shared with the rest of the program and keep their values
        ' between calls.
        Dim scry_min, scry_max, scrx2 As Single
        texte_org2 = Cbo_abcisse.Text
        ' Cleared on every call so the "no curves" message appears only when the Interference
        ' option is selected during this redraw.
        texte1 = ""

        ' The nine slots form a 3x3 grid: slots 1-3 belong to T min, 4-6 to T 20 and 7-9 to T max,
        ' and within each group the order is RH0, RH50, RH100. A temperature abscissa therefore
        ' steps by 3 (RH0 -> 1,4,7), and a humidity abscissa takes three consecutive slots (T min
        ' -> 1,2,3). Text matching no case leaves the indices from the previous call.
        Select Case Cbo_abcisse.Text

            Case "température (RH0)" : index1 = 1 : index2 = 4 : index3 = 7
            Case "température (RH50)" : index1 = 2 : index2 = 5 : index3 = 8
            Case "température (RH100)" : index1 = 3 : index2 = 6 : index3 = 9
            Case "humidité (T min)" : index1 = 1 : index2 = 2 : index3 = 3
            Case "humidité (T 20)" : index1 = 4 : index2 = 5 : index3 = 6
            Case "humidité (T max)" : index1 = 7 : index2 = 8 : index3 = 9
            ' Plain "température" uses the same slots as RH50.
            Case "température" : index1 = 2 : index2 = 5 : index3 = 8

        End Select

        ' The gear type chooses the source array family: epsG for the listed types, epsA for
        ' "roue-vis". Any other type value leaves the i* values as the last call set them.
        If RbtGraph_Conduite.Checked = True Then
            texte_ordonnee = RbtGraph_Conduite.Text
            Select Case type_engrenage

                Case "exter", "inter", "cremaillere", "gauche", "conique", "epicycloidal"

                    ' Every quantity block fills the same fifteen fields in the same layout: _A
                    ' arithmetic max/min, _S statistical max/min and _M mean, each taken at
                    ' index1, index2 and index3 in that order. Points 1/2/3 are later placed at
                    ' temp_min, 20 and temp_max.
                    i1_A = epsG_arith_max(index1) : i2_A = epsG_arith_max(index2) : i3_A = epsG_arith_max(index3)
                    i1_S = epsG_stat_max(index1) : i2_S = epsG_stat_max(index2) : i3_S = epsG_stat_max(index3)
                    i4_M = epsG_moy(index1) : i5_M = epsG_moy(index2) : i6_M = epsG_moy(index3)
                    i7_S = epsG_stat_min(index1) : i8_S = epsG_stat_min(index2) : i9_S = epsG_stat_min(index3)
                    i7_A = epsG_arith_min(index1) : i8_A = epsG_arith_min(index2) : i9_A = epsG_arith_min(index3)

                Case "roue-vis"

                    i1_A = epsA_arith_max(index1) : i2_A = epsA_arith_max(index2) : i3_A = epsA_arith_max(index3)
                    i1_S = epsA_stat_max(index1) : i2_S = epsA_stat_max(index2) : i3_S = epsA_stat_max(index3)
                    i4_M = epsA_moy(index1) : i5_M = epsA_moy(index2) : i6_M = epsA_moy(index3)
                    i7_S = epsA_stat_min(index1) : i8_S = epsA_stat_min(index2) : i9_S = epsA_stat_min(index3)
                    i7_A = epsA_arith_min(index1) : i8_A = epsA_arith_min(index2) : i9_A = epsA_arith_min(index3)

            End Select
        End If

        ' The radio buttons are tested one after another, not with ElseIf. With one button
        ' checked, only its block runs. With none checked, the values from the previous draw stay
        ' in place.
        If RbtGraph_Battement.Checked = True Then
            texte_ordonnee = RbtGraph_Battement.Text
            i1_A = jb_arith_max(index1) : i2_A = jb_arith_max(index2) : i3_A = jb_arith_max(index3)
            i1_S = jb_stat_max(index1) : i2_S = jb_stat_max(index2) : i3_S = jb_stat_max(index3)
            i4_M = jb_moy(index1) : i5_M = jb_moy(index2) : i6_M = jb_moy(index3)
            i7_S = jb_stat_min(index1) : i8_S = jb_stat_min(index2) : i9_S = jb_stat_min(index3)
            i7_A = jb_arith_min(index1) : i8_A = jb_arith_min(index2) : i9_A = jb_arith_min(index3)
        End If
        If RbtGraph_Jfd1.Checked = True Then
            texte_ordonnee = RbtGraph_Jfd1.Text
            i1_A = jfd1_arith_max(index1) : i2_A = jfd1_arith_max(index2) : i3_A = jfd1_arith_max(index3)
            i1_S = jfd1_stat_max(index1) : i2_S = jfd1_stat_max(index2) : i3_S = jfd1_stat_max(index3)
            i4_M = jfd1_moy(index1) : i5_M = jfd1_moy(index2) : i6_M = jfd1_moy(index3)
            i7_S = jfd1_stat_min(index1) : i8_S = jfd1_stat_min(index2) : i9_S = jfd1_stat_min(index3)
            i7_A = jfd1_arith_min(index1) : i8_A = jfd1_arith_min(index2) : i9_A = jfd1_arith_min(index3)
        End If

        If RbtGraph_Jfd2.Checked = True Then
            texte_ordonnee = RbtGraph_Jfd2.Text
            i1_A = jfd2_arith_max(index1) : i2_A = jfd2_arith_max(index2) : i3_A = jfd2_arith_max(index3)
            i1_S = jfd2_stat_max(index1) : i2_S = jfd2_stat_max(index2) : i3_S = jfd2_stat_max(index3)
            i4_M = jfd2_moy(index1) : i5_M = jfd2_moy(index2) : i6_M = jfd2_moy(index3)
            i7_S = jfd2_stat_min(index1) : i8_S = jfd2_stat_min(index2) : i9_S = jfd2_stat_min(index3)
            i7_A = jfd2_arith_min(index1) : i8_A = jfd2_arith_min(index2) : i9_A = jfd2_arith_min(index3)
        End If

        If RbtGraph_Jrap1.Checked = True Then
            texte_ordonnee = RbtGraph_Jrap1.Text
            i1_A = jrap1_arith_max(index1) : i2_A = jrap1_arith_max(index2) : i3_A = jrap1_arith_max(index3)
            i1_S = jrap1_stat_max(index1) : i2_S = jrap1_stat_max(index2) : i3_S = jrap1_stat_max(index3)
            i4_M = jrap1_moy(index1) : i5_M = jrap1_moy(index2) : i6_M = jrap1_moy(index3)
            i7_S = jrap1_stat_min(index1) : i8_S = jrap1_stat_min(index2) : i9_S = jrap1_stat_min(index3)
            i7_A = jrap1_arith_min(index1) : i8_A = jrap1_arith_min(index2) : i9_A = jrap1_arith_min(index3)
        End If

        If RbtGraph_Jrap2.Checked = True Then
            texte_ordonnee = RbtGraph_Jrap2.Text
            i1_A = jrap2_arith_max(index1) : i2_A = jrap2_arith_max(index2) : i3_A = jrap2_arith_max(index3)
            i1_S = jrap2_stat_max(index1) : i2_S = jrap2_stat_max(index2) : i3_S = jrap2_stat_max(index3)
            i4_M = jrap2_moy(index1) : i5_M = jrap2_moy(index2) : i6_M = jrap2_moy(index3)
            i7_S = jrap2_stat_min(index1) : i8_S = jrap2_stat_min(index2) : i9_S = jrap2_stat_min(index3)
            i7_A = jrap2_arith_min(index1) : i8_A = jrap2_arith_min(index2) : i9_A = jrap2_arith_min(index3)
        End If

        If RbtGraph_Gs1.Checked = True Then
            texte_ordonnee = RbtGraph_Gs1.Text
            i1_A = gs1_arith_max(index1) : i2_A = gs1_arith_max(index2) : i3_A = gs1_arith_max(index3)
            i1_S = gs1_stat_max(index1) : i2_S = gs1_stat_max(index2) : i3_S = gs1_stat_max(index3)
            i4_M = gs1_moy(index1) : i5_M = gs1_moy(index2) : i6_M = gs1_moy(index3)
            i7_S = gs1_stat_min(index1) : i8_S = gs1_stat_min(index2) : i9_S = gs1_stat_min(index3)
            i7_A = gs1_arith_min(index1) : i8_A = gs1_arith_min(index2) : i9_A = gs1_arith_min(index3)
        End If
        If RbtGraph_Gs2.Checked = True Then
            texte_ordonnee = RbtGraph_Gs2.Text
            i1_A = gs2_arith_max(index1) : i2_A = gs2_arith_max(index2) : i3_A = gs2_arith_max(index3)
            i1_S = gs2_stat_max(index1) : i2_S = gs2_stat_max(index2) : i3_S = gs2_stat_max(index3)
            i4_M = gs2_moy(index1) : i5_M = gs2_moy(index2) : i6_M = gs2_moy(index3)
            i7_S = gs2_stat_min(index1) : i8_S = gs2_stat_min(index2) : i9_S = gs2_stat_min(index3)
            i7_A = gs2_arith_min(index1) : i8_A = gs2_arith_min(index2) : i9_A = gs2_arith_min(index3)
        End If

        If RbtGraph_SigmaF1.Checked = True Then
            texte_ordonnee = RbtGraph_SigmaF1.Text
            i1_A = sigmaF1_arith_max(index1) : i2_A = sigmaF1_arith_max(index2) : i3_A = sigmaF1_arith_max(index3)
            i1_S = sigmaF1_stat_max(index1) : i2_S = sigmaF1_stat_max(index2) : i3_S = sigmaF1_stat_max(index3)
            i4_M = sigmaF1_moy(index1) : i5_M = sigmaF1_moy(index2) : i6_M = sigmaF1_moy(index3)
            i7_S = sigmaF1_stat_min(index1) : i8_S = sigmaF1_stat_min(index2) : i9_S = sigmaF1_stat_min(index3)
            i7_A = sigmaF1_arith_min(index1) : i8_A = sigmaF1_arith_min(index2) : i9_A = sigmaF1_arith_min(index3)
        End If
        If RbtGraph_SigmaF2.Checked = True Then
            texte_ordonnee = RbtGraph_SigmaF2.Text
            i1_A = sigmaF2_arith_max(index1) : i2_A = sigmaF2_arith_max(index2) : i3_A = sigmaF2_arith_max(index3)
            i1_S = sigmaF2_stat_max(index1) : i2_S = sigmaF2_stat_max(index2) : i3_S = sigmaF2_stat_max(index3)
            i4_M = sigmaF2_moy(index1) : i5_M = sigmaF2_moy(index2) : i6_M = sigmaF2_moy(index3)
            i7_S = sigmaF2_stat_min(index1) : i8_S = sigmaF2_stat_min(index2) : i9_S = sigmaF2_stat_min(index3)
            i7_A = sigmaF2_arith_min(index1) : i8_A = sigmaF2_arith_min(index2) : i9_A = sigmaF2_arith_min(index3)
        End If

        ' The Interference option loads no data and only sets texte1; the final check wipes the
        ' chart and replaces it with this message.
        If RbtGraph_Interference.Checked = True Then
            texte_ordonnee = RbtGraph_Interference.Text
            texte1 = "pas de courbes disponibles"
        End If

        ' Runs after the generic blocks, so for an epicycloidal gear with RadioButton4_2 checked,
        ' the _epic arrays replace whatever the general arrays had loaded for the same quantity.
        If type_engrenage = "epicycloidal" Then
            If RadioButton4_2.Checked = True Then
                If RbtGraph_Conduite.Checked = True Then
                    texte_ordonnee = RbtGraph_Conduite.Text
                    i1_A = epsG_epic_arith_max(index1) : i2_A = epsG_epic_arith_max(index2) : i3_A = epsG_epic_arith_max(index3)
                    i1_S = epsG_epic_stat_max(index1) : i2_S = epsG_epic_stat_max(index2) : i3_S = epsG_epic_stat_max(index3)
                    i4_M = epsG_epic_moy(index1) : i5_M = epsG_epic_moy(index2) : i6_M = epsG_epic_moy(index3)
                    i7_S = epsG_epic_stat_min(index1) : i8_S = epsG_epic_stat_min(index2) : i9_S = epsG_epic_stat_min(index3)
                    i7_A = epsG_epic_arith_min(index1) : i8_A = epsG_epic_arith_min(index2) : i9_A = epsG_epic_arith_min(index3)
                End If

                If RbtGraph_Battement.Checked = True Then
                    texte_ordonnee = RbtGraph_Battement.Text
                    i1_A = jb_epic_arith_max(index1) : i2_A = jb_epic_arith_max(index2) : i3_A = jb_epic_arith_max(index3)
                    i1_S = jb_epic_stat_max(index1) : i2_S = jb_epic_stat_max(index2) : i3_S = jb_epic_stat_max(index3)
                    i4_M = jb_epic_moy(index1) : i5_M = jb_epic_moy(index2) : i6_M = jb_epic_moy(index3)
                    i7_S = jb_epic_stat_min(index1) : i8_S = jb_epic_stat_min(index2) : i9_S = jb_epic_stat_min(index3)
                    i7_A = jb_epic_arith_min(index1) : i8_A = jb_epic_arith_min(index2) : i9_A = jb_epic_arith_min(index3)
                End If
                If RbtGraph_Jfd1.Checked = True Then
                    texte_ordonnee = RbtGraph_Jfd1.Text
                    i1_A = jfd1_epic_arith_max(index1) : i2_A = jfd1_epic_arith_max(index2) : i3_A = jfd1_epic_arith_max(index3)
                    i1_S = jfd1_epic_stat_max(index1) : i2_S = jfd1_epic_stat_max(index2) : i3_S = jfd1_epic_stat_max(index3)
                    i4_M = jfd1_epic_moy(index1) : i5_M = jfd1_epic_moy(index2) : i6_M = jfd1_epic_moy(index3)
                    i7_S = jfd1_epic_stat_min(index1) : i8_S = jfd1_epic_stat_min(index2) : i9_S = jfd1_epic_stat_min(index3)
                    i7_A = jfd1_epic_arith_min(index1) : i8_A = jfd1_epic_arith_min(index2) : i9_A = jfd1_epic_arith_min(index3)
                End If

                If RbtGraph_Jfd2.Checked = True Then
                    texte_ordonnee = RbtGraph_Jfd2.Text
                    i1_A = jfd2_epic_arith_max(index1) : i2_A = jfd2_epic_arith_max(index2) : i3_A = jfd2_epic_arith_max(index3)
                    i1_S = jfd2_epic_stat_max(index1) : i2_S = jfd2_epic_stat_max(index2) : i3_S = jfd2_epic_stat_max(index3)
                    i4_M = jfd2_epic_moy(index1) : i5_M = jfd2_epic_moy(index2) : i6_M = jfd2_epic_moy(index3)
                    i7_S = jfd2_epic_stat_min(index1) : i8_S = jfd2_epic_stat_min(index2) : i9_S = jfd2_epic_stat_min(index3)
                    i7_A = jfd2_epic_arith_min(index1) : i8_A = jfd2_epic_arith_min(index2) : i9_A = jfd2_epic_arith_min(index3)
                End If

                If RbtGraph_Jrap1.Checked = True Then
                    texte_ordonnee = RbtGraph_Jrap1.Text
                    i1_A = jrap1_epic_arith_max(index1) : i2_A = jrap1_epic_arith_max(index2) : i3_A = jrap1_epic_arith_max(index3)
                    i1_S = jrap1_epic_stat_max(index1) : i2_S = jrap1_epic_stat_max(index2) : i3_S = jrap1_epic_stat_max(index3)
                    i4_M = jrap1_epic_moy(index1) : i5_M = jrap1_epic_moy(index2) : i6_M = jrap1_epic_moy(index3)
                    i7_S = jrap1_epic_stat_min(index1) : i8_S = jrap1_epic_stat_min(index2) : i9_S = jrap1_epic_stat_min(index3)
                    i7_A = jrap1_epic_arith_min(index1) : i8_A = jrap1_epic_arith_min(index2) : i9_A = jrap1_epic_arith_min(index3)
                End If

                If RbtGraph_Jrap2.Checked = True Then
                    texte_ordonnee = RbtGraph_Jrap2.Text
                    i1_A = jrap2_epic_arith_max(index1) : i2_A = jrap2_epic_arith_max(index2) : i3_A = jrap2_epic_arith_max(index3)
                    i1_S = jrap2_epic_stat_max(index1) : i2_S = jrap2_epic_stat_max(index2) : i3_S = jrap2_epic_stat_max(index3)
                    i4_M = jrap2_epic_moy(index1) : i5_M = jrap2_epic_moy(index2) : i6_M = jrap2_epic_moy(index3)
                    i7_S = jrap2_epic_stat_min(index1) : i8_S = jrap2_epic_stat_min(index2) : i9_S = jrap2_epic_stat_min(index3)
                    i7_A = jrap2_epic_arith_min(index1) : i8_A = jrap2_epic_arith_min(index2) : i9_A = jrap2_epic_arith_min(index3)
                End If

                If RbtGraph_Gs1.Checked = True Then
                    texte_ordonnee = RbtGraph_Gs1.Text
                    i1_A = gs1_epic_arith_max(index1) : i2_A = gs1_epic_arith_max(index2) : i3_A = gs1_epic_arith_max(index3)
                    i1_S = gs1_epic_stat_max(index1) : i2_S = gs1_epic_stat_max(index2) : i3_S = gs1_epic_stat_max(index3)
                    i4_M = gs1_epic_moy(index1) : i5_M = gs1_epic_moy(index2) : i6_M = gs1_epic_moy(index3)
                    i7_S = gs1_epic_stat_min(index1) : i8_S = gs1_epic_stat_min(index2) : i9_S = gs1_epic_stat_min(index3)
                    i7_A = gs1_epic_arith_min(index1) : i8_A = gs1_epic_arith_min(index2) : i9_A = gs1_epic_arith_min(index3)
                End If
                If RbtGraph_Gs2.Checked = True Then
                    texte_ordonnee = RbtGraph_Gs2.Text
                    i1_A = gs2_epic_arith_max(index1) : i2_A = gs2_epic_arith_max(index2) : i3_A = gs2_epic_arith_max(index3)
                    i1_S = gs2_epic_stat_max(index1) : i2_S = gs2_epic_stat_max(index2) : i3_S = gs2_epic_stat_max(index3)
                    i4_M = gs2_epic_moy(index1) : i5_M = gs2_epic_moy(index2) : i6_M = gs2_epic_moy(index3)
                    i7_S = gs2_epic_stat_min(index1) : i8_S = gs2_epic_stat_min(index2) : i9_S = gs2_epic_stat_min(index3)
                    i7_A = gs2_epic_arith_min(index1) : i8_A = gs2_epic_arith_min(index2) : i9_A = gs2_epic_arith_min(index3)
                End If

                ' This branch reads the sigmaF2_epic arrays, and the SigmaF2 branch below reads
                ' sigmaF3_epic.
                If RbtGraph_SigmaF1.Checked = True Then
                    texte_ordonnee = RbtGraph_SigmaF1.Text
                    i1_A = sigmaF2_epic_arith_max(index1) : i2_A = sigmaF2_epic_arith_max(index2) : i3_A = sigmaF2_epic_arith_max(index3)
                    i1_S = sigmaF2_epic_stat_max(index1) : i2_S = sigmaF2_epic_stat_max(index2) : i3_S = sigmaF2_epic_stat_max(index3)
                    i4_M = sigmaF2_epic_moy(index1) : i5_M = sigmaF2_epic_moy(index2) : i6_M = sigmaF2_epic_moy(index3)
                    i7_S = sigmaF2_epic_stat_min(index1) : i8_S = sigmaF2_epic_stat_min(index2) : i9_S = sigmaF2_epic_stat_min(index3)
                    i7_A = sigmaF2_epic_arith_min(index1) : i8_A = sigmaF2_epic_arith_min(index2) : i9_A = sigmaF2_epic_arith_min(index3)
                End If
                If RbtGraph_SigmaF2.Checked = True Then
                    texte_ordonnee = RbtGraph_SigmaF2.Text
                    i1_A = sigmaF3_epic_arith_max(index1) : i2_A = sigmaF3_epic_arith_max(index2) : i3_A = sigmaF3_epic_arith_max(index3)
                    i1_S = sigmaF3_epic_stat_max(index1) : i2_S = sigmaF3_epic_stat_max(index2) : i3_S = sigmaF3_epic_stat_max(index3)
                    i4_M = sigmaF3_epic_moy(index1) : i5_M = sigmaF3_epic_moy(index2) : i6_M = sigmaF3_epic_moy(index3)
                    i7_S = sigmaF3_epic_stat_min(index1) : i8_S = sigmaF3_epic_stat_min(index2) : i9_S = sigmaF3_epic_stat_min(index3)
                    i7_A = sigmaF3_epic_arith_min(index1) : i8_A = sigmaF3_epic_arith_min(index2) : i9_A = sigmaF3_epic_arith_min(index3)
                End If
                If RbtGraph_Interference.Checked = True Then
                    texte_ordonnee = RbtGraph_Interference.Text
                    texte1 = "pas de courbes disponibles"
                End If

            End If
        End If

        ' CreateGraphics draws straight onto the control surface, so the picture is not kept;
        ' anything that repaints Picture2 erases it until this handler runs again.
        Dim traceur As Graphics = Picture2.CreateGraphics
        Dim police As New Font("Arial", 6)
        Dim grosse_police As New Font("Arial", 10)

        ' With a 600x400 box, the origin sits at x = 300, y = 340: the abscissa is centred and the
        ' bottom 15% of the box holds tick labels and the title.
        scrx1 = Picture2.Width / 2 ' origine axe des abscisse sur la feuille
        scry1 = Picture2.Height * 0.85 ' origine axe des ordonnées sur la feuille

        ' Mise à l'echelle ----------------------------
        If ChkBox_min.CheckState = CheckState.Unchecked Then TxtBox_min.Enabled = True : scry_min = Val(TxtBox_min.Text) Else TxtBox_min.Enabled = False : scry_min = 0 ' échelle manuelle, sinon Min à 0

        If ChkBox_max.CheckState = CheckState.Unchecked Then
            TxtBox_max.Enabled = True
            scry_max = Val(TxtBox_max.Text) ' échelle manuelle
        Else

            ' The automatic maximum starts at 0, so it never goes below 0.1 even when all values
            ' are negative. Only the arithmetic and mean values are compared here; the statistical
            ' i*_S values do not raise it.
            TxtBox_max.Enabled = False
            scry_max = 0
            If scry_max < i1_A Then scry_max = i1_A
            If scry_max < i2_A Then scry_max = i2_A
            If scry_max < i3_A Then scry_max = i3_A
            If scry_max < i4_M Then scry_max = i4_M
            If scry_max < i5_M Then scry_max = i5_M
            If scry_max < i6_M Then scry_max = i6_M
            If scry_max < i7_A Then scry_max = i7_A
            If scry_max < i8_A Then scry_max = i8_A
            If scry_max < i9_A Then scry_max = i9_A
            ' The 0.1 margin keeps the highest curve off the top edge. Example: arithmetic maxima
            ' 1.2, 1.5 and 1.8 give scry_max = 1.9.
            scry_max = scry_max + 0.1

        End If

        ' Maps the value range onto 85% of the box height. Example: height 400 and range 0 to 1.9
        ' give 340 / 1.9 ≈ 178.9 px per unit. A zero range falls back to 1 so the division is
        ' never by zero.
        If (scry_max - scry_min) <> 0 Then
            scaY = (Picture2.Height * 0.85) / (scry_max - scry_min) ' facteur d'echelle des ordonnées
        Else
            scaY = 1
        End If
        traceur.Clear(Color.White)

        ' Mise à l'echelle ----------------------------
        If Cbo_abcisse.Text = "température (RH0)" Or
            Cbo_abcisse.Text = "température (RH50)" Or
            Cbo_abcisse.Text = "température (RH100)" Or
            Cbo_abcisse.Text = "température" Then

            ' Rounds temp_max up to the next whole hundred so the axis is symmetric about the
            ' origin. Example: temp_max 120 gives scrx2 = 200; from 500 upward it becomes temp_max
            ' + 100, for example 550 gives 650.
            If temp_max >= 0 And temp_max < 100 Then scrx2 = 100

            If temp_max >= 100 And temp_max < 200 Then scrx2 = 200

            If temp_max >= 200 And temp_max < 300 Then scrx2 = 300

            If temp_max >= 300 And temp_max < 400 Then scrx2 = 400

            If temp_max >= 400 And temp_max < 500 Then scrx2 = 500

            If temp_max >= 500 Then scrx2 = temp_max + 100

            ' Half the width covers scrx2 degrees. Example: width 600 and scrx2 200 give 1.5 px
            ' per degree, so 20 degrees sits 30 px right of centre.
            scaX = Picture2.Width / 2 / scrx2 ' facteur d'echelle des abscisses ( Picture2 --> en px )

            ' Cadrillage axe des abscisses
            For i = -scrx2 To scrx2 Step scrx2 / 4
                ' The loop steps by a quarter of scrx2, giving nine ticks from -scrx2 to +scrx2
                ' (for example -200, -150, ..., 200). When CheckBox1 is checked, full-height light
                ' grey gridlines are drawn; otherwise only 2 px tick marks on the axis.
                If CheckBox1.CheckState = CheckState.Checked Then
                    ' The end y is negative, so the line runs past the top of the box and is
                    ' clipped there.
                    traceur.DrawLine(Pens.LightGray, scrx1 + (i * scaX), scry1, scrx1 + (i * scaX), -(scry_max * scaY + scry1))
                Else
                    traceur.DrawLine(Pens.Black, scrx1 + (i * scaX), scry1 + 1, scrx1 + (i * scaX), scry1 - 1)
                End If
                ' Tick labels are whole numbers placed 10 px below the axis.
                traceur.DrawString(Format(i, "0"), police, Brushes.Black, scrx1 + (i * scaX), scry1 + 10)
            Next
        End If

        ' Mise à l'echelle ----------------------------
        If Cbo_abcisse.Text = "humidité (T min)" Or
            Cbo_abcisse.Text = "humidité (T 20)" Or
            Cbo_abcisse.Text = "humidité (T max)" Then

            ' Uses 300 units across the width so that ±100 units from centre land one third of the
            ' width either side. Example: width 600 gives scaX = 2, so the gridlines fall at x =
            ' 100, 300 and 500.
            scaX = Picture2.Width / 300 ' facteur d'echelle des abscisses ( Picture2 --> en px )

            ' Cadrillage axe des abscisses
            For i = -1 To 1 Step 1
                ' Only three gridlines (i = -1, 0, 1) are drawn for humidity, and they are always
                ' drawn whatever the state of CheckBox1.
                traceur.DrawLine(Pens.LightGray, scrx1 + (((i * scaX) * 100)), scry1, scrx1 + (((i * scaX) * 100)), -400)
                traceur.DrawString(Format((i + 1) * 50, "0") + "%", grosse_police, Brushes.Black, scrx1 + (((i * scaX) * 100)), scry1 + 10)
            Next
        End If

        ' Axe des abscisses
        traceur.DrawLine(Pens.Black, 0, scry1, 600, scry1)
        ' Axe des ordonnées
        traceur.DrawLine(Pens.Black, scrx1, scry1, scrx1, -500)

        ' Both pens are created here and disposed at the end of the handler, together with the
        ' fonts and the Graphics object.
        Dim pen1 As New System.Drawing.Pen(System.Drawing.Color.Orange) : pen1.DashStyle = Drawing2D.DashStyle.Dash
        Dim pen2 As New System.Drawing.Pen(System.Drawing.Color.Brown) : pen2.DashStyle = Drawing2D.DashStyle.Dash

        ' The title names the quantity from the selected radio button and the abscissa from the
        ' combo text, drawn 20 px above the bottom edge.
        traceur.DrawString(texte_ordonnee + "  vs  " + Cbo_abcisse.Text, grosse_police, Brushes.Black, 10, Picture2.Height - 20)

        If Cbo_abcisse.Text = "température (RH0)" Or
            Cbo_abcisse.Text = "température (RH50)" Or
            Cbo_abcisse.Text = "température (RH100)" Or
            Cbo_abcisse.Text = "température" Then
            ' The dashed orange line marks 20 degrees, where the middle point of every temperature
            ' curve is placed.
            traceur.DrawLine(pen1, scrx1 + (20 * scaX), scry1, scrx1 + (20 * scaX), -500)
        End If
        If RbtGraph_Conduite.Checked = True Then
            ' For the contact-ratio quantity, a dashed brown horizontal line is drawn at ordinate
            ' 1, using scry1 before it is shifted by scry_min below.
            traceur.DrawLine(pen2, 0, scry1 - (1 * scaY), 600, scry1 - (1 * scaY))
        End If

        ' Moves the origin so that scry_min, rather than 0, lands on the drawn abscissa line.
        ' Example: scry_min 0.5 and scaY 200 move scry1 down 100 px, so y = scry1 - v * scaY
        ' equals the axis for v = 0.5.
        scry1 = scry1 + ((scry_min) * scaY)

        ' Small ranges get 0.1 steps. Above 3, the step is a tenth of the rounded maximum; for
        ' example, scry_max 12.3 gives 12 / 10 = 1.2.
        If scry_max <= 3 Then increment = 0.1
        If scry_max > 3 Then increment = Math.Round(scry_max) / 10

        ' Cadrillage axe des ordonnées
        For i = scry_min To scry_max + increment Step increment
            ' The loop runs one increment past scry_max so the top label sits above the highest
            ' curve; each label is drawn 10 px right of the vertical axis.
            If CheckBox1.CheckState = CheckState.Checked Then
                traceur.DrawLine(Pens.LightGray, scrx1 + 500, scry1 - (i * scaY), scrx1 - 500, scry1 - (i * scaY))
            Else
                traceur.DrawLine(Pens.Black, scrx1 + 1, scry1 - (i * scaY), scrx1 - 1, scry1 - (i * scaY))
            End If
            traceur.DrawString(Format(i, "0.0"), police, Brushes.Black, scrx1 + 10, scry1 - (i * scaY))
        Next

        If Cbo_abcisse.Text = "température (RH0)" Or
            Cbo_abcisse.Text = "température (RH50)" Or
            Cbo_abcisse.Text = "température (RH100)" Or
            Cbo_abcisse.Text = "température" Then

            ' The three points sit at temp_min, 20 and temp_max degrees. This matches the T min /
            ' T 20 / T max meaning of the index1, index2 and index3 slots.
            X_1 = scrx1 + (temp_min * scaX) : X_2 = scrx1 + (20 * scaX) : X_3 = scrx1 + (temp_max * scaX)
        End If
        If Cbo_abcisse.Text = "humidité (T min)" Or
            Cbo_abcisse.Text = "humidité (T 20)" Or
            Cbo_abcisse.Text = "humidité (T max)" Then

            ' The humidity points sit at -100, 0 and +100 units, on the 0%, 50% and 100% gridlines
            ' drawn above.
            X_1 = scrx1 + (-1 * scaX * 100) : X_2 = scrx1 + (0 * scaX * 100) : X_3 = scrx1 + (1 * scaX * 100)
        End If

        ' The mean curve is always drawn, in green.
        Y_1 = scry1 - (i4_M * scaY) : Y_2 = scry1 - (i5_M * scaY) : Y_3 = scry1 - (i6_M * scaY)
        traceur.DrawLine(Pens.Green, X_1, Y_1, X_2, Y_2) : traceur.DrawLine(Pens.Green, X_2, Y_2, X_3, Y_3)

        ' CheckBox2 adds the arithmetic maximum (red) and minimum (blue), using the same three X
        ' positions as the mean.
        If CheckBox2.CheckState = CheckState.Checked Then
            Y_1 = scry1 - (i1_A * scaY) : Y_2 = scry1 - (i2_A * scaY) : Y_3 = scry1 - (i3_A * scaY)
            traceur.DrawLine(Pens.Red, X_1, Y_1, X_2, Y_2) : traceur.DrawLine(Pens.Red, X_2, Y_2, X_3, Y_3)

            Y_1 = scry1 - (i7_A * scaY) : Y_2 = scry1 - (i8_A * scaY) : Y_3 = scry1 - (i9_A * scaY)
            traceur.DrawLine(Pens.Blue, X_1, Y_1, X_2, Y_2) : traceur.DrawLine(Pens.Blue, X_2, Y_2, X_3, Y_3)
        End If

        ' CheckBox3 adds the statistical maximum (light salmon) and minimum (cyan).
        If CheckBox3.CheckState = CheckState.Checked Then
            Y_1 = scry1 - (i1_S * scaY) : Y_2 = scry1 - (i2_S * scaY) : Y_3 = scry1 - (i3_S * scaY)
            traceur.DrawLine(Pens.LightSalmon, X_1, Y_1, X_2, Y_2) : traceur.DrawLine(Pens.LightSalmon, X_2, Y_2, X_3, Y_3)

            Y_1 = scry1 - (i7_S * scaY) : Y_2 = scry1 - (i8_S * scaY) : Y_3 = scry1 - (i9_S * scaY)
            traceur.DrawLine(Pens.Cyan, X_1, Y_1, X_2, Y_2) : traceur.DrawLine(Pens.Cyan, X_2, Y_2, X_3, Y_3)
        End If

        ' Clearing here erases the grid and axes already drawn, so Interference shows only the
        ' message, at (100, 150).
        If texte1 = "pas de courbes disponibles" Then
            traceur.Clear(Color.White)
            traceur.DrawString(texte1, grosse_police, Brushes.Black, 100, 150)
        End If

        ' The Graphics object from CreateGraphics and the GDI objects created in this call are
        ' released on every redraw.
        pen1.Dispose() : pen2.Dispose()
        police.Dispose() : grosse_police.Dispose()
        traceur.Dispose()
    End Sub

End Class
