<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMitglieder
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMitglieder))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblListNam = New System.Windows.Forms.Label()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBListNam = New System.Windows.Forms.TextBox()
        Me.EineNeueMitgliederlisteErstellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EineVorhandeneListeBearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtmZeillösch = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LiBoLösch = New System.Windows.Forms.ListBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LiBoVorhList = New System.Windows.Forms.ListBox()
        Me.lblHilfeMitgliedNamenEingeben = New System.Windows.Forms.Label()
        Me.lblDBVID = New System.Windows.Forms.Label()
        Me.lblMitGliedVorname = New System.Windows.Forms.Label()
        Me.lblMitGliedName = New System.Windows.Forms.Label()
        Me.LLDBVID = New System.Windows.Forms.LinkLabel()
        Me.TBDBVID = New System.Windows.Forms.TextBox()
        Me.TBMitGliedName = New System.Windows.Forms.TextBox()
        Me.CBAnrede = New System.Windows.Forms.ComboBox()
        Me.lblAnrede = New System.Windows.Forms.Label()
        Me.DGVMitGlied = New System.Windows.Forms.DataGridView()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBMitGliedVorname = New System.Windows.Forms.TextBox()
        Me.Btmaenddern = New System.Windows.Forms.Button()
        Me.LiBoABList = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVMitGlied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblListNam
        '
        Me.lblListNam.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListNam.ForeColor = System.Drawing.SystemColors.Window
        Me.lblListNam.Location = New System.Drawing.Point(184, 34)
        Me.lblListNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblListNam.Name = "lblListNam"
        Me.lblListNam.Size = New System.Drawing.Size(208, 28)
        Me.lblListNam.TabIndex = 41
        Me.lblListNam.Text = "Name der Mitgliederliste"
        Me.lblListNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ListeDruckenToolStripMenuItem
        '
        Me.ListeDruckenToolStripMenuItem.Name = "ListeDruckenToolStripMenuItem"
        Me.ListeDruckenToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.ListeDruckenToolStripMenuItem.Text = "Liste drucken"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'SeiteSchließenToolStripMenuItem
        '
        Me.SeiteSchließenToolStripMenuItem.Name = "SeiteSchließenToolStripMenuItem"
        Me.SeiteSchließenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.SeiteSchließenToolStripMenuItem.Text = "Seite schließen"
        '
        'ListeLöschenToolStripMenuItem
        '
        Me.ListeLöschenToolStripMenuItem.Name = "ListeLöschenToolStripMenuItem"
        Me.ListeLöschenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.ListeLöschenToolStripMenuItem.Text = "Eine Liste löschen"
        '
        'TBListNam
        '
        Me.TBListNam.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBListNam.Location = New System.Drawing.Point(180, 66)
        Me.TBListNam.Margin = New System.Windows.Forms.Padding(4)
        Me.TBListNam.Name = "TBListNam"
        Me.TBListNam.Size = New System.Drawing.Size(401, 26)
        Me.TBListNam.TabIndex = 42
        '
        'EineNeueMitgliederlisteErstellenToolStripMenuItem
        '
        Me.EineNeueMitgliederlisteErstellenToolStripMenuItem.Name = "EineNeueMitgliederlisteErstellenToolStripMenuItem"
        Me.EineNeueMitgliederlisteErstellenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.EineNeueMitgliederlisteErstellenToolStripMenuItem.Text = "Eine neue Mitgliederliste erstellen"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EineVorhandeneListeBearbeitenToolStripMenuItem, Me.EineNeueMitgliederlisteErstellenToolStripMenuItem, Me.EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem, Me.ListeLöschenToolStripMenuItem, Me.SeiteSchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'EineVorhandeneListeBearbeitenToolStripMenuItem
        '
        Me.EineVorhandeneListeBearbeitenToolStripMenuItem.Name = "EineVorhandeneListeBearbeitenToolStripMenuItem"
        Me.EineVorhandeneListeBearbeitenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.EineVorhandeneListeBearbeitenToolStripMenuItem.Text = "Eine vorhandene Liste bearbeiten"
        '
        'EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem
        '
        Me.EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem.Name = "EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem"
        Me.EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem.Text = "Eine Migliederliste aus Alles Bridge übernehmen"
        '
        'BtmZeillösch
        '
        Me.BtmZeillösch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmZeillösch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmZeillösch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmZeillösch.Location = New System.Drawing.Point(613, 205)
        Me.BtmZeillösch.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmZeillösch.Name = "BtmZeillösch"
        Me.BtmZeillösch.Size = New System.Drawing.Size(174, 41)
        Me.BtmZeillösch.TabIndex = 54
        Me.BtmZeillösch.Text = "Markierte Zeile löschen"
        Me.BtmZeillösch.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ListeDruckenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1287, 24)
        Me.MenuStrip1.TabIndex = 40
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LiBoLösch
        '
        Me.LiBoLösch.FormattingEnabled = True
        Me.LiBoLösch.Location = New System.Drawing.Point(12, 161)
        Me.LiBoLösch.Name = "LiBoLösch"
        Me.LiBoLösch.Size = New System.Drawing.Size(150, 82)
        Me.LiBoLösch.TabIndex = 57
        Me.LiBoLösch.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LiBoVorhList
        '
        Me.LiBoVorhList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LiBoVorhList.FormattingEnabled = True
        Me.LiBoVorhList.Location = New System.Drawing.Point(12, 136)
        Me.LiBoVorhList.Name = "LiBoVorhList"
        Me.LiBoVorhList.Size = New System.Drawing.Size(150, 82)
        Me.LiBoVorhList.TabIndex = 56
        Me.LiBoVorhList.Visible = False
        '
        'lblHilfeMitgliedNamenEingeben
        '
        Me.lblHilfeMitgliedNamenEingeben.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfeMitgliedNamenEingeben.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfeMitgliedNamenEingeben.Location = New System.Drawing.Point(812, 86)
        Me.lblHilfeMitgliedNamenEingeben.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHilfeMitgliedNamenEingeben.Name = "lblHilfeMitgliedNamenEingeben"
        Me.lblHilfeMitgliedNamenEingeben.Size = New System.Drawing.Size(462, 509)
        Me.lblHilfeMitgliedNamenEingeben.TabIndex = 53
        Me.lblHilfeMitgliedNamenEingeben.Text = resources.GetString("lblHilfeMitgliedNamenEingeben.Text")
        Me.lblHilfeMitgliedNamenEingeben.Visible = False
        '
        'lblDBVID
        '
        Me.lblDBVID.AutoSize = True
        Me.lblDBVID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBVID.ForeColor = System.Drawing.SystemColors.Window
        Me.lblDBVID.Location = New System.Drawing.Point(614, 115)
        Me.lblDBVID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDBVID.Name = "lblDBVID"
        Me.lblDBVID.Size = New System.Drawing.Size(50, 16)
        Me.lblDBVID.TabIndex = 52
        Me.lblDBVID.Text = "DBV-ID"
        '
        'lblMitGliedVorname
        '
        Me.lblMitGliedVorname.AutoSize = True
        Me.lblMitGliedVorname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMitGliedVorname.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMitGliedVorname.Location = New System.Drawing.Point(474, 115)
        Me.lblMitGliedVorname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMitGliedVorname.Name = "lblMitGliedVorname"
        Me.lblMitGliedVorname.Size = New System.Drawing.Size(59, 16)
        Me.lblMitGliedVorname.TabIndex = 51
        Me.lblMitGliedVorname.Text = "Vorname"
        '
        'lblMitGliedName
        '
        Me.lblMitGliedName.AutoSize = True
        Me.lblMitGliedName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMitGliedName.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMitGliedName.Location = New System.Drawing.Point(264, 115)
        Me.lblMitGliedName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMitGliedName.Name = "lblMitGliedName"
        Me.lblMitGliedName.Size = New System.Drawing.Size(42, 16)
        Me.lblMitGliedName.TabIndex = 50
        Me.lblMitGliedName.Text = "Name"
        '
        'LLDBVID
        '
        Me.LLDBVID.AutoSize = True
        Me.LLDBVID.BackColor = System.Drawing.Color.PaleTurquoise
        Me.LLDBVID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLDBVID.Location = New System.Drawing.Point(610, 86)
        Me.LLDBVID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LLDBVID.Name = "LLDBVID"
        Me.LLDBVID.Size = New System.Drawing.Size(92, 16)
        Me.LLDBVID.TabIndex = 49
        Me.LLDBVID.TabStop = True
        Me.LLDBVID.Text = "Link zum DBV"
        '
        'TBDBVID
        '
        Me.TBDBVID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDBVID.Location = New System.Drawing.Point(614, 138)
        Me.TBDBVID.Margin = New System.Windows.Forms.Padding(4)
        Me.TBDBVID.Name = "TBDBVID"
        Me.TBDBVID.Size = New System.Drawing.Size(123, 22)
        Me.TBDBVID.TabIndex = 48
        '
        'TBMitGliedName
        '
        Me.TBMitGliedName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMitGliedName.Location = New System.Drawing.Point(258, 138)
        Me.TBMitGliedName.Margin = New System.Windows.Forms.Padding(4)
        Me.TBMitGliedName.Name = "TBMitGliedName"
        Me.TBMitGliedName.Size = New System.Drawing.Size(199, 22)
        Me.TBMitGliedName.TabIndex = 46
        '
        'CBAnrede
        '
        Me.CBAnrede.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CBAnrede.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBAnrede.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBAnrede.FormattingEnabled = True
        Me.CBAnrede.Items.AddRange(New Object() {"Frau", "Herr"})
        Me.CBAnrede.Location = New System.Drawing.Point(180, 136)
        Me.CBAnrede.Margin = New System.Windows.Forms.Padding(4)
        Me.CBAnrede.Name = "CBAnrede"
        Me.CBAnrede.Size = New System.Drawing.Size(68, 24)
        Me.CBAnrede.TabIndex = 45
        '
        'lblAnrede
        '
        Me.lblAnrede.AutoSize = True
        Me.lblAnrede.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnrede.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnrede.Location = New System.Drawing.Point(184, 115)
        Me.lblAnrede.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAnrede.Name = "lblAnrede"
        Me.lblAnrede.Size = New System.Drawing.Size(49, 16)
        Me.lblAnrede.TabIndex = 44
        Me.lblAnrede.Text = "Anrede"
        '
        'DGVMitGlied
        '
        Me.DGVMitGlied.AllowUserToResizeColumns = False
        Me.DGVMitGlied.AllowUserToResizeRows = False
        Me.DGVMitGlied.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMitGlied.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVMitGlied.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMitGlied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Column2, Me.Column3, Me.Column4, Me.Column1})
        Me.DGVMitGlied.Location = New System.Drawing.Point(182, 205)
        Me.DGVMitGlied.Margin = New System.Windows.Forms.Padding(4)
        Me.DGVMitGlied.Name = "DGVMitGlied"
        Me.DGVMitGlied.RowHeadersWidth = 4
        Me.DGVMitGlied.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMitGlied.Size = New System.Drawing.Size(423, 606)
        Me.DGVMitGlied.TabIndex = 43
        '
        'Column5
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column5.HeaderText = "lfdNr"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 36
        '
        'Column2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.HeaderText = "Anrede"
        Me.Column2.MaxInputLength = 7
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 55
        '
        'Column3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.HeaderText = "Name"
        Me.Column3.MaxInputLength = 32
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 160
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.HeaderText = "Vorname"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column1.HeaderText = "DBV-ID"
        Me.Column1.MaxInputLength = 5
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 65
        '
        'TBMitGliedVorname
        '
        Me.TBMitGliedVorname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMitGliedVorname.Location = New System.Drawing.Point(470, 138)
        Me.TBMitGliedVorname.Margin = New System.Windows.Forms.Padding(4)
        Me.TBMitGliedVorname.Name = "TBMitGliedVorname"
        Me.TBMitGliedVorname.Size = New System.Drawing.Size(132, 22)
        Me.TBMitGliedVorname.TabIndex = 47
        '
        'Btmaenddern
        '
        Me.Btmaenddern.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmaenddern.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmaenddern.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmaenddern.Location = New System.Drawing.Point(613, 254)
        Me.Btmaenddern.Margin = New System.Windows.Forms.Padding(4)
        Me.Btmaenddern.Name = "Btmaenddern"
        Me.Btmaenddern.Size = New System.Drawing.Size(174, 41)
        Me.Btmaenddern.TabIndex = 54
        Me.Btmaenddern.Text = "Markierte Zeile ändern"
        Me.Btmaenddern.UseVisualStyleBackColor = False
        '
        'LiBoABList
        '
        Me.LiBoABList.FormattingEnabled = True
        Me.LiBoABList.Location = New System.Drawing.Point(12, 186)
        Me.LiBoABList.Name = "LiBoABList"
        Me.LiBoABList.Size = New System.Drawing.Size(150, 95)
        Me.LiBoABList.TabIndex = 58
        Me.LiBoABList.Visible = False
        '
        'frmMitglieder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1287, 834)
        Me.Controls.Add(Me.LiBoABList)
        Me.Controls.Add(Me.lblListNam)
        Me.Controls.Add(Me.TBListNam)
        Me.Controls.Add(Me.Btmaenddern)
        Me.Controls.Add(Me.BtmZeillösch)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LiBoLösch)
        Me.Controls.Add(Me.LiBoVorhList)
        Me.Controls.Add(Me.lblHilfeMitgliedNamenEingeben)
        Me.Controls.Add(Me.lblDBVID)
        Me.Controls.Add(Me.lblMitGliedVorname)
        Me.Controls.Add(Me.lblMitGliedName)
        Me.Controls.Add(Me.LLDBVID)
        Me.Controls.Add(Me.TBDBVID)
        Me.Controls.Add(Me.TBMitGliedName)
        Me.Controls.Add(Me.CBAnrede)
        Me.Controls.Add(Me.lblAnrede)
        Me.Controls.Add(Me.DGVMitGlied)
        Me.Controls.Add(Me.TBMitGliedVorname)
        Me.Name = "frmMitglieder"
        Me.Text = "Mitgliederliste für die Turniervorbereitung bearbeiten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVMitGlied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblListNam As System.Windows.Forms.Label
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TBListNam As System.Windows.Forms.TextBox
    Friend WithEvents EineNeueMitgliederlisteErstellenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineVorhandeneListeBearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineMigliederlisteAusAllesBridgeÜbernehmenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtmZeillösch As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LiBoLösch As System.Windows.Forms.ListBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LiBoVorhList As System.Windows.Forms.ListBox
    Friend WithEvents lblHilfeMitgliedNamenEingeben As System.Windows.Forms.Label
    Friend WithEvents lblDBVID As System.Windows.Forms.Label
    Friend WithEvents lblMitGliedVorname As System.Windows.Forms.Label
    Friend WithEvents lblMitGliedName As System.Windows.Forms.Label
    Friend WithEvents LLDBVID As System.Windows.Forms.LinkLabel
    Friend WithEvents TBDBVID As System.Windows.Forms.TextBox
    Friend WithEvents TBMitGliedName As System.Windows.Forms.TextBox
    Friend WithEvents CBAnrede As System.Windows.Forms.ComboBox
    Friend WithEvents lblAnrede As System.Windows.Forms.Label
    Friend WithEvents DGVMitGlied As System.Windows.Forms.DataGridView
    Friend WithEvents TBMitGliedVorname As System.Windows.Forms.TextBox
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btmaenddern As System.Windows.Forms.Button
    Friend WithEvents LiBoABList As System.Windows.Forms.ListBox
End Class
