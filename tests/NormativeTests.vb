''' <summary>The codes of the case in Form4.</summary>
Public Class NormativeTests

    <Fact>
    Public Sub Form4SpuntaICodiciDellaPraticaESalvaQuelliScelti()
        Avvia(Sub(f)
                  ' The first case starts with Codice Civile and Codice delle Comunicazioni
                  ' Elettroniche, the texts of CheckBox1 and CheckBox3, so those two boxes start
                  ' ticked.
                  Dim codici = ApriCodici(f)
                  Assert.True(codici.Visible)
                  Assert.Equal({True, False, True, False}, {codici.CheckBox1.Checked, codici.CheckBox2.Checked, codici.CheckBox3.Checked, codici.CheckBox4.Checked})
                  codici.CheckBox2.Checked = True
                  codici.Button1.PerformClick()
                  ' Form4 rewrites ListBox1 in box order, so Codice Penale from CheckBox2 lands
                  ' between the other two rather than at the end.
                  Assert.Equal({"Codice Civile", "Codice Penale", "Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub SalvareMenoCodiciLasciaSoloQuelliAncheCambiandoPratica()
        Avvia(Sub(f)
                  Dim codici = ApriCodici(f)
                  ' Unticking one saved code and then switching case and back checks that the
                  ' smaller list was stored, not only shown.
                  codici.CheckBox3.Checked = False
                  codici.Button1.PerformClick()
                  Assert.Equal({"Codice Civile"}, Voci(f.ListBox1.Items))
                  f.ComboBox1.SelectedIndex = 1
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal({"Codice Civile"}, Voci(f.ListBox1.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub ChiudereSenzaSalvareNonCambiaICodici()
        Avvia(Sub(f)
                  Dim codici = ApriCodici(f)
                  codici.CheckBox4.Checked = True
                  ' Button2 closes the window without touching ListBox1, so ticking CheckBox4 has
                  ' no effect.
                  codici.Button2.PerformClick()
                  Assert.False(codici.Visible)
                  Assert.Equal({"Codice Civile", "Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1.Items))
              End Sub)
    End Sub
End Class
