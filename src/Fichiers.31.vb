' Writes one X3D IndexedFaceSet for a gear tooth through PrintLine(F, …), faces first and then the
' points whose numbering those faces assume. The profile is computed in the plane from gear values
' held outside this method. It is printed for one side, then again with x negated inside Atan, so
' the second side mirrors the first about +y. Each profile point is turned about the axis by
' 2π·z/pasHelice, which makes the extrusion helical. Later stages read values set by earlier ones:
' long_P0_P3 and long_P0_P6 bound the flank, and X3D_rp_angfin, valeur and fin_trocoide_tete bound
' the trochoid blocks, so the stage order matters.
Imports System.Math
Imports System.Drawing.Printing
Partial Module fichiers

    ''' <summary>
    ''' Writes one IndexedFaceSet for one tooth: the index lists first, then 602 points. Vertex 0 is
    ''' the axis at z = 0, vertices 1 to 600 are the profile, and vertex 601 is the axis at z =
    ''' largdent. The profile is printed as ten blocks of 60 points in a fixed order. Side one is
    ''' root arc, fillet or trochoid, flank, tip rounding, chamfer or trochoid, and tip land; side
    ''' two repeats that order mirrored. Each block is six layers of ten points, so a point's index
    ''' is 60·block + 10·layer + j, with block 0..9, layer 0..5 and j 1..10. The index lists are
    ''' hard-coded to that numbering, so each block has to print exactly 60 points in this order.
    ''' </summary>
    Public Sub XHTML_calculs_points_exter_inter()

        ' This serves below as the Case label True, so the cap faces are written only when
        ' X3D_aff_faces is True, and the Case False branch writes nothing. For example,
        ' X3D_aff_faces = False skips all four cap polygons, and the index list starts straight
        ' with the side quads.
        Dim premiere_etape As Boolean = True
        ' End parameter of a trochoid tip, where it meets the flank; the tip blocks print up to it.
        Dim fin_trocoide_tete As Double

        ' From here on, any statement that raises an error is skipped and execution continues with
        ' the next one, so a failed write or conversion leaves the output short instead of
        ' stopping the method. Math functions on Doubles, such as Acos of a ratio above 1, return
        ' NaN without raising an error, so nothing here keeps such values from reaching the
        ' output.
        On Error Resume Next

        ' Opens the coordIndex attribute with a single quote. Everything written up to the closing
        ' quote on the solid='false' line is one whitespace-separated index list, so the blank
        ' lines printed in between only add whitespace.
        PrintLine(F, "          <IndexedFaceSet convex='false' coordIndex='")

        Select Case X3D_aff_faces

            Case False
            Case premiere_etape

                ' Whether cap faces are written depends on the gear kind and, for some kinds, on
                ' X3D_element. exter, gauche and cremaillere always get them, inter only for
                ' element 1, roue-vis only for element 2 and epicycloidal for elements 1 and 2.
                ' Any other type_engrenage gets none. The four index lists are the same text in
                ' every case.
                Select Case type_engrenage

                    Case "exter", "gauche", "cremaillere"

                        ' Start face of side one: a polygon from axis vertex 0 through the z = 0
                        ' layer of blocks 0 to 4, in profile order. Layer 0 of block b is 60·b + 1
                        ' to 60·b + 10, so block 2 gives 121 to 130. The list repeats 0 before the
                        ' -1 terminator.
                        PrintLine(F, "0   1" + Chr(9) + "2" + Chr(9) + "3" + Chr(9) + "4" + Chr(9) + "5" + Chr(9) + "6" + Chr(9) + "7" + Chr(9) + "8" + Chr(9) + "9" + Chr(9) + "10" + Chr(9) + "61" + Chr(9) + "62" + Chr(9) + "63" + Chr(9) + "64" + Chr(9) + "65" + Chr(9) + "66" + Chr(9) + "67" + Chr(9) + "68" + Chr(9) + "69" + Chr(9) + "70" + Chr(9) + "121" + Chr(9) + "122" + Chr(9) + "123" + Chr(9) + "124" + Chr(9) + "125" + Chr(9) + "126" + Chr(9) + "127" + Chr(9) + "128" + Chr(9) + "129" + Chr(9) + "130" + Chr(9) + "181" + Chr(9) + "182" + Chr(9) + "183" + Chr(9) + "184" + Chr(9) + "185" + Chr(9) + "186" + Chr(9) + "187" + Chr(9) + "188" + Chr(9) + "189" + Chr(9) + "190" + Chr(9) + "241" + Chr(9) + "242" + Chr(9) + "243" + Chr(9) + "244" + Chr(9) + "245" + Chr(9) + "246" + Chr(9) + "247" + Chr(9) + "248" + Chr(9) + "249" + Chr(9) + "250" + Chr(9) + "0" + Chr(9) + "-1")
                        ' Start face of side two: the z = 0 layers of blocks 9 down to 5, each
                        ' read from its tenth point back to its first (550 to 541 is block 9).
                        ' Reading side two in this reverse order traces its mirrored profile from
                        ' the tip land back down to the root before the polygon returns to vertex
                        ' 0.
                        PrintLine(F, "0   550" + Chr(9) + "549" + Chr(9) + "548" + Chr(9) + "547" + Chr(9) + "546" + Chr(9) + "545" + Chr(9) + "544" + Chr(9) + "543" + Chr(9) + "542" + Chr(9) + "541" + Chr(9) + "490" + Chr(9) + "489" + Chr(9) + "488" + Chr(9) + "487" + Chr(9) + "486" + Chr(9) + "485" + Chr(9) + "484" + Chr(9) + "483" + Chr(9) + "482" + Chr(9) + "481" + Chr(9) + "430" + Chr(9) + "429" + Chr(9) + "428" + Chr(9) + "427" + Chr(9) + "426" + Chr(9) + "425" + Chr(9) + "424" + Chr(9) + "423" + Chr(9) + "422" + Chr(9) + "421" + Chr(9) + "370" + Chr(9) + "369" + Chr(9) + "368" + Chr(9) + "367" + Chr(9) + "366" + Chr(9) + "365" + Chr(9) + "364" + Chr(9) + "363" + Chr(9) + "362" + Chr(9) + "361" + Chr(9) + "310" + Chr(9) + "309" + Chr(9) + "308" + Chr(9) + "307" + Chr(9) + "306" + Chr(9) + "305" + Chr(9) + "304" + Chr(9) + "303" + Chr(9) + "302" + Chr(9) + "301" + Chr(9) + "0" + Chr(9) + "-1")
                        PrintLine(F, " ")
                        ' End faces at z = largdent use vertex 601 and the top layer of each
                        ' block, 60·b + 51 to 60·b + 60 (block 1 gives 111 to 120). Side one runs
                        ' forward here and side two in reverse on the next line, as on the start
                        ' face.
                        PrintLine(F, "601 51" + Chr(9) + "52" + Chr(9) + "53" + Chr(9) + "54" + Chr(9) + "55" + Chr(9) + "56" + Chr(9) + "57" + Chr(9) + "58" + Chr(9) + "59" + Chr(9) + "60" + Chr(9) + "111" + Chr(9) + "112" + Chr(9) + "113" + Chr(9) + "114" + Chr(9) + "115" + Chr(9) + "116" + Chr(9) + "117" + Chr(9) + "118" + Chr(9) + "119" + Chr(9) + "120" + Chr(9) + "171" + Chr(9) + "172" + Chr(9) + "173" + Chr(9) + "174" + Chr(9) + "175" + Chr(9) + "176" + Chr(9) + "177" + Chr(9) + "178" + Chr(9) + "179" + Chr(9) + "180" + Chr(9) + "231" + Chr(9) + "232" + Chr(9) + "233" + Chr(9) + "234" + Chr(9) + "235" + Chr(9) + "236" + Chr(9) + "237" + Chr(9) + "238" + Chr(9) + "239" + Chr(9) + "240" + Chr(9) + "291" + Chr(9) + "292" + Chr(9) + "293" + Chr(9) + "294" + Chr(9) + "295" + Chr(9) + "296" + Chr(9) + "297" + Chr(9) + "298" + Chr(9) + "299" + Chr(9) + "300" + Chr(9) + "601" + Chr(9) + "-1")
                        PrintLine(F, "601 600" + Chr(9) + "599" + Chr(9) + "598" + Chr(9) + "597" + Chr(9) + "596" + Chr(9) + "595" + Chr(9) + "594" + Chr(9) + "593" + Chr(9) + "592" + Chr(9) + "591" + Chr(9) + "540" + Chr(9) + "539" + Chr(9) + "538" + Chr(9) + "537" + Chr(9) + "536" + Chr(9) + "535" + Chr(9) + "534" + Chr(9) + "533" + Chr(9) + "532" + Chr(9) + "531" + Chr(9) + "480" + Chr(9) + "479" + Chr(9) + "478" + Chr(9) + "477" + Chr(9) + "476" + Chr(9) + "475" + Chr(9) + "474" + Chr(9) + "473" + Chr(9) + "472" + Chr(9) + "471" + Chr(9) + "420" + Chr(9) + "419" + Chr(9) + "418" + Chr(9) + "417" + Chr(9) + "416" + Chr(9) + "415" + Chr(9) + "414" + Chr(9) + "413" + Chr(9) + "412" + Chr(9) + "411" + Chr(9) + "360" + Chr(9) + "359" + Chr(9) + "358" + Chr(9) + "357" + Chr(9) + "356" + Chr(9) + "355" + Chr(9) + "354" + Chr(9) + "353" + Chr(9) + "352" + Chr(9) + "351" + Chr(9) + "601" + Chr(9) + "-1")
                        PrintLine(F, " ")

                    Case "inter"

                        ' inter writes cap faces only for element 1; element 2 gets only the side
                        ' quads written below.
                        If X3D_element = 1 Then
                            PrintLine(F, "0   1" + Chr(9) + "2" + Chr(9) + "3" + Chr(9) + "4" + Chr(9) + "5" + Chr(9) + "6" + Chr(9) + "7" + Chr(9) + "8" + Chr(9) + "9" + Chr(9) + "10" + Chr(9) + "61" + Chr(9) + "62" + Chr(9) + "63" + Chr(9) + "64" + Chr(9) + "65" + Chr(9) + "66" + Chr(9) + "67" + Chr(9) + "68" + Chr(9) + "69" + Chr(9) + "70" + Chr(9) + "121" + Chr(9) + "122" + Chr(9) + "123" + Chr(9) + "124" + Chr(9) + "125" + Chr(9) + "126" + Chr(9) + "127" + Chr(9) + "128" + Chr(9) + "129" + Chr(9) + "130" + Chr(9) + "181" + Chr(9) + "182" + Chr(9) + "183" + Chr(9) + "184" + Chr(9) + "185" + Chr(9) + "186" + Chr(9) + "187" + Chr(9) + "188" + Chr(9) + "189" + Chr(9) + "190" + Chr(9) + "241" + Chr(9) + "242" + Chr(9) + "243" + Chr(9) + "244" + Chr(9) + "245" + Chr(9) + "246" + Chr(9) + "247" + Chr(9) + "248" + Chr(9) + "249" + Chr(9) + "250" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, "0   550" + Chr(9) + "549" + Chr(9) + "548" + Chr(9) + "547" + Chr(9) + "546" + Chr(9) + "545" + Chr(9) + "544" + Chr(9) + "543" + Chr(9) + "542" + Chr(9) + "541" + Chr(9) + "490" + Chr(9) + "489" + Chr(9) + "488" + Chr(9) + "487" + Chr(9) + "486" + Chr(9) + "485" + Chr(9) + "484" + Chr(9) + "483" + Chr(9) + "482" + Chr(9) + "481" + Chr(9) + "430" + Chr(9) + "429" + Chr(9) + "428" + Chr(9) + "427" + Chr(9) + "426" + Chr(9) + "425" + Chr(9) + "424" + Chr(9) + "423" + Chr(9) + "422" + Chr(9) + "421" + Chr(9) + "370" + Chr(9) + "369" + Chr(9) + "368" + Chr(9) + "367" + Chr(9) + "366" + Chr(9) + "365" + Chr(9) + "364" + Chr(9) + "363" + Chr(9) + "362" + Chr(9) + "361" + Chr(9) + "310" + Chr(9) + "309" + Chr(9) + "308" + Chr(9) + "307" + Chr(9) + "306" + Chr(9) + "305" + Chr(9) + "304" + Chr(9) + "303" + Chr(9) + "302" + Chr(9) + "301" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, " ")
                            PrintLine(F, "601 51" + Chr(9) + "52" + Chr(9) + "53" + Chr(9) + "54" + Chr(9) + "55" + Chr(9) + "56" + Chr(9) + "57" + Chr(9) + "58" + Chr(9) + "59" + Chr(9) + "60" + Chr(9) + "111" + Chr(9) + "112" + Chr(9) + "113" + Chr(9) + "114" + Chr(9) + "115" + Chr(9) + "116" + Chr(9) + "117" + Chr(9) + "118" + Chr(9) + "119" + Chr(9) + "120" + Chr(9) + "171" + Chr(9) + "172" + Chr(9) + "173" + Chr(9) + "174" + Chr(9) + "175" + Chr(9) + "176" + Chr(9) + "177" + Chr(9) + "178" + Chr(9) + "179" + Chr(9) + "180" + Chr(9) + "231" + Chr(9) + "232" + Chr(9) + "233" + Chr(9) + "234" + Chr(9) + "235" + Chr(9) + "236" + Chr(9) + "237" + Chr(9) + "238" + Chr(9) + "239" + Chr(9) + "240" + Chr(9) + "291" + Chr(9) + "292" + Chr(9) + "293" + Chr(9) + "294" + Chr(9) + "295" + Chr(9) + "296" + Chr(9) + "297" + Chr(9) + "298" + Chr(9) + "299" + Chr(9) + "300" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, "601 600" + Chr(9) + "599" + Chr(9) + "598" + Chr(9) + "597" + Chr(9) + "596" + Chr(9) + "595" + Chr(9) + "594" + Chr(9) + "593" + Chr(9) + "592" + Chr(9) + "591" + Chr(9) + "540" + Chr(9) + "539" + Chr(9) + "538" + Chr(9) + "537" + Chr(9) + "536" + Chr(9) + "535" + Chr(9) + "534" + Chr(9) + "533" + Chr(9) + "532" + Chr(9) + "531" + Chr(9) + "480" + Chr(9) + "479" + Chr(9) + "478" + Chr(9) + "477" + Chr(9) + "476" + Chr(9) + "475" + Chr(9) + "474" + Chr(9) + "473" + Chr(9) + "472" + Chr(9) + "471" + Chr(9) + "420" + Chr(9) + "419" + Chr(9) + "418" + Chr(9) + "417" + Chr(9) + "416" + Chr(9) + "415" + Chr(9) + "414" + Chr(9) + "413" + Chr(9) + "412" + Chr(9) + "411" + Chr(9) + "360" + Chr(9) + "359" + Chr(9) + "358" + Chr(9) + "357" + Chr(9) + "356" + Chr(9) + "355" + Chr(9) + "354" + Chr(9) + "353" + Chr(9) + "352" + Chr(9) + "351" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, " ")
                        End If

                    Case "roue-vis"

                        ' roue-vis writes cap faces only for element 2.
                        If X3D_element = 2 Then
                            PrintLine(F, "0   1" + Chr(9) + "2" + Chr(9) + "3" + Chr(9) + "4" + Chr(9) + "5" + Chr(9) + "6" + Chr(9) + "7" + Chr(9) + "8" + Chr(9) + "9" + Chr(9) + "10" + Chr(9) + "61" + Chr(9) + "62" + Chr(9) + "63" + Chr(9) + "64" + Chr(9) + "65" + Chr(9) + "66" + Chr(9) + "67" + Chr(9) + "68" + Chr(9) + "69" + Chr(9) + "70" + Chr(9) + "121" + Chr(9) + "122" + Chr(9) + "123" + Chr(9) + "124" + Chr(9) + "125" + Chr(9) + "126" + Chr(9) + "127" + Chr(9) + "128" + Chr(9) + "129" + Chr(9) + "130" + Chr(9) + "181" + Chr(9) + "182" + Chr(9) + "183" + Chr(9) + "184" + Chr(9) + "185" + Chr(9) + "186" + Chr(9) + "187" + Chr(9) + "188" + Chr(9) + "189" + Chr(9) + "190" + Chr(9) + "241" + Chr(9) + "242" + Chr(9) + "243" + Chr(9) + "244" + Chr(9) + "245" + Chr(9) + "246" + Chr(9) + "247" + Chr(9) + "248" + Chr(9) + "249" + Chr(9) + "250" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, "0   550" + Chr(9) + "549" + Chr(9) + "548" + Chr(9) + "547" + Chr(9) + "546" + Chr(9) + "545" + Chr(9) + "544" + Chr(9) + "543" + Chr(9) + "542" + Chr(9) + "541" + Chr(9) + "490" + Chr(9) + "489" + Chr(9) + "488" + Chr(9) + "487" + Chr(9) + "486" + Chr(9) + "485" + Chr(9) + "484" + Chr(9) + "483" + Chr(9) + "482" + Chr(9) + "481" + Chr(9) + "430" + Chr(9) + "429" + Chr(9) + "428" + Chr(9) + "427" + Chr(9) + "426" + Chr(9) + "425" + Chr(9) + "424" + Chr(9) + "423" + Chr(9) + "422" + Chr(9) + "421" + Chr(9) + "370" + Chr(9) + "369" + Chr(9) + "368" + Chr(9) + "367" + Chr(9) + "366" + Chr(9) + "365" + Chr(9) + "364" + Chr(9) + "363" + Chr(9) + "362" + Chr(9) + "361" + Chr(9) + "310" + Chr(9) + "309" + Chr(9) + "308" + Chr(9) + "307" + Chr(9) + "306" + Chr(9) + "305" + Chr(9) + "304" + Chr(9) + "303" + Chr(9) + "302" + Chr(9) + "301" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, " ")
                            PrintLine(F, "601 51" + Chr(9) + "52" + Chr(9) + "53" + Chr(9) + "54" + Chr(9) + "55" + Chr(9) + "56" + Chr(9) + "57" + Chr(9) + "58" + Chr(9) + "59" + Chr(9) + "60" + Chr(9) + "111" + Chr(9) + "112" + Chr(9) + "113" + Chr(9) + "114" + Chr(9) + "115" + Chr(9) + "116" + Chr(9) + "117" + Chr(9) + "118" + Chr(9) + "119" + Chr(9) + "120" + Chr(9) + "171" + Chr(9) + "172" + Chr(9) + "173" + Chr(9) + "174" + Chr(9) + "175" + Chr(9) + "176" + Chr(9) + "177" + Chr(9) + "178" + Chr(9) + "179" + Chr(9) + "180" + Chr(9) + "231" + Chr(9) + "232" + Chr(9) + "233" + Chr(9) + "234" + Chr(9) + "235" + Chr(9) + "236" + Chr(9) + "237" + Chr(9) + "238" + Chr(9) + "239" + Chr(9) + "240" + Chr(9) + "291" + Chr(9) + "292" + Chr(9) + "293" + Chr(9) + "294" + Chr(9) + "295" + Chr(9) + "296" + Chr(9) + "297" + Chr(9) + "298" + Chr(9) + "299" + Chr(9) + "300" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, "601 600" + Chr(9) + "599" + Chr(9) + "598" + Chr(9) + "597" + Chr(9) + "596" + Chr(9) + "595" + Chr(9) + "594" + Chr(9) + "593" + Chr(9) + "592" + Chr(9) + "591" + Chr(9) + "540" + Chr(9) + "539" + Chr(9) + "538" + Chr(9) + "537" + Chr(9) + "536" + Chr(9) + "535" + Chr(9) + "534" + Chr(9) + "533" + Chr(9) + "532" + Chr(9) + "531" + Chr(9) + "480" + Chr(9) + "479" + Chr(9) + "478" + Chr(9) + "477" + Chr(9) + "476" + Chr(9) + "475" + Chr(9) + "474" + Chr(9) + "473" + Chr(9) + "472" + Chr(9) + "471" + Chr(9) + "420" + Chr(9) + "419" + Chr(9) + "418" + Chr(9) + "417" + Chr(9) + "416" + Chr(9) + "415" + Chr(9) + "414" + Chr(9) + "413" + Chr(9) + "412" + Chr(9) + "411" + Chr(9) + "360" + Chr(9) + "359" + Chr(9) + "358" + Chr(9) + "357" + Chr(9) + "356" + Chr(9) + "355" + Chr(9) + "354" + Chr(9) + "353" + Chr(9) + "352" + Chr(9) + "351" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, " ")
                        End If

                    Case "epicycloidal"

                        ' epicycloidal writes cap faces for elements 1 and 2 and for no other
                        ' X3D_element value.
                        If X3D_element = 1 Or X3D_element = 2 Then
                            PrintLine(F, "0   1" + Chr(9) + "2" + Chr(9) + "3" + Chr(9) + "4" + Chr(9) + "5" + Chr(9) + "6" + Chr(9) + "7" + Chr(9) + "8" + Chr(9) + "9" + Chr(9) + "10" + Chr(9) + "61" + Chr(9) + "62" + Chr(9) + "63" + Chr(9) + "64" + Chr(9) + "65" + Chr(9) + "66" + Chr(9) + "67" + Chr(9) + "68" + Chr(9) + "69" + Chr(9) + "70" + Chr(9) + "121" + Chr(9) + "122" + Chr(9) + "123" + Chr(9) + "124" + Chr(9) + "125" + Chr(9) + "126" + Chr(9) + "127" + Chr(9) + "128" + Chr(9) + "129" + Chr(9) + "130" + Chr(9) + "181" + Chr(9) + "182" + Chr(9) + "183" + Chr(9) + "184" + Chr(9) + "185" + Chr(9) + "186" + Chr(9) + "187" + Chr(9) + "188" + Chr(9) + "189" + Chr(9) + "190" + Chr(9) + "241" + Chr(9) + "242" + Chr(9) + "243" + Chr(9) + "244" + Chr(9) + "245" + Chr(9) + "246" + Chr(9) + "247" + Chr(9) + "248" + Chr(9) + "249" + Chr(9) + "250" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, "0   550" + Chr(9) + "549" + Chr(9) + "548" + Chr(9) + "547" + Chr(9) + "546" + Chr(9) + "545" + Chr(9) + "544" + Chr(9) + "543" + Chr(9) + "542" + Chr(9) + "541" + Chr(9) + "490" + Chr(9) + "489" + Chr(9) + "488" + Chr(9) + "487" + Chr(9) + "486" + Chr(9) + "485" + Chr(9) + "484" + Chr(9) + "483" + Chr(9) + "482" + Chr(9) + "481" + Chr(9) + "430" + Chr(9) + "429" + Chr(9) + "428" + Chr(9) + "427" + Chr(9) + "426" + Chr(9) + "425" + Chr(9) + "424" + Chr(9) + "423" + Chr(9) + "422" + Chr(9) + "421" + Chr(9) + "370" + Chr(9) + "369" + Chr(9) + "368" + Chr(9) + "367" + Chr(9) + "366" + Chr(9) + "365" + Chr(9) + "364" + Chr(9) + "363" + Chr(9) + "362" + Chr(9) + "361" + Chr(9) + "310" + Chr(9) + "309" + Chr(9) + "308" + Chr(9) + "307" + Chr(9) + "306" + Chr(9) + "305" + Chr(9) + "304" + Chr(9) + "303" + Chr(9) + "302" + Chr(9) + "301" + Chr(9) + "0" + Chr(9) + "-1")
                            PrintLine(F, " ")
                            PrintLine(F, "601 51" + Chr(9) + "52" + Chr(9) + "53" + Chr(9) + "54" + Chr(9) + "55" + Chr(9) + "56" + Chr(9) + "57" + Chr(9) + "58" + Chr(9) + "59" + Chr(9) + "60" + Chr(9) + "111" + Chr(9) + "112" + Chr(9) + "113" + Chr(9) + "114" + Chr(9) + "115" + Chr(9) + "116" + Chr(9) + "117" + Chr(9) + "118" + Chr(9) + "119" + Chr(9) + "120" + Chr(9) + "171" + Chr(9) + "172" + Chr(9) + "173" + Chr(9) + "174" + Chr(9) + "175" + Chr(9) + "176" + Chr(9) + "177" + Chr(9) + "178" + Chr(9) + "179" + Chr(9) + "180" + Chr(9) + "231" + Chr(9) + "232" + Chr(9) + "233" + Chr(9) + "234" + Chr(9) + "235" + Chr(9) + "236" + Chr(9) + "237" + Chr(9) + "238" + Chr(9) + "239" + Chr(9) + "240" + Chr(9) + "291" + Chr(9) + "292" + Chr(9) + "293" + Chr(9) + "294" + Chr(9) + "295" + Chr(9) + "296" + Chr(9) + "297" + Chr(9) + "298" + Chr(9) + "299" + Chr(9) + "300" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, "601 600" + Chr(9) + "599" + Chr(9) + "598" + Chr(9) + "597" + Chr(9) + "596" + Chr(9) + "595" + Chr(9) + "594" + Chr(9) + "593" + Chr(9) + "592" + Chr(9) + "591" + Chr(9) + "540" + Chr(9) + "539" + Chr(9) + "538" + Chr(9) + "537" + Chr(9) + "536" + Chr(9) + "535" + Chr(9) + "534" + Chr(9) + "533" + Chr(9) + "532" + Chr(9) + "531" + Chr(9) + "480" + Chr(9) + "479" + Chr(9) + "478" + Chr(9) + "477" + Chr(9) + "476" + Chr(9) + "475" + Chr(9) + "474" + Chr(9) + "473" + Chr(9) + "472" + Chr(9) + "471" + Chr(9) + "420" + Chr(9) + "419" + Chr(9) + "418" + Chr(9) + "417" + Chr(9) + "416" + Chr(9) + "415" + Chr(9) + "414" + Chr(9) + "413" + Chr(9) + "412" + Chr(9) + "411" + Chr(9) + "360" + Chr(9) + "359" + Chr(9) + "358" + Chr(9) + "357" + Chr(9) + "356" + Chr(9) + "355" + Chr(9) + "354" + Chr(9) + "353" + Chr(9) + "352" + Chr(9) + "351" + Chr(9) + "601" + Chr(9) + "-1")
                            PrintLine(F, " ")
                        End If

                End Select

        End Select

        ' Side quads, written whatever X3D_aff_faces and type_engrenage are. Each face joins
        ' points k and k + 1 of one layer with k + 11 and k + 10 of the layer above, so 1, 2, 12,
        ' 11 spans the first step of block 0 between z = 0 and the first raised layer. A block
        ' gets nine quads per layer pair and five layer pairs, 45 faces in all. The first index
        ' runs over positions 1 to 9 of a layer, so k + 1 never passes the tenth point of that
        ' layer.
        PrintLine(F, Chr(9) + "1" + Chr(9) + "2" + Chr(9) + "12" + Chr(9) + "11" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "2" + Chr(9) + "3" + Chr(9) + "13" + Chr(9) + "12" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "3" + Chr(9) + "4" + Chr(9) + "14" + Chr(9) + "13" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "4" + Chr(9) + "5" + Chr(9) + "15" + Chr(9) + "14" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "5" + Chr(9) + "6" + Chr(9) + "16" + Chr(9) + "15" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "6" + Chr(9) + "7" + Chr(9) + "17" + Chr(9) + "16" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "7" + Chr(9) + "8" + Chr(9) + "18" + Chr(9) + "17" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "8" + Chr(9) + "9" + Chr(9) + "19" + Chr(9) + "18" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "9" + Chr(9) + "10" + Chr(9) + "20" + Chr(9) + "19" + Chr(9) + "-1" + Chr(9))
        ' One blank line between layer pairs and two between blocks only add whitespace inside the
        ' attribute; the indices alone define the faces.
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "11" + Chr(9) + "12" + Chr(9) + "22" + Chr(9) + "21" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "12" + Chr(9) + "13" + Chr(9) + "23" + Chr(9) + "22" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "13" + Chr(9) + "14" + Chr(9) + "24" + Chr(9) + "23" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "14" + Chr(9) + "15" + Chr(9) + "25" + Chr(9) + "24" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "15" + Chr(9) + "16" + Chr(9) + "26" + Chr(9) + "25" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "16" + Chr(9) + "17" + Chr(9) + "27" + Chr(9) + "26" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "17" + Chr(9) + "18" + Chr(9) + "28" + Chr(9) + "27" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "18" + Chr(9) + "19" + Chr(9) + "29" + Chr(9) + "28" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "19" + Chr(9) + "20" + Chr(9) + "30" + Chr(9) + "29" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "21" + Chr(9) + "22" + Chr(9) + "32" + Chr(9) + "31" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "22" + Chr(9) + "23" + Chr(9) + "33" + Chr(9) + "32" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "23" + Chr(9) + "24" + Chr(9) + "34" + Chr(9) + "33" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "24" + Chr(9) + "25" + Chr(9) + "35" + Chr(9) + "34" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "25" + Chr(9) + "26" + Chr(9) + "36" + Chr(9) + "35" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "26" + Chr(9) + "27" + Chr(9) + "37" + Chr(9) + "36" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "27" + Chr(9) + "28" + Chr(9) + "38" + Chr(9) + "37" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "28" + Chr(9) + "29" + Chr(9) + "39" + Chr(9) + "38" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "29" + Chr(9) + "30" + Chr(9) + "40" + Chr(9) + "39" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "31" + Chr(9) + "32" + Chr(9) + "42" + Chr(9) + "41" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "32" + Chr(9) + "33" + Chr(9) + "43" + Chr(9) + "42" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "33" + Chr(9) + "34" + Chr(9) + "44" + Chr(9) + "43" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "34" + Chr(9) + "35" + Chr(9) + "45" + Chr(9) + "44" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "35" + Chr(9) + "36" + Chr(9) + "46" + Chr(9) + "45" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "36" + Chr(9) + "37" + Chr(9) + "47" + Chr(9) + "46" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "37" + Chr(9) + "38" + Chr(9) + "48" + Chr(9) + "47" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "38" + Chr(9) + "39" + Chr(9) + "49" + Chr(9) + "48" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "39" + Chr(9) + "40" + Chr(9) + "50" + Chr(9) + "49" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "41" + Chr(9) + "42" + Chr(9) + "52" + Chr(9) + "51" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "42" + Chr(9) + "43" + Chr(9) + "53" + Chr(9) + "52" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "43" + Chr(9) + "44" + Chr(9) + "54" + Chr(9) + "53" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "44" + Chr(9) + "45" + Chr(9) + "55" + Chr(9) + "54" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "45" + Chr(9) + "46" + Chr(9) + "56" + Chr(9) + "55" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "46" + Chr(9) + "47" + Chr(9) + "57" + Chr(9) + "56" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "47" + Chr(9) + "48" + Chr(9) + "58" + Chr(9) + "57" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "48" + Chr(9) + "49" + Chr(9) + "59" + Chr(9) + "58" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "49" + Chr(9) + "50" + Chr(9) + "60" + Chr(9) + "59" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        ' Block 1 (61 to 120) is side one's fillet or trochoid root; it uses the same 45-quad
        ' pattern shifted by 60.
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "61" + Chr(9) + "62" + Chr(9) + "72" + Chr(9) + "71" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "62" + Chr(9) + "63" + Chr(9) + "73" + Chr(9) + "72" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "63" + Chr(9) + "64" + Chr(9) + "74" + Chr(9) + "73" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "64" + Chr(9) + "65" + Chr(9) + "75" + Chr(9) + "74" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "65" + Chr(9) + "66" + Chr(9) + "76" + Chr(9) + "75" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "66" + Chr(9) + "67" + Chr(9) + "77" + Chr(9) + "76" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "67" + Chr(9) + "68" + Chr(9) + "78" + Chr(9) + "77" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "68" + Chr(9) + "69" + Chr(9) + "79" + Chr(9) + "78" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "69" + Chr(9) + "70" + Chr(9) + "80" + Chr(9) + "79" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "71" + Chr(9) + "72" + Chr(9) + "82" + Chr(9) + "81" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "72" + Chr(9) + "73" + Chr(9) + "83" + Chr(9) + "82" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "73" + Chr(9) + "74" + Chr(9) + "84" + Chr(9) + "83" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "74" + Chr(9) + "75" + Chr(9) + "85" + Chr(9) + "84" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "75" + Chr(9) + "76" + Chr(9) + "86" + Chr(9) + "85" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "76" + Chr(9) + "77" + Chr(9) + "87" + Chr(9) + "86" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "77" + Chr(9) + "78" + Chr(9) + "88" + Chr(9) + "87" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "78" + Chr(9) + "79" + Chr(9) + "89" + Chr(9) + "88" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "79" + Chr(9) + "80" + Chr(9) + "90" + Chr(9) + "89" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "81" + Chr(9) + "82" + Chr(9) + "92" + Chr(9) + "91" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "82" + Chr(9) + "83" + Chr(9) + "93" + Chr(9) + "92" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "83" + Chr(9) + "84" + Chr(9) + "94" + Chr(9) + "93" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "84" + Chr(9) + "85" + Chr(9) + "95" + Chr(9) + "94" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "85" + Chr(9) + "86" + Chr(9) + "96" + Chr(9) + "95" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "86" + Chr(9) + "87" + Chr(9) + "97" + Chr(9) + "96" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "87" + Chr(9) + "88" + Chr(9) + "98" + Chr(9) + "97" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "88" + Chr(9) + "89" + Chr(9) + "99" + Chr(9) + "98" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "89" + Chr(9) + "90" + Chr(9) + "100" + Chr(9) + "99" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "91" + Chr(9) + "92" + Chr(9) + "102" + Chr(9) + "101" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "92" + Chr(9) + "93" + Chr(9) + "103" + Chr(9) + "102" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "93" + Chr(9) + "94" + Chr(9) + "104" + Chr(9) + "103" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "94" + Chr(9) + "95" + Chr(9) + "105" + Chr(9) + "104" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "95" + Chr(9) + "96" + Chr(9) + "106" + Chr(9) + "105" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "96" + Chr(9) + "97" + Chr(9) + "107" + Chr(9) + "106" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "97" + Chr(9) + "98" + Chr(9) + "108" + Chr(9) + "107" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "98" + Chr(9) + "99" + Chr(9) + "109" + Chr(9) + "108" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "99" + Chr(9) + "100" + Chr(9) + "110" + Chr(9) + "109" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "101" + Chr(9) + "102" + Chr(9) + "112" + Chr(9) + "111" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "102" + Chr(9) + "103" + Chr(9) + "113" + Chr(9) + "112" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "103" + Chr(9) + "104" + Chr(9) + "114" + Chr(9) + "113" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "104" + Chr(9) + "105" + Chr(9) + "115" + Chr(9) + "114" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "105" + Chr(9) + "106" + Chr(9) + "116" + Chr(9) + "115" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "106" + Chr(9) + "107" + Chr(9) + "117" + Chr(9) + "116" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "107" + Chr(9) + "108" + Chr(9) + "118" + Chr(9) + "117" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "108" + Chr(9) + "109" + Chr(9) + "119" + Chr(9) + "118" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "109" + Chr(9) + "110" + Chr(9) + "120" + Chr(9) + "119" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 2 (121 to 180) is side one's flank.
        PrintLine(F, Chr(9) + "121" + Chr(9) + "122" + Chr(9) + "132" + Chr(9) + "131" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "122" + Chr(9) + "123" + Chr(9) + "133" + Chr(9) + "132" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "123" + Chr(9) + "124" + Chr(9) + "134" + Chr(9) + "133" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "124" + Chr(9) + "125" + Chr(9) + "135" + Chr(9) + "134" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "125" + Chr(9) + "126" + Chr(9) + "136" + Chr(9) + "135" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "126" + Chr(9) + "127" + Chr(9) + "137" + Chr(9) + "136" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "127" + Chr(9) + "128" + Chr(9) + "138" + Chr(9) + "137" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "128" + Chr(9) + "129" + Chr(9) + "139" + Chr(9) + "138" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "129" + Chr(9) + "130" + Chr(9) + "140" + Chr(9) + "139" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "131" + Chr(9) + "132" + Chr(9) + "142" + Chr(9) + "141" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "132" + Chr(9) + "133" + Chr(9) + "143" + Chr(9) + "142" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "133" + Chr(9) + "134" + Chr(9) + "144" + Chr(9) + "143" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "134" + Chr(9) + "135" + Chr(9) + "145" + Chr(9) + "144" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "135" + Chr(9) + "136" + Chr(9) + "146" + Chr(9) + "145" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "136" + Chr(9) + "137" + Chr(9) + "147" + Chr(9) + "146" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "137" + Chr(9) + "138" + Chr(9) + "148" + Chr(9) + "147" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "138" + Chr(9) + "139" + Chr(9) + "149" + Chr(9) + "148" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "139" + Chr(9) + "140" + Chr(9) + "150" + Chr(9) + "149" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "141" + Chr(9) + "142" + Chr(9) + "152" + Chr(9) + "151" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "142" + Chr(9) + "143" + Chr(9) + "153" + Chr(9) + "152" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "143" + Chr(9) + "144" + Chr(9) + "154" + Chr(9) + "153" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "144" + Chr(9) + "145" + Chr(9) + "155" + Chr(9) + "154" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "145" + Chr(9) + "146" + Chr(9) + "156" + Chr(9) + "155" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "146" + Chr(9) + "147" + Chr(9) + "157" + Chr(9) + "156" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "147" + Chr(9) + "148" + Chr(9) + "158" + Chr(9) + "157" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "148" + Chr(9) + "149" + Chr(9) + "159" + Chr(9) + "158" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "149" + Chr(9) + "150" + Chr(9) + "160" + Chr(9) + "159" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "151" + Chr(9) + "152" + Chr(9) + "162" + Chr(9) + "161" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "152" + Chr(9) + "153" + Chr(9) + "163" + Chr(9) + "162" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "153" + Chr(9) + "154" + Chr(9) + "164" + Chr(9) + "163" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "154" + Chr(9) + "155" + Chr(9) + "165" + Chr(9) + "164" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "155" + Chr(9) + "156" + Chr(9) + "166" + Chr(9) + "165" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "156" + Chr(9) + "157" + Chr(9) + "167" + Chr(9) + "166" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "157" + Chr(9) + "158" + Chr(9) + "168" + Chr(9) + "167" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "158" + Chr(9) + "159" + Chr(9) + "169" + Chr(9) + "168" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "159" + Chr(9) + "160" + Chr(9) + "170" + Chr(9) + "169" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "161" + Chr(9) + "162" + Chr(9) + "172" + Chr(9) + "171" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "162" + Chr(9) + "163" + Chr(9) + "173" + Chr(9) + "172" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "163" + Chr(9) + "164" + Chr(9) + "174" + Chr(9) + "173" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "164" + Chr(9) + "165" + Chr(9) + "175" + Chr(9) + "174" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "165" + Chr(9) + "166" + Chr(9) + "176" + Chr(9) + "175" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "166" + Chr(9) + "167" + Chr(9) + "177" + Chr(9) + "176" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "167" + Chr(9) + "168" + Chr(9) + "178" + Chr(9) + "177" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "168" + Chr(9) + "169" + Chr(9) + "179" + Chr(9) + "178" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "169" + Chr(9) + "170" + Chr(9) + "180" + Chr(9) + "179" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 3 (181 to 240) is side one's tip: rounding, chamfer or trochoid tip.
        PrintLine(F, Chr(9) + "181" + Chr(9) + "182" + Chr(9) + "192" + Chr(9) + "191" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "182" + Chr(9) + "183" + Chr(9) + "193" + Chr(9) + "192" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "183" + Chr(9) + "184" + Chr(9) + "194" + Chr(9) + "193" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "184" + Chr(9) + "185" + Chr(9) + "195" + Chr(9) + "194" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "185" + Chr(9) + "186" + Chr(9) + "196" + Chr(9) + "195" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "186" + Chr(9) + "187" + Chr(9) + "197" + Chr(9) + "196" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "187" + Chr(9) + "188" + Chr(9) + "198" + Chr(9) + "197" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "188" + Chr(9) + "189" + Chr(9) + "199" + Chr(9) + "198" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "189" + Chr(9) + "190" + Chr(9) + "200" + Chr(9) + "199" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "191" + Chr(9) + "192" + Chr(9) + "202" + Chr(9) + "201" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "192" + Chr(9) + "193" + Chr(9) + "203" + Chr(9) + "202" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "193" + Chr(9) + "194" + Chr(9) + "204" + Chr(9) + "203" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "194" + Chr(9) + "195" + Chr(9) + "205" + Chr(9) + "204" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "195" + Chr(9) + "196" + Chr(9) + "206" + Chr(9) + "205" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "196" + Chr(9) + "197" + Chr(9) + "207" + Chr(9) + "206" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "197" + Chr(9) + "198" + Chr(9) + "208" + Chr(9) + "207" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "198" + Chr(9) + "199" + Chr(9) + "209" + Chr(9) + "208" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "199" + Chr(9) + "200" + Chr(9) + "210" + Chr(9) + "209" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "201" + Chr(9) + "202" + Chr(9) + "212" + Chr(9) + "211" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "202" + Chr(9) + "203" + Chr(9) + "213" + Chr(9) + "212" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "203" + Chr(9) + "204" + Chr(9) + "214" + Chr(9) + "213" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "204" + Chr(9) + "205" + Chr(9) + "215" + Chr(9) + "214" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "205" + Chr(9) + "206" + Chr(9) + "216" + Chr(9) + "215" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "206" + Chr(9) + "207" + Chr(9) + "217" + Chr(9) + "216" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "207" + Chr(9) + "208" + Chr(9) + "218" + Chr(9) + "217" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "208" + Chr(9) + "209" + Chr(9) + "219" + Chr(9) + "218" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "209" + Chr(9) + "210" + Chr(9) + "220" + Chr(9) + "219" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "211" + Chr(9) + "212" + Chr(9) + "222" + Chr(9) + "221" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "212" + Chr(9) + "213" + Chr(9) + "223" + Chr(9) + "222" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "213" + Chr(9) + "214" + Chr(9) + "224" + Chr(9) + "223" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "214" + Chr(9) + "215" + Chr(9) + "225" + Chr(9) + "224" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "215" + Chr(9) + "216" + Chr(9) + "226" + Chr(9) + "225" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "216" + Chr(9) + "217" + Chr(9) + "227" + Chr(9) + "226" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "217" + Chr(9) + "218" + Chr(9) + "228" + Chr(9) + "227" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "218" + Chr(9) + "219" + Chr(9) + "229" + Chr(9) + "228" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "219" + Chr(9) + "220" + Chr(9) + "230" + Chr(9) + "229" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "221" + Chr(9) + "222" + Chr(9) + "232" + Chr(9) + "231" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "222" + Chr(9) + "223" + Chr(9) + "233" + Chr(9) + "232" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "223" + Chr(9) + "224" + Chr(9) + "234" + Chr(9) + "233" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "224" + Chr(9) + "225" + Chr(9) + "235" + Chr(9) + "234" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "225" + Chr(9) + "226" + Chr(9) + "236" + Chr(9) + "235" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "226" + Chr(9) + "227" + Chr(9) + "237" + Chr(9) + "236" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "227" + Chr(9) + "228" + Chr(9) + "238" + Chr(9) + "237" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "228" + Chr(9) + "229" + Chr(9) + "239" + Chr(9) + "238" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "229" + Chr(9) + "230" + Chr(9) + "240" + Chr(9) + "239" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 4 (241 to 300) is side one's tip land.
        PrintLine(F, Chr(9) + "241" + Chr(9) + "242" + Chr(9) + "252" + Chr(9) + "251" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "242" + Chr(9) + "243" + Chr(9) + "253" + Chr(9) + "252" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "243" + Chr(9) + "244" + Chr(9) + "254" + Chr(9) + "253" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "244" + Chr(9) + "245" + Chr(9) + "255" + Chr(9) + "254" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "245" + Chr(9) + "246" + Chr(9) + "256" + Chr(9) + "255" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "246" + Chr(9) + "247" + Chr(9) + "257" + Chr(9) + "256" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "247" + Chr(9) + "248" + Chr(9) + "258" + Chr(9) + "257" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "248" + Chr(9) + "249" + Chr(9) + "259" + Chr(9) + "258" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "249" + Chr(9) + "250" + Chr(9) + "260" + Chr(9) + "259" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "251" + Chr(9) + "252" + Chr(9) + "262" + Chr(9) + "261" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "252" + Chr(9) + "253" + Chr(9) + "263" + Chr(9) + "262" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "253" + Chr(9) + "254" + Chr(9) + "264" + Chr(9) + "263" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "254" + Chr(9) + "255" + Chr(9) + "265" + Chr(9) + "264" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "255" + Chr(9) + "256" + Chr(9) + "266" + Chr(9) + "265" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "256" + Chr(9) + "257" + Chr(9) + "267" + Chr(9) + "266" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "257" + Chr(9) + "258" + Chr(9) + "268" + Chr(9) + "267" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "258" + Chr(9) + "259" + Chr(9) + "269" + Chr(9) + "268" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "259" + Chr(9) + "260" + Chr(9) + "270" + Chr(9) + "269" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "261" + Chr(9) + "262" + Chr(9) + "272" + Chr(9) + "271" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "262" + Chr(9) + "263" + Chr(9) + "273" + Chr(9) + "272" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "263" + Chr(9) + "264" + Chr(9) + "274" + Chr(9) + "273" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "264" + Chr(9) + "265" + Chr(9) + "275" + Chr(9) + "274" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "265" + Chr(9) + "266" + Chr(9) + "276" + Chr(9) + "275" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "266" + Chr(9) + "267" + Chr(9) + "277" + Chr(9) + "276" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "267" + Chr(9) + "268" + Chr(9) + "278" + Chr(9) + "277" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "268" + Chr(9) + "269" + Chr(9) + "279" + Chr(9) + "278" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "269" + Chr(9) + "270" + Chr(9) + "280" + Chr(9) + "279" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "271" + Chr(9) + "272" + Chr(9) + "282" + Chr(9) + "281" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "272" + Chr(9) + "273" + Chr(9) + "283" + Chr(9) + "282" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "273" + Chr(9) + "274" + Chr(9) + "284" + Chr(9) + "283" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "274" + Chr(9) + "275" + Chr(9) + "285" + Chr(9) + "284" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "275" + Chr(9) + "276" + Chr(9) + "286" + Chr(9) + "285" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "276" + Chr(9) + "277" + Chr(9) + "287" + Chr(9) + "286" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "277" + Chr(9) + "278" + Chr(9) + "288" + Chr(9) + "287" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "278" + Chr(9) + "279" + Chr(9) + "289" + Chr(9) + "288" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "279" + Chr(9) + "280" + Chr(9) + "290" + Chr(9) + "289" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "281" + Chr(9) + "282" + Chr(9) + "292" + Chr(9) + "291" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "282" + Chr(9) + "283" + Chr(9) + "293" + Chr(9) + "292" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "283" + Chr(9) + "284" + Chr(9) + "294" + Chr(9) + "293" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "284" + Chr(9) + "285" + Chr(9) + "295" + Chr(9) + "294" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "285" + Chr(9) + "286" + Chr(9) + "296" + Chr(9) + "295" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "286" + Chr(9) + "287" + Chr(9) + "297" + Chr(9) + "296" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "287" + Chr(9) + "288" + Chr(9) + "298" + Chr(9) + "297" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "288" + Chr(9) + "289" + Chr(9) + "299" + Chr(9) + "298" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "289" + Chr(9) + "290" + Chr(9) + "300" + Chr(9) + "299" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Blocks 5 to 9 (301 to 600) repeat the pattern for side two. The quads keep the same k, k
        ' + 1, k + 11, k + 10 order although side two is mirrored, so their winding turns the
        ' other way in space. Because of solid='false', a viewer still draws both sides of each
        ' polygon.
        PrintLine(F, Chr(9) + "301" + Chr(9) + "302" + Chr(9) + "312" + Chr(9) + "311" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "302" + Chr(9) + "303" + Chr(9) + "313" + Chr(9) + "312" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "303" + Chr(9) + "304" + Chr(9) + "314" + Chr(9) + "313" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "304" + Chr(9) + "305" + Chr(9) + "315" + Chr(9) + "314" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "305" + Chr(9) + "306" + Chr(9) + "316" + Chr(9) + "315" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "306" + Chr(9) + "307" + Chr(9) + "317" + Chr(9) + "316" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "307" + Chr(9) + "308" + Chr(9) + "318" + Chr(9) + "317" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "308" + Chr(9) + "309" + Chr(9) + "319" + Chr(9) + "318" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "309" + Chr(9) + "310" + Chr(9) + "320" + Chr(9) + "319" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "311" + Chr(9) + "312" + Chr(9) + "322" + Chr(9) + "321" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "312" + Chr(9) + "313" + Chr(9) + "323" + Chr(9) + "322" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "313" + Chr(9) + "314" + Chr(9) + "324" + Chr(9) + "323" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "314" + Chr(9) + "315" + Chr(9) + "325" + Chr(9) + "324" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "315" + Chr(9) + "316" + Chr(9) + "326" + Chr(9) + "325" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "316" + Chr(9) + "317" + Chr(9) + "327" + Chr(9) + "326" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "317" + Chr(9) + "318" + Chr(9) + "328" + Chr(9) + "327" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "318" + Chr(9) + "319" + Chr(9) + "329" + Chr(9) + "328" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "319" + Chr(9) + "320" + Chr(9) + "330" + Chr(9) + "329" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "321" + Chr(9) + "322" + Chr(9) + "332" + Chr(9) + "331" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "322" + Chr(9) + "323" + Chr(9) + "333" + Chr(9) + "332" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "323" + Chr(9) + "324" + Chr(9) + "334" + Chr(9) + "333" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "324" + Chr(9) + "325" + Chr(9) + "335" + Chr(9) + "334" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "325" + Chr(9) + "326" + Chr(9) + "336" + Chr(9) + "335" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "326" + Chr(9) + "327" + Chr(9) + "337" + Chr(9) + "336" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "327" + Chr(9) + "328" + Chr(9) + "338" + Chr(9) + "337" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "328" + Chr(9) + "329" + Chr(9) + "339" + Chr(9) + "338" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "329" + Chr(9) + "330" + Chr(9) + "340" + Chr(9) + "339" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "331" + Chr(9) + "332" + Chr(9) + "342" + Chr(9) + "341" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "332" + Chr(9) + "333" + Chr(9) + "343" + Chr(9) + "342" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "333" + Chr(9) + "334" + Chr(9) + "344" + Chr(9) + "343" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "334" + Chr(9) + "335" + Chr(9) + "345" + Chr(9) + "344" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "335" + Chr(9) + "336" + Chr(9) + "346" + Chr(9) + "345" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "336" + Chr(9) + "337" + Chr(9) + "347" + Chr(9) + "346" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "337" + Chr(9) + "338" + Chr(9) + "348" + Chr(9) + "347" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "338" + Chr(9) + "339" + Chr(9) + "349" + Chr(9) + "348" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "339" + Chr(9) + "340" + Chr(9) + "350" + Chr(9) + "349" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "341" + Chr(9) + "342" + Chr(9) + "352" + Chr(9) + "351" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "342" + Chr(9) + "343" + Chr(9) + "353" + Chr(9) + "352" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "343" + Chr(9) + "344" + Chr(9) + "354" + Chr(9) + "353" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "344" + Chr(9) + "345" + Chr(9) + "355" + Chr(9) + "354" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "345" + Chr(9) + "346" + Chr(9) + "356" + Chr(9) + "355" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "346" + Chr(9) + "347" + Chr(9) + "357" + Chr(9) + "356" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "347" + Chr(9) + "348" + Chr(9) + "358" + Chr(9) + "357" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "348" + Chr(9) + "349" + Chr(9) + "359" + Chr(9) + "358" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "349" + Chr(9) + "350" + Chr(9) + "360" + Chr(9) + "359" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 6 (361 to 420) is side two's fillet or trochoid root.
        PrintLine(F, Chr(9) + "361" + Chr(9) + "362" + Chr(9) + "372" + Chr(9) + "371" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "362" + Chr(9) + "363" + Chr(9) + "373" + Chr(9) + "372" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "363" + Chr(9) + "364" + Chr(9) + "374" + Chr(9) + "373" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "364" + Chr(9) + "365" + Chr(9) + "375" + Chr(9) + "374" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "365" + Chr(9) + "366" + Chr(9) + "376" + Chr(9) + "375" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "366" + Chr(9) + "367" + Chr(9) + "377" + Chr(9) + "376" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "367" + Chr(9) + "368" + Chr(9) + "378" + Chr(9) + "377" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "368" + Chr(9) + "369" + Chr(9) + "379" + Chr(9) + "378" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "369" + Chr(9) + "370" + Chr(9) + "380" + Chr(9) + "379" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "371" + Chr(9) + "372" + Chr(9) + "382" + Chr(9) + "381" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "372" + Chr(9) + "373" + Chr(9) + "383" + Chr(9) + "382" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "373" + Chr(9) + "374" + Chr(9) + "384" + Chr(9) + "383" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "374" + Chr(9) + "375" + Chr(9) + "385" + Chr(9) + "384" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "375" + Chr(9) + "376" + Chr(9) + "386" + Chr(9) + "385" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "376" + Chr(9) + "377" + Chr(9) + "387" + Chr(9) + "386" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "377" + Chr(9) + "378" + Chr(9) + "388" + Chr(9) + "387" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "378" + Chr(9) + "379" + Chr(9) + "389" + Chr(9) + "388" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "379" + Chr(9) + "380" + Chr(9) + "390" + Chr(9) + "389" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "381" + Chr(9) + "382" + Chr(9) + "392" + Chr(9) + "391" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "382" + Chr(9) + "383" + Chr(9) + "393" + Chr(9) + "392" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "383" + Chr(9) + "384" + Chr(9) + "394" + Chr(9) + "393" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "384" + Chr(9) + "385" + Chr(9) + "395" + Chr(9) + "394" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "385" + Chr(9) + "386" + Chr(9) + "396" + Chr(9) + "395" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "386" + Chr(9) + "387" + Chr(9) + "397" + Chr(9) + "396" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "387" + Chr(9) + "388" + Chr(9) + "398" + Chr(9) + "397" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "388" + Chr(9) + "389" + Chr(9) + "399" + Chr(9) + "398" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "389" + Chr(9) + "390" + Chr(9) + "400" + Chr(9) + "399" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "391" + Chr(9) + "392" + Chr(9) + "402" + Chr(9) + "401" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "392" + Chr(9) + "393" + Chr(9) + "403" + Chr(9) + "402" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "393" + Chr(9) + "394" + Chr(9) + "404" + Chr(9) + "403" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "394" + Chr(9) + "395" + Chr(9) + "405" + Chr(9) + "404" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "395" + Chr(9) + "396" + Chr(9) + "406" + Chr(9) + "405" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "396" + Chr(9) + "397" + Chr(9) + "407" + Chr(9) + "406" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "397" + Chr(9) + "398" + Chr(9) + "408" + Chr(9) + "407" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "398" + Chr(9) + "399" + Chr(9) + "409" + Chr(9) + "408" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "399" + Chr(9) + "400" + Chr(9) + "410" + Chr(9) + "409" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "401" + Chr(9) + "402" + Chr(9) + "412" + Chr(9) + "411" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "402" + Chr(9) + "403" + Chr(9) + "413" + Chr(9) + "412" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "403" + Chr(9) + "404" + Chr(9) + "414" + Chr(9) + "413" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "404" + Chr(9) + "405" + Chr(9) + "415" + Chr(9) + "414" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "405" + Chr(9) + "406" + Chr(9) + "416" + Chr(9) + "415" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "406" + Chr(9) + "407" + Chr(9) + "417" + Chr(9) + "416" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "407" + Chr(9) + "408" + Chr(9) + "418" + Chr(9) + "417" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "408" + Chr(9) + "409" + Chr(9) + "419" + Chr(9) + "418" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "409" + Chr(9) + "410" + Chr(9) + "420" + Chr(9) + "419" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 7 (421 to 480) is side two's flank.
        PrintLine(F, Chr(9) + "421" + Chr(9) + "422" + Chr(9) + "432" + Chr(9) + "431" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "422" + Chr(9) + "423" + Chr(9) + "433" + Chr(9) + "432" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "423" + Chr(9) + "424" + Chr(9) + "434" + Chr(9) + "433" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "424" + Chr(9) + "425" + Chr(9) + "435" + Chr(9) + "434" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "425" + Chr(9) + "426" + Chr(9) + "436" + Chr(9) + "435" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "426" + Chr(9) + "427" + Chr(9) + "437" + Chr(9) + "436" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "427" + Chr(9) + "428" + Chr(9) + "438" + Chr(9) + "437" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "428" + Chr(9) + "429" + Chr(9) + "439" + Chr(9) + "438" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "429" + Chr(9) + "430" + Chr(9) + "440" + Chr(9) + "439" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "431" + Chr(9) + "432" + Chr(9) + "442" + Chr(9) + "441" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "432" + Chr(9) + "433" + Chr(9) + "443" + Chr(9) + "442" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "433" + Chr(9) + "434" + Chr(9) + "444" + Chr(9) + "443" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "434" + Chr(9) + "435" + Chr(9) + "445" + Chr(9) + "444" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "435" + Chr(9) + "436" + Chr(9) + "446" + Chr(9) + "445" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "436" + Chr(9) + "437" + Chr(9) + "447" + Chr(9) + "446" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "437" + Chr(9) + "438" + Chr(9) + "448" + Chr(9) + "447" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "438" + Chr(9) + "439" + Chr(9) + "449" + Chr(9) + "448" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "439" + Chr(9) + "440" + Chr(9) + "450" + Chr(9) + "449" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "441" + Chr(9) + "442" + Chr(9) + "452" + Chr(9) + "451" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "442" + Chr(9) + "443" + Chr(9) + "453" + Chr(9) + "452" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "443" + Chr(9) + "444" + Chr(9) + "454" + Chr(9) + "453" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "444" + Chr(9) + "445" + Chr(9) + "455" + Chr(9) + "454" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "445" + Chr(9) + "446" + Chr(9) + "456" + Chr(9) + "455" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "446" + Chr(9) + "447" + Chr(9) + "457" + Chr(9) + "456" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "447" + Chr(9) + "448" + Chr(9) + "458" + Chr(9) + "457" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "448" + Chr(9) + "449" + Chr(9) + "459" + Chr(9) + "458" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "449" + Chr(9) + "450" + Chr(9) + "460" + Chr(9) + "459" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "451" + Chr(9) + "452" + Chr(9) + "462" + Chr(9) + "461" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "452" + Chr(9) + "453" + Chr(9) + "463" + Chr(9) + "462" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "453" + Chr(9) + "454" + Chr(9) + "464" + Chr(9) + "463" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "454" + Chr(9) + "455" + Chr(9) + "465" + Chr(9) + "464" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "455" + Chr(9) + "456" + Chr(9) + "466" + Chr(9) + "465" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "456" + Chr(9) + "457" + Chr(9) + "467" + Chr(9) + "466" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "457" + Chr(9) + "458" + Chr(9) + "468" + Chr(9) + "467" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "458" + Chr(9) + "459" + Chr(9) + "469" + Chr(9) + "468" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "459" + Chr(9) + "460" + Chr(9) + "470" + Chr(9) + "469" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "461" + Chr(9) + "462" + Chr(9) + "472" + Chr(9) + "471" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "462" + Chr(9) + "463" + Chr(9) + "473" + Chr(9) + "472" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "463" + Chr(9) + "464" + Chr(9) + "474" + Chr(9) + "473" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "464" + Chr(9) + "465" + Chr(9) + "475" + Chr(9) + "474" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "465" + Chr(9) + "466" + Chr(9) + "476" + Chr(9) + "475" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "466" + Chr(9) + "467" + Chr(9) + "477" + Chr(9) + "476" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "467" + Chr(9) + "468" + Chr(9) + "478" + Chr(9) + "477" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "468" + Chr(9) + "469" + Chr(9) + "479" + Chr(9) + "478" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "469" + Chr(9) + "470" + Chr(9) + "480" + Chr(9) + "479" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 8 (481 to 540) is side two's tip.
        PrintLine(F, Chr(9) + "481" + Chr(9) + "482" + Chr(9) + "492" + Chr(9) + "491" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "482" + Chr(9) + "483" + Chr(9) + "493" + Chr(9) + "492" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "483" + Chr(9) + "484" + Chr(9) + "494" + Chr(9) + "493" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "484" + Chr(9) + "485" + Chr(9) + "495" + Chr(9) + "494" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "485" + Chr(9) + "486" + Chr(9) + "496" + Chr(9) + "495" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "486" + Chr(9) + "487" + Chr(9) + "497" + Chr(9) + "496" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "487" + Chr(9) + "488" + Chr(9) + "498" + Chr(9) + "497" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "488" + Chr(9) + "489" + Chr(9) + "499" + Chr(9) + "498" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "489" + Chr(9) + "490" + Chr(9) + "500" + Chr(9) + "499" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "491" + Chr(9) + "492" + Chr(9) + "502" + Chr(9) + "501" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "492" + Chr(9) + "493" + Chr(9) + "503" + Chr(9) + "502" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "493" + Chr(9) + "494" + Chr(9) + "504" + Chr(9) + "503" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "494" + Chr(9) + "495" + Chr(9) + "505" + Chr(9) + "504" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "495" + Chr(9) + "496" + Chr(9) + "506" + Chr(9) + "505" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "496" + Chr(9) + "497" + Chr(9) + "507" + Chr(9) + "506" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "497" + Chr(9) + "498" + Chr(9) + "508" + Chr(9) + "507" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "498" + Chr(9) + "499" + Chr(9) + "509" + Chr(9) + "508" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "499" + Chr(9) + "500" + Chr(9) + "510" + Chr(9) + "509" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "501" + Chr(9) + "502" + Chr(9) + "512" + Chr(9) + "511" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "502" + Chr(9) + "503" + Chr(9) + "513" + Chr(9) + "512" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "503" + Chr(9) + "504" + Chr(9) + "514" + Chr(9) + "513" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "504" + Chr(9) + "505" + Chr(9) + "515" + Chr(9) + "514" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "505" + Chr(9) + "506" + Chr(9) + "516" + Chr(9) + "515" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "506" + Chr(9) + "507" + Chr(9) + "517" + Chr(9) + "516" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "507" + Chr(9) + "508" + Chr(9) + "518" + Chr(9) + "517" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "508" + Chr(9) + "509" + Chr(9) + "519" + Chr(9) + "518" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "509" + Chr(9) + "510" + Chr(9) + "520" + Chr(9) + "519" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "511" + Chr(9) + "512" + Chr(9) + "522" + Chr(9) + "521" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "512" + Chr(9) + "513" + Chr(9) + "523" + Chr(9) + "522" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "513" + Chr(9) + "514" + Chr(9) + "524" + Chr(9) + "523" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "514" + Chr(9) + "515" + Chr(9) + "525" + Chr(9) + "524" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "515" + Chr(9) + "516" + Chr(9) + "526" + Chr(9) + "525" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "516" + Chr(9) + "517" + Chr(9) + "527" + Chr(9) + "526" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "517" + Chr(9) + "518" + Chr(9) + "528" + Chr(9) + "527" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "518" + Chr(9) + "519" + Chr(9) + "529" + Chr(9) + "528" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "519" + Chr(9) + "520" + Chr(9) + "530" + Chr(9) + "529" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "521" + Chr(9) + "522" + Chr(9) + "532" + Chr(9) + "531" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "522" + Chr(9) + "523" + Chr(9) + "533" + Chr(9) + "532" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "523" + Chr(9) + "524" + Chr(9) + "534" + Chr(9) + "533" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "524" + Chr(9) + "525" + Chr(9) + "535" + Chr(9) + "534" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "525" + Chr(9) + "526" + Chr(9) + "536" + Chr(9) + "535" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "526" + Chr(9) + "527" + Chr(9) + "537" + Chr(9) + "536" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "527" + Chr(9) + "528" + Chr(9) + "538" + Chr(9) + "537" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "528" + Chr(9) + "529" + Chr(9) + "539" + Chr(9) + "538" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "529" + Chr(9) + "530" + Chr(9) + "540" + Chr(9) + "539" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' Block 9 (541 to 600) is side two's tip land. Its top-layer index 600 is the highest
        ' profile vertex, and 601 is printed last.
        PrintLine(F, Chr(9) + "541" + Chr(9) + "542" + Chr(9) + "552" + Chr(9) + "551" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "542" + Chr(9) + "543" + Chr(9) + "553" + Chr(9) + "552" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "543" + Chr(9) + "544" + Chr(9) + "554" + Chr(9) + "553" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "544" + Chr(9) + "545" + Chr(9) + "555" + Chr(9) + "554" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "545" + Chr(9) + "546" + Chr(9) + "556" + Chr(9) + "555" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "546" + Chr(9) + "547" + Chr(9) + "557" + Chr(9) + "556" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "547" + Chr(9) + "548" + Chr(9) + "558" + Chr(9) + "557" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "548" + Chr(9) + "549" + Chr(9) + "559" + Chr(9) + "558" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "549" + Chr(9) + "550" + Chr(9) + "560" + Chr(9) + "559" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "551" + Chr(9) + "552" + Chr(9) + "562" + Chr(9) + "561" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "552" + Chr(9) + "553" + Chr(9) + "563" + Chr(9) + "562" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "553" + Chr(9) + "554" + Chr(9) + "564" + Chr(9) + "563" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "554" + Chr(9) + "555" + Chr(9) + "565" + Chr(9) + "564" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "555" + Chr(9) + "556" + Chr(9) + "566" + Chr(9) + "565" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "556" + Chr(9) + "557" + Chr(9) + "567" + Chr(9) + "566" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "557" + Chr(9) + "558" + Chr(9) + "568" + Chr(9) + "567" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "558" + Chr(9) + "559" + Chr(9) + "569" + Chr(9) + "568" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "559" + Chr(9) + "560" + Chr(9) + "570" + Chr(9) + "569" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "561" + Chr(9) + "562" + Chr(9) + "572" + Chr(9) + "571" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "562" + Chr(9) + "563" + Chr(9) + "573" + Chr(9) + "572" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "563" + Chr(9) + "564" + Chr(9) + "574" + Chr(9) + "573" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "564" + Chr(9) + "565" + Chr(9) + "575" + Chr(9) + "574" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "565" + Chr(9) + "566" + Chr(9) + "576" + Chr(9) + "575" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "566" + Chr(9) + "567" + Chr(9) + "577" + Chr(9) + "576" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "567" + Chr(9) + "568" + Chr(9) + "578" + Chr(9) + "577" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "568" + Chr(9) + "569" + Chr(9) + "579" + Chr(9) + "578" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "569" + Chr(9) + "570" + Chr(9) + "580" + Chr(9) + "579" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "571" + Chr(9) + "572" + Chr(9) + "582" + Chr(9) + "581" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "572" + Chr(9) + "573" + Chr(9) + "583" + Chr(9) + "582" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "573" + Chr(9) + "574" + Chr(9) + "584" + Chr(9) + "583" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "574" + Chr(9) + "575" + Chr(9) + "585" + Chr(9) + "584" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "575" + Chr(9) + "576" + Chr(9) + "586" + Chr(9) + "585" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "576" + Chr(9) + "577" + Chr(9) + "587" + Chr(9) + "586" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "577" + Chr(9) + "578" + Chr(9) + "588" + Chr(9) + "587" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "578" + Chr(9) + "579" + Chr(9) + "589" + Chr(9) + "588" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "579" + Chr(9) + "580" + Chr(9) + "590" + Chr(9) + "589" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        PrintLine(F, Chr(9) + "581" + Chr(9) + "582" + Chr(9) + "592" + Chr(9) + "591" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "582" + Chr(9) + "583" + Chr(9) + "593" + Chr(9) + "592" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "583" + Chr(9) + "584" + Chr(9) + "594" + Chr(9) + "593" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "584" + Chr(9) + "585" + Chr(9) + "595" + Chr(9) + "594" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "585" + Chr(9) + "586" + Chr(9) + "596" + Chr(9) + "595" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "586" + Chr(9) + "587" + Chr(9) + "597" + Chr(9) + "596" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "587" + Chr(9) + "588" + Chr(9) + "598" + Chr(9) + "597" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "588" + Chr(9) + "589" + Chr(9) + "599" + Chr(9) + "598" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, Chr(9) + "589" + Chr(9) + "590" + Chr(9) + "600" + Chr(9) + "599" + Chr(9) + "-1" + Chr(9))
        PrintLine(F, " ")
        ' Closes the coordIndex attribute and the start tag. convex='false' lets the viewer treat
        ' the cap polygons, whose outlines follow the curved profile, as possibly non-convex.
        ' solid='false' asks it to render both sides of every face.
        PrintLine(F, "' solid='false'>")

        ' Opens the Coordinate point list. From here, each PrintLine with three formatted values
        ' adds one vertex, so the order of the loops below fixes the vertex numbers used in the
        ' face lists.
        PrintLine(F, "  <Coordinate point ='")
        ' Vertex 0, the axis point of the start face. It is printed before any block, which is why
        ' profile numbering starts at 1.
        PrintLine(F, Format(0, "0.000"), Format(0, "0.000"), Format("0.000", ""))
        ' Blank lines in the point list are whitespace only and create no vertex.
        PrintLine(F, "")
        PrintLine(F, "")

        Select Case type_engrenage

            ' Sets the sign and size of pasHelice, the axial length per full turn, which every
            ' helical transform below divides by. The change is made on the shared variable
            ' itself, so the value it holds after this call is the signed one.
            Case "exter", "inter", "roue-vis", "epicycloidal", "cremaillere"

                ' A straight gear gets a pitch of 1,000,000, which makes the twist tiny: at z = 20
                ' the turn is 2π·20/1,000,000 ≈ 0.000126 rad.
                If beta = 0 Then
                    pasHelice = 1000000
                End If

                If beta <> 0 Then
                    ' A right-hand helix negates pasHelice, so the same expression 2π·z/pasHelice
                    ' turns each layer the other way; a left-hand helix keeps the value as given.
                    If sensHelice = sensHeliceDroite Then
                        pasHelice = -pasHelice
                    End If
                    If sensHelice = sensHeliceGauche Then
                        pasHelice = pasHelice
                    End If
                End If

            Case "gauche"

                ' For gauche, each element is tested against its own helix angle: element 1
                ' against beta1, element 2 against beta2. A zero angle gets the 1,000,000 pitch.
                If X3D_element = 1 And beta1 = 0 Then
                    pasHelice = 1000000
                End If

                If X3D_element = 2 And beta2 = 0 Then
                    pasHelice = 1000000
                End If

                ' If either beta1 or beta2 is non-zero, the hand rule is applied, even for the
                ' element whose own angle is zero. That element's pitch then becomes ±1,000,000,
                ' and its twist stays tiny either way.
                If beta1 <> 0 Or beta2 <> 0 Then
                    If sensHelice = sensHeliceDroite Then
                        pasHelice = -pasHelice
                    End If
                    If sensHelice = sensHeliceGauche Then
                        pasHelice = pasHelice
                    End If
                End If

        End Select


        Select Case FormePied

            ' vif keeps the same fillet construction but forces rf to 0.01, which gives a nearly
            ' sharp root corner; rayon keeps rf as set. The assignment goes to the shared rf
            ' itself.
            Case "rayon", "vif"

                'Style de pied
                If FormePied = "rayon" Then
                    rf = rf
                ElseIf FormePied = "vif" Then
                    rf = 0.01
                End If

        End Select


        Select Case FormePied

            Case "rayon", "vif"

                ' Root geometry when the fillet centre radius, rpied + rf, lies inside the base
                ' circle. Below rbase the profile is taken as the radial line at angleteta, and
                ' the fillet of radius rf is placed tangent to that line and to the root circle.
                ' The next branch handles a fillet tangent to the involute instead.
                If rpied + rf < rbase Then

                    '24.12.15-corrected/corrige : was rbase/ (rpied+rf)
                    anglephib = 1 / nbdent * ((pi) / 2 + 2 * deport * Tan(alpha_n)) + invalpha_t

                    ' The tooth centre line is +y (π/2), so the flank leaves the base circle at
                    ' angleteta = π/2 − anglephib. In the example above that is 1.477352 rad,
                    ' about 84.65°, and the tooth space lies at smaller angles.
                    angleteta = (pi) / 2 - anglephib
                    ' alphapied is the angle the fillet radius subtends from the origin at the
                    ' fillet centre's distance: with rpied = 45 and rf = 1, Asin(1/46) = 0.02174
                    ' rad. Placing the centre at tetapied = angleteta − alphapied puts it exactly
                    ' rf from the radial line, on the space side.
                    alphapied = Asin(rf / (rpied + rf))
                    tetapied = angleteta - alphapied
                    ' P2 is the root-circle point on the same ray as the fillet centre, where the
                    ' fillet touches the root circle. P4, on the next lines, is the fillet centre
                    ' itself at radius rpied + rf.
                    X2 = rpied * Cos(tetapied)
                    Y2 = rpied * Sin(tetapied)
                    X4 = (rpied + rf) * Cos(tetapied)
                    Y4 = (rpied + rf) * Sin(tetapied)
                    ' P3, where the fillet touches the radial flank line, is the foot of the
                    ' perpendicular from P4. Its distance from the origin is (rpied +
                    ' rf)·Cos(alphapied), 45.989 for the example values, and it lies on the ray at
                    ' angleteta.
                    long_P0_P3 = (rpied + rf) * Cos(alphapied)
                    X3 = long_P0_P3 * Cos(angleteta)
                    Y3 = long_P0_P3 * Sin(angleteta)
                    ' betapied = π/2 − π/nbdent is the middle of the tooth space, half an angular
                    ' pitch from the tooth centre; for nbdent = 20 it is 1.41372 rad. P1 there is
                    ' where the root arc starts.
                    betapied = (pi) / 2 - (2 * (pi)) / nbdent / 2
                    X1 = rpied * Cos(betapied)
                    Y1 = rpied * Sin(betapied)

                End If

                ' Fillet tangent to the involute. The fillet centre P4 lies on the involute's
                ' normal through P3, rf farther along it. Every involute normal is tangent to the
                ' base circle, so tangent lengths measured from the base circle locate both
                ' points.
                If rpied + rf >= rbase Then

                    ' longa is the tangent length from the base circle to the fillet centre
                    ' circle, and longb = longa − rf is the tangent length of P3. With rbase =
                    ' 46.985, rpied = 46.5 and rf = 1, this gives anglePhi2 = 0.1474, longa =
                    ' 6.976, longb = 5.976 and anglePhi1 = Atan(5.976/46.985) = 0.1265.
                    anglePhi2 = Acos(rbase / (rpied + rf))
                    longa = (rpied + rf) * Sin(anglePhi2)
                    longb = longa - rf
                    anglePhi1 = Atan(longb / rbase)
                    ' longb / Sin(anglePhi1) equals √(rbase² + longb²), the radius of P3, which is
                    ' 47.364 in the example. The next two lines turn that radius into its involute
                    ' polar angle through inv φ = Tan φ − φ.
                    long_P0_P3 = longb / Sin(anglePhi1)
                    anglePhi = Acos(rbase / long_P0_P3)
                    invPhi = Tan(anglePhi) - anglePhi
                    ' Adding invPhi to the base-circle angle gives the polar angle of the involute
                    ' point at a given radius. The same relation places every involute point in
                    ' this method.
                    angleteta = (pi) / 2 - anglephib + invPhi
                    X3 = long_P0_P3 * Cos(angleteta)
                    Y3 = long_P0_P3 * Sin(angleteta)
                    ' P3 and P4 lie on the same base tangent, so their polar angles differ by
                    ' deltaPhi = anglePhi2 − anglePhi1, 0.0209 rad in the example. P4 is placed
                    ' that far toward the space, and P2 is placed on the same ray at rpied.
                    deltaPhi = anglePhi2 - anglePhi1
                    X4 = (rpied + rf) * Cos(angleteta - deltaPhi)
                    Y4 = (rpied + rf) * Sin(angleteta - deltaPhi)
                    X2 = rpied * Cos(angleteta - deltaPhi)
                    Y2 = rpied * Sin(angleteta - deltaPhi)
                    ' betapied and P1 are computed as in the other branch, so the root arc starts
                    ' mid-space in both cases.
                    betapied = (pi) / 2 - (2 * (pi)) / nbdent / 2

                    X1 = rpied * Cos(betapied)
                    Y1 = rpied * Sin(betapied)

                End If

                ' Atan(y/x) returns angles in (−π/2, π/2), which fits points with x > 0 to the
                ' right of +y. A zero x skips the assignment and leaves the previous angle in
                ' place. teta1 and teta2 bound the root arc, and teta41 is the direction of P4
                ' from the origin.
                If X1 <> 0 Then teta1 = Atan(Y1 / X1)
                If X2 <> 0 Then teta2 = Atan(Y2 / X2)
                If X4 <> 0 Then teta41 = Atan(Y4 / X4)
                ' teta42 is the direction of the segment from P3 to P4. Adding π to teta41 and to
                ' teta42 later gives the directions from the fillet centre toward P2 and toward
                ' P3, so the fillet is drawn from the root tangency to the flank tangency.
                If X4 - X3 <> 0 Then teta42 = Atan((Y4 - Y3) / (X4 - X3))

            ' Trochoid root: the fillet is the path of a circle of radius ra_w whose centre is
            ' moved by rprimitif·deltaphi1 along x while being turned by deltaphi1. This branch
            ' searches for the deltaphi1 at which that path meets the involute and leaves it in
            ' valeur. It also sets X3D_rp_angfin and long_P0_P3 for the blocks printed later.
            Case "trocoide"

                '' XHTML 15
                S = 0
                P = 0
                ' With S and P zero, E is the x offset of the circle centre at deltaphi1 = 0. It
                ' is a quarter of the transverse pitch, π·module_t/4, less H·tan αt, less ra_w/Cos
                ' αt, less the shift term deport·module_t·tan αt.
                E = ((pi) * module_t / 4) - S / Cos(alpha_t) - (rprimitif - rpied - ra_w) * Tan(alpha_t) - (ra_w - P) / Cos(alpha_t) - deport * module_t * Tan(alpha_t)
                ' H = rprimitif − rpied − ra_w is the centre's depth below the pitch radius. At
                ' deltaphi1 = 0 the centre therefore sits at radius rpied + ra_w, and the circle
                ' just reaches the root circle.
                H = rprimitif - rpied - ra_w

                '16
                deltaphi1 = 0

                ' Steps deltaphi1 down from 0 by π/2000 until it drops below −π/4, about 500
                ' passes, unless the contact test ends the loop earlier.
                Do

                    ' XT, YT is the circle centre for this deltaphi1: the point
                    ' (rprimitif·deltaphi1 − E, rprimitif − H) turned by deltaphi1. At deltaphi1 =
                    ' 0 it is (−E, rpied + ra_w).
                    XT = (rprimitif * deltaphi1 - E) * Cos(deltaphi1) - (rprimitif - H) * Sin(deltaphi1)
                    YT = (rprimitif * deltaphi1 - E) * Sin(deltaphi1) + (rprimitif - H) * Cos(deltaphi1)

                    '17
                    XT1 = H - (rprimitif * deltaphi1 - E) * Tan(deltaphi1) '18
                    ' XT1 and YT1 give a slope s = YT1/XT1, which sets the offset of the path
                    ' point from the centre. The x part |s|·ra_w/√(1 + s²) and the y part ra_w/√(1
                    ' + s²) make an offset of length ra_w. At deltaphi1 = 0 the slope is −E/H, and
                    ' a zero XT1 makes it non-finite.
                    YT1 = rprimitif * deltaphi1 - E + H * Tan(deltaphi1) '19

                    '20-21
                    X11A1 = XT - Abs(YT1 / XT1) * (ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2))

                    '22
                    If YT1 / XT1 >= 0 Then
                        ' The y offset is added for a non-negative slope and subtracted for a
                        ' negative one, while the x offset is always subtracted.
                        Y11A1 = YT + ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                    End If
                    If YT1 / XT1 < 0 Then
                        Y11A1 = YT - ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                    End If

                    '23-24-25
                    angle = Atan(X11A1 / Y11A1)
                    ' angle is measured from +y toward +x, and rayon is the radius of the path
                    ' point. Only points inside the tip circle (rayon ≤ rtete) go on to the tests.
                    rayon = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2)

                    If rayon <= rtete Then

                        ' Turning the point by π/nbdent, half the angular pitch, about the origin
                        ' moves it beside the tooth centred on +y, where the involute computed
                        ' below lies.
                        Y11A1 = rayon * Cos(angle + ((pi / nbdent)))
                        X11A1 = rayon * Sin(angle + ((pi / nbdent)))

                        If deltaphi1 = 0 Then
                            ' The first point, at deltaphi1 = 0, sets X3D_rp_angfin to its polar
                            ' angle from +x: π/2 minus its angle from +y. The root arc printed
                            ' later ends there, where the trochoid starts.
                            X3D_rp_angfin = ((pi) / 2) - Atan(X11A1 / Y11A1)
                        End If

                        ' For a point on or inside the base circle, rbase/rayon ≥ 1, so anglePhi
                        ' is forced to Acos(1) = 0 in place of the NaN that Acos returns above 1.
                        ' inv φ is then 0, and X5, Y5 fall on the ray at the base-circle angle.
                        anglePhi = Acos(rbase / rayon)
                        If rayon <= rbase Then
                            anglePhi = Acos(1)
                        End If

                        invPhi = Tan(anglePhi) - anglePhi
                        angleteta = (pi) / 2 - anglephib + invPhi
                        ' X5, Y5 is the involute point at the same radius as the trochoid point,
                        ' so long_P0_P3 equals rayon. After the loop, long_P0_P3 holds the radius
                        ' of the last point tested inside the tip circle, which is the contact
                        ' radius when contact is found, and the flank starts there.
                        X5 = rayon * Cos(angleteta)
                        Y5 = rayon * Sin(angleteta)
                        long_P0_P3 = Math.Sqrt(X5 ^ 2 + Y5 ^ 2)

                        If rayon >= rbase Then
                            ' The contact tolerance scales with the normal module: up to 3 it is
                            ' module_n/100, above 3 it is module_n/200. So module_n = 2 gives
                            ' 0.02, module_n = 3 gives 0.03 and module_n = 4 gives 0.02.
                            If module_n <= 3 Then
                                valeur = module_n / 100
                            End If
                            If module_n > 3 Then
                                valeur = module_n / 200
                            End If
                            ' Contact is declared when the x of the turned trochoid point,
                            ' recomputed from rayon and angle, lies within valeur of the
                            ' involute's x at the same radius. Only points at or outside rbase are
                            ' tested.
                            If (Math.Abs(rayon * Math.Sin(angle + (pi / nbdent)) - X5) <= valeur) Then
                                ' valeur is reused: from here on it holds the contact parameter, a
                                ' negative deltaphi1, which the trochoid blocks step through in
                                ' nine parts. If no point passes the test, valeur keeps the last
                                ' tolerance assigned. Setting deltaphi1 to −π/4 lets the decrement
                                ' below push it past the Loop Until test.
                                valeur = deltaphi1
                                deltaphi1 = -(pi) / 4 ' Sortie de la boucle

                            End If
                        End If

                    End If

                    ' The decrement runs on every pass, so after an exit request deltaphi1 becomes
                    ' −π/4 − π/2000 and the loop ends.
                    deltaphi1 = deltaphi1 + (-pi / 2000)

                Loop Until deltaphi1 < -(pi) / 4

        End Select


        Select Case FormeTete

            ' vif forces the shared tip rounding radius ra to 0.01, so the rayon construction
            ' yields an almost sharp tip corner; rayon keeps ra as set.
            Case "rayon", "vif"

                'Style de tete
                If FormeTete = "rayon" Then
                    ra = ra
                ElseIf FormeTete = "vif" Then
                    ra = 0.01
                End If

        End Select

        Select Case FormeTete

            Case "rayon", "vif"

                ' Tip rounding of radius ra, tangent to the tip circle and to the involute. Its
                ' centre P8 is at radius rtete − ra. P6, where the rounding meets the involute,
                ' lies on the same base tangent, ra farther out. With rbase = 46.985, rtete = 52
                ' and ra = 1: long_P0_P8 = 51, longb = √(51² − 46.985²) = 19.835 and longa =
                ' 20.835.
                long_P0_P8 = rtete - ra

                anglePhi1 = Acos(rbase / long_P0_P8)
                invPhi1 = Tan(anglePhi1) - anglePhi1
                longb = long_P0_P8 * Sin(anglePhi1)
                longa = longb + ra
                anglePhi2 = Atan(longa / rbase)
                ' long_P0_P6 = rbase / Cos(anglePhi2) = √(rbase² + longa²), which is 51.397 in the
                ' example. This radius is the outer end of the flank printed later.
                long_P0_P6 = rbase / Cos(anglePhi2)
                ' Acos(rbase / long_P0_P6) gives back anglePhi2, the involute parameter of P6, for
                ' its polar angle.
                anglePhi = Acos(rbase / long_P0_P6)
                invPhi = Tan(anglePhi) - anglePhi
                angleteta = (pi) / 2 - anglephib + invPhi
                X6 = long_P0_P6 * Cos(angleteta)
                Y6 = long_P0_P6 * Sin(angleteta)
                ' deltaPhi = anglePhi2 − anglePhi1, about 0.0179 rad in the example, is the polar
                ' offset between P6 and P8 along their shared tangent. P8 is turned that far
                ' toward the tooth centre. P7, on the same ray at rtete, is where the rounding
                ' meets the tip circle.
                deltaPhi = anglePhi2 - anglePhi1
                X8 = (rtete - ra) * Cos(angleteta + deltaPhi)
                Y8 = (rtete - ra) * Sin(angleteta + deltaPhi)
                X7 = rtete * Cos(angleteta + deltaPhi)
                Y7 = rtete * Sin(angleteta + deltaPhi)

            Case "chanfrein"

                ' Chamfer: P6 is the involute point at radius rtete − chanfreinB, and long_P0_P6
                ' again ends the flank. The chamfer is the straight segment from P6 to P7.
                long_P0_P6 = rtete - chanfreinB
                anglePhi = Acos(rbase / long_P0_P6)
                invPhi = Tan(anglePhi) - anglePhi
                angleteta = (pi) / 2 - anglephib + invPhi
                X6 = long_P0_P6 * Cos(angleteta)
                Y6 = long_P0_P6 * Sin(angleteta)
                anglePhi = Acos(rbase / rtete)
                invPhi = Tan(anglePhi) - anglePhi
                angleteta = (pi) / 2 - anglephib + invPhi
                ' P7 is the involute point at rtete with only its x moved by chanfreinA toward −x.
                ' Its height stays rtete·Sin(angleteta), so its radius is no longer exactly rtete.
                X7 = rtete * Cos(angleteta) - chanfreinA
                Y7 = rtete * Sin(angleteta)

            Case "trocoide"

                '' XHTML 31
                deport_outil = 0 'deport outil

                ' Trochoid tip: the tip is cut by the path of a tool's tip rounding of radius
                ' ra_w, turned against the gear described by the values ending in 2 at a centre
                ' distance found below. The tool is first sized from module_n, nbdent_outil and
                ' beta, with zero profile shift.
                dprimitif_outil = module_n * nbdent_outil / Cos(beta)
                dbase_outil = dprimitif_outil * Cos(alpha_t)

                ' This uses the tooth-count difference nbdent2 − nbdent_outil, and F_involute's
                ' result serves as the working angle in the centre-distance formula below. Equal
                ' tooth counts make the quotient non-finite.
                invalpha_w_outil = invalpha_t + 2 * Sin(alpha_n) * (deport2 - deport_outil) / ((nbdent2 - nbdent_outil) * Cos(alpha_n))
                alpha_w_outil = F_involute(invalpha_w_outil)

                ' entraxe_min_outil = module_t·(nbdent2 − nbdent_outil)/2 · Cos αt /
                ' Cos(alpha_w_outil). For module_t = 2, nbdent2 = 60, nbdent_outil = 20 and equal
                ' angles it is 40.
                entraxe_min_outil = (module_t * (nbdent2 - nbdent_outil)) / 2 * (Cos(alpha_t) / Cos(alpha_w_outil))
                ' The tool's tip radius is dpied2/2 minus the centre distance, so at that distance
                ' its tip circle touches the circle of diameter dpied2. dpied_outil is likewise
                ' matched to dtete2.
                dtete_outil = (((dpied2 / 2) - entraxe_min_outil) * 2)
                dpied_outil = ((dtete2 / 2) - entraxe_min_outil) * 2

                ' mu simplifies to (dprimitif2 − dprimitif_outil)/dprimitif_outil; pitch diameters
                ' of 120 and 40 give 2. The tool frame turns by mu·deltaphi1 for each deltaphi1 of
                ' the centre-line rotation.
                mu = (-((dprimitif_outil / 2) / (dprimitif2 / 2) - 1)) / ((dprimitif_outil / 2) / (dprimitif2 / 2))

                ' This is the same half-tooth base angle as anglephib, but for the tool's tooth
                ' count with zero shift.
                anglephib_outil = 1 / nbdent_outil * ((pi) / 2 + 2 * deport_outil * Tan(alpha_n)) + invalpha_t

                ' sta1_outil is the tool's transverse tooth thickness at its tip diameter, from
                ' s_a = d_a·(s/d + inv αt − inv α_a). It starts from the normal thickness
                ' module_n·π/2 plus the shift term, which is zero here.
                sn1_outil = (module_n * (pi) / 2) + 2 * module_n * deport_outil * Tan(alpha_n)
                st1_outil = sn1_outil / Cos(beta)
                alpha_a1_outil = Acos(dbase_outil / dtete_outil)
                invalpha_a1_outil = Tan(alpha_a1_outil) - alpha_a1_outil
                sta1_outil = dtete_outil * (st1_outil / dprimitif_outil + (invalpha_t - invalpha_a1_outil))

                ' The tool's tip-round centre P8 is found as for the rounded tip above, using the
                ' tool's tip radius dtete_outil/2, its base radius and ra_w. The nested Acos below
                ' reduces to anglePhi2. X8, Y8 then stay fixed in the tool frame while the path is
                ' traced.
                long_P0_P8 = dtete_outil / 2 - ra_w
                anglePhi1 = Acos(dbase_outil / 2 / long_P0_P8)
                invPhi1 = Tan(anglePhi1) - anglePhi1
                longb = long_P0_P8 * Sin(anglePhi1)
                longa = longb + ra_w
                anglePhi2 = Atan(longa / (dbase_outil / 2))
                anglePhi = Acos((dbase_outil / 2) / ((dbase_outil / 2) / Cos(anglePhi2)))
                invPhi = Tan(anglePhi) - anglePhi
                angleteta = (pi) / 2 - anglephib_outil + invPhi
                deltaPhi = anglePhi2 - anglePhi1

                X8 = (dtete_outil / 2 - ra_w) * Cos(angleteta + deltaPhi)
                Y8 = (dtete_outil / 2 - ra_w) * Sin(angleteta + deltaPhi)

                ' increment is π/400, so the search covers 0 to π/4 in about 100 steps. The same
                ' value sets the ±increment neighbours here and in the tip blocks.
                increment = 0.00785398185 '0.785398163/100

                For deltaphi1 = 0 To (pi) / 4 Step increment

                    ' XT, YT is the tool's tip-round centre in the gear frame for this deltaphi1:
                    ' the centre-distance vector turned by deltaphi1, minus P8 turned by
                    ' mu·deltaphi1. At deltaphi1 = 0 it is (−X8, entraxe_min_outil + Y8).
                    XT = entraxe_min_outil * Sin(deltaphi1) - Y8 * Sin(mu * deltaphi1) - X8 * Cos(mu * deltaphi1)
                    YT = entraxe_min_outil * Cos(deltaphi1) + Y8 * Cos(mu * deltaphi1) - X8 * Sin(mu * deltaphi1)
                    ' These are the same point at deltaphi1 ∓ increment. The chord between the two
                    ' neighbours estimates the path's direction at deltaphi1.
                    XT_tmp1 = entraxe_min_outil * Sin(deltaphi1 - increment) - Y8 * Sin(mu * (deltaphi1 - increment)) - X8 * Cos(mu * (deltaphi1 - increment))
                    YT_tmp1 = entraxe_min_outil * Cos(deltaphi1 - increment) + Y8 * Cos(mu * (deltaphi1 - increment)) - X8 * Sin(mu * (deltaphi1 - increment))
                    XT_tmp2 = entraxe_min_outil * Sin(deltaphi1 + increment) - Y8 * Sin(mu * (deltaphi1 + increment)) - X8 * Cos(mu * (deltaphi1 + increment))
                    YT_tmp2 = entraxe_min_outil * Cos(deltaphi1 + increment) + Y8 * Cos(mu * (deltaphi1 + increment)) - X8 * Sin(mu * (deltaphi1 + increment))

                    ' angle_e is the chord's angle from +y, built from absolute differences, so it
                    ' lies in [0, π/2]. A chord with no change in y gives +∞ and π/2.
                    angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs(YT_tmp2 - YT_tmp1))

                    ' The point actually cut lies ra_w from the centre along (−Cos angle_e, Sin
                    ' angle_e), which is perpendicular to the chord direction (Sin angle_e, Cos
                    ' angle_e).
                    XTe = XT - ra_w * Cos(angle_e)
                    YTe = YT + ra_w * Sin(angle_e)

                    ' These are the angle from +y and the radius of the cut point. Only points at
                    ' or outside the base circle are compared with the involute.
                    angle = Atan(XTe / YTe)
                    rayon = Sqrt(XTe ^ 2 + YTe ^ 2)

                    If rayon >= rbase Then

                        ' X5, Y5 is the involute point at radius rayon, and long_P0_P6 takes that
                        ' radius on every tested pass. After the loop ends, long_P0_P6 is the
                        ' flank's end radius.
                        anglePhi = Acos(rbase / rayon)
                        invPhi = Tan(anglePhi) - anglePhi
                        angleteta = (pi) / 2 - anglephib + invPhi
                        X5 = rayon * Cos(angleteta)
                        Y5 = rayon * Sin(angleteta)
                        long_P0_P6 = Math.Sqrt(X5 ^ 2 + Y5 ^ 2)

                        ' Contact is declared when |X5| exceeds |XTe| by at most module_n/1000 and
                        ' |YTe| exceeds |Y5| by at most the same amount; for module_n = 2 that
                        ' limit is 0.002. If no pass meets it, fin_trocoide_tete stays 0 and each
                        ' layer of the tip blocks repeats one point ten times.
                        If Abs(X5) - Abs(XTe) <= module_n / 1000 And Abs(YTe) - Abs(Y5) <= module_n / 1000 Then
                            ' Setting the loop variable past π/4 ends the For after this pass. X5,
                            ' Y5 and long_P0_P6 keep this pass's values, and long_P0_P6 becomes
                            ' the flank's end radius. The parameter is kept for the tip blocks.
                            fin_trocoide_tete = deltaphi1
                            deltaphi1 = pi  ' Sortie de la boucle
                        End If

                    End If

                Next

        End Select

        '''
        Select Case FormePied

            ' Side one, block 0: the root arc on the circle of radius rpied centred at (X0, Y0),
            ' from teta1 mid-space to teta2 at the fillet tangency. X0 and Y0 are read as they
            ' stand and must hold their values before the call.
            Case "rayon", "vif"

                X3D_rp_R = rpied
                X3D_rp_X = X0
                X3D_rp_Y = Y0
                X3D_rp_angdepart = teta1
                X3D_rp_angfin = teta2

                ' Layers start at z = 0 and rise by largdent/5, so six layers reach largdent. For
                ' largdent = 20 they are 0, 4, 8, 12, 16 and 20.
                X3D_Z = 0

                For i = 1 To 6
                    X3D_angle = X3D_rp_angdepart

                    For j = 1 To 10

                        ' Helical placement: the plane point (x, y) is taken at angle Atan(x/y)
                        ' from +y, that angle is increased by 2π·z/pasHelice, and the point is
                        ' rebuilt at the same radius as (r·Sin, r·Cos). For pasHelice = 300, the
                        ' top layer at z = 20 is turned 0.419 rad. Atan(x/y) gives the true angle
                        ' only for y > 0, so profile points are expected above the x axis.
                        X3D_X = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                        X3D_Y = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                        ' Each vertex is one PrintLine of three values rounded to three decimals.
                        ' Its index follows from the number of points printed before it.
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        ' The step |teta1 − teta2|/9 is added, so the ten points cover the arc in
                        ' nine equal parts and reach teta2 exactly when teta2 > teta1.
                        X3D_angle = X3D_angle + Abs(X3D_rp_angdepart - X3D_rp_angfin) / 9
                    Next

                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")
                Next

                PrintLine(F, "")
                PrintLine(F, "")

                ' Block 1: the fillet of radius rf around P4. It starts at π + teta41, the
                ' direction from P4 to P2 on the root circle, and ends at π + teta42, the
                ' direction toward P3.
                X3D_rf_R = rf
                X3D_rf_X = X4
                X3D_rf_Y = Y4
                X3D_rf_angdepart = ((pi) + (teta41))
                X3D_rf_angfin = ((pi) + (teta42))

                X3D_Z = 0
                For i = 1 To 6
                    X3D_angle = X3D_rf_angdepart

                    For j = 1 To 10

                        X3D_X = Sqrt((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) ^ 2 + (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) / (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y)))
                        X3D_Y = Sqrt((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) ^ 2 + (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) / (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        ' Here the step is subtracted, so the fillet angle decreases from the root
                        ' tangency to the flank tangency.
                        X3D_angle = X3D_angle - Abs(X3D_rf_angdepart - X3D_rf_angfin) / 9
                    Next

                    X3D_Z = X3D_Z + largdent / 5

                    PrintLine(F, "")
                Next

                PrintLine(F, "")
                PrintLine(F, "")
            Case "trocoide"

                ' For "inter", only the pinion (element 1) prints these two trochoid root blocks, as
                ' the drawing does in its pinion views.
                If type_engrenage <> "inter" Or X3D_element = 1 Then

                    '' XHTML 45

                    X3D_rp_R = rpied
                    X3D_rp_X = X0
                    X3D_rp_Y = Y0
                    ' For the trochoid root, block 0 is the root arc from mid-space, π/2 −
                    ' π/nbdent, to X3D_rp_angfin, the polar angle of the first trochoid point
                    ' found by the search. The self-assignment below keeps that value.
                    X3D_rp_angdepart = ((pi) / 2) - (pi) / nbdent
                    X3D_rp_angfin = X3D_rp_angfin
                    X3D_Z = 0

                    For i = 1 To 6

                        X3D_angle = X3D_rp_angdepart


                        For j = 1 To 10

                            X3D_X = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                            X3D_Y = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                            X3D_angle = X3D_angle + Abs(X3D_rp_angdepart - X3D_rp_angfin) / 9

                        Next

                        X3D_Z = X3D_Z + largdent / 5
                        PrintLine(F, "")
                    Next
                    PrintLine(F, "")
                    PrintLine(F, "")

                    X3D_Z = 0
                    For i = 1 To 6

                        ' Block 1 restarts the rolling circle at deltaphi1 = 0 on each layer, so
                        ' all six layers hold the same plane points and differ only by their
                        ' twist. Unlike the search, no rtete test is applied here.
                        deltaphi1 = 0

                        For j = 1 To 10

                            ' The centre, the ra_w offset and the turn by π/nbdent are recomputed
                            ' as in the search, using the E and H set there.
                            XT = (rprimitif * deltaphi1 - E) * Cos(deltaphi1) - (rprimitif - H) * Sin(deltaphi1)
                            YT = (rprimitif * deltaphi1 - E) * Sin(deltaphi1) + (rprimitif - H) * Cos(deltaphi1)

                            '17
                            XT1 = H - (rprimitif * deltaphi1 - E) * Tan(deltaphi1) '18
                            YT1 = rprimitif * deltaphi1 - E + H * Tan(deltaphi1) '19

                            '20-21
                            X11A1 = XT - Abs(YT1 / XT1) * (ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2))

                            '22
                            If YT1 / XT1 >= 0 Then
                                Y11A1 = YT + ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                            End If
                            If YT1 / XT1 < 0 Then
                                Y11A1 = YT - ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                            End If

                            '23-24-25
                            angle = Atan(X11A1 / Y11A1)
                            rayon = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2)

                            X11A1 = rayon * Sin(angle + ((pi / nbdent)))
                            Y11A1 = rayon * Cos(angle + ((pi / nbdent)))

                            ' The turned point is placed with its layer's twist, taking its angle
                            ' from +y through Atan(X11A1/Y11A1).
                            X3D_X = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(X11A1 / Y11A1))
                            X3D_Y = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(X11A1 / Y11A1))
                            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                            ' When contact was found, valeur/9 is negative, so deltaphi1 runs from
                            ' 0 down to valeur. The tenth point lands on the contact parameter
                            ' itself, where the flank starts.
                            deltaphi1 = deltaphi1 + valeur / 9

                        Next

                        X3D_Z = X3D_Z + largdent / 5

                        PrintLine(F, "")
                    Next

                    PrintLine(F, "")
                    PrintLine(F, "")

                End If

        End Select

        ' Block 2, side one's flank: ten points per layer from long_P0_P3 out to long_P0_P6, both
        ' left by the root and tip stages above.
        X3D_Z = 0

        For i = 1 To 6

            ' When the flank starts inside the base circle, its first point is P3 itself, and the
            ' other nine follow the involute from rbase to long_P0_P6. The stretch from P3 to the
            ' base circle is the radial part below the involute.
            If long_P0_P3 < rbase Then

                ' teta3 is taken from X3, Y3 as the root stage left them; a zero X3 keeps the
                ' previous teta3.
                If X3 <> 0 Then
                    teta3 = Atan(Y3 / X3)
                End If
                ' At z = 0 the point is written without the twist. The twist formula would give
                ' the same point there when its y is positive.
                If X3D_Z = 0 Then
                    X3D_X = long_P0_P3 * Cos(teta3)
                    X3D_Y = long_P0_P3 * Sin(teta3)
                Else
                    ' For z > 0, P3 is rebuilt from its radius and Atan(x/y) plus the layer twist,
                    ' the same transform as every other profile point.
                    X3D_X = Sqrt((long_P0_P3 * Cos(teta3)) ^ 2 + (long_P0_P3 * Sin(teta3)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((long_P0_P3 * Cos(teta3)) / (long_P0_P3 * Sin(teta3))))
                    X3D_Y = Sqrt((long_P0_P3 * Cos(teta3)) ^ 2 + (long_P0_P3 * Sin(teta3)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((long_P0_P3 * Cos(teta3)) / (long_P0_P3 * Sin(teta3))))
                End If
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))


                '' XHTML 48
                raypolaire = rbase

                ' Nine involute points from rbase: raypolaire = rbase + k·(long_P0_P6 − rbase)/8
                ' for k = 0 to 8, so the last one is at long_P0_P6. At rbase, anglePhi is 0 and
                ' the point sits at angle π/2 − anglephib.
                For j = 1 To 9

                    anglePhi = Acos(rbase / raypolaire)
                    invPhi = Tan(anglePhi) - anglePhi
                    angleteta = (pi) / 2 - anglephib + invPhi
                    If X3D_Z = 0 Then
                        X3D_X = raypolaire * Cos(angleteta)
                        X3D_Y = raypolaire * Sin(angleteta)
                    Else
                        X3D_X = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(raypolaire * Cos(angleteta) / (raypolaire * Sin(angleteta))))
                        X3D_Y = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(raypolaire * Cos(angleteta) / (raypolaire * Sin(angleteta))))
                    End If
                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    ' The step (long_P0_P6 − rbase)/8 puts the ninth involute point exactly at
                    ' long_P0_P6.
                    raypolaire = raypolaire + (long_P0_P6 - rbase) / 8

                Next

            End If

            ' A flank starting at or outside rbase gets ten involute points from long_P0_P3 to
            ' long_P0_P6 in nine steps. With 47.364 and 51.397 the step is 0.448.
            If long_P0_P3 >= rbase Then

                '' XHTML 48
                raypolaire = long_P0_P3

                For j = 1 To 10

                    ' Each point uses the involute polar angle π/2 − anglephib + (Tan φ − φ), with
                    ' φ = Acos(rbase/raypolaire).
                    anglePhi = Acos(rbase / raypolaire)
                    invPhi = Tan(anglePhi) - anglePhi
                    angleteta = (pi) / 2 - anglephib + invPhi
                    If X3D_Z = 0 Then
                        X3D_X = raypolaire * Cos(angleteta)
                        X3D_Y = raypolaire * Sin(angleteta)
                    Else
                        X3D_X = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(raypolaire * Cos(angleteta) / (raypolaire * Sin(angleteta))))
                        X3D_Y = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(raypolaire * Cos(angleteta) / (raypolaire * Sin(angleteta))))
                    End If
                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    raypolaire = raypolaire + (long_P0_P6 - long_P0_P3) / 9

                Next

            End If

            ' X3D_Z grows only at the end of a layer, so the X3D_Z = 0 tests above pick out the
            ' first layer alone.
            X3D_Z = X3D_Z + largdent / 5

            PrintLine(F, "")

        Next

        PrintLine(F, "")
        PrintLine(F, "")


        ' Block 3, side one's tip, built by the shape chosen in FormeTete.
        Select Case FormeTete

            Case "rayon", "vif"

                ' The rounded tip arc of radius ra is centred at P8 and runs from teta82 to
                ' teta81. Neither angle is assigned in this method, so both must already hold the
                ' values for this profile.
                X3D_ra_R = ra
                X3D_ra_X = X8
                X3D_ra_Y = Y8
                X3D_ra_angdepart = teta82
                X3D_ra_angfin = teta81

                X3D_Z = 0

                For i = 1 To 6
                    X3D_angle = X3D_ra_angdepart

                    For j = 1 To 10

                        X3D_X = Sqrt((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) ^ 2 + (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) / (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y)))
                        X3D_Y = Sqrt((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) ^ 2 + (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) / (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        ' Increasing steps of |teta82 − teta81|/9 reach teta81 at the tenth point
                        ' only when teta81 > teta82.
                        X3D_angle = X3D_angle + Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")

                Next
                PrintLine(F, "")
                PrintLine(F, "")

            Case "chanfrein"

                ' Chamfer block: ten points per layer on the straight line from P6 to P7, with y
                ' stepped from Y6 and x taken from the line's equation.
                X3D_Z = 0
                For i = 1 To 6
                    Y61A = Y6

                    For j = 1 To 10
                        ' X61A = X6 − (X6 − X7)·(Y61A − Y6)/(Y7 − Y6), which gives X6 at Y61A = Y6
                        ' and X7 at Y61A = Y7. Equal Y6 and Y7 make the slope non-finite.
                        X61A = -((X6 - X7) / (Y7 - Y6) * (Y61A - Y6) - X6)
                        X3D_X = Sqrt((X61A) ^ 2 + (Y61A) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X61A) / (Y61A)))
                        X3D_Y = Sqrt((X61A) ^ 2 + (Y61A) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X61A) / (Y61A)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                        ' Y61A rises by |Y7 − Y6|/9 and reaches Y7 at the tenth point when Y7 >
                        ' Y6.
                        Y61A = Y61A + Abs(Y7 - Y6) / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")
                Next
                PrintLine(F, "")
                PrintLine(F, "")

            ' Trochoid tip: the curve of the search loop, from its contact with the flank back to
            ' deltaphi1 = 0 in nine steps, turned onto this side through Atan(−x/y). The tip land
            ' then starts at the angle of its last point.
            Case "trocoide"

                X3D_Z = 0
                For i = 1 To 6
                    ' Restarting deltaphi1 on each layer keeps the ten plane points the same
                    ' across all six layers; only the twist differs between them.
                    deltaphi1 = fin_trocoide_tete
                    For j = 1 To 10
                        XT = entraxe_min_outil * Sin(deltaphi1) - Y8 * Sin(mu * deltaphi1) - X8 * Cos(mu * deltaphi1)
                        YT = entraxe_min_outil * Cos(deltaphi1) + Y8 * Cos(mu * deltaphi1) - X8 * Sin(mu * deltaphi1)
                        XT_tmp1 = entraxe_min_outil * Sin(deltaphi1 - increment) - Y8 * Sin(mu * (deltaphi1 - increment)) - X8 * Cos(mu * (deltaphi1 - increment))
                        YT_tmp1 = entraxe_min_outil * Cos(deltaphi1 - increment) + Y8 * Cos(mu * (deltaphi1 - increment)) - X8 * Sin(mu * (deltaphi1 - increment))
                        XT_tmp2 = entraxe_min_outil * Sin(deltaphi1 + increment) - Y8 * Sin(mu * (deltaphi1 + increment)) - X8 * Cos(mu * (deltaphi1 + increment))
                        YT_tmp2 = entraxe_min_outil * Cos(deltaphi1 + increment) + Y8 * Cos(mu * (deltaphi1 + increment)) - X8 * Sin(mu * (deltaphi1 + increment))
                        angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs(YT_tmp2 - YT_tmp1))
                        XTe = XT - ra_w * Cos(angle_e)
                        YTe = YT + ra_w * Sin(angle_e)
                        X3D_X = Sqrt(XTe ^ 2 + YTe ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-XTe / YTe))
                        X3D_Y = Sqrt(XTe ^ 2 + YTe ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-XTe / YTe))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                        deltaphi1 = deltaphi1 - fin_trocoide_tete / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")
                Next
                ' XTe, YTe still hold the tenth point, at deltaphi1 = 0. For y > 0, π/2 +
                ' Atan(x/y) is the polar angle from +x of the mirrored point (−XTe, YTe) that was
                ' printed. For the rayon, vif and chanfrein tips, teta7 is not set here and must
                ' already hold the land's start angle.
                teta7 = (pi) / 2 + Atan(XTe / YTe)
                PrintLine(F, "")
                PrintLine(F, "")

        End Select

        '' XHTML 52

        X3D_rt_R = rtete
        ' Block 4, the tip land: an arc of radius rtete about (X0, Y0) from teta7 up to π/2, the
        ' tooth centre line, where side two's land meets it.
        X3D_rt_X = X0
        X3D_rt_Y = Y0
        X3D_rt_angdepart = teta7
        X3D_rt_angfin = (pi) / 2

        X3D_Z = 0

        For i = 1 To 6

            X3D_angle = X3D_rt_angdepart

            For j = 1 To 10

                X3D_X = Sqrt((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) ^ 2 + (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) / (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y)))
                X3D_Y = Sqrt((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) ^ 2 + (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) / (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y)))
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                ' Upward steps of |teta7 − π/2|/9 reach π/2 at the tenth point when teta7 < π/2.
                X3D_angle = X3D_angle + Abs(X3D_rt_angdepart - X3D_rt_angfin) / 9
            Next
            X3D_Z = X3D_Z + largdent / 5
            PrintLine(F, "")

        Next
        PrintLine(F, "")
        PrintLine(F, "")

        ' Extra blank lines between the two sides add whitespace only.
        PrintLine(F, "")
        PrintLine(F, "")

        '' XHTML 54
        Select Case FormePied

            ' Side two, block 5: the same root arc, mirrored about +y by using Atan(−x/y) in the
            ' twist. The plane geometry is reused from side one, so nothing is recomputed.
            Case "rayon", "vif"

                X3D_rp_R = rpied
                X3D_rp_X = X0
                X3D_rp_Y = Y0
                X3D_rp_angdepart = teta1
                X3D_rp_angfin = teta2

                X3D_Z = 0

                For i = 1 To 6
                    X3D_angle = X3D_rp_angdepart

                    For j = 1 To 10

                        ' Atan(−x/y) is minus the side-one angle, so at z = 0 the point is (−x,
                        ' y). The twist 2π·z/pasHelice is still added with the same sign, which
                        ' keeps both sides on one helix.
                        X3D_X = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                        X3D_Y = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        X3D_angle = X3D_angle + Abs(X3D_rp_angdepart - X3D_rp_angfin) / 9
                    Next

                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")

                Next
                PrintLine(F, "")
                PrintLine(F, "")

                X3D_rf_R = rf
                X3D_rf_X = X4
                X3D_rf_Y = Y4
                X3D_rf_angdepart = ((pi) + (teta41))
                X3D_rf_angfin = ((pi) + (teta42))

                X3D_Z = 0

                For i = 1 To 6
                    X3D_angle = X3D_rf_angdepart

                    For j = 1 To 10

                        X3D_X = Sqrt((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) ^ 2 + (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) / (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y)))
                        X3D_Y = Sqrt((X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) ^ 2 + (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rf_R * Cos(X3D_angle) + X3D_rf_X) / (X3D_rf_R * Sin(X3D_angle) + X3D_rf_Y)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        ' As on side one, the fillet angle decreases, running from the root
                        ' tangency to the flank tangency, here on the −x side.
                        X3D_angle = X3D_angle - Abs(X3D_rf_angdepart - X3D_rf_angfin) / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5

                    PrintLine(F, "")
                Next
                PrintLine(F, "")
                PrintLine(F, "")

            Case "trocoide"

                ' As on side one, "inter" prints these two blocks for the pinion only.
                If type_engrenage <> "inter" Or X3D_element = 1 Then

                    X3D_rp_R = rpied
                    X3D_rp_X = X0
                    X3D_rp_Y = Y0
                    ' Side two's trochoid root repeats the side-one blocks using Atan(−x/y),
                    ' including the arc end X3D_rp_angfin and the contact parameter in valeur.
                    X3D_rp_angdepart = ((pi) / 2) - (pi) / nbdent
                    X3D_rp_angfin = X3D_rp_angfin
                    X3D_Z = 0

                    For i = 1 To 6

                        X3D_angle = X3D_rp_angdepart


                        For j = 1 To 10

                            X3D_X = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                            X3D_Y = Sqrt((X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) ^ 2 + (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rp_R * Cos(X3D_angle) + X3D_rp_X) / (X3D_rp_R * Sin(X3D_angle) + X3D_rp_Y)))
                            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                            X3D_angle = X3D_angle + Abs(X3D_rp_angdepart - X3D_rp_angfin) / 9

                        Next

                        X3D_Z = X3D_Z + largdent / 5
                        PrintLine(F, "")

                    Next

                    PrintLine(F, "")
                    PrintLine(F, "")

                    X3D_Z = 0
                    For i = 1 To 6

                        deltaphi1 = 0

                        For j = 1 To 10

                            ' The trochoid is recomputed from E, H and valeur, which still hold
                            ' the values from the root search.
                            XT = (rprimitif * deltaphi1 - E) * Cos(deltaphi1) - (rprimitif - H) * Sin(deltaphi1)
                            YT = (rprimitif * deltaphi1 - E) * Sin(deltaphi1) + (rprimitif - H) * Cos(deltaphi1)

                            '17
                            XT1 = H - (rprimitif * deltaphi1 - E) * Tan(deltaphi1) '18
                            YT1 = rprimitif * deltaphi1 - E + H * Tan(deltaphi1) '19
                            '20-21

                            X11A1 = XT - Abs(YT1 / XT1) * (ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2))

                            '22
                            If YT1 / XT1 >= 0 Then
                                Y11A1 = YT + ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                            End If
                            If YT1 / XT1 < 0 Then
                                Y11A1 = YT - ra_w / System.Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                            End If

                            '23-24-25
                            angle = Atan(X11A1 / Y11A1)
                            rayon = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2)

                            Y11A1 = rayon * Cos(angle + ((pi / nbdent)))
                            X11A1 = rayon * Sin(angle + ((pi / nbdent)))

                            X3D_X = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-X11A1 / Y11A1))
                            X3D_Y = Sqrt(X11A1 ^ 2 + Y11A1 ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-X11A1 / Y11A1))
                            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                            deltaphi1 = deltaphi1 + valeur / 9

                        Next
                        X3D_Z = X3D_Z + largdent / 5

                        PrintLine(F, "")
                    Next
                    PrintLine(F, "")
                    PrintLine(F, "")

                End If

        End Select

        ' Block 7, side two's flank: the mirror of block 2 with the same radii and point count.
        X3D_Z = 0

        For i = 1 To 6

            If long_P0_P3 < rbase Then

                If X3 <> 0 Then
                    teta3 = Atan(Y3 / X3)
                End If
                If X3D_Z = 0 Then
                    ' At z = 0 the mirror is written directly as −x; the other layers use
                    ' Atan(−x/y).
                    X3D_X = -long_P0_P3 * Cos(teta3)
                    X3D_Y = long_P0_P3 * Sin(teta3)
                Else
                    X3D_X = Sqrt((long_P0_P3 * Cos(teta3)) ^ 2 + (long_P0_P3 * Sin(teta3)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(long_P0_P3 * Cos(teta3)) / (long_P0_P3 * Sin(teta3))))
                    X3D_Y = Sqrt((long_P0_P3 * Cos(teta3)) ^ 2 + (long_P0_P3 * Sin(teta3)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(long_P0_P3 * Cos(teta3)) / (long_P0_P3 * Sin(teta3))))
                End If
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                '48
                raypolaire = rbase

                For j = 1 To 9

                    anglePhi = Acos(rbase / raypolaire)
                    invPhi = Tan(anglePhi) - anglePhi
                    angleteta = (pi) / 2 - anglephib + invPhi
                    If X3D_Z = 0 Then
                        X3D_X = -raypolaire * Cos(angleteta)
                        X3D_Y = raypolaire * Sin(angleteta)
                    Else
                        X3D_X = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(raypolaire * Cos(angleteta)) / (raypolaire * Sin(angleteta))))
                        X3D_Y = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(raypolaire * Cos(angleteta)) / (raypolaire * Sin(angleteta))))
                    End If
                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    raypolaire = raypolaire + (long_P0_P6 - rbase) / 8
                Next

            End If

            If long_P0_P3 >= rbase Then

                '48
                raypolaire = long_P0_P3

                For j = 1 To 10
                    anglePhi = Acos(rbase / raypolaire)
                    invPhi = Tan(anglePhi) - anglePhi
                    angleteta = (pi) / 2 - anglephib + invPhi
                    If X3D_Z = 0 Then
                        X3D_X = -raypolaire * Cos(angleteta)
                        X3D_Y = raypolaire * Sin(angleteta)
                    Else
                        X3D_X = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(raypolaire * Cos(angleteta)) / (raypolaire * Sin(angleteta))))
                        X3D_Y = Sqrt((raypolaire * Cos(angleteta)) ^ 2 + (raypolaire * Sin(angleteta)) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(raypolaire * Cos(angleteta)) / (raypolaire * Sin(angleteta))))
                    End If
                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    raypolaire = raypolaire + (long_P0_P6 - long_P0_P3) / 9

                Next

            End If

            X3D_Z = X3D_Z + largdent / 5

            PrintLine(F, "")

        Next

        PrintLine(F, "")
        PrintLine(F, "")


        '' XHTML 55
        Select Case FormeTete

            ' Block 8, side two's tip, mirrored. The rounded arc again depends on teta82 and
            ' teta81 holding their values.
            Case "rayon", "vif"

                X3D_ra_R = ra
                X3D_ra_X = X8
                X3D_ra_Y = Y8
                X3D_ra_angdepart = teta82
                X3D_ra_angfin = teta81

                X3D_Z = 0

                For i = 1 To 6
                    X3D_angle = X3D_ra_angdepart

                    For j = 1 To 10

                        X3D_X = Sqrt((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) ^ 2 + (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) / (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y)))
                        X3D_Y = Sqrt((X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) ^ 2 + (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_ra_R * Cos(X3D_angle) + X3D_ra_X) / (X3D_ra_R * Sin(X3D_angle) + X3D_ra_Y)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                        X3D_angle = X3D_angle + Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
                    Next

                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")

                Next
                PrintLine(F, "")
                PrintLine(F, "")

            Case "chanfrein"

                X3D_Z = 0
                For i = 1 To 6
                    Y61A = Y6
                    For j = 1 To 10
                        ' The chamfer is mirrored: the same X61A and Y61A as side one, placed with
                        ' Atan(−X61A/Y61A).
                        X61A = -((X6 - X7) / (Y7 - Y6) * (Y61A - Y6) - X6)
                        X3D_X = Sqrt((X61A) ^ 2 + (Y61A) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan((-X61A) / (Y61A)))
                        X3D_Y = Sqrt((X61A) ^ 2 + (Y61A) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan((-X61A) / (Y61A)))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                        Y61A = Y61A + Abs(Y7 - Y6) / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")
                Next
                PrintLine(F, "")
                PrintLine(F, "")

            ' Same trochoid tip as side one, without the negation in the angle.
            Case "trocoide"

                X3D_Z = 0
                For i = 1 To 6
                    deltaphi1 = fin_trocoide_tete
                    For j = 1 To 10
                        XT = entraxe_min_outil * Sin(deltaphi1) - Y8 * Sin(mu * deltaphi1) - X8 * Cos(mu * deltaphi1)
                        YT = entraxe_min_outil * Cos(deltaphi1) + Y8 * Cos(mu * deltaphi1) - X8 * Sin(mu * deltaphi1)
                        XT_tmp1 = entraxe_min_outil * Sin(deltaphi1 - increment) - Y8 * Sin(mu * (deltaphi1 - increment)) - X8 * Cos(mu * (deltaphi1 - increment))
                        YT_tmp1 = entraxe_min_outil * Cos(deltaphi1 - increment) + Y8 * Cos(mu * (deltaphi1 - increment)) - X8 * Sin(mu * (deltaphi1 - increment))
                        XT_tmp2 = entraxe_min_outil * Sin(deltaphi1 + increment) - Y8 * Sin(mu * (deltaphi1 + increment)) - X8 * Cos(mu * (deltaphi1 + increment))
                        YT_tmp2 = entraxe_min_outil * Cos(deltaphi1 + increment) + Y8 * Cos(mu * (deltaphi1 + increment)) - X8 * Sin(mu * (deltaphi1 + increment))
                        angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs(YT_tmp2 - YT_tmp1))
                        XTe = XT - ra_w * Cos(angle_e)
                        YTe = YT + ra_w * Sin(angle_e)
                        X3D_X = Sqrt(XTe ^ 2 + YTe ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(XTe / YTe))
                        X3D_Y = Sqrt(XTe ^ 2 + YTe ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(XTe / YTe))
                        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                        deltaphi1 = deltaphi1 - fin_trocoide_tete / 9
                    Next
                    X3D_Z = X3D_Z + largdent / 5
                    PrintLine(F, "")
                Next
                PrintLine(F, "")
                PrintLine(F, "")

        End Select

        ''' XHTML 58

        X3D_rt_R = rtete
        ' Block 9, the mirrored tip land, again from teta7 to π/2. The point at π/2 maps onto
        ' itself under the mirror, so both lands end at the tooth centre line and meet there.
        X3D_rt_X = X0
        X3D_rt_Y = Y0
        X3D_rt_angdepart = teta7
        X3D_rt_angfin = (pi) / 2
        X3D_Z = 0

        For i = 1 To 6

            X3D_angle = X3D_rt_angdepart

            For j = 1 To 10

                X3D_X = Sqrt((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) ^ 2 + (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y) ^ 2) * Sin((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) / (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y)))
                X3D_Y = Sqrt((X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) ^ 2 + (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y) ^ 2) * Cos((2 * (pi) * X3D_Z) / pasHelice + Atan(-(X3D_rt_R * Cos(X3D_angle) + X3D_rt_X) / (X3D_rt_R * Sin(X3D_angle) + X3D_rt_Y)))
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))


                X3D_angle = X3D_angle + Abs(X3D_rt_angdepart - X3D_rt_angfin) / 9

            Next
            X3D_Z = X3D_Z + largdent / 5
            PrintLine(F, "")

        Next

        PrintLine(F, "")
        PrintLine(F, "")

        ' Vertex 601 lies on the axis at z = largdent. It is written untwisted because a point on
        ' the axis does not move when turned.
        PrintLine(F, Format(0, "0.000"), Format(0, "0.000"), Format(largdent, "0.000"))
        PrintLine(F, "")

        ' Closes the point attribute and the Coordinate element, then the IndexedFaceSet element
        ' opened at the start of this method.
        PrintLine(F, "'/>")
        PrintLine(F, "          </IndexedFaceSet>")

    End Sub

End Module
