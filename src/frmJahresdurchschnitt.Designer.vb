Partial Class frmJahresdurchschnitt
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtmPlaeAns = New System.Windows.Forms.Button()
        Me.DGVMitGliNam = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JahresabschlusslisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorhandeneListeÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueJahreslisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EineStatistikLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTBJaAbHTML = New System.Windows.Forms.RichTextBox()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.DGVJaDru = New System.Windows.Forms.DataGridView()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVLimit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSpaltendatum = New System.Windows.Forms.Label()
        Me.TBSiLiDat = New System.Windows.Forms.TextBox()
        Me.LiBoSiegL = New System.Windows.Forms.ListBox()
        Me.BtmProzAns = New System.Windows.Forms.Button()
        Me.lblBearbJahr = New System.Windows.Forms.Label()
        Me.DGVPlätze = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RTBPlaetze = New System.Windows.Forms.RichTextBox()
        Me.DGVSiegList = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.lblMinTur = New System.Windows.Forms.Label()
        Me.TBMinTur = New System.Windows.Forms.TextBox()
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.lblSiLiDat = New System.Windows.Forms.Label()
        Me.TBJahr = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.RTBLimitSiLi = New System.Windows.Forms.RichTextBox()
        Me.RTBGesDuList = New System.Windows.Forms.RichTextBox()
        Me.LiBoVorhList = New System.Windows.Forms.ListBox()
        Me.LiBoLoeList = New System.Windows.Forms.ListBox()
        Me.DGVMiGliList = New System.Windows.Forms.DataGridView()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGVMitGliNam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVJaDru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVPlätze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVSiegList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMiGliList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtmPlaeAns
        '
        Me.BtmPlaeAns.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmPlaeAns.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmPlaeAns.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmPlaeAns.Location = New System.Drawing.Point(192, 38)
        Me.BtmPlaeAns.Name = "BtmPlaeAns"
        Me.BtmPlaeAns.Size = New System.Drawing.Size(173, 32)
        Me.BtmPlaeAns.TabIndex = 63
        Me.BtmPlaeAns.Text = "Plätzeliste ansehen"
        Me.BtmPlaeAns.UseVisualStyleBackColor = False
        Me.BtmPlaeAns.Visible = False
        '
        'DGVMitGliNam
        '
        Me.DGVMitGliNam.AllowUserToResizeColumns = False
        Me.DGVMitGliNam.AllowUserToResizeRows = False
        Me.DGVMitGliNam.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMitGliNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMitGliNam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVMitGliNam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMitGliNam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.Column11, Me.Column31, Me.Column9, Me.Column10})
        Me.DGVMitGliNam.Location = New System.Drawing.Point(10, 108)
        Me.DGVMitGliNam.MultiSelect = False
        Me.DGVMitGliNam.Name = "DGVMitGliNam"
        Me.DGVMitGliNam.RowHeadersWidth = 4
        Me.DGVMitGliNam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMitGliNam.Size = New System.Drawing.Size(1150, 618)
        Me.DGVMitGliNam.TabIndex = 64
        '
        'Column2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column2.HeaderText = "lfd- Nr"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 30
        '
        'Column1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.HeaderText = "An- rede"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 33
        '
        'Column11
        '
        Me.Column11.HeaderText = "Name"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column11.Width = 80
        '
        'Column31
        '
        Me.Column31.HeaderText = "DBVID"
        Me.Column31.Name = "Column31"
        Me.Column31.Visible = False
        Me.Column31.Width = 40
        '
        'Column9
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column9.HeaderText = "Durch- schnitt"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column9.Width = 42
        '
        'Column10
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column10.HeaderText = "Anz Tur- niere"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 35
        '
        'JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem
        '
        Me.JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem.Name = "JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem"
        Me.JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(241, 20)
        Me.JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem.Text = "Jahresabschlussliste in HTML konvertieren"
        '
        'FilterToolStripMenuItem
        '
        Me.FilterToolStripMenuItem.Name = "FilterToolStripMenuItem"
        Me.FilterToolStripMenuItem.Size = New System.Drawing.Size(207, 20)
        Me.FilterToolStripMenuItem.Text = "Mindestzahl der gespielten Turniere"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JahresabschlusslisteToolStripMenuItem})
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'JahresabschlusslisteToolStripMenuItem
        '
        Me.JahresabschlusslisteToolStripMenuItem.Name = "JahresabschlusslisteToolStripMenuItem"
        Me.JahresabschlusslisteToolStripMenuItem.Size = New System.Drawing.Size(310, 22)
        Me.JahresabschlusslisteToolStripMenuItem.Text = "Jahresabschlussliste mit limitierten Turnieren"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.FilterToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.JahresabschlusslisteInHTMLKonvertierenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1436, 24)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VorhandeneListeÖffnenToolStripMenuItem, Me.NeueJahreslisteToolStripMenuItem, Me.EineStatistikLöschenToolStripMenuItem, Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'VorhandeneListeÖffnenToolStripMenuItem
        '
        Me.VorhandeneListeÖffnenToolStripMenuItem.Name = "VorhandeneListeÖffnenToolStripMenuItem"
        Me.VorhandeneListeÖffnenToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.VorhandeneListeÖffnenToolStripMenuItem.Text = "Vorhandene Liste öffnen"
        '
        'NeueJahreslisteToolStripMenuItem
        '
        Me.NeueJahreslisteToolStripMenuItem.Name = "NeueJahreslisteToolStripMenuItem"
        Me.NeueJahreslisteToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.NeueJahreslisteToolStripMenuItem.Text = "Neue Jahresliste erstellen"
        '
        'EineStatistikLöschenToolStripMenuItem
        '
        Me.EineStatistikLöschenToolStripMenuItem.Name = "EineStatistikLöschenToolStripMenuItem"
        Me.EineStatistikLöschenToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.EineStatistikLöschenToolStripMenuItem.Text = "Eine Statistik - % und 1. Plätze -  löschen"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'RTBJaAbHTML
        '
        Me.RTBJaAbHTML.Location = New System.Drawing.Point(654, 358)
        Me.RTBJaAbHTML.Name = "RTBJaAbHTML"
        Me.RTBJaAbHTML.Size = New System.Drawing.Size(522, 94)
        Me.RTBJaAbHTML.TabIndex = 82
        Me.RTBJaAbHTML.Text = ""
        Me.RTBJaAbHTML.Visible = False
        '
        'DGVJaDru
        '
        Me.DGVJaDru.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVJaDru.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVJaDru.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVJaDru.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column34})
        Me.DGVJaDru.Location = New System.Drawing.Point(272, 211)
        Me.DGVJaDru.Name = "DGVJaDru"
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVJaDru.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVJaDru.RowHeadersWidth = 4
        Me.DGVJaDru.Size = New System.Drawing.Size(466, 150)
        Me.DGVJaDru.TabIndex = 80
        Me.DGVJaDru.Visible = False
        '
        'Column20
        '
        Me.Column20.HeaderText = "%-Platz"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 50
        '
        'Column21
        '
        Me.Column21.HeaderText = "Turnier Siege"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 50
        '
        'Column22
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column22.HeaderText = "Name"
        Me.Column22.Name = "Column22"
        Me.Column22.Width = 180
        '
        'Column23
        '
        Me.Column23.HeaderText = "wieviel Turniere"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 50
        '
        'Column24
        '
        Me.Column24.HeaderText = "%-Ds"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 50
        '
        'Column34
        '
        Me.Column34.HeaderText = "Name"
        Me.Column34.Name = "Column34"
        Me.Column34.Visible = False
        Me.Column34.Width = 50
        '
        'DGVLimit
        '
        Me.DGVLimit.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLimit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLimit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLimit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column16, Me.Column25, Me.DataGridViewTextBoxColumn3, Me.Column17})
        Me.DGVLimit.Location = New System.Drawing.Point(12, 115)
        Me.DGVLimit.Name = "DGVLimit"
        Me.DGVLimit.RowHeadersWidth = 4
        Me.DGVLimit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVLimit.Size = New System.Drawing.Size(1150, 604)
        Me.DGVLimit.TabIndex = 68
        Me.DGVLimit.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn1.HeaderText = "lfd Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn2.HeaderText = "An- rede"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 30
        '
        'Column16
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column16.HeaderText = "Name"
        Me.Column16.Name = "Column16"
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column16.Width = 85
        '
        'Column25
        '
        Me.Column25.HeaderText = "DBVID"
        Me.Column25.Name = "Column25"
        Me.Column25.Visible = False
        Me.Column25.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Azure
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "Durch- schnitt"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'Column17
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column17.HeaderText = "Anz Tur- niere"
        Me.Column17.Name = "Column17"
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column17.Width = 35
        '
        'lblSpaltendatum
        '
        Me.lblSpaltendatum.AutoSize = True
        Me.lblSpaltendatum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpaltendatum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSpaltendatum.Location = New System.Drawing.Point(14, 73)
        Me.lblSpaltendatum.Name = "lblSpaltendatum"
        Me.lblSpaltendatum.Size = New System.Drawing.Size(158, 16)
        Me.lblSpaltendatum.TabIndex = 78
        Me.lblSpaltendatum.Text = "Das Spalten-Turnierdatum"
        Me.lblSpaltendatum.Visible = False
        '
        'TBSiLiDat
        '
        Me.TBSiLiDat.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSiLiDat.Location = New System.Drawing.Point(180, 70)
        Me.TBSiLiDat.Name = "TBSiLiDat"
        Me.TBSiLiDat.Size = New System.Drawing.Size(58, 26)
        Me.TBSiLiDat.TabIndex = 77
        Me.TBSiLiDat.Text = "TT.MM."
        Me.TBSiLiDat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBSiLiDat.Visible = False
        Me.TBSiLiDat.WordWrap = False
        '
        'LiBoSiegL
        '
        Me.LiBoSiegL.BackColor = System.Drawing.Color.Azure
        Me.LiBoSiegL.FormattingEnabled = True
        Me.LiBoSiegL.Location = New System.Drawing.Point(1184, 102)
        Me.LiBoSiegL.Name = "LiBoSiegL"
        Me.LiBoSiegL.Size = New System.Drawing.Size(139, 95)
        Me.LiBoSiegL.Sorted = True
        Me.LiBoSiegL.TabIndex = 76
        Me.LiBoSiegL.Visible = False
        '
        'BtmProzAns
        '
        Me.BtmProzAns.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmProzAns.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmProzAns.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmProzAns.Location = New System.Drawing.Point(192, 38)
        Me.BtmProzAns.Name = "BtmProzAns"
        Me.BtmProzAns.Size = New System.Drawing.Size(180, 32)
        Me.BtmProzAns.TabIndex = 62
        Me.BtmProzAns.Text = "% - Liste ansehen"
        Me.BtmProzAns.UseVisualStyleBackColor = False
        Me.BtmProzAns.Visible = False
        '
        'lblBearbJahr
        '
        Me.lblBearbJahr.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBearbJahr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBearbJahr.Location = New System.Drawing.Point(14, 43)
        Me.lblBearbJahr.Name = "lblBearbJahr"
        Me.lblBearbJahr.Size = New System.Drawing.Size(110, 24)
        Me.lblBearbJahr.TabIndex = 61
        Me.lblBearbJahr.Text = "Bearbeitungjahr: "
        Me.lblBearbJahr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBearbJahr.Visible = False
        '
        'DGVPlätze
        '
        Me.DGVPlätze.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVPlätze.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVPlätze.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVPlätze.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPlätze.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column13, Me.Column15, Me.Column14})
        Me.DGVPlätze.Location = New System.Drawing.Point(8, 102)
        Me.DGVPlätze.Name = "DGVPlätze"
        Me.DGVPlätze.RowHeadersWidth = 4
        Me.DGVPlätze.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVPlätze.Size = New System.Drawing.Size(1150, 604)
        Me.DGVPlätze.TabIndex = 65
        Me.DGVPlätze.Visible = False
        '
        'Column12
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column12.HeaderText = "lfd Nr"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 35
        '
        'Column13
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column13.HeaderText = "An- rede"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 30
        '
        'Column15
        '
        Me.Column15.HeaderText = "Name"
        Me.Column15.Name = "Column15"
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column15.Width = 80
        '
        'Column14
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle30
        Me.Column14.HeaderText = "Anz 1. Plätze"
        Me.Column14.Name = "Column14"
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column14.Width = 45
        '
        'RTBPlaetze
        '
        Me.RTBPlaetze.Location = New System.Drawing.Point(657, 664)
        Me.RTBPlaetze.Name = "RTBPlaetze"
        Me.RTBPlaetze.Size = New System.Drawing.Size(520, 96)
        Me.RTBPlaetze.TabIndex = 74
        Me.RTBPlaetze.Text = ""
        Me.RTBPlaetze.Visible = False
        '
        'DGVSiegList
        '
        Me.DGVSiegList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSiegList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column18, Me.Column19, Me.Column7, Me.Column8, Me.Column29, Me.Column30})
        Me.DGVSiegList.Location = New System.Drawing.Point(61, 717)
        Me.DGVSiegList.Name = "DGVSiegList"
        Me.DGVSiegList.RowHeadersWidth = 4
        Me.DGVSiegList.Size = New System.Drawing.Size(581, 79)
        Me.DGVSiegList.TabIndex = 59
        Me.DGVSiegList.Visible = False
        '
        'Column3
        '
        Me.Column3.HeaderText = "Platz"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "P-Nr"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "Namen"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'Column6
        '
        DataGridViewCellStyle31.Format = "N2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column6.HeaderText = "Punkte"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column6.Width = 50
        '
        'Column18
        '
        Me.Column18.HeaderText = "Aufw"
        Me.Column18.Name = "Column18"
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column18.Width = 50
        '
        'Column19
        '
        Me.Column19.HeaderText = "GesPkt"
        Me.Column19.Name = "Column19"
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column19.Width = 50
        '
        'Column7
        '
        DataGridViewCellStyle32.Format = "N2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column7.HeaderText = "Prozent"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column7.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "CP"
        Me.Column8.Name = "Column8"
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column8.Width = 50
        '
        'Column29
        '
        Me.Column29.HeaderText = "DBVID1"
        Me.Column29.Name = "Column29"
        Me.Column29.Width = 50
        '
        'Column30
        '
        Me.Column30.HeaderText = "DBVID2"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 50
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(451, 362)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(165, 90)
        Me.WebBrowser1.TabIndex = 75
        Me.WebBrowser1.Visible = False
        '
        'lblMinTur
        '
        Me.lblMinTur.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblMinTur.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinTur.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMinTur.Location = New System.Drawing.Point(378, 36)
        Me.lblMinTur.Name = "lblMinTur"
        Me.lblMinTur.Size = New System.Drawing.Size(238, 33)
        Me.lblMinTur.TabIndex = 67
        Me.lblMinTur.Text = "Tabelle mit Mindestturnierzahl ="
        Me.lblMinTur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMinTur.Visible = False
        '
        'TBMinTur
        '
        Me.TBMinTur.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMinTur.Location = New System.Drawing.Point(622, 36)
        Me.TBMinTur.Name = "TBMinTur"
        Me.TBMinTur.Size = New System.Drawing.Size(47, 32)
        Me.TBMinTur.TabIndex = 66
        Me.TBMinTur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBMinTur.Visible = False
        '
        'lblHilfe
        '
        Me.lblHilfe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(1013, 36)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(423, 52)
        Me.lblHilfe.TabIndex = 71
        Me.lblHilfe.Text = "Um eine Spalte zu löschen, klicken Sie auf das Datum einer Spalte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Um eine Zeile zu löschen, klicken Sie auf die Anrede oder den Namen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Sonstige Änderungen sind in der jeweiligen Zelle möglich"
        Me.lblHilfe.Visible = False
        '
        'lblSiLiDat
        '
        Me.lblSiLiDat.AutoSize = True
        Me.lblSiLiDat.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiLiDat.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSiLiDat.Location = New System.Drawing.Point(244, 75)
        Me.lblSiLiDat.Name = "lblSiLiDat"
        Me.lblSiLiDat.Size = New System.Drawing.Size(270, 17)
        Me.lblSiLiDat.TabIndex = 70
        Me.lblSiLiDat.Text = "Das zu übernehmende Turnier anklicken"
        Me.lblSiLiDat.Visible = False
        '
        'TBJahr
        '
        Me.TBJahr.BackColor = System.Drawing.SystemColors.Window
        Me.TBJahr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBJahr.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBJahr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TBJahr.Location = New System.Drawing.Point(126, 39)
        Me.TBJahr.Name = "TBJahr"
        Me.TBJahr.Size = New System.Drawing.Size(60, 29)
        Me.TBJahr.TabIndex = 69
        Me.TBJahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBJahr.Visible = False
        '
        'RTBLimitSiLi
        '
        Me.RTBLimitSiLi.Location = New System.Drawing.Point(657, 461)
        Me.RTBLimitSiLi.Name = "RTBLimitSiLi"
        Me.RTBLimitSiLi.Size = New System.Drawing.Size(520, 96)
        Me.RTBLimitSiLi.TabIndex = 72
        Me.RTBLimitSiLi.Text = ""
        Me.RTBLimitSiLi.Visible = False
        '
        'RTBGesDuList
        '
        Me.RTBGesDuList.Location = New System.Drawing.Point(658, 569)
        Me.RTBGesDuList.Name = "RTBGesDuList"
        Me.RTBGesDuList.Size = New System.Drawing.Size(519, 86)
        Me.RTBGesDuList.TabIndex = 73
        Me.RTBGesDuList.Text = ""
        Me.RTBGesDuList.Visible = False
        '
        'LiBoVorhList
        '
        Me.LiBoVorhList.FormattingEnabled = True
        Me.LiBoVorhList.Location = New System.Drawing.Point(716, 37)
        Me.LiBoVorhList.Name = "LiBoVorhList"
        Me.LiBoVorhList.Size = New System.Drawing.Size(141, 95)
        Me.LiBoVorhList.TabIndex = 83
        Me.LiBoVorhList.Visible = False
        '
        'LiBoLoeList
        '
        Me.LiBoLoeList.FormattingEnabled = True
        Me.LiBoLoeList.Location = New System.Drawing.Point(729, 60)
        Me.LiBoLoeList.Name = "LiBoLoeList"
        Me.LiBoLoeList.Size = New System.Drawing.Size(144, 95)
        Me.LiBoLoeList.TabIndex = 84
        Me.LiBoLoeList.Visible = False
        '
        'DGVMiGliList
        '
        Me.DGVMiGliList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMiGliList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVMiGliList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMiGliList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column33, Me.Column26, Me.Column27, Me.Column28, Me.Column32})
        Me.DGVMiGliList.Location = New System.Drawing.Point(142, 393)
        Me.DGVMiGliList.Name = "DGVMiGliList"
        Me.DGVMiGliList.RowHeadersWidth = 4
        Me.DGVMiGliList.Size = New System.Drawing.Size(276, 150)
        Me.DGVMiGliList.TabIndex = 85
        Me.DGVMiGliList.Visible = False
        '
        'Column33
        '
        Me.Column33.HeaderText = "lfdNr"
        Me.Column33.Name = "Column33"
        Me.Column33.Width = 35
        '
        'Column26
        '
        Me.Column26.HeaderText = "Anrede"
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 43
        '
        'Column27
        '
        Me.Column27.HeaderText = "Name"
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 80
        '
        'Column28
        '
        Me.Column28.HeaderText = "Vorname"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 50
        '
        'Column32
        '
        Me.Column32.HeaderText = "DBVID"
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 43
        '
        'frmJahresdurchschnitt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1318, 800)
        Me.Controls.Add(Me.DGVJaDru)
        Me.Controls.Add(Me.DGVMiGliList)
        Me.Controls.Add(Me.LiBoLoeList)
        Me.Controls.Add(Me.LiBoVorhList)
        Me.Controls.Add(Me.BtmPlaeAns)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RTBJaAbHTML)
        Me.Controls.Add(Me.lblSpaltendatum)
        Me.Controls.Add(Me.TBSiLiDat)
        Me.Controls.Add(Me.LiBoSiegL)
        Me.Controls.Add(Me.BtmProzAns)
        Me.Controls.Add(Me.lblBearbJahr)
        Me.Controls.Add(Me.RTBPlaetze)
        Me.Controls.Add(Me.DGVSiegList)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.lblMinTur)
        Me.Controls.Add(Me.TBMinTur)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.lblSiLiDat)
        Me.Controls.Add(Me.TBJahr)
        Me.Controls.Add(Me.RTBLimitSiLi)
        Me.Controls.Add(Me.RTBGesDuList)
        Me.Controls.Add(Me.DGVLimit)
        Me.Controls.Add(Me.DGVMitGliNam)
        Me.Controls.Add(Me.DGVPlätze)
        Me.Name = "frmJahresdurchschnitt"
        Me.Text = "Liste für den %-Jahresdurchschnitt und 1.Plätze bearbeiten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVMitGliNam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVJaDru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVPlätze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVSiegList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMiGliList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
