<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeamturnier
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
        Me.lblHinweis = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHinweis
        '
        Me.lblHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweis.ForeColor = System.Drawing.SystemColors.Window
        Me.lblHinweis.Location = New System.Drawing.Point(594, 311)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(447, 118)
        Me.lblHinweis.TabIndex = 1
        Me.lblHinweis.Text = "Noch nicht bearbeitet"
        Me.lblHinweis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmTeamturnier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(1134, 729)
        Me.Controls.Add(Me.lblHinweis)
        Me.Name = "frmTeamturnier"
        Me.Text = "Teamturniere bearbeiten - Aufnahme der Namen und Turnierdaten"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
End Class
