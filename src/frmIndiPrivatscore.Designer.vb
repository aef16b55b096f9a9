<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndiPrivatscore
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBPrivatSco = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Text = "Datei"
        Me.SchließenToolStripMenuItem.Text = "Seite schließen"
        Me.DruckenToolStripMenuItem.Text = "Privatscores drucken"
        '
        'TBPrivatSco
        '
        Me.TBPrivatSco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBPrivatSco.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.TBPrivatSco.Multiline = True
        Me.TBPrivatSco.Name = "TBPrivatSco"
        Me.TBPrivatSco.ReadOnly = True
        Me.TBPrivatSco.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TBPrivatSco.WordWrap = False
        '
        'frmIndiPrivatscore
        '
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Controls.Add(Me.TBPrivatSco)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmIndiPrivatscore"
        Me.Text = "Privatscores"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TBPrivatSco As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
