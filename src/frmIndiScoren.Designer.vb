Partial Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    '            Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    '            Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Btm1120 = New System.Windows.Forms.Button()
        Me.Btm90 = New System.Windows.Forms.Button()
        Me.Btm290 = New System.Windows.Forms.Button()
        Me.Btm490 = New System.Windows.Forms.Button()
        Me.Btm890 = New System.Windows.Forms.Button()
        Me.Btm1090 = New System.Windows.Forms.Button()
        Me.Btm1290 = New System.Windows.Forms.Button()
        Me.Btm2090 = New System.Windows.Forms.Button()
        Me.Btm1690 = New System.Windows.Forms.Button()
        Me.Btm1790 = New System.Windows.Forms.Button()
        Me.Btm1490 = New System.Windows.Forms.Button()
        Me.Btm1190 = New System.Windows.Forms.Button()
        Me.Btm2290 = New System.Windows.Forms.Button()
        Me.Btm990 = New System.Windows.Forms.Button()
        Me.Btm790 = New System.Windows.Forms.Button()
        Me.Btm690 = New System.Windows.Forms.Button()
        Me.Btm590 = New System.Windows.Forms.Button()
        Me.Btm1390 = New System.Windows.Forms.Button()
        Me.Btm190 = New System.Windows.Forms.Button()
        Me.Btm80 = New System.Windows.Forms.Button()
        Me.Btm280 = New System.Windows.Forms.Button()
        Me.Btm380 = New System.Windows.Forms.Button()
        Me.Btm480 = New System.Windows.Forms.Button()
        Me.Btm880 = New System.Windows.Forms.Button()
        Me.Btm1080 = New System.Windows.Forms.Button()
        Me.Btm1280 = New System.Windows.Forms.Button()
        Me.Btm1680 = New System.Windows.Forms.Button()
        Me.Btm1880 = New System.Windows.Forms.Button()
        Me.Btm1480 = New System.Windows.Forms.Button()
        Me.Btm1380 = New System.Windows.Forms.Button()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Btm1180 = New System.Windows.Forms.Button()
        Me.Btm980 = New System.Windows.Forms.Button()
        Me.Btm780 = New System.Windows.Forms.Button()
        Me.Btm680 = New System.Windows.Forms.Button()
        Me.Btm580 = New System.Windows.Forms.Button()
        Me.Btm180 = New System.Windows.Forms.Button()
        Me.Btm50 = New System.Windows.Forms.Button()
        Me.Btm70 = New System.Windows.Forms.Button()
        Me.Btm250 = New System.Windows.Forms.Button()
        Me.Btm350 = New System.Windows.Forms.Button()
        Me.Btm450 = New System.Windows.Forms.Button()
        Me.Btm850 = New System.Windows.Forms.Button()
        Me.Btm1050 = New System.Windows.Forms.Button()
        Me.Btm1250 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Btm2050 = New System.Windows.Forms.Button()
        Me.Btm1650 = New System.Windows.Forms.Button()
        Me.Btm1850 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoardsDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivatscoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClubpunkteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnierdatenAufDenStickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTBPrivatSco = New System.Windows.Forms.RichTextBox()
        Me.RTBBoards = New System.Windows.Forms.RichTextBox()
        Me.RTBSiegList = New System.Windows.Forms.RichTextBox()
        Me.BtmSplitScore = New System.Windows.Forms.Button()
        Me.DGVScoreZet = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanBoards = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Btm1450 = New System.Windows.Forms.Button()
        Me.BtmNeun = New System.Windows.Forms.Button()
        Me.BtmAcht = New System.Windows.Forms.Button()
        Me.BtmSieben = New System.Windows.Forms.Button()
        Me.Btm1350 = New System.Windows.Forms.Button()
        Me.Btm1150 = New System.Windows.Forms.Button()
        Me.Btm1550 = New System.Windows.Forms.Button()
        Me.Btm2250 = New System.Windows.Forms.Button()
        Me.Btm950 = New System.Windows.Forms.Button()
        Me.Btm750 = New System.Windows.Forms.Button()
        Me.Btm650 = New System.Windows.Forms.Button()
        Me.Btm550 = New System.Windows.Forms.Button()
        Me.Btm150 = New System.Windows.Forms.Button()
        Me.Btm870 = New System.Windows.Forms.Button()
        Me.Btm1070 = New System.Windows.Forms.Button()
        Me.Btm1270 = New System.Windows.Forms.Button()
        Me.Btm1870 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.BtmSechs = New System.Windows.Forms.Button()
        Me.Btm270 = New System.Windows.Forms.Button()
        Me.Btm1970 = New System.Windows.Forms.Button()
        Me.Btm1670 = New System.Windows.Forms.Button()
        Me.GBTastatur = New System.Windows.Forms.GroupBox()
        Me.BtmFünf = New System.Windows.Forms.Button()
        Me.BtmVier = New System.Windows.Forms.Button()
        Me.Btmdrei = New System.Windows.Forms.Button()
        Me.BtmZwei = New System.Windows.Forms.Button()
        Me.BtmEins = New System.Windows.Forms.Button()
        Me.BtmNull = New System.Windows.Forms.Button()
        Me.BtmMinus = New System.Windows.Forms.Button()
        Me.BtmPlus = New System.Windows.Forms.Button()
        Me.BTmFouldBoard = New System.Windows.Forms.Button()
        Me.lblBoardNr = New System.Windows.Forms.Label()
        Me.Btm1470 = New System.Windows.Forms.Button()
        Me.Btm1370 = New System.Windows.Forms.Button()
        Me.Btm1170 = New System.Windows.Forms.Button()
        Me.Btm1570 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Btm2170 = New System.Windows.Forms.Button()
        Me.Btm970 = New System.Windows.Forms.Button()
        Me.Btm770 = New System.Windows.Forms.Button()
        Me.Btm670 = New System.Windows.Forms.Button()
        Me.Btm570 = New System.Windows.Forms.Button()
        Me.Btm470 = New System.Windows.Forms.Button()
        Me.Btm170 = New System.Windows.Forms.Button()
        Me.Btm340 = New System.Windows.Forms.Button()
        Me.Btm240 = New System.Windows.Forms.Button()
        Me.Btm440 = New System.Windows.Forms.Button()
        Me.Btm1740 = New System.Windows.Forms.Button()
        Me.Btm1440 = New System.Windows.Forms.Button()
        Me.BtmSiegLEinAus = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.CBProzent = New System.Windows.Forms.ComboBox()
        Me.BtmSonderPkt = New System.Windows.Forms.Button()
        Me.DGVSiegliste = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btm1340 = New System.Windows.Forms.Button()
        Me.Btm1140 = New System.Windows.Forms.Button()
        Me.Btm1540 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Btm2140 = New System.Windows.Forms.Button()
        Me.Btm940 = New System.Windows.Forms.Button()
        Me.Btm740 = New System.Windows.Forms.Button()
        Me.Btm640 = New System.Windows.Forms.Button()
        Me.Btm1660 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Btm1860 = New System.Windows.Forms.Button()
        Me.Btm1760 = New System.Windows.Forms.Button()
        Me.Btm1460 = New System.Windows.Forms.Button()
        Me.Btm540 = New System.Windows.Forms.Button()
        Me.Btm1360 = New System.Windows.Forms.Button()
        Me.Btm1160 = New System.Windows.Forms.Button()
        Me.Btm140 = New System.Windows.Forms.Button()
        Me.Btm2160 = New System.Windows.Forms.Button()
        Me.Btm960 = New System.Windows.Forms.Button()
        Me.Btm760 = New System.Windows.Forms.Button()
        Me.Btm660 = New System.Windows.Forms.Button()
        Me.Btm560 = New System.Windows.Forms.Button()
        Me.DGVTiLauf = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVBoSaKo = New System.Windows.Forms.DataGridView()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSiegStand = New System.Windows.Forms.Label()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.Btm260 = New System.Windows.Forms.Button()
        Me.Btm420 = New System.Windows.Forms.Button()
        Me.Btm1020 = New System.Windows.Forms.Button()
        Me.GBScoEing = New System.Windows.Forms.GroupBox()
        Me.BtmLöschEing = New System.Windows.Forms.Button()
        Me.BtmBoAbLeg = New System.Windows.Forms.Button()
        Me.lblZeilNr = New System.Windows.Forms.Label()
        Me.lblZeileHi = New System.Windows.Forms.Label()
        Me.lblHinBoNr = New System.Windows.Forms.Label()
        Me.lblBoNrEing = New System.Windows.Forms.Label()
        Me.TBSpO = New System.Windows.Forms.TextBox()
        Me.TBSpW = New System.Windows.Forms.TextBox()
        Me.TBScoNS = New System.Windows.Forms.TextBox()
        Me.TBSpS = New System.Windows.Forms.TextBox()
        Me.TBSpN = New System.Windows.Forms.TextBox()
        Me.Btm1520 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Btm2120 = New System.Windows.Forms.Button()
        Me.Btm2220 = New System.Windows.Forms.Button()
        Me.Btm920 = New System.Windows.Forms.Button()
        Me.Btm720 = New System.Windows.Forms.Button()
        Me.Btm620 = New System.Windows.Forms.Button()
        Me.Btm520 = New System.Windows.Forms.Button()
        Me.Btm120 = New System.Windows.Forms.Button()
        Me.Btm360 = New System.Windows.Forms.Button()
        Me.GBPNrKorr = New System.Windows.Forms.GroupBox()
        Me.lblPrivKor = New System.Windows.Forms.Label()
        Me.TBBoSaFals = New System.Windows.Forms.TextBox()
        Me.BtmGBZur = New System.Windows.Forms.Button()
        Me.TBPNrKorrOW = New System.Windows.Forms.TextBox()
        Me.TBPNrKorrNS = New System.Windows.Forms.TextBox()
        Me.lblHinPNrKorr = New System.Windows.Forms.Label()
        Me.TBBNRKORR = New System.Windows.Forms.TextBox()
        Me.lblPNROW = New System.Windows.Forms.Label()
        Me.lblPNRNS = New System.Windows.Forms.Label()
        Me.lblPNrKorr = New System.Windows.Forms.Label()
        Me.Btm230 = New System.Windows.Forms.Button()
        Me.Btm160 = New System.Windows.Forms.Button()
        Me.lbl50Proz = New System.Windows.Forms.Label()
        Me.RTBSieger = New System.Windows.Forms.RichTextBox()
        Me.Btm460 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Btm1930 = New System.Windows.Forms.Button()
        Me.Btm1630 = New System.Windows.Forms.Button()
        Me.Btm1730 = New System.Windows.Forms.Button()
        Me.Btm1430 = New System.Windows.Forms.Button()
        Me.Btm1230 = New System.Windows.Forms.Button()
        Me.Btm1330 = New System.Windows.Forms.Button()
        Me.Btm1130 = New System.Windows.Forms.Button()
        Me.Btm1030 = New System.Windows.Forms.Button()
        Me.Btm1530 = New System.Windows.Forms.Button()
        Me.Btm2130 = New System.Windows.Forms.Button()
        Me.Btm930 = New System.Windows.Forms.Button()
        Me.Btm830 = New System.Windows.Forms.Button()
        Me.Btm730 = New System.Windows.Forms.Button()
        Me.Btm210 = New System.Windows.Forms.Button()
        Me.Btm630 = New System.Windows.Forms.Button()
        Me.Btm530 = New System.Windows.Forms.Button()
        Me.Btm430 = New System.Windows.Forms.Button()
        Me.Btm130 = New System.Windows.Forms.Button()
        Me.Btm1210 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Btm1910 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Btm2010 = New System.Windows.Forms.Button()
        Me.Btm1610 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Btm1810 = New System.Windows.Forms.Button()
        Me.Btm1710 = New System.Windows.Forms.Button()
        Me.Btm1410 = New System.Windows.Forms.Button()
        Me.Btm200 = New System.Windows.Forms.Button()
        Me.Btm1310 = New System.Windows.Forms.Button()
        Me.Btm1110 = New System.Windows.Forms.Button()
        Me.Btm1010 = New System.Windows.Forms.Button()
        Me.Btm1510 = New System.Windows.Forms.Button()
        Me.Btm2210 = New System.Windows.Forms.Button()
        Me.Btm910 = New System.Windows.Forms.Button()
        Me.Btm810 = New System.Windows.Forms.Button()
        Me.Btm1900 = New System.Windows.Forms.Button()
        Me.Btm2000 = New System.Windows.Forms.Button()
        Me.Btm710 = New System.Windows.Forms.Button()
        Me.Btm1600 = New System.Windows.Forms.Button()
        Me.Btm1700 = New System.Windows.Forms.Button()
        Me.Btm1800 = New System.Windows.Forms.Button()
        Me.Btm300 = New System.Windows.Forms.Button()
        Me.Btm1400 = New System.Windows.Forms.Button()
        Me.Btm1200 = New System.Windows.Forms.Button()
        Me.Btm1300 = New System.Windows.Forms.Button()
        Me.Btm610 = New System.Windows.Forms.Button()
        Me.Btm1100 = New System.Windows.Forms.Button()
        Me.Btm1000 = New System.Windows.Forms.Button()
        Me.Btm1500 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btm2200 = New System.Windows.Forms.Button()
        Me.Btm2100 = New System.Windows.Forms.Button()
        Me.Btm900 = New System.Windows.Forms.Button()
        Me.Btm800 = New System.Windows.Forms.Button()
        Me.Btm700 = New System.Windows.Forms.Button()
        Me.Btm510 = New System.Windows.Forms.Button()
        Me.Btm600 = New System.Windows.Forms.Button()
        Me.Btm400 = New System.Windows.Forms.Button()
        Me.Btm500 = New System.Windows.Forms.Button()
        Me.Btm110 = New System.Windows.Forms.Button()
        Me.Btm100 = New System.Windows.Forms.Button()
        Me.Btm0 = New System.Windows.Forms.Button()
        Me.BtmSpiTausch = New System.Windows.Forms.Button()
        Me.DGVErsScoIndi = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBTastatur.SuspendLayout()
        CType(Me.DGVSiegliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVBoSaKo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBScoEing.SuspendLayout()
        Me.GBPNrKorr.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGVErsScoIndi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btm1120
        '
        Me.Btm1120.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1120.Location = New System.Drawing.Point(78, 238)
        Me.Btm1120.Name = "Btm1120"
        Me.Btm1120.Size = New System.Drawing.Size(39, 20)
        Me.Btm1120.TabIndex = 4
        Me.Btm1120.Text = "1120"
        Me.Btm1120.UseVisualStyleBackColor = False
        '
        'Btm90
        '
        Me.Btm90.BackColor = System.Drawing.SystemColors.Control
        Me.Btm90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm90.Location = New System.Drawing.Point(349, 18)
        Me.Btm90.Name = "Btm90"
        Me.Btm90.Size = New System.Drawing.Size(39, 20)
        Me.Btm90.TabIndex = 3
        Me.Btm90.Text = "90"
        Me.Btm90.UseVisualStyleBackColor = False
        '
        'Btm290
        '
        Me.Btm290.BackColor = System.Drawing.SystemColors.Control
        Me.Btm290.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm290.Location = New System.Drawing.Point(349, 58)
        Me.Btm290.Name = "Btm290"
        Me.Btm290.Size = New System.Drawing.Size(39, 20)
        Me.Btm290.TabIndex = 3
        Me.Btm290.Text = "290"
        Me.Btm290.UseVisualStyleBackColor = False
        '
        'Btm490
        '
        Me.Btm490.BackColor = System.Drawing.SystemColors.Control
        Me.Btm490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm490.Location = New System.Drawing.Point(349, 98)
        Me.Btm490.Name = "Btm490"
        Me.Btm490.Size = New System.Drawing.Size(39, 20)
        Me.Btm490.TabIndex = 3
        Me.Btm490.Text = "490"
        Me.Btm490.UseVisualStyleBackColor = False
        '
        'Btm890
        '
        Me.Btm890.BackColor = System.Drawing.SystemColors.Control
        Me.Btm890.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm890.Location = New System.Drawing.Point(349, 178)
        Me.Btm890.Name = "Btm890"
        Me.Btm890.Size = New System.Drawing.Size(39, 20)
        Me.Btm890.TabIndex = 3
        Me.Btm890.Text = "890"
        Me.Btm890.UseVisualStyleBackColor = False
        '
        'Btm1090
        '
        Me.Btm1090.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1090.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1090.Location = New System.Drawing.Point(349, 218)
        Me.Btm1090.Name = "Btm1090"
        Me.Btm1090.Size = New System.Drawing.Size(39, 20)
        Me.Btm1090.TabIndex = 3
        Me.Btm1090.Text = "1090"
        Me.Btm1090.UseVisualStyleBackColor = False
        '
        'Btm1290
        '
        Me.Btm1290.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1290.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1290.Location = New System.Drawing.Point(349, 258)
        Me.Btm1290.Name = "Btm1290"
        Me.Btm1290.Size = New System.Drawing.Size(39, 20)
        Me.Btm1290.TabIndex = 3
        Me.Btm1290.Text = "1290"
        Me.Btm1290.UseVisualStyleBackColor = False
        '
        'Btm2090
        '
        Me.Btm2090.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2090.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2090.Location = New System.Drawing.Point(349, 418)
        Me.Btm2090.Name = "Btm2090"
        Me.Btm2090.Size = New System.Drawing.Size(39, 20)
        Me.Btm2090.TabIndex = 3
        Me.Btm2090.Text = "2090"
        Me.Btm2090.UseVisualStyleBackColor = False
        '
        'Btm1690
        '
        Me.Btm1690.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1690.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1690.Location = New System.Drawing.Point(349, 338)
        Me.Btm1690.Name = "Btm1690"
        Me.Btm1690.Size = New System.Drawing.Size(39, 20)
        Me.Btm1690.TabIndex = 3
        Me.Btm1690.Text = "1690"
        Me.Btm1690.UseVisualStyleBackColor = False
        '
        'Btm1790
        '
        Me.Btm1790.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1790.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1790.Location = New System.Drawing.Point(349, 358)
        Me.Btm1790.Name = "Btm1790"
        Me.Btm1790.Size = New System.Drawing.Size(39, 20)
        Me.Btm1790.TabIndex = 3
        Me.Btm1790.Text = "1790"
        Me.Btm1790.UseVisualStyleBackColor = False
        '
        'Btm1490
        '
        Me.Btm1490.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1490.Location = New System.Drawing.Point(349, 298)
        Me.Btm1490.Name = "Btm1490"
        Me.Btm1490.Size = New System.Drawing.Size(39, 20)
        Me.Btm1490.TabIndex = 3
        Me.Btm1490.Text = "1490"
        Me.Btm1490.UseVisualStyleBackColor = False
        '
        'Btm1190
        '
        Me.Btm1190.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1190.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1190.Location = New System.Drawing.Point(349, 238)
        Me.Btm1190.Name = "Btm1190"
        Me.Btm1190.Size = New System.Drawing.Size(39, 20)
        Me.Btm1190.TabIndex = 3
        Me.Btm1190.Text = "1190"
        Me.Btm1190.UseVisualStyleBackColor = False
        '
        'Btm2290
        '
        Me.Btm2290.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2290.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2290.Location = New System.Drawing.Point(349, 458)
        Me.Btm2290.Name = "Btm2290"
        Me.Btm2290.Size = New System.Drawing.Size(39, 20)
        Me.Btm2290.TabIndex = 3
        Me.Btm2290.Text = "2290"
        Me.Btm2290.UseVisualStyleBackColor = False
        '
        'Btm990
        '
        Me.Btm990.BackColor = System.Drawing.SystemColors.Control
        Me.Btm990.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm990.Location = New System.Drawing.Point(349, 198)
        Me.Btm990.Name = "Btm990"
        Me.Btm990.Size = New System.Drawing.Size(39, 20)
        Me.Btm990.TabIndex = 3
        Me.Btm990.Text = "990"
        Me.Btm990.UseVisualStyleBackColor = False
        '
        'Btm790
        '
        Me.Btm790.BackColor = System.Drawing.SystemColors.Control
        Me.Btm790.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm790.Location = New System.Drawing.Point(349, 158)
        Me.Btm790.Name = "Btm790"
        Me.Btm790.Size = New System.Drawing.Size(39, 20)
        Me.Btm790.TabIndex = 3
        Me.Btm790.Text = "790"
        Me.Btm790.UseVisualStyleBackColor = False
        '
        'Btm690
        '
        Me.Btm690.BackColor = System.Drawing.SystemColors.Control
        Me.Btm690.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm690.Location = New System.Drawing.Point(349, 138)
        Me.Btm690.Name = "Btm690"
        Me.Btm690.Size = New System.Drawing.Size(39, 20)
        Me.Btm690.TabIndex = 3
        Me.Btm690.Text = "690"
        Me.Btm690.UseVisualStyleBackColor = False
        '
        'Btm590
        '
        Me.Btm590.BackColor = System.Drawing.SystemColors.Control
        Me.Btm590.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm590.Location = New System.Drawing.Point(349, 118)
        Me.Btm590.Name = "Btm590"
        Me.Btm590.Size = New System.Drawing.Size(39, 20)
        Me.Btm590.TabIndex = 3
        Me.Btm590.Text = "590"
        Me.Btm590.UseVisualStyleBackColor = False
        '
        'Btm1390
        '
        Me.Btm1390.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1390.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1390.Location = New System.Drawing.Point(349, 278)
        Me.Btm1390.Name = "Btm1390"
        Me.Btm1390.Size = New System.Drawing.Size(39, 20)
        Me.Btm1390.TabIndex = 3
        Me.Btm1390.Text = "1390"
        Me.Btm1390.UseVisualStyleBackColor = False
        '
        'Btm190
        '
        Me.Btm190.BackColor = System.Drawing.SystemColors.Control
        Me.Btm190.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm190.Location = New System.Drawing.Point(349, 38)
        Me.Btm190.Name = "Btm190"
        Me.Btm190.Size = New System.Drawing.Size(39, 20)
        Me.Btm190.TabIndex = 3
        Me.Btm190.Text = "190"
        Me.Btm190.UseVisualStyleBackColor = False
        '
        'Btm80
        '
        Me.Btm80.BackColor = System.Drawing.SystemColors.Control
        Me.Btm80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm80.Location = New System.Drawing.Point(310, 18)
        Me.Btm80.Name = "Btm80"
        Me.Btm80.Size = New System.Drawing.Size(39, 20)
        Me.Btm80.TabIndex = 3
        Me.Btm80.Text = "80"
        Me.Btm80.UseVisualStyleBackColor = False
        '
        'Btm280
        '
        Me.Btm280.BackColor = System.Drawing.SystemColors.Control
        Me.Btm280.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm280.Location = New System.Drawing.Point(310, 58)
        Me.Btm280.Name = "Btm280"
        Me.Btm280.Size = New System.Drawing.Size(39, 20)
        Me.Btm280.TabIndex = 3
        Me.Btm280.Text = "280"
        Me.Btm280.UseVisualStyleBackColor = False
        '
        'Btm380
        '
        Me.Btm380.BackColor = System.Drawing.SystemColors.Control
        Me.Btm380.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm380.Location = New System.Drawing.Point(310, 78)
        Me.Btm380.Name = "Btm380"
        Me.Btm380.Size = New System.Drawing.Size(39, 20)
        Me.Btm380.TabIndex = 3
        Me.Btm380.Text = "380"
        Me.Btm380.UseVisualStyleBackColor = False
        '
        'Btm480
        '
        Me.Btm480.BackColor = System.Drawing.SystemColors.Control
        Me.Btm480.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm480.Location = New System.Drawing.Point(310, 98)
        Me.Btm480.Name = "Btm480"
        Me.Btm480.Size = New System.Drawing.Size(39, 20)
        Me.Btm480.TabIndex = 3
        Me.Btm480.Text = "480"
        Me.Btm480.UseVisualStyleBackColor = False
        '
        'Btm880
        '
        Me.Btm880.BackColor = System.Drawing.SystemColors.Control
        Me.Btm880.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm880.Location = New System.Drawing.Point(310, 178)
        Me.Btm880.Name = "Btm880"
        Me.Btm880.Size = New System.Drawing.Size(39, 20)
        Me.Btm880.TabIndex = 3
        Me.Btm880.Text = "880"
        Me.Btm880.UseVisualStyleBackColor = False
        '
        'Btm1080
        '
        Me.Btm1080.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1080.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1080.Location = New System.Drawing.Point(310, 218)
        Me.Btm1080.Name = "Btm1080"
        Me.Btm1080.Size = New System.Drawing.Size(39, 20)
        Me.Btm1080.TabIndex = 3
        Me.Btm1080.Text = "1080"
        Me.Btm1080.UseVisualStyleBackColor = False
        '
        'Btm1280
        '
        Me.Btm1280.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1280.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1280.Location = New System.Drawing.Point(310, 258)
        Me.Btm1280.Name = "Btm1280"
        Me.Btm1280.Size = New System.Drawing.Size(39, 20)
        Me.Btm1280.TabIndex = 3
        Me.Btm1280.Text = "1280"
        Me.Btm1280.UseVisualStyleBackColor = False
        '
        'Btm1680
        '
        Me.Btm1680.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1680.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1680.Location = New System.Drawing.Point(310, 338)
        Me.Btm1680.Name = "Btm1680"
        Me.Btm1680.Size = New System.Drawing.Size(39, 20)
        Me.Btm1680.TabIndex = 3
        Me.Btm1680.Text = "1680"
        Me.Btm1680.UseVisualStyleBackColor = False
        '
        'Btm1880
        '
        Me.Btm1880.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1880.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1880.Location = New System.Drawing.Point(310, 378)
        Me.Btm1880.Name = "Btm1880"
        Me.Btm1880.Size = New System.Drawing.Size(39, 20)
        Me.Btm1880.TabIndex = 3
        Me.Btm1880.Text = "1880"
        Me.Btm1880.UseVisualStyleBackColor = False
        '
        'Btm1480
        '
        Me.Btm1480.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1480.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1480.Location = New System.Drawing.Point(310, 298)
        Me.Btm1480.Name = "Btm1480"
        Me.Btm1480.Size = New System.Drawing.Size(39, 20)
        Me.Btm1480.TabIndex = 3
        Me.Btm1480.Text = "1480"
        Me.Btm1480.UseVisualStyleBackColor = False
        '
        'Btm1380
        '
        Me.Btm1380.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1380.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1380.Location = New System.Drawing.Point(310, 278)
        Me.Btm1380.Name = "Btm1380"
        Me.Btm1380.Size = New System.Drawing.Size(39, 20)
        Me.Btm1380.TabIndex = 3
        Me.Btm1380.Text = "1380"
        Me.Btm1380.UseVisualStyleBackColor = False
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
        Me.SchließenToolStripMenuItem.Text = "Seite schließen"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button20.Location = New System.Drawing.Point(349, 378)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(39, 20)
        Me.Button20.TabIndex = 3
        Me.Button20.Text = "1890"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Btm1180
        '
        Me.Btm1180.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1180.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1180.Location = New System.Drawing.Point(310, 238)
        Me.Btm1180.Name = "Btm1180"
        Me.Btm1180.Size = New System.Drawing.Size(39, 20)
        Me.Btm1180.TabIndex = 3
        Me.Btm1180.Text = "1180"
        Me.Btm1180.UseVisualStyleBackColor = False
        '
        'Btm980
        '
        Me.Btm980.BackColor = System.Drawing.SystemColors.Control
        Me.Btm980.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm980.Location = New System.Drawing.Point(310, 198)
        Me.Btm980.Name = "Btm980"
        Me.Btm980.Size = New System.Drawing.Size(39, 20)
        Me.Btm980.TabIndex = 3
        Me.Btm980.Text = "980"
        Me.Btm980.UseVisualStyleBackColor = False
        '
        'Btm780
        '
        Me.Btm780.BackColor = System.Drawing.SystemColors.Control
        Me.Btm780.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm780.Location = New System.Drawing.Point(310, 158)
        Me.Btm780.Name = "Btm780"
        Me.Btm780.Size = New System.Drawing.Size(39, 20)
        Me.Btm780.TabIndex = 3
        Me.Btm780.Text = "780"
        Me.Btm780.UseVisualStyleBackColor = False
        '
        'Btm680
        '
        Me.Btm680.BackColor = System.Drawing.SystemColors.Control
        Me.Btm680.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm680.Location = New System.Drawing.Point(310, 138)
        Me.Btm680.Name = "Btm680"
        Me.Btm680.Size = New System.Drawing.Size(39, 20)
        Me.Btm680.TabIndex = 3
        Me.Btm680.Text = "680"
        Me.Btm680.UseVisualStyleBackColor = False
        '
        'Btm580
        '
        Me.Btm580.BackColor = System.Drawing.SystemColors.Control
        Me.Btm580.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm580.Location = New System.Drawing.Point(310, 118)
        Me.Btm580.Name = "Btm580"
        Me.Btm580.Size = New System.Drawing.Size(39, 20)
        Me.Btm580.TabIndex = 3
        Me.Btm580.Text = "580"
        Me.Btm580.UseVisualStyleBackColor = False
        '
        'Btm180
        '
        Me.Btm180.BackColor = System.Drawing.SystemColors.Control
        Me.Btm180.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm180.Location = New System.Drawing.Point(310, 38)
        Me.Btm180.Name = "Btm180"
        Me.Btm180.Size = New System.Drawing.Size(39, 20)
        Me.Btm180.TabIndex = 3
        Me.Btm180.Text = "180"
        Me.Btm180.UseVisualStyleBackColor = False
        '
        'Btm50
        '
        Me.Btm50.BackColor = System.Drawing.SystemColors.Control
        Me.Btm50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm50.Location = New System.Drawing.Point(195, 18)
        Me.Btm50.Name = "Btm50"
        Me.Btm50.Size = New System.Drawing.Size(39, 20)
        Me.Btm50.TabIndex = 3
        Me.Btm50.Text = "50"
        Me.Btm50.UseVisualStyleBackColor = False
        '
        'Btm70
        '
        Me.Btm70.BackColor = System.Drawing.SystemColors.Control
        Me.Btm70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm70.Location = New System.Drawing.Point(271, 18)
        Me.Btm70.Name = "Btm70"
        Me.Btm70.Size = New System.Drawing.Size(39, 20)
        Me.Btm70.TabIndex = 2
        Me.Btm70.Text = "70"
        Me.Btm70.UseVisualStyleBackColor = False
        '
        'Btm250
        '
        Me.Btm250.BackColor = System.Drawing.SystemColors.Control
        Me.Btm250.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm250.Location = New System.Drawing.Point(195, 58)
        Me.Btm250.Name = "Btm250"
        Me.Btm250.Size = New System.Drawing.Size(39, 20)
        Me.Btm250.TabIndex = 3
        Me.Btm250.Text = "250"
        Me.Btm250.UseVisualStyleBackColor = False
        '
        'Btm350
        '
        Me.Btm350.BackColor = System.Drawing.SystemColors.Control
        Me.Btm350.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm350.Location = New System.Drawing.Point(195, 78)
        Me.Btm350.Name = "Btm350"
        Me.Btm350.Size = New System.Drawing.Size(39, 20)
        Me.Btm350.TabIndex = 3
        Me.Btm350.Text = "350"
        Me.Btm350.UseVisualStyleBackColor = False
        '
        'Btm450
        '
        Me.Btm450.BackColor = System.Drawing.SystemColors.Control
        Me.Btm450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm450.Location = New System.Drawing.Point(195, 98)
        Me.Btm450.Name = "Btm450"
        Me.Btm450.Size = New System.Drawing.Size(39, 20)
        Me.Btm450.TabIndex = 3
        Me.Btm450.Text = "450"
        Me.Btm450.UseVisualStyleBackColor = False
        '
        'Btm850
        '
        Me.Btm850.BackColor = System.Drawing.SystemColors.Control
        Me.Btm850.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm850.Location = New System.Drawing.Point(195, 178)
        Me.Btm850.Name = "Btm850"
        Me.Btm850.Size = New System.Drawing.Size(39, 20)
        Me.Btm850.TabIndex = 3
        Me.Btm850.Text = "850"
        Me.Btm850.UseVisualStyleBackColor = False
        '
        'Btm1050
        '
        Me.Btm1050.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1050.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1050.Location = New System.Drawing.Point(195, 218)
        Me.Btm1050.Name = "Btm1050"
        Me.Btm1050.Size = New System.Drawing.Size(39, 20)
        Me.Btm1050.TabIndex = 3
        Me.Btm1050.Text = "1050"
        Me.Btm1050.UseVisualStyleBackColor = False
        '
        'Btm1250
        '
        Me.Btm1250.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1250.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1250.Location = New System.Drawing.Point(195, 258)
        Me.Btm1250.Name = "Btm1250"
        Me.Btm1250.Size = New System.Drawing.Size(39, 20)
        Me.Btm1250.TabIndex = 3
        Me.Btm1250.Text = "1250"
        Me.Btm1250.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button19.Location = New System.Drawing.Point(234, 418)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(39, 20)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "2060"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Btm2050
        '
        Me.Btm2050.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2050.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2050.Location = New System.Drawing.Point(195, 418)
        Me.Btm2050.Name = "Btm2050"
        Me.Btm2050.Size = New System.Drawing.Size(39, 20)
        Me.Btm2050.TabIndex = 3
        Me.Btm2050.Text = "2050"
        Me.Btm2050.UseVisualStyleBackColor = False
        '
        'Btm1650
        '
        Me.Btm1650.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1650.Location = New System.Drawing.Point(195, 338)
        Me.Btm1650.Name = "Btm1650"
        Me.Btm1650.Size = New System.Drawing.Size(39, 20)
        Me.Btm1650.TabIndex = 3
        Me.Btm1650.Text = "1650"
        Me.Btm1650.UseVisualStyleBackColor = False
        '
        'Btm1850
        '
        Me.Btm1850.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1850.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1850.Location = New System.Drawing.Point(195, 378)
        Me.Btm1850.Name = "Btm1850"
        Me.Btm1850.Size = New System.Drawing.Size(39, 20)
        Me.Btm1850.TabIndex = 3
        Me.Btm1850.Text = "1850"
        Me.Btm1850.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.BoardsDruckenToolStripMenuItem, Me.PrivatscoreToolStripMenuItem, Me.ClubpunkteToolStripMenuItem, Me.TurnierdatenAufDenStickToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1411, 24)
        Me.MenuStrip1.TabIndex = 178
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.DruckenToolStripMenuItem.Text = "Siegerliste Drucken"
        '
        'BoardsDruckenToolStripMenuItem
        '
        Me.BoardsDruckenToolStripMenuItem.Name = "BoardsDruckenToolStripMenuItem"
        Me.BoardsDruckenToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.BoardsDruckenToolStripMenuItem.Text = "Boards drucken"
        '
        'PrivatscoreToolStripMenuItem
        '
        Me.PrivatscoreToolStripMenuItem.Name = "PrivatscoreToolStripMenuItem"
        Me.PrivatscoreToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.PrivatscoreToolStripMenuItem.Text = "Privatscore"
        '
        'ClubpunkteToolStripMenuItem
        '
        Me.ClubpunkteToolStripMenuItem.Name = "ClubpunkteToolStripMenuItem"
        Me.ClubpunkteToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ClubpunkteToolStripMenuItem.Text = "Clubpunkte"
        '
        'TurnierdatenAufDenStickToolStripMenuItem
        '
        Me.TurnierdatenAufDenStickToolStripMenuItem.Name = "TurnierdatenAufDenStickToolStripMenuItem"
        Me.TurnierdatenAufDenStickToolStripMenuItem.Size = New System.Drawing.Size(158, 20)
        Me.TurnierdatenAufDenStickToolStripMenuItem.Text = "Turnierdaten auf den Stick"
        '
        'RTBPrivatSco
        '
        Me.RTBPrivatSco.Location = New System.Drawing.Point(648, 813)
        Me.RTBPrivatSco.Name = "RTBPrivatSco"
        Me.RTBPrivatSco.Size = New System.Drawing.Size(487, 70)
        Me.RTBPrivatSco.TabIndex = 201
        Me.RTBPrivatSco.Text = ""
        Me.RTBPrivatSco.Visible = False
        '
        'RTBBoards
        '
        Me.RTBBoards.Location = New System.Drawing.Point(835, 759)
        Me.RTBBoards.Name = "RTBBoards"
        Me.RTBBoards.Size = New System.Drawing.Size(317, 48)
        Me.RTBBoards.TabIndex = 200
        Me.RTBBoards.Text = ""
        Me.RTBBoards.Visible = False
        '
        'RTBSiegList
        '
        Me.RTBSiegList.Location = New System.Drawing.Point(1158, 759)
        Me.RTBSiegList.Name = "RTBSiegList"
        Me.RTBSiegList.Size = New System.Drawing.Size(236, 136)
        Me.RTBSiegList.TabIndex = 199
        Me.RTBSiegList.Text = ""
        Me.RTBSiegList.Visible = False
        '
        'BtmSplitScore
        '
        Me.BtmSplitScore.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSplitScore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSplitScore.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSplitScore.Location = New System.Drawing.Point(24, 152)
        Me.BtmSplitScore.Name = "BtmSplitScore"
        Me.BtmSplitScore.Size = New System.Drawing.Size(117, 48)
        Me.BtmSplitScore.TabIndex = 183
        Me.BtmSplitScore.Text = "markierte Zeile Splitscore"
        Me.BtmSplitScore.UseVisualStyleBackColor = False
        '
        'DGVScoreZet
        '
        Me.DGVScoreZet.AllowUserToDeleteRows = False
        Me.DGVScoreZet.AllowUserToOrderColumns = True
        Me.DGVScoreZet.AllowUserToResizeColumns = False
        Me.DGVScoreZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVScoreZet.ColumnHeadersHeight = 40
        Me.DGVScoreZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column4, Me.Column12, Me.Column13, Me.Column5, Me.Column14})
        DataGridViewCellStyle100 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle100.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVScoreZet.DefaultCellStyle = DataGridViewCellStyle100
        Me.DGVScoreZet.GridColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.Location = New System.Drawing.Point(8, 212)
        Me.DGVScoreZet.Name = "DGVScoreZet"
        DataGridViewCellStyle101 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.RowHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.DGVScoreZet.RowHeadersWidth = 4
        DataGridViewCellStyle110 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle110.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowsDefaultCellStyle = DataGridViewCellStyle110
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowTemplate.Height = 26
        Me.DGVScoreZet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVScoreZet.Size = New System.Drawing.Size(401, 541)
        Me.DGVScoreZet.TabIndex = 180
        '
        'Column10
        '
        DataGridViewCellStyle102 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle102.Format = "N1"
        DataGridViewCellStyle102.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle102
        Me.Column10.HeaderText = "Pkt NS"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 45
        '
        'Column11
        '
        DataGridViewCellStyle111 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle111
        Me.Column11.HeaderText = "Nord"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 45
        '
        'Column4
        '
        DataGridViewCellStyle103 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle103
        Me.Column4.HeaderText = "Süd"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 45
        '
        'Column12
        '
        DataGridViewCellStyle104 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle104
        Me.Column12.HeaderText = " Score NS"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column13
        '
        DataGridViewCellStyle105 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle105
        Me.Column13.HeaderText = "Ost"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column13.Width = 45
        '
        'Column5
        '
        DataGridViewCellStyle106 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle106
        Me.Column5.HeaderText = "West"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 45
        '
        'Column14
        '
        DataGridViewCellStyle107 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle107.Format = "N1"
        DataGridViewCellStyle107.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle107
        Me.Column14.HeaderText = "Pkt OW"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 45
        '
        'PanBoards
        '
        Me.PanBoards.Location = New System.Drawing.Point(10, 40)
        Me.PanBoards.Name = "PanBoards"
        Me.PanBoards.Size = New System.Drawing.Size(1518, 50)
        Me.PanBoards.TabIndex = 179
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button18.Location = New System.Drawing.Point(233, 378)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(39, 20)
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "1860"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Btm1450
        '
        Me.Btm1450.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1450.Location = New System.Drawing.Point(195, 298)
        Me.Btm1450.Name = "Btm1450"
        Me.Btm1450.Size = New System.Drawing.Size(39, 20)
        Me.Btm1450.TabIndex = 3
        Me.Btm1450.Text = "1450"
        Me.Btm1450.UseVisualStyleBackColor = False
        '
        'BtmNeun
        '
        Me.BtmNeun.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmNeun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmNeun.Location = New System.Drawing.Point(90, 16)
        Me.BtmNeun.Name = "BtmNeun"
        Me.BtmNeun.Size = New System.Drawing.Size(30, 30)
        Me.BtmNeun.TabIndex = 11
        Me.BtmNeun.Text = "9"
        Me.BtmNeun.UseVisualStyleBackColor = False
        '
        'BtmAcht
        '
        Me.BtmAcht.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmAcht.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAcht.Location = New System.Drawing.Point(60, 16)
        Me.BtmAcht.Name = "BtmAcht"
        Me.BtmAcht.Size = New System.Drawing.Size(30, 30)
        Me.BtmAcht.TabIndex = 10
        Me.BtmAcht.Text = "8"
        Me.BtmAcht.UseVisualStyleBackColor = False
        '
        'BtmSieben
        '
        Me.BtmSieben.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSieben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSieben.Location = New System.Drawing.Point(30, 16)
        Me.BtmSieben.Name = "BtmSieben"
        Me.BtmSieben.Size = New System.Drawing.Size(30, 30)
        Me.BtmSieben.TabIndex = 9
        Me.BtmSieben.Text = "7"
        Me.BtmSieben.UseVisualStyleBackColor = False
        '
        'Btm1350
        '
        Me.Btm1350.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1350.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1350.Location = New System.Drawing.Point(195, 278)
        Me.Btm1350.Name = "Btm1350"
        Me.Btm1350.Size = New System.Drawing.Size(39, 20)
        Me.Btm1350.TabIndex = 3
        Me.Btm1350.Text = "1350"
        Me.Btm1350.UseVisualStyleBackColor = False
        '
        'Btm1150
        '
        Me.Btm1150.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1150.Location = New System.Drawing.Point(195, 238)
        Me.Btm1150.Name = "Btm1150"
        Me.Btm1150.Size = New System.Drawing.Size(39, 20)
        Me.Btm1150.TabIndex = 3
        Me.Btm1150.Text = "1150"
        Me.Btm1150.UseVisualStyleBackColor = False
        '
        'Btm1550
        '
        Me.Btm1550.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1550.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1550.Location = New System.Drawing.Point(195, 318)
        Me.Btm1550.Name = "Btm1550"
        Me.Btm1550.Size = New System.Drawing.Size(39, 20)
        Me.Btm1550.TabIndex = 3
        Me.Btm1550.Text = "1550"
        Me.Btm1550.UseVisualStyleBackColor = False
        '
        'Btm2250
        '
        Me.Btm2250.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2250.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2250.Location = New System.Drawing.Point(195, 458)
        Me.Btm2250.Name = "Btm2250"
        Me.Btm2250.Size = New System.Drawing.Size(39, 20)
        Me.Btm2250.TabIndex = 3
        Me.Btm2250.Text = "2250"
        Me.Btm2250.UseVisualStyleBackColor = False
        '
        'Btm950
        '
        Me.Btm950.BackColor = System.Drawing.SystemColors.Control
        Me.Btm950.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm950.Location = New System.Drawing.Point(195, 198)
        Me.Btm950.Name = "Btm950"
        Me.Btm950.Size = New System.Drawing.Size(39, 20)
        Me.Btm950.TabIndex = 3
        Me.Btm950.Text = "950"
        Me.Btm950.UseVisualStyleBackColor = False
        '
        'Btm750
        '
        Me.Btm750.BackColor = System.Drawing.SystemColors.Control
        Me.Btm750.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm750.Location = New System.Drawing.Point(195, 158)
        Me.Btm750.Name = "Btm750"
        Me.Btm750.Size = New System.Drawing.Size(39, 20)
        Me.Btm750.TabIndex = 3
        Me.Btm750.Text = "750"
        Me.Btm750.UseVisualStyleBackColor = False
        '
        'Btm650
        '
        Me.Btm650.BackColor = System.Drawing.SystemColors.Control
        Me.Btm650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm650.Location = New System.Drawing.Point(195, 138)
        Me.Btm650.Name = "Btm650"
        Me.Btm650.Size = New System.Drawing.Size(39, 20)
        Me.Btm650.TabIndex = 3
        Me.Btm650.Text = "650"
        Me.Btm650.UseVisualStyleBackColor = False
        '
        'Btm550
        '
        Me.Btm550.BackColor = System.Drawing.SystemColors.Control
        Me.Btm550.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm550.Location = New System.Drawing.Point(195, 118)
        Me.Btm550.Name = "Btm550"
        Me.Btm550.Size = New System.Drawing.Size(39, 20)
        Me.Btm550.TabIndex = 3
        Me.Btm550.Text = "550"
        Me.Btm550.UseVisualStyleBackColor = False
        '
        'Btm150
        '
        Me.Btm150.BackColor = System.Drawing.SystemColors.Control
        Me.Btm150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm150.Location = New System.Drawing.Point(195, 38)
        Me.Btm150.Name = "Btm150"
        Me.Btm150.Size = New System.Drawing.Size(39, 20)
        Me.Btm150.TabIndex = 3
        Me.Btm150.Text = "150"
        Me.Btm150.UseVisualStyleBackColor = False
        '
        'Btm870
        '
        Me.Btm870.BackColor = System.Drawing.SystemColors.Control
        Me.Btm870.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm870.Location = New System.Drawing.Point(271, 178)
        Me.Btm870.Name = "Btm870"
        Me.Btm870.Size = New System.Drawing.Size(39, 20)
        Me.Btm870.TabIndex = 2
        Me.Btm870.Text = "870"
        Me.Btm870.UseVisualStyleBackColor = False
        '
        'Btm1070
        '
        Me.Btm1070.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1070.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1070.Location = New System.Drawing.Point(271, 218)
        Me.Btm1070.Name = "Btm1070"
        Me.Btm1070.Size = New System.Drawing.Size(39, 20)
        Me.Btm1070.TabIndex = 2
        Me.Btm1070.Text = "1070"
        Me.Btm1070.UseVisualStyleBackColor = False
        '
        'Btm1270
        '
        Me.Btm1270.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1270.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1270.Location = New System.Drawing.Point(271, 258)
        Me.Btm1270.Name = "Btm1270"
        Me.Btm1270.Size = New System.Drawing.Size(39, 20)
        Me.Btm1270.TabIndex = 2
        Me.Btm1270.Text = "1270"
        Me.Btm1270.UseVisualStyleBackColor = False
        '
        'Btm1870
        '
        Me.Btm1870.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1870.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1870.Location = New System.Drawing.Point(271, 378)
        Me.Btm1870.Name = "Btm1870"
        Me.Btm1870.Size = New System.Drawing.Size(39, 20)
        Me.Btm1870.TabIndex = 2
        Me.Btm1870.Text = "1870"
        Me.Btm1870.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button16.Location = New System.Drawing.Point(310, 398)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(39, 20)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "1980"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'BtmSechs
        '
        Me.BtmSechs.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSechs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSechs.Location = New System.Drawing.Point(90, 46)
        Me.BtmSechs.Name = "BtmSechs"
        Me.BtmSechs.Size = New System.Drawing.Size(30, 30)
        Me.BtmSechs.TabIndex = 8
        Me.BtmSechs.Text = "6"
        Me.BtmSechs.UseVisualStyleBackColor = False
        '
        'Btm270
        '
        Me.Btm270.BackColor = System.Drawing.SystemColors.Control
        Me.Btm270.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm270.Location = New System.Drawing.Point(271, 58)
        Me.Btm270.Name = "Btm270"
        Me.Btm270.Size = New System.Drawing.Size(39, 20)
        Me.Btm270.TabIndex = 2
        Me.Btm270.Text = "270"
        Me.Btm270.UseVisualStyleBackColor = False
        '
        'Btm1970
        '
        Me.Btm1970.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1970.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1970.Location = New System.Drawing.Point(271, 398)
        Me.Btm1970.Name = "Btm1970"
        Me.Btm1970.Size = New System.Drawing.Size(39, 20)
        Me.Btm1970.TabIndex = 2
        Me.Btm1970.Text = "1970"
        Me.Btm1970.UseVisualStyleBackColor = False
        '
        'Btm1670
        '
        Me.Btm1670.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1670.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1670.Location = New System.Drawing.Point(271, 338)
        Me.Btm1670.Name = "Btm1670"
        Me.Btm1670.Size = New System.Drawing.Size(39, 20)
        Me.Btm1670.TabIndex = 2
        Me.Btm1670.Text = "1670"
        Me.Btm1670.UseVisualStyleBackColor = False
        '
        'GBTastatur
        '
        Me.GBTastatur.Controls.Add(Me.BtmNeun)
        Me.GBTastatur.Controls.Add(Me.BtmAcht)
        Me.GBTastatur.Controls.Add(Me.BtmSieben)
        Me.GBTastatur.Controls.Add(Me.BtmSechs)
        Me.GBTastatur.Controls.Add(Me.BtmFünf)
        Me.GBTastatur.Controls.Add(Me.BtmVier)
        Me.GBTastatur.Controls.Add(Me.Btmdrei)
        Me.GBTastatur.Controls.Add(Me.BtmZwei)
        Me.GBTastatur.Controls.Add(Me.BtmEins)
        Me.GBTastatur.Controls.Add(Me.BtmNull)
        Me.GBTastatur.Controls.Add(Me.BtmMinus)
        Me.GBTastatur.Controls.Add(Me.BtmPlus)
        Me.GBTastatur.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTastatur.ForeColor = System.Drawing.SystemColors.Window
        Me.GBTastatur.Location = New System.Drawing.Point(685, 99)
        Me.GBTastatur.Name = "GBTastatur"
        Me.GBTastatur.Size = New System.Drawing.Size(121, 109)
        Me.GBTastatur.TabIndex = 185
        Me.GBTastatur.TabStop = False
        Me.GBTastatur.Text = "Eingabe mit Cursor"
        '
        'BtmFünf
        '
        Me.BtmFünf.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmFünf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmFünf.Location = New System.Drawing.Point(60, 46)
        Me.BtmFünf.Name = "BtmFünf"
        Me.BtmFünf.Size = New System.Drawing.Size(30, 30)
        Me.BtmFünf.TabIndex = 7
        Me.BtmFünf.Text = "5"
        Me.BtmFünf.UseVisualStyleBackColor = False
        '
        'BtmVier
        '
        Me.BtmVier.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmVier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmVier.Location = New System.Drawing.Point(30, 46)
        Me.BtmVier.Name = "BtmVier"
        Me.BtmVier.Size = New System.Drawing.Size(30, 30)
        Me.BtmVier.TabIndex = 6
        Me.BtmVier.Text = "4"
        Me.BtmVier.UseVisualStyleBackColor = False
        '
        'Btmdrei
        '
        Me.Btmdrei.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmdrei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmdrei.Location = New System.Drawing.Point(90, 76)
        Me.Btmdrei.Name = "Btmdrei"
        Me.Btmdrei.Size = New System.Drawing.Size(30, 30)
        Me.Btmdrei.TabIndex = 5
        Me.Btmdrei.Text = "3"
        Me.Btmdrei.UseVisualStyleBackColor = False
        '
        'BtmZwei
        '
        Me.BtmZwei.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmZwei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmZwei.Location = New System.Drawing.Point(60, 76)
        Me.BtmZwei.Name = "BtmZwei"
        Me.BtmZwei.Size = New System.Drawing.Size(30, 30)
        Me.BtmZwei.TabIndex = 4
        Me.BtmZwei.Text = "2"
        Me.BtmZwei.UseVisualStyleBackColor = False
        '
        'BtmEins
        '
        Me.BtmEins.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmEins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmEins.Location = New System.Drawing.Point(30, 76)
        Me.BtmEins.Name = "BtmEins"
        Me.BtmEins.Size = New System.Drawing.Size(30, 30)
        Me.BtmEins.TabIndex = 3
        Me.BtmEins.Text = "1"
        Me.BtmEins.UseVisualStyleBackColor = False
        '
        'BtmNull
        '
        Me.BtmNull.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmNull.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmNull.Location = New System.Drawing.Point(1, 76)
        Me.BtmNull.Name = "BtmNull"
        Me.BtmNull.Size = New System.Drawing.Size(30, 30)
        Me.BtmNull.TabIndex = 2
        Me.BtmNull.Text = "0"
        Me.BtmNull.UseVisualStyleBackColor = False
        '
        'BtmMinus
        '
        Me.BtmMinus.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmMinus.Location = New System.Drawing.Point(1, 46)
        Me.BtmMinus.Name = "BtmMinus"
        Me.BtmMinus.Size = New System.Drawing.Size(30, 30)
        Me.BtmMinus.TabIndex = 1
        Me.BtmMinus.Text = "-"
        Me.BtmMinus.UseVisualStyleBackColor = False
        '
        'BtmPlus
        '
        Me.BtmPlus.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmPlus.Location = New System.Drawing.Point(1, 16)
        Me.BtmPlus.Name = "BtmPlus"
        Me.BtmPlus.Size = New System.Drawing.Size(30, 30)
        Me.BtmPlus.TabIndex = 0
        Me.BtmPlus.Text = "+"
        Me.BtmPlus.UseVisualStyleBackColor = False
        '
        'BTmFouldBoard
        '
        Me.BTmFouldBoard.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BTmFouldBoard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTmFouldBoard.ForeColor = System.Drawing.SystemColors.Window
        Me.BTmFouldBoard.Location = New System.Drawing.Point(250, 108)
        Me.BTmFouldBoard.Name = "BTmFouldBoard"
        Me.BTmFouldBoard.Size = New System.Drawing.Size(117, 42)
        Me.BTmFouldBoard.TabIndex = 187
        Me.BTmFouldBoard.Text = "Fould Board"
        Me.BTmFouldBoard.UseVisualStyleBackColor = False
        '
        'lblBoardNr
        '
        Me.lblBoardNr.BackColor = System.Drawing.SystemColors.Control
        Me.lblBoardNr.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoardNr.ForeColor = System.Drawing.Color.Black
        Me.lblBoardNr.Location = New System.Drawing.Point(172, 126)
        Me.lblBoardNr.Name = "lblBoardNr"
        Me.lblBoardNr.Size = New System.Drawing.Size(47, 47)
        Me.lblBoardNr.TabIndex = 181
        Me.lblBoardNr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btm1470
        '
        Me.Btm1470.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1470.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1470.Location = New System.Drawing.Point(271, 298)
        Me.Btm1470.Name = "Btm1470"
        Me.Btm1470.Size = New System.Drawing.Size(39, 20)
        Me.Btm1470.TabIndex = 2
        Me.Btm1470.Text = "1470"
        Me.Btm1470.UseVisualStyleBackColor = False
        '
        'Btm1370
        '
        Me.Btm1370.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1370.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1370.Location = New System.Drawing.Point(271, 278)
        Me.Btm1370.Name = "Btm1370"
        Me.Btm1370.Size = New System.Drawing.Size(39, 20)
        Me.Btm1370.TabIndex = 2
        Me.Btm1370.Text = "1370"
        Me.Btm1370.UseVisualStyleBackColor = False
        '
        'Btm1170
        '
        Me.Btm1170.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1170.Location = New System.Drawing.Point(271, 238)
        Me.Btm1170.Name = "Btm1170"
        Me.Btm1170.Size = New System.Drawing.Size(39, 20)
        Me.Btm1170.TabIndex = 2
        Me.Btm1170.Text = "1170"
        Me.Btm1170.UseVisualStyleBackColor = False
        '
        'Btm1570
        '
        Me.Btm1570.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1570.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1570.Location = New System.Drawing.Point(271, 318)
        Me.Btm1570.Name = "Btm1570"
        Me.Btm1570.Size = New System.Drawing.Size(39, 20)
        Me.Btm1570.TabIndex = 2
        Me.Btm1570.Text = "1570"
        Me.Btm1570.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button15.Location = New System.Drawing.Point(310, 438)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(39, 20)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "2180"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Btm2170
        '
        Me.Btm2170.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2170.Location = New System.Drawing.Point(274, 438)
        Me.Btm2170.Name = "Btm2170"
        Me.Btm2170.Size = New System.Drawing.Size(39, 20)
        Me.Btm2170.TabIndex = 2
        Me.Btm2170.Text = "2170"
        Me.Btm2170.UseVisualStyleBackColor = False
        '
        'Btm970
        '
        Me.Btm970.BackColor = System.Drawing.SystemColors.Control
        Me.Btm970.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm970.Location = New System.Drawing.Point(271, 198)
        Me.Btm970.Name = "Btm970"
        Me.Btm970.Size = New System.Drawing.Size(39, 20)
        Me.Btm970.TabIndex = 2
        Me.Btm970.Text = "970"
        Me.Btm970.UseVisualStyleBackColor = False
        '
        'Btm770
        '
        Me.Btm770.BackColor = System.Drawing.SystemColors.Control
        Me.Btm770.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm770.Location = New System.Drawing.Point(271, 158)
        Me.Btm770.Name = "Btm770"
        Me.Btm770.Size = New System.Drawing.Size(39, 20)
        Me.Btm770.TabIndex = 2
        Me.Btm770.Text = "770"
        Me.Btm770.UseVisualStyleBackColor = False
        '
        'Btm670
        '
        Me.Btm670.BackColor = System.Drawing.SystemColors.Control
        Me.Btm670.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm670.Location = New System.Drawing.Point(271, 138)
        Me.Btm670.Name = "Btm670"
        Me.Btm670.Size = New System.Drawing.Size(39, 20)
        Me.Btm670.TabIndex = 2
        Me.Btm670.Text = "670"
        Me.Btm670.UseVisualStyleBackColor = False
        '
        'Btm570
        '
        Me.Btm570.BackColor = System.Drawing.SystemColors.Control
        Me.Btm570.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm570.Location = New System.Drawing.Point(271, 118)
        Me.Btm570.Name = "Btm570"
        Me.Btm570.Size = New System.Drawing.Size(39, 20)
        Me.Btm570.TabIndex = 2
        Me.Btm570.Text = "570"
        Me.Btm570.UseVisualStyleBackColor = False
        '
        'Btm470
        '
        Me.Btm470.BackColor = System.Drawing.SystemColors.Control
        Me.Btm470.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm470.Location = New System.Drawing.Point(271, 98)
        Me.Btm470.Name = "Btm470"
        Me.Btm470.Size = New System.Drawing.Size(39, 20)
        Me.Btm470.TabIndex = 2
        Me.Btm470.Text = "470"
        Me.Btm470.UseVisualStyleBackColor = False
        '
        'Btm170
        '
        Me.Btm170.BackColor = System.Drawing.SystemColors.Control
        Me.Btm170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm170.Location = New System.Drawing.Point(271, 38)
        Me.Btm170.Name = "Btm170"
        Me.Btm170.Size = New System.Drawing.Size(39, 20)
        Me.Btm170.TabIndex = 2
        Me.Btm170.Text = "170"
        Me.Btm170.UseVisualStyleBackColor = False
        '
        'Btm340
        '
        Me.Btm340.BackColor = System.Drawing.SystemColors.Control
        Me.Btm340.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm340.Location = New System.Drawing.Point(156, 78)
        Me.Btm340.Name = "Btm340"
        Me.Btm340.Size = New System.Drawing.Size(39, 20)
        Me.Btm340.TabIndex = 2
        Me.Btm340.Text = "340"
        Me.Btm340.UseVisualStyleBackColor = False
        '
        'Btm240
        '
        Me.Btm240.BackColor = System.Drawing.SystemColors.Control
        Me.Btm240.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm240.Location = New System.Drawing.Point(156, 58)
        Me.Btm240.Name = "Btm240"
        Me.Btm240.Size = New System.Drawing.Size(39, 20)
        Me.Btm240.TabIndex = 2
        Me.Btm240.Text = "240"
        Me.Btm240.UseVisualStyleBackColor = False
        '
        'Btm440
        '
        Me.Btm440.BackColor = System.Drawing.SystemColors.Control
        Me.Btm440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm440.Location = New System.Drawing.Point(156, 98)
        Me.Btm440.Name = "Btm440"
        Me.Btm440.Size = New System.Drawing.Size(39, 20)
        Me.Btm440.TabIndex = 2
        Me.Btm440.Text = "440"
        Me.Btm440.UseVisualStyleBackColor = False
        '
        'Btm1740
        '
        Me.Btm1740.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1740.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1740.Location = New System.Drawing.Point(156, 358)
        Me.Btm1740.Name = "Btm1740"
        Me.Btm1740.Size = New System.Drawing.Size(39, 20)
        Me.Btm1740.TabIndex = 2
        Me.Btm1740.Text = "1740"
        Me.Btm1740.UseVisualStyleBackColor = False
        '
        'Btm1440
        '
        Me.Btm1440.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1440.Location = New System.Drawing.Point(156, 298)
        Me.Btm1440.Name = "Btm1440"
        Me.Btm1440.Size = New System.Drawing.Size(39, 20)
        Me.Btm1440.TabIndex = 2
        Me.Btm1440.Text = "1440"
        Me.Btm1440.UseVisualStyleBackColor = False
        '
        'BtmSiegLEinAus
        '
        Me.BtmSiegLEinAus.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSiegLEinAus.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSiegLEinAus.Location = New System.Drawing.Point(835, 709)
        Me.BtmSiegLEinAus.Name = "BtmSiegLEinAus"
        Me.BtmSiegLEinAus.Size = New System.Drawing.Size(357, 27)
        Me.BtmSiegLEinAus.TabIndex = 194
        Me.BtmSiegLEinAus.Text = "Siegerliste ein- oder ausblenden"
        Me.BtmSiegLEinAus.UseVisualStyleBackColor = False
        '
        'CBProzent
        '
        Me.CBProzent.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CBProzent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBProzent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBProzent.ForeColor = System.Drawing.SystemColors.Window
        Me.CBProzent.FormattingEnabled = True
        Me.CBProzent.Items.AddRange(New Object() {" 50 % 50", " 60 % 40", " 40 % 60", " 60 % 60", " 40 % 40", " 70 % 50", " 50 % 70", " 65 % 55", " 55 % 65"})
        Me.CBProzent.Location = New System.Drawing.Point(415, 99)
        Me.CBProzent.Name = "CBProzent"
        Me.CBProzent.Size = New System.Drawing.Size(76, 23)
        Me.CBProzent.TabIndex = 189
        Me.CBProzent.Text = " %-Sätze"
        '
        'BtmSonderPkt
        '
        Me.BtmSonderPkt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSonderPkt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSonderPkt.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSonderPkt.Location = New System.Drawing.Point(24, 107)
        Me.BtmSonderPkt.Name = "BtmSonderPkt"
        Me.BtmSonderPkt.Size = New System.Drawing.Size(118, 42)
        Me.BtmSonderPkt.TabIndex = 188
        Me.BtmSonderPkt.Text = "Sonderpunkte"
        Me.BtmSonderPkt.UseVisualStyleBackColor = False
        '
        'DGVSiegliste
        '
        Me.DGVSiegliste.AllowUserToDeleteRows = False
        Me.DGVSiegliste.AllowUserToResizeColumns = False
        Me.DGVSiegliste.AllowUserToResizeRows = False
        Me.DGVSiegliste.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVSiegliste.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVSiegliste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVSiegliste.ColumnHeadersHeight = 28
        Me.DGVSiegliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column22, Me.Column23, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column26, Me.Column30, Me.Column2, Me.Column8, Me.Column9})
        Me.DGVSiegliste.GridColor = System.Drawing.Color.DarkSlateGray
        Me.DGVSiegliste.Location = New System.Drawing.Point(812, 157)
        Me.DGVSiegliste.Name = "DGVSiegliste"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVSiegliste.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVSiegliste.RowHeadersWidth = 4
        Me.DGVSiegliste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVSiegliste.Size = New System.Drawing.Size(700, 546)
        Me.DGVSiegliste.TabIndex = 190
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle112 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle112
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Width = 45
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle113 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridViewTextBoxColumn2.HeaderText = "Spi-Nr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle114 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle114
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle115 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle115.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle115.Format = "N1"
        DataGridViewCellStyle115.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridViewTextBoxColumn4.HeaderText = "Punkte"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 55
        '
        'Column22
        '
        DataGridViewCellStyle116 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle116.Format = "N1"
        DataGridViewCellStyle116.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle116
        Me.Column22.HeaderText = "Aufw."
        Me.Column22.Name = "Column22"
        Me.Column22.Visible = False
        Me.Column22.Width = 45
        '
        'Column23
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N1"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column23.HeaderText = "Ges-P"
        Me.Column23.Name = "Column23"
        Me.Column23.Visible = False
        Me.Column23.Width = 55
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "%"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 45
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "CP"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Width = 33
        '
        'Column26
        '
        Me.Column26.HeaderText = "DBVID1"
        Me.Column26.Name = "Column26"
        Me.Column26.Visible = False
        Me.Column26.Width = 40
        '
        'Column30
        '
        Me.Column30.HeaderText = "Aussetz"
        Me.Column30.Name = "Column30"
        Me.Column30.Visible = False
        Me.Column30.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "SoPkt"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.Column2.Width = 45
        '
        'Column8
        '
        Me.Column8.HeaderText = "60Pro"
        Me.Column8.Name = "Column8"
        Me.Column8.Visible = False
        Me.Column8.Width = 45
        '
        'Column9
        '
        Me.Column9.HeaderText = "40Pro"
        Me.Column9.Name = "Column9"
        Me.Column9.Visible = False
        Me.Column9.Width = 45
        '
        'Btm1340
        '
        Me.Btm1340.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1340.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1340.Location = New System.Drawing.Point(156, 278)
        Me.Btm1340.Name = "Btm1340"
        Me.Btm1340.Size = New System.Drawing.Size(39, 20)
        Me.Btm1340.TabIndex = 2
        Me.Btm1340.Text = "1340"
        Me.Btm1340.UseVisualStyleBackColor = False
        '
        'Btm1140
        '
        Me.Btm1140.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1140.Location = New System.Drawing.Point(156, 238)
        Me.Btm1140.Name = "Btm1140"
        Me.Btm1140.Size = New System.Drawing.Size(39, 20)
        Me.Btm1140.TabIndex = 2
        Me.Btm1140.Text = "1140"
        Me.Btm1140.UseVisualStyleBackColor = False
        '
        'Btm1540
        '
        Me.Btm1540.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1540.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1540.Location = New System.Drawing.Point(156, 318)
        Me.Btm1540.Name = "Btm1540"
        Me.Btm1540.Size = New System.Drawing.Size(39, 20)
        Me.Btm1540.TabIndex = 2
        Me.Btm1540.Text = "1540"
        Me.Btm1540.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button14.Location = New System.Drawing.Point(195, 438)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(39, 20)
        Me.Button14.TabIndex = 2
        Me.Button14.Text = "2150"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Btm2140
        '
        Me.Btm2140.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2140.Location = New System.Drawing.Point(156, 438)
        Me.Btm2140.Name = "Btm2140"
        Me.Btm2140.Size = New System.Drawing.Size(39, 20)
        Me.Btm2140.TabIndex = 2
        Me.Btm2140.Text = "2140"
        Me.Btm2140.UseVisualStyleBackColor = False
        '
        'Btm940
        '
        Me.Btm940.BackColor = System.Drawing.SystemColors.Control
        Me.Btm940.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm940.Location = New System.Drawing.Point(156, 198)
        Me.Btm940.Name = "Btm940"
        Me.Btm940.Size = New System.Drawing.Size(39, 20)
        Me.Btm940.TabIndex = 2
        Me.Btm940.Text = "940"
        Me.Btm940.UseVisualStyleBackColor = False
        '
        'Btm740
        '
        Me.Btm740.BackColor = System.Drawing.SystemColors.Control
        Me.Btm740.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm740.Location = New System.Drawing.Point(156, 158)
        Me.Btm740.Name = "Btm740"
        Me.Btm740.Size = New System.Drawing.Size(39, 20)
        Me.Btm740.TabIndex = 2
        Me.Btm740.Text = "740"
        Me.Btm740.UseVisualStyleBackColor = False
        '
        'Btm640
        '
        Me.Btm640.BackColor = System.Drawing.SystemColors.Control
        Me.Btm640.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm640.Location = New System.Drawing.Point(156, 138)
        Me.Btm640.Name = "Btm640"
        Me.Btm640.Size = New System.Drawing.Size(39, 20)
        Me.Btm640.TabIndex = 2
        Me.Btm640.Text = "640"
        Me.Btm640.UseVisualStyleBackColor = False
        '
        'Btm1660
        '
        Me.Btm1660.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1660.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1660.Location = New System.Drawing.Point(233, 338)
        Me.Btm1660.Name = "Btm1660"
        Me.Btm1660.Size = New System.Drawing.Size(39, 20)
        Me.Btm1660.TabIndex = 1
        Me.Btm1660.Text = "1660"
        Me.Btm1660.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button13.Location = New System.Drawing.Point(269, 378)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(39, 20)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "1860"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Btm1860
        '
        Me.Btm1860.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1860.Location = New System.Drawing.Point(233, 378)
        Me.Btm1860.Name = "Btm1860"
        Me.Btm1860.Size = New System.Drawing.Size(39, 20)
        Me.Btm1860.TabIndex = 1
        Me.Btm1860.Text = "1860"
        Me.Btm1860.UseVisualStyleBackColor = True
        '
        'Btm1760
        '
        Me.Btm1760.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1760.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1760.Location = New System.Drawing.Point(233, 358)
        Me.Btm1760.Name = "Btm1760"
        Me.Btm1760.Size = New System.Drawing.Size(39, 20)
        Me.Btm1760.TabIndex = 1
        Me.Btm1760.Text = "1760"
        Me.Btm1760.UseVisualStyleBackColor = False
        '
        'Btm1460
        '
        Me.Btm1460.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1460.Location = New System.Drawing.Point(233, 298)
        Me.Btm1460.Name = "Btm1460"
        Me.Btm1460.Size = New System.Drawing.Size(39, 20)
        Me.Btm1460.TabIndex = 1
        Me.Btm1460.Text = "1460"
        Me.Btm1460.UseVisualStyleBackColor = False
        '
        'Btm540
        '
        Me.Btm540.BackColor = System.Drawing.SystemColors.Control
        Me.Btm540.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm540.Location = New System.Drawing.Point(156, 118)
        Me.Btm540.Name = "Btm540"
        Me.Btm540.Size = New System.Drawing.Size(39, 20)
        Me.Btm540.TabIndex = 2
        Me.Btm540.Text = "540"
        Me.Btm540.UseVisualStyleBackColor = False
        '
        'Btm1360
        '
        Me.Btm1360.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1360.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1360.Location = New System.Drawing.Point(233, 278)
        Me.Btm1360.Name = "Btm1360"
        Me.Btm1360.Size = New System.Drawing.Size(39, 20)
        Me.Btm1360.TabIndex = 1
        Me.Btm1360.Text = "1360"
        Me.Btm1360.UseVisualStyleBackColor = False
        '
        'Btm1160
        '
        Me.Btm1160.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1160.Location = New System.Drawing.Point(233, 238)
        Me.Btm1160.Name = "Btm1160"
        Me.Btm1160.Size = New System.Drawing.Size(39, 20)
        Me.Btm1160.TabIndex = 1
        Me.Btm1160.Text = "1160"
        Me.Btm1160.UseVisualStyleBackColor = False
        '
        'Btm140
        '
        Me.Btm140.BackColor = System.Drawing.SystemColors.Control
        Me.Btm140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm140.Location = New System.Drawing.Point(156, 38)
        Me.Btm140.Name = "Btm140"
        Me.Btm140.Size = New System.Drawing.Size(39, 20)
        Me.Btm140.TabIndex = 2
        Me.Btm140.Text = "140"
        Me.Btm140.UseVisualStyleBackColor = False
        '
        'Btm2160
        '
        Me.Btm2160.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2160.Location = New System.Drawing.Point(234, 438)
        Me.Btm2160.Name = "Btm2160"
        Me.Btm2160.Size = New System.Drawing.Size(39, 20)
        Me.Btm2160.TabIndex = 1
        Me.Btm2160.Text = "2160"
        Me.Btm2160.UseVisualStyleBackColor = False
        '
        'Btm960
        '
        Me.Btm960.BackColor = System.Drawing.SystemColors.Control
        Me.Btm960.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm960.Location = New System.Drawing.Point(233, 198)
        Me.Btm960.Name = "Btm960"
        Me.Btm960.Size = New System.Drawing.Size(39, 20)
        Me.Btm960.TabIndex = 1
        Me.Btm960.Text = "960"
        Me.Btm960.UseVisualStyleBackColor = False
        '
        'Btm760
        '
        Me.Btm760.BackColor = System.Drawing.SystemColors.Control
        Me.Btm760.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm760.Location = New System.Drawing.Point(233, 158)
        Me.Btm760.Name = "Btm760"
        Me.Btm760.Size = New System.Drawing.Size(39, 20)
        Me.Btm760.TabIndex = 1
        Me.Btm760.Text = "760"
        Me.Btm760.UseVisualStyleBackColor = False
        '
        'Btm660
        '
        Me.Btm660.BackColor = System.Drawing.SystemColors.Control
        Me.Btm660.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm660.Location = New System.Drawing.Point(233, 138)
        Me.Btm660.Name = "Btm660"
        Me.Btm660.Size = New System.Drawing.Size(39, 20)
        Me.Btm660.TabIndex = 1
        Me.Btm660.Text = "660"
        Me.Btm660.UseVisualStyleBackColor = False
        '
        'Btm560
        '
        Me.Btm560.BackColor = System.Drawing.SystemColors.Control
        Me.Btm560.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm560.Location = New System.Drawing.Point(233, 118)
        Me.Btm560.Name = "Btm560"
        Me.Btm560.Size = New System.Drawing.Size(39, 20)
        Me.Btm560.TabIndex = 1
        Me.Btm560.Text = "560"
        Me.Btm560.UseVisualStyleBackColor = False
        '
        'DGVTiLauf
        '
        Me.DGVTiLauf.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLauf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLauf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLauf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.DGVTiLauf.Location = New System.Drawing.Point(1127, 543)
        Me.DGVTiLauf.Name = "DGVTiLauf"
        Me.DGVTiLauf.RowHeadersWidth = 4
        Me.DGVTiLauf.Size = New System.Drawing.Size(282, 210)
        Me.DGVTiLauf.TabIndex = 202
        Me.DGVTiLauf.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 45
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 40
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Nord/Sued"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Ost/West"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 60
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DGVBoSaKo
        '
        Me.DGVBoSaKo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBoSaKo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column19, Me.Column20})
        Me.DGVBoSaKo.Location = New System.Drawing.Point(1283, 384)
        Me.DGVBoSaKo.Name = "DGVBoSaKo"
        Me.DGVBoSaKo.RowHeadersWidth = 4
        Me.DGVBoSaKo.Size = New System.Drawing.Size(194, 150)
        Me.DGVBoSaKo.TabIndex = 198
        Me.DGVBoSaKo.Visible = False
        '
        'Column17
        '
        Me.Column17.HeaderText = "BoNumn"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 50
        '
        'Column19
        '
        Me.Column19.HeaderText = "PaNuNS"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 50
        '
        'Column20
        '
        Me.Column20.HeaderText = "PaNuOW"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 50
        '
        'lblSiegStand
        '
        Me.lblSiegStand.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiegStand.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSiegStand.Location = New System.Drawing.Point(820, 134)
        Me.lblSiegStand.Name = "lblSiegStand"
        Me.lblSiegStand.Size = New System.Drawing.Size(245, 20)
        Me.lblSiegStand.TabIndex = 191
        Me.lblSiegStand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btm260
        '
        Me.Btm260.BackColor = System.Drawing.SystemColors.Control
        Me.Btm260.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm260.Location = New System.Drawing.Point(233, 58)
        Me.Btm260.Name = "Btm260"
        Me.Btm260.Size = New System.Drawing.Size(39, 20)
        Me.Btm260.TabIndex = 1
        Me.Btm260.Text = "260"
        Me.Btm260.UseVisualStyleBackColor = False
        '
        'Btm420
        '
        Me.Btm420.BackColor = System.Drawing.SystemColors.Control
        Me.Btm420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm420.Location = New System.Drawing.Point(78, 98)
        Me.Btm420.Name = "Btm420"
        Me.Btm420.Size = New System.Drawing.Size(39, 20)
        Me.Btm420.TabIndex = 3
        Me.Btm420.Text = "420"
        Me.Btm420.UseVisualStyleBackColor = False
        '
        'Btm1020
        '
        Me.Btm1020.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1020.Location = New System.Drawing.Point(78, 218)
        Me.Btm1020.Name = "Btm1020"
        Me.Btm1020.Size = New System.Drawing.Size(39, 20)
        Me.Btm1020.TabIndex = 3
        Me.Btm1020.Text = "1020"
        Me.Btm1020.UseVisualStyleBackColor = False
        '
        'GBScoEing
        '
        Me.GBScoEing.Controls.Add(Me.BtmLöschEing)
        Me.GBScoEing.Controls.Add(Me.BtmBoAbLeg)
        Me.GBScoEing.Controls.Add(Me.lblZeilNr)
        Me.GBScoEing.Controls.Add(Me.lblZeileHi)
        Me.GBScoEing.Controls.Add(Me.lblHinBoNr)
        Me.GBScoEing.Controls.Add(Me.lblBoNrEing)
        Me.GBScoEing.Controls.Add(Me.TBSpO)
        Me.GBScoEing.Controls.Add(Me.TBSpW)
        Me.GBScoEing.Controls.Add(Me.TBScoNS)
        Me.GBScoEing.Controls.Add(Me.TBSpS)
        Me.GBScoEing.Controls.Add(Me.TBSpN)
        Me.GBScoEing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBScoEing.ForeColor = System.Drawing.SystemColors.Window
        Me.GBScoEing.Location = New System.Drawing.Point(373, 123)
        Me.GBScoEing.Name = "GBScoEing"
        Me.GBScoEing.Size = New System.Drawing.Size(306, 85)
        Me.GBScoEing.TabIndex = 184
        Me.GBScoEing.TabStop = False
        Me.GBScoEing.Text = "Tastatureingabe ohne Null  für die markierte Zeile"
        '
        'BtmLöschEing
        '
        Me.BtmLöschEing.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLöschEing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLöschEing.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLöschEing.Location = New System.Drawing.Point(212, 58)
        Me.BtmLöschEing.Name = "BtmLöschEing"
        Me.BtmLöschEing.Size = New System.Drawing.Size(94, 23)
        Me.BtmLöschEing.TabIndex = 8
        Me.BtmLöschEing.Text = "Eingabe löschen"
        Me.BtmLöschEing.UseVisualStyleBackColor = False
        '
        'BtmBoAbLeg
        '
        Me.BtmBoAbLeg.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoAbLeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoAbLeg.ForeColor = System.Drawing.Color.White
        Me.BtmBoAbLeg.Location = New System.Drawing.Point(212, 18)
        Me.BtmBoAbLeg.Name = "BtmBoAbLeg"
        Me.BtmBoAbLeg.Size = New System.Drawing.Size(94, 40)
        Me.BtmBoAbLeg.TabIndex = 7
        Me.BtmBoAbLeg.Text = "Board" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ablegen"
        Me.BtmBoAbLeg.UseVisualStyleBackColor = False
        '
        'lblZeilNr
        '
        Me.lblZeilNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeilNr.Location = New System.Drawing.Point(138, 30)
        Me.lblZeilNr.Name = "lblZeilNr"
        Me.lblZeilNr.Size = New System.Drawing.Size(34, 21)
        Me.lblZeilNr.TabIndex = 6
        Me.lblZeilNr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZeileHi
        '
        Me.lblZeileHi.AutoSize = True
        Me.lblZeileHi.Location = New System.Drawing.Point(142, 16)
        Me.lblZeileHi.Name = "lblZeileHi"
        Me.lblZeileHi.Size = New System.Drawing.Size(30, 13)
        Me.lblZeileHi.TabIndex = 5
        Me.lblZeileHi.Text = "Zeile"
        Me.lblZeileHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHinBoNr
        '
        Me.lblHinBoNr.AutoSize = True
        Me.lblHinBoNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinBoNr.Location = New System.Drawing.Point(28, 22)
        Me.lblHinBoNr.Name = "lblHinBoNr"
        Me.lblHinBoNr.Size = New System.Drawing.Size(49, 26)
        Me.lblHinBoNr.TabIndex = 4
        Me.lblHinBoNr.Text = "Board-Nr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Arbeit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblHinBoNr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBoNrEing
        '
        Me.lblBoNrEing.BackColor = System.Drawing.Color.Blue
        Me.lblBoNrEing.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoNrEing.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBoNrEing.Location = New System.Drawing.Point(83, 18)
        Me.lblBoNrEing.Name = "lblBoNrEing"
        Me.lblBoNrEing.Size = New System.Drawing.Size(46, 36)
        Me.lblBoNrEing.TabIndex = 3
        Me.lblBoNrEing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBSpO
        '
        Me.TBSpO.BackColor = System.Drawing.Color.Blue
        Me.TBSpO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSpO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpO.ForeColor = System.Drawing.SystemColors.Window
        Me.TBSpO.Location = New System.Drawing.Point(149, 58)
        Me.TBSpO.Name = "TBSpO"
        Me.TBSpO.Size = New System.Drawing.Size(30, 22)
        Me.TBSpO.TabIndex = 2
        Me.TBSpO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBSpW
        '
        Me.TBSpW.BackColor = System.Drawing.Color.Blue
        Me.TBSpW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSpW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpW.ForeColor = System.Drawing.SystemColors.Window
        Me.TBSpW.Location = New System.Drawing.Point(180, 58)
        Me.TBSpW.Name = "TBSpW"
        Me.TBSpW.Size = New System.Drawing.Size(30, 22)
        Me.TBSpW.TabIndex = 2
        Me.TBSpW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBScoNS
        '
        Me.TBScoNS.BackColor = System.Drawing.Color.Blue
        Me.TBScoNS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBScoNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBScoNS.ForeColor = System.Drawing.SystemColors.Window
        Me.TBScoNS.Location = New System.Drawing.Point(65, 58)
        Me.TBScoNS.Name = "TBScoNS"
        Me.TBScoNS.Size = New System.Drawing.Size(83, 22)
        Me.TBScoNS.TabIndex = 1
        Me.TBScoNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBSpS
        '
        Me.TBSpS.BackColor = System.Drawing.Color.Blue
        Me.TBSpS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSpS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpS.ForeColor = System.Drawing.SystemColors.Window
        Me.TBSpS.Location = New System.Drawing.Point(34, 58)
        Me.TBSpS.Name = "TBSpS"
        Me.TBSpS.Size = New System.Drawing.Size(30, 22)
        Me.TBSpS.TabIndex = 0
        Me.TBSpS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBSpN
        '
        Me.TBSpN.BackColor = System.Drawing.Color.Blue
        Me.TBSpN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSpN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpN.ForeColor = System.Drawing.SystemColors.Window
        Me.TBSpN.Location = New System.Drawing.Point(3, 58)
        Me.TBSpN.Name = "TBSpN"
        Me.TBSpN.Size = New System.Drawing.Size(30, 22)
        Me.TBSpN.TabIndex = 0
        Me.TBSpN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btm1520
        '
        Me.Btm1520.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1520.Location = New System.Drawing.Point(78, 318)
        Me.Btm1520.Name = "Btm1520"
        Me.Btm1520.Size = New System.Drawing.Size(39, 20)
        Me.Btm1520.TabIndex = 3
        Me.Btm1520.Text = "1520"
        Me.Btm1520.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button11.Location = New System.Drawing.Point(117, 438)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(39, 20)
        Me.Button11.TabIndex = 3
        Me.Button11.Text = "2130"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Btm2120
        '
        Me.Btm2120.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2120.Location = New System.Drawing.Point(78, 438)
        Me.Btm2120.Name = "Btm2120"
        Me.Btm2120.Size = New System.Drawing.Size(39, 20)
        Me.Btm2120.TabIndex = 3
        Me.Btm2120.Text = "2120"
        Me.Btm2120.UseVisualStyleBackColor = False
        '
        'Btm2220
        '
        Me.Btm2220.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2220.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2220.Location = New System.Drawing.Point(78, 458)
        Me.Btm2220.Name = "Btm2220"
        Me.Btm2220.Size = New System.Drawing.Size(39, 20)
        Me.Btm2220.TabIndex = 3
        Me.Btm2220.Text = "2220"
        Me.Btm2220.UseVisualStyleBackColor = False
        '
        'Btm920
        '
        Me.Btm920.BackColor = System.Drawing.SystemColors.Control
        Me.Btm920.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm920.Location = New System.Drawing.Point(78, 198)
        Me.Btm920.Name = "Btm920"
        Me.Btm920.Size = New System.Drawing.Size(39, 20)
        Me.Btm920.TabIndex = 3
        Me.Btm920.Text = "920"
        Me.Btm920.UseVisualStyleBackColor = False
        '
        'Btm720
        '
        Me.Btm720.BackColor = System.Drawing.SystemColors.Control
        Me.Btm720.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm720.Location = New System.Drawing.Point(78, 158)
        Me.Btm720.Name = "Btm720"
        Me.Btm720.Size = New System.Drawing.Size(39, 20)
        Me.Btm720.TabIndex = 3
        Me.Btm720.Text = "720"
        Me.Btm720.UseVisualStyleBackColor = False
        '
        'Btm620
        '
        Me.Btm620.BackColor = System.Drawing.SystemColors.Control
        Me.Btm620.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm620.Location = New System.Drawing.Point(78, 138)
        Me.Btm620.Name = "Btm620"
        Me.Btm620.Size = New System.Drawing.Size(39, 20)
        Me.Btm620.TabIndex = 3
        Me.Btm620.Text = "620"
        Me.Btm620.UseVisualStyleBackColor = False
        '
        'Btm520
        '
        Me.Btm520.BackColor = System.Drawing.SystemColors.Control
        Me.Btm520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm520.Location = New System.Drawing.Point(78, 118)
        Me.Btm520.Name = "Btm520"
        Me.Btm520.Size = New System.Drawing.Size(39, 20)
        Me.Btm520.TabIndex = 3
        Me.Btm520.Text = "520"
        Me.Btm520.UseVisualStyleBackColor = False
        '
        'Btm120
        '
        Me.Btm120.BackColor = System.Drawing.SystemColors.Control
        Me.Btm120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm120.Location = New System.Drawing.Point(78, 38)
        Me.Btm120.Name = "Btm120"
        Me.Btm120.Size = New System.Drawing.Size(39, 20)
        Me.Btm120.TabIndex = 3
        Me.Btm120.Text = "120"
        Me.Btm120.UseVisualStyleBackColor = False
        '
        'Btm360
        '
        Me.Btm360.BackColor = System.Drawing.SystemColors.Control
        Me.Btm360.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm360.Location = New System.Drawing.Point(233, 78)
        Me.Btm360.Name = "Btm360"
        Me.Btm360.Size = New System.Drawing.Size(39, 20)
        Me.Btm360.TabIndex = 1
        Me.Btm360.Text = "360"
        Me.Btm360.UseVisualStyleBackColor = False
        '
        'GBPNrKorr
        '
        Me.GBPNrKorr.Controls.Add(Me.lblPrivKor)
        Me.GBPNrKorr.Controls.Add(Me.TBBoSaFals)
        Me.GBPNrKorr.Controls.Add(Me.BtmGBZur)
        Me.GBPNrKorr.Controls.Add(Me.TBPNrKorrOW)
        Me.GBPNrKorr.Controls.Add(Me.TBPNrKorrNS)
        Me.GBPNrKorr.Controls.Add(Me.lblHinPNrKorr)
        Me.GBPNrKorr.Controls.Add(Me.TBBNRKORR)
        Me.GBPNrKorr.Controls.Add(Me.lblPNROW)
        Me.GBPNrKorr.Controls.Add(Me.lblPNRNS)
        Me.GBPNrKorr.Controls.Add(Me.lblPNrKorr)
        Me.GBPNrKorr.ForeColor = System.Drawing.SystemColors.Window
        Me.GBPNrKorr.Location = New System.Drawing.Point(1283, 166)
        Me.GBPNrKorr.Name = "GBPNrKorr"
        Me.GBPNrKorr.Size = New System.Drawing.Size(200, 216)
        Me.GBPNrKorr.TabIndex = 197
        Me.GBPNrKorr.TabStop = False
        Me.GBPNrKorr.Text = "Falsche Boards gespielt "
        Me.GBPNrKorr.Visible = False
        '
        'lblPrivKor
        '
        Me.lblPrivKor.AutoSize = True
        Me.lblPrivKor.Location = New System.Drawing.Point(15, 189)
        Me.lblPrivKor.Name = "lblPrivKor"
        Me.lblPrivKor.Size = New System.Drawing.Size(139, 13)
        Me.lblPrivKor.TabIndex = 8
        Me.lblPrivKor.Text = "Wird im Privatscore benötigt"
        '
        'TBBoSaFals
        '
        Me.TBBoSaFals.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBoSaFals.Location = New System.Drawing.Point(143, 26)
        Me.TBBoSaFals.Name = "TBBoSaFals"
        Me.TBBoSaFals.Size = New System.Drawing.Size(35, 25)
        Me.TBBoSaFals.TabIndex = 7
        Me.TBBoSaFals.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtmGBZur
        '
        Me.BtmGBZur.BackColor = System.Drawing.Color.Maroon
        Me.BtmGBZur.Location = New System.Drawing.Point(76, 157)
        Me.BtmGBZur.Name = "BtmGBZur"
        Me.BtmGBZur.Size = New System.Drawing.Size(75, 23)
        Me.BtmGBZur.TabIndex = 6
        Me.BtmGBZur.Text = "zurück"
        Me.BtmGBZur.UseVisualStyleBackColor = False
        '
        'TBPNrKorrOW
        '
        Me.TBPNrKorrOW.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPNrKorrOW.Location = New System.Drawing.Point(143, 122)
        Me.TBPNrKorrOW.Name = "TBPNrKorrOW"
        Me.TBPNrKorrOW.Size = New System.Drawing.Size(35, 25)
        Me.TBPNrKorrOW.TabIndex = 5
        Me.TBPNrKorrOW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBPNrKorrNS
        '
        Me.TBPNrKorrNS.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPNrKorrNS.Location = New System.Drawing.Point(143, 91)
        Me.TBPNrKorrNS.Name = "TBPNrKorrNS"
        Me.TBPNrKorrNS.Size = New System.Drawing.Size(35, 25)
        Me.TBPNrKorrNS.TabIndex = 4
        Me.TBPNrKorrNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHinPNrKorr
        '
        Me.lblHinPNrKorr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinPNrKorr.Location = New System.Drawing.Point(6, 24)
        Me.lblHinPNrKorr.Name = "lblHinPNrKorr"
        Me.lblHinPNrKorr.Size = New System.Drawing.Size(120, 33)
        Me.lblHinPNrKorr.TabIndex = 3
        Me.lblHinPNrKorr.Text = "Anzahl falsche " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Boardsätze "
        '
        'TBBNRKORR
        '
        Me.TBBNRKORR.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBNRKORR.Location = New System.Drawing.Point(143, 60)
        Me.TBBNRKORR.Name = "TBBNRKORR"
        Me.TBBNRKORR.Size = New System.Drawing.Size(51, 25)
        Me.TBBNRKORR.TabIndex = 2
        Me.TBBNRKORR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPNROW
        '
        Me.lblPNROW.AutoSize = True
        Me.lblPNROW.Location = New System.Drawing.Point(6, 126)
        Me.lblPNROW.Name = "lblPNROW"
        Me.lblPNROW.Size = New System.Drawing.Size(68, 13)
        Me.lblPNROW.TabIndex = 1
        Me.lblPNROW.Text = "Paar-Nr. OW"
        '
        'lblPNRNS
        '
        Me.lblPNRNS.AutoSize = True
        Me.lblPNRNS.Location = New System.Drawing.Point(6, 97)
        Me.lblPNRNS.Name = "lblPNRNS"
        Me.lblPNRNS.Size = New System.Drawing.Size(64, 13)
        Me.lblPNRNS.TabIndex = 1
        Me.lblPNRNS.Text = "Paar-Nr. NS"
        '
        'lblPNrKorr
        '
        Me.lblPNrKorr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPNrKorr.Location = New System.Drawing.Point(6, 56)
        Me.lblPNrKorr.Name = "lblPNrKorr"
        Me.lblPNrKorr.Size = New System.Drawing.Size(131, 31)
        Me.lblPNrKorr.TabIndex = 0
        Me.lblPNrKorr.Text = "Board-Nummern des" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Boardsatzes (z.B.5-6-7)"
        '
        'Btm230
        '
        Me.Btm230.BackColor = System.Drawing.SystemColors.Control
        Me.Btm230.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm230.Location = New System.Drawing.Point(117, 58)
        Me.Btm230.Name = "Btm230"
        Me.Btm230.Size = New System.Drawing.Size(39, 20)
        Me.Btm230.TabIndex = 1
        Me.Btm230.Text = "230"
        Me.Btm230.UseVisualStyleBackColor = False
        '
        'Btm160
        '
        Me.Btm160.BackColor = System.Drawing.SystemColors.Control
        Me.Btm160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm160.Location = New System.Drawing.Point(233, 38)
        Me.Btm160.Name = "Btm160"
        Me.Btm160.Size = New System.Drawing.Size(39, 20)
        Me.Btm160.TabIndex = 1
        Me.Btm160.Text = "160"
        Me.Btm160.UseVisualStyleBackColor = False
        '
        'lbl50Proz
        '
        Me.lbl50Proz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50Proz.ForeColor = System.Drawing.SystemColors.Window
        Me.lbl50Proz.Location = New System.Drawing.Point(1071, 134)
        Me.lbl50Proz.Name = "lbl50Proz"
        Me.lbl50Proz.Size = New System.Drawing.Size(179, 20)
        Me.lbl50Proz.TabIndex = 192
        Me.lbl50Proz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RTBSieger
        '
        Me.RTBSieger.Location = New System.Drawing.Point(22, 759)
        Me.RTBSieger.Name = "RTBSieger"
        Me.RTBSieger.Size = New System.Drawing.Size(798, 48)
        Me.RTBSieger.TabIndex = 177
        Me.RTBSieger.Text = ""
        Me.RTBSieger.Visible = False
        '
        'Btm460
        '
        Me.Btm460.BackColor = System.Drawing.SystemColors.Control
        Me.Btm460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm460.Location = New System.Drawing.Point(233, 98)
        Me.Btm460.Name = "Btm460"
        Me.Btm460.Size = New System.Drawing.Size(39, 20)
        Me.Btm460.TabIndex = 1
        Me.Btm460.Text = "460"
        Me.Btm460.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.GroupBox1.Controls.Add(Me.Btm1120)
        Me.GroupBox1.Controls.Add(Me.Btm90)
        Me.GroupBox1.Controls.Add(Me.Btm290)
        Me.GroupBox1.Controls.Add(Me.Btm490)
        Me.GroupBox1.Controls.Add(Me.Btm890)
        Me.GroupBox1.Controls.Add(Me.Btm1090)
        Me.GroupBox1.Controls.Add(Me.Btm1290)
        Me.GroupBox1.Controls.Add(Me.Btm2090)
        Me.GroupBox1.Controls.Add(Me.Btm1690)
        Me.GroupBox1.Controls.Add(Me.Btm1790)
        Me.GroupBox1.Controls.Add(Me.Btm1490)
        Me.GroupBox1.Controls.Add(Me.Btm1390)
        Me.GroupBox1.Controls.Add(Me.Btm1190)
        Me.GroupBox1.Controls.Add(Me.Btm2290)
        Me.GroupBox1.Controls.Add(Me.Btm990)
        Me.GroupBox1.Controls.Add(Me.Btm790)
        Me.GroupBox1.Controls.Add(Me.Btm690)
        Me.GroupBox1.Controls.Add(Me.Btm590)
        Me.GroupBox1.Controls.Add(Me.Btm190)
        Me.GroupBox1.Controls.Add(Me.Btm80)
        Me.GroupBox1.Controls.Add(Me.Btm280)
        Me.GroupBox1.Controls.Add(Me.Btm380)
        Me.GroupBox1.Controls.Add(Me.Btm480)
        Me.GroupBox1.Controls.Add(Me.Btm880)
        Me.GroupBox1.Controls.Add(Me.Btm1080)
        Me.GroupBox1.Controls.Add(Me.Btm1280)
        Me.GroupBox1.Controls.Add(Me.Btm1680)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Btm1880)
        Me.GroupBox1.Controls.Add(Me.Btm1480)
        Me.GroupBox1.Controls.Add(Me.Btm1380)
        Me.GroupBox1.Controls.Add(Me.Btm1180)
        Me.GroupBox1.Controls.Add(Me.Btm980)
        Me.GroupBox1.Controls.Add(Me.Btm780)
        Me.GroupBox1.Controls.Add(Me.Btm680)
        Me.GroupBox1.Controls.Add(Me.Btm580)
        Me.GroupBox1.Controls.Add(Me.Btm180)
        Me.GroupBox1.Controls.Add(Me.Btm50)
        Me.GroupBox1.Controls.Add(Me.Btm70)
        Me.GroupBox1.Controls.Add(Me.Btm250)
        Me.GroupBox1.Controls.Add(Me.Btm350)
        Me.GroupBox1.Controls.Add(Me.Btm450)
        Me.GroupBox1.Controls.Add(Me.Btm850)
        Me.GroupBox1.Controls.Add(Me.Btm1050)
        Me.GroupBox1.Controls.Add(Me.Btm1250)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Btm2050)
        Me.GroupBox1.Controls.Add(Me.Btm1650)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Btm1850)
        Me.GroupBox1.Controls.Add(Me.Btm1450)
        Me.GroupBox1.Controls.Add(Me.Btm1350)
        Me.GroupBox1.Controls.Add(Me.Btm1150)
        Me.GroupBox1.Controls.Add(Me.Btm1550)
        Me.GroupBox1.Controls.Add(Me.Btm2250)
        Me.GroupBox1.Controls.Add(Me.Btm950)
        Me.GroupBox1.Controls.Add(Me.Btm750)
        Me.GroupBox1.Controls.Add(Me.Btm650)
        Me.GroupBox1.Controls.Add(Me.Btm550)
        Me.GroupBox1.Controls.Add(Me.Btm150)
        Me.GroupBox1.Controls.Add(Me.Btm270)
        Me.GroupBox1.Controls.Add(Me.Btm870)
        Me.GroupBox1.Controls.Add(Me.Btm1070)
        Me.GroupBox1.Controls.Add(Me.Btm1270)
        Me.GroupBox1.Controls.Add(Me.Btm1870)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Btm1970)
        Me.GroupBox1.Controls.Add(Me.Btm1670)
        Me.GroupBox1.Controls.Add(Me.Btm1470)
        Me.GroupBox1.Controls.Add(Me.Btm1370)
        Me.GroupBox1.Controls.Add(Me.Btm1170)
        Me.GroupBox1.Controls.Add(Me.Btm1570)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Btm2170)
        Me.GroupBox1.Controls.Add(Me.Btm970)
        Me.GroupBox1.Controls.Add(Me.Btm770)
        Me.GroupBox1.Controls.Add(Me.Btm670)
        Me.GroupBox1.Controls.Add(Me.Btm570)
        Me.GroupBox1.Controls.Add(Me.Btm470)
        Me.GroupBox1.Controls.Add(Me.Btm170)
        Me.GroupBox1.Controls.Add(Me.Btm340)
        Me.GroupBox1.Controls.Add(Me.Btm240)
        Me.GroupBox1.Controls.Add(Me.Btm440)
        Me.GroupBox1.Controls.Add(Me.Btm1740)
        Me.GroupBox1.Controls.Add(Me.Btm1440)
        Me.GroupBox1.Controls.Add(Me.Btm1340)
        Me.GroupBox1.Controls.Add(Me.Btm1140)
        Me.GroupBox1.Controls.Add(Me.Btm1540)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Btm2140)
        Me.GroupBox1.Controls.Add(Me.Btm940)
        Me.GroupBox1.Controls.Add(Me.Btm740)
        Me.GroupBox1.Controls.Add(Me.Btm640)
        Me.GroupBox1.Controls.Add(Me.Btm1660)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Btm1860)
        Me.GroupBox1.Controls.Add(Me.Btm1760)
        Me.GroupBox1.Controls.Add(Me.Btm1460)
        Me.GroupBox1.Controls.Add(Me.Btm540)
        Me.GroupBox1.Controls.Add(Me.Btm1360)
        Me.GroupBox1.Controls.Add(Me.Btm1160)
        Me.GroupBox1.Controls.Add(Me.Btm140)
        Me.GroupBox1.Controls.Add(Me.Btm2160)
        Me.GroupBox1.Controls.Add(Me.Btm960)
        Me.GroupBox1.Controls.Add(Me.Btm760)
        Me.GroupBox1.Controls.Add(Me.Btm660)
        Me.GroupBox1.Controls.Add(Me.Btm560)
        Me.GroupBox1.Controls.Add(Me.Btm260)
        Me.GroupBox1.Controls.Add(Me.Btm420)
        Me.GroupBox1.Controls.Add(Me.Btm1020)
        Me.GroupBox1.Controls.Add(Me.Btm1520)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Btm2120)
        Me.GroupBox1.Controls.Add(Me.Btm2220)
        Me.GroupBox1.Controls.Add(Me.Btm920)
        Me.GroupBox1.Controls.Add(Me.Btm720)
        Me.GroupBox1.Controls.Add(Me.Btm620)
        Me.GroupBox1.Controls.Add(Me.Btm520)
        Me.GroupBox1.Controls.Add(Me.Btm120)
        Me.GroupBox1.Controls.Add(Me.Btm360)
        Me.GroupBox1.Controls.Add(Me.Btm230)
        Me.GroupBox1.Controls.Add(Me.Btm460)
        Me.GroupBox1.Controls.Add(Me.Btm160)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Btm1930)
        Me.GroupBox1.Controls.Add(Me.Btm1630)
        Me.GroupBox1.Controls.Add(Me.Btm1730)
        Me.GroupBox1.Controls.Add(Me.Btm1430)
        Me.GroupBox1.Controls.Add(Me.Btm1230)
        Me.GroupBox1.Controls.Add(Me.Btm1330)
        Me.GroupBox1.Controls.Add(Me.Btm1130)
        Me.GroupBox1.Controls.Add(Me.Btm1030)
        Me.GroupBox1.Controls.Add(Me.Btm1530)
        Me.GroupBox1.Controls.Add(Me.Btm2130)
        Me.GroupBox1.Controls.Add(Me.Btm930)
        Me.GroupBox1.Controls.Add(Me.Btm830)
        Me.GroupBox1.Controls.Add(Me.Btm730)
        Me.GroupBox1.Controls.Add(Me.Btm210)
        Me.GroupBox1.Controls.Add(Me.Btm630)
        Me.GroupBox1.Controls.Add(Me.Btm530)
        Me.GroupBox1.Controls.Add(Me.Btm430)
        Me.GroupBox1.Controls.Add(Me.Btm130)
        Me.GroupBox1.Controls.Add(Me.Btm1210)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Btm1910)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Btm2010)
        Me.GroupBox1.Controls.Add(Me.Btm1610)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Btm1810)
        Me.GroupBox1.Controls.Add(Me.Btm1710)
        Me.GroupBox1.Controls.Add(Me.Btm1410)
        Me.GroupBox1.Controls.Add(Me.Btm200)
        Me.GroupBox1.Controls.Add(Me.Btm1310)
        Me.GroupBox1.Controls.Add(Me.Btm1110)
        Me.GroupBox1.Controls.Add(Me.Btm1010)
        Me.GroupBox1.Controls.Add(Me.Btm1510)
        Me.GroupBox1.Controls.Add(Me.Btm2210)
        Me.GroupBox1.Controls.Add(Me.Btm910)
        Me.GroupBox1.Controls.Add(Me.Btm810)
        Me.GroupBox1.Controls.Add(Me.Btm1900)
        Me.GroupBox1.Controls.Add(Me.Btm2000)
        Me.GroupBox1.Controls.Add(Me.Btm710)
        Me.GroupBox1.Controls.Add(Me.Btm1600)
        Me.GroupBox1.Controls.Add(Me.Btm1700)
        Me.GroupBox1.Controls.Add(Me.Btm1800)
        Me.GroupBox1.Controls.Add(Me.Btm300)
        Me.GroupBox1.Controls.Add(Me.Btm1400)
        Me.GroupBox1.Controls.Add(Me.Btm1200)
        Me.GroupBox1.Controls.Add(Me.Btm1300)
        Me.GroupBox1.Controls.Add(Me.Btm610)
        Me.GroupBox1.Controls.Add(Me.Btm1100)
        Me.GroupBox1.Controls.Add(Me.Btm1000)
        Me.GroupBox1.Controls.Add(Me.Btm1500)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Btm2200)
        Me.GroupBox1.Controls.Add(Me.Btm2100)
        Me.GroupBox1.Controls.Add(Me.Btm900)
        Me.GroupBox1.Controls.Add(Me.Btm800)
        Me.GroupBox1.Controls.Add(Me.Btm700)
        Me.GroupBox1.Controls.Add(Me.Btm510)
        Me.GroupBox1.Controls.Add(Me.Btm600)
        Me.GroupBox1.Controls.Add(Me.Btm400)
        Me.GroupBox1.Controls.Add(Me.Btm500)
        Me.GroupBox1.Controls.Add(Me.Btm110)
        Me.GroupBox1.Controls.Add(Me.Btm100)
        Me.GroupBox1.Controls.Add(Me.Btm0)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GroupBox1.Location = New System.Drawing.Point(415, 214)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 481)
        Me.GroupBox1.TabIndex = 186
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Score - Direkteingabe -  linke Maustaste = +   rechte Maustaste =  -  "
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button10.Location = New System.Drawing.Point(156, 398)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(39, 20)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "1930"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Btm1930
        '
        Me.Btm1930.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1930.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1930.Location = New System.Drawing.Point(117, 398)
        Me.Btm1930.Name = "Btm1930"
        Me.Btm1930.Size = New System.Drawing.Size(39, 20)
        Me.Btm1930.TabIndex = 1
        Me.Btm1930.Text = "1930"
        Me.Btm1930.UseVisualStyleBackColor = False
        '
        'Btm1630
        '
        Me.Btm1630.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1630.Location = New System.Drawing.Point(117, 338)
        Me.Btm1630.Name = "Btm1630"
        Me.Btm1630.Size = New System.Drawing.Size(39, 20)
        Me.Btm1630.TabIndex = 1
        Me.Btm1630.Text = "1630"
        Me.Btm1630.UseVisualStyleBackColor = False
        '
        'Btm1730
        '
        Me.Btm1730.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1730.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1730.Location = New System.Drawing.Point(117, 358)
        Me.Btm1730.Name = "Btm1730"
        Me.Btm1730.Size = New System.Drawing.Size(39, 20)
        Me.Btm1730.TabIndex = 1
        Me.Btm1730.Text = "1730"
        Me.Btm1730.UseVisualStyleBackColor = False
        '
        'Btm1430
        '
        Me.Btm1430.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1430.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1430.Location = New System.Drawing.Point(117, 298)
        Me.Btm1430.Name = "Btm1430"
        Me.Btm1430.Size = New System.Drawing.Size(39, 20)
        Me.Btm1430.TabIndex = 1
        Me.Btm1430.Text = "1430"
        Me.Btm1430.UseVisualStyleBackColor = False
        '
        'Btm1230
        '
        Me.Btm1230.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1230.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1230.Location = New System.Drawing.Point(117, 258)
        Me.Btm1230.Name = "Btm1230"
        Me.Btm1230.Size = New System.Drawing.Size(39, 20)
        Me.Btm1230.TabIndex = 1
        Me.Btm1230.Text = "1230"
        Me.Btm1230.UseVisualStyleBackColor = False
        '
        'Btm1330
        '
        Me.Btm1330.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1330.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1330.Location = New System.Drawing.Point(117, 278)
        Me.Btm1330.Name = "Btm1330"
        Me.Btm1330.Size = New System.Drawing.Size(39, 20)
        Me.Btm1330.TabIndex = 1
        Me.Btm1330.Text = "1330"
        Me.Btm1330.UseVisualStyleBackColor = False
        '
        'Btm1130
        '
        Me.Btm1130.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1130.Location = New System.Drawing.Point(117, 238)
        Me.Btm1130.Name = "Btm1130"
        Me.Btm1130.Size = New System.Drawing.Size(39, 20)
        Me.Btm1130.TabIndex = 1
        Me.Btm1130.Text = "1130"
        Me.Btm1130.UseVisualStyleBackColor = False
        '
        'Btm1030
        '
        Me.Btm1030.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1030.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1030.Location = New System.Drawing.Point(117, 218)
        Me.Btm1030.Name = "Btm1030"
        Me.Btm1030.Size = New System.Drawing.Size(39, 20)
        Me.Btm1030.TabIndex = 1
        Me.Btm1030.Text = "1030"
        Me.Btm1030.UseVisualStyleBackColor = False
        '
        'Btm1530
        '
        Me.Btm1530.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1530.Location = New System.Drawing.Point(117, 318)
        Me.Btm1530.Name = "Btm1530"
        Me.Btm1530.Size = New System.Drawing.Size(39, 20)
        Me.Btm1530.TabIndex = 1
        Me.Btm1530.Text = "1530"
        Me.Btm1530.UseVisualStyleBackColor = False
        '
        'Btm2130
        '
        Me.Btm2130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2130.Location = New System.Drawing.Point(117, 438)
        Me.Btm2130.Name = "Btm2130"
        Me.Btm2130.Size = New System.Drawing.Size(39, 20)
        Me.Btm2130.TabIndex = 1
        Me.Btm2130.Text = "2130"
        Me.Btm2130.UseVisualStyleBackColor = True
        '
        'Btm930
        '
        Me.Btm930.BackColor = System.Drawing.SystemColors.Control
        Me.Btm930.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm930.Location = New System.Drawing.Point(117, 198)
        Me.Btm930.Name = "Btm930"
        Me.Btm930.Size = New System.Drawing.Size(39, 20)
        Me.Btm930.TabIndex = 1
        Me.Btm930.Text = "930"
        Me.Btm930.UseVisualStyleBackColor = False
        '
        'Btm830
        '
        Me.Btm830.BackColor = System.Drawing.SystemColors.Control
        Me.Btm830.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm830.Location = New System.Drawing.Point(117, 178)
        Me.Btm830.Name = "Btm830"
        Me.Btm830.Size = New System.Drawing.Size(39, 20)
        Me.Btm830.TabIndex = 1
        Me.Btm830.Text = "830"
        Me.Btm830.UseVisualStyleBackColor = False
        '
        'Btm730
        '
        Me.Btm730.BackColor = System.Drawing.SystemColors.Control
        Me.Btm730.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm730.Location = New System.Drawing.Point(117, 158)
        Me.Btm730.Name = "Btm730"
        Me.Btm730.Size = New System.Drawing.Size(39, 20)
        Me.Btm730.TabIndex = 1
        Me.Btm730.Text = "730"
        Me.Btm730.UseVisualStyleBackColor = False
        '
        'Btm210
        '
        Me.Btm210.BackColor = System.Drawing.SystemColors.Control
        Me.Btm210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm210.Location = New System.Drawing.Point(39, 58)
        Me.Btm210.Name = "Btm210"
        Me.Btm210.Size = New System.Drawing.Size(39, 20)
        Me.Btm210.TabIndex = 2
        Me.Btm210.Text = "210"
        Me.Btm210.UseVisualStyleBackColor = False
        '
        'Btm630
        '
        Me.Btm630.BackColor = System.Drawing.SystemColors.Control
        Me.Btm630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm630.Location = New System.Drawing.Point(117, 138)
        Me.Btm630.Name = "Btm630"
        Me.Btm630.Size = New System.Drawing.Size(39, 20)
        Me.Btm630.TabIndex = 1
        Me.Btm630.Text = "630"
        Me.Btm630.UseVisualStyleBackColor = False
        '
        'Btm530
        '
        Me.Btm530.BackColor = System.Drawing.SystemColors.Control
        Me.Btm530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm530.Location = New System.Drawing.Point(117, 118)
        Me.Btm530.Name = "Btm530"
        Me.Btm530.Size = New System.Drawing.Size(39, 20)
        Me.Btm530.TabIndex = 1
        Me.Btm530.Text = "530"
        Me.Btm530.UseVisualStyleBackColor = False
        '
        'Btm430
        '
        Me.Btm430.BackColor = System.Drawing.SystemColors.Control
        Me.Btm430.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm430.Location = New System.Drawing.Point(117, 98)
        Me.Btm430.Name = "Btm430"
        Me.Btm430.Size = New System.Drawing.Size(39, 20)
        Me.Btm430.TabIndex = 1
        Me.Btm430.Text = "430"
        Me.Btm430.UseVisualStyleBackColor = False
        '
        'Btm130
        '
        Me.Btm130.BackColor = System.Drawing.SystemColors.Control
        Me.Btm130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm130.Location = New System.Drawing.Point(117, 38)
        Me.Btm130.Name = "Btm130"
        Me.Btm130.Size = New System.Drawing.Size(39, 20)
        Me.Btm130.TabIndex = 1
        Me.Btm130.Text = "130"
        Me.Btm130.UseVisualStyleBackColor = False
        '
        'Btm1210
        '
        Me.Btm1210.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1210.Location = New System.Drawing.Point(39, 258)
        Me.Btm1210.Name = "Btm1210"
        Me.Btm1210.Size = New System.Drawing.Size(39, 20)
        Me.Btm1210.TabIndex = 2
        Me.Btm1210.Text = "1210"
        Me.Btm1210.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button8.Location = New System.Drawing.Point(78, 398)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(39, 20)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "1920"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Btm1910
        '
        Me.Btm1910.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1910.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1910.Location = New System.Drawing.Point(39, 398)
        Me.Btm1910.Name = "Btm1910"
        Me.Btm1910.Size = New System.Drawing.Size(39, 20)
        Me.Btm1910.TabIndex = 2
        Me.Btm1910.Text = "1910"
        Me.Btm1910.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button7.Location = New System.Drawing.Point(78, 418)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(39, 20)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "2020"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Btm2010
        '
        Me.Btm2010.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2010.Location = New System.Drawing.Point(39, 418)
        Me.Btm2010.Name = "Btm2010"
        Me.Btm2010.Size = New System.Drawing.Size(39, 20)
        Me.Btm2010.TabIndex = 2
        Me.Btm2010.Text = "2010"
        Me.Btm2010.UseVisualStyleBackColor = False
        '
        'Btm1610
        '
        Me.Btm1610.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1610.Location = New System.Drawing.Point(39, 338)
        Me.Btm1610.Name = "Btm1610"
        Me.Btm1610.Size = New System.Drawing.Size(39, 20)
        Me.Btm1610.TabIndex = 2
        Me.Btm1610.Text = "1610"
        Me.Btm1610.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button6.Location = New System.Drawing.Point(78, 378)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(39, 20)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "1820"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Btm1810
        '
        Me.Btm1810.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1810.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1810.Location = New System.Drawing.Point(39, 378)
        Me.Btm1810.Name = "Btm1810"
        Me.Btm1810.Size = New System.Drawing.Size(39, 20)
        Me.Btm1810.TabIndex = 2
        Me.Btm1810.Text = "1810"
        Me.Btm1810.UseVisualStyleBackColor = False
        '
        'Btm1710
        '
        Me.Btm1710.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1710.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1710.Location = New System.Drawing.Point(39, 358)
        Me.Btm1710.Name = "Btm1710"
        Me.Btm1710.Size = New System.Drawing.Size(39, 20)
        Me.Btm1710.TabIndex = 2
        Me.Btm1710.Text = "1710"
        Me.Btm1710.UseVisualStyleBackColor = False
        '
        'Btm1410
        '
        Me.Btm1410.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1410.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1410.Location = New System.Drawing.Point(39, 298)
        Me.Btm1410.Name = "Btm1410"
        Me.Btm1410.Size = New System.Drawing.Size(39, 20)
        Me.Btm1410.TabIndex = 2
        Me.Btm1410.Text = "1410"
        Me.Btm1410.UseVisualStyleBackColor = False
        '
        'Btm200
        '
        Me.Btm200.BackColor = System.Drawing.SystemColors.Control
        Me.Btm200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm200.Location = New System.Drawing.Point(0, 58)
        Me.Btm200.Name = "Btm200"
        Me.Btm200.Size = New System.Drawing.Size(39, 20)
        Me.Btm200.TabIndex = 1
        Me.Btm200.Text = "200"
        Me.Btm200.UseVisualStyleBackColor = False
        '
        'Btm1310
        '
        Me.Btm1310.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1310.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1310.Location = New System.Drawing.Point(39, 278)
        Me.Btm1310.Name = "Btm1310"
        Me.Btm1310.Size = New System.Drawing.Size(39, 20)
        Me.Btm1310.TabIndex = 2
        Me.Btm1310.Text = "1310"
        Me.Btm1310.UseVisualStyleBackColor = False
        '
        'Btm1110
        '
        Me.Btm1110.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1110.Location = New System.Drawing.Point(39, 238)
        Me.Btm1110.Name = "Btm1110"
        Me.Btm1110.Size = New System.Drawing.Size(39, 20)
        Me.Btm1110.TabIndex = 2
        Me.Btm1110.Text = "1110"
        Me.Btm1110.UseVisualStyleBackColor = False
        '
        'Btm1010
        '
        Me.Btm1010.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1010.Location = New System.Drawing.Point(39, 218)
        Me.Btm1010.Name = "Btm1010"
        Me.Btm1010.Size = New System.Drawing.Size(39, 20)
        Me.Btm1010.TabIndex = 2
        Me.Btm1010.Text = "1010"
        Me.Btm1010.UseVisualStyleBackColor = False
        '
        'Btm1510
        '
        Me.Btm1510.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1510.Location = New System.Drawing.Point(39, 318)
        Me.Btm1510.Name = "Btm1510"
        Me.Btm1510.Size = New System.Drawing.Size(39, 20)
        Me.Btm1510.TabIndex = 2
        Me.Btm1510.Text = "1510"
        Me.Btm1510.UseVisualStyleBackColor = False
        '
        'Btm2210
        '
        Me.Btm2210.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2210.Location = New System.Drawing.Point(39, 458)
        Me.Btm2210.Name = "Btm2210"
        Me.Btm2210.Size = New System.Drawing.Size(39, 20)
        Me.Btm2210.TabIndex = 2
        Me.Btm2210.Text = "2210"
        Me.Btm2210.UseVisualStyleBackColor = False
        '
        'Btm910
        '
        Me.Btm910.BackColor = System.Drawing.SystemColors.Control
        Me.Btm910.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm910.Location = New System.Drawing.Point(39, 198)
        Me.Btm910.Name = "Btm910"
        Me.Btm910.Size = New System.Drawing.Size(39, 20)
        Me.Btm910.TabIndex = 2
        Me.Btm910.Text = "910"
        Me.Btm910.UseVisualStyleBackColor = False
        '
        'Btm810
        '
        Me.Btm810.BackColor = System.Drawing.SystemColors.Control
        Me.Btm810.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm810.Location = New System.Drawing.Point(39, 178)
        Me.Btm810.Name = "Btm810"
        Me.Btm810.Size = New System.Drawing.Size(39, 20)
        Me.Btm810.TabIndex = 2
        Me.Btm810.Text = "810"
        Me.Btm810.UseVisualStyleBackColor = False
        '
        'Btm1900
        '
        Me.Btm1900.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1900.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1900.Location = New System.Drawing.Point(0, 398)
        Me.Btm1900.Name = "Btm1900"
        Me.Btm1900.Size = New System.Drawing.Size(39, 20)
        Me.Btm1900.TabIndex = 1
        Me.Btm1900.Text = "1900"
        Me.Btm1900.UseVisualStyleBackColor = False
        '
        'Btm2000
        '
        Me.Btm2000.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2000.Location = New System.Drawing.Point(0, 418)
        Me.Btm2000.Name = "Btm2000"
        Me.Btm2000.Size = New System.Drawing.Size(39, 20)
        Me.Btm2000.TabIndex = 1
        Me.Btm2000.Text = "2000"
        Me.Btm2000.UseVisualStyleBackColor = False
        '
        'Btm710
        '
        Me.Btm710.BackColor = System.Drawing.SystemColors.Control
        Me.Btm710.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm710.Location = New System.Drawing.Point(39, 158)
        Me.Btm710.Name = "Btm710"
        Me.Btm710.Size = New System.Drawing.Size(39, 20)
        Me.Btm710.TabIndex = 2
        Me.Btm710.Text = "710"
        Me.Btm710.UseVisualStyleBackColor = False
        '
        'Btm1600
        '
        Me.Btm1600.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1600.Location = New System.Drawing.Point(0, 338)
        Me.Btm1600.Name = "Btm1600"
        Me.Btm1600.Size = New System.Drawing.Size(39, 20)
        Me.Btm1600.TabIndex = 1
        Me.Btm1600.Text = "1600"
        Me.Btm1600.UseVisualStyleBackColor = False
        '
        'Btm1700
        '
        Me.Btm1700.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1700.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1700.Location = New System.Drawing.Point(0, 358)
        Me.Btm1700.Name = "Btm1700"
        Me.Btm1700.Size = New System.Drawing.Size(39, 20)
        Me.Btm1700.TabIndex = 1
        Me.Btm1700.Text = "1700"
        Me.Btm1700.UseVisualStyleBackColor = False
        '
        'Btm1800
        '
        Me.Btm1800.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1800.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1800.Location = New System.Drawing.Point(0, 378)
        Me.Btm1800.Name = "Btm1800"
        Me.Btm1800.Size = New System.Drawing.Size(39, 20)
        Me.Btm1800.TabIndex = 1
        Me.Btm1800.Text = "1800"
        Me.Btm1800.UseVisualStyleBackColor = False
        '
        'Btm300
        '
        Me.Btm300.BackColor = System.Drawing.SystemColors.Control
        Me.Btm300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm300.Location = New System.Drawing.Point(0, 78)
        Me.Btm300.Name = "Btm300"
        Me.Btm300.Size = New System.Drawing.Size(39, 20)
        Me.Btm300.TabIndex = 1
        Me.Btm300.Text = "300"
        Me.Btm300.UseVisualStyleBackColor = False
        '
        'Btm1400
        '
        Me.Btm1400.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1400.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1400.Location = New System.Drawing.Point(0, 298)
        Me.Btm1400.Name = "Btm1400"
        Me.Btm1400.Size = New System.Drawing.Size(39, 20)
        Me.Btm1400.TabIndex = 1
        Me.Btm1400.Text = "1400"
        Me.Btm1400.UseVisualStyleBackColor = False
        '
        'Btm1200
        '
        Me.Btm1200.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1200.Location = New System.Drawing.Point(0, 258)
        Me.Btm1200.Name = "Btm1200"
        Me.Btm1200.Size = New System.Drawing.Size(39, 20)
        Me.Btm1200.TabIndex = 1
        Me.Btm1200.Text = "1200"
        Me.Btm1200.UseVisualStyleBackColor = False
        '
        'Btm1300
        '
        Me.Btm1300.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1300.Location = New System.Drawing.Point(0, 278)
        Me.Btm1300.Name = "Btm1300"
        Me.Btm1300.Size = New System.Drawing.Size(39, 20)
        Me.Btm1300.TabIndex = 1
        Me.Btm1300.Text = "1300"
        Me.Btm1300.UseVisualStyleBackColor = False
        '
        'Btm610
        '
        Me.Btm610.BackColor = System.Drawing.SystemColors.Control
        Me.Btm610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm610.Location = New System.Drawing.Point(39, 138)
        Me.Btm610.Name = "Btm610"
        Me.Btm610.Size = New System.Drawing.Size(39, 20)
        Me.Btm610.TabIndex = 2
        Me.Btm610.Text = "610"
        Me.Btm610.UseVisualStyleBackColor = False
        '
        'Btm1100
        '
        Me.Btm1100.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1100.Location = New System.Drawing.Point(0, 238)
        Me.Btm1100.Name = "Btm1100"
        Me.Btm1100.Size = New System.Drawing.Size(39, 20)
        Me.Btm1100.TabIndex = 1
        Me.Btm1100.Text = "1100"
        Me.Btm1100.UseVisualStyleBackColor = False
        '
        'Btm1000
        '
        Me.Btm1000.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1000.Location = New System.Drawing.Point(0, 218)
        Me.Btm1000.Name = "Btm1000"
        Me.Btm1000.Size = New System.Drawing.Size(39, 20)
        Me.Btm1000.TabIndex = 1
        Me.Btm1000.Text = "1000"
        Me.Btm1000.UseVisualStyleBackColor = False
        '
        'Btm1500
        '
        Me.Btm1500.BackColor = System.Drawing.SystemColors.Control
        Me.Btm1500.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm1500.Location = New System.Drawing.Point(0, 318)
        Me.Btm1500.Name = "Btm1500"
        Me.Btm1500.Size = New System.Drawing.Size(39, 20)
        Me.Btm1500.TabIndex = 1
        Me.Btm1500.Text = "1500"
        Me.Btm1500.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button1.Location = New System.Drawing.Point(39, 438)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "2110"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Btm2200
        '
        Me.Btm2200.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2200.Location = New System.Drawing.Point(0, 458)
        Me.Btm2200.Name = "Btm2200"
        Me.Btm2200.Size = New System.Drawing.Size(39, 20)
        Me.Btm2200.TabIndex = 1
        Me.Btm2200.Text = "2200"
        Me.Btm2200.UseVisualStyleBackColor = False
        '
        'Btm2100
        '
        Me.Btm2100.BackColor = System.Drawing.SystemColors.Control
        Me.Btm2100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm2100.Location = New System.Drawing.Point(0, 438)
        Me.Btm2100.Name = "Btm2100"
        Me.Btm2100.Size = New System.Drawing.Size(39, 20)
        Me.Btm2100.TabIndex = 1
        Me.Btm2100.Text = "2100"
        Me.Btm2100.UseVisualStyleBackColor = False
        '
        'Btm900
        '
        Me.Btm900.BackColor = System.Drawing.SystemColors.Control
        Me.Btm900.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm900.Location = New System.Drawing.Point(0, 198)
        Me.Btm900.Name = "Btm900"
        Me.Btm900.Size = New System.Drawing.Size(39, 20)
        Me.Btm900.TabIndex = 1
        Me.Btm900.Text = "900"
        Me.Btm900.UseVisualStyleBackColor = False
        '
        'Btm800
        '
        Me.Btm800.BackColor = System.Drawing.SystemColors.Control
        Me.Btm800.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm800.Location = New System.Drawing.Point(0, 178)
        Me.Btm800.Name = "Btm800"
        Me.Btm800.Size = New System.Drawing.Size(39, 20)
        Me.Btm800.TabIndex = 1
        Me.Btm800.Text = "800"
        Me.Btm800.UseVisualStyleBackColor = False
        '
        'Btm700
        '
        Me.Btm700.BackColor = System.Drawing.SystemColors.Control
        Me.Btm700.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm700.Location = New System.Drawing.Point(0, 158)
        Me.Btm700.Name = "Btm700"
        Me.Btm700.Size = New System.Drawing.Size(39, 20)
        Me.Btm700.TabIndex = 1
        Me.Btm700.Text = "700"
        Me.Btm700.UseVisualStyleBackColor = False
        '
        'Btm510
        '
        Me.Btm510.BackColor = System.Drawing.SystemColors.Control
        Me.Btm510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm510.Location = New System.Drawing.Point(39, 118)
        Me.Btm510.Name = "Btm510"
        Me.Btm510.Size = New System.Drawing.Size(39, 20)
        Me.Btm510.TabIndex = 2
        Me.Btm510.Text = "510"
        Me.Btm510.UseVisualStyleBackColor = False
        '
        'Btm600
        '
        Me.Btm600.BackColor = System.Drawing.SystemColors.Control
        Me.Btm600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm600.Location = New System.Drawing.Point(0, 138)
        Me.Btm600.Name = "Btm600"
        Me.Btm600.Size = New System.Drawing.Size(39, 20)
        Me.Btm600.TabIndex = 1
        Me.Btm600.Text = "600"
        Me.Btm600.UseVisualStyleBackColor = False
        '
        'Btm400
        '
        Me.Btm400.BackColor = System.Drawing.SystemColors.Control
        Me.Btm400.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm400.Location = New System.Drawing.Point(0, 98)
        Me.Btm400.Name = "Btm400"
        Me.Btm400.Size = New System.Drawing.Size(39, 20)
        Me.Btm400.TabIndex = 1
        Me.Btm400.Text = "400"
        Me.Btm400.UseVisualStyleBackColor = False
        '
        'Btm500
        '
        Me.Btm500.BackColor = System.Drawing.SystemColors.Control
        Me.Btm500.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm500.Location = New System.Drawing.Point(0, 118)
        Me.Btm500.Name = "Btm500"
        Me.Btm500.Size = New System.Drawing.Size(39, 20)
        Me.Btm500.TabIndex = 1
        Me.Btm500.Text = "500"
        Me.Btm500.UseVisualStyleBackColor = False
        '
        'Btm110
        '
        Me.Btm110.BackColor = System.Drawing.SystemColors.Control
        Me.Btm110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm110.Location = New System.Drawing.Point(39, 38)
        Me.Btm110.Name = "Btm110"
        Me.Btm110.Size = New System.Drawing.Size(39, 20)
        Me.Btm110.TabIndex = 2
        Me.Btm110.Text = "110"
        Me.Btm110.UseVisualStyleBackColor = False
        '
        'Btm100
        '
        Me.Btm100.BackColor = System.Drawing.SystemColors.Control
        Me.Btm100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm100.Location = New System.Drawing.Point(0, 38)
        Me.Btm100.Name = "Btm100"
        Me.Btm100.Size = New System.Drawing.Size(39, 20)
        Me.Btm100.TabIndex = 1
        Me.Btm100.Text = "100"
        Me.Btm100.UseVisualStyleBackColor = False
        '
        'Btm0
        '
        Me.Btm0.BackColor = System.Drawing.SystemColors.Control
        Me.Btm0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btm0.Location = New System.Drawing.Point(0, 18)
        Me.Btm0.Name = "Btm0"
        Me.Btm0.Size = New System.Drawing.Size(39, 20)
        Me.Btm0.TabIndex = 0
        Me.Btm0.Text = "0"
        Me.Btm0.UseVisualStyleBackColor = False
        '
        'BtmSpiTausch
        '
        Me.BtmSpiTausch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSpiTausch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSpiTausch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSpiTausch.Location = New System.Drawing.Point(250, 153)
        Me.BtmSpiTausch.Name = "BtmSpiTausch"
        Me.BtmSpiTausch.Size = New System.Drawing.Size(117, 48)
        Me.BtmSpiTausch.TabIndex = 182
        Me.BtmSpiTausch.Text = "markierte Zeile NS-OW  tauschen"
        Me.BtmSpiTausch.UseVisualStyleBackColor = False
        '
        'DGVErsScoIndi
        '
        Me.DGVErsScoIndi.AllowUserToDeleteRows = False
        Me.DGVErsScoIndi.AllowUserToOrderColumns = True
        Me.DGVErsScoIndi.AllowUserToResizeColumns = False
        Me.DGVErsScoIndi.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVErsScoIndi.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVErsScoIndi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVErsScoIndi.ColumnHeadersHeight = 40
        Me.DGVErsScoIndi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVErsScoIndi.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGVErsScoIndi.GridColor = System.Drawing.Color.DarkSlateGray
        Me.DGVErsScoIndi.Location = New System.Drawing.Point(220, 813)
        Me.DGVErsScoIndi.Name = "DGVErsScoIndi"
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVErsScoIndi.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVErsScoIndi.RowHeadersWidth = 4
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVErsScoIndi.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGVErsScoIndi.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVErsScoIndi.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVErsScoIndi.RowTemplate.Height = 26
        Me.DGVErsScoIndi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVErsScoIndi.Size = New System.Drawing.Size(401, 128)
        Me.DGVErsScoIndi.TabIndex = 180
        Me.DGVErsScoIndi.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle12.Format = "N1"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn7.HeaderText = "Pkt NS"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 45
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn8.HeaderText = "Nord"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 45
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn9.HeaderText = "Süd"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 45
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn10.HeaderText = " Score NS"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ost"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn11.Width = 45
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn12.HeaderText = "West"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle18.Format = "N1"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn13.HeaderText = "Pkt OW"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 45
        '
        'frmIndiScoren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1411, 881)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RTBPrivatSco)
        Me.Controls.Add(Me.RTBBoards)
        Me.Controls.Add(Me.RTBSiegList)
        Me.Controls.Add(Me.BtmSplitScore)
        Me.Controls.Add(Me.DGVErsScoIndi)
        Me.Controls.Add(Me.DGVScoreZet)
        Me.Controls.Add(Me.PanBoards)
        Me.Controls.Add(Me.GBTastatur)
        Me.Controls.Add(Me.BTmFouldBoard)
        Me.Controls.Add(Me.lblBoardNr)
        Me.Controls.Add(Me.BtmSiegLEinAus)
        Me.Controls.Add(Me.CBProzent)
        Me.Controls.Add(Me.BtmSonderPkt)
        Me.Controls.Add(Me.DGVTiLauf)
        Me.Controls.Add(Me.DGVBoSaKo)
        Me.Controls.Add(Me.lblSiegStand)
        Me.Controls.Add(Me.GBScoEing)
        Me.Controls.Add(Me.GBPNrKorr)
        Me.Controls.Add(Me.lbl50Proz)
        Me.Controls.Add(Me.RTBSieger)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtmSpiTausch)
        Me.Controls.Add(Me.DGVSiegliste)
        Me.Name = "frmIndiScoren"
        Me.Text = "frmIndiScoren"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBTastatur.ResumeLayout(False)
        CType(Me.DGVSiegliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVBoSaKo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBScoEing.ResumeLayout(False)
        Me.GBScoEing.PerformLayout()
        Me.GBPNrKorr.ResumeLayout(False)
        Me.GBPNrKorr.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DGVErsScoIndi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
