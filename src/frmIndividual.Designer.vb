<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndividual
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
        Me.TBIndiTurNam = New System.Windows.Forms.TextBox()
        Me.lblIndiTurNam = New System.Windows.Forms.Label()
        Me.TBAnzSpi = New System.Windows.Forms.TextBox()
        Me.lblAnzSpi = New System.Windows.Forms.Label()
        Me.TBAnzRu = New System.Windows.Forms.TextBox()
        Me.lblAnzRu = New System.Windows.Forms.Label()
        Me.TBAnzBoRu = New System.Windows.Forms.TextBox()
        Me.lblAnzBoRu = New System.Windows.Forms.Label()
        Me.TBxFach = New System.Windows.Forms.TextBox()
        Me.lblxFach = New System.Windows.Forms.Label()
        Me.RBNurTurdat = New System.Windows.Forms.RadioButton()
        Me.RBMitNam = New System.Windows.Forms.RadioButton()
        Me.CBSpiRu = New System.Windows.Forms.ComboBox()
        Me.lblSpiRu = New System.Windows.Forms.Label()
        Me.TBFehlPaar = New System.Windows.Forms.TextBox()
        Me.lblFehlPaar = New System.Windows.Forms.Label()
        Me.CBNam = New System.Windows.Forms.ComboBox()
        Me.lblNam = New System.Windows.Forms.Label()
        Me.lblHinweisMitGlListe = New System.Windows.Forms.Label()
        Me.DGVStartliste = New System.Windows.Forms.DataGridView()
        Me.ColNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDBVID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVTurMGlied = New System.Windows.Forms.DataGridView()
        Me.ColM0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColM1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColM2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColM3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColM4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTurniere = New System.Windows.Forms.ComboBox()
        Me.BtmWeiter = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammBeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuturnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorhandenesTurnierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DGVStartliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblIndiTurNam
        '
        Me.lblIndiTurNam.AutoSize = True
        Me.lblIndiTurNam.Location = New System.Drawing.Point(30, 33)
        Me.lblIndiTurNam.Name = "lblIndiTurNam"
        Me.lblIndiTurNam.TabIndex = 0
        Me.lblIndiTurNam.Text = "Turniername"
        '
        'TBIndiTurNam
        '
        Me.TBIndiTurNam.Location = New System.Drawing.Point(200, 30)
        Me.TBIndiTurNam.Name = "TBIndiTurNam"
        Me.TBIndiTurNam.Size = New System.Drawing.Size(300, 20)
        Me.TBIndiTurNam.TabIndex = 1
        '
        'lblAnzSpi
        '
        Me.lblAnzSpi.AutoSize = True
        Me.lblAnzSpi.Location = New System.Drawing.Point(30, 68)
        Me.lblAnzSpi.Name = "lblAnzSpi"
        Me.lblAnzSpi.TabIndex = 2
        Me.lblAnzSpi.Text = "Anzahl Spieler"
        '
        'TBAnzSpi
        '
        Me.TBAnzSpi.Location = New System.Drawing.Point(200, 65)
        Me.TBAnzSpi.Name = "TBAnzSpi"
        Me.TBAnzSpi.Size = New System.Drawing.Size(80, 20)
        Me.TBAnzSpi.TabIndex = 3
        '
        'lblAnzRu
        '
        Me.lblAnzRu.AutoSize = True
        Me.lblAnzRu.Location = New System.Drawing.Point(30, 103)
        Me.lblAnzRu.Name = "lblAnzRu"
        Me.lblAnzRu.TabIndex = 4
        Me.lblAnzRu.Text = "Anzahl Runden"
        '
        'TBAnzRu
        '
        Me.TBAnzRu.Location = New System.Drawing.Point(200, 100)
        Me.TBAnzRu.Name = "TBAnzRu"
        Me.TBAnzRu.Size = New System.Drawing.Size(80, 20)
        Me.TBAnzRu.TabIndex = 5
        '
        'lblAnzBoRu
        '
        Me.lblAnzBoRu.AutoSize = True
        Me.lblAnzBoRu.Location = New System.Drawing.Point(30, 138)
        Me.lblAnzBoRu.Name = "lblAnzBoRu"
        Me.lblAnzBoRu.TabIndex = 6
        Me.lblAnzBoRu.Text = "Boards pro Runde"
        '
        'TBAnzBoRu
        '
        Me.TBAnzBoRu.Location = New System.Drawing.Point(200, 135)
        Me.TBAnzBoRu.Name = "TBAnzBoRu"
        Me.TBAnzBoRu.Size = New System.Drawing.Size(80, 20)
        Me.TBAnzBoRu.TabIndex = 7
        '
        'lblxFach
        '
        Me.lblxFach.AutoSize = True
        Me.lblxFach.Location = New System.Drawing.Point(30, 173)
        Me.lblxFach.Name = "lblxFach"
        Me.lblxFach.TabIndex = 8
        Me.lblxFach.Text = "Clubpunkte-Faktor"
        '
        'TBxFach
        '
        Me.TBxFach.Location = New System.Drawing.Point(200, 170)
        Me.TBxFach.Name = "TBxFach"
        Me.TBxFach.Size = New System.Drawing.Size(80, 20)
        Me.TBxFach.TabIndex = 9
        '
        'RBNurTurdat
        '
        Me.RBNurTurdat.AutoSize = True
        Me.RBNurTurdat.Location = New System.Drawing.Point(200, 205)
        Me.RBNurTurdat.Name = "RBNurTurdat"
        Me.RBNurTurdat.TabIndex = 10
        Me.RBNurTurdat.Text = "Nur Spielernummern, keine Namen"
        '
        'RBMitNam
        '
        Me.RBMitNam.AutoSize = True
        Me.RBMitNam.Location = New System.Drawing.Point(200, 230)
        Me.RBMitNam.Name = "RBMitNam"
        Me.RBMitNam.TabIndex = 11
        Me.RBMitNam.Text = "Spielernummern mit Namen"
        '
        'CBSpiRu
        '
        Me.CBSpiRu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSpiRu.Items.AddRange(New Object() {"8 Spieler, 7 Runden", "9 Spieler, 9 Runden", "10 Spieler, 10 Runden", "12 Spieler, 11 Runden", "13 Spieler, 13 Runden", "16 Spieler, 12 Runden", "17 Spieler, 13 Runden", "20 Spieler, 10 Runden", "21 Spieler, 10 Runden", "24 Spieler, 12 Runden", "25 Spieler, 10 Runden", "26 Spieler, 13 Runden", "28 Spieler, 7 Runden", "30 Spieler, 10 Runden", "32 Spieler, 10 Runden", "33 Spieler, 11 Runden", "34 Spieler, 11 Runden", "35 Spieler, 11 Runden", "36 Spieler, 11 Runden", "37 Spieler, 12 Runden", "38 Spieler, 12 Runden", "39 Spieler, 12 Runden", "40 Spieler, 13 Runden", "41 Spieler, 13 Runden", "42 Spieler, 13 Runden", "43 Spieler, 13 Runden", "44 Spieler, 11 Runden", "45 Spieler, 11 Runden", "46 Spieler, 11 Runden", "47 Spieler, 11 Runden", "48 Spieler, 12 Runden", "49 Spieler, 12 Runden", "50 Spieler, 12 Runden", "51 Spieler, 12 Runden", "52 Spieler, 13 Runden", "53 Spieler, 13 Runden", "54 Spieler, 13 Runden", "55 Spieler, 13 Runden", "56 Spieler, 12 Runden"})
        Me.CBSpiRu.Location = New System.Drawing.Point(420, 65)
        Me.CBSpiRu.MaxDropDownItems = 20
        Me.CBSpiRu.Name = "CBSpiRu"
        Me.CBSpiRu.Size = New System.Drawing.Size(170, 21)
        Me.CBSpiRu.TabIndex = 3
        '
        'lblSpiRu
        '
        Me.lblSpiRu.AutoSize = True
        Me.lblSpiRu.Location = New System.Drawing.Point(300, 68)
        Me.lblSpiRu.Name = "lblSpiRu"
        Me.lblSpiRu.Text = "Spieler und Runden"
        '
        'TBFehlPaar
        '
        Me.TBFehlPaar.Location = New System.Drawing.Point(420, 170)
        Me.TBFehlPaar.Name = "TBFehlPaar"
        Me.TBFehlPaar.Size = New System.Drawing.Size(80, 20)
        Me.TBFehlPaar.TabIndex = 12
        '
        'lblFehlPaar
        '
        Me.lblFehlPaar.AutoSize = True
        Me.lblFehlPaar.Location = New System.Drawing.Point(300, 173)
        Me.lblFehlPaar.Name = "lblFehlPaar"
        Me.lblFehlPaar.Text = "Fehlende/r Spieler/in"
        '
        'lblNam
        '
        Me.lblNam.AutoSize = True
        Me.lblNam.Location = New System.Drawing.Point(30, 268)
        Me.lblNam.Name = "lblNam"
        Me.lblNam.Text = "Name (Frau Vorname Name)"
        '
        'CBNam
        '
        Me.CBNam.Location = New System.Drawing.Point(200, 265)
        Me.CBNam.Name = "CBNam"
        Me.CBNam.Size = New System.Drawing.Size(250, 21)
        Me.CBNam.TabIndex = 13
        '
        'lblHinweisMitGlListe
        '
        Me.lblHinweisMitGlListe.AutoSize = True
        Me.lblHinweisMitGlListe.Location = New System.Drawing.Point(200, 290)
        Me.lblHinweisMitGlListe.Name = "lblHinweisMitGlListe"
        Me.lblHinweisMitGlListe.Visible = False
        '
        'DGVStartliste
        '
        Me.DGVStartliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNr, Me.ColName, Me.ColDBVID})
        Me.DGVStartliste.Location = New System.Drawing.Point(30, 310)
        Me.DGVStartliste.Name = "DGVStartliste"
        Me.DGVStartliste.RowHeadersWidth = 20
        Me.DGVStartliste.Size = New System.Drawing.Size(420, 300)
        Me.DGVStartliste.TabIndex = 14
        Me.ColNr.HeaderText = "Nr."
        Me.ColNr.Width = 50
        Me.ColName.HeaderText = "Name"
        Me.ColName.Width = 220
        Me.ColDBVID.HeaderText = "DBV ID"
        Me.ColDBVID.Width = 100
        '
        'DGVTurMGlied
        '
        Me.DGVTurMGlied.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColM0, Me.ColM1, Me.ColM2, Me.ColM3, Me.ColM4})
        Me.DGVTurMGlied.Location = New System.Drawing.Point(470, 310)
        Me.DGVTurMGlied.Name = "DGVTurMGlied"
        Me.DGVTurMGlied.Size = New System.Drawing.Size(100, 50)
        Me.DGVTurMGlied.Visible = False
        '
        'CBTurniere
        '
        Me.CBTurniere.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTurniere.Location = New System.Drawing.Point(420, 30)
        Me.CBTurniere.Name = "CBTurniere"
        Me.CBTurniere.Size = New System.Drawing.Size(170, 21)
        Me.CBTurniere.TabIndex = 1
        Me.CBTurniere.Visible = False
        '
        'BtmWeiter
        '
        Me.BtmWeiter.Location = New System.Drawing.Point(470, 540)
        Me.BtmWeiter.Name = "BtmWeiter"
        Me.BtmWeiter.Size = New System.Drawing.Size(120, 70)
        Me.BtmWeiter.TabIndex = 15
        Me.BtmWeiter.Text = "W e i t e r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scoreeingabe"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.NeuturnierToolStripMenuItem, Me.VorhandenesTurnierToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem, Me.ProgrammBeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Text = "Datei"
        Me.SchließenToolStripMenuItem.Text = "Seite schließen"
        Me.ProgrammBeendenToolStripMenuItem.Text = "Programm beenden"
        Me.NeuturnierToolStripMenuItem.Text = "Neuturnier"
        Me.VorhandenesTurnierToolStripMenuItem.Text = "Vorhandenes Turnier"
        '
        'frmIndividual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 625)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.RBMitNam)
        Me.Controls.Add(Me.CBSpiRu)
        Me.Controls.Add(Me.lblSpiRu)
        Me.Controls.Add(Me.TBFehlPaar)
        Me.Controls.Add(Me.lblFehlPaar)
        Me.Controls.Add(Me.CBNam)
        Me.Controls.Add(Me.lblNam)
        Me.Controls.Add(Me.lblHinweisMitGlListe)
        Me.Controls.Add(Me.DGVStartliste)
        Me.Controls.Add(Me.DGVTurMGlied)
        Me.Controls.Add(Me.CBTurniere)
        Me.Controls.Add(Me.BtmWeiter)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Controls.Add(Me.RBNurTurdat)
        Me.Controls.Add(Me.TBIndiTurNam)
        Me.Controls.Add(Me.lblIndiTurNam)
        Me.Controls.Add(Me.TBAnzSpi)
        Me.Controls.Add(Me.lblAnzSpi)
        Me.Controls.Add(Me.TBAnzRu)
        Me.Controls.Add(Me.lblAnzRu)
        Me.Controls.Add(Me.TBAnzBoRu)
        Me.Controls.Add(Me.lblAnzBoRu)
        Me.Controls.Add(Me.TBxFach)
        Me.Controls.Add(Me.lblxFach)
        Me.Name = "frmIndividual"
        Me.Text = "Individualturnier"
        CType(Me.DGVStartliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVTurMGlied, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIndiTurNam As System.Windows.Forms.Label
    Friend WithEvents TBIndiTurNam As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzSpi As System.Windows.Forms.Label
    Friend WithEvents TBAnzSpi As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzRu As System.Windows.Forms.Label
    Friend WithEvents TBAnzRu As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzBoRu As System.Windows.Forms.Label
    Friend WithEvents TBAnzBoRu As System.Windows.Forms.TextBox
    Friend WithEvents lblxFach As System.Windows.Forms.Label
    Friend WithEvents TBxFach As System.Windows.Forms.TextBox
    Friend WithEvents RBNurTurdat As System.Windows.Forms.RadioButton
    Friend WithEvents RBMitNam As System.Windows.Forms.RadioButton
    Friend WithEvents CBSpiRu As System.Windows.Forms.ComboBox
    Friend WithEvents lblSpiRu As System.Windows.Forms.Label
    Friend WithEvents TBFehlPaar As System.Windows.Forms.TextBox
    Friend WithEvents lblFehlPaar As System.Windows.Forms.Label
    Friend WithEvents CBNam As System.Windows.Forms.ComboBox
    Friend WithEvents lblNam As System.Windows.Forms.Label
    Friend WithEvents lblHinweisMitGlListe As System.Windows.Forms.Label
    Friend WithEvents DGVStartliste As System.Windows.Forms.DataGridView
    Friend WithEvents ColNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDBVID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVTurMGlied As System.Windows.Forms.DataGridView
    Friend WithEvents ColM0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColM1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColM2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColM3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColM4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBTurniere As System.Windows.Forms.ComboBox
    Friend WithEvents BtmWeiter As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuturnierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorhandenesTurnierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
