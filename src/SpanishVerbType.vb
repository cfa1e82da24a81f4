''' <summary>
''' The regular verb types of the Spanish drills; each has its own table in the grammar database
''' (SpanishSimpleAR, SpanishSimpleER, SpanishSimpleIR).
''' </summary>
Public Enum SpanishVerbType
    AR
    ER
    IR
End Enum
