<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndiSonderpunkte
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
        Me.lblPktAkt = New System.Windows.Forms.Label()
        Me.lblPktaktuell = New System.Windows.Forms.Label()
        Me.lblNamen = New System.Windows.Forms.Label()
        Me.lblPktNamen = New System.Windows.Forms.Label()
        Me.Btmzurück = New System.Windows.Forms.Button()
        Me.TBPunkte = New System.Windows.Forms.TextBox()
        Me.lblPunkte = New System.Windows.Forms.Label()
        Me.TBSpiNr = New System.Windows.Forms.TextBox()
        Me.lblPaarNr = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblPktAkt
        '
        Me.lblPktAkt.BackColor = System.Drawing.Color.Gray
        Me.lblPktAkt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktAkt.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPktAkt.Location = New System.Drawing.Point(282, 79)
        Me.lblPktAkt.Name = "lblPktAkt"
        Me.lblPktAkt.Size = New System.Drawing.Size(95, 28)
        Me.lblPktAkt.TabIndex = 59
        Me.lblPktAkt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPktaktuell
        '
        Me.lblPktaktuell.AutoSize = True
        Me.lblPktaktuell.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktaktuell.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPktaktuell.Location = New System.Drawing.Point(287, 61)
        Me.lblPktaktuell.Name = "lblPktaktuell"
        Me.lblPktaktuell.Size = New System.Drawing.Size(84, 15)
        Me.lblPktaktuell.TabIndex = 58
        Me.lblPktaktuell.Text = "So-Pu- aktuell"
        '
        'lblNamen
        '
        Me.lblNamen.AutoSize = True
        Me.lblNamen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNamen.ForeColor = System.Drawing.SystemColors.Window
        Me.lblNamen.Location = New System.Drawing.Point(34, 61)
        Me.lblNamen.Name = "lblNamen"
        Me.lblNamen.Size = New System.Drawing.Size(41, 15)
        Me.lblNamen.TabIndex = 57
        Me.lblNamen.Text = "Name"
        '
        'lblPktNamen
        '
        Me.lblPktNamen.BackColor = System.Drawing.Color.Gray
        Me.lblPktNamen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktNamen.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPktNamen.Location = New System.Drawing.Point(34, 79)
        Me.lblPktNamen.Name = "lblPktNamen"
        Me.lblPktNamen.Size = New System.Drawing.Size(242, 28)
        Me.lblPktNamen.TabIndex = 56
        Me.lblPktNamen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btmzurück
        '
        Me.Btmzurück.BackColor = System.Drawing.Color.Gray
        Me.Btmzurück.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btmzurück.ForeColor = System.Drawing.SystemColors.Window
        Me.Btmzurück.Location = New System.Drawing.Point(34, 140)
        Me.Btmzurück.Name = "Btmzurück"
        Me.Btmzurück.Size = New System.Drawing.Size(343, 40)
        Me.Btmzurück.TabIndex = 55
        Me.Btmzurück.Text = "z u r ü c k"
        Me.Btmzurück.UseVisualStyleBackColor = False
        '
        'TBPunkte
        '
        Me.TBPunkte.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBPunkte.Location = New System.Drawing.Point(301, 24)
        Me.TBPunkte.Name = "TBPunkte"
        Me.TBPunkte.Size = New System.Drawing.Size(37, 25)
        Me.TBPunkte.TabIndex = 54
        Me.TBPunkte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPunkte
        '
        Me.lblPunkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPunkte.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPunkte.Location = New System.Drawing.Point(200, 26)
        Me.lblPunkte.Name = "lblPunkte"
        Me.lblPunkte.Size = New System.Drawing.Size(98, 23)
        Me.lblPunkte.TabIndex = 53
        Me.lblPunkte.Text = "Punkte + oder -"
        Me.lblPunkte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBSpiNr
        '
        Me.TBSpiNr.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSpiNr.Location = New System.Drawing.Point(121, 24)
        Me.TBSpiNr.Name = "TBSpiNr"
        Me.TBSpiNr.Size = New System.Drawing.Size(37, 25)
        Me.TBSpiNr.TabIndex = 52
        Me.TBSpiNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPaarNr
        '
        Me.lblPaarNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaarNr.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPaarNr.Location = New System.Drawing.Point(66, 26)
        Me.lblPaarNr.Name = "lblPaarNr"
        Me.lblPaarNr.Size = New System.Drawing.Size(55, 23)
        Me.lblPaarNr.TabIndex = 51
        Me.lblPaarNr.Text = "Spi-Nr"
        Me.lblPaarNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmIndiSonderpunkte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(412, 210)
        Me.Controls.Add(Me.lblPktAkt)
        Me.Controls.Add(Me.lblPktaktuell)
        Me.Controls.Add(Me.lblNamen)
        Me.Controls.Add(Me.lblPktNamen)
        Me.Controls.Add(Me.Btmzurück)
        Me.Controls.Add(Me.TBPunkte)
        Me.Controls.Add(Me.lblPunkte)
        Me.Controls.Add(Me.TBSpiNr)
        Me.Controls.Add(Me.lblPaarNr)
        Me.Name = "frmIndiSonderpunkte"
        Me.Text = "Sonderpunkte bearbeiten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPktAkt As System.Windows.Forms.Label
    Friend WithEvents lblPktaktuell As System.Windows.Forms.Label
    Friend WithEvents lblNamen As System.Windows.Forms.Label
    Friend WithEvents lblPktNamen As System.Windows.Forms.Label
    Friend WithEvents Btmzurück As System.Windows.Forms.Button
    Friend WithEvents TBPunkte As System.Windows.Forms.TextBox
    Friend WithEvents lblPunkte As System.Windows.Forms.Label
    Friend WithEvents TBSpiNr As System.Windows.Forms.TextBox
    Friend WithEvents lblPaarNr As System.Windows.Forms.Label
End Class
