' Writes one X3D IndexedFaceSet for a cone-shaped gear tooth into the open file F. It first writes
' a hard-coded coordIndex list, then the coordinate points that list refers to. The planar tooth
' outline (root fillet, involute flank, tip round) is solved from the selected gear's _V radii.
' Each piece of that outline is sampled at ten points and wrapped onto the cone twice: once at the
' outer end, and once scaled down for the inner end. A second pass negates X to give a mirrored
' copy. The point order must stay exactly as written, because every face index assumes fixed
' positions.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms.Cursor
Imports Microsoft.Win32


Partial Module fichiers

    ''' <summary>
    ''' F must be an open output file number. On Error Resume Next skips any statement that fails,
    ''' and Double arithmetic gives NaN or infinity instead of raising an error, so bad input shows
    ''' up as bad numbers in the file rather than as an exception. Point indices run as follows: 0
    ''' is an origin point, 1–100 are the five profile blocks, 101–200 are their mirror, 201–240 are
    ''' the two root clearance arcs, and 241–242 are two axis points.
    ''' </summary>
    Sub XHTML_calculs_points_conique()

        'On appelle ce module pour la construction des points

        On Error Resume Next

        ' convex='false' makes the X3D browser triangulate the long non-convex cap polygons
        ' written below. The quote that opens coordIndex here stays open until the closing quote
        ' written just before the Coordinate node.
        PrintLine(F, "          <IndexedFaceSet convex='false' coordIndex='")

        ' With X3D_aff_faces False, only the side strips below are written and both tooth ends
        ' stay open. True adds the end cap polygons and the axis fans.
        Select Case X3D_aff_faces

            Case False

            Case True

                ' Outer-end cap of the first half. It starts at clearance arc point 201, runs
                ' through the outer rows of all five blocks (1–10, 21–30, 41–50, 61–70, 81–90),
                ' comes back along the clearance arc from 210 down to 201, and ends with -1.
                PrintLine(F, "201 1 2 3 4 5 6 7 8 9 10 21 22 23 24 25 26 27 28 29 30 41 42 43 44 45 46 47 48 49 50 61 62 63 64 65 66 67 68 69 70 81 82 83 84 85 86 87 88 89 90  210 209 208 207 206 205 204 203 202 201 -1")
                ' Same outer cap for the mirrored half, using the outer rows 101–190 and the
                ' clearance arc 221–230.
                PrintLine(F, "221 101 102 103 104 105 106 107 108 109 110 121 122 123 124 125 126 127 128 129 130 141 142 143 144 145 146 147 148 149 150 161 162 163 164 165 166 167 168 169 170 181 182 183 184 185 186 187 188 189 190 230 229 228 227 226 225 224 223 222 221 -1")
                ' The inner-end caps use the second row of each block (11–20, 31–40 and so on)
                ' together with the inner clearance arcs 211–220 and 231–240.
                PrintLine(F, "211 11 12 13 14 15 16 17 18 19 20 31 32 33 34 35 36 37 38 39 40 51 52 53 54 55 56 57 58 59 60 71 72 73 74 75 76 77 78 79 80 91 92 93 94 95 96 97 98 99 100 220 219 218 217 216 215 214 213 212 211 -1")
                PrintLine(F, "231 111 112 113 114 115 116 117 118 119 120 131 132 133 134 135 136 137 138 139 140 151 152 153 154 155 156 157 158 159 160 171 172 173 174 175 176 177 178 179 180 191 192 193 194 195 196 197 198 199 200 240 239 238 237 236 235 234 233 232 231 -1")
                ' Fans that close each clearance arc onto the axis. Point 241 is the axis point at
                ' the outer end and 242 the one at the inner end; each fan repeats its centre to
                ' close the polygon.
                PrintLine(F, "241 201 202 203 204 205 206 207 208 209 210 241 -1")
                PrintLine(F, "241 221 222 223 224 225 226 227 228 229 230 241 -1")
                PrintLine(F, "242 211 212 213 214 215 216 217 218 219 220 242 -1")
                PrintLine(F, "242 231 232 233 234 235 236 237 238 239 240 242 -1")

        End Select

        ' Side surface strips. Each block has an outer row k+1..k+10 and an inner row k+11..k+20,
        ' so the quad 1 2 12 11 joins two neighbouring outer points to their inner counterparts.
        ' Nine quads cover the ten points of a row. Adding or dropping a point in any profile loop
        ' would shift every index after it. The tabs are only whitespace to the X3D parser.
        PrintLine(F, vbTab & "1" & vbTab & "2" & vbTab & "12" & vbTab & "11" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "2" & vbTab & "3" & vbTab & "13" & vbTab & "12" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "3" & vbTab & "4" & vbTab & "14" & vbTab & "13" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "4" & vbTab & "5" & vbTab & "15" & vbTab & "14" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "5" & vbTab & "6" & vbTab & "16" & vbTab & "15" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "6" & vbTab & "7" & vbTab & "17" & vbTab & "16" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "7" & vbTab & "8" & vbTab & "18" & vbTab & "17" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "8" & vbTab & "9" & vbTab & "19" & vbTab & "18" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "9" & vbTab & "10" & vbTab & "20" & vbTab & "19" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "21" & vbTab & "22" & vbTab & "32" & vbTab & "31" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "22" & vbTab & "23" & vbTab & "33" & vbTab & "32" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "23" & vbTab & "24" & vbTab & "34" & vbTab & "33" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "24" & vbTab & "25" & vbTab & "35" & vbTab & "34" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "25" & vbTab & "26" & vbTab & "36" & vbTab & "35" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "26" & vbTab & "27" & vbTab & "37" & vbTab & "36" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "27" & vbTab & "28" & vbTab & "38" & vbTab & "37" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "28" & vbTab & "29" & vbTab & "39" & vbTab & "38" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "29" & vbTab & "30" & vbTab & "40" & vbTab & "39" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "41" & vbTab & "42" & vbTab & "52" & vbTab & "51" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "42" & vbTab & "43" & vbTab & "53" & vbTab & "52" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "43" & vbTab & "44" & vbTab & "54" & vbTab & "53" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "44" & vbTab & "45" & vbTab & "55" & vbTab & "54" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "45" & vbTab & "46" & vbTab & "56" & vbTab & "55" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "46" & vbTab & "47" & vbTab & "57" & vbTab & "56" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "47" & vbTab & "48" & vbTab & "58" & vbTab & "57" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "48" & vbTab & "49" & vbTab & "59" & vbTab & "58" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "49" & vbTab & "50" & vbTab & "60" & vbTab & "59" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "61" & vbTab & "62" & vbTab & "72" & vbTab & "71" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "62" & vbTab & "63" & vbTab & "73" & vbTab & "72" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "63" & vbTab & "64" & vbTab & "74" & vbTab & "73" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "64" & vbTab & "65" & vbTab & "75" & vbTab & "74" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "65" & vbTab & "66" & vbTab & "76" & vbTab & "75" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "66" & vbTab & "67" & vbTab & "77" & vbTab & "76" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "67" & vbTab & "68" & vbTab & "78" & vbTab & "77" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "68" & vbTab & "69" & vbTab & "79" & vbTab & "78" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "69" & vbTab & "70" & vbTab & "80" & vbTab & "79" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "81" & vbTab & "82" & vbTab & "92" & vbTab & "91" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "82" & vbTab & "83" & vbTab & "93" & vbTab & "92" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "83" & vbTab & "84" & vbTab & "94" & vbTab & "93" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "84" & vbTab & "85" & vbTab & "95" & vbTab & "94" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "85" & vbTab & "86" & vbTab & "96" & vbTab & "95" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "86" & vbTab & "87" & vbTab & "97" & vbTab & "96" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "87" & vbTab & "88" & vbTab & "98" & vbTab & "97" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "88" & vbTab & "89" & vbTab & "99" & vbTab & "98" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "89" & vbTab & "90" & vbTab & "100" & vbTab & "99" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, " ")
        PrintLine(F, " ")
        ' The mirrored copy repeats the same strip pattern offset by 100 (101–200). The clearance
        ' arcs 201–240 get no strips and appear only in the caps.
        PrintLine(F, vbTab & "101" & vbTab & "102" & vbTab & "112" & vbTab & "111" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "102" & vbTab & "103" & vbTab & "113" & vbTab & "112" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "103" & vbTab & "104" & vbTab & "114" & vbTab & "113" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "104" & vbTab & "105" & vbTab & "115" & vbTab & "114" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "105" & vbTab & "106" & vbTab & "116" & vbTab & "115" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "106" & vbTab & "107" & vbTab & "117" & vbTab & "116" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "107" & vbTab & "108" & vbTab & "118" & vbTab & "117" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "108" & vbTab & "109" & vbTab & "119" & vbTab & "118" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "109" & vbTab & "110" & vbTab & "120" & vbTab & "119" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "121" & vbTab & "122" & vbTab & "132" & vbTab & "131" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "122" & vbTab & "123" & vbTab & "133" & vbTab & "132" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "123" & vbTab & "124" & vbTab & "134" & vbTab & "133" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "124" & vbTab & "125" & vbTab & "135" & vbTab & "134" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "125" & vbTab & "126" & vbTab & "136" & vbTab & "135" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "126" & vbTab & "127" & vbTab & "137" & vbTab & "136" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "127" & vbTab & "128" & vbTab & "138" & vbTab & "137" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "128" & vbTab & "129" & vbTab & "139" & vbTab & "138" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "129" & vbTab & "130" & vbTab & "140" & vbTab & "139" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "141" & vbTab & "142" & vbTab & "152" & vbTab & "151" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "142" & vbTab & "143" & vbTab & "153" & vbTab & "152" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "143" & vbTab & "144" & vbTab & "154" & vbTab & "153" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "144" & vbTab & "145" & vbTab & "155" & vbTab & "154" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "145" & vbTab & "146" & vbTab & "156" & vbTab & "155" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "146" & vbTab & "147" & vbTab & "157" & vbTab & "156" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "147" & vbTab & "148" & vbTab & "158" & vbTab & "157" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "148" & vbTab & "149" & vbTab & "159" & vbTab & "158" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "149" & vbTab & "150" & vbTab & "160" & vbTab & "159" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "161" & vbTab & "162" & vbTab & "172" & vbTab & "171" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "162" & vbTab & "163" & vbTab & "173" & vbTab & "172" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "163" & vbTab & "164" & vbTab & "174" & vbTab & "173" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "164" & vbTab & "165" & vbTab & "175" & vbTab & "174" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "165" & vbTab & "166" & vbTab & "176" & vbTab & "175" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "166" & vbTab & "167" & vbTab & "177" & vbTab & "176" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "167" & vbTab & "168" & vbTab & "178" & vbTab & "177" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "168" & vbTab & "169" & vbTab & "179" & vbTab & "178" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "169" & vbTab & "170" & vbTab & "180" & vbTab & "179" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, vbTab & "181" & vbTab & "182" & vbTab & "192" & vbTab & "191" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "182" & vbTab & "183" & vbTab & "193" & vbTab & "192" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "183" & vbTab & "184" & vbTab & "194" & vbTab & "193" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "184" & vbTab & "185" & vbTab & "195" & vbTab & "194" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "185" & vbTab & "186" & vbTab & "196" & vbTab & "195" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "186" & vbTab & "187" & vbTab & "197" & vbTab & "196" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "187" & vbTab & "188" & vbTab & "198" & vbTab & "197" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "188" & vbTab & "189" & vbTab & "199" & vbTab & "198" & vbTab & "-1" & vbTab)
        PrintLine(F, vbTab & "189" & vbTab & "190" & vbTab & "200" & vbTab & "199" & vbTab & "-1" & vbTab)
        PrintLine(F, " ")
        PrintLine(F, " ")

        ' Closes coordIndex. solid='false' has both sides of each face drawn, so face winding
        ' cannot hide a surface. The point attribute opened next stays open until the final '/>.
        PrintLine(F, "' solid='false'>")
        PrintLine(F, "  <Coordinate point ='")
        ' Point index 0, at the origin, so the profile points are numbered from 1 as the face list
        ' expects. Format with no style just returns its text, so the third field is the literal
        ' 0.000. PrintLine separates comma-separated values with print-zone spacing, which X3D
        ' reads as whitespace.
        PrintLine(F, Format(0, "0.000"), Format(0, "0.000"), Format("0.000"))
        PrintLine(F, "")
        PrintLine(F, "")

        ' When beta is zero, pasHelice becomes 1000000. Otherwise the right-hand sense negates its
        ' current value and the left-hand sense keeps it as it is.
        If beta = 0 Then pasHelice = 1000000
        If beta <> 0 Then
            If sensHelice = sensHeliceDroite Then pasHelice = -pasHelice
            If sensHelice = sensHeliceGauche Then pasHelice = pasHelice
        End If

        ' Copies the parameters of gear 1 or gear 2 into the shared working variables, halving
        ' each diameter into a radius. The _V radii feed the planar profile solved below, and the
        ' plain radii feed the cone placement. Any other X3D_element value leaves the previous
        ' contents in place.
        Select Case X3D_element

            Case 1
                nbdent = nbdent1
                nbdent_V = nbdent1_V
                rprimitif = dprimitif1 / 2
                rtete = dtete1 / 2
                rpied = dpied1 / 2
                rbase_V = dbase1_V / 2
                rtete_V = dtete1_V / 2
                rpied_V = dpied1_V / 2

            Case 2
                nbdent = nbdent2
                nbdent_V = nbdent2_V
                rprimitif = dprimitif2 / 2
                rtete = dtete2 / 2
                rpied = dpied2 / 2
                rbase_V = dbase2_V / 2
                rtete_V = dtete2_V / 2
                rpied_V = dpied2_V / 2

        End Select

        ' A sharp root ('vif') is drawn as a fillet of radius 0.01, so the same arc code still
        ' applies. 'rayon' keeps the rf already set.
        Select Case FormePied

            Case "rayon"
                rf = rf

            Case "vif"
                rf = 0.01

        End Select


        ' Root fillet, first case: the circle of fillet centres (radius rpied_V + rf) lies inside
        ' the base circle. Here the fillet ends on the radial line at angle angleteta, not on the
        ' involute.
        If rpied_V + rf < rbase_V Then

            ' anglephib is the half-tooth angle at the base circle, from the usual involute
            ' relation (pi/2 + 2·x·tan alpha_n)/z + inv alpha_t, with deport as x and nbdent_V as
            ' z. The tooth is centred on the planar Y axis, so the flank starts at pi/2 −
            ' anglephib.
            anglephib = 1 / nbdent_V * (pi / 2 + 2 * deport * Math.Tan(alpha_n)) + invalpha_t          '1.47- 1.54
            angleteta = pi / 2 - anglephib
            ' Seen from the origin, a circle of radius rf whose centre lies at distance rpied_V +
            ' rf subtends asin(rf/(rpied_V + rf)). Turning the centre P4 by that angle away from
            ' the flank line makes the fillet tangent to both the root circle and that line.
            alphapied = Math.Asin(rf / (rpied_V + rf))
            tetapied = angleteta - alphapied
            X4 = (rpied_V + rf) * Math.Cos(tetapied)
            Y4 = (rpied_V + rf) * Math.Sin(tetapied)

            ' P3 is the foot of the perpendicular from P4 to the flank line, where the fillet
            ' touches the radial flank. It lies (rpied_V + rf)·cos(alphapied) from the origin.
            long_P0_P3 = (rpied_V + rf) * Math.Cos(alphapied)

            X3 = long_P0_P3 * Math.Cos(angleteta)
            Y3 = long_P0_P3 * Math.Sin(angleteta)

        End If

        ' Second case: the fillet touches the involute itself. Example with rbase_V = 10, rpied_V
        ' + rf = 12, rf = 1: anglePhi2 = acos(10/12) ≈ 0.586, longa ≈ 6.633, longb ≈ 5.633,
        ' anglePhi1 ≈ 0.513, long_P0_P3 = sqrt(100 + 5.633²) ≈ 11.48, and deltaPhi ≈ 0.073.
        If rpied_V + rf >= rbase_V Then
            anglephib = 1 / nbdent_V * (pi / 2 + 2 * deport * Math.Tan(alpha_n)) + invalpha_t
            anglePhi2 = Math.Acos(rbase_V / (rpied_V + rf))
            ' longa is the length of the base-circle tangent from its touching point out to the
            ' fillet centre. The involute normal is tangent to the base circle, so P3 lies rf
            ' nearer along that same tangent.
            longa = (rpied_V + rf) * Math.Sin(anglePhi2)
            longb = longa - rf
            anglePhi1 = Math.Atan(longb / rbase_V)
            long_P0_P3 = longb / Math.Sin(anglePhi1)
            ' anglePhi is the pressure angle at P3 and invPhi is its involute function, tan φ − φ.
            ' Together they place P3 on the flank at polar angle pi/2 − anglephib + invPhi.
            anglePhi = Math.Acos(rbase_V / long_P0_P3)
            invPhi = Math.Tan(anglePhi) - anglePhi
            angleteta = pi / 2 - anglephib + invPhi
            X3 = long_P0_P3 * Math.Cos(angleteta)
            Y3 = long_P0_P3 * Math.Sin(angleteta)
            ' P4 lies on the same base tangent as P3 but further along it, so its polar angle is
            ' smaller than P3's by anglePhi2 − anglePhi1.
            deltaPhi = anglePhi2 - anglePhi1
            X4 = (rpied_V + rf) * Math.Cos(angleteta - deltaPhi)
            Y4 = (rpied_V + rf) * Math.Sin(angleteta - deltaPhi)
        End If

        ' teta41 is the polar angle of P4 and teta42 is the slope angle of the line P4–P3. When a
        ' denominator would be zero, the guards skip the assignment and the earlier value stays.
        If X4 <> 0 Then teta41 = Math.Atan(Y4 / X4)      '1.64
        If X4 - X3 <> 0 Then teta42 = Math.Atan((Y4 - Y3) / (X4 - X3)) '1.65


        ' A sharp tip is drawn as a round of radius 0.01. 'rayon' keeps ra as it is.
        Select Case FormeTete

            Case "rayon"

            Case "vif"
                ra = 0.01

        End Select


        ' The tip round centre P8 sits at radius rtete_V − ra, which must be at least rbase_V;
        ' otherwise Math.Acos gets a ratio above 1 and returns NaN. The root's tangent
        ' construction is reused with longa = longb + ra, so P6, where the round meets the
        ' involute, lies ra further out along the base tangent than P8.
        long_P0_P8 = rtete_V - ra
        anglePhi1 = Math.Acos(rbase_V / long_P0_P8)
        invPhi1 = Math.Tan(anglePhi1) - anglePhi1
        longb = long_P0_P8 * Math.Sin(anglePhi1)
        longa = longb + ra
        anglePhi2 = Math.Atan(longa / rbase_V)
        ' rbase_V / cos(anglePhi2) equals sqrt(rbase_V² + longa²), the radius of P6. It is also
        ' the upper radius of the involute sampling further down.
        long_P0_P6 = rbase_V / Math.Cos(anglePhi2)
        anglePhi = Math.Acos(rbase_V / long_P0_P6)
        invPhi = Math.Tan(anglePhi) - anglePhi

        angleteta = pi / 2 - anglephib + invPhi
        X6 = long_P0_P6 * Math.Cos(angleteta)
        Y6 = long_P0_P6 * Math.Sin(angleteta)

        ' P8 is turned by +deltaPhi from P6's polar angle, the reverse of the −deltaPhi applied to
        ' P4 at the root.
        deltaPhi = anglePhi2 - anglePhi1
        X8 = (rtete_V - ra) * Math.Cos(angleteta + deltaPhi)
        Y8 = (rtete_V - ra) * Math.Sin(angleteta + deltaPhi)


        'Profils de dents primitifs

        X3D_rp_angdepart = pi / nbdent
        ' Root arc on the root cone. Angles run from pi/nbdent (for nbdent = 20 that is 0.157 rad,
        ' half the angular pitch) down to atan(X2/rpied).
        X3D_rp_angfin = Math.Atan(X2 / rpied)
        ' C_inter = 1 gives the outer-end row. After the first pass it becomes the inner-end
        ' ratio.
        X3D_C_inter = 1

        ' Two passes: i = 1 writes the outer row and i = 2 writes the same profile scaled by
        ' C_inter. Each pass must write exactly ten points to match the face indices.
        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                X3D_X = rpied * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = rpied * X3D_C_inter * Math.Sin(X3D_angle)

                ' Z places each point on the root cone, where radius / Z = tan(delta_f).
                X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                ' Nine equal steps of |start − end|/9 make the tenth point land on the end angle.
                ' The step is always subtracted, so the arc runs downward from the start angle.
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            ' rprimitif/sin(delta) is the outer cone distance; subtracting largdent and dividing
            ' gives the inner-to-outer scale. Example with rprimitif = 30, delta = 30° and
            ' largdent = 15: the cone distance is 60, and (60 − 15)/60 = 0.75.
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i

        'Profils de dents de pied (en dégagement)

        X3D_rf_angdepart = pi + teta41
        ' pi + teta41 points from P4 back toward the origin, so the first fillet point is the one
        ' touching the root circle. pi + teta42 follows the line P4–P3, so the last point lies rf
        ' from P4 on that line, where the fillet meets the flank.
        X3D_rf_angfin = pi + teta42
        X3D_C_inter = 1

        For i = 1 To 2

            ' Scaling the centre and the radius by C_inter shrinks the whole planar fillet for the
            ' inner row.
            X3D_rf_R = rf * X3D_C_inter
            X3D_rf_X = X4 * X3D_C_inter
            X3D_rf_Y = Y4 * X3D_C_inter

            X3D_angle = X3D_rf_angdepart

            For j = 1 To 10

                ' r·sin(atan(x/y)) and r·cos(atan(x/y)) give back (x, y) when y > 0, and (−x, −y)
                ' when y < 0.
                X3D_X = (Math.Sqrt((((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) ^ 2) + (((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y) ^ 2))) * Math.Sin(Math.Atan(((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) / ((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y)))
                X3D_Y = (Math.Sqrt((((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) ^ 2) + (((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y) ^ 2))) * Math.Cos(Math.Atan(((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) / ((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y)))

                ' valeur1 = rp·C·(1/tan δ + tan δ) is the axial height of the apex of the cone
                ' perpendicular to the pitch cone. With rprimitif = 30, δ = 30° and C = 1, it is
                ' 51.96 + 17.32 = 69.28.
                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = X3D_Y * Math.Cos(delta)
                valeur3 = Math.Atan(X3D_X / valeur2)

                ' Wrapping: a planar radius Y becomes radius Y·cos δ at height valeur1 − Y·sin δ.
                ' For example, Y = 30/cos 30° ≈ 34.64 lands at radius 30 and Z ≈ 51.96 = 30/tan
                ' 30°, which is the pitch circle on the pitch cone.
                X3D_Z = valeur1 - X3D_Y * Math.Sin(delta)

                ' valeur3 turns the planar lateral offset into an angle about the axis at the
                ' wrapped radius. The planar radial direction ends up along the 3D X axis.
                X3D_X = X3D_Y * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = X3D_Y * Math.Cos(delta) * Math.Sin(valeur3)
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                X3D_angle = X3D_angle - (Math.Abs((X3D_rf_angdepart - X3D_rf_angfin) / 9))

            Next j

            ' Same inner ratio as before. Each block resets C_inter to 1 at its start, so it is
            ' recomputed here.
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
            PrintLine(F, "")
        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de dents de base

        If long_P0_P3 < rbase Then

            ' P3 inside rbase: one point at P3, then nine involute points from rbase to long_P0_P6
            ' in eight steps, which keeps the row at ten points.
            X3D_C_inter = 1

            For i = 1 To 2
                ' teta3 is P3's polar angle. The guard leaves it unchanged when X3 is zero.
                If X3 <> 0 Then teta3 = Math.Atan(Y3 / X3)

                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = (long_P0_P3 * X3D_C_inter) * Math.Cos(delta)
                valeur3 = Math.Atan((long_P0_P3 * Math.Cos(teta3) * X3D_C_inter) / valeur2)

                X3D_X = (long_P0_P3 * X3D_C_inter) * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = (long_P0_P3 * X3D_C_inter) * Math.Cos(delta) * Math.Sin(valeur3)
                X3D_Z = valeur1 - (long_P0_P3 * X3D_C_inter) * Math.Sin(delta)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                ' At raypolaire = rbase·C the ratio is 1, so anglePhi and invPhi are 0 and the
                ' involute starts exactly on the base circle.
                raypolaire = (rbase * X3D_C_inter)

                For j = 1 To 9
                    ' Involute sampling: the pressure angle is acos(rbase/r), and adding its
                    ' involute tan φ − φ to the flank start angle gives the polar angle. The sine
                    ' of that angle gives the radial part and the cosine the lateral part before
                    ' wrapping.
                    anglePhi = Math.Acos((rbase * X3D_C_inter) / raypolaire)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = pi / 2 - anglephib + invPhi

                    valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                    valeur2 = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta)
                    valeur3 = Math.Atan((raypolaire * Math.Cos(angleteta)) / valeur2)

                    X3D_X = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Cos(valeur3)
                    X3D_Y = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Sin(valeur3)
                    X3D_Z = valeur1 - (raypolaire * Math.Sin(angleteta)) * Math.Sin(delta)

                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    ' Eight steps of (long_P0_P6 − rbase)/8, scaled like the profile, reach
                    ' long_P0_P6 on the ninth involute point.
                    raypolaire = raypolaire + ((long_P0_P6 - rbase) / 8 * X3D_C_inter)

                Next j


                X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

                PrintLine(F, "")
            Next i

        End If

        If long_P0_P3 >= rbase Then

            ' P3 at or beyond rbase: ten involute points from long_P0_P3 to long_P0_P6 in nine
            ' steps. The Acos ratio stays at or below 1 from the first point.
            X3D_C_inter = 1

            For i = 1 To 2

                raypolaire = long_P0_P3 * X3D_C_inter

                For j = 1 To 10
                    anglePhi = Math.Acos((rbase * X3D_C_inter) / raypolaire)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = pi / 2 - anglephib + invPhi

                    valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                    valeur2 = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta)
                    valeur3 = Math.Atan((raypolaire * Math.Cos(angleteta)) / valeur2)

                    X3D_X = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Cos(valeur3)
                    X3D_Y = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Sin(valeur3)
                    X3D_Z = valeur1 - (raypolaire * Math.Sin(angleteta)) * Math.Sin(delta)


                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    raypolaire = raypolaire + ((long_P0_P6 - long_P0_P3) / 9 * X3D_C_inter)

                Next j


                X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

                PrintLine(F, "")
            Next i

        End If

        PrintLine(F, "")
        PrintLine(F, "")


        'Profils de dents de tête

        X3D_ra_angdepart = teta82
        ' Tip round arc from teta82 to teta81, centred at P8 with radius ra. It is wrapped onto
        ' the cone exactly like the root fillet.
        X3D_ra_angfin = teta81
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_ra_R = ra * X3D_C_inter
            X3D_ra_X = X8 * X3D_C_inter
            X3D_ra_Y = Y8 * X3D_C_inter

            X3D_angle = X3D_ra_angdepart

            For j = 1 To 10

                X3D_X = (Math.Sqrt((((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) ^ 2) + (((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y) ^ 2))) * Math.Sin(Math.Atan(((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) / ((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y)))
                X3D_Y = (Math.Sqrt((((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) ^ 2) + (((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y) ^ 2))) * Math.Cos(Math.Atan(((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) / ((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y)))

                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = X3D_Y * Math.Cos(delta)
                valeur3 = Math.Atan(X3D_X / valeur2)

                X3D_Z = valeur1 - X3D_Y * Math.Sin(delta)

                X3D_X = X3D_Y * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = X3D_Y * Math.Cos(delta) * Math.Sin(valeur3)
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                ' The step is added here, so the tenth point reaches teta81 when teta81 is above
                ' teta82.
                X3D_angle = X3D_angle + (Math.Abs((X3D_ra_angdepart - X3D_ra_angfin) / 9))

            Next j

            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
            PrintLine(F, "")

        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de fond 1

        X3D_rp_angdepart = Math.Atan(X7 / rtete)
        ' Tip land: an arc of radius rtete from atan(X7/rtete) down to angle 0, placed on the tip
        ' cone by Z = rtete·C/tan(delta_a).
        X3D_rp_angfin = 0
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                X3D_X = rtete * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = rtete * X3D_C_inter * Math.Sin(X3D_angle)

                X3D_Z = rtete * X3D_C_inter / Math.Tan(delta_a)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i
        PrintLine(F, "")
        PrintLine(F, "")
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de dents primitifs

        X3D_rp_angdepart = pi / nbdent
        ' Mirrored half: the same five blocks are written again with X negated, reflecting them
        ' across the Y–Z plane. They take indices 101–200 in the same order.
        X3D_rp_angfin = Math.Atan(X2 / rpied)
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                ' Only X changes sign; Y and Z match the first pass point for point.
                X3D_X = -rpied * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = rpied * X3D_C_inter * Math.Sin(X3D_angle)

                X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de dents de pied (en dégagement)

        X3D_rf_angdepart = pi + teta41
        X3D_rf_angfin = pi + teta42
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_rf_R = rf * X3D_C_inter
            X3D_rf_X = X4 * X3D_C_inter
            X3D_rf_Y = Y4 * X3D_C_inter

            X3D_angle = X3D_rf_angdepart

            For j = 1 To 10

                X3D_X = (Math.Sqrt((((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) ^ 2) + (((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y) ^ 2))) * Math.Sin(Math.Atan(((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) / ((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y)))
                X3D_Y = (Math.Sqrt((((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) ^ 2) + (((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y) ^ 2))) * Math.Cos(Math.Atan(((X3D_rf_R * Math.Cos(X3D_angle)) + X3D_rf_X) / ((X3D_rf_R * Math.Sin(X3D_angle)) + X3D_rf_Y)))

                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = X3D_Y * Math.Cos(delta)
                valeur3 = Math.Atan(X3D_X / valeur2)

                X3D_Z = valeur1 - X3D_Y * Math.Sin(delta)

                ' The sign flip comes after wrapping, so each mirrored point keeps the same radius
                ' and height.
                X3D_X = -X3D_Y * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = X3D_Y * Math.Cos(delta) * Math.Sin(valeur3)
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                X3D_angle = X3D_angle - (Math.Abs((X3D_rf_angdepart - X3D_rf_angfin) / 9))

            Next j

            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
            PrintLine(F, "")
        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de dents de base

        If long_P0_P3 < rbase Then

            X3D_C_inter = 1

            For i = 1 To 2
                If X3 <> 0 Then teta3 = Math.Atan(Y3 / X3)

                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = (long_P0_P3 * X3D_C_inter) * Math.Cos(delta)
                valeur3 = Math.Atan((long_P0_P3 * Math.Cos(teta3) * X3D_C_inter) / valeur2)

                X3D_X = -(long_P0_P3 * X3D_C_inter) * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = (long_P0_P3 * X3D_C_inter) * Math.Cos(delta) * Math.Sin(valeur3)
                X3D_Z = valeur1 - (long_P0_P3 * X3D_C_inter) * Math.Sin(delta)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                raypolaire = (rbase * X3D_C_inter)

                For j = 1 To 9
                    anglePhi = Math.Acos((rbase * X3D_C_inter) / raypolaire)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = pi / 2 - anglephib + invPhi

                    valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                    valeur2 = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta)
                    valeur3 = Math.Atan((raypolaire * Math.Cos(angleteta)) / valeur2)

                    X3D_X = -(raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Cos(valeur3)
                    X3D_Y = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Sin(valeur3)
                    X3D_Z = valeur1 - (raypolaire * Math.Sin(angleteta)) * Math.Sin(delta)

                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                    raypolaire = raypolaire + ((long_P0_P6 - rbase) / 8 * X3D_C_inter)

                Next j


                X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
                PrintLine(F, "")
            Next i

        End If


        If long_P0_P3 >= rbase Then

            X3D_C_inter = 1

            For i = 1 To 2

                raypolaire = long_P0_P3 * X3D_C_inter

                For j = 1 To 10
                    anglePhi = Math.Acos((rbase * X3D_C_inter) / raypolaire)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = pi / 2 - anglephib + invPhi

                    valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                    valeur2 = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta)
                    valeur3 = Math.Atan((raypolaire * Math.Cos(angleteta)) / valeur2)

                    X3D_X = -(raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Cos(valeur3)
                    X3D_Y = (raypolaire * Math.Sin(angleteta)) * Math.Cos(delta) * Math.Sin(valeur3)
                    X3D_Z = valeur1 - (raypolaire * Math.Sin(angleteta)) * Math.Sin(delta)

                    PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                    raypolaire = raypolaire + ((long_P0_P6 - long_P0_P3) / 9 * X3D_C_inter)
                Next j
                X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
                PrintLine(F, "")
            Next i

        End If

        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de dents de tête

        X3D_ra_angdepart = teta82
        X3D_ra_angfin = teta81
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_ra_R = ra * X3D_C_inter
            X3D_ra_X = X8 * X3D_C_inter
            X3D_ra_Y = Y8 * X3D_C_inter

            X3D_angle = X3D_ra_angdepart

            For j = 1 To 10

                X3D_X = (Math.Sqrt((((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) ^ 2) + (((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y) ^ 2))) * Math.Sin(Math.Atan(((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) / ((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y)))
                X3D_Y = (Math.Sqrt((((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) ^ 2) + (((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y) ^ 2))) * Math.Cos(Math.Atan(((X3D_ra_R * Math.Cos(X3D_angle)) + X3D_ra_X) / ((X3D_ra_R * Math.Sin(X3D_angle)) + X3D_ra_Y)))

                valeur1 = (rprimitif * X3D_C_inter) / Math.Tan(delta) + Math.Tan(delta) * rprimitif * X3D_C_inter
                valeur2 = X3D_Y * Math.Cos(delta)
                valeur3 = Math.Atan(X3D_X / valeur2)

                X3D_Z = valeur1 - X3D_Y * Math.Sin(delta)

                X3D_X = -X3D_Y * Math.Cos(delta) * Math.Cos(valeur3)
                X3D_Y = X3D_Y * Math.Cos(delta) * Math.Sin(valeur3)
                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

                X3D_angle = X3D_angle + (Math.Abs((X3D_ra_angdepart - X3D_ra_angfin) / 9))

            Next j

            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
            PrintLine(F, "")

        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de fond 1

        X3D_rp_angdepart = Math.Atan(X7 / rtete)
        X3D_rp_angfin = 0
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                X3D_X = -rtete * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = rtete * X3D_C_inter * Math.Sin(X3D_angle)

                X3D_Z = rtete * X3D_C_inter / Math.Tan(delta_a)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de pied de creusement

        X3D_rp_angdepart = pi / nbdent
        ' Root clearance arc at radius rpied − module_n, from pi/nbdent to 0, taking indices
        ' 201–220. Z adds module_n·C·tan(delta_f) to the root-cone height rpied·C/tan(delta_f),
        ' giving every point in the row the same height.
        X3D_rp_angfin = 0
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                X3D_X = (rpied - module_n) * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = (rpied - module_n) * X3D_C_inter * Math.Sin(X3D_angle)

                X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f) + module_n * X3D_C_inter * Math.Tan(delta_f)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i
        PrintLine(F, "")
        PrintLine(F, "")

        'Profils de pied de creusement

        X3D_rp_angdepart = pi / nbdent
        X3D_rp_angfin = 0
        X3D_C_inter = 1

        For i = 1 To 2

            X3D_angle = X3D_rp_angdepart

            For j = 1 To 10

                ' Mirrored clearance arc, indices 221–240.
                X3D_X = -(rpied - module_n) * X3D_C_inter * Math.Cos(X3D_angle)
                X3D_Y = (rpied - module_n) * X3D_C_inter * Math.Sin(X3D_angle)

                X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f) + module_n * X3D_C_inter * Math.Tan(delta_f)

                PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
                X3D_angle = X3D_angle - (Math.Abs((X3D_rp_angdepart - X3D_rp_angfin) / 9))

            Next j

            PrintLine(F, "")
            X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))

        Next i

        PrintLine(F, "")
        PrintLine(F, "")

        ' Axis points 241 (outer, C = 1) and 242 (inner ratio) use the clearance arc's height
        ' formula. Each fan polygon therefore lies in one plane with its clearance arc.
        X3D_C_inter = 1
        X3D_X = 0
        X3D_Y = 0
        X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f) + module_n * X3D_C_inter * Math.Tan(delta_f)

        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

        X3D_C_inter = ((rprimitif / Math.Sin(delta)) - largdent) / (rprimitif / Math.Sin(delta))
        X3D_Z = rpied * X3D_C_inter / Math.Tan(delta_f) + module_n * X3D_C_inter * Math.Tan(delta_f)
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))

        PrintLine(F, "")
        PrintLine(F, "")

        ' Closes the point attribute and the Coordinate node; the IndexedFaceSet closes next. The
        ' points written must reach index 242, the highest index the face list uses.
        PrintLine(F, "'/>")
        PrintLine(F, "          </IndexedFaceSet>")

    End Sub

End Module
