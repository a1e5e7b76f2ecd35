' Fills the result labels of the tolerance form with one of nine sets of values, chosen by which
' of nine radio buttons is checked. The handler turns the checked button into an index from 1 to
' 9. It then reads that element from the *_arith_min, *_arith_max, *_moy, *_stat_min and
' *_stat_max arrays and writes the values as text. type_engrenage decides which arrays are read,
' and for "epicycloidal" so does calcul_tolerance_train_epi. The handler only reads these arrays,
' so they must already hold results when a button changes, and it finishes by calling
' Changement_couleur.
Partial Friend Class frm_tolerance
    Inherits Form

    ''' <summary>
    ''' Runs whenever any of the nine buttons raises CheckedChanged. A WinForms radio button raises
    ''' that event both when it becomes checked and when it becomes unchecked. Each call rewrites
    ''' the result labels from the arrays at a single index and computes nothing itself.
    ''' </summary>
    Sub Affichage_resultats_tolerance(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles Rbt_Tmax_RH0.CheckedChanged, Rbt_Tmin_RH0.CheckedChanged, Rbt_Tmin_RH50.CheckedChanged, Rbt_Tmax_RH50.CheckedChanged, Rbt_Tmin_RH100.CheckedChanged, Rbt_Tmax_RH100.CheckedChanged, Rbt_Tamb_RH0.CheckedChanged, Rbt_Tamb_RH100.CheckedChanged, Rbt_Tamb_RH50.CheckedChanged

        ' Every sender listed in Handles is also one of the nine Case buttons. Its own Checked
        ' therefore always equals sender.checked, so some Case always matches and i ends between 1
        ' and 9. The 0 only remains if the method is called with some other sender.
        Dim i As Integer = 0
        ' sender is typed Object, so .checked is bound at run time. Each Case compares one
        ' button's Checked with the sender's value, and the first equal one wins. When the sender
        ' is checked, the winner is the first checked button in the order of the Cases below, so
        ' that order settles which index is used.
        Select Case sender.checked
            ' Indices run Tmin 1 to 3, Tamb 4 to 6 and Tmax 7 to 9, each group ordered RH0, RH50,
            ' RH100. For example, Rbt_Tamb_RH50 gives 3 + 2 = 5 and Rbt_Tmax_RH100 gives 9.
            Case Rbt_Tmin_RH0.Checked : i = 1
            Case Rbt_Tmin_RH50.Checked : i = 2
            Case Rbt_Tmin_RH100.Checked : i = 3
            Case Rbt_Tamb_RH0.Checked : i = 4
            Case Rbt_Tamb_RH50.Checked : i = 5
            Case Rbt_Tamb_RH100.Checked : i = 6
            Case Rbt_Tmax_RH0.Checked : i = 7
            Case Rbt_Tmax_RH50.Checked : i = 8
            Case Rbt_Tmax_RH100.Checked : i = 9
        End Select

        ' The five values in the first Case share one set of arrays, and "epicycloidal" further
        ' depends on calcul_tolerance_train_epi. Any other value of type_engrenage leaves every
        ' label with its previous text, but Changement_couleur still runs.
        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"

                ' The interference_* values go to Text with no Format pattern, unlike the numeric
                ' rows. They therefore appear as their plain string form.
                aff_inter_arith_min.Text = interference_arith_min(i)
                ' "0.000" rounds to three decimals and pads with zeros, so 2 becomes "2.000" and
                ' 0.5 becomes "0.500". The decimal separator follows the current culture.
                aff_epsA_arith_min.Text = Format(epsA_arith_min(i), "0.000")
                aff_epsG_arith_min.Text = Format(epsG_arith_min(i), "0.000")
                aff_jb_arith_min.Text = Format(jb_arith_min(i), "0.000")
                aff_jrap1_arith_min.Text = Format(jrap1_arith_min(i), "0.000")
                aff_jrap2_arith_min.Text = Format(jrap2_arith_min(i), "0.000")
                aff_jfd1_arith_min.Text = Format(jfd1_arith_min(i), "0.000")
                aff_jfd2_arith_min.Text = Format(jfd2_arith_min(i), "0.000")
                aff_gs1_arith_min.Text = Format(gs1_arith_min(i), "0.000")
                aff_gs2_arith_min.Text = Format(gs2_arith_min(i), "0.000")
                ' In the arith and moy blocks only the two sigmaF rows use two decimals, so 12.3
                ' shows as "12.30".
                aff_sigmaF1_arith_min.Text = Format(sigmaF1_arith_min(i), "0.00")
                aff_sigmaF2_arith_min.Text = Format(sigmaF2_arith_min(i), "0.00")
                ' The a label reads entraxe_min_* and the aw label reads entraxe_w_*, both at the
                ' same index i as the other rows.
                aff_a_arith_min.Text = Format(entraxe_min_arith_min(i), "0.000")
                aff_aw_arith_min.Text = Format(entraxe_w_arith_min(i), "0.000")

                ' This block mirrors the arith_min block row for row, so the columns stay aligned.
                ' Adding a row means adding it to every block in every branch.
                aff_inter_arith_max.Text = interference_arith_max(i)
                aff_epsA_arith_max.Text = Format(epsA_arith_max(i), "0.000")
                aff_epsG_arith_max.Text = Format(epsG_arith_max(i), "0.000")
                aff_jb_arith_max.Text = Format(jb_arith_max(i), "0.000")
                aff_jrap1_arith_max.Text = Format(jrap1_arith_max(i), "0.000")
                aff_jrap2_arith_max.Text = Format(jrap2_arith_max(i), "0.000")
                aff_jfd1_arith_max.Text = Format(jfd1_arith_max(i), "0.000")
                aff_jfd2_arith_max.Text = Format(jfd2_arith_max(i), "0.000")
                aff_gs1_arith_max.Text = Format(gs1_arith_max(i), "0.000")
                aff_gs2_arith_max.Text = Format(gs2_arith_max(i), "0.000")
                aff_sigmaF1_arith_max.Text = Format(sigmaF1_arith_max(i), "0.00")
                aff_sigmaF2_arith_max.Text = Format(sigmaF2_arith_max(i), "0.00")
                aff_a_arith_max.Text = Format(entraxe_min_arith_max(i), "0.000")
                aff_aw_arith_max.Text = Format(entraxe_w_arith_max(i), "0.000")

                ' The moy column uses the same rows and formats as the arith columns.
                aff_inter_moy.Text = interference_moy(i)
                aff_epsA_moy.Text = Format(epsA_moy(i), "0.000")
                aff_epsG_moy.Text = Format(epsG_moy(i), "0.000")
                aff_jb_moy.Text = Format(jb_moy(i), "0.000")
                aff_jrap1_moy.Text = Format(jrap1_moy(i), "0.000")
                aff_jrap2_moy.Text = Format(jrap2_moy(i), "0.000")
                aff_jfd1_moy.Text = Format(jfd1_moy(i), "0.000")
                aff_jfd2_moy.Text = Format(jfd2_moy(i), "0.000")
                aff_gs1_moy.Text = Format(gs1_moy(i), "0.000")
                aff_gs2_moy.Text = Format(gs2_moy(i), "0.000")
                aff_sigmaF1_moy.Text = Format(sigmaF1_moy(i), "0.00")
                aff_sigmaF2_moy.Text = Format(sigmaF2_moy(i), "0.00")
                aff_a_moy.Text = Format(entraxe_min_moy(i), "0.000")
                aff_aw_moy.Text = Format(entraxe_w_moy(i), "0.000")

                ' The stat blocks fill only eight labels: interference, epsA, epsG, jb, jfd1,
                ' jfd2, gs1 and gs2. The jrap, sigmaF, a and aw values have no stat label here.
                ' Every numeric stat value, epsA and epsG included, is shown with two decimals
                ' instead of three.
                aff_inter_stat_min.Text = interference_stat_min(i)
                aff_epsA_stat_min.Text = Format(epsA_stat_min(i), "0.00")
                aff_epsG_stat_min.Text = Format(epsG_stat_min(i), "0.00")
                aff_jb_stat_min.Text = Format(jb_stat_min(i), "0.00")
                aff_jfd1_stat_min.Text = Format(jfd1_stat_min(i), "0.00")
                aff_jfd2_stat_min.Text = Format(jfd2_stat_min(i), "0.00")
                aff_gs1_stat_min.Text = Format(gs1_stat_min(i), "0.00")
                aff_gs2_stat_min.Text = Format(gs2_stat_min(i), "0.00")

                ' This block has the same eight rows and two-decimal format as the stat_min block.
                aff_inter_stat_max.Text = interference_stat_max(i)
                aff_epsA_stat_max.Text = Format(epsA_stat_max(i), "0.00")
                aff_epsG_stat_max.Text = Format(epsG_stat_max(i), "0.00")
                aff_jb_stat_max.Text = Format(jb_stat_max(i), "0.00")
                aff_jfd1_stat_max.Text = Format(jfd1_stat_max(i), "0.00")
                aff_jfd2_stat_max.Text = Format(jfd2_stat_max(i), "0.00")
                aff_gs1_stat_max.Text = Format(gs1_stat_max(i), "0.00")
                aff_gs2_stat_max.Text = Format(gs2_stat_max(i), "0.00")


            ' For this type, the value of calcul_tolerance_train_epi picks the arrays. With a
            ' value other than 1 or 2, neither If runs and the labels keep their previous text.
            Case "epicycloidal"
                If calcul_tolerance_train_epi = 1 Then

                    ' This branch uses the same arrays and formats as the shared branch above, so
                    ' a change made there must be repeated here.
                    aff_inter_arith_min.Text = interference_arith_min(i)
                    aff_epsA_arith_min.Text = Format(epsA_arith_min(i), "0.000")
                    aff_epsG_arith_min.Text = Format(epsG_arith_min(i), "0.000")
                    aff_jb_arith_min.Text = Format(jb_arith_min(i), "0.000")
                    aff_jrap1_arith_min.Text = Format(jrap1_arith_min(i), "0.000")
                    aff_jrap2_arith_min.Text = Format(jrap2_arith_min(i), "0.000")
                    aff_jfd1_arith_min.Text = Format(jfd1_arith_min(i), "0.000")
                    aff_jfd2_arith_min.Text = Format(jfd2_arith_min(i), "0.000")
                    aff_gs1_arith_min.Text = Format(gs1_arith_min(i), "0.000")
                    aff_gs2_arith_min.Text = Format(gs2_arith_min(i), "0.000")
                    aff_sigmaF1_arith_min.Text = Format(sigmaF1_arith_min(i), "0.00")
                    aff_sigmaF2_arith_min.Text = Format(sigmaF2_arith_min(i), "0.00")
                    aff_a_arith_min.Text = Format(entraxe_min_arith_min(i), "0.000")
                    aff_aw_arith_min.Text = Format(entraxe_w_arith_min(i), "0.000")

                    aff_inter_arith_max.Text = interference_arith_max(i)
                    aff_epsA_arith_max.Text = Format(epsA_arith_max(i), "0.000")
                    aff_epsG_arith_max.Text = Format(epsG_arith_max(i), "0.000")
                    aff_jb_arith_max.Text = Format(jb_arith_max(i), "0.000")
                    aff_jrap1_arith_max.Text = Format(jrap1_arith_max(i), "0.000")
                    aff_jrap2_arith_max.Text = Format(jrap2_arith_max(i), "0.000")
                    aff_jfd1_arith_max.Text = Format(jfd1_arith_max(i), "0.000")
                    aff_jfd2_arith_max.Text = Format(jfd2_arith_max(i), "0.000")
                    aff_gs1_arith_max.Text = Format(gs1_arith_max(i), "0.000")
                    aff_gs2_arith_max.Text = Format(gs2_arith_max(i), "0.000")
                    aff_sigmaF1_arith_max.Text = Format(sigmaF1_arith_max(i), "0.00")
                    aff_sigmaF2_arith_max.Text = Format(sigmaF2_arith_max(i), "0.00")
                    aff_a_arith_max.Text = Format(entraxe_min_arith_max(i), "0.000")
                    aff_aw_arith_max.Text = Format(entraxe_w_arith_max(i), "0.000")

                    aff_inter_moy.Text = interference_moy(i)
                    aff_epsA_moy.Text = Format(epsA_moy(i), "0.000")
                    aff_epsG_moy.Text = Format(epsG_moy(i), "0.000")
                    aff_jb_moy.Text = Format(jb_moy(i), "0.000")
                    aff_jrap1_moy.Text = Format(jrap1_moy(i), "0.000")
                    aff_jrap2_moy.Text = Format(jrap2_moy(i), "0.000")
                    aff_jfd1_moy.Text = Format(jfd1_moy(i), "0.000")
                    aff_jfd2_moy.Text = Format(jfd2_moy(i), "0.000")
                    aff_gs1_moy.Text = Format(gs1_moy(i), "0.000")
                    aff_gs2_moy.Text = Format(gs2_moy(i), "0.000")
                    aff_sigmaF1_moy.Text = Format(sigmaF1_moy(i), "0.00")
                    aff_sigmaF2_moy.Text = Format(sigmaF2_moy(i), "0.00")
                    aff_a_moy.Text = Format(entraxe_min_moy(i), "0.000")
                    aff_aw_moy.Text = Format(entraxe_w_moy(i), "0.000")

                    aff_inter_stat_min.Text = interference_stat_min(i)
                    aff_epsA_stat_min.Text = Format(epsA_stat_min(i), "0.00")
                    aff_epsG_stat_min.Text = Format(epsG_stat_min(i), "0.00")
                    aff_jb_stat_min.Text = Format(jb_stat_min(i), "0.00")
                    aff_jfd1_stat_min.Text = Format(jfd1_stat_min(i), "0.00")
                    aff_jfd2_stat_min.Text = Format(jfd2_stat_min(i), "0.00")
                    aff_gs1_stat_min.Text = Format(gs1_stat_min(i), "0.00")
                    aff_gs2_stat_min.Text = Format(gs2_stat_min(i), "0.00")

                    aff_inter_stat_max.Text = interference_stat_max(i)
                    aff_epsA_stat_max.Text = Format(epsA_stat_max(i), "0.00")
                    aff_epsG_stat_max.Text = Format(epsG_stat_max(i), "0.00")
                    aff_jb_stat_max.Text = Format(jb_stat_max(i), "0.00")
                    aff_jfd1_stat_max.Text = Format(jfd1_stat_max(i), "0.00")
                    aff_jfd2_stat_max.Text = Format(jfd2_stat_max(i), "0.00")
                    aff_gs1_stat_max.Text = Format(gs1_stat_max(i), "0.00")
                    aff_gs2_stat_max.Text = Format(gs2_stat_max(i), "0.00")

                End If

                ' This branch fills the same labels with the same formats, but from the *_epic_*
                ' arrays.
                If calcul_tolerance_train_epi = 2 Then

                    aff_inter_arith_min.Text = interference_epic_arith_min(i)
                    aff_epsA_arith_min.Text = Format(epsA_epic_arith_min(i), "0.000")
                    aff_epsG_arith_min.Text = Format(epsG_epic_arith_min(i), "0.000")
                    aff_jb_arith_min.Text = Format(jb_epic_arith_min(i), "0.000")
                    aff_jrap1_arith_min.Text = Format(jrap1_epic_arith_min(i), "0.000")
                    aff_jrap2_arith_min.Text = Format(jrap2_epic_arith_min(i), "0.000")
                    aff_jfd1_arith_min.Text = Format(jfd1_epic_arith_min(i), "0.000")
                    aff_jfd2_arith_min.Text = Format(jfd2_epic_arith_min(i), "0.000")
                    aff_gs1_arith_min.Text = Format(gs1_epic_arith_min(i), "0.000")
                    aff_gs2_arith_min.Text = Format(gs2_epic_arith_min(i), "0.000")
                    ' In this branch the label named sigmaF1 shows sigmaF2_epic_* and the one
                    ' named sigmaF2 shows sigmaF3_epic_*. The same pairing repeats in the max and
                    ' moy blocks below.
                    aff_sigmaF1_arith_min.Text = Format(sigmaF2_epic_arith_min(i), "0.00")
                    aff_sigmaF2_arith_min.Text = Format(sigmaF3_epic_arith_min(i), "0.00")
                    ' Here the a label reads entraxe_min_couronne_*. The aw label on the next line
                    ' keeps the entraxe_w_* arrays that the other branches use, not an epic
                    ' variant.
                    aff_a_arith_min.Text = Format(entraxe_min_couronne_arith_min(i), "0.000")
                    aff_aw_arith_min.Text = Format(entraxe_w_arith_min(i), "0.000")

                    aff_inter_arith_max.Text = interference_epic_arith_max(i)
                    aff_epsA_arith_max.Text = Format(epsA_epic_arith_max(i), "0.000")
                    aff_epsG_arith_max.Text = Format(epsG_epic_arith_max(i), "0.000")
                    aff_jb_arith_max.Text = Format(jb_epic_arith_max(i), "0.000")
                    aff_jrap1_arith_max.Text = Format(jrap1_epic_arith_max(i), "0.000")
                    aff_jrap2_arith_max.Text = Format(jrap2_epic_arith_max(i), "0.000")
                    aff_jfd1_arith_max.Text = Format(jfd1_epic_arith_max(i), "0.000")
                    aff_jfd2_arith_max.Text = Format(jfd2_epic_arith_max(i), "0.000")
                    aff_gs1_arith_max.Text = Format(gs1_epic_arith_max(i), "0.000")
                    aff_gs2_arith_max.Text = Format(gs2_epic_arith_max(i), "0.000")
                    aff_sigmaF1_arith_max.Text = Format(sigmaF2_epic_arith_max(i), "0.00")
                    aff_sigmaF2_arith_max.Text = Format(sigmaF3_epic_arith_max(i), "0.00")
                    aff_a_arith_max.Text = Format(entraxe_min_couronne_arith_max(i), "0.000")
                    aff_aw_arith_max.Text = Format(entraxe_w_arith_max(i), "0.000")

                    aff_inter_moy.Text = interference_epic_moy(i)
                    aff_epsA_moy.Text = Format(epsA_epic_moy(i), "0.000")
                    aff_epsG_moy.Text = Format(epsG_epic_moy(i), "0.000")
                    aff_jb_moy.Text = Format(jb_epic_moy(i), "0.000")
                    aff_jrap1_moy.Text = Format(jrap1_epic_moy(i), "0.000")
                    aff_jrap2_moy.Text = Format(jrap2_epic_moy(i), "0.000")
                    aff_jfd1_moy.Text = Format(jfd1_epic_moy(i), "0.000")
                    aff_jfd2_moy.Text = Format(jfd2_epic_moy(i), "0.000")
                    aff_gs1_moy.Text = Format(gs1_epic_moy(i), "0.000")
                    aff_gs2_moy.Text = Format(gs2_epic_moy(i), "0.000")
                    aff_sigmaF1_moy.Text = Format(sigmaF2_epic_moy(i), "0.00")
                    aff_sigmaF2_moy.Text = Format(sigmaF3_epic_moy(i), "0.00")
                    aff_a_moy.Text = Format(entraxe_min_couronne_moy(i), "0.000")
                    aff_aw_moy.Text = Format(entraxe_w_moy(i), "0.000")

                    ' The epic stat blocks keep the same eight-label, two-decimal layout as in the
                    ' other branches.
                    aff_inter_stat_min.Text = interference_epic_stat_min(i)
                    aff_epsA_stat_min.Text = Format(epsA_epic_stat_min(i), "0.00")
                    aff_epsG_stat_min.Text = Format(epsG_epic_stat_min(i), "0.00")
                    aff_jb_stat_min.Text = Format(jb_epic_stat_min(i), "0.00")
                    aff_jfd1_stat_min.Text = Format(jfd1_epic_stat_min(i), "0.00")
                    aff_jfd2_stat_min.Text = Format(jfd2_epic_stat_min(i), "0.00")
                    aff_gs1_stat_min.Text = Format(gs1_epic_stat_min(i), "0.00")
                    aff_gs2_stat_min.Text = Format(gs2_epic_stat_min(i), "0.00")

                    ' This block shows interference_epic_stat_max without a Format pattern, as the
                    ' other interference rows do.
                    aff_inter_stat_max.Text = interference_epic_stat_max(i)
                    aff_epsA_stat_max.Text = Format(epsA_epic_stat_max(i), "0.00")
                    aff_epsG_stat_max.Text = Format(epsG_epic_stat_max(i), "0.00")
                    aff_jb_stat_max.Text = Format(jb_epic_stat_max(i), "0.00")
                    aff_jfd1_stat_max.Text = Format(jfd1_epic_stat_max(i), "0.00")
                    aff_jfd2_stat_max.Text = Format(jfd2_epic_stat_max(i), "0.00")
                    aff_gs1_stat_max.Text = Format(gs1_epic_stat_max(i), "0.00")
                    aff_gs2_stat_max.Text = Format(gs2_epic_stat_max(i), "0.00")
                End If
        End Select
        ' This call runs after the labels are written, whichever branch ran, including when none
        ' did.
        Changement_couleur()


    End Sub

End Class
