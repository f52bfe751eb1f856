''' <summary>
''' Bits of the Kronos settings byte (ImpostazioniKronos) of a climate unit.
''' </summary>
Public Enum ImpostazKR As Byte
    CT_Attivo = 1
    CI1_Attivo = 2
    CI2_Attivo = 4
    CI3_Attivo = 8
    AD_Attivo = 16
    Imp_G_Diff = 32
    QS_Muri = 64
    TA_Attivo = 128
End Enum
