<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoarderstellen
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
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.TBSerie = New System.Windows.Forms.TextBox()
        Me.lblAnzBo = New System.Windows.Forms.Label()
        Me.TBAnzBo = New System.Windows.Forms.TextBox()
        Me.BtmErstellen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSerie
        '
        Me.lblSerie.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSerie.Location = New System.Drawing.Point(12, 15)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(130, 20)
        Me.lblSerie.Text = "Name der Boardserie"
        '
        'TBSerie
        '
        Me.TBSerie.Location = New System.Drawing.Point(150, 12)
        Me.TBSerie.Name = "TBSerie"
        Me.TBSerie.Size = New System.Drawing.Size(180, 20)
        Me.TBSerie.TabIndex = 0
        '
        'lblAnzBo
        '
        Me.lblAnzBo.ForeColor = System.Drawing.SystemColors.Window
        Me.lblAnzBo.Location = New System.Drawing.Point(12, 45)
        Me.lblAnzBo.Name = "lblAnzBo"
        Me.lblAnzBo.Size = New System.Drawing.Size(130, 20)
        Me.lblAnzBo.Text = "Anzahl der Boards"
        '
        'TBAnzBo
        '
        Me.TBAnzBo.Location = New System.Drawing.Point(150, 42)
        Me.TBAnzBo.Name = "TBAnzBo"
        Me.TBAnzBo.Size = New System.Drawing.Size(50, 20)
        Me.TBAnzBo.TabIndex = 1
        '
        'BtmErstellen
        '
        Me.BtmErstellen.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BtmErstellen.ForeColor = System.Drawing.SystemColors.Window
        Me.BtmErstellen.Location = New System.Drawing.Point(150, 75)
        Me.BtmErstellen.Name = "BtmErstellen"
        Me.BtmErstellen.Size = New System.Drawing.Size(180, 30)
        Me.BtmErstellen.TabIndex = 2
        Me.BtmErstellen.Text = "Boardserie erstellen"
        Me.BtmErstellen.UseVisualStyleBackColor = False
        '
        'frmBoarderstellen
        '
        Me.AcceptButton = Me.BtmErstellen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(345, 120)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.TBSerie)
        Me.Controls.Add(Me.lblAnzBo)
        Me.Controls.Add(Me.TBAnzBo)
        Me.Controls.Add(Me.BtmErstellen)
        Me.Name = "frmBoarderstellen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Boardserie erstellen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents TBSerie As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzBo As System.Windows.Forms.Label
    Friend WithEvents TBAnzBo As System.Windows.Forms.TextBox
    Friend WithEvents BtmErstellen As System.Windows.Forms.Button
End Class
