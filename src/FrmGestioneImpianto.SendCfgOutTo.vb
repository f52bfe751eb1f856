' Builds the output-configuration data for one of seven outputs (P1, P2, PM, V1, V2, 0_10V,
' 4_20mA) and routes it to one of three destinations chosen by a string. For "DB" and "FORM" it
' hands the matching CfgOut structure to SendCfgOutToDB or SendCfgOutToForm. For "BOARD" it
' serialises the structure field by field into the shared DatiTX buffer, using LoadString,
' LoadNumeric, Inv_Complemento2_1Byte_Int and SetThreshold as encoders. The byte order is
' positional with no tags, so the receiving side depends on every Add and Load call staying in
' exactly this sequence. Unknown destination or output strings match no Case and do nothing
' further.
Imports System.IO.Ports

Partial Public Class FrmGestioneImpianto
    Inherits Form

#Region "Metodi per l'interfacciamento delle configurazioni delle uscite con la scheda e con il database"

    ''' <summary>
    ''' Procedura per inviare i dati di un uscita al form, al Database e alla Board
    ''' </summary>
    ''' <param name="Destination">Stringa contenente la destinazione a cui inviare i dati</param>
    ''' <param name="Out">Stringa contenente il tipo di uscita su cui effettuare l'operazione</param>
    ''' <param name="UpdateDB">Boolean: indica se aggiornare o meno il database, nel caso sia una sorgente diversa dal database è inutile e viene ignorato</param>
    Public Sub SendCfgOutTo(ByVal Destination As String, ByVal Out As String, Optional ByVal UpdateDB As Boolean = True)
        ' The match is exact and case-sensitive, because Select Case on strings compares with the
        ' project's Option Compare setting and there is no Case Else. A misspelt destination such
        ' as "Board" is silently ignored, with no buffer change, database write or form update.
        Select Case Destination
            ' Only this branch uses UpdateDB; "BOARD" and "FORM" never read it. Each output pairs
            ' its own dataset row array with its own CfgOut structure, so adding a new output
            ' means adding a Case here, in "BOARD" and in "FORM".
            Case "DB"
                Select Case Out
                    Case "P1"
                        ' The (0) index takes the first row of DS_Row_CfgOutP1, so the array must
                        ' hold at least one row before this call, or the index raises an exception
                        ' before SendCfgOutToDB runs. Any rows after the first are not passed on.
                        SendCfgOutToDB(DS_Row_CfgOutP1(0), CfgOutP1, UpdateDB)
                    Case "P2"
                        SendCfgOutToDB(DS_Row_CfgOutP2(0), CfgOutP2, UpdateDB)
                    Case "PM"
                        SendCfgOutToDB(DS_Row_CfgOutPM(0), CfgOutPM, UpdateDB)
                    Case "V1"
                        SendCfgOutToDB(DS_Row_CfgOutV1(0), CfgOutV1, UpdateDB)
                    Case "V2"
                        SendCfgOutToDB(DS_Row_CfgOutV2(0), CfgOutV2, UpdateDB)
                    Case "0_10V"
                        SendCfgOutToDB(DS_Row_CfgOut0_10V(0), CfgOut0_10V, UpdateDB)
                    Case "4_20mA"
                        SendCfgOutToDB(DS_Row_CfgOut4_20mA(0), CfgOut4_20mA, UpdateDB)
                End Select
            ' Values go into DatiTX by appending only; nothing here clears the buffer first.
            ' Whatever DatiTX already holds stays ahead of this header, so the caller must prepare
            ' the buffer before calling and send or consume it afterwards.
            Case "BOARD"
                'Header del pacchetto
                LoadString(MATRICOLA_MASTER, 7)
                ' CONN_DIR picks the addressing. When it is True, both address bytes (this one and
                ' the one after the constant 4) are written as 0. When it is False, they carry
                ' CfgGen.IndSlave1 and CfgGen.IndSlave2, so CfgGen must already be loaded.
                If CONN_DIR Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CfgGen.IndSlave1)
                End If
                ' This constant 4 sits between the two address bytes in every board packet,
                ' whichever output is chosen. It is fixed and does not depend on Out.
                DatiTX.Add(4)
                If CONN_DIR Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CfgGen.IndSlave2)
                End If
                ' If Out matches none of the seven Cases, the header above has already been
                ' appended and no body follows. DatiTX is then left holding a header on its own,
                ' so callers should pass only the seven strings listed.
                Select Case Out
                    Case "P1"
                        ' The first body byte identifies the output on the board: 3 for P1, 4 for
                        ' P2, 5 for PM, 6 for V1, 7 for V2, 8 for 0_10V and 9 for 4_20mA. The
                        ' receiver uses this code to interpret the rest of the packet.
                        DatiTX.Add(3)
                        DatiTX.Add(CfgOutP1.C_Gen)
                        ' The two hysteresis times are each written through LoadNumeric with a
                        ' width of 2, unlike the single-element Add calls around them. If that
                        ' width changes, every later field moves.
                        LoadNumeric(CfgOutP1.C_Gen_Isteresi_Tempo_Attivazione, 2)
                        LoadNumeric(CfgOutP1.C_Gen_Isteresi_Tempo_Disattivazione, 2)
                        ' Two fields share one byte: C_InputDGT fills the low two bits and
                        ' C_InputDGT_0 starts at bit 2. With C_InputDGT=2 and C_InputDGT_0=1 the
                        ' byte is 2 + 4 = 6. The code uses + rather than Or, so a C_InputDGT value
                        ' above 3 would carry into C_InputDGT_0's bits.
                        DatiTX.Add(CfgOutP1.C_InputDGT + (CfgOutP1.C_InputDGT_0 << 2))
                        ' C_InputDGT_n takes bits 0 to 4, so it must stay within 0 to 31, and
                        ' C_SogliaTemp starts at bit 5. For example, C_InputDGT_n=7 and
                        ' C_SogliaTemp=1 give 7 + 32 = 39.
                        DatiTX.Add(CfgOutP1.C_InputDGT_n + (CfgOutP1.C_SogliaTemp << 5))
                        DatiTX.Add(CfgOutP1.C_InputDGT_IndRif)
                        DatiTX.Add(CfgOutP1.C_SogliaTemp_IndRif)
                        DatiTX.Add(CfgOutP1.C_SogliaTemp_Isteresi)
                        ' Four 2-bit limit selectors are packed low to high: PT1, PT2, PT3, then
                        ' NTC. With LimPT1=1, LimPT2=2, LimPT3=0 and LimNTC=3 the byte is 1 + 8 +
                        ' 0 + 192 = 201. Each selector must be 0 to 3, because a 4 in LimPT1 would
                        ' add into LimPT2's bits.
                        DatiTX.Add(CfgOutP1.C_SogliaTemp_LimPT1 + (CfgOutP1.C_SogliaTemp_LimPT2 << 2) + (CfgOutP1.C_SogliaTemp_LimPT3 << 4) + (CfgOutP1.C_SogliaTemp_LimNTC << 6))
                        ' Each threshold temperature passes through Inv_Complemento2_1Byte_Int and
                        ' becomes one element. The order PT1, PT2, PT3, NTC matches the order of
                        ' the selector bits in the byte just before.
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT3))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempNTC))
                        ' This second selector byte, for the _E variants, uses the same 2-bit
                        ' layout as the one above. The same range rule applies, and it is followed
                        ' by its own four converted temperatures in the same PT1, PT2, PT3, NTC
                        ' order.
                        DatiTX.Add(CfgOutP1.C_SogliaTemp_LimPT1_E + (CfgOutP1.C_SogliaTemp_LimPT2_E << 2) + (CfgOutP1.C_SogliaTemp_LimPT3_E << 4) + (CfgOutP1.C_SogliaTemp_LimNTC_E << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT1_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT2_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempPT3_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempNTC_E))
                        ' This fixed zero fills a slot so that C_SogliaTemp_TempEXT and every
                        ' later field stay at the positions the board expects. Removing it would
                        ' shift the rest of the packet by one.
                        DatiTX.Add(0) ' NO DATA
                        ' The EXT temperature uses the same converter as the other thresholds. Its
                        ' limit selector, however, is not packed with PT1 to NTC; it travels
                        ' later, in the byte after C_SogliaSgnAn_Val.
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP1.C_SogliaTemp_TempEXT))
                        ' Five fields share this byte: C_DeltaTemp in bit 0, C_DeltaTemp_SondaA in
                        ' bits 1 to 4, C_DeltaTemp_Diff_Lim in bit 5, C_SogliaSgnAn in bit 6 and
                        ' C_SogliaSgnAn_In in bit 7. For example, 1, 3, 1, 0, 1 give 1 + 6 + 32 +
                        ' 0 + 128 = 167. SondaA must stay within 0 to 15.
                        DatiTX.Add(CfgOutP1.C_DeltaTemp + (CfgOutP1.C_DeltaTemp_SondaA << 1) + (CfgOutP1.C_DeltaTemp_Diff_Lim << 5) + (CfgOutP1.C_SogliaSgnAn << 6) + (CfgOutP1.C_SogliaSgnAn_In << 7))
                        DatiTX.Add(CfgOutP1.C_DeltaTemp_IndRif)
                        DatiTX.Add(CfgOutP1.C_DeltaTemp_Isteresi)
                        DatiTX.Add(CfgOutP1.C_DeltaTemp_Diff)
                        DatiTX.Add(CfgOutP1.C_SogliaSgnAn_IndRif)
                        DatiTX.Add(CfgOutP1.C_SogliaSgnAn_Isteresi)
                        ' This is the last single field before the mixed byte that follows. The
                        ' first section of that byte, C_SogliaSgnAn_Val_Lim, is the flag that goes
                        ' with this value.
                        DatiTX.Add(CfgOutP1.C_SogliaSgnAn_Val)
                        ' C_SogliaSgnAn_Val_Lim sits in bit 0, C_OutBririzo in bit 1,
                        ' C_SogliaTemp_LimEXT in bits 2–3 and C_DeltaTemp_SondaB from bit 4.
                        ' LimEXT is therefore limited to 0–3, like the other limit selectors.
                        DatiTX.Add(CfgOutP1.C_SogliaSgnAn_Val_Lim + (CfgOutP1.C_OutBririzo << 1) + (CfgOutP1.C_SogliaTemp_LimEXT << 2) + (CfgOutP1.C_DeltaTemp_SondaB << 4))
                        ' The min and max bounds follow the packed byte that carries the
                        ' C_OutBririzo flag. They are sent as raw single elements with no
                        ' conversion.
                        DatiTX.Add(CfgOutP1.C_OutBririzo_Min)
                        DatiTX.Add(CfgOutP1.C_OutBririzo_Max)
                    ' P2 repeats the P1 layout field for field, except for its output code. Any
                    ' change to the shared part of P1 has to be copied into P2, PM, V1 and V2 as
                    ' well.
                    Case "P2"
                        DatiTX.Add(4)
                        DatiTX.Add(CfgOutP2.C_Gen)
                        LoadNumeric(CfgOutP2.C_Gen_Isteresi_Tempo_Attivazione, 2)
                        LoadNumeric(CfgOutP2.C_Gen_Isteresi_Tempo_Disattivazione, 2)
                        DatiTX.Add(CfgOutP2.C_InputDGT + (CfgOutP2.C_InputDGT_0 << 2))
                        DatiTX.Add(CfgOutP2.C_InputDGT_n + (CfgOutP2.C_SogliaTemp << 5))
                        DatiTX.Add(CfgOutP2.C_InputDGT_IndRif)
                        DatiTX.Add(CfgOutP2.C_SogliaTemp_IndRif)
                        DatiTX.Add(CfgOutP2.C_SogliaTemp_Isteresi)
                        DatiTX.Add(CfgOutP2.C_SogliaTemp_LimPT1 + (CfgOutP2.C_SogliaTemp_LimPT2 << 2) + (CfgOutP2.C_SogliaTemp_LimPT3 << 4) + (CfgOutP2.C_SogliaTemp_LimNTC << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT3))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempNTC))
                        DatiTX.Add(CfgOutP2.C_SogliaTemp_LimPT1_E + (CfgOutP2.C_SogliaTemp_LimPT2_E << 2) + (CfgOutP2.C_SogliaTemp_LimPT3_E << 4) + (CfgOutP2.C_SogliaTemp_LimNTC_E << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT1_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT2_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempPT3_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempNTC_E))
                        DatiTX.Add(0) ' NO DATA
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutP2.C_SogliaTemp_TempEXT))
                        DatiTX.Add(CfgOutP2.C_DeltaTemp + (CfgOutP2.C_DeltaTemp_SondaA << 1) + (CfgOutP2.C_DeltaTemp_Diff_Lim << 5) + (CfgOutP2.C_SogliaSgnAn << 6) + (CfgOutP2.C_SogliaSgnAn_In << 7))
                        DatiTX.Add(CfgOutP2.C_DeltaTemp_IndRif)
                        DatiTX.Add(CfgOutP2.C_DeltaTemp_Isteresi)
                        DatiTX.Add(CfgOutP2.C_DeltaTemp_Diff)
                        DatiTX.Add(CfgOutP2.C_SogliaSgnAn_IndRif)
                        DatiTX.Add(CfgOutP2.C_SogliaSgnAn_Isteresi)
                        DatiTX.Add(CfgOutP2.C_SogliaSgnAn_Val)
                        ' This byte has the same layout as the P1 byte described in the existing
                        ' comment. For example, Val_Lim=1, OutBririzo=0, LimEXT=2 and SondaB=5
                        ' give 1 + 0 + 8 + 80 = 89.
                        DatiTX.Add(CfgOutP2.C_SogliaSgnAn_Val_Lim + (CfgOutP2.C_OutBririzo << 1) + (CfgOutP2.C_SogliaTemp_LimEXT << 2) + (CfgOutP2.C_DeltaTemp_SondaB << 4))
                        DatiTX.Add(CfgOutP2.C_OutBririzo_Min)
                        DatiTX.Add(CfgOutP2.C_OutBririzo_Max)
                    ' PM sends the same common block as P1 and P2, then appends seven C_OutMod
                    ' fields at the end.
                    Case "PM"
                        DatiTX.Add(5)
                        DatiTX.Add(CfgOutPM.C_Gen)
                        LoadNumeric(CfgOutPM.C_Gen_Isteresi_Tempo_Attivazione, 2)
                        LoadNumeric(CfgOutPM.C_Gen_Isteresi_Tempo_Disattivazione, 2)
                        DatiTX.Add(CfgOutPM.C_InputDGT + (CfgOutPM.C_InputDGT_0 << 2))
                        DatiTX.Add(CfgOutPM.C_InputDGT_n + (CfgOutPM.C_SogliaTemp << 5))
                        DatiTX.Add(CfgOutPM.C_InputDGT_IndRif)
                        DatiTX.Add(CfgOutPM.C_SogliaTemp_IndRif)
                        DatiTX.Add(CfgOutPM.C_SogliaTemp_Isteresi)
                        DatiTX.Add(CfgOutPM.C_SogliaTemp_LimPT1 + (CfgOutPM.C_SogliaTemp_LimPT2 << 2) + (CfgOutPM.C_SogliaTemp_LimPT3 << 4) + (CfgOutPM.C_SogliaTemp_LimNTC << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT3))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempNTC))
                        DatiTX.Add(CfgOutPM.C_SogliaTemp_LimPT1_E + (CfgOutPM.C_SogliaTemp_LimPT2_E << 2) + (CfgOutPM.C_SogliaTemp_LimPT3_E << 4) + (CfgOutPM.C_SogliaTemp_LimNTC_E << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT1_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT2_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempPT3_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempNTC_E))
                        DatiTX.Add(0) ' NO DATA
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutPM.C_SogliaTemp_TempEXT))
                        DatiTX.Add(CfgOutPM.C_DeltaTemp + (CfgOutPM.C_DeltaTemp_SondaA << 1) + (CfgOutPM.C_DeltaTemp_Diff_Lim << 5) + (CfgOutPM.C_SogliaSgnAn << 6) + (CfgOutPM.C_SogliaSgnAn_In << 7))
                        DatiTX.Add(CfgOutPM.C_DeltaTemp_IndRif)
                        DatiTX.Add(CfgOutPM.C_DeltaTemp_Isteresi)
                        DatiTX.Add(CfgOutPM.C_DeltaTemp_Diff)
                        DatiTX.Add(CfgOutPM.C_SogliaSgnAn_IndRif)
                        DatiTX.Add(CfgOutPM.C_SogliaSgnAn_Isteresi)
                        DatiTX.Add(CfgOutPM.C_SogliaSgnAn_Val)
                        DatiTX.Add(CfgOutPM.C_SogliaSgnAn_Val_Lim + (CfgOutPM.C_OutBririzo << 1) + (CfgOutPM.C_SogliaTemp_LimEXT << 2) + (CfgOutPM.C_DeltaTemp_SondaB << 4))
                        DatiTX.Add(CfgOutPM.C_OutBririzo_Min)
                        DatiTX.Add(CfgOutPM.C_OutBririzo_Max)
                        ' The C_OutMod fields, C_OutMod_IndRif, the two probe indexes, the delta
                        ' range and ModStart, are sent as single raw elements after
                        ' C_OutBririzo_Max. Nothing is scaled or converted.
                        DatiTX.Add(CfgOutPM.C_OutMod)
                        DatiTX.Add(CfgOutPM.C_OutMod_IndRif)
                        DatiTX.Add(CfgOutPM.C_OutMod_SondaA)
                        DatiTX.Add(CfgOutPM.C_OutMod_SondaB)
                        DatiTX.Add(CfgOutPM.C_OutMod_DeltaMin)
                        DatiTX.Add(CfgOutPM.C_OutMod_DeltaMax)
                        DatiTX.Add(CfgOutPM.C_OutMod_ModStart)
                    ' V1 sends the common block, then a mixing-valve block. That block is heating
                    ' settings, then cooling settings, then PID and stroke values, then the 3pt
                    ' byte, the boiler request and the reference probe.
                    Case "V1"
                        DatiTX.Add(6)
                        DatiTX.Add(CfgOutV1.C_Gen)
                        LoadNumeric(CfgOutV1.C_Gen_Isteresi_Tempo_Attivazione, 2)
                        LoadNumeric(CfgOutV1.C_Gen_Isteresi_Tempo_Disattivazione, 2)
                        DatiTX.Add(CfgOutV1.C_InputDGT + (CfgOutV1.C_InputDGT_0 << 2))
                        DatiTX.Add(CfgOutV1.C_InputDGT_n + (CfgOutV1.C_SogliaTemp << 5))
                        DatiTX.Add(CfgOutV1.C_InputDGT_IndRif)
                        DatiTX.Add(CfgOutV1.C_SogliaTemp_IndRif)
                        DatiTX.Add(CfgOutV1.C_SogliaTemp_Isteresi)
                        DatiTX.Add(CfgOutV1.C_SogliaTemp_LimPT1 + (CfgOutV1.C_SogliaTemp_LimPT2 << 2) + (CfgOutV1.C_SogliaTemp_LimPT3 << 4) + (CfgOutV1.C_SogliaTemp_LimNTC << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT3))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempNTC))
                        DatiTX.Add(CfgOutV1.C_SogliaTemp_LimPT1_E + (CfgOutV1.C_SogliaTemp_LimPT2_E << 2) + (CfgOutV1.C_SogliaTemp_LimPT3_E << 4) + (CfgOutV1.C_SogliaTemp_LimNTC_E << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT1_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT2_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempPT3_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempNTC_E))
                        DatiTX.Add(0) ' NO DATA
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV1.C_SogliaTemp_TempEXT))
                        DatiTX.Add(CfgOutV1.C_DeltaTemp + (CfgOutV1.C_DeltaTemp_SondaA << 1) + (CfgOutV1.C_DeltaTemp_Diff_Lim << 5) + (CfgOutV1.C_SogliaSgnAn << 6) + (CfgOutV1.C_SogliaSgnAn_In << 7))
                        DatiTX.Add(CfgOutV1.C_DeltaTemp_IndRif)
                        DatiTX.Add(CfgOutV1.C_DeltaTemp_Isteresi)
                        DatiTX.Add(CfgOutV1.C_DeltaTemp_Diff)
                        DatiTX.Add(CfgOutV1.C_SogliaSgnAn_IndRif)
                        DatiTX.Add(CfgOutV1.C_SogliaSgnAn_Isteresi)
                        DatiTX.Add(CfgOutV1.C_SogliaSgnAn_Val)
                        DatiTX.Add(CfgOutV1.C_SogliaSgnAn_Val_Lim + (CfgOutV1.C_OutBririzo << 1) + (CfgOutV1.C_SogliaTemp_LimEXT << 2) + (CfgOutV1.C_DeltaTemp_SondaB << 4))
                        DatiTX.Add(CfgOutV1.C_OutBririzo_Min)
                        DatiTX.Add(CfgOutV1.C_OutBririzo_Max)
                        DatiTX.Add(CfgOutV1.C_ValvMix)
                        DatiTX.Add(CfgOutV1.C_ValvMix_TipoFunz)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Delta)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_PuntoFissoComfort)
                        ' The climatic curve value is checked with IsNumeric before conversion.
                        ' Non-numeric content, such as an empty or text value, is replaced by 127.
                        ' Numeric content goes through CType to Byte, which rounds fractions and
                        ' raises an OverflowException for values outside 0 to 255, leaving DatiTX
                        ' partly filled.
                        If IsNumeric(CfgOutV1.C_ValvMix_Caldo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOutV1.C_ValvMix_Caldo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_TempClimRidotto)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_TempClimComfort)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_LimMaxCalc)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Caldo_LimMinCalc)
                        ' The cooling half repeats the heating half's order: two fixed-point
                        ' values, the curve with the same 127 fallback, two climatic temperatures,
                        ' then the max and min calculation limits.
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_PuntoFissoComfort)
                        If IsNumeric(CfgOutV1.C_ValvMix_Freddo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOutV1.C_ValvMix_Freddo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_TempClimRidotto)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_TempClimComfort)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_LimMaxCalc)
                        DatiTX.Add(CfgOutV1.C_ValvMix_Freddo_LimMinCalc)
                        ' The sampling period and stroke are written with LoadNumeric at width 2,
                        ' like the hysteresis times. The PID gains between them are handled the
                        ' same way but scaled first.
                        LoadNumeric(CfgOutV1.C_ValvMix_PeriodoCamp, 2)
                        ' Multiplying the PID gains by 10 keeps one decimal place in an integer
                        ' field. For example, PidP = 2.5 goes out as 25 and PidI = 0.3 as 3. Any
                        ' second decimal place does not survive.
                        LoadNumeric(CfgOutV1.C_ValvMix_PidP * 10, 2)
                        LoadNumeric(CfgOutV1.C_ValvMix_PidI * 10, 2)
                        LoadNumeric(CfgOutV1.C_ValvMix_PidD * 10, 2)
                        LoadNumeric(CfgOutV1.C_ValvMix_Corsa, 2)
                        ' The 3pt value is also multiplied by 10 but appended as a single element
                        ' rather than through LoadNumeric. For example, 1.2 becomes 12, and the
                        ' scaled value must fit one element.
                        DatiTX.Add(CfgOutV1.C_ValvMix_3pt * 10)
                        ' The boiler request falls back to 255 when the value is not numeric, not
                        ' to the 127 used for the climatic curves. Numeric values follow the same
                        ' CType-to-Byte rules as the curve.
                        If IsNumeric(CfgOutV1.C_ValvMix_RichiestaCaldaia) Then
                            DatiTX.Add(CType(CfgOutV1.C_ValvMix_RichiestaCaldaia, Byte))
                        Else
                            DatiTX.Add(255)
                        End If
                        ' The reference probe index closes the V1 packet. V2 ends the same way.
                        DatiTX.Add(CfgOutV1.C_ValvMix_IndSondaRif)
                    ' V2 mirrors V1 exactly apart from output code 7. Both valve blocks must be
                    ' kept in step whenever either one is edited.
                    Case "V2"
                        DatiTX.Add(7)
                        DatiTX.Add(CfgOutV2.C_Gen)
                        LoadNumeric(CfgOutV2.C_Gen_Isteresi_Tempo_Attivazione, 2)
                        LoadNumeric(CfgOutV2.C_Gen_Isteresi_Tempo_Disattivazione, 2)
                        DatiTX.Add(CfgOutV2.C_InputDGT + (CfgOutV2.C_InputDGT_0 << 2))
                        DatiTX.Add(CfgOutV2.C_InputDGT_n + (CfgOutV2.C_SogliaTemp << 5))
                        DatiTX.Add(CfgOutV2.C_InputDGT_IndRif)
                        DatiTX.Add(CfgOutV2.C_SogliaTemp_IndRif)
                        DatiTX.Add(CfgOutV2.C_SogliaTemp_Isteresi)
                        DatiTX.Add(CfgOutV2.C_SogliaTemp_LimPT1 + (CfgOutV2.C_SogliaTemp_LimPT2 << 2) + (CfgOutV2.C_SogliaTemp_LimPT3 << 4) + (CfgOutV2.C_SogliaTemp_LimNTC << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT3))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempNTC))
                        DatiTX.Add(CfgOutV2.C_SogliaTemp_LimPT1_E + (CfgOutV2.C_SogliaTemp_LimPT2_E << 2) + (CfgOutV2.C_SogliaTemp_LimPT3_E << 4) + (CfgOutV2.C_SogliaTemp_LimNTC_E << 6))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT1_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT2_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempPT3_E))
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempNTC_E))
                        DatiTX.Add(0) ' NO DATA
                        DatiTX.Add(Inv_Complemento2_1Byte_Int(CfgOutV2.C_SogliaTemp_TempEXT))
                        DatiTX.Add(CfgOutV2.C_DeltaTemp + (CfgOutV2.C_DeltaTemp_SondaA << 1) + (CfgOutV2.C_DeltaTemp_Diff_Lim << 5) + (CfgOutV2.C_SogliaSgnAn << 6) + (CfgOutV2.C_SogliaSgnAn_In << 7))
                        DatiTX.Add(CfgOutV2.C_DeltaTemp_IndRif)
                        DatiTX.Add(CfgOutV2.C_DeltaTemp_Isteresi)
                        DatiTX.Add(CfgOutV2.C_DeltaTemp_Diff)
                        DatiTX.Add(CfgOutV2.C_SogliaSgnAn_IndRif)
                        DatiTX.Add(CfgOutV2.C_SogliaSgnAn_Isteresi)
                        DatiTX.Add(CfgOutV2.C_SogliaSgnAn_Val)
                        DatiTX.Add(CfgOutV2.C_SogliaSgnAn_Val_Lim + (CfgOutV2.C_OutBririzo << 1) + (CfgOutV2.C_SogliaTemp_LimEXT << 2) + (CfgOutV2.C_DeltaTemp_SondaB << 4))
                        DatiTX.Add(CfgOutV2.C_OutBririzo_Min)
                        DatiTX.Add(CfgOutV2.C_OutBririzo_Max)
                        DatiTX.Add(CfgOutV2.C_ValvMix)
                        DatiTX.Add(CfgOutV2.C_ValvMix_TipoFunz)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Delta)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_PuntoFissoComfort)
                        If IsNumeric(CfgOutV2.C_ValvMix_Caldo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOutV2.C_ValvMix_Caldo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_TempClimRidotto)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_TempClimComfort)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_LimMaxCalc)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Caldo_LimMinCalc)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_PuntoFissoComfort)
                        If IsNumeric(CfgOutV2.C_ValvMix_Freddo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOutV2.C_ValvMix_Freddo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_TempClimRidotto)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_TempClimComfort)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_LimMaxCalc)
                        DatiTX.Add(CfgOutV2.C_ValvMix_Freddo_LimMinCalc)
                        LoadNumeric(CfgOutV2.C_ValvMix_PeriodoCamp, 2)
                        LoadNumeric(CfgOutV2.C_ValvMix_PidP * 10, 2)
                        LoadNumeric(CfgOutV2.C_ValvMix_PidI * 10, 2)
                        LoadNumeric(CfgOutV2.C_ValvMix_PidD * 10, 2)
                        LoadNumeric(CfgOutV2.C_ValvMix_Corsa, 2)
                        ' Like V1, V2 sends its 3pt value scaled by 10 as a single element. The
                        ' two analog outputs further down have no equivalent byte.
                        DatiTX.Add(CfgOutV2.C_ValvMix_3pt * 10)
                        If IsNumeric(CfgOutV2.C_ValvMix_RichiestaCaldaia) Then
                            DatiTX.Add(CType(CfgOutV2.C_ValvMix_RichiestaCaldaia, Byte))
                        Else
                            DatiTX.Add(255)
                        End If
                        DatiTX.Add(CfgOutV2.C_ValvMix_IndSondaRif)
                    ' The 0_10V output skips the common block entirely. Its body starts with
                    ' C_ValvMix straight after the output code, and the mixing-valve part goes up
                    ' to the boiler request without any 3pt byte.
                    Case "0_10V"
                        DatiTX.Add(8)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_TipoFunz)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Delta)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_PuntoFissoComfort)
                        If IsNumeric(CfgOut0_10V.C_ValvMix_Caldo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOut0_10V.C_ValvMix_Caldo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_TempClimRidotto)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_TempClimComfort)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_LimMaxCalc)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Caldo_LimMinCalc)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_PuntoFissoComfort)
                        If IsNumeric(CfgOut0_10V.C_ValvMix_Freddo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOut0_10V.C_ValvMix_Freddo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_TempClimRidotto)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_TempClimComfort)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_LimMaxCalc)
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_Freddo_LimMinCalc)
                        ' The same five LoadNumeric calls as in V1 and V2 are made here, with the
                        ' gains scaled by 10. The byte positions differ from V1 and V2, though,
                        ' because this output has no common block in front.
                        LoadNumeric(CfgOut0_10V.C_ValvMix_PeriodoCamp, 2)
                        LoadNumeric(CfgOut0_10V.C_ValvMix_PidP * 10, 2)
                        LoadNumeric(CfgOut0_10V.C_ValvMix_PidI * 10, 2)
                        LoadNumeric(CfgOut0_10V.C_ValvMix_PidD * 10, 2)
                        LoadNumeric(CfgOut0_10V.C_ValvMix_Corsa, 2)
                        ' The same 255 fallback for a non-numeric boiler request is used here. The
                        ' proportional-output fields follow directly after it.
                        If IsNumeric(CfgOut0_10V.C_ValvMix_RichiestaCaldaia) Then
                            DatiTX.Add(CType(CfgOut0_10V.C_ValvMix_RichiestaCaldaia, Byte))
                        Else
                            DatiTX.Add(255)
                        End If
                        ' The proportional analog-input section starts here: enable flag,
                        ' reference, two probe indexes, then the delta range.
                        DatiTX.Add(CfgOut0_10V.C_OutPropInAn)
                        DatiTX.Add(CfgOut0_10V.C_OutPropInAn_IndRif)
                        DatiTX.Add(CfgOut0_10V.C_OutPropInAn_SondaA)
                        DatiTX.Add(CfgOut0_10V.C_OutPropInAn_SondaB)
                        ' Only the two proportional-output delta bounds pass through SetThreshold
                        ' before being added. The neighbouring fields are sent unchanged.
                        DatiTX.Add(SetThreshold(CfgOut0_10V.C_OutPropInAn_DeltaMin))
                        DatiTX.Add(SetThreshold(CfgOut0_10V.C_OutPropInAn_DeltaMax))
                        ' The five C_OutPropBririzo fields are sent raw, in this order: flag, the
                        ' input min and max, then the output min and max.
                        DatiTX.Add(CfgOut0_10V.C_OutPropBririzo)
                        DatiTX.Add(CfgOut0_10V.C_OutPropBririzo_IndMin)
                        DatiTX.Add(CfgOut0_10V.C_OutPropBririzo_IndMax)
                        DatiTX.Add(CfgOut0_10V.C_OutPropBririzo_OutMin)
                        DatiTX.Add(CfgOut0_10V.C_OutPropBririzo_OutMax)
                        ' C_ValvMix_IndSondaRif is the last field for this analog output, placed
                        ' after all the proportional fields. In V1 and V2, by contrast, it follows
                        ' the boiler request directly.
                        DatiTX.Add(CfgOut0_10V.C_ValvMix_IndSondaRif)
                    ' The 4_20mA output uses the same layout as 0_10V, including the SetThreshold
                    ' calls and the 127 and 255 fallbacks. Only its output code 9 and its source
                    ' structure differ.
                    Case "4_20mA"
                        DatiTX.Add(9)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_TipoFunz)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Delta)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_PuntoFissoComfort)
                        If IsNumeric(CfgOut4_20mA.C_ValvMix_Caldo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOut4_20mA.C_ValvMix_Caldo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_TempClimRidotto)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_TempClimComfort)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_LimMaxCalc)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Caldo_LimMinCalc)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_PuntoFissoRidotto)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_PuntoFissoComfort)
                        If IsNumeric(CfgOut4_20mA.C_ValvMix_Freddo_CurvaClimatica) Then
                            DatiTX.Add(CType(CfgOut4_20mA.C_ValvMix_Freddo_CurvaClimatica, Byte))
                        Else
                            DatiTX.Add(CByte(127))
                        End If
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_TempClimRidotto)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_TempClimComfort)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_LimMaxCalc)
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_Freddo_LimMinCalc)
                        LoadNumeric(CfgOut4_20mA.C_ValvMix_PeriodoCamp, 2)
                        LoadNumeric(CfgOut4_20mA.C_ValvMix_PidP * 10, 2)
                        LoadNumeric(CfgOut4_20mA.C_ValvMix_PidI * 10, 2)
                        LoadNumeric(CfgOut4_20mA.C_ValvMix_PidD * 10, 2)
                        LoadNumeric(CfgOut4_20mA.C_ValvMix_Corsa, 2)
                        If IsNumeric(CfgOut4_20mA.C_ValvMix_RichiestaCaldaia) Then
                            DatiTX.Add(CType(CfgOut4_20mA.C_ValvMix_RichiestaCaldaia, Byte))
                        Else
                            DatiTX.Add(255)
                        End If
                        DatiTX.Add(CfgOut4_20mA.C_OutPropInAn)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropInAn_IndRif)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropInAn_SondaA)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropInAn_SondaB)
                        ' Delta min and max are converted by SetThreshold here as well. This keeps
                        ' the two analog outputs encoded the same way.
                        DatiTX.Add(SetThreshold(CfgOut4_20mA.C_OutPropInAn_DeltaMin))
                        DatiTX.Add(SetThreshold(CfgOut4_20mA.C_OutPropInAn_DeltaMax))
                        DatiTX.Add(CfgOut4_20mA.C_OutPropBririzo)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropBririzo_IndMin)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropBririzo_IndMax)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropBririzo_OutMin)
                        DatiTX.Add(CfgOut4_20mA.C_OutPropBririzo_OutMax)
                        ' This is the last element appended for 4_20mA. After the call, DatiTX
                        ' holds the header followed by this body, and nothing here sends or clears
                        ' it.
                        DatiTX.Add(CfgOut4_20mA.C_ValvMix_IndSondaRif)
                End Select
            ' The form branch passes only the configuration structure, without the dataset row or
            ' UpdateDB. The on-screen controls therefore reflect the in-memory CfgOut values, not
            ' the database row.
            Case "FORM"
                Select Case Out
                    Case "P1"
                        ' Each output maps to its own structure. Any field not yet loaded into
                        ' CfgOutP1 shows with whatever value the structure currently holds.
                        SendCfgOutToForm(CfgOutP1)
                    Case "P2"
                        SendCfgOutToForm(CfgOutP2)
                    Case "PM"
                        SendCfgOutToForm(CfgOutPM)
                    Case "V1"
                        SendCfgOutToForm(CfgOutV1)
                    Case "V2"
                        SendCfgOutToForm(CfgOutV2)
                    Case "0_10V"
                        SendCfgOutToForm(CfgOut0_10V)
                    Case "4_20mA"
                        SendCfgOutToForm(CfgOut4_20mA)
                End Select
        End Select
    End Sub

#End Region

End Class
