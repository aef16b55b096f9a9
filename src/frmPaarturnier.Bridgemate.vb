Imports System.Data.OleDb
Partial Public Class frmPaarturnier
    Inherits System.Windows.Forms.Form

    'Vars
    'SQL-Connection nötig für Bridgemate-Interface
    Private Sub BtmBridgemate_Click(sender As Object, e As EventArgs) Handles BtmBridgemate.Click
        'wenn TBTurNam leer ist(kein Turnier vorhanden)
        If TBTurNam.Text = Nothing Then MsgBox("Es ist kein Turnier vorhanden", MsgBoxStyle.Critical) : Exit Sub
        'Dateipfad und Name der Turnierdatenbank
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        If Dat.Exists Then
            test = 0
            'Die Turnierdatenbank existiert bereits - Abfrage
            antwort = MsgBox("Das Turnier ist vorhanden, es kann nicht erneut mit Bridgemate geöffnet werden," & vbNewLine &
            "alle vorhandenen Ergebnisse werden gelöscht" & vbNewLine & vbLf &
            "Die Ergebnisse in Bridgemate löschen?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical)
            'Wenn Nein Abbruch
            If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
                Exit Sub
                'Wenn Yes wird die Datenbank gelöscht
            ElseIf antwort = MsgBoxResult.Yes Then
                IO.File.Delete(LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
                ' test = 5 records that the database file has already been deleted here; the
                ' overwrite branch below then only resets test to 0 instead of deleting the file
                ' again.
                test = 5
            End If
        End If
        'wenn mehr als 4 Paare gibt es Mehrere Startpaare 
        If DGVStartPaare.RowCount > 4 Then
            ' StaPa stays 1 until the end of this method, where it is reset before the export
            ' window opens.
            StaPa = 1
        End If
        If TurKontNeu = 1 Then
            'vorhandene Board löschen
            Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
            ' GetFiles is not recursive, so only board files in the tournament folder itself are
            ' deleted and the section folders stay untouched.
            For Each Datei As IO.FileInfo In Diro.GetFiles
                If InStr(Datei.FullName, "Board") Then
                    IO.File.Delete(Datei.FullName)
                End If
            Next
        Else
            'TurKontNeu Kopieren(wird für den Vergleich benötigt)
            KontrollzeichenErstellen()
            'Vergleich beider Kontrollzeichen
            If TurKontEin <> TurKontAus Then
                'Kontrollzeichen sind unterschiedlich (Turnier wurde geändert)
                antwort = MsgBox("Es wurden Turnierdaten geändert!" & vbLf & _
                                 "Das hat Änderungen der Scorezettel als Folge!" & vbLf & _
                                 "Eventuell vorhandene Ergebnisse gehen verloren!" & vbNewLine & vbLf & _
                                 "Trotzdem weiter?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical)
                'Wenn Nein Abbruch
                If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
                    ' On cancel the focus returns to the section count so the user can correct the
                    ' data.
                    TBAnzAbt.Focus()
                    Exit Sub
                End If
                'vorhandene Board löschen
                Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
                For Each Datei As IO.FileInfo In Diro.GetFiles
                    If InStr(Datei.FullName, "Board") Then
                        IO.File.Delete(Datei.FullName)
                    End If
                Next
            End If
        End If
        'Turnierdaten an Turnierdateien schicken und auf Datenbank bezug nehmen siehe Turnierdatensichern
        Turnierdatensichern()
        'Datensicherung prüfen
        Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Board1.bri")
        If Dat.Exists Then
            'Datensicherung ist vorhanden!
            'frage nach überschreiben
            'Datensicherung? Datenbank soll überschrieben werden?
            antwort = MsgBox("Das Turnier ist vorhanden!" & vbNewLine & vbLf & "soll das Turnier überschrieben werden ?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical)
            'Wenn nein Turnier nicht eröffnen.
            If antwort = MsgBoxResult.No Or antwort = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf antwort = MsgBoxResult.Yes Then
                If antwort = MsgBoxResult.Yes Then
                    'Datenbank wird überschrieben
                    'alte Werte aus der Datenbank löschen
                    'Anzahl der Abteilungen aus Tabelle auslesen
                    bf = 1
                    NurTurnierdatenAuslesen()
                    'Vars Abteilungen löschen
                    For i As Integer = 1 To pruf1(1)
                        IO.Directory.Delete(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text & "\Abt" & i, True)
                    Next
                    'vorhandene Board löschen
                    Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TBTurNam.Text)
                    For Each Datei As IO.FileInfo In Diro.GetFiles
                        If InStr(Datei.FullName, "Board") Then
                            IO.File.Delete(Datei.FullName)
                        End If
                    Next
                    ' test is only 5 when the first prompt already deleted the .bws file; either
                    ' way test is 0 after this line.
                    If test = 5 Then test = 0 Else IO.File.Delete(LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
                    'die gelöschten Boardsätze aller Abteilungen aus ihren Turnierdaten neu schreiben
                    Dim AbtAkt As Integer = CInt(TBAnzAbt.Text)
                    For i As Integer = 1 To pruf1(1)
                        bf = i
                        TurnierdatenInDieFelder()
                        Turnierdatensichern()
                    Next
                    'die Felder zeigen wieder die aktuelle Abteilung
                    bf = AbtAkt
                    TurnierdatenInDieFelder()
                End If
            End If

        Else
            'nicht vorhanden Ordner und Dateien anlegen 
            IO.Directory.CreateDirectory(LW & "Alles Bridge 2.0\Datenbank\")
        End If
        'Quell
        IO.File.Copy(LW & "Alles Bridge 2.0\Brimat1.mdb", LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws", True)
        'alle Mitglieder für die Datenbank vorbereiten
        'wenn mehr als 4 Paare sind müssen die Reihenfolge stimmen zuerst NS E danach O W
        If DGVStartPaare.RowCount - 1 > 4 Then
            'Vars
            Call AlleMitgliederFuerDieDatenbankVorb()
        Else
            'Vars
            DGVMitglieder.Rows.Clear()
            'alle Mitglieder in DGVMitglieder
            For i As Integer = 0 To DGVTurMGlied.RowCount - 2
                ' Display name is column 1 plus a blank plus column 2; column 4 is copied as the
                ' third value and is later written as StrID.
                DGVMitglieder.Rows.Add(Nothing, DGVTurMGlied.Rows(i).Cells(1).Value + " " + DGVTurMGlied.Rows(i).Cells(2).Value, DGVTurMGlied.Rows(i).Cells(4).Value)
                'Name kürzen wenn es zu lang ist siehe Beschreibung
                pruf = DGVMitglieder.Rows(i).Cells(1).Value
                ' Example: a name of 20 characters keeps its first 17.
                If pruf.Length > 17 Then
                    pruf = Mid(pruf, 1, 17)
                    DGVMitglieder.Rows(i).Cells(1).Value = pruf
                End If
            Next
            'ID vergeben
            For i As Integer = 0 To DGVMitglieder.RowCount - 2
                DGVMitglieder.Rows(i).Cells(0).Value = i + 1
            Next
        End If
        'alle Mitglieder in die Datenbank schreiben
        'Vars
        Call MitgliederInDieDatenbank()
        bf = 1
        'Vars
        'Abteilung 1
        NurTurnierdatenAuslesen()
        'Turnier in einer Abteilung
        If pruf1(0) = 1 And pruf1(1) = 1 Then
            Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt1")
            For Each Datei As IO.FileInfo In Diro.GetFiles
                IO.File.Copy(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt1\" & Datei.Name, _
                             LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\" & Datei.Name, True)
            Next
        Else
            'Turnier mehrere Abteilungen
            'collect statistics about boards per round and scorecards printed for each abteilung
            'Vars
            'Abteilung 1
            bf = 1
            NurTurnierdatenAuslesen()
            'erster oder einziger durchgang
            If pruf2(2) = True Then
                ' Example: with pruf3(2) = 7 and pruf3(3) = 3, por is 21, so Board1.bri to
                ' Board21.bri are merged.
                por = pruf3(2) * pruf3(3)
            Else
                por = pruf3(1) * pruf3(3)
            End If
            'Vars und prüfdurchgang Runde 2
            'Abteilung 2
            bf = bf + 1
            ' A second or third section is only evaluated when pruf1(1) reaches that number,
            ' otherwise por stays as it is.
            If bf <= pruf1(1) Then
                NurTurnierdatenAuslesen()
                If pruf2(2) = True Then
                    por1 = pruf3(2) * pruf3(3)
                Else
                    por1 = pruf3(1) * pruf3(3)
                End If
                ' por keeps the largest board count of sections 1 to 3, so every board number that
                ' occurs in any section gets a merged file; only these three sections are read
                ' here.
                If por >= por1 Then
                Else
                    por = por1
                End If
            End If
            'Vars und prüfdurchgang Runde 3
            'Abteilung 3
            bf = bf + 1
            If bf <= pruf1(1) Then
                NurTurnierdatenAuslesen()
                If pruf2(2) = True Then
                    por2 = pruf3(2) * pruf3(3)
                Else
                    por2 = pruf3(1) * pruf3(3)
                End If
                If por >= por2 Then
                Else
                    por = por2
                End If
            End If
            'DGVScoreZet löschen
            DGVScoreZet.Rows.Clear()
            'Alle Vars in DGVScoreZet
            For i As Integer = 1 To por
                'Vars
                bf = 1
                Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf)
                If Diro.Exists Then
                    Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri")
                    If Dat.Exists Then
                        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                        Br = New IO.BinaryReader(st)
                        Dim zeil As Integer
                        zeil = Br.ReadInt32
                        ' Each row takes five values in a fixed order; a file written with a
                        ' different layout breaks all reads after that point.
                        For ib As Integer = 0 To zeil - 1
                            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                        Next
                        Br.Close()
                    End If
                End If
                'Vars Abteilung 2
                bf = bf + 1
                Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf)
                'wenn Abteilung 2 existiert
                If Diro.Exists Then
                    Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri")
                    'wenn Datei existiert
                    If Dat.Exists Then
                        'Alle Werte aus Datei "TurNam\Abt" & bf & "\Board" & i & ".bri" auslesen
                        'und in DGVScoreZet einsetzen
                        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                        Br = New IO.BinaryReader(st)

                        Dim pp As Integer
                        pp = Br.ReadInt32
                        For i3 As Integer = 0 To pp - 1
                            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                        Next
                        Br.Close()
                    End If
                End If
                'Vars Abteilung 3
                bf = bf + 1
                'wenn Abteilung 3 existiert
                Diro = New IO.DirectoryInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf)
                If Diro.Exists Then
                    Dat = New IO.FileInfo(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri")
                    'wenn Datei existiert
                    If Dat.Exists Then
                        'Alle Werte aus Datei "TurNam\Abt" & bf & "\Board" & i & ".bri" auslesen
                        'und in DGVScoreZet einsetzen
                        st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Abt" & bf & "\Board" & i & ".bri", IO.FileMode.Open, IO.FileAccess.Read)
                        Br = New IO.BinaryReader(st)

                        Dim pp As Integer
                        pp = Br.ReadInt32
                        For i3 As Integer = 0 To pp - 1
                            DGVScoreZet.Rows.Add(Br.ReadString, Br.ReadInt32, Br.ReadString, Br.ReadInt32, Br.ReadString)
                        Next
                        Br.Close()
                    End If
                End If

                'Neu Erstellung der Datei TurNam\Board'i'.bri 
                st = New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurNam & "\Board" & i & ".bri", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
                Bw = New IO.BinaryWriter(st)

                'Anzahl Zeilen
                Bw.Write(DGVScoreZet.RowCount - 1)
                'anfang Schleife Variablen füllen
                For i7 As Integer = 0 To DGVScoreZet.RowCount - 1
                    'Variablen füllen jede Zeile pro Runde
                    For i6 As Integer = 0 To 4
                        If i6 = 1 Or i6 = 3 Then
                            ' Columns 1 and 3 are written as Int32; CInt turns an empty cell into
                            ' 0.
                            Bw.Write(CInt(DGVScoreZet.Rows(i7).Cells(i6).Value))
                        Else
                            pruf = DGVScoreZet.Rows(i7).Cells(i6).Value
                            ' BinaryWriter.Write(String) throws on Nothing, so empty text cells
                            ' are written as "leer"; in VB an empty string also equals Nothing and
                            ' is replaced too.
                            If pruf = Nothing Then pruf = "leer"
                            Bw.Write(pruf)
                        End If
                    Next
                Next
                Bw.Close()
                'doppelung ausschalten
                'Für spätere funktionen und Prüfung nur das erste bzw. bei Abteilungen die erste Tischzeile kontrollieren
                'Turnier mehrere Abteilungen / Pflichtrunden 
                DGVScoreZet.Rows.Clear()
            Next
        End If
        'Testvariable für Bridgemate-Wertung wieder rücksetzen
        StaPa = 0
        'Bridgemate Export starten
        frmBridgemate.Show()

    End Sub

    ''' <summary>
    ''' Builds DGVMitglieder in start pair order: for each pair the player matching column 2 comes
    ''' first, then the player matching column 3, so both players of a pair get consecutive IDs.
    ''' </summary>
    Sub AlleMitgliederFuerDieDatenbankVorb()
        Dim zeile As Integer
        DGVMitglieder.Rows.Clear()
        'alle Mitglieder in DGVMitglieder
        'NS
        For i1 As Integer = 0 To DGVStartPaare.RowCount - 2
            For i As Integer = 0 To DGVTurMGlied.RowCount - 1
                If DGVStartPaare.Rows(i1).Cells(2).Value = DGVTurMGlied.Rows(i).Cells(4).Value Then
                    zeile = DGVMitglieder.Rows.Add(Nothing, DGVTurMGlied.Rows(i).Cells(1).Value + " " + DGVTurMGlied.Rows(i).Cells(2).Value, DGVTurMGlied.Rows(i).Cells(4).Value)
                    pruf = DGVMitglieder.Rows(zeile).Cells(1).Value
                    If pruf.Length > 18 Then
                        pruf = Mid(pruf, 1, 17)
                        DGVMitglieder.Rows(zeile).Cells(1).Value = pruf
                        Exit For
                    Else
                    End If
                Else
                End If
            Next
            For i As Integer = 0 To DGVTurMGlied.RowCount - 1
                If DGVStartPaare.Rows(i1).Cells(3).Value = DGVTurMGlied.Rows(i).Cells(4).Value Then
                    zeile = DGVMitglieder.Rows.Add(Nothing, DGVTurMGlied.Rows(i).Cells(1).Value + " " + DGVTurMGlied.Rows(i).Cells(2).Value, DGVTurMGlied.Rows(i).Cells(4).Value)
                    pruf = DGVMitglieder.Rows(zeile).Cells(1).Value
                    If pruf.Length > 18 Then
                        pruf = Mid(pruf, 1, 18)
                        DGVMitglieder.Rows(zeile).Cells(1).Value = pruf
                    End If
                    ' Only the first member matching column 3 is taken.
                    Exit For
                End If
            Next
        Next
        'ID vergeben
        For i As Integer = 0 To DGVMitglieder.RowCount - 2
            DGVMitglieder.Rows(i).Cells(0).Value = i + 1
        Next
    End Sub

    Sub MitgliederInDieDatenbank()
        'alle Mitglieder in die Datenbank schreiben
        'ID Name und Paar_Personen_Nr (bei gleichem Namen - hier nicht benötigt)
        'bei Paarturnieren wird nur 0 benötigt
        conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; " & _
                "Data Source=" & LW & "Alles Bridge 2.0\Datenbank\" & TBTurNam.Text & ".bws")
        If conn.State = ConnectionState.Closed Then
            conn.Open()
        End If
        For i As Integer = 0 To DGVMitglieder.RowCount - 2
            ' OLE DB parameters are positional; the names @par1 to @par3 are only labels, so the
            ' Add order must match the order in VALUES.
            Dim Befehl As New OleDbCommand("INSERT INTO [PlayerNames] " & _
                                           "(ID, Name, StrID) VALUES (@par1,@par2,@par3)", _
                                           conn)
            Try

                ' ID is the number given in column 0, Name is the display name and StrID the value
                ' copied from column 4 of DGVTurMGlied.
                With Befehl.Parameters

                    ' Feldwerte als Parameter zuweisen

                    .Add("@par1", OleDbType.Integer).Value = DGVMitglieder.Rows(i).Cells(0).Value

                    .Add("@par2", OleDbType.VarChar).Value = DGVMitglieder.Rows(i).Cells(1).Value

                    .Add("@par3", OleDbType.VarChar).Value = DGVMitglieder.Rows(i).Cells(2).Value

                End With
                ' SQL-Befehl in der Datenbank ausführen

                Befehl.ExecuteNonQuery()

                Befehl.Dispose()

            Finally

                If Not (Befehl Is Nothing) Then

                    ' Speicher explizit freigeben

                    Befehl.Dispose()

                End If

            End Try
        Next
        conn.Close()
    End Sub

    ''' <summary>
    ''' Adds up per section the value pruf3(1) or pruf3(2) in unbozeil and subtracts one for each
    ''' section where one of the conditions below holds while pruf3(4) is numeric.
    ''' </summary>
    Sub AnzahlZeilenNormal()
        bf = 1
        'Turnierdatei auslesen
        NurTurnierdatenAuslesen()
        'Vars
        unbozeil = 0
        For i As Integer = 1 To pruf1(1)
            'Vars
            bf = i
            NurTurnierdatenAuslesen()
            'paar gegen paar (automaten)
            If pruf2(2) = True Then
                unbozeil = unbozeil + pruf3(1)
                'team gegen team (automaten)
            Else
                unbozeil = unbozeil + pruf3(2)
            End If
            'Wenn uner Bo Zeil numerisch ist
            If IsNumeric(pruf3(4)) Then
                'wenn KO mit ergänzung dann eine Zeile weniger
                If pruf2(2) = True Then
                    'Ko System mit letzte Runde ergänzen
                    unbozeil = unbozeil - 1
                    'elimination - round robin match zusammen ist so?
                ElseIf pruf2(3) And ugerTiZa = False And pruf3(2) = pruf3(1) Then
                    ' ugerTiZa is an Integer; compared with False it must be 0, compared with True
                    ' it must be -1, any other value selects neither branch.
                    unbozeil = unbozeil - 1
                    'elimination - round robin match zusammen mit
                ElseIf pruf2(3) And ugerTiZa = True And pruf3(2) = pruf3(1) Then
                    unbozeil = unbozeil - 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets bofepa to a numeric value from pruf3(4) or to "ja"; bofepa itself is cleared first, but
    ''' bofepa1 and bofepa2 keep their values from an earlier call when no section sets them.
    ''' </summary>
    Sub AnzAbtPlusFepaSich()
        'Prüfen ob "bofepa" benötigt wird
        'Abteilungsübergreifend
        bofepa = Nothing
        bf = 1
        'Turnierdatei auslesen
        NurTurnierdatenAuslesen()
        For i As Integer = 1 To pruf1(1)
            'Vars
            bf = i
            'Turnierdatei auslesen
            NurTurnierdatenAuslesen()
            'Vars Achtung 1 statt 2 geändert
            If pruf1(0) = "1" Then
                'Spalte 5 voll
                If IsNumeric(pruf3(4)) Then
                    'Wert für bofepa durch Abteilung1 geliefert
                    bofepa1 = pruf3(4)
                    'bofepa deligieren
                    bofepa = bofepa1
                Else
                    'bofepa durch Abteilung1 "nichts"
                    bofepa1 = Nothing
                End If
            ElseIf pruf1(0) = "2" Then
                'Vars
                If IsNumeric(pruf3(4)) Then
                    bofepa2 = pruf3(4)
                    bofepa = bofepa2
                Else
                    bofepa2 = Nothing
                End If
            ElseIf pruf1(1) > "2" Then
                'Vars
                If IsNumeric(pruf3(4)) Then
                    bofepa = pruf3(4)
                    ' From here on the first numeric value found ends the loop and is kept.
                    Exit For
                Else
                    bofepa = Nothing
                End If
            End If
        Next
        ' "ja" is only set with exactly two sections and when both bofepa1 and bofepa2 hold a
        ' value.
        If bofepa1 <> Nothing And bofepa2 <> Nothing And pruf1(1) = "2" Then
            bofepa = "ja"
        End If
    End Sub

End Class
