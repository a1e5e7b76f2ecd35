' When any of four controls changes mouse capture, shows message 6680 and returns focus to
' aff_ISO53 if a conflicting state holds.
Partial Class frm2_roue
    Inherits System.Windows.Forms.Form

    Private Sub utilisation_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_An.MouseCaptureChanged, aff_formePied2.MouseCaptureChanged, aff_formeTete2.MouseCaptureChanged, aff_rf2.MouseCaptureChanged


        ' Controls are told apart by comparing the late-bound Name, not references.
        Dim nom_comboBox As Object = sender.name


        '//     Pratiquement à saisir un rayon de pied ?         ('1578ISO53
        If nom_comboBox = aff_rf2.Name OrElse _
                nom_comboBox = aff_formePied2.Name OrElse _
                nom_comboBox = aff_formeTete2.Name Then

            ' Warns only while aff_ISO53 is checked.
            If aff_ISO53.Checked Then
                MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                aff_ISO53.Select()
            End If


            '//     An est calculé ?         ('1578ISO53
        ElseIf nom_comboBox = aff_An.Name Then

            ' Tests text colour alone; any colour other than Black skips the warning.
            If aff_An.ForeColor = Color.Black Then
                MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                aff_ISO53.Select()
            End If

        End If


    End Sub


End Class
