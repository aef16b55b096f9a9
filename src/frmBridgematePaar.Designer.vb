Partial Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBridgematePaar))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinTurnierLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuturnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorhandenesTurnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaufkartenErstell3nToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanHowell = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBAnzAbtGes = New System.Windows.Forms.TextBox()
        Me.PanDoDu = New System.Windows.Forms.Panel()
        Me.RBdupliz = New System.Windows.Forms.RadioButton()
        Me.RBDoHowell = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBErstPaNum = New System.Windows.Forms.TextBox()
        Me.lblWertung = New System.Windows.Forms.Label()
        Me.lblErstePNr = New System.Windows.Forms.Label()
        Me.TBxFach = New System.Windows.Forms.TextBox()
        Me.TBAnzTisch = New System.Windows.Forms.TextBox()
        Me.lblxFach = New System.Windows.Forms.Label()
        Me.lblAnzTisch = New System.Windows.Forms.Label()
        Me.lblAnzAbtei = New System.Windows.Forms.Label()
        Me.PanHoMi = New System.Windows.Forms.Panel()
        Me.RBAbtMitchell = New System.Windows.Forms.RadioButton()
        Me.RBAbtHowell = New System.Windows.Forms.RadioButton()
        Me.TBFehlPaar = New System.Windows.Forms.TextBox()
        Me.TBAnzAbt = New System.Windows.Forms.TextBox()
        Me.lblFehlPaar = New System.Windows.Forms.Label()
        Me.lblTurArt = New System.Windows.Forms.Label()
        Me.TBAnzRu = New System.Windows.Forms.TextBox()
        Me.TBAnzBoRu = New System.Windows.Forms.TextBox()
        Me.lblAnzRu = New System.Windows.Forms.Label()
        Me.lblAnzBoRu = New System.Windows.Forms.Label()
        Me.lblTurniername = New System.Windows.Forms.Label()
        Me.DBVID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LiBoTurniere = New System.Windows.Forms.ListBox()
        Me.LiBoLöOrdner = New System.Windows.Forms.ListBox()
        Me.TBTurNam = New System.Windows.Forms.TextBox()
        Me.lblHinweisMitGlListe = New System.Windows.Forms.Label()
        Me.BtmGastAuf = New System.Windows.Forms.Button()
        Me.BtmBridgemate = New System.Windows.Forms.Button()
        Me.DGVTurMGlied = New System.Windows.Forms.DataGridView()
        Me.TBSprungNR = New System.Windows.Forms.TextBox()
        Me.TBScrambleNR = New System.Windows.Forms.TextBox()
        Me.PanMiAbt1Tex = New System.Windows.Forms.Panel()
        Me.lblgetrAbt = New System.Windows.Forms.Label()
        Me.CBGetrAbt = New System.Windows.Forms.CheckBox()
        Me.CheBo1RuAbt = New System.Windows.Forms.CheckBox()
        Me.TBMiTiPlOW = New System.Windows.Forms.TextBox()
        Me.TBMiTiplNS = New System.Windows.Forms.TextBox()
        Me.lblScramble = New System.Windows.Forms.Label()
        Me.lblPNrMitchNS = New System.Windows.Forms.Label()
        Me.lblPNrMitchOW = New System.Windows.Forms.Label()
        Me.lblSprung = New System.Windows.Forms.Label()
        Me.lblErstRuNi = New System.Windows.Forms.Label()
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DGVScoreZet = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVSiegliste = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVTiLaufRunden = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtmScoreErgebnisse = New System.Windows.Forms.Button()
        Me.DGVScoErsZet = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScoreNS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtmVerteilung = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.PanHowell.SuspendLayout()
        Me.PanDoDu.SuspendLayout()
        Me.PanHoMi.SuspendLayout()
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanMiAbt1Tex.SuspendLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVSiegliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTiLaufRunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVScoErsZet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.NeuturnierToolStripMenuItem, Me.VorhandenesTurnierToolStripMenuItem, Me.LaufkartenErstell3nToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1277, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinTurnierLöschenToolStripMenuItem, Me.SeiteSchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'EinTurnierLöschenToolStripMenuItem
        '
        Me.EinTurnierLöschenToolStripMenuItem.Name = "EinTurnierLöschenToolStripMenuItem"
        Me.EinTurnierLöschenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EinTurnierLöschenToolStripMenuItem.Text = "Ein Turnier löschen"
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
        'NeuturnierToolStripMenuItem
        '
        Me.NeuturnierToolStripMenuItem.Name = "NeuturnierToolStripMenuItem"
        Me.NeuturnierToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.NeuturnierToolStripMenuItem.Text = "Neuturnier"
        '
        'VorhandenesTurnierToolStripMenuItem
        '
        Me.VorhandenesTurnierToolStripMenuItem.Name = "VorhandenesTurnierToolStripMenuItem"
        Me.VorhandenesTurnierToolStripMenuItem.Size = New System.Drawing.Size(128, 20)
        Me.VorhandenesTurnierToolStripMenuItem.Text = "Vorhandenes Turnier"
        '
        'LaufkartenErstell3nToolStripMenuItem
        '
        Me.LaufkartenErstell3nToolStripMenuItem.Name = "LaufkartenErstell3nToolStripMenuItem"
        Me.LaufkartenErstell3nToolStripMenuItem.Size = New System.Drawing.Size(122, 20)
        Me.LaufkartenErstell3nToolStripMenuItem.Text = "Laufkarten erstellen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(572, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(314, 28)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "T u r n i e r d a t e n"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanHowell
        '
        Me.PanHowell.Controls.Add(Me.Label1)
        Me.PanHowell.Controls.Add(Me.TBAnzAbtGes)
        Me.PanHowell.Controls.Add(Me.PanDoDu)
        Me.PanHowell.Controls.Add(Me.Label2)
        Me.PanHowell.Controls.Add(Me.TBErstPaNum)
        Me.PanHowell.Controls.Add(Me.lblWertung)
        Me.PanHowell.Controls.Add(Me.lblErstePNr)
        Me.PanHowell.Controls.Add(Me.TBxFach)
        Me.PanHowell.Controls.Add(Me.TBAnzTisch)
        Me.PanHowell.Controls.Add(Me.lblxFach)
        Me.PanHowell.Controls.Add(Me.lblAnzTisch)
        Me.PanHowell.Controls.Add(Me.lblAnzAbtei)
        Me.PanHowell.Controls.Add(Me.PanHoMi)
        Me.PanHowell.Controls.Add(Me.TBFehlPaar)
        Me.PanHowell.Controls.Add(Me.TBAnzAbt)
        Me.PanHowell.Controls.Add(Me.lblFehlPaar)
        Me.PanHowell.Controls.Add(Me.lblTurArt)
        Me.PanHowell.Controls.Add(Me.TBAnzRu)
        Me.PanHowell.Controls.Add(Me.TBAnzBoRu)
        Me.PanHowell.Controls.Add(Me.lblAnzRu)
        Me.PanHowell.Controls.Add(Me.lblAnzBoRu)
        Me.PanHowell.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanHowell.ForeColor = System.Drawing.SystemColors.Window
        Me.PanHowell.Location = New System.Drawing.Point(572, 158)
        Me.PanHowell.Name = "PanHowell"
        Me.PanHowell.Size = New System.Drawing.Size(314, 304)
        Me.PanHowell.TabIndex = 211
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(157, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "von"
        '
        'TBAnzAbtGes
        '
        Me.TBAnzAbtGes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzAbtGes.Location = New System.Drawing.Point(196, 11)
        Me.TBAnzAbtGes.Name = "TBAnzAbtGes"
        Me.TBAnzAbtGes.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzAbtGes.TabIndex = 71
        Me.TBAnzAbtGes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanDoDu
        '
        Me.PanDoDu.Controls.Add(Me.RBdupliz)
        Me.PanDoDu.Controls.Add(Me.RBDoHowell)
        Me.PanDoDu.Location = New System.Drawing.Point(54, 37)
        Me.PanDoDu.Name = "PanDoDu"
        Me.PanDoDu.Size = New System.Drawing.Size(255, 24)
        Me.PanDoDu.TabIndex = 69
        Me.PanDoDu.Visible = False
        '
        'RBdupliz
        '
        Me.RBdupliz.AutoSize = True
        Me.RBdupliz.Checked = True
        Me.RBdupliz.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBdupliz.Location = New System.Drawing.Point(5, 3)
        Me.RBdupliz.Name = "RBdupliz"
        Me.RBdupliz.Size = New System.Drawing.Size(130, 20)
        Me.RBdupliz.TabIndex = 52
        Me.RBdupliz.TabStop = True
        Me.RBdupliz.Text = "duplizierte Boards"
        Me.RBdupliz.UseVisualStyleBackColor = True
        '
        'RBDoHowell
        '
        Me.RBDoHowell.AutoSize = True
        Me.RBDoHowell.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBDoHowell.Location = New System.Drawing.Point(146, 3)
        Me.RBDoHowell.Name = "RBDoHowell"
        Me.RBDoHowell.Size = New System.Drawing.Size(108, 20)
        Me.RBDoHowell.TabIndex = 53
        Me.RBDoHowell.TabStop = True
        Me.RBDoHowell.Text = "Doppel-Howell"
        Me.RBDoHowell.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(233, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Abteilungen"
        '
        'TBErstPaNum
        '
        Me.TBErstPaNum.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBErstPaNum.Location = New System.Drawing.Point(195, 269)
        Me.TBErstPaNum.Name = "TBErstPaNum"
        Me.TBErstPaNum.Size = New System.Drawing.Size(35, 26)
        Me.TBErstPaNum.TabIndex = 68
        Me.TBErstPaNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBErstPaNum.Visible = False
        '
        'lblWertung
        '
        Me.lblWertung.Location = New System.Drawing.Point(17, 94)
        Me.lblWertung.Name = "lblWertung"
        Me.lblWertung.Size = New System.Drawing.Size(62, 23)
        Me.lblWertung.TabIndex = 5
        Me.lblWertung.Text = "Wertung:"
        Me.lblWertung.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErstePNr
        '
        Me.lblErstePNr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErstePNr.Location = New System.Drawing.Point(16, 273)
        Me.lblErstePNr.Name = "lblErstePNr"
        Me.lblErstePNr.Size = New System.Drawing.Size(170, 19)
        Me.lblErstePNr.TabIndex = 67
        Me.lblErstePNr.Text = "Erste P-Nr. in der Abteilung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblErstePNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErstePNr.Visible = False
        '
        'TBxFach
        '
        Me.TBxFach.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBxFach.Location = New System.Drawing.Point(196, 95)
        Me.TBxFach.Name = "TBxFach"
        Me.TBxFach.Size = New System.Drawing.Size(35, 24)
        Me.TBxFach.TabIndex = 7
        Me.TBxFach.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBAnzTisch
        '
        Me.TBAnzTisch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzTisch.Location = New System.Drawing.Point(195, 131)
        Me.TBAnzTisch.Name = "TBAnzTisch"
        Me.TBAnzTisch.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzTisch.TabIndex = 57
        Me.TBAnzTisch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxFach
        '
        Me.lblxFach.AutoSize = True
        Me.lblxFach.Location = New System.Drawing.Point(232, 100)
        Me.lblxFach.Name = "lblxFach"
        Me.lblxFach.Size = New System.Drawing.Size(40, 16)
        Me.lblxFach.TabIndex = 7
        Me.lblxFach.Text = "- fach"
        Me.lblxFach.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnzTisch
        '
        Me.lblAnzTisch.AutoSize = True
        Me.lblAnzTisch.Location = New System.Drawing.Point(16, 136)
        Me.lblAnzTisch.Name = "lblAnzTisch"
        Me.lblAnzTisch.Size = New System.Drawing.Size(94, 16)
        Me.lblAnzTisch.TabIndex = 66
        Me.lblAnzTisch.Text = "Anzahl Tische:"
        '
        'lblAnzAbtei
        '
        Me.lblAnzAbtei.AutoSize = True
        Me.lblAnzAbtei.Location = New System.Drawing.Point(16, 15)
        Me.lblAnzAbtei.Name = "lblAnzAbtei"
        Me.lblAnzAbtei.Size = New System.Drawing.Size(62, 16)
        Me.lblAnzAbtei.TabIndex = 11
        Me.lblAnzAbtei.Text = "Abteilung"
        '
        'PanHoMi
        '
        Me.PanHoMi.Controls.Add(Me.RBAbtMitchell)
        Me.PanHoMi.Controls.Add(Me.RBAbtHowell)
        Me.PanHoMi.Location = New System.Drawing.Point(148, 60)
        Me.PanHoMi.Name = "PanHoMi"
        Me.PanHoMi.Size = New System.Drawing.Size(151, 24)
        Me.PanHoMi.TabIndex = 46
        '
        'RBAbtMitchell
        '
        Me.RBAbtMitchell.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBAbtMitchell.Location = New System.Drawing.Point(83, 3)
        Me.RBAbtMitchell.Name = "RBAbtMitchell"
        Me.RBAbtMitchell.Size = New System.Drawing.Size(65, 20)
        Me.RBAbtMitchell.TabIndex = 1
        Me.RBAbtMitchell.TabStop = True
        Me.RBAbtMitchell.Text = "Mitchell"
        Me.RBAbtMitchell.UseVisualStyleBackColor = True
        '
        'RBAbtHowell
        '
        Me.RBAbtHowell.Checked = True
        Me.RBAbtHowell.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBAbtHowell.Location = New System.Drawing.Point(17, 2)
        Me.RBAbtHowell.Name = "RBAbtHowell"
        Me.RBAbtHowell.Size = New System.Drawing.Size(60, 20)
        Me.RBAbtHowell.TabIndex = 0
        Me.RBAbtHowell.TabStop = True
        Me.RBAbtHowell.Text = "Howell"
        Me.RBAbtHowell.UseVisualStyleBackColor = True
        '
        'TBFehlPaar
        '
        Me.TBFehlPaar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFehlPaar.Location = New System.Drawing.Point(195, 233)
        Me.TBFehlPaar.Name = "TBFehlPaar"
        Me.TBFehlPaar.Size = New System.Drawing.Size(35, 24)
        Me.TBFehlPaar.TabIndex = 61
        Me.TBFehlPaar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBAnzAbt
        '
        Me.TBAnzAbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzAbt.Location = New System.Drawing.Point(113, 10)
        Me.TBAnzAbt.Name = "TBAnzAbt"
        Me.TBAnzAbt.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzAbt.TabIndex = 6
        Me.TBAnzAbt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFehlPaar
        '
        Me.lblFehlPaar.AutoSize = True
        Me.lblFehlPaar.Location = New System.Drawing.Point(16, 238)
        Me.lblFehlPaar.Name = "lblFehlPaar"
        Me.lblFehlPaar.Size = New System.Drawing.Size(103, 16)
        Me.lblFehlPaar.TabIndex = 64
        Me.lblFehlPaar.Text = "Fehlendes Paar:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTurArt
        '
        Me.lblTurArt.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblTurArt.Location = New System.Drawing.Point(16, 60)
        Me.lblTurArt.Name = "lblTurArt"
        Me.lblTurArt.Size = New System.Drawing.Size(74, 24)
        Me.lblTurArt.TabIndex = 0
        Me.lblTurArt.Text = "Movement:"
        Me.lblTurArt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBAnzRu
        '
        Me.TBAnzRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzRu.Location = New System.Drawing.Point(195, 165)
        Me.TBAnzRu.Name = "TBAnzRu"
        Me.TBAnzRu.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzRu.TabIndex = 58
        Me.TBAnzRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBAnzBoRu
        '
        Me.TBAnzBoRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzBoRu.Location = New System.Drawing.Point(195, 198)
        Me.TBAnzBoRu.Name = "TBAnzBoRu"
        Me.TBAnzBoRu.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzBoRu.TabIndex = 59
        Me.TBAnzBoRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAnzRu
        '
        Me.lblAnzRu.AutoSize = True
        Me.lblAnzRu.Location = New System.Drawing.Point(16, 170)
        Me.lblAnzRu.Name = "lblAnzRu"
        Me.lblAnzRu.Size = New System.Drawing.Size(100, 16)
        Me.lblAnzRu.TabIndex = 60
        Me.lblAnzRu.Text = "Anzahl Runden:"
        '
        'lblAnzBoRu
        '
        Me.lblAnzBoRu.AutoSize = True
        Me.lblAnzBoRu.Location = New System.Drawing.Point(16, 203)
        Me.lblAnzBoRu.Name = "lblAnzBoRu"
        Me.lblAnzBoRu.Size = New System.Drawing.Size(160, 16)
        Me.lblAnzBoRu.TabIndex = 63
        Me.lblAnzBoRu.Text = "Anzahl Boards pro Runde:"
        '
        'lblTurniername
        '
        Me.lblTurniername.AutoSize = True
        Me.lblTurniername.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurniername.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurniername.Location = New System.Drawing.Point(177, 60)
        Me.lblTurniername.Name = "lblTurniername"
        Me.lblTurniername.Size = New System.Drawing.Size(90, 17)
        Me.lblTurniername.TabIndex = 213
        Me.lblTurniername.Text = "Turniername"
        Me.lblTurniername.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBVID
        '
        Me.DBVID.HeaderText = "DBVID"
        Me.DBVID.Name = "DBVID"
        Me.DBVID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DBVID.Width = 45
        '
        'Column17
        '
        Me.Column17.HeaderText = "Vorname"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 55
        '
        'Column13
        '
        Me.Column13.HeaderText = "Name"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "Anrede"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 45
        '
        'Column14
        '
        Me.Column14.HeaderText = "lfdNr"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 32
        '
        'LiBoTurniere
        '
        Me.LiBoTurniere.BackColor = System.Drawing.Color.Linen
        Me.LiBoTurniere.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoTurniere.FormattingEnabled = True
        Me.LiBoTurniere.HorizontalScrollbar = True
        Me.LiBoTurniere.ItemHeight = 15
        Me.LiBoTurniere.Location = New System.Drawing.Point(191, 128)
        Me.LiBoTurniere.Name = "LiBoTurniere"
        Me.LiBoTurniere.Size = New System.Drawing.Size(174, 424)
        Me.LiBoTurniere.Sorted = True
        Me.LiBoTurniere.TabIndex = 204
        Me.LiBoTurniere.Visible = False
        '
        'LiBoLöOrdner
        '
        Me.LiBoLöOrdner.BackColor = System.Drawing.Color.Linen
        Me.LiBoLöOrdner.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoLöOrdner.FormattingEnabled = True
        Me.LiBoLöOrdner.ItemHeight = 15
        Me.LiBoLöOrdner.Location = New System.Drawing.Point(10, 128)
        Me.LiBoLöOrdner.Name = "LiBoLöOrdner"
        Me.LiBoLöOrdner.Size = New System.Drawing.Size(175, 64)
        Me.LiBoLöOrdner.Sorted = True
        Me.LiBoLöOrdner.TabIndex = 205
        Me.LiBoLöOrdner.Visible = False
        '
        'TBTurNam
        '
        Me.TBTurNam.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTurNam.Location = New System.Drawing.Point(10, 80)
        Me.TBTurNam.Name = "TBTurNam"
        Me.TBTurNam.Size = New System.Drawing.Size(422, 29)
        Me.TBTurNam.TabIndex = 214
        Me.TBTurNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHinweisMitGlListe
        '
        Me.lblHinweisMitGlListe.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblHinweisMitGlListe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisMitGlListe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHinweisMitGlListe.Location = New System.Drawing.Point(12, 113)
        Me.lblHinweisMitGlListe.Name = "lblHinweisMitGlListe"
        Me.lblHinweisMitGlListe.Size = New System.Drawing.Size(420, 16)
        Me.lblHinweisMitGlListe.TabIndex = 215
        Me.lblHinweisMitGlListe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmGastAuf
        '
        Me.BtmGastAuf.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmGastAuf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmGastAuf.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmGastAuf.Location = New System.Drawing.Point(371, 129)
        Me.BtmGastAuf.Name = "BtmGastAuf"
        Me.BtmGastAuf.Size = New System.Drawing.Size(195, 92)
        Me.BtmGastAuf.TabIndex = 208
        Me.BtmGastAuf.Text = "Einen Gast aufnehmen"
        Me.BtmGastAuf.UseVisualStyleBackColor = False
        '
        'BtmBridgemate
        '
        Me.BtmBridgemate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBridgemate.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBridgemate.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBridgemate.Location = New System.Drawing.Point(371, 237)
        Me.BtmBridgemate.Name = "BtmBridgemate"
        Me.BtmBridgemate.Size = New System.Drawing.Size(195, 93)
        Me.BtmBridgemate.TabIndex = 207
        Me.BtmBridgemate.Text = "Bridgemate II starten"
        Me.BtmBridgemate.UseVisualStyleBackColor = False
        '
        'DGVTurMGlied
        '
        Me.DGVTurMGlied.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTurMGlied.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTurMGlied.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTurMGlied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column12, Me.Column13, Me.Column17, Me.DBVID})
        Me.DGVTurMGlied.Location = New System.Drawing.Point(54, 567)
        Me.DGVTurMGlied.Name = "DGVTurMGlied"
        Me.DGVTurMGlied.RowHeadersWidth = 4
        Me.DGVTurMGlied.Size = New System.Drawing.Size(256, 85)
        Me.DGVTurMGlied.TabIndex = 202
        Me.DGVTurMGlied.Visible = False
        '
        'TBSprungNR
        '
        Me.TBSprungNR.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSprungNR.Location = New System.Drawing.Point(185, 76)
        Me.TBSprungNR.Name = "TBSprungNR"
        Me.TBSprungNR.Size = New System.Drawing.Size(35, 25)
        Me.TBSprungNR.TabIndex = 54
        Me.TBSprungNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBScrambleNR
        '
        Me.TBScrambleNR.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBScrambleNR.Location = New System.Drawing.Point(185, 110)
        Me.TBScrambleNR.Name = "TBScrambleNR"
        Me.TBScrambleNR.Size = New System.Drawing.Size(35, 25)
        Me.TBScrambleNR.TabIndex = 55
        Me.TBScrambleNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanMiAbt1Tex
        '
        Me.PanMiAbt1Tex.Controls.Add(Me.lblgetrAbt)
        Me.PanMiAbt1Tex.Controls.Add(Me.CBGetrAbt)
        Me.PanMiAbt1Tex.Controls.Add(Me.TBSprungNR)
        Me.PanMiAbt1Tex.Controls.Add(Me.CheBo1RuAbt)
        Me.PanMiAbt1Tex.Controls.Add(Me.TBScrambleNR)
        Me.PanMiAbt1Tex.Controls.Add(Me.TBMiTiPlOW)
        Me.PanMiAbt1Tex.Controls.Add(Me.TBMiTiplNS)
        Me.PanMiAbt1Tex.Controls.Add(Me.lblScramble)
        Me.PanMiAbt1Tex.Controls.Add(Me.lblPNrMitchNS)
        Me.PanMiAbt1Tex.Controls.Add(Me.lblPNrMitchOW)
        Me.PanMiAbt1Tex.Controls.Add(Me.lblSprung)
        Me.PanMiAbt1Tex.Controls.Add(Me.lblErstRuNi)
        Me.PanMiAbt1Tex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanMiAbt1Tex.ForeColor = System.Drawing.SystemColors.Window
        Me.PanMiAbt1Tex.Location = New System.Drawing.Point(582, 463)
        Me.PanMiAbt1Tex.Name = "PanMiAbt1Tex"
        Me.PanMiAbt1Tex.Size = New System.Drawing.Size(304, 194)
        Me.PanMiAbt1Tex.TabIndex = 197
        Me.PanMiAbt1Tex.Visible = False
        '
        'lblgetrAbt
        '
        Me.lblgetrAbt.AutoSize = True
        Me.lblgetrAbt.Location = New System.Drawing.Point(3, 173)
        Me.lblgetrAbt.Name = "lblgetrAbt"
        Me.lblgetrAbt.Size = New System.Drawing.Size(177, 16)
        Me.lblgetrAbt.TabIndex = 58
        Me.lblgetrAbt.Text = "Siegerliste getrennt NS - OW"
        '
        'CBGetrAbt
        '
        Me.CBGetrAbt.AutoSize = True
        Me.CBGetrAbt.Location = New System.Drawing.Point(196, 175)
        Me.CBGetrAbt.Name = "CBGetrAbt"
        Me.CBGetrAbt.Size = New System.Drawing.Size(15, 14)
        Me.CBGetrAbt.TabIndex = 57
        Me.CBGetrAbt.UseVisualStyleBackColor = True
        '
        'CheBo1RuAbt
        '
        Me.CheBo1RuAbt.AutoSize = True
        Me.CheBo1RuAbt.Location = New System.Drawing.Point(196, 146)
        Me.CheBo1RuAbt.Name = "CheBo1RuAbt"
        Me.CheBo1RuAbt.Size = New System.Drawing.Size(15, 14)
        Me.CheBo1RuAbt.TabIndex = 56
        Me.CheBo1RuAbt.UseVisualStyleBackColor = True
        '
        'TBMiTiPlOW
        '
        Me.TBMiTiPlOW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMiTiPlOW.Location = New System.Drawing.Point(185, 42)
        Me.TBMiTiPlOW.Name = "TBMiTiPlOW"
        Me.TBMiTiPlOW.Size = New System.Drawing.Size(35, 24)
        Me.TBMiTiPlOW.TabIndex = 53
        Me.TBMiTiPlOW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBMiTiplNS
        '
        Me.TBMiTiplNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMiTiplNS.Location = New System.Drawing.Point(185, 7)
        Me.TBMiTiplNS.Name = "TBMiTiplNS"
        Me.TBMiTiplNS.Size = New System.Drawing.Size(35, 24)
        Me.TBMiTiplNS.TabIndex = 52
        Me.TBMiTiplNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblScramble
        '
        Me.lblScramble.AutoSize = True
        Me.lblScramble.Location = New System.Drawing.Point(3, 111)
        Me.lblScramble.Name = "lblScramble"
        Me.lblScramble.Size = New System.Drawing.Size(136, 16)
        Me.lblScramble.TabIndex = 50
        Me.lblScramble.Text = "Scramble nach Runde"
        '
        'lblPNrMitchNS
        '
        Me.lblPNrMitchNS.Location = New System.Drawing.Point(5, 7)
        Me.lblPNrMitchNS.Name = "lblPNrMitchNS"
        Me.lblPNrMitchNS.Size = New System.Drawing.Size(151, 23)
        Me.lblPNrMitchNS.TabIndex = 37
        Me.lblPNrMitchNS.Text = "P-Nr NS am Tisch-Nr  1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblPNrMitchOW
        '
        Me.lblPNrMitchOW.Location = New System.Drawing.Point(5, 42)
        Me.lblPNrMitchOW.Name = "lblPNrMitchOW"
        Me.lblPNrMitchOW.Size = New System.Drawing.Size(151, 22)
        Me.lblPNrMitchOW.TabIndex = 38
        Me.lblPNrMitchOW.Text = "P-Nr OW am Tisch-Nr 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblSprung
        '
        Me.lblSprung.Location = New System.Drawing.Point(5, 80)
        Me.lblSprung.Name = "lblSprung"
        Me.lblSprung.Size = New System.Drawing.Size(151, 18)
        Me.lblSprung.TabIndex = 49
        Me.lblSprung.Text = "Sprung nach Runde"
        '
        'lblErstRuNi
        '
        Me.lblErstRuNi.Location = New System.Drawing.Point(5, 144)
        Me.lblErstRuNi.Name = "lblErstRuNi"
        Me.lblErstRuNi.Size = New System.Drawing.Size(165, 14)
        Me.lblErstRuNi.TabIndex = 50
        Me.lblErstRuNi.Text = "Die 1. Runde nicht spielen"
        '
        'lblHilfe
        '
        Me.lblHilfe.BackColor = System.Drawing.Color.Transparent
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(945, 130)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(332, 501)
        Me.lblHilfe.TabIndex = 203
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(481, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(513, 31)
        Me.Label5.TabIndex = 218
        Me.Label5.Text = "Paarturnier für Bridgemate vorbereiten"
        '
        'DGVScoreZet
        '
        Me.DGVScoreZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVScoreZet.ColumnHeadersHeight = 40
        Me.DGVScoreZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVScoreZet.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGVScoreZet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGVScoreZet.GridColor = System.Drawing.Color.DarkCyan
        Me.DGVScoreZet.Location = New System.Drawing.Point(49, 636)
        Me.DGVScoreZet.Name = "DGVScoreZet"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGVScoreZet.RowHeadersWidth = 4
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowTemplate.Height = 26
        Me.DGVScoreZet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVScoreZet.Size = New System.Drawing.Size(305, 175)
        Me.DGVScoreZet.TabIndex = 219
        Me.DGVScoreZet.Visible = False
        '
        'Column10
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle12.Format = "N1"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column10.HeaderText = "Pkt NS"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 45
        '
        'Column11
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column11.HeaderText = "P-Nr NS"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 45
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn1.HeaderText = " Score NS"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "P-Nr OW"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Width = 45
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle11.Format = "N1"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.HeaderText = "Pkt OW"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 45
        '
        'DGVSiegliste
        '
        Me.DGVSiegliste.AllowUserToDeleteRows = False
        Me.DGVSiegliste.AllowUserToResizeColumns = False
        Me.DGVSiegliste.AllowUserToResizeRows = False
        Me.DGVSiegliste.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVSiegliste.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVSiegliste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGVSiegliste.ColumnHeadersHeight = 28
        Me.DGVSiegliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Column22, Me.Column23, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.Column26, Me.Column27, Me.Column30, Me.Column2, Me.Column8, Me.Column9})
        Me.DGVSiegliste.GridColor = System.Drawing.Color.DarkSlateGray
        Me.DGVSiegliste.Location = New System.Drawing.Point(357, 663)
        Me.DGVSiegliste.Name = "DGVSiegliste"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVSiegliste.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGVSiegliste.RowHeadersWidth = 4
        Me.DGVSiegliste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVSiegliste.Size = New System.Drawing.Size(580, 148)
        Me.DGVSiegliste.TabIndex = 220
        Me.DGVSiegliste.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Rang"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 45
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "P-Nr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "Namen"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "N1"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Punkte"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn7.Width = 55
        '
        'Column22
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.Format = "N1"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column22.HeaderText = "Aufw."
        Me.Column22.Name = "Column22"
        Me.Column22.Visible = False
        Me.Column22.Width = 45
        '
        'Column23
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "N1"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column23.HeaderText = "Ges-P"
        Me.Column23.Name = "Column23"
        Me.Column23.Visible = False
        Me.Column23.Width = 55
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn8.HeaderText = "%"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn8.Width = 45
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn9.HeaderText = "CP"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn9.Width = 33
        '
        'Column26
        '
        Me.Column26.HeaderText = "DBVID1"
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 40
        '
        'Column27
        '
        Me.Column27.HeaderText = "DBVID2"
        Me.Column27.Name = "Column27"
        Me.Column27.Width = 40
        '
        'Column30
        '
        Me.Column30.HeaderText = "Aussetz"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "SoPkt"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 45
        '
        'Column8
        '
        Me.Column8.HeaderText = "60Pro"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 45
        '
        'Column9
        '
        Me.Column9.HeaderText = "40Pro"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 45
        '
        'DGVTiLaufRunden
        '
        Me.DGVTiLaufRunden.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLaufRunden.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLaufRunden.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLaufRunden.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.DGVTiLaufRunden.Location = New System.Drawing.Point(948, 515)
        Me.DGVTiLaufRunden.Name = "DGVTiLaufRunden"
        Me.DGVTiLaufRunden.RowHeadersWidth = 4
        Me.DGVTiLaufRunden.Size = New System.Drawing.Size(282, 137)
        Me.DGVTiLaufRunden.TabIndex = 221
        Me.DGVTiLaufRunden.Visible = False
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
        'BtmScoreErgebnisse
        '
        Me.BtmScoreErgebnisse.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmScoreErgebnisse.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmScoreErgebnisse.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmScoreErgebnisse.Location = New System.Drawing.Point(936, 238)
        Me.BtmScoreErgebnisse.Name = "BtmScoreErgebnisse"
        Me.BtmScoreErgebnisse.Size = New System.Drawing.Size(300, 92)
        Me.BtmScoreErgebnisse.TabIndex = 222
        Me.BtmScoreErgebnisse.Text = "Ergebnisse vom Server " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "abrufen"
        Me.BtmScoreErgebnisse.UseVisualStyleBackColor = False
        '
        'DGVScoErsZet
        '
        Me.DGVScoErsZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoErsZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVScoErsZet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVScoErsZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column1, Me.ScoreNS, Me.Column3, Me.Column18})
        Me.DGVScoErsZet.Location = New System.Drawing.Point(948, 663)
        Me.DGVScoErsZet.Name = "DGVScoErsZet"
        Me.DGVScoErsZet.RowHeadersWidth = 4
        Me.DGVScoErsZet.Size = New System.Drawing.Size(277, 134)
        Me.DGVScoErsZet.TabIndex = 223
        Me.DGVScoErsZet.Visible = False
        '
        'Column15
        '
        Me.Column15.HeaderText = "MPNS"
        Me.Column15.Name = "Column15"
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column15.Width = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "PNNS"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 45
        '
        'ScoreNS
        '
        Me.ScoreNS.HeaderText = "ScoreNS"
        Me.ScoreNS.Name = "ScoreNS"
        Me.ScoreNS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ScoreNS.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "PNOW"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 45
        '
        'Column18
        '
        Me.Column18.HeaderText = "MPOW"
        Me.Column18.Name = "Column18"
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column18.Width = 50
        '
        'BtmVerteilung
        '
        Me.BtmVerteilung.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmVerteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmVerteilung.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmVerteilung.Location = New System.Drawing.Point(936, 341)
        Me.BtmVerteilung.Name = "BtmVerteilung"
        Me.BtmVerteilung.Size = New System.Drawing.Size(299, 86)
        Me.BtmVerteilung.TabIndex = 224
        Me.BtmVerteilung.Text = "Verteilungen abrufen"
        Me.BtmVerteilung.UseVisualStyleBackColor = False
        '
        'frmBridgematePaar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1277, 823)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.BtmVerteilung)
        Me.Controls.Add(Me.DGVScoErsZet)
        Me.Controls.Add(Me.BtmScoreErgebnisse)
        Me.Controls.Add(Me.DGVTiLaufRunden)
        Me.Controls.Add(Me.DGVSiegliste)
        Me.Controls.Add(Me.DGVScoreZet)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PanHowell)
        Me.Controls.Add(Me.lblTurniername)
        Me.Controls.Add(Me.LiBoTurniere)
        Me.Controls.Add(Me.LiBoLöOrdner)
        Me.Controls.Add(Me.TBTurNam)
        Me.Controls.Add(Me.lblHinweisMitGlListe)
        Me.Controls.Add(Me.BtmGastAuf)
        Me.Controls.Add(Me.BtmBridgemate)
        Me.Controls.Add(Me.DGVTurMGlied)
        Me.Controls.Add(Me.PanMiAbt1Tex)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmBridgematePaar"
        Me.Text = "Paarturnier für Bridgemate bearbeiten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanHowell.ResumeLayout(False)
        Me.PanHowell.PerformLayout()
        Me.PanDoDu.ResumeLayout(False)
        Me.PanDoDu.PerformLayout()
        Me.PanHoMi.ResumeLayout(False)
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanMiAbt1Tex.ResumeLayout(False)
        Me.PanMiAbt1Tex.PerformLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVSiegliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTiLaufRunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVScoErsZet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
