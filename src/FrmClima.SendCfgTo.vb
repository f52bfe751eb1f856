' SendCfgTo copies the in-memory Cfg configuration to one of three targets: the bound database row
' DS_Row(0), the serial transmit buffer Seriale.DatiTX as a fixed-order byte frame, or the form's
' controls. On the form, each BL button's BackColor is its on/off state: Lime is on and DarkGreen
' is off. InitControl and the event handlers read these colours back, not Cfg. The
' BackColorChanged and TextChanged handlers apply their enable/disable rules only while InModifica
' is True, so filling the form with it False loads values without forcing dependent controls off.
' The NUD handlers keep each minimum/maximum pair and its set point consistent.
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Data.SqlServerCe

Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

#Region "GESTIONE FORM"

    ''' <summary>
    ''' Destination selects the target. Any string other than "DB", "BOARD" or "FORM" matches no
    ''' case and nothing happens. Light and Addr are read only in the BOARD case.
    ''' </summary>
    Public Sub SendCfgTo(ByVal Destination As String, Optional ByVal Light As Boolean = False, Optional ByVal Addr As Byte = 0)

        ' Toller is used only by BOARD and Opz only by FORM.
        Dim Toller As Integer
        Dim Opz As Byte

        Select Case Destination

            Case "DB"

                ' Any failure while assigning, updating or refilling goes to Functions.ErrorDB.
                ' Fields assigned before the failure keep their new values in DS_Row(0).
                Try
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
                    DS_Row(0).TipoClima = Cfg.TipoModulo
                    DS_Row(0).ImpostazioniClima = Cfg.ImpostazioniClima
                    DS_Row(0).NumSerieCont2 = Cfg.NumSerieCont2
                    DS_Row(0).SetSanitario = Cfg.SetSanitario
                    DS_Row(0).CurvaClima = Cfg.CurvaClimatica
                    DS_Row(0).SetMandRisc = Cfg.SetMandRisc
                    DS_Row(0).TminRisc = Cfg.TempMandRiscMIN
                    DS_Row(0).TmaxRisc = Cfg.TempMandRiscMAX
                    DS_Row(0).SetMandRaffr = Cfg.SetMandRaffr
                    DS_Row(0).TminRaffr = Cfg.TempMandRaffrMIN
                    DS_Row(0).TmaxRaffr = Cfg.TempMandRaffrMAX
                    DS_Row(0).SogliaUmidita = Cfg.SogliaUmidita
                    DS_Row(0).OffsetUmidita = Convert.ToSingle(Cfg.OffsetUmidita)
                    DS_Row(0).Matricola_eKronos = Cfg.Matricola_eKronos
                    DS_Row(0).TollerAllTraf = Cfg.TollerAllTraf
                    DS_Row(0).OpzEmbedded = Cfg.OpzEmbedded

                    ' The row is written back first, and then Form1's TabSlaveBririzo table is
                    ' refilled so that Form1's data reflects the saved values before
                    ' UpdateTabSlave runs on the same row.
                    Form1.TabSlaveBririzoTableAdapter.Update(DS_Row)
                    Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)

                    Functions.UpdateTabSlave(DS_Row(0), 2)
                Catch ex As Exception
                    Functions.ErrorDB("")
                End Try

            Case "BOARD"

                ' The order of the Add and Load calls below is the frame layout. Nothing is
                ' transmitted here; the bytes only accumulate in Seriale.DatiTX. The frame starts
                ' with the master serial, using a length argument of 7.
                Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)

                ' In Light mode the slave address comes from Addr instead of Cfg.IndSlave, and
                ' MATRICOLA_NULL replaces Cfg.Matricola. Several blocks below are skipped, so the
                ' Light frame is shorter.
                If Light Then
                    Seriale.DatiTX.Add(Addr)
                Else
                    Seriale.DatiTX.Add(Cfg.IndSlave)
                End If

                Seriale.DatiTX.Add(2)

                If Light Then
                    Functions.LoadString(VarGlobal.MATRICOLA_NULL, 7)
                Else
                    Functions.LoadString(Cfg.Matricola, 7)
                End If

                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)

                ' DataInstCont is sliced by position: day at 0-1, month at 3-4, year from 6. Bytes
                ' go out as year, month, day, with the year minus Functions.GetYear(year, False).
                ' For "15/03/2021" that is 2021 - GetYear(2021, False), then 3, then 15. A shorter
                ' or non-numeric string throws here because there is no Try.
                Seriale.DatiTX.Add(CByte(Val(Cfg.DataInstCont.Substring(6)) - Functions.GetYear(CInt(Cfg.DataInstCont.Substring(6)), False)))
                Seriale.DatiTX.Add(CByte(Cfg.DataInstCont.Substring(3, 2)))
                Seriale.DatiTX.Add(CByte(Cfg.DataInstCont.Substring(0, 2)))

                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)

                If Not Light Then
                    Functions.LoadString(Cfg.Locazione, 15)
                End If

                If Not Light Then
                    Functions.LoadString(Cfg.Inquilino, 15)
                End If

                Seriale.DatiTX.Add(Cfg.ImpostazioniKronos)

                If Not Light Then
                    ' This replaces Cfg.SMS itself, so a later DB save stores the seven spaces,
                    ' not an empty string.
                    If Cfg.SMS = "" Then
                        Cfg.SMS = Space(7)
                    End If
                    Functions.LoadString(Cfg.SMS, 7)
                End If

                If Not Light Then
                    Functions.LoadString(Cfg.Note, 25)
                End If

                ' Only the first counter greater than 1 is sent, minus 2. For example, counters 0,
                ' 5, 4 give 3. If none is above 1, 0 is sent.
                If Cfg.ContatoreImpulsi1 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi1 - 2))
                ElseIf Cfg.ContatoreImpulsi2 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi2 - 2))
                ElseIf Cfg.ContatoreImpulsi3 > 1 Then
                    Seriale.DatiTX.Add(CByte(Cfg.ContatoreImpulsi3 - 2))
                Else
                    Seriale.DatiTX.Add(0)
                End If

                Seriale.DatiTX.Add(Cfg.ImpostazioniClima)
                Seriale.DatiTX.Add(Cfg.TempMandRiscMIN)
                Seriale.DatiTX.Add(Cfg.TempMandRiscMAX)
                Seriale.DatiTX.Add(Cfg.SetMandRisc)
                Seriale.DatiTX.Add(Cfg.SetSanitario)
                Seriale.DatiTX.Add(Cfg.TipoModulo)
                Seriale.DatiTX.Add(Cfg.Lingua)
                Seriale.DatiTX.Add(Cfg.Flag)
                Seriale.DatiTX.Add(Cfg.CurvaClimatica)
                Seriale.DatiTX.Add(Cfg.TempMandRaffrMIN)
                Seriale.DatiTX.Add(Cfg.TempMandRaffrMAX)
                Seriale.DatiTX.Add(Cfg.SetMandRaffr)

                ' The full frame adds four zero bytes and the CostantiCheck.Livello byte here; the
                ' Light frame goes straight to the counters.
                If Not Light Then
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                End If

                If Not Light Then
                    Seriale.DatiTX.Add(CByte(CostantiCheck.Livello))
                End If

                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi1)
                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi2)
                Seriale.DatiTX.Add(Cfg.ContatoreImpulsi3)
                Seriale.DatiTX.Add(Cfg.SogliaUmidita)

                If Not Light Then
                    ' OffsetUmidita is converted to Int16 before
                    ' Functions.Inv_Complemento2_1Byte_Int reduces it to the single byte that is
                    ' added.
                    Seriale.DatiTX.Add(Functions.Inv_Complemento2_1Byte_Int(Convert.ToInt16(Cfg.OffsetUmidita)))
                End If

                If Not Light Then
                    ' In the full frame the next fields are CodiceSchedaKronos (2 bytes), two zero
                    ' bytes, and the e-Kronos serial (8). The Light frame instead carries Note
                    ' (25) at this point.
                    Functions.LoadNumeric(CodiceSchedaKronos, 2)
                End If

                If Not Light Then
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                End If

                If Not Light Then
                    Functions.LoadString(Cfg.Matricola_eKronos, 8)
                End If

                If Light Then
                    Functions.LoadString(Cfg.Note, 25)
                End If

                ' "OFF" is sent as 32767. Any other text is scaled by 10, so "1.5" gives 15. Val
                ' reads only a '.' decimal point and stops at the first other character, so "1,5"
                ' gives 1 and then 10.
                Toller = 32767
                If Cfg.TollerAllTraf <> "OFF" Then
                    Toller = CInt(Val(Cfg.TollerAllTraf) * 10)
                End If
                Functions.LoadNumeric(Toller, 2)

                ' Both frame variants end with these two 2-byte numeric fields.
                Functions.LoadNumeric(Cfg.OpzEmbedded, 2)

            Case "FORM"

                TBI.Text = CStr(Cfg.IndSlave)

                ' TipoModulo 0 leaves DUD1 empty. Otherwise the index is TipoModulo - 1, and an
                ' index outside DUD1's items throws and also leaves it empty.
                If Cfg.TipoModulo = 0 Then
                    DUD1.Text = Nothing
                Else
                    Try
                        DUD1.SelectedIndex = Cfg.TipoModulo - 1
                    Catch ex As Exception
                        DUD1.Text = Nothing
                    End Try
                End If

                TB3.Text = Cfg.Matricola
                TB4.Text = Cfg.SMS
                TB5.Text = Cfg.FW_Slave
                TB6.Text = Functions.GetFwKronos(Cfg.FW_Kronos)

                ' Module types 4 and 10 show both meter serials. For example, 123 and 45 display
                ' "00000123 - 00000045".
                If Cfg.TipoModulo = 4 OrElse Cfg.TipoModulo = 10 Then
                    TB7.Text = Format(Cfg.NumSerieCont, "00000000") & " - " & Format(Cfg.NumSerieCont2, "00000000")
                Else
                    TB7.Text = Format(Cfg.NumSerieCont, "00000000")
                End If

                Try
                    ' An unparseable date leaves LabelDate empty. DTP1_ValueChanged uses that
                    ' empty label to reset the picker to Now on its next change.
                    DTP1.Value = CDate(Cfg.DataInstCont)
                    LabelDate.Text = DTP1.Text
                Catch ex As Exception
                    LabelDate.Text = ""
                End Try

                TB8.Text = Cfg.Locazione
                TB9.Text = Cfg.Inquilino
                TB10.Text = Cfg.Note

                Try
                    ' Lingua is used directly as a DUD2 index; an out-of-range value clears LB11
                    ' instead.
                    DUD2.SelectedIndex = Cfg.Lingua
                Catch ex As Exception
                    LB11.ResetText()
                End Try

                ' Each BL button is lit when its bit is set. ImpostazioniKronos bits 1, 16, 128
                ' and 32 go to BL1, BL2, BL7 and BL13; ImpostazioniClima bits 1, 2, 4, 8 and 128
                ' go to BL4, BL5, BL3, BL6 and BL9. Each colour change raises the BackColorChanged
                ' handlers below.
                If (Cfg.ImpostazioniKronos And 1UL) <> 0 Then
                    BL1.BackColor = Color.Lime
                Else
                    BL1.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniKronos And 16UL) <> 0 Then
                    BL2.BackColor = Color.Lime
                Else
                    BL2.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniKronos And 128UL) <> 0 Then
                    BL7.BackColor = Color.Lime
                Else
                    BL7.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniKronos And 32UL) <> 0 Then
                    BL13.BackColor = Color.Lime
                Else
                    BL13.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniClima And 1UL) <> 0 Then
                    BL4.BackColor = Color.Lime
                Else
                    BL4.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniClima And 2UL) <> 0 Then
                    BL5.BackColor = Color.Lime
                Else
                    BL5.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniClima And 4UL) <> 0 Then
                    BL3.BackColor = Color.Lime
                Else
                    BL3.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniClima And 8UL) <> 0 Then
                    BL6.BackColor = Color.Lime
                Else
                    BL6.BackColor = Color.DarkGreen
                End If

                If (Cfg.ImpostazioniClima And 16UL) <> 0 Then
                    TrackBar3.Value = 1
                Else
                    TrackBar3.Value = 0
                End If

                If (Cfg.ImpostazioniClima And 128UL) <> 0 Then
                    BL9.BackColor = Color.Lime
                Else
                    BL9.BackColor = Color.DarkGreen
                End If

                ' The checks are tried in this order, so the first match wins. ImpostazioniKronos
                ' bit 64 gives 0; otherwise Flag bit 2 gives 1, Flag bit 1 gives 3, and none of
                ' them gives 2. Flag = 3 with bit 64 clear gives 1.
                If (Cfg.ImpostazioniKronos And 64UL) <> 0 Then
                    TrackBar1.Value = 0
                ElseIf (Cfg.Flag And 2UL) <> 0 Then
                    TrackBar1.Value = 1
                ElseIf (Cfg.Flag And 1UL) <> 0 Then
                    TrackBar1.Value = 3
                Else
                    TrackBar1.Value = 2
                End If

                ' A counter outside a trackbar's range throws, and the empty Catch leaves that
                ' trackbar at its previous value.
                Try
                    TrackBar_CI1.Value = Cfg.ContatoreImpulsi1
                Catch ex As Exception
                End Try

                Try
                    TrackBar_CI2.Value = Cfg.ContatoreImpulsi2
                Catch ex As Exception
                End Try

                ' OpzEmbedded bit 1 decides which trackbar receives counter 3. BL8 is lit from the
                ' same bit, and InitControl uses BL8 to show GroupBox4H or GroupBox4.
                If (Cfg.OpzEmbedded And 1L) <> 0 Then
                    Try
                        TrackBar_CI3H.Value = Cfg.ContatoreImpulsi3
                    Catch ex As Exception
                        TrackBar_CI3H.Value = 0
                    End Try
                Else
                    Try
                        TrackBar_CI3.Value = Cfg.ContatoreImpulsi3
                    Catch ex As Exception
                    End Try
                End If

                If (Cfg.Flag And 64UL) <> 0 Then
                    BL10.BackColor = Color.Lime
                Else
                    BL10.BackColor = Color.DarkGreen
                End If

                Functions.CC(NUD1, Cfg.SetSanitario)
                Functions.CC(NUD2, Cfg.CurvaClimatica)
                Functions.CC(NUD3, Cfg.TempMandRiscMIN)
                Functions.CC(NUD4, Cfg.TempMandRiscMAX)
                Functions.CC(NUD5, Cfg.SetMandRisc)
                Functions.CC(NUD6, Cfg.TempMandRaffrMIN)
                Functions.CC(NUD7, Cfg.TempMandRaffrMAX)
                Functions.CC(NUD8, Cfg.SetMandRaffr)
                Functions.CC(NUD15, Cfg.SogliaUmidita)
                Functions.CC(NUD16, Cfg.OffsetUmidita)

                ' TB6 was filled from GetFwKronos above, so this test depends on that line running
                ' first. The e-Kronos serial is shown only for firmware text containing
                ' "(e-kronos)".
                If Not TB6.Text.Contains("(e-kronos)") Then
                    TB13.ResetText()
                Else
                    TB13.Text = Cfg.Matricola_eKronos
                End If

                Functions.CC(DUDT, Cfg.TollerAllTraf)

                If (Cfg.OpzEmbedded And 1L) <> 0 Then
                    BL8.BackColor = Color.Lime
                Else
                    BL8.BackColor = Color.DarkGreen
                End If

                ' Opz is bits 2 and 4 of OpzEmbedded, shifted down to 0-3. For example, 5 And 6 =
                ' 4, shifted gives 2, so TrackBar2 is 0. The value 3 matches no case and leaves
                ' TrackBar2 unchanged.
                Opz = CByte((Cfg.OpzEmbedded And 6) >> 1)

                Select Case Opz
                    Case 0
                        TrackBar2.Value = 2
                    Case 1
                        TrackBar2.Value = 1
                    Case 2
                        TrackBar2.Value = 0
                End Select

                ' This must run last because it reads the colours and the DUD1 index set above.
                InitControl()

        End Select

    End Sub

    ''' <summary>
    ''' Enabled and visible states are derived from what the controls currently show, not from Cfg.
    ''' The rules match the ones the handlers apply while InModifica is True.
    ''' </summary>
    Private Sub InitControl()

        ' The same condition appears in BL1_BackColorChanged: BL1 and BL6 lit with BL8 off.
        GroupBox13.Enabled = (BL6.BackColor = Color.Lime And BL1.BackColor = Color.Lime And BL8.BackColor = Color.DarkGreen)

        ' The DUD1 index is TipoModulo - 1, so indices 3, 4 and 9 correspond to module types 4, 5
        ' and 10.
        GroupBox5.Enabled = (DUD1.SelectedIndex <> 3 And DUD1.SelectedIndex <> 4 And DUD1.SelectedIndex <> 9)
        GroupBox7.Enabled = (DUD1.SelectedIndex = 5 Or DUD1.SelectedIndex = 6)

        Label117.Enabled = (DUD1.SelectedIndex <> 3 And DUD1.SelectedIndex <> 4 And DUD1.SelectedIndex <> 5 And DUD1.SelectedIndex <> 6 And DUD1.SelectedIndex <> 9)

        Label116.Enabled = (BL5.BackColor = Color.Lime)

        GroupBox14.Enabled = (BL13.BackColor = Color.Lime)

        If BL8.BackColor = Color.Lime Then

            GroupBox10.Enabled = True
            GroupBox4.Visible = False
            GroupBox4H.Visible = True

        Else

            GroupBox10.Enabled = False
            GroupBox4.Visible = True
            GroupBox4H.Visible = False

        End If

    End Sub

