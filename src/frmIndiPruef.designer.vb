Partial Class frmIndiPruef
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGVAussetz = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVTiLaufIndi = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBRundAusIndi = New System.Windows.Forms.TextBox()
        Me.TBTiLau = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblIndiTurnier = New System.Windows.Forms.Label()
        Me.lblTurAuswahl = New System.Windows.Forms.Label()
        Me.CBTurAuswahl = New System.Windows.Forms.ComboBox()
        Me.DGVPruefBoard = New System.Windows.Forms.DataGridView()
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
        Me.BtmErstRund = New System.Windows.Forms.Button()
        Me.BtmLetztRunde = New System.Windows.Forms.Button()
        Me.BtmWerSetzAus = New System.Windows.Forms.Button()
        Me.DGVAusza = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGVAussetz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTiLaufIndi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVPruefBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVAusza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVAussetz
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Blue
        Me.DGVAussetz.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVAussetz.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVAussetz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVAussetz.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVAussetz.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DGVAussetz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAussetz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28})
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVAussetz.DefaultCellStyle = DataGridViewCellStyle45
        Me.DGVAussetz.Location = New System.Drawing.Point(359, 142)
        Me.DGVAussetz.Name = "DGVAussetz"
        Me.DGVAussetz.RowHeadersWidth = 4
        Me.DGVAussetz.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVAussetz.Size = New System.Drawing.Size(515, 622)
        Me.DGVAussetz.TabIndex = 223
        '
        'Column15
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column15.HeaderText = "Ru1"
        Me.Column15.Name = "Column15"
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column15.Width = 35
        '
        'Column16
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column16.HeaderText = "Ru2"
        Me.Column16.Name = "Column16"
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column16.Width = 35
        '
        'Column17
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column17.HeaderText = "Ru3"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 35
        '
        'Column18
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column18.HeaderText = "Ru4"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 35
        '
        'Column19
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column19.HeaderText = "Ru5"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 35
        '
        'Column20
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column20.HeaderText = "Ru6"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 35
        '
        'Column21
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column21.HeaderText = "Ru7"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 35
        '
        'Column22
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column22.HeaderText = "Ru8"
        Me.Column22.Name = "Column22"
        Me.Column22.Width = 35
        '
        'Column23
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column23.HeaderText = "Ru9"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 35
        '
        'Column24
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column24.HeaderText = "Ru10"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 35
        '
        'Column25
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column25.HeaderText = "Ru11"
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 35
        '
        'Column26
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column26.HeaderText = "Ru12"
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 35
        '
        'Column27
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column27.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column27.HeaderText = "Ru13"
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 35
        '
        'Column28
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column28.HeaderText = "Ru14"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 35
        '
        'DGVTiLaufIndi
        '
        Me.DGVTiLaufIndi.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLaufIndi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLaufIndi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLaufIndi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        Me.DGVTiLaufIndi.Location = New System.Drawing.Point(3, 142)
        Me.DGVTiLaufIndi.Name = "DGVTiLaufIndi"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVTiLaufIndi.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DGVTiLaufIndi.RowHeadersWidth = 4
        Me.DGVTiLaufIndi.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVTiLaufIndi.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DGVTiLaufIndi.Size = New System.Drawing.Size(354, 418)
        Me.DGVTiLaufIndi.TabIndex = 217
        '
        'Column8
        '
        Me.Column8.HeaderText = "Runde"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 50
        '
        'Column9
        '
        Me.Column9.HeaderText = "Tisch"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "Nord"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 45
        '
        'Column11
        '
        Me.Column11.HeaderText = "Sued"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 45
        '
        'Column12
        '
        Me.Column12.HeaderText = "Ost"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 45
        '
        'Column13
        '
        Me.Column13.HeaderText = "West"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 45
        '
        'Column14
        '
        Me.Column14.HeaderText = "Board"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 45
        '
        'TBRundAusIndi
        '
        Me.TBRundAusIndi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRundAusIndi.Location = New System.Drawing.Point(524, 84)
        Me.TBRundAusIndi.Name = "TBRundAusIndi"
        Me.TBRundAusIndi.Size = New System.Drawing.Size(40, 26)
        Me.TBRundAusIndi.TabIndex = 221
        Me.TBRundAusIndi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBTiLau
        '
        Me.TBTiLau.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTiLau.Location = New System.Drawing.Point(466, 84)
        Me.TBTiLau.Name = "TBTiLau"
        Me.TBTiLau.Size = New System.Drawing.Size(40, 26)
        Me.TBTiLau.TabIndex = 219
        Me.TBTiLau.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1509, 24)
        Me.MenuStrip1.TabIndex = 224
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeiteSchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'SeiteSchließenToolStripMenuItem
        '
        Me.SeiteSchließenToolStripMenuItem.Name = "SeiteSchließenToolStripMenuItem"
        Me.SeiteSchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SeiteSchließenToolStripMenuItem.Text = "Seite schließen"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'lblIndiTurnier
        '
        Me.lblIndiTurnier.AutoSize = True
        Me.lblIndiTurnier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndiTurnier.ForeColor = System.Drawing.SystemColors.Window
        Me.lblIndiTurnier.Location = New System.Drawing.Point(21, 48)
        Me.lblIndiTurnier.Name = "lblIndiTurnier"
        Me.lblIndiTurnier.Size = New System.Drawing.Size(318, 24)
        Me.lblIndiTurnier.TabIndex = 227
        Me.lblIndiTurnier.Text = "Individualturnier - Prüfroutinen"
        '
        'lblTurAuswahl
        '
        Me.lblTurAuswahl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurAuswahl.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurAuswahl.Location = New System.Drawing.Point(13, 86)
        Me.lblTurAuswahl.Name = "lblTurAuswahl"
        Me.lblTurAuswahl.Size = New System.Drawing.Size(169, 23)
        Me.lblTurAuswahl.TabIndex = 226
        Me.lblTurAuswahl.Text = "Das Turnier auswählen"
        Me.lblTurAuswahl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBTurAuswahl
        '
        Me.CBTurAuswahl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTurAuswahl.FormattingEnabled = True
        Me.CBTurAuswahl.Items.AddRange(New Object() {"8 Spieler, 7 Runden", "9 Spieler, 9 Runden", "10 Spieler, 10 Runden", "12 Spieler, 11 Runden", "13 Spieler, 13 Runden", "16 Spieler, 12 Runden", "17 Spieler, 13 Runden", "20 Spieler, 10 Runden", "21 Spieler, 10 Runden", "24 Spieler, 12 Runden", "25 Spieler, 10 Runden", "26 Spieler, 13 Runden", "28 Spieler, 7 Runden", "30 Spieler, 10 Runden", "32 Spieler, 10 Runden", "33 Spieler, 11 Runden", "34 Spieler, 11 Runden", "35 Spieler, 11 Runden", "36 Spieler, 11 Runden", "37 Spieler, 12 Runden", "38 Spieler, 12 Runden", "39 Spieler, 12 Runden", "40 Spieler, 13 Runden", "41 Spieler, 13 Runden", "42 Spieler, 13 Runden", "43 Spieler, 13 Runden", "44 Spieler, 11 Runden", "45 Spieler, 11 Runden", "46 Spieler, 11 Runden", "47 Spieler, 11 Runden", "48 Spieler, 12 Runden", "49 Spieler, 12 Runden", "50 Spieler, 12 Runden", "51 Spieler, 12 Runden", "52 Spieler, 13 Runden", "53 Spieler, 13 Runden", "54 Spieler, 13 Runden", "55 Spieler, 13 Runden", "56 Spieler, 12 Runden"})
        Me.CBTurAuswahl.Location = New System.Drawing.Point(199, 84)
        Me.CBTurAuswahl.MaxDropDownItems = 45
        Me.CBTurAuswahl.Name = "CBTurAuswahl"
        Me.CBTurAuswahl.Size = New System.Drawing.Size(248, 26)
        Me.CBTurAuswahl.TabIndex = 225
        '
        'DGVPruefBoard
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Blue
        Me.DGVPruefBoard.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVPruefBoard.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVPruefBoard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVPruefBoard.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVPruefBoard.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DGVPruefBoard.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVPruefBoard.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVPruefBoard.DefaultCellStyle = DataGridViewCellStyle38
        Me.DGVPruefBoard.Location = New System.Drawing.Point(880, 142)
        Me.DGVPruefBoard.Name = "DGVPruefBoard"
        Me.DGVPruefBoard.RowHeadersWidth = 4
        Me.DGVPruefBoard.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVPruefBoard.Size = New System.Drawing.Size(515, 622)
        Me.DGVPruefBoard.TabIndex = 223
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn1.HeaderText = "Bo1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bo2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Width = 35
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn3.HeaderText = "Bo3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 35
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn4.HeaderText = "Bo4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 35
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bo5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 35
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bo6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 35
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn7.HeaderText = "Bo7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 35
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bo8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 35
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn9.HeaderText = "Bo9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 35
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn10.HeaderText = "Bo10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 35
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn11.HeaderText = "Bo11"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 35
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn12.HeaderText = "Bo12"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn13.HeaderText = "Bo13"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 35
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn14.HeaderText = "Bo14"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 35
        '
        'BtmErstRund
        '
        Me.BtmErstRund.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmErstRund.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmErstRund.Location = New System.Drawing.Point(634, 48)
        Me.BtmErstRund.Name = "BtmErstRund"
        Me.BtmErstRund.Size = New System.Drawing.Size(210, 39)
        Me.BtmErstRund.TabIndex = 228
        Me.BtmErstRund.Text = "1. Runde sortieren"
        Me.BtmErstRund.UseVisualStyleBackColor = False
        '
        'BtmLetztRunde
        '
        Me.BtmLetztRunde.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLetztRunde.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLetztRunde.Location = New System.Drawing.Point(897, 48)
        Me.BtmLetztRunde.Name = "BtmLetztRunde"
        Me.BtmLetztRunde.Size = New System.Drawing.Size(210, 39)
        Me.BtmLetztRunde.TabIndex = 228
        Me.BtmLetztRunde.Text = "Letzte Runde sortieren"
        Me.BtmLetztRunde.UseVisualStyleBackColor = False
        '
        'BtmWerSetzAus
        '
        Me.BtmWerSetzAus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmWerSetzAus.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmWerSetzAus.Location = New System.Drawing.Point(593, 93)
        Me.BtmWerSetzAus.Name = "BtmWerSetzAus"
        Me.BtmWerSetzAus.Size = New System.Drawing.Size(210, 41)
        Me.BtmWerSetzAus.TabIndex = 229
        Me.BtmWerSetzAus.Text = "Wer setzt aus"
        Me.BtmWerSetzAus.UseVisualStyleBackColor = False
        '
        'DGVAusza
        '
        Me.DGVAusza.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVAusza.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVAusza.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVAusza.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DGVAusza.Location = New System.Drawing.Point(1401, 142)
        Me.DGVAusza.Name = "DGVAusza"
        Me.DGVAusza.RowHeadersWidth = 4
        Me.DGVAusza.Size = New System.Drawing.Size(128, 622)
        Me.DGVAusza.TabIndex = 231
        '
        'Column1
        '
        Me.Column1.HeaderText = "Ru"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 24
        '
        'Column2
        '
        Me.Column2.HeaderText = "a"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 25
        '
        'Column3
        '
        Me.Column3.HeaderText = "b"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 25
        '
        'Column4
        '
        Me.Column4.HeaderText = "c"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 25
        '
        'frmIndiPruef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1509, 729)
        Me.Controls.Add(Me.DGVAusza)
        Me.Controls.Add(Me.BtmWerSetzAus)
        Me.Controls.Add(Me.BtmLetztRunde)
        Me.Controls.Add(Me.BtmErstRund)
        Me.Controls.Add(Me.lblIndiTurnier)
        Me.Controls.Add(Me.lblTurAuswahl)
        Me.Controls.Add(Me.CBTurAuswahl)
        Me.Controls.Add(Me.DGVPruefBoard)
        Me.Controls.Add(Me.DGVAussetz)
        Me.Controls.Add(Me.DGVTiLaufIndi)
        Me.Controls.Add(Me.TBRundAusIndi)
        Me.Controls.Add(Me.TBTiLau)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmIndiPruef"
        Me.Text = "frmIndiPruef"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVAussetz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTiLaufIndi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVPruefBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVAusza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
