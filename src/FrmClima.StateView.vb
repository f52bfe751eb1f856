' Decodes an 87-byte status frame from the climate module into the form's labels, and handles the
' manual forcing controls. StateView copies the frame with GetBuffer from DatiRX(0) and reads
' little-endian multi-byte fields and bit flags. It writes text and Khaki highlights to the
' labels, showing or skipping each section by flags in the frame and in Cfg. Khaki highlights are
' only set here; the Tick handler of timers created by SetTimerForz turns a Khaki label back to
' White. The checkbox handlers tie each forcing checkbox to its numeric input, and the button
' handler sends a forcing command through AttivaForzatura while GroupBox8 is locked.
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

#Region " Routine STANDARD "

    ''' <summary>
    ''' Visualizza lo stato del modulo di clima
    ''' </summary>
    ''' <param name="CheckConf">se Vero, effettua un controllo di congruenza della configurazione da SLAVE e da MASTER</param>
    Private Function StateView(Optional ByVal CheckConf As Boolean = False) As Boolean
        Dim ConfSlave, CnfUscite, ForzExp As Byte
        Dim TestoMOD As String, Intero As Long
        Dim bytProvv As Byte()
        Dim Striscia As Boolean
        Dim Stato1, Stato3, Stato4, ComandiAbilitati, FlagForzKronos As Byte
        Dim W1 As Boolean
        Dim InternalSonda As Long
        Dim AllarmiPermanenti As Long
        Dim ExternalSonda As Boolean
        Dim TmpAllarme As ULong
        ' Never assigned, so the mismatch path at Errore returns False while the normal path
        ' returns True.
        Dim Esito As Boolean

        '*******************************************
        With Me

            ' Inserimento del buffer da visualizzare
            bytProvv = GetBuffer(DatiRX(0), 87)

            ' Lettura degli allarmi correnti
            InternalSonda = bytProvv(2) + bytProvv(3) * 256

            ' Lettura degli allarmi permanenti
            AllarmiPermanenti = bytProvv(67) + bytProvv(68) * 256

            ' Lettura allarmi Kronos
            TmpAllarme = InternalSonda + AllarmiPermanenti * 65536
            ' Current alarms (bytes 2-3) fill the low 16 bits and permanent alarms (bytes 67-68)
            ' the high 16 bits; e.g. current 0x0008 and permanent 0x0001 give 0x00010008.
            ' InternalSonda is reused later as the per-probe fault mask.
            .TA.Text = GetAlmString(TmpAllarme, 2, True, False)

            '*********************************************************
            '*********       PARTE RELATIVA AL KRONOS     ************
            '*********************************************************

            ConfSlave = bytProvv(48)

            '--------------------------------------------
            ' FLAG COMANDATI IN FORZATURA KRONOS
            '--------------------------------------------
            Stato1 = bytProvv(4)

            ' codice testo ai flag manuali
            If (Stato1 And &H1) <> 0 Then
                ' Bit 0 of byte 4 selects between two localized strings. The Khaki highlights set
                ' below for bits 2 to 6 are never cleared in this method, so a label stays Khaki
                ' until a forcing timer resets it.
                .L1.Text = QWE(288)
            Else
                .L1.Text = QWE(287)
            End If

            ' codice testo al flag dei sali-scendi manuali
            If (Stato1 And &H2) <> 0 Then
                ' Bit 1 drives only the text of L2, while bit 2 below drives its highlight.
                .L2.Text = "ON"
            Else
                .L2.Text = "OFF"
            End If

            ' Feedback Comando sale-scendi
            If (Stato1 And &H4) <> 0 Then
                .L2.BackColor = Color.Khaki
            End If
            ' Feedback Comando ACS
            If (Stato1 And &H8) <> 0 Then
                .L22.BackColor = Color.Khaki
            End If
            ' Feedback Comando Risc
            If (Stato1 And &H10) <> 0 Then
                .L20.BackColor = Color.Khaki
            End If
            ' Feedback Comando FacilityRisc
            If (Stato1 And &H20) <> 0 Then
                .L17.BackColor = Color.Khaki
            End If
            ' Feedback Comando
            If (Stato1 And &H40) <> 0 Then
                .L16.BackColor = Color.Khaki
            End If

            '--------------------------------------------
            ' PARAMETRI DI VISUALIZZAZIONE
            '--------------------------------------------
            CnfUscite = bytProvv(86)

            ' Misura di portata
            If (ConfSlave And 2) <> 0 Then
                ' When this ConfSlave bit is set the value is not shown and three Chr(151)
                ' characters are written instead; bits 4, 8, 16 and 32 gate their fields the same
                ' way.
                .L3.Text = Chr(151) & Chr(151) & Chr(151)
            Else
                ' Three bytes little-endian, scaled by 1/1000: bytes 0x10, 0x27, 0x00 give 10000,
                ' shown as 10.000, with digit grouping from the current culture.
                .L3.Text = FormatNumber((bytProvv(5) + bytProvv(6) * 256 + bytProvv(7) * 65536) / 1000, 3)
            End If

            ' Salto spire
            If (ConfSlave And 4) <> 0 Then
                .L4.Text = Chr(151) & Chr(151) & Chr(151)
            Else
                ' Same 24-bit little-endian read with one decimal: bytes 0x7B, 0x00, 0x00 give
                ' 123, shown as 12.3.
                .L4.Text = Format((bytProvv(8) + bytProvv(9) * 256 + bytProvv(10) * 65536) / 10, "0.0")
            End If

            ' Delta T
            If (ConfSlave And 8) <> 0 Then
                .L5.Text = Chr(151) & Chr(151) & Chr(151)
            Else
                .L5.Text = Format((bytProvv(11) + bytProvv(12) * 256 + bytProvv(13) * 65536) / 10, "0.0")
            End If

            ' Coeff. di portata
            If (ConfSlave And 16) <> 0 Then
                .L9.Text = Chr(151) & Chr(151) & Chr(151)
            Else
                .L9.Text = FormatNumber((bytProvv(14) + bytProvv(15) * 256 + bytProvv(16) * 65536) / 1000, 3)
            End If

            ' Potenza attuale -x- (check su Unità)
            Intero = bytProvv(17) + bytProvv(18) * 256 + bytProvv(19) * 65536
            ' CnfUscite bit 4 cancels the later division: raw 5 is shown as 5.000 with the bit set
            ' and as 0.005 without it.
            If (CnfUscite And 4) <> 0 Then Intero *= 1000
            .L10.Text = FormatNumber(Intero / 1000, 3)

            ' Potenza da Kronos -x- (check su Unità)
            If Livello < 3 Then
                ' Only reached when Livello is below 3; otherwise L11 and L12 keep whatever text
                ' they had.
                If (ConfSlave And 32) <> 0 Then
                    .L11.Text = Chr(151) & Chr(151) & Chr(151)
                Else
                    Intero = bytProvv(20) + bytProvv(21) * 256 + bytProvv(22) * 65536
                    ' Multiplying by 1000 before dividing by 10 makes a raw 7 show as 700.0 with
                    ' CnfUscite bit 0 set, and 0.7 without it.
                    If (CnfUscite And 1) <> 0 Then Intero *= 1000
                    .L11.Text = FormatNumber(Intero / 10, 1)
                End If
                ' POTENZA UTENZA -x- (check su Unità)
                Intero = bytProvv(23) + bytProvv(24) * 256 + bytProvv(25) * 65536
                If (CnfUscite And 2) <> 0 Then Intero *= 1000
                .L12.Text = FormatNumber(Intero / 10, 1)
            End If

            ' Potenza da Kronos in locale -x- (check su Unità)
            Intero = bytProvv(26) + bytProvv(27) * 256 + bytProvv(28) * 65536
            If (CnfUscite And 16) <> 0 Then Intero *= 1000
            ' Assigned without formatting, so the Long becomes its plain digit string; e.g. raw 12
            ' with CnfUscite bit 16 set shows 12000.
            .L13.Text = Intero

            ' Potenza da Kronos in remoto -x- (check su Unità)
            Intero = bytProvv(29) + bytProvv(30) * 256 + bytProvv(31) * 65536
            If (CnfUscite And 32) <> 0 Then Intero *= 1000
            .L14.Text = Intero

            ' Divisore velocità
            .L15.Text = FormatNumber(bytProvv(58) + bytProvv(59) * 256 + bytProvv(60) * 65536, 0)

            ' Bytes 78 and 79 feed both the display gates below and the optional configuration
            ' check at the end of the method.
            FlagForzKronos = bytProvv(78)
            ForzExp = bytProvv(79)

            ' flag aggiornamento ora legale
            If ((FlagForzKronos And &H1) <> 0) AndAlso _
               ((FlagForzKronos And &H4) <> 0) Then
                ' W1 requires both bit 0 and bit 2 of byte 78. It gates the programmed-forcing
                ' block that fills L24_1 to L34.
                W1 = True
            Else
                W1 = False
            End If

            ' change del comando e delle ckcks
            If W1 _
            AndAlso ((FlagForzKronos And &H2) <> 0) _
            AndAlso ((FlagForzKronos And &H8) <> 0) _
            AndAlso ((ForzExp = 1) OrElse (ForzExp = 2) OrElse (ForzExp = 3) OrElse (ForzExp = 5) OrElse _
                     (ForzExp = 7) OrElse (ForzExp = 12) OrElse (ForzExp = 13) OrElse (ForzExp = 14)) Then
                ' Striscia needs W1, bits 1 and 3 of byte 78, and byte 79 equal to 1, 2, 3, 5, 7,
                ' 12, 13 or 14. E.g. byte 78 = 0x0F with byte 79 = 4 leaves it False, and the
                ' L90-L96 block is skipped.
                Striscia = True
            Else
                Striscia = False
            End If

            '--------------------------------------------
            ' PARAMETRI IMPOSTATI DA comando esterno
            '--------------------------------------------
            ' Clima in OFF?
            ' Se il dato ricevuto e' 128, significa che il 
            ' segnale ESTERNO di comando Clima e' stato dato 
            ' ma che la forzatura e' stata disabilitata; 
            Stato3 = bytProvv(41)
            ' Bit 7 is tested first, so it wins over bit 0; e.g. 0x81 selects the same text as
            ' 0x80.
            If (Stato3 And &H80) <> 0 Then
                .L27.Text = QWE(22)
            ElseIf (Stato3 And &H1) <> 0 Then
                .L27.Text = QWE(24)
            Else
                .L27.Text = QWE(23)
            End If

            If W1 Then
                ' visualizzazione delle forzature (programmate)
                TestoMOD = Format(bytProvv(34), "00") _
                         & "/" _
                         & Format(bytProvv(33), "00") _
                         & "/" _
                         & GetYear(bytProvv(32), True) _
                         & "   " _
                         & Format(bytProvv(35), "00") _
                         & ":" _
                         & Format(bytProvv(36), "00")
                ' The text is byte 34 / byte 33 / year from byte 32, then byte 35:byte 36, each
                ' two digits. Assigning it to a Date serves as a check: if the conversion fails,
                ' the exception is swallowed and L24_1 keeps its previous text.
                Try
                    Dim Provvis As Date
                    Provvis = TestoMOD
                    .L24_1.Text = TestoMOD
                Catch
                End Try

                ' Unsigned 16-bit little-endian value divided by 10: bytes 0xF4, 0x01 give 500,
                ' shown as 50.0.
                .L25.Text = Format((bytProvv(37) + bytProvv(38) * 256) / 10, "0.0")   ' Setpoint
                .L26.Text = Complemento2_2Byte_Dec(bytProvv(39), bytProvv(40), 32767)       ' DeltaRMI

                ' An empty result from Complemento2_2Byte_Dec is replaced by the QWE(418) text,
                ' the same text shown below for probes with a fault bit set.
                If .L26.Text = "" Then .L26.Text = QWE(418)

                ' Modo comando da programmata
                Select Case (Stato3 \ 2) And 3
                    ' Bits 1-2 of Stato3 give the command mode: for 0x24, 0x24 \ 2 = 0x12 and 0x12
                    ' And 3 = 2. A value of 3 matches no Case and leaves L28 unchanged; mode 0
                    ' also blanks the setpoint in L25.
                    Case 0  ' spento
                        .L28.Text = QWE(362)
                        .L25.Text = ""
                    Case 1  ' fisso
                        .L28.Text = QWE(201)
                    Case 2  ' setpoint variabile
                        .L28.Text = QWE(197)

                End Select

                If (Stato3 And &H8) <> 0 Then
                    .L29.Text = QWE(210)
                Else
                    .L29.Text = QWE(5)
                End If

                If (Stato3 And &H10) <> 0 Then
                    .L31.Text = QWE(210)
                Else
                    .L31.Text = QWE(5)
                End If

                ' Modo riscaldamento
                If ((Stato3 \ 2) And 3) = 0 Then ' spento
                    .L30.Text = QWE(362)
                Else
                    ' Heating mode comes from bits 5-6 and is read only when the command mode is
                    ' not 0: 0x24 >> 5 = 1 selects the fixed text. Heating mode 0 combined with
                    ' command mode 2 also blanks L25.
                    Select Case (Stato3 >> 5) And 3
                        Case 0  ' spento
                            .L30.Text = QWE(362)
                            If ((Stato3 \ 2) And 3) = 2 Then .L25.Text = ""
                        Case 1  ' fisso
                            .L30.Text = QWE(269)
                        Case 2  ' setpoint variabile
                            .L30.Text = QWE(268)
                    End Select
                End If

                ' Temperatura min e max
                .L34.Text = Format((bytProvv(42) + bytProvv(43) * 256) / 10, "0.0")
                .L33.Text = Format((bytProvv(44) + bytProvv(45) * 256) / 10, "0.0")

                ' L32 is only refreshed when bit 4 is set, the same bit that chose the text of
                ' L31; otherwise it keeps its old value.
                If (Stato3 And &H10) <> 0 Then
                    .L32.Text = Format((bytProvv(46) + bytProvv(47) * 256) / 10, "0.0")
                End If
            End If

            '--------------------------------------------
            ' COMANDI ABILITATI IN KRONOS
            '--------------------------------------------
            ComandiAbilitati = bytProvv(49)

            ' Clima
            If (Cfg.ImpostazioniClima And &H8) <> 0 Then
                ' Reached only when Cfg.ImpostazioniClima bit 3 is set, the bit later compared
                ' with byte 78 bit 3 under CheckConf; otherwise L19 is not touched.
                If (ComandiAbilitati And &H1) <> 0 Then
                    .L19.Text = QWE(288)
                Else
                    .L19.Text = QWE(287)
                End If
            End If

            ' Sali-Scendi
            If (ComandiAbilitati And &H2) <> 0 Then
                .L22.Text = "ON"
            Else
                .L22.Text = "OFF"
            End If

            ' Abilitazione R.M.I.
            If (ComandiAbilitati And &H8) <> 0 Then
                .L20.Text = QWE(417)
            Else
                .L20.Text = QWE(362)
            End If

            ' Abilitazione Facility Risc
            If Cfg.TipoModulo <> 7 Then
                ' Skipped for TipoModulo 7, leaving L17 with its previous text.
                If (ComandiAbilitati And &H10) <> 0 Then
                    .L17.Text = QWE(415)
                Else
                    .L17.Text = QWE(416)
                End If
            End If

            ' Abilitazione Facility ACS
            If (ComandiAbilitati And &H20) <> 0 Then
                .L18.Text = QWE(210)
            Else
                .L18.Text = QWE(5)
            End If

            '--------------------------------------------
            ' SONDE DI CLIMA
            '--------------------------------------------
            ' Sonda MANDATA
            If Cfg.TipoModulo <> 4 _
            AndAlso Cfg.TipoModulo <> 5 _
            AndAlso Cfg.TipoModulo <> 10 Then
                ' Runs only when TipoModulo is not 4, 5 or 10. Either fault bit 0x8 or 0x400 in
                ' the current-alarm word replaces the reading; otherwise ConvTemp gets bytes 50-51
                ' and 65535 as its third argument.
                If ((InternalSonda And &H8) <> 0) _
                OrElse ((InternalSonda And &H400) <> 0) Then
                    .L6.Text = QWE(418)
                Else
                    .L6.Text = ConvTemp(bytProvv(50), bytProvv(51), 65535)
                End If
            End If

            ' Sonda RITORNO
            If Cfg.TipoModulo <> 4 _
            AndAlso Cfg.TipoModulo <> 5 _
            AndAlso Cfg.TipoModulo <> 6 _
            AndAlso Cfg.TipoModulo <> 7 _
            AndAlso Cfg.TipoModulo <> 10 Then
                ' The return probe is also skipped for TipoModulo 6 and 7; its fault bits are 0x80
                ' and 0x800.
                If ((InternalSonda And &H80) <> 0) _
                OrElse ((InternalSonda And &H800) <> 0) Then
                    .L7.Text = QWE(418)
                Else
                    .L7.Text = ConvTemp(bytProvv(52), bytProvv(53), 65535)
                End If
            End If

            ' Sonda ESTERNA
            If VarGlobal.DB_Exist Then
                ' Any failure reading the first TabMasterBririzo row, such as an empty table, is
                ' swallowed, and ExternalSonda stays False.
                Try
                    ExternalSonda = Not My.Forms.Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt = 0
                Catch
                End Try
            End If

            ' The outdoor probe is shown when Cfg.ImpostazioniClima bit 2 or the database flag is
            ' set; its fault bits are 0x200 and 0x1000.
            If ((Cfg.ImpostazioniClima And 4) <> 0) _
            OrElse (ExternalSonda) Then
                If ((InternalSonda And &H200) <> 0) _
                OrElse ((InternalSonda And &H1000) <> 0) Then
                    .L8.Text = QWE(418)
                Else
                    .L8.Text = ConvTemp(bytProvv(54), bytProvv(55), 65535)
                End If
            End If

            ' Indicazione terni + 1 per la sezione slave
            .L16.Text = bytProvv(61)

            '--------------------------------------------
            ' DATI PER LE DIAGNOSTICHE KRONOS
            '--------------------------------------------
            If ((Cfg.ImpostazioniKronos And 32) <> 0) AndAlso _
               (bytProvv(64) <> 255) Then .L36.Text = bytProvv(64)       ' Mod di funzionamento

            ' Both diagnostics lines are skipped when byte 64 is 255. This one also needs
            ' Cfg.ImpostazioniClima bit 7 and reads bytes 65-66.
            If ((Cfg.ImpostazioniClima And 128) <> 0) AndAlso _
               (bytProvv(64) <> 255) Then .L37.Text = Format((bytProvv(65) + bytProvv(66) * 256) / 10, "0.0")  ' Uscita al banco

            '--------------------------------------------
            ' ROUTINE upd. 31/07/2006
            '--------------------------------------------
            If Striscia Then

                ' Temp. di mandata richiesta
                .L90.Text = Format((bytProvv(69) + bytProvv(70) * 256) / 10, "0.0")

                ' DeltaRMI
                .L91.Text = Complemento2_2Byte_Dec(bytProvv(71), bytProvv(72), 32767)
                ' As with L26, an empty two's-complement result falls back to the QWE(418) text.
                If .L91.Text = "" Then .L91.Text = QWE(418)

                ' Modo comando
                Stato4 = bytProvv(73)

                ' Byte 73 is decoded like Stato3: bits 1-2 give the command mode, bits 5-6 the
                ' heating mode, and bit 3 selects L92. Mode 0 clears L90 with Nothing rather than
                ' an empty string, and value 3 leaves L93 unchanged.
                Select Case (Stato4 \ 2) And 3
                    Case 0  ' spento
                        .L93.Text = QWE(362)
                        .L90.Text = Nothing
                    Case 1  ' fisso
                        .L93.Text = QWE(201)
                    Case 2  ' setpoint variabile
                        .L93.Text = QWE(197)

                End Select

                ' Modo clima sale
                If (Stato4 And &H8) <> 0 Then
                    .L92.Text = QWE(210)
                Else
                    .L92.Text = QWE(5)
                End If

                ' Modo riscaldamento
                If ((Stato4 \ 2) And 3) = 0 Then        '  spento
                    .L94.Text = QWE(362)
                Else
                    Select Case (Stato4 >> 5) And 3
                        Case 0      ' spento
                            .L94.Text = QWE(362)
                            If ((Stato4 \ 2) And 3) = 2 Then .L90.Text = Nothing
                        Case 1      ' fisso
                            .L94.Text = QWE(269)
                        Case 2      ' setpoint variabile
                            .L94.Text = QWE(268)
                    End Select
                End If

                ' Temperatura min e max
                .L96.Text = Format((bytProvv(74) + bytProvv(75) * 256) / 10, "0.0")
                .L95.Text = Format((bytProvv(76) + bytProvv(77) * 256) / 10, "0.0")

            End If

            ' routine di visualizzazione del tempo
            Intero = bytProvv(80) + bytProvv(81) * 256 + bytProvv(82) * 65536
            ' Bytes 80-82 hold a count split by 60 into two fields: 125 gives "02 : 05". Format
            ' only pads, so 6000 gives "100 : 00".
            .LTR.Text = Format(Intero \ 60, "00") & " : " & Format(Intero Mod 60, "00")
            Intero = bytProvv(83) + bytProvv(84) * 256 + bytProvv(85) * 65536
            .LTS.Text = Format(Intero \ 60, "00") & " : " & Format(Intero Mod 60, "00")

            '--------------------------------------------
            ' CHECK SU CONFIGURAZIONE MASTER/SLAVE (opz.)
            '--------------------------------------------
            If CheckConf Then       ' verifica che il modulo di comunicazione sia abilitato alla coesistenza solari-clima
                ' Coesistenza solari/clima
                If ((FlagForzKronos And &H8) <> 0) <> ((Cfg.ImpostazioniClima And &H8) <> 0) Then GoTo Errore

                ' Tipo d'impianto
                If Cfg.TipoModulo <> ForzExp Then GoTo Errore

                ' Sonda clima in compensazione?
                If ((FlagForzKronos And &H10) <> 0) <> ((Cfg.ImpostazioniClima And &H10) <> 0) Then GoTo Errore
            End If

            ' Reached when CheckConf is False or all three checks pass. Byte 78 bits 3 and 4 must
            ' match Cfg.ImpostazioniClima bits 3 and 4, and byte 79 must equal Cfg.TipoModulo.
            Return True

