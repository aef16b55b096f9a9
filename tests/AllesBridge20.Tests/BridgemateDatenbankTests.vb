''' <summary>The Bridgemate database (.bws, a copy of the template Brimat1.mdb) through the program's SQL and its typed DataSet.</summary>
Public Class BridgemateDatenbankTests
    Const Bws = "C:\Alles Bridge 2.0\Datenbank\Test.bws"

    ''' <summary>A class of the program's System.Data.OleDb (the stand-in), made late-bound: the test project
    ''' also sees System.Data's classes of the same names.</summary>
    Private Function OleDb(klasse As String, ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(frmStart).Assembly.GetType("System.Data.OleDb." & klasse), args)
    End Function

    ''' <summary>A fresh .bws copied from the template, as frmPaarturnier makes it, and a connection to it.</summary>
    Private Function NeueBws() As Object
        NeuerDatenordner()
        Directory.CreateDirectory(Datei("C:\Alles Bridge 2.0\Datenbank"))
        File.Copy(Datei("C:\Alles Bridge 2.0\Brimat1.mdb"), Datei(Bws))
        Return OleDb("OleDbConnection", "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & Bws)
    End Function

    <Fact>
    Sub RoundData_wie_frmBridgematePaar_geschrieben_und_gelesen()
        Dim conn = NeueBws()
        conn.Open()
        Dim int = [Enum].Parse(GetType(frmStart).Assembly.GetType("System.Data.OleDb.OleDbType"), "Integer")
        Using roundA = OleDb("OleDbCommand", "INSERT INTO [RoundData] ([Section],[Table],[Round],[NSPair],[EWPair],[LowBoard],[HighBoard],[CustomBoards]) VALUES (@par1,@par2,@par3,@par4,@par5,@par6,@par7,@par8)", conn)
            With roundA.Parameters
                .Add("@par1", int).Value = 1
                .Add("@par2", int).Value = "2"
                .Add("@par3", int).Value = 1
                .Add("@par4", int).Value = 3
                .Add("@par5", int).Value = 4
                .Add("@par6", int).Value = 5
                .Add("@par7", int).Value = 8
                .AddWithValue("@par8", "")
            End With
            Assert.Equal(1, roundA.ExecuteNonQuery())
            roundA.Dispose()
        End Using
        For Each runde In {1, 2}
            Using cmdPaarNS = OleDb("OleDbCommand", "SELECT [NSPair] FROM [RoundData] WHERE [Table]= ?  AND [Round] = ? AND [Section] = ? ", conn)
                With cmdPaarNS.Parameters
                    ' The three "?" marks bind by position, Table 2, Round runde and Section 1;
                    ' the names given here play no part.
                    .AddWithValue("?", 2)
                    .AddWithValue("?", runde)
                    .AddWithValue("?", 1)
                End With
                ' Round 1 finds the row with NSPair 3; round 2 finds none, so ExecuteScalar gives
                ' Nothing and CStr keeps it Nothing.
                Assert.Equal(If(runde = 1, "3", Nothing), CStr(cmdPaarNS.ExecuteScalar()))
            End Using
        Next
        conn.Close()
    End Sub

    <Fact>
    Sub Settings_mit_dem_Adapter_eingefuegt_und_gefuellt()
        Dim adapter As New Brimat1DataSetTableAdapters.SettingsTableAdapter()
        adapter.Connection = NeueBws()
        ' Insert takes one argument per column, in order; the test expects the Nothing argument to
        ' be stored as NULL in MaximumResults.
        Assert.Equal(1, adapter.Insert(1, True, False, True, Nothing, True, False, 2, 0, True, False, 10, 5, 1, False, False, False, True, False, True,
                                       "4711", True, True, True, False, False, True, True, False, 1, 2, 0, True, 1, 0, False, False, False, False, True, 0, 1, False, False, 0, False))
        Dim tabelle As New Brimat1DataSet.SettingsDataTable()
        Assert.Equal(1, adapter.Fill(tabelle))
        Dim zeile = CType(tabelle.Rows(0), Brimat1DataSet.SettingsRow)
        Assert.Equal(1S, zeile.Section)
        Assert.True(zeile.IsNull("MaximumResults"))
        Assert.Equal("4711", zeile.BM2PINcode)
        Assert.True(zeile.RepeatResults)
        Assert.Equal(10S, zeile.AutopoweroffTime)
    End Sub
End Class
