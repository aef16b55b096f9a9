' Stand-in for Windows drives (System.IO.DriveInfo): under Mono "New DriveInfo("I:\")" throws and
' GetDrives lists Linux mount points. Here a drive letter is a folder "X:" in the data folder (the
' working directory, see stubs/winpath.c); a drive is ready when its folder exists, so a tester
' "inserts a stick" by making the folder, e.g. "I:". Only the members the program calls.
Namespace Global.System.IO

    Public NotInheritable Class DriveInfo
        Private ReadOnly buchstabe As String

        Public Sub New(driveName As String)
            If String.IsNullOrEmpty(driveName) OrElse Not Char.IsLetter(driveName(0)) Then
                Throw New ArgumentException("Kein Laufwerksbuchstabe: " & driveName)
            End If
            buchstabe = Char.ToUpperInvariant(driveName(0))
        End Sub

        ''' <summary>"C:\" for drive C.</summary>
        Public ReadOnly Property Name As String
            Get
                Return buchstabe & ":\"
            End Get
        End Property

        Public ReadOnly Property IsReady As Boolean
            Get
                Return Directory.Exists(buchstabe & ":")
            End Get
        End Property

        Public ReadOnly Property DriveType As DriveType
            Get
                Return If(buchstabe = "C", DriveType.Fixed, DriveType.Removable)
            End Get
        End Property

        Public ReadOnly Property RootDirectory As DirectoryInfo
            Get
                Return New DirectoryInfo(Name)
            End Get
        End Property

        ''' <summary>The ready drives, A to Z.</summary>
        Public Shared Function GetDrives() As DriveInfo()
            Dim l As New Collections.Generic.List(Of DriveInfo)
            For c = AscW("A"c) To AscW("Z"c)
                Dim d As New DriveInfo(ChrW(c))
                If d.IsReady Then l.Add(d)
            Next
            Return l.ToArray()
        End Function
    End Class

End Namespace
