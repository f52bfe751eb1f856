' Fills the form's CfgStato from one of two sources: the first row of DS_Row_Stato when Source is
' "DB", or the first received frame in DatiRX when Source is "BOARD". The board path reads fixed
' byte offsets of a little-endian frame and turns raw values into display strings such as "12 %",
' "OPEN", "OFF", "---" or "Err.". When Photo is True, a configuration block after the status block
' is also read from the same frame and overwrites the general configuration fields. Any other
' Source value leaves CfgStato unchanged.
Imports System.Data.SqlServerCe

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region "Funzioni Ausiliarie"

    ''' <summary>
    ''' Procedura per il caricamento dei dati dello stato dell'impianto
    ''' PHOTO=TRUE Da La lettura della PHOTO
    ''' PHOTO=FALSE Dalle letture Base
    ''' SOURCE= "DB": Recupera dati dal database degli stati
    ''' SOURCE= "BOARD": Recupera i dati dalla scheda 
    ''' </summary>
    Public Sub LoadStatoFrom(ByVal Source As String, Optional Photo As Boolean = False)

        ' Source is compared exactly and is case-sensitive, so "db" or "Board" matches no case and
        ' the sub does nothing.
        Select Case Source
            ' Reads only row 0 of DS_Row_Stato, so at least one row must be loaded before the call
            ' or the indexing throws; any later rows are ignored. Column values are assigned as
            ' they are, with no range checks or text conversion.
            Case "DB"
                'Carico dal database
                With CfgStato.DatiConfGen
                    ' Slave addresses come first, then the identity, input setup, scaling,
                    ' thresholds, descriptions, units, offsets, logging and per-input alarm
                    ' fields, in the same order the photo branch of "BOARD" fills them.
                    CfgStato.DatiConfGen.IndSlave1 = DS_Row_Stato(0).IndSlave1
                    CfgStato.DatiConfGen.IndSlave1 = DS_Row_Stato(0).IndSlave1
                    CfgStato.DatiConfGen.IndSlave2 = DS_Row_Stato(0).IndSlave2
                    .Matricola = DS_Row_Stato(0).Matricola
                    .Locazione = DS_Row_Stato(0).Locazione
                    .RevFW = DS_Row_Stato(0).RevFW
                    .ContatoreConfig = DS_Row_Stato(0).ContatoreConfig
                    .Lingua = DS_Row_Stato(0).Lingua
                    .SondaExt = DS_Row_Stato(0).SondaExt
                    .ImpostazioneIngressi = DS_Row_Stato(0).ImpostazioneIngressi
                    .TipoFunzionamento = DS_Row_Stato(0).TipoFunzionamento
                    .Valore_0V = DS_Row_Stato(0).Valore_0V
                    .Valore_10V = DS_Row_Stato(0).Valore_10V
                    .Valore_4mA = DS_Row_Stato(0).Valore_4mA
                    .Valore_20mA = DS_Row_Stato(0).Valore_20mA
                    .Soglia_Alm_PT1_min = DS_Row_Stato(0).Soglia_Alm_PT1_min
                    .Soglia_Alm_PT1_max = DS_Row_Stato(0).Soglia_Alm_PT1_max
                    .Soglia_Alm_PT2_min = DS_Row_Stato(0).Soglia_Alm_PT2_min
                    .Soglia_Alm_PT2_max = DS_Row_Stato(0).Soglia_Alm_PT2_max
                    .Soglia_Alm_PT3_min = DS_Row_Stato(0).Soglia_Alm_PT3_min
                    .Soglia_Alm_PT3_max = DS_Row_Stato(0).Soglia_Alm_PT3_max
                    .Soglia_Alm_NTC_min = DS_Row_Stato(0).Soglia_Alm_NTC_min
                    .Soglia_Alm_NTC_max = DS_Row_Stato(0).Soglia_Alm_NTC_max
                    .Soglia_Alm_0_10V_min = DS_Row_Stato(0).Soglia_Alm_0_10V_min
                    .Soglia_Alm_0_10V_max = DS_Row_Stato(0).Soglia_Alm_0_10V_max
                    .Soglia_Alm_4_20mA_min = DS_Row_Stato(0).Soglia_Alm_4_20mA_min
                    .Soglia_Alm_4_20mA_max = DS_Row_Stato(0).Soglia_Alm_4_20mA_max
                    .AbilitazSMS_Alm = DS_Row_Stato(0).AbilitazSMS_Alm
                    .DescrizioneInPT1 = DS_Row_Stato(0).DescrizioneInPT1
                    .DescrizioneInPT2 = DS_Row_Stato(0).DescrizioneInPT2
                    .DescrizioneInPT3 = DS_Row_Stato(0).DescrizioneInPT3
                    .DescrizioneInNTC = DS_Row_Stato(0).DescrizioneInNTC
                    .DescrizioneIn0_10V = DS_Row_Stato(0).DescrizioneIn0_10V
                    .DescrizioneIn4_20mA = DS_Row_Stato(0).DescrizioneIn4_20mA
                    .UM_PT1 = DS_Row_Stato(0).UM_PT1
                    .UM_PT2 = DS_Row_Stato(0).UM_PT2
                    .UM_PT3 = DS_Row_Stato(0).UM_PT3
                    .UM_NTC = DS_Row_Stato(0).UM_NTC
                    .UM_0_10V = DS_Row_Stato(0).UM_0_10V
                    .UM_4_20mA = DS_Row_Stato(0).UM_4_20mA
                    .DescrizioneOutP1 = DS_Row_Stato(0).DescrizioneOutP1
                    .DescrizioneOutP2 = DS_Row_Stato(0).DescrizioneOutP2
                    .DescrizioneOutPM = DS_Row_Stato(0).DescrizioneOutPM
                    .DescrizioneOutV1 = DS_Row_Stato(0).DescrizioneOutV1
                    .DescrizioneOutV2 = DS_Row_Stato(0).DescrizioneOutV2
                    .DescrizioneOut0_10V = DS_Row_Stato(0).DescrizioneOut0_10V
                    .DescrizioneOut4_20mA = DS_Row_Stato(0).DescrizioneOut4_20mA
                    .OffsetNTC = DS_Row_Stato(0).OffsetNTC
                    .OffsetPT1 = DS_Row_Stato(0).OffsetPT1
                    .OffsetPT2 = DS_Row_Stato(0).OffsetPT2
                    .OffsetPT3 = DS_Row_Stato(0).OffsetPT3
                    .Registrazione = DS_Row_Stato(0).Registrazione
                    ' The target member is named Int_Registrazioni while the column is
                    ' Int_Registrazione; keep the two names paired this way when renaming either
                    ' side.
                    .Int_Registrazioni = DS_Row_Stato(0).Int_Registrazione
                    .Alm_FlagVari_PT1 = DS_Row_Stato(0).Alm_FlagVari_PT1
                    .Alm_InDgt_PT1 = DS_Row_Stato(0).Alm_InDgt_PT1
                    .Alm_Ritardo_PT1 = DS_Row_Stato(0).Alm_Ritardo_PT1
                    .Alm_FlagVari_PT2 = DS_Row_Stato(0).Alm_FlagVari_PT2
                    .Alm_InDgt_PT2 = DS_Row_Stato(0).Alm_InDgt_PT2
                    .Alm_Ritardo_PT2 = DS_Row_Stato(0).Alm_Ritardo_PT2
                    .Alm_FlagVari_PT3 = DS_Row_Stato(0).Alm_FlagVari_PT3
                    .Alm_InDgt_PT3 = DS_Row_Stato(0).Alm_InDgt_PT3
                    .Alm_Ritardo_PT3 = DS_Row_Stato(0).Alm_Ritardo_PT3
                    .Alm_FlagVari_NTC = DS_Row_Stato(0).Alm_FlagVari_NTC
                    .Alm_InDgt_NTC = DS_Row_Stato(0).Alm_InDgt_NTC
                    .Alm_Ritardo_NTC = DS_Row_Stato(0).Alm_Ritardo_NTC
                    .Alm_FlagVari_0_10V = DS_Row_Stato(0).Alm_FlagVari_0_10V
                    .Alm_InDgt_0_10V = DS_Row_Stato(0).Alm_InDgt_0_10V
                    .Alm_Ritardo_0_10V = DS_Row_Stato(0).Alm_Ritardo_0_10V
                    .Alm_FlagVari_4_20mA = DS_Row_Stato(0).Alm_FlagVari_4_20mA
                    .Alm_InDgt_4_20mA = DS_Row_Stato(0).Alm_InDgt_4_20mA
                    .Alm_Ritardo_4_20mA = DS_Row_Stato(0).Alm_Ritardo_4_20mA

                End With

                ' Runtime state follows: the timestamp, input and output readings, activation
                ' counters, forcings, set points, activation temperatures, alarm word and
                ' time-program fields. These are the same members the "BOARD" branch decodes from
                ' bytes 3 to 60.
                Me.CfgStato.DataOra = DS_Row_Stato(0).DataOra
                Me.CfgStato.In_PT1_DGT1 = DS_Row_Stato(0).Stato_In_PT1_DGT1
                Me.CfgStato.In_PT2_DGT2 = DS_Row_Stato(0).Stato_In_PT2_DGT2
                Me.CfgStato.In_PT3_DGT3 = DS_Row_Stato(0).Stato_In_PT3_DGT3
                Me.CfgStato.In_NTC_DGT4 = DS_Row_Stato(0).Stato_In_NTC_DGT4
                Me.CfgStato.In_0_10V_DGT5 = DS_Row_Stato(0).Stato_In_0_10V_DGT5
                Me.CfgStato.In_4_20mA = DS_Row_Stato(0).Stato_In_4_20mA
                Me.CfgStato.Out_P1 = DS_Row_Stato(0).Stato_Out_P1
                Me.CfgStato.Out_P2 = DS_Row_Stato(0).Stato_Out_P2
                Me.CfgStato.Out_PM = DS_Row_Stato(0).Stato_Out_PM
                Me.CfgStato.Out_V1 = DS_Row_Stato(0).Stato_Out_V1
                Me.CfgStato.Out_V2 = DS_Row_Stato(0).Stato_Out_V2
                Me.CfgStato.Out_0_10V = DS_Row_Stato(0).Stato_Out_0_10V
                Me.CfgStato.Out_4_20mA = DS_Row_Stato(0).Stato_Out_4_20mA
                Me.CfgStato.Temperatura_Esterna = DS_Row_Stato(0).Temperatura_Esterna
                Me.CfgStato.ContatoreTempoAttivazione_P1 = DS_Row_Stato(0).ContatoreTempoAttivazione_P1
                Me.CfgStato.ContatoreTempoAttivazione_P2 = DS_Row_Stato(0).ContatoreTempoAttivazione_P2
                Me.CfgStato.ContatoreTempoAttivazione_PM = DS_Row_Stato(0).ContatoreTempoAttivazione_PM
                Me.CfgStato.ContatoreTempoAttivazione_V1 = DS_Row_Stato(0).ContatoreTempoAttivazione_V1
                Me.CfgStato.ContatoreTempoAttivazione_V2 = DS_Row_Stato(0).ContatoreTempoAttivazione_V2
                Me.CfgStato.ForzatureAttive = DS_Row_Stato(0).ForzatureAttive
                Me.CfgStato.SetPoint_V1 = DS_Row_Stato(0).SetPoint_V1
                Me.CfgStato.SetPoint_V2 = DS_Row_Stato(0).SetPoint_V2
                Me.CfgStato.SetPoint_0_10V = DS_Row_Stato(0).SetPoint_0_10V
                Me.CfgStato.SetPoint_4_20mA = DS_Row_Stato(0).SetPoint_4_20mA
                Me.CfgStato.TempAtt_V1 = DS_Row_Stato(0).TempAtt_V1
                Me.CfgStato.TempAtt_V2 = DS_Row_Stato(0).TempAtt_V2
                Me.CfgStato.TempAtt_0_10V = DS_Row_Stato(0).TempAtt_0_10V
                Me.CfgStato.TempAtt_4_20mA = DS_Row_Stato(0).TempAtt_4_20mA
                Me.CfgStato.Allarmi = DS_Row_Stato(0).Allarmi
                Me.CfgStato.ProgrammaOrario = DS_Row_Stato(0).ProgrammaOrario
                Me.CfgStato.ImpostazProgOraria = DS_Row_Stato(0).ImpostazProgOraria

            Case "BOARD"
                'Carico dalla scheda
                Me.CfgStato.DatiConfGen = Me.CfgGen

                ' Only the first frame in DatiRX is decoded. Byte 0 to 2 are not read here, and
                ' the status fields start at byte 3.
                Dim Buffer() As Byte = DatiRX(0)
                Dim WYear As String, WMonth As String, WDay As String, WHour As String, WMin As String, WSec As String

                ' Pads a short frame with zero bytes (ReDim Preserve keeps existing bytes and
                ' zero-fills the rest) so every fixed index below is in range. The photo layout
                ' reaches index 156 (88 + Offset 68), the plain layout index 60; padded fields
                ' then decode as zero instead of throwing.
                If Photo Then
                    If Buffer.Length < 157 Then
                        ReDim Preserve Buffer(156)
                    End If
                Else
                    If Buffer.Length < 61 Then
                        ReDim Preserve Buffer(60)
                    End If

                End If

                ' Bytes 3 to 8 are year, month, day, hour, minute and second. The year goes
                ' through GetYear, the rest are zero-padded to two digits, e.g. byte 4 = 3 and
                ' byte 5 = 7 give "03" and "07".
                WYear = GetYear(Buffer(3), True)
                WMonth = Format(Buffer(4), "00")
                WDay = Format(Buffer(5), "00")
                WHour = Format(Buffer(6), "00")
                WMin = Format(Buffer(7), "00")
                WSec = Format(Buffer(8), "00")

                ' The timestamp is built as text in day/month/year hour:minute:second order, e.g.
                ' "07/03/" followed by the year and " 14:05:09".
                Me.CfgStato.DataOra = WDay & "/" & WMonth & "/" & WYear & " " & WHour & ":" & WMin & ":" & WSec

                ' Each analog or digital input uses two bytes, passed in pairs 9-10, 11-12, 13-14
                ' and 15-16 to Complemento2_2Byte_Dec_AD, which returns the display value.
                Me.CfgStato.In_PT1_DGT1 = Complemento2_2Byte_Dec_AD(Buffer(9), Buffer(10))

                Me.CfgStato.In_PT2_DGT2 = Complemento2_2Byte_Dec_AD(Buffer(11), Buffer(12))
                Me.CfgStato.In_PT3_DGT3 = Complemento2_2Byte_Dec_AD(Buffer(13), Buffer(14))
                Me.CfgStato.In_NTC_DGT4 = Complemento2_2Byte_Dec_AD(Buffer(15), Buffer(16))

                ' The specific codes 255, 254 and 253 must stay before the "Is > 100" case; Select
                ' Case takes the first match, so moving the range up would show them as "---".
                ' Values 0 to 100 are shown as a percentage.
                Select Case Buffer(17)
                    Case Is = 255
                        Me.CfgStato.In_0_10V_DGT5 = "Err."
                    Case 254
                        Me.CfgStato.In_0_10V_DGT5 = "CLOSED"
                    Case 253
                        Me.CfgStato.In_0_10V_DGT5 = "OPEN"
                    Case Is > 100
                        Me.CfgStato.In_0_10V_DGT5 = "---"
                    Case Else
                        Me.CfgStato.In_0_10V_DGT5 = CStr(Buffer(17)) & " %"
                End Select

                ' This input has no OPEN/CLOSED codes: 255 is an error, 101 to 254 shows "---",
                ' and 0 to 100 is a percentage.
                Select Case Buffer(18)
                    Case Is = 255
                        Me.CfgStato.In_4_20mA = "Err."
                    Case Is > 100
                        Me.CfgStato.In_4_20mA = "---"
                    Case Else
                        Me.CfgStato.In_4_20mA = CStr(Buffer(18)) & " %"
                End Select

                ' Byte 19 is a bit field: bit 0 is output P1 and bit 1 is output P2. A set bit
                ' shows "CLOSED", a clear bit "OPEN", e.g. byte 19 = 2 gives P1 OPEN and P2
                ' CLOSED.
                If Buffer(19) And &H1 Then
                    Me.CfgStato.Out_P1 = "CLOSED"
                Else
                    Me.CfgStato.Out_P1 = "OPEN"
                End If

                ' The And result is nonzero only when bit 1 is set; If treats any nonzero result
                ' as True.
                If Buffer(19) And &H2 Then
                    Me.CfgStato.Out_P2 = "CLOSED"
                Else
                    Me.CfgStato.Out_P2 = "OPEN"
                End If

                ' Unlike the inputs, the percentage case comes first here; 253 and 254 map to OPEN
                ' and CLOSED, and everything else (101 to 252 and 255) shows "Err.".
                Select Case Buffer(20)
                    Case Is <= 100
                        Me.CfgStato.Out_PM = CStr(Buffer(20)) & " %"
                    Case Is = 253
                        Me.CfgStato.Out_PM = "OPEN"
                    Case Is = 254
                        Me.CfgStato.Out_PM = "CLOSED"
                    Case Else
                        Me.CfgStato.Out_PM = "Err."
                End Select

                ' Analog outputs on bytes 21 and 22 are plain percentages; any value above 100 is
                ' shown as "---".
                If Buffer(21) > 100 Then
                    Me.CfgStato.Out_0_10V = "---"
                Else
                    Me.CfgStato.Out_0_10V = CStr(Buffer(21)) & " %"
                End If

                If Buffer(22) > 100 Then
                    Me.CfgStato.Out_4_20mA = "---"
                Else
                    Me.CfgStato.Out_4_20mA = CStr(Buffer(22)) & " %"
                End If

                ' ConvTemp takes the two bytes and &H7FFF; an empty result is shown as "---"
                ' instead of a blank.
                Me.CfgStato.Temperatura_Esterna = ConvTemp(Buffer(23), Buffer(24), &H7FFF)
                If Me.CfgStato.Temperatura_Esterna = "" Then Me.CfgStato.Temperatura_Esterna = "---"

                ' Each counter is an unsigned 16-bit little-endian value, low byte first, e.g.
                ' bytes 0x34 and 0x12 give 52 + 18 * 256 = 4660; the range is 0 to 65535.
                Me.CfgStato.ContatoreTempoAttivazione_P1 = CInt(Buffer(25) + Buffer(26) * 256)
                Me.CfgStato.ContatoreTempoAttivazione_P2 = CInt(Buffer(27) + Buffer(28) * 256)
                Me.CfgStato.ContatoreTempoAttivazione_PM = CInt(Buffer(29) + Buffer(30) * 256)
                Me.CfgStato.ContatoreTempoAttivazione_V1 = CInt(Buffer(31) + Buffer(32) * 256)
                Me.CfgStato.ContatoreTempoAttivazione_V2 = CInt(Buffer(33) + Buffer(34) * 256)

                ' Forcings use the same 16-bit little-endian layout at bytes 35 and 36 and are
                ' stored as a number, not decoded into flags here.
                Me.CfgStato.ForzatureAttive = CInt(Buffer(35) + Buffer(36) * 256)

                ' Byte 37 is either a percentage (0 to 100) or one of four two-contact states
                ' coded 224 to 227; any other value shows "---".
                Select Case Buffer(37)
                    Case Is <= 100
                        Me.CfgStato.Out_V1 = CStr(Buffer(37)) & " %"
                    Case Is = 224
                        Me.CfgStato.Out_V1 = "OPEN-OPEN"
                    Case Is = 225
                        Me.CfgStato.Out_V1 = "CLOSED-OPEN"
                    Case Is = 226
                        Me.CfgStato.Out_V1 = "OPEN-CLOSED"
                    Case Is = 227
                        Me.CfgStato.Out_V1 = "CLOSED-CLOSED"
                    Case Else
                        Me.CfgStato.Out_V1 = "---"
                End Select

                ' Byte 38 uses the same coding as byte 37 for output V2.
                Select Case Buffer(38)
                    Case Is <= 100
                        Me.CfgStato.Out_V2 = CStr(Buffer(38)) & " %"
                    Case Is = 224
                        Me.CfgStato.Out_V2 = "OPEN-OPEN"
                    Case Is = 225
                        Me.CfgStato.Out_V2 = "CLOSED-OPEN"
                    Case Is = 226
                        Me.CfgStato.Out_V2 = "OPEN-CLOSED"
                    Case Is = 227
                        Me.CfgStato.Out_V2 = "CLOSED-CLOSED"
                    Case Else
                        Me.CfgStato.Out_V2 = "---"
                End Select


                ' Set points use &H7FFF with Complemento2_2Byte_Dec; an empty result is shown as
                ' "OFF". A number below -30 or above 200 (checked with Val) is shown as "---",
                ' e.g. 250 becomes "---" while -30 and 200 are kept.
                Me.CfgStato.SetPoint_V1 = Complemento2_2Byte_Dec(Buffer(39), Buffer(40), &H7FFF)
                If Me.CfgStato.SetPoint_V1 = "" Then
                    Me.CfgStato.SetPoint_V1 = "OFF"
                ElseIf Val(Me.CfgStato.SetPoint_V1) < -30 OrElse Val(Me.CfgStato.SetPoint_V1) > 200 Then
                    Me.CfgStato.SetPoint_V1 = "---"
                End If

                ' Same two-byte decoding and same -30 to 200 range check as V1, for bytes 41-42,
                ' 43-44 and 45-46.
                Me.CfgStato.SetPoint_V2 = Complemento2_2Byte_Dec(Buffer(41), Buffer(42), &H7FFF)
                If Me.CfgStato.SetPoint_V2 = "" Then
                    Me.CfgStato.SetPoint_V2 = "OFF"
                ElseIf Val(Me.CfgStato.SetPoint_V2) < -30 OrElse Val(Me.CfgStato.SetPoint_V2) > 200 Then
                    Me.CfgStato.SetPoint_V2 = "---"
                End If
                Me.CfgStato.SetPoint_0_10V = Complemento2_2Byte_Dec(Buffer(43), Buffer(44), &H7FFF)
                If Me.CfgStato.SetPoint_0_10V = "" Then
                    Me.CfgStato.SetPoint_0_10V = "OFF"
                ElseIf Val(Me.CfgStato.SetPoint_0_10V) < -30 OrElse Val(Me.CfgStato.SetPoint_0_10V) > 200 Then
                    Me.CfgStato.SetPoint_0_10V = "---"
                End If
                Me.CfgStato.SetPoint_4_20mA = Complemento2_2Byte_Dec(Buffer(45), Buffer(46), &H7FFF)
                If Me.CfgStato.SetPoint_4_20mA = "" Then
                    Me.CfgStato.SetPoint_4_20mA = "OFF"
                ElseIf Val(Me.CfgStato.SetPoint_4_20mA) < -30 OrElse Val(Me.CfgStato.SetPoint_4_20mA) > 200 Then
                    Me.CfgStato.SetPoint_4_20mA = "---"
                End If

                ' Activation temperatures must be decoded after the set points, because an empty
                ' result becomes "error" only when the matching set point is not "OFF"; with the
                ' set point OFF the empty string is left as it is.
                Me.CfgStato.TempAtt_V1 = Complemento2_2Byte_Dec(Buffer(47), Buffer(48), &H7FFF)
                If Me.CfgStato.TempAtt_V1 = "" AndAlso Not Me.CfgStato.SetPoint_V1 = "OFF" Then Me.CfgStato.TempAtt_V1 = "error"

                Me.CfgStato.TempAtt_V2 = Complemento2_2Byte_Dec(Buffer(49), Buffer(50), &H7FFF)
                If Me.CfgStato.TempAtt_V2 = "" AndAlso Not Me.CfgStato.SetPoint_V2 = "OFF" Then Me.CfgStato.TempAtt_V2 = "error"

                Me.CfgStato.TempAtt_0_10V = Complemento2_2Byte_Dec(Buffer(51), Buffer(52), &H7FFF)
                If Me.CfgStato.TempAtt_0_10V = "" AndAlso Not Me.CfgStato.SetPoint_0_10V = "OFF" Then Me.CfgStato.TempAtt_0_10V = "error"

                Me.CfgStato.TempAtt_4_20mA = Complemento2_2Byte_Dec(Buffer(53), Buffer(54), &H7FFF)
                If Me.CfgStato.TempAtt_4_20mA = "" AndAlso Not Me.CfgStato.SetPoint_4_20mA = "OFF" Then Me.CfgStato.TempAtt_4_20mA = "error"

                ' Alarm bits form a 32-bit little-endian word in bytes 55 to 58. The top byte is
                ' multiplied by a Long so that values of 128 or more do not overflow Integer
                ' arithmetic, e.g. byte 58 = 255 adds 4278190080.
                Me.CfgStato.Allarmi = CLng(Buffer(55) + Buffer(56) * 256 + Buffer(57) * 65536 + Buffer(58) * CLng(16777216))

                ' Bytes 59 and 60 are the last status bytes and are stored as raw bytes.
                Me.CfgStato.ProgrammaOrario = Buffer(59) 'Programma Orario
                Me.CfgStato.ImpostazProgOraria = Buffer(60) 'Impostaz. Prog. Oraria

                ' The configuration block follows the status block: Offset is 8 + 60 = 68, so a
                ' field at relative position n is read from Buffer(n + 68), e.g. position 11 is
                ' byte 79.
                If Photo Then
                    'Leggo i valori di configurazione dal buffer letto
                    Dim Offset As Byte = 8 + 60

                    Dim WVersioneFW As String
                    Dim WNomeImpianto As String
                    Dim WRiservato As Byte
                    Dim WLingua As Byte
                    Dim WImpostazIngr As Byte
                    Dim WTipoFunzionam As Byte
                    Dim WSondaExt As Byte
                    Dim WOffsetNTC As Byte
                    Dim WOffsetPT1 As Byte
                    Dim WOffsetPT2 As Byte
                    Dim WOffsetPT3 As Byte
                    Dim WRegistr As Byte
                    Dim WIntervRegistr As Integer
                    Dim WAbilitC_Allarmi As Integer
                    Dim WSoglia_Alm_PT1_min As String
                    Dim WSoglia_Alm_PT1_max As String
                    Dim WSoglia_Alm_PT2_min As String
                    Dim WSoglia_Alm_PT2_max As String
                    Dim WSoglia_Alm_PT3_min As String
                    Dim WSoglia_Alm_PT3_max As String
                    Dim WSoglia_Alm_NTC_min As String
                    Dim WSoglia_Alm_NTC_max As String
                    Dim WSoglia_Alm_0_10V_min As String
                    Dim WSoglia_Alm_0_10V_max As String
                    Dim WSoglia_Alm_4_20mA_min As String
                    Dim WSoglia_Alm_4_20mA_max As String

                    Dim WCntrDatiConfig As Integer

                    Dim WValV_0V As Integer
                    Dim WValV_10V As Integer
                    Dim WVal_4mA As Integer
                    Dim WVal_20mA As Integer

                    ' Firmware revision comes from bytes 79 and 80 via FW_to_String; a nonzero
                    ' byte at position 60 (byte 128) appends " T" and that number, e.g. 3 gives a
                    ' " T3" suffix.
                    WVersioneFW = FW_to_String(Buffer(11 + Offset), Buffer(12 + Offset))
                    If Buffer(60 + Offset) > 0 Then WVersioneFW += " T" & CStr(Buffer(60 + Offset))

                    ' The plant name is 15 bytes starting at byte 81, converted by
                    ' VettByte_to_String.
                    WNomeImpianto = VettByte_to_String(Buffer, 13 + Offset, 15)

                    ' Configuration counter is 16-bit little-endian at bytes 96 and 97.
                    WCntrDatiConfig = CInt(Buffer(28 + Offset) + Buffer(29 + Offset) * 256)


                    WRiservato = Buffer(30 + Offset)
                    WLingua = Buffer(31 + Offset)
                    WSondaExt = Buffer(32 + Offset)
                    ' One byte (101) holds two fields; GetBit is called with different argument
                    ' pairs to pull the input setting and the operating type out of it.
                    WImpostazIngr = GetBit(Buffer(33 + Offset), 0, 4)
                    WTipoFunzionam = GetBit(Buffer(33 + Offset), 5, 5)

                    ' The four scaling values (0V, 10V, 4mA, 20mA) are consecutive two-byte pairs
                    ' from byte 102 to 109, each decoded by Complemento2_2Byte_Int.
                    WValV_0V = Complemento2_2Byte_Int(Buffer(34 + Offset), Buffer(35 + Offset))
                    WValV_10V = Complemento2_2Byte_Int(Buffer(36 + Offset), Buffer(37 + Offset))
                    WVal_4mA = Complemento2_2Byte_Int(Buffer(38 + Offset), Buffer(39 + Offset))
                    WVal_20mA = Complemento2_2Byte_Int(Buffer(40 + Offset), Buffer(41 + Offset))

                    ' The PT thresholds are two-byte values whose minimums sit at positions 42 to
                    ' 47 and maximums much later at positions 83 to 88, e.g. PT1 min uses bytes
                    ' 110-111 and PT1 max bytes 151-152. Min and max are therefore read in pairs
                    ' rather than in buffer order.
                    WSoglia_Alm_PT1_min = GetThreshold2(Buffer(42 + Offset) + Buffer(43 + Offset) * 256, "°C")
                    WSoglia_Alm_PT1_max = GetThreshold2(Buffer(83 + Offset) + Buffer(84 + Offset) * 256, "°C")

                    WSoglia_Alm_PT2_min = GetThreshold2(Buffer(44 + Offset) + Buffer(45 + Offset) * 256, "°C")
                    WSoglia_Alm_PT2_max = GetThreshold2(Buffer(85 + Offset) + Buffer(86 + Offset) * 256, "°C")

                    WSoglia_Alm_PT3_min = GetThreshold2(Buffer(46 + Offset) + Buffer(47 + Offset) * 256, "°C")
                    WSoglia_Alm_PT3_max = GetThreshold2(Buffer(87 + Offset) + Buffer(88 + Offset) * 256, "°C")

                    ' NTC, 0-10V and 4-20mA thresholds are one byte each at positions 48 to 53 and
                    ' go through GetThreshold instead of GetThreshold2, with "°C" or "%" as the
                    ' unit.
                    WSoglia_Alm_NTC_min = GetThreshold(Buffer(48 + Offset), "°C")
                    WSoglia_Alm_NTC_max = GetThreshold(Buffer(49 + Offset), "°C")

                    WSoglia_Alm_0_10V_min = GetThreshold(Buffer(50 + Offset), "%")
                    WSoglia_Alm_0_10V_max = GetThreshold(Buffer(51 + Offset), "%")

                    WSoglia_Alm_4_20mA_min = GetThreshold(Buffer(52 + Offset), "%")
                    WSoglia_Alm_4_20mA_max = GetThreshold(Buffer(53 + Offset), "%")

                    ' Alarm enable flags are a 16-bit little-endian word at bytes 122 and 123.
                    WAbilitC_Allarmi = (Buffer(54 + Offset) + Buffer(55 + Offset) * 256)

                    ' The four offsets are kept as raw bytes here and converted to signed values
                    ' with Complemento2_1Byte_Dec only when stored below.
                    WOffsetNTC = Buffer(56 + Offset)
                    WOffsetPT1 = Buffer(57 + Offset)
                    WOffsetPT2 = Buffer(58 + Offset)
                    WOffsetPT3 = Buffer(59 + Offset)

                    ' Only after every field is decoded into locals are they written to
                    ' CfgStato.DatiConfGen, overwriting what was taken from CfgGen at the start of
                    ' the board branch.
                    Me.CfgStato.DatiConfGen.RevFW = WVersioneFW
                    Me.CfgStato.DatiConfGen.Locazione = WNomeImpianto
                    Me.CfgStato.DatiConfGen.ContatoreConfig = WCntrDatiConfig
                    Me.CfgStato.DatiConfGen.Lingua = WLingua
                    Me.CfgStato.DatiConfGen.SondaExt = WSondaExt
                    Me.CfgStato.DatiConfGen.ImpostazioneIngressi = WImpostazIngr
                    Me.CfgStato.DatiConfGen.TipoFunzionamento = WTipoFunzionam

                    Me.CfgStato.DatiConfGen.Valore_0V = WValV_0V
                    Me.CfgStato.DatiConfGen.Valore_10V = WValV_10V
                    Me.CfgStato.DatiConfGen.Valore_4mA = WVal_4mA
                    Me.CfgStato.DatiConfGen.Valore_20mA = WVal_20mA

                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT1_min = WSoglia_Alm_PT1_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT1_max = WSoglia_Alm_PT1_max

                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT2_min = WSoglia_Alm_PT2_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT2_max = WSoglia_Alm_PT2_max

                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT3_min = WSoglia_Alm_PT3_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_PT3_max = WSoglia_Alm_PT3_max

                    Me.CfgStato.DatiConfGen.Soglia_Alm_NTC_min = WSoglia_Alm_NTC_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_NTC_max = WSoglia_Alm_NTC_max

                    Me.CfgStato.DatiConfGen.Soglia_Alm_0_10V_min = WSoglia_Alm_0_10V_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_0_10V_max = WSoglia_Alm_0_10V_max

                    Me.CfgStato.DatiConfGen.Soglia_Alm_4_20mA_min = WSoglia_Alm_4_20mA_min
                    Me.CfgStato.DatiConfGen.Soglia_Alm_4_20mA_max = WSoglia_Alm_4_20mA_max

                    Me.CfgStato.DatiConfGen.AbilitazSMS_Alm = WAbilitC_Allarmi

                    ' Each offset byte is treated as a one-byte two's complement value by
                    ' Complemento2_1Byte_Dec before being stored.
                    Me.CfgStato.DatiConfGen.OffsetNTC = Complemento2_1Byte_Dec(WOffsetNTC)
                    Me.CfgStato.DatiConfGen.OffsetPT1 = Complemento2_1Byte_Dec(WOffsetPT1)
                    Me.CfgStato.DatiConfGen.OffsetPT2 = Complemento2_1Byte_Dec(WOffsetPT2)
                    Me.CfgStato.DatiConfGen.OffsetPT3 = Complemento2_1Byte_Dec(WOffsetPT3)

                    ' Logging flag is at position 61 (byte 129); its interval is a 16-bit
                    ' little-endian value at positions 81 and 82 (bytes 149 and 150), after the
                    ' per-input alarm block.
                    Me.CfgStato.DatiConfGen.Registrazione = Buffer(61 + Offset)
                    Me.CfgStato.DatiConfGen.Int_Registrazioni = Buffer(81 + Offset) + Buffer(82 + Offset) * 256

                    ' Each input has three consecutive alarm bytes (flags, digital-input setting,
                    ' delay), starting at position 63 for PT1 and going up by three per input,
                    ' through position 80 for 4-20mA.
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_PT1 = Buffer(63 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT1 = Buffer(64 + Offset)
                    ' The And mask clears one bit of the digital-input setting and keeps all
                    ' others. The cleared bit matches the input's place in the sequence: bit 0 for
                    ' PT1, bit 1 for PT2, bit 2 for PT3, bit 3 for NTC and bit 4 for 0-10V, e.g.
                    ' PT2 value 7 becomes 5.
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT1 = Me.CfgStato.DatiConfGen.Alm_InDgt_PT1 And &HFFFFFFFFFFFFFFFE
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_PT1 = Buffer(65 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_PT2 = Buffer(66 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT2 = Buffer(67 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT2 = Me.CfgStato.DatiConfGen.Alm_InDgt_PT2 And &HFFFFFFFFFFFFFFFD
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_PT2 = Buffer(68 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_PT3 = Buffer(69 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT3 = Buffer(70 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_PT3 = Me.CfgStato.DatiConfGen.Alm_InDgt_PT3 And &HFFFFFFFFFFFFFFFB
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_PT3 = Buffer(71 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_NTC = Buffer(72 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_NTC = Buffer(73 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_NTC = Me.CfgStato.DatiConfGen.Alm_InDgt_NTC And &HFFFFFFFFFFFFFFF7
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_NTC = Buffer(74 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_0_10V = Buffer(75 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_0_10V = Buffer(76 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_0_10V = Me.CfgStato.DatiConfGen.Alm_InDgt_0_10V And &HFFFFFFFFFFFFFFEF
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_0_10V = Buffer(77 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_FlagVari_4_20mA = Buffer(78 + Offset)
                    Me.CfgStato.DatiConfGen.Alm_InDgt_4_20mA = Buffer(79 + Offset)
                    ' Position 80 (byte 148) is the last alarm byte read; together with the
                    ' interval at 81-82 and the PT maximums at 83-88, it makes byte 156 the
                    ' highest index used, matching the 157-byte padding above.
                    Me.CfgStato.DatiConfGen.Alm_Ritardo_4_20mA = Buffer(80 + Offset)

                End If

        End Select

    End Sub


#End Region

End Class
