' Sets up and refreshes a child window of MDIdenture that shows control values for three items,
' numbered 1 to 3, on two groups of fields (the aff_ and aff4_ prefixes). Load runs once: it fills
' the drop-down lists with fixed numeric ranges and lines up controls that share a position.
' Activated runs each time the window gets focus: it copies counts from the aff_nbkt fields and
' tolerances from frm_tolerance into the lists, then calls entree_donnee_1. Because of that order,
' entree_donnee_1 always sees the values just copied.
Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers elsewhere in the class can bind to these controls'
    ''' events through Handles clauses.
    ''' </summary>
    Public WithEvents aff_nbkp2 As System.Windows.Forms.ComboBox
    Public WithEvents aff_Gd_Fi1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte51_3970 As System.Windows.Forms.Label
    Public WithEvents affichage_texte51_1_3970 As System.Windows.Forms.Label
    Public WithEvents aff_Fr3 As System.Windows.Forms.TextBox
    Public WithEvents aff_Pt_fi3 As System.Windows.Forms.TextBox
    Public WithEvents aff_Gd_Fi3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte51_3959 As System.Windows.Forms.Label
    Public WithEvents affichage_texte51_2_3966 As System.Windows.Forms.Label
    Public WithEvents affichage_texte51_2_3963 As System.Windows.Forms.Label
    Public WithEvents affichage_texte51_3_3966 As System.Windows.Forms.Label
    Public WithEvents affichage_texte51_3_3963 As System.Windows.Forms.Label
    Public WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label


    ''' <summary>
    ''' Runs once per instance, so the list contents and positions set here persist across later
    ''' activations.
    ''' </summary>
    Private Sub frm_controle_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor
        ' Count lists offer whole numbers 1 through 30.
        For i = 1 To 30
            aff_nbkp1.Items.Add(i)
            aff_nbkp2.Items.Add(i)
            aff_nbkp3.Items.Add(i)
        Next

        ' Tolerance lists run downward in 0.02 steps and are shown with two decimals, e.g. 0.30,
        ' 0.28, 0.26 and on toward -0.30. The same entries go to both the aff_ and the aff4_
        ' lists.
        For i = 0.3 To -0.3 Step -0.02
            aff_tol_wk1_min.Items.Add(Format(i, "0.00"))
            aff_tol_wk1_max.Items.Add(Format(i, "0.00"))
            aff_tol_wk2_min.Items.Add(Format(i, "0.00"))
            aff_tol_wk2_max.Items.Add(Format(i, "0.00"))
            aff_tol_wk3_min.Items.Add(Format(i, "0.00"))
            aff_tol_wk3_max.Items.Add(Format(i, "0.00"))

            aff4_tol_wk1_min.Items.Add(Format(i, "0.00"))
            aff4_tol_wk1_max.Items.Add(Format(i, "0.00"))
            aff4_tol_wk2_min.Items.Add(Format(i, "0.00"))
            aff4_tol_wk2_max.Items.Add(Format(i, "0.00"))
            aff4_tol_wk3_min.Items.Add(Format(i, "0.00"))
            aff4_tol_wk3_max.Items.Add(Format(i, "0.00"))

        Next

        ' Gives 0.40, 0.35, 0.30 and so on, down toward 0.00.
        For i = 0.4 To 0 Step -0.05
            aff4_Fi1.Items.Add(Format(i, "0.00"))
            aff4_Fi2.Items.Add(Format(i, "0.00"))
            aff4_Fi3.Items.Add(Format(i, "0.00"))
        Next

        For i = 1 To 150
            aff4_Z2_etalon.Items.Add(i)
            aff4_Z1_etalon.Items.Add(i)
            aff4_Z3_etalon.Items.Add(i)
        Next

        ' Repeatedly adding -0.1 in floating point leaves a tiny residue instead of an exact zero.
        ' The check below replaces any value within 0.0001 of zero with 0, so the list shows 0 at
        ' that position.
        For i = 1 To -1 Step -0.1
            If i < 0.0001 And i > -0.0001 Then i = 0
            aff4_x2_etalon.Items.Add(i)
            aff4_x1_etalon.Items.Add(i)
            aff4_x3_etalon.Items.Add(i)
        Next

        For i = 4 To 12
            aff_qualite1.Items.Add(i)
            aff_qualite2.Items.Add(i)
            aff_qualite3.Items.Add(i)
        Next

        ' Copied once at load. Later edits to the aff_dpiget fields are not copied again here.
        aff_dpigep1.Text = aff_dpiget1.Text
        aff_dpigep2.Text = aff_dpiget2.Text
        aff_dpigep3.Text = aff_dpiget3.Text

        ' Places pairs of controls at the same coordinates so that they overlap on the form.
        affichage_texte1_3162.Top = affichage_texte1_3154.Top

        affichage_texte42_3989.Top = affichage_texte42_3984.Top
        affichage_texte42_3989.Left = affichage_texte42_3984.Left

        affichage_texte421_3989.Top = affichage_texte421_3984.Top
        affichage_texte421_3989.Left = affichage_texte421_3984.Left


        aff4_st2_etalon.Top = aff4_x2_etalon.Top
        aff4_st2_etalon.Left = aff4_x2_etalon.Left

    End Sub

    ''' <summary>
    ''' Clears the MDI parent's info display first, then reloads values that may have changed in
    ''' other windows since this one last had focus.
    ''' </summary>
    Private Sub frm_controle_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        aff_nbkp1.Text = aff_nbkt1.Text
        aff_nbkp2.Text = aff_nbkt2.Text
        aff_nbkp3.Text = aff_nbkt3.Text

        ' Reads from frm_tolerance's default instance, so both tolerance groups reflect the
        ' current contents of that form.
        aff_tol_wk1_max.Text = frm_tolerance.aff_wk1_max.Text
        aff_tol_wk1_min.Text = frm_tolerance.aff_wk1_min.Text
        aff_tol_wk2_max.Text = frm_tolerance.aff_wk2_max.Text
        aff_tol_wk2_min.Text = frm_tolerance.aff_wk2_min.Text

        aff_tol_wk3_max.Text = frm_tolerance.aff_wk3_max.Text
        aff_tol_wk3_min.Text = frm_tolerance.aff_wk3_min.Text
        aff4_tol_wk1_max.Text = frm_tolerance.aff_wk1_max.Text
        aff4_tol_wk1_min.Text = frm_tolerance.aff_wk1_min.Text
        aff4_tol_wk2_max.Text = frm_tolerance.aff_wk2_max.Text
        aff4_tol_wk2_min.Text = frm_tolerance.aff_wk2_min.Text
        aff4_tol_wk3_max.Text = frm_tolerance.aff_wk3_max.Text
        aff4_tol_wk3_min.Text = frm_tolerance.aff_wk3_min.Text

        aff4_Fi1.Text = frm_tolerance.aff_Fi1.Text
        aff4_Fi2.Text = frm_tolerance.aff_Fi2.Text
        aff4_Fi3.Text = frm_tolerance.aff_Fi3.Text


        ' Called last so that it works on the values refreshed above.
        entree_donnee_1(Nothing, New System.EventArgs())
    End Sub


End Class
