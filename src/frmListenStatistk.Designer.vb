<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListenStatistk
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblClubverwaltung = New System.Windows.Forms.Label()
        Me.lblProzDurch = New System.Windows.Forms.Label()
        Me.lblCPList = New System.Windows.Forms.Label()
        Me.lblMitglidlist = New System.Windows.Forms.Label()
        Me.BtmClubverwaltung = New System.Windows.Forms.Button()
        Me.BtmProzDurch = New System.Windows.Forms.Button()
        Me.BtmCPSammler = New System.Windows.Forms.Button()
        Me.BtmMitglieder = New System.Windows.Forms.Button()
        Me.BtmArchiv = New System.Windows.Forms.Button()
        Me.lblArchiv = New System.Windows.Forms.Label()
        Me.BtmLaufKarten = New System.Windows.Forms.Button()
        Me.lblLaufkarten = New System.Windows.Forms.Label()
        Me.BtmLaukartTeam = New System.Windows.Forms.Button()
        Me.lblLauKartTeam = New System.Windows.Forms.Label()
        Me.BtmLauKartIndi = New System.Windows.Forms.Button()
        Me.lblLaufKaIndi = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(1285, 25)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 19)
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
        'lblClubverwaltung
        '
        Me.lblClubverwaltung.AutoSize = True
        Me.lblClubverwaltung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClubverwaltung.ForeColor = System.Drawing.SystemColors.Window
        Me.lblClubverwaltung.Location = New System.Drawing.Point(700, 233)
        Me.lblClubverwaltung.Name = "lblClubverwaltung"
        Me.lblClubverwaltung.Size = New System.Drawing.Size(236, 18)
        Me.lblClubverwaltung.TabIndex = 30
        Me.lblClubverwaltung.Text = "Liste für 1.- und 2. Clubmitglieder"
        Me.lblClubverwaltung.Visible = False
        '
        'lblProzDurch
        '
        Me.lblProzDurch.AutoSize = True
        Me.lblProzDurch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProzDurch.ForeColor = System.Drawing.SystemColors.Window
        Me.lblProzDurch.Location = New System.Drawing.Point(700, 322)
        Me.lblProzDurch.Name = "lblProzDurch"
        Me.lblProzDurch.Size = New System.Drawing.Size(313, 18)
        Me.lblProzDurch.TabIndex = 29
        Me.lblProzDurch.Text = "Jahresliste für % - Durchschnitt und 1. Plätze"
        Me.lblProzDurch.Visible = False
        '
        'lblCPList
        '
        Me.lblCPList.AutoSize = True
        Me.lblCPList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPList.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCPList.Location = New System.Drawing.Point(700, 154)
        Me.lblCPList.Name = "lblCPList"
        Me.lblCPList.Size = New System.Drawing.Size(487, 18)
        Me.lblCPList.TabIndex = 28
        Me.lblCPList.Text = "Liste der Clubpunktesammler für Erst.- und Zweitmitglieder und Gäste"
        Me.lblCPList.Visible = False
        '
        'lblMitglidlist
        '
        Me.lblMitglidlist.AutoSize = True
        Me.lblMitglidlist.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMitglidlist.ForeColor = System.Drawing.SystemColors.Window
        Me.lblMitglidlist.Location = New System.Drawing.Point(700, 74)
        Me.lblMitglidlist.Name = "lblMitglidlist"
        Me.lblMitglidlist.Size = New System.Drawing.Size(338, 18)
        Me.lblMitglidlist.TabIndex = 27
        Me.lblMitglidlist.Text = "Liste für den Aufruf von Namen beim Turnierstart"
        Me.lblMitglidlist.Visible = False
        '
        'BtmClubverwaltung
        '
        Me.BtmClubverwaltung.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmClubverwaltung.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmClubverwaltung.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmClubverwaltung.Location = New System.Drawing.Point(331, 207)
        Me.BtmClubverwaltung.Name = "BtmClubverwaltung"
        Me.BtmClubverwaltung.Size = New System.Drawing.Size(347, 72)
        Me.BtmClubverwaltung.TabIndex = 26
        Me.BtmClubverwaltung.Text = "Clubverwaltung"
        Me.BtmClubverwaltung.UseVisualStyleBackColor = False
        '
        'BtmProzDurch
        '
        Me.BtmProzDurch.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmProzDurch.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmProzDurch.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmProzDurch.Location = New System.Drawing.Point(331, 295)
        Me.BtmProzDurch.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmProzDurch.Name = "BtmProzDurch"
        Me.BtmProzDurch.Size = New System.Drawing.Size(347, 72)
        Me.BtmProzDurch.TabIndex = 25
        Me.BtmProzDurch.Text = "Liste für Jahres  - Durchschnitt "
        Me.BtmProzDurch.UseVisualStyleBackColor = False
        '
        'BtmCPSammler
        '
        Me.BtmCPSammler.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmCPSammler.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmCPSammler.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmCPSammler.Location = New System.Drawing.Point(331, 126)
        Me.BtmCPSammler.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmCPSammler.Name = "BtmCPSammler"
        Me.BtmCPSammler.Size = New System.Drawing.Size(347, 72)
        Me.BtmCPSammler.TabIndex = 24
        Me.BtmCPSammler.Text = "Clubpunktsammlerliste"
        Me.BtmCPSammler.UseVisualStyleBackColor = False
        '
        'BtmMitglieder
        '
        Me.BtmMitglieder.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmMitglieder.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmMitglieder.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmMitglieder.Location = New System.Drawing.Point(331, 46)
        Me.BtmMitglieder.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmMitglieder.Name = "BtmMitglieder"
        Me.BtmMitglieder.Size = New System.Drawing.Size(347, 72)
        Me.BtmMitglieder.TabIndex = 23
        Me.BtmMitglieder.Text = "Mitgliederliste  "
        Me.BtmMitglieder.UseVisualStyleBackColor = False
        '
        'BtmArchiv
        '
        Me.BtmArchiv.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmArchiv.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmArchiv.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmArchiv.Location = New System.Drawing.Point(331, 384)
        Me.BtmArchiv.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmArchiv.Name = "BtmArchiv"
        Me.BtmArchiv.Size = New System.Drawing.Size(347, 72)
        Me.BtmArchiv.TabIndex = 25
        Me.BtmArchiv.Text = "Turniere und CP-Listen ins Archiv"
        Me.BtmArchiv.UseVisualStyleBackColor = False
        '
        'lblArchiv
        '
        Me.lblArchiv.AutoSize = True
        Me.lblArchiv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArchiv.ForeColor = System.Drawing.SystemColors.Window
        Me.lblArchiv.Location = New System.Drawing.Point(700, 412)
        Me.lblArchiv.Name = "lblArchiv"
        Me.lblArchiv.Size = New System.Drawing.Size(585, 18)
        Me.lblArchiv.TabIndex = 29
        Me.lblArchiv.Text = "Rückliegende Turniere und CP-Listen komplett sichern, um die Aufruflisten zu kürz" & _
    "en"
        Me.lblArchiv.Visible = False
        '
        'BtmLaufKarten
        '
        Me.BtmLaufKarten.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLaufKarten.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLaufKarten.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLaufKarten.Location = New System.Drawing.Point(331, 474)
        Me.BtmLaufKarten.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmLaufKarten.Name = "BtmLaufKarten"
        Me.BtmLaufKarten.Size = New System.Drawing.Size(347, 72)
        Me.BtmLaufKarten.TabIndex = 25
        Me.BtmLaufKarten.Text = "Laufkarten Howell Paar"
        Me.BtmLaufKarten.UseVisualStyleBackColor = False
        '
        'lblLaufkarten
        '
        Me.lblLaufkarten.AutoSize = True
        Me.lblLaufkarten.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufkarten.ForeColor = System.Drawing.SystemColors.Window
        Me.lblLaufkarten.Location = New System.Drawing.Point(700, 502)
        Me.lblLaufkarten.Name = "lblLaufkarten"
        Me.lblLaufkarten.Size = New System.Drawing.Size(283, 18)
        Me.lblLaufkarten.TabIndex = 29
        Me.lblLaufkarten.Text = "Laufkarten für Howell - Turniere erstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblLaufkarten.Visible = False
        '
        'BtmLaukartTeam
        '
        Me.BtmLaukartTeam.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLaukartTeam.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLaukartTeam.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLaukartTeam.Location = New System.Drawing.Point(331, 563)
        Me.BtmLaukartTeam.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmLaukartTeam.Name = "BtmLaukartTeam"
        Me.BtmLaukartTeam.Size = New System.Drawing.Size(347, 72)
        Me.BtmLaukartTeam.TabIndex = 25
        Me.BtmLaukartTeam.Text = "Laufkarten Team"
        Me.BtmLaukartTeam.UseVisualStyleBackColor = False
        '
        'lblLauKartTeam
        '
        Me.lblLauKartTeam.AutoSize = True
        Me.lblLauKartTeam.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLauKartTeam.ForeColor = System.Drawing.SystemColors.Window
        Me.lblLauKartTeam.Location = New System.Drawing.Point(700, 591)
        Me.lblLauKartTeam.Name = "lblLauKartTeam"
        Me.lblLauKartTeam.Size = New System.Drawing.Size(275, 18)
        Me.lblLauKartTeam.TabIndex = 29
        Me.lblLauKartTeam.Text = "Laufkarten für Team - Turniere erstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblLauKartTeam.Visible = False
        '
        'BtmLauKartIndi
        '
        Me.BtmLauKartIndi.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLauKartIndi.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLauKartIndi.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLauKartIndi.Location = New System.Drawing.Point(331, 653)
        Me.BtmLauKartIndi.Margin = New System.Windows.Forms.Padding(4)
        Me.BtmLauKartIndi.Name = "BtmLauKartIndi"
        Me.BtmLauKartIndi.Size = New System.Drawing.Size(347, 72)
        Me.BtmLauKartIndi.TabIndex = 25
        Me.BtmLauKartIndi.Text = "Laufkarten Individual"
        Me.BtmLauKartIndi.UseVisualStyleBackColor = False
        '
        'lblLaufKaIndi
        '
        Me.lblLaufKaIndi.AutoSize = True
        Me.lblLaufKaIndi.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufKaIndi.ForeColor = System.Drawing.SystemColors.Window
        Me.lblLaufKaIndi.Location = New System.Drawing.Point(700, 681)
        Me.lblLaufKaIndi.Name = "lblLaufKaIndi"
        Me.lblLaufKaIndi.Size = New System.Drawing.Size(301, 18)
        Me.lblLaufKaIndi.TabIndex = 29
        Me.lblLaufKaIndi.Text = "Laufkarten für Individual - Turniere erstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblLaufKaIndi.Visible = False
        '
        'frmListenStatistk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1260, 873)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblClubverwaltung)
        Me.Controls.Add(Me.lblLaufKaIndi)
        Me.Controls.Add(Me.lblLauKartTeam)
        Me.Controls.Add(Me.lblLaufkarten)
        Me.Controls.Add(Me.lblArchiv)
        Me.Controls.Add(Me.lblProzDurch)
        Me.Controls.Add(Me.lblCPList)
        Me.Controls.Add(Me.lblMitglidlist)
        Me.Controls.Add(Me.BtmClubverwaltung)
        Me.Controls.Add(Me.BtmLauKartIndi)
        Me.Controls.Add(Me.BtmLaukartTeam)
        Me.Controls.Add(Me.BtmLaufKarten)
        Me.Controls.Add(Me.BtmArchiv)
        Me.Controls.Add(Me.BtmProzDurch)
        Me.Controls.Add(Me.BtmCPSammler)
        Me.Controls.Add(Me.BtmMitglieder)
        Me.Name = "frmListenStatistk"
        Me.Text = "Listen und Statistiken bearbeiten - Mitgliederliste - Clubpunktsammlerliste " & _
    "- Jahresstatistiken - Clubverwaltung"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblClubverwaltung As System.Windows.Forms.Label
    Friend WithEvents lblProzDurch As System.Windows.Forms.Label
    Friend WithEvents lblCPList As System.Windows.Forms.Label
    Friend WithEvents lblMitglidlist As System.Windows.Forms.Label
    Friend WithEvents BtmClubverwaltung As System.Windows.Forms.Button
    Friend WithEvents BtmProzDurch As System.Windows.Forms.Button
    Friend WithEvents BtmCPSammler As System.Windows.Forms.Button
    Friend WithEvents BtmMitglieder As System.Windows.Forms.Button
    Friend WithEvents BtmArchiv As System.Windows.Forms.Button
    Friend WithEvents lblArchiv As System.Windows.Forms.Label
    Friend WithEvents BtmLaufKarten As System.Windows.Forms.Button
    Friend WithEvents lblLaufkarten As System.Windows.Forms.Label
    Friend WithEvents BtmLaukartTeam As System.Windows.Forms.Button
    Friend WithEvents lblLauKartTeam As System.Windows.Forms.Label
    Friend WithEvents BtmLauKartIndi As System.Windows.Forms.Button
    Friend WithEvents lblLaufKaIndi As System.Windows.Forms.Label
End Class