Errore:
            ' Every label is written before the checks run, so a mismatch still leaves the display
            ' fully updated.
            Return Esito ' configurazione della master non congruente

        End With
        '*******************************************

    End Function


    ''' <summary>
    ''' Evento di cambiamento della flag di forzatura expert
    ''' </summary>
    Private Sub CB_Forz_CheckedChanged(ByVal sender As System.Object,
                                       ByVal e As System.EventArgs _
                                       ) Handles CB6.CheckedChanged _
                                               , CB7.CheckedChanged _
                                               , CB8.CheckedChanged _
                                               , CB9.CheckedChanged _
                                               , CB10.CheckedChanged
        ' Late-bound calls on sender, so this relies on Option Strict Off. Each checkbox name maps
        ' to one input that follows its Checked state, e.g. CB10 drives NUD14; other names are
        ' ignored.
        Select Case sender.name
            Case "CB6"
                If sender.checked Then
                    DUD14.Enabled = True
                Else
                    DUD14.Enabled = False
                End If
            Case "CB7"
                If sender.checked Then
                    DUD15.Enabled = True
                Else
                    DUD15.Enabled = False
                End If
            Case "CB8"
                If sender.checked Then
                    DUD16.Enabled = True
                Else
                    DUD16.Enabled = False
                End If
            Case "CB9"
                If sender.checked Then
                    DUD17.Enabled = True
                Else
                    DUD17.Enabled = False
                End If
            Case "CB10"
                If sender.checked Then
                    NUD14.Enabled = True
                Else
                    NUD14.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Disabilitazione della flag di forzatura
    ''' </summary>
    Private Sub CB_Forz_EnabledChanged(ByVal sender As System.Object,
                                       ByVal e As System.EventArgs _
                                       ) Handles CB6.EnabledChanged _
                                               , CB7.EnabledChanged _
                                               , CB8.EnabledChanged _
                                               , CB9.EnabledChanged _
                                               , CB10.EnabledChanged
        ' When a checked box is disabled, unchecking it raises CheckedChanged, which then disables
        ' the paired input through the handler above.
        If sender.enabled = False Then
            sender.checked = False      ' in caso venga disabilitato, rimane disabilitata la flag di forzatura
        End If
    End Sub

    ''' <summary>
    ''' Inizializza un timer di richiesta
    ''' </summary>
    ''' <param name="TimeOut">il ritardo prima della disabilitazione della richiesta</param>
    ''' <param name="L">la label di uscita sulla quale scrivere OFF la prima volta che scatta il timer</param>
    Private Sub SetTimerForz(ByVal TimeOut As Long, _
                             ByVal L As Label _
                             )
        ' A new timer is created on every call, and no reference to it is kept in this method.
        Dim Tm1 As New Timer

        ' creazione del timer
        Tm1.Interval = TimeOut * 1000   ' ritardo enunciato in secondi
        ' Interval is TimeOut seconds in milliseconds, e.g. 5 gives 5000. The label travels in Tag
        ' so the shared Tick handler knows which one to reset.
        Tm1.Tag = L
        Tm1.Enabled = True

        ' collegamento delle routine
        AddHandler Tm1.Tick, AddressOf TimerForz_Tick
    End Sub

    ''' <summary>
    ''' Evento di Tick della forzatura
    ''' </summary>
    Private Sub TimerForz_Tick(ByVal sender As Object,
                               ByVal e As System.EventArgs
                               )
        ' Disabling first makes the handler fire once per timer. The label goes back to White only
        ' if it is still Khaki, so any other color set meanwhile is kept.
        sender.enabled = False
        If CType(sender.tag.BackColor, Color) = Color.Khaki Then sender.tag.BackColor = Color.White
    End Sub

