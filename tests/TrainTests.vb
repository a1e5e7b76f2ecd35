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

    ''' <summary>Own visibility of a control (Visible reads False while the MDI parent is hidden).</summary>
    Private Shared Function Affiche(ByVal c As Control) As Boolean
        Dim mono As PropertyInfo = GetType(Control).GetProperty("VisibleInternal", BindingFlags.NonPublic Or BindingFlags.Instance)
        If mono IsNot Nothing Then Return CBool(mono.GetValue(c, Nothing))
        Return CBool(GetType(Control).GetMethod("GetState", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {2}))
    End Function

    ''' <summary>A global value clicked on the reducer window, typed in the entry box and confirmed.</summary>
    Private Shared Sub SaisirGlobal(ByVal champ As TextBox, ByVal texte As String)
        GetType(frm_reducteur).GetMethod("AfficherBoiteChoixValeurs", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(R, New Object() {champ, EventArgs.Empty})
        R.aff_valeur_entree.Text = texte
        R.CalculerBoiteChoixValeurs(R.Command11, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Stage 1 exter 20/50, stage 2 inter 20/50, stage 3 worm 1/50, each from its gear-type menu
    ''' with the type's defaults: overall ratio 2.5 x 2.5 x 50 = 312.5; 1500 rpm in gives 4.8 out,
    ''' and 10 N.m in gives 10 x 312.5 x the product of the three stage efficiencies out.
    ''' </summary>
    <Fact>
    Public Sub TrainDeTroisEtagesInsertionSuppression()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim msg As String = MsgChangementEtage
                  Dim vitesse As Double = vitesse_global_entree
                  Dim couple As Double = couple_global_entree
                  Dim rendement As Boolean = R.chk_calcul_avec_rendement.Checked
                  Dim entree As Boolean = R.rbt_couple_global_entree.Checked
                  SansRedessin(True)
                  Try
                      MsgChangementEtage = "MsgChangementEtageNO"
                      M.NumUpDownNbEtage.Value = 3
                      Assert.True(Affiche(R.GroupBox_etage_3))
                      Assert.False(Affiche(R.GroupBox_etage_4))
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem101, EventArgs.Empty)
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem202, EventArgs.Empty)
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem303, EventArgs.Empty)

                      ' Switch: stage 2 is loaded back from the stage files and computed.
                      Etage(M.Button200)
                      Assert.Equal("etage_2", No_etage_train)
                      Assert.Equal("inter", type_engrenage)
                      Assert.Equal(15.0, entraxe_w, 3)

                      R.chk_calcul_avec_rendement.Checked = True
                      R.rbt_couple_global_entree.Checked = True
                      M.mnuAffichReducteur(M.Button002, EventArgs.Empty)
                      SaisirGlobal(R.aff_vitesse_global_entree, "1500")
                      SaisirGlobal(R.aff_couple_global_entree, "10")
                      Dim eta As Double = rendement_1(1) * rendement_1(2) * rendement_1(3)
                      Assert.True(eta > 0.1 And eta < 1)
                      Assert.Equal(312.5, rapport_global, 9)
                      Assert.Equal("312.500", R.aff_rapport_global.Text)
                      Assert.Equal(4.8, vitesse_global_sortie, 9)
                      Assert.Equal(10 * 312.5 * eta, couple_global_sortie, 6)
                      Assert.Equal(Format(10 * 312.5 * eta, "0.00"), R.aff_couple_global_sortie.Text)
                      ' Stage 3 (worm) runs at stage 2's output speed: 1500 / 2.5 / 2.5 = 240.
                      Assert.Equal(240.0, vitesse_entree(3), 9)

                      ' Insert before stage 2: exter, inter, inter, worm; ratio x 2.5.
                      M.ToolStripMenuItem211.PerformClick()
                      Assert.Equal(4, nb_etage)
                      Assert.Equal({"exter", "inter", "inter", "roue-vis"}, type_engrenage_par_etage.Skip(1).Take(4).ToArray())
                      Assert.Equal(781.25, rapport_global, 9)

                      ' Delete stage 1: inter, inter, worm.
                      M.ToolStripMenuItem110.PerformClick()
                      Assert.Equal(3, nb_etage)
                      Assert.Equal({"inter", "inter", "roue-vis"}, type_engrenage_par_etage.Skip(1).Take(3).ToArray())
                      Assert.Equal(312.5, rapport_global, 9)
                  Finally
                      R.chk_calcul_avec_rendement.Checked = rendement
                      If entree Then R.rbt_couple_global_entree.Checked = True Else R.rbt_couple_global_sortie.Checked = True
                      vitesse_global_entree = vitesse
                      couple_global_entree = couple
                      Remettre(msg)
                      SansRedessin(False)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub InsertionEtSuppressionBornees()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim msg As String = MsgChangementEtage
                  SansRedessin(True)
                  Try
                      M.NumUpDownNbEtage.Value = 6
                      Dim boites As Integer = BoitesFermees.Count
                      M.ToolStripMenuItem311.PerformClick()
                      Assert.Equal(6, nb_etage)
                      Assert.Equal(texte_objets(6290), message)
                      Assert.Equal(boites + 1, BoitesFermees.Count)

                      M.NumUpDownNbEtage.Value = 1
                      M.ToolStripMenuItem110.PerformClick()
                      Assert.Equal(1, nb_etage)
                      Assert.Equal(1D, M.NumUpDownNbEtage.Value)
                  Finally
                      Remettre(msg)
                      SansRedessin(False)
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' With the question on, Dialog4 asks; the watchdog closes it (Cancel) and the stage stays.
    ''' With the question off the stage changes without a box.
    ''' </summary>
    <Fact>
    Public Sub ChangementEtageSelonDialog4()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim msg As String = MsgChangementEtage
                  SansRedessin(True)
                  Try
                      M.NumUpDownNbEtage.Value = 2
                      Dim boites As Integer = BoitesFermees.Count
                      MsgChangementEtage = "MsgChangementEtageYES"
                      Etage(M.Button200)
                      Assert.Equal(boites + 1, BoitesFermees.Count)
                      Assert.Equal("NO", ChangerEtage)
                      Assert.Equal("etage_1", No_etage_train)

                      MsgChangementEtage = "MsgChangementEtageNO"
                      Etage(M.Button200)
                      Assert.Equal(boites + 1, BoitesFermees.Count)
                      Assert.Equal("etage_2", No_etage_train)
                  Finally
                      Remettre(msg)
                      SansRedessin(False)
                  End Try
              End Sub)
    End Sub

End Class
