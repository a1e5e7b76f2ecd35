' Sets every caption on the gear form from the indexed text table texte_objets, fills the
' helix-direction combo box, then calls parametrage_formes_dents to set up the tooth shapes used
' for drawing. Clicking any numbered label passes the last four characters of its name to
' MDIdenture.affichage_information, so a label's name suffix doubles as its information index.
' Painting image_dent2 hands the drawing to frm_tracage only while this form is the active MDI
' child. Choosing spur or helical teeth goes through affichage_droit_helical, which may ask the
' user to zero the helix angle before refreshing with affichage_elements.
Imports Microsoft.VisualBasic.ControlChars

Imports System.math
Imports System.Globalization.CultureInfo
Imports VB = Microsoft.VisualBasic

Partial Friend Class frm2_roue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because of On Error Resume Next, a failing lookup or assignment is skipped and the remaining
    ''' captions are still set, so a missing text never stops the form from being labelled.
    ''' </summary>
    Public Sub affichage_texte()

        'message d'erreur éventuel
        On Error Resume Next

        'creation des cadre et bouttons des objets 20xx
        Frame11.Text = texte_objets(3131)
        ' Several option buttons reuse the same text index as a label, for example Option1 and
        ' affichage_texte_3012 both show entry 3012, so changing one table entry changes both
        ' captions.
        Option1.Text = texte_objets(3012)
        Option2.Text = texte_objets(3014)
        Option3.Text = texte_objets(3020)
        Option4.Text = texte_objets(3132)
        Option5.Text = texte_objets(3134)
        Option6.Text = texte_objets(3136)
        Option9.Text = texte_objets(3026)
        Option10.Text = texte_objets(3030)
        Option11.Text = texte_objets(3028)
        Option12.Text = texte_objets(3032)
        Command4.Text = texte_objets(2020)
        Command6.Text = texte_objets(2020)
        Command7.Text = texte_objets(2020)
        Command9.Text = texte_objets(2010)
        Command10.Text = texte_objets(2010)
        Command11.Text = texte_objets(2010)
        Button1.Text = texte_objets(2010)
        Command13.Text = texte_objets(2020)
        Command16.Text = texte_objets(2010)
        Command17.Text = texte_objets(2020)
        RbtDentureDroit.Text = texte_objets(3170)
        RbtDentureHelical.Text = texte_objets(3171)
        CheckBox1.Text = texte_objets(3137)
        Check0.Text = texte_objets(3091)
        aff_ISO53.Text = texte_objets(3290) 'ISO 53.2019

        ' Each label's name ends in the index of the text it shows, and affichage_info relies on
        ' that suffix, so renaming these controls changes which information is displayed.
        affichage_texte_3000.Text = texte_objets(3000)
        affichage_texte_3002.Text = texte_objets(3002)
        affichage_texte_3004.Text = texte_objets(3004)
        affichage_texte_3006.Text = texte_objets(3006)
        affichage_texte_3008.Text = texte_objets(3008)
        affichage_texte_3010.Text = texte_objets(3010)
        affichage_texte_3012.Text = texte_objets(3012)
        affichage_texte_3014.Text = texte_objets(3014)
        affichage_texte_3016.Text = texte_objets(3016)
        affichage_texte_3018.Text = texte_objets(3018)
        affichage_texte_3020.Text = texte_objets(3020)
        affichage_texte_3022.Text = texte_objets(3022)
        affichage_texte_4400.Text = texte_objets(4400)
        affichage_texte_1219.Text = texte_objets(1219)
        affichage_texte_3026.Text = texte_objets(3026)
        affichage_texte_3028.Text = texte_objets(3028)
        affichage_texte_3030.Text = texte_objets(3030)
        affichage_texte_3032.Text = texte_objets(3032)
        affichage_texte_3034.Text = texte_objets(3034)
        affichage_texte_3036.Text = texte_objets(3036)
        affichage_texte_3038.Text = texte_objets(3038)
        affichage_texte_3040.Text = texte_objets(3040)
        affichage_texte_3042.Text = texte_objets(3042)
        affichage_texte_2278.Text = texte_objets(2278)
        affichage_texte_2288.Text = texte_objets(2288)
        affichage_texte_3048.Text = texte_objets(3048)
        affichage_texte_3139.Text = texte_objets(3139)
        affichage_texte_4410.Text = texte_objets(4410)
        affichage_texte_4420.Text = texte_objets(4420)
        affichage_texte_4430.Text = texte_objets(4430)
        affichage_texte_4440.Text = texte_objets(4440)
        affichage_texte_3140.Text = texte_objets(3140)
        affichage_texte_3089.Text = texte_objets(3089)
        affichage_texte_3090.Text = texte_objets(3090)
        affichage_texte_3139.Text = texte_objets(3139)
        affichage_texte_4460.Text = texte_objets(4460)
        affichage_texte_4470.Text = texte_objets(4470)
        affichage_texte_4480.Text = texte_objets(4480)
        affichage_texte_4490.Text = texte_objets(4490)
        affichage_texte2_3018.Text = texte_objets(3018)
        affichage_texte2_3049.Text = texte_objets(3049)
        Check0.Text = texte_objets(3091)
        'remplissage de la combo box
        aff_sens2.Items.Clear()
        ' The three direction strings are kept in shared variables as well as in the list, so
        ' other code can compare the combo box text against the current language's wording.
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)

        ' The item order matters if anything reads the selection by position: right, then left,
        ' then the zero-helix entry.
        aff_sens2.Items.Add(sensHeliceDroite) 'type "droit"
        aff_sens2.Items.Add(sensHeliceGauche) 'type "gauche"
        aff_sens2.Items.Add(sensHeliceZero)

        ' Items.Clear above empties the list, so the stored direction sensHelice2 is written back
        ' to redisplay the current choice in the new language.
        aff_sens2.Text = sensHelice2
        '-----------------------------------------------------------
        'mise en forme à PP par default des dents pour le traçage
        parametrage_formes_dents()
    End Sub


    Private Sub affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles affichage_texte_3002.Click, affichage_texte_3004.Click, affichage_texte_3000.Click, affichage_texte_3006.Click, affichage_texte_3008.Click, affichage_texte_3010.Click, affichage_texte_3012.Click, affichage_texte_3014.Click, affichage_texte_3022.Click, affichage_texte_3020.Click, affichage_texte_3018.Click, affichage_texte_3016.Click, affichage_texte_3040.Click, affichage_texte_3038.Click, affichage_texte_3030.Click, affichage_texte_3032.Click, affichage_texte_3042.Click, affichage_texte_3026.Click, affichage_texte_3028.Click, affichage_texte_3036.Click, affichage_texte_3034.Click, affichage_texte_3048.Click, affichage_texte_2288.Click, affichage_texte_2278.Click, affichage_texte_4400.Click, affichage_texte_4410.Click, affichage_texte_4420.Click, affichage_texte_4430.Click, affichage_texte_4440.Click, affichage_texte_3308.Click, affichage_texte_4490.Click, affichage_texte_4480.Click, affichage_texte_4470.Click, affichage_texte_4460.Click
        ' VB.Right takes the last four characters of the clicked control's name, for example
        ' affichage_texte_3002 gives "3002", which becomes index_information.
        index_information = VB.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)
    End Sub

    ' tracage profil de denture
    Private Sub image_dent2_Paint(ByVal Sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles image_dent2.Paint

        ' Drawing is skipped when no MDI child is active or another child is, so a repaint of this
        ' form while it is in the background draws nothing.
        If MDIdenture.ActiveMdiChild IsNot Nothing AndAlso MDIdenture.ActiveMdiChild.Name = Me.Name Then
            frm_tracage.tracage_profil_denture()
        End If

    End Sub

    ''' <summary>
    ''' Handles both spur and helical buttons; only the spur choice can be refused, which puts the
    ''' helical button back and moves focus to the angle box.
    ''' </summary>
    Private Sub affichage_droit_helical(ByVal sender As Object, ByVal e As System.EventArgs) Handles RbtDentureDroit.Click, RbtDentureHelical.Click

        Select Case sender.name
            Case RbtDentureDroit.Name
                'VERIFIER SI DENTURE DROITE ACCEPTABLE
                message = texte_objets(6410)
                ' Most gear types test beta; the "gauche" type tests beta2 instead, but both
                ' branches reset the same aff_beta box.
                Select Case type_engrenage
                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                        If beta <> 0 Then
                            ' The prompt text (entry 6410) is built before the type check, so it
                            ' is ready for either branch.
                            reponse = MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel)
                            If reponse = vbNo Then
                                RbtDentureHelical.Checked = True
                                aff_beta.Focus()
                                Exit Sub
                            ElseIf reponse = vbYes Then
                                ' Writing "0" into aff_beta is how the angle is cleared here; beta
                                ' itself is not assigned in this method.
                                aff_beta.Text = "0"
                                affichage_elements()
                            End If
                        End If
                        ' Runs the refresh when the angle is already zero, so choosing spur on a
                        ' zero-angle gear updates the display without asking anything.
                        If beta = 0 Then affichage_elements()
                    Case "gauche"
                        If beta2 <> 0 Then
                            reponse = MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel)
                            If reponse = vbNo Then
                                RbtDentureHelical.Checked = True
                                aff_beta.Focus()
                                Exit Sub
                            ElseIf reponse = vbYes Then
                                aff_beta.Text = "0"
                                affichage_elements()
                            End If

                        End If
                        ' Same rule as for the other types, applied to beta2: refresh without a
                        ' prompt when that angle is already zero.
                        If beta2 = 0 Then affichage_elements()

                End Select


            ' Choosing helical never prompts and always refreshes the displayed elements.
            Case RbtDentureHelical.Name
                affichage_elements()
        End Select

    End Sub

End Class
