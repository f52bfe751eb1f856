''' <summary>
''' Bits of the flag byte (Flag) of a climate unit.
''' </summary>
Public Enum Flag As Byte
    Ing = 1
    Reset = 2
    AttivaLetturaTemp = 64
End Enum
