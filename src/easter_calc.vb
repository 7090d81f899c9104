''' <summary>
''' Date of Easter Sunday, for the seasonal background of the game table.
''' </summary>
Module easter_calc
    Public Enum CalendarType
        Gregorian
    End Enum

    ''' <summary>
    ''' Easter Sunday of the year in the Gregorian calendar (anonymous Gregorian computus).
    ''' </summary>
    Public Function EasterDate(ByVal Anno As Integer, ByVal Calendario As CalendarType) As Date
        Dim a As Integer = Anno Mod 19
        Dim b As Integer = Anno \ 100
        Dim c As Integer = Anno Mod 100
        Dim d As Integer = b \ 4
        Dim e As Integer = b Mod 4
        Dim f As Integer = (b + 8) \ 25
        Dim g As Integer = (b - f + 1) \ 3
        Dim h As Integer = (19 * a + b - d - g + 15) Mod 30
        Dim i As Integer = c \ 4
        Dim k As Integer = c Mod 4
        Dim l As Integer = (32 + 2 * e + 2 * i - h - k) Mod 7
        Dim m As Integer = (a + 11 * h + 22 * l) \ 451
        Dim mese As Integer = (h + l - 7 * m + 114) \ 31
        Dim giorno As Integer = ((h + l - 7 * m + 114) Mod 31) + 1
        Return New Date(Anno, mese, giorno)
    End Function
End Module
