' Lays out and refreshes a gear-cutting window that runs as a child of the MDIdenture parent. Load
' attaches it to the parent once. Activated runs on every activation: it clears the parent's info
' display and calls affichage_elements. That method rebuilds tab titles, shows or hides tabs,
' panels, icons and the tip/root radius fields from the global type_engrenage and
' FormeTete/FormePied settings, and only then calls affichage_texte and calcul_engrenage. Because
' of that order, text filling and calculation always run on the layout that matches the current
' settings.
Partial Friend Class frm_moule
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so handlers in other parts of this partial class can attach to these
    ''' controls with Handles clauses.
    ''' </summary>
    Public WithEvents affichage_texte3_1_3615 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3610 As System.Windows.Forms.Label
    Public WithEvents aff_cor_dtete3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1_3610 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3605 As System.Windows.Forms.Label
    Public WithEvents aff_retraitE3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1_3605 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3600 As System.Windows.Forms.Label
    Public WithEvents aff_cor_Wk3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1_3600 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3309 As System.Windows.Forms.Label
    Public WithEvents aff_matiere3_M As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1_3008_bis As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3008 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3006_bis As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3000 As System.Windows.Forms.Label
    Public WithEvents aff_at3_M As System.Windows.Forms.TextBox
    Public WithEvents aff_an3_M As System.Windows.Forms.TextBox
    Public WithEvents aff_mt3_M As System.Windows.Forms.TextBox
    Public WithEvents aff_beta3_M As System.Windows.Forms.TextBox
    Public WithEvents aff_mn3_M As System.Windows.Forms.TextBox
    Public WithEvents aff_Z3_M As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1_3010 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3000 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3008 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3010 As System.Windows.Forms.Label
    Public WithEvents affichage_texte0_1222 As System.Windows.Forms.Label
    Public WithEvents aff_b_M_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_teta_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_delta4_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_delta3_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_delta2_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_delta1_3 As System.Windows.Forms.TextBox

