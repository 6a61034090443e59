''' <summary>Attached Word files and their context menu.</summary>
Public Class FilesDiScritturaTests

    <Fact>
    Public Sub UnFileAllegatoRestaAllaPraticaEMostraIlSuoPercorso()
        Avvia(Sub(f)
                  ' AllegaFile types the path into the open dialog. The list shows the attached
                  ' file by name alone, while its full path is kept for the menu.
                  Dim percorso = Path.Combine(CartellaDiProva(), "memoria.docx")
                  AllegaFile(f, percorso)
                  Assert.Equal({"memoria.docx"}, Voci(f.ListView2.Items))
                  ' The second case has no attachments, and coming back shows memoria.docx again,
                  ' so the attachment was stored with the first case.
                  f.ComboBox1.SelectedIndex = 1
                  Assert.Empty(f.ListView2.Items)
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal({"memoria.docx"}, Voci(f.ListView2.Items))
                  Scegli(f.ListView2, "memoria.docx")
                  ' InfoPercorsoFile acts on the chosen row and shows its full path in a message
                  ' box, which Dialoghi answers with OK and records.
                  Using dialoghi As New Dialoghi(Dialoghi.Premi("OK"))
                      f.InfoPercorsoFileToolStripMenuItem.PerformClick()
                      Assert.Equal({percorso}, dialoghi.Testi)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub RimuovereUnFileLasciaAgliAltriIlLoroPercorsoAncheCambiandoPratica()
        Avvia(Sub(f)
                  Dim cartella = CartellaDiProva()
                  AllegaFile(f, Path.Combine(cartella, "memoria.docx"))
                  AllegaFile(f, Path.Combine(cartella, "replica.docx"))
                  Scegli(f.ListView2, "memoria.docx")
                  ' Answers are used in order: Yes confirms the removal, and OK closes the path
                  ' message for the remaining file.
                  Using dialoghi As New Dialoghi(Dialoghi.Premi("Yes"), Dialoghi.Premi("OK"))
                      f.RimuoviDallelencoToolStripMenuItem.PerformClick()
                      Scegli(f.ListView2, "replica.docx")
                      f.InfoPercorsoFileToolStripMenuItem.PerformClick()
                      ' The recorded texts show that the confirmation named the removed file and
                      ' that replica.docx still gives its own path after the removal.
                      Assert.Equal({"Sei sicuro di voler rimuovere dall'elenco memoria.docx?", Path.Combine(cartella, "replica.docx")}, dialoghi.Testi)
                  End Using
                  ' Switching case and back reloads the attachments from storage, which checks
                  ' that the removal was stored too.
                  f.ComboBox1.SelectedIndex = 1
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal({"replica.docx"}, Voci(f.ListView2.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub UnFileWordConLEstensioneInMaiuscoloSiAllegaESiApre()
        Avvia(Sub(f)
                  Dim percorso = Path.Combine(CartellaDiProva(), "RICORSO.DOCX")
                  File.WriteAllText(percorso, "")
                  AllegaFile(f, percorso)
                  Assert.Equal({"RICORSO.DOCX"}, Voci(f.ListView2.Items))
                  Scegli(f.ListView2, "RICORSO.DOCX")
                  ' ConIlProgramma returns what the program started at the Word path printed. The
                  ' expected line names the upper-case file and reports that it exists.
                  Assert.Equal("winword.exe: " & percorso & " (exists)" & vbLf,
                               ConIlProgramma(Word, Sub() Gestore(f, "ListView2_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))))
              End Sub)
    End Sub

    <Fact>
    Public Sub IlMenuNascondeLeVociSenzaUnFileScelto()
        Avvia(Sub(f)
                  Dim voci = {f.InfoPercorsoFileToolStripMenuItem, f.ApriPercorsoFileToolStripMenuItem, f.RimuoviDallelencoToolStripMenuItem}
                  ' The Opening handler is called directly. With no attachment chosen, all three
                  ' items are unavailable; once a row is chosen, all three are available.
                  Gestore(f, "ContextMenuStrip1_Opening", New CancelEventArgs())
                  Assert.All(voci, Sub(v) Assert.False(v.Available))
                  AllegaFile(f, Path.Combine(CartellaDiProva(), "memoria.docx"))
                  Scegli(f.ListView2, "memoria.docx")
                  Gestore(f, "ContextMenuStrip1_Opening", New CancelEventArgs())
                  Assert.All(voci, Sub(v) Assert.True(v.Available))
              End Sub)
    End Sub
End Class
