''' <summary>The start, the case number and the codes with their articles and notes.</summary>
Public Class PraticaTests

    <Fact>
    Public Sub LAvvioMostraLaPrimaPratica()
        Avvia(Sub(f)
                  ' Avvia builds the main form as My Project's start does, so the form given to
                  ' the test is Form1's default instance, the one that Form4 writes to.
                  Assert.Same(legalplatform.My.MyProject.Forms.Form1, f)
                  ' At start ComboBox1 shows the first case number, and that case's client, codes
                  ' and articles are loaded with it.
                  Assert.Equal("1111-78904578A", f.ComboBox1.Text)
                  Assert.Equal("Cliente1", f.TextBox1.Text)
                  Assert.Equal({"Codice Civile", "Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1.Items))
                  Assert.Equal({"Art. 1 - Capacità giuridica", "Art. 3 - Capacità in materia di lavoro"}, Voci(f.ListBox2.Items))
                  ' The first code and its first article are selected at start, which is why
                  ' RichTextBox1 already holds that article's note.
                  Assert.Equal("Art. 1 - Capacità giuridica", f.ListBox2.SelectedItem)
                  Assert.Equal("Articolo da citare solo per il primo comma", f.RichTextBox1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub IlNumeroDiPraticaCambiaETorna()
        Avvia(Sub(f)
                  ' Each case keeps its own client, codes, articles and notes, and going back to
                  ' index 0 restores all of the first case's values.
                  f.ComboBox1.SelectedIndex = 1
                  Assert.Equal("Cliente2", f.TextBox1.Text)
                  Assert.Equal({"Codice Penale", "Codice dell'amministrazione digitale"}, Voci(f.ListBox1.Items))
                  Assert.Equal({"Art. 2 - Successione di leggi penali", "Art. 5 - Ignoranza della legge penale"}, Voci(f.ListBox2.Items))
                  Assert.Equal("Il penale, quindi, decade!", f.RichTextBox1.Text)
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal("Cliente1", f.TextBox1.Text)
                  Assert.Equal({"Codice Civile", "Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1.Items))
                  Assert.Equal("Articolo da citare solo per il primo comma", f.RichTextBox1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub UnCodiceMostraIsuoiArticoliEUnArticoloLaSuaNota()
        Avvia(Sub(f)
                  ' Selecting a code replaces ListBox2 with that code's saved articles and selects
                  ' the first one, whose note appears; choosing another article shows that
                  ' article's own note.
                  f.ListBox1.SelectedItem = "Codice delle Comunicazioni Elettroniche"
                  Assert.Equal({"Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica", "Art. 5 - Regioni ed Enti locali"}, Voci(f.ListBox2.Items))
                  Assert.Equal("La controparte contesta reati che vanno interamente contro questo articolo", f.RichTextBox1.Text)
                  f.ListBox2.SelectedIndex = 1
                  Assert.Equal("L'accusa vorrebbe invalidare questo articolo (?)", f.RichTextBox1.Text)
              End Sub)
    End Sub
End Class
