Imports System.Reflection

Public Class FenetresTests

    ''' <summary>Runs a private handler of a form as its event would.</summary>
    Private Shared Sub Appel(ByVal f As Object, ByVal nom As String, ByVal sender As Object)
        f.GetType().GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(f, New Object() {sender, EventArgs.Empty})
    End Sub

    Private Shared Sub Log(ByVal s As String)
        IO.File.AppendAllText("/tmp/fen/log.txt", s & vbLf)
    End Sub

    <Fact>
    Public Sub Carter()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  m.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Log("type=" & type_engrenage & " a=" & c.aff_a.Text & " aw=" & c.aff_aw.Text & " w=" & entraxe_w & " da1=" & dtete1 & " da2=" & dtete2)
                  Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                  c.aff_jeu_entraxe.Text = "0.1"
                  Log("aff2_aw=" & c.aff2_aw.Text)
                  Appel(c, "CalculerBoiteEntraxe", c.Command8)
                  Log("aw=" & c.aff_aw.Text & " w=" & entraxe_w)
                  c.aff2_aw.Text = "1"
                  Appel(c, "CalculerBoiteEntraxe", c.Command8)
                  Log("msg=" & message & " aw=" & c.aff_aw.Text)
                  For Each bf As String In BoitesFermees : Log("BOX " & bf) : Next
              End Sub)
    End Sub

    <Fact>
    Public Sub Analyse()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  m.mnuAffichEngrenement(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_analyse
                  Log("AI=" & AI & " IB=" & IB & " IT1=" & IT1 & " IT2=" & IT2 & " c3055=" & f.index_3055.BackColor.ToString() & " c3052=" & f.index_3052.BackColor.ToString())
                  Appel(f, "Selection_index", f.index_3055)
                  Log("info=" & String.Join("/", m.zone_information_texte.Items.Cast(Of Object).Select(Function(o) o.ToString()).Take(3)))
              End Sub)
    End Sub

    <Fact>
    Public Sub Tolerance()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  m.mnuAffichTolerance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_tolerance
                  f.TabControl1.SelectedIndex = 2
                  Log("jb_moy5=" & jb_moy(5) & " aff=" & f.aff_jb_moy.Text & " epsA=" & f.aff_epsA_moy.Text & " amin=" & f.aff_jb_arith_min.Text & " stat=" & f.aff_jb_stat_min.Text)
                  Log("d1=" & dprimitif1 & " m=" & module_n)
                  f.aff_qualite_Fi1.Text = "8"
                  Log("Fi1=" & f.aff_Fi1.Text)
                  For Each bf As String In BoitesFermees : Log("BOX " & bf) : Next
              End Sub)
    End Sub

    <Fact>
    Public Sub Resistance()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  m.mnuAffichResistance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Log("C1=" & f.aff_C1.Text & " w1=" & f.aff_w1.Text & " N1=" & f.aff_NbTours1.Text & " C2=" & f.aff_C2.Text & " ep1=" & f.aff_ep_jante1.Text)
                  For Each bf As String In BoitesFermees : Log("BOX " & bf) : Next
              End Sub)
    End Sub

    <Fact>
    Public Sub Moule()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  m.mnuAffichMoule(m.ToolStripMenuOutilsMoule1, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_moule
                  Log("da1M=" & dtete1_M & " da1=" & dtete1 & " retrait=" & f.aff_retraitD1.Text & " b=" & beta1_M)
                  f.aff_retraitD1.Text = "2"
                  Log("da1M=" & dtete1_M)
                  f.aff_b_M_1.Text = "0.2"
                  Log("teta=" & f.aff_teta_1.Text & " d1=" & f.aff_delta1_1.Text)
                  For Each bf As String In BoitesFermees : Log("BOX " & bf) : Next
              End Sub)
    End Sub
End Class
