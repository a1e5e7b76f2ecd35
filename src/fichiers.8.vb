' Exports gear-inspection results to disk. One routine writes the ISO 1328 tolerance values shown
' on the control form into a comma-delimited text file, with one block per gear: the first two
' gears always, and a third only for the epicycloidal gear type. The other routine copies an
' export file that already exists in the application's DOCS folder to a location the user picks.
' Both routines share module-level state (the file number F, the message string, the texte_objets
' text table and titre_logiciel). Every error is routed to a local handler that reports a save
' problem with a routine-specific code.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Module fichiers

    ''' <summary>
    ''' The caller supplies the target path, and the routine never reassigns it. Data comes only
    ''' from the current Text of frm_controle controls, so that form must already show computed
    ''' values. Each data line holds a label, a second label and the value for the current gear,
    ''' separated by commas.
    ''' </summary>
    Public Sub SaveFile_Tolerance_ISO1328_TXT(ByRef FileName As String)
        '=========================================================================
        ' procedure de sauvegarde des tolérances ISO 1328
        '========================================================================
        On Error GoTo Save_Err

        ' F is module-level so that the error handler can close the same file number. FreeFile
        ' returns a number not currently in use, so it must be called before FileOpen.
        F = FreeFile()

        ' Output mode creates the file or replaces its previous content. A bad path or a locked
        ' file raises an error that jumps to Save_Err.
        FileOpen(F, FileName, OpenMode.Output, , OpenShare.Default, -1)
        ' The import instructions come first in French and then in English. These lines contain no
        ' comma, so the spreadsheet keeps each one in a single column above the data.
        PrintLine(F, "Fichier importable dans un tableur Excel")
        PrintLine(F)
        PrintLine(F, "Procédure d'importation:")
        PrintLine(F, "Cliquez sur 'Fichier' > 'Ouvrir' puis sur 'Type de fichiers' > 'Tous les fichiers'")
        PrintLine(F, "Sélectionner votre fichier")
        PrintLine(F, "Dans l'assistant d'importation de texte cliquez sur 'Délimité' puis 'Suivant'")
        PrintLine(F, "Choisissez le délimiteur 'Virgule' puis 'Terminer'")
        PrintLine(F)

        PrintLine(F, "File can be imported into an Excel sheet")
        PrintLine(F)
        PrintLine(F, "Import procedure: ")
        PrintLine(F, "Click on 'File' > 'Open' Then on 'Type of files' > 'All files'")
        PrintLine(F, "Select your file")
        PrintLine(F, "In the text import wizard click on 'Delimited' then 'Next'")
        PrintLine(F, "Choose 'Comma' delimiter then 'OK'")
        PrintLine(F)


        ' The title line is followed by a blank line, and then the first gear block, headed by its
        ' own caption control.
        PrintLine(F, frm_controle.affichage_texte51_3959.Text)
        PrintLine(F)
        PrintLine(F, frm_controle.affichage_texte51_1216.Text)
        ' Each row is built from two Print calls, each followed by a comma element, and then a
        ' PrintLine for the value. This keeps the three fields on one line so the import wizard
        ' can split them on commas.
        Print(F, frm_controle.affichage_texte51_3960.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3960.Text, ",")
        ' The first block reads the value controls whose names end in 1, such as the quality,
        ' diameter, module and face width, followed by the tolerance results.
        PrintLine(F, frm_controle.aff_qualite1.Text)
        Print(F, frm_controle.affichage_texte51_3034.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3034.Text, ",")
        PrintLine(F, frm_controle.aff_d1.Text)
        Print(F, frm_controle.affichage_texte51_3002.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3002.Text, ",")
        PrintLine(F, frm_controle.aff_mn1.Text)
        Print(F, frm_controle.affichage_texte51_3048.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3048.Text, ",")
        PrintLine(F, frm_controle.aff_b1.Text)
        Print(F, frm_controle.affichage_texte51_3961.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3961.Text, ",")
        PrintLine(F, frm_controle.aff_Pt_fpT1.Text)
        Print(F, frm_controle.affichage_texte51_3962.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3962.Text, ",")
        PrintLine(F, frm_controle.aff_Gd_FpT1.Text)
        Print(F, frm_controle.affichage_texte51_3963.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3963.Text, ",")
        PrintLine(F, frm_controle.aff_fHalphaT1.Text)
        Print(F, frm_controle.affichage_texte51_3964.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3964.Text, ",")
        PrintLine(F, frm_controle.aff_ffalphaT1.Text)
        Print(F, frm_controle.affichage_texte51_3965.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3965.Text, ",")
        PrintLine(F, frm_controle.aff_FalphaT1.Text)
        Print(F, frm_controle.affichage_texte51_3966.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3966.Text, ",")
        PrintLine(F, frm_controle.aff_fHbetaT1.Text)
        Print(F, frm_controle.affichage_texte51_3967.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3967.Text, ",")
        PrintLine(F, frm_controle.aff_ffbetaT1.Text)
        Print(F, frm_controle.affichage_texte51_3968.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3968.Text, ",")
        PrintLine(F, frm_controle.aff_FbetaT1.Text)
        Print(F, frm_controle.affichage_texte51_3969.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3969.Text, ",")
        PrintLine(F, frm_controle.aff_Fr1.Text)
        Print(F, frm_controle.affichage_texte51_3970.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3970.Text, ",")
        PrintLine(F, frm_controle.aff_Gd_Fi1.Text)
        Print(F, frm_controle.affichage_texte51_3971.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3971.Text, ",")
        PrintLine(F, frm_controle.aff_Pt_fi1.Text)

        ' The blank lines separate the gear blocks so that they stay visually distinct once the
        ' file is imported.
        PrintLine(F)

        PrintLine(F)
        ' The second block reuses exactly the same label controls as the first and swaps only the
        ' value controls for those ending in 2. Rows must stay in the same order in every block so
        ' that the columns line up.
        PrintLine(F, frm_controle.affichage_texte51_1221.Text)
        Print(F, frm_controle.affichage_texte51_3960.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3960.Text, ",")
        PrintLine(F, frm_controle.aff_qualite2.Text)
        Print(F, frm_controle.affichage_texte51_3034.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3034.Text, ",")
        PrintLine(F, frm_controle.aff_d2.Text)
        Print(F, frm_controle.affichage_texte51_3002.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3002.Text, ",")
        PrintLine(F, frm_controle.aff_mn2.Text)
        Print(F, frm_controle.affichage_texte51_3048.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3048.Text, ",")
        PrintLine(F, frm_controle.aff_b2.Text)
        Print(F, frm_controle.affichage_texte51_3961.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3961.Text, ",")
        PrintLine(F, frm_controle.aff_Pt_fpT2.Text)
        Print(F, frm_controle.affichage_texte51_3962.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3962.Text, ",")
        PrintLine(F, frm_controle.aff_Gd_FpT2.Text)
        Print(F, frm_controle.affichage_texte51_3963.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3963.Text, ",")
        PrintLine(F, frm_controle.aff_fHalphaT2.Text)
        Print(F, frm_controle.affichage_texte51_3964.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3964.Text, ",")
        PrintLine(F, frm_controle.aff_ffalphaT2.Text)
        Print(F, frm_controle.affichage_texte51_3965.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3965.Text, ",")
        PrintLine(F, frm_controle.aff_FalphaT2.Text)
        Print(F, frm_controle.affichage_texte51_3966.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3966.Text, ",")
        PrintLine(F, frm_controle.aff_fHbetaT2.Text)
        Print(F, frm_controle.affichage_texte51_3967.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3967.Text, ",")
        PrintLine(F, frm_controle.aff_ffbetaT2.Text)
        Print(F, frm_controle.affichage_texte51_3968.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3968.Text, ",")
        PrintLine(F, frm_controle.aff_FbetaT2.Text)
        Print(F, frm_controle.affichage_texte51_3969.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3969.Text, ",")
        PrintLine(F, frm_controle.aff_Fr2.Text)
        Print(F, frm_controle.affichage_texte51_3970.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3970.Text, ",")
        PrintLine(F, frm_controle.aff_Gd_Fi2.Text)
        Print(F, frm_controle.affichage_texte51_3971.Text, ",")
        Print(F, frm_controle.affichage_texte51_1_3971.Text, ",")
        PrintLine(F, frm_controle.aff_Pt_fi2.Text)
        PrintLine(F)

        PrintLine(F)
        ' The third block is written only when type_engrenage equals "epicycloidal". For any other
        ' value, the file ends after the second block and its trailing blank lines.
        If type_engrenage = "epicycloidal" Then
            ' This block mirrors the first two, using value controls ending in 3 and its own
            ' caption control.
            PrintLine(F, frm_controle.affichage_texte51_1222.Text)
            Print(F, frm_controle.affichage_texte51_3960.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3960.Text, ",")
            PrintLine(F, frm_controle.aff_qualite3.Text)
            Print(F, frm_controle.affichage_texte51_3034.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3034.Text, ",")
            PrintLine(F, frm_controle.aff_d3.Text)
            Print(F, frm_controle.affichage_texte51_3002.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3002.Text, ",")
            PrintLine(F, frm_controle.aff_mn3.Text)
            Print(F, frm_controle.affichage_texte51_3048.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3048.Text, ",")
            PrintLine(F, frm_controle.aff_b3.Text)
            Print(F, frm_controle.affichage_texte51_3961.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3961.Text, ",")
            PrintLine(F, frm_controle.aff_Pt_fpT3.Text)
            Print(F, frm_controle.affichage_texte51_3962.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3962.Text, ",")
            PrintLine(F, frm_controle.aff_Gd_FpT3.Text)
            Print(F, frm_controle.affichage_texte51_3963.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3963.Text, ",")
            PrintLine(F, frm_controle.aff_fHalphaT3.Text)
            Print(F, frm_controle.affichage_texte51_3964.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3964.Text, ",")
            PrintLine(F, frm_controle.aff_ffalphaT3.Text)
            Print(F, frm_controle.affichage_texte51_3965.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3965.Text, ",")
            PrintLine(F, frm_controle.aff_FalphaT3.Text)
            Print(F, frm_controle.affichage_texte51_3966.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3966.Text, ",")
            PrintLine(F, frm_controle.aff_fHbetaT3.Text)
            Print(F, frm_controle.affichage_texte51_3967.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3967.Text, ",")
            PrintLine(F, frm_controle.aff_ffbetaT3.Text)
            Print(F, frm_controle.affichage_texte51_3968.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3968.Text, ",")
            PrintLine(F, frm_controle.aff_FbetaT3.Text)
            Print(F, frm_controle.affichage_texte51_3969.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3969.Text, ",")
            PrintLine(F, frm_controle.aff_Fr3.Text)
            Print(F, frm_controle.affichage_texte51_3970.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3970.Text, ",")
            PrintLine(F, frm_controle.aff_Gd_Fi3.Text)
            Print(F, frm_controle.affichage_texte51_3971.Text, ",")
            Print(F, frm_controle.affichage_texte51_1_3971.Text, ",")
            PrintLine(F, frm_controle.aff_Pt_fi3.Text)
            PrintLine(F)

            PrintLine(F)
        End If

        ' Closing the file on the success path writes out the buffered output. The Exit Sub that
        ' follows keeps execution from falling into the error handler.
        FileClose(F)

        Exit Sub

