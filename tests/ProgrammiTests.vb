''' <summary>Files handed to Word, Acrobat and Explorer, and the messages when that fails.</summary>
Public Class ProgrammiTests

    <Fact>
    Public Sub UnFileWordEUnPdfDellaCartellaVannoAiLoroProgrammi()
        Avvia(Sub(f)
                  Dim cartella = CartellaDiProva()
                  ' Choosing a row in the folder's file list opens the file at once: a docx goes
                  ' to the program at the Word path and a pdf to the one at the Acrobat path, each
                  ' printing the full path it received.
                  AggiungiCartella(f, cartella)
                  Assert.Equal("winword.exe: " & Path.Combine(cartella, "memoria.docx") & " (exists)" & vbLf,
                               ConIlProgramma(Word, Sub() Scegli(f.ListView1, "memoria.docx")))
                  Assert.Equal("Acrobat.exe: " & Path.Combine(cartella, "atto.pdf") & " (exists)" & vbLf,
                               ConIlProgramma(Acrobat, Sub() Scegli(f.ListView1, "atto.pdf")))
              End Sub)
    End Sub

    <Fact>
    Public Sub UnFileWordAllegatoSiApreInWordEIlSuoPercorsoInExplorer()
        Avvia(Sub(f)
                  Dim cartella = CartellaDiProva()
                  AllegaFile(f, Path.Combine(cartella, "memoria.docx"))
                  ' An attachment opens in Word on double-click, and the path item opens Explorer
                  ' on the attachment's folder.
                  Scegli(f.ListView2, "memoria.docx")
                  Assert.Equal("winword.exe: " & Path.Combine(cartella, "memoria.docx") & " (exists)" & vbLf,
                               ConIlProgramma(Word, Sub() Gestore(f, "ListView2_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))))
                  Dim aperta = ConIlProgramma(Explorer, Sub() f.ApriPercorsoFileToolStripMenuItem.PerformClick())
                  ' StartsWith and Contains are needed because Explorer's printout carries more
                  ' than the folder line, including the file's name.
                  Assert.StartsWith("explorer.exe: " & cartella & " (exists)" & vbLf, aperta)
                  Assert.Contains("memoria.docx", aperta)
              End Sub)
    End Sub

    <Fact>
    Public Sub DopoUnAllegatoApertoUnFileDellaCartellaSiApreDallaCartellaScelta()
        Avvia(Sub(f)
                  Dim allegati = CartellaDiProva()
                  ' Two separate folders with the same file names check that the later file is
                  ' taken from the chosen folder, not from the folder of the attachment opened
                  ' before.
                  Dim cartella = CartellaDiProva()
                  AllegaFile(f, Path.Combine(allegati, "memoria.docx"))
                  AggiungiCartella(f, cartella)
                  Scegli(f.ListView2, "memoria.docx")
                  ' Its result is ignored, because this call only opens the attachment first so
                  ' that the next open follows it.
                  ConIlProgramma(Word, Sub() Gestore(f, "ListView2_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                  Assert.Equal("winword.exe: " & Path.Combine(cartella, "replica.docx") & " (exists)" & vbLf,
                               ConIlProgramma(Word, Sub() Scegli(f.ListView1, "replica.docx")))
              End Sub)
    End Sub

    <Fact>
    Public Sub SenzaProgrammaOConUnAltraEstensioneUnMessaggioLoDice()
        Avvia(Sub(f)
                  AggiungiCartella(f, CartellaDiProva())
                  Using dialoghi As New Dialoghi()
                      ' With that folder moved aside, opening a docx shows an error message. A
                      ' docm is listed but has no program, so it shows the unrecognised-extension
                      ' message, and both texts are recorded in order.
                      Accantona("/opt/Microsoft Office", Sub() Scegli(f.ListView1, "memoria.docx"))
                      Scegli(f.ListView1, "bozza.docm")
                      Assert.Equal({"Errore nell'apertura del File", "Estensione del file non riconosciuto"}, dialoghi.Testi)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub UnImmagineSiApreNelVisore()
        Avvia(Sub(f)
                  AggiungiCartella(f, CartellaDiProva())
                  Scegli(f.ListView1, "foto.png")
                  ' A png opens in Form2's default instance, titled with the file's name, and
                  ' PictureBox1 holds the 8 by 8 image made by CartellaDiProva.
                  Dim visore = legalplatform.My.MyProject.Forms.Form2
                  Assert.True(visore.Visible)
                  Assert.Equal("foto.png", visore.Text)
                  Assert.Equal(New Size(8, 8), visore.PictureBox1.Image.Size)
              End Sub)
    End Sub
End Class
