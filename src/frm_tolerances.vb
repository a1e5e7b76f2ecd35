' Sets up a tolerance-entry form that runs as a child of the MDIdenture parent window. On load it
' fills the tolerance combo boxes with stepped decimal values and then calls ChangementMatiere
' once. Every activation clears the parent's info display, checks Rbt_Tamb_RH50 and calls
' Changement_couleur. Deactivation also checks Rbt_Tamb_RH50 and returns TabControl1 to its first
' tab, so the form reopens in that default state. Each resize re-centres the panels and then calls
' affichage_elements.
Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

    Public WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Public WithEvents aff_qualite_Fi1 As System.Windows.Forms.ComboBox
    Public WithEvents aff_qualite_Fi2 As System.Windows.Forms.ComboBox
    Public WithEvents aff_qualite_Fi3 As System.Windows.Forms.ComboBox
    Public WithEvents RadioButton3_1 As System.Windows.Forms.RadioButton

    Private Sub frm_tolerance_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = SelleLia.MDIdenture
        Me.BackColor = MDIdenture.BackColor

        ' Declared As Object, so the loop counter is late-bound and the 0.02 steps are done in
        ' Double arithmetic.
        Dim i As Object
        ' Each pass adds the same text to all fourteen lists, so they all hold identical choices.
        ' The values descend from "0.40" toward "-0.40" in steps of 0.02, and Format pads them, so
        ' 0.4 is shown as "0.40".
        For i = 0.4 To -0.4 Step -0.02
            Me.aff_da1_min.Items.Add(Format(i, "0.00"))
            Me.aff_da2_min.Items.Add(Format(i, "0.00"))
            Me.aff_da3_min.Items.Add(Format(i, "0.00"))
            Me.aff_da1_max.Items.Add(Format(i, "0.00"))
            Me.aff_da2_max.Items.Add(Format(i, "0.00"))
            Me.aff_da3_max.Items.Add(Format(i, "0.00"))

            Me.aff_df1_min.Items.Add(Format(i, "0.00"))
            Me.aff_df2_min.Items.Add(Format(i, "0.00"))
            Me.aff_df3_min.Items.Add(Format(i, "0.00"))
            Me.aff_df1_max.Items.Add(Format(i, "0.00"))
            Me.aff_df2_max.Items.Add(Format(i, "0.00"))
            Me.aff_df3_max.Items.Add(Format(i, "0.00"))

            Me.aff_a1_min.Items.Add(Format(i, "0.00"))
            Me.aff_a1_max.Items.Add(Format(i, "0.00"))
        Next i

        ' This loop covers the narrower span from 0.30 down toward -0.30, with the same step and
        ' format, for the eighteen lists below.
        For i = 0.3 To -0.3 Step -0.02
            Me.aff_wk1_min.Items.Add(Format(i, "0.00"))
            Me.aff_wk2_min.Items.Add(Format(i, "0.00"))
            Me.aff_wk3_min.Items.Add(Format(i, "0.00"))
            Me.aff_wk1_max.Items.Add(Format(i, "0.00"))
            Me.aff_wk2_max.Items.Add(Format(i, "0.00"))
            Me.aff_wk3_max.Items.Add(Format(i, "0.00"))

            Me.aff_d_ales1_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_ales2_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_ales3_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_ales1_max.Items.Add(Format(i, "0.00"))
            Me.aff_d_ales2_max.Items.Add(Format(i, "0.00"))
            Me.aff_d_ales3_max.Items.Add(Format(i, "0.00"))

            Me.aff_d_axe1_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_axe2_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_axe3_min.Items.Add(Format(i, "0.00"))
            Me.aff_d_axe1_max.Items.Add(Format(i, "0.00"))
            Me.aff_d_axe2_max.Items.Add(Format(i, "0.00"))
            Me.aff_d_axe3_max.Items.Add(Format(i, "0.00"))
        Next i

        ' Only non-negative values are generated here, from "0.400" down toward zero, formatted to
        ' three decimals.
        For i = 0.4 To 0 Step -0.02
            Me.aff_Fi1.Items.Add(Format(i, "0.000"))
            Me.aff_Fi2.Items.Add(Format(i, "0.000"))
            Me.aff_Fi3.Items.Add(Format(i, "0.000"))
        Next
        Me.TabControl2.Top = 100
        ' Runs the ChangementMatiere handler directly, with Nothing as the sender, once all the
        ' lists above are filled.
        ChangementMatiere(Nothing, New System.EventArgs)
    End Sub

    Sub frm_tolerance_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)
        Me.Rbt_Tamb_RH50.Checked = True
        Changement_couleur()
    End Sub

    Private Sub frm_tolerance_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Rbt_Tamb_RH50.Checked = True
        Me.TabControl1.SelectedIndex = 0
    End Sub

    Private Sub frm_tolerance_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Centres the control within TabControl1's width. CInt rounds half to even, so a width of
        ' 800 and a panel width of 301 give 249.5, which becomes 250.
        Me.Panel0_2.Left = CInt(Me.TabControl1.Width / 2 - Me.Panel0_2.Width / 2)
        Me.TabControl2.Left = CInt(Me.TabControl1.Width / 2 - Me.TabControl2.Width / 2)
        affichage_elements()
    End Sub

End Class
