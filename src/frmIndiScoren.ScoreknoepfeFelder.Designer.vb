Partial Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtmMinus As System.Windows.Forms.Button
    Friend WithEvents BtmPlus As System.Windows.Forms.Button
    Friend WithEvents BTmFouldBoard As System.Windows.Forms.Button
    Friend WithEvents lblBoardNr As System.Windows.Forms.Label
    Friend WithEvents Btm1470 As System.Windows.Forms.Button
    Friend WithEvents Btm1370 As System.Windows.Forms.Button
    Friend WithEvents Btm1170 As System.Windows.Forms.Button
    Friend WithEvents Btm1570 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Btm2170 As System.Windows.Forms.Button
    Friend WithEvents Btm970 As System.Windows.Forms.Button
    Friend WithEvents Btm770 As System.Windows.Forms.Button
    Friend WithEvents Btm670 As System.Windows.Forms.Button
    Friend WithEvents Btm570 As System.Windows.Forms.Button
    Friend WithEvents Btm470 As System.Windows.Forms.Button
    Friend WithEvents Btm170 As System.Windows.Forms.Button
    Friend WithEvents Btm340 As System.Windows.Forms.Button
    Friend WithEvents Btm240 As System.Windows.Forms.Button
    Friend WithEvents Btm440 As System.Windows.Forms.Button
    Friend WithEvents Btm1740 As System.Windows.Forms.Button
    Friend WithEvents Btm1440 As System.Windows.Forms.Button
    Friend WithEvents BtmSiegLEinAus As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CBProzent As System.Windows.Forms.ComboBox
    Friend WithEvents BtmSonderPkt As System.Windows.Forms.Button
    Friend WithEvents DGVSiegliste As System.Windows.Forms.DataGridView
    Friend WithEvents Btm1340 As System.Windows.Forms.Button
    Friend WithEvents Btm1140 As System.Windows.Forms.Button
    Friend WithEvents Btm1540 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Btm2140 As System.Windows.Forms.Button
    Friend WithEvents Btm940 As System.Windows.Forms.Button
    Friend WithEvents Btm740 As System.Windows.Forms.Button
    Friend WithEvents Btm640 As System.Windows.Forms.Button
    Friend WithEvents Btm1660 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Btm1860 As System.Windows.Forms.Button
    Friend WithEvents Btm1760 As System.Windows.Forms.Button
    Friend WithEvents Btm1460 As System.Windows.Forms.Button
    Friend WithEvents Btm540 As System.Windows.Forms.Button
    Friend WithEvents Btm1360 As System.Windows.Forms.Button
    Friend WithEvents Btm1160 As System.Windows.Forms.Button
    Friend WithEvents Btm140 As System.Windows.Forms.Button
    Friend WithEvents Btm2160 As System.Windows.Forms.Button
    Friend WithEvents Btm960 As System.Windows.Forms.Button
    Friend WithEvents Btm760 As System.Windows.Forms.Button

End Class
