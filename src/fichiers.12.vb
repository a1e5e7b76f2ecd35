' Captures part of the screen over the main MDI window into bitmap files under DOCS\print, for an
' HTML report. Both routines first collapse the side menu if its toggle reads "<<". They then
' scale window coordinates by echelle_ecran and shift them inward by marge_ecran. Next they copy
' that screen region into a bitmap and save it. The module-level point1, point2, echelle_ecran and
' marge_ecran are overwritten on each call.
Imports System.Drawing.Imaging

Partial Module fichiers

    Sub HTML_affichage_reducteur()
        Dim fantome As Bitmap
        Dim g As Graphics
        Dim ecran_fantome As Size
        My.Forms.MDIdenture.zone_information.Visible = False
        If My.Forms.MDIdenture.Button000.Text = "<<" Then My.Forms.MDIdenture.Afficher_Cacher_MenuTrain(Nothing, New EventArgs())
        ' Screen scale factor: for example, taille_ecran 1920 over a 1280-pixel working area gives
        ' 1.5, so an 800-pixel-wide form yields a 1190-pixel capture (800*1.5-10).
        echelle_ecran = taille_ecran / Screen.PrimaryScreen.WorkingArea.Width
        marge_ecran = 10
        With My.Forms.frm_reducteur
            ecran_fantome = New Size(.Width * echelle_ecran - marge_ecran, .Height * echelle_ecran - marge_ecran)
            fantome = New Bitmap(CInt(.Width * echelle_ecran - marge_ecran), CInt(.Height * echelle_ecran - marge_ecran))
            g = Graphics.FromImage(fantome)
            ' The origin starts to the right of the left layout panel and below the tab strip,
            ' including its header height, so those are excluded from the capture.
            point1 = (marge_ecran + My.Forms.MDIdenture.Left + My.Forms.MDIdenture.TableLayoutPanel_001.Width) * echelle_ecran
            point2 = (marge_ecran + My.Forms.MDIdenture.Top + My.Forms.MDIdenture.TabControlMenu1.Height + My.Forms.MDIdenture.TabControlMenu1.ItemSize.Height) * echelle_ecran
        End With
        ' Capture size and origin are computed before the reducer view is shown, so they come from
        ' frm_reducteur's current size.
        My.Forms.MDIdenture.mnuAffichReducteur(Nothing, New EventArgs())
        My.Forms.MDIdenture.ActiveMdiChild.BackColor = Color.White
        ' Refresh repaints the white background before the screen copy, so stale pixels are not
        ' captured.
        My.Forms.MDIdenture.ActiveMdiChild.Refresh()
        g.CopyFromScreen(point1, point2, 0, 0, ecran_fantome)
        fantome.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_0.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
        My.Forms.MDIdenture.ActiveMdiChild.BackColor = My.Forms.MDIdenture.BackColor
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
        F = FreeFile()
        ' Append mode creates rapport.htm if absent and keeps any earlier entries.
        FileOpen(F, FileFichier, OpenMode.Append)
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & My.Forms.MDIdenture.Label002.Text & "</u></b></font></p>")
        ' The image is shown at a fixed width of 820 whatever its captured pixel size.
        PrintLine(F, "<p align=" & Chr(34) & "center" & Chr(34) & "><IMG SRC=" & Chr(34) & "page_0.bmp" & Chr(34) & " width=" & Chr(34) & "820" & Chr(34) & "></p>")
        PrintLine(F, "<hr align=" & Chr(34) & "center" & Chr(34) & " noshade width=" & Chr(34) & "100%" & Chr(34) & " size=" & Chr(34) & "1" & Chr(34) & ">")
        FileClose(F)
    End Sub

    Sub HTML_creation_image()
        If My.Forms.MDIdenture.Button000.Text = "<<" Then My.Forms.MDIdenture.Afficher_Cacher_MenuTrain(Nothing, New EventArgs())
        My.Forms.frm_tracage.Panel20.Visible = False
        My.Forms.frm_tracage.Panel7.Visible = False
        My.Forms.frm_tracage.BringToFront()
        My.Forms.frm_tracage.image_dent.Refresh()
        My.Forms.frm_tracage.retracage_dessin(Nothing, New EventArgs())
        echelle_ecran = taille_ecran / Screen.PrimaryScreen.WorkingArea.Width
        marge_ecran = 15


        Dim ecran_principal = New Size(My.Forms.frm_tracage.image_dent.Width * echelle_ecran - marge_ecran, My.Forms.frm_tracage.image_dent.Height * echelle_ecran - marge_ecran)
        Dim fantome = New Bitmap(CInt(My.Forms.frm_tracage.image_dent.Width * echelle_ecran - marge_ecran), CInt(My.Forms.frm_tracage.image_dent.Height * echelle_ecran - marge_ecran))
        Dim g As Graphics = Graphics.FromImage(fantome)
        ' Child Left and Top are relative to their containers, so the form and picture offsets are
        ' added to reach screen coordinates.
        point1 = (marge_ecran + My.Forms.MDIdenture.Left + My.Forms.MDIdenture.TableLayoutPanel_001.Width + My.Forms.frm_tracage.Left + My.Forms.frm_tracage.image_dent.Left) * echelle_ecran
        point2 = (marge_ecran + My.Forms.MDIdenture.Top + My.Forms.MDIdenture.TabControlMenu1.Height + My.Forms.MDIdenture.TabControlMenu1.ItemSize.Height + My.Forms.frm_tracage.Top + My.Forms.frm_tracage.image_dent.Top) * echelle_ecran
        g.CopyFromScreen(point1, point2, 0, 0, ecran_principal)
        fantome.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
        ' Panel7 is shown again, but Panel20 stays hidden.
        My.Forms.frm_tracage.Panel7.Visible = True
        My.Forms.frm_tracage.affichage_elements()
    End Sub


End Module
