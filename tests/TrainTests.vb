Imports System.Reflection

Public Class TrainTests

    Private Shared ReadOnly Property M As MDIdenture
        Get
            Return Global.SelleLia.My.MyProject.Forms.MDIdenture
        End Get
    End Property

    Private Shared ReadOnly Property R As frm_reducteur
        Get
            Return Global.SelleLia.My.MyProject.Forms.frm_reducteur
        End Get
    End Property

    ''' <summary>Back to the state start-up leaves: stage 1, one stage, exter.</summary>
    Private Shared Sub Remettre(ByVal msg As String)
        MsgChangementEtage = "MsgChangementEtageNO"
        Etage(M.Button100)
        M.NumUpDownNbEtage.Value = 1
        M.SelectionEngrenageParEtage(M.ToolStripMenuItem101, EventArgs.Empty)
        MsgChangementEtage = msg
    End Sub

    ''' <summary>
    ''' The tests never show MDIdenture (Shown runs the licence check), and Mono gives a hidden MDI
    ''' parent no active child. ChangeNbEtages then skips its redraw as it does while the window is
    ''' built; the layout, nb_etage and the train calculation still run.
    ''' </summary>
    Private Shared Sub SansRedessin(ByVal oui As Boolean)
        GetType(MDIdenture).GetField("IsInitializing", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(M, oui)
    End Sub

    ''' <summary>
    ''' Stage button. Its last step re-opens the active child's view (ActiveMdiChild.Name), which
    ''' has no active child while the parent is hidden; the stage is saved, loaded and computed
    ''' before that step.
    ''' </summary>
    Private Shared Sub Etage(ByVal bouton As Button)
        Try
            M.AffichageEtage(bouton, EventArgs.Empty)
        Catch ex As NullReferenceException When M.ActiveMdiChild Is Nothing
        End Try
    End Sub

    <Fact>
    Public Sub TrainDeTroisEtages()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim msg As String = MsgChangementEtage
                  SansRedessin(True)
                  Try
                      MsgChangementEtage = "MsgChangementEtageNO"
                      M.NumUpDownNbEtage.Value = 3
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem101, EventArgs.Empty)
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem202, EventArgs.Empty)
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem303, EventArgs.Empty)
                      Console.WriteLine("after sel: " & No_etage_train & " " & type_engrenage & " " & String.Join(",", type_engrenage_par_etage))
                      Console.WriteLine("rapports: " & String.Join(",", rapport) & " rend " & String.Join(",", rendement_1))
                      Etage(M.Button200)
                      Console.WriteLine("after switch: " & No_etage_train & " " & type_engrenage & " Z2=" & Global.SelleLia.My.MyProject.Forms.frm2_roue.aff_Z2.Text)
                      M.mnuAffichReducteur(M.Button002, EventArgs.Empty)
                      Console.WriteLine("global: " & rapport_global & " " & rendement1_global & " " & R.aff_rapport_global.Text)
                      Console.WriteLine("rapports: " & String.Join(",", rapport) & " rend " & String.Join(",", rendement_1))
                      Console.WriteLine("v " & vitesse_global_entree & " -> " & vitesse_global_sortie & " C " & couple_global_entree & " -> " & couple_global_sortie)
                      Console.WriteLine("boxes: " & String.Join(" / ", BoitesFermees))
                  Finally
                      Remettre(msg)
                      SansRedessin(False)
                  End Try
              End Sub)
    End Sub

End Class
