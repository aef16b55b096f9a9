Public Class frmIndividual

End Class
