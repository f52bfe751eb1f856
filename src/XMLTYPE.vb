''' <summary>
''' Kind of data handed to Drarador.UpdateXML: 2 is the slave address table.
''' </summary>
Public Enum XMLTYPE As Byte
    SLAVE = 2
End Enum
