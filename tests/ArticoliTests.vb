''' <summary>The articles of a code in Form5.</summary>
Public Class ArticoliTests

    ''' <summary>
    ''' Calls Form1's private double-click handler of the codes list, since no public member starts
    ''' it, and returns Form5's default instance, which the test then reads for the selected code.
    ''' </summary>
    Private Shared Function ApriArticoli(f As Form1) As Form5
        Gestore(f, "ListBox1_DoubleClick", EventArgs.Empty)
        Return legalplatform.My.MyProject.Forms.Form5
    End Function

    ''' <summary>
    ''' Finds the row by its exact text. A title that differs by one character makes IndexOf return
    ''' -1, and SetItemChecked then throws instead of ticking another article.
    ''' </summary>
    Private Shared Sub Spunta(articoli As Form5, titolo As String, spuntato As Boolean)
        articoli.CheckedListBox1.SetItemChecked(articoli.CheckedListBox1.Items.IndexOf(titolo), spuntato)
    End Sub

    <Fact>
    Public Sub Form5SpuntaGliArticoliDellaPraticaMostraUnTestoESalva()
        Avvia(Sub(f)
                  ' At start the first case has Codice Civile selected with articles 1 and 3
                  ' saved, so Form5 opens on that code with those two ticked.
                  Dim articoli = ApriArticoli(f)
                  Assert.Equal("Codice Civile", articoli.Label1.Text)
                  Assert.Equal({"Art. 1 - Capacità giuridica", "Art. 3 - Capacità in materia di lavoro"}, Voci(articoli.CheckedListBox1.CheckedItems))
                  ' Selecting an article shows its text in RichTextBox1 whether or not it is
                  ' ticked; article 4 is not one of the case's articles.
                  articoli.CheckedListBox1.SelectedItem = "Art. 4 - Commorienza"
                  Assert.StartsWith("Quando un effetto giuridico dipende dalla sopravvivenza", articoli.RichTextBox1.Text)
                  Spunta(articoli, "Art. 2 - Maggiore età. Capacità di agire", True)
                  articoli.Button1.PerformClick()
                  Dim salvati = {"Art. 1 - Capacità giuridica", "Art. 2 - Maggiore età. Capacità di agire", "Art. 3 - Capacità in materia di lavoro"}
                  Assert.Equal(salvati, Voci(f.ListBox2.Items))
                  ' Switching to the second case and back reloads ListBox2 from what was stored,
                  ' so the same three titles show that the save lasted beyond the list rewrite.
                  f.ComboBox1.SelectedIndex = 1
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal(salvati, Voci(f.ListBox2.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub SalvareMenoArticoliONessunoLasciaEsattamenteQuelli()
        Avvia(Sub(f)
                  Dim articoli = ApriArticoli(f)
                  ' Saving one of two articles and then none checks that each save replaces the
                  ' stored list rather than adding to it, down to the empty list.
                  Spunta(articoli, "Art. 3 - Capacità in materia di lavoro", False)
                  articoli.Button1.PerformClick()
                  ' Moving the code selection away and back reloads ListBox2 for Codice Civile
                  ' from storage.
                  f.ListBox1.SelectedIndex = 1
                  f.ListBox1.SelectedIndex = 0
                  Assert.Equal({"Art. 1 - Capacità giuridica"}, Voci(f.ListBox2.Items))
                  articoli = ApriArticoli(f)
                  Spunta(articoli, "Art. 1 - Capacità giuridica", False)
                  articoli.Button1.PerformClick()
                  f.ListBox1.SelectedIndex = 1
                  f.ListBox1.SelectedIndex = 0
                  Assert.Empty(f.ListBox2.Items)
              End Sub)
    End Sub

    <Fact>
    Public Sub ChiudereSenzaSalvareNonTieneNulla()
        Avvia(Sub(f)
                  Dim articoli = ApriArticoli(f)
                  Spunta(articoli, "Art. 2 - Maggiore età. Capacità di agire", True)
                  ' Button2 closes without saving, so ListBox2 keeps the two starting articles
                  ' even though article 2 was ticked.
                  articoli.Button2.PerformClick()
                  Assert.Equal({"Art. 1 - Capacità giuridica", "Art. 3 - Capacità in materia di lavoro"}, Voci(f.ListBox2.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub SenzaUnCodiceSceltoUnMessaggioLoDice()
        Avvia(Sub(f)
                  Dim codici = ApriCodici(f)
                  ' Unticking both codes of the first case and saving leaves ListBox1 empty, so
                  ' the double-click has no code to open.
                  codici.CheckBox1.Checked = False
                  codici.CheckBox3.Checked = False
                  codici.Button1.PerformClick()
                  ' Dialoghi is armed before the double-click, so the message box is answered with
                  ' OK and its text recorded instead of blocking the UI thread.
                  Using dialoghi As New Dialoghi(Dialoghi.Premi("OK"))
                      ApriArticoli(f)
                      Assert.Equal({"Nessuna Normativa selezionata"}, dialoghi.Testi)
                  End Using
              End Sub)
    End Sub
End Class
