Partial Class frmlayout
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmlayout))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoardsDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanBoards = New System.Windows.Forms.Panel()
        Me.LiBoTurniere = New System.Windows.Forms.ListBox()
        Me.lblTurnierAusw = New System.Windows.Forms.Label()
        Me.lblTurniername = New System.Windows.Forms.Label()
        Me.lblTurnam = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblfarbS = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblGef1 = New System.Windows.Forms.Label()
        Me.lblfarbW = New System.Windows.Forms.Label()
        Me.lblfarbN = New System.Windows.Forms.Label()
        Me.lblBOCentrum = New System.Windows.Forms.Label()
        Me.lblfarbO = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblWestTreff = New System.Windows.Forms.Label()
        Me.lblBoNr = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSüdTreff = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblOstTreff = New System.Windows.Forms.Label()
        Me.lblNordTreff = New System.Windows.Forms.Label()
        Me.lblSüdKaro = New System.Windows.Forms.Label()
        Me.lblOstPik = New System.Windows.Forms.Label()
        Me.lblNordKaro = New System.Windows.Forms.Label()
        Me.lblNordPik = New System.Windows.Forms.Label()
        Me.lblGefahr = New System.Windows.Forms.Label()
        Me.lblNordCoeur = New System.Windows.Forms.Label()
        Me.DGVSort = New System.Windows.Forms.DataGridView()
        Me.lblOstKaro = New System.Windows.Forms.Label()
        Me.lblWestPik = New System.Windows.Forms.Label()
        Me.lblWestKaro = New System.Windows.Forms.Label()
        Me.lblSüdPik = New System.Windows.Forms.Label()
        Me.lblTeiler = New System.Windows.Forms.Label()
        Me.lblSüdCoeur = New System.Windows.Forms.Label()
        Me.lblOstCoeur = New System.Windows.Forms.Label()
        Me.lblWestCoeur = New System.Windows.Forms.Label()
        Me.lblTei1 = New System.Windows.Forms.Label()
        Me.TBBoaNr = New System.Windows.Forms.TextBox()
        Me.lblhilfe = New System.Windows.Forms.Label()
        Me.DGVVergl = New System.Windows.Forms.DataGridView()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.BtmAngezBo = New System.Windows.Forms.Button()
        Me.BtmAlleBo = New System.Windows.Forms.Button()
        Me.BtmAngezBoMit = New System.Windows.Forms.Button()
        Me.BtmAlleBoMit = New System.Windows.Forms.Button()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.lbltreff3 = New System.Windows.Forms.Label()
        Me.lblKaro3 = New System.Windows.Forms.Label()
        Me.lblCoeur3 = New System.Windows.Forms.Label()
        Me.lblPik3 = New System.Windows.Forms.Label()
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
        Me.DGVBoBegZet = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RTBBoardBeglZet = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVSort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVVergl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVBoBegZet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BoardsDruckenToolStripMenuItem, Me.LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1393, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'BoardsDruckenToolStripMenuItem
        '
        Me.BoardsDruckenToolStripMenuItem.Name = "BoardsDruckenToolStripMenuItem"
        Me.BoardsDruckenToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.BoardsDruckenToolStripMenuItem.Text = "Boards drucken"
        '
        'LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem
        '
        Me.LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem.Name = "LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem"
        Me.LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem.Size = New System.Drawing.Size(271, 20)
        Me.LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem.Text = "Layout mit Boardgebleitzettel in HTML wandeln"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'PanBoards
        '
        Me.PanBoards.Location = New System.Drawing.Point(12, 78)
        Me.PanBoards.Name = "PanBoards"
        Me.PanBoards.Size = New System.Drawing.Size(1209, 50)
        Me.PanBoards.TabIndex = 155
        '
        'LiBoTurniere
        '
        Me.LiBoTurniere.FormattingEnabled = True
        Me.LiBoTurniere.Location = New System.Drawing.Point(16, 163)
        Me.LiBoTurniere.Name = "LiBoTurniere"
        Me.LiBoTurniere.Size = New System.Drawing.Size(148, 238)
        Me.LiBoTurniere.TabIndex = 156
        Me.LiBoTurniere.Visible = False
        '
        'lblTurnierAusw
        '
        Me.lblTurnierAusw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnierAusw.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurnierAusw.Location = New System.Drawing.Point(12, 137)
        Me.lblTurnierAusw.Name = "lblTurnierAusw"
        Me.lblTurnierAusw.Size = New System.Drawing.Size(148, 23)
        Me.lblTurnierAusw.TabIndex = 157
        Me.lblTurnierAusw.Text = "Turnier Auswahl"
        Me.lblTurnierAusw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTurnierAusw.Visible = False
        '
        'lblTurniername
        '
        Me.lblTurniername.AutoSize = True
        Me.lblTurniername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurniername.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurniername.Location = New System.Drawing.Point(26, 43)
        Me.lblTurniername.Name = "lblTurniername"
        Me.lblTurniername.Size = New System.Drawing.Size(98, 20)
        Me.lblTurniername.TabIndex = 159
        Me.lblTurniername.Text = "Turniername"
        Me.lblTurniername.Visible = False
        '
        'lblTurnam
        '
        Me.lblTurnam.BackColor = System.Drawing.SystemColors.Window
        Me.lblTurnam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnam.Location = New System.Drawing.Point(143, 36)
        Me.lblTurnam.Name = "lblTurnam"
        Me.lblTurnam.Size = New System.Drawing.Size(279, 27)
        Me.lblTurnam.TabIndex = 160
        Me.lblTurnam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTurnam.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "sort"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'lblfarbS
        '
        Me.lblfarbS.Location = New System.Drawing.Point(661, 579)
        Me.lblfarbS.Name = "lblfarbS"
        Me.lblfarbS.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbS.TabIndex = 437
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1345, 540)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 489
        Me.Label2.Text = "Turniername"
        Me.Label2.Visible = False
        '
        'lblGef1
        '
        Me.lblGef1.BackColor = System.Drawing.SystemColors.Window
        Me.lblGef1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGef1.Location = New System.Drawing.Point(424, 304)
        Me.lblGef1.Name = "lblGef1"
        Me.lblGef1.Size = New System.Drawing.Size(107, 35)
        Me.lblGef1.TabIndex = 431
        Me.lblGef1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblfarbW
        '
        Me.lblfarbW.Location = New System.Drawing.Point(585, 492)
        Me.lblfarbW.Name = "lblfarbW"
        Me.lblfarbW.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbW.TabIndex = 435
        '
        'lblfarbN
        '
        Me.lblfarbN.Location = New System.Drawing.Point(661, 406)
        Me.lblfarbN.Name = "lblfarbN"
        Me.lblfarbN.Size = New System.Drawing.Size(39, 13)
        Me.lblfarbN.TabIndex = 434
        '
        'lblBOCentrum
        '
        Me.lblBOCentrum.BackColor = System.Drawing.Color.Green
        Me.lblBOCentrum.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOCentrum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBOCentrum.Location = New System.Drawing.Point(572, 387)
        Me.lblBOCentrum.Name = "lblBOCentrum"
        Me.lblBOCentrum.Size = New System.Drawing.Size(208, 208)
        Me.lblBOCentrum.TabIndex = 433
        Me.lblBOCentrum.Text = "  Nord" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "West                              Ost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Süd"
        Me.lblBOCentrum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblfarbO
        '
        Me.lblfarbO.Location = New System.Drawing.Point(733, 492)
        Me.lblfarbO.Name = "lblfarbO"
        Me.lblfarbO.Size = New System.Drawing.Size(39, 14)
        Me.lblfarbO.TabIndex = 436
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
        'lblWestTreff
        '
        Me.lblWestTreff.AutoSize = True
        Me.lblWestTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestTreff.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestTreff.Location = New System.Drawing.Point(410, 552)
        Me.lblWestTreff.Name = "lblWestTreff"
        Me.lblWestTreff.Size = New System.Drawing.Size(0, 23)
        Me.lblWestTreff.TabIndex = 470
        '
        'lblBoNr
        '
        Me.lblBoNr.AutoSize = True
        Me.lblBoNr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoNr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBoNr.Location = New System.Drawing.Point(351, 238)
        Me.lblBoNr.Name = "lblBoNr"
        Me.lblBoNr.Size = New System.Drawing.Size(64, 16)
        Me.lblBoNr.TabIndex = 473
        Me.lblBoNr.Text = "Board-Nr"
        Me.lblBoNr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'lblSüdTreff
        '
        Me.lblSüdTreff.AutoSize = True
        Me.lblSüdTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdTreff.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdTreff.Location = New System.Drawing.Point(624, 755)
        Me.lblSüdTreff.Name = "lblSüdTreff"
        Me.lblSüdTreff.Size = New System.Drawing.Size(0, 23)
        Me.lblSüdTreff.TabIndex = 469
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "OW"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'lblOstTreff
        '
        Me.lblOstTreff.AutoSize = True
        Me.lblOstTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstTreff.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstTreff.Location = New System.Drawing.Point(833, 552)
        Me.lblOstTreff.Name = "lblOstTreff"
        Me.lblOstTreff.Size = New System.Drawing.Size(0, 23)
        Me.lblOstTreff.TabIndex = 468
        '
        'lblNordTreff
        '
        Me.lblNordTreff.AutoSize = True
        Me.lblNordTreff.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordTreff.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordTreff.Location = New System.Drawing.Point(624, 347)
        Me.lblNordTreff.Name = "lblNordTreff"
        Me.lblNordTreff.Size = New System.Drawing.Size(0, 23)
        Me.lblNordTreff.TabIndex = 471
        '
        'lblSüdKaro
        '
        Me.lblSüdKaro.AutoSize = True
        Me.lblSüdKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdKaro.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdKaro.ForeColor = System.Drawing.Color.Red
        Me.lblSüdKaro.Location = New System.Drawing.Point(624, 709)
        Me.lblSüdKaro.Name = "lblSüdKaro"
        Me.lblSüdKaro.Size = New System.Drawing.Size(0, 23)
        Me.lblSüdKaro.TabIndex = 464
        '
        'lblOstPik
        '
        Me.lblOstPik.AutoSize = True
        Me.lblOstPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstPik.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstPik.Location = New System.Drawing.Point(833, 408)
        Me.lblOstPik.Name = "lblOstPik"
        Me.lblOstPik.Size = New System.Drawing.Size(0, 23)
        Me.lblOstPik.TabIndex = 457
        '
        'lblNordKaro
        '
        Me.lblNordKaro.AutoSize = True
        Me.lblNordKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordKaro.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordKaro.ForeColor = System.Drawing.Color.Red
        Me.lblNordKaro.Location = New System.Drawing.Point(624, 304)
        Me.lblNordKaro.Name = "lblNordKaro"
        Me.lblNordKaro.Size = New System.Drawing.Size(0, 23)
        Me.lblNordKaro.TabIndex = 466
        '
        'lblNordPik
        '
        Me.lblNordPik.AutoSize = True
        Me.lblNordPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordPik.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordPik.Location = New System.Drawing.Point(624, 212)
        Me.lblNordPik.Name = "lblNordPik"
        Me.lblNordPik.Size = New System.Drawing.Size(0, 23)
        Me.lblNordPik.TabIndex = 458
        '
        'lblGefahr
        '
        Me.lblGefahr.AutoSize = True
        Me.lblGefahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGefahr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblGefahr.Location = New System.Drawing.Point(364, 314)
        Me.lblGefahr.Name = "lblGefahr"
        Me.lblGefahr.Size = New System.Drawing.Size(51, 16)
        Me.lblGefahr.TabIndex = 474
        Me.lblGefahr.Text = "Gefahr"
        Me.lblGefahr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNordCoeur
        '
        Me.lblNordCoeur.AutoSize = True
        Me.lblNordCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblNordCoeur.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNordCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblNordCoeur.Location = New System.Drawing.Point(624, 257)
        Me.lblNordCoeur.Name = "lblNordCoeur"
        Me.lblNordCoeur.Size = New System.Drawing.Size(0, 23)
        Me.lblNordCoeur.TabIndex = 462
        '
        'DGVSort
        '
        Me.DGVSort.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVSort.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.DGVSort.Location = New System.Drawing.Point(1348, 410)
        Me.DGVSort.Name = "DGVSort"
        Me.DGVSort.RowHeadersWidth = 4
        Me.DGVSort.Size = New System.Drawing.Size(130, 113)
        Me.DGVSort.TabIndex = 432
        Me.DGVSort.Visible = False
        '
        'lblOstKaro
        '
        Me.lblOstKaro.AutoSize = True
        Me.lblOstKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstKaro.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstKaro.ForeColor = System.Drawing.Color.Red
        Me.lblOstKaro.Location = New System.Drawing.Point(833, 504)
        Me.lblOstKaro.Name = "lblOstKaro"
        Me.lblOstKaro.Size = New System.Drawing.Size(0, 23)
        Me.lblOstKaro.TabIndex = 467
        '
        'lblWestPik
        '
        Me.lblWestPik.AutoSize = True
        Me.lblWestPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestPik.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestPik.Location = New System.Drawing.Point(410, 410)
        Me.lblWestPik.Name = "lblWestPik"
        Me.lblWestPik.Size = New System.Drawing.Size(0, 23)
        Me.lblWestPik.TabIndex = 456
        '
        'lblWestKaro
        '
        Me.lblWestKaro.AutoSize = True
        Me.lblWestKaro.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestKaro.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestKaro.ForeColor = System.Drawing.Color.Red
        Me.lblWestKaro.Location = New System.Drawing.Point(410, 504)
        Me.lblWestKaro.Name = "lblWestKaro"
        Me.lblWestKaro.Size = New System.Drawing.Size(0, 23)
        Me.lblWestKaro.TabIndex = 465
        '
        'lblSüdPik
        '
        Me.lblSüdPik.AutoSize = True
        Me.lblSüdPik.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdPik.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdPik.Location = New System.Drawing.Point(624, 616)
        Me.lblSüdPik.Name = "lblSüdPik"
        Me.lblSüdPik.Size = New System.Drawing.Size(0, 23)
        Me.lblSüdPik.TabIndex = 459
        '
        'lblTeiler
        '
        Me.lblTeiler.AutoSize = True
        Me.lblTeiler.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeiler.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTeiler.Location = New System.Drawing.Point(373, 274)
        Me.lblTeiler.Name = "lblTeiler"
        Me.lblTeiler.Size = New System.Drawing.Size(44, 16)
        Me.lblTeiler.TabIndex = 472
        Me.lblTeiler.Text = "Teiler"
        Me.lblTeiler.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSüdCoeur
        '
        Me.lblSüdCoeur.AutoSize = True
        Me.lblSüdCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblSüdCoeur.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSüdCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblSüdCoeur.Location = New System.Drawing.Point(624, 662)
        Me.lblSüdCoeur.Name = "lblSüdCoeur"
        Me.lblSüdCoeur.Size = New System.Drawing.Size(0, 23)
        Me.lblSüdCoeur.TabIndex = 461
        '
        'lblOstCoeur
        '
        Me.lblOstCoeur.AutoSize = True
        Me.lblOstCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblOstCoeur.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOstCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblOstCoeur.Location = New System.Drawing.Point(833, 457)
        Me.lblOstCoeur.Name = "lblOstCoeur"
        Me.lblOstCoeur.Size = New System.Drawing.Size(0, 23)
        Me.lblOstCoeur.TabIndex = 463
        '
        'lblWestCoeur
        '
        Me.lblWestCoeur.AutoSize = True
        Me.lblWestCoeur.BackColor = System.Drawing.SystemColors.Window
        Me.lblWestCoeur.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWestCoeur.ForeColor = System.Drawing.Color.Red
        Me.lblWestCoeur.Location = New System.Drawing.Point(410, 457)
        Me.lblWestCoeur.Name = "lblWestCoeur"
        Me.lblWestCoeur.Size = New System.Drawing.Size(0, 23)
        Me.lblWestCoeur.TabIndex = 460
        '
        'lblTei1
        '
        Me.lblTei1.BackColor = System.Drawing.SystemColors.Window
        Me.lblTei1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTei1.Location = New System.Drawing.Point(424, 264)
        Me.lblTei1.Name = "lblTei1"
        Me.lblTei1.Size = New System.Drawing.Size(54, 35)
        Me.lblTei1.TabIndex = 430
        Me.lblTei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBBoaNr
        '
        Me.TBBoaNr.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBoaNr.Location = New System.Drawing.Point(424, 225)
        Me.TBBoaNr.Name = "TBBoaNr"
        Me.TBBoaNr.Size = New System.Drawing.Size(43, 35)
        Me.TBBoaNr.TabIndex = 438
        Me.TBBoaNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhilfe
        '
        Me.lblhilfe.BackColor = System.Drawing.Color.Transparent
        Me.lblhilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblhilfe.Location = New System.Drawing.Point(22, 492)
        Me.lblhilfe.Name = "lblhilfe"
        Me.lblhilfe.Size = New System.Drawing.Size(259, 274)
        Me.lblhilfe.TabIndex = 439
        Me.lblhilfe.Text = resources.GetString("lblhilfe.Text")
        Me.lblhilfe.Visible = False
        '
        'DGVVergl
        '
        Me.DGVVergl.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVVergl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVVergl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVVergl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DGVVergl.Location = New System.Drawing.Point(1260, 806)
        Me.DGVVergl.Name = "DGVVergl"
        Me.DGVVergl.RowHeadersWidth = 4
        Me.DGVVergl.Size = New System.Drawing.Size(262, 63)
        Me.DGVVergl.TabIndex = 419
        Me.DGVVergl.Visible = False
        '
        'BtmAngezBo
        '
        Me.BtmAngezBo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAngezBo.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAngezBo.Location = New System.Drawing.Point(16, 188)
        Me.BtmAngezBo.Name = "BtmAngezBo"
        Me.BtmAngezBo.Size = New System.Drawing.Size(307, 66)
        Me.BtmAngezBo.TabIndex = 490
        Me.BtmAngezBo.Text = "Das angezeigte Board-Layout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " drucken"
        Me.BtmAngezBo.UseVisualStyleBackColor = False
        Me.BtmAngezBo.Visible = False
        '
        'BtmAlleBo
        '
        Me.BtmAlleBo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAlleBo.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAlleBo.Location = New System.Drawing.Point(15, 342)
        Me.BtmAlleBo.Name = "BtmAlleBo"
        Me.BtmAlleBo.Size = New System.Drawing.Size(307, 45)
        Me.BtmAlleBo.TabIndex = 491
        Me.BtmAlleBo.Text = "Alle Board-Layouts drucken"
        Me.BtmAlleBo.UseVisualStyleBackColor = False
        Me.BtmAlleBo.Visible = False
        '
        'BtmAngezBoMit
        '
        Me.BtmAngezBoMit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAngezBoMit.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAngezBoMit.Location = New System.Drawing.Point(15, 262)
        Me.BtmAngezBoMit.Name = "BtmAngezBoMit"
        Me.BtmAngezBoMit.Size = New System.Drawing.Size(307, 74)
        Me.BtmAngezBoMit.TabIndex = 492
        Me.BtmAngezBoMit.Text = "Das angezeigte Board mit Boardbegleitzettel drucken"
        Me.BtmAngezBoMit.UseVisualStyleBackColor = False
        Me.BtmAngezBoMit.Visible = False
        '
        'BtmAlleBoMit
        '
        Me.BtmAlleBoMit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAlleBoMit.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAlleBoMit.Location = New System.Drawing.Point(16, 395)
        Me.BtmAlleBoMit.Name = "BtmAlleBoMit"
        Me.BtmAlleBoMit.Size = New System.Drawing.Size(307, 74)
        Me.BtmAlleBoMit.TabIndex = 493
        Me.BtmAlleBoMit.Text = "Alle Boards mit Boardbegleitzettel drucken"
        Me.BtmAlleBoMit.UseVisualStyleBackColor = False
        Me.BtmAlleBoMit.Visible = False
        '
        'lbltreff3
        '
        Me.lbltreff3.Image = CType(resources.GetObject("lbltreff3.Image"), System.Drawing.Image)
        Me.lbltreff3.Location = New System.Drawing.Point(27, 712)
        Me.lbltreff3.Name = "lbltreff3"
        Me.lbltreff3.Size = New System.Drawing.Size(20, 20)
        Me.lbltreff3.TabIndex = 497
        Me.lbltreff3.Visible = False
        '
        'lblKaro3
        '
        Me.lblKaro3.Image = CType(resources.GetObject("lblKaro3.Image"), System.Drawing.Image)
        Me.lblKaro3.Location = New System.Drawing.Point(22, 683)
        Me.lblKaro3.Name = "lblKaro3"
        Me.lblKaro3.Size = New System.Drawing.Size(20, 20)
        Me.lblKaro3.TabIndex = 496
        Me.lblKaro3.Visible = False
        '
        'lblCoeur3
        '
        Me.lblCoeur3.Image = CType(resources.GetObject("lblCoeur3.Image"), System.Drawing.Image)
        Me.lblCoeur3.Location = New System.Drawing.Point(27, 658)
        Me.lblCoeur3.Name = "lblCoeur3"
        Me.lblCoeur3.Size = New System.Drawing.Size(20, 20)
        Me.lblCoeur3.TabIndex = 495
        Me.lblCoeur3.Visible = False
        '
        'lblPik3
        '
        Me.lblPik3.Image = My.Resources.Resources.Pik1
        Me.lblPik3.Location = New System.Drawing.Point(27, 628)
        Me.lblPik3.Name = "lblPik3"
        Me.lblPik3.Size = New System.Drawing.Size(20, 20)
        Me.lblPik3.TabIndex = 494
        Me.lblPik3.Visible = False
        '
        'lblTrefflbl
        '
        Me.lblTrefflbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblTrefflbl.Image = CType(resources.GetObject("lblTrefflbl.Image"), System.Drawing.Image)
        Me.lblTrefflbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTrefflbl.Location = New System.Drawing.Point(1424, 554)
        Me.lblTrefflbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTrefflbl.Name = "lblTrefflbl"
        Me.lblTrefflbl.Size = New System.Drawing.Size(39, 39)
        Me.lblTrefflbl.TabIndex = 484
        Me.lblTrefflbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblTrefflbl.Visible = False
        '
        'lblKarolbl
        '
        Me.lblKarolbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblKarolbl.Image = CType(resources.GetObject("lblKarolbl.Image"), System.Drawing.Image)
        Me.lblKarolbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblKarolbl.Location = New System.Drawing.Point(1372, 554)
        Me.lblKarolbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKarolbl.Name = "lblKarolbl"
        Me.lblKarolbl.Size = New System.Drawing.Size(39, 39)
        Me.lblKarolbl.TabIndex = 483
        Me.lblKarolbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblKarolbl.Visible = False
        '
        'lblCoeurlbl
        '
        Me.lblCoeurlbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblCoeurlbl.Image = CType(resources.GetObject("lblCoeurlbl.Image"), System.Drawing.Image)
        Me.lblCoeurlbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblCoeurlbl.Location = New System.Drawing.Point(1323, 554)
        Me.lblCoeurlbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCoeurlbl.Name = "lblCoeurlbl"
        Me.lblCoeurlbl.Size = New System.Drawing.Size(39, 39)
        Me.lblCoeurlbl.TabIndex = 482
        Me.lblCoeurlbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblCoeurlbl.Visible = False
        '
        'lblPiklbl
        '
        Me.lblPiklbl.BackColor = System.Drawing.SystemColors.Window
        Me.lblPiklbl.Image = CType(resources.GetObject("lblPiklbl.Image"), System.Drawing.Image)
        Me.lblPiklbl.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPiklbl.Location = New System.Drawing.Point(1275, 554)
        Me.lblPiklbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPiklbl.Name = "lblPiklbl"
        Me.lblPiklbl.Size = New System.Drawing.Size(39, 39)
        Me.lblPiklbl.TabIndex = 481
        Me.lblPiklbl.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblPiklbl.Visible = False
        '
        'lblWKaro
        '
        Me.lblWKaro.Image = CType(resources.GetObject("lblWKaro.Image"), System.Drawing.Image)
        Me.lblWKaro.Location = New System.Drawing.Point(364, 496)
        Me.lblWKaro.Name = "lblWKaro"
        Me.lblWKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblWKaro.TabIndex = 441
        Me.lblWKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWCoeur
        '
        Me.lblWCoeur.Image = CType(resources.GetObject("lblWCoeur.Image"), System.Drawing.Image)
        Me.lblWCoeur.Location = New System.Drawing.Point(364, 448)
        Me.lblWCoeur.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWCoeur.Name = "lblWCoeur"
        Me.lblWCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblWCoeur.TabIndex = 440
        Me.lblWCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOTreff
        '
        Me.lblOTreff.Image = CType(resources.GetObject("lblOTreff.Image"), System.Drawing.Image)
        Me.lblOTreff.Location = New System.Drawing.Point(786, 544)
        Me.lblOTreff.Name = "lblOTreff"
        Me.lblOTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblOTreff.TabIndex = 453
        Me.lblOTreff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSTreff
        '
        Me.lblSTreff.Image = CType(resources.GetObject("lblSTreff.Image"), System.Drawing.Image)
        Me.lblSTreff.Location = New System.Drawing.Point(576, 747)
        Me.lblSTreff.Name = "lblSTreff"
        Me.lblSTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblSTreff.TabIndex = 452
        '
        'lblOKaro
        '
        Me.lblOKaro.Image = CType(resources.GetObject("lblOKaro.Image"), System.Drawing.Image)
        Me.lblOKaro.Location = New System.Drawing.Point(786, 496)
        Me.lblOKaro.Name = "lblOKaro"
        Me.lblOKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblOKaro.TabIndex = 455
        Me.lblOKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSKaro
        '
        Me.lblSKaro.Image = CType(resources.GetObject("lblSKaro.Image"), System.Drawing.Image)
        Me.lblSKaro.Location = New System.Drawing.Point(576, 701)
        Me.lblSKaro.Name = "lblSKaro"
        Me.lblSKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblSKaro.TabIndex = 454
        Me.lblSKaro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOCoeur
        '
        Me.lblOCoeur.Image = CType(resources.GetObject("lblOCoeur.Image"), System.Drawing.Image)
        Me.lblOCoeur.Location = New System.Drawing.Point(786, 448)
        Me.lblOCoeur.Name = "lblOCoeur"
        Me.lblOCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblOCoeur.TabIndex = 449
        Me.lblOCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOPik
        '
        Me.lblOPik.Image = CType(resources.GetObject("lblOPik.Image"), System.Drawing.Image)
        Me.lblOPik.Location = New System.Drawing.Point(786, 401)
        Me.lblOPik.Name = "lblOPik"
        Me.lblOPik.Size = New System.Drawing.Size(39, 39)
        Me.lblOPik.TabIndex = 448
        Me.lblOPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSCoeur
        '
        Me.lblSCoeur.Image = CType(resources.GetObject("lblSCoeur.Image"), System.Drawing.Image)
        Me.lblSCoeur.Location = New System.Drawing.Point(576, 654)
        Me.lblSCoeur.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSCoeur.Name = "lblSCoeur"
        Me.lblSCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblSCoeur.TabIndex = 451
        Me.lblSCoeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPik
        '
        Me.lblSPik.Image = CType(resources.GetObject("lblSPik.Image"), System.Drawing.Image)
        Me.lblSPik.Location = New System.Drawing.Point(576, 608)
        Me.lblSPik.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSPik.Name = "lblSPik"
        Me.lblSPik.Size = New System.Drawing.Size(39, 39)
        Me.lblSPik.TabIndex = 450
        Me.lblSPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWPik
        '
        Me.lblWPik.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPik.Image = CType(resources.GetObject("lblWPik.Image"), System.Drawing.Image)
        Me.lblWPik.Location = New System.Drawing.Point(364, 401)
        Me.lblWPik.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWPik.Name = "lblWPik"
        Me.lblWPik.Size = New System.Drawing.Size(39, 39)
        Me.lblWPik.TabIndex = 447
        Me.lblWPik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNTreff
        '
        Me.lblNTreff.Image = CType(resources.GetObject("lblNTreff.Image"), System.Drawing.Image)
        Me.lblNTreff.Location = New System.Drawing.Point(576, 340)
        Me.lblNTreff.Name = "lblNTreff"
        Me.lblNTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblNTreff.TabIndex = 446
        '
        'lblNKaro
        '
        Me.lblNKaro.Image = CType(resources.GetObject("lblNKaro.Image"), System.Drawing.Image)
        Me.lblNKaro.Location = New System.Drawing.Point(576, 294)
        Me.lblNKaro.Name = "lblNKaro"
        Me.lblNKaro.Size = New System.Drawing.Size(39, 39)
        Me.lblNKaro.TabIndex = 445
        '
        'lblNCoeur
        '
        Me.lblNCoeur.Image = CType(resources.GetObject("lblNCoeur.Image"), System.Drawing.Image)
        Me.lblNCoeur.Location = New System.Drawing.Point(576, 249)
        Me.lblNCoeur.Name = "lblNCoeur"
        Me.lblNCoeur.Size = New System.Drawing.Size(39, 39)
        Me.lblNCoeur.TabIndex = 444
        '
        'lblNPik
        '
        Me.lblNPik.Image = CType(resources.GetObject("lblNPik.Image"), System.Drawing.Image)
        Me.lblNPik.Location = New System.Drawing.Point(576, 203)
        Me.lblNPik.Name = "lblNPik"
        Me.lblNPik.Size = New System.Drawing.Size(39, 39)
        Me.lblNPik.TabIndex = 443
        '
        'lblWTreff
        '
        Me.lblWTreff.Image = CType(resources.GetObject("lblWTreff.Image"), System.Drawing.Image)
        Me.lblWTreff.Location = New System.Drawing.Point(364, 544)
        Me.lblWTreff.Name = "lblWTreff"
        Me.lblWTreff.Size = New System.Drawing.Size(39, 39)
        Me.lblWTreff.TabIndex = 442
        Me.lblWTreff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGVBoBegZet
        '
        Me.DGVBoBegZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVBoBegZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVBoBegZet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGVBoBegZet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBoBegZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column6, Me.Column4, Me.Column7, Me.Column5})
        Me.DGVBoBegZet.Location = New System.Drawing.Point(1027, 137)
        Me.DGVBoBegZet.Name = "DGVBoBegZet"
        Me.DGVBoBegZet.RowHeadersWidth = 4
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVBoBegZet.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGVBoBegZet.RowTemplate.Height = 30
        Me.DGVBoBegZet.Size = New System.Drawing.Size(403, 423)
        Me.DGVBoBegZet.TabIndex = 498
        Me.DGVBoBegZet.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Spieler"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column1.Width = 45
        '
        'Column2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.HeaderText = "Kontrakt"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Ergebnis"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 50
        '
        'Column6
        '
        Me.Column6.HeaderText = "NS"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column6.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "Score"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 70
        '
        'Column7
        '
        Me.Column7.HeaderText = "OW"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column7.Width = 40
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ausspiel"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5.Width = 50
        '
        'RTBBoardBeglZet
        '
        Me.RTBBoardBeglZet.Location = New System.Drawing.Point(15, 806)
        Me.RTBBoardBeglZet.Name = "RTBBoardBeglZet"
        Me.RTBBoardBeglZet.Size = New System.Drawing.Size(1206, 63)
        Me.RTBBoardBeglZet.TabIndex = 499
        Me.RTBBoardBeglZet.Text = ""
        Me.RTBBoardBeglZet.Visible = False
        '
        'frmlayout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1393, 881)
        Me.Controls.Add(Me.lblhilfe)
        Me.Controls.Add(Me.RTBBoardBeglZet)
        Me.Controls.Add(Me.LiBoTurniere)
        Me.Controls.Add(Me.DGVBoBegZet)
        Me.Controls.Add(Me.lbltreff3)
        Me.Controls.Add(Me.lblKaro3)
        Me.Controls.Add(Me.lblCoeur3)
        Me.Controls.Add(Me.lblPik3)
        Me.Controls.Add(Me.BtmAlleBoMit)
        Me.Controls.Add(Me.BtmAngezBoMit)
        Me.Controls.Add(Me.BtmAlleBo)
        Me.Controls.Add(Me.BtmAngezBo)
        Me.Controls.Add(Me.lblfarbS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTrefflbl)
        Me.Controls.Add(Me.lblKarolbl)
        Me.Controls.Add(Me.lblCoeurlbl)
        Me.Controls.Add(Me.lblPiklbl)
        Me.Controls.Add(Me.lblGef1)
        Me.Controls.Add(Me.lblfarbW)
        Me.Controls.Add(Me.lblfarbN)
        Me.Controls.Add(Me.lblfarbO)
        Me.Controls.Add(Me.lblWKaro)
        Me.Controls.Add(Me.lblWestTreff)
        Me.Controls.Add(Me.lblBoNr)
        Me.Controls.Add(Me.lblSüdTreff)
        Me.Controls.Add(Me.lblOstTreff)
        Me.Controls.Add(Me.lblNordTreff)
        Me.Controls.Add(Me.lblSüdKaro)
        Me.Controls.Add(Me.lblOstPik)
        Me.Controls.Add(Me.lblNordKaro)
        Me.Controls.Add(Me.lblNordPik)
        Me.Controls.Add(Me.lblGefahr)
        Me.Controls.Add(Me.lblNordCoeur)
        Me.Controls.Add(Me.DGVSort)
        Me.Controls.Add(Me.lblOstKaro)
        Me.Controls.Add(Me.lblWestPik)
        Me.Controls.Add(Me.lblWestKaro)
        Me.Controls.Add(Me.lblSüdPik)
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
        Me.Controls.Add(Me.TBBoaNr)
        Me.Controls.Add(Me.lblWTreff)
        Me.Controls.Add(Me.DGVVergl)
        Me.Controls.Add(Me.lblTurnam)
        Me.Controls.Add(Me.lblTurniername)
        Me.Controls.Add(Me.lblTurnierAusw)
        Me.Controls.Add(Me.PanBoards)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblBOCentrum)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmlayout"
        Me.Text = "Blattverteilungen anzeigen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVSort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVVergl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVBoBegZet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
