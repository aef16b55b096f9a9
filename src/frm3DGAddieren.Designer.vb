Partial Class frm3DGAddieren
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3DGAddieren))
        Me.ListeNeuAufrufenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListeNeuAufrufenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ListeNeuAufrufenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LiBoTurn3 = New System.Windows.Forms.ListBox
        Me.LiBoTurn1 = New System.Windows.Forms.ListBox
        Me.lblTurdrei = New System.Windows.Forms.Label
        Me.lblTurzwei = New System.Windows.Forms.Label
        Me.lblTureins = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.lbl50Pro1 = New System.Windows.Forms.Label
        Me.TBa1Mul = New System.Windows.Forms.TextBox
        Me.lbla1Mul = New System.Windows.Forms.Label
        Me.Btmok3 = New System.Windows.Forms.Button
        Me.TBb1Div = New System.Windows.Forms.TextBox
        Me.lblb1Div = New System.Windows.Forms.Label
        Me.Btmok1 = New System.Windows.Forms.Button
        Me.Btm1PktAufAb = New System.Windows.Forms.Button
        Me.RTBSiegList = New System.Windows.Forms.RichTextBox
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LiBoTurn2 = New System.Windows.Forms.ListBox
        Me.DGVGesList = New System.Windows.Forms.DataGridView
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblb2Div = New System.Windows.Forms.Label
        Me.lbl50Pro2 = New System.Windows.Forms.Label
        Me.TBa2Mul = New System.Windows.Forms.TextBox
        Me.lblPkte2 = New System.Windows.Forms.Label
        Me.Btmzurück = New System.Windows.Forms.Button
        Me.BtmGesList = New System.Windows.Forms.Button
        Me.TBb3Div = New System.Windows.Forms.TextBox
        Me.lblb3Div = New System.Windows.Forms.Label
        Me.lbl50Pro3 = New System.Windows.Forms.Label
        Me.TBb2Div = New System.Windows.Forms.TextBox
        Me.TBa3Mul = New System.Windows.Forms.TextBox
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblPkte1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ClubpunkteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Btmok2 = New System.Windows.Forms.Button
        Me.lblPkte3 = New System.Windows.Forms.Label
        Me.lbla3Mul = New System.Windows.Forms.Label
        Me.lbla2Mul = New System.Windows.Forms.Label
        Me.Btm2AufAb = New System.Windows.Forms.Button
        Me.Btm3AufAb = New System.Windows.Forms.Button
        Me.PanAufAb1 = New System.Windows.Forms.Panel
        Me.PanAufAb2 = New System.Windows.Forms.Panel
        Me.PanAufAb3 = New System.Windows.Forms.Panel
        Me.DGV1Duga = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV2Duga = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV3Duga = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblHilfe = New System.Windows.Forms.Label
        CType(Me.DGVGesList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.PanAufAb1.SuspendLayout()
        Me.PanAufAb2.SuspendLayout()
        Me.PanAufAb3.SuspendLayout()
        CType(Me.DGV1Duga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV2Duga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV3Duga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListeNeuAufrufenToolStripMenuItem
        '
        Me.ListeNeuAufrufenToolStripMenuItem.Name = "ListeNeuAufrufenToolStripMenuItem"
        Me.ListeNeuAufrufenToolStripMenuItem.Size = New System.Drawing.Size(126, 20)
        Me.ListeNeuAufrufenToolStripMenuItem.Text = "1. Liste neu aufrufen"
        '
        'ListeNeuAufrufenToolStripMenuItem2
        '
        Me.ListeNeuAufrufenToolStripMenuItem2.Name = "ListeNeuAufrufenToolStripMenuItem2"
        Me.ListeNeuAufrufenToolStripMenuItem2.Size = New System.Drawing.Size(126, 20)
        Me.ListeNeuAufrufenToolStripMenuItem2.Text = "3. Liste neu aufrufen"
        '
        'ListeNeuAufrufenToolStripMenuItem1
        '
        Me.ListeNeuAufrufenToolStripMenuItem1.Name = "ListeNeuAufrufenToolStripMenuItem1"
        Me.ListeNeuAufrufenToolStripMenuItem1.Size = New System.Drawing.Size(126, 20)
        Me.ListeNeuAufrufenToolStripMenuItem1.Text = "2. Liste neu aufrufen"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(134, 20)
        Me.DruckenToolStripMenuItem.Text = "Gesamt-Liste drucken"
        '
        'LiBoTurn3
        '
        Me.LiBoTurn3.FormattingEnabled = True
        Me.LiBoTurn3.Location = New System.Drawing.Point(577, 62)
        Me.LiBoTurn3.Name = "LiBoTurn3"
        Me.LiBoTurn3.Size = New System.Drawing.Size(196, 95)
        Me.LiBoTurn3.TabIndex = 183
        '
        'LiBoTurn1
        '
        Me.LiBoTurn1.FormattingEnabled = True
        Me.LiBoTurn1.Location = New System.Drawing.Point(40, 62)
        Me.LiBoTurn1.Name = "LiBoTurn1"
        Me.LiBoTurn1.Size = New System.Drawing.Size(189, 95)
        Me.LiBoTurn1.TabIndex = 181
        '
        'lblTurdrei
        '
        Me.lblTurdrei.AutoSize = True
        Me.lblTurdrei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurdrei.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurdrei.Location = New System.Drawing.Point(608, 36)
        Me.lblTurdrei.Name = "lblTurdrei"
        Me.lblTurdrei.Size = New System.Drawing.Size(147, 15)
        Me.lblTurdrei.TabIndex = 180
        Me.lblTurdrei.Text = "Das 3. Turnier auswählen"
        '
        'lblTurzwei
        '
        Me.lblTurzwei.AutoSize = True
        Me.lblTurzwei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurzwei.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurzwei.Location = New System.Drawing.Point(324, 36)
        Me.lblTurzwei.Name = "lblTurzwei"
        Me.lblTurzwei.Size = New System.Drawing.Size(147, 15)
        Me.lblTurzwei.TabIndex = 179
        Me.lblTurzwei.Text = "Das 2. Turnier auswählen"
        '
        'lblTureins
        '
        Me.lblTureins.AutoSize = True
        Me.lblTureins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTureins.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTureins.Location = New System.Drawing.Point(49, 35)
        Me.lblTureins.Name = "lblTureins"
        Me.lblTureins.Size = New System.Drawing.Size(147, 15)
        Me.lblTureins.TabIndex = 178
        Me.lblTureins.Text = "Das 1. Turnier auswählen"
        '
        'lbl50Pro1
        '
        Me.lbl50Pro1.AutoSize = True
        Me.lbl50Pro1.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Pro1.Location = New System.Drawing.Point(230, 34)
        Me.lbl50Pro1.Name = "lbl50Pro1"
        Me.lbl50Pro1.Size = New System.Drawing.Size(39, 13)
        Me.lbl50Pro1.TabIndex = 154
        Me.lbl50Pro1.Text = "Label1"
        Me.lbl50Pro1.Visible = False
        '
        'TBa1Mul
        '
        Me.TBa1Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBa1Mul.Location = New System.Drawing.Point(130, 4)
        Me.TBa1Mul.Name = "TBa1Mul"
        Me.TBa1Mul.Size = New System.Drawing.Size(27, 22)
        Me.TBa1Mul.TabIndex = 151
        Me.TBa1Mul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbla1Mul
        '
        Me.lbla1Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla1Mul.ForeColor = System.Drawing.SystemColors.Window
        Me.lbla1Mul.Location = New System.Drawing.Point(102, 4)
        Me.lbla1Mul.Name = "lbla1Mul"
        Me.lbla1Mul.Size = New System.Drawing.Size(29, 23)
        Me.lbla1Mul.TabIndex = 150
        Me.lbla1Mul.Text = "a ="
        Me.lbla1Mul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btmok3
        '
        Me.Btmok3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmok3.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmok3.Location = New System.Drawing.Point(224, 4)
        Me.Btmok3.Name = "Btmok3"
        Me.Btmok3.Size = New System.Drawing.Size(30, 24)
        Me.Btmok3.TabIndex = 172
        Me.Btmok3.Text = "ok"
        Me.Btmok3.UseVisualStyleBackColor = False
        '
        'TBb1Div
        '
        Me.TBb1Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBb1Div.Location = New System.Drawing.Point(190, 4)
        Me.TBb1Div.Name = "TBb1Div"
        Me.TBb1Div.Size = New System.Drawing.Size(28, 22)
        Me.TBb1Div.TabIndex = 153
        Me.TBb1Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblb1Div
        '
        Me.lblb1Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1Div.ForeColor = System.Drawing.SystemColors.Window
        Me.lblb1Div.Location = New System.Drawing.Point(162, 3)
        Me.lblb1Div.Name = "lblb1Div"
        Me.lblb1Div.Size = New System.Drawing.Size(30, 22)
        Me.lblb1Div.TabIndex = 152
        Me.lblb1Div.Text = "b ="
        Me.lblb1Div.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btmok1
        '
        Me.Btmok1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmok1.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmok1.Location = New System.Drawing.Point(224, 4)
        Me.Btmok1.Name = "Btmok1"
        Me.Btmok1.Size = New System.Drawing.Size(28, 23)
        Me.Btmok1.TabIndex = 155
        Me.Btmok1.Text = "ok"
        Me.Btmok1.UseVisualStyleBackColor = False
        '
        'Btm1PktAufAb
        '
        Me.Btm1PktAufAb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm1PktAufAb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm1PktAufAb.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm1PktAufAb.Location = New System.Drawing.Point(48, 61)
        Me.Btm1PktAufAb.Name = "Btm1PktAufAb"
        Me.Btm1PktAufAb.Size = New System.Drawing.Size(148, 32)
        Me.Btm1PktAufAb.TabIndex = 148
        Me.Btm1PktAufAb.Text = "1. DG Auf- oder Abwerten"
        Me.Btm1PktAufAb.UseVisualStyleBackColor = False
        '
        'RTBSiegList
        '
        Me.RTBSiegList.Location = New System.Drawing.Point(27, 446)
        Me.RTBSiegList.Name = "RTBSiegList"
        Me.RTBSiegList.Size = New System.Drawing.Size(1037, 234)
        Me.RTBSiegList.TabIndex = 177
        Me.RTBSiegList.Text = ""
        Me.RTBSiegList.Visible = False
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'LiBoTurn2
        '
        Me.LiBoTurn2.FormattingEnabled = True
        Me.LiBoTurn2.Location = New System.Drawing.Point(298, 62)
        Me.LiBoTurn2.Name = "LiBoTurn2"
        Me.LiBoTurn2.Size = New System.Drawing.Size(197, 95)
        Me.LiBoTurn2.TabIndex = 182
        '
        'DGVGesList
        '
        Me.DGVGesList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVGesList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVGesList.ColumnHeadersHeight = 37
        Me.DGVGesList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column17, Me.Column14, Me.Column15, Me.Column16, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column21, Me.Column22})
        Me.DGVGesList.Location = New System.Drawing.Point(825, 118)
        Me.DGVGesList.Name = "DGVGesList"
        Me.DGVGesList.RowHeadersWidth = 4
        Me.DGVGesList.Size = New System.Drawing.Size(582, 600)
        Me.DGVGesList.TabIndex = 174
        '
        'Column9
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column9.HeaderText = "Plz"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column9.Width = 33
        '
        'Column10
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column10.HeaderText = "PNr"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column10.Width = 40
        '
        'Column11
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column11.HeaderText = "Namen"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column11.Width = 220
        '
        'Column12
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column12.HeaderText = "   Pkt 1.DG"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column12.Width = 47
        '
        'Column13
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column13.HeaderText = "   Pkt  2. DG"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column13.Width = 47
        '
        'Column17
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column17.HeaderText = "   Pkte 3.DG"
        Me.Column17.Name = "Column17"
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column17.Width = 45
        '
        'Column14
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N1"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column14.HeaderText = "Ges Pkt"
        Me.Column14.Name = "Column14"
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column14.Width = 55
        '
        'Column15
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column15.HeaderText = "%"
        Me.Column15.Name = "Column15"
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column15.Width = 43
        '
        'Column16
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column16.HeaderText = "CP"
        Me.Column16.Name = "Column16"
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column16.Width = 35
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
        Me.Column8.HeaderText = "SoPkt"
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
        'lblb2Div
        '
        Me.lblb2Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2Div.ForeColor = System.Drawing.SystemColors.Window
        Me.lblb2Div.Location = New System.Drawing.Point(165, 2)
        Me.lblb2Div.Name = "lblb2Div"
        Me.lblb2Div.Size = New System.Drawing.Size(29, 22)
        Me.lblb2Div.TabIndex = 166
        Me.lblb2Div.Text = "b = "
        Me.lblb2Div.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblb2Div.Visible = False
        '
        'lbl50Pro2
        '
        Me.lbl50Pro2.AutoSize = True
        Me.lbl50Pro2.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Pro2.Location = New System.Drawing.Point(522, 34)
        Me.lbl50Pro2.Name = "lbl50Pro2"
        Me.lbl50Pro2.Size = New System.Drawing.Size(39, 13)
        Me.lbl50Pro2.TabIndex = 170
        Me.lbl50Pro2.Text = "Label1"
        Me.lbl50Pro2.Visible = False
        '
        'TBa2Mul
        '
        Me.TBa2Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBa2Mul.Location = New System.Drawing.Point(135, 2)
        Me.TBa2Mul.Name = "TBa2Mul"
        Me.TBa2Mul.Size = New System.Drawing.Size(31, 22)
        Me.TBa2Mul.TabIndex = 165
        Me.TBa2Mul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBa2Mul.Visible = False
        '
        'lblPkte2
        '
        Me.lblPkte2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPkte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkte2.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPkte2.Location = New System.Drawing.Point(4, 1)
        Me.lblPkte2.Name = "lblPkte2"
        Me.lblPkte2.Size = New System.Drawing.Size(95, 23)
        Me.lblPkte2.TabIndex = 161
        Me.lblPkte2.Text = "Punkte = * a : b"
        Me.lblPkte2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPkte2.Visible = False
        '
        'Btmzurück
        '
        Me.Btmzurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmzurück.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmzurück.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmzurück.Location = New System.Drawing.Point(930, 68)
        Me.Btmzurück.Name = "Btmzurück"
        Me.Btmzurück.Size = New System.Drawing.Size(306, 33)
        Me.Btmzurück.TabIndex = 176
        Me.Btmzurück.Text = "Zurück zur Siegerliste des letzten Durchgangs"
        Me.Btmzurück.UseVisualStyleBackColor = False
        '
        'BtmGesList
        '
        Me.BtmGesList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmGesList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmGesList.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmGesList.Location = New System.Drawing.Point(930, 28)
        Me.BtmGesList.Name = "BtmGesList"
        Me.BtmGesList.Size = New System.Drawing.Size(306, 34)
        Me.BtmGesList.TabIndex = 175
        Me.BtmGesList.Text = "1. +  2. +  3. Listen addieren"
        Me.BtmGesList.UseVisualStyleBackColor = False
        '
        'TBb3Div
        '
        Me.TBb3Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBb3Div.Location = New System.Drawing.Point(194, 5)
        Me.TBb3Div.Name = "TBb3Div"
        Me.TBb3Div.Size = New System.Drawing.Size(29, 22)
        Me.TBb3Div.TabIndex = 169
        Me.TBb3Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblb3Div
        '
        Me.lblb3Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb3Div.ForeColor = System.Drawing.SystemColors.Window
        Me.lblb3Div.Location = New System.Drawing.Point(164, 5)
        Me.lblb3Div.Name = "lblb3Div"
        Me.lblb3Div.Size = New System.Drawing.Size(29, 22)
        Me.lblb3Div.TabIndex = 167
        Me.lblb3Div.Text = "b = "
        Me.lblb3Div.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl50Pro3
        '
        Me.lbl50Pro3.AutoSize = True
        Me.lbl50Pro3.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Pro3.Location = New System.Drawing.Point(780, 35)
        Me.lbl50Pro3.Name = "lbl50Pro3"
        Me.lbl50Pro3.Size = New System.Drawing.Size(39, 13)
        Me.lbl50Pro3.TabIndex = 171
        Me.lbl50Pro3.Text = "Label1"
        Me.lbl50Pro3.Visible = False
        '
        'TBb2Div
        '
        Me.TBb2Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBb2Div.Location = New System.Drawing.Point(195, 2)
        Me.TBb2Div.Name = "TBb2Div"
        Me.TBb2Div.Size = New System.Drawing.Size(29, 22)
        Me.TBb2Div.TabIndex = 168
        Me.TBb2Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBb2Div.Visible = False
        '
        'TBa3Mul
        '
        Me.TBa3Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBa3Mul.Location = New System.Drawing.Point(134, 5)
        Me.TBa3Mul.Name = "TBa3Mul"
        Me.TBa3Mul.Size = New System.Drawing.Size(31, 22)
        Me.TBa3Mul.TabIndex = 164
        Me.TBa3Mul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'lblPkte1
        '
        Me.lblPkte1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPkte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkte1.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPkte1.Location = New System.Drawing.Point(3, 2)
        Me.lblPkte1.Name = "lblPkte1"
        Me.lblPkte1.Size = New System.Drawing.Size(97, 23)
        Me.lblPkte1.TabIndex = 149
        Me.lblPkte1.Text = "Punkte = * a : b"
        Me.lblPkte1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.ListeNeuAufrufenToolStripMenuItem, Me.ListeNeuAufrufenToolStripMenuItem1, Me.ListeNeuAufrufenToolStripMenuItem2, Me.ClubpunkteToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1407, 24)
        Me.MenuStrip1.TabIndex = 146
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ClubpunkteToolStripMenuItem
        '
        Me.ClubpunkteToolStripMenuItem.Name = "ClubpunkteToolStripMenuItem"
        Me.ClubpunkteToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ClubpunkteToolStripMenuItem.Text = "Clubpunkte"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'Btmok2
        '
        Me.Btmok2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmok2.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmok2.Location = New System.Drawing.Point(225, 1)
        Me.Btmok2.Name = "Btmok2"
        Me.Btmok2.Size = New System.Drawing.Size(30, 24)
        Me.Btmok2.TabIndex = 173
        Me.Btmok2.Text = "ok"
        Me.Btmok2.UseVisualStyleBackColor = False
        Me.Btmok2.Visible = False
        '
        'lblPkte3
        '
        Me.lblPkte3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPkte3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPkte3.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPkte3.Location = New System.Drawing.Point(3, 4)
        Me.lblPkte3.Name = "lblPkte3"
        Me.lblPkte3.Size = New System.Drawing.Size(95, 23)
        Me.lblPkte3.TabIndex = 160
        Me.lblPkte3.Text = "Punkte = * a : b"
        Me.lblPkte3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbla3Mul
        '
        Me.lbla3Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla3Mul.ForeColor = System.Drawing.SystemColors.Window
        Me.lbla3Mul.Location = New System.Drawing.Point(101, 4)
        Me.lbla3Mul.Name = "lbla3Mul"
        Me.lbla3Mul.Size = New System.Drawing.Size(30, 23)
        Me.lbla3Mul.TabIndex = 163
        Me.lbla3Mul.Text = "a = "
        Me.lbla3Mul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbla2Mul
        '
        Me.lbla2Mul.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla2Mul.ForeColor = System.Drawing.SystemColors.Window
        Me.lbla2Mul.Location = New System.Drawing.Point(102, 1)
        Me.lbla2Mul.Name = "lbla2Mul"
        Me.lbla2Mul.Size = New System.Drawing.Size(30, 23)
        Me.lbla2Mul.TabIndex = 162
        Me.lbla2Mul.Text = "a = "
        Me.lbla2Mul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbla2Mul.Visible = False
        '
        'Btm2AufAb
        '
        Me.Btm2AufAb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm2AufAb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm2AufAb.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm2AufAb.Location = New System.Drawing.Point(308, 62)
        Me.Btm2AufAb.Name = "Btm2AufAb"
        Me.Btm2AufAb.Size = New System.Drawing.Size(168, 32)
        Me.Btm2AufAb.TabIndex = 159
        Me.Btm2AufAb.Text = "2. DG Auf- oder Abwerten"
        Me.Btm2AufAb.UseVisualStyleBackColor = False
        '
        'Btm3AufAb
        '
        Me.Btm3AufAb.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm3AufAb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm3AufAb.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm3AufAb.Location = New System.Drawing.Point(587, 63)
        Me.Btm3AufAb.Name = "Btm3AufAb"
        Me.Btm3AufAb.Size = New System.Drawing.Size(168, 32)
        Me.Btm3AufAb.TabIndex = 158
        Me.Btm3AufAb.Text = "3. DG Auf- oder Abwerten"
        Me.Btm3AufAb.UseVisualStyleBackColor = False
        '
        'PanAufAb1
        '
        Me.PanAufAb1.Controls.Add(Me.lblPkte1)
        Me.PanAufAb1.Controls.Add(Me.lblb1Div)
        Me.PanAufAb1.Controls.Add(Me.TBb1Div)
        Me.PanAufAb1.Controls.Add(Me.lbla1Mul)
        Me.PanAufAb1.Controls.Add(Me.TBa1Mul)
        Me.PanAufAb1.Controls.Add(Me.Btmok1)
        Me.PanAufAb1.Location = New System.Drawing.Point(4, 99)
        Me.PanAufAb1.Name = "PanAufAb1"
        Me.PanAufAb1.Size = New System.Drawing.Size(256, 25)
        Me.PanAufAb1.TabIndex = 184
        Me.PanAufAb1.Visible = False
        '
        'PanAufAb2
        '
        Me.PanAufAb2.Controls.Add(Me.lbla2Mul)
        Me.PanAufAb2.Controls.Add(Me.Btmok2)
        Me.PanAufAb2.Controls.Add(Me.TBb2Div)
        Me.PanAufAb2.Controls.Add(Me.lblPkte2)
        Me.PanAufAb2.Controls.Add(Me.TBa2Mul)
        Me.PanAufAb2.Controls.Add(Me.lblb2Div)
        Me.PanAufAb2.Location = New System.Drawing.Point(272, 103)
        Me.PanAufAb2.Name = "PanAufAb2"
        Me.PanAufAb2.Size = New System.Drawing.Size(259, 25)
        Me.PanAufAb2.TabIndex = 185
        Me.PanAufAb2.Visible = False
        '
        'PanAufAb3
        '
        Me.PanAufAb3.Controls.Add(Me.lblPkte3)
        Me.PanAufAb3.Controls.Add(Me.lbla3Mul)
        Me.PanAufAb3.Controls.Add(Me.TBa3Mul)
        Me.PanAufAb3.Controls.Add(Me.lblb3Div)
        Me.PanAufAb3.Controls.Add(Me.TBb3Div)
        Me.PanAufAb3.Controls.Add(Me.Btmok3)
        Me.PanAufAb3.Location = New System.Drawing.Point(546, 101)
        Me.PanAufAb3.Name = "PanAufAb3"
        Me.PanAufAb3.Size = New System.Drawing.Size(264, 29)
        Me.PanAufAb3.TabIndex = 186
        Me.PanAufAb3.Visible = False
        '
        'DGV1Duga
        '
        Me.DGV1Duga.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV1Duga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV1Duga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1Duga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.DataGridViewTextBoxColumn5, Me.Column18, Me.Column19, Me.Column20, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column30})
        Me.DGV1Duga.Location = New System.Drawing.Point(2, 130)
        Me.DGV1Duga.Name = "DGV1Duga"
        Me.DGV1Duga.RowHeadersWidth = 4
        Me.DGV1Duga.Size = New System.Drawing.Size(267, 584)
        Me.DGV1Duga.TabIndex = 187
        Me.DGV1Duga.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column1.HeaderText = "Plz"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 33
        '
        'Column2
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column2.HeaderText = "PNr"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 37
        '
        'Column3
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column3.HeaderText = "Namen"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 120
        '
        'Column4
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column4.HeaderText = "Pkte"
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = False
        Me.Column4.Width = 47
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Aufw"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'Column18
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle14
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
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DBVID1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "DBVID2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Aussetz"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "SoPkt"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "60Pro"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'Column30
        '
        Me.Column30.HeaderText = "40Pro"
        Me.Column30.Name = "Column30"
        Me.Column30.Visible = False
        '
        'DGV2Duga
        '
        Me.DGV2Duga.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV2Duga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV2Duga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2Duga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.DGV2Duga.Location = New System.Drawing.Point(275, 134)
        Me.DGV2Duga.Name = "DGV2Duga"
        Me.DGV2Duga.RowHeadersWidth = 4
        Me.DGV2Duga.Size = New System.Drawing.Size(269, 584)
        Me.DGV2Duga.TabIndex = 188
        Me.DGV2Duga.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn11.HeaderText = "Plz"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 33
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn12.HeaderText = "PNr"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 37
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn13.HeaderText = "Namen"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn13.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn14.HeaderText = "Pkte"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 47
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Aufw"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn16.HeaderText = "Ges-P"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "%"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "CP"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "DBVID1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "DBVID2"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Aussetz"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "SoPkt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "60Pro"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "40Pro"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DGV3Duga
        '
        Me.DGV3Duga.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGV3Duga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV3Duga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV3Duga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.DGV3Duga.Location = New System.Drawing.Point(550, 134)
        Me.DGV3Duga.Name = "DGV3Duga"
        Me.DGV3Duga.RowHeadersWidth = 4
        Me.DGV3Duga.Size = New System.Drawing.Size(269, 584)
        Me.DGV3Duga.TabIndex = 188
        Me.DGV3Duga.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn1.HeaderText = "Plz"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 33
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn2.HeaderText = "PNr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 37
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn3.HeaderText = "Namen"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pkte"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 47
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Aufw"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn26.HeaderText = "Ges-P"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "%"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "CP"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DBVID1"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DBVID2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Aussetz"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "SoPkt"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "60Pro"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "40Pro"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'lblHilfe
        '
        Me.lblHilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(843, 205)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(280, 304)
        Me.lblHilfe.TabIndex = 189
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'frm3DGAddieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1134, 729)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.LiBoTurn1)
        Me.Controls.Add(Me.LiBoTurn3)
        Me.Controls.Add(Me.LiBoTurn2)
        Me.Controls.Add(Me.DGV3Duga)
        Me.Controls.Add(Me.DGV2Duga)
        Me.Controls.Add(Me.DGV1Duga)
        Me.Controls.Add(Me.PanAufAb3)
        Me.Controls.Add(Me.PanAufAb2)
        Me.Controls.Add(Me.PanAufAb1)
        Me.Controls.Add(Me.lblTurdrei)
        Me.Controls.Add(Me.lblTurzwei)
        Me.Controls.Add(Me.lblTureins)
        Me.Controls.Add(Me.lbl50Pro1)
        Me.Controls.Add(Me.Btm1PktAufAb)
        Me.Controls.Add(Me.RTBSiegList)
        Me.Controls.Add(Me.lbl50Pro2)
        Me.Controls.Add(Me.Btmzurück)
        Me.Controls.Add(Me.BtmGesList)
        Me.Controls.Add(Me.lbl50Pro3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Btm2AufAb)
        Me.Controls.Add(Me.Btm3AufAb)
        Me.Controls.Add(Me.DGVGesList)
        Me.Name = "frm3DGAddieren"
        Me.Text = "3 Durchgänge addieren"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVGesList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanAufAb1.ResumeLayout(False)
        Me.PanAufAb1.PerformLayout()
        Me.PanAufAb2.ResumeLayout(False)
        Me.PanAufAb2.PerformLayout()
        Me.PanAufAb3.ResumeLayout(False)
        Me.PanAufAb3.PerformLayout()
        CType(Me.DGV1Duga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV2Duga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV3Duga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
