<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program does: the default instances belong to
''' the thread that makes them, and a modal window pumps that thread's messages.
''' </summary>
Module Programma

    Public Const Interni = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ponte As Control
    Private bloccato As Boolean

    ''' <summary>
    ''' Closes what an earlier test left open, starts the main form as My Project's start does and
    ''' runs corpo with it on the UI thread.
    ''' </summary>
    Sub Avvia(corpo As Action(Of Form1))
        SulThreadUI(Sub()
                        For Each aperta In Application.OpenForms.Cast(Of Form)().ToList()
                            aperta.Dispose()
                        Next
                        Dim applicazione = legalplatform.My.MyProject.Application
                        Dim base = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                        base.GetMethod("OnCreateMainForm", Interni).Invoke(applicazione, Nothing)
                        Dim principale = DirectCast(base.GetProperty("MainForm", Interni).GetValue(applicazione), Form1)
                        principale.Show()
                        corpo(principale)
                    End Sub)
    End Sub

    Private Sub SulThreadUI(azione As Action)
        If ponte Is Nothing Then
            ' The program looks for Word under the Programs folder and for Explorer on PATH: both
            ' point at the tests' own folders, whatever order the tests run in.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Path.GetTempPath(), "legalplatform-programmi"))
            Environment.SetEnvironmentVariable("PATH", Path.GetDirectoryName(Explorer) & ":" & Environment.GetEnvironmentVariable("PATH"))
            Dim pronto As New ManualResetEventSlim()
            Dim ui As New Thread(Sub()
                                     ponte = New Control()
                                     ponte.CreateControl()
                                     pronto.Set()
                                     Application.Run()
                                 End Sub) With {.IsBackground = True}
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
            pronto.Wait()
        End If
        Dim errore As Exception = Nothing
        Dim corsa = ponte.BeginInvoke(Sub()
                                          Try
                                              azione()
                                          Catch ex As Exception
                                              errore = ex
                                          End Try
                                      End Sub)
        If Not corsa.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(If(bloccato, 0, 30))) Then
            bloccato = True
            Throw New TimeoutException("The program did not give the UI thread back.")
        End If
        If errore IsNot Nothing Then ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>
    ''' A new folder with an image, a pdf, a Word file, a file of another extension that the list
    ''' still shows, and a text file that it leaves out.
    ''' </summary>
    Function CartellaDiProva() As String
        Dim cartella = Path.Combine(Path.GetTempPath(), "legalplatform-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Using immagine As New Bitmap(8, 8)
            immagine.Save(Path.Combine(cartella, "foto.png"), Imaging.ImageFormat.Png)
        End Using
        For Each nome In {"atto.pdf", "memoria.docx", "replica.docx", "bozza.docm", "appunti.txt"}
            File.WriteAllText(Path.Combine(cartella, nome), nome)
        Next
        Return cartella
    End Function

    ''' <summary>Adds a folder with Button1, answering its dialog.</summary>
    Sub AggiungiCartella(f As Form1, cartella As String)
        f.FolderBrowserDialog1.SelectedPath = cartella
        Using New Dialoghi(Dialoghi.Premi("OK"))
            f.Button1.PerformClick()
        End Using
    End Sub

    ''' <summary>Attaches a Word file with Button2, typing its path in the file dialog.</summary>
    Sub AllegaFile(f As Form1, percorso As String)
        Using New Dialoghi(Sub(modale)
                               Dialoghi.Controlli(modale).OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = percorso
                               Dialoghi.Premi("Open")(modale)
                           End Sub)
            f.Button2.PerformClick()
        End Using
    End Sub

    ''' <summary>Opens the case's codes with Button3.</summary>
    Function ApriCodici(f As Form1) As Form4
        f.Button3.PerformClick()
        Return legalplatform.My.MyProject.Forms.Form4
    End Function

    ''' <summary>Chooses the row named nome in a list, as a click does.</summary>
    Sub Scegli(lista As ListView, nome As String)
        Dim riga = lista.Items.Cast(Of ListViewItem)().First(Function(r) r.Text = nome)
        riga.Focused = True
        lista.SelectedItems.Clear()
        riga.Selected = True
    End Sub

    Function Voci(lista As Object) As String()
        Return CType(lista, IEnumerable).Cast(Of Object)().Select(Function(v) If(TypeOf v Is ListViewItem, DirectCast(v, ListViewItem).Text, v.ToString())).ToArray()
    End Function

    ''' <summary>Where the program looks for Word: the Programs folder, pointed at the tests' own.</summary>
    Public ReadOnly Word As String = Path.Combine(Path.GetTempPath(), "legalplatform-programmi", "applications", "Microsoft Office", "Office16", "winword.exe")
    Public ReadOnly Acrobat As String = "/opt/Adobe/Acrobat DC/Acrobat/Acrobat.exe"
    Public ReadOnly Explorer As String = Path.Combine(Path.GetTempPath(), "legalplatform-programmi", "bin", "explorer.exe")

    ''' <summary>
    ''' Runs corpo with programma standing where the program looks for it: a script that hands its
    ''' arguments to the stand-in of that name in stubs/ and keeps what it prints. What stood in
    ''' that folder before is put back after. Returns what the stand-in printed.
    ''' </summary>
    Function ConIlProgramma(programma As String, corpo As Action) As String
        Dim stub = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", Path.GetFileName(programma)))
        Dim uscita = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Accantona(Path.GetDirectoryName(programma),
                  Sub()
                      Directory.CreateDirectory(Path.GetDirectoryName(programma))
                      File.WriteAllText(programma, "#!/bin/sh" & vbLf & """" & stub & """ ""$@"" > """ & uscita & ".tmp""; mv """ & uscita & ".tmp"" """ & uscita & """" & vbLf)
                      Process.Start("chmod", "+x """ & programma & """").WaitForExit()
                      corpo()
                      Dim attesa = Stopwatch.StartNew()
                      While Not File.Exists(uscita) AndAlso attesa.Elapsed.TotalSeconds < 10
                          Thread.Sleep(50)
                      End While
                  End Sub)
        Return If(File.Exists(uscita), File.ReadAllText(uscita), "")
    End Function

    ''' <summary>Runs corpo with cartella moved aside, and puts it back after.</summary>
    Sub Accantona(cartella As String, corpo As Action)
        Dim accantonata = cartella & ".accantonata"
        If Directory.Exists(cartella) Then Directory.Move(cartella, accantonata)
        Try
            corpo()
        Finally
            If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
            If Directory.Exists(accantonata) Then Directory.Move(accantonata, cartella)
        End Try
    End Sub

    ''' <summary>Calls a handler of the form that no public member starts, such as a double-click.</summary>
    Sub Gestore(modulo As Form, nome As String, argomento As EventArgs)
        modulo.GetType().GetMethod(nome, Interni).Invoke(modulo, {modulo, argomento})
    End Sub
End Module

''' <summary>
''' Answers the modal windows that open while it is armed, in turn, as a user would, and keeps
''' what each message box said. A window with no answer left is closed, so no test hangs.
''' </summary>
Class Dialoghi
    Implements IDisposable

    Public ReadOnly Testi As New List(Of String)
    Private ReadOnly risposte As Queue(Of Action(Of Form))
    Private WithEvents Orologio As New System.Windows.Forms.Timer With {.Interval = 100}

    Sub New(ParamArray risposte() As Action(Of Form))
        Me.risposte = New Queue(Of Action(Of Form))(risposte)
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each modale In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
            Dim testo = modale.GetType().GetField("msgbox_text", Interni)
            If testo IsNot Nothing Then Testi.Add(testo.GetValue(modale))
            If risposte.Count > 0 Then risposte.Dequeue()(modale) Else modale.Close()
        Next
    End Sub

    ''' <summary>Presses the button that carries testo.</summary>
    Shared Function Premi(testo As String) As Action(Of Form)
        Return Sub(modale) Controlli(modale).OfType(Of Button)().First(Function(b) b.Text = testo).PerformClick()
    End Function

    Shared Function Controlli(padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controlli(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class
