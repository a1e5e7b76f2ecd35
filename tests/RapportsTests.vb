Imports SelleLia.My.MyProject

Public Class RapportsTests

    Private Shared Function Rapport() As String
        Return System.IO.File.ReadAllText(System.IO.Path.Combine(Dossier(), "DOCS", "print", "rapport.htm"))
    End Function

    ''' <summary>A user's click on a control of a form that is not on screen.</summary>
    Private Shared Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Exploration()
        Demarrer()
        SurUI(Sub()
                  BoitesFermees.Clear()
                  Clic(Forms.frm_information.RadioButton2)
                  Forms.frm_information.CheckBox11.Checked = True
                  taille_ecran = Screen.PrimaryScreen.WorkingArea.Width
                  For Each etape As Action In New Action() {AddressOf HTML_en_tete_document, AddressOf HTML_affichage_reference, AddressOf HTML_affichage_PrintTXT, AddressOf HTML_fin_document}
                      Try
                          etape()
                      Catch ex As Exception
                          Console.WriteLine("EXC " & etape.Method.Name & ": " & ex.ToString())
                      End Try
                  Next
                  For Each b As ToolStripButton In {Forms.MDIdenture.ToolStripButtonRapportPignon, Forms.MDIdenture.ToolStripButtonRapportRoue, Forms.MDIdenture.ToolStripButtonRapportCarter, Forms.MDIdenture.ToolStripButtonRapportEngrenement, Forms.MDIdenture.ToolStripButtonRapportResistance, Forms.MDIdenture.ToolStripButtonRapportControle, Forms.MDIdenture.ToolStripButtonRapportTolerance, Forms.MDIdenture.ToolStripButtonRapportMoule1, Forms.MDIdenture.ToolStripButtonRapportMoule2, Forms.MDIdenture.ToolStripButtonRapportMoule3}
                      BoitesFermees.Clear()
                      Forms.MDIdenture.mnuRapportElements(b, EventArgs.Empty)
                      Dim r = Rapport()
                      Console.WriteLine("=== " & b.Name & " len=" & r.Length & " BOITES: " & String.Join(" // ", BoitesFermees))
                      Console.WriteLine(Microsoft.VisualBasic.Left(System.Text.RegularExpressions.Regex.Replace(r.Substring(Math.Max(0, r.IndexOf("</table>") + 8)), "<[^>]+>", " ").Replace(vbCrLf, " "), 700))
                  Next
              End Sub)
    End Sub

End Class
