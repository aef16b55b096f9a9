Imports System.ComponentModel
Partial Class frmClubpunktsammler
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LiBoCPListen = New System.Windows.Forms.ListBox
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblEinreichjahr = New System.Windows.Forms.Label
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LiBoCPUebClub = New System.Windows.Forms.ListBox
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtmZurück = New System.Windows.Forms.Button
        Me.lblVornam = New System.Windows.Forms.Label
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVTurList = New System.Windows.Forms.DataGridView
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TBVornam = New System.Windows.Forms.TextBox
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVMitGlied = New System.Windows.Forms.DataGridView
        Me.BtmSamuebnehm = New System.Windows.Forms.Button
        Me.CheBoErstMG = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVTeamCP = New System.Windows.Forms.DataGridView
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVCPList = New System.Windows.Forms.DataGridView
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtmCPBeend = New System.Windows.Forms.Button
        Me.lblListMitCPZu = New System.Windows.Forms.Label
        Me.RTBCPSam = New System.Windows.Forms.RichTextBox
        Me.TBIDDBV = New System.Windows.Forms.TextBox
        Me.LLIDBV = New System.Windows.Forms.LinkLabel
        Me.TBName = New System.Windows.Forms.TextBox
        Me.BtmCPVertUeb = New System.Windows.Forms.Button
        Me.TBListennr = New System.Windows.Forms.TextBox
        Me.lblListnummer = New System.Windows.Forms.Label
        Me.TBEinreichjahr = New System.Windows.Forms.TextBox
        Me.TBClubpunktlistenname = New System.Windows.Forms.TextBox
        Me.lblListenname = New System.Windows.Forms.Label
        Me.DGVCPUebClub = New System.Windows.Forms.DataGridView
        Me.DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CPSammlerlisteDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClubpunktelisteBeimDBVEinreichenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CPSammlerinnenEingebenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MitgliederCPSammlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EineTurnierspalteEinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EineCPSammlerlisteLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblName = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.lblMitglNr = New System.Windows.Forms.Label
        Me.LiBoLoeschList = New System.Windows.Forms.ListBox
        CType(Me.DGVTurList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMitGlied, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTeamCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCPList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCPUebClub, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Column20
        '
        Me.Column20.HeaderText = "Rang"
        Me.Column20.Name = "Column20"
        Me.Column20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column20.Width = 40
        '
        'Column16
        '
        Me.Column16.HeaderText = "Name"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'Column18
        '
        Me.Column18.HeaderText = "Vorname"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column18.Width = 60
        '
        'LiBoCPListen
        '
        Me.LiBoCPListen.BackColor = System.Drawing.Color.Azure
        Me.LiBoCPListen.FormattingEnabled = True
        Me.LiBoCPListen.Location = New System.Drawing.Point(12, 76)
        Me.LiBoCPListen.Name = "LiBoCPListen"
        Me.LiBoCPListen.Size = New System.Drawing.Size(149, 108)
        Me.LiBoCPListen.TabIndex = 225
        Me.LiBoCPListen.Visible = False
        '
        'Column23
        '
        Me.Column23.HeaderText = "CP"
        Me.Column23.Name = "Column23"
        Me.Column23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column23.Width = 40
        '
        'lblEinreichjahr
        '
        Me.lblEinreichjahr.AutoSize = True
        Me.lblEinreichjahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEinreichjahr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblEinreichjahr.Location = New System.Drawing.Point(378, 37)
        Me.lblEinreichjahr.Name = "lblEinreichjahr"
        Me.lblEinreichjahr.Size = New System.Drawing.Size(126, 16)
        Me.lblEinreichjahr.TabIndex = 217
        Me.lblEinreichjahr.Text = "Jahr der Einreichung"
        '
        'Column24
        '
        Me.Column24.HeaderText = "ID1"
        Me.Column24.Name = "Column24"
        Me.Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column24.Width = 40
        '
        'LiBoCPUebClub
        '
        Me.LiBoCPUebClub.BackColor = System.Drawing.Color.Azure
        Me.LiBoCPUebClub.FormattingEnabled = True
        Me.LiBoCPUebClub.Location = New System.Drawing.Point(12, 190)
        Me.LiBoCPUebClub.Name = "LiBoCPUebClub"
        Me.LiBoCPUebClub.Size = New System.Drawing.Size(149, 108)
        Me.LiBoCPUebClub.TabIndex = 226
        Me.LiBoCPUebClub.Visible = False
        '
        'Column25
        '
        Me.Column25.HeaderText = "ID2"
        Me.Column25.Name = "Column25"
        Me.Column25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column25.Width = 40
        '
        'BtmZurück
        '
        Me.BtmZurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmZurück.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmZurück.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmZurück.Location = New System.Drawing.Point(1403, 37)
        Me.BtmZurück.Name = "BtmZurück"
        Me.BtmZurück.Size = New System.Drawing.Size(75, 40)
        Me.BtmZurück.TabIndex = 224
        Me.BtmZurück.Text = "Zurück"
        Me.BtmZurück.UseVisualStyleBackColor = False
        '
        'lblVornam
        '
        Me.lblVornam.AutoSize = True
        Me.lblVornam.ForeColor = System.Drawing.SystemColors.Window
        Me.lblVornam.Location = New System.Drawing.Point(267, 718)
        Me.lblVornam.Name = "lblVornam"
        Me.lblVornam.Size = New System.Drawing.Size(49, 13)
        Me.lblVornam.TabIndex = 211
        Me.lblVornam.Text = "Vorname"
        Me.lblVornam.Visible = False
        '
        'Column26
        '
        Me.Column26.HeaderText = "ID3"
        Me.Column26.Name = "Column26"
        Me.Column26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column26.Width = 40
        '
        'DGVTurList
        '
        Me.DGVTurList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTurList.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTurList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVTurList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTurList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column6, Me.Column8, Me.Column9, Me.Column10})
        Me.DGVTurList.Location = New System.Drawing.Point(1061, 114)
        Me.DGVTurList.Name = "DGVTurList"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTurList.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVTurList.RowHeadersWidth = 4
        Me.DGVTurList.Size = New System.Drawing.Size(335, 560)
        Me.DGVTurList.TabIndex = 216
        '
        'Column3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column3.HeaderText = "Turnier"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 160
        '
        'Column6
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column6.HeaderText = "Da- tum Ein- trag"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 38
        '
        'Column8
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.NullValue = False
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column8.FalseValue = ""
        Me.Column8.HeaderText = "CP fertig"
        Me.Column8.IndeterminateValue = ""
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column8.Width = 32
        '
        'Column9
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.NullValue = False
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column9.HeaderText = "CP jetzt über- tragen"
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column9.Width = 40
        '
        'Column10
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.NullValue = False
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column10.HeaderText = "CP kor- rigie- ren"
        Me.Column10.Name = "Column10"
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column10.Width = 33
        '
        'TBVornam
        '
        Me.TBVornam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBVornam.Location = New System.Drawing.Point(258, 693)
        Me.TBVornam.Name = "TBVornam"
        Me.TBVornam.Size = New System.Drawing.Size(100, 22)
        Me.TBVornam.TabIndex = 212
        Me.TBVornam.Visible = False
        '
        'Column19
        '
        Me.Column19.HeaderText = "DBV-Nr."
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column19.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn3.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'Column1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column1.HeaderText = "DBV-ID"
        Me.Column1.MaxInputLength = 5
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 32
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 7
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DGVMitGlied
        '
        Me.DGVMitGlied.AllowUserToResizeColumns = False
        Me.DGVMitGlied.AllowUserToResizeRows = False
        Me.DGVMitGlied.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMitGlied.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMitGlied.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVMitGlied.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMitGlied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column1})
        Me.DGVMitGlied.Location = New System.Drawing.Point(725, 32)
        Me.DGVMitGlied.Name = "DGVMitGlied"
        Me.DGVMitGlied.RowHeadersWidth = 4
        Me.DGVMitGlied.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMitGlied.Size = New System.Drawing.Size(279, 573)
        Me.DGVMitGlied.TabIndex = 232
        Me.DGVMitGlied.Visible = False
        '
        'BtmSamuebnehm
        '
        Me.BtmSamuebnehm.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSamuebnehm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSamuebnehm.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSamuebnehm.Location = New System.Drawing.Point(584, 691)
        Me.BtmSamuebnehm.Name = "BtmSamuebnehm"
        Me.BtmSamuebnehm.Size = New System.Drawing.Size(191, 27)
        Me.BtmSamuebnehm.TabIndex = 230
        Me.BtmSamuebnehm.Text = "Sammler/in übernehmen"
        Me.BtmSamuebnehm.UseVisualStyleBackColor = False
        Me.BtmSamuebnehm.Visible = False
        '
        'CheBoErstMG
        '
        Me.CheBoErstMG.AutoSize = True
        Me.CheBoErstMG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheBoErstMG.ForeColor = System.Drawing.SystemColors.Window
        Me.CheBoErstMG.Location = New System.Drawing.Point(463, 695)
        Me.CheBoErstMG.Name = "CheBoErstMG"
        Me.CheBoErstMG.Size = New System.Drawing.Size(116, 22)
        Me.CheBoErstMG.TabIndex = 229
        Me.CheBoErstMG.Text = "Erstmitglied"
        Me.CheBoErstMG.UseVisualStyleBackColor = True
        Me.CheBoErstMG.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Column30
        '
        Me.Column30.HeaderText = "ID7"
        Me.Column30.Name = "Column30"
        Me.Column30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column30.Width = 40
        '
        'DGVTeamCP
        '
        Me.DGVTeamCP.BackgroundColor = System.Drawing.Color.DarkCyan
        Me.DGVTeamCP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTeamCP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTeamCP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31})
        Me.DGVTeamCP.Location = New System.Drawing.Point(176, 619)
        Me.DGVTeamCP.Name = "DGVTeamCP"
        Me.DGVTeamCP.RowHeadersWidth = 4
        Me.DGVTeamCP.Size = New System.Drawing.Size(431, 43)
        Me.DGVTeamCP.TabIndex = 228
        Me.DGVTeamCP.Visible = False
        '
        'Column27
        '
        Me.Column27.HeaderText = "ID4"
        Me.Column27.Name = "Column27"
        Me.Column27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column27.Width = 40
        '
        'Column28
        '
        Me.Column28.HeaderText = "ID5"
        Me.Column28.Name = "Column28"
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column28.Width = 40
        '
        'Column29
        '
        Me.Column29.HeaderText = "ID6"
        Me.Column29.Name = "Column29"
        Me.Column29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column29.Width = 40
        '
        'Column31
        '
        Me.Column31.HeaderText = "ID8"
        Me.Column31.Name = "Column31"
        Me.Column31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column31.Width = 40
        '
        'DGVCPList
        '
        Me.DGVCPList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVCPList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVCPList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCPList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column21, Me.Column2, Me.Column17, Me.Column7, Me.Column4, Me.Column5})
        Me.DGVCPList.Location = New System.Drawing.Point(23, 76)
        Me.DGVCPList.MultiSelect = False
        Me.DGVCPList.Name = "DGVCPList"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVCPList.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVCPList.RowHeadersWidth = 4
        Me.DGVCPList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVCPList.Size = New System.Drawing.Size(1025, 581)
        Me.DGVCPList.TabIndex = 204
        '
        'Column21
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column21.HeaderText = "Erstmit-  glied"
        Me.Column21.Name = "Column21"
        Me.Column21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column21.Width = 43
        '
        'Column2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2.Width = 90
        '
        'Column17
        '
        Me.Column17.HeaderText = "Vorname"
        Me.Column17.Name = "Column17"
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column17.Width = 60
        '
        'Column7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column7.HeaderText = "DBV-   ID"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column7.Width = 40
        '
        'Column4
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column4.HeaderText = "CP seit Einreich"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 48
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5.Width = 30
        '
        'BtmCPBeend
        '
        Me.BtmCPBeend.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmCPBeend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmCPBeend.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmCPBeend.Location = New System.Drawing.Point(781, 691)
        Me.BtmCPBeend.Name = "BtmCPBeend"
        Me.BtmCPBeend.Size = New System.Drawing.Size(185, 26)
        Me.BtmCPBeend.TabIndex = 209
        Me.BtmCPBeend.Text = "Neuaufnahme beenden"
        Me.BtmCPBeend.UseVisualStyleBackColor = False
        Me.BtmCPBeend.Visible = False
        '
        'lblListMitCPZu
        '
        Me.lblListMitCPZu.AutoSize = True
        Me.lblListMitCPZu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListMitCPZu.ForeColor = System.Drawing.SystemColors.Window
        Me.lblListMitCPZu.Location = New System.Drawing.Point(1082, 92)
        Me.lblListMitCPZu.Name = "lblListMitCPZu"
        Me.lblListMitCPZu.Size = New System.Drawing.Size(254, 19)
        Me.lblListMitCPZu.TabIndex = 222
        Me.lblListMitCPZu.Text = "Turniere mit Clubpunktevergabe"
        '
        'RTBCPSam
        '
        Me.RTBCPSam.Location = New System.Drawing.Point(931, 683)
        Me.RTBCPSam.Name = "RTBCPSam"
        Me.RTBCPSam.Size = New System.Drawing.Size(465, 48)
        Me.RTBCPSam.TabIndex = 213
        Me.RTBCPSam.Text = ""
        Me.RTBCPSam.Visible = False
        '
        'TBIDDBV
        '
        Me.TBIDDBV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBIDDBV.Location = New System.Drawing.Point(364, 693)
        Me.TBIDDBV.Name = "TBIDDBV"
        Me.TBIDDBV.Size = New System.Drawing.Size(81, 22)
        Me.TBIDDBV.TabIndex = 206
        Me.TBIDDBV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBIDDBV.Visible = False
        '
        'LLIDBV
        '
        Me.LLIDBV.BackColor = System.Drawing.Color.DarkGray
        Me.LLIDBV.ForeColor = System.Drawing.Color.SkyBlue
        Me.LLIDBV.Location = New System.Drawing.Point(364, 665)
        Me.LLIDBV.Name = "LLIDBV"
        Me.LLIDBV.Size = New System.Drawing.Size(81, 25)
        Me.LLIDBV.TabIndex = 210
        Me.LLIDBV.TabStop = True
        Me.LLIDBV.Text = "Link zum DBV"
        Me.LLIDBV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LLIDBV.Visible = False
        '
        'TBName
        '
        Me.TBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBName.Location = New System.Drawing.Point(111, 693)
        Me.TBName.Name = "TBName"
        Me.TBName.Size = New System.Drawing.Size(141, 22)
        Me.TBName.TabIndex = 205
        Me.TBName.Visible = False
        '
        'BtmCPVertUeb
        '
        Me.BtmCPVertUeb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmCPVertUeb.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmCPVertUeb.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmCPVertUeb.Location = New System.Drawing.Point(1058, 39)
        Me.BtmCPVertUeb.Name = "BtmCPVertUeb"
        Me.BtmCPVertUeb.Size = New System.Drawing.Size(315, 40)
        Me.BtmCPVertUeb.TabIndex = 221
        Me.BtmCPVertUeb.Text = "Clubpunkte in die Tabelle übertragen"
        Me.BtmCPVertUeb.UseVisualStyleBackColor = False
        '
        'TBListennr
        '
        Me.TBListennr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBListennr.Location = New System.Drawing.Point(690, 34)
        Me.TBListennr.Name = "TBListennr"
        Me.TBListennr.Size = New System.Drawing.Size(29, 22)
        Me.TBListennr.TabIndex = 220
        Me.TBListennr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblListnummer
        '
        Me.lblListnummer.AutoSize = True
        Me.lblListnummer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListnummer.ForeColor = System.Drawing.SystemColors.Window
        Me.lblListnummer.Location = New System.Drawing.Point(594, 37)
        Me.lblListnummer.Name = "lblListnummer"
        Me.lblListnummer.Size = New System.Drawing.Size(90, 16)
        Me.lblListnummer.TabIndex = 219
        Me.lblListnummer.Text = "Listennummer"
        '
        'TBEinreichjahr
        '
        Me.TBEinreichjahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEinreichjahr.Location = New System.Drawing.Point(510, 32)
        Me.TBEinreichjahr.Name = "TBEinreichjahr"
        Me.TBEinreichjahr.Size = New System.Drawing.Size(57, 22)
        Me.TBEinreichjahr.TabIndex = 218
        Me.TBEinreichjahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBClubpunktlistenname
        '
        Me.TBClubpunktlistenname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBClubpunktlistenname.Location = New System.Drawing.Point(144, 32)
        Me.TBClubpunktlistenname.Name = "TBClubpunktlistenname"
        Me.TBClubpunktlistenname.Size = New System.Drawing.Size(218, 22)
        Me.TBClubpunktlistenname.TabIndex = 215
        '
        'lblListenname
        '
        Me.lblListenname.AutoSize = True
        Me.lblListenname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListenname.ForeColor = System.Drawing.SystemColors.Window
        Me.lblListenname.Location = New System.Drawing.Point(9, 35)
        Me.lblListenname.Name = "lblListenname"
        Me.lblListenname.Size = New System.Drawing.Size(136, 16)
        Me.lblListenname.TabIndex = 214
        Me.lblListenname.Text = "Clubpunktelistenname"
        '
        'DGVCPUebClub
        '
        Me.DGVCPUebClub.BackgroundColor = System.Drawing.Color.DarkCyan
        Me.DGVCPUebClub.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVCPUebClub.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCPUebClub.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column16, Me.Column18, Me.Column19})
        Me.DGVCPUebClub.Location = New System.Drawing.Point(1168, 465)
        Me.DGVCPUebClub.Name = "DGVCPUebClub"
        Me.DGVCPUebClub.ReadOnly = True
        Me.DGVCPUebClub.RowHeadersWidth = 4
        Me.DGVCPUebClub.Size = New System.Drawing.Size(240, 156)
        Me.DGVCPUebClub.TabIndex = 227
        Me.DGVCPUebClub.Visible = False
        '
        'DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem
        '
        Me.DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem.Name = "DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem"
        Me.DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(241, 20)
        Me.DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem.Text = "Die angezeigte Liste in HTML konvertieren"
        '
        'CPSammlerlisteDruckenToolStripMenuItem
        '
        Me.CPSammlerlisteDruckenToolStripMenuItem.Name = "CPSammlerlisteDruckenToolStripMenuItem"
        Me.CPSammlerlisteDruckenToolStripMenuItem.Size = New System.Drawing.Size(153, 20)
        Me.CPSammlerlisteDruckenToolStripMenuItem.Text = "CP-Sammlerliste drucken"
        '
        'ClubpunktelisteBeimDBVEinreichenToolStripMenuItem
        '
        Me.ClubpunktelisteBeimDBVEinreichenToolStripMenuItem.Name = "ClubpunktelisteBeimDBVEinreichenToolStripMenuItem"
        Me.ClubpunktelisteBeimDBVEinreichenToolStripMenuItem.Size = New System.Drawing.Size(222, 20)
        Me.ClubpunktelisteBeimDBVEinreichenToolStripMenuItem.Text = "Clubpunktelisten beim DBV einreichen"
        '
        'CPSammlerinnenEingebenToolStripMenuItem
        '
        Me.CPSammlerinnenEingebenToolStripMenuItem.Name = "CPSammlerinnenEingebenToolStripMenuItem"
        Me.CPSammlerinnenEingebenToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.CPSammlerinnenEingebenToolStripMenuItem.Text = "Neue CP-Sammler/innen aufnehmen"
        '
        'DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem
        '
        Me.DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem.Name = "DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem"
        Me.DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem.Text = "Die aktuelle CP-Sammlerliste öffnen"
        '
        'MitgliederCPSammlerToolStripMenuItem
        '
        Me.MitgliederCPSammlerToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MitgliederCPSammlerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem, Me.CPSammlerinnenEingebenToolStripMenuItem, Me.CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem, Me.EineTurnierspalteEinfügenToolStripMenuItem})
        Me.MitgliederCPSammlerToolStripMenuItem.Name = "MitgliederCPSammlerToolStripMenuItem"
        Me.MitgliederCPSammlerToolStripMenuItem.ShowShortcutKeys = False
        Me.MitgliederCPSammlerToolStripMenuItem.Size = New System.Drawing.Size(230, 20)
        Me.MitgliederCPSammlerToolStripMenuItem.Text = "Die aktuelle CP-Sammlerliste bearbeiten"
        '
        'CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem
        '
        Me.CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem.Name = "CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem"
        Me.CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem.Text = "CP-Sammler/in aus der Mitgliederliste übernehmen"
        '
        'EineTurnierspalteEinfügenToolStripMenuItem
        '
        Me.EineTurnierspalteEinfügenToolStripMenuItem.Name = "EineTurnierspalteEinfügenToolStripMenuItem"
        Me.EineTurnierspalteEinfügenToolStripMenuItem.Size = New System.Drawing.Size(346, 22)
        Me.EineTurnierspalteEinfügenToolStripMenuItem.Text = "Eine Turnierspalte einfügen"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(358, 22)
        Me.BeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(358, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'EineCPSammlerlisteLöschenToolStripMenuItem
        '
        Me.EineCPSammlerlisteLöschenToolStripMenuItem.Name = "EineCPSammlerlisteLöschenToolStripMenuItem"
        Me.EineCPSammlerlisteLöschenToolStripMenuItem.Size = New System.Drawing.Size(358, 22)
        Me.EineCPSammlerlisteLöschenToolStripMenuItem.Text = "Eine CP-Sammlerliste löschen"
        '
        'EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem
        '
        Me.EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem.Name = "EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem"
        Me.EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem.Size = New System.Drawing.Size(358, 22)
        Me.EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem.Text = "Eine vorhandene Clubpunktsammlerliste öffnen"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem, Me.EineCPSammlerlisteLöschenToolStripMenuItem, Me.DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem, Me.SchließenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem
        '
        Me.DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem.Name = "DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem"
        Me.DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem.Size = New System.Drawing.Size(358, 22)
        Me.DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem.Text = "Die CP-Sammlerliste nach Einreichung auf Null setzen"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.ForeColor = System.Drawing.SystemColors.Window
        Me.lblName.Location = New System.Drawing.Point(163, 718)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 207
        Me.lblName.Text = " Name"
        Me.lblName.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.MitgliederCPSammlerToolStripMenuItem, Me.ClubpunktelisteBeimDBVEinreichenToolStripMenuItem, Me.CPSammlerlisteDruckenToolStripMenuItem, Me.DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1572, 24)
        Me.MenuStrip1.TabIndex = 203
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'lblMitglNr
        '
        Me.lblMitglNr.AutoSize = True
        Me.lblMitglNr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMitglNr.Location = New System.Drawing.Point(376, 718)
        Me.lblMitglNr.Name = "lblMitglNr"
        Me.lblMitglNr.Size = New System.Drawing.Size(60, 26)
        Me.lblMitglNr.TabIndex = 208
        Me.lblMitglNr.Text = "Mitglied-Nr " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "im DBV"
        Me.lblMitglNr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMitglNr.Visible = False
        '
        'LiBoLoeschList
        '
        Me.LiBoLoeschList.BackColor = System.Drawing.Color.Azure
        Me.LiBoLoeschList.FormattingEnabled = True
        Me.LiBoLoeschList.Location = New System.Drawing.Point(12, 134)
        Me.LiBoLoeschList.Name = "LiBoLoeschList"
        Me.LiBoLoeschList.Size = New System.Drawing.Size(149, 95)
        Me.LiBoLoeschList.TabIndex = 233
        Me.LiBoLoeschList.Visible = False
        '
        'frmClubpunktsammler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1589, 729)
        Me.Controls.Add(Me.DGVCPUebClub)
        Me.Controls.Add(Me.LiBoCPUebClub)
        Me.Controls.Add(Me.LiBoLoeschList)
        Me.Controls.Add(Me.DGVMitGlied)
        Me.Controls.Add(Me.BtmZurück)
        Me.Controls.Add(Me.LiBoCPListen)
        Me.Controls.Add(Me.lblEinreichjahr)
        Me.Controls.Add(Me.lblVornam)
        Me.Controls.Add(Me.DGVTurList)
        Me.Controls.Add(Me.TBVornam)
        Me.Controls.Add(Me.BtmSamuebnehm)
        Me.Controls.Add(Me.CheBoErstMG)
        Me.Controls.Add(Me.DGVTeamCP)
        Me.Controls.Add(Me.BtmCPBeend)
        Me.Controls.Add(Me.lblListMitCPZu)
        Me.Controls.Add(Me.RTBCPSam)
        Me.Controls.Add(Me.TBIDDBV)
        Me.Controls.Add(Me.LLIDBV)
        Me.Controls.Add(Me.TBName)
        Me.Controls.Add(Me.BtmCPVertUeb)
        Me.Controls.Add(Me.TBListennr)
        Me.Controls.Add(Me.lblListnummer)
        Me.Controls.Add(Me.TBEinreichjahr)
        Me.Controls.Add(Me.TBClubpunktlistenname)
        Me.Controls.Add(Me.lblListenname)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblMitglNr)
        Me.Controls.Add(Me.DGVCPList)
        Me.Name = "frmClubpunktsammler"
        Me.Text = "Die Liste der Clubpunktsammler bearbeiten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVTurList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMitGlied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTeamCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCPList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCPUebClub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
