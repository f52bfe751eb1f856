''' <summary>
''' Master data commands of the Bririzo master and the sub-code that asks for the whole Bririzo
''' configuration: command 35 with sub-code 2 reads it, command 41 reads the master status.
''' </summary>
Public Enum TypeCommand As Byte
    RCOMPLETO = 2
    ASCOMPLETO = 35
    RECSTATS = 41
End Enum
