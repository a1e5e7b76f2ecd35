' Flags the tolerance form's result boxes by colour: a value outside its accepted range turns the
' box LightCoral, and a value inside it turns the box White. Changement_couleur reads each box's
' text with Val, so blank or non-numeric text counts as 0. The arith_min clearance box also gates
' its whole column. When it is not positive, the fourteen arith_min boxes are disabled, and on
' tabs 2 or 3 MDIdenture shows message "2650". A positive value clears that message and re-enables
' the column.
Option Strict Off
Option Explicit On

Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recolours every box in place, so it can be called repeatedly. Each box's colour depends only
    ''' on its current text, and the arith_min Enabled state depends only on aff_jb_arith_min. A box
    ''' whose text matches neither branch of its check keeps its previous colour.
    ''' </summary>
    Private Sub Changement_couleur()
        ' Any failing statement is skipped and the next one runs, so one bad control update cannot
        ' stop the remaining boxes from being recoloured, and no error reaches the caller.
        On Error Resume Next

        'MECA_1 --------------------------------------------------------------------------------------------------------------

        If Val(aff_jb_arith_min.Text) <= 0 Then
            ' The information message is raised only when the second or third tab is selected. The
            ' colouring and disabling below happen whatever tab is shown.
            If TabControl1.SelectedIndex = 2 Or TabControl1.SelectedIndex = 3 Then
                ' The shared index_information is set first and then passed to MDIdenture, so the
                ' caller and MDIdenture see the same message key.
                index_information = "2650"
                MDIdenture.affichage_information(index_information)
            End If

            ' Coral here matches the colour set again by the later aff_jb_arith_min check, so both
            ' places agree.
            aff_jb_arith_min.BackColor = Color.LightCoral

            ' All fourteen boxes of the arith_min column are disabled, including aff_jb_arith_min
            ' itself. Their values are not usable while the clearance in that column is not
            ' positive.
            aff_inter_arith_min.Enabled = False
            aff_epsA_arith_min.Enabled = False
            aff_epsG_arith_min.Enabled = False
            aff_jb_arith_min.Enabled = False
            aff_jrap1_arith_min.Enabled = False
            aff_jrap2_arith_min.Enabled = False
            aff_jfd1_arith_min.Enabled = False
            aff_jfd2_arith_min.Enabled = False
            aff_gs1_arith_min.Enabled = False
            aff_gs2_arith_min.Enabled = False
            aff_sigmaF1_arith_min.Enabled = False
            aff_sigmaF2_arith_min.Enabled = False
            aff_a_arith_min.Enabled = False
            aff_aw_arith_min.Enabled = False

        End If

        ' This condition is the exact complement of the one above, so one of the two blocks always
        ' runs. For example, "0.15" gives 0.15 > 0, which re-enables the column, while "" or "abc"
        ' gives 0, which disables it.
        If Val(aff_jb_arith_min.Text) > 0 Then

            ' The call looks like an event handler, with no sender and empty arguments. It runs on
            ' every positive pass, whatever tab is selected, so a message raised earlier does not
            ' stay on screen after the value becomes positive.
            MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)

            ' Restores White so a box flagged on an earlier pass does not stay coral.
            aff_jb_arith_min.BackColor = Color.White

            ' Re-enables exactly the same fourteen boxes the non-positive branch disabled, so a
            ' maintainer adding a box to one list must add it to the other.
            aff_inter_arith_min.Enabled = True
            aff_epsA_arith_min.Enabled = True
            aff_epsG_arith_min.Enabled = True
            aff_jb_arith_min.Enabled = True
            aff_jrap1_arith_min.Enabled = True
            aff_jrap2_arith_min.Enabled = True
            aff_jfd1_arith_min.Enabled = True
            aff_jfd2_arith_min.Enabled = True
            aff_gs1_arith_min.Enabled = True
            aff_gs2_arith_min.Enabled = True
            aff_sigmaF1_arith_min.Enabled = True
            aff_sigmaF2_arith_min.Enabled = True
            aff_a_arith_min.Enabled = True
            aff_aw_arith_min.Enabled = True

        End If


        ' The five epsA boxes (arith max and min, moy, stat max and min) must read at least 1. For
        ' example, 0.98 becomes coral and 1 or 1.35 becomes White. Blank text reads as 0, so it
        ' becomes coral.
        If Val(aff_epsA_arith_max.Text) < 1 Then
            aff_epsA_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_epsA_arith_max.Text) >= 1 Then
            aff_epsA_arith_max.BackColor = Color.White
        End If

        If Val(aff_epsA_arith_min.Text) < 1 Then
            aff_epsA_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_epsA_arith_min.Text) >= 1 Then
            aff_epsA_arith_min.BackColor = Color.White
        End If

        If Val(aff_epsA_moy.Text) < 1 Then
            aff_epsA_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_epsA_moy.Text) >= 1 Then
            aff_epsA_moy.BackColor = Color.White
        End If

        If Val(aff_epsA_stat_max.Text) < 1 Then
            aff_epsA_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_epsA_stat_max.Text) >= 1 Then
            aff_epsA_stat_max.BackColor = Color.White
        End If

        If Val(aff_epsA_stat_min.Text) < 1 Then
            aff_epsA_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_epsA_stat_min.Text) >= 1 Then
            aff_epsA_stat_min.BackColor = Color.White
        End If

        ' The epsG boxes use the same 1 threshold and the same five arith, moy and stat variants
        ' as epsA.
        If Val(aff_epsG_arith_max.Text) < 1 Then
            aff_epsG_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_epsG_arith_max.Text) >= 1 Then
            aff_epsG_arith_max.BackColor = Color.White
        End If

        If Val(aff_epsG_arith_min.Text) < 1 Then
            aff_epsG_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_epsG_arith_min.Text) >= 1 Then
            aff_epsG_arith_min.BackColor = Color.White
        End If

        If Val(aff_epsG_moy.Text) < 1 Then
            aff_epsG_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_epsG_moy.Text) >= 1 Then
            aff_epsG_moy.BackColor = Color.White
        End If

        If Val(aff_epsG_stat_max.Text) < 1 Then
            aff_epsG_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_epsG_stat_max.Text) >= 1 Then
            aff_epsG_stat_max.BackColor = Color.White
        End If

        If Val(aff_epsG_stat_min.Text) < 1 Then
            aff_epsG_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_epsG_stat_min.Text) >= 1 Then
            aff_epsG_stat_min.BackColor = Color.White
        End If

        ' The inter boxes are not numeric. The text "OUI" is flagged coral and "NON" is shown
        ' White. Any other text, including blank, leaves the current colour unchanged, because
        ' neither condition matches.
        If aff_inter_arith_max.Text = ("OUI") Then
            aff_inter_arith_max.BackColor = Color.LightCoral
        End If
        If aff_inter_arith_max.Text = ("NON") Then
            aff_inter_arith_max.BackColor = Color.White
        End If


        ' Unlike the aff_jb_arith_min check above, this box's state enables or disables no other
        ' box. It only changes its own colour.
        If aff_inter_arith_min.Text = ("OUI") Then
            aff_inter_arith_min.BackColor = Color.LightCoral
        End If
        If aff_inter_arith_min.Text = ("NON") Then
            aff_inter_arith_min.BackColor = Color.White
        End If

        If aff_inter_moy.Text = ("OUI") Then
            aff_inter_moy.BackColor = Color.LightCoral
        End If
        If aff_inter_moy.Text = ("NON") Then
            aff_inter_moy.BackColor = Color.White
        End If

        If aff_inter_stat_max.Text = ("OUI") Then
            aff_inter_stat_max.BackColor = Color.LightCoral
        End If
        If aff_inter_stat_max.Text = ("NON") Then
            aff_inter_stat_max.BackColor = Color.White
        End If


        If aff_inter_stat_min.Text = ("OUI") Then
            aff_inter_stat_min.BackColor = Color.LightCoral
        End If
        If aff_inter_stat_min.Text = ("NON") Then
            aff_inter_stat_min.BackColor = Color.White
        End If


        ' The jb boxes must be strictly positive. For example, "-0.02", "0" and blank text all
        ' give Val <= 0 and become coral, while "0.01" becomes White.
        If Val(aff_jb_arith_max.Text) <= 0 Then
            aff_jb_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jb_arith_max.Text) > 0 Then
            aff_jb_arith_max.BackColor = Color.White
        End If

        ' Repeats the colouring already done at the top for aff_jb_arith_min. The condition and
        ' colours are identical, so the result is the same. The Enabled state is set only by the
        ' first block.
        If Val(aff_jb_arith_min.Text) <= 0 Then
            aff_jb_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jb_arith_min.Text) > 0 Then
            aff_jb_arith_min.BackColor = Color.White
        End If

        If Val(aff_jb_moy.Text) <= 0 Then
            aff_jb_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_jb_moy.Text) > 0 Then
            aff_jb_moy.BackColor = Color.White
        End If

        If Val(aff_jb_stat_max.Text) <= 0 Then
            aff_jb_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jb_stat_max.Text) > 0 Then
            aff_jb_stat_max.BackColor = Color.White
        End If

        If Val(aff_jb_stat_min.Text) <= 0 Then
            aff_jb_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jb_stat_min.Text) > 0 Then
            aff_jb_stat_min.BackColor = Color.White
        End If

        ' The jfd1 boxes use the same rule as jb: a value <= 0 is coral and a value > 0 is White,
        ' across all five arith, moy and stat variants.
        If Val(aff_jfd1_arith_max.Text) <= 0 Then
            aff_jfd1_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd1_arith_max.Text) > 0 Then
            aff_jfd1_arith_max.BackColor = Color.White
        End If

        ' Only the colour changes here. The Enabled state of aff_jfd1_arith_min follows
        ' aff_jb_arith_min from the first block, not this box's own value.
        If Val(aff_jfd1_arith_min.Text) <= 0 Then
            aff_jfd1_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd1_arith_min.Text) > 0 Then
            aff_jfd1_arith_min.BackColor = Color.White
        End If

        If Val(aff_jfd1_moy.Text) <= 0 Then
            aff_jfd1_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd1_moy.Text) > 0 Then
            aff_jfd1_moy.BackColor = Color.White
        End If

        If Val(aff_jfd1_stat_max.Text) <= 0 Then
            aff_jfd1_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd1_stat_max.Text) > 0 Then
            aff_jfd1_stat_max.BackColor = Color.White
        End If

        If Val(aff_jfd1_stat_min.Text) <= 0 Then
            aff_jfd1_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd1_stat_min.Text) > 0 Then
            aff_jfd1_stat_min.BackColor = Color.White
        End If



        ' The jfd2 boxes repeat the jfd1 rule for the second element of the pair, with the same
        ' strict positive threshold.
        If Val(aff_jfd2_arith_max.Text) <= 0 Then
            aff_jfd2_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd2_arith_max.Text) > 0 Then
            aff_jfd2_arith_max.BackColor = Color.White
        End If

        If Val(aff_jfd2_arith_min.Text) <= 0 Then
            aff_jfd2_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd2_arith_min.Text) > 0 Then
            aff_jfd2_arith_min.BackColor = Color.White
        End If

        If Val(aff_jfd2_moy.Text) <= 0 Then
            aff_jfd2_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd2_moy.Text) > 0 Then
            aff_jfd2_moy.BackColor = Color.White
        End If

        If Val(aff_jfd2_stat_max.Text) <= 0 Then
            aff_jfd2_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd2_stat_max.Text) > 0 Then
            aff_jfd2_stat_max.BackColor = Color.White
        End If

        If Val(aff_jfd2_stat_min.Text) <= 0 Then
            aff_jfd2_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jfd2_stat_min.Text) > 0 Then
            aff_jfd2_stat_min.BackColor = Color.White
        End If


        ' The jrap1 boxes must also be strictly positive. Since Val parses only the leading
        ' number, text such as "0.05 mm" reads as 0.05 and becomes White.
        If Val(aff_jrap1_arith_max.Text) <= 0 Then
            aff_jrap1_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap1_arith_max.Text) > 0 Then
            aff_jrap1_arith_max.BackColor = Color.White
        End If

        If Val(aff_jrap1_arith_min.Text) <= 0 Then
            aff_jrap1_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap1_arith_min.Text) > 0 Then
            aff_jrap1_arith_min.BackColor = Color.White
        End If

        If Val(aff_jrap1_moy.Text) <= 0 Then
            aff_jrap1_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap1_moy.Text) > 0 Then
            aff_jrap1_moy.BackColor = Color.White
        End If

        If Val(aff_jrap1_stat_max.Text) <= 0 Then
            aff_jrap1_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap1_stat_max.Text) > 0 Then
            aff_jrap1_stat_max.BackColor = Color.White
        End If

        If Val(aff_jrap1_stat_min.Text) <= 0 Then
            aff_jrap1_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap1_stat_min.Text) > 0 Then
            aff_jrap1_stat_min.BackColor = Color.White
        End If

        ' The jrap2 boxes repeat the jrap1 rule for the second element.
        If Val(aff_jrap2_arith_max.Text) <= 0 Then
            aff_jrap2_arith_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap2_arith_max.Text) > 0 Then
            aff_jrap2_arith_max.BackColor = Color.White
        End If

        If Val(aff_jrap2_arith_min.Text) <= 0 Then
            aff_jrap2_arith_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap2_arith_min.Text) > 0 Then
            aff_jrap2_arith_min.BackColor = Color.White
        End If

        If Val(aff_jrap2_moy.Text) <= 0 Then
            aff_jrap2_moy.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap2_moy.Text) > 0 Then
            aff_jrap2_moy.BackColor = Color.White
        End If

        If Val(aff_jrap2_stat_max.Text) <= 0 Then
            aff_jrap2_stat_max.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap2_stat_max.Text) > 0 Then
            aff_jrap2_stat_max.BackColor = Color.White
        End If

        ' This is the last check. After it, every box handled here has been recoloured according
        ' to its text, apart from inter boxes holding unexpected text.
        If Val(aff_jrap2_stat_min.Text) <= 0 Then
            aff_jrap2_stat_min.BackColor = Color.LightCoral
        End If
        If Val(aff_jrap2_stat_min.Text) > 0 Then
            aff_jrap2_stat_min.BackColor = Color.White
        End If


        'MECA_2 --------------------------------------------------------------------------------------------------------------

    End Sub


End Class
