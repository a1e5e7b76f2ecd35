Public Class DemarrageTests

    ' First start of the shipped data: Dialog1 asks the language (the watchdog closes it, so
    ' English is taken and saved), the start project is read and computed: m = 1, z = 20 / 50,
    ' no shift: a = m (z1 + z2) / 2 = 35 and da1 = m (z1 + 2) = 22.
    <Fact>
    Public Sub LeProjetDeDemarrageEstCalculeEtLaLangueEnregistree()
        Demarrage.Demarrer()
        Assert.Contains(BoitesDuDemarrage, Function(b) b.Contains("Choose the language"))
        Assert.Equal("2000", IniDuDemarrage(5))
        Assert.Equal(35.0, EntraxeDuDemarrage, 6)
        Assert.Equal(22.0, DteteDuDemarrage, 6)
        Assert.Equal(22.0, Val(Da1AfficheDuDemarrage), 6)
        ' Every child window shown during Load is made during Load, so none is activated after it and the pinion
        ' window that the stage selection brings forward stays in front.
        Assert.Empty(SansFenetreDuDemarrage)
    End Sub

    ' Every form that reads its images or texts through a ComponentResourceManager is built.
    <Fact>
    Public Sub LesFormulairesTrouventLeursRessources()
        SurUI(Sub()
                  For Each t In {GetType(MDIdenture), GetType(frm0_carter), GetType(frm1_pignon), GetType(frm2_roue), GetType(frm3_roue),
                                 GetType(frm_a_propos), GetType(frm_aide_definition), GetType(frm_analyse), GetType(frm_controle),
                                 GetType(frm_information), GetType(frm_option), GetType(frm_simulation), GetType(frm_tolerance)}
                      Dim f = CType(Activator.CreateInstance(t), Form)
                      f.Dispose()
                  Next
                  Assert.NotNull(Global.SelleLia.My.Resources.Resources.BTN_BASIC)
              End Sub)
    End Sub

End Class
