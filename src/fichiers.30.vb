' Builds an XHTML page with an embedded X3D scene of the current gear set and writes it to
' DOCS\X3D\dessin3D.xhtml under the application folder. Colours, transparencies, speed, offsets
' and display options come from frm_tracage, and the gear data comes from shared module variables.
' The scene holds five orthographic viewpoints, one TimeSensor started by a TouchSensor click, and
' interpolators whose keyframe angles are computed here from the tooth counts. Each element is
' written as a placement transform around a rotating transform that holds one tooth shape, copied
' with USE, plus optional pitch circles. Element 2's tooth phase, backlash and helix shift are
' folded into decal_rot_3D before its group is written. The epicycloidal case nests element 2 and
' its copies in a frame turned by a fourth interpolator and adds element 3.
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Module fichiers


    '---------------------------------------------------------------------
    ' enregistrement fichier X3D/xhtml dessin3D.xhtml
    '---------------------------------------------------------------------
    Public Sub XHTML_dessin3D()

        ' From here on, a runtime error in this sub, or one not handled inside the routines it
        ' calls, jumps to erreur. That block closes the file and reports the failure.
        On Error GoTo erreur

        ' Each channel (0 to 255) is mapped to the 0 to 1 range of X3D colours and rounded to two
        ' decimals, then joined with spaces. For example R=255, G=128, B=0 gives 1, 0.50196
        ' rounded to 0.5, and 0, so "1 0.5 0".
        X3D_red = CInt(frm_tracage.X3D_color1.BackColor.R) / 255
        X3D_green = CInt(frm_tracage.X3D_color1.BackColor.G) / 255
        X3D_blue = CInt(frm_tracage.X3D_color1.BackColor.B) / 255
        X3D_color1 = Round(X3D_red, 2) & " " & Round(X3D_green, 2) & " " & Round(X3D_blue, 2)

        ' The same mapping is used for element 2's colour. It reuses the X3D_red/green/blue
        ' scratch variables, which keep only the last colour after these blocks.
        X3D_red = CInt(frm_tracage.X3D_color2.BackColor.R) / 255
        X3D_green = CInt(frm_tracage.X3D_color2.BackColor.G) / 255
        X3D_blue = CInt(frm_tracage.X3D_color2.BackColor.B) / 255
        X3D_color2 = Round(X3D_red, 2) & " " & Round(X3D_green, 2) & " " & Round(X3D_blue, 2)

        X3D_red = CInt(frm_tracage.X3D_color3.BackColor.R) / 255
        X3D_green = CInt(frm_tracage.X3D_color3.BackColor.G) / 255
        X3D_blue = CInt(frm_tracage.X3D_color3.BackColor.B) / 255
        X3D_color3 = Round(X3D_red, 2) & " " & Round(X3D_green, 2) & " " & Round(X3D_blue, 2)

        ' Val reads the leading number of the text and yields 0 for empty or non-numeric text,
        ' which gives a fully opaque material. The value is then clamped to X3D's 0 to 1
        ' transparency range, so 1.7 becomes 1 and -0.2 becomes 0.
        X3D_transparence1 = CSng(Val(frm_tracage.X3D_transparence1.Text))
        If X3D_transparence1 < 0 Then X3D_transparence1 = 0
        If X3D_transparence1 > 1 Then X3D_transparence1 = 1
        X3D_transparence2 = CSng(Val(frm_tracage.X3D_transparence2.Text))
        If X3D_transparence2 < 0 Then X3D_transparence2 = 0
        If X3D_transparence2 > 1 Then X3D_transparence2 = 1
        X3D_transparence3 = CSng(Val(frm_tracage.X3D_transparence3.Text))
        If X3D_transparence3 < 0 Then X3D_transparence3 = 0
        If X3D_transparence3 > 1 Then X3D_transparence3 = 1

        ' The page always goes to the same path beside the executable. Its scripts, logo and
        ' btn_options_3D.png are referenced by bare file names, so a browser looks for them in
        ' that same folder. If the folder does not exist, FileOpen raises and control goes to
        ' erreur.
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\X3D\dessin3D.xhtml"
        F = FreeFile()
        ' OpenMode.Output truncates any earlier page. A run that fails part way therefore leaves
        ' only the lines written before the error.
        FileOpen(F, FileFichier, OpenMode.Output)

        PrintLine(F, "<!DOCTYPE html>")
        PrintLine(F, "<html xmlns = ""http://www.w3.org/1999/xhtml"" >")
        PrintLine(F, " ")
        PrintLine(F, "<head>")
        PrintLine(F, "  <title>SelleLia 3D</title>")
        PrintLine(F, "  <meta name='creator' content='SelleLia'/>")
        PrintLine(F, "  <meta name ='description' content='3D gear drawing for SelleLia software'/>")
        PrintLine(F, "  <meta name='created' content='25 decembre 2023'/>")
        PrintLine(F, "  <meta name ='modified' content='25 decembre 2023'/>")
        PrintLine(F, "  <meta name='identifier' content='http://www.software-site.example/index.htm'/>")
        PrintLine(F, "  <meta name ='generator' content='X3D, https://www.web3d.org/'/>")
        PrintLine(F, "  <meta http-equiv=""X-UA-Compatible"" content=""chrome=1, IE = edge""/>")
        PrintLine(F, "  <meta http-equiv=""Content-Type"" content=""text/html;charset=utf-8""/>")
        ' Script tags for both the local copies and the online copies of jQuery and X3DOM are
        ' written, local ones first.
        PrintLine(F, "  <script type = ""text/javascript"" src=""jquery.min.js""></script>")
        PrintLine(F, "  <script type = ""text/javascript"" src=""x3dom-full.js""></script>")
        PrintLine(F, "  <script type = ""text/javascript"" src=""https://ajax.googleapis.com/ajax/libs/jquery/3.2.1/jquery.min.js""></script>")
        PrintLine(F, "  <script type = ""text/javascript"" src=""https://x3dom.org/download/dev/x3dom-full.js""></script>")
        PrintLine(F, "  <link rel = ""icon"" href= ""logo_SelleLia.jpg"" />")
        PrintLine(F, " ")
        PrintLine(F, "<script type = ""text/javascript"" >")
        ' These functions find the X3D element through the id 'fenetreX3D' set on the X3D tag
        ' below. They step through the OrthoViewpoint list or frame the whole scene. The footer
        ' buttons call them by name, so the id and the function names must match in all three
        ' places.
        PrintLine(F, "function FunctionNextView()")
        PrintLine(F, "{")
        PrintLine(F, "  x3d_element = document.getElementById('fenetreX3D');")
        PrintLine(F, "  x3d_element.runtime.nextView();")
        PrintLine(F, "}")
        PrintLine(F, "function FunctionPrevView()")
        PrintLine(F, "{")
        PrintLine(F, "  x3d_element = document.getElementById('fenetreX3D');")
        PrintLine(F, "  x3d_element.runtime.prevView();")
        PrintLine(F, "}")
        PrintLine(F, "function FunctionShowAll()")
        PrintLine(F, "{")
        PrintLine(F, "  x3d_element = document.getElementById('fenetreX3D');")
        PrintLine(F, "  x3d_element.runtime.showAll();")
        PrintLine(F, "}")
        ' The statistics and debug toggles are written only when CheckBox0 is ticked. The footer
        ' checkboxes that call them use the same test, so the two blocks must be changed together.
        If frm_tracage.CheckBox0.Checked = True Then
            PrintLine(F, "  var showStatistics = false;")
            PrintLine(F, "  var showDebugLog = false;")
            PrintLine(F, " ")
            PrintLine(F, "function toggleOverlayStatistics()")
            PrintLine(F, "{")
            PrintLine(F, "  showStatistics = !showStatistics; // toggle")
            PrintLine(F, "  x3d_element = document.getElementById('fenetreX3D');")
            PrintLine(F, "  x3d_element.runtime.statistics(showStatistics);")
            PrintLine(F, "}")
            PrintLine(F, "function toggleShowDebugLogs()")
            PrintLine(F, "{")
            PrintLine(F, "  showDebugLog = !showDebugLog; // toggle")
            PrintLine(F, "  x3d_element = document.getElementById('fenetreX3D');")
            PrintLine(F, "  x3d_element.runtime.debug(showDebugLog);")
            PrintLine(F, "  document.getElementById(""details"").hidden = (!showDebugLog);")
            PrintLine(F, "}")
            PrintLine(F, " ")
        End If
        PrintLine(F, "</script>")
        PrintLine(F, "</head>")
        PrintLine(F, " ")

        PrintLine(F, "<body>")
        PrintLine(F, " ")
        PrintLine(F, "<!-- barre de titre -->")
        PrintLine(F, "<table style=""width:100%"" >")
        PrintLine(F, "  <tr>")
        PrintLine(F, "  <td style=""width: 100px; text-align: center; vertical-align: middle; background-color: rgb(240, 240, 240);"">")
        PrintLine(F, "  <img src=""logo_SelleLia.jpg"" alt=""logo SelleLia"" height=""30px""></img></td>")
        PrintLine(F, "  <td style=""font-family: Comic Sans MS; font-size: 20px; font-weight: bold; font-style: italic; color: rgb(255, 0, 0); text-align: left; "">" & "SelleLia" & "</td>")
        ' The localized title texte_objets(7200) is passed as its own PrintLine argument, between
        ' the opening and closing cell markup.
        PrintLine(F, "  <td style=""font-family: Verdana; font-size: 20px; font-weight: bold;  color: rgb(0, 0, 0); text-align: left;"">", texte_objets(7200), "</td>")
        PrintLine(F, "  </tr>")
        PrintLine(F, "</table>")
        PrintLine(F, " ")
        PrintLine(F, "<!-- modelisation 3D -->")
        PrintLine(F, "<table style=""width:100%"" >")
        PrintLine(F, "<tr>")
        PrintLine(F, "<td style=""text-align: center"">")
        PrintLine(F, " ")

        ' The id here is the one the script functions look up. The canvas is fixed at 1200 by 550
        ' pixels. vbCrLf splits the opening tag over two lines, which is still well-formed XML.
        PrintLine(F, "<X3D id ='fenetreX3D' profile='Immersive' version='4.0' xmlns:xsd='http://www.w3.org/2001/XMLSchema-instance' xsd:noNamespaceSchemaLocation='https://www.web3d.org/specifications/x3d-4.0.xsd'" _
        & vbCrLf & "PrimitiveQuality ='high' width='1200px' height='550px'>")
        PrintLine(F, " ")
        PrintLine(F, "<Scene>")
        ' EXAMINE lets the user orbit the model with the mouse, ANY allows the viewer's other
        ' modes, and speed scales navigation movement.
        PrintLine(F, "  <NavigationInfo type ='""EXAMINE"" ""ANY""' speed ='10'/>")
        ' Five orthographic viewpoints are written for each gear type. Each has an axis-angle
        ' orientation (1.570796 and 3.141592 are a quarter and a half turn; 2.356 and 0.78 are
        ' about three eighths and one eighth) and a square fieldOfView centred on the origin. '0 0
        ' 0 0' means no rotation. A type_engrenage not listed here writes no viewpoint at all.
        Select Case type_engrenage

            Case "exter"
                ' fieldOfView takes minX minY maxX maxY. The four numbers go in as separate
                ' arguments and rely on PrintLine to space them. With entraxe_w = 100 this gives
                ' -50 -50 50 50, a box one centre distance wide.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 0 -2.356' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 0 0 0.78' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")

            Case "inter"
                ' The internal pair gets a box twice as large, ±entraxe_w, so entraxe_w = 30 gives
                ' -30 -30 30 30.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 0 -2.356' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 0 0 0.78' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")

            Case "roue-vis"
                ' For the worm pair the rotation axes differ from view to view, and only vue4 uses
                ' the full ±entraxe_w box.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 1 1 -2.356' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 1 0 -0.78' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-1.0 * entraxe_w), (-1.0 * entraxe_w), (1.0 * entraxe_w), (1.0 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")

            Case "conique"
                ' Bevel views are sized from dtete2 instead of the centre distance. dtete2 = 80
                ' gives -40 -40 40 40.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 0 2.356' fieldOfView='", (-0.5 * dtete2), (-0.5 * dtete2), (0.5 * dtete2), (0.5 * dtete2), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 0 0 -0.78' fieldOfView='", (-0.5 * dtete2), (-0.5 * dtete2), (0.5 * dtete2), (0.5 * dtete2), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * dtete2), (-0.5 * dtete2), (0.5 * dtete2), (0.5 * dtete2), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='0 1 0 -1.570796' fieldOfView='", (-0.5 * dtete2), (-0.5 * dtete2), (0.5 * dtete2), (0.5 * dtete2), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 1.570796' fieldOfView='", (-0.5 * dtete2), (-0.5 * dtete2), (0.5 * dtete2), (0.5 * dtete2), "'/>")

            Case "gauche"
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 0 -2.356' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 1 0 0.78' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")

            Case "epicycloidal"
                ' Epicycloidal views take half of dpied3 on each side of the origin.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 0 -2.356' fieldOfView='", (-0.5 * dpied3), (-0.5 * dpied3), (0.5 * dpied3), (0.5 * dpied3), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 0 0 0.78' fieldOfView='", (-0.5 * dpied3), (-0.5 * dpied3), (0.5 * dpied3), (0.5 * dpied3), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * dpied3), (-0.5 * dpied3), (0.5 * dpied3), (0.5 * dpied3), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-0.5 * dpied3), (-0.5 * dpied3), (0.5 * dpied3), (0.5 * dpied3), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-0.5 * dpied3), (-0.5 * dpied3), (0.5 * dpied3), (0.5 * dpied3), "'/>")

            Case "cremaillere"
                ' The rack's first two views turn about the tilted axes (1 0 1) and (1 1 0). The
                ' other views match the spur layout.
                PrintLine(F, "  <OrthoViewpoint description ='vue1' orientation='1 0 1 1.570796' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue2' orientation='1 1 0 -2.356' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue3' orientation='0 0 0 0' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue4' orientation='1 0 0 1.570796' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")
                PrintLine(F, "  <OrthoViewpoint description ='vue5' orientation='1 0 0 3.141592' fieldOfView='", (-0.5 * entraxe_w), (-0.5 * entraxe_w), (0.5 * entraxe_w), (0.5 * entraxe_w), "'/>")

        End Select
        PrintLine(F, " ")
        PrintLine(F, "  <Background skyColor ='0.94 0.94 0.94'/>")
        PrintLine(F, " ")
        PrintLine(F, "<Group>")
        ' The rotation period is read from the speed box. Only the worm pair changes it, dividing
        ' by 10 and truncating, so 85 becomes 8 before the common clamp.
        X3D_vit_rotation = CSng(Val(frm_tracage.X3D_vitesse_rotation.Text))
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "epicycloidal", "conique"
                'ok
            Case "roue-vis"
                X3D_vit_rotation = Int(X3D_vit_rotation / 10)
            Case "cremaillere"
                'ok
        End Select
        ' cycleInterval is clamped to 1 to 40 seconds. An unreadable entry or 0 becomes 1, and 120
        ' becomes 40. This keeps the TimeSensor period positive, as X3D requires.
        If X3D_vit_rotation < 1 Then X3D_vit_rotation = 1
        If X3D_vit_rotation > 40 Then X3D_vit_rotation = 40
        ' The sensor starts disabled and loops. It is switched on through the ROUTE from the
        ' TouchSensor's isActive, so the parts turn only while a part is being pressed. Its
        ' fraction_changed runs from 0 to 1 each cycle and drives every interpolator.
        PrintLine(F, "<TimeSensor DEF='OrbitalTimeInterval' cycleInterval='", X3D_vit_rotation, "' enabled='false' loop='true'/>")
        ' Keyframe angles for the five keys 0, 0.25, 0.5, 0.75 and 1 are filled into X3D_w1 to
        ' X3D_w4 at indexes 1 to 5. Element 1 makes one full turn per cycle, and element 2 follows
        ' at nbdent1/nbdent2. The direction box then sets the signs; text other than "CCW" or "CW"
        ' leaves every value positive.
        Select Case type_engrenage
            Case "exter", "gauche", "conique"
                For i = 1 To 5
                    ' 2π·(i−1)·0.25 gives 0, 1.5708, 3.1416, 4.7124 and 6.2832. Dividing by
                    ' nbdent2/nbdent1 scales this by the tooth ratio, so nbdent1 = 20 and nbdent2
                    ' = 40 end element 2 at 3.1416, half a turn.
                    X3D_w1(i) = CSng(6.28318530717958 * ((i - 1) * 0.25))
                    X3D_w2(i) = CSng((X3D_w1(i)) / (nbdent2 / nbdent1))
                    ' The two parts of an external mesh turn in opposite senses. CCW keeps element
                    ' 1 positive and negates element 2; CW does the reverse.
                    If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                        X3D_w1(i) = X3D_w1(i)
                        X3D_w2(i) = -X3D_w2(i)
                    End If
                    If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                        X3D_w1(i) = -X3D_w1(i)
                        X3D_w2(i) = X3D_w2(i)
                    End If
                Next i

            ' An internal mesh turns both parts the same way, so both signs follow the direction
            ' box together.
            Case "inter"
                For i = 1 To 5
                    X3D_w1(i) = CSng(6.28318530717958 * ((i - 1) * 0.25))
                    X3D_w2(i) = CSng((X3D_w1(i)) / (nbdent2 / nbdent1))
                    If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                        X3D_w1(i) = (X3D_w1(i))
                        X3D_w2(i) = (X3D_w2(i))
                    End If
                    If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                        X3D_w1(i) = -(X3D_w1(i))
                        X3D_w2(i) = -(X3D_w2(i))
                    End If
                Next i

            Case "roue-vis"
                ' Two sign flips stack here. A left-hand worm first negates element 2, then CCW
                ' negates element 2 again while CW negates element 1. So a right-hand worm with
                ' CCW ends with element 2 negative, and a left-hand worm with CCW ends with it
                ' positive.
                For i = 1 To 5
                    X3D_w1(i) = CSng(6.28318530717958 * ((i - 1) * 0.25))
                    X3D_w2(i) = CSng((X3D_w1(i)) / (nbdent2 / nbdent1))
                    'vis sans fin droite
                    If sensHelice1 = sensHeliceDroite Then
                        X3D_w1(i) = (X3D_w1(i))
                        X3D_w2(i) = (X3D_w2(i))
                    End If
                    'vis sans fin gauche
                    If sensHelice1 = sensHeliceGauche Then
                        X3D_w1(i) = (X3D_w1(i))
                        X3D_w2(i) = -(X3D_w2(i))
                    End If
                    If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                        X3D_w1(i) = (X3D_w1(i))
                        X3D_w2(i) = -(X3D_w2(i))
                    End If
                    If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                        X3D_w1(i) = -(X3D_w1(i))
                        X3D_w2(i) = (X3D_w2(i))
                    End If
                Next i

            Case "cremaillere"
                For i = 1 To 5
                    ' For the rack, element 1 is moved rather than turned, travelling 8·pasAxial
                    ' over one cycle. Element 2 turns by that distance divided by its pitch radius
                    ' dprimitif2/2. With pasAxial = 6.2832 and dprimitif2 = 40 the last keys are
                    ' 50.27 and 2.513 rad.
                    X3D_w1(i) = CSng((8 * pasAxial) * ((i - 1) * 0.25))
                    X3D_w2(i) = CSng((X3D_w1(i)) / (dprimitif2 / 2))
                    If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                        X3D_w1(i) = (X3D_w1(i))
                        X3D_w2(i) = (X3D_w2(i))
                    End If
                    If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                        X3D_w1(i) = -(X3D_w1(i))
                        X3D_w2(i) = -(X3D_w2(i))
                    End If
                Next i

            Case "epicycloidal"
                ' element_fixe_epicycloidal picks which element keeps all its keys at 0: case 1
                ' holds element 1, case 2 element 4, and case 3 element 3. Any other value writes
                ' nothing, so the arrays keep what they held before.
                Select Case element_fixe_epicycloidal
                    Case 1
                        ' Element 4 sweeps a 1/NbSatellites share of a turn, scaled by 1/(1 +
                        ' nbdent1/nbdent3). Element 2 is then element 4 multiplied by (1 +
                        ' nbdent1/nbdent3)·(nbdent3/nbdent2) − nbdent3/nbdent2. Element 3 is
                        ' element 4 multiplied by (1 + nbdent1/nbdent3).
                        valeur4 = (2 * PI) / NbSatellites * (1 / (1 + nbdent1 / nbdent3))
                        valeur2 = valeur4 / (1 / ((1 + nbdent1 / nbdent3) * (nbdent3 / nbdent2) - nbdent3 / nbdent2))
                        valeur3 = valeur4 / (1 / (1 + nbdent1 / nbdent3))
                        ' If element 2 would pass a full turn, valeur4 is reset so that element
                        ' 2's last key is exactly 2π. For example, NbSatellites = 3, nbdent1 = 60,
                        ' nbdent2 = 20 and nbdent3 = 20 give valeur4 = 0.5236 and valeur2 =
                        ' 1.5708, so no cap applies, and element 3 ends at 2.0944.
                        If valeur2 > (2 * PI) Then valeur4 = 2 * PI * (1 / ((1 + nbdent1 / nbdent3) * (nbdent3 / nbdent2) - nbdent3 / nbdent2))
                        For i = 1 To 5
                            X3D_w4(i) = CSng(valeur4 * ((i - 1) * 0.25))
                            X3D_w1(i) = 0.0
                            X3D_w2(i) = CSng((X3D_w4(i)) / (1 / ((1 + nbdent1 / nbdent3) * (nbdent3 / nbdent2) - nbdent3 / nbdent2)))
                            X3D_w3(i) = CSng((X3D_w4(i)) / (1 / (1 + nbdent1 / nbdent3)))
                            If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                                X3D_w1(i) = (X3D_w1(i))
                                X3D_w2(i) = (X3D_w2(i))
                                X3D_w3(i) = (X3D_w3(i))
                                X3D_w4(i) = (X3D_w4(i))
                            End If
                            If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                                X3D_w1(i) = -(X3D_w1(i))
                                X3D_w2(i) = -(X3D_w2(i))
                                X3D_w3(i) = -(X3D_w3(i))
                                X3D_w4(i) = -(X3D_w4(i))
                            End If
                        Next i

                    Case 2
                        ' Element 1 sweeps 2π/NbSatellites·nbdent3/nbdent1. Element 2 is element 1
                        ' divided by nbdent2/nbdent1, and element 3 is element 1 divided by
                        ' nbdent3/nbdent1. For NbSatellites = 3, nbdent1 = 20, nbdent2 = 20 and
                        ' nbdent3 = 60, element 1 ends at 6.2832, element 2 at 6.2832 and element
                        ' 3 at 2.0944.
                        valeur1 = (2 * PI) / NbSatellites * ((nbdent3) / nbdent1)
                        valeur2 = valeur1 / (nbdent2 / nbdent1)
                        valeur3 = valeur1 / (nbdent3 / nbdent1)
                        ' When element 3's sweep passes 2π, valeur1 becomes 2π·nbdent2/nbdent1,
                        ' which puts element 2's last key at exactly 2π.
                        If valeur3 > (2 * PI) Then valeur1 = 2 * PI * (nbdent2 / nbdent1)
                        For i = 1 To 5
                            X3D_w1(i) = CSng(valeur1 * ((i - 1) * 0.25))
                            X3D_w2(i) = CSng((X3D_w1(i)) / (nbdent2 / nbdent1))
                            X3D_w3(i) = CSng((X3D_w1(i)) / (nbdent3 / nbdent1))
                            X3D_w4(i) = 0.0
                            ' With element 4 held, CCW negates elements 2 and 3, and CW negates
                            ' elements 1 and 4.
                            If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                                X3D_w1(i) = (X3D_w1(i))
                                X3D_w2(i) = -(X3D_w2(i))
                                X3D_w3(i) = -(X3D_w3(i))
                                X3D_w4(i) = (X3D_w4(i))
                            End If
                            If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                                X3D_w1(i) = -(X3D_w1(i))
                                X3D_w2(i) = (X3D_w2(i))
                                X3D_w3(i) = (X3D_w3(i))
                                X3D_w4(i) = -(X3D_w4(i))
                            End If
                        Next i

                    Case 3
                        ' Element 1 sweeps 2π/NbSatellites·(1 + nbdent3/nbdent1). Element 2 is
                        ' element 1 multiplied by nbdent3/(nbdent2·(1 + nbdent3/nbdent1)), and
                        ' element 4 is element 1 divided by (1 + nbdent3/nbdent1). With
                        ' NbSatellites = 4, nbdent1 = 20, nbdent2 = 20 and nbdent3 = 60, the last
                        ' keys are 6.2832, 4.7124 and 1.5708.
                        valeur1 = (2 * PI) / NbSatellites * (1 + nbdent3 / nbdent1)
                        valeur2 = valeur1 / (1 / ((nbdent3 / (nbdent2 * (1 + nbdent3 / nbdent1)))))
                        valeur4 = valeur1 / (1 + nbdent3 / nbdent1)
                        ' The cap sets valeur1 so that element 2's last key becomes exactly 2π
                        ' whenever it would exceed a full turn.
                        If valeur2 > (2 * PI) Then valeur1 = 2 * PI * (1 / ((nbdent3 / (nbdent2 * (1 + nbdent3 / nbdent1)))))
                        For i = 1 To 5
                            X3D_w1(i) = CSng(valeur1 * ((i - 1) * 0.25))
                            X3D_w2(i) = CSng((X3D_w1(i)) / (1 / ((nbdent3 / (nbdent2 * (1 + nbdent3 / nbdent1))))))
                            X3D_w3(i) = 0.0
                            X3D_w4(i) = CSng((X3D_w1(i)) / (1 + nbdent3 / nbdent1))
                            If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                                X3D_w1(i) = (X3D_w1(i))
                                X3D_w2(i) = -(X3D_w2(i))
                                X3D_w3(i) = (X3D_w3(i))
                                X3D_w4(i) = (X3D_w4(i))
                            End If
                            If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                                X3D_w1(i) = -(X3D_w1(i))
                                X3D_w2(i) = (X3D_w2(i))
                                X3D_w3(i) = -(X3D_w3(i))
                                X3D_w4(i) = -(X3D_w4(i))
                            End If
                        Next i
                End Select

        End Select
        ' The TouchSensor sits beside the element groups inside the outer Group, so it reacts to
        ' clicks on any of their geometry. The isActive ROUTEs written later connect it to the
        ' TimeSensor.
        PrintLine(F, "<TouchSensor DEF='Cliquer' description='Cliquez sur un composant pour mettre en rotation - Click to rotate'/>")
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "conique"
                ' Each keyValue entry is an axis-angle rotation about Z ('0 0 1 angle'), one per
                ' key. Each angle is a separate argument, and PrintLine's spacing keeps it apart
                ' from the preceding 1.
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement1' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w1(1), " 0 0 1", X3D_w1(2), " 0 0 1", X3D_w1(3), " 0 0 1", X3D_w1(4), " 0 0 1", X3D_w1(5), "'/>")
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement2' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w2(1), " 0 0 1", X3D_w2(2), " 0 0 1", X3D_w2(3), " 0 0 1", X3D_w2(4), " 0 0 1", X3D_w2(5), "'/>")
            Case "epicycloidal"
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement1' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w1(1), " 0 0 1", X3D_w1(2), " 0 0 1", X3D_w1(3), " 0 0 1", X3D_w1(4), " 0 0 1", X3D_w1(5), "'/>")
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement2' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w2(1), " 0 0 1", X3D_w2(2), " 0 0 1", X3D_w2(3), " 0 0 1", X3D_w2(4), " 0 0 1", X3D_w2(5), "'/>")
                ' The epicycloidal set adds interpolators 3 and 4, which feed the third element
                ' and the frame that carries element 2.
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement3' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w3(1), " 0 0 1", X3D_w3(2), " 0 0 1", X3D_w3(3), " 0 0 1", X3D_w3(4), " 0 0 1", X3D_w3(5), "'/>")
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement4' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w4(1), " 0 0 1", X3D_w4(2), " 0 0 1", X3D_w4(3), " 0 0 1", X3D_w4(4), " 0 0 1", X3D_w4(5), "'/>")
            Case "cremaillere"
                ' For the rack, element 1 gets a PositionInterpolator whose keys are x offsets ('w
                ' 0 0'), while element 2 still rotates about Z. The DEF keeps the
                ' AngleRotationElement1 name, so the same ROUTEs reach it.
                PrintLine(F, "<PositionInterpolator DEF='AngleRotationElement1' key='0 0.25 0.5 0.75 1' keyValue = '", X3D_w1(1), " 0 0", X3D_w1(2), " 0 0", X3D_w1(3), " 0 0", X3D_w1(4), " 0 0", X3D_w1(5), "0 0'/>")
                PrintLine(F, "<OrientationInterpolator DEF='AngleRotationElement2' key='0 0.25 0.5 0.75 1' keyValue = '0 0 1", X3D_w2(1), " 0 0 1", X3D_w2(2), " 0 0 1", X3D_w2(3), " 0 0 1", X3D_w2(4), " 0 0 1", X3D_w2(5), "'/>")
        End Select
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Element 1 is written only when its display box is ticked. The worm cylinder and element
        ' 2's phase computation below run either way.
        If frm_tracage.X3D_afficher_elem1.Checked = True Then

            ' X3D_aff_faces is set from this element's faces box before its tooth is generated. It
            ' is set again for elements 2 and 3, so while each tooth is built the flag holds that
            ' element's own setting.
            If frm_tracage.X3D_afficher_faces1.Checked = True Then X3D_aff_faces = True
            If frm_tracage.X3D_afficher_faces1.Checked = False Then X3D_aff_faces = False

            PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
            PrintLine(F, "<!-- xxxxxxxxxxxxx    Definition element 1     xxxxxxxxxxxxx -->")
            PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
            PrintLine(F, " ")
            PrintLine(F, "<Group DEF='Element1'>")
            ' This routes the shared clock fraction into element 1's interpolator.
            PrintLine(F, "<ROUTE fromField='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
            PrintLine(F, " ")

            ' Element 1 is placed here. For the spur-like pairs its centre is at −dprimitif1/2 on
            ' X, and element 2 later goes to entraxe_w − dprimitif1/2, so the centres are
            ' entraxe_w apart. For example, dprimitif1 = 40 and entraxe_w = 60 put them at −20 and
            ' 40.
            Select Case type_engrenage
                Case "exter", "inter"
                    X3D_decalageX1 = CSng(-dprimitif1 / 2)
                    X3D_decalageY1 = 0
                    X3D_decalageZ1 = CSng(Val(frm_tracage.X3D_decalage_Z1.Text))
                Case "roue-vis"
                    X3D_decalageX1 = CSng(-dprimitif1 / 2)
                    X3D_decalageY1 = 0
                    ' The worm is pulled back by valeur whole axial pitches plus a quarter lead,
                    ' and the sign of the quarter follows the helix hand. LgTailleeMinVis = 30,
                    ' pasAxial = 6 and pasHelice1 = 6 give valeur = 5, so Z = −31.5 for a right
                    ' hand and −28.5 for a left hand.
                    valeur = Int(LgTailleeMinVis / pasAxial)
                    If sensHelice1 = sensHeliceDroite Then X3D_decalageZ1 = -(0.25 * pasHelice1 + pasAxial * (valeur))
                    If sensHelice1 = sensHeliceGauche Then X3D_decalageZ1 = -(-0.25 * pasHelice1 + pasAxial * (valeur))
                Case "cremaillere"
                    ' The rack is set back by a full dprimitif1 on X and by 10·pasAxial +
                    ' pasAxial/2 on Y, which is 63 for pasAxial = 6.
                    X3D_decalageX1 = CSng(-dprimitif1)
                    X3D_decalageY1 = CSng(10 * pasAxial + pasAxial / 2)
                    X3D_decalageZ1 = CSng(Val(frm_tracage.X3D_decalage_Z1.Text))
                Case "gauche"
                    X3D_decalageX1 = CSng(-dprimitif1 / 2)
                    X3D_decalageY1 = 0
                    X3D_decalageZ1 = 0
                Case "epicycloidal"
                    X3D_decalageX1 = 0
                    X3D_decalageY1 = 0
                    X3D_decalageZ1 = CSng(Val(frm_tracage.X3D_decalage_Z1.Text))
                Case "conique"
                    X3D_decalageX1 = 0
                    X3D_decalageY1 = 0
                    X3D_decalageZ1 = 0
            End Select
            ' The outer transform places the element and turns it −π/2 about Z; the three offsets
            ' are separate arguments. The inner RotationElement1 transform is the one the
            ' interpolator drives, so the animation turns or slides the element inside its placed
            ' frame.
            PrintLine(F, "<Transform translation ='", X3D_decalageX1, X3D_decalageY1, X3D_decalageZ1, "' rotation='0 0 1 -1.570796'>")
            PrintLine(F, "   <Transform DEF='RotationElement1'>")
            Select Case type_engrenage
                Case "gauche", "exter", "inter", "epicycloidal", "conique", "roue-vis"
                    PrintLine(F, "      <ROUTE fromField='value_changed' fromNode='AngleRotationElement1' toField='set_rotation' toNode='RotationElement1'/>")
                Case "cremaillere"
                    PrintLine(F, "      <ROUTE fromField='value_changed' fromNode='AngleRotationElement1' toField='set_translation' toNode='RotationElement1'/>")
            End Select
            PrintLine(F, "      <Shape>")
            PrintLine(F, "          <Appearance>")
            ' This empty Shape exists only to define material1, so the tooth and its copies can
            ' USE it. The worm cylinder written after this group uses it as well.
            PrintLine(F, "              <Material DEF='material1' diffuseColor='", X3D_color1, "' transparency='", X3D_transparence1, "'/>")
            PrintLine(F, "          </Appearance>")
            PrintLine(F, "      </Shape>")
            PrintLine(F, " ")
            PrintLine(F, "<!-- surface dent1 element1 -->")
            PrintLine(F, "      <Transform>")
            PrintLine(F, "      <Shape DEF='Dent1'>")
            ' X3D_element is set to 1 before the frm_tracage data and profile calls and the point
            ' routine. The Shape and Transform are closed only after these calls return, so
            ' anything they print to F ends up inside Shape DEF='Dent1'. Each gear family has its
            ' own data and point routines.
            Select Case type_engrenage
                Case "exter", "inter", "gauche", "epicycloidal"
                    X3D_element = 1
                    frm_tracage.data_element1()
                    frm_tracage.tracage_profil_denture()
                    XHTML_calculs_points_exter_inter()
                Case "roue-vis"
                    X3D_element = 1
                    frm_tracage.data_element1_vsf()
                    frm_tracage.tracage_profil_vis()
                    XHTML_calculs_points_vsf()
                Case "cremaillere"
                    X3D_element = 1
                    frm_tracage.data_element1_crem()
                    frm_tracage.tracage_profil_cremaillere()
                    XHTML_calculs_points_crem()
                Case "conique"
                    X3D_element = 1
                    frm_tracage.data_element1_conique()
                    frm_tracage.tracage_profil_denture()
                    XHTML_calculs_points_conique()
            End Select
            PrintLine(F, "          <Appearance>")
            PrintLine(F, "              <Material USE ='material1'/>")
            PrintLine(F, "          </Appearance>")
            PrintLine(F, "      </Shape>")
            PrintLine(F, "      </Transform>")
            PrintLine(F, " ")

            If frm_tracage.X3D_afficher_dents1.Checked = True Then

                PrintLine(F, "<!-- copie des dents -->")
                Select Case type_engrenage
                    Case "exter", "gauche", "inter", "epicycloidal", "conique"
                        ' Each copy reuses Dent1 turned one tooth pitch further. nbdent1 = 20
                        ' gives steps of 0.314159 rad, and the twentieth copy sits at 6.283185.
                        For i = 1 To nbdent1
                            PrintLine(F, "<Transform rotation='0 0 1 ", (6.28318530717958 / nbdent1 * (i)), "'><Shape USE='Dent1'/></Transform>")
                        Next i
                    Case "roue-vis"
                        ' Worm teeth repeat along Z instead, Int(2·LgTailleeMinVis/pasAxial)
                        ' copies one axial pitch apart. With 30 and 6 that is 10 copies, which
                        ' together with the −31.5 placement run from −25.5 to 28.5.
                        valeur = Int((2 * LgTailleeMinVis) / pasAxial)
                        For i = 1 To valeur
                            PrintLine(F, "<Transform translation='0 0 ", (pasAxial * i), "'><Shape USE='Dent1'/></Transform>")
                        Next i
                    Case "cremaillere"
                        ' The rack repeats its tooth 20 times along local X, one pasAxial apart.
                        ' The number and the following '0 0' text are separate arguments.
                        For i = 1 To 20
                            PrintLine(F, "<Transform translation='", (pasAxial * i), "0 0'><Shape USE='Dent1'/></Transform>")
                        Next i
                End Select
                PrintLine(F, " ")

            End If

            ' Pitch circles are skipped for the rack. Dprim1 is drawn in the base plane and reused
            ' one face width (largdent1) further along Z, so both faces show it. The worm uses
            ' Int(2·LgTailleeMinVis), and the bevel gear uses dprimitif1/2/Tan(delta), which is 20
            ' for dprimitif1 = 40 and delta = π/4.
            If frm_tracage.X3D_afficher_dprim1.Checked = True Then
                If type_engrenage <> "cremaillere" Then
                    PrintLine(F, "      <Shape DEF='Dprim1'>")
                    PrintLine(F, "          <Circle2D radius ='", dprimitif1 / 2, "'/>")
                    PrintLine(F, "          <Appearance>")
                    PrintLine(F, "              <Material diffuseColor='0 0 0'/>")
                    PrintLine(F, "          </Appearance>")
                    PrintLine(F, "      </Shape>")
                    Select Case type_engrenage
                        Case "exter", "gauche", "inter", "epicycloidal"
                            PrintLine(F, "<Transform translation ='0 0 ", largdent1, "'><Shape USE='Dprim1'/></Transform>")
                        Case "roue-vis"
                            PrintLine(F, "<Transform translation ='0 0 ", Int(2 * LgTailleeMinVis), "'><Shape USE='Dprim1'/></Transform>")
                        Case "conique"
                            PrintLine(F, "<Transform translation ='0 0 ", dprimitif1 / 2 / Tan(delta), "'><Shape USE='Dprim1'/></Transform>")
                    End Select
                    PrintLine(F, " ")
                End If
            End If

            PrintLine(F, "<!-- rotation des engrenages -->")
            ' Each element group writes this same route. Every copy connects the one TouchSensor
            ' to the one TimeSensor.
            PrintLine(F, "<ROUTE fromField ='isActive' fromNode='Cliquer' toField='enabled' toNode='OrbitalTimeInterval'/>")
            ' These two closing tags end RotationElement1 and the placement transform opened
            ' before the material shape.
            PrintLine(F, "</Transform>")
            PrintLine(F, "</Transform>")

            ' The clock is routed again into every interpolator the gear type defined, four for
            ' the epicycloidal set and two otherwise.
            Select Case type_engrenage
                Case "exter", "inter", "gauche", "cremaillere", "conique", "roue-vis"
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
                Case "epicycloidal"
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement3'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement4'/>")
            End Select

            PrintLine(F, "</Group>")
            PrintLine(F, " ")
        End If
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "cremaillere", "conique", "epicycloidal"

            Case "roue-vis"
                ' The worm pair gets a plain cylinder at element 1's X position, turned −π/2 about
                ' X, with radius rpied and length 4·LgTailleeMinVis. It sits outside the Element1
                ' group, so it is written even when element 1 is hidden.
                PrintLine(F, "<Transform translation ='", -dprimitif1 / 2, " 0 0 ' rotation='1 0 0 -1.570796'>")
                PrintLine(F, "      <Shape>")
                PrintLine(F, "          <Cylinder solid ='true' bottom='true' top='true' side='true' height='", 4 * LgTailleeMinVis, "' radius='", rpied, "'></Cylinder>")
                PrintLine(F, "          <Appearance>")
                PrintLine(F, "              <Material USE ='material1'/>")
                PrintLine(F, "          </Appearance>")
                PrintLine(F, "      </Shape>")
                PrintLine(F, "</Transform>")

        End Select
        Select Case type_engrenage
            Case "epicycloidal"
                ' For the epicycloidal set, element 2 and its copies are wrapped in
                ' RotationElement4, which follows interpolator 4. These two transforms stay open
                ' until the satellite copies have been written further down.
                PrintLine(F, "<ROUTE fromField='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement4'/>")
                PrintLine(F, "<Transform>")
                PrintLine(F, "<Transform DEF='RotationElement4'>")
                PrintLine(F, "<ROUTE fromField='value_changed' fromNode='AngleRotationElement4' toField='set_rotation' toNode='RotationElement4'/>")
        End Select

        Select Case type_engrenage
            Case "exter", "gauche", "epicycloidal", "conique", "cremaillere"
                ' decal_rot_3D is the starting phase of element 2's teeth. With an even nbdent2 it
                ' is half a tooth pitch, π/nbdent2 (0.07854 for 40 teeth), and with an odd count
                ' it is 0. The worm pair reverses this choice, and the internal pair always uses
                ' 0.
                If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot_3D = PI / nbdent2
                If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot_3D = 0
            Case "inter"
                decal_rot_3D = 0
            Case "roue-vis"
                If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot_3D = 0
                If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot_3D = PI / nbdent2
        End Select
        ' For CW the phase is negated; any other text leaves it as it is.
        If frm_tracage.X3D_sens_rotation.Text = "CCW" Then decal_rot_3D = decal_rot_3D
        If frm_tracage.X3D_sens_rotation.Text = "CW" Then decal_rot_3D = -decal_rot_3D

        ' Half of angle_battement2 is then shifted toward the turning direction. The internal pair
        ' shifts the other way, and the worm pair follows element 2's helix hand. For example,
        ' angle_battement2 = 0.02 with CCW on an external pair adds 0.01.
        delta_jeu_angle = angle_battement2 / 2
        Select Case type_engrenage
            Case "exter", "gauche", "epicycloidal", "cremaillere"
                If frm_tracage.X3D_sens_rotation.Text = "CCW" Then decal_rot_3D = decal_rot_3D + delta_jeu_angle
                If frm_tracage.X3D_sens_rotation.Text = "CW" Then decal_rot_3D = decal_rot_3D - delta_jeu_angle
            Case "inter"
                If frm_tracage.X3D_sens_rotation.Text = "CCW" Then decal_rot_3D = decal_rot_3D - delta_jeu_angle
                If frm_tracage.X3D_sens_rotation.Text = "CW" Then decal_rot_3D = decal_rot_3D + delta_jeu_angle
            Case "roue-vis"
                If frm_tracage.X3D_sens_rotation.Text = "CCW" Then
                    If sensHelice2 = sensHeliceDroite Then decal_rot_3D = decal_rot_3D + delta_jeu_angle
                    If sensHelice2 = sensHeliceGauche Then decal_rot_3D = decal_rot_3D - delta_jeu_angle
                End If
                If frm_tracage.X3D_sens_rotation.Text = "CW" Then
                    If sensHelice2 = sensHeliceDroite Then decal_rot_3D = decal_rot_3D - delta_jeu_angle
                    If sensHelice2 = sensHeliceGauche Then decal_rot_3D = decal_rot_3D + delta_jeu_angle
                End If
            Case "conique"
                ' For bevel gears, angle_battement2 is first converted with
                ' Atan(Tan(angle_battement2·Rp2_V)/(dprimitif2/2)). The result is stored back into
                ' the shared angle_battement2, so every later reader sees the converted value.
                angle_battement2 = Atan(Tan(angle_battement2 * Rp2_V) / (dprimitif2 / 2))
                delta_jeu_angle = angle_battement2 / 2
                If frm_tracage.X3D_sens_rotation.Text = "CCW" Then decal_rot_3D = decal_rot_3D + delta_jeu_angle
                If frm_tracage.X3D_sens_rotation.Text = "CW" Then decal_rot_3D = decal_rot_3D - delta_jeu_angle
        End Select

        'decalage sur axe Z
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "epicycloidal", "cremaillere", "conique"
                ' With a helix angle (beta ≠ 0), an axial offset between the elements becomes
                ' extra rotation, one full turn per helix lead of shift. Z2 − Z1 = 5 with
                ' pasHelice2 = 100 adds 2π·5/100 = 0.314 rad, or subtracts it for the internal
                ' pair. Z2 is read from its box here, before the element 2 block.
                If beta <> 0 Then
                    Select Case type_engrenage
                        Case "exter", "epicycloidal", "conique", "cremaillere"
                            'Helice 2
                            X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
                            decal_rot_3D = decal_rot_3D + ((((2 * PI) * (X3D_decalageZ2 - X3D_decalageZ1)) / pasHelice2))
                        Case "inter"
                            X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
                            decal_rot_3D = decal_rot_3D - ((((2 * PI) * (X3D_decalageZ2 - X3D_decalageZ1)) / pasHelice2))
                        Case "roue-vis"
                            ' The worm pair measures the shift on Y as −largdent2/2 −
                            ' X3D_decalageZ2, using whatever X3D_decalageZ2 holds at this point.
                            ' It turns the shift into rotation with the sign of element 2's helix
                            ' hand.
                            X3D_decalageY2 = CSng(-largdent2 / 2 - X3D_decalageZ2)
                            If sensHelice2 = sensHeliceDroite Then decal_rot_3D = decal_rot_3D + (2 * PI) * X3D_decalageY2 / pasHelice2
                            If sensHelice2 = sensHeliceGauche Then decal_rot_3D = decal_rot_3D - (2 * PI) * X3D_decalageY2 / pasHelice2
                    End Select
                End If
            Case "gauche"
                ' Both offsets are forced to 0 for "gauche": no turn to add.
                X3D_decalageZ1 = 0
                X3D_decalageZ2 = 0
        End Select

        ' Element 2 needs both its display box and affiche_element2 to be set. The worm and rack
        ' pairs use the ordinary wheel path below for their second element.
        If frm_tracage.X3D_afficher_elem2.Checked = True And affiche_element2 = True Then

            If frm_tracage.X3D_afficher_faces2.Checked = True Then X3D_aff_faces = True
            If frm_tracage.X3D_afficher_faces2.Checked = False Then X3D_aff_faces = False

            PrintLine(F, " ")
            PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
            PrintLine(F, "<!-- xxxxxxxxxxxxx    Definition element 2     xxxxxxxxxxxxx -->")
            PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
            PrintLine(F, " ")
            PrintLine(F, "<Group DEF='Element2'>")
            PrintLine(F, "<ROUTE fromField='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
            PrintLine(F, " ")

            Select Case type_engrenage
                Case "exter"
                    X3D_decalageX2 = CSng((entraxe_w - (dprimitif1 / 2)))
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
                Case "inter"
                    ' The internal pair puts element 2 at −(entraxe_w + dprimitif1/2), on the same
                    ' side as element 1. With dprimitif1 = 40 and entraxe_w = 60 that is −80
                    ' against −20, again 60 apart.
                    X3D_decalageX2 = CSng(-(entraxe_w + (dprimitif1 / 2)))
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
                Case "roue-vis"
                    X3D_decalageX2 = CSng((entraxe_w - (dprimitif1 / 2)))
                    ' For the worm pair, the wheel is centred across its face width on Y
                    ' (−largdent2/2) and then moved by the offset box; Z stays 0.
                    X3D_decalageY2 = CSng((-largdent2 / 2) + Val(frm_tracage.X3D_decalage_Z2.Text))
                    X3D_decalageZ2 = 0
                Case "cremaillere"
                    X3D_decalageX2 = CSng((entraxe_w - dprimitif1))
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
                Case "gauche"
                    X3D_decalageX2 = CSng((entraxe_w - (dprimitif1 / 2)))
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = 0
                Case "conique"
                    X3D_decalageX2 = 0
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = 0
                Case "epicycloidal"
                    X3D_decalageX2 = CSng(entraxe_w)
                    X3D_decalageY2 = 0
                    X3D_decalageZ2 = CSng(Val(frm_tracage.X3D_decalage_Z2.Text))
            End Select
            PrintLine(F, "<Transform translation ='", X3D_decalageX2, X3D_decalageY2, X3D_decalageZ2, "' rotation='0 0 1 -1.570796'>")
            ' Crossed-axis types add a rotation about Y, by −sigma or by −epsilon for bevel gears,
            ' between the placement and the rotation. The matching extra </Transform> is written
            ' later for the same three types, so the two case lists must stay alike.
            Select Case type_engrenage
                Case "exter", "inter", "epicycloidal", "cremaillere"
                    'ok
                Case "gauche"
                    PrintLine(F, "<Transform rotation='0 1 0 ", -sigma, "'>")
                Case "roue-vis"
                    PrintLine(F, "<Transform rotation='0 1 0 ", -sigma, "'>")
                Case "conique"
                    PrintLine(F, "<Transform rotation='0 1 0 ", -epsilon, "'>")
            End Select
            PrintLine(F, "    <Transform DEF='RotationElement2'>")
            PrintLine(F, "        <ROUTE fromField='value_changed' fromNode='AngleRotationElement2' toField='set_rotation' toNode='RotationElement2'/>")
            PrintLine(F, "      <Shape>")
            PrintLine(F, "          <Appearance>")
            PrintLine(F, "              <Material DEF='material2' diffuseColor='", X3D_color2, "' transparency='", X3D_transparence2, "'/>")
            PrintLine(F, "          </Appearance>")
            PrintLine(F, "      </Shape>")
            PrintLine(F, " ")
            PrintLine(F, "<!-- surface dent1 element2 -->")
            ' The reference tooth is turned by decal_rot_3D, and every copy adds the same phase to
            ' its pitch step, so the whole of element 2 carries it.
            PrintLine(F, "      <Transform rotation='0 0 1 ", decal_rot_3D, "'>")
            PrintLine(F, "      <Shape DEF='Dent2'>")
            ' As for element 1, X3D_element is set first, and the shape is closed only after the
            ' data, profile and point routines return.
            Select Case type_engrenage
                Case "exter", "inter", "gauche", "roue-vis", "epicycloidal", "cremaillere"
                    X3D_element = 2
                    frm_tracage.data_element2()
                    frm_tracage.tracage_profil_denture()
                    XHTML_calculs_points_exter_inter()
                Case "conique"
                    X3D_element = 2
                    frm_tracage.data_element2_conique()
                    frm_tracage.tracage_profil_denture()
                    XHTML_calculs_points_conique()
            End Select

            PrintLine(F, "          <Appearance>")
            PrintLine(F, "              <Material USE ='material2'/>")
            PrintLine(F, "          </Appearance>")
            PrintLine(F, "      </Shape>")
            PrintLine(F, "      </Transform>")
            PrintLine(F, " ")
            If frm_tracage.X3D_afficher_dents2.Checked = True Then
                PrintLine(F, "<!-- copie des dents -->")
                For i = 1 To nbdent2
                    ' Copy i sits at 2π/nbdent2·i + decal_rot_3D. With nbdent2 = 40 and a phase of
                    ' 0.0785, copy 1 is at 0.2356.
                    PrintLine(F, "<Transform rotation='0 0 1 ", ((6.28318530717958 / nbdent2 * (i)) + decal_rot_3D), "'><Shape USE='Dent2'/></Transform>")
                Next i
                PrintLine(F, " ")

            End If

            ' Element 2's pitch circle is drawn in cyan. It is reused at largdent2 along Z, or at
            ' dprimitif2/2/Tan(delta) for bevel gears.
            If frm_tracage.X3D_afficher_dprim2.Checked = True Then
                PrintLine(F, "      <Shape DEF='Dprim2'>")
                PrintLine(F, "          <Circle2D radius ='", dprimitif2 / 2, "'/>")
                PrintLine(F, "          <Appearance>")
                PrintLine(F, "              <Material diffuseColor='0 1 1'/>")
                PrintLine(F, "          </Appearance>")
                PrintLine(F, "      </Shape>")
                Select Case type_engrenage
                    Case "exter", "gauche", "inter", "epicycloidal", "cremaillere", "roue-vis"
                        PrintLine(F, "<Transform translation ='0 0 ", largdent2, "'><Shape USE='Dprim2'/></Transform>")
                    Case "conique"
                        PrintLine(F, "<Transform translation ='0 0 ", dprimitif2 / 2 / Tan(delta), "'><Shape USE='Dprim2'/></Transform>")
                End Select
                PrintLine(F, " ")
            End If

            ' This closes the extra Y rotation opened only for the gauche, roue-vis and conique
            ' types.
            Select Case type_engrenage
                Case "exter", "inter", "epicycloidal", "cremaillere"
                Case "gauche", "roue-vis", "conique"
                    PrintLine(F, "</Transform>")
            End Select

            PrintLine(F, "<!-- rotation des engrenages -->")
            PrintLine(F, "<ROUTE fromField ='isActive' fromNode='Cliquer' toField='enabled' toNode='OrbitalTimeInterval'/>")
            PrintLine(F, "</Transform>")
            PrintLine(F, "</Transform>")

            Select Case type_engrenage
                Case "exter", "inter", "gauche", "cremaillere", "conique", "roue-vis"
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
                Case "epicycloidal"
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement3'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement4'/>")
            End Select

            PrintLine(F, "</Group>")
        End If

        Select Case type_engrenage
            Case "epicycloidal"

                PrintLine(F, " ")
                PrintLine(F, "<!-- copie des satellites -->")
                ' The remaining NbSatellites − 1 copies of element 2 go around the centre at
                ' 2π/NbSatellites steps (2.0944 and 4.1888 for three), and the original at angle 0
                ' completes the count.
                For i = 1 To NbSatellites - 1
                    PrintLine(F, "<Transform rotation='0 0 1 ", ((6.28318530717958 / NbSatellites * (i))), "'><Shape USE='Element2'/></Transform>")
                Next i
                PrintLine(F, "<ROUTE fromField ='isActive' fromNode='Cliquer' toField='enabled' toNode='OrbitalTimeInterval'/>")
                ' These two tags close the RotationElement4 frame opened before element 2.
                PrintLine(F, "</Transform>")
                PrintLine(F, "</Transform>")

                ' Element 3's phase is π/nbdent3 when nbdent2 is even, and 0 otherwise.
                If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot_3D = PI / (nbdent3)
                If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot_3D = 0
                ' Half of angle_battement3 is added to the phase. When beta ≠ 0 it is reduced by
                ' 2π·(Z3 − Z2)/pasHelice3, using the X3D_decalageZ3 held before it is read from
                ' its box below.
                If beta <> 0 Then delta_jeu_angle = ((angle_battement3 / 2) - ((2 * PI) * (X3D_decalageZ3 - X3D_decalageZ2) / pasHelice3)) Else delta_jeu_angle = (angle_battement3 / 2)
                decal_rot_3D = decal_rot_3D + delta_jeu_angle
                If frm_tracage.X3D_sens_rotation.Text = "CCW" Then decal_rot_3D = decal_rot_3D
                ' Here the CW negation comes after the backlash share is added, so it reverses
                ' that share too, unlike element 2.
                If frm_tracage.X3D_sens_rotation.Text = "CW" Then decal_rot_3D = -decal_rot_3D


                If frm_tracage.X3D_afficher_elem3.Checked = True Then
                    If frm_tracage.X3D_afficher_faces3.Checked = True Then X3D_aff_faces = True
                    If frm_tracage.X3D_afficher_faces3.Checked = False Then X3D_aff_faces = False

                    PrintLine(F, " ")
                    PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
                    PrintLine(F, "<!-- xxxxxxxxxxxxx    Definition element 3     xxxxxxxxxxxxx -->")
                    PrintLine(F, "<!-- xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx -->")
                    PrintLine(F, " ")
                    PrintLine(F, "<Group DEF='Element3'>")
                    PrintLine(F, "<ROUTE fromField='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement3'/>")
                    PrintLine(F, " ")

                    X3D_decalageX3 = 0
                    X3D_decalageY3 = 0
                    ' Element 3 is centred on the origin, and only its Z offset comes from the
                    ' form.
                    X3D_decalageZ3 = CSng(Val(frm_tracage.X3D_decalage_Z3.Text))
                    PrintLine(F, "<Transform translation ='", X3D_decalageX3, X3D_decalageY3, X3D_decalageZ3, "' rotation='0 0 1 -1.570796'>")
                    PrintLine(F, "    <Transform DEF='RotationElement3'>")
                    PrintLine(F, "        <ROUTE fromField='value_changed' fromNode='AngleRotationElement3' toField='set_rotation' toNode='RotationElement3'/>")
                    PrintLine(F, "      <Shape>")
                    PrintLine(F, "          <Appearance>")
                    PrintLine(F, "              <Material DEF='material3' diffuseColor='", X3D_color3, "' transparency='", X3D_transparence3, "'/>")
                    PrintLine(F, "          </Appearance>")
                    PrintLine(F, "      </Shape>")
                    PrintLine(F, " ")
                    PrintLine(F, "<!-- surface dent1 element3 -->")
                    PrintLine(F, "      <Transform rotation='0 0 1 ", decal_rot_3D, "'>")
                    PrintLine(F, "      <Shape DEF='Dent3'>")
                    ' Element 3 uses data_element3 with the ordinary profile and point routines,
                    ' written inside Shape DEF='Dent3'.
                    X3D_element = 3
                    frm_tracage.data_element3()
                    frm_tracage.tracage_profil_denture()
                    XHTML_calculs_points_exter_inter()

                    PrintLine(F, "          <Appearance>")
                    PrintLine(F, "              <Material USE ='material3'/>")
                    PrintLine(F, "          </Appearance>")
                    PrintLine(F, "      </Shape>")
                    PrintLine(F, "      </Transform>")
                    PrintLine(F, " ")
                    If frm_tracage.X3D_afficher_dents3.Checked = True Then
                        PrintLine(F, "<!-- copie des dents -->")
                        ' The copies follow the same pitch-plus-phase rule as element 2, using
                        ' nbdent3.
                        For i = 1 To nbdent3
                            PrintLine(F, "<Transform rotation='0 0 1 ", ((6.28318530717958 / nbdent3 * (i)) + decal_rot_3D), "'><Shape USE='Dent3'/></Transform>")
                        Next i
                        PrintLine(F, " ")

                    End If

                    If frm_tracage.X3D_afficher_dprim3.Checked = True Then
                        PrintLine(F, "      <Shape DEF='Dprim3'>")
                        PrintLine(F, "          <Circle2D radius ='", dprimitif3 / 2, "'/>")
                        PrintLine(F, "          <Appearance>")
                        PrintLine(F, "              <Material diffuseColor='0 1 1'/>")
                        PrintLine(F, "          </Appearance>")
                        PrintLine(F, "      </Shape>")
                        ' Dprim3 is reused one face width (largdent3) along Z.
                        PrintLine(F, "<Transform translation ='0 0 ", largdent3, "'><Shape USE='Dprim3'/></Transform>")
                        PrintLine(F, " ")

                    End If

                    PrintLine(F, "<!-- rotation des engrenages -->")
                    PrintLine(F, "<ROUTE fromField ='isActive' fromNode='Cliquer' toField='enabled' toNode='OrbitalTimeInterval'/>")
                    PrintLine(F, "</Transform>")
                    PrintLine(F, "</Transform>")

                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement1'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement2'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement3'/>")
                    PrintLine(F, "<ROUTE fromField ='fraction_changed' fromNode='OrbitalTimeInterval' toField='set_fraction' toNode='AngleRotationElement4'/>")
                    PrintLine(F, "</Group>")

                End If

        End Select


        'axes XYZ
        If frm_tracage.X3D_afficher_axes.Checked = True Then
            ' The axes group is added only when its box is ticked, and it sits outside every
            ' animated transform.
            PrintLine(F, "<!-- axes XYZ -->")
            PrintLine(F, "<Group>")
            PrintLine(F, "<Shape>")
            ' Three segments share vertex 0 at the origin. With colorPerVertex false, each segment
            ' takes one colour through colorIndex: red, green, then blue-violet.
            PrintLine(F, "  <IndexedLineSet colorIndex ='0 1 2' colorPerVertex='false' coordIndex='0 1 -1 0 2 -1 0 3 -1'>")
            ' The points are (0 0 0), (5m 0 0), (0 −5m 0) and (0 0 5m) with m = module_t; each
            ' number is a separate argument. module_t = 2 gives axes 10 long.
            PrintLine(F, "    <Coordinate point='0 0 0 ", (5 * module_t), "0 0 0 ", (-5 * module_t), "0 0 0 ", (5 * module_t), "'/>")
            PrintLine(F, "    <Color color ='1 0 0 0 1 0 0.2 0.2 1'/>")
            PrintLine(F, "  </IndexedLineSet>")
            PrintLine(F, "</Shape>")
            ' Labels sit at 6·module_t, just past the axis ends. The Y label is at −6·module_t to
            ' match the negative Y segment.
            PrintLine(F, "<Transform translation ='", 6 * module_t, " 0 0'>")
            PrintLine(F, "<Shape>")
            PrintLine(F, "  <Text solid='false' string='""X""'>")
            PrintLine(F, "  <FontStyle family='""SANS""' justify='""MIDDLE"" ""MIDDLE""' size='1.5' style='BOLD'/>")
            PrintLine(F, "  </Text>")
            PrintLine(F, "  <Appearance>")
            PrintLine(F, "    <Material diffuseColor='0 0 0'/>")
            PrintLine(F, "  </Appearance>")
            PrintLine(F, "</Shape>")
            PrintLine(F, "</Transform>")
            PrintLine(F, "<Transform translation ='0 ", -6 * module_t, " 0'>")
            PrintLine(F, "<Shape>")
            PrintLine(F, "  <Text solid='false' string='""Y""'>")
            PrintLine(F, "  <FontStyle family='""SANS""' justify='""MIDDLE"" ""MIDDLE""' size='1.5' style='BOLD'/>")
            PrintLine(F, "  </Text>")
            PrintLine(F, "  <Appearance>")
            PrintLine(F, "    <Material diffuseColor='0 0 0'/>")
            PrintLine(F, "  </Appearance>")
            PrintLine(F, "</Shape>")
            PrintLine(F, "</Transform>")
            PrintLine(F, "<Transform translation ='0 0 ", 6 * module_t, "'>")
            PrintLine(F, "<Shape>")
            PrintLine(F, "  <Text solid='false' string='""Z""'>")
            PrintLine(F, "  <FontStyle family='""SANS""' justify='""MIDDLE"" ""MIDDLE""' size='1.5' style='BOLD'/>")
            PrintLine(F, "  </Text>")
            PrintLine(F, "  <Appearance>")
            PrintLine(F, "    <Material diffuseColor='0 0 0'/>")
            PrintLine(F, "  </Appearance>")
            PrintLine(F, "</Shape>")
            PrintLine(F, "</Transform>")
            PrintLine(F, "</Group>")
            PrintLine(F, " ")

        End If

        PrintLine(F, " ")
        ' These tags close the outer Group, the Scene, the X3D element and the table cell that
        ' wraps it.
        PrintLine(F, "</Group>")
        PrintLine(F, "</Scene>")
        PrintLine(F, " ")
        PrintLine(F, "</X3D>")
        PrintLine(F, " ")
        PrintLine(F, "</td></tr>")
        PrintLine(F, " ")

        'le pied de page
        PrintLine(F, "<!-- pied de page -->")
        PrintLine(F, "  <tr>")
        PrintLine(F, "    <td style=""font-family: Verdana; font-size: small; text-align: center"" >")
        ' The button labels come from texte_objets entries 7210 to 7230, and each button calls one
        ' of the script functions written in the head.
        PrintLine(F, "      <button id=""ButtonNextView"" onclick=""FunctionNextView();"">", texte_objets(7210), "</button>")
        PrintLine(F, "      <button id=""ButtonPrevView"" onclick=""FunctionPrevView();"">", texte_objets(7220), "</button>")
        PrintLine(F, "      <button id=""ButtonShowAll"" onclick=""FunctionShowAll();"">", texte_objets(7230), "</button>")
        ' These checkboxes call the toggle functions, which exist only when CheckBox0 was ticked
        ' while the head was written.
        If frm_tracage.CheckBox0.Checked = True Then
            PrintLine(F, "      <input id=""checkBoxOverlayStatistics"" type=""checkbox"" value=""Overlay scene statistics"" onclick=""toggleOverlayStatistics();""/>statistics")
            PrintLine(F, "      <input id=""checkBoxShowDebugLogs"" type=""checkbox"" value=""Display debugger logs"" onclick=""toggleShowDebugLogs();""/>infos")
        End If
        PrintLine(F, "    </td>")
        PrintLine(F, "  </tr>")

        PrintLine(F, "  <tr>")
        PrintLine(F, "    <td style=""font-family: Verdana; font-size: small; font-style: italic; text-align: center"" >")
        ' The hint text texte_objets(7240) is shown with the options icon next to it.
        PrintLine(F, "      <p>", texte_objets(7240), "")
        PrintLine(F, "      <img src=""btn_options_3D.png"" alt=""options"" height=""20px""></img>")
        PrintLine(F, "      </p>")
        PrintLine(F, "    </td>")
        PrintLine(F, "  </tr>")

        PrintLine(F, "  <tr>")
        PrintLine(F, "     <td style=""font-family: Verdana; font-size: xx-small; font-style: italic; text-align: center"" >")
        PrintLine(F, "      Copyright SelleLia")
        PrintLine(F, "      - Site Internet :<a target=""_blank"" href=""http://www.software-site.example/index_fr.html"">http://www.software-site.example</a>")
        PrintLine(F, "      - Mail :<a href=""mailto:contact@software-site.example"" > contact@software-site.example</a>")
        PrintLine(F, "     </td>")
        PrintLine(F, "  </tr>")
        PrintLine(F, "</table>")
        PrintLine(F, " ")

        PrintLine(F, "</body>")
        PrintLine(F, "</html>")
        PrintLine(F, " ")

        ' Exit Sub keeps a successful run from falling into the error block and showing the
        ' message.
        FileClose(F)
        Exit Sub

erreur:
        ' The file is closed here too, so the file number is released after a failure.
        FileClose(F)

        ' The message is texte_objets(6201) followed by " error 785", with titre_logiciel as the
        ' caption.
        message = texte_objets(6201)
        MsgBox(message & " error 785", MsgBoxStyle.Exclamation, titre_logiciel)

    End Sub

End Module
