''' <summary>Folders of the case and their files.</summary>
Public Class CartelleTests

    <Fact>
    Public Sub UnaCartellaAggiuntaElencaISuoiFileERestaAllaPratica()
        Avvia(Sub(f)
                  ' CartellaDiProva makes six files and the text file is left out, so the list
                  ' shows five rows and the image list holds five images.
                  Dim cartella = CartellaDiProva()
                  AggiungiCartella(f, cartella)
                  Assert.Equal({cartella}, Voci(f.ListBox3.Items))
                  Assert.Equal({"atto.pdf", "bozza.docm", "foto.png", "memoria.docx", "replica.docx"}, Voci(f.ListView1.Items).OrderBy(Function(n) n))
                  Assert.Equal(5, f.ListView1.SmallImageList.Images.Count)
                  ' The second case has no folder, so switching to it empties ListBox3; switching
                  ' back restores the folder and its files from the first case.
                  f.ComboBox1.SelectedIndex = 1
                  Assert.Empty(f.ListBox3.Items)
                  f.ComboBox1.SelectedIndex = 0
                  Assert.Equal({cartella}, Voci(f.ListBox3.Items))
                  Assert.Contains("memoria.docx", Voci(f.ListView1.Items))
              End Sub)
    End Sub

    <Fact>
    Public Sub SceglierUnaCartellaNellElencoNeElencaIFile()
        Avvia(Sub(f)
                  Dim prima = CartellaDiProva()
                  ' The second folder holds a single pdf, so after both additions the files shown
                  ' are those of the last folder added.
                  Dim seconda = Path.Combine(Path.GetTempPath(), "legalplatform-" & Guid.NewGuid().ToString("N"))
                  Directory.CreateDirectory(seconda)
                  File.WriteAllText(Path.Combine(seconda, "ricorso.pdf"), "")
                  AggiungiCartella(f, prima)
                  AggiungiCartella(f, seconda)
                  Assert.Equal({"ricorso.pdf"}, Voci(f.ListView1.Items))
                  ' Selecting the first folder lists its files instead, and clearing the selection
                  ' leaves no folder chosen and an empty file list.
                  f.ListBox3.SelectedIndex = 0
                  Assert.Contains("foto.png", Voci(f.ListView1.Items))
                  f.ListBox3.ClearSelected()
                  Assert.Empty(f.ListView1.Items)
              End Sub)
    End Sub

    <Fact>
    Public Sub IFileSonoElencatiEApertiPerLaLoroEstensioneAncheInMaiuscolo()
        Avvia(Sub(f)
                  ' The folder name ends in .png, so the listing must go by each file's own
                  ' extension and not by the path; FOTO.JPG checks that an upper-case extension is
                  ' still recognised.
                  Dim cartella = Path.Combine(Path.GetTempPath(), "legalplatform-" & Guid.NewGuid().ToString("N") & ".png")
                  Directory.CreateDirectory(cartella)
                  Using immagine As New Bitmap(8, 8)
                      immagine.Save(Path.Combine(cartella, "FOTO.JPG"), Imaging.ImageFormat.Jpeg)
                  End Using
                  File.WriteAllText(Path.Combine(cartella, "atto.pdf"), "atto.pdf")
                  AggiungiCartella(f, cartella)
                  Assert.Equal({"atto.pdf", "FOTO.JPG"}, Voci(f.ListView1.Items).OrderBy(Function(n) n))
                  ' An unarmed Dialoghi closes any modal window the click opens, so the test
                  ' cannot hang; the viewer's title then carries the file's name.
                  Using New Dialoghi()
                      Scegli(f.ListView1, "FOTO.JPG")
                  End Using
                  Assert.Equal("FOTO.JPG", legalplatform.My.MyProject.Forms.Form2.Text)
              End Sub)
    End Sub
End Class
