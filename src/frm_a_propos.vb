' On load, the form takes the icon and background colour of the MDI parent, shows the version as
' major.minor.build, and sets which labels, icons and e_mail link are visible from type_modele. It
' then fills the numbered labels from texte_objets. Clicking the button or the form background
' closes it, and e_mail closes it and calls the parent's logo handler.
Option Strict Off
Option Explicit On
Friend Class frm_a_propos
    Private Sub frm_a_propos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Affichage de l'icone
        Me.Icon = MDIdenture.Icon
        ' Titre logiciel
        Me.Text = titre_logiciel
        'couleur du fond identique à celle de la mdi
        Me.BackColor = MDIdenture.BackColor


        affichage_texte_4.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        affichage_texte_1.Text = "version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & " pour Windows"
        'Selon le programme installé:
        Select Case type_modele
            ' Only these two values are handled; for any other value the labels keep their
            ' designer text and visibility.
            Case Is = "SM6"

                affichage_texte_2.Text = "Création Paul MARTIN"
                affichage_texte_1.Visible = True
                affichage_texte_2.Visible = True
                Image_icone1.Visible = True
                avertissement.Visible = False
                e_mail.Visible = False

            Case Is = "GE6"
                affichage_texte_2.Text = "SelleLia"
                affichage_texte_1.Visible = True
                affichage_texte_2.Visible = True
                Image_icone2.Visible = True
                avertissement.Visible = True
                e_mail.Visible = True

        End Select

        ' This runs after the Select, so the texts are filled for every model.
        affichage_texte()
    End Sub

    Sub affichage_texte()
        ' Routine texte formulaire de l'application
        On Error Resume Next
        ' On Error Resume Next skips any failing index and goes on to the next label, so that
        ' label keeps its previous text.
        affichage_texte_1110.Text = texte_objets(1110)
        affichage_texte_1120.Text = texte_objets(1120)
        affichage_texte_1130.Text = texte_objets(1130)
        affichage_texte_1140.Text = texte_objets(1140)
        affichage_texte_1150.Text = texte_objets(1150)
        affichage_texte_1160.Text = texte_objets(1160)
        affichage_texte_1170.Text = texte_objets(1170)
    End Sub

    ''' <summary>
    ''' It also handles MyBase.Click, so a click on the bare form closes it too.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click, MyBase.Click
        Me.Close()
    End Sub

    Private Sub icone_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image_icone1.DoubleClick, Image_icone2.DoubleClick
        ' This is the same text as the SM6 case, so for GE6 a double-click replaces the second
        ' label.
        affichage_texte_2.Text = "Création Paul MARTIN"
    End Sub

    Private Sub e_mail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles e_mail.Click
        Me.Close()
        ' This runs after Close with a Nothing sender and works on the MDI parent, not on this
        ' form.
        MDIdenture.mnuAffichLogoLogiciel(Nothing, New System.EventArgs())
    End Sub

End Class
