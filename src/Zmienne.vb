''' <summary>
''' Shares public numeric values program-wide; every field starts at zero, initialized or not.
''' </summary>
Module Zmienne

    Public Brutto, dblPrógSkali, PierwszyProgSkali, Stopa, Stawka As Double
    Public RokSprawdzenie As Integer
    Public dblDotychczasowyPrzychod As Double = 0
    Public Znacznikformy As Integer = 0
End Module
