''' <summary>
''' Declares a public class that defines no members, state or behavior here.
''' </summary>
Public Class frmTeamturnier

End Class
