''' <summary>
''' Names four replacement modes, valued 0 to 3 in declared order.
''' </summary>
Public Enum RplaceModeEnum
    None
    FullString
    SubString
    Rgex
End Enum
