' Fills one of seven shared output-configuration objects (CfgOutP1, CfgOutP2, CfgOutPM, CfgOutV1,
' CfgOutV2, CfgOut0_10V, CfgOut4_20mA) from one of three sources named by a string: a dataset row,
' a frame received over the serial link, or the form's controls. The DB and FORM paths pick the
' target object by the Out name and hand it to LoadCfgOutFromDB or LoadCfgOutFromForm. The BOARD
' path decodes the frame itself and picks the target from the frame's own type byte, not from Out.
' Decoding pads short frames with zeros, joins little-endian byte pairs, splits packed bytes
' through GetBit and replaces sentinel bytes with the text OFF. The objects are form fields, so
' whatever this method writes is what the rest of the form reads afterwards.
Imports System.Data.SqlServerCe
Imports jalneLorConn
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region "GESTIONE CONFIGURAZIOINI OUTPUT"
    'LOAD TYPES
    Public Sub LoadCfgOutFrom(ByVal Source As String, ByVal Out As String)
        ' Used only on the BOARD path. ReDim Preserve below builds a new, longer array and rebinds
        ' this local to it, so padding never alters the buffer still held in Seriale.DatiRX(0).
        Dim DatiLetto() As Byte
        Select Case Source
            ' Each DB case hands the shared object and row 0 of its matching row collection to
            ' LoadCfgOutFromDB, which does the field copying. This Select must list the same seven
            ' names as the FORM one further down.
            Case "DB"
                Select Case Out 'P1, P2, PM, V1, V2, 0_10V, 4_20mA
                    Case "P1"
                        LoadCfgOutFromDB(CfgOutP1, DS_Row_CfgOutP1(0))
                    Case "P2"
                        LoadCfgOutFromDB(CfgOutP2, DS_Row_CfgOutP2(0))
                    Case "PM"
                        LoadCfgOutFromDB(CfgOutPM, DS_Row_CfgOutPM(0))
                    Case "V1"
                        LoadCfgOutFromDB(CfgOutV1, DS_Row_CfgOutV1(0))
                    Case "V2"
                        LoadCfgOutFromDB(CfgOutV2, DS_Row_CfgOutV2(0))
                    Case "0_10V"
                        LoadCfgOutFromDB(CfgOut0_10V, DS_Row_CfgOut0_10V(0))
                    Case "4_20mA"
                        LoadCfgOutFromDB(CfgOut4_20mA, DS_Row_CfgOut4_20mA(0))
                End Select
            ' Out is not consulted on this path; the frame decides which object gets filled. A
            ' call made with Out "P1" therefore updates CfgOutV2 if byte 3 of the frame is 7.
            Case "BOARD"
                ' Takes the first buffered reply from the serial object; CType raises
                ' InvalidCastException if that element is not a byte array.
                DatiLetto = CType(Seriale.DatiRX(0), Byte())
                ' Byte 3 carries the configuration type: 3 to 9 map to P1, P2, PM, V1, V2, 0_10V
                ' and 4_20mA in that order. Any other value matches no Case and leaves all objects
                ' as they were. The frame needs at least four bytes at this point, because this
                ' read happens before any padding.
                Select Case DatiLetto(3)

                    Case 3 ' CfgUscP1

                        ' Pads the frame to 36 elements (upper index 35). Bytes added by ReDim
                        ' Preserve are zero, so a truncated reply decodes its missing fields as 0
                        ' instead of raising IndexOutOfRangeException. A frame that is already
                        ' long enough is left alone.
                        If DatiLetto.Length < 36 Then ReDim Preserve DatiLetto(35)

                        ' Bytes 0 to 35 form the layout shared by P1, P2, PM, V1 and V2. Cases 4
                        ' to 7 repeat these offsets line by line, so moving one offset means
                        ' editing all five cases.
                        With CfgOutP1
                            ' IndSlave1 and IndSlave2 come from bytes 0 and 2; byte 1 is not
                            ' stored, and byte 3 is the type code already used to pick this Case.
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            ' Tags the object with the same string the Out parameter uses for it,
                            ' so the object's name agrees with the DB and FORM selectors.
                            .Out = "P1" 'TipoOut
                            .C_Gen = DatiLetto(4)
                            ' A little-endian pair: low byte first, plus the high byte times 256.
                            ' Bytes 5 = 44 and 6 = 1 give 44 + 256 = 300. The Integer literal 256
                            ' widens the Byte operand, so the sum can reach 65535 without a Byte
                            ' overflow.
                            .C_Gen_Isteresi_Tempo_Attivazione = DatiLetto(5) + (DatiLetto(6) * 256)
                            .C_Gen_Isteresi_Tempo_Disattivazione = DatiLetto(7) + (DatiLetto(8) * 256)
                            ' Byte 9 is shared: GetBit gets positions 0 to 1 for this field and 2
                            ' to 6 for C_InputDGT_0. Byte 10 is shared the same way, with 0 to 4
                            ' for C_InputDGT_n and 5 to 6 for C_SogliaTemp.
                            .C_InputDGT = GetBit(DatiLetto(9), 0, 1)
                            .C_InputDGT_0 = GetBit(DatiLetto(9), 2, 6)
                            .C_InputDGT_n = GetBit(DatiLetto(10), 0, 4)
                            .C_InputDGT_IndRif = DatiLetto(11)
                            .C_SogliaTemp = GetBit(DatiLetto(10), 5, 6)
                            .C_SogliaTemp_IndRif = DatiLetto(12)
                            .C_SogliaTemp_Isteresi = DatiLetto(13)
                            .C_SogliaTemp_LimPT1 = GetBit(DatiLetto(14), 0, 1)
                            ' Each C_SogliaTemp_Temp value goes through Complemento2_1Byte_Int
                            ' rather than being stored as a plain Byte. Its paired Lim field takes
                            ' positions 0–1, 2–3, 4–5 and 6–7 of byte 14, in the order PT1, PT2,
                            ' PT3, NTC.
                            .C_SogliaTemp_TempPT1 = Complemento2_1Byte_Int(DatiLetto(15))
                            .C_SogliaTemp_LimPT2 = GetBit(DatiLetto(14), 2, 3)
                            .C_SogliaTemp_TempPT2 = Complemento2_1Byte_Int(DatiLetto(16))
                            .C_SogliaTemp_LimPT3 = GetBit(DatiLetto(14), 4, 5)
                            .C_SogliaTemp_TempPT3 = Complemento2_1Byte_Int(DatiLetto(17))
                            .C_SogliaTemp_LimNTC = GetBit(DatiLetto(14), 6, 7)
                            .C_SogliaTemp_TempNTC = Complemento2_1Byte_Int(DatiLetto(18))
                            ' The _E set mirrors the four pairs above, with its Lim positions in
                            ' byte 19 and its temperatures in bytes 20 to 23.
                            .C_SogliaTemp_LimPT1_E = GetBit(DatiLetto(19), 0, 1)
                            .C_SogliaTemp_TempPT1_E = Complemento2_1Byte_Int(DatiLetto(20))
                            .C_SogliaTemp_LimPT2_E = GetBit(DatiLetto(19), 2, 3)
                            .C_SogliaTemp_TempPT2_E = Complemento2_1Byte_Int(DatiLetto(21))
                            .C_SogliaTemp_LimPT3_E = GetBit(DatiLetto(19), 4, 5)
                            .C_SogliaTemp_TempPT3_E = Complemento2_1Byte_Int(DatiLetto(22))
                            .C_SogliaTemp_LimNTC_E = GetBit(DatiLetto(19), 6, 7)
                            .C_SogliaTemp_TempNTC_E = Complemento2_1Byte_Int(DatiLetto(23))
                            ' The EXT limit is not in byte 14 or 19 but in positions 2–3 of byte
                            ' 33, and its temperature comes from byte 25. Byte 24 is not read in
                            ' this layout.
                            .C_SogliaTemp_LimEXT = GetBit(DatiLetto(33), 2, 3)
                            .C_SogliaTemp_TempEXT = Complemento2_1Byte_Int(DatiLetto(25))
                            ' And &B1 keeps only the lowest bit, so a byte 26 of 131 (binary
                            ' 10000011) gives 1. Positions 1–3, 5, 6 and 7 of the same byte feed
                            ' C_DeltaTemp_SondaA, C_DeltaTemp_Diff_Lim, C_SogliaSgnAn and
                            ' C_SogliaSgnAn_In.
                            .C_DeltaTemp = DatiLetto(26) And &B1
                            .C_DeltaTemp_IndRif = DatiLetto(27)
                            .C_DeltaTemp_Isteresi = DatiLetto(28)
                            .C_DeltaTemp_SondaA = GetBit(DatiLetto(26), 1, 3)
                            ' C_DeltaTemp_SondaB does not sit next to SondaA in byte 26; it takes
                            ' positions 4–6 of byte 33.
                            .C_DeltaTemp_SondaB = GetBit(DatiLetto(33), 4, 6)
                            .C_DeltaTemp_Diff = DatiLetto(29)
                            .C_DeltaTemp_Diff_Lim = GetBit(DatiLetto(26), 5, 5)
                            .C_SogliaSgnAn = GetBit(DatiLetto(26), 6, 6)
                            .C_SogliaSgnAn_IndRif = DatiLetto(30)
                            .C_SogliaSgnAn_Isteresi = DatiLetto(31)
                            .C_SogliaSgnAn_In = GetBit(DatiLetto(26), 7, 7)
                            .C_SogliaSgnAn_Val = DatiLetto(32)
                            ' Byte 33 is shared by four fields across the threshold, delta and
                            ' Bririzo groups, read through GetBit with ranges 0, 1, 2–3 and 4–6.
                            ' Moving one range means checking the others in the same byte.
                            .C_SogliaSgnAn_Val_Lim = GetBit(DatiLetto(33), 0, 0)
                            .C_OutBririzo = GetBit(DatiLetto(33), 1, 1)
                            ' Bytes 34 and 35 close the common block, which is why the padding
                            ' above stops at index 35.
                            .C_OutBririzo_Min = DatiLetto(34)
                            .C_OutBririzo_Max = DatiLetto(35)
                        End With

                    ' Same offsets as case 3, written into CfgOutP2; both copies must change
                    ' together.
                    Case 4 ' CfgUscP2
                        If DatiLetto.Length < 36 Then ReDim Preserve DatiLetto(35)

                        With CfgOutP2
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "P2" 'TipoOut
                            .C_Gen = DatiLetto(4)
                            .C_Gen_Isteresi_Tempo_Attivazione = DatiLetto(5) + (DatiLetto(6) * 256)
                            .C_Gen_Isteresi_Tempo_Disattivazione = DatiLetto(7) + (DatiLetto(8) * 256)
                            .C_InputDGT = GetBit(DatiLetto(9), 0, 1)
                            .C_InputDGT_0 = GetBit(DatiLetto(9), 2, 6)
                            .C_InputDGT_n = GetBit(DatiLetto(10), 0, 4)
                            .C_InputDGT_IndRif = DatiLetto(11)
                            .C_SogliaTemp = GetBit(DatiLetto(10), 5, 6)
                            .C_SogliaTemp_IndRif = DatiLetto(12)
                            .C_SogliaTemp_Isteresi = DatiLetto(13)
                            .C_SogliaTemp_LimPT1 = GetBit(DatiLetto(14), 0, 1)
                            .C_SogliaTemp_TempPT1 = Complemento2_1Byte_Int(DatiLetto(15))
                            .C_SogliaTemp_LimPT2 = GetBit(DatiLetto(14), 2, 3)
                            .C_SogliaTemp_TempPT2 = Complemento2_1Byte_Int(DatiLetto(16))
                            .C_SogliaTemp_LimPT3 = GetBit(DatiLetto(14), 4, 5)
                            .C_SogliaTemp_TempPT3 = Complemento2_1Byte_Int(DatiLetto(17))
                            .C_SogliaTemp_LimNTC = GetBit(DatiLetto(14), 6, 7)
                            .C_SogliaTemp_TempNTC = Complemento2_1Byte_Int(DatiLetto(18))
                            .C_SogliaTemp_LimPT1_E = GetBit(DatiLetto(19), 0, 1)
                            .C_SogliaTemp_TempPT1_E = Complemento2_1Byte_Int(DatiLetto(20))
                            .C_SogliaTemp_LimPT2_E = GetBit(DatiLetto(19), 2, 3)
                            .C_SogliaTemp_TempPT2_E = Complemento2_1Byte_Int(DatiLetto(21))
                            .C_SogliaTemp_LimPT3_E = GetBit(DatiLetto(19), 4, 5)
                            .C_SogliaTemp_TempPT3_E = Complemento2_1Byte_Int(DatiLetto(22))
                            .C_SogliaTemp_LimNTC_E = GetBit(DatiLetto(19), 6, 7)
                            .C_SogliaTemp_TempNTC_E = Complemento2_1Byte_Int(DatiLetto(23))
                            .C_SogliaTemp_LimEXT = GetBit(DatiLetto(33), 2, 3)
                            .C_SogliaTemp_TempEXT = Complemento2_1Byte_Int(DatiLetto(25))
                            .C_DeltaTemp = DatiLetto(26) And &B1
                            .C_DeltaTemp_IndRif = DatiLetto(27)
                            .C_DeltaTemp_Isteresi = DatiLetto(28)
                            .C_DeltaTemp_SondaA = GetBit(DatiLetto(26), 1, 3)
                            .C_DeltaTemp_SondaB = GetBit(DatiLetto(33), 4, 6)
                            .C_DeltaTemp_Diff = DatiLetto(29)
                            .C_DeltaTemp_Diff_Lim = GetBit(DatiLetto(26), 5, 5)
                            .C_SogliaSgnAn = GetBit(DatiLetto(26), 6, 6)
                            .C_SogliaSgnAn_IndRif = DatiLetto(30)
                            .C_SogliaSgnAn_Isteresi = DatiLetto(31)
                            .C_SogliaSgnAn_In = GetBit(DatiLetto(26), 7, 7)
                            .C_SogliaSgnAn_Val = DatiLetto(32)
                            .C_SogliaSgnAn_Val_Lim = GetBit(DatiLetto(33), 0, 0)
                            .C_OutBririzo = GetBit(DatiLetto(33), 1, 1)
                            .C_OutBririzo_Min = DatiLetto(34)
                            .C_OutBririzo_Max = DatiLetto(35)
                        End With
                    ' Fills CfgOutPM with the common 36-byte block plus seven C_OutMod bytes at 36
                    ' to 42, hence padding to 43 elements.
                    Case 5

                        If DatiLetto.Length < 43 Then ReDim Preserve DatiLetto(42)

                        With CfgOutPM
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "PM"
                            .C_Gen = DatiLetto(4)
                            .C_Gen_Isteresi_Tempo_Attivazione = DatiLetto(5) + (DatiLetto(6) * 256)
                            .C_Gen_Isteresi_Tempo_Disattivazione = DatiLetto(7) + (DatiLetto(8) * 256)
                            .C_InputDGT = GetBit(DatiLetto(9), 0, 1)
                            .C_InputDGT_0 = GetBit(DatiLetto(9), 2, 6)
                            .C_InputDGT_n = GetBit(DatiLetto(10), 0, 4)
                            .C_InputDGT_IndRif = DatiLetto(11)
                            .C_SogliaTemp = GetBit(DatiLetto(10), 5, 6)
                            .C_SogliaTemp_IndRif = DatiLetto(12)
                            .C_SogliaTemp_Isteresi = DatiLetto(13)
                            .C_SogliaTemp_LimPT1 = GetBit(DatiLetto(14), 0, 1)
                            .C_SogliaTemp_TempPT1 = Complemento2_1Byte_Int(DatiLetto(15))
                            .C_SogliaTemp_LimPT2 = GetBit(DatiLetto(14), 2, 3)
                            .C_SogliaTemp_TempPT2 = Complemento2_1Byte_Int(DatiLetto(16))
                            .C_SogliaTemp_LimPT3 = GetBit(DatiLetto(14), 4, 5)
                            .C_SogliaTemp_TempPT3 = Complemento2_1Byte_Int(DatiLetto(17))
                            .C_SogliaTemp_LimNTC = GetBit(DatiLetto(14), 6, 7)
                            .C_SogliaTemp_TempNTC = Complemento2_1Byte_Int(DatiLetto(18))
                            .C_SogliaTemp_LimPT1_E = GetBit(DatiLetto(19), 0, 1)
                            .C_SogliaTemp_TempPT1_E = Complemento2_1Byte_Int(DatiLetto(20))
                            .C_SogliaTemp_LimPT2_E = GetBit(DatiLetto(19), 2, 3)
                            .C_SogliaTemp_TempPT2_E = Complemento2_1Byte_Int(DatiLetto(21))
                            .C_SogliaTemp_LimPT3_E = GetBit(DatiLetto(19), 4, 5)
                            .C_SogliaTemp_TempPT3_E = Complemento2_1Byte_Int(DatiLetto(22))
                            .C_SogliaTemp_LimNTC_E = GetBit(DatiLetto(19), 6, 7)
                            .C_SogliaTemp_TempNTC_E = Complemento2_1Byte_Int(DatiLetto(23))
                            .C_SogliaTemp_LimEXT = GetBit(DatiLetto(33), 2, 3)
                            .C_SogliaTemp_TempEXT = Complemento2_1Byte_Int(DatiLetto(25))
                            .C_DeltaTemp = DatiLetto(26) And &B1
                            .C_DeltaTemp_IndRif = DatiLetto(27)
                            .C_DeltaTemp_Isteresi = DatiLetto(28)
                            .C_DeltaTemp_SondaA = GetBit(DatiLetto(26), 1, 3)
                            .C_DeltaTemp_SondaB = GetBit(DatiLetto(33), 4, 6)
                            .C_DeltaTemp_Diff = DatiLetto(29)
                            .C_DeltaTemp_Diff_Lim = GetBit(DatiLetto(26), 5, 5)
                            .C_SogliaSgnAn = GetBit(DatiLetto(26), 6, 6)
                            .C_SogliaSgnAn_IndRif = DatiLetto(30)
                            .C_SogliaSgnAn_Isteresi = DatiLetto(31)
                            .C_SogliaSgnAn_In = GetBit(DatiLetto(26), 7, 7)
                            .C_SogliaSgnAn_Val = DatiLetto(32)
                            .C_SogliaSgnAn_Val_Lim = GetBit(DatiLetto(33), 0, 0)
                            .C_OutBririzo = GetBit(DatiLetto(33), 1, 1)
                            .C_OutBririzo_Min = DatiLetto(34)
                            .C_OutBririzo_Max = DatiLetto(35)
                            ' The C_OutMod bytes are stored raw, with no GetBit split and no
                            ' Complemento2_1Byte_Int conversion.
                            .C_OutMod = DatiLetto(36)
                            .C_OutMod_IndRif = DatiLetto(37)
                            .C_OutMod_SondaA = DatiLetto(38)
                            .C_OutMod_SondaB = DatiLetto(39)
                            .C_OutMod_DeltaMin = DatiLetto(40)
                            .C_OutMod_DeltaMax = DatiLetto(41)
                            .C_OutMod_ModStart = DatiLetto(42)
                        End With

                    ' Fills CfgOutV1 with the common block and then the ValvMix block at bytes 36
                    ' to 65, so the frame is padded to 66 elements.
                    Case 6
                        If DatiLetto.Length < 66 Then ReDim Preserve DatiLetto(65)

                        'CfgUscV1
                        With CfgOutV1
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "V1"
                            .C_Gen = DatiLetto(4)
                            .C_Gen_Isteresi_Tempo_Attivazione = DatiLetto(5) + (DatiLetto(6) * 256)
                            .C_Gen_Isteresi_Tempo_Disattivazione = DatiLetto(7) + (DatiLetto(8) * 256)
                            .C_InputDGT = GetBit(DatiLetto(9), 0, 1)
                            .C_InputDGT_0 = GetBit(DatiLetto(9), 2, 6)
                            .C_InputDGT_n = GetBit(DatiLetto(10), 0, 4)
                            .C_InputDGT_IndRif = DatiLetto(11)
                            .C_SogliaTemp = GetBit(DatiLetto(10), 5, 6)
                            .C_SogliaTemp_IndRif = DatiLetto(12)
                            .C_SogliaTemp_Isteresi = DatiLetto(13)
                            .C_SogliaTemp_LimPT1 = GetBit(DatiLetto(14), 0, 1)
                            .C_SogliaTemp_TempPT1 = Complemento2_1Byte_Int(DatiLetto(15))
                            .C_SogliaTemp_LimPT2 = GetBit(DatiLetto(14), 2, 3)
                            .C_SogliaTemp_TempPT2 = Complemento2_1Byte_Int(DatiLetto(16))
                            .C_SogliaTemp_LimPT3 = GetBit(DatiLetto(14), 4, 5)
                            .C_SogliaTemp_TempPT3 = Complemento2_1Byte_Int(DatiLetto(17))
                            .C_SogliaTemp_LimNTC = GetBit(DatiLetto(14), 6, 7)
                            .C_SogliaTemp_TempNTC = Complemento2_1Byte_Int(DatiLetto(18))
                            .C_SogliaTemp_LimPT1_E = GetBit(DatiLetto(19), 0, 1)
                            .C_SogliaTemp_TempPT1_E = Complemento2_1Byte_Int(DatiLetto(20))
                            .C_SogliaTemp_LimPT2_E = GetBit(DatiLetto(19), 2, 3)
                            .C_SogliaTemp_TempPT2_E = Complemento2_1Byte_Int(DatiLetto(21))
                            .C_SogliaTemp_LimPT3_E = GetBit(DatiLetto(19), 4, 5)
                            .C_SogliaTemp_TempPT3_E = Complemento2_1Byte_Int(DatiLetto(22))
                            .C_SogliaTemp_LimNTC_E = GetBit(DatiLetto(19), 6, 7)
                            .C_SogliaTemp_TempNTC_E = Complemento2_1Byte_Int(DatiLetto(23))
                            .C_SogliaTemp_LimEXT = GetBit(DatiLetto(33), 2, 3)
                            .C_SogliaTemp_TempEXT = Complemento2_1Byte_Int(DatiLetto(25))
                            .C_DeltaTemp = DatiLetto(26) And &B1
                            .C_DeltaTemp_IndRif = DatiLetto(27)
                            .C_DeltaTemp_Isteresi = DatiLetto(28)
                            .C_DeltaTemp_SondaA = GetBit(DatiLetto(26), 1, 3)
                            .C_DeltaTemp_SondaB = GetBit(DatiLetto(33), 4, 6)
                            .C_DeltaTemp_Diff = DatiLetto(29)
                            .C_DeltaTemp_Diff_Lim = GetBit(DatiLetto(26), 5, 5)
                            .C_SogliaSgnAn = GetBit(DatiLetto(26), 6, 6)
                            .C_SogliaSgnAn_IndRif = DatiLetto(30)
                            .C_SogliaSgnAn_Isteresi = DatiLetto(31)
                            .C_SogliaSgnAn_In = GetBit(DatiLetto(26), 7, 7)
                            .C_SogliaSgnAn_Val = DatiLetto(32)
                            .C_SogliaSgnAn_Val_Lim = GetBit(DatiLetto(33), 0, 0)
                            .C_OutBririzo = GetBit(DatiLetto(33), 1, 1)
                            .C_OutBririzo_Min = DatiLetto(34)
                            .C_OutBririzo_Max = DatiLetto(35)
                            ' The ValvMix block starts at byte 36 here. Cases 8 and 9 use the same
                            ' field order 32 bytes earlier, from byte 4 through C_ValvMix_Corsa.
                            .C_ValvMix = DatiLetto(36)
                            .C_ValvMix_TipoFunz = DatiLetto(37)
                            .C_ValvMix_Delta = DatiLetto(38)
                            .C_ValvMix_Caldo_PuntoFissoRidotto = DatiLetto(39)
                            .C_ValvMix_Caldo_PuntoFissoComfort = DatiLetto(40)
                            .C_ValvMix_Caldo_CurvaClimatica = DatiLetto(41)
                            ' 127 is a sentinel: the number is stored first and then replaced by
                            ' the text OFF. The check must stay after the assignment, or the
                            ' number would overwrite OFF. A byte of 126 stays numeric.
                            If DatiLetto(41) = 127 Then .C_ValvMix_Caldo_CurvaClimatica = "OFF"
                            .C_ValvMix_Caldo_TempClimRidotto = DatiLetto(42)
                            .C_ValvMix_Caldo_TempClimComfort = DatiLetto(43)
                            .C_ValvMix_Caldo_LimMaxCalc = DatiLetto(44)
                            .C_ValvMix_Caldo_LimMinCalc = DatiLetto(45)
                            .C_ValvMix_Freddo_PuntoFissoRidotto = DatiLetto(46)
                            .C_ValvMix_Freddo_PuntoFissoComfort = DatiLetto(47)
                            .C_ValvMix_Freddo_CurvaClimatica = DatiLetto(48)
                            If DatiLetto(48) = 127 Then .C_ValvMix_Freddo_CurvaClimatica = "OFF"
                            .C_ValvMix_Freddo_TempClimRidotto = DatiLetto(49)
                            .C_ValvMix_Freddo_TempClimComfort = DatiLetto(50)
                            .C_ValvMix_Freddo_LimMaxCalc = DatiLetto(51)
                            .C_ValvMix_Freddo_LimMinCalc = DatiLetto(52)
                            ' Little-endian pair: bytes 53 = 232 and 54 = 3 give 232 + 768 = 1000.
                            .C_ValvMix_PeriodoCamp = DatiLetto(53) + (DatiLetto(54) * 256)
                            ' Each Pid field is a 16-bit value in tenths. Bytes 55 = 15 and 56 = 0
                            ' give 15 / 10 = 1.5, because the / operator returns a Double and
                            ' keeps the fraction.
                            .C_ValvMix_PidP = (DatiLetto(55) + (DatiLetto(56) * 256)) / 10
                            .C_ValvMix_PidI = (DatiLetto(57) + (DatiLetto(58) * 256)) / 10
                            .C_ValvMix_PidD = (DatiLetto(59) + (DatiLetto(60) * 256)) / 10
                            .C_ValvMix_Corsa = DatiLetto(61) + (DatiLetto(62) * 256)
                            ' A single byte in tenths: 25 becomes 2.5. The 0_10V and 4_20mA
                            ' layouts have no byte for C_ValvMix_3pt.
                            .C_ValvMix_3pt = (DatiLetto(63) / 10)
                            .C_ValvMix_RichiestaCaldaia = DatiLetto(64)

                            ' 255 turns C_ValvMix_RichiestaCaldaia into OFF. As with the 127
                            ' sentinel, the text overwrites the number just stored, so the
                            ' assignment must come first.
                            If DatiLetto(64) = 255 Then
                                .C_ValvMix_RichiestaCaldaia = "OFF"
                            End If
                            ' Byte 65 is the last byte of this layout, which is why the padding
                            ' goes up to index 65.
                            .C_ValvMix_IndSondaRif = DatiLetto(65)

                        End With

                    ' Fills CfgOutV2 using exactly the offsets of case 6; the two copies are kept
                    ' identical by hand.
                    Case 7

                        ' Same 66-element padding as case 6, so a short V2 frame also reads
                        ' missing bytes as zero.
                        If DatiLetto.Length < 66 Then ReDim Preserve DatiLetto(65)

                        'CfgUscV2
                        With CfgOutV2
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "V2"
                            .C_Gen = DatiLetto(4)
                            .C_Gen_Isteresi_Tempo_Attivazione = DatiLetto(5) + (DatiLetto(6) * 256)
                            .C_Gen_Isteresi_Tempo_Disattivazione = DatiLetto(7) + (DatiLetto(8) * 256)
                            .C_InputDGT = GetBit(DatiLetto(9), 0, 1)
                            .C_InputDGT_0 = GetBit(DatiLetto(9), 2, 6)
                            .C_InputDGT_n = GetBit(DatiLetto(10), 0, 4)
                            .C_InputDGT_IndRif = DatiLetto(11)
                            .C_SogliaTemp = GetBit(DatiLetto(10), 5, 6)
                            .C_SogliaTemp_IndRif = DatiLetto(12)
                            .C_SogliaTemp_Isteresi = DatiLetto(13)
                            .C_SogliaTemp_LimPT1 = GetBit(DatiLetto(14), 0, 1)
                            .C_SogliaTemp_TempPT1 = Complemento2_1Byte_Int(DatiLetto(15))
                            .C_SogliaTemp_LimPT2 = GetBit(DatiLetto(14), 2, 3)
                            .C_SogliaTemp_TempPT2 = Complemento2_1Byte_Int(DatiLetto(16))
                            .C_SogliaTemp_LimPT3 = GetBit(DatiLetto(14), 4, 5)
                            .C_SogliaTemp_TempPT3 = Complemento2_1Byte_Int(DatiLetto(17))
                            .C_SogliaTemp_LimNTC = GetBit(DatiLetto(14), 6, 7)
                            .C_SogliaTemp_TempNTC = Complemento2_1Byte_Int(DatiLetto(18))
                            .C_SogliaTemp_LimPT1_E = GetBit(DatiLetto(19), 0, 1)
                            .C_SogliaTemp_TempPT1_E = Complemento2_1Byte_Int(DatiLetto(20))
                            .C_SogliaTemp_LimPT2_E = GetBit(DatiLetto(19), 2, 3)
                            .C_SogliaTemp_TempPT2_E = Complemento2_1Byte_Int(DatiLetto(21))
                            .C_SogliaTemp_LimPT3_E = GetBit(DatiLetto(19), 4, 5)
                            .C_SogliaTemp_TempPT3_E = Complemento2_1Byte_Int(DatiLetto(22))
                            .C_SogliaTemp_LimNTC_E = GetBit(DatiLetto(19), 6, 7)
                            .C_SogliaTemp_TempNTC_E = Complemento2_1Byte_Int(DatiLetto(23))
                            .C_SogliaTemp_LimEXT = GetBit(DatiLetto(33), 2, 3)
                            .C_SogliaTemp_TempEXT = Complemento2_1Byte_Int(DatiLetto(25))
                            .C_DeltaTemp = DatiLetto(26) And &B1
                            .C_DeltaTemp_IndRif = DatiLetto(27)
                            .C_DeltaTemp_Isteresi = DatiLetto(28)
                            .C_DeltaTemp_SondaA = GetBit(DatiLetto(26), 1, 3)
                            .C_DeltaTemp_SondaB = GetBit(DatiLetto(33), 4, 6)
                            .C_DeltaTemp_Diff = DatiLetto(29)
                            .C_DeltaTemp_Diff_Lim = GetBit(DatiLetto(26), 5, 5)
                            .C_SogliaSgnAn = GetBit(DatiLetto(26), 6, 6)
                            .C_SogliaSgnAn_IndRif = DatiLetto(30)
                            .C_SogliaSgnAn_Isteresi = DatiLetto(31)
                            .C_SogliaSgnAn_In = GetBit(DatiLetto(26), 7, 7)
                            .C_SogliaSgnAn_Val = DatiLetto(32)
                            .C_SogliaSgnAn_Val_Lim = GetBit(DatiLetto(33), 0, 0)
                            .C_OutBririzo = GetBit(DatiLetto(33), 1, 1)
                            .C_OutBririzo_Min = DatiLetto(34)
                            .C_OutBririzo_Max = DatiLetto(35)
                            .C_ValvMix = DatiLetto(36)
                            .C_ValvMix_TipoFunz = DatiLetto(37)
                            .C_ValvMix_Delta = DatiLetto(38)
                            .C_ValvMix_Caldo_PuntoFissoRidotto = DatiLetto(39)
                            .C_ValvMix_Caldo_PuntoFissoComfort = DatiLetto(40)
                            .C_ValvMix_Caldo_CurvaClimatica = DatiLetto(41)
                            If DatiLetto(41) = 127 Then .C_ValvMix_Caldo_CurvaClimatica = "OFF"
                            .C_ValvMix_Caldo_TempClimRidotto = DatiLetto(42)
                            .C_ValvMix_Caldo_TempClimComfort = DatiLetto(43)
                            .C_ValvMix_Caldo_LimMaxCalc = DatiLetto(44)
                            .C_ValvMix_Caldo_LimMinCalc = DatiLetto(45)
                            .C_ValvMix_Freddo_PuntoFissoRidotto = DatiLetto(46)
                            .C_ValvMix_Freddo_PuntoFissoComfort = DatiLetto(47)
                            .C_ValvMix_Freddo_CurvaClimatica = DatiLetto(48)
                            If DatiLetto(48) = 127 Then .C_ValvMix_Freddo_CurvaClimatica = "OFF"
                            .C_ValvMix_Freddo_TempClimRidotto = DatiLetto(49)
                            .C_ValvMix_Freddo_TempClimComfort = DatiLetto(50)
                            .C_ValvMix_Freddo_LimMaxCalc = DatiLetto(51)
                            .C_ValvMix_Freddo_LimMinCalc = DatiLetto(52)
                            .C_ValvMix_PeriodoCamp = DatiLetto(53) + (DatiLetto(54) * 256)
                            .C_ValvMix_PidP = (DatiLetto(55) + (DatiLetto(56) * 256)) / 10
                            .C_ValvMix_PidI = (DatiLetto(57) + (DatiLetto(58) * 256)) / 10
                            .C_ValvMix_PidD = (DatiLetto(59) + (DatiLetto(60) * 256)) / 10
                            .C_ValvMix_Corsa = DatiLetto(61) + (DatiLetto(62) * 256)
                            .C_ValvMix_3pt = (DatiLetto(63) / 10)
                            .C_ValvMix_RichiestaCaldaia = DatiLetto(64)
                            If DatiLetto(64) = 255 Then
                                .C_ValvMix_RichiestaCaldaia = "OFF"
                            End If
                            .C_ValvMix_IndSondaRif = DatiLetto(65)
                        End With


                    ' Fills CfgOut0_10V. This frame has no common threshold block: the ValvMix
                    ' fields begin right after the header at byte 4, then come the C_OutPropInAn
                    ' and C_OutPropBririzo fields, ending at byte 43.
                    Case 8
                        If DatiLetto.Length < 44 Then ReDim Preserve DatiLetto(43)

                        With CfgOut0_10V
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "0_10V" 'TipoOut
                            ' Offsets here equal the case 6 offsets minus 32 (36 becomes 4, 41
                            ' becomes 9) through C_ValvMix_Corsa at 29–30.
                            ' C_ValvMix_RichiestaCaldaia then follows directly at byte 31, and
                            ' C_ValvMix_IndSondaRif moves to the end at byte 43.
                            .C_ValvMix = DatiLetto(4)
                            .C_ValvMix_TipoFunz = DatiLetto(5)
                            .C_ValvMix_Delta = DatiLetto(6)
                            .C_ValvMix_Caldo_PuntoFissoRidotto = DatiLetto(7)
                            .C_ValvMix_Caldo_PuntoFissoComfort = DatiLetto(8)
                            .C_ValvMix_Caldo_CurvaClimatica = DatiLetto(9)
                            ' Same 127 sentinel as in the V layouts, checked after the numeric
                            ' assignment so that OFF wins.
                            If DatiLetto(9) = 127 Then .C_ValvMix_Caldo_CurvaClimatica = "OFF"
                            .C_ValvMix_Caldo_TempClimRidotto = DatiLetto(10)
                            .C_ValvMix_Caldo_TempClimComfort = DatiLetto(11)
                            .C_ValvMix_Caldo_LimMaxCalc = DatiLetto(12)
                            .C_ValvMix_Caldo_LimMinCalc = DatiLetto(13)
                            .C_ValvMix_Freddo_PuntoFissoRidotto = DatiLetto(14)
                            .C_ValvMix_Freddo_PuntoFissoComfort = DatiLetto(15)
                            .C_ValvMix_Freddo_CurvaClimatica = DatiLetto(16)
                            If DatiLetto(16) = 127 Then .C_ValvMix_Freddo_CurvaClimatica = "OFF"
                            .C_ValvMix_Freddo_TempClimRidotto = DatiLetto(17)
                            .C_ValvMix_Freddo_TempClimComfort = DatiLetto(18)
                            .C_ValvMix_Freddo_LimMaxCalc = DatiLetto(19)
                            .C_ValvMix_Freddo_LimMinCalc = DatiLetto(20)
                            ' This works without inner parentheses because * binds tighter than +:
                            ' bytes 21 = 16 and 22 = 1 give 16 + 256 = 272.
                            .C_ValvMix_PeriodoCamp = DatiLetto(21) + DatiLetto(22) * 256
                            ' Tenths again: bytes 23 = 5 and 24 = 1 give (5 + 256) / 10 = 26.1.
                            .C_ValvMix_PidP = ((DatiLetto(23) + DatiLetto(24) * 256) / 10)
                            .C_ValvMix_PidI = ((DatiLetto(25) + DatiLetto(26) * 256) / 10)
                            .C_ValvMix_PidD = ((DatiLetto(27) + DatiLetto(28) * 256) / 10)
                            .C_ValvMix_Corsa = DatiLetto(29) + DatiLetto(30) * 256
                            ' 255 at byte 31 becomes OFF, as byte 64 does in the V layout.
                            .C_ValvMix_RichiestaCaldaia = DatiLetto(31)
                            If DatiLetto(31) = 255 Then .C_ValvMix_RichiestaCaldaia = "OFF"
                            .C_OutPropInAn = DatiLetto(32)
                            .C_OutPropInAn_IndRif = DatiLetto(33)
                            .C_OutPropInAn_SondaA = DatiLetto(34)
                            .C_OutPropInAn_SondaB = DatiLetto(35)
                            ' Only these two deltas go through Complemento2_1Byte_Int; the index
                            ' and probe bytes beside them are stored raw.
                            .C_OutPropInAn_DeltaMin = Complemento2_1Byte_Int(DatiLetto(36))
                            .C_OutPropInAn_DeltaMax = Complemento2_1Byte_Int(DatiLetto(37))

                            ' Bytes 38 to 42 hold the C_OutPropBririzo settings, copied raw.
                            .C_OutPropBririzo = DatiLetto(38)
                            .C_OutPropBririzo_IndMin = DatiLetto(39)
                            .C_OutPropBririzo_IndMax = DatiLetto(40)
                            .C_OutPropBririzo_OutMin = DatiLetto(41)
                            .C_OutPropBririzo_OutMax = DatiLetto(42)
                            ' Byte 43 is the highest index read, matching the padding to 44
                            ' elements.
                            .C_ValvMix_IndSondaRif = DatiLetto(43)

                        End With
                    ' Fills CfgOut4_20mA with exactly the offsets of case 8; the two copies must
                    ' change together.
                    Case 9

                        ' Same 44-element padding as case 8.
                        If DatiLetto.Length < 44 Then ReDim Preserve DatiLetto(43)

                        With CfgOut4_20mA
                            .IndSlave1 = DatiLetto(0)
                            .IndSlave2 = DatiLetto(2)
                            .Out = "4_20mA" 'TipoOut
                            .C_ValvMix = DatiLetto(4)
                            .C_ValvMix_TipoFunz = DatiLetto(5)
                            .C_ValvMix_Delta = DatiLetto(6)
                            .C_ValvMix_Caldo_PuntoFissoRidotto = DatiLetto(7)
                            .C_ValvMix_Caldo_PuntoFissoComfort = DatiLetto(8)
                            .C_ValvMix_Caldo_CurvaClimatica = DatiLetto(9)
                            If DatiLetto(9) = 127 Then .C_ValvMix_Caldo_CurvaClimatica = "OFF"
                            .C_ValvMix_Caldo_TempClimRidotto = DatiLetto(10)
                            .C_ValvMix_Caldo_TempClimComfort = DatiLetto(11)
                            .C_ValvMix_Caldo_LimMaxCalc = DatiLetto(12)
                            .C_ValvMix_Caldo_LimMinCalc = DatiLetto(13)
                            .C_ValvMix_Freddo_PuntoFissoRidotto = DatiLetto(14)
                            .C_ValvMix_Freddo_PuntoFissoComfort = DatiLetto(15)
                            .C_ValvMix_Freddo_CurvaClimatica = DatiLetto(16)
                            If DatiLetto(16) = 127 Then .C_ValvMix_Freddo_CurvaClimatica = "OFF"
                            .C_ValvMix_Freddo_TempClimRidotto = DatiLetto(17)
                            .C_ValvMix_Freddo_TempClimComfort = DatiLetto(18)
                            .C_ValvMix_Freddo_LimMaxCalc = DatiLetto(19)
                            .C_ValvMix_Freddo_LimMinCalc = DatiLetto(20)
                            .C_ValvMix_PeriodoCamp = DatiLetto(21) + DatiLetto(22) * 256
                            .C_ValvMix_PidP = ((DatiLetto(23) + DatiLetto(24) * 256) / 10)
                            .C_ValvMix_PidI = ((DatiLetto(25) + DatiLetto(26) * 256) / 10)
                            .C_ValvMix_PidD = ((DatiLetto(27) + DatiLetto(28) * 256) / 10)
                            .C_ValvMix_Corsa = DatiLetto(29) + DatiLetto(30) * 256
                            .C_ValvMix_RichiestaCaldaia = DatiLetto(31)
                            If DatiLetto(31) = 255 Then .C_ValvMix_RichiestaCaldaia = "OFF"
                            .C_OutPropInAn = DatiLetto(32)
                            .C_OutPropInAn_IndRif = DatiLetto(33)
                            .C_OutPropInAn_SondaA = DatiLetto(34)
                            .C_OutPropInAn_SondaB = DatiLetto(35)
                            .C_OutPropInAn_DeltaMin = Complemento2_1Byte_Int(DatiLetto(36))
                            .C_OutPropInAn_DeltaMax = Complemento2_1Byte_Int(DatiLetto(37))

                            .C_OutPropBririzo = DatiLetto(38)
                            .C_OutPropBririzo_IndMin = DatiLetto(39)
                            .C_OutPropBririzo_IndMax = DatiLetto(40)
                            .C_OutPropBririzo_OutMin = DatiLetto(41)
                            .C_OutPropBririzo_OutMax = DatiLetto(42)
                            .C_ValvMix_IndSondaRif = DatiLetto(43)

                        End With

                End Select

            ' Copies the current control values into the named object through LoadCfgOutFromForm.
            ' The name-to-object mapping matches the DB path, so a new output has to be added to
            ' both Selects.
            Case "FORM"
                Select Case Out
                    Case "P1"
                        LoadCfgOutFromForm(CfgOutP1)
                    Case "P2"
                        LoadCfgOutFromForm(CfgOutP2)
                    Case "PM"
                        LoadCfgOutFromForm(CfgOutPM)
                    Case "V1"
                        LoadCfgOutFromForm(CfgOutV1)
                    Case "V2"
                        LoadCfgOutFromForm(CfgOutV2)
                    Case "0_10V"
                        LoadCfgOutFromForm(CfgOut0_10V)
                    Case "4_20mA"
                        LoadCfgOutFromForm(CfgOut4_20mA)
                End Select
        End Select
    End Sub

#End Region
End Class
