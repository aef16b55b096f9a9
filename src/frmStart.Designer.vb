<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.lblImpres = New System.Windows.Forms.Label()
        Me.lblAllBri = New System.Windows.Forms.Label()
        Me.BtmEinstellungen = New System.Windows.Forms.Button()
        Me.BtmPaarturnier = New System.Windows.Forms.Button()
        Me.BtmIndividualTurnier = New System.Windows.Forms.Button()
        Me.BtmTeamturnier = New System.Windows.Forms.Button()
        Me.lblErsteHilf = New System.Windows.Forms.Label()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblWillkom = New System.Windows.Forms.Label()
        Me.BtmBaro = New System.Windows.Forms.Button()
        Me.BtmExtras = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErsteHilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtmLiSta = New System.Windows.Forms.Button()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.TBClubname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheBoHinweis = New System.Windows.Forms.CheckBox()
        Me.PanHinweis = New System.Windows.Forms.Panel()
        Me.BtmPaarBM = New System.Windows.Forms.Button()
        Me.BtmTeamBM = New System.Windows.Forms.Button()
        Me.BtmIndiBM = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanHinweis.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblImpres
        '
        Me.lblImpres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpres.ForeColor = System.Drawing.SystemColors.Window
        Me.lblImpres.Location = New System.Drawing.Point(25, 506)
        Me.lblImpres.Name = "lblImpres"
        Me.lblImpres.Size = New System.Drawing.Size(282, 201)
        Me.lblImpres.TabIndex = 47
        Me.lblImpres.Text = resources.GetString("lblImpres.Text")
        '
        'lblAllBri
        '
        Me.lblAllBri.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblAllBri.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllBri.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAllBri.Location = New System.Drawing.Point(538, 426)
        Me.lblAllBri.Name = "lblAllBri"
        Me.lblAllBri.Size = New System.Drawing.Size(39, 40)
        Me.lblAllBri.TabIndex = 46
        Me.lblAllBri.Text = "Alles Bridge"
        Me.lblAllBri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmEinstellungen
        '
        Me.BtmEinstellungen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmEinstellungen.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmEinstellungen.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmEinstellungen.Location = New System.Drawing.Point(780, 481)
        Me.BtmEinstellungen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmEinstellungen.Name = "BtmEinstellungen"
        Me.BtmEinstellungen.Size = New System.Drawing.Size(206, 58)
        Me.BtmEinstellungen.TabIndex = 36
        Me.BtmEinstellungen.Text = "Einstellungen"
        Me.BtmEinstellungen.UseVisualStyleBackColor = False
        '
        'BtmPaarturnier
        '
        Me.BtmPaarturnier.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmPaarturnier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmPaarturnier.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmPaarturnier.Location = New System.Drawing.Point(780, 189)
        Me.BtmPaarturnier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmPaarturnier.Name = "BtmPaarturnier"
        Me.BtmPaarturnier.Size = New System.Drawing.Size(206, 67)
        Me.BtmPaarturnier.TabIndex = 37
        Me.BtmPaarturnier.Text = "Paarturnier"
        Me.BtmPaarturnier.UseVisualStyleBackColor = False
        '
        'BtmIndividualTurnier
        '
        Me.BtmIndividualTurnier.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmIndividualTurnier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmIndividualTurnier.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmIndividualTurnier.Location = New System.Drawing.Point(780, 339)
        Me.BtmIndividualTurnier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmIndividualTurnier.Name = "BtmIndividualTurnier"
        Me.BtmIndividualTurnier.Size = New System.Drawing.Size(206, 67)
        Me.BtmIndividualTurnier.TabIndex = 39
        Me.BtmIndividualTurnier.Text = "Individualturnier"
        Me.BtmIndividualTurnier.UseVisualStyleBackColor = False
        '
        'BtmTeamturnier
        '
        Me.BtmTeamturnier.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmTeamturnier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmTeamturnier.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmTeamturnier.Location = New System.Drawing.Point(780, 264)
        Me.BtmTeamturnier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmTeamturnier.Name = "BtmTeamturnier"
        Me.BtmTeamturnier.Size = New System.Drawing.Size(206, 67)
        Me.BtmTeamturnier.TabIndex = 38
        Me.BtmTeamturnier.Text = "Teamturnier"
        Me.BtmTeamturnier.UseVisualStyleBackColor = False
        Me.BtmTeamturnier.Visible = False
        '
        'lblErsteHilf
        '
        Me.lblErsteHilf.BackColor = System.Drawing.Color.Transparent
        Me.lblErsteHilf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErsteHilf.ForeColor = System.Drawing.SystemColors.Window
        Me.lblErsteHilf.Location = New System.Drawing.Point(25, 66)
        Me.lblErsteHilf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblErsteHilf.Name = "lblErsteHilf"
        Me.lblErsteHilf.Size = New System.Drawing.Size(301, 265)
        Me.lblErsteHilf.TabIndex = 45
        Me.lblErsteHilf.Text = resources.GetString("lblErsteHilf.Text")
        Me.lblErsteHilf.Visible = False
        '
        'ProgrammBeendenToolStripMenuItem
        '
        Me.ProgrammBeendenToolStripMenuItem.Name = "ProgrammBeendenToolStripMenuItem"
        Me.ProgrammBeendenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        '
        'lblWillkom
        '
        Me.lblWillkom.BackColor = System.Drawing.Color.Transparent
        Me.lblWillkom.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWillkom.ForeColor = System.Drawing.SystemColors.Window
        Me.lblWillkom.Location = New System.Drawing.Point(24, 423)
        Me.lblWillkom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWillkom.Name = "lblWillkom"
        Me.lblWillkom.Size = New System.Drawing.Size(473, 40)
        Me.lblWillkom.TabIndex = 43
        Me.lblWillkom.Text = "Willkommen im Programm ""Alles Bridge 2.0"""
        Me.lblWillkom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtmBaro
        '
        Me.BtmBaro.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmBaro.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmBaro.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmBaro.Location = New System.Drawing.Point(780, 414)
        Me.BtmBaro.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmBaro.Name = "BtmBaro"
        Me.BtmBaro.Size = New System.Drawing.Size(206, 59)
        Me.BtmBaro.TabIndex = 42
        Me.BtmBaro.Text = "Barometerturnier"
        Me.BtmBaro.UseVisualStyleBackColor = False
        Me.BtmBaro.Visible = False
        '
        'BtmExtras
        '
        Me.BtmExtras.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmExtras.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmExtras.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmExtras.Location = New System.Drawing.Point(780, 613)
        Me.BtmExtras.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmExtras.Name = "BtmExtras"
        Me.BtmExtras.Size = New System.Drawing.Size(206, 58)
        Me.BtmExtras.TabIndex = 41
        Me.BtmExtras.Text = "Extras"
        Me.BtmExtras.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ErsteHilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1256, 24)
        Me.MenuStrip1.TabIndex = 44
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'ErsteHilfeToolStripMenuItem
        '
        Me.ErsteHilfeToolStripMenuItem.Name = "ErsteHilfeToolStripMenuItem"
        Me.ErsteHilfeToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ErsteHilfeToolStripMenuItem.Text = "Erste Hilfe"
        '
        'BtmLiSta
        '
        Me.BtmLiSta.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmLiSta.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmLiSta.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmLiSta.Location = New System.Drawing.Point(780, 547)
        Me.BtmLiSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmLiSta.Name = "BtmLiSta"
        Me.BtmLiSta.Size = New System.Drawing.Size(206, 58)
        Me.BtmLiSta.TabIndex = 40
        Me.BtmLiSta.Text = "Listen und Statistik"
        Me.BtmLiSta.UseVisualStyleBackColor = False
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1256, 718)
        Me.ShapeContainer1.TabIndex = 53
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape7.BorderWidth = 3
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 583
        Me.LineShape7.X2 = 783
        Me.LineShape7.Y1 = 472
        Me.LineShape7.Y2 = 645
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape6.BorderWidth = 3
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 589
        Me.LineShape6.X2 = 786
        Me.LineShape6.Y1 = 466
        Me.LineShape6.Y2 = 584
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape5.BorderWidth = 3
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 594
        Me.LineShape5.X2 = 783
        Me.LineShape5.Y1 = 458
        Me.LineShape5.Y2 = 514
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape4.BorderWidth = 3
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.Visible = False
        Me.LineShape4.X1 = 595
        Me.LineShape4.X2 = 786
        Me.LineShape4.Y1 = 446
        Me.LineShape4.Y2 = 443
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape3.BorderWidth = 3
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 594
        Me.LineShape3.X2 = 783
        Me.LineShape3.Y1 = 434
        Me.LineShape3.Y2 = 374
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.Visible = False
        Me.LineShape2.X1 = 589
        Me.LineShape2.X2 = 786
        Me.LineShape2.Y1 = 424
        Me.LineShape2.Y2 = 301
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.Window
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 582
        Me.LineShape1.X2 = 784
        Me.LineShape1.Y1 = 417
        Me.LineShape1.Y2 = 228
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.DarkGray
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.BorderColor = System.Drawing.SystemColors.Window
        Me.OvalShape1.BorderWidth = 3
        Me.OvalShape1.Location = New System.Drawing.Point(520, 408)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(75, 73)
        '
        'TBClubname
        '
        Me.TBClubname.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TBClubname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBClubname.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBClubname.ForeColor = System.Drawing.SystemColors.Window
        Me.TBClubname.Location = New System.Drawing.Point(349, 103)
        Me.TBClubname.Multiline = True
        Me.TBClubname.Name = "TBClubname"
        Me.TBClubname.Size = New System.Drawing.Size(667, 79)
        Me.TBClubname.TabIndex = 54
        Me.TBClubname.Text = "Hier den Clubnamen eintragen und mit ENTER abschließen"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 90)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "HINWEIS:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alle Daten des Programms werden standard-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mäßig auf dem Laufwerk C gesichert. Sollte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dies nicht gewünscht sein" & _
            ", kann dies unter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Einstellungen"" geändert werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheBoHinweis
        '
        Me.CheBoHinweis.AutoSize = True
        Me.CheBoHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheBoHinweis.Location = New System.Drawing.Point(6, 93)
        Me.CheBoHinweis.Name = "CheBoHinweis"
        Me.CheBoHinweis.Size = New System.Drawing.Size(241, 20)
        Me.CheBoHinweis.TabIndex = 56
        Me.CheBoHinweis.Text = "Diesen Hinweis nicht mehr anzeigen"
        Me.CheBoHinweis.UseVisualStyleBackColor = True
        '
        'PanHinweis
        '
        Me.PanHinweis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanHinweis.CausesValidation = False
        Me.PanHinweis.Controls.Add(Me.Label1)
        Me.PanHinweis.Controls.Add(Me.CheBoHinweis)
        Me.PanHinweis.Location = New System.Drawing.Point(344, 189)
        Me.PanHinweis.Name = "PanHinweis"
        Me.PanHinweis.Size = New System.Drawing.Size(293, 129)
        Me.PanHinweis.TabIndex = 57
        '
        'BtmPaarBM
        '
        Me.BtmPaarBM.BackColor = System.Drawing.Color.Teal
        Me.BtmPaarBM.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmPaarBM.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmPaarBM.Location = New System.Drawing.Point(1017, 189)
        Me.BtmPaarBM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmPaarBM.Name = "BtmPaarBM"
        Me.BtmPaarBM.Size = New System.Drawing.Size(206, 67)
        Me.BtmPaarBM.TabIndex = 37
        Me.BtmPaarBM.Text = "Paarturnier mit Bridgemate"
        Me.BtmPaarBM.UseVisualStyleBackColor = False
        '
        'BtmTeamBM
        '
        Me.BtmTeamBM.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmTeamBM.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmTeamBM.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmTeamBM.Location = New System.Drawing.Point(1017, 264)
        Me.BtmTeamBM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmTeamBM.Name = "BtmTeamBM"
        Me.BtmTeamBM.Size = New System.Drawing.Size(206, 67)
        Me.BtmTeamBM.TabIndex = 37
        Me.BtmTeamBM.Text = "Teamturnier mit Bridgemate"
        Me.BtmTeamBM.UseVisualStyleBackColor = False
        Me.BtmTeamBM.Visible = False
        '
        'BtmIndiBM
        '
        Me.BtmIndiBM.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmIndiBM.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmIndiBM.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmIndiBM.Location = New System.Drawing.Point(1017, 339)
        Me.BtmIndiBM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtmIndiBM.Name = "BtmIndiBM"
        Me.BtmIndiBM.Size = New System.Drawing.Size(206, 67)
        Me.BtmIndiBM.TabIndex = 37
        Me.BtmIndiBM.Text = "Individualturnier mit Bridgemate"
        Me.BtmIndiBM.UseVisualStyleBackColor = False
        Me.BtmIndiBM.Visible = False
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1256, 718)
        Me.Controls.Add(Me.BtmIndiBM)
        Me.Controls.Add(Me.BtmTeamBM)
        Me.Controls.Add(Me.BtmPaarBM)
        Me.Controls.Add(Me.PanHinweis)
        Me.Controls.Add(Me.TBClubname)
        Me.Controls.Add(Me.lblImpres)
        Me.Controls.Add(Me.lblAllBri)
        Me.Controls.Add(Me.BtmEinstellungen)
        Me.Controls.Add(Me.BtmPaarturnier)
        Me.Controls.Add(Me.BtmIndividualTurnier)
        Me.Controls.Add(Me.BtmTeamturnier)
        Me.Controls.Add(Me.lblErsteHilf)
        Me.Controls.Add(Me.lblWillkom)
        Me.Controls.Add(Me.BtmBaro)
        Me.Controls.Add(Me.BtmExtras)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtmLiSta)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.ForeColor = System.Drawing.SystemColors.Window
        Me.Name = "frmStart"
        Me.Text = "Start"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanHinweis.ResumeLayout(False)
        Me.PanHinweis.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblImpres As System.Windows.Forms.Label
    Friend WithEvents lblAllBri As System.Windows.Forms.Label
    Friend WithEvents BtmEinstellungen As System.Windows.Forms.Button
    Friend WithEvents BtmPaarturnier As System.Windows.Forms.Button
    Friend WithEvents BtmIndividualTurnier As System.Windows.Forms.Button
    Friend WithEvents BtmTeamturnier As System.Windows.Forms.Button
    Friend WithEvents lblErsteHilf As System.Windows.Forms.Label
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblWillkom As System.Windows.Forms.Label
    Friend WithEvents BtmBaro As System.Windows.Forms.Button
    Friend WithEvents BtmExtras As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErsteHilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtmLiSta As System.Windows.Forms.Button
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents TBClubname As System.Windows.Forms.TextBox
    Friend WithEvents CheBoHinweis As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanHinweis As System.Windows.Forms.Panel
    Friend WithEvents BtmIndiBM As System.Windows.Forms.Button
    Friend WithEvents BtmTeamBM As System.Windows.Forms.Button
    Friend WithEvents BtmPaarBM As System.Windows.Forms.Button
End Class