#Region " Mise en page de la fenêtre "
    Private Sub frm_moule_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making the form an MDI child keeps it inside the parent's client area, and copying the
        ' parent's back color keeps the two visually uniform.
        MdiParent = MDIdenture
        BackColor = MDIdenture.BackColor
        ' Centres the selector horizontally against the parent's full width, 100 pixels from the
        ' top. The division yields a Double that is converted to an Integer coordinate. For
        ' example, a width of 1200 and a control of 400 give x = 400.
        choix_defaut_decoupe.Location = New Point((MDIdenture.Width - choix_defaut_decoupe.Width) / 2, 100)
    End Sub
    Private Sub frm_moule_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires each time the user returns to this form, so the layout and results are
        ' rebuilt after any settings changed elsewhere. The parent's info area is cleared first,
        ' with a Nothing sender.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)
        affichage_elements()
    End Sub
    ''' <summary>
    ''' Public so other code can force a relayout and recalculation without reactivating the form.
    ''' </summary>
    Public Sub affichage_elements()
        'Adaptation de la fenêtre en fonction des roues affichées
        TabPage1.Text = texte_objets(1245) & " - " & MDIdenture.ToolStripButtonAccueilPignon.Text
        TabPage2.Text = texte_objets(1245) & " - " & MDIdenture.ToolStripButtonAccueilRoue.Text
        TabPage3.Text = texte_objets(1245) & " - " & MDIdenture.ToolStripButtonAccueilCouronne.Text
        'affichage des icones et groupes en fonction des elements affichés
        Select Case type_engrenage
            ' Two-wheel external, internal and "gauche" gears drop the third tab and show every
            ' panel pair except the 3x panels and Panel03.
            Case "exter", "inter", "gauche"
                TabControl1.Controls.Remove(TabPage3)
                Panel01.Visible = True : Panel03.Visible = False
                Panel11.Visible = True : Panel12.Visible = True
                Panel21.Visible = True : Panel22.Visible = True
                Panel31.Visible = False : Panel32.Visible = False
                image_icone1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
                image_icone2.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
            ' Worm-wheel and rack cases keep only the Panel21/Panel22 pair visible in the 1x–3x
            ' groups. Panel01 is also hidden in these cases.
            Case "roue-vis", "cremaillere"
                TabControl1.Controls.Remove(TabPage3)
                Panel01.Visible = False : Panel03.Visible = False
                Panel11.Visible = False : Panel12.Visible = False
                Panel21.Visible = True : Panel22.Visible = True
                Panel31.Visible = False : Panel32.Visible = False
                image_icone1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
                image_icone2.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
            ' In the bevel case, Panel01 is the only panel left visible. Since this runs on every
            ' activation, the information message 6140 appears each time the form is activated
            ' with this gear type.
            Case "conique"
                TabControl1.Controls.Remove(TabPage3)
                Panel01.Visible = True : Panel03.Visible = False
                Panel11.Visible = False : Panel12.Visible = False
                Panel21.Visible = False : Panel22.Visible = False
                Panel31.Visible = False : Panel32.Visible = False
                image_icone1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
                image_icone2.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
                message = texte_objets(6140)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case "epicycloidal"
                ' The page is re-added only when exactly two tabs remain, that is, after an
                ' earlier branch removed it. This prevents a duplicate; re-adding places the page
                ' last.
                If TabControl1.Controls.Count = 2 Then TabControl1.Controls.Add(TabPage3)
                Panel01.Visible = True : Panel03.Visible = True
                Panel11.Visible = True : Panel12.Visible = True
                Panel21.Visible = True : Panel22.Visible = True
                Panel31.Visible = True : Panel32.Visible = True
                image_icone1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
                image_icone2.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
                ' Only the planetary case sets the third icon; the other cases leave image_icone3
                ' as it was.
                image_icone3.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image
        End Select
        ' Adaptation de la fenêtre en fonction des mode de calcule de forme de dent
        If FormeTete1 = "rayon" Then
            affichage_texte1_3044.Visible = True : affichage_texte1_1_3044.Visible = True : aff_ra1_M.Visible = True
        Else
            affichage_texte1_3044.Visible = False : affichage_texte1_1_3044.Visible = False : aff_ra1_M.Visible = False
        End If
        If FormeTete2 = "rayon" Then
            affichage_texte2_3044.Visible = True : affichage_texte2_1_3044.Visible = True : aff_ra2_M.Visible = True
        Else
            affichage_texte2_3044.Visible = False : affichage_texte2_1_3044.Visible = False : aff_ra2_M.Visible = False
        End If
        If FormeTete3 = "rayon" Then
            affichage_texte3_3044.Visible = True : affichage_texte3_1_3044.Visible = True : aff_ra3_M.Visible = True
        Else
            affichage_texte3_3044.Visible = False : affichage_texte3_1_3044.Visible = False : aff_ra3_M.Visible = False
        End If
        ' The same show/hide rule is applied to the root radius fields, using FormePied1 to
        ' FormePied3.
        If FormePied1 = "rayon" Then
            affichage_texte1_3046.Visible = True : affichage_texte1_1_3046.Visible = True : aff_rf1_M.Visible = True
        Else
            affichage_texte1_3046.Visible = False : affichage_texte1_1_3046.Visible = False : aff_rf1_M.Visible = False
        End If
        If FormePied2 = "rayon" Then
            affichage_texte2_3046.Visible = True : affichage_texte2_1_3046.Visible = True : aff_rf2_M.Visible = True
        Else
            affichage_texte2_3046.Visible = False : affichage_texte2_1_3046.Visible = False : aff_rf2_M.Visible = False
        End If
        If FormePied3 = "rayon" Then
            affichage_texte3_3046.Visible = True : affichage_texte3_1_3046.Visible = True : aff_rf3_M.Visible = True
        Else
            affichage_texte3_3046.Visible = False : affichage_texte3_1_3046.Visible = False : aff_rf3_M.Visible = False
        End If
        ' Texts are filled and the gear is recalculated only after visibility is settled. As a
        ' result, calcul_engrenage runs on every activation.
        affichage_texte()
        calcul_engrenage()
    End Sub
#End Region

End Class
