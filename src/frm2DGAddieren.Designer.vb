Partial Class frm2DGAddieren
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm2DGAddieren))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.ListeNeuAufrufenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiBoTurn1 = New System.Windows.Forms.ListBox()
        Me.LiBoTur2 = New System.Windows.Forms.ListBox()
        Me.ClubpunkteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblList2Info = New System.Windows.Forms.Label()
        Me.Btm2AufAb = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DGV1Duga = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btmzurück = New System.Windows.Forms.Button()
        Me.BtmGesList = New System.Windows.Forms.Button()
        Me.TBa2Mul = New System.Windows.Forms.TextBox()
        Me.lblPkte2 = New System.Windows.Forms.Label()
        Me.lbl50Pro2 = New System.Windows.Forms.Label()
        Me.lbla2Mul = New System.Windows.Forms.Label()
        Me.lblb2Div = New System.Windows.Forms.Label()
        Me.TBb2Div = New System.Windows.Forms.TextBox()
        Me.lblList1Info = New System.Windows.Forms.Label()
        Me.ListeNeuAufrufenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btm1PktAufAb = New System.Windows.Forms.Button()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblb1Div = New System.Windows.Forms.Label()
        Me.Btmok1 = New System.Windows.Forms.Button()
        Me.lbl50Pro1 = New System.Windows.Forms.Label()
        Me.TBa1Mul = New System.Windows.Forms.TextBox()
        Me.DGVGesList = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btmok2 = New System.Windows.Forms.Button()
        Me.TBb1Div = New System.Windows.Forms.TextBox()
        Me.lbla1Mul = New System.Windows.Forms.Label()
        Me.lblPkte1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTBSiegList = New System.Windows.Forms.RichTextBox()
        Me.DGV2Duga = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblProz50ges = New System.Windows.Forms.Label()
        Me.PanAufAb1 = New System.Windows.Forms.Panel()
        Me.PanAufAb2 = New System.Windows.Forms.Panel()
        CType(Me.DGV1Duga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVGesList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGV2Duga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanAufAb1.SuspendLayout()
        Me.PanAufAb2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHilfe
        '
        Me.lblHilfe.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(1352, 42)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(262, 194)
        Me.lblHilfe.TabIndex = 152
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'ListeNeuAufrufenToolStripMenuItem1
        '
        Me.ListeNeuAufrufenToolStripMenuItem1.Name = "ListeNeuAufrufenToolStripMenuItem1"
        Me.ListeNeuAufrufenToolStripMenuItem1.Size = New System.Drawing.Size(126, 20)
        Me.ListeNeuAufrufenToolStripMenuItem1.Text = "2. Liste neu aufrufen"
        '
        'LiBoTurn1
        '
        Me.LiBoTurn1.BackColor = System.Drawing.SystemColors.Window
        Me.LiBoTurn1.FormattingEnabled = True
        Me.LiBoTurn1.Location = New System.Drawing.Point(87, 67)
        Me.LiBoTurn1.Name = "LiBoTurn1"
        Me.LiBoTurn1.Size = New System.Drawing.Size(189, 95)
        Me.LiBoTurn1.TabIndex = 148
        Me.LiBoTurn1.Visible = False
        '
        'LiBoTur2
        '
        Me.LiBoTur2.FormattingEnabled = True
        Me.LiBoTur2.Location = New System.Drawing.Point(469, 67)
        Me.LiBoTur2.Name = "LiBoTur2"
        Me.LiBoTur2.Size = New System.Drawing.Size(189, 95)
        Me.LiBoTur2.TabIndex = 149
        Me.LiBoTur2.Visible = False
        '
        'ClubpunkteToolStripMenuItem
        '
        Me.ClubpunkteToolStripMenuItem.Name = "ClubpunkteToolStripMenuItem"
        Me.ClubpunkteToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ClubpunkteToolStripMenuItem.Text = "Clubpunkte"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem1.Text = "Hilfe"
        '
        'lblList2Info
        '
        Me.lblList2Info.ForeColor = System.Drawing.SystemColors.Window
        Me.lblList2Info.Location = New System.Drawing.Point(480, 42)
        Me.lblList2Info.Name = "lblList2Info"
        Me.lblList2Info.Size = New System.Drawing.Size(189, 23)
        Me.lblList2Info.TabIndex = 151
        Me.lblList2Info.Text = "Das 2. Turnier auswählen"
        Me.lblList2Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btm2AufAb
        '
        Me.Btm2AufAb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm2AufAb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm2AufAb.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm2AufAb.Location = New System.Drawing.Point(478, 64)
        Me.Btm2AufAb.Name = "Btm2AufAb"
        Me.Btm2AufAb.Size = New System.Drawing.Size(168, 32)
        Me.Btm2AufAb.TabIndex = 136
        Me.Btm2AufAb.Text = "2. DG Auf- oder Abwerten"
        Me.Btm2AufAb.UseVisualStyleBackColor = False
        '
        'DGV1Duga
        '
        Me.DGV1Duga.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV1Duga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV1Duga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1Duga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column25, Me.Column18, Me.Column19, Me.Column20, Me.Column17, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30})
        Me.DGV1Duga.Location = New System.Drawing.Point(5, 134)
        Me.DGV1Duga.Name = "DGV1Duga"
        Me.DGV1Duga.RowHeadersWidth = 4
        Me.DGV1Duga.Size = New System.Drawing.Size(370, 584)
        Me.DGV1Duga.TabIndex = 126
        Me.DGV1Duga.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.HeaderText = "Plz"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 33
        '
        'Column2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column2.HeaderText = "PNr"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 37
        '
        'Column3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column3.HeaderText = "Namen"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 220
        '
        'Column4
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column4.HeaderText = "Pkte"
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = False
        Me.Column4.Width = 47
        '
        'Column25
        '
        Me.Column25.HeaderText = "Aufw"
        Me.Column25.Name = "Column25"
        Me.Column25.Visible = False
        '
        'Column18
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column18.HeaderText = "Ges-P"
        Me.Column18.Name = "Column18"
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column18.Width = 50
        '
        'Column19
        '
        Me.Column19.HeaderText = "%"
        Me.Column19.Name = "Column19"
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column19.Visible = False
        '
        'Column20
        '
        Me.Column20.HeaderText = "CP"
        Me.Column20.Name = "Column20"
        Me.Column20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column20.Visible = False
        '
        'Column17
        '
        Me.Column17.HeaderText = "DBVID1"
        Me.Column17.Name = "Column17"
        Me.Column17.Visible = False
        '
        'Column26
        '
        Me.Column26.HeaderText = "DBVID2"
        Me.Column26.Name = "Column26"
        Me.Column26.Visible = False
        '
        'Column27
        '
        Me.Column27.HeaderText = "Aussetz"
        Me.Column27.Name = "Column27"
        Me.Column27.Visible = False
        '
        'Column28
        '
        Me.Column28.HeaderText = "SoPkt"
        Me.Column28.Name = "Column28"
        Me.Column28.Visible = False
        '
        'Column29
        '
        Me.Column29.HeaderText = "60Pro"
        Me.Column29.Name = "Column29"
        Me.Column29.Visible = False
        '
        'Column30
        '
        Me.Column30.HeaderText = "40Pro"
        Me.Column30.Name = "Column30"
        Me.Column30.Visible = False
        '
        'Btmzurück
        '
        Me.Btmzurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmzurück.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmzurück.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmzurück.Location = New System.Drawing.Point(879, 76)
        Me.Btmzurück.Name = "Btmzurück"
        Me.Btmzurück.Size = New System.Drawing.Size(306, 33)
        Me.Btmzurück.TabIndex = 146
        Me.Btmzurück.Text = "Zurück zur Siegerliste des letzten Durchgangs"
        Me.Btmzurück.UseVisualStyleBackColor = False
        '
        'BtmGesList
        '
        Me.BtmGesList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmGesList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmGesList.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmGesList.Location = New System.Drawing.Point(879, 37)
        Me.BtmGesList.Name = "BtmGesList"
        Me.BtmGesList.Size = New System.Drawing.Size(306, 34)
        Me.BtmGesList.TabIndex = 145
        Me.BtmGesList.Text = "1. und 2. Liste addieren"
        Me.BtmGesList.UseVisualStyleBackColor = False
        '
        'TBa2Mul
        '
        Me.TBa2Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBa2Mul.Location = New System.Drawing.Point(135, 2)
        Me.TBa2Mul.Name = "TBa2Mul"
        Me.TBa2Mul.Size = New System.Drawing.Size(31, 22)
        Me.TBa2Mul.TabIndex = 139
        Me.TBa2Mul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPkte2
        '
        Me.lblPkte2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPkte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkte2.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPkte2.Location = New System.Drawing.Point(4, 1)
        Me.lblPkte2.Name = "lblPkte2"
        Me.lblPkte2.Size = New System.Drawing.Size(95, 23)
        Me.lblPkte2.TabIndex = 137
        Me.lblPkte2.Text = "Punkte = * a : b"
        Me.lblPkte2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl50Pro2
        '
        Me.lbl50Pro2.AutoSize = True
        Me.lbl50Pro2.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Pro2.Location = New System.Drawing.Point(681, 37)
        Me.lbl50Pro2.Name = "lbl50Pro2"
        Me.lbl50Pro2.Size = New System.Drawing.Size(39, 13)
        Me.lbl50Pro2.TabIndex = 142
        Me.lbl50Pro2.Text = "Label1"
        Me.lbl50Pro2.Visible = False
        '
        'lbla2Mul
        '
        Me.lbla2Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla2Mul.ForeColor = System.Drawing.SystemColors.Window
        Me.lbla2Mul.Location = New System.Drawing.Point(102, 1)
        Me.lbla2Mul.Name = "lbla2Mul"
        Me.lbla2Mul.Size = New System.Drawing.Size(30, 23)
        Me.lbla2Mul.TabIndex = 138
        Me.lbla2Mul.Text = "a = "
        Me.lbla2Mul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblb2Div
        '
        Me.lblb2Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2Div.ForeColor = System.Drawing.SystemColors.Window
        Me.lblb2Div.Location = New System.Drawing.Point(165, 2)
        Me.lblb2Div.Name = "lblb2Div"
        Me.lblb2Div.Size = New System.Drawing.Size(29, 22)
        Me.lblb2Div.TabIndex = 140
        Me.lblb2Div.Text = "b = "
        Me.lblb2Div.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBb2Div
        '
        Me.TBb2Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBb2Div.Location = New System.Drawing.Point(195, 2)
        Me.TBb2Div.Name = "TBb2Div"
        Me.TBb2Div.Size = New System.Drawing.Size(29, 22)
        Me.TBb2Div.TabIndex = 141
        Me.TBb2Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblList1Info
        '
        Me.lblList1Info.ForeColor = System.Drawing.SystemColors.Window
        Me.lblList1Info.Location = New System.Drawing.Point(84, 41)
        Me.lblList1Info.Name = "lblList1Info"
        Me.lblList1Info.Size = New System.Drawing.Size(189, 20)
        Me.lblList1Info.TabIndex = 150
        Me.lblList1Info.Text = "Das 1. Turnier auswählen"
        Me.lblList1Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListeNeuAufrufenToolStripMenuItem
        '
        Me.ListeNeuAufrufenToolStripMenuItem.Name = "ListeNeuAufrufenToolStripMenuItem"
        Me.ListeNeuAufrufenToolStripMenuItem.Size = New System.Drawing.Size(126, 20)
        Me.ListeNeuAufrufenToolStripMenuItem.Text = "1. Liste neu aufrufen"
        '
        'Btm1PktAufAb
        '
        Me.Btm1PktAufAb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm1PktAufAb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm1PktAufAb.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm1PktAufAb.Location = New System.Drawing.Point(106, 64)
        Me.Btm1PktAufAb.Name = "Btm1PktAufAb"
        Me.Btm1PktAufAb.Size = New System.Drawing.Size(148, 32)
        Me.Btm1PktAufAb.TabIndex = 127
        Me.Btm1PktAufAb.Text = "1. DG Auf- oder Abwerten"
        Me.Btm1PktAufAb.UseVisualStyleBackColor = False
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'lblb1Div
        '
        Me.lblb1Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1Div.ForeColor = System.Drawing.SystemColors.Window
        Me.lblb1Div.Location = New System.Drawing.Point(172, 2)
        Me.lblb1Div.Name = "lblb1Div"
        Me.lblb1Div.Size = New System.Drawing.Size(29, 22)
        Me.lblb1Div.TabIndex = 131
        Me.lblb1Div.Text = "b ="
        Me.lblb1Div.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btmok1
        '
        Me.Btmok1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmok1.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmok1.Location = New System.Drawing.Point(231, 3)
        Me.Btmok1.Name = "Btmok1"
        Me.Btmok1.Size = New System.Drawing.Size(30, 23)
        Me.Btmok1.TabIndex = 134
        Me.Btmok1.Text = "ok"
        Me.Btmok1.UseVisualStyleBackColor = False
        '
        'lbl50Pro1
        '
        Me.lbl50Pro1.AutoSize = True
        Me.lbl50Pro1.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Pro1.Location = New System.Drawing.Point(296, 37)
        Me.lbl50Pro1.Name = "lbl50Pro1"
        Me.lbl50Pro1.Size = New System.Drawing.Size(39, 13)
        Me.lbl50Pro1.TabIndex = 133
        Me.lbl50Pro1.Text = "Label1"
        Me.lbl50Pro1.Visible = False
        '
        'TBa1Mul
        '
        Me.TBa1Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBa1Mul.Location = New System.Drawing.Point(141, 3)
        Me.TBa1Mul.Name = "TBa1Mul"
        Me.TBa1Mul.Size = New System.Drawing.Size(29, 22)
        Me.TBa1Mul.TabIndex = 130
        Me.TBa1Mul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGVGesList
        '
        Me.DGVGesList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVGesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVGesList.ColumnHeadersHeight = 37
        Me.DGVGesList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column21, Me.Column22})
        Me.DGVGesList.Location = New System.Drawing.Point(772, 115)
        Me.DGVGesList.Name = "DGVGesList"
        Me.DGVGesList.RowHeadersWidth = 4
        Me.DGVGesList.Size = New System.Drawing.Size(565, 600)
        Me.DGVGesList.TabIndex = 144
        '
        'Column9
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column9.HeaderText = "Plz"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 33
        '
        'Column10
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column10.HeaderText = "PNr"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 40
        '
        'Column11
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column11.HeaderText = "Namen"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 250
        '
        'Column12
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Format = "N1"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column12.HeaderText = "   Pkt 1.DG"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 47
        '
        'Column13
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column13.HeaderText = "   Pkt  2. DG"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 47
        '
        'Column14
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "N1"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column14.HeaderText = "Ges Pkt"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 47
        '
        'Column15
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column15.HeaderText = "%"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 43
        '
        'Column16
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column16.HeaderText = "CP"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 30
        '
        'Column5
        '
        Me.Column5.HeaderText = "DBVID1"
        Me.Column5.Name = "Column5"
        Me.Column5.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "DBVID2"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        '
        'Column7
        '
        Me.Column7.HeaderText = "Aussetz"
        Me.Column7.Name = "Column7"
        Me.Column7.Visible = False
        '
        'Column8
        '
        DataGridViewCellStyle6.Format = "N1"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column8.HeaderText = "SoPKT"
        Me.Column8.Name = "Column8"
        Me.Column8.Visible = False
        '
        'Column21
        '
        Me.Column21.HeaderText = "60Pro"
        Me.Column21.Name = "Column21"
        Me.Column21.Visible = False
        '
        'Column22
        '
        Me.Column22.HeaderText = "40Pro"
        Me.Column22.Name = "Column22"
        Me.Column22.Visible = False
        '
        'Btmok2
        '
        Me.Btmok2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmok2.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmok2.Location = New System.Drawing.Point(225, 1)
        Me.Btmok2.Name = "Btmok2"
        Me.Btmok2.Size = New System.Drawing.Size(30, 23)
        Me.Btmok2.TabIndex = 143
        Me.Btmok2.Text = "ok"
        Me.Btmok2.UseVisualStyleBackColor = False
        '
        'TBb1Div
        '
        Me.TBb1Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBb1Div.Location = New System.Drawing.Point(200, 3)
        Me.TBb1Div.Name = "TBb1Div"
        Me.TBb1Div.Size = New System.Drawing.Size(29, 22)
        Me.TBb1Div.TabIndex = 132
        Me.TBb1Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbla1Mul
        '
        Me.lbla1Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla1Mul.ForeColor = System.Drawing.SystemColors.Window
        Me.lbla1Mul.Location = New System.Drawing.Point(111, 2)
        Me.lbla1Mul.Name = "lbla1Mul"
        Me.lbla1Mul.Size = New System.Drawing.Size(30, 23)
        Me.lbla1Mul.TabIndex = 129
        Me.lbla1Mul.Text = "a ="
        Me.lbla1Mul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPkte1
        '
        Me.lblPkte1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPkte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkte1.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPkte1.Location = New System.Drawing.Point(11, 1)
        Me.lblPkte1.Name = "lblPkte1"
        Me.lblPkte1.Size = New System.Drawing.Size(95, 23)
        Me.lblPkte1.TabIndex = 128
        Me.lblPkte1.Text = "Punkte = * a : b"
        Me.lblPkte1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.ListeNeuAufrufenToolStripMenuItem, Me.ListeNeuAufrufenToolStripMenuItem1, Me.ClubpunkteToolStripMenuItem, Me.HilfeToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1614, 24)
        Me.MenuStrip1.TabIndex = 125
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(134, 20)
        Me.DruckenToolStripMenuItem.Text = "Gesamt-Liste drucken"
        '
        'RTBSiegList
        '
        Me.RTBSiegList.Location = New System.Drawing.Point(12, 398)
        Me.RTBSiegList.Name = "RTBSiegList"
        Me.RTBSiegList.Size = New System.Drawing.Size(754, 307)
        Me.RTBSiegList.TabIndex = 147
        Me.RTBSiegList.Text = ""
        Me.RTBSiegList.Visible = False
        '
        'DGV2Duga
        '
        Me.DGV2Duga.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV2Duga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV2Duga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2Duga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.DGV2Duga.Location = New System.Drawing.Point(390, 134)
        Me.DGV2Duga.Name = "DGV2Duga"
        Me.DGV2Duga.RowHeadersWidth = 4
        Me.DGV2Duga.Size = New System.Drawing.Size(370, 584)
        Me.DGV2Duga.TabIndex = 126
        Me.DGV2Duga.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn1.HeaderText = "Plz"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 33
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn2.HeaderText = "PNr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 37
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn3.HeaderText = "Namen"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 220
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pkte"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 47
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Aufw"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ges-P"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "%"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "CP"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DBVID1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "DBVID2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Aussetz"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "SoPkt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "60Pro"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "40Pro"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'lblProz50ges
        '
        Me.lblProz50ges.AutoSize = True
        Me.lblProz50ges.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProz50ges.ForeColor = System.Drawing.SystemColors.Window
        Me.lblProz50ges.Location = New System.Drawing.Point(1191, 83)
        Me.lblProz50ges.Name = "lblProz50ges"
        Me.lblProz50ges.Size = New System.Drawing.Size(0, 16)
        Me.lblProz50ges.TabIndex = 153
        Me.lblProz50ges.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProz50ges.Visible = False
        '
        'PanAufAb1
        '
        Me.PanAufAb1.Controls.Add(Me.TBa1Mul)
        Me.PanAufAb1.Controls.Add(Me.lblPkte1)
        Me.PanAufAb1.Controls.Add(Me.lbla1Mul)
        Me.PanAufAb1.Controls.Add(Me.TBb1Div)
        Me.PanAufAb1.Controls.Add(Me.Btmok1)
        Me.PanAufAb1.Controls.Add(Me.lblb1Div)
        Me.PanAufAb1.Location = New System.Drawing.Point(54, 102)
        Me.PanAufAb1.Name = "PanAufAb1"
        Me.PanAufAb1.Size = New System.Drawing.Size(267, 27)
        Me.PanAufAb1.TabIndex = 154
        Me.PanAufAb1.Visible = False
        '
        'PanAufAb2
        '
        Me.PanAufAb2.Controls.Add(Me.lblb2Div)
        Me.PanAufAb2.Controls.Add(Me.Btmok2)
        Me.PanAufAb2.Controls.Add(Me.TBb2Div)
        Me.PanAufAb2.Controls.Add(Me.lbla2Mul)
        Me.PanAufAb2.Controls.Add(Me.lblPkte2)
        Me.PanAufAb2.Controls.Add(Me.TBa2Mul)
        Me.PanAufAb2.Location = New System.Drawing.Point(439, 105)
        Me.PanAufAb2.Name = "PanAufAb2"
        Me.PanAufAb2.Size = New System.Drawing.Size(266, 24)
        Me.PanAufAb2.TabIndex = 155
        Me.PanAufAb2.Visible = False
        '
        'frm2DGAddieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1234, 729)
        Me.Controls.Add(Me.LiBoTur2)
        Me.Controls.Add(Me.LiBoTurn1)
        Me.Controls.Add(Me.DGV2Duga)
        Me.Controls.Add(Me.PanAufAb1)
        Me.Controls.Add(Me.lblProz50ges)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.lblList2Info)
        Me.Controls.Add(Me.Btm2AufAb)
        Me.Controls.Add(Me.DGV1Duga)
        Me.Controls.Add(Me.Btmzurück)
        Me.Controls.Add(Me.BtmGesList)
        Me.Controls.Add(Me.lbl50Pro2)
        Me.Controls.Add(Me.lblList1Info)
        Me.Controls.Add(Me.Btm1PktAufAb)
        Me.Controls.Add(Me.lbl50Pro1)
        Me.Controls.Add(Me.DGVGesList)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RTBSiegList)
        Me.Controls.Add(Me.PanAufAb2)
        Me.Name = "frm2DGAddieren"
        Me.Text = "2 Durchgänge addierenen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGV1Duga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVGesList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGV2Duga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanAufAb1.ResumeLayout(False)
        Me.PanAufAb1.PerformLayout()
        Me.PanAufAb2.ResumeLayout(False)
        Me.PanAufAb2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
