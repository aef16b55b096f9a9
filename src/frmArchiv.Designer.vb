<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArchiv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArchiv))
        Me.lblHilfe = New System.Windows.Forms.Label()
        Me.TBCPSich = New System.Windows.Forms.TextBox()
        Me.TBTurSich = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtmCPArch = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtmTurArch = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtmAllCP = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtmTurAlle = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LiBoCPArchiv = New System.Windows.Forms.ListBox()
        Me.LiBoCPList = New System.Windows.Forms.ListBox()
        Me.LiBoTurArchiv = New System.Windows.Forms.ListBox()
        Me.LiBoTurnList = New System.Windows.Forms.ListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiBoTurzurck = New System.Windows.Forms.ListBox()
        Me.LiBoSichListen = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtmListZeig = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHilfe
        '
        Me.lblHilfe.BackColor = System.Drawing.SystemColors.Window
        Me.lblHilfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHilfe.Location = New System.Drawing.Point(464, 259)
        Me.lblHilfe.Name = "lblHilfe"
        Me.lblHilfe.Size = New System.Drawing.Size(337, 237)
        Me.lblHilfe.TabIndex = 21
        Me.lblHilfe.Text = resources.GetString("lblHilfe.Text")
        Me.lblHilfe.Visible = False
        '
        'TBCPSich
        '
        Me.TBCPSich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBCPSich.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.TBCPSich.Location = New System.Drawing.Point(435, 81)
        Me.TBCPSich.Name = "TBCPSich"
        Me.TBCPSich.Size = New System.Drawing.Size(296, 26)
        Me.TBCPSich.TabIndex = 35
        Me.TBCPSich.Text = "CPListensicherung2016"
        '
        'TBTurSich
        '
        Me.TBTurSich.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTurSich.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.TBTurSich.Location = New System.Drawing.Point(15, 81)
        Me.TBTurSich.Name = "TBTurSich"
        Me.TBTurSich.Size = New System.Drawing.Size(282, 26)
        Me.TBTurSich.TabIndex = 34
        Me.TBTurSich.Text = "Turniersicherung2016"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Window
        Me.Label9.Location = New System.Drawing.Point(432, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(299, 39)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Vorschlag für den Namen der CPListensicherung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CPListensicherung + Jahreszah" & _
    "l"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Window
        Me.Label7.Location = New System.Drawing.Point(12, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(285, 39)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Vorschlag für den Namen der Turniersicherung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Turniersicherung + Jahreszahl"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmCPArch
        '
        Me.BtmCPArch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmCPArch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmCPArch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmCPArch.Location = New System.Drawing.Point(636, 167)
        Me.BtmCPArch.Name = "BtmCPArch"
        Me.BtmCPArch.Size = New System.Drawing.Size(189, 43)
        Me.BtmCPArch.TabIndex = 31
        Me.BtmCPArch.Text = "Listen archivieren"
        Me.BtmCPArch.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(636, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 45)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Liste der CP-Listen, die archiviert werden sollen"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmTurArch
        '
        Me.BtmTurArch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmTurArch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmTurArch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmTurArch.Location = New System.Drawing.Point(216, 167)
        Me.BtmTurArch.Name = "BtmTurArch"
        Me.BtmTurArch.Size = New System.Drawing.Size(189, 44)
        Me.BtmTurArch.TabIndex = 30
        Me.BtmTurArch.Text = "Turniere archivieren"
        Me.BtmTurArch.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(216, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(189, 45)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Liste der Turniere, die archiviert werden sollen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmAllCP
        '
        Me.BtmAllCP.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmAllCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAllCP.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmAllCP.Location = New System.Drawing.Point(516, 166)
        Me.BtmAllCP.Name = "BtmAllCP"
        Me.BtmAllCP.Size = New System.Drawing.Size(105, 44)
        Me.BtmAllCP.TabIndex = 25
        Me.BtmAllCP.Text = "Alle Listen in die Archivliste"
        Me.BtmAllCP.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(431, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 45)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Liste der CP-Listen, die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "archiviert werden können"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmTurAlle
        '
        Me.BtmTurAlle.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmTurAlle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmTurAlle.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmTurAlle.Location = New System.Drawing.Point(96, 166)
        Me.BtmTurAlle.Name = "BtmTurAlle"
        Me.BtmTurAlle.Size = New System.Drawing.Size(107, 43)
        Me.BtmTurAlle.TabIndex = 24
        Me.BtmTurAlle.Text = "Alle Turniere in die Archivliste"
        Me.BtmTurAlle.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(11, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 45)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Liste der Turniere, die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "archiviert werden können"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LiBoCPArchiv
        '
        Me.LiBoCPArchiv.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoCPArchiv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoCPArchiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoCPArchiv.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoCPArchiv.FormattingEnabled = True
        Me.LiBoCPArchiv.ItemHeight = 16
        Me.LiBoCPArchiv.Location = New System.Drawing.Point(636, 227)
        Me.LiBoCPArchiv.Name = "LiBoCPArchiv"
        Me.LiBoCPArchiv.Size = New System.Drawing.Size(189, 480)
        Me.LiBoCPArchiv.Sorted = True
        Me.LiBoCPArchiv.TabIndex = 20
        '
        'LiBoCPList
        '
        Me.LiBoCPList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoCPList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoCPList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoCPList.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoCPList.FormattingEnabled = True
        Me.LiBoCPList.ItemHeight = 16
        Me.LiBoCPList.Location = New System.Drawing.Point(435, 227)
        Me.LiBoCPList.Name = "LiBoCPList"
        Me.LiBoCPList.Size = New System.Drawing.Size(186, 480)
        Me.LiBoCPList.Sorted = True
        Me.LiBoCPList.TabIndex = 19
        '
        'LiBoTurArchiv
        '
        Me.LiBoTurArchiv.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoTurArchiv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoTurArchiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoTurArchiv.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoTurArchiv.FormattingEnabled = True
        Me.LiBoTurArchiv.ItemHeight = 16
        Me.LiBoTurArchiv.Location = New System.Drawing.Point(216, 227)
        Me.LiBoTurArchiv.Name = "LiBoTurArchiv"
        Me.LiBoTurArchiv.Size = New System.Drawing.Size(189, 480)
        Me.LiBoTurArchiv.Sorted = True
        Me.LiBoTurArchiv.TabIndex = 17
        '
        'LiBoTurnList
        '
        Me.LiBoTurnList.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoTurnList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoTurnList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoTurnList.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoTurnList.FormattingEnabled = True
        Me.LiBoTurnList.ItemHeight = 16
        Me.LiBoTurnList.Location = New System.Drawing.Point(12, 227)
        Me.LiBoTurnList.Name = "LiBoTurnList"
        Me.LiBoTurnList.Size = New System.Drawing.Size(191, 480)
        Me.LiBoTurnList.Sorted = True
        Me.LiBoTurnList.TabIndex = 18
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1323, 24)
        Me.MenuStrip1.TabIndex = 16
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
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'LiBoTurzurck
        '
        Me.LiBoTurzurck.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoTurzurck.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoTurzurck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoTurzurck.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoTurzurck.FormattingEnabled = True
        Me.LiBoTurzurck.ItemHeight = 16
        Me.LiBoTurzurck.Location = New System.Drawing.Point(1035, 227)
        Me.LiBoTurzurck.Name = "LiBoTurzurck"
        Me.LiBoTurzurck.Size = New System.Drawing.Size(174, 480)
        Me.LiBoTurzurck.Sorted = True
        Me.LiBoTurzurck.TabIndex = 37
        Me.LiBoTurzurck.Visible = False
        '
        'LiBoSichListen
        '
        Me.LiBoSichListen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoSichListen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoSichListen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoSichListen.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoSichListen.ItemHeight = 16
        Me.LiBoSichListen.Location = New System.Drawing.Point(841, 227)
        Me.LiBoSichListen.Name = "LiBoSichListen"
        Me.LiBoSichListen.Size = New System.Drawing.Size(188, 480)
        Me.LiBoSichListen.Sorted = True
        Me.LiBoSichListen.TabIndex = 39
        Me.LiBoSichListen.Visible = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(11, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 43)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "einzeln mit Klick auf das Turnier"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(431, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 43)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "einzeln mit Klick auf die Liste"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(841, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(368, 45)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Um ein Turnier oder eine CP-Liste zurückzuholen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-> Liste un" & _
    "d danach Turnier oder CP-Liste anklicken"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmListZeig
        '
        Me.BtmListZeig.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BtmListZeig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmListZeig.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmListZeig.Location = New System.Drawing.Point(841, 167)
        Me.BtmListZeig.Name = "BtmListZeig"
        Me.BtmListZeig.Size = New System.Drawing.Size(368, 42)
        Me.BtmListZeig.TabIndex = 42
        Me.BtmListZeig.Text = "Listen anzeigen"
        Me.BtmListZeig.UseVisualStyleBackColor = False
        '
        'frmArchiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1323, 729)
        Me.Controls.Add(Me.BtmListZeig)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblHilfe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBCPSich)
        Me.Controls.Add(Me.TBTurSich)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtmCPArch)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtmTurArch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtmAllCP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtmTurAlle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LiBoCPArchiv)
        Me.Controls.Add(Me.LiBoCPList)
        Me.Controls.Add(Me.LiBoTurArchiv)
        Me.Controls.Add(Me.LiBoTurnList)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LiBoTurzurck)
        Me.Controls.Add(Me.LiBoSichListen)
        Me.Name = "frmArchiv"
        Me.ShowIcon = False
        Me.Text = "Turniere und CP-Sammlerlisten archivieren"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHilfe As System.Windows.Forms.Label
    Friend WithEvents TBCPSich As System.Windows.Forms.TextBox
    Friend WithEvents TBTurSich As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtmCPArch As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtmTurArch As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtmAllCP As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtmTurAlle As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LiBoCPArchiv As System.Windows.Forms.ListBox
    Friend WithEvents LiBoCPList As System.Windows.Forms.ListBox
    Friend WithEvents LiBoTurArchiv As System.Windows.Forms.ListBox
    Friend WithEvents LiBoTurnList As System.Windows.Forms.ListBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiBoTurzurck As System.Windows.Forms.ListBox
    Friend WithEvents LiBoSichListen As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtmListZeig As System.Windows.Forms.Button
End Class
