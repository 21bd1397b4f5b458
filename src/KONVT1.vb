Option Strict Off
Option Explicit On

Module KONVT1
    ' Normalvariablen är "ENS SI-ENHET"
    Public SI1 As Single
    Public SI2 As Single
    'Storlek på rör, yta = om förändringar sker , ange här
    Public rörA As Single
    ''' <summary>
    ''' Factor per unit id: a value times sort(id) is its SI value.
    ''' </summary>
    Public sort(139) As Single
    Public vvsRörA(32, 8) As Single
    Public Rör(13, 8) As Single
    Public NR As String = ""
    ' Sidhuvud and sidfot from Utskriftsformat, drawn on each printed page
    Public Header As String = ""
    Public Footer As String = ""

End Module
