' LoadCfgGenFrom fills the shared CfgGen settings from one of three places, chosen by a source
' string: the first row of the DS_Row_CfgGen data, the first frame held in Seriale.DatiRX, or the
' controls on this form. Each frame from the board carries a four-byte header and then one of
' three blocks: general settings and alarms, input descriptions and units, or output descriptions.
' A single call decodes only the block named in that frame's header, so it takes three calls with
' three different frames to load the whole configuration from the board. The form path turns check
' boxes into bitmasks and copies values from controls, using the same bit positions the board path
' reads. Each path writes only the CfgGen fields it handles. Fields a path leaves alone keep
' whatever an earlier call put there.
Imports System.Data.SqlServerCe

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region " ROUTINES BOARD "


    ''' <summary>
    ''' Picks the source by exact, case-sensitive match on "DB", "BOARD" or "FORM". Any other string
    ''' matches no Case, so the call returns and CfgGen stays unchanged.
    ''' </summary>
    Public Sub LoadCfgGenFrom(ByVal Source As String, Optional ByVal Blocco As Byte = Nothing)


        Select Case Source
            Case "DB"

                'CONFIGURAZIONE GENERALE
                CfgGen.IndSlave1 = DS_Row_CfgGen.Item(0).IndSlave1
                ' The database path copies every field from row 0 of DS_Row_CfgGen. Item(0) throws
                ' when the table has no rows, so a row must be loaded before this path runs. The
                ' column names differ slightly from the CfgGen names, for example Valore0V against
                ' Valore_0V and Int_Registrazione against Int_Registrazioni. Any rename must be
                ' made on both sides.
                CfgGen.IndSlave2 = DS_Row_CfgGen.Item(0).IndSlave2
                CfgGen.Matricola = DS_Row_CfgGen.Item(0).Matricola
                CfgGen.ContatoreConfig = DS_Row_CfgGen.Item(0).ContatoreConfig
                CfgGen.RevFW = DS_Row_CfgGen.Item(0).RevFW
                CfgGen.Locazione = DS_Row_CfgGen.Item(0).Locazione
                CfgGen.Lingua = DS_Row_CfgGen.Item(0).Lingua
                CfgGen.SondaExt = DS_Row_CfgGen.Item(0).SondaExt

                CfgGen.TipoFunzionamento = DS_Row_CfgGen.Item(0).TipoFunzionamento
                CfgGen.ImpostazioneIngressi = DS_Row_CfgGen.Item(0).ImpostazioneIngressi
                ' The four scaling values are copied as stored. In the board path, by contrast,
                ' the raw words are divided by 10 before they reach CfgGen.
                CfgGen.Valore_0V = DS_Row_CfgGen.Item(0).Valore0V
                CfgGen.Valore_10V = DS_Row_CfgGen.Item(0).Valore10V
                CfgGen.Valore_4mA = DS_Row_CfgGen.Item(0).Valore4mA
                CfgGen.Valore_20mA = DS_Row_CfgGen.Item(0).Valore20mA

                ' The thresholds are copied as whatever the row holds. The board path builds them
                ' as strings through GetThreshold2 and GetThreshold, and the form path builds them
                ' from control text.
                CfgGen.Soglia_Alm_PT1_min = DS_Row_CfgGen.Item(0).Soglia_Alm_PT1_min
                CfgGen.Soglia_Alm_PT1_max = DS_Row_CfgGen.Item(0).Soglia_Alm_PT1_max
                CfgGen.Soglia_Alm_PT2_min = DS_Row_CfgGen.Item(0).Soglia_Alm_PT2_min
                CfgGen.Soglia_Alm_PT2_max = DS_Row_CfgGen.Item(0).Soglia_Alm_PT2_max
                CfgGen.Soglia_Alm_PT3_min = DS_Row_CfgGen.Item(0).Soglia_Alm_PT3_min
                CfgGen.Soglia_Alm_PT3_max = DS_Row_CfgGen.Item(0).Soglia_Alm_PT3_max
                CfgGen.Soglia_Alm_NTC_min = DS_Row_CfgGen.Item(0).Soglia_Alm_NTC_min
                CfgGen.Soglia_Alm_NTC_max = DS_Row_CfgGen.Item(0).Soglia_Alm_NTC_max
                CfgGen.Soglia_Alm_0_10V_min = DS_Row_CfgGen.Item(0).Soglia_Alm_0_10V_min
                CfgGen.Soglia_Alm_0_10V_max = DS_Row_CfgGen.Item(0).Soglia_Alm_0_10V_max
                CfgGen.Soglia_Alm_4_20mA_min = DS_Row_CfgGen.Item(0).Soglia_Alm_4_20mA_min
                CfgGen.Soglia_Alm_4_20mA_max = DS_Row_CfgGen.Item(0).Soglia_Alm_4_20mA_max

                ' This is a 16-bit mask of SMS enables, with one bit per alarm. The form path sets
                ' its bits one by one; see the check boxes further down for the layout.
                CfgGen.AbilitazSMS_Alm = DS_Row_CfgGen.Item(0).AbilitazSMS_Alm

                CfgGen.OffsetNTC = DS_Row_CfgGen.Item(0).OffsetNTC
                CfgGen.OffsetPT1 = DS_Row_CfgGen.Item(0).OffsetPT1
                CfgGen.OffsetPT2 = DS_Row_CfgGen.Item(0).OffsetPT2
                CfgGen.OffsetPT3 = DS_Row_CfgGen.Item(0).OffsetPT3


                CfgGen.Registrazione = DS_Row_CfgGen.Item(0).Registrazione
                CfgGen.Int_Registrazioni = DS_Row_CfgGen.Item(0).Int_Registrazione

                'CONFIGURAZIONE ALLARMI

                CfgGen.Alm_FlagVari_PT1 = DS_Row_CfgGen.Item(0).Alm_FlagVari_PT1
                ' Each of the six inputs has three alarm fields: variation flags, a digital-input
                ' mask and a delay. The same three fields come from three consecutive bytes in
                ' board block 0.
                CfgGen.Alm_InDgt_PT1 = DS_Row_CfgGen.Item(0).Alm_InDgt_PT1
                CfgGen.Alm_Ritardo_PT1 = DS_Row_CfgGen.Item(0).Alm_Ritardo_PT1

                CfgGen.Alm_FlagVari_PT2 = DS_Row_CfgGen.Item(0).Alm_FlagVari_PT2
                CfgGen.Alm_InDgt_PT2 = DS_Row_CfgGen.Item(0).Alm_InDgt_PT2
                CfgGen.Alm_Ritardo_PT2 = DS_Row_CfgGen.Item(0).Alm_Ritardo_PT2

                CfgGen.Alm_FlagVari_PT3 = DS_Row_CfgGen.Item(0).Alm_FlagVari_PT3
                CfgGen.Alm_InDgt_PT3 = DS_Row_CfgGen.Item(0).Alm_InDgt_PT3
                CfgGen.Alm_Ritardo_PT3 = DS_Row_CfgGen.Item(0).Alm_Ritardo_PT3

                CfgGen.Alm_FlagVari_NTC = DS_Row_CfgGen.Item(0).Alm_FlagVari_NTC
                CfgGen.Alm_InDgt_NTC = DS_Row_CfgGen.Item(0).Alm_InDgt_NTC
                CfgGen.Alm_Ritardo_NTC = DS_Row_CfgGen.Item(0).Alm_Ritardo_NTC

                CfgGen.Alm_FlagVari_0_10V = DS_Row_CfgGen.Item(0).Alm_FlagVari_0_10V
                CfgGen.Alm_InDgt_0_10V = DS_Row_CfgGen.Item(0).Alm_InDgt_0_10V
                CfgGen.Alm_Ritardo_0_10V = DS_Row_CfgGen.Item(0).Alm_Ritardo_0_10V

                CfgGen.Alm_FlagVari_4_20mA = DS_Row_CfgGen.Item(0).Alm_FlagVari_4_20mA
                CfgGen.Alm_InDgt_4_20mA = DS_Row_CfgGen.Item(0).Alm_InDgt_4_20mA
                CfgGen.Alm_Ritardo_4_20mA = DS_Row_CfgGen.Item(0).Alm_Ritardo_4_20mA

                'DESCRIZIONI
                CfgGen.DescrizioneInPT1 = DS_Row_CfgGen.Item(0).Descr_In_PT1
                CfgGen.DescrizioneInPT2 = DS_Row_CfgGen.Item(0).Descr_In_PT2
                CfgGen.DescrizioneInPT3 = DS_Row_CfgGen.Item(0).Descr_In_PT3
                CfgGen.DescrizioneInNTC = DS_Row_CfgGen.Item(0).Descr_In_NTC
                CfgGen.DescrizioneIn0_10V = DS_Row_CfgGen.Item(0).Descr_In_0_10V
                CfgGen.DescrizioneIn4_20mA = DS_Row_CfgGen.Item(0).Descr_In_4_20mA

                'UNITA' DI MISURA
                CfgGen.UM_PT1 = DS_Row_CfgGen.Item(0).UnitaMisura_PT1
                CfgGen.UM_PT2 = DS_Row_CfgGen.Item(0).UnitaMisura_PT2
                CfgGen.UM_PT3 = DS_Row_CfgGen.Item(0).UnitaMisura_PT3
                CfgGen.UM_NTC = DS_Row_CfgGen.Item(0).UnitaMisura_NTC
                CfgGen.UM_0_10V = DS_Row_CfgGen.Item(0).UnitaMisura_0_10V
                CfgGen.UM_4_20mA = DS_Row_CfgGen.Item(0).UnitaMisura_4_20mA

                'DESCRIZIONE USCITE
                CfgGen.DescrizioneOutP1 = DS_Row_CfgGen.Item(0).DescrOut_P1
                CfgGen.DescrizioneOutP2 = DS_Row_CfgGen.Item(0).DescrOut_P2
                CfgGen.DescrizioneOutPM = DS_Row_CfgGen.Item(0).DescrOut_PM
                CfgGen.DescrizioneOutV1 = DS_Row_CfgGen.Item(0).DescrOut_V1
                CfgGen.DescrizioneOutV2 = DS_Row_CfgGen.Item(0).DescrOut_V2
                CfgGen.DescrizioneOut0_10V = DS_Row_CfgGen.Item(0).DescrOut_0_10V
                CfgGen.DescrizioneOut4_20mA = DS_Row_CfgGen.Item(0).DescrOut_4_20mA


            ' The board path reads the first received frame. Bytes 0 to 3 are the header: first
            ' address, command, second address and block number. Data for the block starts at byte
            ' 4.
            Case "BOARD"
                Dim Block As Byte
                Dim IndMex1 As Byte, IndMex2 As Byte
                Dim Comando As Byte
                Dim AbilitazSMS As Integer
                Dim ContatoreCfg As Integer
                Dim ImpIngressi As Byte
                Dim LinguaRx As Byte
                Dim Dato30 As Byte
                Dim StrLocazione As String
                Dim StrMatricola As String
                Dim OffNTC As Byte
                Dim OffPT1 As Byte
                Dim OffPT2 As Byte
                Dim OffPT3 As Byte
                Dim StrRevFW As String
                Dim Soglia0_10VMax As String
                Dim Soglia0_10VMin As String
                Dim Soglia4_20mAMax As String
                Dim Soglia4_20mAMin As String
                Dim SogliaNTCMax As String
                Dim SogliaNTCMin As String
                Dim SogliaPT1Max As String
                Dim SogliaPT1Min As String
                Dim SogliaPT2Max As String
                Dim SogliaPT2Min As String
                Dim SogliaPT3Max As String
                Dim SogliaPT3Min As String

                Dim SondaExtRx As Byte
                Dim TipoFunz As Byte
                Dim Val0V As Integer
                Dim Val10V As Integer
                Dim Val20mA As Integer
                Dim Val4mA As Integer
                Dim DescrIn0_10V As String
                Dim DescrIn4_20mA As String
                Dim DescrInNTC As String
                Dim DescrInPT1 As String
                Dim DescrInPT2 As String
                Dim DescrInPT3 As String
                Dim Um0_10V As String
                Dim Um4_20mA As String
                Dim UmNTC As String
                Dim UmPT1 As String
                Dim UmPT2 As String
                Dim UmPT3 As String
                Dim DescrOut0_10V As String
                Dim DescrOut4_20mA As String
                Dim DescrOutP1 As String
                Dim DescrOutP2 As String
                Dim DescrOutPM As String
                Dim DescrOutV1 As String
                Dim DescrOutV2 As String


                ' DirectCast throws InvalidCastException if item 0 is not a Byte array. The four
                ' header bytes are indexed before any padding happens, so a frame shorter than 4
                ' bytes throws IndexOutOfRangeException.
                Dim VettRX_DatiBlocco() As Byte = DirectCast(Seriale.DatiRX.Item(0), Byte())

                IndMex1 = VettRX_DatiBlocco(0)
                Comando = VettRX_DatiBlocco(1)
                IndMex2 = VettRX_DatiBlocco(2)
                Block = VettRX_DatiBlocco(3)

                ' Both slave addresses are stored for every frame, whatever block it carries. That
                ' includes block numbers the Select below does not handle.
                CfgGen.IndSlave1 = IndMex1
                CfgGen.IndSlave2 = IndMex2

                ' Only blocks 0, 1 and 2 are decoded. Any other block number leaves everything
                ' except the two addresses untouched.
                Select Case Block
                    Case 0

                        ' ReDim Preserve pads a short frame with zero bytes up to index 88, the
                        ' highest index block 0 reads. A truncated frame then decodes its missing
                        ' fields as zero instead of throwing. For example, a 70-byte frame yields
                        ' zero thresholds from bytes 83 to 88.
                        If VettRX_DatiBlocco.Length < 89 Then
                            ReDim Preserve VettRX_DatiBlocco(88)
                        End If

                        ' Takes 7 bytes from offset 4, which is bytes 4 to 10. The location below
                        ' takes 15 bytes from offset 13, which is bytes 13 to 27. Together with
                        ' the firmware bytes at 11 and 12, these fields sit back to back up to the
                        ' counter at byte 28.
                        StrMatricola = Functions.VettByte_to_String(VettRX_DatiBlocco, 4, 7)

                        StrRevFW = Functions.FW_to_string(VettRX_DatiBlocco(11), VettRX_DatiBlocco(12))
                        ' A non-zero byte 60 adds a suffix to the revision text. For example, byte
                        ' 60 = 3 turns the text from FW_to_string into that text followed by "
                        ' T3". A zero byte adds nothing.
                        If VettRX_DatiBlocco(60) > 0 Then StrRevFW = StrRevFW & " T" & VettRX_DatiBlocco(60)

                        StrLocazione = Functions.VettByte_to_String(VettRX_DatiBlocco, 13, 15)

                        ' This is a little-endian 16-bit value, low byte first. For example, bytes
                        ' 0x34 and 0x12 give 52 + 18 × 256 = 4660. The SMS mask and the recording
                        ' interval below use the same layout.
                        ContatoreCfg = VettRX_DatiBlocco(28) + (VettRX_DatiBlocco(29) * 256)
                        Dato30 = VettRX_DatiBlocco(30)
                        LinguaRx = VettRX_DatiBlocco(31)
                        SondaExtRx = VettRX_DatiBlocco(32)
                        ' Byte 33 is shared by two settings. GetBit is called on it with the range
                        ' 0 to 4 for the input settings and 5 to 5 for the operating type. The
                        ' form path builds the input settings as five bits, 1 to 16, one per
                        ' input.
                        ImpIngressi = Functions.GetBit(VettRX_DatiBlocco(33), 0, 4)

                        TipoFunz = Functions.GetBit(VettRX_DatiBlocco(33), 5, 5)

                        ' Each scaling value is a two-byte pair, bytes 34 to 41, passed to
                        ' Complemento2_2Byte_Int. The result is divided by 10 when it is stored
                        ' below.
                        Val0V = Functions.Complemento2_2Byte_Int(VettRX_DatiBlocco(34), VettRX_DatiBlocco(35))
                        Val10V = Functions.Complemento2_2Byte_Int(VettRX_DatiBlocco(36), VettRX_DatiBlocco(37))
                        Val4mA = Functions.Complemento2_2Byte_Int(VettRX_DatiBlocco(38), VettRX_DatiBlocco(39))
                        Val20mA = Functions.Complemento2_2Byte_Int(VettRX_DatiBlocco(40), VettRX_DatiBlocco(41))

                        ' The three PT probes use two-byte thresholds. Their minimums sit at bytes
                        ' 42 to 47 and their maximums at bytes 83 to 88, at the end of the block,
                        ' apart from the minimums. The max reads set the padding length of 89 used
                        ' above.
                        SogliaPT1Min = Functions.GetThreshold2(VettRX_DatiBlocco(42) + VettRX_DatiBlocco(43) * 256, "°C")
                        SogliaPT1Max = Functions.GetThreshold2(VettRX_DatiBlocco(83) + VettRX_DatiBlocco(84) * 256, "°C")
                        SogliaPT2Min = Functions.GetThreshold2(VettRX_DatiBlocco(44) + VettRX_DatiBlocco(45) * 256, "°C")
                        SogliaPT2Max = Functions.GetThreshold2(VettRX_DatiBlocco(85) + VettRX_DatiBlocco(86) * 256, "°C")

                        SogliaPT3Min = Functions.GetThreshold2(VettRX_DatiBlocco(46) + VettRX_DatiBlocco(47) * 256, "°C")
                        SogliaPT3Max = Functions.GetThreshold2(VettRX_DatiBlocco(87) + VettRX_DatiBlocco(88) * 256, "°C")
                        ' The NTC, 0-10V and 4-20mA thresholds are single bytes, 48 to 53. They go
                        ' through GetThreshold rather than GetThreshold2, with "°C" for NTC and
                        ' "%" for the two analog inputs.
                        SogliaNTCMin = Functions.GetThreshold(VettRX_DatiBlocco(48), "°C")
                        SogliaNTCMax = Functions.GetThreshold(VettRX_DatiBlocco(49), "°C")
                        Soglia0_10VMin = Functions.GetThreshold(VettRX_DatiBlocco(50), "%")
                        Soglia0_10VMax = Functions.GetThreshold(VettRX_DatiBlocco(51), "%")
                        Soglia4_20mAMin = Functions.GetThreshold(VettRX_DatiBlocco(52), "%")
                        Soglia4_20mAMax = Functions.GetThreshold(VettRX_DatiBlocco(53), "%")


                        AbilitazSMS = VettRX_DatiBlocco(54) + (VettRX_DatiBlocco(55) * 256)

                        ' The four offsets are single raw bytes, 56 to 59. They are converted by
                        ' Complemento2_1Byte_Dec when stored below, rather than assigned directly.
                        OffNTC = VettRX_DatiBlocco(56)
                        OffPT1 = VettRX_DatiBlocco(57)
                        OffPT2 = VettRX_DatiBlocco(58)
                        OffPT3 = VettRX_DatiBlocco(59)

                        'LOAD CFG GEN
                        CfgGen.Matricola = StrMatricola
                        CfgGen.RevFW = StrRevFW
                        CfgGen.Locazione = StrLocazione
                        CfgGen.ContatoreConfig = ContatoreCfg
                        CfgGen.Lingua = LinguaRx

                        CfgGen.SondaExt = SondaExtRx
                        CfgGen.ImpostazioneIngressi = ImpIngressi
                        CfgGen.TipoFunzionamento = TipoFunz
                        ' Divides the decoded word by 10 before storing it. For example, a decoded
                        ' 125 is assigned as 125 / 10 = 12.5. The form path assigns its numeric
                        ' up-down values with no such scaling.
                        CfgGen.Valore_0V = Val0V / 10
                        CfgGen.Valore_10V = Val10V / 10
                        CfgGen.Valore_4mA = Val4mA / 10
                        CfgGen.Valore_20mA = Val20mA / 10

                        CfgGen.Soglia_Alm_PT1_min = SogliaPT1Min
                        CfgGen.Soglia_Alm_PT1_max = SogliaPT1Max
                        CfgGen.Soglia_Alm_PT2_min = SogliaPT2Min
                        CfgGen.Soglia_Alm_PT2_max = SogliaPT2Max
                        CfgGen.Soglia_Alm_PT3_min = SogliaPT3Min
                        CfgGen.Soglia_Alm_PT3_max = SogliaPT3Max
                        CfgGen.Soglia_Alm_NTC_min = SogliaNTCMin
                        CfgGen.Soglia_Alm_NTC_max = SogliaNTCMax
                        CfgGen.Soglia_Alm_0_10V_min = Soglia0_10VMin
                        CfgGen.Soglia_Alm_0_10V_max = Soglia0_10VMax
                        CfgGen.Soglia_Alm_4_20mA_min = Soglia4_20mAMin
                        CfgGen.Soglia_Alm_4_20mA_max = Soglia4_20mAMax
                        CfgGen.AbilitazSMS_Alm = AbilitazSMS

                        CfgGen.OffsetNTC = Functions.Complemento2_1Byte_Dec(OffNTC)
                        CfgGen.OffsetPT1 = Functions.Complemento2_1Byte_Dec(OffPT1)
                        CfgGen.OffsetPT2 = Functions.Complemento2_1Byte_Dec(OffPT2)
                        CfgGen.OffsetPT3 = Functions.Complemento2_1Byte_Dec(OffPT3)

                        ' The recording flags come straight from byte 61. The form path builds
                        ' this value with only bit 1 (value 2) possibly set.
                        CfgGen.Registrazione = VettRX_DatiBlocco(61)

                        ' The recording interval is a little-endian word in bytes 81 and 82. The
                        ' form path fills the same field from hours × 60 + minutes.
                        CfgGen.Int_Registrazioni = VettRX_DatiBlocco(81) + (VettRX_DatiBlocco(82) * 256)

                        'LOAD CFG ALM
                        CfgGen.Alm_FlagVari_PT1 = VettRX_DatiBlocco(63)
                        ' Each input's alarm data is three consecutive bytes: flags, digital-input
                        ' mask and delay. They cover bytes 63 to 80 for PT1, PT2, PT3, NTC, 0-10V
                        ' and 4-20mA in that order.
                        CfgGen.Alm_InDgt_PT1 = VettRX_DatiBlocco(64)
                        ' Clears bit 0 in PT1's digital-input mask, whatever the board sent. PT2,
                        ' PT3, NTC and 0-10V below clear bits 1, 2, 3 and 4 in their own masks.
                        ' For example, a received 0x1F for PT2 is stored as 0x1D.
                        CfgGen.Alm_InDgt_PT1 = CfgGen.Alm_InDgt_PT1 And Not 1UL
                        CfgGen.Alm_Ritardo_PT1 = VettRX_DatiBlocco(65)

                        CfgGen.Alm_FlagVari_PT2 = VettRX_DatiBlocco(66)
                        CfgGen.Alm_InDgt_PT2 = VettRX_DatiBlocco(67)
                        CfgGen.Alm_InDgt_PT2 = CfgGen.Alm_InDgt_PT2 And Not 2UL
                        CfgGen.Alm_Ritardo_PT2 = VettRX_DatiBlocco(68)

                        CfgGen.Alm_FlagVari_PT3 = VettRX_DatiBlocco(69)
                        CfgGen.Alm_InDgt_PT3 = VettRX_DatiBlocco(70)
                        CfgGen.Alm_InDgt_PT3 = CfgGen.Alm_InDgt_PT3 And Not 4UL
                        CfgGen.Alm_Ritardo_PT3 = VettRX_DatiBlocco(71)

                        CfgGen.Alm_FlagVari_NTC = VettRX_DatiBlocco(72)
                        CfgGen.Alm_InDgt_NTC = VettRX_DatiBlocco(73)
                        CfgGen.Alm_InDgt_NTC = CfgGen.Alm_InDgt_NTC And Not 8UL
                        CfgGen.Alm_Ritardo_NTC = VettRX_DatiBlocco(74)

                        CfgGen.Alm_FlagVari_0_10V = VettRX_DatiBlocco(75)
                        CfgGen.Alm_InDgt_0_10V = VettRX_DatiBlocco(76)
                        CfgGen.Alm_InDgt_0_10V = CfgGen.Alm_InDgt_0_10V And Not 16UL
                        CfgGen.Alm_Ritardo_0_10V = VettRX_DatiBlocco(77)

                        CfgGen.Alm_FlagVari_4_20mA = VettRX_DatiBlocco(78)
                        CfgGen.Alm_InDgt_4_20mA = VettRX_DatiBlocco(79)
                        ' The 4-20mA mask is stored exactly as received, with no bit cleared.
                        CfgGen.Alm_Ritardo_4_20mA = VettRX_DatiBlocco(80)

                    Case 1
                        ' ReDim pads block 1 to 148 bytes, indices 0 to 147. That is the end of
                        ' the last unit field, which starts at 138 and runs for 10 bytes.
                        If VettRX_DatiBlocco.Length < 148 Then
                            ReDim Preserve VettRX_DatiBlocco(147)
                        End If


                        ' Block 1 layout: six 14-byte input descriptions at offsets 4, 18, 32, 46,
                        ' 60 and 74, ending at byte 87. They are followed by six 10-byte unit
                        ' strings from 88 to 147.
                        DescrInPT1 = Functions.VettByte_to_String(VettRX_DatiBlocco, 4, 14)
                        DescrInPT2 = Functions.VettByte_to_String(VettRX_DatiBlocco, 18, 14)
                        DescrInPT3 = Functions.VettByte_to_String(VettRX_DatiBlocco, 32, 14)

                        DescrInNTC = Functions.VettByte_to_String(VettRX_DatiBlocco, 46, 14)

                        DescrIn0_10V = Functions.VettByte_to_String(VettRX_DatiBlocco, 60, 14)
                        DescrIn4_20mA = Functions.VettByte_to_String(VettRX_DatiBlocco, 74, 14)


                        UmPT1 = Functions.VettByte_to_String(VettRX_DatiBlocco, 88, 10)
                        UmPT2 = Functions.VettByte_to_String(VettRX_DatiBlocco, 98, 10)
                        UmPT3 = Functions.VettByte_to_String(VettRX_DatiBlocco, 108, 10)
                        UmNTC = Functions.VettByte_to_String(VettRX_DatiBlocco, 118, 10)
                        Um0_10V = Functions.VettByte_to_String(VettRX_DatiBlocco, 128, 10)
                        Um4_20mA = Functions.VettByte_to_String(VettRX_DatiBlocco, 138, 10)


                        'load cfg gen
                        CfgGen.DescrizioneInPT1 = DescrInPT1
                        ' Block 1 updates only descriptions and units. Settings from block 0 stay
                        ' as they were.
                        CfgGen.DescrizioneInPT2 = DescrInPT2
                        CfgGen.DescrizioneInPT3 = DescrInPT3
                        CfgGen.DescrizioneInNTC = DescrInNTC
                        CfgGen.DescrizioneIn0_10V = DescrIn0_10V
                        CfgGen.DescrizioneIn4_20mA = DescrIn4_20mA

                        CfgGen.UM_PT1 = UmPT1
                        CfgGen.UM_PT2 = UmPT2
                        CfgGen.UM_PT3 = UmPT3
                        CfgGen.UM_NTC = UmNTC
                        CfgGen.UM_0_10V = Um0_10V
                        CfgGen.UM_4_20mA = Um4_20mA

                    Case 2
                        ' Block 2 holds seven 14-byte output descriptions at offsets 4 to 88. That
                        ' is why the frame is padded to 102 bytes, indices 0 to 101.
                        If VettRX_DatiBlocco.Length < 102 Then
                            ReDim Preserve VettRX_DatiBlocco(101)
                        End If

                        ' These are the output descriptions in the order P1, P2, PM, V1, V2, 0-10V
                        ' and 4-20mA. The form path fills the same seven fields from its text
                        ' boxes.
                        DescrOutP1 = Functions.VettByte_to_String(VettRX_DatiBlocco, 4, 14)
                        DescrOutP2 = Functions.VettByte_to_String(VettRX_DatiBlocco, 18, 14)
                        DescrOutPM = Functions.VettByte_to_String(VettRX_DatiBlocco, 32, 14)

                        DescrOutV1 = Functions.VettByte_to_String(VettRX_DatiBlocco, 46, 14)

                        DescrOutV2 = Functions.VettByte_to_String(VettRX_DatiBlocco, 60, 14)
                        DescrOut0_10V = Functions.VettByte_to_String(VettRX_DatiBlocco, 74, 14)
                        DescrOut4_20mA = Functions.VettByte_to_String(VettRX_DatiBlocco, 88, 14)
                        'load cfg gen 
                        CfgGen.DescrizioneOutP1 = DescrOutP1
                        CfgGen.DescrizioneOutP2 = DescrOutP2
                        CfgGen.DescrizioneOutPM = DescrOutPM
                        CfgGen.DescrizioneOutV1 = DescrOutV1
                        CfgGen.DescrizioneOutV2 = DescrOutV2
                        CfgGen.DescrizioneOut0_10V = DescrOut0_10V
                        CfgGen.DescrizioneOut4_20mA = DescrOut4_20mA

                End Select

            ' The form path never sets IndSlave1, IndSlave2, Matricola, RevFW or ContatoreConfig.
            ' Those keep the values from the last DB or board load.
            Case "FORM"

                CfgGen.Locazione = TB_Loc.Text
                ' SelectedIndex is stored as the value. A DomainUpDown with nothing selected
                ' returns -1, and that value would be stored.
                CfgGen.Lingua = DUD_Lingua.SelectedIndex

                CfgGen.SondaExt = DUD_SondaExt.SelectedIndex


                'IMPOSTAZIONE INGRESSI 
                CfgGen.ImpostazioneIngressi = 0
                ' The value is rebuilt from zero, one bit per input: I1 = 1, I2 = 2, I3 = 4, I4 =
                ' 8, I5 = 16. For example, with only I1 and I3 set to A the result is 1 Or 4 = 5.
                If RB_I1_A.Checked = True Then CfgGen.ImpostazioneIngressi = CfgGen.ImpostazioneIngressi Or 1
                If RB_I2_A.Checked = True Then CfgGen.ImpostazioneIngressi = CfgGen.ImpostazioneIngressi Or 2
                If RB_I3_A.Checked = True Then CfgGen.ImpostazioneIngressi = CfgGen.ImpostazioneIngressi Or 4
                If RB_I4_A.Checked = True Then CfgGen.ImpostazioneIngressi = CfgGen.ImpostazioneIngressi Or 8
                If RB_I5_A.Checked = True Then CfgGen.ImpostazioneIngressi = CfgGen.ImpostazioneIngressi Or 16

                'TIPO DI FUNZIONAMENTO 
                If Button_Funz_OFF.Enabled = True Then
                    ' Only bit 0 of the operating type depends on the form. It is set while
                    ' Button_Funz_OFF is enabled and cleared otherwise, and the other bits keep
                    ' their current values.
                    CfgGen.TipoFunzionamento = CfgGen.TipoFunzionamento Or 1
                Else
                    CfgGen.TipoFunzionamento = CfgGen.TipoFunzionamento And (&HFE)
                End If

                ' The up-down Decimal values are assigned unscaled. They line up with the board
                ' path's values after its division by 10.
                CfgGen.Valore_0V = NUD1_MIN.Value
                CfgGen.Valore_10V = NUD1_MAX.Value

                CfgGen.Valore_4mA = NUD2_MIN.Value
                CfgGen.Valore_20mA = NUD2_MAX.Value

                '==========================================

                If DUD_S_Min1.Text <> "" Then CfgGen.Soglia_Alm_PT1_min = DUD_S_Min1.Text
                ' A threshold is overwritten only when its control text is non-empty. An empty box
                ' keeps the previous value instead of storing "".
                If DUD_S_Max1.Text <> "" Then CfgGen.Soglia_Alm_PT1_max = DUD_S_Max1.Text

                If DUD_S_Min2.Text <> "" Then CfgGen.Soglia_Alm_PT2_min = DUD_S_Min2.Text
                If DUD_S_Max2.Text <> "" Then CfgGen.Soglia_Alm_PT2_max = DUD_S_Max2.Text

                If DUD_S_Min3.Text <> "" Then CfgGen.Soglia_Alm_PT3_min = DUD_S_Min3.Text
                If DUD_S_Max3.Text <> "" Then CfgGen.Soglia_Alm_PT3_max = DUD_S_Max3.Text

                If DUD_S_Min4.Text <> "" Then CfgGen.Soglia_Alm_NTC_min = DUD_S_Min4.Text
                If DUD_S_Max4.Text <> "" Then CfgGen.Soglia_Alm_NTC_max = DUD_S_Max4.Text

                If DUD_S_Min5.Text <> "" Then CfgGen.Soglia_Alm_0_10V_min = DUD_S_Min5.Text
                If DUD_S_Max5.Text <> "" Then CfgGen.Soglia_Alm_0_10V_max = DUD_S_Max5.Text

                If DUD_S_Min6.Text <> "" Then CfgGen.Soglia_Alm_4_20mA_min = DUD_S_Min6.Text
                If DUD_S_Max6.Text <> "" Then CfgGen.Soglia_Alm_4_20mA_max = DUD_S_Max6.Text


                ' Each line sets or clears exactly one bit, so bits no check box maps to are kept
                ' as they were. 2 ^ n is a Double power that is converted to an integer for the
                ' Or. For example, starting from 3 with Min1 checked and Max1 unchecked, the
                ' result is 3 Or 1 = 3, then 3 And Not 2 = 1.
                If CB_S_Min1.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 0 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 0
                If CB_S_Max1.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 1 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 1
                If CB_S_Min2.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 2 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 2
                If CB_S_Max2.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 3 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 3
                If CB_S_Min3.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 4 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 4
                If CB_S_Max3.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 5 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 5
                If CB_S_Min4.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 6 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 6
                If CB_S_Max4.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 7 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 7
                If CB_S_Min5.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 8 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 8
                If CB_S_Max5.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 9 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 9
                ' The sixth input's min and max use bits 12 and 13, not 10 and 11. Bit 10 belongs
                ' to CB_SMS_SG below, and bit 11 is not touched here.
                If CB_S_Min6.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 12 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 12
                If CB_S_Max6.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 13 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 13

                If CB_SMS_SG.Checked = True Then CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm Or 2 ^ 10 Else CfgGen.AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm And Not 2 ^ 10

                ' The offsets are taken straight from the up-downs. The board path reaches these
                ' fields through Complemento2_1Byte_Dec instead.
                CfgGen.OffsetNTC = NUD_OFFSET_NTC.Value
                CfgGen.OffsetPT1 = NUD_OFFSET_PT1.Value
                CfgGen.OffsetPT2 = NUD_OFFSET_PT2.Value
                CfgGen.OffsetPT3 = NUD_OFFSET_PT3.Value


                ' REGISTRAZIONE 
                Dim ValRegistrazione As Byte

                ' This value starts from zero, so any recording bits other than bit 1 (value 2,
                ' from CB_RAT) are cleared on every form load.
                ValRegistrazione = 0
                If CB_RAT.Checked Then ValRegistrazione = ValRegistrazione + 2 ^ 1

                CfgGen.Registrazione = ValRegistrazione
                ' Reads the text as "HH:mm" and converts it to minutes. For example, "01:30" gives
                ' Val("01") × 60 + Val("30") = 90. Val returns 0 for non-numeric text, and text
                ' shorter than 3 characters makes Substring throw.
                CfgGen.Int_Registrazioni = CInt(Val(DTP_OI.Text.Substring(0, 2)) * 60 + Val(DTP_OI.Text.Substring(3)))


                ' CONFIGURAZINE ALLARMI 
                Dim IndAlm_FlagVariaz_PT1 As Byte, IndAlm_FlagVariaz_PT2 As Byte, IndAlm_FlagVariaz_PT3 As Byte, IndAlm_FlagVariaz_NTC As Byte, IndAlm_FlagVariaz_V As Byte, IndAlm_FlagVariaz_I As Byte
                ' The alarm variation flags use this layout: bit 0 from the CB_RIC box, bits 1 to
                ' 3 from the three CB_A_P boxes and bits 4 to 6 from the three CB_A_S boxes. The
                ' digital-input mask uses bits 0 to 4, one for each of the five CB_A_INDGT boxes.
                Dim IndAlm_Ind_Dig_PT1 As Byte, IndAlm_Ind_Dig_PT2 As Byte, IndAlm_Ind_Dig_PT3 As Byte, IndAlm_Ind_Dig_NTC As Byte, IndAlm_Ind_Dig_V As Byte, IndAlm_Ind_Dig_I As Byte

                ' Each mask is rebuilt from zero, so an unchecked box always ends up as a cleared
                ' bit. For example, if CB_RIC_1 and CB_A_S1_2 are checked, the flags are 1 Or 32 =
                ' 33.
                IndAlm_FlagVariaz_PT1 = 0
                If CB_RIC_1.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 1
                If CB_A_P1_1.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 2
                If CB_A_P2_1.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 4
                If CB_A_P3_1.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 8
                If CB_A_S1_1.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 16
                If CB_A_S1_2.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 32
                If CB_A_S1_3.Checked Then IndAlm_FlagVariaz_PT1 = IndAlm_FlagVariaz_PT1 Or 64

                IndAlm_Ind_Dig_PT1 = 0
                If CB_A_INDGT1_1.Checked Then IndAlm_Ind_Dig_PT1 = IndAlm_Ind_Dig_PT1 Or 1
                If CB_A_INDGT1_2.Checked Then IndAlm_Ind_Dig_PT1 = IndAlm_Ind_Dig_PT1 Or 2
                If CB_A_INDGT1_3.Checked Then IndAlm_Ind_Dig_PT1 = IndAlm_Ind_Dig_PT1 Or 4
                If CB_A_INDGT1_4.Checked Then IndAlm_Ind_Dig_PT1 = IndAlm_Ind_Dig_PT1 Or 8
                If CB_A_INDGT1_5.Checked Then IndAlm_Ind_Dig_PT1 = IndAlm_Ind_Dig_PT1 Or 16

                CfgGen.Alm_FlagVari_PT1 = IndAlm_FlagVariaz_PT1
                CfgGen.Alm_InDgt_PT1 = IndAlm_Ind_Dig_PT1
                ' The delay is taken as the up-down value. It ends up in the same field the board
                ' path fills from the third byte of PT1's alarm triple.
                CfgGen.Alm_Ritardo_PT1 = NUD_A_R1.Value


                IndAlm_FlagVariaz_PT2 = 0
                If CB_RIC_2.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 1
                If CB_A_P1_2.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 2
                If CB_A_P2_2.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 4
                If CB_A_P3_2.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 8
                If CB_A_S2_1.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 16
                If CB_A_S2_2.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 32
                If CB_A_S2_3.Checked Then IndAlm_FlagVariaz_PT2 = IndAlm_FlagVariaz_PT2 Or 64

                IndAlm_Ind_Dig_PT2 = 0
                If CB_A_INDGT2_1.Checked Then IndAlm_Ind_Dig_PT2 = IndAlm_Ind_Dig_PT2 Or 1
                If CB_A_INDGT2_2.Checked Then IndAlm_Ind_Dig_PT2 = IndAlm_Ind_Dig_PT2 Or 2
                If CB_A_INDGT2_3.Checked Then IndAlm_Ind_Dig_PT2 = IndAlm_Ind_Dig_PT2 Or 4
                If CB_A_INDGT2_4.Checked Then IndAlm_Ind_Dig_PT2 = IndAlm_Ind_Dig_PT2 Or 8
                If CB_A_INDGT2_5.Checked Then IndAlm_Ind_Dig_PT2 = IndAlm_Ind_Dig_PT2 Or 16

                CfgGen.Alm_FlagVari_PT2 = IndAlm_FlagVariaz_PT2
                CfgGen.Alm_InDgt_PT2 = IndAlm_Ind_Dig_PT2
                CfgGen.Alm_Ritardo_PT2 = NUD_A_R2.Value


                IndAlm_FlagVariaz_PT3 = 0
                If CB_RIC_3.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 1
                If CB_A_P1_3.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 2
                If CB_A_P2_3.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 4
                If CB_A_P3_3.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 8
                If CB_A_S3_1.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 16
                If CB_A_S3_2.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 32
                If CB_A_S3_3.Checked Then IndAlm_FlagVariaz_PT3 = IndAlm_FlagVariaz_PT3 Or 64

                IndAlm_Ind_Dig_PT3 = 0
                If CB_A_INDGT3_1.Checked Then IndAlm_Ind_Dig_PT3 = IndAlm_Ind_Dig_PT3 Or 1
                If CB_A_INDGT3_2.Checked Then IndAlm_Ind_Dig_PT3 = IndAlm_Ind_Dig_PT3 Or 2
                If CB_A_INDGT3_3.Checked Then IndAlm_Ind_Dig_PT3 = IndAlm_Ind_Dig_PT3 Or 4
                If CB_A_INDGT3_4.Checked Then IndAlm_Ind_Dig_PT3 = IndAlm_Ind_Dig_PT3 Or 8
                If CB_A_INDGT3_5.Checked Then IndAlm_Ind_Dig_PT3 = IndAlm_Ind_Dig_PT3 Or 16

                CfgGen.Alm_FlagVari_PT3 = IndAlm_FlagVariaz_PT3
                CfgGen.Alm_InDgt_PT3 = IndAlm_Ind_Dig_PT3
                CfgGen.Alm_Ritardo_PT3 = NUD_A_R3.Value


                IndAlm_FlagVariaz_NTC = 0
                If CB_RIC_4.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 1
                If CB_A_P1_4.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 2
                If CB_A_P2_4.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 4
                If CB_A_P3_4.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 8
                If CB_A_S4_1.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 16
                If CB_A_S4_2.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 32
                If CB_A_S4_3.Checked Then IndAlm_FlagVariaz_NTC = IndAlm_FlagVariaz_NTC Or 64

                IndAlm_Ind_Dig_NTC = 0
                If CB_A_INDGT4_1.Checked Then IndAlm_Ind_Dig_NTC = IndAlm_Ind_Dig_NTC Or 1
                If CB_A_INDGT4_2.Checked Then IndAlm_Ind_Dig_NTC = IndAlm_Ind_Dig_NTC Or 2
                If CB_A_INDGT4_3.Checked Then IndAlm_Ind_Dig_NTC = IndAlm_Ind_Dig_NTC Or 4
                If CB_A_INDGT4_4.Checked Then IndAlm_Ind_Dig_NTC = IndAlm_Ind_Dig_NTC Or 8
                If CB_A_INDGT4_5.Checked Then IndAlm_Ind_Dig_NTC = IndAlm_Ind_Dig_NTC Or 16

                CfgGen.Alm_FlagVari_NTC = IndAlm_FlagVariaz_NTC
                CfgGen.Alm_InDgt_NTC = IndAlm_Ind_Dig_NTC
                CfgGen.Alm_Ritardo_NTC = NUD_A_R4.Value


                ' The 0-10V flags have no CB_RIC box, so bit 0 is never set here. Only bits 1 to 6
                ' come from the form, and the 4-20mA flags below work the same way.
                If CB_A_P1_5.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 2
                If CB_A_P2_5.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 4
                If CB_A_P3_5.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 8
                If CB_A_S5_1.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 16
                If CB_A_S5_2.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 32
                If CB_A_S5_3.Checked Then IndAlm_FlagVariaz_V = IndAlm_FlagVariaz_V Or 64

                If CB_A_INDGT5_1.Checked Then IndAlm_Ind_Dig_V = IndAlm_Ind_Dig_V Or 1
                If CB_A_INDGT5_2.Checked Then IndAlm_Ind_Dig_V = IndAlm_Ind_Dig_V Or 2
                If CB_A_INDGT5_3.Checked Then IndAlm_Ind_Dig_V = IndAlm_Ind_Dig_V Or 4
                If CB_A_INDGT5_4.Checked Then IndAlm_Ind_Dig_V = IndAlm_Ind_Dig_V Or 8
                If CB_A_INDGT5_5.Checked Then IndAlm_Ind_Dig_V = IndAlm_Ind_Dig_V Or 16
                ' The 0-10V results go to the fields the board path reads from bytes 75 to 77.
                CfgGen.Alm_FlagVari_0_10V = IndAlm_FlagVariaz_V
                CfgGen.Alm_InDgt_0_10V = IndAlm_Ind_Dig_V
                CfgGen.Alm_Ritardo_0_10V = NUD_A_R5.Value

                IndAlm_FlagVariaz_I = 0
                If CB_A_P1_6.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 2
                If CB_A_P2_6.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 4
                If CB_A_P3_6.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 8
                If CB_A_S6_1.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 16
                If CB_A_S6_2.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 32
                If CB_A_S6_3.Checked Then IndAlm_FlagVariaz_I = IndAlm_FlagVariaz_I Or 64

                IndAlm_Ind_Dig_I = 0
                If CB_A_INDGT6_1.Checked Then IndAlm_Ind_Dig_I = IndAlm_Ind_Dig_I Or 1
                If CB_A_INDGT6_2.Checked Then IndAlm_Ind_Dig_I = IndAlm_Ind_Dig_I Or 2
                If CB_A_INDGT6_3.Checked Then IndAlm_Ind_Dig_I = IndAlm_Ind_Dig_I Or 4
                If CB_A_INDGT6_4.Checked Then IndAlm_Ind_Dig_I = IndAlm_Ind_Dig_I Or 8
                If CB_A_INDGT6_5.Checked Then IndAlm_Ind_Dig_I = IndAlm_Ind_Dig_I Or 16

                ' The 4-20mA results go to the fields the board path reads from bytes 78 to 80.
                CfgGen.Alm_FlagVari_4_20mA = IndAlm_FlagVariaz_I
                CfgGen.Alm_InDgt_4_20mA = IndAlm_Ind_Dig_I
                CfgGen.Alm_Ritardo_4_20mA = NUD_A_R6.Value

                'Salvataggio lingua 1
                CfgGen.DescrizioneInPT1 = TB_Descr_In_PT1.Text
                ' The description and unit texts are copied exactly as typed. In board frames each
                ' input or output description takes 14 bytes and each unit takes 10 bytes.
                CfgGen.DescrizioneInPT2 = TB_Descr_In_PT2.Text
                CfgGen.DescrizioneInPT3 = TB_Descr_In_PT3.Text
                CfgGen.DescrizioneInNTC = TB_Descr_In_NTC.Text
                CfgGen.DescrizioneIn0_10V = TB_Descr_In_0_10V.Text
                CfgGen.DescrizioneIn4_20mA = TB_Descr_In_4_20mA.Text
                CfgGen.UM_PT1 = TB_UM1.Text
                CfgGen.UM_PT2 = TB_UM2.Text
                CfgGen.UM_PT3 = TB_UM3.Text
                CfgGen.UM_NTC = TB_UM4.Text
                CfgGen.UM_0_10V = TB_UM5.Text
                CfgGen.UM_4_20mA = TB_UM6.Text

                ' The seven output descriptions mirror board block 2, in the same order from P1 to
                ' 4-20mA.
                CfgGen.DescrizioneOutP1 = TB_Descr_P1.Text
                CfgGen.DescrizioneOutP2 = TB_Descr_P2.Text
                CfgGen.DescrizioneOutPM = TB_Descr_PM.Text
                CfgGen.DescrizioneOutV1 = TB_Descr_V1.Text
                CfgGen.DescrizioneOutV2 = TB_Descr_V2.Text
                CfgGen.DescrizioneOut0_10V = TB_Descr_0_10V.Text
                CfgGen.DescrizioneOut4_20mA = TB_Descr_4_20mA.Text


        End Select
    End Sub

#End Region

End Class
