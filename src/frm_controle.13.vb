Option Strict Off
Option Explicit On

Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' IsInitializing stays True while the designer code builds the controls, so the TextChanged,
    ''' Selected and CheckedChanged events raised by the designer's own assignments start no
    ''' calculation (calcul_engrenage reads this form through its default instance).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    ''' <summary>
    ''' Texts of the current language. Each control carries its text key in its name or, for the
    ''' tabs, group boxes and buttons, in its designer text. affichage_elements then replaces the
    ''' gear names by those of the current gear type.
    ''' </summary>
    Public Sub affichage_texte()

        ' A failed lookup skips that line only; the other labels are still set.
        On Error Resume Next

        GroupBox41.Text = texte_objets(1216)
        TabPage1.Text = texte_objets(1216)
        affichage_texte44_1216.Text = texte_objets(1216)
        affichage_texte51_1216.Text = texte_objets(1216)
        GroupBox42.Text = texte_objets(1221)
        TabPage2.Text = texte_objets(1221)
        affichage_texte44_1221.Text = texte_objets(1221)
        affichage_texte51_1221.Text = texte_objets(1221)
        GroupBox43.Text = texte_objets(1222)
        TabPage3.Text = texte_objets(1222)
        affichage_texte44_1222.Text = texte_objets(1222)
        affichage_texte51_1222.Text = texte_objets(1222)
        affichage_texte41_1506.Text = texte_objets(1506)
        affichage_texte42_1506.Text = texte_objets(1506)
        affichage_texte43_1506.Text = texte_objets(1506)
        affichage_texte41_1508.Text = texte_objets(1508)
        affichage_texte42_1508.Text = texte_objets(1508)
        affichage_texte43_1508.Text = texte_objets(1508)
        Button_4.Text = texte_objets(1800)
        Command1.Text = texte_objets(2350)
        Command3.Text = texte_objets(2350)
        Command2.Text = texte_objets(2360)
        GroupBox44.Text = texte_objets(2394)
        affichage_texte44_2396.Text = texte_objets(2396)
        affichage_texte44_2398.Text = texte_objets(2398)
        affichage_texte51_3002.Text = texte_objets(3002)
        affichage_texte1_3012.Text = texte_objets(3012)
        affichage_texte2_3012.Text = texte_objets(3012)
        affichage_texte3_3012.Text = texte_objets(3012)
        affichage_texte1_3020.Text = texte_objets(3020)
        affichage_texte2_3020.Text = texte_objets(3020)
        affichage_texte3_3020.Text = texte_objets(3020)
        affichage_texte1_3022.Text = texte_objets(3022)
        affichage_texte2_3022.Text = texte_objets(3022)
        affichage_texte3_3022.Text = texte_objets(3022)
        affichage_texte51_3034.Text = texte_objets(3034)
        affichage_texte51_3048.Text = texte_objets(3048)
        affichage_texte1_3146.Text = texte_objets(3146)
        affichage_texte2_3146.Text = texte_objets(3146)
        affichage_texte3_3146.Text = texte_objets(3146)
        affichage_texte1_3148.Text = texte_objets(3148)
        affichage_texte2_3148.Text = texte_objets(3148)
        affichage_texte3_3148.Text = texte_objets(3148)
        affichage_texte1_3150.Text = texte_objets(3150)
        affichage_texte2_3150.Text = texte_objets(3150)
        affichage_texte3_3150.Text = texte_objets(3150)
        affichage_texte1_3152.Text = texte_objets(3152)
        affichage_texte2_3152.Text = texte_objets(3152)
        affichage_texte3_3152.Text = texte_objets(3152)
        affichage_texte1_3153.Text = texte_objets(3153)
        affichage_texte2_3153.Text = texte_objets(3153)
        affichage_texte3_3153.Text = texte_objets(3153)
        affichage_texte1_3154.Text = texte_objets(3154)
        affichage_texte2_3154.Text = texte_objets(3154)
        affichage_texte3_3154.Text = texte_objets(3154)
        affichage_texte1_3156.Text = texte_objets(3156)
        affichage_texte2_3156.Text = texte_objets(3156)
        affichage_texte3_3156.Text = texte_objets(3156)
        affichage_texte1_3158.Text = texte_objets(3158)
        affichage_texte2_3158.Text = texte_objets(3158)
        affichage_texte3_3158.Text = texte_objets(3158)
        affichage_texte1_3160.Text = texte_objets(3160)
        affichage_texte2_3160.Text = texte_objets(3160)
        affichage_texte3_3160.Text = texte_objets(3160)
        affichage_texte1_3162.Text = texte_objets(3162)
        affichage_texte41_3680.Text = texte_objets(3680)
        affichage_texte42_3680.Text = texte_objets(3680)
        affichage_texte43_3680.Text = texte_objets(3680)
        affichage_texte51_3959.Text = texte_objets(3959)
        affichage_texte51_3960.Text = texte_objets(3960)
        affichage_texte51_3961.Text = texte_objets(3961)
        affichage_texte51_3962.Text = texte_objets(3962)
        affichage_texte51_3963.Text = texte_objets(3963)
        affichage_texte51_3964.Text = texte_objets(3964)
        affichage_texte51_3965.Text = texte_objets(3965)
        affichage_texte51_3966.Text = texte_objets(3966)
        affichage_texte51_3967.Text = texte_objets(3967)
        affichage_texte51_3968.Text = texte_objets(3968)
        affichage_texte51_3969.Text = texte_objets(3969)
        affichage_texte51_3970.Text = texte_objets(3970)
        affichage_texte51_3971.Text = texte_objets(3971)
        chk_utilisation_tol_Wk1.Text = texte_objets(3976)
        chk_utilisation_tol_Wk2.Text = texte_objets(3976)
        chk_utilisation_tol_Wk3.Text = texte_objets(3976)
        TabPage4.Text = texte_objets(3977)
        affichage_texte1_3980.Text = texte_objets(3980)
        affichage_texte2_3980.Text = texte_objets(3980)
        affichage_texte3_3980.Text = texte_objets(3980)
        affichage_texte1_3981.Text = texte_objets(3981)
        affichage_texte2_3981.Text = texte_objets(3981)
        affichage_texte3_3981.Text = texte_objets(3981)
        affichage_texte41_3981.Text = texte_objets(3981)
        affichage_texte42_3981.Text = texte_objets(3981)
        affichage_texte43_3981.Text = texte_objets(3981)
        affichage_texte1_3982.Text = texte_objets(3982)
        affichage_texte2_3982.Text = texte_objets(3982)
        affichage_texte3_3982.Text = texte_objets(3982)
        affichage_texte41_3982.Text = texte_objets(3982)
        affichage_texte42_3982.Text = texte_objets(3982)
        affichage_texte43_3982.Text = texte_objets(3982)
        affichage_texte41_3983.Text = texte_objets(3983)
        affichage_texte42_3983.Text = texte_objets(3983)
        affichage_texte43_3983.Text = texte_objets(3983)
        affichage_texte41_3984.Text = texte_objets(3984)
        affichage_texte42_3984.Text = texte_objets(3984)
        affichage_texte43_3984.Text = texte_objets(3984)
        affichage_texte41_3985.Text = texte_objets(3985)
        affichage_texte42_3985.Text = texte_objets(3985)
        affichage_texte43_3985.Text = texte_objets(3985)
        affichage_texte1_3986.Text = texte_objets(3986)
        affichage_texte2_3986.Text = texte_objets(3986)
        affichage_texte3_3986.Text = texte_objets(3986)
        affichage_texte41_3986.Text = texte_objets(3986)
        affichage_texte42_3986.Text = texte_objets(3986)
        affichage_texte43_3986.Text = texte_objets(3986)
        affichage_texte42_3989.Text = texte_objets(3989)
        affichage_texte41_3990.Text = texte_objets(3990)
        affichage_texte42_3990.Text = texte_objets(3990)
        affichage_texte43_3990.Text = texte_objets(3990)

    End Sub

    ''' <summary>
    ''' Adapts the window to the gear type: gear names and icons, the ring gear's tab and groups
    ''' (epicycloidal only), the pin rows of a worm or a rack (element 1 shows the tooth thickness
    ''' sn/st and the dimension over one pin), and the master rack's tooth thickness in the radial
    ''' composite test of element 2 of a rack set. The visibility of the element 1 and 2 groups
    ''' (GroupBox41/42, 51/52, 61/62) and of tabs 1 and 2 follows affiche_element2 and is set by
    ''' MDIdenture; it is not touched here.
    ''' </summary>
    Public Sub affichage_elements()

        ' Gear names from the main form's toolbar buttons, so pinion, wheel and ring read the same
        ' everywhere in the program (worm, rack ... for the other types).
        TabPage1.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        TabPage2.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        TabPage3.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        GroupBox41.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        GroupBox42.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        GroupBox43.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        affichage_texte44_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte44_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte44_1222.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        affichage_texte51_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte51_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte51_1222.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        image_icone1_1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
        image_icone2_1.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
        image_icone3_1.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image
        image_icone1_2.Image = MDIdenture.ToolStripButtonAccueilControle.Image
        image_icone2_2.Image = MDIdenture.ToolStripButtonAccueilControle.Image
        image_icone3_2.Image = MDIdenture.ToolStripButtonAccueilControle.Image
        image_icone4_1.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
        image_icone4_2.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
        image_icone4_3.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image

        ' The "?" beside each chosen pin diameter opens the help on the chosen pin.
        index_information1 = "3152"
        index_information2 = "3152"
        index_information3 = "3152"

        ' Element 1 rows are first put back as for a spur or helical gear, so rows hidden for a
        ' worm or a rack come back when the type changes.
        affichage_texte1_3146.Visible = True : affichage_texte1_1_3146.Visible = True : aff_nbkt1.Visible = True
        affichage_texte1_3148.Visible = True : affichage_texte1_1_3148.Visible = True : aff_nbkp1.Visible = True
        affichage_texte1_3154.Visible = True
        affichage_texte1_3162.Visible = False
        affichage_texte1_3156.Visible = True : affichage_texte1_1_3156.Visible = True
        aff_C2_1.Visible = True : aff_C2max_1.Visible = True : aff_C2min_1.Visible = True
        affichage_texte1_3158.Visible = True : affichage_texte1_1_3158.Visible = True
        aff_C4_1.Visible = True : aff_C4max_1.Visible = True : aff_C4min_1.Visible = True

        affichage_texte1_3020.Text = texte_objets(3020) : affichage_texte1_1_3020.Text = "Wkn"
        affichage_texte1_3022.Text = texte_objets(3022) : affichage_texte1_1_3022.Text = "Wkt"
        affichage_texte1_3986.Text = texte_objets(3986)
        affichage_texte41_3986.Text = texte_objets(3986)

        ' Radial composite test of element 2: the master's profile shift, except for a rack set.
        aff4_x2_etalon.Visible = True : affichage_texte42_3984.Visible = True : affichage_texte421_3984.Visible = True
        aff4_st2_etalon.Visible = False : affichage_texte42_3989.Visible = False : affichage_texte421_3989.Visible = False

        Select Case type_engrenage

            Case "exter", "inter", "gauche"
                ' Two gears: the ring tab is removed (removing a page already gone does nothing)
                ' and the ring's groups are hidden.
                TabControl1.TabPages.Remove(TabPage3)
                GroupBox43.Visible = False
                GroupBox53.Visible = False
                GroupBox63.Visible = False

            Case "roue-vis", "cremaillere"
                TabControl1.TabPages.Remove(TabPage3)
                GroupBox43.Visible = False
                GroupBox53.Visible = False
                GroupBox63.Visible = False

                ' Element 1 is the worm or the rack: the span boxes show the tooth thickness sn
                ' and st (calcul_engrenage), there is no span over k teeth and the dimension is
                ' taken over one pin (3162, placed over 3154 at load).
                affichage_texte1_3020.Text = texte_objets(3014) : affichage_texte1_1_3020.Text = "sn"
                affichage_texte1_3022.Text = texte_objets(3016) : affichage_texte1_1_3022.Text = "st"
                affichage_texte1_3986.Text = texte_objets(3988)
                affichage_texte41_3986.Text = texte_objets(3988)
                index_information1 = "3162"

                affichage_texte1_3146.Visible = False : affichage_texte1_1_3146.Visible = False : aff_nbkt1.Visible = False
                affichage_texte1_3148.Visible = False : affichage_texte1_1_3148.Visible = False : aff_nbkp1.Visible = False
                affichage_texte1_3154.Visible = False
                affichage_texte1_3162.Visible = True
                affichage_texte1_3156.Visible = False : affichage_texte1_1_3156.Visible = False
                aff_C2_1.Visible = False : aff_C2max_1.Visible = False : aff_C2min_1.Visible = False
                affichage_texte1_3158.Visible = False : affichage_texte1_1_3158.Visible = False
                aff_C4_1.Visible = False : aff_C4max_1.Visible = False : aff_C4min_1.Visible = False

                ' Element 2 of a rack set is checked against a master rack, given by its tooth
                ' thickness (placed over the profile shift at load).
                If type_engrenage = "cremaillere" Then
                    aff4_x2_etalon.Visible = False : affichage_texte42_3984.Visible = False : affichage_texte421_3984.Visible = False
                    aff4_st2_etalon.Visible = True : affichage_texte42_3989.Visible = True : affichage_texte421_3989.Visible = True
                End If

            Case "epicycloidal"
                ' The ring tab goes back in fourth place, before the "divers" tab, as the report
                ' (fichiers.29) expects: index 3 ring, index 4 divers. Activation can run this many
                ' times, so it is added only when missing.
                If Not TabControl1.TabPages.Contains(TabPage3) Then TabControl1.TabPages.Insert(3, TabPage3)
                GroupBox43.Visible = True
                GroupBox53.Visible = True
                GroupBox63.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Any input of this form (teeth k', pin diameters, Wk tolerances, ISO quality grades, master
    ''' gear data and F''i of the radial composite test) reruns the gear calculation, which reads
    ''' them back (calculs.vb) and fills the results.
    ''' </summary>
    Public Sub entree_donnee_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            aff4_Fi1.TextChanged, aff4_Fi2.TextChanged, aff4_Fi3.TextChanged, aff4_Z1_etalon.TextChanged, _
            aff4_Z2_etalon.TextChanged, aff4_Z3_etalon.TextChanged, aff4_st2_etalon.TextChanged, _
            aff4_tol_wk1_max.TextChanged, aff4_tol_wk1_min.TextChanged, aff4_tol_wk2_max.TextChanged, _
            aff4_tol_wk2_min.TextChanged, aff4_tol_wk3_max.TextChanged, aff4_tol_wk3_min.TextChanged, _
            aff4_x1_etalon.TextChanged, aff4_x2_etalon.TextChanged, aff4_x3_etalon.TextChanged, aff_dpigep1.TextChanged, _
            aff_dpigep2.TextChanged, aff_dpigep3.TextChanged, aff_nbkp1.TextChanged, aff_nbkp2.TextChanged, _
            aff_nbkp3.TextChanged, aff_qualite1.TextChanged, aff_qualite2.TextChanged, aff_qualite3.TextChanged, _
            aff_tol_wk1_max.TextChanged, aff_tol_wk1_min.TextChanged, aff_tol_wk2_max.TextChanged, _
            aff_tol_wk2_min.TextChanged, aff_tol_wk3_max.TextChanged, aff_tol_wk3_min.TextChanged

        ' Values set by the designer while the form is built must not start a calculation.
        If IsInitializing Then Return
        ' A nonzero index_calcul_boucle means a calculation loop is running and will use the
        ' new value itself.
        If index_calcul_boucle = 0 Then
            calcul_engrenage()
        End If

    End Sub

    ''' <summary>
    ''' Export of the ISO 1328 tolerances of the first tab to a text file. Only the two licensed
    ''' type_version values may export; any other shows message 6080.
    ''' </summary>
    Private Sub Export_Tolerances_ISO1328(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_4.Click

        On Error GoTo L0

        If (type_version = 160459 Or type_version = 21158) Then

            MDIdenture.SaveFileDialog0.Filter = "Fichiers texte (*.txt)|*.txt|Tous fichiers (*.*)|*.*"
            MDIdenture.SaveFileDialog0.FilterIndex = 1
            If MDIdenture.SaveFileDialog0.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileTXT = MDIdenture.SaveFileDialog0.FileName
                SaveFile_Tolerance_ISO1328_TXT(FileTXT)
            End If
        Else
            message = texte_objets(6080)
            MsgBox(message, vbInformation, titre_logiciel)
            Exit Sub
        End If

        Exit Sub

L0:
        message = texte_objets(6200)
        MsgBox(message & " error 280", vbExclamation, titre_logiciel)

    End Sub

    ''' <summary>
    ''' The pin buttons show the pin on the tooth profile in the drawing window, through the same
    ''' drawing commands as the main form's "pin" menu items (titles 5210/5240/5250, 5220, 5230).
    ''' </summary>
    Private Sub Affichage_pige_profil(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command1.Click, Command2.Click, Command3.Click

        Select Case sender.Name
            Case Command1.Name
                MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTracePige1, New System.EventArgs)
            Case Command2.Name
                MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTracePige2, New System.EventArgs)
            Case Command3.Name
                MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTracePige3, New System.EventArgs)
        End Select

    End Sub

    ''' <summary>
    ''' Changing tab closes the help zone, which also recalculates the gear.
    ''' </summary>
    Private Sub Changement_onglet(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Selected, TabPage2.Click

        If IsInitializing Then Return
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checked: the Wk tolerances of the element are taken from the tolerance sheet and the lists
    ''' are locked; unchecked: they are chosen in the lists. The new values recalculate through
    ''' entree_donnee_1.
    ''' </summary>
    Private Sub utilisation_tol_Wk(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chk_utilisation_tol_Wk1.CheckedChanged, chk_utilisation_tol_Wk2.CheckedChanged, chk_utilisation_tol_Wk3.CheckedChanged

        If IsInitializing Then Return

        Select Case sender.Name
            Case chk_utilisation_tol_Wk1.Name
                If chk_utilisation_tol_Wk1.Checked Then
                    aff_tol_wk1_max.Text = frm_tolerance.aff_wk1_max.Text
                    aff_tol_wk1_min.Text = frm_tolerance.aff_wk1_min.Text
                End If
                aff_tol_wk1_max.Enabled = Not chk_utilisation_tol_Wk1.Checked
                aff_tol_wk1_min.Enabled = Not chk_utilisation_tol_Wk1.Checked

            Case chk_utilisation_tol_Wk2.Name
                If chk_utilisation_tol_Wk2.Checked Then
                    aff_tol_wk2_max.Text = frm_tolerance.aff_wk2_max.Text
                    aff_tol_wk2_min.Text = frm_tolerance.aff_wk2_min.Text
                End If
                aff_tol_wk2_max.Enabled = Not chk_utilisation_tol_Wk2.Checked
                aff_tol_wk2_min.Enabled = Not chk_utilisation_tol_Wk2.Checked

            Case chk_utilisation_tol_Wk3.Name
                If chk_utilisation_tol_Wk3.Checked Then
                    aff_tol_wk3_max.Text = frm_tolerance.aff_wk3_max.Text
                    aff_tol_wk3_min.Text = frm_tolerance.aff_wk3_min.Text
                End If
                aff_tol_wk3_max.Enabled = Not chk_utilisation_tol_Wk3.Checked
                aff_tol_wk3_min.Enabled = Not chk_utilisation_tol_Wk3.Checked
        End Select

    End Sub

    ''' <summary>
    ''' The "?" of each element tab opens the help entry held in its index_information field
    ''' (set by affichage_elements).
    ''' </summary>
    Private Sub information_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles information1.Click, information2.Click, information3.Click

        Select Case sender.Name
            Case information1.Name : index_information = index_information1
            Case information2.Name : index_information = index_information2
            Case information3.Name : index_information = index_information3
        End Select
        MDIdenture.affichage_information(index_information)

    End Sub

    ''' <summary>
    ''' Every row label opens the help entry of the last four characters of its name. For a worm
    ''' or a rack the element 1 rows show sn, st and their tolerance, and open those entries.
    ''' </summary>
    Private Sub affichage_info(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            affichage_texte1_3012.Click, affichage_texte1_3020.Click, affichage_texte1_3022.Click, _
            affichage_texte1_3146.Click, affichage_texte1_3148.Click, affichage_texte1_3150.Click, _
            affichage_texte1_3152.Click, affichage_texte1_3153.Click, affichage_texte1_3154.Click, _
            affichage_texte1_3156.Click, affichage_texte1_3158.Click, affichage_texte1_3160.Click, _
            affichage_texte1_3162.Click, affichage_texte1_3986.Click, affichage_texte2_3012.Click, _
            affichage_texte2_3020.Click, affichage_texte2_3022.Click, affichage_texte2_3146.Click, _
            affichage_texte2_3148.Click, affichage_texte2_3150.Click, affichage_texte2_3152.Click, _
            affichage_texte2_3153.Click, affichage_texte2_3154.Click, affichage_texte2_3156.Click, _
            affichage_texte2_3158.Click, affichage_texte2_3160.Click, affichage_texte2_3986.Click, _
            affichage_texte3_3012.Click, affichage_texte3_3020.Click, affichage_texte3_3022.Click, _
            affichage_texte3_3146.Click, affichage_texte3_3148.Click, affichage_texte3_3150.Click, _
            affichage_texte3_3152.Click, affichage_texte3_3153.Click, affichage_texte3_3154.Click, _
            affichage_texte3_3156.Click, affichage_texte3_3158.Click, affichage_texte3_3160.Click, _
            affichage_texte3_3986.Click, affichage_texte41_3983.Click, affichage_texte41_3984.Click, _
            affichage_texte41_3985.Click, affichage_texte41_3986.Click, affichage_texte41_3990.Click, _
            affichage_texte42_3983.Click, affichage_texte42_3984.Click, affichage_texte42_3985.Click, _
            affichage_texte42_3986.Click, affichage_texte42_3989.Click, affichage_texte42_3990.Click, _
            affichage_texte43_3983.Click, affichage_texte43_3984.Click, affichage_texte43_3985.Click, _
            affichage_texte43_3986.Click, affichage_texte43_3990.Click, affichage_texte44_2396.Click, _
            affichage_texte44_2398.Click

        lab = sender
        index_information = Microsoft.VisualBasic.Right(lab.Name, 4)

        Select Case type_engrenage
            Case "roue-vis", "cremaillere"
                Select Case lab.Name
                    Case affichage_texte1_3020.Name : index_information = "3014"
                    Case affichage_texte1_3022.Name : index_information = "3016"
                    Case affichage_texte1_3986.Name, affichage_texte41_3986.Name : index_information = "3988"
                End Select
        End Select

        Call MDIdenture.affichage_information(index_information)

    End Sub

    ''' <summary>
    ''' Every computed result box shows information entry 4810, as on the other forms.
    ''' </summary>
    Private Sub erreurClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            aff4_TR1_max.Click, aff4_TR1_min.Click, aff4_TR1_moy.Click, aff4_TR2_max.Click, aff4_TR2_min.Click, _
            aff4_TR2_moy.Click, aff4_TR3_max.Click, aff4_TR3_min.Click, aff4_TR3_moy.Click, aff4_distance_pied1.Click, _
            aff4_distance_pied2.Click, aff4_distance_pied3.Click, aff4_distance_tete1.Click, aff4_distance_tete2.Click, _
            aff4_distance_tete3.Click, aff_C1_1.Click, aff_C1_2.Click, aff_C1max_1.Click, aff_C1max_2.Click, _
            aff_C1min_1.Click, aff_C1min_2.Click, aff_C2_1.Click, aff_C2_2.Click, aff_C2max_1.Click, aff_C2max_2.Click, _
            aff_C2min_1.Click, aff_C2min_2.Click, aff_C4_1.Click, aff_C4_2.Click, aff_C4max_1.Click, aff_C4max_2.Click, _
            aff_C4min_1.Click, aff_C4min_2.Click, aff_C_deport1.Click, aff_C_deport1_max.Click, aff_C_deport1_min.Click, _
            aff_C_deport2.Click, aff_C_deport2_max.Click, aff_C_deport2_min.Click, aff_L1_1.Click, aff_L1_2.Click, _
            aff_L1max_1.Click, aff_L1max_2.Click, aff_L1min_1.Click, aff_L1min_2.Click, aff_dc_1.Click, aff_dc_2.Click, _
            aff_dcmax_1.Click, aff_dcmax_2.Click, aff_dcmin_1.Click, aff_dcmin_2.Click, aff_dpiget1.Click, _
            aff_dpiget2.Click, aff_nbkt1.Click, aff_nbkt2.Click, aff_wkn1.Click, aff_wkn1_max.Click, aff_wkn1_min.Click, _
            aff_wkn2.Click, aff_wkn2_max.Click, aff_wkn2_min.Click, aff_wkt1.Click, aff_wkt1_max.Click, _
            aff_wkt1_min.Click, aff_wkt2.Click, aff_wkt2_max.Click, aff_wkt2_min.Click

        MDIdenture.affichage_information("4810")

    End Sub

End Class
