' Loads a year's percentage and placing tables from binary files into two grids, and lists the
' tournament folders whose names start with "Paar". On load it creates the Listen and
' ProzPlatzList folders if needed, reads the last chosen year from Aktuell.bri and loads
' Prozent<year>.bri and Platz<year>.bri when they exist. Pressing Enter in TBJahr with a
' four-digit year stores that year in Aktuell.bri and reloads. The methods share the fields LW,
' Diro, Dat, st, Br and Bw, and each file path is built by appending to LW.
Imports System.IO

Partial Public Class frmJahresdurchschnitt
    Inherits System.Windows.Forms.Form

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without the usual form closing events.
    ''' </summary>
    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click

        End

    End Sub

    Private Sub frmJahresdurchschnitt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' LW is joined directly to the folder names below, so it has to end with a path separator.
        LW = frmStart.LW
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen")
        If Diro.Exists = True Then
        Else
            Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen")
        End If
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList")
        If Diro.Exists = True Then
        Else
            Directory.CreateDirectory(LW & "Alles Bridge 2.0\Listen\ProzPlatzList")
        End If
        Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Aktuell.bri")
        If Dat.Exists = True Then
            st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Aktuell.bri", FileMode.Open, FileAccess.Read)
            Br = New BinaryReader(st)
            ' Aktuell.bri holds only the year string that TBJahr_KeyDown writes, so one ReadString
            ' gets it.
            TBJahr.Text = Br.ReadString()
            lblBearbJahr.Visible = True
            TBJahr.Visible = True
            Br.Close()
            Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Prozent" & TBJahr.Text & ".bri")
            If Dat.Exists = True Then
                ProzentelisteEinlesen()
            End If
            Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & TBJahr.Text & ".bri")
            If Dat.Exists = True Then
                PlaetzelisteEinlesen()
            End If
            ListeDerTurniereErstellenUndEinblenden()
            ' Once the percentage grid has more than five columns, the places button is shown and
            ' the percentage button is hidden.
            If DGVMitGliNam.Columns.Count > 5 Then
                BtmPlaeAns.Visible = True
                BtmProzAns.Visible = False
            End If
        Else
            lblBearbJahr.Visible = True
            TBJahr.Visible = True
            TBJahr.Focus()
        End If

    End Sub

    Public Sub ListeDerTurniereErstellenUndEinblenden()

        LiBoSiegL.Items.Clear()
        Diro = New DirectoryInfo(LW & "Alles Bridge 2.0\Turnier")
        If Diro.Exists = True Then
            Dim Diro1 As DirectoryInfo
            ' Only subfolders of Turnier whose names begin with "Paar" are listed.
            For Each Diro1 In Diro.GetDirectories
                If Diro1.Name.StartsWith("Paar") = True Then
                    LiBoSiegL.Items.Add(Diro1.Name)
                End If
            Next
            ' Sizes the list at 15 pixels per entry, kept between 80 and 600. For example, 3
            ' entries give 45, which is raised to 80, and 50 entries give 750, which is cut to
            ' 600.
            LiBoSiegL.Height = LiBoSiegL.Items.Count * 15
            If LiBoSiegL.Height < 80 Then LiBoSiegL.Height = 80
            If LiBoSiegL.Height > 600 Then LiBoSiegL.Height = 600
            LiBoSiegL.Visible = True
            lblSiLiDat.Visible = True
            TBSiLiDat.Focus()
            LiBoSiegL.Visible = True
        End If

    End Sub

    Private Sub TBJahr_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBJahr.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' The text must be exactly four characters that IsNumeric accepts, so "2024" passes
            ' and "24" does not.
            If IsNumeric(TBJahr.Text) = True And TBJahr.Text.Length = 4 Then
                ' OpenOrCreate does not truncate the file. A four-character year always writes the
                ' same 5 bytes (a length byte plus 4 characters), so nothing stale is left behind.
                st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Aktuell.bri", FileMode.OpenOrCreate, FileAccess.Write)
                Bw = New BinaryWriter(st)
                Bw.Write(TBJahr.Text)
                Bw.Close()
                Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Prozent" & TBJahr.Text & ".bri")
                ' Without a percentage file for the year, nothing is loaded, even if a places
                ' file exists; the tournament list is shown either way.
                If Dat.Exists = True Then
                    ' Einlesen only adds columns and rows to what the grid already holds, so
                    ' ProzentelisteLeeren runs before it.
                    ProzentelisteLeeren()
                    ProzentelisteEinlesen()
                    Dim Diro1 As DirectoryInfo
                    ' Diro still points at the folder assigned last. The If falls back to an empty
                    ' array when that folder is missing.
                    For Each Diro1 In If(Diro.Exists, Diro.GetDirectories, New DirectoryInfo() {})
                        If Diro1.Name.StartsWith("Paar") = True Then
                            LiBoSiegL.Items.Add(Diro1.Name)
                        End If
                    Next
                    Dat = New FileInfo(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & TBJahr.Text & ".bri")
                    If Dat.Exists = True Then
                        PlaetzelisteLeeren()
                        PlaetzelisteEinlesen()
                        Dim Diro2 As DirectoryInfo
                        For Each Diro2 In If(Diro.Exists, Diro.GetDirectories, New DirectoryInfo() {})
                            If Diro2.Name.StartsWith("Paar") = True Then
                                LiBoSiegL.Items.Add(Diro2.Name)
                            End If
                        Next
                    End If
                    ' Clears LiBoSiegL and refills it from the Turnier folder, so the list ends up
                    ' showing only that folder.
                    ListeDerTurniereErstellenUndEinblenden()
                Else
                    ListeDerTurniereErstellenUndEinblenden()
                End If
            Else
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Expects a version string, an Int32 row count (Anza) and an Int32 last column index (AnzS),
    ''' followed by Anza times (AnzS + 1) strings in row order.
    ''' </summary>
    Public Sub ProzentelisteEinlesen()

        st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Prozent" & TBJahr.Text & ".bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim car, Anza, AnzS As Integer
        Dim Versi As String = Br.ReadString()
        Anza = Br.ReadInt32()
        AnzS = Br.ReadInt32()
        ' Columns 0 to 5 are taken to exist already, so one column is added for each index from 6
        ' to AnzS. With AnzS = 9, four columns are added, giving indices 0 to 9.
        For car = 6 To AnzS
            DGVMitGliNam.Columns.Add("", "Datum %")
            DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).Width = 38
            DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGVMitGliNam.Columns(DGVMitGliNam.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        For car = 0 To Anza - 1
            Dim CarT As Integer
            DGVMitGliNam.Rows.Add()
            For CarT = 0 To AnzS
                DGVMitGliNam.Rows(car).Cells(CarT).Value = Br.ReadString()
                ' "leer" in the file marks an empty cell, which becomes Nothing in the grid.
                If DGVMitGliNam.Rows(car).Cells(CarT).Value = "leer" Then
                    DGVMitGliNam.Rows(car).Cells(CarT).Value = Nothing
                End If
            Next
        Next
        Br.Close()
        ' The last row is shrunk to 1 pixel, so it is practically hidden.
        DGVMitGliNam.Rows(DGVMitGliNam.RowCount - 1).Height = 1

    End Sub

    ''' <summary>
    ''' Reads the same layout as ProzentelisteEinlesen into DGVPlätze, except that columns 0 to 3
    ''' are fixed.
    ''' </summary>
    Public Sub PlaetzelisteEinlesen()

        st = New FileStream(LW & "Alles Bridge 2.0\Listen\ProzPlatzList\Platz" & TBJahr.Text & ".bri", FileMode.Open, FileAccess.Read)
        Br = New BinaryReader(st)
        Dim car, Anza, AnzS As Integer
        Dim Versi As String = Br.ReadString()
        Anza = Br.ReadInt32()
        AnzS = Br.ReadInt32()
        ' Adds columns from index 4 up to AnzS. With AnzS = 7, four columns are added.
        For car = 4 To AnzS
            DGVPlätze.Columns.Add("", "Datum")
            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).Width = 38
            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGVPlätze.Columns(DGVPlätze.ColumnCount - 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        For car = 0 To Anza - 1
            Dim CarT As Integer
            DGVPlätze.Rows.Add()
            For CarT = 0 To AnzS
                DGVPlätze.Rows(car).Cells(CarT).Value = Br.ReadString()
                If DGVPlätze.Rows(car).Cells(CarT).Value = "leer" Then
                    DGVPlätze.Rows(car).Cells(CarT).Value = Nothing
                End If
            Next
        Next
        Br.Close()
        DGVPlätze.Rows(DGVPlätze.RowCount - 1).Height = 1

    End Sub

End Class
