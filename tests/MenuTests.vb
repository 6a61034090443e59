''' <summary>The menus and the Salva button.</summary>
Public Class MenuTests

    <Fact>
    Public Sub LeFunzioniAssentiLoDiconoEInformazioniMostraLaVersione()
        Avvia(Sub(f)
                  ' Six OK answers, one per click. Each of the five absent features shows the same
                  ' notice, and the last item shows the version text, recorded in that order.
                  Using dialoghi As New Dialoghi(Dialoghi.Premi("OK"), Dialoghi.Premi("OK"), Dialoghi.Premi("OK"), Dialoghi.Premi("OK"), Dialoghi.Premi("OK"), Dialoghi.Premi("OK"))
                      f.ArchivioPraticheToolStripMenuItem.PerformClick()
                      f.ArchivioClientiToolStripMenuItem.PerformClick()
                      f.ImpostazioniToolStripMenuItem.PerformClick()
                      f.GuidaAllutilizzoToolStripMenuItem.PerformClick()
                      f.Button4.PerformClick()
                      f.InformazioniSuLegalPlatformToolStripMenuItem.PerformClick()
                      ' Take(5) keeps the sixth text, the information message, out of the
                      ' comparison with the repeated notice.
                      Assert.Equal(Enumerable.Repeat("Funzione non disponibile in questa versione", 5), dialoghi.Testi.Take(5))
                      Assert.StartsWith("Questa è una versione dimostrativa (vers. 1.0.0) del software.", dialoghi.Testi(5))
                  End Using
              End Sub)
    End Sub
End Class
