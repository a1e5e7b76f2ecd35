Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public fields can be read and replaced from any assembly that references this one, while the
    ''' Friend fields stay within this assembly, so renaming or narrowing a Public field can break
    ''' outside callers.
    ''' </summary>
    Public WithEvents nom_3 As Label
    ''' <summary>
    ''' The numeric suffixes on these fields are declared out of order, and code reaches each
    ''' control by its field name, so reordering or regrouping these declarations changes nothing at
    ''' run time.
    ''' </summary>
    Public WithEvents nom_10 As Label
    Public WithEvents nom_2 As Label
    Public WithEvents nom_11 As Label
    Public WithEvents nom_9 As Label
    Public WithEvents nom_12 As Label
    Public WithEvents nom_13 As Label
    Public WithEvents nom_1 As Label
    ''' <summary>
    ''' Because the field is WithEvents, any method with a Handles clause naming it follows whatever
    ''' control is stored here: assigning a new Label moves those handlers to it, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Public WithEvents Label8 As Label
    Public WithEvents barre14 As Label
    Public WithEvents barre7 As Label
    Public WithEvents barre8 As Label
    Public WithEvents barre5 As Label
    Public WithEvents barre6 As Label
    Public WithEvents barre3 As Label
    Public WithEvents barre4 As Label
    Public WithEvents barre1 As Label
    Public WithEvents barre2 As Label
    Public WithEvents barre10 As Label
    Public WithEvents barre9 As Label
    Public WithEvents barre12 As Label
    Public WithEvents barre11 As Label
    Public WithEvents barre13 As Label
    ''' <summary>
    ''' The ligne fields run from 0 through 9, ten in all, while the barre and valeur fields each
    ''' run from 1 through 14.
    ''' </summary>
    Public WithEvents ligne_0 As Label
    Public WithEvents ligne_9 As Label
    Public WithEvents ligne_6 As Label
    Public WithEvents ligne_5 As Label
    Public WithEvents ligne_4 As Label
    Public WithEvents ligne_8 As Label
    Public WithEvents ligne_7 As Label
    Public WithEvents ligne_1 As Label
    Public WithEvents ligne_2 As Label
    Public WithEvents ligne_3 As Label
    Public WithEvents Label9 As Label
    Public WithEvents affichage_texte_20 As Label
    Public WithEvents Label10 As Label
    Public WithEvents valeur_7 As Label
    Public WithEvents valeur_8 As Label
    Public WithEvents valeur_5 As Label
    Public WithEvents valeur_6 As Label
    Public WithEvents valeur_3 As Label
    Public WithEvents valeur_4 As Label
    Public WithEvents valeur_1 As Label
    Public WithEvents valeur_2 As Label
    Public WithEvents valeur_10 As Label
    Public WithEvents valeur_9 As Label
    Public WithEvents valeur_12 As Label
    Public WithEvents valeur_11 As Label
    Public WithEvents valeur_13 As Label
    Public WithEvents valeur_14 As Label
    Public WithEvents affichage_texte_2_6 As Label
    Public WithEvents affichage_texte_1_6 As Label
    Public WithEvents affichage_texte_1_4 As Label
    Public WithEvents affichage_texte_2_4 As Label
    Public WithEvents affichage_texte_1_5 As Label
    Public WithEvents affichage_texte_2_5 As Label
    ''' <summary>
    ''' A Click handler bound through Handles Button11 stays attached only while this field holds
    ''' the button that was wired.
    ''' </summary>
    Public WithEvents Button11 As Button
    ''' <summary>
    ''' When both radio buttons share one container and keep AutoCheck on, checking one clears the
    ''' other, so code reading them normally finds at most one Checked.
    ''' </summary>
    Public WithEvents RadioButton2 As RadioButton
    Public WithEvents RadioButton1 As RadioButton
    Public WithEvents affichage_texte_1_3062 As Label
    Public WithEvents affichage_texte_1_3364 As Label
    ''' <summary>
    ''' These TextBox fields come in Z1 and Z2 pairs for suffixes 3 through 6; their Text is free
    ''' user input, so numeric use must parse it and cope with an empty box.
    ''' </summary>
    Public WithEvents aff_Z2_6 As TextBox
    Public WithEvents aff_Z1_6 As TextBox
    Public WithEvents aff_Z2_5 As TextBox
    Public WithEvents aff_Z1_5 As TextBox
    Public WithEvents aff_Z2_4 As TextBox
    Public WithEvents aff_Z1_4 As TextBox
    Public WithEvents aff_Z2_3 As TextBox
    Public WithEvents aff_Z1_3 As TextBox
End Class
