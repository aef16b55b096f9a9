<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClubListAuszug
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CHBoCPSam = New System.Windows.Forms.CheckBox()
        Me.ClubpunktsammlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CHBoZweit = New System.Windows.Forms.CheckBox()
        Me.ChBoErstMitgl = New System.Windows.Forms.CheckBox()
        Me.FilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErstmitgliederToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiBoDatOeff = New System.Windows.Forms.ListBox()
        Me.lbllödat = New System.Windows.Forms.Label()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LiBoUrDat = New System.Windows.Forms.ListBox()
        Me.lblNeuList = New System.Windows.Forms.Label()
        Me.lblSpaltausw = New System.Windows.Forms.Label()
        Me.LBSpalt2 = New System.Windows.Forms.ListBox()
        Me.LBSpalt1 = New System.Windows.Forms.ListBox()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVMitGliedNam = New System.Windows.Forms.DataGridView()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBListTit = New System.Windows.Forms.TextBox()
        Me.lblHinweisListTit = New System.Windows.Forms.Label()
        Me.lblSpaltentit = New System.Windows.Forms.Label()
        Me.lblSpaltbreit = New System.Windows.Forms.Label()
        Me.BtmEinfüg = New System.Windows.Forms.Button()
        Me.TBSpaltBreit = New System.Windows.Forms.TextBox()
        Me.TBSpaltNam = New System.Windows.Forms.TextBox()
        Me.BtmSpaltAnh = New System.Windows.Forms.Button()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtmLfdNrSerie = New System.Windows.Forms.Button()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListenzusammenstellungDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DGVNeuList = New System.Windows.Forms.DataGridView()
        Me.BtmZurück = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.BtmNeueListeErst = New System.Windows.Forms.Button()
        Me.BtmListeLoeschen = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DGVMitGliedNam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVNeuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CHBoCPSam
        '
        Me.CHBoCPSam.AutoSize = True
        Me.CHBoCPSam.ForeColor = System.Drawing.SystemColors.Window
        Me.CHBoCPSam.Location = New System.Drawing.Point(15, 58)
        Me.CHBoCPSam.Name = "CHBoCPSam"
        Me.CHBoCPSam.Size = New System.Drawing.Size(189, 17)
        Me.CHBoCPSam.TabIndex = 1
        Me.CHBoCPSam.Text = "In der neuen Liste nur CP-Sammler"
        Me.CHBoCPSam.UseVisualStyleBackColor = True
        '
        'ClubpunktsammlerToolStripMenuItem
        '
        Me.ClubpunktsammlerToolStripMenuItem.Name = "ClubpunktsammlerToolStripMenuItem"
        Me.ClubpunktsammlerToolStripMenuItem.Size = New System.Drawing.Size(154, 20)
        Me.ClubpunktsammlerToolStripMenuItem.Text = "Liste Clubpunktesammler"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CHBoZweit)
        Me.Panel1.Controls.Add(Me.CHBoCPSam)
        Me.Panel1.Controls.Add(Me.ChBoErstMitgl)
        Me.Panel1.Location = New System.Drawing.Point(1147, 145)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(241, 90)
        Me.Panel1.TabIndex = 188
        Me.Panel1.Visible = False
        '
        'CHBoZweit
        '
        Me.CHBoZweit.AutoSize = True
        Me.CHBoZweit.ForeColor = System.Drawing.SystemColors.Window
        Me.CHBoZweit.Location = New System.Drawing.Point(15, 35)
        Me.CHBoZweit.Name = "CHBoZweit"
        Me.CHBoZweit.Size = New System.Drawing.Size(202, 17)
        Me.CHBoZweit.TabIndex = 2
        Me.CHBoZweit.Text = "In der neuen Liste nur Zweitmitglieder"
        Me.CHBoZweit.UseVisualStyleBackColor = True
        '
        'ChBoErstMitgl
        '
        Me.ChBoErstMitgl.AutoSize = True
        Me.ChBoErstMitgl.ForeColor = System.Drawing.SystemColors.Window
        Me.ChBoErstMitgl.Location = New System.Drawing.Point(15, 12)
        Me.ChBoErstMitgl.Name = "ChBoErstMitgl"
        Me.ChBoErstMitgl.Size = New System.Drawing.Size(194, 17)
        Me.ChBoErstMitgl.TabIndex = 0
        Me.ChBoErstMitgl.Text = "In der neuen Liste nur Erstmitglieder"
        Me.ChBoErstMitgl.UseVisualStyleBackColor = True
        '
        'FilterToolStripMenuItem
        '
        Me.FilterToolStripMenuItem.Name = "FilterToolStripMenuItem"
        Me.FilterToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.FilterToolStripMenuItem.Text = "Filter"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ErstmitgliederToolStripMenuItem
        '
        Me.ErstmitgliederToolStripMenuItem.Name = "ErstmitgliederToolStripMenuItem"
        Me.ErstmitgliederToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.ErstmitgliederToolStripMenuItem.Text = "Liste erstellen"
        '
        'LiBoDatOeff
        '
        Me.LiBoDatOeff.FormattingEnabled = True
        Me.LiBoDatOeff.Location = New System.Drawing.Point(358, 170)
        Me.LiBoDatOeff.Name = "LiBoDatOeff"
        Me.LiBoDatOeff.Size = New System.Drawing.Size(176, 95)
        Me.LiBoDatOeff.TabIndex = 186
        Me.LiBoDatOeff.Visible = False
        '
        'lbllödat
        '
        Me.lbllödat.AutoSize = True
        Me.lbllödat.ForeColor = System.Drawing.SystemColors.Window
        Me.lbllödat.Location = New System.Drawing.Point(589, 145)
        Me.lbllödat.Name = "lbllödat"
        Me.lbllödat.Size = New System.Drawing.Size(168, 13)
        Me.lbllödat.TabIndex = 184
        Me.lbllödat.Text = "Welche Liste soll gelöscht werden"
        Me.lbllödat.Visible = False
        '
        'Column12
        '
        Me.Column12.HeaderText = "Anrede"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Name"
        Me.Column13.Name = "Column13"
        '
        'LiBoUrDat
        '
        Me.LiBoUrDat.FormattingEnabled = True
        Me.LiBoUrDat.Location = New System.Drawing.Point(587, 170)
        Me.LiBoUrDat.Name = "LiBoUrDat"
        Me.LiBoUrDat.Size = New System.Drawing.Size(174, 95)
        Me.LiBoUrDat.TabIndex = 183
        Me.LiBoUrDat.Visible = False
        '
        'lblNeuList
        '
        Me.lblNeuList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblNeuList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeuList.ForeColor = System.Drawing.SystemColors.Window
        Me.lblNeuList.Location = New System.Drawing.Point(177, 44)
        Me.lblNeuList.Name = "lblNeuList"
        Me.lblNeuList.Size = New System.Drawing.Size(149, 25)
        Me.lblNeuList.TabIndex = 168
        Me.lblNeuList.Text = "Spalten der neuen Liste"
        Me.lblNeuList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpaltausw
        '
        Me.lblSpaltausw.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblSpaltausw.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpaltausw.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSpaltausw.Location = New System.Drawing.Point(13, 44)
        Me.lblSpaltausw.Name = "lblSpaltausw"
        Me.lblSpaltausw.Size = New System.Drawing.Size(145, 25)
        Me.lblSpaltausw.TabIndex = 167
        Me.lblSpaltausw.Text = " Spalten der Clubliste"
        Me.lblSpaltausw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBSpalt2
        '
        Me.LBSpalt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBSpalt2.FormattingEnabled = True
        Me.LBSpalt2.ItemHeight = 16
        Me.LBSpalt2.Location = New System.Drawing.Point(178, 71)
        Me.LBSpalt2.Name = "LBSpalt2"
        Me.LBSpalt2.Size = New System.Drawing.Size(146, 308)
        Me.LBSpalt2.TabIndex = 166
        '
        'LBSpalt1
        '
        Me.LBSpalt1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBSpalt1.FormattingEnabled = True
        Me.LBSpalt1.ItemHeight = 16
        Me.LBSpalt1.Items.AddRange(New Object() {"Lfd-Nr.", "Anrede", "Namenszusatz", "Vorname", "Name", "Straße", "PLZ", "Ort", "Telefon", "eMail", "Name der Bank", "IBAN", "Geburtstag", "Bankeinzug", "Mitgliederstatus", "Beitrag", "DBV-Nr.", "Clubpunktesammler"})
        Me.LBSpalt1.Location = New System.Drawing.Point(13, 71)
        Me.LBSpalt1.Name = "LBSpalt1"
        Me.LBSpalt1.Size = New System.Drawing.Size(145, 308)
        Me.LBSpalt1.TabIndex = 165
        '
        'Column17
        '
        Me.Column17.HeaderText = "Vorname"
        Me.Column17.Name = "Column17"
        '
        'Column14
        '
        Me.Column14.HeaderText = "IDDBV"
        Me.Column14.Name = "Column14"
        '
        'DGVMitGliedNam
        '
        Me.DGVMitGliedNam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMitGliedNam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column13, Me.Column17, Me.Column14})
        Me.DGVMitGliedNam.Location = New System.Drawing.Point(389, 671)
        Me.DGVMitGliedNam.Name = "DGVMitGliedNam"
        Me.DGVMitGliedNam.RowHeadersWidth = 4
        Me.DGVMitGliedNam.Size = New System.Drawing.Size(426, 77)
        Me.DGVMitGliedNam.TabIndex = 187
        Me.DGVMitGliedNam.Visible = False
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'TBListTit
        '
        Me.TBListTit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBListTit.Location = New System.Drawing.Point(897, 37)
        Me.TBListTit.Name = "TBListTit"
        Me.TBListTit.Size = New System.Drawing.Size(255, 25)
        Me.TBListTit.TabIndex = 182
        Me.TBListTit.Visible = False
        '
        'lblHinweisListTit
        '
        Me.lblHinweisListTit.AutoSize = True
        Me.lblHinweisListTit.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblHinweisListTit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweisListTit.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHinweisListTit.Location = New System.Drawing.Point(787, 43)
        Me.lblHinweisListTit.Name = "lblHinweisListTit"
        Me.lblHinweisListTit.Size = New System.Drawing.Size(104, 14)
        Me.lblHinweisListTit.TabIndex = 181
        Me.lblHinweisListTit.Text = "Titel der neuen Liste"
        Me.lblHinweisListTit.Visible = False
        '
        'lblSpaltentit
        '
        Me.lblSpaltentit.AutoSize = True
        Me.lblSpaltentit.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblSpaltentit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpaltentit.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSpaltentit.Location = New System.Drawing.Point(464, 44)
        Me.lblSpaltentit.Name = "lblSpaltentit"
        Me.lblSpaltentit.Size = New System.Drawing.Size(59, 14)
        Me.lblSpaltentit.TabIndex = 180
        Me.lblSpaltentit.Text = "Spaltentitel"
        Me.lblSpaltentit.Visible = False
        '
        'lblSpaltbreit
        '
        Me.lblSpaltbreit.AutoSize = True
        Me.lblSpaltbreit.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblSpaltbreit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpaltbreit.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSpaltbreit.Location = New System.Drawing.Point(570, 44)
        Me.lblSpaltbreit.Name = "lblSpaltbreit"
        Me.lblSpaltbreit.Size = New System.Drawing.Size(100, 14)
        Me.lblSpaltbreit.TabIndex = 178
        Me.lblSpaltbreit.Text = "Spaltenbreite in mm"
        Me.lblSpaltbreit.Visible = False
        '
        'BtmEinfüg
        '
        Me.BtmEinfüg.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmEinfüg.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmEinfüg.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmEinfüg.Location = New System.Drawing.Point(676, 35)
        Me.BtmEinfüg.Name = "BtmEinfüg"
        Me.BtmEinfüg.Size = New System.Drawing.Size(103, 30)
        Me.BtmEinfüg.TabIndex = 179
        Me.BtmEinfüg.Text = "Einfügen"
        Me.BtmEinfüg.UseVisualStyleBackColor = False
        Me.BtmEinfüg.Visible = False
        '
        'TBSpaltBreit
        '
        Me.TBSpaltBreit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpaltBreit.Location = New System.Drawing.Point(530, 37)
        Me.TBSpaltBreit.Name = "TBSpaltBreit"
        Me.TBSpaltBreit.Size = New System.Drawing.Size(34, 25)
        Me.TBSpaltBreit.TabIndex = 177
        Me.TBSpaltBreit.Visible = False
        '
        'TBSpaltNam
        '
        Me.TBSpaltNam.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpaltNam.Location = New System.Drawing.Point(358, 37)
        Me.TBSpaltNam.Name = "TBSpaltNam"
        Me.TBSpaltNam.Size = New System.Drawing.Size(100, 25)
        Me.TBSpaltNam.TabIndex = 176
        Me.TBSpaltNam.Visible = False
        '
        'BtmSpaltAnh
        '
        Me.BtmSpaltAnh.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmSpaltAnh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmSpaltAnh.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmSpaltAnh.Location = New System.Drawing.Point(12, 549)
        Me.BtmSpaltAnh.Name = "BtmSpaltAnh"
        Me.BtmSpaltAnh.Size = New System.Drawing.Size(245, 46)
        Me.BtmSpaltAnh.TabIndex = 175
        Me.BtmSpaltAnh.Text = "Eine Spalte anfügen"
        Me.BtmSpaltAnh.UseVisualStyleBackColor = False
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'BtmLfdNrSerie
        '
        Me.BtmLfdNrSerie.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLfdNrSerie.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLfdNrSerie.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLfdNrSerie.Location = New System.Drawing.Point(12, 497)
        Me.BtmLfdNrSerie.Name = "BtmLfdNrSerie"
        Me.BtmLfdNrSerie.Size = New System.Drawing.Size(245, 46)
        Me.BtmLfdNrSerie.TabIndex = 173
        Me.BtmLfdNrSerie.Text = "Lfd-Nr in Serie setzen"
        Me.BtmLfdNrSerie.UseVisualStyleBackColor = False
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListenzusammenstellungDruckenToolStripMenuItem})
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'ListenzusammenstellungDruckenToolStripMenuItem
        '
        Me.ListenzusammenstellungDruckenToolStripMenuItem.Name = "ListenzusammenstellungDruckenToolStripMenuItem"
        Me.ListenzusammenstellungDruckenToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ListenzusammenstellungDruckenToolStripMenuItem.Text = "Listenzusammenstellung drucken"
        '
        'DGVNeuList
        '
        Me.DGVNeuList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVNeuList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVNeuList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVNeuList.Location = New System.Drawing.Point(347, 71)
        Me.DGVNeuList.Name = "DGVNeuList"
        Me.DGVNeuList.RowHeadersWidth = 4
        Me.DGVNeuList.Size = New System.Drawing.Size(794, 600)
        Me.DGVNeuList.TabIndex = 169
        '
        'BtmZurück
        '
        Me.BtmZurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmZurück.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmZurück.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmZurück.Location = New System.Drawing.Point(12, 601)
        Me.BtmZurück.Name = "BtmZurück"
        Me.BtmZurück.Size = New System.Drawing.Size(245, 46)
        Me.BtmZurück.TabIndex = 172
        Me.BtmZurück.Text = "Zurück zur Clubliste"
        Me.BtmZurück.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.ErstmitgliederToolStripMenuItem, Me.ClubpunktsammlerToolStripMenuItem, Me.FilterToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1388, 24)
        Me.MenuStrip1.TabIndex = 164
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'BtmNeueListeErst
        '
        Me.BtmNeueListeErst.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmNeueListeErst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmNeueListeErst.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmNeueListeErst.Location = New System.Drawing.Point(12, 396)
        Me.BtmNeueListeErst.Name = "BtmNeueListeErst"
        Me.BtmNeueListeErst.Size = New System.Drawing.Size(245, 46)
        Me.BtmNeueListeErst.TabIndex = 170
        Me.BtmNeueListeErst.Text = "Neue Liste erstellen"
        Me.BtmNeueListeErst.UseVisualStyleBackColor = False
        '
        'BtmListeLoeschen
        '
        Me.BtmListeLoeschen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmListeLoeschen.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmListeLoeschen.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmListeLoeschen.Location = New System.Drawing.Point(12, 448)
        Me.BtmListeLoeschen.Name = "BtmListeLoeschen"
        Me.BtmListeLoeschen.Size = New System.Drawing.Size(245, 46)
        Me.BtmListeLoeschen.TabIndex = 171
        Me.BtmListeLoeschen.Text = "Liste löschen"
        Me.BtmListeLoeschen.UseVisualStyleBackColor = False
        '
        'frmClubListAuszug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1317, 729)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LiBoDatOeff)
        Me.Controls.Add(Me.lbllödat)
        Me.Controls.Add(Me.LiBoUrDat)
        Me.Controls.Add(Me.lblNeuList)
        Me.Controls.Add(Me.lblSpaltausw)
        Me.Controls.Add(Me.LBSpalt2)
        Me.Controls.Add(Me.LBSpalt1)
        Me.Controls.Add(Me.DGVMitGliedNam)
        Me.Controls.Add(Me.TBListTit)
        Me.Controls.Add(Me.lblHinweisListTit)
        Me.Controls.Add(Me.lblSpaltentit)
        Me.Controls.Add(Me.lblSpaltbreit)
        Me.Controls.Add(Me.BtmEinfüg)
        Me.Controls.Add(Me.TBSpaltBreit)
        Me.Controls.Add(Me.TBSpaltNam)
        Me.Controls.Add(Me.BtmSpaltAnh)
        Me.Controls.Add(Me.BtmLfdNrSerie)
        Me.Controls.Add(Me.BtmListeLoeschen)
        Me.Controls.Add(Me.BtmNeueListeErst)
        Me.Controls.Add(Me.DGVNeuList)
        Me.Controls.Add(Me.BtmZurück)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmClubListAuszug"
        Me.Text = "Listenauszüge der Clubverwaltung erstellen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DGVMitGliedNam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVNeuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CHBoCPSam As System.Windows.Forms.CheckBox
    Friend WithEvents ClubpunktsammlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CHBoZweit As System.Windows.Forms.CheckBox
    Friend WithEvents ChBoErstMitgl As System.Windows.Forms.CheckBox
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErstmitgliederToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiBoDatOeff As System.Windows.Forms.ListBox
    Friend WithEvents lbllödat As System.Windows.Forms.Label
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoUrDat As System.Windows.Forms.ListBox
    Friend WithEvents lblNeuList As System.Windows.Forms.Label
    Friend WithEvents lblSpaltausw As System.Windows.Forms.Label
    Friend WithEvents LBSpalt2 As System.Windows.Forms.ListBox
    Friend WithEvents LBSpalt1 As System.Windows.Forms.ListBox
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVMitGliedNam As System.Windows.Forms.DataGridView
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TBListTit As System.Windows.Forms.TextBox
    Friend WithEvents lblHinweisListTit As System.Windows.Forms.Label
    Friend WithEvents lblSpaltentit As System.Windows.Forms.Label
    Friend WithEvents lblSpaltbreit As System.Windows.Forms.Label
    Friend WithEvents BtmEinfüg As System.Windows.Forms.Button
    Friend WithEvents TBSpaltBreit As System.Windows.Forms.TextBox
    Friend WithEvents TBSpaltNam As System.Windows.Forms.TextBox
    Friend WithEvents BtmSpaltAnh As System.Windows.Forms.Button
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtmLfdNrSerie As System.Windows.Forms.Button
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListenzusammenstellungDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGVNeuList As System.Windows.Forms.DataGridView
    Friend WithEvents BtmZurück As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents BtmNeueListeErst As System.Windows.Forms.Button
    Friend WithEvents BtmListeLoeschen As System.Windows.Forms.Button
End Class
