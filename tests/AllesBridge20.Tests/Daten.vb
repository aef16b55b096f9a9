Imports System.Reflection

''' <summary>Test helpers: a fresh data folder as the working directory, and calls of a form's private handlers.</summary>
Module Daten
    ''' <summary>Makes an empty data folder with "C:\Alles Bridge 2.0" in it and makes it the working directory;
    ''' the Bridgemate template Brimat1.mdb in it is built from stubs/Brimat1.sql with sqlite3.</summary>
    Function NeuerDatenordner() As String
        Dim d = Path.Combine(Path.GetTempPath(), "abtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(d, "C:", "Alles Bridge 2.0"))
        Directory.SetCurrentDirectory(d)
        Dim schema = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/Brimat1.sql"))
        Diagnostics.Process.Start("sqlite3", """C:/Alles Bridge 2.0/Brimat1.mdb"" "".read '" & schema & "'""").WaitForExit()
        Return d
    End Function

    ''' <summary>The program's start window (the default instance other forms read LW from), freshly loaded
    ''' in the current data folder.</summary>
    Function Startfenster() As frmStart
        Alles_Bridge_2._0.My.MyProject.Forms.frmStart = Nothing
        Dim f = Alles_Bridge_2._0.My.MyProject.Forms.frmStart
        Aufrufen(f, "frmStart_Load", f, EventArgs.Empty)
        Return f
    End Function

    ''' <summary>Calls a member of the form by name, private ones included, as its control would.</summary>
    Function Aufrufen(ziel As Object, name As String, ParamArray args() As Object) As Object
        Dim m = ziel.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            Return m.Invoke(ziel, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>The data folder's path of a program path such as "C:\Alles Bridge 2.0\x.bri".</summary>
    Function Datei(programmPfad As String) As String
        Return Path.Combine(Directory.GetCurrentDirectory(), programmPfad.Replace("\", "/"))
    End Function
End Module
