''' <summary>
''' Unit group passed as the slave type of a forcing (AttivaForzatura): Impianto is the metering
''' unit.
''' </summary>
Public Enum GruppiImp As Byte
    Impianto = 1
End Enum
