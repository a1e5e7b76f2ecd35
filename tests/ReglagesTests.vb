Imports System.IO

''' <summary>
''' Tests for the calculator, the materials comparison, the language switch, the options saved to
''' DENTURE.INI and the placement of the options pages. Most tests call Demarrer, then run their
''' body through SurUI. The last one uses TracesTests.AvecFenetre instead. Each test opens its form
''' through the MDIdenture handler a user would trigger, then works on the project's default form
''' instances and shared globals such as langue, basic_expert and nom_entreprise. State that later
''' tests read (language, INI file, display mode) is restored in Finally blocks, so one test's
''' failure does not shift another's starting point.
''' </summary>
Public Class ReglagesTests

    ' Calculator: 12.5 x 4 typed on its own keys gives 50.
    <Fact>
    Public Sub Calculatrice_DonneLeProduit()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  ' The menu handler opens the calculator, and frm_calculatrice then refers to
                  ' that same default instance.
                  F.MDIdenture.mnuOutilCalculatrice(Nothing, EventArgs.Empty)
                  Dim c = F.frm_calculatrice
                  ' The keys spell 1, 2, decimal separator, 5, giving 12.5, then times 4 and
                  ' equals: 12.5 x 4 = 50, shown without decimals.
                  For Each n In {"Number_1", "Number_2", "Virgule", "Number_5", "Operateur_multiplie", "Number_4", "Operateur_egal"}
                      ' Find with searchAll True also looks inside nested containers; (0) takes
                      ' the first match and throws if no key has that name.
                      CType(c.Controls.Find(n, True)(0), Button).PerformClick()
                  Next
                  Assert.Equal("50", c.Affichage.Text)
                  c.Close()
              End Sub)
    End Sub

    ' Calculator: 3 + 4 = gives 7 and a second = keeps it; = on the display Cancel emptied does nothing.
    <Fact>
    Public Sub Calculatrice_EgalRepeteEtAfficheurVide()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  F.MDIdenture.mnuOutilCalculatrice(Nothing, EventArgs.Empty)
                  Dim c = F.frm_calculatrice
                  Try
                      ' The second equals must leave 7 rather than add 4 again to give 11.
                      For Each n In {"Number_3", "Operateur_plus", "Number_4", "Operateur_egal", "Operateur_egal"}
                          CType(c.Controls.Find(n, True)(0), Button).PerformClick()
                      Next
                      Assert.Equal("7", c.Affichage.Text)
                      ' Cancel empties the display, and equals on an empty display must change
                      ' nothing.
                      For Each n In {"Cancel", "Operateur_egal"}
                          CType(c.Controls.Find(n, True)(0), Button).PerformClick()
                      Next
                      Assert.Equal("", c.Affichage.Text)
                  Finally
                      c.Close()
                  End Try
              End Sub)
    End Sub

    ' Materials button: the plastics comparison opens on P1 (flexural modulus) of
    ' DOCS\matiere\comparatif_plastiques.txt: step 2000 MPa, POM-C 2600 MPa, bar = 2600 / 2000 steps.
    <Fact>
    Public Sub Matiere_ComparatifPlastiques_P1()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  Dim m = F.frm_matiere
                  ' The radio button is set before the view opens, so the opening code sees the
                  ' plastics comparison chosen.
                  m.RadioButton2_2.Checked = True
                  ' The toolbar button is passed as sender, as a click on it would pass it.
                  F.MDIdenture.mnuInfosMatiere(F.MDIdenture.ToolStripButtonOutilsMatiere, EventArgs.Empty)
                  Assert.Equal("Module flexion - Flexural modulus", m.Frame21.Text)
                  Assert.Equal("POM-C", m.Controls.Find("nom_1", True)(0).Text)
                  Assert.Equal("2600", m.Controls.Find("valeur_1", True)(0).Text)
                  Assert.Equal("2000", m.Controls.Find("repere_1", True)(0).Text)
                  ' pas is the pixel width of one graduation step, here 2000 MPa. For example, pas
                  ' = 100 gives a bar of CInt(2600 x 100 / 2000) = 130 px.
                  Dim pas As Single = m.ligne1.Left - m.ligne0.Left
                  Assert.Equal(CInt(2600 * pas / 2000), m.Controls.Find("barre_1", True)(0).Width)
                  m.Close()
              End Sub)
    End Sub

    ' Language buttons: every text is reloaded from ressource_textes.TXT in the chosen language.
    <Fact>
    Public Sub Langue_FrancaisPuisAnglais()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  Try
                      F.MDIdenture.MenuOutilsLangue(F.MDIdenture.ToolStripDropDownButtonOutilLangueFR, EventArgs.Empty)
                      ' The French button sets langue to 1000; the English one gives 2000, as the
                      ' options test below checks.
                      Assert.Equal(1000, langue)
                      Assert.Equal("Nouveau", F.MDIdenture.ToolStripButtonFichierNouveau.Text)
                      ' frm_option is checked as well, so forms that are not shown must be
                      ' reloaded too.
                      Assert.Equal("Options d'exportation fichier DXF pour CAO", F.frm_option.affichage_texte_1806.Text)
                  Finally
                      ' English is restored even on failure, since later tests compare English
                      ' texts.
                      F.MDIdenture.MenuOutilsLangue(F.MDIdenture.ToolStripDropDownButtonOutilLangueEN, EventArgs.Empty)
                  End Try
                  Assert.Equal("New", F.MDIdenture.ToolStripButtonFichierNouveau.Text)
                  Assert.Equal("DXF export options for CAD", F.frm_option.affichage_texte_1806.Text)
              End Sub)
    End Sub

    ' Options OK writes every option to DENTURE.INI; the start-up reader gives them back.
    <Fact>
    Public Sub Options_AllerRetourDentureIni()
        Demarrer()
        Dim ini As String = Path.Combine(Dossier(), "DOCS", "DENTURE.INI")
        ' The file is kept as raw bytes so it can be written back unchanged, encoding included.
        Dim sauve As Byte() = File.ReadAllBytes(ini)
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  Dim mode As Boolean = basic_expert
                  Try
                      Dim o = F.frm_option
                      o.company_Name.Text = "Atelier Dupont, Lyon"
                      o.OptionLangueAnglais.Checked = True
                      o.OptionAffichageBasic.Checked = True
                      o.OptionCalculDefautDa1.CheckState = CheckState.Unchecked
                      o.OptionCalculDefautRf2.CheckState = CheckState.Checked
                      o.OptionIncrAngle.Text = "0.25"
                      o.OptionEchelleInitiale.Text = "35"
                      o.OptionCalculMatierePlastique.Checked = True
                      o.OptionAfficherPleinEcran.CheckState = CheckState.Unchecked
                      o.OptionMsgChangementEtage.CheckState = CheckState.Checked
                      o.OptionExportDxfToutesDent.Checked = True
                      o.OptionExportDxfNbPoints.Text = "36"
                      o.aff_taille_ecran.Text = "1366 x 768"
                      o.Button1_Click(Nothing, EventArgs.Empty)
                      Assert.Contains("""Atelier Dupont, Lyon""", File.ReadAllText(ini))
                      ' the next start reads the file into a fresh options box
                      nom_entreprise = "" : basic_expert = True : NbPointsTraceDXF = 0 : MsgChangementEtage = ""
                      o = F.frm_option
                      ' Reading the file fills both the globals and the fields of frm_option.
                      OpenFile_parametrage()
                      Assert.Equal("Atelier Dupont, Lyon", nom_entreprise)
                      Assert.Equal(2000, langue)
                      ' The Basic display option comes back as basic_expert False.
                      Assert.False(basic_expert)
                      Assert.Equal(CheckState.Unchecked, o.OptionCalculDefautDa1.CheckState)
                      Assert.Equal(CheckState.Checked, o.OptionCalculDefautRf2.CheckState)
                      Assert.Equal("0.25", o.OptionIncrAngle.Text)
                      Assert.Equal("35", o.OptionEchelleInitiale.Text)
                      Assert.True(o.OptionCalculMatierePlastique.Checked)
                      Assert.Equal(CheckState.Unchecked, o.OptionAfficherPleinEcran.CheckState)
                      ' A checked box is read back as the text MsgChangementEtageNO.
                      Assert.Equal("MsgChangementEtageNO", MsgChangementEtage)
                      Assert.Equal("all", NbDentsTraceDXF)
                      Assert.Equal(36.0, NbPointsTraceDXF)
                      ' From "1366 x 768", taille_ecran keeps only the width.
                      Assert.Equal("1366", taille_ecran)
                  Finally
                      ' The original file is written back and read again, so the globals and
                      ' frm_option match it again. basic_expert is then set from the saved value
                      ' afterwards.
                      File.WriteAllBytes(ini, sauve)
                      OpenFile_parametrage()
                      basic_expert = mode
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' Options from its button, then each page from its button: the page's panel lies in the window of
    ''' the options form (Mono's parent of a handle). With the MDI parent taken in Load, Mono made the
    ''' form's window again and panels stayed in an earlier one: pages 2 to 4 showed blank.
    ''' </summary>
    <Fact>
    Public Sub OptionsPages_DansLaFenetreDuFormulaire()
        TracesTests.AvecFenetre(Sub()
                                    Dim F = Global.SelleLia.My.MyProject.Forms
                                    ' XplatUI.GetParent is a non-public static method taking a
                                    ' handle and a Boolean; it returns the native parent window of
                                    ' that handle.
                                    Dim parent = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("GetParent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                                    F.MDIdenture.mnuFileOptions(Nothing, EventArgs.Empty)
                                    Dim o = F.frm_option
                                    Try
                                        ' Pages 2 to 4 are clicked first and page 1 last, so the
                                        ' box ends on its first page.
                                        For Each t In {Tuple.Create(o.ToolStripButton2, o.Panel2), Tuple.Create(o.ToolStripButton3, o.Panel3), Tuple.Create(o.ToolStripButton4, o.Panel4), Tuple.Create(o.ToolStripButton1, o.Panel1)}
                                            t.Item1.PerformClick()
                                            ' The panel's native parent must be the form's own
                                            ' window handle, not an earlier window.
                                            Assert.Equal(o.Handle, CType(parent.Invoke(Nothing, New Object() {t.Item2.Handle, False}), IntPtr))
                                        Next
                                    Finally
                                        ' Button2 is clicked in Finally so it runs even when an
                                        ' assert fails.
                                        o.Button2.PerformClick()
                                    End Try
                                End Sub)
    End Sub

End Class
