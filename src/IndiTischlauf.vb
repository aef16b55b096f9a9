''' <summary>
''' Der Tischlauf des Individualturniers, den frmIndiLaufkarten, frmIndiPruef und frmIndiScoren als
''' SpiNum lesen: je Runde und Tisch eine Zeile (Runde, Tisch, Nord, Süd, Ost, West, Boardsatz),
''' nach Runde und Tisch sortiert. Der Lauf ist zyklisch: die Spieler bilden Ketten von je Runden
''' Spielern, die mit jeder Runde einen Platz weiterrücken, und feste Spieler, die sitzen bleiben.
''' Die erste Runde sucht ein fester Zufallslauf, bis niemand öfter mit oder gegen einen anderen
''' spielt, als es der Durchschnitt aufgerundet zulässt, und niemand einen Satz zweimal spielt.
''' Tisch t spielt in Runde r den Satz ((r + t - 2) Mod Runden) + 1; bei zwei Tischen spielen
''' beide den Satz der Runde und tauschen die Boards.
''' </summary>
Public Module IndiTischlauf
    ' Wer einmal aussetzt, wie frmIndiScoren.AussetzspielerEintragen ihn markiert; ohne Eintrag
    ' setzen alle gleich oft aus.
    Const Aussetzer As String = "17:1-13;21:1-2,4-10,21;25:1-5,11-15;30:1-20;33:1-11;34:2-11,21-22,24-25,27-34;" &
        "35:1-12,14-25,27-35;37:1-12;38:1-24;39:1-36;41:14-26;42:1-26;43:1-39;45:5,9,13,17,21,25,29,33,37,41,45;" &
        "46:5,9,13,16-17,19,21,25-26,28-31,33-34,37-38,41,43-46;47:2,5-10,13,16-17,19,21,24-31,33-34,36-41,43-47;" &
        "49:2-12,49;50:2-19,21-24,49-50;51:2-19,21-33,35-36,49-51;53:1-2,19,31-32,36,38,40,45-46,49,51,53;" &
        "54:1-3,5-6,14,19,22-23,30-32,35-36,38,40,42-46,49-51,53-54;55:1-6,9-10,13-15,17-19,22-25,30-32,35-36,38,40,42-55"
    Dim Fertig As New Dictionary(Of String, Integer(,))
    Dim Typ(,), Gew(,), Pa(), Ge(), Bo(,), Basis(), Versatz() As Integer
    Dim Ru, Ti, KS, Kosten, PaMax, GeMax, Grenze As Integer

    ''' <summary>LK = "I" &amp; Spieler &amp; Runden, z. B. "I87" oder "I1010".</summary>
    Public Function TischlaufErstellen(ByVal LK As String) As Integer(,)
        If Fertig.ContainsKey(LK) Then Return Fertig(LK)
        Dim Spi As Integer = If(LK.Length = 3, Mid(LK, 2, 1), Mid(LK, 2, 2))
        Ru = If(LK.Length = 3, Mid(LK, 3), Mid(LK, 4))
        Ti = Spi \ 4
        Grenze = If(Spi = 12, 3, 2)
        Dim Aus As Integer = Spi Mod 4, Ketten As Integer = Spi \ Ru
        Dim Nummer As New List(Of Integer)
        For Each Eintrag In Split(Aussetzer, ";")
            If Split(Eintrag, ":")(0) = CStr(Spi) Then
                For Each Teil In Split(Split(Eintrag, ":")(1), ",")
                    For s = CInt(Split(Teil, "-")(0)) To CInt(Split(Teil, "-").Last)
                        Nummer.Add(s)
                    Next
                Next
            End If
        Next
        ' Die Ketten 1 bis Aus setzen aus; ihre Spieler bekommen die Nummern der Liste.
        For s = 1 To Spi
            If Not Nummer.Contains(s) Then Nummer.Add(s)
        Next
        Dim Paare As Integer = Spi * (Spi - 1) / 2
        PaMax = -Int(-Ru * Ti * 2 / Paare) : GeMax = -Int(-Ru * Ti * 4 / Paare)
        ' Wie oft sich zwei Spieler treffen, hängt beim zyklischen Lauf nur von ihren Ketten und
        ' ihrem Abstand ab: Typ faßt die Paare der ersten Runde danach zusammen, Gew sagt, wie oft
        ' ein solches Paar in allen Runden jedes seiner Spielerpaare zusammenbringt.
        KS = Ketten * Ru
        ReDim Typ(Spi, Spi), Gew(Spi, Spi)
        For x = 0 To Spi - 1
            For y = x + 1 To Spi - 1
                Dim d As Integer = Plus(y Mod Ru, Neg(x Mod Ru)), d2 As Integer = Neg(d)
                If x >= KS Then
                    Typ(x, y) = x * Spi + y : Gew(x, y) = Ru
                ElseIf y >= KS Then
                    Typ(x, y) = y * Spi + x \ Ru : Gew(x, y) = 1
                Else
                    Typ(x, y) = Spi * Spi + ((x \ Ru) * Ketten + y \ Ru) * Ru + If(x \ Ru = y \ Ru, Math.Min(d, d2), d)
                    Gew(x, y) = If(x \ Ru = y \ Ru And d = d2, 2, 1)
                End If
            Next
        Next
        ' Tausch zweier Plätze oder Tische der ersten Runde (und damit aller Runden) oder ein neuer
        ' Satzversatz für einen Tisch; was schlechter wird, bleibt nur selten stehen. Bleibt ein
        ' Versuch hängen, beginnt der nächste von vorn; der beste gilt.
        Dim Zufall As New Random(Spi * 100 + Ru)
        Dim Bester As Integer = Integer.MaxValue, BestBasis(), BestVersatz() As Integer
        For Versuch = 1 To 15
            ' Erste Runde: alle außer dem ersten Spieler der aussetzenden Ketten (bei 10 Spielern
            ' der ersten und zweiten der einzigen Kette).
            ReDim Pa(Spi * Spi + KS * Ru), Ge(Spi * Spi + KS * Ru), Bo(Ketten, Ru), Basis(4 * Ti - 1), Versatz(Ti - 1)
            Kosten = 0
            Dim z As Integer = 0
            For s = 0 To Spi - 1
                If s Mod Ru >= Math.Ceiling(Aus / Ketten) Or s \ Ru >= Aus Or s >= KS Then Basis(z) = s : z = z + 1
            Next
            For t = 0 To Ti - 1
                Versatz(t) = t Mod Ru
                TischZaehlen(t, 1)
            Next
            For i = 1 To 300000
                If Kosten < Bester Then Bester = Kosten : BestBasis = Basis.Clone() : BestVersatz = Versatz.Clone()
                If Kosten = 0 Then Exit For
                Dim a As Integer = Zufall.Next(4 * Ti), b As Integer = Zufall.Next(4 * Ti)
                Dim Vorher As Integer = Kosten, Art As Integer = Zufall.Next(3), v As Integer = Zufall.Next(Ru)
                If Art = 2 Then
                    v = Versetzen(a \ 4, v)
                Else
                    Tauschen(a, b, Art = 1)
                End If
                If Kosten > Vorher AndAlso Zufall.NextDouble() > Math.Exp((Vorher - Kosten) / 0.3) Then
                    If Art = 2 Then Versetzen(a \ 4, v) Else Tauschen(a, b, Art = 1)
                End If
            Next
            If Bester = 0 Then Exit For
        Next
        Basis = BestBasis : Versatz = BestVersatz
        Dim Lauf(Ru * Ti - 1, 6) As Integer
        For r = 1 To Ru
            For t = 0 To Ti - 1
                Dim z As Integer = (r - 1) * Ti + t
                Lauf(z, 0) = r : Lauf(z, 1) = t + 1 : Lauf(z, 6) = Plus(r - 1, Versatz(t)) + 1
                For j = 0 To 3
                    Dim e As Integer = Basis(4 * t + j)
                    Lauf(z, 2 + j) = Nummer(If(e >= KS, e, (e \ Ru) * Ru + Plus(e Mod Ru, r - 1)))
                Next
            Next
        Next
        Fertig(LK) = Lauf
        Return Lauf
    End Function

    ' Die Runden zählen zyklisch weiter; bei 9 Runden rechnen sie in zwei Stellen zur Basis 3, denn
    ' zyklisch mit 9 gibt es keinen Lauf, in dem jeder jeden einmal als Partner hat.
    Private Function Plus(ByVal a As Integer, ByVal b As Integer) As Integer
        If Ru = 9 Then Return ((a \ 3 + b \ 3) Mod 3) * 3 + (a + b) Mod 3
        Return (a + b) Mod Ru
    End Function

    Private Function Neg(ByVal a As Integer) As Integer
        If Ru = 9 Then Return ((3 - a \ 3) Mod 3) * 3 + (3 - a Mod 3) Mod 3
        Return (Ru - a) Mod Ru
    End Function

    ' Gibt Tisch t den Satzversatz v und liefert den alten. Mehr als zwei Tische sollen nicht
    ' denselben Satz spielen, außer bei 12 Spielern: in 11 Runden gibt es sonst keinen Lauf, in
    ' dem jeder jeden einmal als Partner hat.
    Private Function Versetzen(ByVal t As Integer, ByVal v As Integer) As Integer
        Dim Alt As Integer = Versatz(t)
        Kosten = Kosten - 3 * Teilen()
        TischZaehlen(t, -1)
        Versatz(t) = v
        TischZaehlen(t, 1)
        Kosten = Kosten + 3 * Teilen()
        Return Alt
    End Function

    Private Function Teilen() As Integer
        Dim Anzahl(Ru) As Integer
        Teilen = 0
        For Each v In Versatz
            Anzahl(v) += 1
            If Anzahl(v) > Grenze Then Teilen = Teilen + 1
        Next
    End Function

    Private Sub Tauschen(ByVal a As Integer, ByVal b As Integer, ByVal Ganz As Boolean)
        For j = 0 To If(Ganz, 3, 0)
            Dim x As Integer = If(Ganz, (a \ 4) * 4 + j, a), y As Integer = If(Ganz, (b \ 4) * 4 + j, b)
            TischZaehlen(x \ 4, -1)
            If x \ 4 <> y \ 4 Then TischZaehlen(y \ 4, -1)
            Dim h As Integer = Basis(x) : Basis(x) = Basis(y) : Basis(y) = h
            TischZaehlen(x \ 4, 1)
            If x \ 4 <> y \ 4 Then TischZaehlen(y \ 4, 1)
        Next
    End Sub

    ' Zählt einen Tisch der ersten Runde hinzu (d = 1) oder heraus (d = -1) und führt die
    ' Überschreitungen mit. Ein Kettenspieler spielt in allen Runden verschiedene Sätze, wenn
    ' Abstand minus Satzversatz in seiner Kette nur einmal vorkommt.
    Private Sub TischZaehlen(ByVal t As Integer, ByVal d As Integer)
        Dim n As Integer = Basis(4 * t), s As Integer = Basis(4 * t + 1)
        Dim o As Integer = Basis(4 * t + 2), w As Integer = Basis(4 * t + 3)
        Zaehlen(Pa, n, s, d, PaMax) : Zaehlen(Pa, o, w, d, PaMax)
        Zaehlen(Ge, n, o, d, GeMax) : Zaehlen(Ge, n, w, d, GeMax)
        Zaehlen(Ge, s, o, d, GeMax) : Zaehlen(Ge, s, w, d, GeMax)
        For Each p In {n, s, o, w}
            If p < KS Then
                Kosten = Kosten - 3 * Math.Max(0, Bo(p \ Ru, Plus(p Mod Ru, Neg(Versatz(t)))) - 1)
                Bo(p \ Ru, Plus(p Mod Ru, Neg(Versatz(t)))) += d
                Kosten = Kosten + 3 * Math.Max(0, Bo(p \ Ru, Plus(p Mod Ru, Neg(Versatz(t)))) - 1)
            End If
        Next
    End Sub

    Private Sub Zaehlen(ByVal Feld() As Integer, ByVal x As Integer, ByVal y As Integer, ByVal d As Integer, ByVal Max As Integer)
        Dim i As Integer = Typ(Math.Min(x, y), Math.Max(x, y))
        Kosten = Kosten - Math.Max(0, Feld(i) - Max)
        Feld(i) = Feld(i) + d * Gew(Math.Min(x, y), Math.Max(x, y))
        Kosten = Kosten + Math.Max(0, Feld(i) - Max)
    End Sub
End Module
