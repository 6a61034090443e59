' Runs the main window of a two-case workspace kept entirely in memory. ComboBox1 picks a case,
' and the form shows that case's legal codes in ListBox1, the selected code's articles in ListBox2
' with a fixed note in RichTextBox1, its folders in ListBox3 with their files in ListView1, and
' its attached Word files in ListView2. Each case has its own set of form-level arrays: the
' unsuffixed ones (and list1) for index 0, and those ending in 1 (and list2) for index 1. They are
' seeded from fixed strings at load and extended through dialogs and the public memorizza
' functions. Most loading runs through chained selection events: a case change selects the first
' code, which reloads the articles, whose selection writes the note, and selecting a folder
' rebuilds the file view. Opening a file picks an external program by extension from fixed install
' folders, or shows images in Form2.
Imports System.IO
Imports System.ComponentModel
Imports Vlc.DotNet.Core
Imports Vlc.DotNet.Forms
Imports Vlc.DotNet.Core.Interops

''' <summary>
''' All state lives in fields of the form instance, declared with Dim and so private to it. They
''' change only through the handlers below and through the three public memorizza functions, which
''' other forms can call. The shown code writes none of it to disk, so folders, attachments and
''' articles added in a session exist only while this form does.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Filled once, when the form instance is created, with the drives present at that moment.
    ''' </summary>
    Dim allDrive As DriveInfo() = DriveInfo.GetDrives

    ''' <summary>
    ''' The folder last selected in ListBox3, written by ListBox3_SelectedIndexChanged. The open
    ''' handlers put it in front of a row's name to rebuild the full path of a file shown in
    ''' ListView1, and of an image in ListView2. It keeps its old value when the ListBox3 selection
    ''' is cleared.
    ''' </summary>
    Dim directory_lista1 As String
    ''' <summary>
    ''' Full paths of the Word files shown in ListView2 for the current case, where list(k) is the
    ''' path of row k. Button2_Click extends it, the remove command cuts one entry, and every case
    ''' change blanks it and rebuilds it from list1 or list2. The six initial slots are blank and
    ''' are cut or grown by ReDim Preserve.
    ''' </summary>
    Dim list(5) As String
    ''' <summary>
    ''' Stored attachment paths of case index 0; list2 holds those of case index 1. Each starts with
    ''' one blank slot and then keeps one slot more than it has paths, because every ReDim uses the
    ''' row count as its upper bound. For example, one attachment gives bounds 0 to 1, with the path
    ''' at 0.
    ''' </summary>
    Dim list1(0) As String
    Dim list2(0) As String

    ''' <summary>
    ''' Folder paths per case, for index 0 and index 1. Only memorizza_directory writes them, and
    ''' only ComboBox1_SelectedIndexChanged reads them, skipping blank slots when it refills
    ''' ListBox3.
    ''' </summary>
    Dim lista_directory(1) As String
    Dim lista_directory1(1) As String
    ''' <summary>
    ''' Code names per case, as listed in ListBox1. lista_normative is seeded by the first case
    ''' change and lista_normative1 in Form1_Load, and memorizza_normative rewrites both whole. Each
    ''' name must equal, character for character, a name tested by the handlers, or its articles and
    ''' notes are never shown.
    ''' </summary>
    Dim lista_normative(2) As String
    Dim lista_normative1(2) As String

    ''' <summary>
    ''' Article texts per code, one array set per case. Each starts with six slots, of which only
    ''' the first two are seeded, and memorizza_articoli resizes it to the current article count.
    ''' </summary>
    Dim codice_civile(5) As String
    Dim codice_penale(5) As String
    Dim codice_comunicazioni_elettroniche(5) As String
    Dim codice_amministrazione_digitale(5) As String

    ''' <summary>
    ''' Second-case counterparts of the arrays above. They are read when ComboBox1's index is 1, and
    ''' written by memorizza_articoli when the selected item text is the second case number.
    ''' </summary>
    Dim codice_civile1(5) As String
    Dim codice_penale1(5) As String
    Dim codice_comunicazioni_elettroniche1(5) As String
    Dim codice_amministrazione_digitale1(5) As String

    ''' <summary>
    ''' Form-level flag. The first call to ComboBox1_SelectedIndexChanged seeds the data for the
    ''' first case number and then sets it to False, so the seeding runs once.
    ''' </summary>
    Dim apertura As Boolean = True

    ''' <summary>
    ''' Adds the chosen folder without checking whether ListBox3 already lists it, so choosing a
    ''' folder twice gives two rows and two stored entries. memorizza_directory then copies every
    ''' row into the current case's array, so the folder comes back after switching to the other
    ''' case and back. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ListBox3.Items.Add(FolderBrowserDialog1.SelectedPath)
            memorizza_directory()
        End If
    End Sub

    ''' <summary>
    ''' Opens the file chosen in the folder view: office documents through an executable found under
    ''' fixed install folders, pdf files through one fixed reader folder, and images in Form2. The
    ''' row is read through FocusedItem, the row holding keyboard focus, which after a mouse click
    ''' is normally the clicked row.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

        ' programma_esterno receives the folder of the chosen program, and assistant receives its
        ' file name with a leading backslash. A length above one later marks each as found. Both
        ' start empty, so an unmatched extension or a folder that is not found falls through to
        ' one of the two messages at the end.
        Dim programma_esterno As String = ""
        Dim assistant As String = ""
        Dim estensione() As String
        Dim apertura_office As Boolean = False
        Dim apertura_immagine As Boolean = False

        ' The event is raised for a deselection too: only a chosen file is opened.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub

        ' The extension is the text after the last dot. A name without a dot yields the whole
        ' name. The name is read in lower case, so "DOCX" is recognised too.
        estensione = Split(ListView1.Items(ListView1.FocusedItem.Index).Text.ToLower(), ".")
        ' The word-processor, spreadsheet and slide formats differ only in the executable name,
        ' and share the folder search below.
        If estensione(estensione.Count - 1) = "doc" Or estensione(estensione.Count - 1) = "docx" Then
            assistant = "\winword.exe"
            apertura_office = True
        ElseIf estensione(estensione.Count - 1) = "xls" Or estensione(estensione.Count - 1) = "xlsx" Then
            assistant = "\excel.exe"
            apertura_office = True
        ElseIf estensione(estensione.Count - 1) = "pps" Or estensione(estensione.Count - 1) = "ppsx" Or estensione(estensione.Count - 1) = "ppt" Or estensione(estensione.Count - 1) = "pptx" Then
            assistant = "\powerpnt.exe"
            apertura_office = True
        Else
            apertura_office = False
        End If

        ' The search tries seven bases per group: the Programs special folder and Program Files,
        ' each with or without " (x86)" appended and with or without a root subfolder. Groups run
        ' from the Office16 folder down through 15, 14, 12, 11 and 10, then the unnumbered Office
        ' folder. The first folder that exists wins. For example, if only Program Files\Microsoft
        ' Office\Office15 exists, every Office16 test fails and the fourth test of the Office15
        ' group sets programma_esterno.
        If apertura_office = True Then
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office"
            End If

        ElseIf estensione(estensione.Count - 1) = "pdf" Then
            assistant = "\Acrobat.exe"
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat"
            End If
        ElseIf estensione(estensione.Count - 1) = "png" Or estensione(estensione.Count - 1) = "jpg" Or estensione(estensione.Count - 1) = "jpeg" Or estensione(estensione.Count - 1) = "bmp" Or estensione(estensione.Count - 1) = "gif" Or estensione(estensione.Count - 1) = "ico" Then
            ' Images open in the viewer form, not an external program. apertura_immagine suppresses
            ' the unknown-extension message, because assistant stays empty for this branch.
            apertura_immagine = True
            ' Form2 is used through its default instance, so each image opened reuses the same
            ' window and replaces its picture and title.
            Form2.Show()
            ' The full path is rebuilt from the folder last selected in ListBox3 plus the row
            ' text. Image.FromFile keeps the file open while the Image object exists, so the
            ' picture it replaces is disposed first.
            If Form2.PictureBox1.Image IsNot Nothing Then Form2.PictureBox1.Image.Dispose()
            Form2.PictureBox1.Image = Image.FromFile(directory_lista1 & Path.DirectorySeparatorChar & ListView1.Items(ListView1.FocusedItem.Index).Text)
            ' StretchImage fits the picture to the PictureBox's size, so its proportions follow
            ' the box, not the image.
            Form2.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Form2.Text = ListView1.Items(ListView1.FocusedItem.Index).Text
        End If

        ' The executable gets the file as one quoted argument, so spaces in the folder or file
        ' name do not split it. For example, folder C:\Atti\Caso 1 and row Memoria.docx give the
        ' argument "C:\Atti\Caso 1\Memoria.docx", quotes included.
        If assistant.Length > 1 Then
            If programma_esterno.Length > 1 Then
                Process.Start(programma_esterno & assistant, """" & directory_lista1 & "\" & ListView1.Items(ListView1.FocusedItem.Index).Text & """")
            Else
                MsgBox("Errore nell'apertura del File", MsgBoxStyle.Critical, "Legal Platform")
            End If
        Else
            If apertura_immagine = False Then
                MsgBox("Estensione del file non riconosciuto", MsgBoxStyle.Critical, "Legal Platform")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises ComboBox1_SelectedIndexChanged straight away if the index
    ''' was not already 0. In that case the first case is seeded and displayed before the lines
    ''' below run. The remaining assignments mostly seed the second case, whose arrays are read only
    ''' when the user switches to it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBox1.SelectedIndex = 0
        ' TextBox1 shows the case's client label, Cliente1 for index 0 and Cliente2 for index 1,
        ' and ComboBox1_SelectedIndexChanged sets it again on every switch.
        TextBox1.Text = "Cliente1"

        codice_comunicazioni_elettroniche(0) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica"
        codice_comunicazioni_elettroniche(1) = "Art. 5 - Regioni ed Enti locali"

        ' lista_normative1 has three slots, and the third stays blank and is skipped when ListBox1
        ' is filled, so the second case starts with two codes.
        lista_normative1(0) = "Codice Penale"
        lista_normative1(1) = "Codice dell'amministrazione digitale"

        ' Only the first two of the six slots are filled. The blank ones are skipped by every loop
        ' that copies these arrays into ListBox2.
        codice_penale1(0) = "Art. 2 - Successione di leggi penali"
        codice_penale1(1) = "Art. 5 - Ignoranza della legge penale"

        codice_amministrazione_digitale1(0) = "Art. 1 - Definizioni"
        codice_amministrazione_digitale1(1) = "Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)"

    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 from the top-level files of the selected folder, and records that folder
    ''' in directory_lista1 for the open handlers. It runs on every selection change. That includes
    ''' each step of memorizza_directory's loop and the first-row selection made after a case
    ''' change.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox3.SelectedIndexChanged

        ListView1.Items.Clear()
        ListView1.View = View.SmallIcon

        ' Clearing the list, as a change of case number does, leaves no folder selected.
        If ListBox3.SelectedItem Is Nothing Then Exit Sub

        directory_lista1 = ListBox3.SelectedItem.ToString()

        ' Dim il -ImageList- da caricare con le immagini del contenuto
        Dim il As New ImageList()
        ' Dim l -ListViewItem- da caricare con gli elementi testuali
        Dim l As New List(Of ListViewItem)()
        ' A fresh ImageList is built on every folder change, and each row's ImageIndex is the icon
        ' added just before it. Files are matched on their extension, read in lower case.
        ' The tests run in order: images first, then pdf, then Word. Files that match none of
        ' them, including bmp, Excel and PowerPoint files, are not listed.
        il.ImageSize = New Point(30, 30)
        ' Carico il Ciclo di seguito con leggendo tutti i file nella directory corrente
        For Each file As String In Directory.GetFiles(ListBox3.SelectedItem.ToString)
            ' GetExtension keeps the leading dot, so the tests look for ".png" and similar. They
            ' use Contains rather than equality, so ".docx" passes the ".doc" test.
            Dim estensione As String = Path.GetExtension(file).ToLower()
            ' Per le immagini carico SmallImageList con le immagini del contenuto
            If estensione.Contains(".png") Or estensione.Contains(".jpeg") Or estensione.Contains(".ico") Or estensione.Contains(".jpg") Or estensione.Contains(".gif") Then
                ' The thumbnail is a copy, so the file is released as soon as it is read.
                Using immagine As Image = Image.FromFile(file)
                    il.Images.Add(New Bitmap(immagine))
                End Using
                l.Add(New ListViewItem(Path.GetFileName(file)) With {
                    .ImageIndex = il.Images.Count - 1
                })

            ElseIf estensione.Contains(".pdf") Then
                ' ImageList1 is the form's fixed icon list. Index 0 serves as the pdf icon and
                ' index 1 as the Word icon, here and for the attachment rows in ListView2.
                il.Images.Add(ImageList1.Images(0))
                l.Add(New ListViewItem(Path.GetFileName(file)) With {
                    .ImageIndex = il.Images.Count - 1
                })
            ElseIf estensione.Contains(".doc") Or estensione.Contains(".docx") Then
                il.Images.Add(ImageList1.Images(1))

                l.Add(New ListViewItem(Path.GetFileName(file)) With {
                    .ImageIndex = il.Images.Count - 1
                })
            End If
        Next
        ' Popolo le listview della directory
        ListView1.SmallImageList = il
        ' The image list is attached before the rows are added in one AddRange, so each row's
        ' ImageIndex points into the list already in place.
        ListView1.Items.AddRange(l.ToArray())
    End Sub

    ''' <summary>
    ''' Attaches one Word file to the current case. It appends a row to ListView2 and stores the
    ''' same full path in list and in list1 or list2, so row k, list(k) and slot k of the case array
    ''' stay together. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ListView2.View = View.List
        OpenFileDialog1.Title = "Legal Platform"
        ' Clearing FileName keeps the dialog from proposing the previously chosen file.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Word|*.doc;*.docx"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            ' The dialog filter already limits the choice to Word files, whatever the case of the
            ' extension, so the name is read in lower case. A ".docx" name also contains ".doc".
            If OpenFileDialog1.FileName.ToLower().Contains(".doc") Or OpenFileDialog1.FileName.ToLower().Contains(".docx") Then
                ' A new image list holding a single Word icon replaces ListView2's list, and the
                ' new row takes image index 0.
                Dim il As New ImageList()
                Dim l As New List(Of ListViewItem)
                il.ImageSize = New Point(20, 20)
                il.Images.Add(ImageList1.Images(1))
                l.Add(New ListViewItem(Path.GetFileName(OpenFileDialog1.FileName)) With {
                    .ImageIndex = il.Images.Count - 1
                })
                ListView2.SmallImageList = il
                ListView2.Items.AddRange(l.ToArray())
                ' Example: with two rows already listed, the new row makes Count 3. list is
                ' resized to bounds 0 to 3, keeping its earlier entries, and the path goes to
                ' list(2), the new row's index. Slot 3 stays blank.
                ReDim Preserve list(ListView2.Items.Count)
                list(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                ' With a case index other than 0 or 1, the path goes only into list, which the
                ' next case change blanks.
                If ComboBox1.SelectedIndex = 0 Then
                    ReDim Preserve list1(ListView2.Items.Count)
                    list1(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    ReDim Preserve list2(ListView2.Items.Count)
                    list2(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the full stored path of the focused ListView2 row; the row itself shows only the file
    ''' name.
    ''' </summary>
    Private Sub InfoPercorsoFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoPercorsoFileToolStripMenuItem.Click
        MsgBox(list(ListView2.FocusedItem.Index), vbOKOnly + MsgBoxStyle.Information, Title:="Legal Platform")
    End Sub

    ''' <summary>
    ''' Opens Explorer on the folder that holds the focused attachment. GetDirectoryName removes the
    ''' file name from the stored path, and the quotes keep a folder name with spaces as one
    ''' argument.
    ''' </summary>
    Private Sub ApriPercorsoFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriPercorsoFileToolStripMenuItem.Click


        Dim folderPath As String = System.IO.Path.GetDirectoryName(list(ListView2.FocusedItem.Index))

        Process.Start("explorer.exe", """" & folderPath & """")


    End Sub

    Private Sub RimuoviDallelencoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RimuoviDallelencoToolStripMenuItem.Click

        ' The row and its path leave together: the path goes from list and from the case's list1 or
        ' list2 at the row's index, so the rows after it stay paired with their own paths.
        Dim response As MsgBoxResult = MsgBox("Sei sicuro di voler rimuovere dall'elenco " & ListView2.SelectedItems(0).Text & "?", MsgBoxStyle.YesNo, Title:="Legal Platform")

        ' Only a Yes answer removes anything. Any other answer leaves the row and all three arrays
        ' as they were.
        If response = MsgBoxResult.Yes Then
            If ListView2.SelectedItems.Count > 0 Then
                Dim indice As Integer = ListView2.SelectedItems(0).Index
                ListView2.Items.Remove(ListView2.SelectedItems(0))
                ' Where with an index lambda copies every element except the one at indice into a
                ' new array one element shorter. Example: list {a, b, c, blank} with indice 1
                ' gives {a, c, blank}, so c moves to index 1, just as its row does.
                list = list.Where(Function(percorso, k) k <> indice).ToArray()
                If ComboBox1.SelectedIndex = 0 Then
                    list1 = list1.Where(Function(percorso, k) k <> indice).ToArray()
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    list2 = list2.Where(Function(percorso, k) k <> indice).ToArray()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The three row commands are visible only while ListView2 has a selected row. With none
    ''' selected they are hidden, and the menu opens without them.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView2.SelectedItems.Count > 0 Then
            ApriPercorsoFileToolStripMenuItem.Visible = True
            InfoPercorsoFileToolStripMenuItem.Visible = True
            RimuoviDallelencoToolStripMenuItem.Visible = True
        Else
            ApriPercorsoFileToolStripMenuItem.Visible = False
            InfoPercorsoFileToolStripMenuItem.Visible = False
            RimuoviDallelencoToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same extension lists and program-folder search as ListView1_SelectedIndexChanged,
    ''' applied to the focused attachment. A change to either list or to the search order has to be
    ''' made in both handlers to keep them consistent.
    ''' </summary>
    Private Sub ListView2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView2.MouseDoubleClick

        Dim programma_esterno As String = ""
        Dim assistant As String = ""
        Dim estensione() As String
        Dim apertura_office As Boolean = False
        Dim apertura_immagine As Boolean = False

        estensione = Split(ListView2.Items(ListView2.FocusedItem.Index).Text.ToLower(), ".")
        If estensione(estensione.Count - 1) = "doc" Or estensione(estensione.Count - 1) = "docx" Then
            assistant = "\winword.exe"
            apertura_office = True
        ElseIf estensione(estensione.Count - 1) = "xls" Or estensione(estensione.Count - 1) = "xlsx" Then
            assistant = "\excel.exe"
            apertura_office = True
        ElseIf estensione(estensione.Count - 1) = "pps" Or estensione(estensione.Count - 1) = "ppsx" Or estensione(estensione.Count - 1) = "ppt" Or estensione(estensione.Count - 1) = "pptx" Then
            assistant = "\powerpnt.exe"
            apertura_office = True
        Else
            apertura_office = False
        End If

        ' The folder search below tests the same paths in the same order as the one in
        ' ListView1_SelectedIndexChanged.
        If apertura_office = True Then

            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10"


            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office"
            End If

        ElseIf estensione(estensione.Count - 1) = "pdf" Then
            assistant = "\Acrobat.exe"
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat") Then
                programma_esterno = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat"
            End If

        ElseIf estensione(estensione.Count - 1) = "png" Or estensione(estensione.Count - 1) = "jpg" Or estensione(estensione.Count - 1) = "jpeg" Or estensione(estensione.Count - 1) = "bmp" Or estensione(estensione.Count - 1) = "gif" Or estensione(estensione.Count - 1) = "ico" Then
            ' The image path is built from directory_lista1, the folder selected in ListBox3, not
            ' from the path stored in list.
            apertura_immagine = True
            Form2.Show()
            Form2.PictureBox1.Image = Image.FromFile(directory_lista1 & "\" & ListView2.Items(ListView2.FocusedItem.Index).Text)
            Form2.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Form2.Text = ListView2.Items(ListView2.FocusedItem.Index).Text
        End If

        If assistant.Length > 1 Then
            If programma_esterno.Length > 1 Then
                ' Attached Word files can live in any folder, so the folder comes from the stored
                ' full path, not from the folder selected in ListBox3. It stays local, so ListView1
                ' keeps building its paths from the folder chosen in ListBox3.
                Dim cartella As String = System.IO.Path.GetDirectoryName(list(ListView2.FocusedItem.Index))
                Process.Start(programma_esterno & assistant, """" & cartella & "\" & ListView2.Items(ListView2.FocusedItem.Index).Text & """")
            Else
                MsgBox("Errore nell'apertura del File", MsgBoxStyle.Critical, "Legal Platform")
            End If
        Else
            If apertura_immagine = False Then
                MsgBox("Estensione del file non riconosciuto", MsgBoxStyle.Critical, "Legal Platform")
            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim i As Integer

        ' Form4 is shown without waiting for it, and the boxes are then checked for each code
        ' listed for the current case. A window still open from another case is reused, so its
        ' boxes are cleared first.
        Form4.Show()
        For Each box As CheckBox In {Form4.CheckBox1, Form4.CheckBox2, Form4.CheckBox3, Form4.CheckBox4}
            box.Checked = False
        Next

        ' Selecting each row in turn raises ListBox1_SelectedIndexChanged, so ListBox2 and the
        ' note are reloaded for every code. When the loop ends, the last code stays selected.
        If ListBox1.Items.Count > 0 Then
            For i = 0 To ListBox1.Items.Count - 1
                ListBox1.SetSelected(i, True)
                If ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Civile" Then
                    ' The code names must match, character for character, the strings stored in
                    ' lista_normative and lista_normative1.
                    Form4.CheckBox1.Checked = True
                ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Penale" Then
                    Form4.CheckBox2.Checked = True
                ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice delle Comunicazioni Elettroniche" Then
                    Form4.CheckBox3.Checked = True
                ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice dell'amministrazione digitale" Then
                    Form4.CheckBox4.Checked = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Shows Form5 without waiting for it. Nothing about the selected code is passed to it here.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick

        Form5.Show()

    End Sub

    ''' <summary>
    ''' Copies the rows of ListBox3 into the current case's array, by selecting each row and reading
    ''' it back. ReDim Preserve to the row count keeps one spare slot: with three folders the array
    ''' gets indices 0 to 3, and 0 to 2 are written. Each SetSelected rebuilds ListView1 for that
    ''' row through ListBox3_SelectedIndexChanged, so after the call the view shows the last row,
    ''' the folder just added. A blank row leaves its slot's old value in place.
    ''' </summary>
    Public Function memorizza_directory()

        Dim i As Integer = 0

        If ComboBox1.SelectedIndex = 0 Then
            ReDim Preserve lista_directory(ListBox3.Items.Count)
            While (i < ListBox3.Items.Count)
                ListBox3.SetSelected(i, True)
                If Not ListBox3.GetItemText(ListBox3.SelectedItem) = "" Then
                    lista_directory(i) = ListBox3.GetItemText(ListBox3.SelectedItem)
                End If
                i = i + 1
            End While
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ReDim Preserve lista_directory1(ListBox3.Items.Count)
            While (i < ListBox3.Items.Count)
                ListBox3.SetSelected(i, True)
                If Not ListBox3.GetItemText(ListBox3.SelectedItem) = "" Then
                    lista_directory1(i) = ListBox3.GetItemText(ListBox3.SelectedItem)
                End If
                i = i + 1
            End While
        End If

    End Function

    ''' <summary>
    ''' Same pattern as memorizza_directory, applied to the codes in ListBox1, except that the
    ''' array is resized without Preserve: Form4 can remove codes, and no removed code may stay
    ''' behind. Each SetSelected reloads the article list and the note through
    ''' ListBox1_SelectedIndexChanged.
    ''' </summary>
    Public Function memorizza_normative()

        Dim i As Integer = 0

        If ComboBox1.SelectedIndex = 0 Then
            ' Example: with three codes listed, the array is recreated with indices 0 to 3, all
            ' blank. Indices 0 to 2 receive the codes and 3 stays blank, which the readers skip. A
            ' code removed from ListBox1 therefore leaves this array, while its article array
            ' keeps its entries.
            ReDim lista_normative(ListBox1.Items.Count)
            While (i < ListBox1.Items.Count)
                ListBox1.SetSelected(i, True)
                If Not ListBox1.GetItemText(ListBox1.SelectedItem) = "" Then
                    lista_normative(i) = ListBox1.GetItemText(ListBox1.SelectedItem)
                End If
                i = i + 1
            End While
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ReDim lista_normative1(ListBox1.Items.Count)
            While (i < ListBox1.Items.Count)
                ListBox1.SetSelected(i, True)
                If Not ListBox1.GetItemText(ListBox1.SelectedItem) = "" Then
                    lista_normative1(i) = ListBox1.GetItemText(ListBox1.SelectedItem)
                End If
                i = i + 1
            End While
        End If

    End Function

    ''' <summary>
    ''' Stores the articles now in ListBox2 under the code named by normativa, for the current case.
    ''' With an empty ListBox2 the code is left with no articles. Each SetSelected raises
    ''' ListBox2_SelectedIndexChanged, which rewrites the note box.
    ''' </summary>
    Public Function memorizza_articoli(normativa)

        Dim i As Integer

            ' The case is matched on the selected item's text, not on its index as elsewhere. An
            ' item that equals neither case-number string stores nothing, and so does a normativa
            ' that equals none of the four code names.
            If ComboBox1.SelectedItem = "1111-78904578A" Then
                If normativa = "Codice Civile" Then
                    ' Resizing to the item count gives Count + 1 empty slots, indices 0 to Count, so
                    ' the loop leaves exactly the articles in ListBox2 and the last slot empty.
                    ReDim codice_civile(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ' After the loop the last article stays selected, and the note box shows
                        ' whatever its handler wrote for it.
                        ListBox2.SetSelected(i, True)
                        codice_civile(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice Penale" Then
                    ReDim codice_penale(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_penale(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice delle Comunicazioni Elettroniche" Then
                    ReDim codice_comunicazioni_elettroniche(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_comunicazioni_elettroniche(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice dell'amministrazione digitale" Then
                    ReDim codice_amministrazione_digitale(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_amministrazione_digitale(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                End If
            ElseIf ComboBox1.SelectedItem = "333/15978909Bis" Then
                ' The second case-number string writes the arrays ending in 1, in the same way.
                If normativa = "Codice Civile" Then
                    ReDim codice_civile1(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_civile1(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice Penale" Then
                    ReDim codice_penale1(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_penale1(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice delle Comunicazioni Elettroniche" Then
                    ReDim codice_comunicazioni_elettroniche1(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_comunicazioni_elettroniche1(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                ElseIf normativa = "Codice dell'amministrazione digitale" Then
                    ReDim codice_amministrazione_digitale1(ListBox2.Items.Count)
                    For i = 0 To ListBox2.Items.Count - 1
                        ListBox2.SetSelected(i, True)
                        codice_amministrazione_digitale1(i) = ListBox2.GetItemText(ListBox2.SelectedItem)
                    Next
                End If

            End If
    End Function

    ''' <summary>
    ''' Switches the whole window to the chosen case. It empties the lists, fills codes, articles
    ''' and folders from that case's arrays, selects the first row of each list, then rebuilds
    ''' ListView2 and list from list1 or list2. The selections come after all three lists are
    ''' filled, and each one raises the handler that does the detailed loading.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Emptying ListBox3 and ListView1 here means no folder or file from the previous case
        ' carries over, even when the new case has no folders.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListView1.Items.Clear()

        If apertura = True Then
            ' Only two of lista_normative's three slots and two of codice_civile's six are filled.
            ' The blank ones are skipped wherever these arrays are read.
            lista_normative(0) = "Codice Civile"
            lista_normative(1) = "Codice delle Comunicazioni Elettroniche"


            codice_civile(0) = "Art. 1 - Capacità giuridica"
            codice_civile(1) = "Art. 3 - Capacità in materia di lavoro"


            codice_comunicazioni_elettroniche(0) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica"
            codice_comunicazioni_elettroniche(1) = "Art. 5 - Regioni ed Enti locali"

            apertura = False
        End If

        ' Index 0 reads the unsuffixed arrays and index 1 the arrays ending in 1. Any other index
        ' leaves ListBox1, ListBox2 and ListBox3 empty and TextBox1 unchanged.
        If ComboBox1.SelectedIndex = 0 Then
            Dim j As Integer = 0
            TextBox1.Text = "Cliente1"
            If lista_normative.Count > 0 Then
                While (j < lista_normative.Count)
                    ' In VB a Nothing string compares equal to "", so this test skips both
                    ' never-written slots and the spare last slot that each ReDim leaves.
                    If Not lista_normative(j) = "" Then
                        ListBox1.Items.Add(lista_normative(j))
                    End If
                    j = j + 1
                End While
            End If

            ' These are the articles of the first listed code. ListBox1.SetSelected(0, True)
            ' further down raises ListBox1_SelectedIndexChanged, which clears ListBox2 and loads
            ' it again for the selected code, so the list the user sees comes from that handler.
            If ListBox1.Items.Count > 0 Then
                Dim i As Integer = 0

                If codice_civile.Count > 0 Then
                    If lista_normative(0) = "Codice Civile" Then
                        While (i < codice_civile.Count)
                            If Not codice_civile(i) = "" Then
                                ListBox2.Items.Add(codice_civile(i))
                            End If
                            i = i + 1
                        End While
                    End If
                ElseIf lista_normative(0) = "Codice Penale" Then
                    While (i < codice_penale.Count)
                        If Not codice_penale(i) = "" Then
                            ListBox2.Items.Add(codice_penale(i))
                        End If
                        i = i + 1
                    End While
                ElseIf lista_normative(0) = "Codice delle Comunicazioni Elettroniche" Then
                    While (i < codice_comunicazioni_elettroniche.Count)
                        If Not codice_comunicazioni_elettroniche(i) = "" Then
                            ListBox2.Items.Add(codice_comunicazioni_elettroniche(i))
                        End If
                        i = i + 1
                    End While
                ElseIf lista_normative(0) = "Codice dell'amministrazione digitale" Then
                    While (i < codice_amministrazione_digitale.Count)
                        If Not codice_amministrazione_digitale(i) = "" Then
                            ListBox2.Items.Add(codice_amministrazione_digitale(i))
                        End If
                        i = i + 1
                    End While
                End If
            End If

            ' Folders come back in their stored order. Blank slots, the spare last slot among
            ' them, are skipped.
            If lista_directory.Count > 0 Then
                For i = 0 To lista_directory.Count - 1
                    If Not lista_directory(i) = "" Then
                        ListBox3.Items.Add(lista_directory(i))
                    End If
                Next
            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Dim j As Integer = 0
            TextBox1.Text = "Cliente2"
            While (j < lista_normative1.Count)
                If Not lista_normative1(j) = "" Then
                    ListBox1.Items.Add(lista_normative1(j))
                End If
                j = j + 1
            End While

            If ListBox1.Items.Count > 0 Then
                Dim i As Integer = 0

                If lista_normative1(0) = "Codice Civile" Then
                    While (i < codice_civile1.Count)
                        If Not codice_civile1(i) = "" Then
                            ListBox2.Items.Add(codice_civile1(i))
                        End If
                        i = i + 1
                    End While
                ElseIf lista_normative1(0) = "Codice Penale" Then
                    While (i < codice_penale1.Count)
                        If Not codice_penale1(i) = "" Then
                            ListBox2.Items.Add(codice_penale1(i))
                        End If
                        i = i + 1
                    End While
                ElseIf lista_normative1(0) = "Codice delle Comunicazioni Elettroniche" Then
                    While (i < codice_comunicazioni_elettroniche1.Count)
                        If Not codice_comunicazioni_elettroniche1(i) = "" Then
                            ListBox2.Items.Add(codice_comunicazioni_elettroniche1(i))
                        End If
                        i = i + 1
                    End While
                ElseIf lista_normative1(0) = "Codice dell'amministrazione digitale" Then
                    While (i < codice_amministrazione_digitale1.Count)
                        If Not codice_amministrazione_digitale1(i) = "" Then
                            ListBox2.Items.Add(codice_amministrazione_digitale1(i))
                        End If
                        i = i + 1
                    End While
                End If
            End If

            If lista_directory1.Count > 0 Then
                For i = 0 To lista_directory1.Count - 1
                    If Not lista_directory1(i) = "" Then
                        ListBox3.Items.Add(lista_directory1(i))
                    End If
                Next
            End If

        End If


        ' Selecting the first code reloads ListBox2 and the note, and selecting the first folder
        ' fills ListView1 and sets directory_lista1. For an empty list nothing is selected, and
        ' the view that depends on it stays empty.
        If ListBox1.Items.Count > 0 Then
            ListBox1.SetSelected(0, True)
        End If

        If ListBox2.Items.Count > 0 Then
            ListBox2.SetSelected(0, True)
        End If

        If ListBox3.Items.Count > 0 Then
            ListBox3.SetSelected(0, True)
        End If

        ' Attachment rows are rebuilt from the case array. A fresh image list receives one copy of
        ' the Word icon per row, so row n uses image n.
        Dim il As New ImageList()
        ' Dim l -ListViewItem- da caricare con gli elementi testuali
        Dim l As New List(Of ListViewItem)

        il.ImageSize = New Point(20, 20)

        ' Array.Clear blanks every path before the resize, so no path from the previous case stays
        ' in list, even when the new case has fewer paths.
        Array.Clear(list, 0, list.Length)
        ListView2.Items.Clear()
        Dim i2 As Integer = 0

        If ComboBox1.SelectedIndex = 0 Then
            ' Example: list1 holding one path plus its spare slot (Count 2) resizes list to bounds
            ' 0 to 2. The loop adds one row and copies the path into list(0), so row 0 and list(0)
            ' match.
            ReDim Preserve list(list1.Count)
            While i2 < list1.Count
                If list1(i2) <> "" Then
                    il.Images.Add(ImageList1.Images(1))
                    l.Add(New ListViewItem(Path.GetFileName(list1(i2))) With {
                             .ImageIndex = il.Images.Count - 1
                     })
                    ' The same image list is attached again on each pass, and only the one new row
                    ' is added. l is cleared afterwards, so the next pass does not add this row a
                    ' second time.
                    ListView2.SmallImageList = il
                    ListView2.Items.AddRange(l.ToArray())
                    l.Clear()
                    list(i2) = list1(i2)
                End If
                i2 = i2 + 1
            End While

        ElseIf ComboBox1.SelectedIndex = 1 Then
            ' The second case does the same from list2. Paths are copied to the same index they
            ' hold in list2, so list keeps pairing with the rows while list2 has no blank slots
            ' before its last path.
            ReDim Preserve list(list2.Count)
            While i2 < list2.Count
                If list2(i2) <> "" Then
                    il.Images.Add(ImageList1.Images(1))
                    l.Add(New ListViewItem(Path.GetFileName(list2(i2))) With {
                         .ImageIndex = il.Images.Count - 1
                 })
                    ListView2.SmallImageList = il
                    ListView2.Items.AddRange(l.ToArray())
                    l.Clear()
                    list(i2) = list2(i2)
                End If
                i2 = i2 + 1
            End While

        End If

    End Sub

    ''' <summary>
    ''' Fills ListBox2 with the articles of the code selected in ListBox1. They come from that
    ''' code's array for the current case index, with blank slots skipped. The note box is cleared
    ''' first and refilled by selecting the first article. A name that matches none of the four
    ''' codes, or no selection at all, leaves both boxes empty.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim i As Integer = 0

        ListBox2.Items.Clear()
        RichTextBox1.Clear()

        If ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Civile" Then
            If ComboBox1.SelectedIndex = 0 Then
                While (i < codice_civile.Count)
                    If Not codice_civile(i) = "" Then
                        ListBox2.Items.Add(codice_civile(i))
                    End If
                    i = i + 1
                End While
            ElseIf ComboBox1.SelectedIndex = 1 Then
                While (i < codice_civile1.Count)
                    If Not codice_civile1(i) = "" Then
                        ListBox2.Items.Add(codice_civile1(i))
                    End If
                    i = i + 1
                End While
            End If
        ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Penale" Then
            If ComboBox1.SelectedIndex = 0 Then
                While (i < codice_penale.Count)
                    If Not codice_penale(i) = "" Then
                        ListBox2.Items.Add(codice_penale(i))
                    End If
                    i = i + 1
                End While
            ElseIf ComboBox1.SelectedIndex = 1 Then
                While (i < codice_penale1.Count)
                    If Not codice_penale1(i) = "" Then
                        ListBox2.Items.Add(codice_penale1(i))
                    End If
                    i = i + 1
                End While

            End If
        ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice delle Comunicazioni Elettroniche" Then
            If ComboBox1.SelectedIndex = 0 Then
                While (i < codice_comunicazioni_elettroniche.Count)
                    If Not codice_comunicazioni_elettroniche(i) = "" Then
                        ListBox2.Items.Add(codice_comunicazioni_elettroniche(i))
                    End If
                    i = i + 1
                End While
            ElseIf ComboBox1.SelectedIndex = 1 Then
                While (i < codice_comunicazioni_elettroniche1.Count)
                    If Not codice_comunicazioni_elettroniche1(i) = "" Then
                        ListBox2.Items.Add(codice_comunicazioni_elettroniche1(i))
                    End If
                    i = i + 1
                End While
            End If
        ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice dell'amministrazione digitale" Then
            If ComboBox1.SelectedIndex = 0 Then
                While (i < codice_amministrazione_digitale.Count)
                    If Not codice_amministrazione_digitale(i) = "" Then
                        ListBox2.Items.Add(codice_amministrazione_digitale(i))
                    End If
                    i = i + 1
                End While
            ElseIf ComboBox1.SelectedIndex = 1 Then
                While (i < codice_amministrazione_digitale1.Count)
                    If Not codice_amministrazione_digitale1(i) = "" Then
                        ListBox2.Items.Add(codice_amministrazione_digitale1(i))
                    End If
                    i = i + 1
                End While
            End If
        End If
        ' Selecting the first article raises ListBox2_SelectedIndexChanged, which shows its note
        ' at once. Without articles, RichTextBox1 stays as cleared above.
        If ListBox2.Items.Count > 0 Then
            ListBox2.SetSelected(0, True)
        End If
    End Sub

    ''' <summary>
    ''' Shows a fixed note for the selected article only when three things match exactly: the case
    ''' index, the code selected in ListBox1 and the article text. Every other combination leaves
    ''' the box empty, including articles added later through other forms. If(ListBox1.SelectedItem,
    ''' "") turns a missing code selection into an empty string before it is compared.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged

        RichTextBox1.Clear()

        If ComboBox1.SelectedIndex = 0 Then
            If ListBox1.GetItemText(If(ListBox1.SelectedItem, "")) = "Codice Civile" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 1 - Capacità giuridica" Then
                    RichTextBox1.Text = "Articolo da citare solo per il primo comma"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 3 - Capacità in materia di lavoro" Then
                    RichTextBox1.Text = "Citato dalla controparte, ma da sottolineare le motivazioni di esclusione"
                End If
            ElseIf ListBox1.GetItemText(If(ListBox1.SelectedItem, "")) = "Codice delle Comunicazioni Elettroniche" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica" Then
                    RichTextBox1.Text = "La controparte contesta reati che vanno interamente contro questo articolo"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5 - Regioni ed Enti locali" Then
                    RichTextBox1.Text = "L'accusa vorrebbe invalidare questo articolo (?)"
                End If
            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ' The second case has notes only for the two penal and two digital-administration
            ' articles seeded in Form1_Load.
            If ListBox1.GetItemText(If(ListBox1.SelectedItem, "")) = "Codice Penale" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 2 - Successione di leggi penali" Then
                    RichTextBox1.Text = "Il penale, quindi, decade!"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5 - Ignoranza della legge penale" Then
                    RichTextBox1.Text = "Come fa la controparte ad opporre l'ignoranza con questo articolo?"
                End If
            ElseIf ListBox1.GetItemText(If(ListBox1.SelectedItem, "")) = "Codice dell'amministrazione digitale" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 1 - Definizioni" Then
                    RichTextBox1.Text = "Ma le conoscono le definizioni?"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)" Then
                    RichTextBox1.Text = "Le comunicazioni avvenute tra le due parti non sono regolamentari"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows a not-available message and changes no state; the next three menu commands do the
    ''' same.
    ''' </summary>
    Private Sub ArchivioPraticheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivioPraticheToolStripMenuItem.Click

        MsgBox("Funzione non disponibile in questa versione", vbOKOnly + MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub

    Private Sub ArchivioClientiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivioClientiToolStripMenuItem.Click

        MsgBox("Funzione non disponibile in questa versione", vbOKOnly + MsgBoxStyle.Exclamation, "Legal Platform")

    End Sub

    Private Sub ImpostazioniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpostazioniToolStripMenuItem.Click

        MsgBox("Funzione non disponibile in questa versione", vbOKOnly + MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub

    Private Sub GuidaAllutilizzoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuidaAllutilizzoToolStripMenuItem.Click

        MsgBox("Funzione non disponibile in questa versione", vbOKOnly + MsgBoxStyle.Exclamation, "Legal Platform")

    End Sub

    ''' <summary>
    ''' Shows a fixed information message and changes no state.
    ''' </summary>
    Private Sub InformazioniSuLegalPlatformToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuLegalPlatformToolStripMenuItem.Click
        MsgBox("Questa è una versione dimostrativa (vers. 1.0.0) del software." & vbCr &
               "Legal Platform è stato concepito e realizzato da Marco Bianchi", vbOKOnly + MsgBoxStyle.Information, "Legal Platform")
    End Sub


    ''' <summary>
    ''' Shows the same not-available message as the menu commands and changes no state.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        MsgBox("Funzione non disponibile in questa versione", vbOKOnly + MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
End Class
