<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndiBoarddruck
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
        Me.BtmBoVonBis = New System.Windows.Forms.Button()
        Me.TBBoVon = New System.Windows.Forms.TextBox()
        Me.lblEinzelBo = New System.Windows.Forms.Label()
        Me.DGVBoard1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtmStartDruck = New System.Windows.Forms.Button()
        Me.BtmBoAlle = New System.Windows.Forms.Button()
        Me.TBBoBis = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DGVBoard2 = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblBoBis = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BtmZurück = New System.Windows.Forms.Button()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.lblBoVon = New System.Windows.Forms.Label()
        Me.PanBoards = New System.Windows.Forms.Panel()
        CType(Me.DGVBoard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVBoard2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtmBoVonBis
        '
        Me.BtmBoVonBis.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoVonBis.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoVonBis.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBoVonBis.Location = New System.Drawing.Point(528, 316)
        Me.BtmBoVonBis.Name = "BtmBoVonBis"
        Me.BtmBoVonBis.Size = New System.Drawing.Size(281, 62)
        Me.BtmBoVonBis.TabIndex = 79
        Me.BtmBoVonBis.Text = "Boards von  bis"
        Me.BtmBoVonBis.UseVisualStyleBackColor = False
        '
        'TBBoVon
        '
        Me.TBBoVon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBoVon.Location = New System.Drawing.Point(853, 347)
        Me.TBBoVon.Name = "TBBoVon"
        Me.TBBoVon.Size = New System.Drawing.Size(29, 24)
        Me.TBBoVon.TabIndex = 83
        Me.TBBoVon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBBoVon.Visible = False
        '
        'lblEinzelBo
        '
        Me.lblEinzelBo.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblEinzelBo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEinzelBo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEinzelBo.ForeColor = System.Drawing.SystemColors.Window
        Me.lblEinzelBo.Location = New System.Drawing.Point(528, 253)
        Me.lblEinzelBo.Name = "lblEinzelBo"
        Me.lblEinzelBo.Size = New System.Drawing.Size(281, 60)
        Me.lblEinzelBo.TabIndex = 87
        Me.lblEinzelBo.Text = "Für Einzelboards die Board-Nr. anklicken"
        Me.lblEinzelBo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGVBoard1
        '
        Me.DGVBoard1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBoard1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column11, Me.Column3, Me.Column4, Me.Column12, Me.Column5})
        Me.DGVBoard1.Location = New System.Drawing.Point(283, 527)
        Me.DGVBoard1.Name = "DGVBoard1"
        Me.DGVBoard1.RowHeadersWidth = 4
        Me.DGVBoard1.Size = New System.Drawing.Size(381, 150)
        Me.DGVBoard1.TabIndex = 85
        Me.DGVBoard1.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle1.Format = "N1"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.HeaderText = "MPNS"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "SNrNord"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column2.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "SNrSüd"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column11.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "ScoreNS"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "SNrOst"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "SNrWest"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 50
        '
        'Column5
        '
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column5.HeaderText = "MPOW"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5.Width = 50
        '
        'BtmStartDruck
        '
        Me.BtmStartDruck.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmStartDruck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmStartDruck.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmStartDruck.Location = New System.Drawing.Point(970, 341)
        Me.BtmStartDruck.Name = "BtmStartDruck"
        Me.BtmStartDruck.Size = New System.Drawing.Size(123, 37)
        Me.BtmStartDruck.TabIndex = 88
        Me.BtmStartDruck.Text = "Drucken"
        Me.BtmStartDruck.UseVisualStyleBackColor = False
        Me.BtmStartDruck.Visible = False
        '
        'BtmBoAlle
        '
        Me.BtmBoAlle.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBoAlle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBoAlle.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBoAlle.Location = New System.Drawing.Point(528, 384)
        Me.BtmBoAlle.Name = "BtmBoAlle"
        Me.BtmBoAlle.Size = New System.Drawing.Size(281, 59)
        Me.BtmBoAlle.TabIndex = 80
        Me.BtmBoAlle.Text = "Alle Boards drucken"
        Me.BtmBoAlle.UseVisualStyleBackColor = False
        '
        'TBBoBis
        '
        Me.TBBoBis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBoBis.Location = New System.Drawing.Point(923, 347)
        Me.TBBoBis.Name = "TBBoBis"
        Me.TBBoBis.Size = New System.Drawing.Size(28, 24)
        Me.TBBoBis.TabIndex = 84
        Me.TBBoBis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBBoBis.Visible = False
        '
        'PrintDocument1
        '
        '
        'DGVBoard2
        '
        Me.DGVBoard2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBoard2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column7, Me.Column13, Me.Column8, Me.Column9, Me.Column14, Me.Column10})
        Me.DGVBoard2.Location = New System.Drawing.Point(709, 527)
        Me.DGVBoard2.Name = "DGVBoard2"
        Me.DGVBoard2.RowHeadersWidth = 4
        Me.DGVBoard2.Size = New System.Drawing.Size(384, 150)
        Me.DGVBoard2.TabIndex = 86
        Me.DGVBoard2.Visible = False
        '
        'Column6
        '
        DataGridViewCellStyle3.Format = "N1"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column6.HeaderText = "MPNS"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 50
        '
        'Column7
        '
        Me.Column7.HeaderText = "SNrNord"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "SNrSüd"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "ScoreNS"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 50
        '
        'Column9
        '
        Me.Column9.HeaderText = "SNrOst"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 50
        '
        'Column14
        '
        Me.Column14.HeaderText = "SNrWest"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 50
        '
        'Column10
        '
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column10.HeaderText = "MPOW"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 50
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BeendenToolStripMenuItem.Text = "Programm beenden"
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
        'lblBoBis
        '
        Me.lblBoBis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoBis.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBoBis.Location = New System.Drawing.Point(888, 348)
        Me.lblBoBis.Name = "lblBoBis"
        Me.lblBoBis.Size = New System.Drawing.Size(29, 23)
        Me.lblBoBis.TabIndex = 82
        Me.lblBoBis.Text = "bis"
        Me.lblBoBis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBoBis.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1255, 24)
        Me.MenuStrip1.TabIndex = 77
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BtmZurück
        '
        Me.BtmZurück.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmZurück.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmZurück.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmZurück.Location = New System.Drawing.Point(572, 456)
        Me.BtmZurück.Name = "BtmZurück"
        Me.BtmZurück.Size = New System.Drawing.Size(199, 43)
        Me.BtmZurück.TabIndex = 89
        Me.BtmZurück.Text = "Zurück"
        Me.BtmZurück.UseVisualStyleBackColor = False
        '
        'PrintDocument2
        '
        '
        'lblBoVon
        '
        Me.lblBoVon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoVon.ForeColor = System.Drawing.SystemColors.Window
        Me.lblBoVon.Location = New System.Drawing.Point(815, 346)
        Me.lblBoVon.Name = "lblBoVon"
        Me.lblBoVon.Size = New System.Drawing.Size(33, 25)
        Me.lblBoVon.TabIndex = 81
        Me.lblBoVon.Text = "von"
        Me.lblBoVon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBoVon.Visible = False
        '
        'PanBoards
        '
        Me.PanBoards.Location = New System.Drawing.Point(205, 88)
        Me.PanBoards.Name = "PanBoards"
        Me.PanBoards.Size = New System.Drawing.Size(1050, 115)
        Me.PanBoards.TabIndex = 78
        '
        'frmIndiBoarddruck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1134, 729)
        Me.Controls.Add(Me.BtmBoVonBis)
        Me.Controls.Add(Me.TBBoVon)
        Me.Controls.Add(Me.lblEinzelBo)
        Me.Controls.Add(Me.DGVBoard1)
        Me.Controls.Add(Me.BtmStartDruck)
        Me.Controls.Add(Me.BtmBoAlle)
        Me.Controls.Add(Me.TBBoBis)
        Me.Controls.Add(Me.DGVBoard2)
        Me.Controls.Add(Me.lblBoBis)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtmZurück)
        Me.Controls.Add(Me.lblBoVon)
        Me.Controls.Add(Me.PanBoards)
        Me.Name = "frmIndiBoarddruck"
        Me.Text = "frmIndiBoarddruck"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVBoard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVBoard2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtmBoVonBis As System.Windows.Forms.Button
    Friend WithEvents TBBoVon As System.Windows.Forms.TextBox
    Friend WithEvents lblEinzelBo As System.Windows.Forms.Label
    Friend WithEvents DGVBoard1 As System.Windows.Forms.DataGridView
    Friend WithEvents BtmStartDruck As System.Windows.Forms.Button
    Friend WithEvents BtmBoAlle As System.Windows.Forms.Button
    Friend WithEvents TBBoBis As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DGVBoard2 As System.Windows.Forms.DataGridView
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblBoBis As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BtmZurück As System.Windows.Forms.Button
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblBoVon As System.Windows.Forms.Label
    Friend WithEvents PanBoards As System.Windows.Forms.Panel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
