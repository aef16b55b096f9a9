<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCPTurnierspalte
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCPTurnierspalte))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVIDCPSam = New System.Windows.Forms.DataGridView()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtmSpaltUeb = New System.Windows.Forms.Button()
        Me.Btmuebernehm = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DGVCPPunkte = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBxfach = New System.Windows.Forms.TextBox()
        Me.TBTurArtTi = New System.Windows.Forms.TextBox()
        Me.lblXFach = New System.Windows.Forms.Label()
        Me.lblTurBezTi = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TBCP = New System.Windows.Forms.TextBox()
        Me.TBPlatz = New System.Windows.Forms.TextBox()
        Me.TBIDDBV = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBTurDat = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BtmAender = New System.Windows.Forms.Button()
        Me.BtmLoesch = New System.Windows.Forms.Button()
        CType(Me.DGVIDCPSam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCPPunkte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHilfe
        '
        Me.lblHilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(1039, 64)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(306, 267)
        Me.lblHilfe.TabIndex = 37
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'Column6
        '
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column6.HeaderText = "DBVID"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 55
        '
        'Column5
        '
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column5.HeaderText = "Vorname"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 70
        '
        'Column1
        '
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        '
        'DGVIDCPSam
        '
        Me.DGVIDCPSam.AllowUserToResizeColumns = False
        Me.DGVIDCPSam.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVIDCPSam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVIDCPSam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVIDCPSam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column5, Me.Column6})
        Me.DGVIDCPSam.Location = New System.Drawing.Point(81, 64)
        Me.DGVIDCPSam.Name = "DGVIDCPSam"
        Me.DGVIDCPSam.RowHeadersWidth = 4
        Me.DGVIDCPSam.Size = New System.Drawing.Size(262, 750)
        Me.DGVIDCPSam.TabIndex = 35
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'SeiteSchließenToolStripMenuItem
        '
        Me.SeiteSchließenToolStripMenuItem.Name = "SeiteSchließenToolStripMenuItem"
        Me.SeiteSchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SeiteSchließenToolStripMenuItem.Text = "Seite schließen"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeiteSchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Window
        Me.Label10.Location = New System.Drawing.Point(77, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 23)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "DBVID für CP-Sammler"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmSpaltUeb
        '
        Me.BtmSpaltUeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSpaltUeb.Location = New System.Drawing.Point(990, 556)
        Me.BtmSpaltUeb.Name = "BtmSpaltUeb"
        Me.BtmSpaltUeb.Size = New System.Drawing.Size(207, 57)
        Me.BtmSpaltUeb.TabIndex = 33
        Me.BtmSpaltUeb.Text = "Die gesamte Spalte übernehmen"
        Me.BtmSpaltUeb.UseVisualStyleBackColor = False
        '
        'Btmuebernehm
        '
        Me.Btmuebernehm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmuebernehm.Location = New System.Drawing.Point(758, 426)
        Me.Btmuebernehm.Name = "Btmuebernehm"
        Me.Btmuebernehm.Size = New System.Drawing.Size(207, 34)
        Me.Btmuebernehm.TabIndex = 32
        Me.Btmuebernehm.Text = "CP-Sammler Übernehmen"
        Me.Btmuebernehm.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(756, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 48)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "z.B. T 2 = 2 Tische Team"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Window
        Me.Label7.Location = New System.Drawing.Point(765, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 16)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "TT.MM."
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(702, 458)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 23)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Punkte"
        '
        'DGVCPPunkte
        '
        Me.DGVCPPunkte.AllowUserToResizeColumns = False
        Me.DGVCPPunkte.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVCPPunkte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVCPPunkte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCPPunkte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4})
        Me.DGVCPPunkte.Location = New System.Drawing.Point(566, 495)
        Me.DGVCPPunkte.Name = "DGVCPPunkte"
        Me.DGVCPPunkte.RowHeadersWidth = 4
        Me.DGVCPPunkte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVCPPunkte.Size = New System.Drawing.Size(188, 290)
        Me.DGVCPPunkte.TabIndex = 21
        '
        'Column2
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column2.HeaderText = "DBVID"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column3.HeaderText = "Platz"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 50
        '
        'Column4
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column4.HeaderText = "Punkte"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        '
        'TBxfach
        '
        Me.TBxfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBxfach.Location = New System.Drawing.Point(697, 315)
        Me.TBxfach.Name = "TBxfach"
        Me.TBxfach.Size = New System.Drawing.Size(35, 26)
        Me.TBxfach.TabIndex = 22
        Me.TBxfach.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBTurArtTi
        '
        Me.TBTurArtTi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTurArtTi.Location = New System.Drawing.Point(697, 273)
        Me.TBTurArtTi.Name = "TBTurArtTi"
        Me.TBTurArtTi.Size = New System.Drawing.Size(45, 26)
        Me.TBTurArtTi.TabIndex = 20
        Me.TBTurArtTi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblXFach
        '
        Me.lblXFach.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXFach.ForeColor = System.Drawing.SystemColors.Window
        Me.lblXFach.Location = New System.Drawing.Point(551, 308)
        Me.lblXFach.Name = "lblXFach"
        Me.lblXFach.Size = New System.Drawing.Size(126, 40)
        Me.lblXFach.TabIndex = 15
        Me.lblXFach.Text = "Wertung x-fach"
        Me.lblXFach.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTurBezTi
        '
        Me.lblTurBezTi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurBezTi.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurBezTi.Location = New System.Drawing.Point(481, 267)
        Me.lblTurBezTi.Name = "lblTurBezTi"
        Me.lblTurBezTi.Size = New System.Drawing.Size(196, 38)
        Me.lblTurBezTi.TabIndex = 18
        Me.lblTurBezTi.Text = "Turnierart und Anzahl Tische"
        Me.lblTurBezTi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(529, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(363, 27)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Turnierdaten für die Spalte eingeben"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(513, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(391, 73)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "W a r n u n g ! " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unberechtigte Eintragungen erfüllen den" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & _
            "atbestand der Urkundenfälschung"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(567, 458)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 23)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "DBV ID"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(637, 458)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 34)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Platz ohne Punkt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TBCP
        '
        Me.TBCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBCP.Location = New System.Drawing.Point(705, 429)
        Me.TBCP.Name = "TBCP"
        Me.TBCP.Size = New System.Drawing.Size(39, 26)
        Me.TBCP.TabIndex = 28
        Me.TBCP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBPlatz
        '
        Me.TBPlatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPlatz.Location = New System.Drawing.Point(647, 429)
        Me.TBPlatz.Name = "TBPlatz"
        Me.TBPlatz.Size = New System.Drawing.Size(46, 26)
        Me.TBPlatz.TabIndex = 25
        Me.TBPlatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBIDDBV
        '
        Me.TBIDDBV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBIDDBV.Location = New System.Drawing.Point(566, 429)
        Me.TBIDDBV.Name = "TBIDDBV"
        Me.TBIDDBV.Size = New System.Drawing.Size(69, 26)
        Me.TBIDDBV.TabIndex = 24
        Me.TBIDDBV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(517, 383)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(375, 23)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "CP-Sammler/innen die Punkte erhalten "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBTurDat
        '
        Me.TBTurDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTurDat.Location = New System.Drawing.Point(697, 232)
        Me.TBTurDat.Name = "TBTurDat"
        Me.TBTurDat.Size = New System.Drawing.Size(57, 26)
        Me.TBTurDat.TabIndex = 16
        Me.TBTurDat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Window
        Me.Label9.Location = New System.Drawing.Point(592, 234)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 23)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Datum"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1345, 24)
        Me.MenuStrip1.TabIndex = 34
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BtmAender
        '
        Me.BtmAender.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAender.Location = New System.Drawing.Point(758, 574)
        Me.BtmAender.Name = "BtmAender"
        Me.BtmAender.Size = New System.Drawing.Size(186, 39)
        Me.BtmAender.TabIndex = 38
        Me.BtmAender.Text = "Markierte Zeile ändern"
        Me.BtmAender.UseVisualStyleBackColor = False
        '
        'BtmLoesch
        '
        Me.BtmLoesch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLoesch.Location = New System.Drawing.Point(758, 528)
        Me.BtmLoesch.Name = "BtmLoesch"
        Me.BtmLoesch.Size = New System.Drawing.Size(186, 40)
        Me.BtmLoesch.TabIndex = 39
        Me.BtmLoesch.Text = "Markierte Zeile löschen"
        Me.BtmLoesch.UseVisualStyleBackColor = False
        '
        'frmCPTurnierspalte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1134, 729)
        Me.Controls.Add(Me.BtmAender)
        Me.Controls.Add(Me.BtmLoesch)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.DGVIDCPSam)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BtmSpaltUeb)
        Me.Controls.Add(Me.Btmuebernehm)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DGVCPPunkte)
        Me.Controls.Add(Me.TBxfach)
        Me.Controls.Add(Me.TBTurArtTi)
        Me.Controls.Add(Me.lblXFach)
        Me.Controls.Add(Me.lblTurBezTi)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TBCP)
        Me.Controls.Add(Me.TBPlatz)
        Me.Controls.Add(Me.TBIDDBV)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBTurDat)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.SystemColors.Window
        Me.Name = "frmCPTurnierspalte"
        Me.Text = "frmCPTurnierspalte"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVIDCPSam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCPPunkte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHilfe As System.Windows.Forms.Label
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVIDCPSam As System.Windows.Forms.DataGridView
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BtmSpaltUeb As System.Windows.Forms.Button
    Friend WithEvents Btmuebernehm As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DGVCPPunkte As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBxfach As System.Windows.Forms.TextBox
    Friend WithEvents TBTurArtTi As System.Windows.Forms.TextBox
    Friend WithEvents lblXFach As System.Windows.Forms.Label
    Friend WithEvents lblTurBezTi As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TBCP As System.Windows.Forms.TextBox
    Friend WithEvents TBPlatz As System.Windows.Forms.TextBox
    Friend WithEvents TBIDDBV As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBTurDat As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BtmAender As System.Windows.Forms.Button
    Friend WithEvents BtmLoesch As System.Windows.Forms.Button
End Class
