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

''' <summary>Message boxes during an action: each is answered with its first button (Yes or OK) as a user would; their texts are returned.</summary>
Module Meldungen
    Function Beantworten(aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name <> "MessageBoxForm" Then Continue For
                                   texte.Add(String.Join(" ", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(f))))
                                   f.Controls.OfType(Of Button)().First().PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            aktion()
        Finally
            t.Stop()
        End Try
        Return texte
    End Function
End Module
