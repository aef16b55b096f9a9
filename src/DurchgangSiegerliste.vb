''' <summary>The saved ranking of a session, read by the windows that add up two or three sessions.</summary>
Module DurchgangSiegerliste
    ''' <summary>
    ''' Reads the saved ranking (Siegerliste.bri: Int32 count, 14 strings a row, "leer" for empty) of
    ''' the tournament chosen in the list box into the grid, shows the tournament and its 50% mark in the
    ''' labels and hides the list; returns the mark: (results per board - 1) x boards.
    ''' </summary>
    Function SiegerlisteEinlesen(LW As String, LiBo As ListBox, DGV As DataGridView, lblTur As Label, lbl50 As Label) As Integer
        Dim Anz, AnzPacBo, AnzBo As Integer
        Dim TurDG As String = LiBo.SelectedItem
        Dim pruf As String
        DGV.Rows.Clear()
        Dim Br As New IO.BinaryReader(New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurDG & "\Siegerliste.bri", IO.FileMode.Open, IO.FileAccess.Read))
        Anz = Br.ReadInt32()
        For i = 0 To Anz - 1
            DGV.Rows.Add()
            For j = 0 To 13
                pruf = Br.ReadString()
                If pruf = "leer" Then pruf = Nothing
                DGV.Rows(i).Cells(j).Value = pruf
            Next j
        Next i
        Br.Close()
        Br = New IO.BinaryReader(New IO.FileStream(LW & "Alles Bridge 2.0\Turnier\" & TurDG & "\Board1.bri", IO.FileMode.Open, IO.FileAccess.Read))
        AnzPacBo = Br.ReadInt32()
        Br.Close()
        Do
            AnzBo += 1
        Loop While IO.File.Exists(LW & "Alles Bridge 2.0\Turnier\" & TurDG & "\Board" & AnzBo + 1 & ".bri")
        DGV.Visible = True
        lblTur.Text = TurDG
        lbl50.Text = (AnzPacBo - 1) * AnzBo & " Punkte = 50%"
        lbl50.Visible = True
        LiBo.Visible = False
        Return (AnzPacBo - 1) * AnzBo
    End Function
End Module
