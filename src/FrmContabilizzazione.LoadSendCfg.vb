' Copies one configuration record, the shared Cfg, between three places: the first row of a
' database table (DS_Row(0)), a byte buffer exchanged with a board over the serial link, and the
' controls of this form. LoadCfgFrom fills Cfg from the named source, and SendCfgTo writes Cfg to
' the named destination, so data read from any source can be written to any destination. On the
' form, bits of ImpostazioniKronos, Flag and ImpostazioniClima appear as lamps that are Lime when
' set and DarkGreen when clear, and as trackbar positions. The event handlers keep lamps, labels
' and dependent group boxes consistent, and some of them act only while InModifica is set.
Imports System.Data.SqlServerCe
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source must be "DB", "BOARD" or "FORM", and any other string leaves Cfg untouched. Each
    ''' source fills only some fields, and the rest keep their previous values. FORM does not set
    ''' IndSlave, the serials, the firmware strings, ContatoreConfig or OpzioniSchemaImpianto, and
    ''' it only sets or clears chosen bits of Flag, so bit 7 survives from the last load.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)
        Dim RawDatirx() As Byte
        Dim alfa As Integer
        Dim BufferData As New Date


        Select Case Source
            Case "DB" 'dal DATABASE alla RAM
                ' Only the first row of DS_Row is read.
                Cfg.IndSlave = DS_Row(0).IndSlave1
                Cfg.Matricola = DS_Row(0).Matricola
                Cfg.SMS = DS_Row(0).SMS
                Cfg.FW_Slave = DS_Row(0).FWSlave
                Cfg.FW_Kronos = DS_Row(0).FWKronos
                Cfg.NumSerieCont = DS_Row(0).NumSerieCont
                Cfg.DataInstCont = DS_Row(0).DataInstCont
                Cfg.Locazione = DS_Row(0).Locazione
                Cfg.Inquilino = DS_Row(0).Inquilino
                Cfg.Note = DS_Row(0).Note
                Cfg.Lingua = DS_Row(0).Lingua
                Cfg.ImpostazioniKronos = DS_Row(0).ImpostazKronos
                Cfg.Flag = DS_Row(0).Flag
                Cfg.ContatoreImpulsi1 = DS_Row(0).ContatoreImpulsi1
                Cfg.ContatoreImpulsi2 = DS_Row(0).ContatoreImpulsi2
                Cfg.ContatoreImpulsi3 = DS_Row(0).ContatoreImpulsi3
                Cfg.ContatoreConfig = DS_Row(0).ContatoreConfig
                Cfg.SogliaUmidita = DS_Row(0).SogliaUmidita
                Cfg.OffsetUmidita = DS_Row(0).OffsetUmidita
                Cfg.Matricola_eKronos = DS_Row(0).Matricola_eKronos
                Cfg.ImpostazioniClima = DS_Row(0).ImpostazioniClima
                Cfg.TipoModulo = DS_Row(0).TipoClima
                Cfg.OpzioniSchemaImpianto = DS_Row(0).OpzioniSchemaImpianto
                Cfg.TollerAllTraf = DS_Row(0).TollerAllTraf
                ' An empty value becomes "OFF", the same marker the BOARD path uses, so SendCfgTo
                ' treats it as disabled.
                If Cfg.TollerAllTraf = "" Then Cfg.TollerAllTraf = "OFF"

            Case "BOARD"
                ' 114 bytes cover indexes 0 to 113, the highest one read below. Byte 0 is the
                ' address, bytes 2-8 the serial, 9-12 two firmware versions and 13-15 the year,
                ' month and day.
                RawDatirx = GetBuffer(Seriale.DatiRX(0), 114) 'dimensione max per comprendere il buffer di lettura
                Cfg.IndSlave = RawDatirx(0)
                Cfg.Matricola = VettByte_to_String(RawDatirx, 2, 7)
                Cfg.SMS = VettByte_to_String(RawDatirx, 51, 7)
                Cfg.FW_Slave = FW_to_string(RawDatirx(9), RawDatirx(10))
                Cfg.FW_Kronos = FW_to_string(RawDatirx(11), RawDatirx(12))
                ' Bytes 16-19 form a little-endian 32-bit number. For example 0x39,0x30,0,0 gives
                ' 12345, shown as "00012345". The L suffix makes the last term a Long, so a top
                ' byte of 128 or more does not overflow Integer.
                Cfg.NumSerieCont = Format((RawDatirx(16) + RawDatirx(17) * 256 + RawDatirx(18) * 65536 + RawDatirx(19) * 16777216L), "00000000")
                'verifica data
                Try
                    ' Builds a dd/MM/yyyy string from day byte 15, month byte 14 and the year
                    ' derived from byte 13.
                    Cfg.DataInstCont = Format(RawDatirx(15), "00") & "/" & Format(RawDatirx(14), "00") & "/" & Format(GetYear(RawDatirx(13), True), "0000")
                    ' Assigning the string to a Date forces a parse. An impossible date such as
                    ' day 0 throws, and the Catch blanks the date.
                    BufferData = Cfg.DataInstCont
                Catch 'in caso di errore, vs PID
                    Cfg.DataInstCont = ""
                End Try

                Cfg.Locazione = VettByte_to_String(RawDatirx, 20, 15)
                Cfg.Inquilino = VettByte_to_String(RawDatirx, 35, 15)
                Cfg.Note = VettByte_to_String(RawDatirx, 58, 25)
                Cfg.Lingua = RawDatirx(84)

                Cfg.ImpostazioniKronos = RawDatirx(50)
                Cfg.Flag = RawDatirx(85)
                ' 16-bit little-endian value from bytes 86-87.
                Cfg.ContatoreConfig = RawDatirx(86) + (RawDatirx(87) * 256)
                ' A nonzero byte 88 is appended as a suffix. For example 3 gives " T3".
                If RawDatirx(88) > 0 Then Cfg.FW_Slave &= " T" & RawDatirx(88)

                ' A value of 255 in byte 83 means the three counters arrive separately in bytes
                ' 89-91. Any other value is one shared value that is given, plus 2, to each
                ' counter whose enable bit (2, 4, 8) is set. For example byte 83 = 1 with
                ' ImpostazioniKronos = 6 gives counters 3, 3 and 0.
                If (RawDatirx(83) = 255) Then
                    Cfg.ContatoreImpulsi1 = RawDatirx(89)
                    Cfg.ContatoreImpulsi2 = RawDatirx(90)
                    Cfg.ContatoreImpulsi3 = RawDatirx(91)
                Else
                    ' A nonzero And result counts as True. The +2 reverses the -2 that SendCfgTo
                    ' applies to the shared counter byte.
                    If (Cfg.ImpostazioniKronos And 2) Then Cfg.ContatoreImpulsi1 = CByte(RawDatirx(83) + 2) Else Cfg.ContatoreImpulsi1 = 0
                    If (Cfg.ImpostazioniKronos And 4) Then Cfg.ContatoreImpulsi2 = CByte(RawDatirx(83) + 2) Else Cfg.ContatoreImpulsi2 = 0
                    If (Cfg.ImpostazioniKronos And 8) Then Cfg.ContatoreImpulsi3 = CByte(RawDatirx(83) + 2) Else Cfg.ContatoreImpulsi3 = 0
                End If

                Cfg.SogliaUmidita = RawDatirx(92)
                ' SendCfgTo converts the value back with Inv_Complemento2_1Byte_Int.
                Cfg.OffsetUmidita = Complemento2_1Byte_Int(RawDatirx(93))

                ' The board code is kept outside Cfg and sent back unchanged by a full SendCfgTo
                ' "BOARD".
                CodiceSchedaKronos = RawDatirx(94) + (RawDatirx(95) * 256)
                ' Only code 623 gets the "e" suffix, and only when a real firmware string is
                ' present.
                If Cfg.FW_Kronos <> "" AndAlso Cfg.FW_Kronos <> "---" AndAlso CodiceSchedaKronos = 623 Then Cfg.FW_Kronos &= "e"

                Cfg.TipoModulo = RawDatirx(96)
                ' 32-bit little-endian options from bytes 97-100.
                Cfg.OpzioniSchemaImpianto = RawDatirx(97) + RawDatirx(98) * 256 + RawDatirx(99) * 65536 + RawDatirx(100) * 16777216L
                RevIcone = FW_to_string(RawDatirx(101), RawDatirx(102))
                Cfg.Matricola_eKronos = VettByte_to_String(RawDatirx, 103, 8)
                Cfg.ImpostazioniClima = RawDatirx(111)

                ' 16-bit value in tenths. 32767 (0x7FFF) marks "off", and for example 125 becomes
                ' "12.5". The comma is replaced so the text always uses '.', which Val in
                ' SendCfgTo can parse.
                alfa = (RawDatirx(112)) + (RawDatirx(113) * 256)
                If alfa = 32767 Then
                    Cfg.TollerAllTraf = "OFF"
                Else
                    Cfg.TollerAllTraf = Format(alfa / 10, "0.0").Replace(",", ".")
                End If

            Case "FORM"
                Cfg.SMS = TB5.Text
                ' Uses the same dd/MM/yyyy layout as the BOARD path, which is what the Substring
                ' positions in SendCfgTo expect.
                Cfg.DataInstCont = Format(DateTimePicker1.Value.Day, "00") & "/" & Format(DateTimePicker1.Value.Month, "00") & "/" & DateTimePicker1.Value.Year
                Cfg.Locazione = TB10.Text
                Cfg.Inquilino = TB11.Text
                Cfg.Note = TB12.Text
                ' The value is -1 when no language is selected.
                Cfg.Lingua = DUD2.SelectedIndex
                ' Rebuilt from zero each time. BL1 gives 1, BL2 16, BL3 128, BL8 32, enabled
                ' counters 2/4/8, and TrackBar1 decides 64.
                Cfg.ImpostazioniKronos = 0
                If BL1.BackColor = Color.Lime Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 1
                If BL2.BackColor = Color.Lime Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 16
                If BL3.BackColor = Color.Lime Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 128
                ' A counter value of 0 or 1 means disabled, matching the BOARD decoding, which
                ' yields 0 or at least 2.
                If TrackBar_CI1.Value > 1 Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 2
                If TrackBar_CI2.Value > 1 Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 4
                If TrackBar_CI3.Value > 1 Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 8
                If BL8.BackColor = Color.Lime Then Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 32
                ' TrackBar1 positions map to bit 64 of ImpostazioniKronos and bits 0-1 of Flag.
                ' Position 0 sets 64 and clears both bits, 1 sets bit 1, 2 clears both, and 3 sets
                ' bit 0. &HFFBF clears only bit 6.
                Select Case TrackBar1.Value
                    Case 0 'self-consumption
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or 64 'invio HH:MM naggio
                        '07/11/2013
                        'in caso di multipletto si intende multipletto
                        'bisogna inviare solo lo zero iniziale
                        Cfg.Flag = (Cfg.Flag And &HFE) 'solo sblocco per lo zero iniziale
                        Cfg.Flag = (Cfg.Flag And &HFD)
                    Case 1 'distanza
                        'sblocco lo zero iniziale
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And &HFFBF 'blocco HHMM
                        Cfg.Flag = (Cfg.Flag And &HFE) 'solo sblocco per lo zero iniziale
                        Cfg.Flag = (Cfg.Flag Or &H2) 'reintegro rx
                    Case 2 'moenergia
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And &HFFBF 'blocco HHMM
                        Cfg.Flag = (Cfg.Flag And &HFE) 'sblocco lo zero iniziale
                        Cfg.Flag = (Cfg.Flag And &HFD) 'reintegro Tx
                    Case 3 'consum
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And &HFFBF 'blocco HHMM
                        Cfg.Flag = (Cfg.Flag Or &H1) 'sblocco lo zero iniziale
                        Cfg.Flag = (Cfg.Flag And &HFD) 'reintegro Tx
                End Select


                'bit 5-6-7
                'prima verifica numero di decimali
                'poi verifica precisione
                Select Case TrackBar2.Value
                    ' TrackBar2 writes bits 2-5 of Flag. Read as a 4-bit field from bit 2,
                    ' positions 3, 2, 1 and 0 give 9 (bits 2+5), 5 (bits 2+4), 3 (bits 2+3) and 0,
                    ' the values matched in SendCfgTo "FORM".
                    Case 3
                        Cfg.Flag = (Cfg.Flag Or &H4)    'unità
                        Cfg.Flag = (Cfg.Flag And &HF7)  'zero virgola zero
                        Cfg.Flag = (Cfg.Flag And &HEF)  'zero sia virgola 1
                        Cfg.Flag = (Cfg.Flag Or &H20)   'virgola 1
                    Case 2
                        Cfg.Flag = (Cfg.Flag Or &H4)    'unità
                        Cfg.Flag = (Cfg.Flag And &HF7)  'virgola zero
                        Cfg.Flag = (Cfg.Flag Or &H10)   'reset virgola 1
                        Cfg.Flag = (Cfg.Flag And &HDF)  'virgola 2
                    Case 1
                        Cfg.Flag = (Cfg.Flag Or &H4)    'unità
                        Cfg.Flag = (Cfg.Flag Or &H8)    'zero virgola zero
                        Cfg.Flag = (Cfg.Flag And &HEF)  'reset virgola 1
                        Cfg.Flag = (Cfg.Flag And &HDF)  'virgola 2
                    Case 0
                        Cfg.Flag = (Cfg.Flag And &HFB)  'nessun incremento +4
                        Cfg.Flag = (Cfg.Flag And &HF7)  'reset virgola zero
                        Cfg.Flag = (Cfg.Flag And &HEF)  'reset virgola 1
                        Cfg.Flag = (Cfg.Flag And &HDF)  'reset vigola 2
                End Select

                ' Bit 6 follows BL10, and &HBF clears only that bit.
                If BL10.BackColor = Color.Lime Then Cfg.Flag = Cfg.Flag Or &H40 Else Cfg.Flag = Cfg.Flag And &HBF

                ' The raw trackbar positions are stored, so 0 and 1 both stay as disabled values.
                Cfg.ContatoreImpulsi1 = CByte(TrackBar_CI1.Value)
                Cfg.ContatoreImpulsi2 = CByte(TrackBar_CI2.Value)
                Cfg.ContatoreImpulsi3 = CByte(TrackBar_CI3.Value)
                ' Convert.ToByte rounds the decimal and throws outside 0-255, so NUD15 must stay
                ' in that range.
                Cfg.SogliaUmidita = Convert.ToByte(NUD15.Value)
                Cfg.OffsetUmidita = NUD16.Value

                ' Rebuilt from zero: BL6 gives bit 8 and TrackBar3 at 1 gives bit 16.
                Cfg.ImpostazioniClima = 0
                If BL6.BackColor = Color.Lime Then Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H8

                'scrittura ImpostazioneClima
                If TrackBar3.Value = 1 Then 'se tesata
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H10 'letemp per default
                End If

                Try
                    ' No selection (-1) gives 0, which the FORM display treats as no module. If
                    ' the conversion fails, the previous TipoModulo is kept.
                    Cfg.TipoModulo = CByte(DUD1.SelectedIndex + 1)
                Catch
                End Try

                ' Stored as typed. It must be "OFF" or text Val can read, because the BOARD frame
                ' computes tenths from it.
                Cfg.TollerAllTraf = DUDT.Text
        End Select
    End Sub


    ''' <summary>
    ''' The order of the Add and Load calls defines the transmitted frame, so reordering changes
    ''' what the board receives. Light builds a shorter frame addressed to Addr with MATRICOLA_NULL.
    ''' It omits location, tenant, SMS, Livello, humidity offset, board code, the two zero bytes and
    ''' the eKronos serial, and moves Note to the end.
    ''' </summary>
    Public Sub SendCfgTo(ByVal Destination As String, Optional ByVal Light As Boolean = False, Optional ByVal Addr As Byte = 0)
        Dim Valore As Integer
        Select Case Destination
            Case "DB" 'scrivi memoria dal ram
                Try
                    ' Every field goes back into the first row before the adapter persists it.
                    DS_Row(0).IndSlave1 = Cfg.IndSlave
                    DS_Row(0).Matricola = Cfg.Matricola
                    DS_Row(0).SMS = Cfg.SMS
                    DS_Row(0).FWSlave = Cfg.FW_Slave
                    DS_Row(0).FWKronos = Cfg.FW_Kronos
                    DS_Row(0).NumSerieCont = Cfg.NumSerieCont
                    DS_Row(0).DataInstCont = Cfg.DataInstCont
                    DS_Row(0).Locazione = Cfg.Locazione
                    DS_Row(0).Inquilino = Cfg.Inquilino
                    DS_Row(0).Note = Cfg.Note
                    DS_Row(0).Lingua = Cfg.Lingua

                    DS_Row(0).ImpostazKronos = Cfg.ImpostazioniKronos
                    DS_Row(0).Flag = Cfg.Flag
                    DS_Row(0).ContatoreImpulsi1 = Cfg.ContatoreImpulsi1
                    DS_Row(0).ContatoreImpulsi2 = Cfg.ContatoreImpulsi2
                    DS_Row(0).ContatoreImpulsi3 = Cfg.ContatoreImpulsi3
                    DS_Row(0).ContatoreConfig = Cfg.ContatoreConfig

                    DS_Row(0).SogliaUmidita = Cfg.SogliaUmidita
                    DS_Row(0).OffsetUmidita = Cfg.OffsetUmidita
                    DS_Row(0).Matricola_eKronos = Cfg.Matricola_eKronos
                    DS_Row(0).ImpostazioniClima = Cfg.ImpostazioniClima
                    DS_Row(0).TipoClima = Cfg.TipoModulo
                    DS_Row(0).OpzioniSchemaImpianto = Cfg.OpzioniSchemaImpianto
                    DS_Row(0).TollerAllTraf = Cfg.TollerAllTraf

                    ' Update persists the row, FillOrdLiv1 reloads Form1's table, and
                    ' UpdateTabSlave refreshes the second table. Any exception skips the remaining
                    ' steps and calls ErrorDB.
                    Form1.TabSlaveBririzoTableAdapter.Update(Me.DS_Row)
                    Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
                    UpdateTabSlave(DS_Row(0), 1) 'aggiorno anche la tabella Slave dall'avvio
                Catch
                    ErrorDB("")
                End Try

            Case "BOARD" 'ritorna l'AddRx per scriverlo su CFG
                'riempimento new Datirx
                LoadString(MATRICOLA_MASTER, 7)
                If Light = True Then Seriale.DatiTX.Add(Addr) Else Seriale.DatiTX.Add(Cfg.IndSlave)


                Seriale.DatiTX.Add(1)
                If Light = True Then
                    LoadString(MATRICOLA_NULL, 7)
                Else
                    LoadString(Cfg.Matricola, 7)
                End If


                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                ' DataInstCont must be dd/MM/yyyy. The year byte is the year minus GetYear(year,
                ' False). An empty date, as left by a failed board parse, makes Substring throw.
                Seriale.DatiTX.Add(CByte(Val(Cfg.DataInstCont.Substring(6)) - GetYear(CInt(Cfg.DataInstCont.Substring(6)), False)))
                ' The month comes from characters 3-4 and the day from characters 0-1.
                Seriale.DatiTX.Add(CByte(Cfg.DataInstCont.Substring(3, 2)))
                Seriale.DatiTX.Add(CByte(Cfg.DataInstCont.Substring(0, 2)))
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                If Light = False Then LoadString(Cfg.Locazione, 15)
                If Light = False Then LoadString(Cfg.Inquilino, 15)
                Seriale.DatiTX.Add(Cfg.ImpostazioniKronos)
                If Light = False Then
                    ' A blank SMS is padded to 7 spaces in Cfg itself, not only in the frame.
                    If Cfg.SMS = "" Then Cfg.SMS = Space(7)
                    LoadString(Cfg.SMS, 7)
                End If
                If Light = False Then LoadString(Cfg.Note, 25)
                'si invierà il più grande
                If Cfg.ContatoreImpulsi1 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi1 - 2))
                ElseIf Cfg.ContatoreImpulsi2 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi2 - 2))
                ElseIf Cfg.ContatoreImpulsi3 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi3 - 2))
                Else
                    Seriale.DatiTX.Add(0)
                End If


                Seriale.DatiTX.Add(Cfg.Lingua)
                Seriale.DatiTX.Add(Cfg.Flag)
                ' Only the full frame carries the level byte from CostantiCheck.
                If Light = False Then Seriale.DatiTX.Add(CostantiCheck.Livello)
                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi1)
                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi2)
                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi3)
                Seriale.DatiTX.Add(Cfg.SogliaUmidita)
                ' Converts the signed offset back to one byte, the reverse of the decoding in
                ' LoadCfgFrom.
                If Light = False Then Seriale.DatiTX.Add(Inv_Complemento2_1Byte_Int(CShort(Cfg.OffsetUmidita)))
                If Light = False Then LoadNumeric(CodiceSchedaKronos, 2)
                Seriale.DatiTX.Add(Cfg.TipoModulo) 'versione clima
                LoadNumeric(Cfg.OpzioniSchemaImpianto, 4)
                If Light = False Then Seriale.DatiTX.Add(0)
                If Light = False Then Seriale.DatiTX.Add(0) 'prima c'era il tempo ponderato ambiente
                If Light = False Then LoadString(Cfg.Matricola_eKronos, 8)
                Seriale.DatiTX.Add(Cfg.ImpostazioniClima)
                If Light = True Then LoadString(Cfg.Note, 25)
                ' 0x7FFF is the "off" marker. Otherwise the text is in tenths, so "12.5" is sent
                ' as 125.
                Valore = &H7FFF
                If Cfg.TollerAllTraf <> "OFF" Then
                    Valore = Val(Cfg.TollerAllTraf) * 10
                End If
                LoadNumeric(Valore, 2)

            Case "FORM"
                TBI.Text = Cfg.IndSlave
                TB4.Text = Cfg.Matricola
                TB5.Text = Cfg.SMS
                TB6.Text = Cfg.FW_Slave
                ' TB7 is checked below for "(e-kronos)" to decide whether TB13 shows the eKronos
                ' serial.
                TB7.Text = GetFwKronos(Cfg.FW_Kronos)
                TB8.Text = Format(Cfg.NumSerieCont, "00000000")
                'data installazione
                Try
                    ' The string is parsed into a Date, and an invalid or empty date throws.
                    ' Setting Value also raises DateTimePicker1_ValueChanged, which rewrites
                    ' LabelDate.
                    DateTimePicker1.Value = Cfg.DataInstCont 'Display della data-ora nel picker
                    LabelDate.Text = DateTimePicker1.Text 'Display della data-ora nella label visibile in caso di diktactomer disabilitato
                Catch 'in caso di errore, vs PID
                    ' Blanking the label makes the next ValueChanged on an enabled picker jump to
                    ' the current time.
                    LabelDate.Text = ""
                End Try

                TB10.Text = Cfg.Locazione
                TB11.Text = Cfg.Inquilino
                TB12.Text = Cfg.Note
                Try
                    ' An index outside the list throws, and the Catch clears LB13 instead.
                    DUD2.SelectedIndex = Cfg.Lingua
                Catch
                    LB13.ResetText()
                End Try

                'impoatazione kronos
                If Cfg.ImpostazioniKronos And &H1 Then BL1.BackColor = Color.Lime Else BL1.BackColor = Color.DarkGreen
                If Cfg.ImpostazioniKronos And &H10 Then BL2.BackColor = Color.Lime Else BL2.BackColor = Color.DarkGreen
                If Cfg.ImpostazioniKronos And &H80 Then BL3.BackColor = Color.Lime Else BL3.BackColor = Color.DarkGreen
                If Cfg.ImpostazioniKronos And &H20 Then BL8.BackColor = Color.Lime Else BL8.BackColor = Color.DarkGreen

                ' These checks run in the reverse order of the TrackBar1 encoding in LoadCfgFrom,
                ' so bit 64 wins over the Flag bits.
                If Cfg.ImpostazioniKronos And &H40 Then 'self-consumption
                    TrackBar1.Value = 0 'bloccato
                ElseIf Cfg.Flag And &H2 Then 'distanza
                    TrackBar1.Value = 1
                ElseIf Cfg.Flag And &H1 Then 'moenergia
                    TrackBar1.Value = 3
                Else 'consum
                    TrackBar1.Value = 2
                End If


                'VERIFICA VIRGOLA
                'prima verifica numero di decimali e poi precisione virgola
                Select Case GetBit(Cfg.Flag, 2, 5)

                    ' Any bit pattern other than these four leaves TrackBar2 where it was.
                    Case 9
                        TrackBar2.Value = 3
                    Case 5
                        TrackBar2.Value = 2
                    Case 3
                        TrackBar2.Value = 1
                    Case 0
                        TrackBar2.Value = 0
                End Select

                'contatoriimpulsi
                Try
                    ' A value outside the trackbar range throws and is ignored, so the trackbar
                    ' keeps its previous position.
                    TrackBar_CI1.Value = Cfg.ContatoreImpulsi1
                Catch
                End Try
                Try
                    TrackBar_CI2.Value = Cfg.ContatoreImpulsi2
                Catch
                End Try
                Try
                    TrackBar_CI3.Value = Cfg.ContatoreImpulsi3
                Catch
                End Try
                CC(NUD15, Cfg.SogliaUmidita)
                CC(NUD16, Cfg.OffsetUmidita)

                'TipoModulo
                If Cfg.TipoModulo = 0 Then
                    ' 0 means no module, which LoadCfgFrom produces from an empty selection.
                    DUD1.Text = Nothing
                Else
                    ' Reverses the +1 applied when reading DUD1.
                    Try : DUD1.SelectedIndex = Cfg.TipoModulo - 1 : Catch : DUD1.Text = Nothing : End Try
                End If

                ' The eKronos serial is shown only when GetFwKronos returned text marked
                ' "(e-kronos)".
                If TB7.Text.Contains("(e-kronos)") = False Then
                    'alla prima tabellazione c'è (e-kronos)
                    TB13.ResetText()
                Else
                    TB13.Text = Cfg.Matricola_eKronos
                End If

                If Cfg.Flag And &H40 Then BL10.BackColor = Color.Lime Else BL10.BackColor = Color.DarkGreen
                'clima
                If Cfg.ImpostazioniClima And &H8 Then BL6.BackColor = Color.Lime Else BL6.BackColor = Color.DarkGreen
                If Cfg.ImpostazioniClima And &H10 Then
                    TrackBar3.Value = 1
                Else
                    TrackBar3.Value = 0
                End If

                CC(DUDT, Cfg.TollerAllTraf)
                ' Runs after all lamps are set, because the group boxes depend on them.
                InitControl()
        End Select
    End Sub

    ''' <summary>
    ''' GroupBox13 needs both BL1 and BL6 lit, and GroupBox10 follows BL8.
    ''' </summary>
    Private Sub InitControl()
        GroupBox13.Enabled = (BL6.BackColor = Color.Lime AndAlso BL1.BackColor = Color.Lime)
        GroupBox10.Enabled = (BL8.BackColor = Color.Lime)
    End Sub
    Private Sub BL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL1.Click, BL2.Click, BL3.Click, BL6.Click, BL8.Click, BL10.Click
        ' Toggles between DarkGreen and Lime, and any other color becomes DarkGreen. The property
        ' is late-bound on sender. For BL1 and BL6 the change also raises BL1_6_BackColorChanged.
        If CType(sender.backcolor, Color) = Color.DarkGreen Then sender.backcolor = Color.Lime Else sender.backcolor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' An empty label on an enabled picker means no valid date was loaded. The picker then takes
    ''' the current time and the label is hidden.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        'Scrittura nella label a seconda di IndexHour del picker
        If LabelDate.Text = "" AndAlso DateTimePicker1.Enabled = True Then
            DateTimePicker1.Value = Now
            LabelDate.Visible = False
        End If
        LabelDate.Text = DateTimePicker1.Text
    End Sub

    ''' <summary>
    ''' When the picker is disabled, the label is shown in lavender with the date text. When it is
    ''' enabled, the label shows only if it is empty.
    ''' </summary>
    Private Sub DateTimePicker1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.EnabledChanged
        'Visualizzazione / Nascondimento della label
        If DateTimePicker1.Enabled = True Then
            LabelDate.BackColor = Color.White
            LabelDate.Visible = (LabelDate.Text = Nothing)
        Else
            LabelDate.BackColor = Color.Lavender
            LabelDate.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the chosen language into LB13 and clears a red error color.
    ''' </summary>
    Private Sub DUD2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD2.TextChanged
        LB13.Text = DUD2.Text
        If LB13.BackColor = Color.Red Then LB13.BackColor = Color.White 'remove-red-color-when-valid
    End Sub

    ''' <summary>
    ''' Lavender marks the label as read-only, and white marks it as editable.
    ''' </summary>
    Private Sub DomainUpDown1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD2.EnabledChanged
        If DUD2.Enabled Then
            LB13.BackColor = Color.White
        Else
            LB13.BackColor = Color.Lavender
        End If
    End Sub

    ''' <summary>
    ''' Same coloring rule as for DUD2, applied to LB2.
    ''' </summary>
    Private Sub DUD1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD1.EnabledChanged
        If DUD1.Enabled Then
            LB2.BackColor = Color.White
        Else
            LB2.BackColor = Color.Lavender
        End If
    End Sub

    ''' <summary>
    ''' Only index 1 allows the BL6 lamp. Any other module turns BL6 off and disables it, which
    ''' through BL1_6_BackColorChanged also resets TrackBar3 and disables GroupBox13.
    ''' </summary>
    Private Sub DUD1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD1.TextChanged
        If TypeOf sender Is DomainUpDown Then
            LB2.Text = DUD1.Text
            If LB2.BackColor = Color.Red Then LB2.BackColor = Color.White 'remove-red-color-when-valid
        End If
        If InModifica Then
            If DUD1.SelectedIndex = 1 Then
                BL6.Enabled = True
            Else
                BL6.BackColor = Color.DarkGreen
                BL6.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' While editing, turning off BL1 or BL6 resets TrackBar3 to 0, so ImpostazioniClima loses bit
    ''' 16 on the next FORM read.
    ''' </summary>
    Private Sub BL1_6_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL1.BackColorChanged, BL6.BackColorChanged
        If InModifica Then
            If BL1.BackColor = Color.Lime AndAlso BL6.BackColor = Color.Lime Then
                GroupBox13.Enabled = True ' riabilito le impostazioni
            Else
                TrackBar3.Value = 0
                GroupBox13.Enabled = False  'disabilito le impostazioni
            End If
        End If
    End Sub


End Class
