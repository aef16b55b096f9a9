<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCPMeldelisteDBV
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LetzteListeEinesAbrechnungsjahresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LetzteMeldelisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtmListSich = New System.Windows.Forms.Button()
        Me.lblClNumbez = New System.Windows.Forms.Label()
        Me.lblZeitr = New System.Windows.Forms.Label()
        Me.TBMeldeZR = New System.Windows.Forms.TextBox()
        Me.lblClubNum = New System.Windows.Forms.Label()
        Me.lblClubNam = New System.Windows.Forms.Label()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCPfür = New System.Windows.Forms.Label()
        Me.RTBMeldeListe = New System.Windows.Forms.RichTextBox()
        Me.DGVMeldeListe = New System.Windows.Forms.DataGridView()
        Me.DGVCPList = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LiBoCPListen = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVMeldeListe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVCPList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Column1
        '
        Me.Column1.HeaderText = "Vorname"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 65
        '
        'Column14
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column14.HeaderText = "CP gesamt"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 50
        '
        'Column8
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column8.HeaderText = "Erstmit- glied"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.Width = 45
        '
        'PrintDocument1
        '
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1117, 24)
        Me.MenuStrip1.TabIndex = 144
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffnenToolStripMenuItem, Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LetzteListeEinesAbrechnungsjahresToolStripMenuItem, Me.LetzteMeldelisteToolStripMenuItem})
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'LetzteListeEinesAbrechnungsjahresToolStripMenuItem
        '
        Me.LetzteListeEinesAbrechnungsjahresToolStripMenuItem.Name = "LetzteListeEinesAbrechnungsjahresToolStripMenuItem"
        Me.LetzteListeEinesAbrechnungsjahresToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.LetzteListeEinesAbrechnungsjahresToolStripMenuItem.Text = "CP-Liste zur Meldung an den DBV"
        '
        'LetzteMeldelisteToolStripMenuItem
        '
        Me.LetzteMeldelisteToolStripMenuItem.Name = "LetzteMeldelisteToolStripMenuItem"
        Me.LetzteMeldelisteToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.LetzteMeldelisteToolStripMenuItem.Text = "letzte Meldeliste"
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
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(119, 20)
        Me.DruckenToolStripMenuItem.Text = "Meldeliste drucken"
        '
        'Column6
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column6.HeaderText = "Name"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'BtmListSich
        '
        Me.BtmListSich.BackColor = System.Drawing.Color.Red
        Me.BtmListSich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmListSich.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmListSich.Location = New System.Drawing.Point(295, 159)
        Me.BtmListSich.Name = "BtmListSich"
        Me.BtmListSich.Size = New System.Drawing.Size(217, 34)
        Me.BtmListSich.TabIndex = 155
        Me.BtmListSich.Text = "Meldeliste sichern"
        Me.BtmListSich.UseVisualStyleBackColor = False
        '
        'lblClNumbez
        '
        Me.lblClNumbez.AutoSize = True
        Me.lblClNumbez.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClNumbez.ForeColor = System.Drawing.SystemColors.Window
        Me.lblClNumbez.Location = New System.Drawing.Point(296, 82)
        Me.lblClNumbez.Name = "lblClNumbez"
        Me.lblClNumbez.Size = New System.Drawing.Size(56, 16)
        Me.lblClNumbez.TabIndex = 154
        Me.lblClNumbez.Text = "Club-Nr."
        '
        'lblZeitr
        '
        Me.lblZeitr.AutoSize = True
        Me.lblZeitr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZeitr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblZeitr.Location = New System.Drawing.Point(296, 102)
        Me.lblZeitr.Name = "lblZeitr"
        Me.lblZeitr.Size = New System.Drawing.Size(96, 16)
        Me.lblZeitr.TabIndex = 153
        Me.lblZeitr.Text = "Meldezeitraum"
        '
        'TBMeldeZR
        '
        Me.TBMeldeZR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBMeldeZR.Location = New System.Drawing.Point(296, 121)
        Me.TBMeldeZR.Name = "TBMeldeZR"
        Me.TBMeldeZR.Size = New System.Drawing.Size(216, 26)
        Me.TBMeldeZR.TabIndex = 152
        '
        'lblClubNum
        '
        Me.lblClubNum.AutoSize = True
        Me.lblClubNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClubNum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblClubNum.Location = New System.Drawing.Point(364, 80)
        Me.lblClubNum.Name = "lblClubNum"
        Me.lblClubNum.Size = New System.Drawing.Size(63, 20)
        Me.lblClubNum.TabIndex = 151
        Me.lblClubNum.Text = "Label1"
        '
        'lblClubNam
        '
        Me.lblClubNam.AutoSize = True
        Me.lblClubNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClubNam.ForeColor = System.Drawing.SystemColors.Window
        Me.lblClubNam.Location = New System.Drawing.Point(295, 57)
        Me.lblClubNam.Name = "lblClubNam"
        Me.lblClubNam.Size = New System.Drawing.Size(63, 20)
        Me.lblClubNam.TabIndex = 150
        Me.lblClubNam.Text = "Label1"
        '
        'Column15
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column15.HeaderText = "DBV Nr"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 45
        '
        'lblCPfür
        '
        Me.lblCPfür.AutoSize = True
        Me.lblCPfür.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblCPfür.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPfür.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCPfür.Location = New System.Drawing.Point(588, 92)
        Me.lblCPfür.Name = "lblCPfür"
        Me.lblCPfür.Size = New System.Drawing.Size(237, 18)
        Me.lblCPfür.TabIndex = 145
        Me.lblCPfür.Text = "Clubpunktmeldeliste für den DBV"
        '
        'RTBMeldeListe
        '
        Me.RTBMeldeListe.Location = New System.Drawing.Point(849, 636)
        Me.RTBMeldeListe.Name = "RTBMeldeListe"
        Me.RTBMeldeListe.Size = New System.Drawing.Size(285, 95)
        Me.RTBMeldeListe.TabIndex = 149
        Me.RTBMeldeListe.Text = ""
        Me.RTBMeldeListe.Visible = False
        '
        'DGVMeldeListe
        '
        Me.DGVMeldeListe.AllowUserToDeleteRows = False
        Me.DGVMeldeListe.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMeldeListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMeldeListe.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGVMeldeListe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMeldeListe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column6, Me.Column1, Me.Column14, Me.Column8})
        Me.DGVMeldeListe.Location = New System.Drawing.Point(560, 121)
        Me.DGVMeldeListe.Name = "DGVMeldeListe"
        Me.DGVMeldeListe.RowHeadersWidth = 4
        Me.DGVMeldeListe.RowTemplate.Height = 30
        Me.DGVMeldeListe.Size = New System.Drawing.Size(335, 582)
        Me.DGVMeldeListe.TabIndex = 143
        Me.DGVMeldeListe.Visible = False
        '
        'DGVCPList
        '
        Me.DGVCPList.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVCPList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVCPList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVCPList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column2, Me.Column17, Me.Column7, Me.Column4, Me.Column5})
        Me.DGVCPList.Location = New System.Drawing.Point(16, 238)
        Me.DGVCPList.Name = "DGVCPList"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVCPList.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGVCPList.RowHeadersWidth = 4
        Me.DGVCPList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVCPList.Size = New System.Drawing.Size(850, 581)
        Me.DGVCPList.TabIndex = 146
        Me.DGVCPList.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn1.HeaderText = "Erst mitgl"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Width = 35
        '
        'Column2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2.Width = 90
        '
        'Column17
        '
        Me.Column17.HeaderText = "Vorname"
        Me.Column17.Name = "Column17"
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column17.Width = 60
        '
        'Column7
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column7.HeaderText = "DBV- ID"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column7.Width = 40
        '
        'Column4
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column4.HeaderText = "CP seit Einreich"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 48
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5.Width = 30
        '
        'LiBoCPListen
        '
        Me.LiBoCPListen.FormattingEnabled = True
        Me.LiBoCPListen.Location = New System.Drawing.Point(25, 102)
        Me.LiBoCPListen.Name = "LiBoCPListen"
        Me.LiBoCPListen.Size = New System.Drawing.Size(178, 95)
        Me.LiBoCPListen.TabIndex = 156
        Me.LiBoCPListen.Visible = False
        '
        'frmCPMeldelisteDBV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1134, 729)
        Me.Controls.Add(Me.LiBoCPListen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtmListSich)
        Me.Controls.Add(Me.lblClNumbez)
        Me.Controls.Add(Me.lblZeitr)
        Me.Controls.Add(Me.TBMeldeZR)
        Me.Controls.Add(Me.lblClubNum)
        Me.Controls.Add(Me.lblClubNam)
        Me.Controls.Add(Me.lblCPfür)
        Me.Controls.Add(Me.RTBMeldeListe)
        Me.Controls.Add(Me.DGVMeldeListe)
        Me.Controls.Add(Me.DGVCPList)
        Me.Name = "frmCPMeldelisteDBV"
        Me.Text = "frmCPMeldelisteDBV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVMeldeListe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVCPList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtmListSich As System.Windows.Forms.Button
    Friend WithEvents lblClNumbez As System.Windows.Forms.Label
    Friend WithEvents lblZeitr As System.Windows.Forms.Label
    Friend WithEvents TBMeldeZR As System.Windows.Forms.TextBox
    Friend WithEvents lblClubNum As System.Windows.Forms.Label
    Friend WithEvents lblClubNam As System.Windows.Forms.Label
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblCPfür As System.Windows.Forms.Label
    Friend WithEvents RTBMeldeListe As System.Windows.Forms.RichTextBox
    Friend WithEvents DGVMeldeListe As System.Windows.Forms.DataGridView
    Friend WithEvents DGVCPList As System.Windows.Forms.DataGridView
    Friend WithEvents ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LetzteListeEinesAbrechnungsjahresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LetzteMeldelisteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoCPListen As System.Windows.Forms.ListBox
End Class
