Partial Class frmClubpunktsammler
    Inherits System.Windows.Forms.Form

End Class