#End Region

#Region " Click su Bottoni "

    ''' <summary>
    ''' Forzature in ON  dei punti di sotto-stazione
    ''' </summary>
    Private Sub Button7_8_9_Click(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) _
    Handles Button7.Click _
          , Button8.Click _
          , Button9.Click

        ' No command is sent while MATRICOLA_MASTER is empty.
        If MATRICOLA_MASTER = "" Then Exit Sub

        ' The button's AccessibleDescription holds the command code: 253 skips the confirmation,
        ' and any other code needs a Yes. The same string goes through CByte for AttivaForzatura,
        ' so it must be a number from 0 to 255.
        If (sender.accessibledescription <> 253) _
        AndAlso (MsgBox(QWE(391), _
                        vbYesNo + vbCritical + vbQuestion _
                        ) <> MsgBoxResult.Yes) Then Exit Sub


        ' NoClose and the disabled GroupBox8 stay set for the whole call, and both are restored at
        ' the end on the success and the failure path.
        NoClose = True
        GroupBox8.Enabled = False

        CursorON(True, "")
        ' Forzatura ON del comando
        If AttivaForzatura(Cfg.IndSlave, 0, 0, CByte(sender.accessibledescription), 0, 0) Then
            ' CursorOFF runs on both branches before the outcome is shown: a lime border flash on
            ' the pressed button on success, an error box otherwise.
            CursorOFF(True, False)
            Call FlashBorder(sender, "Lime", 5I, 0.5D)
        Else
            CursorOFF(True, False)
            Call ShowMsgBoxError(Nothing)
        End If

        GroupBox8.Enabled = True
        NoClose = False
    End Sub

#End Region

End Class
