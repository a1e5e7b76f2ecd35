' Writes an X3D IndexedFaceSet for one tooth to the open file F: first the coordIndex face list as
' fixed text, then the Coordinate points those indices refer to. The flank profile, with a tip
' fillet and a root fillet, is computed from module-level values such as rtete, rprimitif, rpied,
' alpha_t, st and pasAxial. It is emitted at z = 0 and at z = largdent1, then again with X negated
' for the opposite flank. Each point at depth valeur is shifted in X by valeur*tan(beta) according
' to sensHelice. Because the face list is fixed, the points must come out in exactly the order and
' count the indices assume (1 to 112). Adding or removing a point shifts every later index.
Option Strict Off
Option Explicit On

Partial Module fichiers
''' <summary>
''' Takes no arguments. It reads its inputs from shared variables and overwrites shared ones: ra,
''' rf, a, b, c, d, X2 to Y8 and the X3D_* work values. Later code sees the values left here.
''' </summary>
Public Sub XHTML_calculs_points_crem()
    ' Any runtime error, including a failed write to F, is skipped and execution continues with
    ' the next statement, so the file can end up incomplete with no signal to the caller.
    On Error Resume Next
    ' The face list is written before any point is computed. It depends only on the order of the
    ' point output below, not on any computed value.
    PrintLine(F, "          <IndexedFaceSet coordIndex='")
    ' When X3D_aff_faces is True, seven closing faces are added. The first four are the z = 0 and
    ' z = largdent1 outlines of each half, each walking from a base point along the profile to
    ' another base point. The last three close the side at X1, its mirror at -X1, and the base at
    ' Y = 0.
    Select Case X3D_aff_faces
        Case True
            PrintLine(F, "105 1 2  5 6 7 8 9 10 11 12 13 14  25 26  29 30 31 32 33 34 35 36 37 38  49 50  106 -1")
            PrintLine(F, "107 53 54  57 58 59 60 61 62 63 64 65 66  77 78  81 82 83 84 85 86 87 88 89 90  101 102  108 -1")
            PrintLine(F, "109 3 4  15 16 17 18 19 20 21 22 23 24  27 28  39 40 41 42 43 44 45 46 47 48  51 52  110 -1")
            PrintLine(F, "111 55 56  67 68 69 70 71 72 73 74 75 76  79 80 91 92 93 94 95 96 97 98 99 100  103 104 112 -1")
            PrintLine(F, "105 109 3 1 -1")
            PrintLine(F, "107 111 55 53 -1")
            PrintLine(F, "105 107 111 109 -1")
    End Select
    ' Side quads join each profile segment at z = 0 to its copy at depth. A straight segment
    ' writes P, Q at z = 0 and then P, Q at depth, so points 1,2,3,4 give the quad 1 2 4 3. An arc
    ' writes ten points per depth, so point k pairs with k + 10, as in 5 6 16 15.
    PrintLine(F, vbTab & "1" & vbTab & "2" & vbTab & "4" & vbTab & "3" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "5" & vbTab & "6" & vbTab & "16" & vbTab & "15" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "6" & vbTab & "7" & vbTab & "17" & vbTab & "16" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "7" & vbTab & "8" & vbTab & "18" & vbTab & "17" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "8" & vbTab & "9" & vbTab & "19" & vbTab & "18" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "9" & vbTab & "10" & vbTab & "20" & vbTab & "19" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "10" & vbTab & "11" & vbTab & "21" & vbTab & "20" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "11" & vbTab & "12" & vbTab & "22" & vbTab & "21" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "12" & vbTab & "13" & vbTab & "23" & vbTab & "22" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "13" & vbTab & "14" & vbTab & "24" & vbTab & "23" & vbTab & "-1" & vbTab)
    ' No quad joins 2 to 5, 14 to 25, 26 to 29 or 38 to 49. Each arc starts and ends on the
    ' neighbouring straight point, so those segments have zero length.
    PrintLine(F, vbTab & "25" & vbTab & "26" & vbTab & "28" & vbTab & "27" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "29" & vbTab & "30" & vbTab & "40" & vbTab & "39" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "30" & vbTab & "31" & vbTab & "41" & vbTab & "40" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "31" & vbTab & "32" & vbTab & "42" & vbTab & "41" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "32" & vbTab & "33" & vbTab & "43" & vbTab & "42" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "33" & vbTab & "34" & vbTab & "44" & vbTab & "43" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "34" & vbTab & "35" & vbTab & "45" & vbTab & "44" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "35" & vbTab & "36" & vbTab & "46" & vbTab & "45" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "36" & vbTab & "37" & vbTab & "47" & vbTab & "46" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "37" & vbTab & "38" & vbTab & "48" & vbTab & "47" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "49" & vbTab & "50" & vbTab & "52" & vbTab & "51" & vbTab & "-1" & vbTab)
    ' Indices 53 to 104 repeat the same pattern 52 higher, for the half written with negated X.
    PrintLine(F, vbTab & "53" & vbTab & "54" & vbTab & "56" & vbTab & "55" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "57" & vbTab & "58" & vbTab & "68" & vbTab & "67" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "58" & vbTab & "59" & vbTab & "69" & vbTab & "68" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "59" & vbTab & "60" & vbTab & "70" & vbTab & "69" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "60" & vbTab & "61" & vbTab & "71" & vbTab & "70" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "61" & vbTab & "62" & vbTab & "72" & vbTab & "71" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "62" & vbTab & "63" & vbTab & "73" & vbTab & "72" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "63" & vbTab & "64" & vbTab & "74" & vbTab & "73" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "64" & vbTab & "65" & vbTab & "75" & vbTab & "74" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "65" & vbTab & "66" & vbTab & "76" & vbTab & "75" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "77" & vbTab & "78" & vbTab & "80" & vbTab & "79" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "81" & vbTab & "82" & vbTab & "92" & vbTab & "91" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "82" & vbTab & "83" & vbTab & "93" & vbTab & "92" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "83" & vbTab & "84" & vbTab & "94" & vbTab & "93" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "84" & vbTab & "85" & vbTab & "95" & vbTab & "94" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "85" & vbTab & "86" & vbTab & "96" & vbTab & "95" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "86" & vbTab & "87" & vbTab & "97" & vbTab & "96" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "87" & vbTab & "88" & vbTab & "98" & vbTab & "97" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "88" & vbTab & "89" & vbTab & "99" & vbTab & "98" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "89" & vbTab & "90" & vbTab & "100" & vbTab & "99" & vbTab & "-1" & vbTab)
    PrintLine(F, vbTab & "101" & vbTab & "102" & vbTab & "104" & vbTab & "103" & vbTab & "-1" & vbTab)
    ' solid='false' makes X3D viewers draw both sides of each face, so every face shows whatever
    ' its vertex winding.
    PrintLine(F, "' solid='false'>")
    PrintLine(F, "  <Coordinate point ='")
    ' This first point takes index 0, which no face references, so the profile points below start
    ' at index 1.
    PrintLine(F, Format(0, "0.000"), Format(0, "0.000"), Format(("0.000"), ""))
    PrintLine(F, "")
    PrintLine(F, "")
    ' A sharp ('vif') tip is modelled as a fillet of radius 0.01 so the same arc code still runs.
    ' 'rayon' and any other value keep the ra already set. The change to the shared ra persists
    ' after this routine.
    Select Case FormeTete
        Case "rayon"
        Case "vif"
            ra = 0.01
    End Select
    ' a is the axial run of the flank between pitch and tip radius: the radial height rtete -
    ' rprimitif times tan(alpha_t). For example, a height of 2 with alpha_t = 20° gives a ≈ 0.728.
    a = (rtete - rprimitif) * System.Math.Tan(alpha_t)
    ' b is the tip fillet's tangent length. A fillet between the tip line and a flank at alpha_t
    ' turns through pi/2 - alpha_t, and its tangent points lie ra*tan of half that angle from the
    ' corner. With ra = 1 and alpha_t = 20°, b = tan 35° ≈ 0.700.
    b = ra * System.Math.Tan((pi / 2 - alpha_t) / 2)
    ' X2 = pasAxial/2 - st/2 + a + b is the tangent point on the tip line. For pasAxial = 10, st =
    ' 5, a = 0.728 and b = 0.700 it is 3.928.
    X2 = pasAxial / 2 - (st / 2 - a - b)
    Y2 = rtete
    ' (X3,Y3) is the other tangent point, on the flank. It lies ra from the fillet centre (X4,Y4)
    ' = (X2, rtete - ra) along (-cos alpha_t, sin alpha_t).
    X3 = X2 - ra * System.Math.Cos(alpha_t)
    Y3 = rtete - ra + ra * System.Math.Sin(alpha_t)
    X4 = X2
    Y4 = rtete - ra
    ' Same rule for the root: 'vif' sets rf = 0.01, and other values keep the shared rf.
    Select Case FormePied
        Case "rayon"
        Case "vif"
            rf = 0.01
    End Select
    ' c and d mirror a and b below pitch. c is the axial run of the flank from pitch down to
    ' rpied, and d is the root fillet's tangent length for radius rf.
    c = (rprimitif - rpied) * System.Math.Tan(alpha_t)
    d = rf * System.Math.Tan((pi / 2 - alpha_t) / 2)
    ' X7 = pasAxial/2 - st/2 - c - d is the root fillet's tangent point on the root line. (X6,Y6)
    ' lies rf from the centre (X8,Y8) = (X7, rpied + rf) along (cos alpha_t, -sin alpha_t).
    X7 = (pasAxial / 2 - (st / 2 + c + d))
    Y7 = (rpied)
    X6 = (X7 + rf * System.Math.Cos(alpha_t))
    Y6 = (rpied + rf - rf * System.Math.Sin(alpha_t))
    X8 = X7
    Y8 = rpied + rf
    ' valeur is the depth of the current copy. It is 0 on the first pass of each two-pass loop and
    ' largdent1 on the second, and it gives both the z of each point and its helix shift.
    valeur = 0

    ' Writes points 1-4: (X1,Y1) and (X2,Y2) at z = 0, then both again at largdent1. This
    ' interleaved order is what the quad 1 2 4 3 assumes.
    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X1
            Case sensHeliceGauche
                ' Left hand adds valeur*tan(beta) to X, right hand subtracts it, and no helix
                ' gives no shift. With beta = 10° and largdent1 = 20, the back points move by
                ' about 3.527. A sensHelice matching none of the cases leaves X3D_X at its
                ' previous value.
                X3D_X = X1 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X1 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y1
        X3D_Z = valeur
        ' Each coordinate is three print items with three decimals on one line. The blank lines
        ' between groups are plain whitespace to the X3D reader.
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X2
            Case sensHeliceGauche
                X3D_X = X2 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X2 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y2
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    ' Tip fillet, points 5-14 and 15-24. The angle 0 gives (X2,Y2) and the angle pi/2 - alpha_t
    ' gives (X3,Y3).
    X3D_ra_R = ra
    X3D_ra_X = X4
    X3D_ra_Y = Y4
    X3D_ra_angdepart = 0
    X3D_ra_angfin = pi / 2 - alpha_t
    valeur = 0

    For j = 1 To 2
        X3D_angle = X3D_ra_angdepart

        For i = 1 To 10
            Select Case sensHelice
                Case sensHeliceZero
                    X3D_X = X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle)
                Case sensHeliceGauche
                    X3D_X = X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle) + (valeur * System.Math.Tan(beta))
                Case sensHeliceDroite
                    X3D_X = X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle) - (valeur * System.Math.Tan(beta))
            End Select
            X3D_Y = X3D_ra_Y + X3D_ra_R * System.Math.Cos(X3D_angle)
            X3D_Z = valeur
            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
            ' Dividing the span by 9 makes the tenth point land on the end angle. For alpha_t =
            ' 20° the span is 70°, in steps of about 7.78°.
            X3D_angle = X3D_angle + System.Math.Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
        Next i
        PrintLine(F, "")
        valeur = largdent1
    Next j
    PrintLine(F, "")
    valeur = 0

    ' Points 25-28 are the straight flank between the fillets, from (X3,Y3) down to (X6,Y6).
    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X3
            Case sensHeliceGauche
                X3D_X = X3 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X3 - (valeur * System.Math.Tan(beta))
        End Select
        X3D_Y = Y3
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X6
            Case sensHeliceGauche
                X3D_X = X6 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X6 - (valeur * System.Math.Tan(beta))
        End Select
        X3D_Y = Y6
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    ' Root fillet, points 29-48, centred on (X8,Y8). The angle alpha_t gives (X6,Y6) and the angle
    ' pi/2 gives (X7,Y7) on the root line.
    X3D_rf_R = rf
    X3D_rf_X = X8
    X3D_rf_Y = Y8
    X3D_rf_angdepart = alpha_t
    X3D_rf_angfin = 3.1415927# / 2
    valeur = 0

    For j = 1 To 2
        X3D_angle = X3D_rf_angdepart

        For i = 1 To 10
            Select Case sensHelice
                Case sensHeliceZero
                    X3D_X = X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle)
                Case sensHeliceGauche
                    X3D_X = X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle) + (valeur * System.Math.Tan(beta))
                Case sensHeliceDroite
                    X3D_X = X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle) - (valeur * System.Math.Tan(beta))
            End Select

            X3D_Y = X3D_rf_Y - X3D_rf_R * System.Math.Sin(X3D_angle)
            X3D_Z = valeur
            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
            ' The step uses the tip arc's span, pi/2 - alpha_t. That span has the same width as
            ' this arc's run from alpha_t to pi/2, up to the rounding of pi, so ten points still
            ' cover it.
            X3D_angle = X3D_angle + System.Math.Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
        Next i
        PrintLine(F, "")
        valeur = largdent1
    Next j
    PrintLine(F, "")
    valeur = 0

    ' Points 49-52 run from (X7,Y7) to (X9,Y9). X9 and Y9, like X1 and Y1, are not set in this
    ' routine.
    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X7
            Case sensHeliceGauche
                X3D_X = X7 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X7 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y7
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = X9
            Case sensHeliceGauche
                X3D_X = X9 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = X9 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y9
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    ' From here the same six groups are written again with each profile X negated, giving points
    ' 53-104. The helix shift is added after the negation, so both halves shear in the same
    ' direction.
    valeur = 0

    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X1
            Case sensHeliceGauche
                X3D_X = -X1 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X1 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y1
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X2
            Case sensHeliceGauche
                X3D_X = -X2 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X2 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y2
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    X3D_ra_R = ra
    X3D_ra_X = X4
    X3D_ra_Y = Y4
    X3D_ra_angdepart = 0
    X3D_ra_angfin = pi / 2 - alpha_t
    valeur = 0

    For j = 1 To 2
        X3D_angle = X3D_ra_angdepart

        For i = 1 To 10
            Select Case sensHelice
                Case sensHeliceZero
                    ' Negating the whole arc expression mirrors the fillet about X = 0 while
                    ' keeping the same Y and angle steps.
                    X3D_X = -(X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle))
                Case sensHeliceGauche
                    X3D_X = -(X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle)) + (valeur * System.Math.Tan(beta))
                Case sensHeliceDroite
                    X3D_X = -(X3D_ra_X - X3D_ra_R * System.Math.Sin(X3D_angle)) - (valeur * System.Math.Tan(beta))
            End Select
            X3D_Y = X3D_ra_Y + X3D_ra_R * System.Math.Cos(X3D_angle)
            X3D_Z = valeur
            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
            X3D_angle = X3D_angle + System.Math.Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
        Next i
        PrintLine(F, "")
        valeur = largdent1
    Next j
    PrintLine(F, "")
    valeur = 0

    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X3
            Case sensHeliceGauche
                X3D_X = -X3 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X3 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y3
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X6
            Case sensHeliceGauche
                X3D_X = -X6 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X6 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y6
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    X3D_rf_R = rf
    X3D_rf_X = X8
    X3D_rf_Y = Y8
    X3D_rf_angdepart = alpha_t
    X3D_rf_angfin = 3.1415927# / 2
    valeur = 0

    For j = 1 To 2
        X3D_angle = X3D_rf_angdepart

        For i = 1 To 10
            Select Case sensHelice
                Case sensHeliceZero
                    X3D_X = -(X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle))
                Case sensHeliceGauche
                    X3D_X = -(X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle)) + (valeur * System.Math.Tan(beta))
                Case sensHeliceDroite
                    X3D_X = -(X3D_rf_X + X3D_rf_R * System.Math.Cos(X3D_angle)) - (valeur * System.Math.Tan(beta))
            End Select
            X3D_Y = X3D_rf_Y - X3D_rf_R * System.Math.Sin(X3D_angle)
            X3D_Z = valeur
            PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
            X3D_angle = X3D_angle + System.Math.Abs(X3D_ra_angdepart - X3D_ra_angfin) / 9
        Next i
        PrintLine(F, "")
        valeur = largdent1
    Next j
    PrintLine(F, "")
    valeur = 0

    For i = 1 To 2
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X7
            Case sensHeliceGauche
                X3D_X = -X7 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X7 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y7
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        Select Case sensHelice
            Case sensHeliceZero
                X3D_X = -X9
            Case sensHeliceGauche
                X3D_X = -X9 + (valeur * System.Math.Tan(beta))
            Case sensHeliceDroite
                X3D_X = -X9 - (valeur * System.Math.Tan(beta))
        End Select

        X3D_Y = Y9
        X3D_Z = valeur
        PrintLine(F, Format(X3D_X, "0.000"), Format(X3D_Y, "0.000"), Format(X3D_Z, "0.000"))
        valeur = largdent1
    Next i
    PrintLine(F, "")
    PrintLine(F, "")
    ' Eight base points at Y = 0 give indices 105-108 at z = 0 (X1, X9, -X1, -X9) and 109-112 at
    ' largdent1. Only the closing faces written when X3D_aff_faces is True use them.
    PrintLine(F, Format(X1, "0.000"), Format(0, "0.000"), Format(0, "0.000"))
    PrintLine(F, Format(X9, "0.000"), Format(0, "0.000"), Format(0, "0.000"))
    PrintLine(F, Format(-X1, "0.000"), Format(0, "0.000"), Format(0, "0.000"))
    PrintLine(F, Format(-X9, "0.000"), Format(0, "0.000"), Format(0, "0.000"))
    PrintLine(F, Format(X1, "0.000"), Format(0, "0.000"), Format(largdent1, "0.000"))
    PrintLine(F, Format(X9, "0.000"), Format(0, "0.000"), Format(largdent1, "0.000"))
    PrintLine(F, Format(-X1, "0.000"), Format(0, "0.000"), Format(largdent1, "0.000"))
    PrintLine(F, Format(-X9, "0.000"), Format(0, "0.000"), Format(largdent1, "0.000"))
    PrintLine(F, "")
    PrintLine(F, "")
    PrintLine(F, "")
    ' Closes the Coordinate point attribute and the IndexedFaceSet opened at the start of this
    ' routine.
    PrintLine(F, "'/>")
    PrintLine(F, "          </IndexedFaceSet>")
End Sub
End Module
