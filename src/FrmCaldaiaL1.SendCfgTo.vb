' Copies the boiler configuration held in Cfg to one of three destinations chosen by a string. The
' first is the first row of DS_RowC and, when allowed, the database behind Form1's TabCaldaia
' adapter. The second is the outgoing byte list DatiTX, and the third is this form's controls. The
' DB path fills the row, saves it, reloads Form1's dataset and then calls UpdateTabSlave. The
' BOARD path appends a frame whose byte positions depend on every append before them. The FORM
' path loads controls in dependency order, fills only the groups the current settings use, and
' finishes with CheckCompatibility and SetMix.
Imports System.IO.Ports
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Destination must be "DB", "BOARD" or "FORM"; any other string matches no Case and the call
    ''' does nothing. UpdateDB only matters on the DB path, where False keeps the copied values in
    ''' DS_RowC(0) without saving them.
    ''' </summary>
    Sub SendCfgTo(ByVal Destination As String, Optional ByVal UpdateDB As Boolean = True)

        Select Case Destination
            Case "DB"
                ' Every copy below, as well as the save and the reload, sits inside this Try, so a
                ' failure at any step ends in ErrorDB instead of reaching the caller; fields
                ' copied before the failing one stay in the row.
                Try
                    '    -----------------------SCRITTURA VALORI DI CONFIG   DATABASE---------------------------
                    DS_RowC(0).IndSlave1 = Cfg.IndSlave1
                    DS_RowC(0).IndSlave2 = Cfg.IndSlave2

                    DS_RowC(0).Matricola = Cfg.Matricola
                    DS_RowC(0).ContatoreConfig = Cfg.ContatoreConfig

                    DS_RowC(0).RevFW = Cfg.RevFW
                    DS_RowC(0).Locazione = Cfg.Locazione

                    DS_RowC(0).Lingua = Cfg.Lingua

                    DS_RowC(0).ModCaldaia = Cfg.ModCaldaia
                    DS_RowC(0).SondaExt = Cfg.SondaExt
                    DS_RowC(0).EsclusoCascata = Cfg.EsclusoCascata

                    DS_RowC(0).TipoBruciatore = Cfg.TipoBruciatore
                    DS_RowC(0).TempoMinON = Cfg.TempoMinON
                    DS_RowC(0).CampoModulazSup = Cfg.CampoModulazSup
                    DS_RowC(0).CampoModulazInf = Cfg.CampoModulazInf
                    DS_RowC(0).IsteresiModulazSup = Cfg.IsteresiModulazSup
                    DS_RowC(0).IsteresiModulazInf = Cfg.IsteresiModulazInf
                    DS_RowC(0).TempoStabilizzazione = Cfg.TempoStabilizzazione
                    DS_RowC(0).PeriodoCampionamento = Cfg.PeriodoCampionamento
                    DS_RowC(0).PidProp = Cfg.PidProp
                    DS_RowC(0).PidInt = Cfg.PidInt
                    DS_RowC(0).PidDer = Cfg.PidDer
                    DS_RowC(0).CorsaMinMax = Cfg.CorsaMinMax
                    DS_RowC(0).ImpulsoMinModulaz = Cfg.ImpulsoMinModulaz
                    DS_RowC(0).DifferenzialeAccensione = Cfg.DifferenzialeAccensione
                    DS_RowC(0).PuntoFisso1 = Cfg.PuntoFisso1
                    DS_RowC(0).TemperaturaPuntoFisso1 = Cfg.TemperaturaPuntoFisso1
                    DS_RowC(0).ProgOrarioPuntoFisso1 = Cfg.ProgOrarioPuntoFisso1
                    DS_RowC(0).PuntoFisso2 = Cfg.PuntoFisso2
                    DS_RowC(0).TemperaturaPuntoFisso2 = Cfg.TemperaturaPuntoFisso2
                    DS_RowC(0).ProgOrarioPuntoFisso2 = Cfg.ProgOrarioPuntoFisso2
                    DS_RowC(0).FunzProgramma = Cfg.FunzProgramma
                    DS_RowC(0).FunzProgTempComfort = Cfg.FunzProgTempComfort
                    DS_RowC(0).FunzProgTempRidotta = Cfg.FunzProgTempRidotta
                    DS_RowC(0).FunzClimatico = Cfg.FunzClimatico
                    DS_RowC(0).CurvaClimatica = Cfg.CurvaClimatica
                    DS_RowC(0).ProgOrarioClimatico = Cfg.ProgOrarioClimatico
                    DS_RowC(0).Funz0_10V = Cfg.Funz0_10V
                    DS_RowC(0).Temperatura10V = Cfg.Temperatura10V
                    DS_RowC(0).ProgOrario0_10V = Cfg.ProgOrario0_10V
                    DS_RowC(0).Consenso0_10V = Cfg.Consenso0_10V
                    DS_RowC(0).NomeInput0_10V = Cfg.NomeInput0_10V
                    DS_RowC(0).UnitaMisura = Cfg.UnitaMisura
                    DS_RowC(0).Valore0V = Cfg.Valore0V
                    DS_RowC(0).Valore10V = Cfg.Valore10V
                    DS_RowC(0).TemperaturaMaxSetPoint = Cfg.TemperaturaMaxSetPoint
                    DS_RowC(0).TemperaturaMinSetPoint = Cfg.TemperaturaMinSetPoint
                    DS_RowC(0).TemperaturaMaxCaldaia = Cfg.TemperaturaMaxCaldaia
                    DS_RowC(0).TemperaturaAntigelo = Cfg.TemperaturaAntigelo
                    DS_RowC(0).TemperaturaMinPompa = Cfg.TemperaturaMinPompa
                    DS_RowC(0).PostCircolazione = Cfg.PostCircolazione
                    DS_RowC(0).TemperaturaAmbComfort = Cfg.TemperaturaAmbComfort
                    DS_RowC(0).TemperaturaAmbRidotta = Cfg.TemperaturaAmbRidotta
                    DS_RowC(0).OffsetNTC = Cfg.OffsetNTC
                    DS_RowC(0).OffsetPT1 = Cfg.OffsetPT1
                    DS_RowC(0).OffsetPT2 = Cfg.OffsetPT2
                    DS_RowC(0).OffsetPT3 = Cfg.OffsetPT3
                    DS_RowC(0).TemperaturaPompaAnticondensa = Cfg.TemperaturaPompaAnticondensa
                    DS_RowC(0).RichiestaSanitario = Cfg.RichiestaSanitario
                    DS_RowC(0).SensoreBollitore = Cfg.SensoreBollitore
                    DS_RowC(0).SetPointBollitore = Cfg.SetPointBollitore
                    DS_RowC(0).TemperaturaMandSanit = Cfg.TemperaturaMandSanit
                    DS_RowC(0).ProgOrarioBollitore = Cfg.ProgOrarioBollitore
                    DS_RowC(0).PrecedenzaSanitario = Cfg.PrecedenzaSanitario
                    DS_RowC(0).SmaltimentoInerziaBollitore = Cfg.SmaltimentoInerziaBollitore
                    DS_RowC(0).AntilegionellaGiorno = Cfg.AntilegionellaGiorno
                    DS_RowC(0).AntilegionellaTemperatura = Cfg.AntilegionellaTemperatura
                    DS_RowC(0).AntilegionellaOra = Cfg.AntilegionellaOra
                    DS_RowC(0).AntilegionellaDurata = Cfg.AntilegionellaDurata
                    DS_RowC(0).ConfigOutR1 = Cfg.ConfigOutR1
                    DS_RowC(0).ConfigImpiantoR1 = Cfg.ConfigImpiantoR1
                    DS_RowC(0).AntibloccaggioPompaR1 = Cfg.AntibloccaggioPompaR1
                    DS_RowC(0).ConfigOutR2 = Cfg.ConfigOutR2
                    DS_RowC(0).ConfigImpiantoR2 = Cfg.ConfigImpiantoR2
                    DS_RowC(0).AntibloccaggioPompaR2 = Cfg.AntibloccaggioPompaR2
                    DS_RowC(0).DifferenzialePompaSolare = Cfg.DifferenzialePompaSolare
                    DS_RowC(0).LimiteScaricoPuffer = Cfg.LimiteScaricoPuffer
                    DS_RowC(0).LimiteScaricoPannelloSolare = Cfg.ValvolaMixConsDigit
                    DS_RowC(0).ValvolaMixTipo = Cfg.ValvolaMixTipo
                    DS_RowC(0).ValvolaMixFunz = Cfg.ValvolaMixFunz
                    DS_RowC(0).ValvolaMixTempComfort = Cfg.ValvolaMixTempComfort
                    DS_RowC(0).ValvolaMixTempRidotto = Cfg.ValvolaMixTempRidotto
                    DS_RowC(0).ValvolaMixCurva = Cfg.ValvolaMixCurva
                    DS_RowC(0).ValvolaMixProgOrario = Cfg.ValvolaMixProgOrario
                    DS_RowC(0).ValvolaMixTempSetPointMax = Cfg.ValvolaMixTempSetPointMax
                    DS_RowC(0).ValvolaMixTempSetPointMin = Cfg.ValvolaMixTempSetPointMin
                    DS_RowC(0).ValvolaMixIngrSonda = Cfg.ValvolaMixIngrSonda
                    DS_RowC(0).ValvolaMixPeriodoCampionam = Cfg.ValvolaMixPeriodoCampionam
                    DS_RowC(0).ValvolaMixPIDProp = Cfg.ValvolaMixPIDProp
                    DS_RowC(0).ValvolaMixPIDInt = Cfg.ValvolaMixPIDInt
                    DS_RowC(0).ValvolaMixPIDDer = Cfg.ValvolaMixPIDDer
                    DS_RowC(0).ValvolaMixTempoAperturaMinMax = Cfg.ValvolaMixTempoAperturaMinMax
                    DS_RowC(0).ValvolaMixTempoImpulsoMin = Cfg.ValvolaMixTempoImpulsoMin
                    DS_RowC(0).ValvolaMixDifferenzialeCM = Cfg.ValvolaMixDifferenzialeCM
                    DS_RowC(0).CaricoBase = Cfg.CaricoBase
                    DS_RowC(0).RitardoCaldSucc = Cfg.RitardoCaldSucc
                    DS_RowC(0).DifferenzCaldColl = Cfg.DifferenzCaldColl
                    DS_RowC(0).TempoInvCascata = Cfg.TempoInvCascata
                    DS_RowC(0).RitardoOffSuccessivo = Cfg.RitardoOffSuccessivo
                    DS_RowC(0).TempoAggiustamentoCollettore = Cfg.TempoAggiustamentoCollettore
                    DS_RowC(0).CoeffAggiustamentoCollettore = Cfg.CoeffAggiustamentoCollettore
                    DS_RowC(0).InizAggiustamentoCollettore = Cfg.InizAggiustamentoCollettore
                    DS_RowC(0).TempoIncCaricoBase = Cfg.TempoIncCaricoBase
                    DS_RowC(0).TempoDecCaricoBase = Cfg.TempoDecCaricoBase
                    DS_RowC(0).NumeroBoilerStandby = Cfg.NumeroBoilerStandby
                    DS_RowC(0).InDigitali = Cfg.InDigitali
                    DS_RowC(0).DescrizioneInNTC = Cfg.DescrizioneInNTC
                    DS_RowC(0).DescrizioneInPT2 = Cfg.DescrizioneInPT2
                    DS_RowC(0).DescrizioneInPT3 = Cfg.DescrizioneInPT3
                    DS_RowC(0).DescrizioneIn010V = Cfg.DescrizioneIn010V
                    DS_RowC(0).SondaFumi = Cfg.SondaFumi
                    DS_RowC(0).ContatoreReintegro = Cfg.ContatoreReintegro
                    DS_RowC(0).VminStart_0_10V = Cfg.VminStart_0_10V
                    DS_RowC(0).TemperaturaSetpoint0V = Cfg.TemperaturaSetpoint0V
                    DS_RowC(0).TemperaturaSetpoint10V = Cfg.TemperaturaSetpoint10V

                    ' The in-memory row is filled in every case, but it is saved only when a
                    ' database exists, the form is not offline and the caller passed UpdateDB
                    ' True. Each failed condition leaves with Exit Sub, so UpdateTabSlave is
                    ' skipped as well.
                    If DB_Exist = True Then
                        If offline = True Then Exit Sub
                        If UpdateDB = False Then Exit Sub
                    Else
                        Exit Sub
                    End If

                    ' Update writes the changed row through Form1's table adapter, and FillOrd
                    ' then reloads Form1.DatabaseDataSet.TabCaldaia, so the shared dataset matches
                    ' what was saved before UpdateTabSlave runs.
                    Form1.TabCaldaiaTableAdapter.Update(DS_RowC)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)

                    ' Reached only after both the save and the reload have succeeded; the saved
                    ' row is passed together with the constant 3.
                    Call UpdateTabSlave(DS_RowC(0), 3)
                Catch

                    ' Receives an empty string whichever step of the DB case failed.
                    ErrorDB("")
                End Try
            ' This case does not transmit anything; it only appends bytes to DatiTX, and the
            ' append order is the frame layout. Adding, removing or resizing one field shifts
            ' every later position, including those marked 35 and 247 to 252 below. DatiTX is not
            ' cleared here, and no Try guards this case, so a conversion error (a value over 255
            ' into a byte, a short time string) reaches the caller with DatiTX partly filled.
            Case "BOARD"

                ' The frame opens with MATRICOLA_MASTER in a 7-character field, followed by the
                ' first slave address, the constant 3 and the second slave address.
                LoadString(MATRICOLA_MASTER, 7)


                ' When CONN_DIR is True, both address bytes are sent as 0 instead of Cfg.IndSlave1
                ' and Cfg.IndSlave2.
                If CONN_DIR = True Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(Cfg.IndSlave1)
                End If
                DatiTX.Add(3)


                If CONN_DIR = True Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(Cfg.IndSlave2)
                End If

                ' The serial number takes 7 characters and is followed by two zero bytes in the
                ' firmware revision slot, so Cfg.RevFW never goes into the frame.
                LoadString(Cfg.Matricola, 7)

                DatiTX.Add(0) 'Revisione Firmware non hanno senso qui
                DatiTX.Add(0)

                ' Location takes 15 characters and ContatoreConfig takes 2 bytes; then come one
                ' byte each for the level from CostantiCheck and the language.
                LoadString(Cfg.Locazione, 15)
                LoadNumeric(Cfg.ContatoreConfig, 2)
                DatiTX.Add(CostantiCheck.Livello)
                DatiTX.Add(Cfg.Lingua)
                ' Boiler model and cascade exclusion share one byte by plain addition, so they
                ' only separate again if ModCaldaia stays below the smallest nonzero
                ' EsclusoCascata. The FORM case shows EsclusoCascata halved.
                DatiTX.Add(Cfg.ModCaldaia + Cfg.EsclusoCascata)

                ' Packs eleven selectors into one 4-byte value by multiplying each by a power of
                ' two. SondaExt takes bits 0-1, PuntoFisso1 bits 2-4, PuntoFisso2 5-7,
                ' FunzClimatico 8-10, Consenso0_10V 11-13, and two-bit slots follow from bit 14 to
                ' 23, with Funz0_10V from bit 24. A value wider than its slot carries into the
                ' next field. Example: SondaExt 1, PuntoFisso1 2 and FunzClimatico 1 give 1 + 8 +
                ' 256 = 265.
                Dim lung As Long
                lung = Cfg.SondaExt
                lung = lung + Cfg.PuntoFisso1 * (2 ^ 2)
                lung = lung + Cfg.PuntoFisso2 * (2 ^ 5)
                lung = lung + Cfg.FunzClimatico * (2 ^ 8)
                lung = lung + Cfg.Consenso0_10V * (2 ^ 11)

                lung = lung + Cfg.ProgOrarioPuntoFisso1 * (2 ^ 14)
                lung = lung + Cfg.ProgOrarioPuntoFisso2 * (2 ^ 16)
                lung = lung + Cfg.FunzProgramma * (2 ^ 18)
                lung = lung + Cfg.ProgOrarioClimatico * (2 ^ 20)
                lung = lung + Cfg.ProgOrario0_10V * (2 ^ 22)
                lung = lung + Cfg.Funz0_10V * (2 ^ 24)
                LoadNumeric(lung, 4)

                DatiTX.Add(Cfg.CaricoBase)

                ' "OFF" in Cfg.DifferenzCaldColl is sent as 127. Any other text goes through Val,
                ' which reads the leading number (text with no number gives 0), and the result
                ' must fit a Byte. TempoInvCascata, CurvaClimatica and TemperaturaAntigelo below
                ' follow the same rule.
                Dim DifferenzCaldColl As Byte = 127
                If Not Cfg.DifferenzCaldColl = "OFF" Then
                    DifferenzCaldColl = Val(Cfg.DifferenzCaldColl)
                End If
                DatiTX.Add(DifferenzCaldColl)

                Dim TempoInvCascata As Byte = 127
                If Not Cfg.TempoInvCascata = "OFF" Then
                    TempoInvCascata = Val(Cfg.TempoInvCascata)
                End If
                DatiTX.Add(TempoInvCascata)

                ' Four timing fields take 2 bytes each. Then the collector adjustment time, its
                ' coefficient scaled by 10 (1.5 becomes 15) and its start value take one byte
                ' each.
                LoadNumeric(Cfg.RitardoCaldSucc, 2)
                LoadNumeric(Cfg.RitardoOffSuccessivo, 2)
                LoadNumeric(Cfg.TempoIncCaricoBase, 2)
                LoadNumeric(Cfg.TempoDecCaricoBase, 2)
                DatiTX.Add(Cfg.TempoAggiustamentoCollettore)
                DatiTX.Add(Cfg.CoeffAggiustamentoCollettore * 10)
                DatiTX.Add(Cfg.InizAggiustamentoCollettore)
                ' Four zero bytes fill reserved positions; they must stay so that every later
                ' field keeps its offset.
                DatiTX.Add(0)
                DatiTX.Add(0)
                DatiTX.Add(0)
                DatiTX.Add(0)

                DatiTX.Add(Cfg.TemperaturaPuntoFisso1)
                DatiTX.Add(Cfg.TemperaturaPuntoFisso2)
                DatiTX.Add(Cfg.FunzProgTempComfort)
                DatiTX.Add(Cfg.FunzProgTempRidotta)
                Dim CurvaClimatica As Byte = 127
                If Not Cfg.CurvaClimatica = "OFF" Then
                    CurvaClimatica = Val(Cfg.CurvaClimatica)
                End If
                DatiTX.Add(CurvaClimatica)
                DatiTX.Add(Cfg.Temperatura10V)
                ' The 0-10V input name takes 15 characters and the unit 8. The two scale ends are
                ' multiplied by 10 into 2 bytes each, so Valore10V 25.5 is sent as 255.
                LoadString(Cfg.NomeInput0_10V, 15)
                LoadString(Cfg.UnitaMisura, 8)
                LoadNumeric(Cfg.Valore0V * 10, 2)
                LoadNumeric(Cfg.Valore10V * 10, 2)

                ' Fractional burner values are sent multiplied by 10 so one decimal survives as an
                ' integer, e.g. CampoModulazSup 2.5 becomes 25 in one byte.
                DatiTX.Add(Cfg.TipoBruciatore)
                DatiTX.Add(Cfg.TempoMinON)
                DatiTX.Add(Cfg.CampoModulazSup * 10)
                ' The encoding of the lower modulation range depends on CkRevFw applied to the
                ' text in L_FW and "0.0.63". When it returns True, the value is converted to a
                ' Byte as is; otherwise it is multiplied by 10 like its neighbours. Either way the
                ' field stays one byte wide.
                If CkRevFw(L_FW.Text, "0.0.63") Then
                    DatiTX.Add(CType(Cfg.CampoModulazInf, Byte))
                Else
                    DatiTX.Add(Cfg.CampoModulazInf * 10)
                End If
                DatiTX.Add(Cfg.IsteresiModulazSup * 10)
                DatiTX.Add(Cfg.IsteresiModulazInf * 10)

                ' These fields take 2 bytes each; the PID gains are multiplied by 10, so PidInt
                ' 12.3 is sent as 123.
                LoadNumeric(Cfg.TempoStabilizzazione, 2)
                LoadNumeric(Cfg.PeriodoCampionamento, 2)
                LoadNumeric(Cfg.CorsaMinMax, 2)
                LoadNumeric(Cfg.PidProp * 10, 2)
                LoadNumeric(Cfg.PidInt * 10, 2)
                LoadNumeric(Cfg.PidDer * 10, 2)

                DatiTX.Add(Cfg.ImpulsoMinModulaz * 10)
                ' The same CkRevFw check decides how DifferenzialeAccensione times 10 is written:
                ' through LoadNumeric with width 1 when True, otherwise appended directly.
                If CkRevFw(L_FW.Text, "0.0.63") Then
                    LoadNumeric((Cfg.DifferenzialeAccensione * 10), 1)
                Else
                    DatiTX.Add(Cfg.DifferenzialeAccensione * 10)
                End If

                DatiTX.Add(Cfg.TemperaturaMaxSetPoint)
                DatiTX.Add(Cfg.TemperaturaMinSetPoint)
                DatiTX.Add(Cfg.TemperaturaMaxCaldaia)
                Dim TemperaturaAntigelo As Byte = 127
                If Not Cfg.TemperaturaAntigelo = "OFF" Then
                    TemperaturaAntigelo = Val(Cfg.TemperaturaAntigelo)
                End If
                DatiTX.Add(TemperaturaAntigelo)
                DatiTX.Add(Cfg.TemperaturaMinPompa)
                DatiTX.Add(Cfg.PostCircolazione)
                DatiTX.Add(Cfg.TemperaturaAmbComfort)
                DatiTX.Add(Cfg.TemperaturaAmbRidotta)

                ' Sanitary water selectors are packed into 2 bytes. RichiestaSanitario takes bits
                ' 0-1, SensoreBollitore 2-3, ProgOrarioBollitore 4-5 and PrecedenzaSanitario 6-7,
                ' and SmaltimentoInerziaBollitore starts at bit 8. Example: values 1, 1, 0, 1, 0
                ' give 1 + 4 + 64 = 69.
                Dim lungh As Integer
                lungh = Cfg.RichiestaSanitario
                lungh = lungh + (Cfg.SensoreBollitore * (2 ^ 2))
                lungh = lungh + (Cfg.ProgOrarioBollitore * (2 ^ 4))
                lungh = lungh + (Cfg.PrecedenzaSanitario * (2 ^ 6))
                lungh = lungh + (Cfg.SmaltimentoInerziaBollitore * (2 ^ 8))
                LoadNumeric(lungh, 2)

                DatiTX.Add(Cfg.SetPointBollitore)
                DatiTX.Add(Cfg.TemperaturaMandSanit)
                DatiTX.Add(Cfg.AntilegionellaGiorno)
                DatiTX.Add(Cfg.AntilegionellaTemperatura)

                ' AntilegionellaOra is read as "HH:MM" and turned into half-hour steps: hour times
                ' 2, plus one when the minutes are exactly "30". So "05:30" gives 11 and "23:00"
                ' gives 46. Any other minutes count as ":00", and a string shorter than four
                ' characters makes Substring throw.
                Dim AlL_ORA As Byte
                AlL_ORA = (Val(Cfg.AntilegionellaOra.Substring(0, 2)) * 2)
                If Cfg.AntilegionellaOra.Substring(3) = "30" Then AlL_ORA += 1
                DatiTX.Add(AlL_ORA)
                DatiTX.Add(0) 'FINE ANTILEGIONELLA

                ' The duration is counted in half hours from 0.5 as (d - 0.5) × 2, so 0.5 gives 0
                ' and 3 gives 5. A result outside 0 to 255 makes CType throw.
                DatiTX.Add(CType(((Cfg.AntilegionellaDurata - 0.5) * 2), Byte)) ' DURATA ANT


                ' ConfigOutR1 takes bits 0-2, ConfigImpiantoR1 bits 3-5 and AntibloccaggioPompaR1
                ' from bit 6, all in one Byte, so a total above 255 overflows. Example: 4, 1, 1
                ' give 4 + 8 + 64 = 76. The R2 byte below uses the same layout.
                Dim out_R1 As Byte
                out_R1 = Cfg.ConfigOutR1
                out_R1 = out_R1 + Cfg.ConfigImpiantoR1 * (2 ^ 3)
                out_R1 = out_R1 + Cfg.AntibloccaggioPompaR1 * (2 ^ 6)
                DatiTX.Add(out_R1) '35

                Dim out_R2 As Byte
                out_R2 = Cfg.ConfigOutR2
                out_R2 = out_R2 + Cfg.ConfigImpiantoR2 * (2 ^ 3)
                out_R2 = out_R2 + Cfg.AntibloccaggioPompaR2 * (2 ^ 6)
                DatiTX.Add(out_R2)

                DatiTX.Add(Cfg.DifferenzialePompaSolare)
                DatiTX.Add(Cfg.LimiteScaricoPuffer)

                ' ValvolaMixTipo takes bits 0-1, ValvolaMixFunz 2-3, ValvolaMixProgOrario 4-5 and
                ' ValvolaMixIngrSonda 6-7. Example: 1, 2, 0, 1 give 1 + 8 + 64 = 73.
                Dim valvola_mix As Byte
                valvola_mix = Cfg.ValvolaMixTipo
                valvola_mix = valvola_mix + Cfg.ValvolaMixFunz * (2 ^ 2)
                valvola_mix = valvola_mix + Cfg.ValvolaMixProgOrario * (2 ^ 4)
                valvola_mix = valvola_mix + Cfg.ValvolaMixIngrSonda * (2 ^ 6)
                DatiTX.Add(valvola_mix)

                DatiTX.Add(Cfg.ValvolaMixConsDigit)
                DatiTX.Add(Cfg.ValvolaMixTempComfort)
                DatiTX.Add(Cfg.ValvolaMixTempRidotto)
                DatiTX.Add(Cfg.ValvolaMixCurva)
                DatiTX.Add(Cfg.ValvolaMixTempSetPointMax)
                DatiTX.Add(Cfg.ValvolaMixTempSetPointMin)
                ' These fields take 2 bytes each, with the valve PID gains multiplied by 10; the
                ' minimum pulse time after them is also multiplied by 10 but takes one byte.
                LoadNumeric(Cfg.ValvolaMixPeriodoCampionam, 2)
                LoadNumeric(Cfg.ValvolaMixPIDProp * 10, 2)
                LoadNumeric(Cfg.ValvolaMixPIDInt * 10, 2)
                LoadNumeric(Cfg.ValvolaMixPIDDer * 10, 2)
                LoadNumeric(Cfg.ValvolaMixTempoAperturaMinMax, 2)
                DatiTX.Add(Cfg.ValvolaMixTempoImpulsoMin * 10)
                ' "OFF" is sent as 255 here, not the 127 used for the cascade and climate fields.
                ' Any other text is converted to a byte implicitly, so text that is not a number
                ' throws.
                If Cfg.ValvolaMixDifferenzialeCM = "OFF" Then
                    DatiTX.Add(255)

                Else
                    DatiTX.Add(Cfg.ValvolaMixDifferenzialeCM)

                End If


                'NUOVI CAMPI 245-247 - OFFSET E TEMPERATURA POMPA ANTI-CONDENSA  
                DatiTX.Add(Functions.Inv_Complemento2_1Byte_Dec(Cfg.OffsetNTC))
                ' Each sensor offset goes through Functions.Inv_Complemento2_1Byte_Dec and takes
                ' one byte, in the order NTC, PT1, PT2, PT3.
                DatiTX.Add(Functions.Inv_Complemento2_1Byte_Dec(Cfg.OffsetPT1))
                DatiTX.Add(Functions.Inv_Complemento2_1Byte_Dec(Cfg.OffsetPT2))

                DatiTX.Add(Functions.Inv_Complemento2_1Byte_Dec(Cfg.OffsetPT3))   'Funzionalita' Futura     


                ' This zero byte holds the position just before the anti-condensation pump
                ' temperature.
                DatiTX.Add(0) ' Funzionalita' Futura

                ' "OFF" is sent as 255; anything else goes through Val and must fit a Byte.
                Dim tempPost As Byte = 255
                If Not Cfg.TemperaturaPompaAnticondensa = "OFF" Then
                    tempPost = Val(Cfg.TemperaturaPompaAnticondensa)
                End If
                DatiTX.Add(tempPost) '247

                ' SondaFumi takes bits 0-1 and ContatoreReintegro is shifted left by 2. Example:
                ' SondaFumi 1 and ContatoreReintegro 3 give 1 + 12 = 13.
                Dim CC As Byte
                CC = Cfg.SondaFumi + (Cfg.ContatoreReintegro << 2)
                DatiTX.Add(CC) '248

                ' VminStart_0_10V is multiplied by 10 (2.5 gives 25). The two setpoints and the
                ' standby boiler count then close the frame at the position marked 252.
                DatiTX.Add(CType(Cfg.VminStart_0_10V * 10, Byte)) '249
                DatiTX.Add(Cfg.TemperaturaSetpoint0V) '250
                DatiTX.Add(Cfg.TemperaturaSetpoint10V) '251

                DatiTX.Add(Cfg.NumeroBoilerStandby)  '252

            ' Pushes Cfg into the controls in a fixed order: labels first, then the model
            ' selectors, then SetNewScale and SetNUDMinMax, then the numeric fields. Several
            ' groups are loaded only when the current settings use them, and skipped controls keep
            ' whatever they already showed.
            Case "FORM"


                L_IB1.Text = Cfg.IndSlave1
                L_IB2.Text = Cfg.IndSlave2
                ' The text written to L_FW here is what the BOARD case later passes to CkRevFw, so
                ' loading a configuration also decides how the next frame encodes the two
                ' revision-dependent fields.
                L_FW.Text = Cfg.RevFW
                L_Matricola.Text = Cfg.Matricola
                TB_LOC.Text = Cfg.Locazione
                CC(DUD_Lingua, Cfg.Lingua)
                CC(DUD_CALD, Cfg.ModCaldaia)
                CC(DUD_SONDAEXT, Cfg.SondaExt)
                ' EsclusoCascata is halved before it is selected, matching the value added to
                ' ModCaldaia in the frame; a stored 2 selects 1.
                CC(DUD_Excluse, Cfg.EsclusoCascata / 2)
                ' Runs after the language, model, probe and exclusion selectors are set and before
                ' any numeric field is loaded, so every later value is applied after these two
                ' calls.
                SetNewScale()
                SetNUDMinMax()
                CC(DUD18, Cfg.TipoBruciatore)
                CC(NUD50, Cfg.TempoMinON)
                CC(NUD51, Cfg.CampoModulazSup)
                CC(NUD52, Cfg.CampoModulazInf)
                CC(NUD53, Cfg.IsteresiModulazSup)
                CC(NUD19, Cfg.IsteresiModulazInf)

                CC(NUD18, Cfg.TempoStabilizzazione)
                CC(NUD54, Cfg.PeriodoCampionamento)
                CC(NUD21, Cfg.PidProp)
                CC(NUD22, Cfg.PidInt)
                CC(NUD23, Cfg.PidDer)
                CC(NUD20, Cfg.CorsaMinMax)
                CC(NUD15, Cfg.ImpulsoMinModulaz)

                CC(NUD38, Cfg.DifferenzialeAccensione)

                ' The minimum 0-10V start voltage is loaded only for burner type 5.
                If Cfg.TipoBruciatore = 5 Then
                    CC(NUD67, Cfg.VminStart_0_10V)
                End If

                ' Fixed-point, program, climatic and 0-10V settings are loaded only when
                ' ModCaldaia is 0 or the second slave address is 0.
                If Cfg.ModCaldaia = 0 OrElse Cfg.IndSlave2 = 0 Then
                    CC(DUD7, Cfg.PuntoFisso1)
                    CC(NUD6, Cfg.TemperaturaPuntoFisso1)
                    CC(DUD_P1, Cfg.ProgOrarioPuntoFisso1)
                    CC(DUD9, Cfg.PuntoFisso2)
                    CC(NUD8, Cfg.TemperaturaPuntoFisso2)
                    CC(DUD_P2, Cfg.ProgOrarioPuntoFisso2)
                    CC(DUD_P3, Cfg.FunzProgramma)
                    CC(NUD10, Cfg.FunzProgTempComfort)
                    CC(NUD11, Cfg.FunzProgTempRidotta)
                    CC(DUD13, Cfg.FunzClimatico)
                    CC(DUD12, Cfg.CurvaClimatica)
                    CC(DUD_P4, Cfg.ProgOrarioClimatico)
                    CC(DUD15, Cfg.Funz0_10V)
                    CC(NUD14, Cfg.Temperatura10V)
                    CC(DUD_P5, Cfg.ProgOrario0_10V)
                    CC(DUD16, Cfg.Consenso0_10V)

                End If

                ' Name, unit and scale of the 0-10V input are loaded only when Funz0_10V is 0.
                If Cfg.Funz0_10V = 0 Then
                    TB2.Text = Cfg.NomeInput0_10V
                    TB3.Text = Cfg.UnitaMisura
                    CC(NUD16, Cfg.Valore0V)
                    CC(NUD17, Cfg.Valore10V)
                End If
                CC(NUD39, Cfg.TemperaturaMaxSetPoint)
                CC(NUD25, Cfg.TemperaturaMinSetPoint)
                CC(NUD24, Cfg.TemperaturaMaxCaldaia)
                CC(DUD40, Cfg.TemperaturaAntigelo)
                CC(NUD27, Cfg.TemperaturaMinPompa)
                CC(NUD28, Cfg.PostCircolazione)
                CC(NUD29, Cfg.TemperaturaAmbComfort)

                CC(NUD30, Cfg.TemperaturaAmbRidotta)
                CC(NUD_OFFSET_NTC, Cfg.OffsetNTC)
                CC(NUD_OFFSET_PT1, Cfg.OffsetPT1)
                CC(NUD_OFFSET_PT2, Cfg.OffsetPT2)
                CC(NUD_OFFSET_PT3, Cfg.OffsetPT3)
                CC(DUD25, Cfg.TemperaturaPompaAnticondensa)
                ' The 0V and 10V setpoints are loaded only for burner type 8.
                If Cfg.TipoBruciatore = 8 Then
                    CC(NUD68, Cfg.TemperaturaSetpoint0V)
                    CC(NUD69, Cfg.TemperaturaSetpoint10V)
                End If

                CC(DUD6, Cfg.RichiestaSanitario)

                ' DUD6 is always set first; the boiler and antilegionella details follow only when
                ' RichiestaSanitario is above zero.
                If Cfg.RichiestaSanitario > 0 Then
                    CC(DUD8, Cfg.SensoreBollitore)
                    CC(NUD31, Cfg.SetPointBollitore)
                    CC(NUD32, Cfg.TemperaturaMandSanit)
                    CC(DUD3, Cfg.ProgOrarioBollitore)
                    CC(DUD10, Cfg.PrecedenzaSanitario)
                    CC(DUD11, Cfg.SmaltimentoInerziaBollitore)
                    CC(DUD14, Cfg.AntilegionellaGiorno)
                    CC(NUD34, Cfg.AntilegionellaTemperatura)
                    CC(DUD_OraA, Cfg.AntilegionellaOra)
                    CC(NUD4, Cfg.AntilegionellaDurata)
                End If

                ' The sub-options read DUD17.SelectedIndex right after it was set, so they follow
                ' the value just loaded. Index 2 loads the plant setting, and any nonzero index
                ' loads the pump anti-lock setting. DUD21 works the same way for R2.
                CC(DUD17, Cfg.ConfigOutR1)
                If DUD17.SelectedIndex = 2 Then CC(DUD19, Cfg.ConfigImpiantoR1)
                If DUD17.SelectedIndex > 0 Then CC(DUD20, Cfg.AntibloccaggioPompaR1)
                CC(DUD21, Cfg.ConfigOutR2)
                If DUD21.SelectedIndex = 2 Then CC(DUD22, Cfg.ConfigImpiantoR2)
                If DUD21.SelectedIndex > 0 Then CC(DUD23, Cfg.AntibloccaggioPompaR2)
                ' Solar pump differential and puffer limit are loaded when either relay selection
                ' is at index 4.
                If DUD17.SelectedIndex = 4 OrElse DUD21.SelectedIndex = 4 Then
                    CC(NUD7, Cfg.DifferenzialePompaSolare)
                    CC(NUD9, Cfg.LimiteScaricoPuffer)
                End If
                CC(DUD1, Cfg.ValvolaMixTipo)
                ' Mixing valve parameters are loaded only when a valve type other than 0 is
                ' configured.
                If Cfg.ValvolaMixTipo > 0 Then
                    CC(DUD_CDVM, Cfg.ValvolaMixConsDigit)
                    CC(DUD2, Cfg.ValvolaMixFunz)
                    CC(NUD35, Cfg.ValvolaMixTempComfort)
                    CC(NUD36, Cfg.ValvolaMixTempRidotto)
                    CC(NUD37, Cfg.ValvolaMixCurva)
                    CC(DUD_P6, Cfg.ValvolaMixProgOrario)
                    CC(NUD58, Cfg.ValvolaMixTempSetPointMax)
                    CC(NUD42, Cfg.ValvolaMixTempSetPointMin)
                    CC(DUD24, Cfg.ValvolaMixIngrSonda)
                    CC(NUD33, Cfg.ValvolaMixPeriodoCampionam)
                    CC(NUD55, Cfg.ValvolaMixPIDProp)
                    CC(NUD56, Cfg.ValvolaMixPIDInt)
                    CC(NUD57, Cfg.ValvolaMixPIDDer)
                    CC(NUD59, Cfg.ValvolaMixTempoAperturaMinMax)
                    CC(NUD60, Cfg.ValvolaMixTempoImpulsoMin)
                    CC(DUD61, Cfg.ValvolaMixDifferenzialeCM)
                End If
                ' Cascade parameters are loaded only if GroupBox11 is enabled at this moment,
                ' which depends on whatever state the earlier steps left behind.
                If GroupBox11.Enabled Then
                    CC(NUD2, Cfg.CaricoBase)
                    CC(NUD3, Cfg.RitardoCaldSucc)
                    CC(DUD4, Cfg.DifferenzCaldColl)
                    CC(DUD5, Cfg.TempoInvCascata)
                    CC(NUD62, Cfg.RitardoOffSuccessivo)
                    CC(NUD63, Cfg.TempoAggiustamentoCollettore)
                    CC(NUD65, Cfg.CoeffAggiustamentoCollettore)
                    CC(NUD66, Cfg.InizAggiustamentoCollettore)
                    CC(NUD_INC, Cfg.TempoIncCaricoBase)
                    CC(NUD_DEC, Cfg.TempoDecCaricoBase)

                    CC(NUD70, Cfg.NumeroBoilerStandby)
                End If

                CC(DUD_SondaFumi, Cfg.SondaFumi)
                CC(DUD_CR_I, Cfg.ContatoreReintegro)

                ' Runs after every control has been loaded, first CheckCompatibility and then
                ' SetMix, so both see the complete configuration.
                Call CheckCompatibility()
                Call SetMix()

        End Select

    End Sub

End Class
