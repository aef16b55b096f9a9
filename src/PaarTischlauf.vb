'Tischlauf der Paarturniere: aus dem Schlüssel BS = "BS" & Tische & Runden & Durchgang ("1" oder "2") werden für jeden Tisch
'und jede Runde die Runde, der Tisch, das NS-Paar, das OW-Paar und der Boardsatz bestimmt (nach Tischen sortiert).
'Mitchell (weniger Runden als Tische, bei ungerader Tischzahl auch gleich viele): NS bleiben sitzen, OW wandern einen Tisch hoch, die Boards einen Tisch runter;
'bei gerader Tischzahl springen die OW-Paare nach der Hälfte der Tische einen Tisch weiter.
'Howell (mehr Runden als Tische): jedes Paar trifft jedes andere höchstens einmal, spielt jeden Boardsatz einmal und in jeder
'Runde spielt jeder Tisch einen anderen Satz. Der zweite Durchgang ("2") setzt die Runden des ersten fort: gleicher Lauf,
'Runden AnzRu + 1 bis 2 * AnzRu.
Module PaarTischlauf

    Private AnzTi, AnzRu, AnzFest, Knoten, Grenze As Integer
    Private Belegt(), Diff(), Spalte(), Gegner(,), Gespielt(,), Gesetzt(,) As Boolean
    Private Satz(), SatzRunde(,) As Integer
    Private Paare As List(Of Integer())

    Function TischlaufErstellen(ByVal BS As String) As Integer(,)
        Dim Zahl As String = BS.Substring(2, BS.Length - 3)
        'Die Tischzahl hat eine oder zwei Stellen: "BS591" sind 5 Tische und 9 Runden, "BS10131" 10 Tische und 13 Runden.
        AnzTi = CInt(Zahl.Substring(0, 1))
        AnzRu = CInt(Zahl.Substring(1))
        If AnzRu > 2 * AnzTi - 1 Then
            AnzTi = CInt(Zahl.Substring(0, 2))
            AnzRu = CInt(Zahl.Substring(2))
        End If
        Dim Lauf(AnzTi * AnzRu - 1, 4) As Integer
        Dim Ru0 As Integer = (CInt(BS.Substring(BS.Length - 1)) - 1) * AnzRu
        Dim Schritt As Integer

        If AnzRu < AnzTi Or (AnzRu = AnzTi And AnzTi Mod 2 = 1) Then
            For Ti = 1 To AnzTi
                For Ru = 1 To AnzRu
                    Schritt = Ru - 1
                    If AnzTi Mod 2 = 0 And Ru > AnzTi / 2 Then Schritt += 1
                    Eintragen(Lauf, Ti, Ru, Ru0, Ti, AnzTi + ((Ti - 1 - Schritt) Mod AnzTi + AnzTi) Mod AnzTi + 1, (Ti + Ru - 2) Mod AnzTi + 1)
                Next
            Next
            Return Lauf
        End If

        'Eine Runde mehr als Tische bei gerader Tischzahl: die Runden 1 bis AnzTi gehen aus der ersten hervor, beide Paargruppen
        '(1 bis AnzTi und AnzTi + 1 bis 2 * AnzTi) und die Boardsätze um eins weiter; in der letzten Runde spielt Paar g gegen
        'Paar AnzTi + y0 + g an Satz g, der letzte Satz liegt in jeder Runde an einem Tisch.
        If AnzRu = AnzTi + 1 And AnzTi Mod 2 = 0 Then
            For y0 = 0 To AnzTi - 1
                ReDim Belegt(2 * AnzTi - 1), Diff(3 * AnzTi - 1), Satz(AnzTi - 1), Spalte(2 * AnzTi - 1)
                Spalte(0) = True
                Spalte(AnzTi + y0) = True
                Diff(2 * AnzTi + y0) = True
                Paare = New List(Of Integer())
                Knoten = 0
                Grenze = 3000000
                If RotierendSuchen(True) Then
                    For g = 0 To AnzTi - 1
                        Eintragen(Lauf, g + 1, AnzRu, Ru0, g + 1, AnzTi + (y0 + g) Mod AnzTi + 1, g + 1)
                        For j = 0 To AnzTi - 1
                            Dim P() As Integer = Paare(j)
                            Eintragen(Lauf, j + 1, g + 1, Ru0, (P(0) \ AnzTi) * AnzTi + (P(0) + g) Mod AnzTi + 1, (P(1) \ AnzTi) * AnzTi + (P(1) + g) Mod AnzTi + 1, If(P(2) < 0, AnzRu, (P(2) + g) Mod AnzTi + 1))
                        Next
                    Next
                    Return Lauf
                End If
            Next
        End If

        'Howell: zuerst zyklisch (die erste Runde wird gesucht, jede weitere Runde ist die vorige mit allen wandernden Paaren und
        'Boardsätzen um eins weiter; AnzFest Paare bleiben an ihrem Tisch sitzen), sonst Runde für Runde. Wo es nicht anders geht
        '(3 Tische mit 5 Runden), teilen sich Tische einer Runde einen Boardsatz, so wenige wie möglich.
        AnzFest = 2 * AnzTi - AnzRu
        For Teilen = 0 To AnzTi * AnzRu
            ReDim Belegt(AnzRu - 1), Diff(AnzRu - 1), Satz(AnzRu - 1), Spalte(AnzRu - 1)
            Paare = New List(Of Integer())
            Knoten = 0
            Grenze = If(Teilen = 0, 3000000, 50000)
            If Teilen < 2 AndAlso ZyklischSuchen(0, Teilen) Then
                For Ti = 1 To AnzTi
                    Dim P() As Integer = Paare(Ti - 1)
                    For Ru = 1 To AnzRu
                        If P(1) < 0 Then
                            Eintragen(Lauf, Ti, Ru, Ru0, AnzRu - P(1), (P(0) + Ru - 1) Mod AnzRu + 1, (P(2) + Ru - 1) Mod AnzRu + 1)
                        Else
                            Eintragen(Lauf, Ti, Ru, Ru0, (P(0) + Ru - 1) Mod AnzRu + 1, (P(1) + Ru - 1) Mod AnzRu + 1, (P(2) + Ru - 1) Mod AnzRu + 1)
                        End If
                    Next
                Next
                Return Lauf
            End If
            ReDim Gegner(2 * AnzTi - 1, 2 * AnzTi - 1), Gespielt(2 * AnzTi - 1, AnzRu - 1), Gesetzt(AnzRu - 1, 2 * AnzTi - 1), SatzRunde(AnzRu - 1, AnzRu - 1)
            Paare = New List(Of Integer())
            Knoten = 0
            Grenze = 50000
            If RundenSuchen(0, Teilen) Then
                For k = 0 To Paare.Count - 1
                    Eintragen(Lauf, k Mod AnzTi + 1, Paare(k)(0) + 1, Ru0, Paare(k)(1) + 1, Paare(k)(2) + 1, Paare(k)(3) + 1)
                Next
                Return Lauf
            End If
        Next
        Return Lauf
    End Function

    Private Sub Eintragen(ByVal Lauf(,) As Integer, ByVal Ti As Integer, ByVal Ru As Integer, ByVal Ru0 As Integer, ByVal NS As Integer, ByVal OW As Integer, ByVal BoSa As Integer)
        Dim z As Integer = (Ti - 1) * AnzRu + Ru - 1
        Lauf(z, 0) = Ru0 + Ru
        Lauf(z, 1) = Ti
        Lauf(z, 2) = NS
        Lauf(z, 3) = OW
        Lauf(z, 4) = BoSa
    End Sub

    'Paare() der ersten Runde: {wanderndes Paar, Gegner (kleiner 0: festes Paar), Boardsatz}; die Paare treffen sich in Runde r
    'als a + r und b + r an Satz c + r. Diff: schon vergebene Abstände zweier wandernder Paare, Spalte: a - c muss für alle
    'wandernden Paare verschieden sein, damit jedes Paar jeden Satz genau einmal spielt; Teilen: wie oft ein Satz noch ein
    'zweites Mal vergeben werden darf.
    Private Function ZyklischSuchen(ByVal Fest As Integer, ByVal Teilen As Integer) As Boolean
        Knoten += 1
        If Knoten > Grenze Then Return False
        Dim a As Integer = Array.IndexOf(Belegt, False)
        If a < 0 Then Return Fest = AnzFest
        Belegt(a) = True
        For b = -1 To AnzRu - 1
            If (b = -1 And Fest < AnzFest) OrElse (b > a AndAlso Not Belegt(b) AndAlso Not Diff(b - a) AndAlso 2 * (b - a) <> AnzRu) Then
                If b >= 0 Then Belegt(b) = True : Diff(b - a) = True : Diff(AnzRu - b + a) = True
                For c = 0 To AnzRu - 1
                    Dim sa As Integer = (a - c + AnzRu) Mod AnzRu
                    Dim sb As Integer = (b - c + AnzRu) Mod AnzRu
                    Dim t As Integer = If(Satz(c) > 0, 1, 0)
                    If t <= Teilen AndAlso Not Spalte(sa) AndAlso (b < 0 OrElse Not Spalte(sb)) Then
                        Satz(c) += 1
                        Spalte(sa) = True
                        If b >= 0 Then Spalte(sb) = True
                        Paare.Add({a, If(b < 0, -1 - Fest, b), c})
                        If ZyklischSuchen(If(b < 0, Fest + 1, Fest), Teilen - t) Then Return True
                        Paare.RemoveAt(Paare.Count - 1)
                        Satz(c) -= 1
                        Spalte(sa) = False
                        If b >= 0 Then Spalte(sb) = False
                    End If
                Next
                If b >= 0 Then Belegt(b) = False : Diff(b - a) = False : Diff(AnzRu - b + a) = False
            End If
        Next
        Belegt(a) = False
        Return False
    End Function

    'Paare() der ersten Runde: {Paar, Gegner, Satz (kleiner 0: der letzte Satz)}; die Paare der zweiten Gruppe wandern in
    'ihrer Gruppe. Diff: vergebene Abstände in einer Gruppe (0 bis 2 * AnzTi - 1) und zwischen den Gruppen (ab 2 * AnzTi).
    Private Function RotierendSuchen(ByVal SatzFrei As Boolean) As Boolean
        Knoten += 1
        If Knoten > Grenze Then Return False
        Dim a As Integer = Array.IndexOf(Belegt, False)
        If a < 0 Then Return Not SatzFrei
        Belegt(a) = True
        For b = a + 1 To 2 * AnzTi - 1
            Dim d As Integer = (b - a + 2 * AnzTi) Mod AnzTi
            Dim Rein As Boolean = b < AnzTi Or a >= AnzTi
            Dim d1 As Integer = If(Rein, (a \ AnzTi) * AnzTi + d, 2 * AnzTi + d)
            Dim d2 As Integer = If(Rein, (a \ AnzTi) * AnzTi + (AnzTi - d) Mod AnzTi, d1)
            If Not Belegt(b) AndAlso Not Diff(d1) AndAlso Not (Rein And 2 * d = AnzTi) Then
                Belegt(b) = True : Diff(d1) = True : Diff(d2) = True
                If Not Rein And SatzFrei Then
                    Paare.Add({a, b, -1})
                    If RotierendSuchen(False) Then Return True
                    Paare.RemoveAt(Paare.Count - 1)
                End If
                For c = 0 To AnzTi - 1
                    Dim sa As Integer = (a \ AnzTi) * AnzTi + (a - c + AnzTi) Mod AnzTi
                    Dim sb As Integer = (b \ AnzTi) * AnzTi + (b - c + AnzTi) Mod AnzTi
                    If Satz(c) = 0 AndAlso Not Spalte(sa) AndAlso Not Spalte(sb) Then
                        Satz(c) = 1 : Spalte(sa) = True : Spalte(sb) = True
                        Paare.Add({a, b, c})
                        If RotierendSuchen(SatzFrei) Then Return True
                        Paare.RemoveAt(Paare.Count - 1)
                        Satz(c) = 0 : Spalte(sa) = False : Spalte(sb) = False
                    End If
                Next
                Belegt(b) = False : Diff(d1) = False : Diff(d2) = False
            End If
        Next
        Belegt(a) = False
        Return False
    End Function

    'Paare(): {Runde, NS, OW, Boardsatz}, von 0 an gezählt; Teilen: wie oft ein Satz in einer Runde noch ein zweites Mal
    'vergeben werden darf.
    Private Function RundenSuchen(ByVal Ru As Integer, ByVal Teilen As Integer) As Boolean
        Knoten += 1
        If Knoten > Grenze Then Return False
        If Ru = AnzRu Then Return True
        Dim a As Integer = 0
        Do While a < 2 * AnzTi AndAlso Gesetzt(Ru, a)
            a += 1
        Loop
        If a = 2 * AnzTi Then Return RundenSuchen(Ru + 1, Teilen)
        Gesetzt(Ru, a) = True
        For b = a + 1 To 2 * AnzTi - 1
            If Not Gesetzt(Ru, b) AndAlso Not Gegner(a, b) Then
                Gesetzt(Ru, b) = True
                Gegner(a, b) = True
                For s = 0 To AnzRu - 1
                    Dim t As Integer = If(SatzRunde(Ru, s) > 0, 1, 0)
                    If Not Gespielt(a, s) AndAlso Not Gespielt(b, s) AndAlso t <= Teilen Then
                        SatzRunde(Ru, s) += 1
                        Gespielt(a, s) = True
                        Gespielt(b, s) = True
                        Paare.Add({Ru, a, b, s})
                        If RundenSuchen(Ru, Teilen - t) Then Return True
                        Paare.RemoveAt(Paare.Count - 1)
                        SatzRunde(Ru, s) -= 1
                        Gespielt(a, s) = False
                        Gespielt(b, s) = False
                    End If
                Next
                Gesetzt(Ru, b) = False
                Gegner(a, b) = False
            End If
        Next
        Gesetzt(Ru, a) = False
        Return False
    End Function

End Module
