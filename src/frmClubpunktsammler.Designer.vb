<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClubpunktsammler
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

    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoCPListen As System.Windows.Forms.ListBox
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblEinreichjahr As System.Windows.Forms.Label
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoCPUebClub As System.Windows.Forms.ListBox
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtmZurück As System.Windows.Forms.Button
    Friend WithEvents lblVornam As System.Windows.Forms.Label
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVTurList As System.Windows.Forms.DataGridView
    Friend WithEvents TBVornam As System.Windows.Forms.TextBox
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVMitGlied As System.Windows.Forms.DataGridView
    Friend WithEvents BtmSamuebnehm As System.Windows.Forms.Button
    Friend WithEvents CheBoErstMG As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVTeamCP As System.Windows.Forms.DataGridView
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVCPList As System.Windows.Forms.DataGridView
    Friend WithEvents BtmCPBeend As System.Windows.Forms.Button
    Friend WithEvents lblListMitCPZu As System.Windows.Forms.Label
    Friend WithEvents RTBCPSam As System.Windows.Forms.RichTextBox
    Friend WithEvents TBIDDBV As System.Windows.Forms.TextBox
    Friend WithEvents LLIDBV As System.Windows.Forms.LinkLabel
    Friend WithEvents TBName As System.Windows.Forms.TextBox
    Friend WithEvents BtmCPVertUeb As System.Windows.Forms.Button
    Friend WithEvents TBListennr As System.Windows.Forms.TextBox
    Friend WithEvents lblListnummer As System.Windows.Forms.Label
    Friend WithEvents TBEinreichjahr As System.Windows.Forms.TextBox
    Friend WithEvents TBClubpunktlistenname As System.Windows.Forms.TextBox
    Friend WithEvents lblListenname As System.Windows.Forms.Label
    Friend WithEvents DGVCPUebClub As System.Windows.Forms.DataGridView
    Friend WithEvents DieAngezeigteListeInHTMLKonvertierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPSammlerlisteDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClubpunktelisteBeimDBVEinreichenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPSammlerinnenEingebenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DieAktuelleCPSammlerlisteÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MitgliederCPSammlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineCPSammlerlisteLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineVorhandeneClubpunktsammlerlisteÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents lblMitglNr As System.Windows.Forms.Label
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CPSammlerinAusDerMitgliederlisteÜbernehmenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoLoeschList As System.Windows.Forms.ListBox
    Friend WithEvents DieCPSammlerlisteNachEinreichungNeuEinrichtenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineTurnierspalteEinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
