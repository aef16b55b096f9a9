Partial Class frmExtras
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExtras))
        Me.DGVTiLauf = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVVergl = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btm7 = New System.Windows.Forms.Button()
        Me.Btm12 = New System.Windows.Forms.Button()
        Me.Btm13 = New System.Windows.Forms.Button()
        Me.Btm1 = New System.Windows.Forms.Button()
        Me.Btm2 = New System.Windows.Forms.Button()
        Me.Btm6 = New System.Windows.Forms.Button()
        Me.Btm14 = New System.Windows.Forms.Button()
        Me.Btm25 = New System.Windows.Forms.Button()
        Me.Btm20 = New System.Windows.Forms.Button()
        Me.Btm19 = New System.Windows.Forms.Button()
        Me.Btm16 = New System.Windows.Forms.Button()
        Me.Btm15 = New System.Windows.Forms.Button()
        Me.Btm8 = New System.Windows.Forms.Button()
        Me.Btm11 = New System.Windows.Forms.Button()
        Me.Btm28 = New System.Windows.Forms.Button()
        Me.Btm39 = New System.Windows.Forms.Button()
        Me.Btm27 = New System.Windows.Forms.Button()
        Me.Btm38 = New System.Windows.Forms.Button()
        Me.Btm33 = New System.Windows.Forms.Button()
        Me.Btm32 = New System.Windows.Forms.Button()
        Me.Btm29 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Btm36 = New System.Windows.Forms.Button()
        Me.Btm35 = New System.Windows.Forms.Button()
        Me.Btm30 = New System.Windows.Forms.Button()
        Me.Btm31 = New System.Windows.Forms.Button()
        Me.Btm34 = New System.Windows.Forms.Button()
        Me.Btm37 = New System.Windows.Forms.Button()
        Me.Btm5 = New System.Windows.Forms.Button()
        Me.LiBoSerie = New System.Windows.Forms.ListBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Btm3 = New System.Windows.Forms.Button()
        Me.Btm10 = New System.Windows.Forms.Button()
        Me.Btm9 = New System.Windows.Forms.Button()
        Me.Btm4 = New System.Windows.Forms.Button()
        Me.lblGef1 = New System.Windows.Forms.Label()
        Me.lblfarbO = New System.Windows.Forms.Label()
        Me.lblfarbW = New System.Windows.Forms.Label()
        Me.lblfarbN = New System.Windows.Forms.Label()
        Me.lblBOCentrum = New System.Windows.Forms.Label()
        Me.Btm26 = New System.Windows.Forms.Button()
        Me.BtmBoardBeglZet = New System.Windows.Forms.Button()
        Me.DGVScoreZet = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RTBBoardBeglZet = New System.Windows.Forms.RichTextBox()
        Me.Btm23 = New System.Windows.Forms.Button()
        Me.LiBoBoards = New System.Windows.Forms.ListBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Btm41 = New System.Windows.Forms.Button()
        Me.Btm52 = New System.Windows.Forms.Button()
        Me.Btm40 = New System.Windows.Forms.Button()
        Me.Btm51 = New System.Windows.Forms.Button()
        Me.Btm46 = New System.Windows.Forms.Button()
        Me.Btm45 = New System.Windows.Forms.Button()
        Me.Btm42 = New System.Windows.Forms.Button()
        Me.Btm49 = New System.Windows.Forms.Button()
        Me.Btm48 = New System.Windows.Forms.Button()
        Me.Btm43 = New System.Windows.Forms.Button()
        Me.Btm44 = New System.Windows.Forms.Button()
        Me.Btm47 = New System.Windows.Forms.Button()
        Me.Btm50 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Btm22 = New System.Windows.Forms.Button()
        Me.Btm17 = New System.Windows.Forms.Button()
        Me.Btm18 = New System.Windows.Forms.Button()
        Me.Btm21 = New System.Windows.Forms.Button()
        Me.Btm24 = New System.Windows.Forms.Button()
        Me.lblWestTreff = New System.Windows.Forms.Label()
        Me.lblBoNr = New System.Windows.Forms.Label()
        Me.lblSüdTreff = New System.Windows.Forms.Label()
        Me.lblOstTreff = New System.Windows.Forms.Label()
        Me.lblNordTreff = New System.Windows.Forms.Label()
        Me.RBWest = New System.Windows.Forms.RadioButton()
        Me.lblSüdKaro = New System.Windows.Forms.Label()
        Me.lblOstPik = New System.Windows.Forms.Label()
        Me.lblNordKaro = New System.Windows.Forms.Label()
        Me.RTBLayout = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblNordPik = New System.Windows.Forms.Label()
        Me.lblGefahr = New System.Windows.Forms.Label()
        Me.lblNordCoeur = New System.Windows.Forms.Label()
        Me.DGVSort = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RBSued = New System.Windows.Forms.RadioButton()
        Me.RBOst = New System.Windows.Forms.RadioButton()
        Me.RBNord = New System.Windows.Forms.RadioButton()
        Me.lblWestKaro = New System.Windows.Forms.Label()
        Me.lblOstKaro = New System.Windows.Forms.Label()
        Me.lblSüdPik = New System.Windows.Forms.Label()
        Me.lblWestPik = New System.Windows.Forms.Label()
        Me.BtmBoÖffHTML = New System.Windows.Forms.Button()
        Me.BtmBoWebsich = New System.Windows.Forms.Button()
        Me.lblTeiler = New System.Windows.Forms.Label()
        Me.lblSüdCoeur = New System.Windows.Forms.Label()
        Me.lblOstCoeur = New System.Windows.Forms.Label()
        Me.lblWestCoeur = New System.Windows.Forms.Label()
        Me.lblTei1 = New System.Windows.Forms.Label()
        Me.DruckenToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBBoaNr = New System.Windows.Forms.TextBox()
        Me.lblhilfe = New System.Windows.Forms.Label()
        Me.lblfarbS = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerieLöschenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoardsErstellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanBoard = New System.Windows.Forms.Panel()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GBSpieler = New System.Windows.Forms.GroupBox()
        Me.lblSpielerWest = New System.Windows.Forms.TextBox()
        Me.lblSpielerOst = New System.Windows.Forms.TextBox()
        Me.lblSpielerSued = New System.Windows.Forms.TextBox()
        Me.lblSpielerNord = New System.Windows.Forms.TextBox()
        Me.GBKontrakt = New System.Windows.Forms.GroupBox()
        Me.lblKontrakt4 = New System.Windows.Forms.TextBox()
        Me.lblKontrakt6 = New System.Windows.Forms.TextBox()
        Me.BtmKontraktFehlt = New System.Windows.Forms.Button()
        Me.lblKontrakt7 = New System.Windows.Forms.TextBox()
        Me.lblKontrakt2 = New System.Windows.Forms.TextBox()
        Me.lblKontrakt5 = New System.Windows.Forms.TextBox()
        Me.lblKontraktSA = New System.Windows.Forms.Label()
        Me.BtmKOntraktTL = New System.Windows.Forms.Button()
        Me.lblKontrakt3 = New System.Windows.Forms.TextBox()
        Me.BtmKontraktRundpass = New System.Windows.Forms.Button()
        Me.lblKontrakt1 = New System.Windows.Forms.TextBox()
        Me.lblKontraktCoeur = New System.Windows.Forms.Label()
        Me.lblKontraktKaro = New System.Windows.Forms.Label()
        Me.lblKontraktPik = New System.Windows.Forms.Label()
        Me.lblKontraktTreff = New System.Windows.Forms.Label()
        Me.BtmKontraktX = New System.Windows.Forms.Button()
        Me.BtmKontraktXX = New System.Windows.Forms.Button()
        Me.GBErgebnis = New System.Windows.Forms.GroupBox()
        Me.lblErgebnis13 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis12 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis8 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis4 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis10 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis6 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis11 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis7 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis2 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis9 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis5 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis3 = New System.Windows.Forms.TextBox()
        Me.lblErgebnis1 = New System.Windows.Forms.TextBox()
        Me.BtmErgebnisPlus = New System.Windows.Forms.Button()
        Me.BtmErgebnisIst = New System.Windows.Forms.Button()
        Me.BtmErgebnisMinus = New System.Windows.Forms.Button()
        Me.GBAusspiel = New System.Windows.Forms.GroupBox()
        Me.lblAusspielK = New System.Windows.Forms.TextBox()
        Me.lblAusspielA = New System.Windows.Forms.TextBox()
        Me.lblAusspielD = New System.Windows.Forms.TextBox()
        Me.lblAusspiel8 = New System.Windows.Forms.TextBox()
        Me.lblAusspiel4 = New System.Windows.Forms.TextBox()
        Me.lblAusspiel10 = New System.Windows.Forms.TextBox()
        Me.lblAusspiel6 = New System.Windows.Forms.TextBox()
        Me.lblAusspielB = New System.Windows.Forms.TextBox()
        Me.lblAusspiel7 = New System.Windows.Forms.TextBox()
        Me.lblAusspiel2 = New System.Windows.Forms.TextBox()
        Me.lblAusspielCoeur = New System.Windows.Forms.Label()
        Me.lblAusspiel9 = New System.Windows.Forms.TextBox()
        Me.lblAusspielTreff = New System.Windows.Forms.Label()
        Me.lblAusspiel5 = New System.Windows.Forms.TextBox()
        Me.lblAusspiel3 = New System.Windows.Forms.TextBox()
        Me.lblAusspielPik = New System.Windows.Forms.Label()
        Me.lblAusspX = New System.Windows.Forms.TextBox()
        Me.lblAusspielKaro = New System.Windows.Forms.Label()
        Me.lblTurniername = New System.Windows.Forms.Label()
        Me.LiBoHTML = New System.Windows.Forms.ListBox()
        Me.LiBoTurnier = New System.Windows.Forms.ListBox()
        Me.lblTrefflbl = New System.Windows.Forms.Label()
        Me.lblKarolbl = New System.Windows.Forms.Label()
        Me.lblCoeurlbl = New System.Windows.Forms.Label()
        Me.lblPiklbl = New System.Windows.Forms.Label()
        Me.lblWKaro = New System.Windows.Forms.Label()
        Me.lblWCoeur = New System.Windows.Forms.Label()
        Me.lblOTreff = New System.Windows.Forms.Label()
        Me.lblSTreff = New System.Windows.Forms.Label()
        Me.lblOKaro = New System.Windows.Forms.Label()
        Me.lblSKaro = New System.Windows.Forms.Label()
        Me.lblOCoeur = New System.Windows.Forms.Label()
        Me.lblOPik = New System.Windows.Forms.Label()
        Me.lblSCoeur = New System.Windows.Forms.Label()
        Me.lblSPik = New System.Windows.Forms.Label()
        Me.lblWPik = New System.Windows.Forms.Label()
        Me.lblNTreff = New System.Windows.Forms.Label()
        Me.lblNKaro = New System.Windows.Forms.Label()
        Me.lblNCoeur = New System.Windows.Forms.Label()
        Me.lblNPik = New System.Windows.Forms.Label()
        Me.lblWTreff = New System.Windows.Forms.Label()
        Me.lblPi = New System.Windows.Forms.Label()
        Me.lblCo = New System.Windows.Forms.Label()
        Me.lblKa = New System.Windows.Forms.Label()
        Me.lblTr = New System.Windows.Forms.Label()
        Me.LiBoBoLoesch = New System.Windows.Forms.ListBox()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVVergl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DGVSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GBSpieler.SuspendLayout()
        Me.GBKontrakt.SuspendLayout()
        Me.GBErgebnis.SuspendLayout()
        Me.GBAusspiel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGVTiLauf
        '
        Me.DGVTiLauf.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLauf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLauf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLauf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DGVTiLauf.Location = New System.Drawing.Point(998, 737)
        Me.DGVTiLauf.Name = "DGVTiLauf"
        Me.DGVTiLauf.RowHeadersWidth = 4
        Me.DGVTiLauf.Size = New System.Drawing.Size(262, 64)
        Me.DGVTiLauf.TabIndex = 0
        Me.DGVTiLauf.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.HeaderText = "Runde"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column2.HeaderText = "Tisch"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 50
        '
        'Column3
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column3.HeaderText = "NS"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 40
        '
        'Column4
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column4.HeaderText = "OW"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 40
        '
        'Column5
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column5.HeaderText = "Boards"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 50
        '
        'DGVVergl
        '
        Me.DGVVergl.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVVergl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVVergl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVergl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DGVVergl.Location = New System.Drawing.Point(1264, 738)
        Me.DGVVergl.Name = "DGVVergl"
        Me.DGVVergl.RowHeadersWidth = 4
        Me.DGVVergl.Size = New System.Drawing.Size(262, 63)
        Me.DGVVergl.TabIndex = 0
        Me.DGVVergl.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "NS"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "OW"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'Btm7
        '
        Me.Btm7.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm7.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm7.Location = New System.Drawing.Point(201, 8)
        Me.Btm7.Name = "Btm7"
        Me.Btm7.Size = New System.Drawing.Size(30, 23)
        Me.Btm7.TabIndex = 37
        Me.Btm7.Text = "8"
        Me.Btm7.UseVisualStyleBackColor = False
        '
        'Btm12
        '
        Me.Btm12.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm12.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm12.Location = New System.Drawing.Point(365, 8)
        Me.Btm12.Name = "Btm12"
        Me.Btm12.Size = New System.Drawing.Size(30, 23)
        Me.Btm12.TabIndex = 37
        Me.Btm12.Text = "3"
        Me.Btm12.UseVisualStyleBackColor = False
        '
        'Btm13
        '
        Me.Btm13.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm13.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm13.Location = New System.Drawing.Point(399, 8)
        Me.Btm13.Name = "Btm13"
        Me.Btm13.Size = New System.Drawing.Size(30, 23)
        Me.Btm13.TabIndex = 37
        Me.Btm13.Text = "2"
        Me.Btm13.UseVisualStyleBackColor = False
        '
        'Btm1
        '
        Me.Btm1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm1.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm1.Location = New System.Drawing.Point(6, 8)
        Me.Btm1.Name = "Btm1"
        Me.Btm1.Size = New System.Drawing.Size(30, 23)
        Me.Btm1.TabIndex = 37
        Me.Btm1.Text = "A"
        Me.Btm1.UseVisualStyleBackColor = False
        '
        'Btm2
        '
        Me.Btm2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm2.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm2.Location = New System.Drawing.Point(38, 8)
        Me.Btm2.Name = "Btm2"
        Me.Btm2.Size = New System.Drawing.Size(30, 23)
        Me.Btm2.TabIndex = 37
        Me.Btm2.Text = "K"
        Me.Btm2.UseVisualStyleBackColor = False
        '
        'Btm6
        '
        Me.Btm6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm6.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm6.Location = New System.Drawing.Point(168, 8)
        Me.Btm6.Name = "Btm6"
        Me.Btm6.Size = New System.Drawing.Size(30, 23)
        Me.Btm6.TabIndex = 37
        Me.Btm6.Text = "9"
        Me.Btm6.UseVisualStyleBackColor = False
        '
        'Btm14
        '
        Me.Btm14.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm14.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm14.Location = New System.Drawing.Point(6, 8)
        Me.Btm14.Name = "Btm14"
        Me.Btm14.Size = New System.Drawing.Size(30, 23)
        Me.Btm14.TabIndex = 37
        Me.Btm14.Text = "A"
        Me.Btm14.UseVisualStyleBackColor = False
        '
        'Btm25
        '
        Me.Btm25.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm25.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm25.Location = New System.Drawing.Point(365, 8)
        Me.Btm25.Name = "Btm25"
        Me.Btm25.Size = New System.Drawing.Size(30, 23)
        Me.Btm25.TabIndex = 37
        Me.Btm25.Text = "3"
        Me.Btm25.UseVisualStyleBackColor = False
        '
        'Btm20
        '
        Me.Btm20.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm20.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm20.Location = New System.Drawing.Point(201, 8)
        Me.Btm20.Name = "Btm20"
        Me.Btm20.Size = New System.Drawing.Size(30, 23)
        Me.Btm20.TabIndex = 37
        Me.Btm20.Text = "8"
        Me.Btm20.UseVisualStyleBackColor = False
        '
        'Btm19
        '
        Me.Btm19.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm19.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm19.Location = New System.Drawing.Point(168, 8)
        Me.Btm19.Name = "Btm19"
        Me.Btm19.Size = New System.Drawing.Size(30, 23)
        Me.Btm19.TabIndex = 37
        Me.Btm19.Text = "9"
        Me.Btm19.UseVisualStyleBackColor = False
        '
        'Btm16
        '
        Me.Btm16.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm16.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm16.Location = New System.Drawing.Point(70, 8)
        Me.Btm16.Name = "Btm16"
        Me.Btm16.Size = New System.Drawing.Size(30, 23)
        Me.Btm16.TabIndex = 37
        Me.Btm16.Text = "D"
        Me.Btm16.UseVisualStyleBackColor = False
        '
        'Btm15
        '
        Me.Btm15.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm15.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm15.Location = New System.Drawing.Point(38, 8)
        Me.Btm15.Name = "Btm15"
        Me.Btm15.Size = New System.Drawing.Size(30, 23)
        Me.Btm15.TabIndex = 37
        Me.Btm15.Text = "K"
        Me.Btm15.UseVisualStyleBackColor = False
        '
        'Btm8
        '
        Me.Btm8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm8.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm8.Location = New System.Drawing.Point(234, 8)
        Me.Btm8.Name = "Btm8"
        Me.Btm8.Size = New System.Drawing.Size(30, 23)
        Me.Btm8.TabIndex = 37
        Me.Btm8.Text = "7"
        Me.Btm8.UseVisualStyleBackColor = False
        '
        'Btm11
        '
        Me.Btm11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm11.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm11.Location = New System.Drawing.Point(332, 8)
        Me.Btm11.Name = "Btm11"
        Me.Btm11.Size = New System.Drawing.Size(30, 23)
        Me.Btm11.TabIndex = 37
        Me.Btm11.Text = "4"
        Me.Btm11.UseVisualStyleBackColor = False
        '
        'Btm28
        '
        Me.Btm28.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm28.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm28.Location = New System.Drawing.Point(38, 8)
        Me.Btm28.Name = "Btm28"
        Me.Btm28.Size = New System.Drawing.Size(30, 23)
        Me.Btm28.TabIndex = 37
        Me.Btm28.Text = "K"
        Me.Btm28.UseVisualStyleBackColor = False
        '
        'Btm39
        '
        Me.Btm39.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm39.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm39.Location = New System.Drawing.Point(399, 8)
        Me.Btm39.Name = "Btm39"
        Me.Btm39.Size = New System.Drawing.Size(30, 23)
        Me.Btm39.TabIndex = 37
        Me.Btm39.Text = "2"
        Me.Btm39.UseVisualStyleBackColor = False
        '
        'Btm27
        '
        Me.Btm27.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm27.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm27.Location = New System.Drawing.Point(6, 8)
        Me.Btm27.Name = "Btm27"
        Me.Btm27.Size = New System.Drawing.Size(30, 23)
        Me.Btm27.TabIndex = 37
        Me.Btm27.Text = "A"
        Me.Btm27.UseVisualStyleBackColor = False
        '
        'Btm38
        '
        Me.Btm38.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm38.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm38.Location = New System.Drawing.Point(365, 8)
        Me.Btm38.Name = "Btm38"
        Me.Btm38.Size = New System.Drawing.Size(30, 23)
        Me.Btm38.TabIndex = 37
        Me.Btm38.Text = "3"
        Me.Btm38.UseVisualStyleBackColor = False
        '
        'Btm33
        '
        Me.Btm33.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm33.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm33.Location = New System.Drawing.Point(201, 8)
        Me.Btm33.Name = "Btm33"
        Me.Btm33.Size = New System.Drawing.Size(30, 23)
        Me.Btm33.TabIndex = 37
        Me.Btm33.Text = "8"
        Me.Btm33.UseVisualStyleBackColor = False
        '
        'Btm32
        '
        Me.Btm32.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm32.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm32.Location = New System.Drawing.Point(168, 8)
        Me.Btm32.Name = "Btm32"
        Me.Btm32.Size = New System.Drawing.Size(30, 23)
        Me.Btm32.TabIndex = 37
        Me.Btm32.Text = "9"
        Me.Btm32.UseVisualStyleBackColor = False
        '
        'Btm29
        '
        Me.Btm29.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm29.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm29.Location = New System.Drawing.Point(70, 8)
        Me.Btm29.Name = "Btm29"
        Me.Btm29.Size = New System.Drawing.Size(30, 23)
        Me.Btm29.TabIndex = 37
        Me.Btm29.Text = "D"
        Me.Btm29.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Btm28)
        Me.Panel5.Controls.Add(Me.Btm39)
        Me.Panel5.Controls.Add(Me.Btm27)
        Me.Panel5.Controls.Add(Me.Btm38)
        Me.Panel5.Controls.Add(Me.Btm33)
        Me.Panel5.Controls.Add(Me.Btm32)
        Me.Panel5.Controls.Add(Me.Btm29)
        Me.Panel5.Controls.Add(Me.Btm36)
        Me.Panel5.Controls.Add(Me.Btm35)
        Me.Panel5.Controls.Add(Me.Btm30)
        Me.Panel5.Controls.Add(Me.Btm31)
        Me.Panel5.Controls.Add(Me.Btm34)
        Me.Panel5.Controls.Add(Me.Btm37)
        Me.Panel5.Location = New System.Drawing.Point(998, 634)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(443, 38)
        Me.Panel5.TabIndex = 350
        '
        'Btm36
        '
        Me.Btm36.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm36.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm36.Location = New System.Drawing.Point(299, 8)
        Me.Btm36.Name = "Btm36"
        Me.Btm36.Size = New System.Drawing.Size(30, 23)
        Me.Btm36.TabIndex = 37
        Me.Btm36.Text = "5"
        Me.Btm36.UseVisualStyleBackColor = False
        '
        'Btm35
        '
        Me.Btm35.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm35.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm35.Location = New System.Drawing.Point(266, 8)
        Me.Btm35.Name = "Btm35"
        Me.Btm35.Size = New System.Drawing.Size(30, 23)
        Me.Btm35.TabIndex = 37
        Me.Btm35.Text = "6"
        Me.Btm35.UseVisualStyleBackColor = False
        '
        'Btm30
        '
        Me.Btm30.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm30.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm30.Location = New System.Drawing.Point(102, 8)
        Me.Btm30.Name = "Btm30"
        Me.Btm30.Size = New System.Drawing.Size(30, 23)
        Me.Btm30.TabIndex = 37
        Me.Btm30.Text = "B"
        Me.Btm30.UseVisualStyleBackColor = False
        '
        'Btm31
        '
        Me.Btm31.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm31.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm31.Location = New System.Drawing.Point(135, 8)
        Me.Btm31.Name = "Btm31"
        Me.Btm31.Size = New System.Drawing.Size(30, 23)
        Me.Btm31.TabIndex = 37
        Me.Btm31.Text = "10"
        Me.Btm31.UseVisualStyleBackColor = False
        '
        'Btm34
        '
        Me.Btm34.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm34.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm34.Location = New System.Drawing.Point(234, 8)
        Me.Btm34.Name = "Btm34"
        Me.Btm34.Size = New System.Drawing.Size(30, 23)
        Me.Btm34.TabIndex = 37
        Me.Btm34.Text = "7"
        Me.Btm34.UseVisualStyleBackColor = False
        '
        'Btm37
        '
        Me.Btm37.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm37.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm37.Location = New System.Drawing.Point(332, 8)
        Me.Btm37.Name = "Btm37"
        Me.Btm37.Size = New System.Drawing.Size(30, 23)
        Me.Btm37.TabIndex = 37
        Me.Btm37.Text = "4"
        Me.Btm37.UseVisualStyleBackColor = False
        '
        'Btm5
        '
        Me.Btm5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm5.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm5.Location = New System.Drawing.Point(135, 8)
        Me.Btm5.Name = "Btm5"
        Me.Btm5.Size = New System.Drawing.Size(30, 23)
        Me.Btm5.TabIndex = 37
        Me.Btm5.Text = "10"
        Me.Btm5.UseVisualStyleBackColor = False
        '
        'LiBoSerie
        '
        Me.LiBoSerie.FormattingEnabled = True
        Me.LiBoSerie.Location = New System.Drawing.Point(372, 95)
        Me.LiBoSerie.Name = "LiBoSerie"
        Me.LiBoSerie.Size = New System.Drawing.Size(131, 446)
        Me.LiBoSerie.TabIndex = 411
        Me.LiBoSerie.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Btm2)
        Me.Panel3.Controls.Add(Me.Btm13)
        Me.Panel3.Controls.Add(Me.Btm1)
        Me.Panel3.Controls.Add(Me.Btm12)
        Me.Panel3.Controls.Add(Me.Btm7)
        Me.Panel3.Controls.Add(Me.Btm6)
        Me.Panel3.Controls.Add(Me.Btm3)
        Me.Panel3.Controls.Add(Me.Btm10)
        Me.Panel3.Controls.Add(Me.Btm9)
        Me.Panel3.Controls.Add(Me.Btm4)
        Me.Panel3.Controls.Add(Me.Btm5)
        Me.Panel3.Controls.Add(Me.Btm8)
        Me.Panel3.Controls.Add(Me.Btm11)
        Me.Panel3.Location = New System.Drawing.Point(998, 561)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(443, 38)
        Me.Panel3.TabIndex = 348
        '
        'Btm3
        '
        Me.Btm3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm3.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm3.Location = New System.Drawing.Point(70, 8)
        Me.Btm3.Name = "Btm3"
        Me.Btm3.Size = New System.Drawing.Size(30, 23)
        Me.Btm3.TabIndex = 37
        Me.Btm3.Text = "D"
        Me.Btm3.UseVisualStyleBackColor = False
        '
        'Btm10
        '
        Me.Btm10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm10.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm10.Location = New System.Drawing.Point(299, 8)
        Me.Btm10.Name = "Btm10"
        Me.Btm10.Size = New System.Drawing.Size(30, 23)
        Me.Btm10.TabIndex = 37
        Me.Btm10.Text = "5"
        Me.Btm10.UseVisualStyleBackColor = False
        '
        'Btm9
        '
        Me.Btm9.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm9.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm9.Location = New System.Drawing.Point(266, 8)
        Me.Btm9.Name = "Btm9"
        Me.Btm9.Size = New System.Drawing.Size(30, 23)
        Me.Btm9.TabIndex = 37
        Me.Btm9.Text = "6"
        Me.Btm9.UseVisualStyleBackColor = False
        '
        'Btm4
        '
        Me.Btm4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm4.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm4.Location = New System.Drawing.Point(102, 8)
        Me.Btm4.Name = "Btm4"
        Me.Btm4.Size = New System.Drawing.Size(30, 23)
        Me.Btm4.TabIndex = 37
        Me.Btm4.Text = "B"
        Me.Btm4.UseVisualStyleBackColor = False
        '
        'lblGef1
        '
        Me.lblGef1.BackColor = System.Drawing.SystemColors.Window
        Me.lblGef1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGef1.Location = New System.Drawing.Point(581, 224)
        Me.lblGef1.Name = "lblGef1"
        Me.lblGef1.Size = New System.Drawing.Size(107, 35)
        Me.lblGef1.TabIndex = 354
        Me.lblGef1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblfarbO
        '
        Me.lblfarbO.Location = New System.Drawing.Point(890, 412)
        Me.lblfarbO.Name = "lblfarbO"
        Me.lblfarbO.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbO.TabIndex = 359
        '
        'lblfarbW
        '
        Me.lblfarbW.Location = New System.Drawing.Point(742, 412)
        Me.lblfarbW.Name = "lblfarbW"
        Me.lblfarbW.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbW.TabIndex = 358
        '
        'lblfarbN
        '
        Me.lblfarbN.Location = New System.Drawing.Point(818, 326)
        Me.lblfarbN.Name = "lblfarbN"
        Me.lblfarbN.Size = New System.Drawing.Size(39, 13)
        Me.lblfarbN.TabIndex = 357
        '
        'lblBOCentrum
        '
        Me.lblBOCentrum.BackColor = System.Drawing.Color.Green
        Me.lblBOCentrum.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOCentrum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBOCentrum.Location = New System.Drawing.Point(729, 307)
        Me.lblBOCentrum.Name = "lblBOCentrum"
        Me.lblBOCentrum.Size = New System.Drawing.Size(208, 208)
        Me.lblBOCentrum.TabIndex = 356
        Me.lblBOCentrum.Text = "  Nord"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"West  "+
            "                            Ost"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  Süd"
        Me.lblBOCentrum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Btm26
        '
        Me.Btm26.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm26.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm26.Location = New System.Drawing.Point(399, 8)
        Me.Btm26.Name = "Btm26"
        Me.Btm26.Size = New System.Drawing.Size(30, 23)
        Me.Btm26.TabIndex = 37
        Me.Btm26.Text = "2"
        Me.Btm26.UseVisualStyleBackColor = False
        '
        'BtmBoardBeglZet
        '
        Me.BtmBoardBeglZet.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoardBeglZet.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoardBeglZet.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBoardBeglZet.Location = New System.Drawing.Point(979, 114)
        Me.BtmBoardBeglZet.Name = "BtmBoardBeglZet"
        Me.BtmBoardBeglZet.Size = New System.Drawing.Size(250, 59)
        Me.BtmBoardBeglZet.TabIndex = 403
        Me.BtmBoardBeglZet.Text = "Boardbegleitzettel aus einem"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Turnier auswählen"
        Me.BtmBoardBeglZet.UseVisualStyleBackColor = False
        '
        'DGVScoreZet
        '
        Me.DGVScoreZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGVScoreZet.ColumnHeadersHeight = 40
        Me.DGVScoreZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVScoreZet.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGVScoreZet.GridColor = System.Drawing.Color.LightGray
        Me.DGVScoreZet.Location = New System.Drawing.Point(39, 95)
        Me.DGVScoreZet.Name = "DGVScoreZet"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVScoreZet.RowHeadersWidth = 4
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowTemplate.Height = 26
        Me.DGVScoreZet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVScoreZet.Size = New System.Drawing.Size(472, 459)
        Me.DGVScoreZet.TabIndex = 405
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Spie ler"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Kon trakt"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ergeb nis"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Aus spiel"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'Column10
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle18.Format = "N1"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column10.HeaderText = "Pkt NS"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 40
        '
        'Column11
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column11.HeaderText = "P-Nr NS"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 40
        '
        'Column12
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column12.HeaderText = " Score NS"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 80
        '
        'Column13
        '
        Me.Column13.HeaderText = "P-Nr OW"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column13.Width = 40
        '
        'Column14
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Format = "N1"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column14.HeaderText = "Pkt OW"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 40
        '
        'RTBBoardBeglZet
        '
        Me.RTBBoardBeglZet.Location = New System.Drawing.Point(42, 619)
        Me.RTBBoardBeglZet.Name = "RTBBoardBeglZet"
        Me.RTBBoardBeglZet.Size = New System.Drawing.Size(372, 225)
        Me.RTBBoardBeglZet.TabIndex = 404
        Me.RTBBoardBeglZet.Text = ""
        Me.RTBBoardBeglZet.Visible = False
        '
        'Btm23
        '
        Me.Btm23.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm23.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm23.Location = New System.Drawing.Point(299, 8)
        Me.Btm23.Name = "Btm23"
        Me.Btm23.Size = New System.Drawing.Size(30, 23)
        Me.Btm23.TabIndex = 37
        Me.Btm23.Text = "5"
        Me.Btm23.UseVisualStyleBackColor = False
        '
        'LiBoBoards
        '
        Me.LiBoBoards.FormattingEnabled = True
        Me.LiBoBoards.Location = New System.Drawing.Point(360, 108)
        Me.LiBoBoards.Name = "LiBoBoards"
        Me.LiBoBoards.Size = New System.Drawing.Size(131, 433)
        Me.LiBoBoards.TabIndex = 344
        Me.LiBoBoards.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Btm41)
        Me.Panel6.Controls.Add(Me.Btm52)
        Me.Panel6.Controls.Add(Me.Btm40)
        Me.Panel6.Controls.Add(Me.Btm51)
        Me.Panel6.Controls.Add(Me.Btm46)
        Me.Panel6.Controls.Add(Me.Btm45)
        Me.Panel6.Controls.Add(Me.Btm42)
        Me.Panel6.Controls.Add(Me.Btm49)
        Me.Panel6.Controls.Add(Me.Btm48)
        Me.Panel6.Controls.Add(Me.Btm43)
        Me.Panel6.Controls.Add(Me.Btm44)
        Me.Panel6.Controls.Add(Me.Btm47)
        Me.Panel6.Controls.Add(Me.Btm50)
        Me.Panel6.Location = New System.Drawing.Point(998, 670)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(443, 38)
        Me.Panel6.TabIndex = 351
        '
        'Btm41
        '
        Me.Btm41.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm41.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm41.Location = New System.Drawing.Point(38, 8)
        Me.Btm41.Name = "Btm41"
        Me.Btm41.Size = New System.Drawing.Size(30, 23)
        Me.Btm41.TabIndex = 37
        Me.Btm41.Text = "K"
        Me.Btm41.UseVisualStyleBackColor = False
        '
        'Btm52
        '
        Me.Btm52.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm52.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm52.Location = New System.Drawing.Point(399, 8)
        Me.Btm52.Name = "Btm52"
        Me.Btm52.Size = New System.Drawing.Size(30, 23)
        Me.Btm52.TabIndex = 37
        Me.Btm52.Text = "2"
        Me.Btm52.UseVisualStyleBackColor = False
        '
        'Btm40
        '
        Me.Btm40.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm40.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm40.Location = New System.Drawing.Point(6, 8)
        Me.Btm40.Name = "Btm40"
        Me.Btm40.Size = New System.Drawing.Size(30, 23)
        Me.Btm40.TabIndex = 37
        Me.Btm40.Text = "A"
        Me.Btm40.UseVisualStyleBackColor = False
        '
        'Btm51
        '
        Me.Btm51.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm51.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm51.Location = New System.Drawing.Point(365, 8)
        Me.Btm51.Name = "Btm51"
        Me.Btm51.Size = New System.Drawing.Size(30, 23)
        Me.Btm51.TabIndex = 37
        Me.Btm51.Text = "3"
        Me.Btm51.UseVisualStyleBackColor = False
        '
        'Btm46
        '
        Me.Btm46.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm46.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm46.Location = New System.Drawing.Point(201, 8)
        Me.Btm46.Name = "Btm46"
        Me.Btm46.Size = New System.Drawing.Size(30, 23)
        Me.Btm46.TabIndex = 37
        Me.Btm46.Text = "8"
        Me.Btm46.UseVisualStyleBackColor = False
        '
        'Btm45
        '
        Me.Btm45.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm45.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm45.Location = New System.Drawing.Point(168, 8)
        Me.Btm45.Name = "Btm45"
        Me.Btm45.Size = New System.Drawing.Size(30, 23)
        Me.Btm45.TabIndex = 37
        Me.Btm45.Text = "9"
        Me.Btm45.UseVisualStyleBackColor = False
        '
        'Btm42
        '
        Me.Btm42.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm42.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm42.Location = New System.Drawing.Point(70, 8)
        Me.Btm42.Name = "Btm42"
        Me.Btm42.Size = New System.Drawing.Size(30, 23)
        Me.Btm42.TabIndex = 37
        Me.Btm42.Text = "D"
        Me.Btm42.UseVisualStyleBackColor = False
        '
        'Btm49
        '
        Me.Btm49.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm49.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm49.Location = New System.Drawing.Point(299, 8)
        Me.Btm49.Name = "Btm49"
        Me.Btm49.Size = New System.Drawing.Size(30, 23)
        Me.Btm49.TabIndex = 37
        Me.Btm49.Text = "5"
        Me.Btm49.UseVisualStyleBackColor = False
        '
        'Btm48
        '
        Me.Btm48.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm48.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm48.Location = New System.Drawing.Point(266, 8)
        Me.Btm48.Name = "Btm48"
        Me.Btm48.Size = New System.Drawing.Size(30, 23)
        Me.Btm48.TabIndex = 37
        Me.Btm48.Text = "6"
        Me.Btm48.UseVisualStyleBackColor = False
        '
        'Btm43
        '
        Me.Btm43.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm43.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm43.Location = New System.Drawing.Point(102, 8)
        Me.Btm43.Name = "Btm43"
        Me.Btm43.Size = New System.Drawing.Size(30, 23)
        Me.Btm43.TabIndex = 37
        Me.Btm43.Text = "B"
        Me.Btm43.UseVisualStyleBackColor = False
        '
        'Btm44
        '
        Me.Btm44.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm44.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm44.Location = New System.Drawing.Point(135, 8)
        Me.Btm44.Name = "Btm44"
        Me.Btm44.Size = New System.Drawing.Size(30, 23)
        Me.Btm44.TabIndex = 37
        Me.Btm44.Text = "10"
        Me.Btm44.UseVisualStyleBackColor = False
        '
        'Btm47
        '
        Me.Btm47.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm47.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm47.Location = New System.Drawing.Point(234, 8)
        Me.Btm47.Name = "Btm47"
        Me.Btm47.Size = New System.Drawing.Size(30, 23)
        Me.Btm47.TabIndex = 37
        Me.Btm47.Text = "7"
        Me.Btm47.UseVisualStyleBackColor = False
        '
        'Btm50
        '
        Me.Btm50.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm50.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm50.Location = New System.Drawing.Point(332, 8)
        Me.Btm50.Name = "Btm50"
        Me.Btm50.Size = New System.Drawing.Size(30, 23)
        Me.Btm50.TabIndex = 37
        Me.Btm50.Text = "4"
        Me.Btm50.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Btm15)
        Me.Panel4.Controls.Add(Me.Btm26)
        Me.Panel4.Controls.Add(Me.Btm14)
        Me.Panel4.Controls.Add(Me.Btm25)
        Me.Panel4.Controls.Add(Me.Btm20)
        Me.Panel4.Controls.Add(Me.Btm19)
        Me.Panel4.Controls.Add(Me.Btm16)
        Me.Panel4.Controls.Add(Me.Btm23)
        Me.Panel4.Controls.Add(Me.Btm22)
        Me.Panel4.Controls.Add(Me.Btm17)
        Me.Panel4.Controls.Add(Me.Btm18)
        Me.Panel4.Controls.Add(Me.Btm21)
        Me.Panel4.Controls.Add(Me.Btm24)
        Me.Panel4.Location = New System.Drawing.Point(998, 598)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(443, 38)
        Me.Panel4.TabIndex = 349
        '
        'Btm22
        '
        Me.Btm22.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm22.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm22.Location = New System.Drawing.Point(266, 8)
        Me.Btm22.Name = "Btm22"
        Me.Btm22.Size = New System.Drawing.Size(30, 23)
        Me.Btm22.TabIndex = 37
        Me.Btm22.Text = "6"
        Me.Btm22.UseVisualStyleBackColor = False
        '
        'Btm17
        '
        Me.Btm17.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm17.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm17.Location = New System.Drawing.Point(102, 8)
        Me.Btm17.Name = "Btm17"
        Me.Btm17.Size = New System.Drawing.Size(30, 23)
        Me.Btm17.TabIndex = 37
        Me.Btm17.Text = "B"
        Me.Btm17.UseVisualStyleBackColor = False
        '
        'Btm18
        '
        Me.Btm18.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm18.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm18.Location = New System.Drawing.Point(135, 8)
        Me.Btm18.Name = "Btm18"
        Me.Btm18.Size = New System.Drawing.Size(30, 23)
        Me.Btm18.TabIndex = 37
        Me.Btm18.Text = "10"
        Me.Btm18.UseVisualStyleBackColor = False
        '
        'Btm21
        '
        Me.Btm21.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm21.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm21.Location = New System.Drawing.Point(234, 8)
        Me.Btm21.Name = "Btm21"
        Me.Btm21.Size = New System.Drawing.Size(30, 23)
        Me.Btm21.TabIndex = 37
        Me.Btm21.Text = "7"
        Me.Btm21.UseVisualStyleBackColor = False
        '
        'Btm24
        '
        Me.Btm24.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btm24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm24.ForeColor = System.Drawing.SystemColors.Window
        Me.Btm24.Location = New System.Drawing.Point(332, 8)
        Me.Btm24.Name = "Btm24"
        Me.Btm24.Size = New System.Drawing.Size(30, 23)
        Me.Btm24.TabIndex = 37
        Me.Btm24.Text = "4"
        Me.Btm24.UseVisualStyleBackColor = False
        '
        'lblWestTreff
        '
        Me.lblWestTreff.AutoSize = True
        Me.lblWestTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestTreff.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestTreff.Location = New System.Drawing.Point(570, 472)
        Me.lblWestTreff.Name = "lblWestTreff"
        Me.lblWestTreff.Size = New System.Drawing.Size(0, 22)
        Me.lblWestTreff.TabIndex = 398
        '
        'lblBoNr
        '
        Me.lblBoNr.AutoSize = True
        Me.lblBoNr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoNr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBoNr.Location = New System.Drawing.Point(517, 152)
        Me.lblBoNr.Name = "lblBoNr"
        Me.lblBoNr.Size = New System.Drawing.Size(64, 16)
        Me.lblBoNr.TabIndex = 401
        Me.lblBoNr.Text = "Board-Nr"
        Me.lblBoNr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSüdTreff
        '
        Me.lblSüdTreff.AutoSize = True
        Me.lblSüdTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdTreff.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdTreff.Location = New System.Drawing.Point(781, 677)
        Me.lblSüdTreff.Name = "lblSüdTreff"
        Me.lblSüdTreff.Size = New System.Drawing.Size(0, 22)
        Me.lblSüdTreff.TabIndex = 397
        '
        'lblOstTreff
        '
        Me.lblOstTreff.AutoSize = True
        Me.lblOstTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstTreff.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstTreff.Location = New System.Drawing.Point(989, 472)
        Me.lblOstTreff.Name = "lblOstTreff"
        Me.lblOstTreff.Size = New System.Drawing.Size(0, 22)
        Me.lblOstTreff.TabIndex = 396
        '
        'lblNordTreff
        '
        Me.lblNordTreff.AutoSize = True
        Me.lblNordTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordTreff.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordTreff.Location = New System.Drawing.Point(781, 269)
        Me.lblNordTreff.Name = "lblNordTreff"
        Me.lblNordTreff.Size = New System.Drawing.Size(0, 22)
        Me.lblNordTreff.TabIndex = 399
        '
        'RBWest
        '
        Me.RBWest.AutoSize = True
        Me.RBWest.BackColor = System.Drawing.Color.DarkSlateGray
        Me.RBWest.ForeColor = System.Drawing.SystemColors.Window
        Me.RBWest.Location = New System.Drawing.Point(316, 10)
        Me.RBWest.Name = "RBWest"
        Me.RBWest.Size = New System.Drawing.Size(50, 17)
        Me.RBWest.TabIndex = 0
        Me.RBWest.Text = "West"
        Me.RBWest.UseVisualStyleBackColor = False
        '
        'lblSüdKaro
        '
        Me.lblSüdKaro.AutoSize = True
        Me.lblSüdKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdKaro.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdKaro.ForeColor = System.Drawing.Color.Red
        Me.lblSüdKaro.Location = New System.Drawing.Point(781, 626)
        Me.lblSüdKaro.Name = "lblSüdKaro"
        Me.lblSüdKaro.Size = New System.Drawing.Size(0, 22)
        Me.lblSüdKaro.TabIndex = 392
        '
        'lblOstPik
        '
        Me.lblOstPik.AutoSize = True
        Me.lblOstPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstPik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstPik.Location = New System.Drawing.Point(989, 330)
        Me.lblOstPik.Name = "lblOstPik"
        Me.lblOstPik.Size = New System.Drawing.Size(0, 22)
        Me.lblOstPik.TabIndex = 385
        '
        'lblNordKaro
        '
        Me.lblNordKaro.AutoSize = True
        Me.lblNordKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordKaro.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordKaro.ForeColor = System.Drawing.Color.Red
        Me.lblNordKaro.Location = New System.Drawing.Point(781, 224)
        Me.lblNordKaro.Name = "lblNordKaro"
        Me.lblNordKaro.Size = New System.Drawing.Size(0, 22)
        Me.lblNordKaro.TabIndex = 394
        '
        'RTBLayout
        '
        Me.RTBLayout.Location = New System.Drawing.Point(612, 804)
        Me.RTBLayout.Name = "RTBLayout"
        Me.RTBLayout.Size = New System.Drawing.Size(340, 40)
        Me.RTBLayout.TabIndex = 345
        Me.RTBLayout.Text = ""
        Me.RTBLayout.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "sort"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'lblNordPik
        '
        Me.lblNordPik.AutoSize = True
        Me.lblNordPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordPik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordPik.Location = New System.Drawing.Point(781, 132)
        Me.lblNordPik.Name = "lblNordPik"
        Me.lblNordPik.Size = New System.Drawing.Size(0, 22)
        Me.lblNordPik.TabIndex = 386
        '
        'lblGefahr
        '
        Me.lblGefahr.AutoSize = True
        Me.lblGefahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGefahr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblGefahr.Location = New System.Drawing.Point(521, 234)
        Me.lblGefahr.Name = "lblGefahr"
        Me.lblGefahr.Size = New System.Drawing.Size(51, 16)
        Me.lblGefahr.TabIndex = 402
        Me.lblGefahr.Text = "Gefahr"
        Me.lblGefahr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNordCoeur
        '
        Me.lblNordCoeur.AutoSize = True
        Me.lblNordCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordCoeur.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblNordCoeur.Location = New System.Drawing.Point(781, 177)
        Me.lblNordCoeur.Name = "lblNordCoeur"
        Me.lblNordCoeur.Size = New System.Drawing.Size(0, 22)
        Me.lblNordCoeur.TabIndex = 390
        '
        'DGVSort
        '
        Me.DGVSort.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSort.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.DGVSort.Location = New System.Drawing.Point(1352, 342)
        Me.DGVSort.Name = "DGVSort"
        Me.DGVSort.RowHeadersWidth = 4
        Me.DGVSort.Size = New System.Drawing.Size(130, 113)
        Me.DGVSort.TabIndex = 355
        Me.DGVSort.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RBWest)
        Me.Panel1.Controls.Add(Me.RBSued)
        Me.Panel1.Controls.Add(Me.RBOst)
        Me.Panel1.Controls.Add(Me.RBNord)
        Me.Panel1.Location = New System.Drawing.Point(998, 528)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(379, 32)
        Me.Panel1.TabIndex = 347
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 412
        Me.Label1.Text = "Karten verteilen"
        '
        'RBSued
        '
        Me.RBSued.AutoSize = True
        Me.RBSued.BackColor = System.Drawing.Color.DarkSlateGray
        Me.RBSued.ForeColor = System.Drawing.SystemColors.Window
        Me.RBSued.Location = New System.Drawing.Point(250, 9)
        Me.RBSued.Name = "RBSued"
        Me.RBSued.Size = New System.Drawing.Size(44, 17)
        Me.RBSued.TabIndex = 0
        Me.RBSued.Text = "Süd"
        Me.RBSued.UseVisualStyleBackColor = False
        '
        'RBOst
        '
        Me.RBOst.AutoSize = True
        Me.RBOst.BackColor = System.Drawing.Color.DarkSlateGray
        Me.RBOst.ForeColor = System.Drawing.SystemColors.Window
        Me.RBOst.Location = New System.Drawing.Point(195, 10)
        Me.RBOst.Name = "RBOst"
        Me.RBOst.Size = New System.Drawing.Size(41, 17)
        Me.RBOst.TabIndex = 0
        Me.RBOst.Text = "Ost"
        Me.RBOst.UseVisualStyleBackColor = False
        '
        'RBNord
        '
        Me.RBNord.AutoSize = True
        Me.RBNord.BackColor = System.Drawing.Color.DarkSlateGray
        Me.RBNord.Checked = True
        Me.RBNord.ForeColor = System.Drawing.SystemColors.Window
        Me.RBNord.Location = New System.Drawing.Point(129, 10)
        Me.RBNord.Name = "RBNord"
        Me.RBNord.Size = New System.Drawing.Size(48, 17)
        Me.RBNord.TabIndex = 0
        Me.RBNord.TabStop = True
        Me.RBNord.Text = "Nord"
        Me.RBNord.UseVisualStyleBackColor = False
        '
        'lblWestKaro
        '
        Me.lblWestKaro.AutoSize = True
        Me.lblWestKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestKaro.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestKaro.ForeColor = System.Drawing.Color.Red
        Me.lblWestKaro.Location = New System.Drawing.Point(570, 425)
        Me.lblWestKaro.Name = "lblWestKaro"
        Me.lblWestKaro.Size = New System.Drawing.Size(0, 22)
        Me.lblWestKaro.TabIndex = 393
        '
        'lblOstKaro
        '
        Me.lblOstKaro.AutoSize = True
        Me.lblOstKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstKaro.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstKaro.ForeColor = System.Drawing.Color.Red
        Me.lblOstKaro.Location = New System.Drawing.Point(989, 425)
        Me.lblOstKaro.Name = "lblOstKaro"
        Me.lblOstKaro.Size = New System.Drawing.Size(0, 22)
        Me.lblOstKaro.TabIndex = 395
        '
        'lblSüdPik
        '
        Me.lblSüdPik.AutoSize = True
        Me.lblSüdPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdPik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdPik.Location = New System.Drawing.Point(781, 537)
        Me.lblSüdPik.Name = "lblSüdPik"
        Me.lblSüdPik.Size = New System.Drawing.Size(0, 22)
        Me.lblSüdPik.TabIndex = 387
        '
        'lblWestPik
        '
        Me.lblWestPik.AutoSize = True
        Me.lblWestPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestPik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestPik.Location = New System.Drawing.Point(570, 330)
        Me.lblWestPik.Name = "lblWestPik"
        Me.lblWestPik.Size = New System.Drawing.Size(0, 22)
        Me.lblWestPik.TabIndex = 384
        '
        'BtmBoÖffHTML
        '
        Me.BtmBoÖffHTML.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoÖffHTML.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoÖffHTML.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBoÖffHTML.Location = New System.Drawing.Point(979, 179)
        Me.BtmBoÖffHTML.Name = "BtmBoÖffHTML"
        Me.BtmBoÖffHTML.Size = New System.Drawing.Size(250, 45)
        Me.BtmBoÖffHTML.TabIndex = 410
        Me.BtmBoÖffHTML.Text = "HTML Board öffnen"
        Me.BtmBoÖffHTML.UseVisualStyleBackColor = False
        '
        'BtmBoWebsich
        '
        Me.BtmBoWebsich.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoWebsich.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoWebsich.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBoWebsich.Location = New System.Drawing.Point(979, 230)
        Me.BtmBoWebsich.Name = "BtmBoWebsich"
        Me.BtmBoWebsich.Size = New System.Drawing.Size(250, 45)
        Me.BtmBoWebsich.TabIndex = 408
        Me.BtmBoWebsich.Text = "Board in HTML sichern"
        Me.BtmBoWebsich.UseVisualStyleBackColor = False
        '
        'lblTeiler
        '
        Me.lblTeiler.AutoSize = True
        Me.lblTeiler.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeiler.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTeiler.Location = New System.Drawing.Point(530, 194)
        Me.lblTeiler.Name = "lblTeiler"
        Me.lblTeiler.Size = New System.Drawing.Size(44, 16)
        Me.lblTeiler.TabIndex = 400
        Me.lblTeiler.Text = "Teiler"
        Me.lblTeiler.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSüdCoeur
        '
        Me.lblSüdCoeur.AutoSize = True
        Me.lblSüdCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdCoeur.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblSüdCoeur.Location = New System.Drawing.Point(781, 582)
        Me.lblSüdCoeur.Name = "lblSüdCoeur"
        Me.lblSüdCoeur.Size = New System.Drawing.Size(0, 22)
        Me.lblSüdCoeur.TabIndex = 389
        '
        'lblOstCoeur
        '
        Me.lblOstCoeur.AutoSize = True
        Me.lblOstCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstCoeur.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblOstCoeur.Location = New System.Drawing.Point(989, 377)
        Me.lblOstCoeur.Name = "lblOstCoeur"
        Me.lblOstCoeur.Size = New System.Drawing.Size(0, 22)
        Me.lblOstCoeur.TabIndex = 391
        '
        'lblWestCoeur
        '
        Me.lblWestCoeur.AutoSize = True
        Me.lblWestCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestCoeur.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblWestCoeur.Location = New System.Drawing.Point(570, 377)
        Me.lblWestCoeur.Name = "lblWestCoeur"
        Me.lblWestCoeur.Size = New System.Drawing.Size(0, 22)
        Me.lblWestCoeur.TabIndex = 388
        '
        'lblTei1
        '
        Me.lblTei1.BackColor = System.Drawing.SystemColors.Window
        Me.lblTei1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTei1.Location = New System.Drawing.Point(581, 184)
        Me.lblTei1.Name = "lblTei1"
        Me.lblTei1.Size = New System.Drawing.Size(54, 35)
        Me.lblTei1.TabIndex = 353
        Me.lblTei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DruckenToolStripMenuItem3
        '
        Me.DruckenToolStripMenuItem3.Name = "DruckenToolStripMenuItem3"
        Me.DruckenToolStripMenuItem3.Size = New System.Drawing.Size(96, 20)
        Me.DruckenToolStripMenuItem3.Text = "Board drucken"
        '
        'TBBoaNr
        '
        Me.TBBoaNr.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBoaNr.Location = New System.Drawing.Point(581, 145)
        Me.TBBoaNr.Name = "TBBoaNr"
        Me.TBBoaNr.Size = New System.Drawing.Size(43, 35)
        Me.TBBoaNr.TabIndex = 361
        Me.TBBoaNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhilfe
        '
        Me.lblhilfe.BackColor = System.Drawing.Color.Transparent
        Me.lblhilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblhilfe.Location = New System.Drawing.Point(1249, 65)
        Me.lblhilfe.Name = "lblhilfe"
        Me.lblhilfe.Size = New System.Drawing.Size(259, 274)
        Me.lblhilfe.TabIndex = 362
        Me.lblhilfe.Text = resources.GetString("lblhilfe.Text")
        Me.lblhilfe.Visible = False
        '
        'lblfarbS
        '
        Me.lblfarbS.Location = New System.Drawing.Point(818, 496)
        Me.lblfarbS.Name = "lblfarbS"
        Me.lblfarbS.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbS.TabIndex = 360
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem3, Me.BoardsErstellenToolStripMenuItem, Me.DruckenToolStripMenuItem3, Me.HilfeToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1526, 24)
        Me.MenuStrip1.TabIndex = 346
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem3
        '
        Me.DateiToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerieLöschenToolStripMenuItem2, Me.SchließenToolStripMenuItem2, Me.ProgrammBeendenToolStripMenuItem2})
        Me.DateiToolStripMenuItem3.Name = "DateiToolStripMenuItem3"
        Me.DateiToolStripMenuItem3.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem3.Text = "Datei"
        '
        'SerieLöschenToolStripMenuItem2
        '
        Me.SerieLöschenToolStripMenuItem2.Name = "SerieLöschenToolStripMenuItem2"
        Me.SerieLöschenToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.SerieLöschenToolStripMenuItem2.Text = "Ein Board löschen"
        '
        'SchließenToolStripMenuItem2
        '
        Me.SchließenToolStripMenuItem2.Name = "SchließenToolStripMenuItem2"
        Me.SchließenToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.SchließenToolStripMenuItem2.Text = "Schließen"
        '
        'ProgrammBeendenToolStripMenuItem2
        '
        Me.ProgrammBeendenToolStripMenuItem2.Name = "ProgrammBeendenToolStripMenuItem2"
        Me.ProgrammBeendenToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem2.Text = "Programm beenden"
        '
        'BoardsErstellenToolStripMenuItem
        '
        Me.BoardsErstellenToolStripMenuItem.Name = "BoardsErstellenToolStripMenuItem"
        Me.BoardsErstellenToolStripMenuItem.Size = New System.Drawing.Size(121, 20)
        Me.BoardsErstellenToolStripMenuItem.Text = "Boardserie erstellen"
        '
        'HilfeToolStripMenuItem3
        '
        Me.HilfeToolStripMenuItem3.Name = "HilfeToolStripMenuItem3"
        Me.HilfeToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem3.Text = "Hilfe"
        '
        'PanBoard
        '
        Me.PanBoard.Location = New System.Drawing.Point(12, 36)
        Me.PanBoard.Name = "PanBoard"
        Me.PanBoard.Size = New System.Drawing.Size(1124, 53)
        Me.PanBoard.TabIndex = 352
        Me.PanBoard.Visible = False
        '
        'PrintDocument2
        '
        '
        'PrintDocument1
        '
        '
        'GBSpieler
        '
        Me.GBSpieler.Controls.Add(Me.lblSpielerWest)
        Me.GBSpieler.Controls.Add(Me.lblSpielerOst)
        Me.GBSpieler.Controls.Add(Me.lblSpielerSued)
        Me.GBSpieler.Controls.Add(Me.lblSpielerNord)
        Me.GBSpieler.ForeColor = System.Drawing.SystemColors.Window
        Me.GBSpieler.Location = New System.Drawing.Point(81, 547)
        Me.GBSpieler.Name = "GBSpieler"
        Me.GBSpieler.Size = New System.Drawing.Size(54, 269)
        Me.GBSpieler.TabIndex = 413
        Me.GBSpieler.TabStop = False
        Me.GBSpieler.Text = "Spieler"
        '
        'lblSpielerWest
        '
        Me.lblSpielerWest.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSpielerWest.Location = New System.Drawing.Point(15, 86)
        Me.lblSpielerWest.Name = "lblSpielerWest"
        Me.lblSpielerWest.Size = New System.Drawing.Size(24, 20)
        Me.lblSpielerWest.TabIndex = 414
        Me.lblSpielerWest.Text = "W"
        Me.lblSpielerWest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSpielerOst
        '
        Me.lblSpielerOst.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSpielerOst.Location = New System.Drawing.Point(15, 41)
        Me.lblSpielerOst.Name = "lblSpielerOst"
        Me.lblSpielerOst.Size = New System.Drawing.Size(24, 20)
        Me.lblSpielerOst.TabIndex = 414
        Me.lblSpielerOst.Text = "O"
        Me.lblSpielerOst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSpielerSued
        '
        Me.lblSpielerSued.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSpielerSued.Location = New System.Drawing.Point(15, 64)
        Me.lblSpielerSued.Name = "lblSpielerSued"
        Me.lblSpielerSued.Size = New System.Drawing.Size(24, 20)
        Me.lblSpielerSued.TabIndex = 414
        Me.lblSpielerSued.Text = "S"
        Me.lblSpielerSued.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSpielerNord
        '
        Me.lblSpielerNord.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSpielerNord.Location = New System.Drawing.Point(15, 18)
        Me.lblSpielerNord.Name = "lblSpielerNord"
        Me.lblSpielerNord.Size = New System.Drawing.Size(24, 20)
        Me.lblSpielerNord.TabIndex = 414
        Me.lblSpielerNord.Text = "N"
        Me.lblSpielerNord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBKontrakt
        '
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt4)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt6)
        Me.GBKontrakt.Controls.Add(Me.BtmKontraktFehlt)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt7)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt2)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt5)
        Me.GBKontrakt.Controls.Add(Me.lblKontraktSA)
        Me.GBKontrakt.Controls.Add(Me.BtmKOntraktTL)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt3)
        Me.GBKontrakt.Controls.Add(Me.BtmKontraktRundpass)
        Me.GBKontrakt.Controls.Add(Me.lblKontrakt1)
        Me.GBKontrakt.Controls.Add(Me.lblKontraktCoeur)
        Me.GBKontrakt.Controls.Add(Me.lblKontraktKaro)
        Me.GBKontrakt.Controls.Add(Me.lblKontraktPik)
        Me.GBKontrakt.Controls.Add(Me.lblKontraktTreff)
        Me.GBKontrakt.Controls.Add(Me.BtmKontraktX)
        Me.GBKontrakt.Controls.Add(Me.BtmKontraktXX)
        Me.GBKontrakt.ForeColor = System.Drawing.SystemColors.Window
        Me.GBKontrakt.Location = New System.Drawing.Point(141, 547)
        Me.GBKontrakt.Name = "GBKontrakt"
        Me.GBKontrakt.Size = New System.Drawing.Size(85, 269)
        Me.GBKontrakt.TabIndex = 413
        Me.GBKontrakt.TabStop = False
        Me.GBKontrakt.Text = "Kontrakt"
        '
        'lblKontrakt4
        '
        Me.lblKontrakt4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt4.Location = New System.Drawing.Point(6, 88)
        Me.lblKontrakt4.Name = "lblKontrakt4"
        Me.lblKontrakt4.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt4.TabIndex = 414
        Me.lblKontrakt4.Text = "4"
        Me.lblKontrakt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKontrakt6
        '
        Me.lblKontrakt6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt6.Location = New System.Drawing.Point(6, 136)
        Me.lblKontrakt6.Name = "lblKontrakt6"
        Me.lblKontrakt6.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt6.TabIndex = 414
        Me.lblKontrakt6.Text = "6"
        Me.lblKontrakt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtmKontraktFehlt
        '
        Me.BtmKontraktFehlt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmKontraktFehlt.Location = New System.Drawing.Point(6, 246)
        Me.BtmKontraktFehlt.Name = "BtmKontraktFehlt"
        Me.BtmKontraktFehlt.Size = New System.Drawing.Size(73, 23)
        Me.BtmKontraktFehlt.TabIndex = 344
        Me.BtmKontraktFehlt.Text = "Fehlt"
        Me.BtmKontraktFehlt.UseVisualStyleBackColor = False
        '
        'lblKontrakt7
        '
        Me.lblKontrakt7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt7.Location = New System.Drawing.Point(6, 160)
        Me.lblKontrakt7.Name = "lblKontrakt7"
        Me.lblKontrakt7.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt7.TabIndex = 414
        Me.lblKontrakt7.Text = "7"
        Me.lblKontrakt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKontrakt2
        '
        Me.lblKontrakt2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt2.Location = New System.Drawing.Point(6, 40)
        Me.lblKontrakt2.Name = "lblKontrakt2"
        Me.lblKontrakt2.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt2.TabIndex = 414
        Me.lblKontrakt2.Text = "2"
        Me.lblKontrakt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKontrakt5
        '
        Me.lblKontrakt5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt5.Location = New System.Drawing.Point(6, 112)
        Me.lblKontrakt5.Name = "lblKontrakt5"
        Me.lblKontrakt5.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt5.TabIndex = 414
        Me.lblKontrakt5.Text = "5"
        Me.lblKontrakt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKontraktSA
        '
        Me.lblKontraktSA.AutoSize = True
        Me.lblKontraktSA.BackColor = System.Drawing.Color.White
        Me.lblKontraktSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontraktSA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKontraktSA.Location = New System.Drawing.Point(45, 116)
        Me.lblKontraktSA.Name = "lblKontraktSA"
        Me.lblKontraktSA.Size = New System.Drawing.Size(26, 16)
        Me.lblKontraktSA.TabIndex = 188
        Me.lblKontraktSA.Text = "SA"
        Me.lblKontraktSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmKOntraktTL
        '
        Me.BtmKOntraktTL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmKOntraktTL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmKOntraktTL.Location = New System.Drawing.Point(6, 217)
        Me.BtmKOntraktTL.Name = "BtmKOntraktTL"
        Me.BtmKOntraktTL.Size = New System.Drawing.Size(73, 23)
        Me.BtmKOntraktTL.TabIndex = 213
        Me.BtmKOntraktTL.Text = "TL-%"
        Me.BtmKOntraktTL.UseVisualStyleBackColor = False
        '
        'lblKontrakt3
        '
        Me.lblKontrakt3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt3.Location = New System.Drawing.Point(6, 65)
        Me.lblKontrakt3.Name = "lblKontrakt3"
        Me.lblKontrakt3.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt3.TabIndex = 414
        Me.lblKontrakt3.Text = "3"
        Me.lblKontrakt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtmKontraktRundpass
        '
        Me.BtmKontraktRundpass.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmKontraktRundpass.Location = New System.Drawing.Point(6, 188)
        Me.BtmKontraktRundpass.Name = "BtmKontraktRundpass"
        Me.BtmKontraktRundpass.Size = New System.Drawing.Size(75, 23)
        Me.BtmKontraktRundpass.TabIndex = 212
        Me.BtmKontraktRundpass.Text = "Rundpass"
        Me.BtmKontraktRundpass.UseVisualStyleBackColor = False
        '
        'lblKontrakt1
        '
        Me.lblKontrakt1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKontrakt1.Location = New System.Drawing.Point(6, 16)
        Me.lblKontrakt1.Name = "lblKontrakt1"
        Me.lblKontrakt1.Size = New System.Drawing.Size(24, 20)
        Me.lblKontrakt1.TabIndex = 414
        Me.lblKontrakt1.Text = "1"
        Me.lblKontrakt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKontraktCoeur
        '
        Me.lblKontraktCoeur.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblKontraktCoeur.Image = CType(resources.GetObject("lblKontraktCoeur.Image"), System.Drawing.Image)
        Me.lblKontraktCoeur.Location = New System.Drawing.Point(45, 43)
        Me.lblKontraktCoeur.Name = "lblKontraktCoeur"
        Me.lblKontraktCoeur.Size = New System.Drawing.Size(20, 20)
        Me.lblKontraktCoeur.TabIndex = 39
        '
        'lblKontraktKaro
        '
        Me.lblKontraktKaro.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblKontraktKaro.Image = CType(resources.GetObject("lblKontraktKaro.Image"), System.Drawing.Image)
        Me.lblKontraktKaro.Location = New System.Drawing.Point(45, 68)
        Me.lblKontraktKaro.Name = "lblKontraktKaro"
        Me.lblKontraktKaro.Size = New System.Drawing.Size(20, 20)
        Me.lblKontraktKaro.TabIndex = 39
        '
        'lblKontraktPik
        '
        Me.lblKontraktPik.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblKontraktPik.Image = CType(resources.GetObject("lblKontraktPik.Image"), System.Drawing.Image)
        Me.lblKontraktPik.Location = New System.Drawing.Point(45, 18)
        Me.lblKontraktPik.Name = "lblKontraktPik"
        Me.lblKontraktPik.Size = New System.Drawing.Size(20, 20)
        Me.lblKontraktPik.TabIndex = 39
        Me.lblKontraktPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKontraktTreff
        '
        Me.lblKontraktTreff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblKontraktTreff.Image = CType(resources.GetObject("lblKontraktTreff.Image"), System.Drawing.Image)
        Me.lblKontraktTreff.Location = New System.Drawing.Point(45, 92)
        Me.lblKontraktTreff.Name = "lblKontraktTreff"
        Me.lblKontraktTreff.Size = New System.Drawing.Size(20, 20)
        Me.lblKontraktTreff.TabIndex = 39
        '
        'BtmKontraktX
        '
        Me.BtmKontraktX.BackColor = System.Drawing.Color.Red
        Me.BtmKontraktX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmKontraktX.Location = New System.Drawing.Point(44, 135)
        Me.BtmKontraktX.Name = "BtmKontraktX"
        Me.BtmKontraktX.Size = New System.Drawing.Size(25, 23)
        Me.BtmKontraktX.TabIndex = 196
        Me.BtmKontraktX.Text = "X"
        Me.BtmKontraktX.UseVisualStyleBackColor = False
        '
        'BtmKontraktXX
        '
        Me.BtmKontraktXX.BackColor = System.Drawing.Color.DarkCyan
        Me.BtmKontraktXX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmKontraktXX.Location = New System.Drawing.Point(44, 159)
        Me.BtmKontraktXX.Name = "BtmKontraktXX"
        Me.BtmKontraktXX.Size = New System.Drawing.Size(36, 23)
        Me.BtmKontraktXX.TabIndex = 197
        Me.BtmKontraktXX.Text = "XX"
        Me.BtmKontraktXX.UseVisualStyleBackColor = False
        '
        'GBErgebnis
        '
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis13)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis12)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis8)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis4)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis10)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis6)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis11)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis7)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis2)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis9)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis5)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis3)
        Me.GBErgebnis.Controls.Add(Me.lblErgebnis1)
        Me.GBErgebnis.Controls.Add(Me.BtmErgebnisPlus)
        Me.GBErgebnis.Controls.Add(Me.BtmErgebnisIst)
        Me.GBErgebnis.Controls.Add(Me.BtmErgebnisMinus)
        Me.GBErgebnis.ForeColor = System.Drawing.SystemColors.Window
        Me.GBErgebnis.Location = New System.Drawing.Point(232, 547)
        Me.GBErgebnis.Name = "GBErgebnis"
        Me.GBErgebnis.Size = New System.Drawing.Size(90, 269)
        Me.GBErgebnis.TabIndex = 413
        Me.GBErgebnis.TabStop = False
        Me.GBErgebnis.Text = "Ergebnis"
        '
        'lblErgebnis13
        '
        Me.lblErgebnis13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis13.Location = New System.Drawing.Point(63, 148)
        Me.lblErgebnis13.Name = "lblErgebnis13"
        Me.lblErgebnis13.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis13.TabIndex = 414
        Me.lblErgebnis13.Text = "13"
        Me.lblErgebnis13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis12
        '
        Me.lblErgebnis12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis12.Location = New System.Drawing.Point(63, 126)
        Me.lblErgebnis12.Name = "lblErgebnis12"
        Me.lblErgebnis12.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis12.TabIndex = 414
        Me.lblErgebnis12.Text = "12"
        Me.lblErgebnis12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis8
        '
        Me.lblErgebnis8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis8.Location = New System.Drawing.Point(63, 37)
        Me.lblErgebnis8.Name = "lblErgebnis8"
        Me.lblErgebnis8.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis8.TabIndex = 414
        Me.lblErgebnis8.Text = "8"
        Me.lblErgebnis8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis4
        '
        Me.lblErgebnis4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis4.Location = New System.Drawing.Point(33, 83)
        Me.lblErgebnis4.Name = "lblErgebnis4"
        Me.lblErgebnis4.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis4.TabIndex = 414
        Me.lblErgebnis4.Text = "4"
        Me.lblErgebnis4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis10
        '
        Me.lblErgebnis10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis10.Location = New System.Drawing.Point(63, 81)
        Me.lblErgebnis10.Name = "lblErgebnis10"
        Me.lblErgebnis10.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis10.TabIndex = 414
        Me.lblErgebnis10.Text = "10"
        Me.lblErgebnis10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis6
        '
        Me.lblErgebnis6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis6.Location = New System.Drawing.Point(33, 130)
        Me.lblErgebnis6.Name = "lblErgebnis6"
        Me.lblErgebnis6.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis6.TabIndex = 414
        Me.lblErgebnis6.Text = "6"
        Me.lblErgebnis6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis11
        '
        Me.lblErgebnis11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis11.Location = New System.Drawing.Point(63, 104)
        Me.lblErgebnis11.Name = "lblErgebnis11"
        Me.lblErgebnis11.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis11.TabIndex = 414
        Me.lblErgebnis11.Text = "11"
        Me.lblErgebnis11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis7
        '
        Me.lblErgebnis7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis7.Location = New System.Drawing.Point(63, 15)
        Me.lblErgebnis7.Name = "lblErgebnis7"
        Me.lblErgebnis7.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis7.TabIndex = 414
        Me.lblErgebnis7.Text = "7"
        Me.lblErgebnis7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis2
        '
        Me.lblErgebnis2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis2.Location = New System.Drawing.Point(33, 38)
        Me.lblErgebnis2.Name = "lblErgebnis2"
        Me.lblErgebnis2.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis2.TabIndex = 414
        Me.lblErgebnis2.Text = "2"
        Me.lblErgebnis2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis9
        '
        Me.lblErgebnis9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis9.Location = New System.Drawing.Point(63, 59)
        Me.lblErgebnis9.Name = "lblErgebnis9"
        Me.lblErgebnis9.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis9.TabIndex = 414
        Me.lblErgebnis9.Text = "9"
        Me.lblErgebnis9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis5
        '
        Me.lblErgebnis5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis5.Location = New System.Drawing.Point(33, 107)
        Me.lblErgebnis5.Name = "lblErgebnis5"
        Me.lblErgebnis5.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis5.TabIndex = 414
        Me.lblErgebnis5.Text = "5"
        Me.lblErgebnis5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis3
        '
        Me.lblErgebnis3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis3.Location = New System.Drawing.Point(33, 61)
        Me.lblErgebnis3.Name = "lblErgebnis3"
        Me.lblErgebnis3.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis3.TabIndex = 414
        Me.lblErgebnis3.Text = "3"
        Me.lblErgebnis3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErgebnis1
        '
        Me.lblErgebnis1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblErgebnis1.Location = New System.Drawing.Point(33, 15)
        Me.lblErgebnis1.Name = "lblErgebnis1"
        Me.lblErgebnis1.Size = New System.Drawing.Size(24, 20)
        Me.lblErgebnis1.TabIndex = 414
        Me.lblErgebnis1.Text = "1"
        Me.lblErgebnis1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtmErgebnisPlus
        '
        Me.BtmErgebnisPlus.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmErgebnisPlus.Location = New System.Drawing.Point(6, 38)
        Me.BtmErgebnisPlus.Name = "BtmErgebnisPlus"
        Me.BtmErgebnisPlus.Size = New System.Drawing.Size(22, 22)
        Me.BtmErgebnisPlus.TabIndex = 189
        Me.BtmErgebnisPlus.Text = "+"
        Me.BtmErgebnisPlus.UseVisualStyleBackColor = False
        '
        'BtmErgebnisIst
        '
        Me.BtmErgebnisIst.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmErgebnisIst.Location = New System.Drawing.Point(6, 16)
        Me.BtmErgebnisIst.Name = "BtmErgebnisIst"
        Me.BtmErgebnisIst.Size = New System.Drawing.Size(22, 22)
        Me.BtmErgebnisIst.TabIndex = 189
        Me.BtmErgebnisIst.Text = "="
        Me.BtmErgebnisIst.UseVisualStyleBackColor = False
        '
        'BtmErgebnisMinus
        '
        Me.BtmErgebnisMinus.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmErgebnisMinus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmErgebnisMinus.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtmErgebnisMinus.Location = New System.Drawing.Point(6, 63)
        Me.BtmErgebnisMinus.Name = "BtmErgebnisMinus"
        Me.BtmErgebnisMinus.Size = New System.Drawing.Size(22, 22)
        Me.BtmErgebnisMinus.TabIndex = 189
        Me.BtmErgebnisMinus.Text = "-"
        Me.BtmErgebnisMinus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtmErgebnisMinus.UseVisualStyleBackColor = False
        '
        'GBAusspiel
        '
        Me.GBAusspiel.Controls.Add(Me.lblAusspielK)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielA)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielD)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel8)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel4)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel10)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel6)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielB)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel7)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel2)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielCoeur)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel9)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielTreff)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel5)
        Me.GBAusspiel.Controls.Add(Me.lblAusspiel3)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielPik)
        Me.GBAusspiel.Controls.Add(Me.lblAusspX)
        Me.GBAusspiel.Controls.Add(Me.lblAusspielKaro)
        Me.GBAusspiel.ForeColor = System.Drawing.SystemColors.Window
        Me.GBAusspiel.Location = New System.Drawing.Point(330, 547)
        Me.GBAusspiel.Name = "GBAusspiel"
        Me.GBAusspiel.Size = New System.Drawing.Size(89, 269)
        Me.GBAusspiel.TabIndex = 413
        Me.GBAusspiel.TabStop = False
        Me.GBAusspiel.Text = "Ausspiel"
        '
        'lblAusspielK
        '
        Me.lblAusspielK.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspielK.Location = New System.Drawing.Point(59, 84)
        Me.lblAusspielK.Name = "lblAusspielK"
        Me.lblAusspielK.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspielK.TabIndex = 414
        Me.lblAusspielK.Text = "K"
        Me.lblAusspielK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielA
        '
        Me.lblAusspielA.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspielA.Location = New System.Drawing.Point(59, 107)
        Me.lblAusspielA.Name = "lblAusspielA"
        Me.lblAusspielA.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspielA.TabIndex = 414
        Me.lblAusspielA.Text = "A"
        Me.lblAusspielA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielD
        '
        Me.lblAusspielD.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspielD.Location = New System.Drawing.Point(59, 62)
        Me.lblAusspielD.Name = "lblAusspielD"
        Me.lblAusspielD.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspielD.TabIndex = 414
        Me.lblAusspielD.Text = "D"
        Me.lblAusspielD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel8
        '
        Me.lblAusspiel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel8.Location = New System.Drawing.Point(32, 175)
        Me.lblAusspiel8.Name = "lblAusspiel8"
        Me.lblAusspiel8.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel8.TabIndex = 414
        Me.lblAusspiel8.Text = "8"
        Me.lblAusspiel8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel4
        '
        Me.lblAusspiel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel4.Location = New System.Drawing.Point(32, 83)
        Me.lblAusspiel4.Name = "lblAusspiel4"
        Me.lblAusspiel4.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel4.TabIndex = 414
        Me.lblAusspiel4.Text = "4"
        Me.lblAusspiel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel10
        '
        Me.lblAusspiel10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel10.Location = New System.Drawing.Point(59, 16)
        Me.lblAusspiel10.Name = "lblAusspiel10"
        Me.lblAusspiel10.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel10.TabIndex = 414
        Me.lblAusspiel10.Text = "10"
        Me.lblAusspiel10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel6
        '
        Me.lblAusspiel6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel6.Location = New System.Drawing.Point(32, 130)
        Me.lblAusspiel6.Name = "lblAusspiel6"
        Me.lblAusspiel6.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel6.TabIndex = 414
        Me.lblAusspiel6.Text = "6"
        Me.lblAusspiel6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielB
        '
        Me.lblAusspielB.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspielB.Location = New System.Drawing.Point(59, 40)
        Me.lblAusspielB.Name = "lblAusspielB"
        Me.lblAusspielB.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspielB.TabIndex = 414
        Me.lblAusspielB.Text = "B"
        Me.lblAusspielB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel7
        '
        Me.lblAusspiel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel7.Location = New System.Drawing.Point(32, 153)
        Me.lblAusspiel7.Name = "lblAusspiel7"
        Me.lblAusspiel7.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel7.TabIndex = 414
        Me.lblAusspiel7.Text = "7"
        Me.lblAusspiel7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel2
        '
        Me.lblAusspiel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel2.Location = New System.Drawing.Point(32, 38)
        Me.lblAusspiel2.Name = "lblAusspiel2"
        Me.lblAusspiel2.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel2.TabIndex = 414
        Me.lblAusspiel2.Text = "2"
        Me.lblAusspiel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielCoeur
        '
        Me.lblAusspielCoeur.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblAusspielCoeur.Image = CType(resources.GetObject("lblAusspielCoeur.Image"), System.Drawing.Image)
        Me.lblAusspielCoeur.Location = New System.Drawing.Point(6, 43)
        Me.lblAusspielCoeur.Name = "lblAusspielCoeur"
        Me.lblAusspielCoeur.Size = New System.Drawing.Size(20, 20)
        Me.lblAusspielCoeur.TabIndex = 39
        '
        'lblAusspiel9
        '
        Me.lblAusspiel9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel9.Location = New System.Drawing.Point(32, 197)
        Me.lblAusspiel9.Name = "lblAusspiel9"
        Me.lblAusspiel9.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel9.TabIndex = 414
        Me.lblAusspiel9.Text = "9"
        Me.lblAusspiel9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielTreff
        '
        Me.lblAusspielTreff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblAusspielTreff.Image = CType(resources.GetObject("lblAusspielTreff.Image"), System.Drawing.Image)
        Me.lblAusspielTreff.Location = New System.Drawing.Point(6, 92)
        Me.lblAusspielTreff.Name = "lblAusspielTreff"
        Me.lblAusspielTreff.Size = New System.Drawing.Size(20, 20)
        Me.lblAusspielTreff.TabIndex = 39
        '
        'lblAusspiel5
        '
        Me.lblAusspiel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel5.Location = New System.Drawing.Point(32, 107)
        Me.lblAusspiel5.Name = "lblAusspiel5"
        Me.lblAusspiel5.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel5.TabIndex = 414
        Me.lblAusspiel5.Text = "5"
        Me.lblAusspiel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspiel3
        '
        Me.lblAusspiel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspiel3.Location = New System.Drawing.Point(32, 61)
        Me.lblAusspiel3.Name = "lblAusspiel3"
        Me.lblAusspiel3.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspiel3.TabIndex = 414
        Me.lblAusspiel3.Text = "3"
        Me.lblAusspiel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielPik
        '
        Me.lblAusspielPik.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblAusspielPik.Image = CType(resources.GetObject("lblAusspielPik.Image"), System.Drawing.Image)
        Me.lblAusspielPik.Location = New System.Drawing.Point(6, 17)
        Me.lblAusspielPik.Name = "lblAusspielPik"
        Me.lblAusspielPik.Size = New System.Drawing.Size(20, 20)
        Me.lblAusspielPik.TabIndex = 39
        Me.lblAusspielPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAusspX
        '
        Me.lblAusspX.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAusspX.Location = New System.Drawing.Point(32, 15)
        Me.lblAusspX.Name = "lblAusspX"
        Me.lblAusspX.Size = New System.Drawing.Size(24, 20)
        Me.lblAusspX.TabIndex = 414
        Me.lblAusspX.Text = "x"
        Me.lblAusspX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAusspielKaro
        '
        Me.lblAusspielKaro.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblAusspielKaro.Image = CType(resources.GetObject("lblAusspielKaro.Image"), System.Drawing.Image)
        Me.lblAusspielKaro.Location = New System.Drawing.Point(6, 68)
        Me.lblAusspielKaro.Name = "lblAusspielKaro"
        Me.lblAusspielKaro.Size = New System.Drawing.Size(20, 20)
        Me.lblAusspielKaro.TabIndex = 39
        '
        'lblTurniername
        '
        Me.lblTurniername.AutoSize = True
        Me.lblTurniername.Location = New System.Drawing.Point(1349, 472)
        Me.lblTurniername.Name = "lblTurniername"
        Me.lblTurniername.Size = New System.Drawing.Size(66, 13)
        Me.lblTurniername.TabIndex = 414
        Me.lblTurniername.Text = "Turniername"
        Me.lblTurniername.Visible = False
        '
        'LiBoHTML
        '
        Me.LiBoHTML.FormattingEnabled = True
        Me.LiBoHTML.Location = New System.Drawing.Point(345, 119)
        Me.LiBoHTML.Name = "LiBoHTML"
        Me.LiBoHTML.Size = New System.Drawing.Size(131, 420)
        Me.LiBoHTML.TabIndex = 415
        Me.LiBoHTML.Visible = False
        '
        'LiBoTurnier
        '
        Me.LiBoTurnier.FormattingEnabled = True
        Me.LiBoTurnier.Location = New System.Drawing.Point(330, 132)
        Me.LiBoTurnier.Name = "LiBoTurnier"
        Me.LiBoTurnier.Size = New System.Drawing.Size(126, 407)
        Me.LiBoTurnier.TabIndex = 416
        Me.LiBoTurnier.Visible = False
        '
        'lblTrefflbl
        '
        Me.lblTrefflbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblTrefflbl.Image = CType(resources.GetObject("lblTrefflbl.Image"), System.Drawing.Image)
        Me.lblTrefflbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTrefflbl.Location = New System.Drawing.Point(1428, 486)
        Me.lblTrefflbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTrefflbl.Name = "lblTrefflbl"
        Me.lblTrefflbl.Size = New System.Drawing.Size(39, 39)
        Me.lblTrefflbl.TabIndex = 412
        Me.lblTrefflbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblTrefflbl.Visible = False
        '
        'lblKarolbl
        '
        Me.lblKarolbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblKarolbl.Image = CType(resources.GetObject("lblKarolbl.Image"), System.Drawing.Image)
        Me.lblKarolbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblKarolbl.Location = New System.Drawing.Point(1376, 486)
        Me.lblKarolbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKarolbl.Name = "lblKarolbl"
        Me.lblKarolbl.Size = New System.Drawing.Size(39, 39)
        Me.lblKarolbl.TabIndex = 412
        Me.lblKarolbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblKarolbl.Visible = False
        '
        'lblCoeurlbl
        '
        Me.lblCoeurlbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblCoeurlbl.Image = CType(resources.GetObject("lblCoeurlbl.Image"), System.Drawing.Image)
        Me.lblCoeurlbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCoeurlbl.Location = New System.Drawing.Point(1327, 486)
        Me.lblCoeurlbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCoeurlbl.Name = "lblCoeurlbl"
        Me.lblCoeurlbl.Size = New System.Drawing.Size(39, 39)
        Me.lblCoeurlbl.TabIndex = 412
        Me.lblCoeurlbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblCoeurlbl.Visible = False
        '
        'lblPiklbl
        '
        Me.lblPiklbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblPiklbl.Image = CType(resources.GetObject("lblPiklbl.Image"), System.Drawing.Image)
        Me.lblPiklbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPiklbl.Location = New System.Drawing.Point(1279, 486)
        Me.lblPiklbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPiklbl.Name = "lblPiklbl"
        Me.lblPiklbl.Size = New System.Drawing.Size(39, 39)
        Me.lblPiklbl.TabIndex = 412
        Me.lblPiklbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblPiklbl.Visible = False
        '
        'lblWKaro
        '
        Me.lblWKaro.Image = CType(resources.GetObject("lblWKaro.Image"), System.Drawing.Image)
        Me.lblWKaro.Location = New System.Drawing.Point(521, 416)
        Me.lblWKaro.Name = "lblWKaro"
        Me.lblWKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblWKaro.TabIndex = 364
        Me.lblWKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWCoeur
        '
        Me.lblWCoeur.Image = CType(resources.GetObject("lblWCoeur.Image"), System.Drawing.Image)
        Me.lblWCoeur.Location = New System.Drawing.Point(521, 368)
        Me.lblWCoeur.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWCoeur.Name = "lblWCoeur"
        Me.lblWCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblWCoeur.TabIndex = 363
        Me.lblWCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOTreff
        '
        Me.lblOTreff.Image = CType(resources.GetObject("lblOTreff.Image"), System.Drawing.Image)
        Me.lblOTreff.Location = New System.Drawing.Point(943, 464)
        Me.lblOTreff.Name = "lblOTreff"
        Me.lblOTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblOTreff.TabIndex = 376
        Me.lblOTreff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSTreff
        '
        Me.lblSTreff.Image = CType(resources.GetObject("lblSTreff.Image"), System.Drawing.Image)
        Me.lblSTreff.Location = New System.Drawing.Point(733, 667)
        Me.lblSTreff.Name = "lblSTreff"
        Me.lblSTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblSTreff.TabIndex = 375
        '
        'lblOKaro
        '
        Me.lblOKaro.Image = CType(resources.GetObject("lblOKaro.Image"), System.Drawing.Image)
        Me.lblOKaro.Location = New System.Drawing.Point(943, 416)
        Me.lblOKaro.Name = "lblOKaro"
        Me.lblOKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblOKaro.TabIndex = 378
        Me.lblOKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSKaro
        '
        Me.lblSKaro.Image = CType(resources.GetObject("lblSKaro.Image"), System.Drawing.Image)
        Me.lblSKaro.Location = New System.Drawing.Point(733, 621)
        Me.lblSKaro.Name = "lblSKaro"
        Me.lblSKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblSKaro.TabIndex = 377
        Me.lblSKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOCoeur
        '
        Me.lblOCoeur.Image = CType(resources.GetObject("lblOCoeur.Image"), System.Drawing.Image)
        Me.lblOCoeur.Location = New System.Drawing.Point(943, 368)
        Me.lblOCoeur.Name = "lblOCoeur"
        Me.lblOCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblOCoeur.TabIndex = 372
        Me.lblOCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOPik
        '
        Me.lblOPik.Image = CType(resources.GetObject("lblOPik.Image"), System.Drawing.Image)
        Me.lblOPik.Location = New System.Drawing.Point(943, 321)
        Me.lblOPik.Name = "lblOPik"
        Me.lblOPik.Size = New System.Drawing.Size(39, 39)
        Me.lblOPik.TabIndex = 371
        Me.lblOPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSCoeur
        '
        Me.lblSCoeur.Image = CType(resources.GetObject("lblSCoeur.Image"), System.Drawing.Image)
        Me.lblSCoeur.Location = New System.Drawing.Point(733, 574)
        Me.lblSCoeur.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSCoeur.Name = "lblSCoeur"
        Me.lblSCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblSCoeur.TabIndex = 374
        Me.lblSCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPik
        '
        Me.lblSPik.Image = CType(resources.GetObject("lblSPik.Image"), System.Drawing.Image)
        Me.lblSPik.Location = New System.Drawing.Point(733, 528)
        Me.lblSPik.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSPik.Name = "lblSPik"
        Me.lblSPik.Size = New System.Drawing.Size(39, 39)
        Me.lblSPik.TabIndex = 373
        Me.lblSPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWPik
        '
        Me.lblWPik.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPik.Image = CType(resources.GetObject("lblWPik.Image"), System.Drawing.Image)
        Me.lblWPik.Location = New System.Drawing.Point(521, 321)
        Me.lblWPik.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWPik.Name = "lblWPik"
        Me.lblWPik.Size = New System.Drawing.Size(39, 39)
        Me.lblWPik.TabIndex = 370
        Me.lblWPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNTreff
        '
        Me.lblNTreff.Image = CType(resources.GetObject("lblNTreff.Image"), System.Drawing.Image)
        Me.lblNTreff.Location = New System.Drawing.Point(733, 260)
        Me.lblNTreff.Name = "lblNTreff"
        Me.lblNTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblNTreff.TabIndex = 369
        '
        'lblNKaro
        '
        Me.lblNKaro.Image = CType(resources.GetObject("lblNKaro.Image"), System.Drawing.Image)
        Me.lblNKaro.Location = New System.Drawing.Point(733, 214)
        Me.lblNKaro.Name = "lblNKaro"
        Me.lblNKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblNKaro.TabIndex = 368
        '
        'lblNCoeur
        '
        Me.lblNCoeur.Image = CType(resources.GetObject("lblNCoeur.Image"), System.Drawing.Image)
        Me.lblNCoeur.Location = New System.Drawing.Point(733, 169)
        Me.lblNCoeur.Name = "lblNCoeur"
        Me.lblNCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblNCoeur.TabIndex = 367
        '
        'lblNPik
        '
        Me.lblNPik.Image = CType(resources.GetObject("lblNPik.Image"), System.Drawing.Image)
        Me.lblNPik.Location = New System.Drawing.Point(733, 123)
        Me.lblNPik.Name = "lblNPik"
        Me.lblNPik.Size = New System.Drawing.Size(39, 39)
        Me.lblNPik.TabIndex = 366
        '
        'lblWTreff
        '
        Me.lblWTreff.Image = CType(resources.GetObject("lblWTreff.Image"), System.Drawing.Image)
        Me.lblWTreff.Location = New System.Drawing.Point(521, 464)
        Me.lblWTreff.Name = "lblWTreff"
        Me.lblWTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblWTreff.TabIndex = 365
        Me.lblWTreff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPi
        '
        Me.lblPi.Location = New System.Drawing.Point(967, 569)
        Me.lblPi.Name = "lblPi"
        Me.lblPi.Size = New System.Drawing.Size(25, 25)
        Me.lblPi.TabIndex = 417
        Me.lblPi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCo
        '
        Me.lblCo.Location = New System.Drawing.Point(967, 606)
        Me.lblCo.Name = "lblCo"
        Me.lblCo.Size = New System.Drawing.Size(25, 25)
        Me.lblCo.TabIndex = 417
        '
        'lblKa
        '
        Me.lblKa.Location = New System.Drawing.Point(967, 641)
        Me.lblKa.Name = "lblKa"
        Me.lblKa.Size = New System.Drawing.Size(25, 25)
        Me.lblKa.TabIndex = 417
        '
        'lblTr
        '
        Me.lblTr.Location = New System.Drawing.Point(967, 678)
        Me.lblTr.Name = "lblTr"
        Me.lblTr.Size = New System.Drawing.Size(25, 25)
        Me.lblTr.TabIndex = 417
        '
        'LiBoBoLoesch
        '
        Me.LiBoBoLoesch.FormattingEnabled = True
        Me.LiBoBoLoesch.Location = New System.Drawing.Point(318, 147)
        Me.LiBoBoLoesch.Name = "LiBoBoLoesch"
        Me.LiBoBoLoesch.Size = New System.Drawing.Size(120, 394)
        Me.LiBoBoLoesch.TabIndex = 418
        Me.LiBoBoLoesch.Visible = False
        '
        'frmExtras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1270, 898)
        Me.Controls.Add(Me.LiBoBoLoesch)
        Me.Controls.Add(Me.lblTr)
        Me.Controls.Add(Me.lblKa)
        Me.Controls.Add(Me.lblCo)
        Me.Controls.Add(Me.lblPi)
        Me.Controls.Add(Me.LiBoTurnier)
        Me.Controls.Add(Me.LiBoHTML)
        Me.Controls.Add(Me.lblTurniername)
        Me.Controls.Add(Me.LiBoBoards)
        Me.Controls.Add(Me.LiBoSerie)
        Me.Controls.Add(Me.GBAusspiel)
        Me.Controls.Add(Me.GBErgebnis)
        Me.Controls.Add(Me.GBKontrakt)
        Me.Controls.Add(Me.GBSpieler)
        Me.Controls.Add(Me.lblfarbS)
        Me.Controls.Add(Me.lblTrefflbl)
        Me.Controls.Add(Me.lblKarolbl)
        Me.Controls.Add(Me.lblCoeurlbl)
        Me.Controls.Add(Me.lblPiklbl)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PanBoard)
        Me.Controls.Add(Me.DGVTiLauf)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblGef1)
        Me.Controls.Add(Me.lblfarbO)
        Me.Controls.Add(Me.lblfarbW)
        Me.Controls.Add(Me.lblfarbN)
        Me.Controls.Add(Me.lblWKaro)
        Me.Controls.Add(Me.lblBOCentrum)
        Me.Controls.Add(Me.BtmBoardBeglZet)
        Me.Controls.Add(Me.RTBBoardBeglZet)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lblWestTreff)
        Me.Controls.Add(Me.lblBoNr)
        Me.Controls.Add(Me.lblSüdTreff)
        Me.Controls.Add(Me.lblOstTreff)
        Me.Controls.Add(Me.lblNordTreff)
        Me.Controls.Add(Me.lblSüdKaro)
        Me.Controls.Add(Me.lblOstPik)
        Me.Controls.Add(Me.lblNordKaro)
        Me.Controls.Add(Me.RTBLayout)
        Me.Controls.Add(Me.lblNordPik)
        Me.Controls.Add(Me.lblGefahr)
        Me.Controls.Add(Me.lblNordCoeur)
        Me.Controls.Add(Me.DGVSort)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblWestKaro)
        Me.Controls.Add(Me.lblOstKaro)
        Me.Controls.Add(Me.lblSüdPik)
        Me.Controls.Add(Me.lblWestPik)
        Me.Controls.Add(Me.BtmBoÖffHTML)
        Me.Controls.Add(Me.BtmBoWebsich)
        Me.Controls.Add(Me.lblTeiler)
        Me.Controls.Add(Me.lblSüdCoeur)
        Me.Controls.Add(Me.lblOstCoeur)
        Me.Controls.Add(Me.lblWestCoeur)
        Me.Controls.Add(Me.lblWCoeur)
        Me.Controls.Add(Me.lblTei1)
        Me.Controls.Add(Me.lblOTreff)
        Me.Controls.Add(Me.lblSTreff)
        Me.Controls.Add(Me.lblOKaro)
        Me.Controls.Add(Me.lblSKaro)
        Me.Controls.Add(Me.lblOCoeur)
        Me.Controls.Add(Me.lblOPik)
        Me.Controls.Add(Me.lblSCoeur)
        Me.Controls.Add(Me.lblSPik)
        Me.Controls.Add(Me.lblWPik)
        Me.Controls.Add(Me.lblNTreff)
        Me.Controls.Add(Me.lblNKaro)
        Me.Controls.Add(Me.lblNCoeur)
        Me.Controls.Add(Me.lblNPik)
        Me.Controls.Add(Me.lblWTreff)
        Me.Controls.Add(Me.TBBoaNr)
        Me.Controls.Add(Me.lblhilfe)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DGVVergl)
        Me.Controls.Add(Me.DGVScoreZet)
        Me.Name = "frmExtras"
        Me.Text = "Extras bearbeiten -  Layout erstellen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVVergl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.DGVSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GBSpieler.ResumeLayout(False)
        Me.GBSpieler.PerformLayout()
        Me.GBKontrakt.ResumeLayout(False)
        Me.GBKontrakt.PerformLayout()
        Me.GBErgebnis.ResumeLayout(False)
        Me.GBErgebnis.PerformLayout()
        Me.GBAusspiel.ResumeLayout(False)
        Me.GBAusspiel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
