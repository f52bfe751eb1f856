''' <summary>
''' Slave board types as the master reports them (cmd 6) and TabSlave.Tipo stores them.
''' </summary>
Public Enum TipoSlave As Byte
    MODBUS_RTU = 6      'modbus integer
    MODBUS_ASCII = 7    'modbus real
    VAPORE_1 = 8        'vapore
    FC8_IR = 9          'vapore modbus
    HMIATEX_AX = 10     'gestione impianto
End Enum