' The handler closes F so that a failure in the middle of writing does not leave the file number
' held open. Code 593 in the message tells this routine apart from others that show the same text
' 6200.
Save_Err:
        FileClose(F)
        message = texte_objets(6200)
        ' message: Problème lors de l'enregistrement.
        MsgBox(message & " error 593", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
    End Sub
    ''' <summary>
    ''' Saves the tooth profile by copying a file that another part of the program wrote beforehand,
    ''' rather than generating any content here. The source file is named from NoLogicielOuvert
    ''' inside the DOCS folder under the application directory.
    ''' </summary>
    Public Sub SaveFile_export_profil()
        '==============================================================
        ' sauvegarde du profil de la denture
        '==============================================================
        On Error GoTo Save_Err

        ' Only these two type_version values enable the export. Any other value shows the
        ' restricted-option message from text 6080 and returns without touching any file.
        If type_version = 160459 Or type_version = 21158 Then
            ' The filter string holds two pairs, text files and all files. FilterIndex is 1-based,
            ' so the value 1 preselects the .txt pair.
            MDIdenture.SaveFileDialog0.Filter = "Fichiers texte (*.txt)|*.txt|Tous fichiers (*.*)|*.*"
            MDIdenture.SaveFileDialog0.FilterIndex = 1
            ' If the user cancels, nothing is copied and the routine simply exits.
            If MDIdenture.SaveFileDialog0.ShowDialog = Windows.Forms.DialogResult.OK Then
                FileTMP = MDIdenture.SaveFileDialog0.FileName
                ' A missing source file or an unwritable destination raises an error that goes to
                ' Save_Err. FileTMP keeps the chosen path after the routine returns.
                FileCopy(My.Application.Info.DirectoryPath & "\DOCS\export_" & NoLogicielOuvert & ".tmp", FileTMP)
            End If
        Else
            message = texte_objets(6080)
            ' message: Option disponible uniquement dans la version professionnelle ISO6336
            MsgBox(message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, titre_logiciel)
            Exit Sub
        End If

        Exit Sub
        '-------------------------------------------------------
        ' erreur produites dans ce module
        '-------------------------------------------------------
Save_Err:
        ' No file is opened in this routine, so the handler only reports the failure, using code
        ' 250 to distinguish it from the tolerance export.
        message = texte_objets(6200)
        ' message: Problème lors de l'enregistrement.
        MsgBox(message & " error 250", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
    End Sub

End Module
