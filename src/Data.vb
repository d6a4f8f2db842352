Module Data

    Public CR As String

    'DATENTYPEN, MAX-VARIABLEN
    Public Structure GeoKoords
        Public key As String
        Public nord As Double
        Public east As Double
    End Structure
    ''' <summary>
    ''' koord is declared with upper bound maxKoord, so it holds indices 0 to 100, that is 101
    ''' positions.
    ''' </summary>
    Public Const maxKoord As Short = 100
    '===================================================
    '  V A R I A B L E N
    '===================================================
    Public koord(maxKoord) As GeoKoords
    ''' <summary>
    ''' Count of filled entries in koord; it is also the index where the next new position goes.
    ''' </summary>
    Public numOfKoord As Integer
    '===================================================
    ' M A T H E M A T I S C H E        K O N S T A N T E N  U N D 
    ' V A R I A B L E N
    '===================================================
    Public Const PI As Double = 3.141593
    Public pos1Nord As Double
    Public pos1East As Double
    Public pos2Nord As Double
    Public pos2East As Double
    Public direction As Double
    Public distance As Double
    Public posHomeNord As Double
    Public posHomeEast As Double
    Public geoBreite As Double
    Public geoLaenge As Double
    Public alpha As Double
    Public beta As Double
    Public gamma As Double

End Module
