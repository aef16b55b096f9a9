Partial Class frmIndiLaufkarten
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblIndiTurnier = New System.Windows.Forms.Label()
        Me.lblAnzRunden = New System.Windows.Forms.Label()
        Me.lblAnzSpieler = New System.Windows.Forms.Label()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.lblLaukartHinw = New System.Windows.Forms.Label()
        Me.lblTurAuswahl = New System.Windows.Forms.Label()
        Me.CBTurAuswahl = New System.Windows.Forms.ComboBox()
        Me.PanLauKa = New System.Windows.Forms.Panel()
        Me.lblNummer = New System.Windows.Forms.Label()
        Me.lblAnzSpiPaar = New System.Windows.Forms.Label()
        Me.lblAnzBoRu = New System.Windows.Forms.Label()
        Me.BtmAlleLaufK = New System.Windows.Forms.Button()
        Me.BtmEinzelLaufk = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PrüflaufToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBAnzBoRu = New System.Windows.Forms.TextBox()
        Me.lblAnzRu = New System.Windows.Forms.Label()
        Me.lblPaarNum = New System.Windows.Forms.Label()
        Me.lblPaarNum2 = New System.Windows.Forms.Label()
        Me.Btmzurück = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DGVLaufkart = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblLaufkartHinw2 = New System.Windows.Forms.Label()
        Me.BtmAlleLauKTisch = New System.Windows.Forms.Button()
        Me.lblNummer1 = New System.Windows.Forms.Label()
        Me.DGVLaufKart1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblNummer2 = New System.Windows.Forms.Label()
        Me.DGVLaufKart2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblNummer3 = New System.Windows.Forms.Label()
        Me.DGVLaufKart3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVLaufkart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLaufKart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLaufKart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLaufKart3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblIndiTurnier
        '
        Me.lblIndiTurnier.AutoSize = True
        Me.lblIndiTurnier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndiTurnier.ForeColor = System.Drawing.SystemColors.Window
        Me.lblIndiTurnier.Location = New System.Drawing.Point(20, 45)
        Me.lblIndiTurnier.Name = "lblIndiTurnier"
        Me.lblIndiTurnier.Size = New System.Drawing.Size(173, 24)
        Me.lblIndiTurnier.TabIndex = 206
        Me.lblIndiTurnier.Text = "Individualturnier"
        '
        'lblAnzRunden
        '
        Me.lblAnzRunden.BackColor = System.Drawing.SystemColors.Window
        Me.lblAnzRunden.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzRunden.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAnzRunden.Location = New System.Drawing.Point(728, 74)
        Me.lblAnzRunden.Name = "lblAnzRunden"
        Me.lblAnzRunden.Size = New System.Drawing.Size(42, 35)
        Me.lblAnzRunden.TabIndex = 205
        Me.lblAnzRunden.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnzSpieler
        '
        Me.lblAnzSpieler.BackColor = System.Drawing.SystemColors.Window
        Me.lblAnzSpieler.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzSpieler.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAnzSpieler.Location = New System.Drawing.Point(579, 75)
        Me.lblAnzSpieler.Name = "lblAnzSpieler"
        Me.lblAnzSpieler.Size = New System.Drawing.Size(41, 34)
        Me.lblAnzSpieler.TabIndex = 204
        Me.lblAnzSpieler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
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
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'lblLaukartHinw
        '
        Me.lblLaukartHinw.BackColor = System.Drawing.SystemColors.Window
        Me.lblLaukartHinw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaukartHinw.ForeColor = System.Drawing.Color.Red
        Me.lblLaukartHinw.Location = New System.Drawing.Point(1003, 43)
        Me.lblLaukartHinw.Name = "lblLaukartHinw"
        Me.lblLaukartHinw.Size = New System.Drawing.Size(385, 23)
        Me.lblLaukartHinw.TabIndex = 208
        Me.lblLaukartHinw.Text = "Label1"
        Me.lblLaukartHinw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLaukartHinw.Visible = False
        '
        'lblTurAuswahl
        '
        Me.lblTurAuswahl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurAuswahl.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurAuswahl.Location = New System.Drawing.Point(12, 83)
        Me.lblTurAuswahl.Name = "lblTurAuswahl"
        Me.lblTurAuswahl.Size = New System.Drawing.Size(169, 23)
        Me.lblTurAuswahl.TabIndex = 203
        Me.lblTurAuswahl.Text = "Das Turnier auswählen"
        Me.lblTurAuswahl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBTurAuswahl
        '
        Me.CBTurAuswahl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTurAuswahl.FormattingEnabled = True
        Me.CBTurAuswahl.Items.AddRange(New Object() {"8 Spieler, 7 Runden", "9 Spieler, 9 Runden", "10 Spieler, 10 Runden", "12 Spieler, 11 Runden", "13 Spieler, 13 Runden", "16 Spieler, 12 Runden", "17 Spieler, 13 Runden", "20 Spieler, 10 Runden", "21 Spieler, 10 Runden", "24 Spieler, 12 Runden", "25 Spieler, 10 Runden", "26 Spieler, 13 Runden", "28 Spieler, 7 Runden", "30 Spieler, 10 Runden", "32 Spieler, 10 Runden", "33 Spieler, 11 Runden", "34 Spieler, 11 Runden", "35 Spieler, 11 Runden", "36 Spieler, 11 Runden", "37 Spieler, 12 Runden", "38 Spieler, 12 Runden", "39 Spieler, 12 Runden", "40 Spieler, 13 Runden", "41 Spieler, 13 Runden", "42 Spieler, 13 Runden", "43 Spieler, 13 Runden", "44 Spieler, 11 Runden", "45 Spieler, 11 Runden", "46 Spieler, 11 Runden", "47 Spieler, 11 Runden", "48 Spieler, 12 Runden", "49 Spieler, 12 Runden", "50 Spieler, 12 Runden", "51 Spieler, 12 Runden", "52 Spieler, 13 Runden", "53 Spieler, 13 Runden", "54 Spieler, 13 Runden", "55 Spieler, 13 Runden", "56 Spieler, 12 Runden"})
        Me.CBTurAuswahl.Location = New System.Drawing.Point(192, 74)
        Me.CBTurAuswahl.MaxDropDownItems = 45
        Me.CBTurAuswahl.Name = "CBTurAuswahl"
        Me.CBTurAuswahl.Size = New System.Drawing.Size(248, 26)
        Me.CBTurAuswahl.TabIndex = 202
        '
        'PanLauKa
        '
        Me.PanLauKa.Location = New System.Drawing.Point(11, 117)
        Me.PanLauKa.Name = "PanLauKa"
        Me.PanLauKa.Size = New System.Drawing.Size(1228, 91)
        Me.PanLauKa.TabIndex = 188
        '
        'lblNummer
        '
        Me.lblNummer.BackColor = System.Drawing.SystemColors.Window
        Me.lblNummer.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNummer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNummer.Location = New System.Drawing.Point(175, 219)
        Me.lblNummer.Name = "lblNummer"
        Me.lblNummer.Size = New System.Drawing.Size(51, 39)
        Me.lblNummer.TabIndex = 190
        Me.lblNummer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnzSpiPaar
        '
        Me.lblAnzSpiPaar.AutoSize = True
        Me.lblAnzSpiPaar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzSpiPaar.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzSpiPaar.Location = New System.Drawing.Point(446, 84)
        Me.lblAnzSpiPaar.Name = "lblAnzSpiPaar"
        Me.lblAnzSpiPaar.Size = New System.Drawing.Size(127, 16)
        Me.lblAnzSpiPaar.TabIndex = 184
        Me.lblAnzSpiPaar.Text = "Anzahl Spieler/innen"
        '
        'lblAnzBoRu
        '
        Me.lblAnzBoRu.AutoSize = True
        Me.lblAnzBoRu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzBoRu.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzBoRu.Location = New System.Drawing.Point(776, 85)
        Me.lblAnzBoRu.Name = "lblAnzBoRu"
        Me.lblAnzBoRu.Size = New System.Drawing.Size(156, 16)
        Me.lblAnzBoRu.TabIndex = 186
        Me.lblAnzBoRu.Text = "Anzahl Boards pro Runde"
        '
        'BtmAlleLaufK
        '
        Me.BtmAlleLaufK.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmAlleLaufK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAlleLaufK.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAlleLaufK.Location = New System.Drawing.Point(797, 301)
        Me.BtmAlleLaufK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmAlleLaufK.Name = "BtmAlleLaufK"
        Me.BtmAlleLaufK.Size = New System.Drawing.Size(307, 64)
        Me.BtmAlleLaufK.TabIndex = 183
        Me.BtmAlleLaufK.Text = "Alle Laufkarten für das angezeigte Turnier drucken - 1, 2, 3, 4 sortiert"
        Me.BtmAlleLaufK.UseVisualStyleBackColor = False
        '
        'BtmEinzelLaufk
        '
        Me.BtmEinzelLaufk.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmEinzelLaufk.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmEinzelLaufk.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmEinzelLaufk.Location = New System.Drawing.Point(797, 229)
        Me.BtmEinzelLaufk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmEinzelLaufk.Name = "BtmEinzelLaufk"
        Me.BtmEinzelLaufk.Size = New System.Drawing.Size(307, 64)
        Me.BtmEinzelLaufk.TabIndex = 182
        Me.BtmEinzelLaufk.Text = "Die angezeigte Laufkarte " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "drucken" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtmEinzelLaufk.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.PrüflaufToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1388, 24)
        Me.MenuStrip1.TabIndex = 179
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PrüflaufToolStripMenuItem
        '
        Me.PrüflaufToolStripMenuItem.Name = "PrüflaufToolStripMenuItem"
        Me.PrüflaufToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.PrüflaufToolStripMenuItem.Text = "Prüflauf"
        '
        'TBAnzBoRu
        '
        Me.TBAnzBoRu.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzBoRu.Location = New System.Drawing.Point(938, 78)
        Me.TBAnzBoRu.Name = "TBAnzBoRu"
        Me.TBAnzBoRu.Size = New System.Drawing.Size(45, 29)
        Me.TBAnzBoRu.TabIndex = 187
        Me.TBAnzBoRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAnzRu
        '
        Me.lblAnzRu.AutoSize = True
        Me.lblAnzRu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzRu.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzRu.Location = New System.Drawing.Point(626, 84)
        Me.lblAnzRu.Name = "lblAnzRu"
        Me.lblAnzRu.Size = New System.Drawing.Size(96, 16)
        Me.lblAnzRu.TabIndex = 185
        Me.lblAnzRu.Text = "Anzahl Runden"
        '
        'lblPaarNum
        '
        Me.lblPaarNum.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPaarNum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPaarNum.Location = New System.Drawing.Point(39, 226)
        Me.lblPaarNum.Name = "lblPaarNum"
        Me.lblPaarNum.Size = New System.Drawing.Size(118, 29)
        Me.lblPaarNum.TabIndex = 189
        Me.lblPaarNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaarNum2
        '
        Me.lblPaarNum2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPaarNum2.Location = New System.Drawing.Point(450, 229)
        Me.lblPaarNum2.Name = "lblPaarNum2"
        Me.lblPaarNum2.Size = New System.Drawing.Size(118, 29)
        Me.lblPaarNum2.TabIndex = 191
        Me.lblPaarNum2.Visible = False
        '
        'Btmzurück
        '
        Me.Btmzurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmzurück.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmzurück.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmzurück.Location = New System.Drawing.Point(797, 446)
        Me.Btmzurück.Name = "Btmzurück"
        Me.Btmzurück.Size = New System.Drawing.Size(307, 35)
        Me.Btmzurück.TabIndex = 207
        Me.Btmzurück.Text = "zurück"
        Me.Btmzurück.UseVisualStyleBackColor = False
        '
        'DGVLaufkart
        '
        Me.DGVLaufkart.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufkart.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufkart.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVLaufkart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufkart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column7, Me.Column4, Me.Column5, Me.Column6})
        Me.DGVLaufkart.Location = New System.Drawing.Point(9, 266)
        Me.DGVLaufkart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufkart.Name = "DGVLaufkart"
        Me.DGVLaufkart.RowHeadersWidth = 4
        Me.DGVLaufkart.Size = New System.Drawing.Size(377, 340)
        Me.DGVLaufkart.TabIndex = 180
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Run- de"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 40
        '
        'Column2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.HeaderText = "am Tisch"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 40
        '
        'Column3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column3.HeaderText = "wo"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 45
        '
        'Column7
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Blue
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column7.HeaderText = "mit"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 35
        '
        'Column4
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column4.HeaderText = "Gegner"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 65
        '
        'Column5
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column5.HeaderText = "Boards"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 60
        '
        'Column6
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column6.HeaderText = "Tausch"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 66
        '
        'lblLaufkartHinw2
        '
        Me.lblLaufkartHinw2.BackColor = System.Drawing.SystemColors.Window
        Me.lblLaufkartHinw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufkartHinw2.ForeColor = System.Drawing.Color.Red
        Me.lblLaufkartHinw2.Location = New System.Drawing.Point(1003, 81)
        Me.lblLaufkartHinw2.Name = "lblLaufkartHinw2"
        Me.lblLaufkartHinw2.Size = New System.Drawing.Size(385, 23)
        Me.lblLaufkartHinw2.TabIndex = 209
        Me.lblLaufkartHinw2.Text = "Label1"
        Me.lblLaufkartHinw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLaufkartHinw2.Visible = False
        '
        'BtmAlleLauKTisch
        '
        Me.BtmAlleLauKTisch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmAlleLauKTisch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAlleLauKTisch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAlleLauKTisch.Location = New System.Drawing.Point(797, 373)
        Me.BtmAlleLauKTisch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmAlleLauKTisch.Name = "BtmAlleLauKTisch"
        Me.BtmAlleLauKTisch.Size = New System.Drawing.Size(307, 64)
        Me.BtmAlleLauKTisch.TabIndex = 183
        Me.BtmAlleLauKTisch.Text = "Alle Laufkarten für das angezeigte Turnier drucken - pro Tisch sortiert"
        Me.BtmAlleLauKTisch.UseVisualStyleBackColor = False
        '
        'lblNummer1
        '
        Me.lblNummer1.BackColor = System.Drawing.SystemColors.Window
        Me.lblNummer1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNummer1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNummer1.Location = New System.Drawing.Point(558, 219)
        Me.lblNummer1.Name = "lblNummer1"
        Me.lblNummer1.Size = New System.Drawing.Size(51, 39)
        Me.lblNummer1.TabIndex = 190
        Me.lblNummer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNummer1.Visible = False
        '
        'DGVLaufKart1
        '
        Me.DGVLaufKart1.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufKart1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufKart1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DGVLaufKart1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufKart1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DGVLaufKart1.Location = New System.Drawing.Point(392, 266)
        Me.DGVLaufKart1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufKart1.Name = "DGVLaufKart1"
        Me.DGVLaufKart1.RowHeadersWidth = 4
        Me.DGVLaufKart1.Size = New System.Drawing.Size(377, 340)
        Me.DGVLaufKart1.TabIndex = 180
        Me.DGVLaufKart1.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Run- de"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "am Tisch"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "wo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 45
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.HeaderText = "mit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 35
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn5.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 65
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn6.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn7.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 66
        '
        'lblNummer2
        '
        Me.lblNummer2.BackColor = System.Drawing.SystemColors.Window
        Me.lblNummer2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNummer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNummer2.Location = New System.Drawing.Point(175, 649)
        Me.lblNummer2.Name = "lblNummer2"
        Me.lblNummer2.Size = New System.Drawing.Size(51, 44)
        Me.lblNummer2.TabIndex = 190
        Me.lblNummer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNummer2.Visible = False
        '
        'DGVLaufKart2
        '
        Me.DGVLaufKart2.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufKart2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufKart2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DGVLaufKart2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufKart2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.DGVLaufKart2.Location = New System.Drawing.Point(9, 696)
        Me.DGVLaufKart2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufKart2.Name = "DGVLaufKart2"
        Me.DGVLaufKart2.RowHeadersWidth = 4
        Me.DGVLaufKart2.Size = New System.Drawing.Size(377, 152)
        Me.DGVLaufKart2.TabIndex = 180
        Me.DGVLaufKart2.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn8.HeaderText = "Run- de"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn9.HeaderText = "am Tisch"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn10.HeaderText = "wo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 45
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn11.HeaderText = "mit"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 35
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn12.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 65
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn13.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 60
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn14.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 66
        '
        'lblNummer3
        '
        Me.lblNummer3.BackColor = System.Drawing.SystemColors.Window
        Me.lblNummer3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNummer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNummer3.Location = New System.Drawing.Point(559, 649)
        Me.lblNummer3.Name = "lblNummer3"
        Me.lblNummer3.Size = New System.Drawing.Size(51, 44)
        Me.lblNummer3.TabIndex = 190
        Me.lblNummer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNummer3.Visible = False
        '
        'DGVLaufKart3
        '
        Me.DGVLaufKart3.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufKart3.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufKart3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVLaufKart3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufKart3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DGVLaufKart3.Location = New System.Drawing.Point(393, 696)
        Me.DGVLaufKart3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufKart3.Name = "DGVLaufKart3"
        Me.DGVLaufKart3.RowHeadersWidth = 4
        Me.DGVLaufKart3.Size = New System.Drawing.Size(377, 152)
        Me.DGVLaufKart3.TabIndex = 180
        Me.DGVLaufKart3.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn15.HeaderText = "Run- de"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn16.HeaderText = "am Tisch"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 40
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn17.HeaderText = "wo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 45
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Blue
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn18.HeaderText = "mit"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 35
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn19.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 65
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn20.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 66
        '
        'frmIndiLaufkarten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1386, 878)
        Me.Controls.Add(Me.lblLaufkartHinw2)
        Me.Controls.Add(Me.DGVLaufKart1)
        Me.Controls.Add(Me.lblNummer1)
        Me.Controls.Add(Me.DGVLaufKart3)
        Me.Controls.Add(Me.lblNummer3)
        Me.Controls.Add(Me.DGVLaufKart2)
        Me.Controls.Add(Me.lblNummer2)
        Me.Controls.Add(Me.DGVLaufkart)
        Me.Controls.Add(Me.lblNummer)
        Me.Controls.Add(Me.lblIndiTurnier)
        Me.Controls.Add(Me.lblAnzRunden)
        Me.Controls.Add(Me.lblAnzSpieler)
        Me.Controls.Add(Me.lblLaukartHinw)
        Me.Controls.Add(Me.lblTurAuswahl)
        Me.Controls.Add(Me.CBTurAuswahl)
        Me.Controls.Add(Me.lblAnzSpiPaar)
        Me.Controls.Add(Me.lblAnzBoRu)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TBAnzBoRu)
        Me.Controls.Add(Me.lblAnzRu)
        Me.Controls.Add(Me.lblPaarNum)
        Me.Controls.Add(Me.lblPaarNum2)
        Me.Controls.Add(Me.PanLauKa)
        Me.Controls.Add(Me.BtmAlleLauKTisch)
        Me.Controls.Add(Me.BtmAlleLaufK)
        Me.Controls.Add(Me.BtmEinzelLaufk)
        Me.Controls.Add(Me.Btmzurück)
        Me.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Name = "frmIndiLaufkarten"
        Me.Text = "frmLaufkartenIndi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVLaufkart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLaufKart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLaufKart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLaufKart3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
