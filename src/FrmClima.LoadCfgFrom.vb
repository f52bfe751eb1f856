' Loads a climate-module slave's configuration into the shared Cfg structure and lets the user
' move between slaves. A slave becomes current either when its serial is typed and confirmed with
' Enter (checked by SlaveOk) or through the First/Previous/Next/Last buttons. Each of these writes
' the serial into TB_NS and calls LoadNewSlave. LoadNewSlave fills DS_Row from the database and
' calls LoadCfgFrom("DB"). It then bounds the temperature inputs from Cfg and pushes Cfg back onto
' the form. LoadCfgFrom also fills Cfg from a 124-byte board buffer (multi-byte fields low byte
' first) or from the form's controls.
Imports System
Imports lorvaDex.DatabaseDataSet
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

#Region "Pannello Caldaia"

    ''' <summary>
    ''' The order matters: DS_Row must be filled before LoadCfgFrom reads DS_Row(0), and the limits
    ''' come from the freshly loaded Cfg before it is copied to the form. Any error, including a
    ''' missing row, jumps to ErrorDB and skips every remaining step.
    ''' </summary>
    Private Sub LoadNewSlave()
        On Error GoTo ErrorDB

        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Val(TB_NS.Text))

        ' Only the BOARD branch of LoadCfgFrom sets this code (from bytes 108-109). After a
        ' database load it stays 0.
        CodiceSchedaKronos = 0

        LoadCfgFrom("DB")

        ' impostazioni a monte
        NUD4.Minimum = Cfg.TempMandRiscMIN
        ' In the FORM branch NUD3 is the heating minimum, NUD4 the maximum and NUD5 the setpoint.
        ' So the maximum input cannot go below the stored minimum, the minimum cannot exceed the
        ' stored maximum, and the setpoint is bounded by both.
        NUD5.Minimum = Cfg.TempMandRiscMIN
        NUD3.Maximum = Cfg.TempMandRiscMAX
        NUD5.Maximum = Cfg.TempMandRiscMAX

        ' Same cross-binding for cooling: NUD6 is the minimum, NUD7 the maximum and NUD8 the
        ' setpoint.
        NUD7.Minimum = Cfg.TempMandRaffrMIN
        NUD8.Minimum = Cfg.TempMandRaffrMIN
        NUD6.Maximum = Cfg.TempMandRaffrMAX
        NUD8.Maximum = Cfg.TempMandRaffrMAX

        LoadCfgKronosFrom("DB")

        ' copio la configurazione attuale su form
        SendCfgTo("FORM", False, 0)

        ' The second-zone view is refreshed only when the TP3 tab is the one showing.
        If TabControl1.SelectedTab.Name = "TP3" Then
            View2ndZone()
        End If

        SendCfgKronosTo("FORM", 0, 63)

        ' Zeroing the whole vector means ProgramsView starts from empty data rather than the
        ' previous slave's schedules.
        Array.Clear(ProgrammiOrari, 0, ProgrammiOrari.Length) ' inizializzo il vettore dati
        ProgramsView() ' resetto la tabella Forms1

        ' The caption uses the first TabInstallazione row. If that table is empty the indexing
        ' fails and control goes to ErrorDB.
        Me.Text = QWE(396) & Cfg.IndSlave & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
        ClearStato()
        ClearForzature(GroupBox3)

        Exit Sub

ErrorDB:
        ErrorDB("")
    End Sub

    ''' <summary>
    ''' Relies on TabSlaveBririzo being sorted by IndSlave1 in ascending order, because the scan
    ''' stops at the first larger serial. Returns True only for an existing row with Tipo 2; an
    ''' unknown serial, an empty table or any error gives False.
    ''' </summary>
    Private Function SlaveOk() As Boolean
        Try
            ' Val returns 0 for non-numeric text, so a garbage entry is compared as serial 0.
            For cnt As Integer = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
                If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 = Val(TB_NS.Text) Then
                    ' ho inserito un numero di serie già presente
                    If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).Tipo = 2 Then
                        SlaveOk = True
                    Else
                        SlaveOk = False
                    End If
                    Exit For
                ElseIf Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 > Val(TB_NS.Text) Then
                    SlaveOk = False
                    Exit For
                End If
            Next
        Catch
            SlaveOk = False
        End Try
    End Function

    ''' <summary>
    ''' Any uncommitted typing is discarded when focus leaves. After a successful load Cfg.IndSlave
    ''' already holds the new serial, so the text is kept.
    ''' </summary>
    Private Sub TB_NS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_NS.LostFocus
        TB_NS.Text = Cfg.IndSlave
    End Sub

    Private Sub TB_NS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NS.KeyDown
        If e.KeyValue = 13 Then ' se premuto invio...
            ' Re-entering the current serial reloads nothing. Moving focus to Label2 triggers
            ' LostFocus, which rewrites the same value.
            If Val(TB_NS.Text) = Cfg.IndSlave Then
                Label2.Focus()
                Exit Sub
            End If

            If SlaveOk() Then
                LoadNewSlave()
            Else
                ' On rejection the old serial is restored before focus moves, so the box never
                ' keeps a rejected value.
                Beep()
                FlashControl(TB_NS, "Red", 0.3D)
                TB_NS.Text = Cfg.IndSlave
                Label2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ascending scan: the first Tipo 2 row is the lowest serial. If it is not below the current
    ''' one, the current slave is already first and nothing happens. Example: Tipo 2 serials 3, 5, 9
    ''' with current 5 loads 3; with current 3 it does nothing.
    ''' </summary>
    Private Sub Button_First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_First.Click
        On Error GoTo ErrorDB

        For cnt As Integer = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
            If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).Tipo = 2 Then
                If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 >= Cfg.IndSlave Then Exit For

                TB_NS.Text = Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1
                LoadNewSlave()
                Exit Sub
            End If
        Next

        Exit Sub

ErrorDB:
        ErrorDB("")
    End Sub

    ''' <summary>
    ''' Descending scan, so the first Tipo 2 row below the current serial is the nearest lower one.
    ''' With serials 3, 5, 9 and current 9 it loads 5.
    ''' </summary>
    Private Sub Button_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        On Error GoTo ErrorDB

        For cnt As Integer = Form1.DatabaseDataSet.TabSlaveBririzo.Count To 1 Step -1
            If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 < Cfg.IndSlave AndAlso _
                Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).Tipo = 2 _
            Then
                TB_NS.Text = Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1
                LoadNewSlave()
                Exit Sub
            End If
        Next

        Exit Sub

ErrorDB:
        ErrorDB("")
    End Sub

    ''' <summary>
    ''' Ascending scan, so the first Tipo 2 row above the current serial is the nearest higher one.
    ''' With serials 3, 5, 9 and current 3 it loads 5.
    ''' </summary>
    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        On Error GoTo ErrorDB

        For cnt As Integer = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
            If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 > Cfg.IndSlave AndAlso _
                Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).Tipo = 2 _
            Then
                TB_NS.Text = Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1
                LoadNewSlave()
                Exit Sub
            End If
        Next

        Exit Sub

ErrorDB:
        ErrorDB("")
    End Sub

    ''' <summary>
    ''' Descending scan: the first Tipo 2 row is the highest serial. If it is not above the current
    ''' one, nothing is loaded.
    ''' </summary>
    Private Sub Button_Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Last.Click
        On Error GoTo ErrorDB

        For cnt As Integer = Form1.DatabaseDataSet.TabSlaveBririzo.Count To 1 Step -1
            If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).Tipo = 2 Then
                If Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1 <= Cfg.IndSlave Then Exit For

                TB_NS.Text = Form1.DatabaseDataSet.TabSlaveBririzo(cnt - 1).IndSlave1
                LoadNewSlave()
                Exit Sub
            End If
        Next

        Exit Sub

ErrorDB:
        ErrorDB("")
    End Sub


    ''' <summary>
    ''' Source must be exactly "DB", "BOARD" or "FORM"; any other string leaves Cfg untouched. Each
    ''' branch overwrites only the fields it assigns, and everything else in Cfg keeps its earlier
    ''' value.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)
        ' carica la configurazione dalle diverse sorgenti

        Dim arBf() As Byte
        Dim ValToller As Integer
        Dim DataCheck As Date

        Select Case Source

            Case "DB"

                ' Plain column-to-field copy; DS_Row must hold at least one row or this line
                ' raises.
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
                Cfg.TipoModulo = DS_Row(0).TipoClima
                Cfg.ImpostazioniClima = DS_Row(0).ImpostazioniClima
                Cfg.NumSerieCont2 = DS_Row(0).NumSerieCont2
                Cfg.SetSanitario = DS_Row(0).SetSanitario
                Cfg.CurvaClimatica = DS_Row(0).CurvaClima
                Cfg.SetMandRisc = DS_Row(0).SetMandRisc
                Cfg.TempMandRiscMIN = DS_Row(0).TminRisc
                Cfg.TempMandRiscMAX = DS_Row(0).TmaxRisc
                Cfg.SetMandRaffr = DS_Row(0).SetMandRaffr
                Cfg.TempMandRaffrMIN = DS_Row(0).TminRaffr
                Cfg.TempMandRaffrMAX = DS_Row(0).TmaxRaffr
                Cfg.SogliaUmidita = DS_Row(0).SogliaUmidita
                Cfg.OffsetUmidita = DS_Row(0).OffsetUmidita
                Cfg.Matricola_eKronos = DS_Row(0).Matricola_eKronos

                Cfg.TollerAllTraf = DS_Row(0).TollerAllTraf
                ' An empty tolerance is normalised to "OFF", the same text the BOARD branch
                ' produces for its disabled sentinel.
                If Cfg.TollerAllTraf = "" Then Cfg.TollerAllTraf = "OFF"

                Cfg.OpzEmbedded = DS_Row(0).OpzEmbedded

            Case "BOARD"

                'Legge i dati di configurazione del modulo clima nelle variabili

                arBf = GetBuffer(DatiRx(0), 124)

                ' Strings are read by VettByte_to_String(buffer, start, length): Matricola from
                ' bytes 2-8, SMS from bytes 51-57.
                Cfg.IndSlave = arBf(0)
                Cfg.Matricola = VettByte_to_String(arBf, 2, 7) ' indirizzo, lunghezza
                Cfg.SMS = VettByte_to_String(arBf, 51, 7)

                Cfg.FW_Slave = FW_to_string(arBf(9), arBf(10))
                Cfg.FW_Kronos = FW_to_string(arBf(11), arBf(12))     ' revisione FW per AOR
                ' Four bytes, low first. Bytes 16, 39, 0, 0 give 16 + 39*256 = 10000. The L suffix
                ' makes the top term a Long, so a high byte such as 255 does not overflow Integer
                ' arithmetic.
                Cfg.NumSerieCont = arBf(16) + (arBf(17) * 256) + (arBf(18) * 65536) + (arBf(19) * 16777216L)

                Try
                    ' The string is built day/month/year from bytes 15, 14 and 13. CDate only
                    ' validates it: an impossible date (for example day 0) raises, and the field
                    ' is left empty.
                    Cfg.DataInstCont = Format(arBf(15), "00") & "/" & Format(arBf(14), "00") & "/" & Format(GetYear(arBf(13), True), "0000")
                    DataCheck = CDate(Cfg.DataInstCont)
                Catch
                    Cfg.DataInstCont = ""
                End Try

                ' Locazione comes from bytes 20-34, Inquilino from 35-49 and Note from 58-82.
                Cfg.Locazione = VettByte_to_String(arBf, 20, 15) ' indirizzo, lunghezza
                Cfg.Inquilino = VettByte_to_String(arBf, 35, 15)
                Cfg.Note = VettByte_to_String(arBf, 58, 25)

                Cfg.ImpostazioniKronos = arBf(50)

                Cfg.ImpostazioniClima = arBf(84)
                ' Bytes 85-95 hold one setting each, read as plain unsigned values.
                Cfg.TempMandRiscMIN = arBf(85)
                Cfg.TempMandRiscMAX = arBf(86)
                Cfg.SetMandRisc = arBf(87)
                Cfg.SetSanitario = arBf(88)
                Cfg.TipoModulo = arBf(89)
                Cfg.Lingua = arBf(90)
                Cfg.Flag = arBf(91)
                Cfg.CurvaClimatica = arBf(92)
                Cfg.TempMandRaffrMIN = arBf(93)
                Cfg.TempMandRaffrMAX = arBf(94)
                Cfg.SetMandRaffr = arBf(95)

                ' Same four-byte low-first layout as NumSerieCont, taken from bytes 96-99.
                Cfg.NumSerieCont2 = arBf(96) + (arBf(97) * 256) + (arBf(98) * 65536) + (arBf(99) * 16777216L)

                ' Two bytes, low first. Bytes 0x34, 0x12 give 0x1234 = 4660.
                Cfg.ContatoreConfig = arBf(100) + (arBf(101) * 256)

                ' A non-zero byte 102 becomes a suffix: FW "1.2" with byte 3 reads "1.2 T3".
                If arBf(102) > 0 Then Cfg.FW_Slave = Cfg.FW_Slave & " T" & arBf(102)

                ' Byte 83 = 255 means each counter has its own value in bytes 103-105. Otherwise
                ' one shared value, byte 83 + 2, goes to each counter whose enable bit is set in
                ' ImpostazioniKronos (read from byte 50 above). Example: byte 83 = 1 with only CI1
                ' enabled gives 3, 0, 0.
                If arBf(83) = 255 Then
                    Cfg.ContatoreImpulsi1 = arBf(103)
                    Cfg.ContatoreImpulsi2 = arBf(104)
                    Cfg.ContatoreImpulsi3 = arBf(105)
                Else
                    If (Cfg.ImpostazioniKronos And ImpostazKR.CI1_Attivo) <> Nothing Then
                        Cfg.ContatoreImpulsi1 = arBf(83) + 2
                    Else
                        Cfg.ContatoreImpulsi1 = 0
                    End If
                    If (Cfg.ImpostazioniKronos And ImpostazKR.CI2_Attivo) <> Nothing Then
                        Cfg.ContatoreImpulsi2 = arBf(83) + 2
                    Else
                        Cfg.ContatoreImpulsi2 = 0
                    End If
                    If (Cfg.ImpostazioniKronos And ImpostazKR.CI3_Attivo) <> Nothing Then
                        Cfg.ContatoreImpulsi3 = arBf(83) + 2
                    Else
                        Cfg.ContatoreImpulsi3 = 0
                    End If
                End If
                Cfg.SogliaUmidita = arBf(106)
                Cfg.OffsetUmidita = Complemento2_1Byte_Int(arBf(107))

                ' Board code 623 with a real Kronos firmware string (not empty, not "---") gets an
                ' "e" appended.
                CodiceSchedaKronos = arBf(108) + arBf(109) * 256

                If (Cfg.FW_Kronos <> "" AndAlso Cfg.FW_Kronos <> "---") AndAlso CodiceSchedaKronos = 623 Then
                    Cfg.FW_Kronos &= "e"
                End If
                RevIcone = FW_to_string(arBf(110), arBf(111))

                Cfg.Matricola_eKronos = VettByte_to_String(arBf, 112, 8) ' indirizzo, lunghezza

                ' 0x7FFF marks the alarm tolerance as off; other values are tenths. 25 gives
                ' "2.5", with any comma replaced so the decimal separator is a point in every
                ' culture.
                ValToller = arBf(120) + arBf(121) * 256
                Select Case ValToller
                    Case &H7FFF
                        Cfg.TollerAllTraf = "OFF"
                    Case Else
                        Cfg.TollerAllTraf = Format(ValToller / 10, "0.0").Replace(",", ".")
                End Select

                Cfg.OpzEmbedded = arBf(122) + arBf(123) * 256

            ' Only fields that have a control are rebuilt. Serial, Matricola, firmware and meter
            ' serials keep what the last DB or BOARD load set. Flag is edited bit by bit, so its
            ' other bits survive.
            Case "FORM"

                ' sms
                Cfg.SMS = TB4.Text.Trim
                ' data
                Cfg.DataInstCont = Format(DTP1.Value.Day, "00") & "/" & Format(DTP1.Value.Month, "00") & "/" & DTP1.Value.Year

                Cfg.Locazione = TB8.Text.Trim ' locazione
                Cfg.Inquilino = TB9.Text.Trim ' inquilino
                ' note
                Cfg.Note = TB10.Text.Trim

                ' lingua
                Cfg.Lingua = DUD2.SelectedIndex

                ' impostazioni Kronos
                Cfg.ImpostazioniKronos = 0
                ' An indicator counts as enabled when its back colour is Lime. Because the mask
                ' starts from 0, every unlit indicator clears its bit.
                If BL1.BackColor = Color.Lime Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.CT_Attivo
                End If
                ' Trackbar values 0 and 1 leave the enable bit clear. This matches the BOARD
                ' branch, where an enabled counter's shared value is at least 2.
                If TrackBar_CI1.Value > 1 Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.CI1_Attivo
                End If
                If TrackBar_CI2.Value > 1 Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.CI2_Attivo
                End If
                ' CI3 can only be enabled while GroupBox4 is shown. Otherwise its value is taken
                ' from TrackBar_CI3H further down, without an enable bit.
                If GroupBox4.Visible Then
                    If TrackBar_CI3.Value > 1 Then
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.CI3_Attivo
                    End If
                End If
                If BL2.BackColor = Color.Lime Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.AD_Attivo
                End If
                If BL7.BackColor = Color.Lime Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.TA_Attivo
                End If
                If BL13.BackColor = Color.Lime Then
                    Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.Imp_G_Diff
                End If
                ' Four positions: 0 sets QS_Muri and clears Ing and Reset, 1 sets Reset, 2 clears
                ' both, 3 sets Ing. Any other value leaves those Flag bits as they were.
                Select Case TrackBar1.Value
                    Case 0
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos Or ImpostazKR.QS_Muri
                        Cfg.Flag = Cfg.Flag And (Not Flag.Ing)
                        Cfg.Flag = Cfg.Flag And (Not Flag.Reset)
                    Case 1
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And (Not ImpostazKR.QS_Muri)
                        Cfg.Flag = Cfg.Flag And (Not Flag.Ing)
                        Cfg.Flag = Cfg.Flag Or Flag.Reset
                    Case 2
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And (Not ImpostazKR.QS_Muri)
                        Cfg.Flag = Cfg.Flag And (Not Flag.Ing)
                        Cfg.Flag = Cfg.Flag And (Not Flag.Reset)
                    Case 3
                        Cfg.ImpostazioniKronos = Cfg.ImpostazioniKronos And (Not ImpostazKR.QS_Muri)
                        Cfg.Flag = Cfg.Flag Or Flag.Ing
                        Cfg.Flag = Cfg.Flag And (Not Flag.Reset)
                End Select

                ' gioco dipendenza termostato/climatica
                If BL10.BackColor = Color.Lime Then
                    Cfg.Flag = Cfg.Flag Or Flag.AttivaLetturaTemp
                Else
                    Cfg.Flag = Cfg.Flag And (Not Flag.AttivaLetturaTemp)
                End If

                Cfg.ContatoreImpulsi1 = TrackBar_CI1.Value
                Cfg.ContatoreImpulsi2 = TrackBar_CI2.Value
                If GroupBox4.Visible Then
                    Cfg.ContatoreImpulsi3 = TrackBar_CI3.Value
                Else
                    Cfg.ContatoreImpulsi3 = TrackBar_CI3H.Value
                End If
                ' impostazioni Clima
                Cfg.ImpostazioniClima = 0
                ' Clima bits: BL4 = 0x1, BL5 = 0x2, BL3 = 0x4, BL6 = 0x8, cooling = 0x10, BL9 =
                ' 0x80. Bits 0x20 and 0x40 are never set here.
                If BL4.BackColor = Color.Lime Then
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H1UL
                End If
                If BL5.BackColor = Color.Lime Then
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H2UL
                End If
                If BL3.BackColor = Color.Lime Then
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H4UL
                End If
                If BL6.BackColor = Color.Lime Then
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H8UL
                End If
                If TrackBar3.Value = 1 Then   ' raffrescamento attivo
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H10UL
                End If
                If BL9.BackColor = Color.Lime Then
                    Cfg.ImpostazioniClima = Cfg.ImpostazioniClima Or &H80UL
                End If

                ' These are the same controls whose limits LoadNewSlave sets, so the values read
                ' here already lie within the stored ranges.
                Cfg.SetSanitario = NUD1.Value
                Cfg.CurvaClimatica = NUD2.Value
                Cfg.TempMandRiscMIN = NUD3.Value
                Cfg.TempMandRiscMAX = NUD4.Value
                Cfg.SetMandRisc = NUD5.Value
                Cfg.TempMandRaffrMIN = NUD6.Value
                Cfg.TempMandRaffrMAX = NUD7.Value
                Cfg.SetMandRaffr = NUD8.Value

                Try
                    ' The list index is shifted by one, so the first entry gives type 1. A failure
                    ' is swallowed and the previous TipoModulo is kept.
                    Cfg.TipoModulo = DUD1.SelectedIndex + 1
                Catch
                End Try
                Cfg.SogliaUmidita = NUD15.Value
                Cfg.OffsetUmidita = NUD16.Value

                ' The text is taken as shown. The DB and BOARD branches produce either "OFF" or a
                ' point-decimal number for this field.
                Cfg.TollerAllTraf = DUDT.Text

                Cfg.OpzEmbedded = 0
                If BL8.BackColor = Color.Lime Then
                    Cfg.OpzEmbedded = Cfg.OpzEmbedded Or &H1L ' opz pioggia
                End If
                ' Position 0 sets 0x4 and position 1 sets 0x2; any other position sets neither
                ' bit, and BL8 alone controls 0x1.
                Select Case TrackBar2.Value ' Clima Mode 3vie
                    Case 0
                        Cfg.OpzEmbedded = Cfg.OpzEmbedded Or &H4L
                    Case 1
                        Cfg.OpzEmbedded = Cfg.OpzEmbedded Or &H2L
                End Select

        End Select

    End Sub

#End Region


End Class
