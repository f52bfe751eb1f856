''' <summary>
''' Operation codes logged by Chiamata: rw_bririzo is the write of the slave address table
''' (MSG_SCRITTURA_INDIRIZZAMENTO).
''' </summary>
Public Enum SKT_REQUEST As Short
    rw_bririzo = MSG_SCRITTURA_INDIRIZZAMENTO
End Enum
