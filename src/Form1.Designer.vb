<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InfoPercorsoFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriPercorsoFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RimuoviDallelencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GestionePraticheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivioPraticheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivioClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaAllutilizzoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuLegalPlatformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(12, 225)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(250, 314)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.List
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(12, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 31)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Location = New System.Drawing.Point(277, 167)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(352, 102)
        Me.ListView2.TabIndex = 2
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.SmallIcon
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoPercorsoFileToolStripMenuItem, Me.ApriPercorsoFileToolStripMenuItem, Me.RimuoviDallelencoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(179, 70)
        '
        'InfoPercorsoFileToolStripMenuItem
        '
        Me.InfoPercorsoFileToolStripMenuItem.Image = CType(resources.GetObject("InfoPercorsoFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InfoPercorsoFileToolStripMenuItem.Name = "InfoPercorsoFileToolStripMenuItem"
        Me.InfoPercorsoFileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.InfoPercorsoFileToolStripMenuItem.Text = "Info percorso file"
        '
        'ApriPercorsoFileToolStripMenuItem
        '
        Me.ApriPercorsoFileToolStripMenuItem.Image = CType(resources.GetObject("ApriPercorsoFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ApriPercorsoFileToolStripMenuItem.Name = "ApriPercorsoFileToolStripMenuItem"
        Me.ApriPercorsoFileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ApriPercorsoFileToolStripMenuItem.Text = "Apri percorso file"
        '
        'RimuoviDallelencoToolStripMenuItem
        '
        Me.RimuoviDallelencoToolStripMenuItem.Image = CType(resources.GetObject("RimuoviDallelencoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RimuoviDallelencoToolStripMenuItem.Name = "RimuoviDallelencoToolStripMenuItem"
        Me.RimuoviDallelencoToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RimuoviDallelencoToolStripMenuItem.Text = "Rimuovi dall'elenco"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(277, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Files di Scrittura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.Location = New System.Drawing.Point(12, 202)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Files correlati alla pratica"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label3.Location = New System.Drawing.Point(654, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Normative di Interesse"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(655, 116)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(205, 139)
        Me.ListBox1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label4.Location = New System.Drawing.Point(654, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Relativi alla pratica"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(656, 285)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(203, 79)
        Me.ListBox2.TabIndex = 9
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(654, 390)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(206, 72)
        Me.RichTextBox1.TabIndex = 10
        Me.RichTextBox1.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.Location = New System.Drawing.Point(656, 371)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Note:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1111-78904578A", "333/15978909Bis"})
        Me.ComboBox1.Location = New System.Drawing.Point(110, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox1.TabIndex = 12
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(12, 135)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(250, 64)
        Me.ListBox3.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label6.Location = New System.Drawing.Point(14, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Numero Pratica"
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(594, 133)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 31)
        Me.Button2.TabIndex = 15
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(335, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(135, 23)
        Me.TextBox1.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label7.Location = New System.Drawing.Point(282, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 15)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Cliente:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(823, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(37, 40)
        Me.Button3.TabIndex = 18
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "pdf.png")
        Me.ImageList1.Images.SetKeyName(1, "word.png")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Info
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestionePraticheToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(872, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GestionePraticheToolStripMenuItem
        '
        Me.GestionePraticheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivioPraticheToolStripMenuItem, Me.ArchivioClientiToolStripMenuItem})
        Me.GestionePraticheToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GestionePraticheToolStripMenuItem.Name = "GestionePraticheToolStripMenuItem"
        Me.GestionePraticheToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.GestionePraticheToolStripMenuItem.Text = "Gestione Pratiche"
        Me.GestionePraticheToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'ArchivioPraticheToolStripMenuItem
        '
        Me.ArchivioPraticheToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.ArchivioPraticheToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArchivioPraticheToolStripMenuItem.Image = CType(resources.GetObject("ArchivioPraticheToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivioPraticheToolStripMenuItem.Name = "ArchivioPraticheToolStripMenuItem"
        Me.ArchivioPraticheToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ArchivioPraticheToolStripMenuItem.Text = "Archivio Pratiche"
        '
        'ArchivioClientiToolStripMenuItem
        '
        Me.ArchivioClientiToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.ArchivioClientiToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArchivioClientiToolStripMenuItem.Image = CType(resources.GetObject("ArchivioClientiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivioClientiToolStripMenuItem.Name = "ArchivioClientiToolStripMenuItem"
        Me.ArchivioClientiToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ArchivioClientiToolStripMenuItem.Text = "Archivio Clienti"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpostazioniToolStripMenuItem, Me.GuidaAllutilizzoToolStripMenuItem, Me.InformazioniSuLegalPlatformToolStripMenuItem})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'ImpostazioniToolStripMenuItem
        '
        Me.ImpostazioniToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.ImpostazioniToolStripMenuItem.Image = CType(resources.GetObject("ImpostazioniToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImpostazioniToolStripMenuItem.Name = "ImpostazioniToolStripMenuItem"
        Me.ImpostazioniToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ImpostazioniToolStripMenuItem.Text = "Impostazioni"
        '
        'GuidaAllutilizzoToolStripMenuItem
        '
        Me.GuidaAllutilizzoToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.GuidaAllutilizzoToolStripMenuItem.Image = CType(resources.GetObject("GuidaAllutilizzoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuidaAllutilizzoToolStripMenuItem.Name = "GuidaAllutilizzoToolStripMenuItem"
        Me.GuidaAllutilizzoToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.GuidaAllutilizzoToolStripMenuItem.Text = "Guida all'utilizzo"
        '
        'InformazioniSuLegalPlatformToolStripMenuItem
        '
        Me.InformazioniSuLegalPlatformToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.InformazioniSuLegalPlatformToolStripMenuItem.Image = CType(resources.GetObject("InformazioniSuLegalPlatformToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InformazioniSuLegalPlatformToolStripMenuItem.Name = "InformazioniSuLegalPlatformToolStripMenuItem"
        Me.InformazioniSuLegalPlatformToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.InformazioniSuLegalPlatformToolStripMenuItem.Text = "Informazioni su Legal Platform"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(779, 501)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 29)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Salva"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(872, 564)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Legal Platform"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListView1 As ListView
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents ListView2 As ListView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents InfoPercorsoFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApriPercorsoFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RimuoviDallelencoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button3 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents GestionePraticheToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ArchivioPraticheToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ArchivioClientiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ImpostazioniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GuidaAllutilizzoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSuLegalPlatformToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button4 As Button
End Class
