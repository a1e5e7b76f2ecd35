''' <summary>
''' Exports the report: loading takes the icon and colour from MDIdenture and the captions from
''' texte_objets, Browse fills aff_fichier_export through SaveFileDialog1, and OK passes that path
''' to export_rapport. OK and Cancel both close the window; OK returns DialogResult.OK even when
''' nothing was written.
''' </summary>
Public Class Dialog2

    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MDIdenture.Icon
        Me.BackColor = MDIdenture.BackColor
        affichage_texte()
    End Sub

    Public Sub affichage_texte()
        ' A caption lookup that fails is skipped, and the later captions are still set.
        On Error Resume Next
        affichage_texte_1807.Text = texte_objets(1807)
        Me.Text = texte_objets(1808)
        OK_Button.Text = texte_objets(2010)
        Cancel_Button.Text = texte_objets(2020)
    End Sub

    Private Sub Button_parcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_parcourir.Click
        ' The file name is reset at each browse; a cancelled browse leaves aff_fichier_export
        ' unchanged.
        SaveFileDialog1.FileName = "rapport.htm"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then aff_fichier_export.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Any other type_version gets an information message and writes nothing.
        If type_version = 160459 Or type_version = 21158 Then
            ' With no path yet, the browse dialog opens once; if it is cancelled the box stays
            ' empty and nothing is exported.
            If aff_fichier_export.Text = "" Then Button_parcourir_Click(Nothing, New System.EventArgs())
            If aff_fichier_export.Text <> "" Then export_rapport(aff_fichier_export.Text)
        Else
            message = texte_objets(6080)
            MsgBox(message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, titre_logiciel)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies DOCS\print\rapport.htm to FileName and, next to it, every image the report links by
    ''' its bare file name (logos and captures written beside rapport.htm).
    ''' </summary>
    Public Sub export_rapport(ByVal FileName As String)
        On Error GoTo Save_Err
        Dim dossier_rapport As String = My.Application.Info.DirectoryPath & "\DOCS\print\"
        Dim dossier_export As String = System.IO.Path.GetDirectoryName(FileName)
        ' Any error in the read or in a copy jumps to Save_Err; files already copied stay in
        ' place.
        Dim contenu As String = My.Computer.FileSystem.ReadAllText(dossier_rapport & "rapport.htm", System.Text.Encoding.Default)

        FileCopy(dossier_rapport & "rapport.htm", FileName)
        ' Only quoted src values without a slash or backslash match, case-insensitively:
        ' src="logo.png" is copied, src="img/logo.png" is not.
        For Each lien As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(contenu, "src=""([^""\\/]+)""", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim image As String = lien.Groups(1).Value
            If My.Computer.FileSystem.FileExists(dossier_rapport & image) Then
                FileCopy(dossier_rapport & image, System.IO.Path.Combine(dossier_export, image))
            End If
        Next
        Exit Sub

Save_Err:
        message = texte_objets(6200)
        ' message: Problème lors de l'enregistrement.
        MsgBox(message & " error 594", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
    End Sub

End Class
