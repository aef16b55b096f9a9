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
        'frmIndividual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 265)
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
End Class
