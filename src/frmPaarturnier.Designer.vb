Partial Class frmPaarturnier
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaarturnier))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RBAbtMitchell = New System.Windows.Forms.RadioButton()
        Me.LiBoKopieTur = New System.Windows.Forms.ListBox()
        Me.BtmLoeschen = New System.Windows.Forms.Button()
        Me.lblgetrAbt = New System.Windows.Forms.Label()
        Me.CBGetrAbt = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanDoDu = New System.Windows.Forms.Panel()
        Me.RBdupliz = New System.Windows.Forms.RadioButton()
        Me.RBDoHowell = New System.Windows.Forms.RadioButton()
        Me.TBErstPaNum = New System.Windows.Forms.TextBox()
        Me.lblErstePNr = New System.Windows.Forms.Label()
        Me.TBAnzTisch = New System.Windows.Forms.TextBox()
        Me.lblAnzTisch = New System.Windows.Forms.Label()
        Me.TBFehlPaar = New System.Windows.Forms.TextBox()
        Me.lblFehlPaar = New System.Windows.Forms.Label()
        Me.TBAnzRu = New System.Windows.Forms.TextBox()
        Me.TBAnzBoRu = New System.Windows.Forms.TextBox()
        Me.lblAnzBoRu = New System.Windows.Forms.Label()
        Me.lblAnzRu = New System.Windows.Forms.Label()
        Me.lblTurArt = New System.Windows.Forms.Label()
        Me.PanMiAbt1Tex = New System.Windows.Forms.Panel()
        Me.TBSprungNR = New System.Windows.Forms.TextBox()
        Me.CheBo1RuAbt = New System.Windows.Forms.CheckBox()
        Me.TBScrambleNR = New System.Windows.Forms.TextBox()
        Me.TBMiTiPlOW = New System.Windows.Forms.TextBox()
        Me.TBMiTiplNS = New System.Windows.Forms.TextBox()
        Me.lblScramble = New System.Windows.Forms.Label()
        Me.lblPNrMitchNS = New System.Windows.Forms.Label()
        Me.lblPNrMitchOW = New System.Windows.Forms.Label()
        Me.lblSprung = New System.Windows.Forms.Label()
        Me.lblErstRuNi = New System.Windows.Forms.Label()
        Me.TBAnzAbt = New System.Windows.Forms.TextBox()
        Me.PanHoMi = New System.Windows.Forms.Panel()
        Me.RBAbtHowell = New System.Windows.Forms.RadioButton()
        Me.lblAnzAbtei = New System.Windows.Forms.Label()
        Me.lblxFach = New System.Windows.Forms.Label()
        Me.TBxFach = New System.Windows.Forms.TextBox()
        Me.lblWertung = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBAnzAbtGes = New System.Windows.Forms.TextBox()
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.BtmWeiter = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinTurnierKomplettLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuturnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorhandenesTurnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NächsterDurchgangToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinTurnierVomStickÜbernehmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartlisteDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaufkartenErstellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanPaarAufNamRahmen = New System.Windows.Forms.Panel()
        Me.RBNurTurdat = New System.Windows.Forms.RadioButton()
        Me.RBNurNam = New System.Windows.Forms.RadioButton()
        Me.RBPNrMitNam = New System.Windows.Forms.RadioButton()
        Me.RBNamAutoNr = New System.Windows.Forms.RadioButton()
        Me.LiBoTurniere = New System.Windows.Forms.ListBox()
        Me.LiBoLöOrdner = New System.Windows.Forms.ListBox()
        Me.BtmTurDatEing = New System.Windows.Forms.Button()
        Me.Btmaender = New System.Windows.Forms.Button()
        Me.BtmGastAuf = New System.Windows.Forms.Button()
        Me.BtmBridgemate = New System.Windows.Forms.Button()
        Me.DGVTurMGlied = New System.Windows.Forms.DataGridView()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DBVID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanHowell = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTurniername = New System.Windows.Forms.Label()
        Me.TBTurNam = New System.Windows.Forms.TextBox()
        Me.lblHinweisMitGlListe = New System.Windows.Forms.Label()
        Me.PanPaarEingabe = New System.Windows.Forms.Panel()
        Me.DGVStartPaare = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblPaarNr = New System.Windows.Forms.Label()
        Me.CBNam2 = New System.Windows.Forms.ComboBox()
        Me.CBNam1 = New System.Windows.Forms.ComboBox()
        Me.TBPaarNr = New System.Windows.Forms.TextBox()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblStartliste = New System.Windows.Forms.Label()
        Me.PanTiAusw = New System.Windows.Forms.Panel()
        Me.RBMehrAbt = New System.Windows.Forms.RadioButton()
        Me.BtmPanok = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RBFePa = New System.Windows.Forms.RadioButton()
        Me.RBTiZahl = New System.Windows.Forms.RadioButton()
        Me.RBPaarEing = New System.Windows.Forms.RadioButton()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.DGVScoreZet = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVTiLauf = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVMitglieder = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtmBMDatVorh = New System.Windows.Forms.Button()
        Me.PanDoDu.SuspendLayout()
        Me.PanMiAbt1Tex.SuspendLayout()
        Me.PanHoMi.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.PanPaarAufNamRahmen.SuspendLayout()
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanHowell.SuspendLayout()
        Me.PanPaarEingabe.SuspendLayout()
        CType(Me.DGVStartPaare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanTiAusw.SuspendLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMitglieder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'LiBoKopieTur
        '
        Me.LiBoKopieTur.BackColor = System.Drawing.Color.Linen
        Me.LiBoKopieTur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoKopieTur.FormattingEnabled = True
        Me.LiBoKopieTur.ItemHeight = 15
        Me.LiBoKopieTur.Location = New System.Drawing.Point(706, 30)
        Me.LiBoKopieTur.Name = "LiBoKopieTur"
        Me.LiBoKopieTur.Size = New System.Drawing.Size(161, 19)
        Me.LiBoKopieTur.Sorted = True
        Me.LiBoKopieTur.TabIndex = 182
        Me.LiBoKopieTur.Visible = False
        '
        'BtmLoeschen
        '
        Me.BtmLoeschen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLoeschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLoeschen.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLoeschen.Location = New System.Drawing.Point(466, 256)
        Me.BtmLoeschen.Name = "BtmLoeschen"
        Me.BtmLoeschen.Size = New System.Drawing.Size(195, 44)
        Me.BtmLoeschen.TabIndex = 188
        Me.BtmLoeschen.Text = "Markierte Zeile löschen"
        Me.BtmLoeschen.UseVisualStyleBackColor = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(157, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "von"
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
        'TBAnzTisch
        '
        Me.TBAnzTisch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzTisch.Location = New System.Drawing.Point(195, 131)
        Me.TBAnzTisch.Name = "TBAnzTisch"
        Me.TBAnzTisch.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzTisch.TabIndex = 57
        Me.TBAnzTisch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TBFehlPaar
        '
        Me.TBFehlPaar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFehlPaar.Location = New System.Drawing.Point(195, 233)
        Me.TBFehlPaar.Name = "TBFehlPaar"
        Me.TBFehlPaar.Size = New System.Drawing.Size(35, 24)
        Me.TBFehlPaar.TabIndex = 61
        Me.TBFehlPaar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'lblAnzBoRu
        '
        Me.lblAnzBoRu.AutoSize = True
        Me.lblAnzBoRu.Location = New System.Drawing.Point(16, 203)
        Me.lblAnzBoRu.Name = "lblAnzBoRu"
        Me.lblAnzBoRu.Size = New System.Drawing.Size(160, 16)
        Me.lblAnzBoRu.TabIndex = 63
        Me.lblAnzBoRu.Text = "Anzahl Boards pro Runde:"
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
        Me.PanMiAbt1Tex.Location = New System.Drawing.Point(677, 470)
        Me.PanMiAbt1Tex.Name = "PanMiAbt1Tex"
        Me.PanMiAbt1Tex.Size = New System.Drawing.Size(239, 194)
        Me.PanMiAbt1Tex.TabIndex = 51
        Me.PanMiAbt1Tex.Visible = False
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
        'CheBo1RuAbt
        '
        Me.CheBo1RuAbt.AutoSize = True
        Me.CheBo1RuAbt.Location = New System.Drawing.Point(196, 146)
        Me.CheBo1RuAbt.Name = "CheBo1RuAbt"
        Me.CheBo1RuAbt.Size = New System.Drawing.Size(15, 14)
        Me.CheBo1RuAbt.TabIndex = 56
        Me.CheBo1RuAbt.UseVisualStyleBackColor = True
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
        'TBAnzAbt
        '
        Me.TBAnzAbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzAbt.Location = New System.Drawing.Point(113, 10)
        Me.TBAnzAbt.Name = "TBAnzAbt"
        Me.TBAnzAbt.Size = New System.Drawing.Size(35, 24)
        Me.TBAnzAbt.TabIndex = 6
        Me.TBAnzAbt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'lblAnzAbtei
        '
        Me.lblAnzAbtei.AutoSize = True
        Me.lblAnzAbtei.Location = New System.Drawing.Point(16, 15)
        Me.lblAnzAbtei.Name = "lblAnzAbtei"
        Me.lblAnzAbtei.Size = New System.Drawing.Size(62, 16)
        Me.lblAnzAbtei.TabIndex = 11
        Me.lblAnzAbtei.Text = "Abteilung"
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
        'TBxFach
        '
        Me.TBxFach.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBxFach.Location = New System.Drawing.Point(196, 95)
        Me.TBxFach.Name = "TBxFach"
        Me.TBxFach.Size = New System.Drawing.Size(35, 24)
        Me.TBxFach.TabIndex = 7
        Me.TBxFach.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(233, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Abteilungen"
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
        'lblHilfe
        '
        Me.lblHilfe.BackColor = System.Drawing.Color.Transparent
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(1049, 57)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(357, 696)
        Me.lblHilfe.TabIndex = 177
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'BtmWeiter
        '
        Me.BtmWeiter.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmWeiter.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmWeiter.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmWeiter.Location = New System.Drawing.Point(466, 601)
        Me.BtmWeiter.Name = "BtmWeiter"
        Me.BtmWeiter.Size = New System.Drawing.Size(195, 98)
        Me.BtmWeiter.TabIndex = 167
        Me.BtmWeiter.Text = "W e i t e r " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scoreeingabe"
        Me.BtmWeiter.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.NeuturnierToolStripMenuItem, Me.VorhandenesTurnierToolStripMenuItem, Me.NächsterDurchgangToolStripMenuItem1, Me.EinTurnierVomStickÜbernehmenToolStripMenuItem, Me.StartlisteDruckenToolStripMenuItem, Me.LaufkartenErstellenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1406, 24)
        Me.MenuStrip1.TabIndex = 164
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinTurnierKomplettLöschenToolStripMenuItem, Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'EinTurnierKomplettLöschenToolStripMenuItem
        '
        Me.EinTurnierKomplettLöschenToolStripMenuItem.Name = "EinTurnierKomplettLöschenToolStripMenuItem"
        Me.EinTurnierKomplettLöschenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.EinTurnierKomplettLöschenToolStripMenuItem.Text = "Ein Turnier komplett löschen"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.SchließenToolStripMenuItem.Text = "Seite schließen"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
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
        'NächsterDurchgangToolStripMenuItem1
        '
        Me.NächsterDurchgangToolStripMenuItem1.Name = "NächsterDurchgangToolStripMenuItem1"
        Me.NächsterDurchgangToolStripMenuItem1.Size = New System.Drawing.Size(128, 20)
        Me.NächsterDurchgangToolStripMenuItem1.Text = "Nächster Durchgang"
        '
        'EinTurnierVomStickÜbernehmenToolStripMenuItem
        '
        Me.EinTurnierVomStickÜbernehmenToolStripMenuItem.Name = "EinTurnierVomStickÜbernehmenToolStripMenuItem"
        Me.EinTurnierVomStickÜbernehmenToolStripMenuItem.Size = New System.Drawing.Size(202, 20)
        Me.EinTurnierVomStickÜbernehmenToolStripMenuItem.Text = "Ein Turnier vom Stick übernehmen"
        '
        'StartlisteDruckenToolStripMenuItem
        '
        Me.StartlisteDruckenToolStripMenuItem.Name = "StartlisteDruckenToolStripMenuItem"
        Me.StartlisteDruckenToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.StartlisteDruckenToolStripMenuItem.Text = "Startliste drucken"
        '
        'LaufkartenErstellenToolStripMenuItem
        '
        Me.LaufkartenErstellenToolStripMenuItem.Name = "LaufkartenErstellenToolStripMenuItem"
        Me.LaufkartenErstellenToolStripMenuItem.Size = New System.Drawing.Size(122, 20)
        Me.LaufkartenErstellenToolStripMenuItem.Text = "Laufkarten erstellen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'PanPaarAufNamRahmen
        '
        Me.PanPaarAufNamRahmen.Controls.Add(Me.RBNurTurdat)
        Me.PanPaarAufNamRahmen.Controls.Add(Me.RBNurNam)
        Me.PanPaarAufNamRahmen.Controls.Add(Me.RBPNrMitNam)
        Me.PanPaarAufNamRahmen.Controls.Add(Me.RBNamAutoNr)
        Me.PanPaarAufNamRahmen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PanPaarAufNamRahmen.Location = New System.Drawing.Point(469, 45)
        Me.PanPaarAufNamRahmen.Name = "PanPaarAufNamRahmen"
        Me.PanPaarAufNamRahmen.Size = New System.Drawing.Size(323, 90)
        Me.PanPaarAufNamRahmen.TabIndex = 165
        '
        'RBNurTurdat
        '
        Me.RBNurTurdat.AutoSize = True
        Me.RBNurTurdat.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBNurTurdat.ForeColor = System.Drawing.SystemColors.Window
        Me.RBNurTurdat.Location = New System.Drawing.Point(3, 66)
        Me.RBNurTurdat.Name = "RBNurTurdat"
        Me.RBNurTurdat.Size = New System.Drawing.Size(174, 20)
        Me.RBNurTurdat.TabIndex = 6
        Me.RBNurTurdat.TabStop = True
        Me.RBNurTurdat.Text = "Nur Turnierdaten eingeben"
        Me.RBNurTurdat.UseVisualStyleBackColor = True
        '
        'RBNurNam
        '
        Me.RBNurNam.AutoSize = True
        Me.RBNurNam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBNurNam.ForeColor = System.Drawing.SystemColors.Window
        Me.RBNurNam.Location = New System.Drawing.Point(3, 45)
        Me.RBNurNam.Name = "RBNurNam"
        Me.RBNurNam.Size = New System.Drawing.Size(273, 19)
        Me.RBNurNam.TabIndex = 5
        Me.RBNurNam.TabStop = True
        Me.RBNurNam.Text = "Nur Namen eingeben und später die Paar Nr."
        Me.RBNurNam.UseVisualStyleBackColor = True
        '
        'RBPNrMitNam
        '
        Me.RBPNrMitNam.AutoSize = True
        Me.RBPNrMitNam.Checked = True
        Me.RBPNrMitNam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBPNrMitNam.ForeColor = System.Drawing.SystemColors.Window
        Me.RBPNrMitNam.Location = New System.Drawing.Point(3, 6)
        Me.RBPNrMitNam.Name = "RBPNrMitNam"
        Me.RBPNrMitNam.Size = New System.Drawing.Size(193, 19)
        Me.RBPNrMitNam.TabIndex = 4
        Me.RBPNrMitNam.TabStop = True
        Me.RBPNrMitNam.Text = "Paar-Nr. und Namen eingeben"
        Me.RBPNrMitNam.UseVisualStyleBackColor = True
        '
        'RBNamAutoNr
        '
        Me.RBNamAutoNr.AutoSize = True
        Me.RBNamAutoNr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBNamAutoNr.ForeColor = System.Drawing.SystemColors.Window
        Me.RBNamAutoNr.Location = New System.Drawing.Point(3, 25)
        Me.RBNamAutoNr.Name = "RBNamAutoNr"
        Me.RBNamAutoNr.Size = New System.Drawing.Size(319, 19)
        Me.RBNamAutoNr.TabIndex = 0
        Me.RBNamAutoNr.Text = "Paar-Nr automatisch fortlaufend mit Namen eingeben"
        Me.RBNamAutoNr.UseVisualStyleBackColor = True
        '
        'LiBoTurniere
        '
        Me.LiBoTurniere.BackColor = System.Drawing.Color.Linen
        Me.LiBoTurniere.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoTurniere.FormattingEnabled = True
        Me.LiBoTurniere.HorizontalScrollbar = True
        Me.LiBoTurniere.ItemHeight = 15
        Me.LiBoTurniere.Location = New System.Drawing.Point(807, 55)
        Me.LiBoTurniere.Name = "LiBoTurniere"
        Me.LiBoTurniere.Size = New System.Drawing.Size(174, 634)
        Me.LiBoTurniere.Sorted = True
        Me.LiBoTurniere.TabIndex = 180
        Me.LiBoTurniere.Visible = False
        '
        'LiBoLöOrdner
        '
        Me.LiBoLöOrdner.BackColor = System.Drawing.Color.Linen
        Me.LiBoLöOrdner.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoLöOrdner.FormattingEnabled = True
        Me.LiBoLöOrdner.ItemHeight = 15
        Me.LiBoLöOrdner.Location = New System.Drawing.Point(10, 37)
        Me.LiBoLöOrdner.Name = "LiBoLöOrdner"
        Me.LiBoLöOrdner.Size = New System.Drawing.Size(175, 64)
        Me.LiBoLöOrdner.Sorted = True
        Me.LiBoLöOrdner.TabIndex = 181
        Me.LiBoLöOrdner.Visible = False
        '
        'BtmTurDatEing
        '
        Me.BtmTurDatEing.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmTurDatEing.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmTurDatEing.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmTurDatEing.Location = New System.Drawing.Point(466, 317)
        Me.BtmTurDatEing.Name = "BtmTurDatEing"
        Me.BtmTurDatEing.Size = New System.Drawing.Size(195, 90)
        Me.BtmTurDatEing.TabIndex = 168
        Me.BtmTurDatEing.Text = "Paareingabe beenden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " und" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tu" & _
            "rnierdaten eingeben"
        Me.BtmTurDatEing.UseVisualStyleBackColor = False
        '
        'Btmaender
        '
        Me.Btmaender.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Btmaender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmaender.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmaender.Location = New System.Drawing.Point(466, 206)
        Me.Btmaender.Name = "Btmaender"
        Me.Btmaender.Size = New System.Drawing.Size(195, 44)
        Me.Btmaender.TabIndex = 187
        Me.Btmaender.Text = "Markierte Zeile ändern"
        Me.Btmaender.UseVisualStyleBackColor = False
        '
        'BtmGastAuf
        '
        Me.BtmGastAuf.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmGastAuf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmGastAuf.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmGastAuf.Location = New System.Drawing.Point(466, 135)
        Me.BtmGastAuf.Name = "BtmGastAuf"
        Me.BtmGastAuf.Size = New System.Drawing.Size(195, 43)
        Me.BtmGastAuf.TabIndex = 185
        Me.BtmGastAuf.Text = "Einen Gast aufnehmen"
        Me.BtmGastAuf.UseVisualStyleBackColor = False
        '
        'BtmBridgemate
        '
        Me.BtmBridgemate.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBridgemate.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBridgemate.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBridgemate.Location = New System.Drawing.Point(466, 515)
        Me.BtmBridgemate.Name = "BtmBridgemate"
        Me.BtmBridgemate.Size = New System.Drawing.Size(195, 82)
        Me.BtmBridgemate.TabIndex = 183
        Me.BtmBridgemate.Text = "Bridgemate starten"
        Me.BtmBridgemate.UseVisualStyleBackColor = False
        Me.BtmBridgemate.Visible = False
        '
        'DGVTurMGlied
        '
        Me.DGVTurMGlied.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTurMGlied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column12, Me.Column13, Me.Column17, Me.DBVID})
        Me.DGVTurMGlied.Location = New System.Drawing.Point(472, 705)
        Me.DGVTurMGlied.Name = "DGVTurMGlied"
        Me.DGVTurMGlied.RowHeadersWidth = 4
        Me.DGVTurMGlied.Size = New System.Drawing.Size(256, 61)
        Me.DGVTurMGlied.TabIndex = 170
        Me.DGVTurMGlied.Visible = False
        '
        'Column14
        '
        Me.Column14.HeaderText = "lfdNr"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 32
        '
        'Column12
        '
        Me.Column12.HeaderText = "Anrede"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 45
        '
        'Column13
        '
        Me.Column13.HeaderText = "Name"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        '
        'Column17
        '
        Me.Column17.HeaderText = "Vorname"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 55
        '
        'DBVID
        '
        Me.DBVID.HeaderText = "DBVID"
        Me.DBVID.Name = "DBVID"
        Me.DBVID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DBVID.Width = 45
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
        Me.PanHowell.Location = New System.Drawing.Point(667, 167)
        Me.PanHowell.Name = "PanHowell"
        Me.PanHowell.Size = New System.Drawing.Size(314, 304)
        Me.PanHowell.TabIndex = 190
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(683, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(291, 28)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "T u r n i e r d a t e n"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTurniername
        '
        Me.lblTurniername.AutoSize = True
        Me.lblTurniername.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurniername.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurniername.Location = New System.Drawing.Point(177, 37)
        Me.lblTurniername.Name = "lblTurniername"
        Me.lblTurniername.Size = New System.Drawing.Size(90, 17)
        Me.lblTurniername.TabIndex = 192
        Me.lblTurniername.Text = "Turniername"
        Me.lblTurniername.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBTurNam
        '
        Me.TBTurNam.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTurNam.Location = New System.Drawing.Point(10, 57)
        Me.TBTurNam.Name = "TBTurNam"
        Me.TBTurNam.Size = New System.Drawing.Size(422, 26)
        Me.TBTurNam.TabIndex = 193
        Me.TBTurNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHinweisMitGlListe
        '
        Me.lblHinweisMitGlListe.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblHinweisMitGlListe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisMitGlListe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHinweisMitGlListe.Location = New System.Drawing.Point(12, 90)
        Me.lblHinweisMitGlListe.Name = "lblHinweisMitGlListe"
        Me.lblHinweisMitGlListe.Size = New System.Drawing.Size(420, 16)
        Me.lblHinweisMitGlListe.TabIndex = 194
        Me.lblHinweisMitGlListe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanPaarEingabe
        '
        Me.PanPaarEingabe.Controls.Add(Me.DGVStartPaare)
        Me.PanPaarEingabe.Controls.Add(Me.lblPaarNr)
        Me.PanPaarEingabe.Controls.Add(Me.CBNam2)
        Me.PanPaarEingabe.Controls.Add(Me.CBNam1)
        Me.PanPaarEingabe.Controls.Add(Me.TBPaarNr)
        Me.PanPaarEingabe.Controls.Add(Me.lblName1)
        Me.PanPaarEingabe.Controls.Add(Me.lblName2)
        Me.PanPaarEingabe.Controls.Add(Me.lblStartliste)
        Me.PanPaarEingabe.Location = New System.Drawing.Point(10, 115)
        Me.PanPaarEingabe.Name = "PanPaarEingabe"
        Me.PanPaarEingabe.Size = New System.Drawing.Size(453, 651)
        Me.PanPaarEingabe.TabIndex = 195
        '
        'DGVStartPaare
        '
        Me.DGVStartPaare.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVStartPaare.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVStartPaare.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGVStartPaare.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVStartPaare.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column18, Me.Column19})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVStartPaare.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGVStartPaare.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGVStartPaare.Location = New System.Drawing.Point(5, 89)
        Me.DGVStartPaare.Name = "DGVStartPaare"
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVStartPaare.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DGVStartPaare.RowHeadersWidth = 4
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        Me.DGVStartPaare.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DGVStartPaare.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVStartPaare.Size = New System.Drawing.Size(445, 549)
        Me.DGVStartPaare.TabIndex = 197
        '
        'Column1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column1.HeaderText = "P-Nr"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column1.Width = 40
        '
        'Column2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column2.HeaderText = "Paarnamen"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2.Width = 290
        '
        'Column18
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column18.HeaderText = "ID 1"
        Me.Column18.Name = "Column18"
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column18.Width = 45
        '
        'Column19
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column19.HeaderText = "ID 2"
        Me.Column19.Name = "Column19"
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column19.Width = 45
        '
        'lblPaarNr
        '
        Me.lblPaarNr.AutoSize = True
        Me.lblPaarNr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaarNr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPaarNr.Location = New System.Drawing.Point(5, 10)
        Me.lblPaarNr.Name = "lblPaarNr"
        Me.lblPaarNr.Size = New System.Drawing.Size(46, 14)
        Me.lblPaarNr.TabIndex = 194
        Me.lblPaarNr.Text = "Paar-Nr."
        '
        'CBNam2
        '
        Me.CBNam2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CBNam2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBNam2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBNam2.FormattingEnabled = True
        Me.CBNam2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBNam2.Location = New System.Drawing.Point(246, 26)
        Me.CBNam2.MaxDropDownItems = 30
        Me.CBNam2.Name = "CBNam2"
        Me.CBNam2.Size = New System.Drawing.Size(184, 24)
        Me.CBNam2.Sorted = True
        Me.CBNam2.TabIndex = 196
        '
        'CBNam1
        '
        Me.CBNam1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.CBNam1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBNam1.BackColor = System.Drawing.SystemColors.Window
        Me.CBNam1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBNam1.FormattingEnabled = True
        Me.CBNam1.IntegralHeight = False
        Me.CBNam1.Location = New System.Drawing.Point(55, 26)
        Me.CBNam1.MaxDropDownItems = 30
        Me.CBNam1.Name = "CBNam1"
        Me.CBNam1.Size = New System.Drawing.Size(184, 24)
        Me.CBNam1.TabIndex = 195
        '
        'TBPaarNr
        '
        Me.TBPaarNr.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TBPaarNr.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPaarNr.Location = New System.Drawing.Point(6, 26)
        Me.TBPaarNr.Name = "TBPaarNr"
        Me.TBPaarNr.Size = New System.Drawing.Size(43, 25)
        Me.TBPaarNr.TabIndex = 193
        Me.TBPaarNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.ForeColor = System.Drawing.SystemColors.Window
        Me.lblName1.Location = New System.Drawing.Point(55, 10)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(47, 13)
        Me.lblName1.TabIndex = 191
        Me.lblName1.Text = "1. Name"
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblName2.ForeColor = System.Drawing.SystemColors.Window
        Me.lblName2.Location = New System.Drawing.Point(246, 11)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(47, 13)
        Me.lblName2.TabIndex = 192
        Me.lblName2.Text = "2. Name"
        '
        'lblStartliste
        '
        Me.lblStartliste.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStartliste.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartliste.ForeColor = System.Drawing.SystemColors.Window
        Me.lblStartliste.Location = New System.Drawing.Point(5, 59)
        Me.lblStartliste.Name = "lblStartliste"
        Me.lblStartliste.Size = New System.Drawing.Size(425, 26)
        Me.lblStartliste.TabIndex = 190
        Me.lblStartliste.Text = "S t a r t l i s t e "
        Me.lblStartliste.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanTiAusw
        '
        Me.PanTiAusw.BackColor = System.Drawing.Color.SlateGray
        Me.PanTiAusw.Controls.Add(Me.RBMehrAbt)
        Me.PanTiAusw.Controls.Add(Me.BtmPanok)
        Me.PanTiAusw.Controls.Add(Me.Label4)
        Me.PanTiAusw.Controls.Add(Me.RBFePa)
        Me.PanTiAusw.Controls.Add(Me.RBTiZahl)
        Me.PanTiAusw.Controls.Add(Me.RBPaarEing)
        Me.PanTiAusw.Location = New System.Drawing.Point(1003, 227)
        Me.PanTiAusw.Name = "PanTiAusw"
        Me.PanTiAusw.Size = New System.Drawing.Size(270, 206)
        Me.PanTiAusw.TabIndex = 196
        Me.PanTiAusw.Visible = False
        '
        'RBMehrAbt
        '
        Me.RBMehrAbt.AutoSize = True
        Me.RBMehrAbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBMehrAbt.ForeColor = System.Drawing.SystemColors.Window
        Me.RBMehrAbt.Location = New System.Drawing.Point(16, 138)
        Me.RBMehrAbt.Name = "RBMehrAbt"
        Me.RBMehrAbt.Size = New System.Drawing.Size(209, 22)
        Me.RBMehrAbt.TabIndex = 5
        Me.RBMehrAbt.TabStop = True
        Me.RBMehrAbt.Text = "Es gibt mehrere Abteilungen"
        Me.RBMehrAbt.UseVisualStyleBackColor = True
        '
        'BtmPanok
        '
        Me.BtmPanok.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmPanok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmPanok.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmPanok.Location = New System.Drawing.Point(16, 170)
        Me.BtmPanok.Name = "BtmPanok"
        Me.BtmPanok.Size = New System.Drawing.Size(53, 30)
        Me.BtmPanok.TabIndex = 4
        Me.BtmPanok.Text = "ok"
        Me.BtmPanok.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(13, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(254, 48)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Startpaare und Tischzahl stimmen nicht überein, was möchten Sie tun?"
        '
        'RBFePa
        '
        Me.RBFePa.Checked = True
        Me.RBFePa.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBFePa.ForeColor = System.Drawing.SystemColors.Window
        Me.RBFePa.Location = New System.Drawing.Point(16, 105)
        Me.RBFePa.Name = "RBFePa"
        Me.RBFePa.Size = New System.Drawing.Size(251, 31)
        Me.RBFePa.TabIndex = 2
        Me.RBFePa.TabStop = True
        Me.RBFePa.Text = "Später ein Fehlpaar eingeben"
        Me.RBFePa.UseVisualStyleBackColor = True
        '
        'RBTiZahl
        '
        Me.RBTiZahl.AutoSize = True
        Me.RBTiZahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTiZahl.ForeColor = System.Drawing.SystemColors.Window
        Me.RBTiZahl.Location = New System.Drawing.Point(16, 82)
        Me.RBTiZahl.Name = "RBTiZahl"
        Me.RBTiZahl.Size = New System.Drawing.Size(164, 22)
        Me.RBTiZahl.TabIndex = 1
        Me.RBTiZahl.Text = "Die Tischzahl ändern"
        Me.RBTiZahl.UseVisualStyleBackColor = True
        '
        'RBPaarEing
        '
        Me.RBPaarEing.AutoSize = True
        Me.RBPaarEing.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBPaarEing.ForeColor = System.Drawing.SystemColors.Window
        Me.RBPaarEing.Location = New System.Drawing.Point(16, 54)
        Me.RBPaarEing.Name = "RBPaarEing"
        Me.RBPaarEing.Size = New System.Drawing.Size(181, 22)
        Me.RBPaarEing.TabIndex = 0
        Me.RBPaarEing.Text = "Die Startliste bearbeiten"
        Me.RBPaarEing.UseVisualStyleBackColor = True
        '
        'DGVScoreZet
        '
        Me.DGVScoreZet.AllowUserToDeleteRows = False
        Me.DGVScoreZet.AllowUserToOrderColumns = True
        Me.DGVScoreZet.AllowUserToResizeColumns = False
        Me.DGVScoreZet.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGVScoreZet.ColumnHeadersHeight = 40
        Me.DGVScoreZet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVScoreZet.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGVScoreZet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGVScoreZet.GridColor = System.Drawing.Color.DarkSlateGray
        Me.DGVScoreZet.Location = New System.Drawing.Point(734, 705)
        Me.DGVScoreZet.Name = "DGVScoreZet"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVScoreZet.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGVScoreZet.RowHeadersWidth = 4
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVScoreZet.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVScoreZet.RowTemplate.Height = 26
        Me.DGVScoreZet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVScoreZet.Size = New System.Drawing.Size(305, 95)
        Me.DGVScoreZet.TabIndex = 198
        Me.DGVScoreZet.Visible = False
        '
        'Column10
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle1.Format = "N1"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column10.HeaderText = "Pkt NS"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 45
        '
        'Column11
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column11.HeaderText = "P-Nr NS"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 45
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Format = "N1"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Pkt OW"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 45
        '
        'DGVTiLauf
        '
        Me.DGVTiLauf.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLauf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLauf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLauf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.DGVTiLauf.Location = New System.Drawing.Point(1045, 705)
        Me.DGVTiLauf.Name = "DGVTiLauf"
        Me.DGVTiLauf.RowHeadersWidth = 4
        Me.DGVTiLauf.Size = New System.Drawing.Size(282, 68)
        Me.DGVTiLauf.TabIndex = 198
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
        'DGVMitglieder
        '
        Me.DGVMitglieder.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMitglieder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVMitglieder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMitglieder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column4})
        Me.DGVMitglieder.Location = New System.Drawing.Point(112, 772)
        Me.DGVMitglieder.Name = "DGVMitglieder"
        Me.DGVMitglieder.RowHeadersWidth = 4
        Me.DGVMitglieder.Size = New System.Drawing.Size(246, 68)
        Me.DGVMitglieder.TabIndex = 199
        Me.DGVMitglieder.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "lfdNr"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'Column4
        '
        Me.Column4.HeaderText = "DBVID"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        '
        'BtmBMDatVorh
        '
        Me.BtmBMDatVorh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBMDatVorh.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBMDatVorh.Location = New System.Drawing.Point(466, 438)
        Me.BtmBMDatVorh.Name = "BtmBMDatVorh"
        Me.BtmBMDatVorh.Size = New System.Drawing.Size(195, 75)
        Me.BtmBMDatVorh.TabIndex = 200
        Me.BtmBMDatVorh.Text = "Vorhandene Ergebnisse von Bridgemate abrufen"
        Me.BtmBMDatVorh.UseVisualStyleBackColor = False
        Me.BtmBMDatVorh.Visible = False
        '
        'frmPaarturnier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1261, 827)
        Me.Controls.Add(Me.BtmBMDatVorh)
        Me.Controls.Add(Me.DGVMitglieder)
        Me.Controls.Add(Me.LiBoTurniere)
        Me.Controls.Add(Me.DGVTiLauf)
        Me.Controls.Add(Me.DGVScoreZet)
        Me.Controls.Add(Me.LiBoKopieTur)
        Me.Controls.Add(Me.LiBoLöOrdner)
        Me.Controls.Add(Me.PanTiAusw)
        Me.Controls.Add(Me.PanMiAbt1Tex)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PanHowell)
        Me.Controls.Add(Me.PanPaarEingabe)
        Me.Controls.Add(Me.lblTurniername)
        Me.Controls.Add(Me.TBTurNam)
        Me.Controls.Add(Me.lblHinweisMitGlListe)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.BtmLoeschen)
        Me.Controls.Add(Me.BtmWeiter)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PanPaarAufNamRahmen)
        Me.Controls.Add(Me.BtmTurDatEing)
        Me.Controls.Add(Me.Btmaender)
        Me.Controls.Add(Me.BtmGastAuf)
        Me.Controls.Add(Me.BtmBridgemate)
        Me.Controls.Add(Me.DGVTurMGlied)
        Me.Name = "frmPaarturnier"
        Me.Text = "Paarturniere vorbereiten - Aufnahme der Namen und Turnierdaten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanDoDu.ResumeLayout(False)
        Me.PanDoDu.PerformLayout()
        Me.PanMiAbt1Tex.ResumeLayout(False)
        Me.PanMiAbt1Tex.PerformLayout()
        Me.PanHoMi.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanPaarAufNamRahmen.ResumeLayout(False)
        Me.PanPaarAufNamRahmen.PerformLayout()
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanHowell.ResumeLayout(False)
        Me.PanHowell.PerformLayout()
        Me.PanPaarEingabe.ResumeLayout(False)
        Me.PanPaarEingabe.PerformLayout()
        CType(Me.DGVStartPaare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanTiAusw.ResumeLayout(False)
        Me.PanTiAusw.PerformLayout()
        CType(Me.DGVScoreZet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMitglieder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
