<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEinstellungen
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.LiBoLaufwerke = New System.Windows.Forms.ListBox()
        Me.lblLaufwerk = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblClubname = New System.Windows.Forms.Label()
        Me.TBClubname = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RBAus = New System.Windows.Forms.RadioButton()
        Me.RBEin = New System.Windows.Forms.RadioButton()
        Me.TBLaufwerk = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblClubNum = New System.Windows.Forms.Label()
        Me.TBClubNr = New System.Windows.Forms.TextBox()
        Me.Btmzurueck = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LiBoLaufwerke
        '
        Me.LiBoLaufwerke.BackColor = System.Drawing.Color.DarkSlateGray
        Me.LiBoLaufwerke.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LiBoLaufwerke.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiBoLaufwerke.ForeColor = System.Drawing.SystemColors.Window
        Me.LiBoLaufwerke.FormattingEnabled = True
        Me.LiBoLaufwerke.ItemHeight = 25
        Me.LiBoLaufwerke.Location = New System.Drawing.Point(787, 223)
        Me.LiBoLaufwerke.Margin = New System.Windows.Forms.Padding(5)
        Me.LiBoLaufwerke.Name = "LiBoLaufwerke"
        Me.LiBoLaufwerke.Size = New System.Drawing.Size(137, 125)
        Me.LiBoLaufwerke.Sorted = True
        Me.LiBoLaufwerke.TabIndex = 0
        '
        'lblLaufwerk
        '
        Me.lblLaufwerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufwerk.ForeColor = System.Drawing.SystemColors.Window
        Me.lblLaufwerk.Location = New System.Drawing.Point(379, 242)
        Me.lblLaufwerk.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLaufwerk.Name = "lblLaufwerk"
        Me.lblLaufwerk.Size = New System.Drawing.Size(315, 57)
        Me.lblLaufwerk.TabIndex = 1
        Me.lblLaufwerk.Text = "In welchem Laufwerk sollen die Daten gesichert werden?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(790, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Vorhandene Laufwerke"
        '
        'lblClubname
        '
        Me.lblClubname.AutoSize = True
        Me.lblClubname.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClubname.ForeColor = System.Drawing.SystemColors.Window
        Me.lblClubname.Location = New System.Drawing.Point(379, 384)
        Me.lblClubname.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblClubname.Name = "lblClubname"
        Me.lblClubname.Size = New System.Drawing.Size(283, 25)
        Me.lblClubname.TabIndex = 1
        Me.lblClubname.Text = "Den Clubnamen eingeben"
        '
        'TBClubname
        '
        Me.TBClubname.Location = New System.Drawing.Point(712, 385)
        Me.TBClubname.Name = "TBClubname"
        Me.TBClubname.Size = New System.Drawing.Size(408, 26)
        Me.TBClubname.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RBAus)
        Me.Panel1.Controls.Add(Me.RBEin)
        Me.Panel1.Location = New System.Drawing.Point(685, 493)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(395, 95)
        Me.Panel1.TabIndex = 4
        '
        'RBAus
        '
        Me.RBAus.AutoSize = True
        Me.RBAus.ForeColor = System.Drawing.SystemColors.Window
        Me.RBAus.Location = New System.Drawing.Point(27, 58)
        Me.RBAus.Name = "RBAus"
        Me.RBAus.Size = New System.Drawing.Size(364, 24)
        Me.RBAus.TabIndex = 1
        Me.RBAus.TabStop = True
        Me.RBAus.Text = "Den Hinweis für das Laufwerk ausblenden"
        Me.RBAus.UseVisualStyleBackColor = True
        '
        'RBEin
        '
        Me.RBEin.AutoSize = True
        Me.RBEin.ForeColor = System.Drawing.SystemColors.Window
        Me.RBEin.Location = New System.Drawing.Point(27, 16)
        Me.RBEin.Name = "RBEin"
        Me.RBEin.Size = New System.Drawing.Size(359, 24)
        Me.RBEin.TabIndex = 0
        Me.RBEin.TabStop = True
        Me.RBEin.Text = "Den Hinweis für das Laufwerk einblenden"
        Me.RBEin.UseVisualStyleBackColor = True
        '
        'TBLaufwerk
        '
        Me.TBLaufwerk.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TBLaufwerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBLaufwerk.ForeColor = System.Drawing.SystemColors.Window
        Me.TBLaufwerk.Location = New System.Drawing.Point(712, 252)
        Me.TBLaufwerk.Name = "TBLaufwerk"
        Me.TBLaufwerk.Size = New System.Drawing.Size(54, 35)
        Me.TBLaufwerk.TabIndex = 5
        Me.TBLaufwerk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1592, 24)
        Me.MenuStrip1.TabIndex = 6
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
        'lblClubNum
        '
        Me.lblClubNum.AutoSize = True
        Me.lblClubNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClubNum.Location = New System.Drawing.Point(380, 427)
        Me.lblClubNum.Name = "lblClubNum"
        Me.lblClubNum.Size = New System.Drawing.Size(298, 25)
        Me.lblClubNum.TabIndex = 7
        Me.lblClubNum.Text = "Die DBV Club-Nr. eingeben"
        '
        'TBClubNr
        '
        Me.TBClubNr.Location = New System.Drawing.Point(713, 426)
        Me.TBClubNr.Name = "TBClubNr"
        Me.TBClubNr.Size = New System.Drawing.Size(80, 26)
        Me.TBClubNr.TabIndex = 8
        '
        'Btmzurueck
        '
        Me.Btmzurueck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btmzurueck.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmzurueck.Location = New System.Drawing.Point(713, 625)
        Me.Btmzurueck.Name = "Btmzurueck"
        Me.Btmzurueck.Size = New System.Drawing.Size(100, 32)
        Me.Btmzurueck.TabIndex = 9
        Me.Btmzurueck.Text = "Zurück"
        Me.Btmzurueck.UseVisualStyleBackColor = True
        '
        'frmEinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1592, 869)
        Me.Controls.Add(Me.Btmzurueck)
        Me.Controls.Add(Me.TBClubNr)
        Me.Controls.Add(Me.lblClubNum)
        Me.Controls.Add(Me.TBLaufwerk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TBClubname)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblClubname)
        Me.Controls.Add(Me.lblLaufwerk)
        Me.Controls.Add(Me.LiBoLaufwerke)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.Window
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmEinstellungen"
        Me.Text = "Clubnamen, Laufwerk und Hinweis für Laufwerke bearbeiten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LiBoLaufwerke As System.Windows.Forms.ListBox
    Friend WithEvents lblLaufwerk As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblClubname As System.Windows.Forms.Label
    Friend WithEvents TBClubname As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RBAus As System.Windows.Forms.RadioButton
    Friend WithEvents RBEin As System.Windows.Forms.RadioButton
    Friend WithEvents TBLaufwerk As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblClubNum As System.Windows.Forms.Label
    Friend WithEvents TBClubNr As System.Windows.Forms.TextBox
    Friend WithEvents Btmzurueck As System.Windows.Forms.Button
End Class