#End Region


#Region "BUTTON/NUD/DATET_ValueChanged/DUD_SelectedItem Changed"

    ''' <summary>
    ''' The handler is late-bound on sender, so it works for any button in the list. Any colour
    ''' other than DarkGreen, Red included, turns DarkGreen. Each toggle raises that button's
    ''' BackColorChanged handler.
    ''' </summary>
    Private Sub BL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BL1.Click, BL2.Click, BL3.Click, BL4.Click, BL5.Click, BL6.Click, BL7.Click, BL8.Click, BL9.Click, BL10.Click, BL13.Click

        If sender.backcolor = Color.DarkGreen Then
            sender.backcolor = Color.Lime
        Else
            sender.backcolor = Color.DarkGreen
        End If

    End Sub

    ''' <summary>
    ''' NUD3 and NUD4 bound each other and also the set point NUD5; NUD6 and NUD7 do the same for
    ''' NUD8. For example, with NUD3 = 20 and NUD4 = 50, NUD5 is held to 20..50. A NumericUpDown
    ''' raises its own Value when Minimum passes it, which can trigger further changes.
    ''' </summary>
    Private Sub NUD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD3.ValueChanged, NUD4.ValueChanged, NUD6.ValueChanged, NUD7.ValueChanged

        Select Case sender.name

            Case "NUD3"

                NUD4.Minimum = sender.value
                NUD5.Minimum = sender.Value

            Case "NUD4"

                NUD3.Maximum = sender.value
                NUD5.Maximum = sender.Value

            Case "NUD6"

                NUD7.Minimum = sender.value
                NUD8.Minimum = sender.Value

            Case "NUD7"

                NUD6.Maximum = sender.value
                NUD8.Maximum = sender.Value

        End Select

    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged

        ' An empty label means no valid date was loaded. The first change while the picker is
        ' enabled replaces it with Now, and filling the label afterwards stops this reset from
        ' recurring.
        If LabelDate.Text = "" Then

            If DTP1.Enabled Then

                DTP1.Value = Now
                LabelDate.Visible = False

            End If

        End If

        LabelDate.Text = DTP1.Text

    End Sub

    ''' <summary>
    ''' When enabled, the label is shown only while it is empty, which VB treats as equal to
    ''' Nothing. When disabled it is always shown, in Lavender.
    ''' </summary>
    Private Sub DTP1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP1.EnabledChanged

        If DTP1.Enabled Then

            LabelDate.BackColor = Color.White
            LabelDate.Visible = (LabelDate.Text = Nothing)

        Else
            LabelDate.BackColor = Color.Lavender
            LabelDate.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' A Red background on LB11 is reset to White as soon as the language text changes.
    ''' </summary>
    Private Sub DUD2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD2.TextChanged

        LB11.Text = DUD2.Text

        If LB11.BackColor = Color.Red Then

            LB11.BackColor = Color.White

        End If

    End Sub

    Private Sub DUD2_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD2.EnabledChanged

        If DUD2.Enabled Then
            LB11.BackColor = Color.White
        Else
            LB11.BackColor = Color.Lavender
        End If

    End Sub

    Private Sub DUD1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD1.EnabledChanged

        If DUD1.Enabled Then
            LB2.BackColor = Color.White
        Else
            LB2.BackColor = Color.Lavender
        End If

    End Sub

    Private Sub DUD1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD1.TextChanged

        ' LB2 mirrors the text only when the event comes from the DomainUpDown itself.
        If TypeOf sender Is DomainUpDown Then

            LB2.Text = DUD1.Text

            If LB2.BackColor = Color.Red Then
                LB2.BackColor = Color.White
            End If

        End If

        If InModifica Then

            GroupBox5.Enabled = (DUD1.SelectedIndex <> 3 And DUD1.SelectedIndex <> 4 And DUD1.SelectedIndex <> 9)
            GroupBox7.Enabled = (DUD1.SelectedIndex = 5 Or DUD1.SelectedIndex = 6)

            NUD1.Enabled = (DUD1.SelectedIndex <> 3 And DUD1.SelectedIndex <> 4 And DUD1.SelectedIndex <> 5 And DUD1.SelectedIndex <> 6 And DUD1.SelectedIndex <> 9)
            Label117.Enabled = NUD1.Enabled

            ' BL6 stays available only when BL8 (embedded) is off and the module index is in this
            ' list. Otherwise it is forced off and disabled.
            If BL8.BackColor = Color.DarkGreen AndAlso _
                (DUD1.SelectedIndex = 0 _
                OrElse DUD1.SelectedIndex = 1 _
                OrElse DUD1.SelectedIndex = 2 _
                OrElse DUD1.SelectedIndex = 4 _
                OrElse DUD1.SelectedIndex = 5 _
                OrElse DUD1.SelectedIndex = 6 _
                OrElse DUD1.SelectedIndex = 10 _
                OrElse DUD1.SelectedIndex = 11 _
                OrElse DUD1.SelectedIndex = 12) Then ' only in senza embedded

                BL6.Enabled = True

            Else

                BL6.BackColor = Color.DarkGreen
                BL6.Enabled = False

            End If

            ' Indices 3, 4 and 9 force BL4 and BL5 off and disabled. Leaving this set re-enables
            ' them but does not relight them.
            If DUD1.SelectedIndex = 3 OrElse DUD1.SelectedIndex = 4 OrElse DUD1.SelectedIndex = 9 Then

                BL4.BackColor = Color.DarkGreen
                BL4.Enabled = False

                BL5.BackColor = Color.DarkGreen
                BL5.Enabled = False

            Else

                BL4.Enabled = True

                BL5.Enabled = True

            End If

        End If

    End Sub


    ''' <summary>
    ''' Turning BL1 off forces BL4 off, resets TrackBar3 to 0 and disables GroupBox13. Turning it on
    ''' re-enables GroupBox13 only when BL6 is lit and BL8 is off.
    ''' </summary>
    Private Sub BL1_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL1.BackColorChanged

        If InModifica Then
            If BL1.BackColor = Color.Lime Then
                BL4.Enabled = True

                If BL6.BackColor = Color.Lime AndAlso BL8.BackColor = Color.DarkGreen Then
                    GroupBox13.Enabled = True
                End If
            Else

                BL4.BackColor = Color.DarkGreen
                BL4.Enabled = False
                TrackBar3.Value = 0

                GroupBox13.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the BL1 handler, this one does not check BL8 before enabling GroupBox13.
    ''' </summary>
    Private Sub BL6_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL6.BackColorChanged

        If InModifica Then
            If BL6.BackColor = Color.Lime AndAlso BL1.BackColor = Color.Lime Then
                GroupBox13.Enabled = True
            Else
                TrackBar3.Value = 0
                GroupBox13.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' BL5 is gated by BL3 unless the database exists and the master row reports SondaExt = 1; in
    ''' that case BL5 is always enabled. Forcing BL5 to DarkGreen re-enters this handler, and that
    ''' second pass makes no further change. NUD2 and Label116 follow BL5.
    ''' </summary>
    Private Sub BL3_5_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL3.BackColorChanged, BL5.BackColorChanged
        If InModifica Then

            ' If TabMasterBririzo has no row or the read fails, sonda_ext_on stays False, the same
            ' as having no external probe.
            Dim sonda_ext_on As Boolean
            Try
                sonda_ext_on = (Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt = 1)
            Catch

            End Try


            If (Not DB_Exist OrElse Not sonda_ext_on) Then
                If BL3.BackColor = Color.Lime Then
                    BL5.Enabled = True
                Else

                    BL5.BackColor = Color.DarkGreen
                    BL5.Enabled = False
                End If

            Else
                BL5.Enabled = True
            End If

            NUD2.Enabled = (BL5.BackColor = Color.Lime)
            Label116.Enabled = NUD2.Enabled
        End If
    End Sub

    ''' <summary>
    ''' Turning BL13 off forces BL9 off and disables it together with Label82 and GroupBox14.
    ''' Turning it on re-enables them but leaves BL9 off.
    ''' </summary>
    Private Sub BL13_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL13.BackColorChanged

        If InModifica Then

            If BL13.BackColor = Color.DarkGreen Then

                BL9.Enabled = False
                BL9.BackColor = Color.DarkGreen
                Label82.Enabled = False

                GroupBox14.Enabled = False

            Else
                BL9.Enabled = True

                Label82.Enabled = True

                GroupBox14.Enabled = True
            End If
        End If
    End Sub

#End Region

End Class
