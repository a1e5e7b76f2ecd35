' Declares, in one part of a partial Windows Forms form, the controls the form shows: nineteen
' text boxes, two panels and forty-two labels. Each is declared WithEvents, so any method in this
' class whose Handles clause names one of these fields is attached when the field is assigned and
' detached when it is reassigned. Until a field is assigned it holds Nothing, and any member
' access on it throws NullReferenceException. Because the class is Friend, the Public fields can
' be read or replaced only by code in the same assembly.
Partial Friend Class frm_moule
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' All nineteen text boxes share the pattern aff_&lt;name&gt;1_M. Code that walks them by name
    ''' must follow this exact spelling, including the mixed case of aff_Z1_M and aff_Pz1_M.
    ''' </summary>
    Public WithEvents aff_mn1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_rf1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_ra1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_df1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_da1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_sens1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_wkt1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_wkn1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_k1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_st1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_sn1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_at1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_an1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_Z1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_beta1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_mt1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_x1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_dp1_M As System.Windows.Forms.TextBox
    Public WithEvents aff_Pz1_M As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the first of the two panels, and both are Private, unlike every other control here.
    ''' Code in any part of this partial class can still reach them, but code in other classes
    ''' cannot.
    ''' </summary>
    Private WithEvents Panel12 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The fourteen labels from here to Panel11 form seven pairs. Each number appears once plain
    ''' and once with the _1_ infix, so 3040 has both affichage_texte1_3040 and
    ''' affichage_texte1_1_3040.
    ''' </summary>
    Public WithEvents affichage_texte1_3040 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3044 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3046 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3042 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3026 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3028 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3034 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3046 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3044 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3040 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3034 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3028 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3026 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3042 As System.Windows.Forms.Label
    Private WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Only 3006 and 3008 have a _bis variant, and each exists only in the _1_ form. Code that
    ''' builds label names from numbers must treat these two as special cases.
    ''' </summary>
    Public WithEvents affichage_texte1_1_3008_bis As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3008 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3006_bis As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3000 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3022 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3020 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3018 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3016 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3014 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3012 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3010 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_1_3000 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3008 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3010 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3012 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3014 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3022 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3020 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3018 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3016 As System.Windows.Forms.Label
    ''' <summary>
    ''' Among the labels declared here, 3308 and 3620 are the only numbers that have no _1_ twin.
    ''' </summary>
    Public WithEvents affichage_texte1_3308 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3620 As System.Windows.Forms.Label
#End Region
End Class
