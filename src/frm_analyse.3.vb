' Grades shared calculation results by painting status controls whenever either radio button
' changes. It first reruns calcul_engrenage and affichage_elements, then compares values such as
' AI, IB, epsilonA, jeu_battement, entraxe_w and rf1 with limits scaled by module_n. Each index_
' control is painted Red, Orange or Lime, and each aff_ box is painted LightCoral or White. The
' string type_engrenage picks which tests run; for "epicycloidal" the checked radio button picks
' the pair being graded, switching to the _epic, 3 and 3_1 values. The module-level variable
' valeur carries each value from its Select into the threshold block that follows, so each pair
' must stay together and in order.
Option Explicit On

Partial Friend Class frm_analyse
    Inherits System.Windows.Forms.Form
#Region "Déclaration des variables"

#End Region

    ''' <summary>
    ''' Because it handles CheckedChanged of both buttons, it runs when either one is checked or
    ''' unchecked; while IsInitializing is set it returns at once, so nothing is calculated or
    ''' painted.
    ''' </summary>
    Public Sub analyse_resultat(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
		If IsInitializing Then
			Exit Sub
		End If
		
		' Both calls run before any test, so whatever they set is already in place when the values
		' below are read; the information list is emptied between them.
		Call calcul_engrenage()
		MDIdenture.zone_information_texte.Items.Clear()
		Call affichage_elements()
		
		' valeur1 to valeur4 hold AI, IB, IT1 and IT2, so the tests below work on the differences
		' IT1 - AI and IT2 - IB.
		valeur1 = AI
		valeur2 = IB
		valeur3 = IT1
		valeur4 = IT2
		
		' Types with no branch here, such as "gauche", leave index_3055 with the colour it already
		' had.
		Select Case type_engrenage
			Case "exter", "conique"
				
				' Together the three tests cover every pair of differences: Red if either is zero
				' or negative, Lime if both reach 0.1 * module_n, otherwise Orange. With module_n
				' = 2 the limit is 0.2, so differences of 0.15 and 0.5 give Orange, while 0.3 and
				' 0.5 give Lime.
				If ((valeur3 - valeur1) <= 0) Or ((valeur4 - valeur2) <= 0) Then
					index_3055.BackColor = Color.Red
				End If
				
				If ((((valeur3 - valeur1) > 0) And ((valeur3 - valeur1) < (0.1 * module_n))) Or (((valeur4 - valeur2) > 0) And ((valeur4 - valeur2) < (0.1 * module_n)))) And ((valeur3 - valeur1) > 0) And ((valeur4 - valeur2) > 0) Then
					index_3055.BackColor = Color.Orange
				End If
				
				If (((valeur3 - valeur1) >= (0.1 * module_n)) And ((valeur4 - valeur2) >= (0.1 * module_n))) Then
					index_3055.BackColor = Color.Lime
				End If
				
			' For "inter", half of dtete2 is compared with valeurO2T1 instead: Red at or below it,
			' Orange within 0.1 * module_n above it, and Lime beyond that.
			Case "inter"
				If (((dtete2 / 2) <= valeurO2T1)) Then
					index_3055.BackColor = Color.Red
				End If
				
				If (((dtete2 / 2) > valeurO2T1) And ((dtete2 / 2) < valeurO2T1 + (0.1 * module_n))) Then
					index_3055.BackColor = Color.Orange
				End If
				
				If (((dtete2 / 2) > (valeurO2T1 + (0.1 * module_n)))) Then
					index_3055.BackColor = Color.Lime
				End If
				
			' Only the IT2 - IB difference is graded for this type, using the same zero and 0.1 *
			' module_n limits as the "exter" case; "cremaillere" below repeats it.
			Case "roue-vis"
				If (((valeur4 - valeur2) <= 0)) Then
					index_3055.BackColor = Color.Red
				End If
				
				If (((valeur4 - valeur2) > 0) And ((valeur4 - valeur2) < (0.1 * module_n))) Then
					index_3055.BackColor = Color.Orange
				End If
				
				If (((valeur4 - valeur2) >= (0.1 * module_n))) Then
					index_3055.BackColor = Color.Lime
				End If
				
			Case "cremaillere"
				If (((valeur4 - valeur2) <= 0)) Then
					index_3055.BackColor = Color.Red
				End If
				
				If (((valeur4 - valeur2) > 0) And ((valeur4 - valeur2) < (0.1 * module_n))) Then
					index_3055.BackColor = Color.Orange
				End If
				
				If (((valeur4 - valeur2) >= (0.1 * module_n))) Then
					index_3055.BackColor = Color.Lime
				End If
				
			' With RadioButton1 checked, the pair is graded as in "exter"; with RadioButton2
			' checked, it is graded as in "inter" but using dtete3 and valeurO3T1. With neither
			' checked, index_3055 keeps its previous colour.
			Case "epicycloidal"
				If (RadioButton1.Checked = True) Then
					If (((valeur3 - valeur1) <= 0) Or ((valeur4 - valeur2) <= 0)) Then
						index_3055.BackColor = Color.Red
					End If
					
					If ((((valeur3 - valeur1) > 0) And ((valeur3 - valeur1) < (0.1 * module_n))) Or (((valeur4 - valeur2) > 0) And ((valeur4 - valeur2) < (0.1 * module_n)))) And ((valeur3 - valeur1) > 0) And ((valeur4 - valeur2) > 0) Then
						index_3055.BackColor = Color.Orange
					End If
					
					If (((valeur3 - valeur1) >= (0.1 * module_n)) And ((valeur4 - valeur2) >= (0.1 * module_n))) Then
						index_3055.BackColor = Color.Lime
					End If
				End If
				
				If (RadioButton2.Checked = True) Then
					If (((dtete3 / 2) <= valeurO3T1)) Then
						index_3055.BackColor = Color.Red
					End If
					
					If (((dtete3 / 2) > valeurO3T1) And ((dtete3 / 2) < valeurO3T1 + (0.1 * module_n))) Then
						index_3055.BackColor = Color.Orange
					End If
					
					If (((dtete3 / 2) > (valeurO3T1 + (0.1 * module_n)))) Then
						index_3055.BackColor = Color.Lime
					End If
				End If
				
		End Select
		
		' Only the exact texts "OUI" and "NON" change the box colour; any other text leaves it as
		' it was.
		If (aff_interference.Text = "OUI") Then
			aff_interference.BackColor = Color.LightCoral
		End If
		
		If (aff_interference.Text = "NON") Then
			aff_interference.BackColor = Color.White
		End If
		
		' The epsilonA box turns LightCoral only when epsilonG is also below 1. When epsilonA is
		' below 1 but epsilonG is 1 or more, neither test matches and the box keeps its colour.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				
				valeur = epsilonA
				
				If (epsilonA < 1) And (epsilonG < 1) Then
					aff_epsilonA.BackColor = Color.LightCoral
				End If
				
				If epsilonA >= 1 Then
					aff_epsilonA.BackColor = Color.White
				End If
				
			Case "epicycloidal"
				
				If RadioButton1.Checked = True Then
					
					valeur = epsilonA
					
					If (epsilonA < 1) And (epsilonG < 1) Then
						aff_epsilonA.BackColor = Color.LightCoral
					End If
					
					If epsilonA >= 1 Then
						aff_epsilonA.BackColor = Color.White
					End If
				End If
				
				' With RadioButton2 checked, epsilonA_epic and epsilonG_epic replace epsilonA and
				' epsilonG, both for the box colour and for the grade that follows.
				If RadioButton2.Checked = True Then
					
					valeur = epsilonA_epic
					
					If (epsilonA_epic < 1) And (epsilonG_epic < 1) Then
						aff_epsilonA.BackColor = Color.LightCoral
					End If
					
					If epsilonA_epic >= 1 Then
						aff_epsilonA.BackColor = Color.White
					End If
				End If
				
		End Select
		
		' The value left in valeur is graded: 1 or less is Red, above 1 up to 1.33 is Orange, and
		' above 1.33 is Lime. For example, 1.2 gives Orange and 1.4 gives Lime. If no branch above
		' assigned valeur, this grades whatever it held before.
		If valeur <= 1 Then
			index_3056.BackColor = Color.Red
		End If
		
		If (valeur > 1) And (valeur <= 1.33) Then
			index_3056.BackColor = Color.Orange
		End If
		
		If valeur > 1.33 Then
			index_3056.BackColor = Color.Lime
		End If
		
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				valeur = epsilonG
				
				If (epsilonG < 1) Then
					aff_epsilonG.BackColor = Color.LightCoral
				End If
				
				If epsilonG >= 1 Then
					aff_epsilonG.BackColor = Color.White
				End If
				
			Case "epicycloidal"
				
				If RadioButton1.Checked = True Then
					valeur = epsilonG
					If (epsilonG < 1) Then
						aff_epsilonG.BackColor = Color.LightCoral
					End If
					
					If epsilonG >= 1 Then
						aff_epsilonG.BackColor = Color.White
					End If
				End If
				
				If RadioButton2.Checked = True Then
					valeur = epsilonG_epic
					If (epsilonG_epic < 1) Then
						aff_epsilonG.BackColor = Color.LightCoral
					End If
					
					If epsilonG_epic >= 1 Then
						aff_epsilonG.BackColor = Color.White
					End If
				End If
				
		End Select
		
		' index_3060 grades the epsilonG value just stored in valeur, using the same 1 and 1.33
		' limits.
		If valeur <= 1 Then
			index_3060.BackColor = Color.Red
		End If
		
		If (valeur > 1) And (valeur <= 1.33) Then
			index_3060.BackColor = Color.Orange
		End If
		
		If valeur > 1.33 Then
			index_3060.BackColor = Color.Lime
		End If
		
		' jeu_battement is copied into valeur for index_3066, and any negative value also turns
		' aff_jeu_b LightCoral.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				valeur = jeu_battement
				If (jeu_battement < 0) Then
					aff_jeu_b.BackColor = Color.LightCoral
				End If
				
				If jeu_battement >= 0 Then
					aff_jeu_b.BackColor = Color.White
				End If
				
			Case "epicycloidal"
				If RadioButton1.Checked = True Then
					valeur = jeu_battement
					
					If (jeu_battement < 0) Then
						aff_jeu_b.BackColor = Color.LightCoral
					End If
					
					If jeu_battement >= 0 Then
						aff_jeu_b.BackColor = Color.White
					End If
					
				End If
				
				If RadioButton2.Checked = True Then
					valeur = jeu_battement_epic
					If jeu_battement_epic < 0 Then
						aff_jeu_b.BackColor = Color.LightCoral
					End If
					
					If jeu_battement_epic >= 0 Then
						aff_jeu_b.BackColor = Color.White
					End If
				End If
				
		End Select
		
		' The value is Lime only above 0.05 * module_n and up to 0.4 * module_n. With module_n = 3
		' that band is 0.15 to 1.2, so 0.1 or any negative value gives Orange, and 1.5 gives Red.
		If valeur > 0.4 * module_n Then
			index_3066.BackColor = Color.Red
		End If
		
		If valeur <= 0.05 * module_n Then
			index_3066.BackColor = Color.Orange
		End If
		
		If (valeur > 0.05 * module_n) And (valeur <= 0.4 * module_n) Then
			index_3066.BackColor = Color.Lime
		End If
		
		' valeur is assigned before the Select, so index_3052 is graded on entraxe_w for every
		' type that has a branch.
		valeur = entraxe_w
		
		' For these types, a value up to entraxe_min + 0.4 * module_n is Lime, up to entraxe_min +
		' module_n is Orange, and anything beyond is Red. With entraxe_min = 50 and module_n = 2,
		' that gives Lime up to 50.8, Orange up to 52, and Red above.
		Select Case type_engrenage
			Case "exter", "cremaillere", "roue-vis"
				
				If valeur > (1 * module_n + entraxe_min) Then
					index_3052.BackColor = Color.Red
				End If
				
				If (valeur > (0.4 * module_n + entraxe_min)) And (valeur <= (1 * module_n + entraxe_min)) Then
					index_3052.BackColor = Color.Orange
				End If
				
				If (valeur <= (0.4 * module_n + entraxe_min)) Then
					index_3052.BackColor = Color.Lime
				End If
				
			' For "inter" the bands mirror below entraxe_min: Lime down to entraxe_min - 0.4 *
			' module_n, Orange down to entraxe_min - module_n, and Red below that.
			Case "inter"
				
				If (valeur < (entraxe_min - 1 * module_n)) Then
					index_3052.BackColor = Color.Red
				End If
				
				If (valeur < (entraxe_min - 0.4 * module_n)) And (valeur >= (entraxe_min - 1 * module_n)) Then
					index_3052.BackColor = Color.Orange
				End If
				
				If valeur >= (entraxe_min - 0.4 * module_n) Then
					index_3052.BackColor = Color.Lime
				End If
				
			Case "epicycloidal"
				If RadioButton1.Checked = True Then
					If (valeur > (1 * module_n + entraxe_min)) Then
						index_3052.BackColor = Color.Red
					End If
					
					If (valeur > (0.4 * module_n + entraxe_min)) And (valeur <= (1 * module_n + entraxe_min)) Then
						index_3052.BackColor = Color.Orange
					End If
					
					If (valeur <= (0.4 * module_n + entraxe_min)) Then
						index_3052.BackColor = Color.Lime
					End If
				End If
				
				' With RadioButton2 checked, entraxe_min_couronne is the reference, graded with
				' the same bands as "inter".
				If RadioButton2.Checked = True Then
					If (valeur < (entraxe_min_couronne - 1 * module_n)) Then
						index_3052.BackColor = Color.Red
					End If
					
					If (valeur < (entraxe_min_couronne - 0.4 * module_n)) And (valeur >= (entraxe_min_couronne - 1 * module_n)) Then
						index_3052.BackColor = Color.Orange
					End If
					
					If (valeur >= (entraxe_min_couronne - 0.4 * module_n)) Then
						index_3052.BackColor = Color.Lime
					End If
				End If
		End Select
		
		' rf1 and rf2 use limits of 0.05 and 0.3 times module_n: Red if either is at or below the
		' low limit, Lime if both exceed the high one, otherwise Orange.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				
				If (rf1 <= 0.05 * module_n) Or (rf2 <= (0.05 * module_n)) Then
					index_3046.BackColor = Color.Red
				End If
				
				If ((((rf1 > 0.05 * module_n) And (rf1 <= 0.3 * module_n))) Or (((rf2 > 0.05 * module_n) And (rf2 <= 0.3 * module_n)))) And (rf1 > 0.05 * module_n) And (rf2 > 0.05 * module_n) Then
					index_3046.BackColor = Color.Orange
				End If
				
				If (rf1 > (0.3 * module_n)) And (rf2 > (0.3 * module_n)) Then
					index_3046.BackColor = Color.Lime
				End If
				
			Case "epicycloidal"
				
				If RadioButton1.Checked = True Then
					If (rf1 <= 0.05 * module_n) Or (rf2 <= (0.05 * module_n)) Then
						index_3046.BackColor = Color.Red
					End If
					
					If ((((rf1 > 0.05 * module_n) And (rf1 <= 0.3 * module_n))) Or (((rf2 > 0.05 * module_n) And (rf2 <= 0.3 * module_n)))) And (rf1 > 0.05 * module_n) And (rf2 > 0.05 * module_n) Then
						index_3046.BackColor = Color.Orange
					End If
					
					If (rf1 > (0.3 * module_n)) And (rf2 > (0.3 * module_n)) Then
						index_3046.BackColor = Color.Lime
					End If
				End If
				
				' With RadioButton2 checked, the graded pair shifts to rf2 and rf3. The same shift
				' applies to sta, jeu_fondDent and jeu_rActifPied below.
				If RadioButton2.Checked = True Then
					
					If (rf2 <= 0.05 * module_n) Or (rf3 <= (0.05 * module_n)) Then
						index_3046.BackColor = Color.Red
					End If
					
					If ((((rf2 > 0.05 * module_n) And (rf2 <= 0.3 * module_n))) Or (((rf3 > 0.05 * module_n) And (rf3 <= 0.3 * module_n)))) And (rf2 > 0.05 * module_n) And (rf3 > 0.05 * module_n) Then
						index_3046.BackColor = Color.Orange
					End If
					
					If (rf2 > (0.3 * module_n)) And (rf3 > (0.3 * module_n)) Then
						index_3046.BackColor = Color.Lime
					End If
				End If
		End Select
		
		' sta1 and sta2 follow the same pattern with limits of 0.1 and 0.4 times module_n. With
		' module_n = 2, values of 0.5 and 1.0 give Orange, because 0.5 is not above 0.8.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				
				If (sta1 <= 0.1 * module_n) Or (sta2 <= (0.1 * module_n)) Then
					index_3038.BackColor = Color.Red
				End If
				
				If ((((sta1 > 0.1 * module_n) And (sta1 <= 0.4 * module_n))) Or (((sta2 > 0.1 * module_n) And (sta2 <= 0.4 * module_n)))) And (sta1 > 0.1 * module_n) And (sta2 > 0.1 * module_n) Then
					index_3038.BackColor = Color.Orange
				End If
				
				If (sta1 > (0.4 * module_n)) And (sta2 > (0.4 * module_n)) Then
					index_3038.BackColor = Color.Lime
				End If
				
			Case "epicycloidal"
				If RadioButton1.Checked = True Then
					
					If (sta1 <= 0.1 * module_n) Or (sta2 <= (0.1 * module_n)) Then
						index_3038.BackColor = Color.Red
					End If
					
					If ((((sta1 > 0.1 * module_n) And (sta1 <= 0.4 * module_n))) Or (((sta2 > 0.1 * module_n) And (sta2 <= 0.4 * module_n)))) And (sta1 > 0.1 * module_n) And (sta2 > 0.1 * module_n) Then
						index_3038.BackColor = Color.Orange
					End If
					
					If (sta1 > (0.4 * module_n)) And (sta2 > (0.4 * module_n)) Then
						index_3038.BackColor = Color.Lime
					End If
				End If
				If RadioButton2.Checked = True Then
					
					If (sta2 <= 0.1 * module_n) Or (sta3 <= (0.1 * module_n)) Then
						index_3038.BackColor = Color.Red
					End If
					
					If ((((sta2 > 0.1 * module_n) And (sta2 <= 0.4 * module_n))) Or (((sta3 > 0.1 * module_n) And (sta3 <= 0.4 * module_n)))) And (sta2 > 0.1 * module_n) And (sta3 > 0.1 * module_n) Then
						index_3038.BackColor = Color.Orange
					End If
					
					If (sta2 > (0.4 * module_n)) And (sta3 > (0.4 * module_n)) Then
						index_3038.BackColor = Color.Lime
					End If
				End If
		End Select
		
		' index_3080 uses limits of 0.05 and 0.2 times module_n, while each aff_jeu_fd box turns
		' LightCoral as soon as its own value is zero or negative, and White when it is positive.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				
				If (jeu_fondDent1 <= 0.05 * module_n) Or (jeu_fondDent2 <= (0.05 * module_n)) Then
					index_3080.BackColor = Color.Red
				End If
				
				If ((((jeu_fondDent1 > 0.05 * module_n) And (jeu_fondDent1 <= 0.2 * module_n))) Or (((jeu_fondDent2 > 0.05 * module_n) And (jeu_fondDent2 <= 0.2 * module_n)))) And (jeu_fondDent1 > 0.05 * module_n) And (jeu_fondDent2 > 0.05 * module_n) Then
					index_3080.BackColor = Color.Orange
				End If
				
				If (jeu_fondDent1 > (0.2 * module_n)) And (jeu_fondDent2 > (0.2 * module_n)) Then
					index_3080.BackColor = Color.Lime
				End If
				
				If jeu_fondDent1 <= 0 Then
					aff_jeu_fd1.BackColor = Color.LightCoral
				End If
				
				If jeu_fondDent1 > 0 Then
					aff_jeu_fd1.BackColor = Color.White
				End If
				
				If jeu_fondDent2 <= 0 Then
					aff_jeu_fd2.BackColor = Color.LightCoral
				End If
				
				If jeu_fondDent2 > 0 Then
					aff_jeu_fd2.BackColor = Color.White
				End If
				
			Case "epicycloidal"
				If RadioButton1.Checked = True Then
					
					If (jeu_fondDent1 <= 0.05 * module_n) Or (jeu_fondDent2 <= (0.05 * module_n)) Then
						index_3080.BackColor = Color.Red
					End If
					
					If ((((jeu_fondDent1 > 0.05 * module_n) And (jeu_fondDent1 <= 0.2 * module_n))) Or (((jeu_fondDent2 > 0.05 * module_n) And (jeu_fondDent2 <= 0.2 * module_n)))) And (jeu_fondDent1 > 0.05 * module_n) And (jeu_fondDent2 > 0.05 * module_n) Then
						index_3080.BackColor = Color.Orange
					End If
					
					If (jeu_fondDent1 > (0.2 * module_n)) And (jeu_fondDent2 > (0.2 * module_n)) Then
						index_3080.BackColor = Color.Lime
					End If
					
					If jeu_fondDent1 <= 0 Then
						aff_jeu_fd1.BackColor = Color.LightCoral
					End If
					
					If jeu_fondDent1 > 0 Then
						aff_jeu_fd1.BackColor = Color.White
					End If
					
					If jeu_fondDent2 <= 0 Then
						aff_jeu_fd2.BackColor = Color.LightCoral
					End If
					
					If jeu_fondDent2 > 0 Then
						aff_jeu_fd2.BackColor = Color.White
					End If
				End If
				
				If RadioButton2.Checked = True Then
					
					If (jeu_fondDent2 <= 0.05 * module_n) Or (jeu_fondDent3_1 <= (0.05 * module_n)) Then
						index_3080.BackColor = Color.Red
					End If
					
					If ((((jeu_fondDent2 > 0.05 * module_n) And (jeu_fondDent2 <= 0.2 * module_n))) Or (((jeu_fondDent3_1 > 0.05 * module_n) And (jeu_fondDent3_1 <= 0.2 * module_n)))) And (jeu_fondDent2 > 0.05 * module_n) And (jeu_fondDent3_1 > 0.05 * module_n) Then
						index_3080.BackColor = Color.Orange
					End If
					
					If (jeu_fondDent2 > (0.2 * module_n)) And (jeu_fondDent3_1 > (0.2 * module_n)) Then
						index_3080.BackColor = Color.Lime
					End If
					
					' In this mode aff_jeu_fd1 reflects jeu_fondDent2 and aff_jeu_fd2 reflects
					' jeu_fondDent3_1, so both boxes describe the pair being graded.
					If jeu_fondDent2 <= 0 Then
						aff_jeu_fd1.BackColor = Color.LightCoral
					End If
					
					If jeu_fondDent2 > 0 Then
						aff_jeu_fd1.BackColor = Color.White
					End If
					
					If jeu_fondDent3_1 <= 0 Then
						aff_jeu_fd2.BackColor = Color.LightCoral
					End If
					
					If jeu_fondDent3_1 > 0 Then
						aff_jeu_fd2.BackColor = Color.White
					End If
				End If
		End Select
		
		' Here the low limit is zero rather than a fraction of module_n: Red if either value is
		' zero or negative, Lime if both exceed 0.1 * module_n, otherwise Orange. The aff_jeu_rap
		' boxes follow the sign of each value.
		Select Case type_engrenage
			Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
				
				If (jeu_rActifPied1 <= 0) Or (jeu_rActifPied2 <= 0) Then
					index_3078.BackColor = Color.Red
				End If
				
				If ((((jeu_rActifPied1 > 0) And (jeu_rActifPied1 <= 0.1 * module_n))) Or (((jeu_rActifPied2 > 0) And (jeu_rActifPied2 <= 0.1 * module_n)))) And (jeu_rActifPied1 > 0) And (jeu_rActifPied2 > 0) Then
					index_3078.BackColor = Color.Orange
				End If
				
				If (jeu_rActifPied1 > (0.1 * module_n)) And (jeu_rActifPied2 > (0.1 * module_n)) Then
					index_3078.BackColor = Color.Lime
				End If
				
				If jeu_rActifPied1 <= 0 Then
					aff_jeu_rap1.BackColor = Color.LightCoral
				End If
				
				If jeu_rActifPied1 > 0 Then
					aff_jeu_rap1.BackColor = Color.White
				End If
				
				If jeu_rActifPied2 <= 0 Then
					aff_jeu_rap2.BackColor = Color.LightCoral
				End If
				
				If jeu_rActifPied2 > 0 Then
					aff_jeu_rap2.BackColor = Color.White
				End If
				
			Case "epicycloidal"
				
				If RadioButton1.Checked = True Then
					
					If (jeu_rActifPied1 <= 0) Or (jeu_rActifPied2 <= 0) Then
						index_3078.BackColor = Color.Red
					End If
					
					If ((((jeu_rActifPied1 > 0) And (jeu_rActifPied1 <= 0.1 * module_n))) Or (((jeu_rActifPied2 > 0) And (jeu_rActifPied2 <= 0.1 * module_n)))) And (jeu_rActifPied1 > 0) And (jeu_rActifPied2 > 0) Then
						index_3078.BackColor = Color.Orange
					End If
					
					If (jeu_rActifPied1 > (0.1 * module_n)) And (jeu_rActifPied2 > (0.1 * module_n)) Then
						index_3078.BackColor = Color.Lime
					End If
					
					If jeu_rActifPied1 <= 0 Then
						aff_jeu_rap1.BackColor = Color.LightCoral
					End If
					
					If jeu_rActifPied1 > 0 Then
						aff_jeu_rap1.BackColor = Color.White
					End If
					
					If jeu_rActifPied2 <= 0 Then
						aff_jeu_rap2.BackColor = Color.LightCoral
					End If
					
					If jeu_rActifPied2 > 0 Then
						aff_jeu_rap2.BackColor = Color.White
					End If
				End If
				
				If RadioButton2.Checked = True Then
					
					If (jeu_rActifPied2 <= 0) Or (jeu_rActifPied3_1 <= 0) Then
						index_3078.BackColor = Color.Red
					End If
					
					If ((((jeu_rActifPied2 > 0) And (jeu_rActifPied2 <= 0.1 * module_n))) Or (((jeu_rActifPied3_1 > 0) And (jeu_rActifPied3_1 <= 0.1 * module_n)))) And (jeu_rActifPied2 > 0) And (jeu_rActifPied3_1 > 0) Then
						index_3078.BackColor = Color.Orange
					End If
					
					If (jeu_rActifPied2 > (0.1 * module_n)) And (jeu_rActifPied3_1 > (0.1 * module_n)) Then
						index_3078.BackColor = Color.Lime
					End If
					
					' As with jeu_fondDent, aff_jeu_rap1 reflects jeu_rActifPied2 and aff_jeu_rap2
					' reflects jeu_rActifPied3_1 in this mode.
					If jeu_rActifPied2 <= 0 Then
						aff_jeu_rap1.BackColor = Color.LightCoral
					End If
					
					If jeu_rActifPied2 > 0 Then
						aff_jeu_rap1.BackColor = Color.White
					End If
					
					If jeu_rActifPied3_1 <= 0 Then
						aff_jeu_rap2.BackColor = Color.LightCoral
					End If
					
					If jeu_rActifPied3_1 > 0 Then
						aff_jeu_rap2.BackColor = Color.White
					End If
				End If
		End Select
		
		' The control turns Orange when either gs value, or their difference, exceeds 3. The Lime
		' test runs afterwards, so whenever both values are 3 or less Lime wins, even if the
		' difference test also matched. For gs1 = 2 and gs2 = 4 the result is Orange.
		Select Case type_engrenage
			Case "exter", "inter"
				
				If (gs1 > 3) Or (gs2 > 3) Or ((gs1 - gs2) > 3) Or ((gs2 - gs1) > 3) Then
					index_3074.BackColor = Color.Orange
				End If
				
				If (gs1 <= 3) And (gs2 <= 3) Then
					index_3074.BackColor = Color.Lime
				End If
				
			Case "epicycloidal"
				If RadioButton1.Checked = True Then
					If (gs1 > 3) Or (gs2 > 3) Or ((gs1 - gs2) > 3) Or ((gs2 - gs1) > 3) Then
						index_3074.BackColor = Color.Orange
					End If
					
					If (gs1 <= 3) And (gs2 <= 3) Then
						index_3074.BackColor = Color.Lime
					End If
				End If
				
				If RadioButton2.Checked = True Then
					
					If (gs1_epic > 3) Or (gs2_epic > 3) Or ((gs1_epic - gs2_epic) > 3) Or ((gs2_epic - gs1_epic) > 3) Then
						index_3074.BackColor = Color.Orange
					End If
					
					If (gs1_epic <= 3) And (gs2_epic <= 3) Then
						index_3074.BackColor = Color.Lime
					End If
				End If
			' These types have an empty branch, so index_3074 is never painted for them and keeps
			' its earlier colour.
			Case "roue-vis", "gauche", "conique", "cremaillere"
				
		End Select
		
		' Only "exter" grades AI against IB: Orange when AI is larger, Lime when it is smaller.
		' Every other type leaves index_3072 untouched.
		Select Case type_engrenage
			Case "exter"
				If AI > IB Then
					index_3072.BackColor = Color.Orange
				End If
				
				If (AI < IB) Then
					index_3072.BackColor = Color.Lime
				End If
			Case "inter", "roue-vis", "gauche", "conique", "cremaillere", "epicycloidal"
				
		End Select
		
	End Sub
	
End Class
