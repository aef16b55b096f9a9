''' <summary>The vulnerability of the 16-board cycle, read by the windows that score a contract.</summary>
Module Gefahrenlage
    ''' <summary>
    ''' True when the declarer's side (N, S, E or W) is vulnerable on board 1 to 16 of the cycle:
    ''' North-South on 2, 4, 5, 7, 10, 12, 13 and 15, East-West on 3, 4, 6, 7, 9, 10, 13 and 16.
    ''' </summary>
    Function AlleinspielerInGefahr(Alleinspieler As String, Board As Integer) As Boolean
        Return (Alleinspieler = "N" Or Alleinspieler = "S") And (Board = 2 Or Board = 4 Or Board = 5 Or Board = 7 Or Board = 10 Or Board = 12 Or Board = 13 Or Board = 15) Or
               (Alleinspieler = "E" Or Alleinspieler = "W") And (Board = 3 Or Board = 4 Or Board = 6 Or Board = 7 Or Board = 9 Or Board = 10 Or Board = 13 Or Board = 16)
    End Function
End Module
