Partial Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLaufkartenPaar))
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtmOk = New System.Windows.Forms.Button
        Me.DGVLaufKartAbt2 = New System.Windows.Forms.DataGridView
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.lblLaukaankl = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVTiLauf = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVLaufkart = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVLauKaAusles2 = New System.Windows.Forms.DataGridView
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVMöglTur = New System.Windows.Forms.DataGridView
        Me.lblMöglTur = New System.Windows.Forms.Label
        Me.DGVLauKaAusles = New System.Windows.Forms.DataGridView
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.BtmAllDruck = New System.Windows.Forms.Button
        Me.BtmEinzDruck = New System.Windows.Forms.Button
        Me.lblLKNum2 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.lblLKNum1 = New System.Windows.Forms.Label
        Me.PanLauKa = New System.Windows.Forms.Panel
        Me.lblAnzTi = New System.Windows.Forms.Label
        Me.lblAnzPa = New System.Windows.Forms.Label
        Me.lblAnzRun = New System.Windows.Forms.Label
        Me.TBAnzBoRu = New System.Windows.Forms.TextBox
        Me.lblAnzBoRu = New System.Windows.Forms.Label
        Me.lblErstLKNum = New System.Windows.Forms.Label
        Me.TBErstLKNum = New System.Windows.Forms.TextBox
        Me.lblErstLKNum2 = New System.Windows.Forms.Label
        Me.TBErstLKNum2 = New System.Windows.Forms.TextBox
        Me.lblTurnier = New System.Windows.Forms.Label
        Me.DGVTiLauf2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pan1Abt = New System.Windows.Forms.Panel
        Me.Pan2Abt = New System.Windows.Forms.Panel
        Me.PanDruck = New System.Windows.Forms.Panel
        Me.lblHilfe = New System.Windows.Forms.Label
        CType(Me.DGVLaufKartAbt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLaufkart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLauKaAusles2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMöglTur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVLauKaAusles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGVTiLauf2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan1Abt.SuspendLayout()
        Me.Pan2Abt.SuspendLayout()
        Me.PanDruck.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 73
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridViewTextBoxColumn32.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn32.Width = 90
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridViewTextBoxColumn31.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn31.Width = 60
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewTextBoxColumn30.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn30.Width = 55
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridViewTextBoxColumn29.HeaderText = "wo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn29.Width = 45
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridViewTextBoxColumn28.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridViewTextBoxColumn27.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'BtmOk
        '
        Me.BtmOk.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmOk.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmOk.Location = New System.Drawing.Point(799, 128)
        Me.BtmOk.Name = "BtmOk"
        Me.BtmOk.Size = New System.Drawing.Size(234, 47)
        Me.BtmOk.TabIndex = 161
        Me.BtmOk.Text = "Alle Angaben OK"
        Me.BtmOk.UseVisualStyleBackColor = False
        Me.BtmOk.Visible = False
        '
        'DGVLaufKartAbt2
        '
        Me.DGVLaufKartAbt2.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufKartAbt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufKartAbt2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle76
        Me.DGVLaufKartAbt2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufKartAbt2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.DGVLaufKartAbt2.Location = New System.Drawing.Point(1087, 308)
        Me.DGVLaufKartAbt2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufKartAbt2.Name = "DGVLaufKartAbt2"
        Me.DGVLaufKartAbt2.RowHeadersWidth = 4
        Me.DGVLaufKartAbt2.Size = New System.Drawing.Size(389, 480)
        Me.DGVLaufKartAbt2.TabIndex = 138
        Me.DGVLaufKartAbt2.Visible = False
        '
        'lblLaukaankl
        '
        Me.lblLaukaankl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLaukaankl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaukaankl.ForeColor = System.Drawing.SystemColors.Window
        Me.lblLaukaankl.Location = New System.Drawing.Point(813, 270)
        Me.lblLaukaankl.Name = "lblLaukaankl"
        Me.lblLaukaankl.Size = New System.Drawing.Size(211, 30)
        Me.lblLaukaankl.TabIndex = 169
        Me.lblLaukaankl.Text = "eine Laufkarte anklicken"
        Me.lblLaukaankl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLaukaankl.Visible = False
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 50
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 60
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = "am Tisch als"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 60
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 45
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "Tausch"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 73
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 50
        '
        'DGVTiLauf
        '
        Me.DGVTiLauf.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLauf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLauf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLauf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.DGVTiLauf.Location = New System.Drawing.Point(799, 515)
        Me.DGVTiLauf.Name = "DGVTiLauf"
        Me.DGVTiLauf.RowHeadersWidth = 4
        Me.DGVTiLauf.Size = New System.Drawing.Size(282, 165)
        Me.DGVTiLauf.TabIndex = 163
        Me.DGVTiLauf.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "Nord/Sued"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 60
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Ost/West"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 60
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 50
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 40
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 45
        '
        'DGVLaufkart
        '
        Me.DGVLaufkart.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVLaufkart.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVLaufkart.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.DGVLaufkart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLaufkart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DGVLaufkart.Location = New System.Drawing.Point(414, 310)
        Me.DGVLaufkart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DGVLaufkart.Name = "DGVLaufkart"
        Me.DGVLaufkart.RowHeadersWidth = 4
        Me.DGVLaufkart.Size = New System.Drawing.Size(379, 480)
        Me.DGVLaufkart.TabIndex = 139
        Me.DGVLaufkart.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn1.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'Column3
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle73
        Me.Column3.HeaderText = "wo"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column3.Width = 45
        '
        'Column4
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle74
        Me.Column4.HeaderText = "Gegner"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column4.Width = 55
        '
        'Column5
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle75
        Me.Column5.HeaderText = "Boards"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column5.Width = 60
        '
        'Column6
        '
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle93
        Me.Column6.HeaderText = "Tausch"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Column6.Width = 90
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "am Tisch als"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 60
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 45
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "Gegner"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 60
        '
        'DGVLauKaAusles2
        '
        Me.DGVLauKaAusles2.BackgroundColor = System.Drawing.Color.DarkCyan
        Me.DGVLauKaAusles2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLauKaAusles2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLauKaAusles2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52})
        Me.DGVLauKaAusles2.Location = New System.Drawing.Point(414, 651)
        Me.DGVLauKaAusles2.Name = "DGVLauKaAusles2"
        Me.DGVLauKaAusles2.RowHeadersWidth = 4
        Me.DGVLauKaAusles2.Size = New System.Drawing.Size(317, 114)
        Me.DGVLauKaAusles2.TabIndex = 168
        Me.DGVLauKaAusles2.Visible = False
        '
        'Column8
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle85
        Me.Column8.HeaderText = "Bemerkung"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 220
        '
        'Column2
        '
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle86
        Me.Column2.HeaderText = "Anzahl Runden"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 47
        '
        'Column7
        '
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle94
        Me.Column7.HeaderText = "Anzahl Paare"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 45
        '
        'Column1
        '
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle95
        Me.Column1.HeaderText = "Anzahl Tische"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 45
        '
        'DGVMöglTur
        '
        Me.DGVMöglTur.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVMöglTur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVMöglTur.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMöglTur.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column7, Me.Column2, Me.Column8})
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVMöglTur.DefaultCellStyle = DataGridViewCellStyle96
        Me.DGVMöglTur.Location = New System.Drawing.Point(12, 58)
        Me.DGVMöglTur.Name = "DGVMöglTur"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMöglTur.RowHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.DGVMöglTur.RowHeadersWidth = 4
        Me.DGVMöglTur.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGVMöglTur.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVMöglTur.Size = New System.Drawing.Size(385, 776)
        Me.DGVMöglTur.TabIndex = 137
        Me.DGVMöglTur.Visible = False
        '
        'lblMöglTur
        '
        Me.lblMöglTur.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMöglTur.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMöglTur.Location = New System.Drawing.Point(81, 35)
        Me.lblMöglTur.Name = "lblMöglTur"
        Me.lblMöglTur.Size = New System.Drawing.Size(239, 22)
        Me.lblMöglTur.TabIndex = 136
        Me.lblMöglTur.Text = "Verfügbare Laufkarten"
        Me.lblMöglTur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMöglTur.Visible = False
        '
        'DGVLauKaAusles
        '
        Me.DGVLauKaAusles.BackgroundColor = System.Drawing.Color.DarkCyan
        Me.DGVLauKaAusles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVLauKaAusles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVLauKaAusles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.DGVLauKaAusles.Location = New System.Drawing.Point(414, 515)
        Me.DGVLauKaAusles.Name = "DGVLauKaAusles"
        Me.DGVLauKaAusles.RowHeadersWidth = 4
        Me.DGVLauKaAusles.Size = New System.Drawing.Size(327, 130)
        Me.DGVLauKaAusles.TabIndex = 166
        Me.DGVLauKaAusles.Visible = False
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
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1579, 24)
        Me.MenuStrip1.TabIndex = 134
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BtmAllDruck
        '
        Me.BtmAllDruck.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmAllDruck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAllDruck.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAllDruck.Location = New System.Drawing.Point(14, 54)
        Me.BtmAllDruck.Name = "BtmAllDruck"
        Me.BtmAllDruck.Size = New System.Drawing.Size(211, 42)
        Me.BtmAllDruck.TabIndex = 156
        Me.BtmAllDruck.Text = "Alle Laufkarten drucken"
        Me.BtmAllDruck.UseVisualStyleBackColor = False
        '
        'BtmEinzDruck
        '
        Me.BtmEinzDruck.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmEinzDruck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmEinzDruck.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmEinzDruck.Location = New System.Drawing.Point(14, 3)
        Me.BtmEinzDruck.Name = "BtmEinzDruck"
        Me.BtmEinzDruck.Size = New System.Drawing.Size(211, 45)
        Me.BtmEinzDruck.TabIndex = 155
        Me.BtmEinzDruck.Text = "Die angezeigte Laufkarte drucken"
        Me.BtmEinzDruck.UseVisualStyleBackColor = False
        '
        'lblLKNum2
        '
        Me.lblLKNum2.BackColor = System.Drawing.SystemColors.Window
        Me.lblLKNum2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLKNum2.Location = New System.Drawing.Point(1239, 262)
        Me.lblLKNum2.Name = "lblLKNum2"
        Me.lblLKNum2.Size = New System.Drawing.Size(42, 42)
        Me.lblLKNum2.TabIndex = 144
        Me.lblLKNum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLKNum2.Visible = False
        '
        'lblLKNum1
        '
        Me.lblLKNum1.BackColor = System.Drawing.SystemColors.Window
        Me.lblLKNum1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLKNum1.Location = New System.Drawing.Point(575, 264)
        Me.lblLKNum1.Name = "lblLKNum1"
        Me.lblLKNum1.Size = New System.Drawing.Size(42, 42)
        Me.lblLKNum1.TabIndex = 143
        Me.lblLKNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLKNum1.Visible = False
        '
        'PanLauKa
        '
        Me.PanLauKa.ForeColor = System.Drawing.SystemColors.Window
        Me.PanLauKa.Location = New System.Drawing.Point(414, 195)
        Me.PanLauKa.Name = "PanLauKa"
        Me.PanLauKa.Size = New System.Drawing.Size(1102, 52)
        Me.PanLauKa.TabIndex = 151
        '
        'lblAnzTi
        '
        Me.lblAnzTi.AutoSize = True
        Me.lblAnzTi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzTi.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzTi.Location = New System.Drawing.Point(3, 14)
        Me.lblAnzTi.Name = "lblAnzTi"
        Me.lblAnzTi.Size = New System.Drawing.Size(63, 20)
        Me.lblAnzTi.TabIndex = 170
        Me.lblAnzTi.Text = "Label1"
        Me.lblAnzTi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnzPa
        '
        Me.lblAnzPa.AutoSize = True
        Me.lblAnzPa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzPa.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzPa.Location = New System.Drawing.Point(95, 14)
        Me.lblAnzPa.Name = "lblAnzPa"
        Me.lblAnzPa.Size = New System.Drawing.Size(63, 20)
        Me.lblAnzPa.TabIndex = 171
        Me.lblAnzPa.Text = "Label2"
        Me.lblAnzPa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnzRun
        '
        Me.lblAnzRun.AutoSize = True
        Me.lblAnzRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzRun.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzRun.Location = New System.Drawing.Point(180, 14)
        Me.lblAnzRun.Name = "lblAnzRun"
        Me.lblAnzRun.Size = New System.Drawing.Size(63, 20)
        Me.lblAnzRun.TabIndex = 172
        Me.lblAnzRun.Text = "Label3"
        Me.lblAnzRun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBAnzBoRu
        '
        Me.TBAnzBoRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAnzBoRu.Location = New System.Drawing.Point(501, 7)
        Me.TBAnzBoRu.Name = "TBAnzBoRu"
        Me.TBAnzBoRu.Size = New System.Drawing.Size(39, 31)
        Me.TBAnzBoRu.TabIndex = 173
        Me.TBAnzBoRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAnzBoRu
        '
        Me.lblAnzBoRu.AutoSize = True
        Me.lblAnzBoRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzBoRu.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzBoRu.Location = New System.Drawing.Point(280, 14)
        Me.lblAnzBoRu.Name = "lblAnzBoRu"
        Me.lblAnzBoRu.Size = New System.Drawing.Size(215, 20)
        Me.lblAnzBoRu.TabIndex = 174
        Me.lblAnzBoRu.Text = "Anzahl Boards pro Runde"
        Me.lblAnzBoRu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErstLKNum
        '
        Me.lblErstLKNum.AutoSize = True
        Me.lblErstLKNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErstLKNum.ForeColor = System.Drawing.SystemColors.Window
        Me.lblErstLKNum.Location = New System.Drawing.Point(555, 14)
        Me.lblErstLKNum.Name = "lblErstLKNum"
        Me.lblErstLKNum.Size = New System.Drawing.Size(165, 20)
        Me.lblErstLKNum.TabIndex = 175
        Me.lblErstLKNum.Text = "Nr. der 1.Laufkarte "
        Me.lblErstLKNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBErstLKNum
        '
        Me.TBErstLKNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBErstLKNum.Location = New System.Drawing.Point(726, 7)
        Me.TBErstLKNum.Name = "TBErstLKNum"
        Me.TBErstLKNum.Size = New System.Drawing.Size(52, 31)
        Me.TBErstLKNum.TabIndex = 176
        Me.TBErstLKNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblErstLKNum2
        '
        Me.lblErstLKNum2.AutoSize = True
        Me.lblErstLKNum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErstLKNum2.ForeColor = System.Drawing.SystemColors.Window
        Me.lblErstLKNum2.Location = New System.Drawing.Point(15, 14)
        Me.lblErstLKNum2.Name = "lblErstLKNum2"
        Me.lblErstLKNum2.Size = New System.Drawing.Size(218, 20)
        Me.lblErstLKNum2.TabIndex = 178
        Me.lblErstLKNum2.Text = " Nr. der 1. Laufkarte Abt 2"
        Me.lblErstLKNum2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBErstLKNum2
        '
        Me.TBErstLKNum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBErstLKNum2.Location = New System.Drawing.Point(239, 7)
        Me.TBErstLKNum2.Name = "TBErstLKNum2"
        Me.TBErstLKNum2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TBErstLKNum2.Size = New System.Drawing.Size(52, 31)
        Me.TBErstLKNum2.TabIndex = 179
        Me.TBErstLKNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTurnier
        '
        Me.lblTurnier.AutoSize = True
        Me.lblTurnier.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnier.ForeColor = System.Drawing.SystemColors.Window
        Me.lblTurnier.Location = New System.Drawing.Point(427, 37)
        Me.lblTurnier.Name = "lblTurnier"
        Me.lblTurnier.Size = New System.Drawing.Size(63, 20)
        Me.lblTurnier.TabIndex = 177
        Me.lblTurnier.Text = "Label1"
        Me.lblTurnier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTurnier.Visible = False
        '
        'DGVTiLauf2
        '
        Me.DGVTiLauf2.BackgroundColor = System.Drawing.Color.DarkSlateGray
        Me.DGVTiLauf2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGVTiLauf2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTiLauf2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DGVTiLauf2.Location = New System.Drawing.Point(799, 711)
        Me.DGVTiLauf2.Name = "DGVTiLauf2"
        Me.DGVTiLauf2.RowHeadersWidth = 4
        Me.DGVTiLauf2.Size = New System.Drawing.Size(282, 165)
        Me.DGVTiLauf2.TabIndex = 163
        Me.DGVTiLauf2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nord/Sued"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ost/West"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Boards"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Tisch"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Runde"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 45
        '
        'Pan1Abt
        '
        Me.Pan1Abt.Controls.Add(Me.lblAnzBoRu)
        Me.Pan1Abt.Controls.Add(Me.lblAnzTi)
        Me.Pan1Abt.Controls.Add(Me.lblAnzPa)
        Me.Pan1Abt.Controls.Add(Me.lblAnzRun)
        Me.Pan1Abt.Controls.Add(Me.TBAnzBoRu)
        Me.Pan1Abt.Controls.Add(Me.lblErstLKNum)
        Me.Pan1Abt.Controls.Add(Me.TBErstLKNum)
        Me.Pan1Abt.Location = New System.Drawing.Point(414, 67)
        Me.Pan1Abt.Name = "Pan1Abt"
        Me.Pan1Abt.Size = New System.Drawing.Size(780, 47)
        Me.Pan1Abt.TabIndex = 180
        Me.Pan1Abt.Visible = False
        '
        'Pan2Abt
        '
        Me.Pan2Abt.Controls.Add(Me.lblErstLKNum2)
        Me.Pan2Abt.Controls.Add(Me.TBErstLKNum2)
        Me.Pan2Abt.Location = New System.Drawing.Point(1198, 67)
        Me.Pan2Abt.Name = "Pan2Abt"
        Me.Pan2Abt.Size = New System.Drawing.Size(302, 47)
        Me.Pan2Abt.TabIndex = 181
        Me.Pan2Abt.Visible = False
        '
        'PanDruck
        '
        Me.PanDruck.Controls.Add(Me.BtmEinzDruck)
        Me.PanDruck.Controls.Add(Me.BtmAllDruck)
        Me.PanDruck.Location = New System.Drawing.Point(799, 308)
        Me.PanDruck.Name = "PanDruck"
        Me.PanDruck.Size = New System.Drawing.Size(244, 105)
        Me.PanDruck.TabIndex = 182
        Me.PanDruck.Visible = False
        '
        'lblHilfe
        '
        Me.lblHilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Location = New System.Drawing.Point(1146, 108)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(299, 181)
        Me.lblHilfe.TabIndex = 183
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'frmLaufkartenPaar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1596, 851)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.lblLaukaankl)
        Me.Controls.Add(Me.PanDruck)
        Me.Controls.Add(Me.Pan2Abt)
        Me.Controls.Add(Me.Pan1Abt)
        Me.Controls.Add(Me.DGVTiLauf2)
        Me.Controls.Add(Me.DGVTiLauf)
        Me.Controls.Add(Me.lblTurnier)
        Me.Controls.Add(Me.BtmOk)
        Me.Controls.Add(Me.DGVLaufKartAbt2)
        Me.Controls.Add(Me.DGVLaufkart)
        Me.Controls.Add(Me.DGVLauKaAusles2)
        Me.Controls.Add(Me.DGVMöglTur)
        Me.Controls.Add(Me.lblMöglTur)
        Me.Controls.Add(Me.DGVLauKaAusles)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblLKNum2)
        Me.Controls.Add(Me.lblLKNum1)
        Me.Controls.Add(Me.PanLauKa)
        Me.Name = "frmLaufkartenPaar"
        Me.Text = "frmLaufkartenPaar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGVLaufKartAbt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTiLauf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLaufkart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLauKaAusles2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMöglTur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVLauKaAusles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGVTiLauf2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan1Abt.ResumeLayout(False)
        Me.Pan1Abt.PerformLayout()
        Me.Pan2Abt.ResumeLayout(False)
        Me.Pan2Abt.PerformLayout()
        Me.PanDruck.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
