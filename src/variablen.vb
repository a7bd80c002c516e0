''' <summary>
''' Holds shared state: house records in h, lamp records in a indexed by house and lamp, and the
''' current selection haus and lampe, both starting at 1. Bounds are inclusive, so h spans 0 to 8
''' and a spans 0 to 8 by 0 to 20. Later changes to häuser or lampen don't resize either array.
''' </summary>
Module variablen
    Public Const maxHäuser = 8
    Public Const maxLampen = 20

    Structure hauswerte
        Public name As String
        Public lampen As Integer
        Public zeitfaktor As Integer
        Public helligkeit As Integer
    End Structure

    Public häuser As Integer = maxHäuser
    Public lampen As Integer = maxLampen
    Public h(häuser) As hauswerte

    Structure lampenwerte
        Public name As String
        Public wertR As Byte
        Public wertG As Byte
        Public wertB As Byte
        Public wertAusMin As Byte
        Public wertAusMax As Byte
        Public wertAnMin As Byte
        Public wertAnMax As Byte
        Public wertGruppe As Byte
        Public wertArt As Byte
        Public posX As Integer
        Public posY As Integer
    End Structure

    Public a(häuser, lampen) As lampenwerte

    Public haus As Integer = 1
    Public lampe As Integer = 1
End Module
