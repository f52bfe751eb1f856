Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region "LOAD - SAVE CFG"

    ''' <summary>
    ''' Source selects "DB", "BOARD" or "FORM". Any other string leaves Cfg untouched. Each branch
    ''' sets only the fields it lists, so every other Cfg field keeps its previous value.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)
        ' Each branch copies values one field at a time into the shared Cfg object, with no
        ' validation or range checks, so Cfg ends up holding exactly what the row, the reply bytes
        ' or the controls hold. In this document the BOARD branch is called from B__L_Click right
        ' after a successful command 10, the configuration read, whose reply this branch decodes
        ' from Seriale.DatiRX(0).
        Select Case Source
            Case "DB"
                ' Every value in the DB branch comes from DS_RowC(0), the first element only.
                ' Later elements are not read.
                Cfg.IndSlave1 = DS_RowC(0).IndSlave1
                Cfg.IndSlave2 = DS_RowC(0).IndSlave2
                Cfg.Matricola = DS_RowC(0).Matricola
                ' ContatoreConfig is assigned only in this branch. The BOARD and FORM branches
                ' leave it as it was.
                Cfg.ContatoreConfig = DS_RowC(0).ContatoreConfig
                Cfg.RevFW = DS_RowC(0).RevFW
                Cfg.Locazione = DS_RowC(0).Locazione
                Cfg.Lingua = DS_RowC(0).Lingua
                Cfg.ModCaldaia = DS_RowC(0).ModCaldaia
                Cfg.SondaExt = DS_RowC(0).SondaExt
                ' If reading this column throws, 0 is written into the row as well as into Cfg, so
                ' the row and Cfg stay in step.
                Try
                    Cfg.EsclusoCascata = DS_RowC(0).EsclusoCascata
                Catch ex As Exception
                    DS_RowC(0).EsclusoCascata = 0
                    Cfg.EsclusoCascata = 0
                End Try
                Cfg.TipoBruciatore = DS_RowC(0).TipoBruciatore
                Cfg.TempoMinON = DS_RowC(0).TempoMinON
                Cfg.CampoModulazSup = DS_RowC(0).CampoModulazSup
                Cfg.CampoModulazInf = DS_RowC(0).CampoModulazInf
                Cfg.IsteresiModulazSup = DS_RowC(0).IsteresiModulazSup
                Cfg.IsteresiModulazInf = DS_RowC(0).IsteresiModulazInf
                Cfg.TempoStabilizzazione = DS_RowC(0).TempoStabilizzazione
                Cfg.PeriodoCampionamento = DS_RowC(0).PeriodoCampionamento
                Cfg.PidProp = DS_RowC(0).PidProp
                Cfg.PidInt = DS_RowC(0).PidInt
                Cfg.PidDer = DS_RowC(0).PidDer
                Cfg.CorsaMinMax = DS_RowC(0).CorsaMinMax
                Cfg.ImpulsoMinModulaz = DS_RowC(0).ImpulsoMinModulaz
                Cfg.DifferenzialeAccensione = DS_RowC(0).DifferenzialeAccensione
                Cfg.VminStart_0_10V = DS_RowC(0).VminStart_0_10V
                Cfg.TemperaturaSetpoint0V = DS_RowC(0).TemperaturaSetpoint0V
                Cfg.TemperaturaSetpoint10V = DS_RowC(0).TemperaturaSetpoint10V
                Cfg.PuntoFisso1 = DS_RowC(0).PuntoFisso1
                Cfg.TemperaturaPuntoFisso1 = DS_RowC(0).TemperaturaPuntoFisso1
                Cfg.ProgOrarioPuntoFisso1 = DS_RowC(0).ProgOrarioPuntoFisso1
                Cfg.PuntoFisso2 = DS_RowC(0).PuntoFisso2
                Cfg.TemperaturaPuntoFisso2 = DS_RowC(0).TemperaturaPuntoFisso2
                Cfg.ProgOrarioPuntoFisso2 = DS_RowC(0).ProgOrarioPuntoFisso2
                Cfg.FunzProgramma = DS_RowC(0).FunzProgramma
                Cfg.FunzProgTempComfort = DS_RowC(0).FunzProgTempComfort
                Cfg.FunzProgTempRidotta = DS_RowC(0).FunzProgTempRidotta
                Cfg.FunzClimatico = DS_RowC(0).FunzClimatico
                Cfg.CurvaClimatica = DS_RowC(0).CurvaClimatica
                Cfg.ProgOrarioClimatico = DS_RowC(0).ProgOrarioClimatico
                Cfg.Funz0_10V = DS_RowC(0).Funz0_10V
                Cfg.Temperatura10V = DS_RowC(0).Temperatura10V
                Cfg.ProgOrario0_10V = DS_RowC(0).ProgOrario0_10V
                Cfg.Consenso0_10V = DS_RowC(0).Consenso0_10V
                Cfg.NomeInput0_10V = DS_RowC(0).NomeInput0_10V
                Cfg.UnitaMisura = DS_RowC(0).UnitaMisura
                Cfg.Valore0V = DS_RowC(0).Valore0V
                Cfg.Valore10V = DS_RowC(0).Valore10V
                Cfg.TemperaturaMaxSetPoint = DS_RowC(0).TemperaturaMaxSetPoint
                Cfg.TemperaturaMinSetPoint = DS_RowC(0).TemperaturaMinSetPoint
                Cfg.TemperaturaMaxCaldaia = DS_RowC(0).TemperaturaMaxCaldaia
                Cfg.TemperaturaAntigelo = DS_RowC(0).TemperaturaAntigelo
                Cfg.TemperaturaMinPompa = DS_RowC(0).TemperaturaMinPompa
                Cfg.PostCircolazione = DS_RowC(0).PostCircolazione
                Cfg.TemperaturaAmbComfort = DS_RowC(0).TemperaturaAmbComfort
                Cfg.TemperaturaAmbRidotta = DS_RowC(0).TemperaturaAmbRidotta
                Cfg.OffsetNTC = DS_RowC(0).OffsetNTC
                Cfg.OffsetPT1 = DS_RowC(0).OffsetPT1
                Cfg.OffsetPT2 = DS_RowC(0).OffsetPT2
                Cfg.OffsetPT3 = DS_RowC(0).OffsetPT3
                Cfg.TemperaturaPompaAnticondensa = DS_RowC(0).TemperaturaPompaAnticondensa
                Cfg.RichiestaSanitario = DS_RowC(0).RichiestaSanitario
                Cfg.SensoreBollitore = DS_RowC(0).SensoreBollitore
                Cfg.SetPointBollitore = DS_RowC(0).SetPointBollitore
                Cfg.TemperaturaMandSanit = DS_RowC(0).TemperaturaMandSanit
                Cfg.ProgOrarioBollitore = DS_RowC(0).ProgOrarioBollitore
                Cfg.PrecedenzaSanitario = DS_RowC(0).PrecedenzaSanitario
                Cfg.SmaltimentoInerziaBollitore = DS_RowC(0).SmaltimentoInerziaBollitore
                Cfg.AntilegionellaGiorno = DS_RowC(0).AntilegionellaGiorno
                Cfg.AntilegionellaTemperatura = DS_RowC(0).AntilegionellaTemperatura
                Cfg.AntilegionellaOra = DS_RowC(0).AntilegionellaOra
                Cfg.AntilegionellaDurata = DS_RowC(0).AntilegionellaDurata
                Cfg.ConfigOutR1 = DS_RowC(0).ConfigOutR1
                Cfg.ConfigImpiantoR1 = DS_RowC(0).ConfigImpiantoR1
                Cfg.AntibloccaggioPompaR1 = DS_RowC(0).AntibloccaggioPompaR1
                Cfg.ConfigOutR2 = DS_RowC(0).ConfigOutR2
                Cfg.ConfigImpiantoR2 = DS_RowC(0).ConfigImpiantoR2
                Cfg.AntibloccaggioPompaR2 = DS_RowC(0).AntibloccaggioPompaR2
                Cfg.DifferenzialePompaSolare = DS_RowC(0).DifferenzialePompaSolare
                Cfg.LimiteScaricoPuffer = DS_RowC(0).LimiteScaricoPuffer
                Cfg.ValvolaMixTipo = DS_RowC(0).ValvolaMixTipo
                Cfg.ValvolaMixConsDigit = DS_RowC(0).LimiteScaricoPannelloSolare
                Cfg.ValvolaMixFunz = DS_RowC(0).ValvolaMixFunz
                Cfg.ValvolaMixTempComfort = DS_RowC(0).ValvolaMixTempComfort
                Cfg.ValvolaMixTempRidotto = DS_RowC(0).ValvolaMixTempRidotto
                Cfg.ValvolaMixCurva = DS_RowC(0).ValvolaMixCurva
                Cfg.ValvolaMixProgOrario = DS_RowC(0).ValvolaMixProgOrario
                Cfg.ValvolaMixTempSetPointMax = DS_RowC(0).ValvolaMixTempSetPointMax
                Cfg.ValvolaMixTempSetPointMin = DS_RowC(0).ValvolaMixTempSetPointMin
                Cfg.ValvolaMixIngrSonda = DS_RowC(0).ValvolaMixIngrSonda
                Cfg.ValvolaMixPeriodoCampionam = DS_RowC(0).ValvolaMixPeriodoCampionam
                Cfg.ValvolaMixPIDProp = DS_RowC(0).ValvolaMixPIDProp
                Cfg.ValvolaMixPIDInt = DS_RowC(0).ValvolaMixPIDInt
                Cfg.ValvolaMixPIDDer = DS_RowC(0).ValvolaMixPIDDer
                Cfg.ValvolaMixTempoAperturaMinMax = DS_RowC(0).ValvolaMixTempoAperturaMinMax
                Cfg.ValvolaMixTempoImpulsoMin = DS_RowC(0).ValvolaMixTempoImpulsoMin
                Cfg.ValvolaMixDifferenzialeCM = DS_RowC(0).ValvolaMixDifferenzialeCM
                Cfg.CaricoBase = DS_RowC(0).CaricoBase
                Cfg.RitardoCaldSucc = DS_RowC(0).RitardoCaldSucc
                Cfg.DifferenzCaldColl = DS_RowC(0).DifferenzCaldColl
                Cfg.TempoInvCascata = DS_RowC(0).TempoInvCascata
                Cfg.RitardoOffSuccessivo = DS_RowC(0).RitardoOffSuccessivo
                Cfg.TempoAggiustamentoCollettore = DS_RowC(0).TempoAggiustamentoCollettore
                Cfg.CoeffAggiustamentoCollettore = DS_RowC(0).CoeffAggiustamentoCollettore
                Cfg.InizAggiustamentoCollettore = DS_RowC(0).InizAggiustamentoCollettore
                Cfg.TempoIncCaricoBase = DS_RowC(0).TempoIncCaricoBase
                Cfg.TempoDecCaricoBase = DS_RowC(0).TempoDecCaricoBase
                ' This uses the same fallback: if reading the column throws, the row and Cfg both
                ' get 0.
                Try
                    Cfg.NumeroBoilerStandby = DS_RowC(0).NumeroBoilerStandby
                Catch ex As Exception
                    DS_RowC(0).NumeroBoilerStandby = 0
                    Cfg.NumeroBoilerStandby = 0
                End Try

                ' B__L_Click compares InDigitali with CfgStato.InDigitali to decide whether to
                ' send command 10. After that read it copies these five fields over from CfgStato,
                ' so the values loaded here last only until such a read.
                Cfg.InDigitali = DS_RowC(0).InDigitali
                Cfg.DescrizioneInNTC = DS_RowC(0).DescrizioneInNTC
                Cfg.DescrizioneInPT2 = DS_RowC(0).DescrizioneInPT2
                Cfg.DescrizioneInPT3 = DS_RowC(0).DescrizioneInPT3
                Cfg.DescrizioneIn010V = DS_RowC(0).DescrizioneIn010V

                Cfg.SondaFumi = DS_RowC(0).SondaFumi
                Cfg.ContatoreReintegro = DS_RowC(0).ContatoreReintegro

            ' The branch decodes the reply at fixed byte positions. It collects each group into
            ' locals and then writes that group into Cfg. The trailing comments give the reply
            ' indices, and an underscore joins two separate positions that form one value.
            Case "BOARD"

                ' ReDim Preserve pads a short reply to 163 bytes (indices 0 to 162) with zeros, so
                ' fields the board did not send decode as 0 instead of throwing
                ' IndexOutOfRangeException. The new array is local, so Seriale.DatiRX(0) keeps its
                ' original length.
                Dim VettRX() As Byte = Seriale.DatiRX(0)

                ' Index 162 is the highest index read below, so 163 bytes are required.
                If VettRX.Length < 163 Then
                    ReDim Preserve VettRX(162)
                End If

                ' *****************************************************************************
                ' * CARICO SCHEDA
                ' *****************************************************************************

                Dim ValTipoMaster As Byte
                Dim ValTipoSlave1 As Byte
                Dim ValTipoSlave2 As Byte
                Dim ValMatricola As String
                Dim ValFw As String
                Dim ValLocaz As String
                Dim ValNumSet As Short
                Dim ValLingua As Byte
                Dim ValModCald As Byte
                Dim ValSondaExt As Byte
                Dim ValEsclCasc As Integer
                ' This holds the field word decoded below. Its largest possible value, with all 28
                ' bits set, is &H0FFFFFFF = 268435455.
                Dim ValABC As Long
                Dim Valcontrreint As Byte
                Dim ValDiffColl As String
                Dim ValInvCasc As String
                Dim ValCaricoBase As Byte
                Dim ValRitCaldSuc As Int32
                Dim ValRitOffSuc As Int32
                Dim ValTAggColl As Byte
                Dim ValTIncrCar As Int32
                Dim ValTDecrCar As Int32
                Dim ValIniAggCollet As Byte
                Dim ValCoeffAggCollet As Byte

                ValTipoMaster = VettRX(0)               '0
                ValTipoSlave1 = VettRX(1)               '1
                ValTipoSlave2 = VettRX(2)               '2
                ValMatricola = Functions.VettByte_to_String(VettRX, 3, 7)   '3-7
                ValFw = Functions.FW_to_string(VettRX(10), VettRX(11))      '10-11
                If VettRX(151) > 0 Then
                    ' Byte 151 is appended only when it is nonzero. For example, 3 adds " T3" to
                    ' the firmware text.
                    ValFw = ValFw + " T" + CStr(VettRX(151))                '151
                End If
                ValLocaz = Functions.VettByte_to_String(VettRX, 12, 15)     '12-15
                ' Two-byte values are little-endian, low byte first. For example, bytes &H34, &H12
                ' give &H1234 = 4660.
                ValNumSet = VettRX(27) + VettRX(28) * 256                   '27-28
                ValLingua = VettRX(29)                                      '29
                ValModCald = VettRX(30)                                     '30
                ' Byte 31 carries two separate flags: bit 0 is taken here and bit 1 goes into
                ' ValEsclCasc below. Its other bits are not read.
                ValSondaExt = VettRX(31) And &H1                            '31
                ' This is a 28-bit little-endian value: bytes 32 to 34 in full plus only the low
                ' nibble of byte 35. For example, bytes 01 02 03 1F give &H0F030201. The fields
                ' taken from it below use integer division by a power of two followed by a mask,
                ' which is a right shift and a mask.
                ValABC = VettRX(32) + VettRX(33) * 256 + VettRX(34) * 65536 + (VettRX(35) And &HF) * 16777216   '32-35
                ' This keeps bit 1 in place, so the value is 0 or 2, not 0 or 1. The FORM branch
                ' multiplies the selected index by 2 to store the same encoding.
                ValEsclCasc = VettRX(31) And &H2                            '31
                ValCaricoBase = VettRX(36)                                  '36
                ' Assigning the Byte to a String stores its decimal text, so 5 becomes "5". The
                ' 127 test below compares the byte, not the text.
                ValDiffColl = VettRX(37)                                    '37
                ' The byte 127 marks a disabled value and is stored as "OFF". Any other value is
                ' stored as the decimal text of the byte.
                If VettRX(37) = 127 Then
                    ValDiffColl = "OFF"
                End If
                ' Byte 38 follows the same rule as byte 37: 127 becomes "OFF", and any other value
                ' becomes its decimal text.
                ValInvCasc = VettRX(38)                                     '38
                If VettRX(38) = 127 Then
                    ValInvCasc = "OFF"
                End If
                ' Two-byte fields are built as Byte + Byte * 256. The literal 256 is an Integer,
                ' so the arithmetic widens to Integer and cannot overflow a Byte. For example,
                ' bytes &H2C and &H01 give 44 + 256 = 300.
                ValRitCaldSuc = VettRX(39) + VettRX(40) * 256               '39-40
                ValRitOffSuc = VettRX(41) + VettRX(42) * 256                '41-42
                ValTIncrCar = VettRX(43) + VettRX(44) * 256                 '43-44
                ValTDecrCar = VettRX(45) + VettRX(46) * 256                 '45-46
                ValTAggColl = VettRX(47)                                    '47
                ValCoeffAggCollet = VettRX(48)                              '48
                ValIniAggCollet = VettRX(49)                                '49
                Valcontrreint = VettRX(162)                                         '162
                ' Each description code is split: the low byte is in 50-53 and the high byte in
                ' 154-157. For example, byte 50 = 3 and byte 154 = 1 give 259.
                Cfg.DescrizioneInNTC = VettRX(50) + VettRX(154) * 256           '50_154
                Cfg.DescrizioneInPT2 = VettRX(51) + VettRX(155) * 256           '51_155
                Cfg.DescrizioneInPT3 = VettRX(52) + VettRX(156) * 256           '52_156
                Cfg.DescrizioneIn010V = VettRX(53) + VettRX(157) * 256          '53_157
                ' Bytes 54 to 57 are held in locals here and copied into Cfg further down, next to
                ' the ValABC bit fields.
                Dim TemperaturaPuntoFisso1 As Byte = VettRX(54)                      '54
                Dim TemperaturaPuntoFisso2 As Byte = VettRX(55)                      '55
                Dim FunzProgTempComfort As Byte = VettRX(56)                         '56
                Dim FunzProgTempRidotta As Byte = VettRX(57)                         '57
                Dim CurvaClimatica As String = VettRX(58)                    '58
                ' Byte 58 uses the same 127 marker for "OFF" as bytes 37 and 38.
                If VettRX(58) = 127 Then
                    CurvaClimatica = "OFF"
                End If
                Dim Temperatura10V As Byte = VettRX(59)                      '59
                Dim NomeInput0_10V As String = Functions.VettByte_to_String(VettRX, 60, 15)     '60-74
                Dim UnitaMisura As String = Functions.VettByte_to_String(VettRX, 75, 8)         '75-82
                ' These are signed two-byte values, low byte first, decoded by
                ' Complemento2_2Byte_Dec.
                Dim Valore0V As Decimal = Functions.Complemento2_2Byte_Dec(VettRX(83), VettRX(84), 32767)       '83_84
                Dim Valore10V As Decimal = Functions.Complemento2_2Byte_Dec(VettRX(85), VettRX(86), 32767)      '85_86
                ' This applies only when CONN_DIR is False, the master type is 2 and TabSlave has
                ' exactly one row. Then the master and slave-2 bytes are cleared. Nothing assigned
                ' to a Byte is 0, so Cfg.IndSlave1 and Cfg.IndSlave2 become 0.
                If Not VarGlobal.CONN_DIR Then
                    ' This test reads the master type from the first row of TabAnagraficaMaster
                    ' and the row count of TabSlave in Form1's dataset, not from the reply.
                    If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then
                        If Form1.DatabaseDataSet.TabSlave.Rows.Count = 1 Then 'caldaia con solo un modulo
                            ValTipoMaster = Nothing
                            ValTipoSlave2 = Nothing
                        End If
                    End If
                End If
                Cfg.IndSlave1 = ValTipoMaster
                Cfg.IndSlave2 = ValTipoSlave2
                Cfg.Matricola = ValMatricola
                Cfg.RevFW = ValFw
                Cfg.Locazione = ValLocaz
                Cfg.Lingua = ValModCald
                Cfg.ModCaldaia = ValSondaExt
                Cfg.SondaExt = ValABC And &H3
                Cfg.EsclusoCascata = ValEsclCasc
                Cfg.CaricoBase = ValCaricoBase
                Cfg.DifferenzCaldColl = ValDiffColl
                Cfg.TempoInvCascata = ValInvCasc
                Cfg.RitardoCaldSucc = ValRitCaldSuc
                Cfg.RitardoOffSuccessivo = ValRitOffSuc
                Cfg.TempoIncCaricoBase = ValTIncrCar
                Cfg.TempoDecCaricoBase = ValTDecrCar
                Cfg.TempoAggiustamentoCollettore = ValTAggColl
                ' The board sends the coefficient in tenths. For example, a raw 15 becomes 1.5.
                Cfg.CoeffAggiustamentoCollettore = ValCoeffAggCollet / 10
                Cfg.InizAggiustamentoCollettore = ValIniAggCollet
                Cfg.NumeroBoilerStandby = Valcontrreint
                ' Bits 2-4 of ValABC (ValABC \ 4 shifts right by 2). The other fields are bits 5-7
                ' for PuntoFisso2, 8-10 for FunzClimatico, 11-13 for Consenso0_10V, 14-15, 16-17,
                ' 18-19, 20-21 and 22-23 for the program fields, and bit 24 for Funz0_10V.
                Cfg.PuntoFisso1 = (ValABC \ 4) And &H7
                Cfg.TemperaturaPuntoFisso1 = TemperaturaPuntoFisso1
                ' Dividing by 16384 (2^14) moves bits 14 and 15 to the bottom, and And &H3 keeps
                ' only those two bits. For example, ValABC = &H0000C000 gives 3, and &H00004000
                ' gives 1.
                Cfg.ProgOrarioPuntoFisso1 = (ValABC \ 16384) And &H3
                Cfg.PuntoFisso2 = (ValABC \ 32) And &H7
                Cfg.TemperaturaPuntoFisso2 = TemperaturaPuntoFisso2
                Cfg.ProgOrarioPuntoFisso2 = (ValABC \ 65536) And &H3
                Cfg.FunzProgramma = (ValABC \ 262144) And &H3
                Cfg.FunzProgTempComfort = FunzProgTempComfort
                Cfg.FunzProgTempRidotta = FunzProgTempRidotta
                Cfg.FunzClimatico = (ValABC \ 256) And &H7
                Cfg.CurvaClimatica = CurvaClimatica
                Cfg.ProgOrarioClimatico = (ValABC \ 1048576) And &H3
                ' Bit 24 is the lowest bit of the nibble kept from byte 35. For example, byte 35 =
                ' &H1F keeps &HF, so bit 24 is set and Funz0_10V is 1. Bits 25 to 27 of that
                ' nibble go into no field.
                Cfg.Funz0_10V = (ValABC \ 16777216) And &H1
                Cfg.Temperatura10V = Temperatura10V
                Cfg.ProgOrario0_10V = (ValABC \ 4194304) And &H3
                ' Bits 11 to 13 lie inside byte 33. For example, byte 33 = &H38 puts &H3800 into
                ' ValABC, and &H3800 \ 2048 = 7, so Consenso0_10V is 7.
                Cfg.Consenso0_10V = (ValABC \ 2048) And &H7
                Cfg.NomeInput0_10V = NomeInput0_10V
                Cfg.UnitaMisura = UnitaMisura
                Cfg.Valore0V = Valore0V
                Cfg.Valore10V = Valore10V

                ' *****************************************************************************
                ' * Bruciatore
                ' *****************************************************************************

                Dim ValTipoBruc As Byte                         'Val_87
                Dim ValTempOnMin As Byte                        'Val_88
                Dim ValSupCampModul As Decimal                  'Val_89
                Dim ValInfCampModul As Decimal                  'Val_90
                Dim ValSupIstModul As Decimal                   'Val_91
                Dim ValInfIstModul As Decimal                   'Val_92
                Dim ValTStabil As Int32                         'Val_93-94
                Dim ValPeriodoCampion As Int32                  'Val_95-96
                Dim ValCorsaMinMax As Int32                     'Val_97-98
                Dim ValPIDProp As Decimal                       'Val_99-100
                Dim ValPIDInt As Decimal                        'Val_101-102
                Dim ValPIDDerv As Decimal                       'Val_103-104
                Dim ValImpulsoMinModul As Decimal               'Val_105
                Dim ValDiffAccens As Decimal                    'Val_106

                ValTipoBruc = VettRX(87)                                                'Val_87
                ValTempOnMin = VettRX(88)                                               'Val_88
                ' Single bytes divided by 10 are in tenths. The "/" operator gives a Double, which
                ' is then stored in the Decimal local. For example, 55 becomes 5.5.
                ValSupCampModul = VettRX(89) / 10                                       'Val_89
                ' CkRevFw receives the firmware string, including any " T" suffix added from byte
                ' 151. When it returns True, byte 90 is taken as whole units, otherwise as tenths.
                If CkRevFw(ValFw, "0.0.63") Then
                    ValInfCampModul = VettRX(90)                                            'Val_90
                Else
                    ValInfCampModul = VettRX(90) / 10                                       'Val_90
                End If
                ValSupIstModul = VettRX(91) / 10                                        'Val_91
                ValInfIstModul = VettRX(92) / 10                                        'Val_92
                ' The Int32 locals hold unsigned 16-bit values from 0 to 65535, and no sign is
                ' applied. For example, bytes &HFF, &HFF give 65535, not -1.
                ValTStabil = VettRX(93) + VettRX(94) * 256                              'Val_93-94
                ValPeriodoCampion = VettRX(95) + (VettRX(96) * 256)                     'Val_95-96
                ValCorsaMinMax = VettRX(97) + VettRX(98) * 256                          'Val_97-98
                ' PID terms are 16-bit little-endian tenths. For example, bytes &HF4, &H01 give
                ' 500, which becomes 50.0.
                ValPIDProp = (VettRX(99) + VettRX(100) * 256) / 10                      'Val_99-100
                ValPIDInt = (VettRX(101) + VettRX(102) * 256) / 10                      'Val_101-102
                ValPIDDerv = (VettRX(103) + VettRX(104) * 256) / 10                     'Val_103-104
                ' Byte 105 is also in tenths, so a raw 3 gives 0.3.
                ValImpulsoMinModul = VettRX(105) / 10                                   'Val_105
                ' The same firmware test decides the format of byte 106: signed single-byte when
                ' CkRevFw is True, unsigned tenths otherwise.
                If CkRevFw(ValFw, "0.0.63") Then
                    ValDiffAccens = Functions.Complemento2_1Byte_Dec(VettRX(106))           'Val_106
                Else
                    ValDiffAccens = VettRX(106) / 10                                        'Val_106
                End If
                Cfg.TipoBruciatore = ValTipoBruc
                Cfg.TempoMinON = ValTempOnMin
                Cfg.CampoModulazSup = ValSupCampModul
                Cfg.CampoModulazInf = ValInfCampModul
                Cfg.IsteresiModulazSup = ValSupIstModul
                Cfg.IsteresiModulazInf = ValInfIstModul
                Cfg.TempoStabilizzazione = ValTStabil
                Cfg.PeriodoCampionamento = ValPeriodoCampion
                Cfg.PidProp = ValPIDProp
                Cfg.PidInt = ValPIDInt
                Cfg.PidDer = ValPIDDerv
                Cfg.CorsaMinMax = ValCorsaMinMax
                Cfg.ImpulsoMinModulaz = ValImpulsoMinModul
                Cfg.DifferenzialeAccensione = ValDiffAccens


                ' ****************************************************************************
                ' *CARICO TEMP
                ' ****************************************************************************
                Dim ValTempMaxSetPoint As Byte
                Dim ValTempMinSetPoint As Byte
                Dim ValTempMaxCald As Byte
                Dim ValTempAntigelo As String
                Dim ValTempMinPompa As Byte
                Dim ValPostCircol As Byte
                Dim ValTempAmbComf As Byte
                Dim ValTempAmbRid As Byte

                ValTempMaxSetPoint = VettRX(107)                                               '107
                ValTempMinSetPoint = VettRX(108)                                               '108
                ValTempMaxCald = VettRX(109)                                                   '109
                ValTempAntigelo = VettRX(110)                                                  '110
                ' Byte 110 uses the same 127 "OFF" marker as bytes 37, 38 and 58.
                If VettRX(110) = 127 Then
                    ValTempAntigelo = "OFF"
                End If
                ValTempMinPompa = VettRX(111)                                                  '111
                ValPostCircol = VettRX(112)                                                    '112
                ValTempAmbComf = VettRX(113)                                                   '113
                ValTempAmbRid = VettRX(114)                                                    '114
                Cfg.TemperaturaMaxSetPoint = ValTempMaxSetPoint
                Cfg.TemperaturaMinSetPoint = ValTempMinSetPoint
                Cfg.TemperaturaMaxCaldaia = ValTempMaxCald
                Cfg.TemperaturaAntigelo = ValTempAntigelo
                Cfg.TemperaturaMinPompa = ValTempMinPompa
                Cfg.PostCircolazione = ValPostCircol
                Cfg.TemperaturaAmbComfort = ValTempAmbComf
                Cfg.TemperaturaAmbRidotta = ValTempAmbRid

                ' ****************************************************************************
                ' *CARICO SANITARIO
                ' ****************************************************************************
                Dim ValSanitario As Int32
                Dim ValSetPointBoll As Byte
                Dim ValTempMandSanit As Byte
                Dim ValAntilegGiorno As Byte
                Dim ValAntilegTemp As Byte
                Dim ValOraBase As DateTime
                Dim ValAntilegOra As String
                Dim ValAntilegDurata As Decimal

                ' ValSanitario combines bytes 115 and 116 into 16 bits, and its bit fields are
                ' split out below.
                ValSanitario = VettRX(115) + VettRX(116) * 256                                 '115-116
                ValSetPointBoll = VettRX(117)                                                  '117
                ValTempMandSanit = VettRX(118)                                                 '118
                ValAntilegGiorno = VettRX(119)                                                 '119
                ValAntilegTemp = VettRX(120)                                                   '120
                ValOraBase = Nothing
                ' ValOraBase is DateTime.MinValue at midnight, and byte 121 counts half hours. For
                ' example, 15 gives 07:30. Counts of 48 or more roll into the next day, and only
                ' the time is shown, so 48 gives 00:00. In the format string ":" is the culture's
                ' time separator, so Replace turns a "." separator back into ":".
                ValAntilegOra = Format(ValOraBase.AddMinutes(VettRX(121) * 30), "HH:mm").Replace(".", ":")     '121
                ' Byte 123 counts half steps starting from 0.5. For example, 0 gives 0.5 and 3
                ' gives 2.0.
                ValAntilegDurata = VettRX(123) / 2 + 0.5                                       '123
                ' ValSanitario bit fields: bits 0-1 are the request, 2-3 the sensor, 4-5 the
                ' program, 6-7 the priority, and bit 8 the inertia discharge. Bits 9-15 are not
                ' read.
                Cfg.RichiestaSanitario = ValSanitario And &H3
                ' For example, ValSanitario = &H0115 = 277 gives request 1, sensor (277 \ 4 = 69)
                ' And 3 = 1, program (277 \ 16 = 17) And 3 = 1, priority (277 \ 64 = 4) And 3 = 0,
                ' and inertia discharge (277 \ 256 = 1) And 1 = 1.
                Cfg.SensoreBollitore = (ValSanitario \ 4L) And &H3
                Cfg.SetPointBollitore = ValSetPointBoll
                Cfg.TemperaturaMandSanit = ValTempMandSanit
                Cfg.ProgOrarioBollitore = (ValSanitario \ 16L) And &H3
                Cfg.PrecedenzaSanitario = (ValSanitario \ 64L) And &H3
                Cfg.SmaltimentoInerziaBollitore = (ValSanitario \ 256L) And &H1
                Cfg.AntilegionellaGiorno = ValAntilegGiorno
                Cfg.AntilegionellaTemperatura = ValAntilegTemp
                Cfg.AntilegionellaOra = ValAntilegOra
                Cfg.AntilegionellaDurata = ValAntilegDurata

                ' ****************************************************************************
                ' *CARICO USCITE R1 - R2
                ' ****************************************************************************
                Dim ValOutR1 As Byte
                Dim ValOutR2 As Byte
                Dim ValDiffPompaSolare As Byte
                Dim ValLimScaricoPuffer As Byte

                ValOutR1 = VettRX(124)                                                         '124
                ValOutR2 = VettRX(125)                                                         '125
                ValDiffPompaSolare = VettRX(126)                                               '126
                ValLimScaricoPuffer = VettRX(127)                                              '127
                ' Each output byte holds bits 0-2 for the output config, 3-5 for the system config
                ' and bit 6 for anti-lock. Bit 7 is not read.
                Cfg.ConfigOutR1 = ValOutR1 And &H7
                ' For example, ValOutR1 = &H5A = 90 gives output config 90 And 7 = 2, system
                ' config (90 \ 8 = 11) And 7 = 3, and anti-lock (90 \ 64 = 1) And 1 = 1.
                Cfg.ConfigImpiantoR1 = (ValOutR1 \ 8L) And &H7
                Cfg.AntibloccaggioPompaR1 = (ValOutR1 \ 64L) And &H1
                Cfg.ConfigOutR2 = ValOutR2 And &H7
                Cfg.ConfigImpiantoR2 = (ValOutR2 \ 8L) And &H7
                Cfg.AntibloccaggioPompaR2 = (ValOutR2 \ 64L) And &H1
                Cfg.DifferenzialePompaSolare = ValDiffPompaSolare
                Cfg.LimiteScaricoPuffer = ValLimScaricoPuffer

                ' ****************************************************************************
                ' *CARICO VALVOLA MISCELATRICE
                ' ****************************************************************************
                Dim ValMix As Byte                              '128
                Dim ValMixConsDigit As Byte                     '129
                Dim ValMixTempComf As Byte                      '130
                Dim ValMixTempRid As Byte                       '131
                Dim ValMixCurva As Byte                         '132
                Dim ValMixSetPointMax As Byte                   '133
                Dim ValMixSetPointMin As Byte                   '134
                Dim ValMixPeriodoCampion As Int32               '135-136
                Dim ValMixPIDProp As Decimal                    '137-138
                Dim ValMixPIDInt As Decimal                     '139-140
                Dim ValMixPIDDerv As Decimal                    '141-142
                Dim ValMixTempoApertura As Int32                '143-144
                Dim ValMixImpulsoMin As Decimal                 '145
                Dim ValMixDiffCM As String                      '146

                ValMix = VettRX(128)
                ValMixConsDigit = VettRX(129)
                ValMixTempComf = VettRX(130)
                ValMixTempRid = VettRX(131)
                ValMixCurva = VettRX(132)
                ValMixSetPointMax = VettRX(133)
                ValMixSetPointMin = VettRX(134)
                ' This is the same 16-bit little-endian form as the burner fields, so bytes &H58,
                ' &H02 give 600. The next three PID terms use tenths, as the burner PID does.
                ValMixPeriodoCampion = VettRX(135) + VettRX(136) * 256
                ValMixPIDProp = (VettRX(137) + VettRX(138) * 256) / 10
                ValMixPIDInt = (VettRX(139) + VettRX(140) * 256) / 10
                ValMixPIDDerv = (VettRX(141) + VettRX(142) * 256) / 10
                ValMixTempoApertura = VettRX(143) + VettRX(144) * 256
                ValMixImpulsoMin = VettRX(145) / 10
                ValMixDiffCM = VettRX(146)
                ' In this field the disabled marker is 255, not 127 as in the other "OFF" fields.
                ' The byte was already converted to text, so the test compares strings.
                If ValMixDiffCM = "255" Then
                    ValMixDiffCM = "OFF"
                End If
                ' ValMix holds two bits per field: 0-1 type, 2-3 function, 4-5 program and 6-7
                ' probe input.
                Cfg.ValvolaMixTipo = ValMix And &H3
                Cfg.ValvolaMixConsDigit = ValMixConsDigit
                ' For example, ValMix = &HB6 = 182 gives type 182 And 3 = 2, function (182 \ 4 =
                ' 45) And 3 = 1, program (182 \ 16 = 11) And 3 = 3, and probe input (182 \ 64 = 2)
                ' And 3 = 2.
                Cfg.ValvolaMixFunz = (ValMix \ 4L) And &H3
                Cfg.ValvolaMixTempComfort = ValMixTempComf
                Cfg.ValvolaMixTempRidotto = ValMixTempRid
                Cfg.ValvolaMixCurva = ValMixCurva
                Cfg.ValvolaMixProgOrario = (ValMix \ 16L) And &H3
                Cfg.ValvolaMixTempSetPointMax = ValMixSetPointMax
                Cfg.ValvolaMixTempSetPointMin = ValMixSetPointMin
                Cfg.ValvolaMixIngrSonda = (ValMix \ 64L) And &H3
                Cfg.ValvolaMixPeriodoCampionam = ValMixPeriodoCampion
                Cfg.ValvolaMixPIDProp = ValMixPIDProp
                Cfg.ValvolaMixPIDInt = ValMixPIDInt
                Cfg.ValvolaMixPIDDer = ValMixPIDDerv
                Cfg.ValvolaMixTempoAperturaMinMax = ValMixTempoApertura
                Cfg.ValvolaMixTempoImpulsoMin = ValMixImpulsoMin
                Cfg.ValvolaMixDifferenzialeCM = ValMixDiffCM

                ' *****************************************************************************
                ' * OFFSET
                ' *****************************************************************************
                Dim ValOffsetNTC As Byte
                Dim ValOffsetPT1 As Byte
                Dim ValOffsetPT2 As Byte
                Dim ValOffsetPT3 As Byte

                ValOffsetNTC = VettRX(147)                 '147
                ValOffsetPT1 = VettRX(148)                 '148
                ValOffsetPT2 = VettRX(149)                 '149
                ValOffsetPT3 = VettRX(150)                 '150
                ' Offsets arrive as single bytes and are decoded as signed values by
                ' Complemento2_1Byte_Dec.
                Cfg.OffsetNTC = Functions.Complemento2_1Byte_Dec(ValOffsetNTC)
                Cfg.OffsetPT1 = Functions.Complemento2_1Byte_Dec(ValOffsetPT1)
                Cfg.OffsetPT2 = Functions.Complemento2_1Byte_Dec(ValOffsetPT2)
                Cfg.OffsetPT3 = Functions.Complemento2_1Byte_Dec(ValOffsetPT3)


                ' ****************************************************************************
                ' *CARICO INPUT DIGITALI
                ' ****************************************************************************

                Cfg.InDigitali = VettRX(152)                                               '152

                ' Assigning the byte to this String stores its decimal text. The 255 test below
                ' compares the byte itself.
                Dim ValTempPompaAnticondensa As String = VettRX(153)                                               '153
                ' Here 255, not 127, marks the disabled value stored as "OFF".
                If VettRX(153) = 255 Then
                    ValTempPompaAnticondensa = "OFF"
                End If
                Cfg.TemperaturaPompaAnticondensa = ValTempPompaAnticondensa
                ' Both fields come from byte 158 through GetBit, with different bit arguments.
                Cfg.SondaFumi = Functions.GetBit(VettRX(158), 0, 1)
                Cfg.ContatoreReintegro = Functions.GetBit(VettRX(158), 2, 4)

                ' The board sends this value in tenths. For example, 25 becomes 2.5.
                Cfg.VminStart_0_10V = VettRX(159) / 10
                ' Unlike byte 159, bytes 160 and 161 are stored as whole values with no scaling.
                Cfg.TemperaturaSetpoint0V = VettRX(160)
                Cfg.TemperaturaSetpoint10V = VettRX(161)


            ' The FORM branch never sets IndSlave1, IndSlave2, Matricola, RevFW or
            ' ContatoreConfig, so those keep the values from the last DB or BOARD load. The
            ' IndSlave2 test further down depends on that earlier value.
            Case "FORM"

                Cfg.Locazione = TB_LOC.Text
                ' Indices are stored as they are, so each list's item order decides the number
                ' written into Cfg, the same field the BOARD branch fills from raw bits. With no
                ' item selected, -1 is stored.
                Cfg.Lingua = DUD_Lingua.SelectedIndex
                Cfg.ModCaldaia = DUD_CALD.SelectedIndex
                Cfg.SondaExt = DUD_SONDAEXT.SelectedIndex
                ' Index times 2 gives the bit-1 value 0 or 2, the same value the BOARD branch
                ' reads from byte 31.
                Cfg.EsclusoCascata = (DUD_Excluse.SelectedIndex) * 2
                Cfg.TipoBruciatore = DUD18.SelectedIndex
                Cfg.TempoMinON = NUD50.Value
                ' The BOARD branch divides raw bytes by 10 for several of these same fields. Here
                ' the control value is stored unchanged.
                Cfg.CampoModulazSup = NUD51.Value
                Cfg.CampoModulazInf = NUD52.Value
                Cfg.IsteresiModulazSup = NUD53.Value
                Cfg.IsteresiModulazInf = NUD19.Value
                Cfg.TempoStabilizzazione = NUD18.Value
                Cfg.PeriodoCampionamento = NUD54.Value
                Cfg.PidProp = NUD21.Value
                Cfg.PidInt = NUD22.Value
                Cfg.PidDer = NUD23.Value
                Cfg.CorsaMinMax = NUD20.Value
                Cfg.ImpulsoMinModulaz = NUD15.Value
                Cfg.DifferenzialeAccensione = NUD38.Value
                Cfg.VminStart_0_10V = NUD67.Value
                ' The fixed-point, program, climatic and 0-10V fields are read from the form only
                ' when ModCaldaia is 0 or IndSlave2 is 0. Otherwise Cfg keeps the values it
                ' already had.
                If Cfg.ModCaldaia = 0 OrElse Cfg.IndSlave2 = 0 Then
                    Cfg.PuntoFisso1 = DUD7.SelectedIndex
                    Cfg.TemperaturaPuntoFisso1 = NUD6.Value
                    Cfg.ProgOrarioPuntoFisso1 = DUD_P1.SelectedIndex
                    Cfg.PuntoFisso2 = DUD9.SelectedIndex
                    Cfg.TemperaturaPuntoFisso2 = NUD8.Value
                    Cfg.ProgOrarioPuntoFisso2 = DUD_P2.SelectedIndex
                    Cfg.FunzProgramma = DUD_P3.SelectedIndex
                    Cfg.FunzProgTempComfort = NUD10.Value
                    Cfg.FunzProgTempRidotta = NUD11.Value
                    Cfg.FunzClimatico = DUD13.SelectedIndex
                    ' SelectedItem stores the item text, so a selected "OFF" is kept as text,
                    ' matching the BOARD branch.
                    Cfg.CurvaClimatica = DUD12.SelectedItem
                    Cfg.ProgOrarioClimatico = DUD_P4.SelectedIndex
                    Cfg.Funz0_10V = DUD15.SelectedIndex
                    Cfg.Temperatura10V = NUD14.Value
                    Cfg.ProgOrario0_10V = DUD_P5.SelectedIndex
                    Cfg.Consenso0_10V = DUD16.SelectedIndex
                End If
                Cfg.NomeInput0_10V = TB2.Text
                Cfg.UnitaMisura = TB3.Text
                Cfg.Valore0V = NUD16.Value
                Cfg.Valore10V = NUD17.Value
                Cfg.TemperaturaMaxSetPoint = NUD39.Value
                Cfg.TemperaturaMinSetPoint = NUD25.Value
                Cfg.TemperaturaMaxCaldaia = NUD24.Value
                ' As with DUD12, the selected item's text is stored, so a selected "OFF" reaches
                ' Cfg as text.
                Cfg.TemperaturaAntigelo = DUD40.SelectedItem
                Cfg.TemperaturaMinPompa = NUD27.Value
                Cfg.PostCircolazione = NUD28.Value
                Cfg.TemperaturaAmbComfort = NUD29.Value
                Cfg.TemperaturaAmbRidotta = NUD30.Value
                Cfg.OffsetNTC = NUD_OFFSET_NTC.Value
                Cfg.OffsetPT1 = NUD_OFFSET_PT1.Value
                Cfg.OffsetPT2 = NUD_OFFSET_PT2.Value
                Cfg.OffsetPT3 = NUD_OFFSET_PT3.Value
                Cfg.TemperaturaPompaAnticondensa = DUD25.SelectedItem

                Cfg.TemperaturaSetpoint0V = NUD68.Value
                Cfg.TemperaturaSetpoint10V = NUD69.Value

                Cfg.RichiestaSanitario = DUD6.SelectedIndex
                ' The DHW fields are read only when a request type above 0 is selected. With 0,
                ' Cfg keeps its earlier DHW values.
                If Cfg.RichiestaSanitario > 0 Then
                    Cfg.SensoreBollitore = DUD8.SelectedIndex
                    Cfg.SetPointBollitore = NUD31.Value
                    Cfg.TemperaturaMandSanit = NUD32.Value
                    Cfg.ProgOrarioBollitore = DUD3.SelectedIndex
                    Cfg.PrecedenzaSanitario = DUD10.SelectedIndex
                    Cfg.SmaltimentoInerziaBollitore = DUD11.SelectedIndex
                    Cfg.AntilegionellaGiorno = DUD14.SelectedIndex
                    Cfg.AntilegionellaTemperatura = NUD34.Value
                    Cfg.AntilegionellaOra = DUD_OraA.SelectedItem
                    Cfg.AntilegionellaDurata = NUD4.Value
                End If

                Cfg.ConfigOutR1 = DUD17.SelectedIndex
                ' The system config is read only for output config 2, and anti-lock for any config
                ' above 0. Fields not read keep their earlier values.
                If Cfg.ConfigOutR1 = 2 Then Cfg.ConfigImpiantoR1 = DUD19.SelectedIndex
                If Cfg.ConfigOutR1 > 0 Then Cfg.AntibloccaggioPompaR1 = DUD20.SelectedIndex
                Cfg.ConfigOutR2 = DUD21.SelectedIndex
                If Cfg.ConfigOutR2 = 2 Then Cfg.ConfigImpiantoR2 = DUD22.SelectedIndex
                If Cfg.ConfigOutR2 > 0 Then Cfg.AntibloccaggioPompaR2 = DUD23.SelectedIndex
                ' The solar pump differential and the buffer discharge limit are read only when at
                ' least one output has config 4. Otherwise both keep their earlier values.
                If Cfg.ConfigOutR1 = 4 OrElse Cfg.ConfigOutR2 = 4 Then
                    Cfg.DifferenzialePompaSolare = NUD7.Value
                    Cfg.LimiteScaricoPuffer = NUD9.Value
                End If

                Cfg.ValvolaMixTipo = DUD1.SelectedIndex
                ' Valve details are read only when a valve type above 0 is selected.
                If Cfg.ValvolaMixTipo > 0 Then
                    Cfg.ValvolaMixConsDigit = DUD_CDVM.SelectedIndex
                    Cfg.ValvolaMixFunz = DUD2.SelectedIndex
                    Cfg.ValvolaMixTempComfort = NUD35.Value
                    Cfg.ValvolaMixTempRidotto = NUD36.Value
                    Cfg.ValvolaMixCurva = NUD37.Value
                    Cfg.ValvolaMixProgOrario = DUD_P6.SelectedIndex
                    Cfg.ValvolaMixTempSetPointMax = NUD58.Value
                    Cfg.ValvolaMixTempSetPointMin = NUD42.Value
                    Cfg.ValvolaMixIngrSonda = DUD24.SelectedIndex
                    Cfg.ValvolaMixPeriodoCampionam = NUD33.Value
                    Cfg.ValvolaMixPIDProp = NUD55.Value
                    Cfg.ValvolaMixPIDInt = NUD56.Value
                    Cfg.ValvolaMixPIDDer = NUD57.Value
                    Cfg.ValvolaMixTempoAperturaMinMax = NUD59.Value
                    Cfg.ValvolaMixTempoImpulsoMin = NUD60.Value
                    ' The selected item's text is stored. In the BOARD branch this field is also
                    ' text, with 255 turned into "OFF".
                    Cfg.ValvolaMixDifferenzialeCM = DUD61.SelectedItem
                End If
                ' The cascade fields are read only while GroupBox11 is enabled. Otherwise Cfg
                ' keeps its earlier cascade values.
                If GroupBox11.Enabled Then
                    Cfg.CaricoBase = NUD2.Value
                    Cfg.RitardoCaldSucc = NUD3.Value
                    ' These two are stored as item text. The BOARD branch fills them with decimal
                    ' text or "OFF".
                    Cfg.DifferenzCaldColl = DUD4.SelectedItem
                    Cfg.TempoInvCascata = DUD5.SelectedItem
                    Cfg.RitardoOffSuccessivo = NUD62.Value
                    Cfg.TempoAggiustamentoCollettore = NUD63.Value
                    ' The BOARD branch divides the raw byte for this field by 10. Here the control
                    ' value is stored as it is.
                    Cfg.CoeffAggiustamentoCollettore = NUD65.Value
                    Cfg.InizAggiustamentoCollettore = NUD66.Value
                    Cfg.TempoIncCaricoBase = NUD_INC.Value
                    Cfg.TempoDecCaricoBase = NUD_DEC.Value
                    Cfg.NumeroBoilerStandby = NUD70.Value
                End If
                Cfg.SondaFumi = DUD_SondaFumi.SelectedIndex
                Cfg.ContatoreReintegro = DUD_CR_I.SelectedIndex

                ' These five values come from helper calls rather than from single controls. They
                ' are the same fields that B__L_Click, after a configuration read, copies over
                ' from CfgStato.
                Cfg.InDigitali = GetAllInputAD_FromForm()
                Cfg.DescrizioneInNTC = GetDescriptionIn("NTC")
                Cfg.DescrizioneInPT2 = GetDescriptionIn("PT2")
                Cfg.DescrizioneInPT3 = GetDescriptionIn("PT3")
                Cfg.DescrizioneIn010V = GetDescriptionIn("010V")

        End Select

    End Sub

#End Region


End Class
