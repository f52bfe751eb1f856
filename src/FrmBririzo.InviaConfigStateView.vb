' Builds configuration packets for a master board, sends them and stores the result, then reads
' the board's state back and shows it in labels; the same form also sets the board clock, resets
' it, runs timed forcings and switches edit mode on and off. Outgoing bytes are gathered in DatiTX
' by LoadString, LoadNumeric and Add, then sent by SendCommand; after command 41 succeeds,
' StateView decodes DatiRX(0). While an exchange runs, NoClose is set and Panel5 is disabled.
' InModifica decides which dependent controls may be enabled, and InModificaD_H tells timer
' updates of the PC date picker apart from user edits.
Imports System.IO.Ports
Imports System.Data.SqlServerCe

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The packet starts with the byte 2, then the 7-character TB3 text, then fields of the first
    ''' TabMasterBririzo row. Each field's byte position follows from the order and widths of these
    ''' calls, so reordering them changes the packet layout. The packet is sent as command 36 and
    ''' then command 35 is sent. The configuration is saved to the database only after both sends
    ''' succeed.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        Dim IndCS As Integer
        Dim I_II, I_IE, F_II, F_IE, D_II, D_IE, M_II, M_IE As Byte
        Dim FlagStagione As Byte

        ' Without a master serial, nothing is sent and the form state is left untouched.
        If MATRICOLA_MASTER = "" Then Exit Sub

        If CheckRed() Then Exit Sub   'Testa se si può inviare la chiamata dopo un errore

        ' Both flags are restored at A1. The database-failure path and the Err path both reach A1,
        ' so the panel is re-enabled on every path past this point.
        NoClose = True
        Panel5.Enabled = False
        CursorON(True, QWE(37))

        DatiTX.Add(2)

        LoadString(FrmInstallazione.TB3.Text, 7)

        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).ContatoreConfig, 2)
        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt, 1)
        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).IO, 1)

        ' Packs the four NumLitri values into one byte, two bits each. For example, 1, 0, 2, 3
        ' gives 1 + 0 + 32 + 192 = 225. A value above 3 overlaps the next field, and a sum above
        ' 255 fails the Byte conversion.
        Dim Numl As Byte = Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri1 + _
                            Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri2 * 4 + _
                            Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri3 * 16 + _
                            Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri4 * 64
        LoadNumeric(Numl, 1)

        LoadString(Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn1, 20)
        LoadString(Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn2, 20)
        LoadString(Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn3, 20)
        LoadString(Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn4, 20)

        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).SMSKronos, 1)

        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).Stagione, 1)

        ' Each date string is read as day in characters 0–1 and month in characters 3–4, so
        ' "21/06" gives 21 and 6. A shorter string throws here.
        D_II = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioEstate.Substring(0, 2), Byte)
        M_II = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioEstate.Substring(3, 2), Byte)
        D_IE = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineEstate.Substring(0, 2), Byte)
        M_IE = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineEstate.Substring(3, 2), Byte)
        I_II = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioInverno.Substring(0, 2), Byte)
        I_IE = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioInverno.Substring(3, 2), Byte)
        F_II = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineInverno.Substring(0, 2), Byte)
        F_IE = CType(Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineInverno.Substring(3, 2), Byte)

        ' Eight bytes follow: summer start day and month, summer end day and month, then winter
        ' start day and month, and winter end day and month.
        DatiTX.Add(D_II)
        DatiTX.Add(M_II)
        DatiTX.Add(D_IE)
        DatiTX.Add(M_IE)

        DatiTX.Add(I_II)
        DatiTX.Add(I_IE)
        DatiTX.Add(F_II)
        DatiTX.Add(F_IE)

        ' OffsetTemp goes through Inv_Complemento2_1Byte_Dec and is added as a single byte.
        DatiTX.Add(Inv_Complemento2_1Byte_Dec(Form1.DatabaseDataSet.TabMasterBririzo(0).OffsetTemp))

        ' Scaling by 100 keeps two decimals as an integer; for example, 9.59 becomes 959 in 3
        ' bytes. Rendimento is scaled the same way but takes 2 bytes.
        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).PotereCalorifico * 100, 3)
        LoadNumeric(Form1.DatabaseDataSet.TabMasterBririzo(0).Rendimento * 100, 2)

        DatiTX.Add(Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate)

        'RS485
        DatiTX.Add(Form1.DatabaseDataSet.TabMasterBririzo(0).RS485)

        ' Either failed send jumps to Err, so the database is not written and the state is not
        ' read.
        If Not SendCommand(0, 36, False, True) Then GoTo Err

        DatiTX.Add(2)

        If Not SendCommand(0, 35, False, True) Then GoTo Err

        ' If saving fails, the message includes the exception text, and the jump to A1 skips the
        ' combo reload, the firmware check, the state refresh and the Chiamata call.
        Try
            Ins_ConfigMaster_DB()
        Catch
            CursorOFF(True, True)
            MsgBox(QWE(81) & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            GoTo A1
        End Try

        'Lettura e caricamento in memoria dati nel Combo
        LoadDataCS()

        'Verifica aggiornamento Firmware
        UpdateXML(1, 2, Nothing, Nothing)

        ' Command 41 reads the live state. If it fails, the labels are blanked so that no stale
        ' values stay visible, and this is not treated as an error.
        If SendCommand(0, 41, False, False) Then
            StateView()
        Else
            L0.Text = ""
            L1.Text = ""
            L2.Text = ""
            L3.Text = ""
            L4.Text = ""
            L5.Text = ""
            L5.BackColor = Color.White
            LabelDataOraScheda.Text = ""
        End If

        FlashBorder(GroupBox1, "Lime", 5, 0.5D)

        CursorOFF(True, True)

        Chiamata(110, "")

        GoTo A1
' Reached only from a failed send; after the message, execution falls through to A1 to restore the
' form.
Err:    CursorOFF(True, True)

        ShowMsgBoxError(QWE(38))

A1:     Panel5.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' The flag marks this assignment as coming from the timer, so DTP_DataOra_PC_ValueChanged
    ''' keeps the clock running.
    ''' </summary>
    Private Sub TimerDataOra_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDataOra.Tick
        InModificaD_H = True
        DTP_DataOra_PC.Value = Now
        InModificaD_H = False
    End Sub

    Private Sub DTP_DataOra_PC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_DataOra_PC.ValueChanged
        ' A user edit freezes the live clock so the chosen time can be sent. Refresh is enabled
        ' only while the clock is stopped.
        If Not InModificaD_H Then TimerDataOra.Enabled = False
        Button_Refresh.Enabled = Not TimerDataOra.Enabled
    End Sub

    ''' <summary>
    ''' Puts the picker back on the current time and resumes live updates.
    ''' </summary>
    Private Sub Button_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Refresh.Click
        DTP_DataOra_PC.Value = Now
        TimerDataOra.Enabled = True
    End Sub

    Private Sub DTP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_IE.ValueChanged, DTP_FI.ValueChanged, DTP_FE.ValueChanged, DTP_II.ValueChanged
        ' A late-bound name is cut after its first four characters, so "DTP_IE" gives "IE".
        ' Changing a date picker hides its matching Label_H_ label.
        Select Case sender.name.substring(4)
            Case "IE"
                If Label_H_IE.Visible Then Label_H_IE.Visible = False
            Case "FE"
                If Label_H_FE.Visible Then Label_H_FE.Visible = False
            Case "II"
                If Label_H_II.Visible Then Label_H_II.Visible = False
            Case "FI"
                If Label_H_FI.Visible Then Label_H_FI.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Pads a short reply to 32 bytes so that missing fields read as zero instead of throwing.
    ''' Layout: bytes 8–12 are year, month, day, hour and minute; 13–14 hold the external
    ''' temperature; 15 holds flags; 16–27 hold four 3-byte counters; 30 holds a level; 31 holds a
    ''' decimal part.
    ''' </summary>
    Private Sub StateView()
        Dim MstBuffer() As Byte

        MstBuffer = DatiRX(0)

        If MstBuffer.Length < 32 Then
            ReDim Preserve MstBuffer(31)
        End If

        Dim LTE As Byte = MstBuffer(8)
        Dim LTM As Byte = MstBuffer(9)
        Dim LTG As Byte = MstBuffer(10)
        Dim LTO As Byte = MstBuffer(11)
        Dim LTMi As Byte = MstBuffer(12)

        Dim IndiceK As Byte

        ' Shown as dd/mm/yyyy hh:mm; the year comes from GetYear with the two-digit year byte.
        LabelDataOraScheda.Text = Format(LTG, "00") & "/" & Format(LTM, "00") & "/" & GetYear(LTE, True) & " " & Format(LTO, "00") & ":" & Format(LTMi, "00")


        'Sonda Ext
        If Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt = 1 Then
            ' The low-byte-first value &H7FFF (bytes FF 7F) marks an unavailable reading and shows
            ' QWE(82). Any other value is converted by ConvTemp.
            If MstBuffer(13) + MstBuffer(14) * 256 = &H7FFF Then L0.Text = QWE(82) Else L0.Text = ConvTemp(MstBuffer(13), MstBuffer(14), 65535)
        Else
            L0.Text = QWE(83)
        End If


        'Sonda IN

        If MstBuffer(15) And 16 Then
            ' Bit 4 (value 16) of flag byte 15 chooses between the two state texts.
            L5.Text = QWE(287)
        Else
            L5.Text = QWE(288)
        End If

        ' Bit 5 (value 32) paints L5 khaki, the same colour BF_OpenClose_Click uses while a timed
        ' forcing is active.
        If MstBuffer(15) And 32 Then
            L5.BackColor = Color.Khaki
        Else
            L5.BackColor = Color.White
        End If


        ' Bits 0–3 of the stored IO mask enable inputs 1–4; a cleared bit blanks that input's
        ' label.
        IndiceK = Form1.DatabaseDataSet.TabMasterBririzo(0).IO

        ' Inputs 1 and 2 are refreshed only when Livello is below 3; otherwise L1 and L2 keep
        ' their earlier text.
        If Livello < 3 Then

            If IndiceK And 1 Then
                ' A 3-byte low-first counter; for example, 10, 39, 0 gives 10 + 39 × 256 = 10000.
                L1.Text = CStr(MstBuffer(16) + MstBuffer(17) * 256 + MstBuffer(18) * 65536)

                ' Byte 31 adds a decimal part only when it is below 100. With NumLitri1 = 0, 7
                ' becomes ",07". With NumLitri1 = 1, 47 \ 10 becomes ",4". Other NumLitri1 values
                ' add nothing.
                If MstBuffer(31) < 100 Then
                    Select Case Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri1
                        Case 0
                            L1.Text &= "," & Format(MstBuffer(31), "00")
                        Case 1
                            L1.Text &= "," & MstBuffer(31) \ 10
                    End Select
                End If


            Else
                L1.Text = ""
            End If


            If IndiceK And 2 Then
                L2.Text = CStr(MstBuffer(19) + MstBuffer(20) * 256 + MstBuffer(21) * 65536)
            Else
                L2.Text = ""
            End If
        End If

        If IndiceK And 4 Then
            L3.Text = CStr(MstBuffer(22) + MstBuffer(23) * 256 + MstBuffer(24) * 65536)
        Else
            L3.Text = ""
        End If

        If IndiceK And 8 Then
            L4.Text = CStr(MstBuffer(25) + MstBuffer(26) * 256 + MstBuffer(27) * 65536)
        Else
            L4.Text = ""
        End If

        Dim outbuff1 As Byte = MstBuffer(30)
        ' Scales 0–31 to a percentage; for example, 16 / 31 × 100 = 51.6, which CInt rounds to 52.
        ' Values above 31 show "---".
        If outbuff1 <= 31 Then Label27.Text = CInt(outbuff1 / 31 * 100) Else Label27.Text = "---"

    End Sub

    ''' <summary>
    ''' Sends the picker's date and time with a two-digit year (2024 becomes 24) and zero seconds.
    ''' It then calls Chiamata with the sent time and reads the state back, so the board clock label
    ''' shows the new time. Either failure ends at Err with QWE(84).
    ''' </summary>
    Private Sub ButtonClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClock.Click
        Dim G, M As Byte
        Dim A, O, STA, MI As Byte
        Dim INDCS As Integer

        If MATRICOLA_MASTER = "" Then Exit Sub
        NoClose = True
        Panel5.Enabled = False
        CursorON(True, "")

        G = 0 : M = 0 : A = 0 : O = 0 : MI = 0 : STA = 0
        A = CByte(DTP_DataOra_PC.Value.Year Mod 100)
        M = CByte(DTP_DataOra_PC.Value.Month)
        G = CByte(DTP_DataOra_PC.Value.Day)
        O = CByte(DTP_DataOra_PC.Value.Hour)
        MI = CByte(DTP_DataOra_PC.Value.Minute)

        If Not SincronizzaOrologio(A, M, G, O, MI, 0) Then GoTo Err

        Chiamata(270, DTP_DataOra_PC.Value)

        If SendCommand(0, 41, False, False) Then
            StateView()
            FlashControl(LabelDataOraScheda, "Lime", 0.5D)
            CursorOFF(True, True)
        Else
            GoTo Err
        End If
        GoTo A1
Err:    CursorOFF(True, True)

        ShowMsgBoxError(QWE(84))

A1:     Panel5.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Locks every editing control. ButtonReset stays usable outside edit mode only when RS485 is
    ''' not set to Off.
    ''' </summary>
    Private Sub DisableModifica()

        SondaExtLed.Enabled = False
        InLed1.Enabled = False
        InLed2.Enabled = False
        InLed3.Enabled = False
        InLed4.Enabled = False
        OutLed.Enabled = False
        SmsLed.Enabled = False
        ConsumiLed.Enabled = False
        DomainUpDown1.Enabled = False
        DomainUpDown2.Enabled = False
        DomainUpDown3.Enabled = False
        DomainUpDown4.Enabled = False

        DUP_Stagione.Enabled = False

        CheckBoxSA.Enabled = False
        CheckBoxOA.Enabled = False

        DTP_II.Enabled = False
        DTP_FI.Enabled = False
        DTP_IE.Enabled = False
        DTP_FE.Enabled = False

        NUD_OFFSET_Temp.Enabled = False

        RB_RS232_Jalnelor.Enabled = False
        RB_RS232_Mbus.Enabled = False

        NUD_PC.Enabled = False
        NUD_R.Enabled = False

        RB_485_Master.Enabled = False
        RB_485_Slave.Enabled = False
        RB_485_Off.Enabled = False
        DUD_BR.Enabled = False
        DUD_BR2.Enabled = False

        CheckBoxM.Enabled = False

        ButtonReset.Enabled = Not RB_485_Off.Checked

    End Sub

    ''' <summary>
    ''' Dependent fields open only if their led is Lime, and the season selector opens only when
    ''' CheckBoxSA is unchecked. The RS232 choices need Livello below 3, and reset is disabled while
    ''' editing.
    ''' </summary>
    Private Sub EnableModifica()

        SondaExtLed.Enabled = True
        InLed1.Enabled = True
        InLed2.Enabled = True
        InLed3.Enabled = True
        InLed4.Enabled = True
        OutLed.Enabled = True
        SmsLed.Enabled = True
        ConsumiLed.Enabled = True
        If InLed1.BackColor = Color.Lime Then DomainUpDown1.Enabled = True
        If InLed2.BackColor = Color.Lime Then DomainUpDown2.Enabled = True
        If InLed3.BackColor = Color.Lime Then DomainUpDown3.Enabled = True
        If InLed4.BackColor = Color.Lime Then DomainUpDown4.Enabled = True

        If SondaExtLed.BackColor = Color.Lime Then NUD_OFFSET_Temp.Enabled = True

        If Not CheckBoxSA.Checked Then DUP_Stagione.Enabled = True

        CheckBoxSA.Enabled = True
        CheckBoxOA.Enabled = True

        DTP_II.Enabled = True
        DTP_FI.Enabled = True
        DTP_IE.Enabled = True
        DTP_FE.Enabled = True

        If Livello < 3 Then
            RB_RS232_Jalnelor.Enabled = True
            RB_RS232_Mbus.Enabled = True
        End If

        NUD_PC.Enabled = True
        NUD_R.Enabled = True

        RB_485_Master.Enabled = True
        RB_485_Slave.Enabled = True
        RB_485_Off.Enabled = True
        DUD_BR.Enabled = Not RB_485_Off.Checked
        DUD_BR2.Enabled = Not RB_485_Off.Checked

        CheckBoxM.Enabled = True

        ButtonReset.Enabled = False

    End Sub

    Private Sub RB_485_Master_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_485_Master.CheckedChanged, RB_485_Slave.CheckedChanged, RB_485_Off.CheckedChanged
        ' Not binds tighter than And, so the baud fields are editable only in edit mode with RS485
        ' not Off.
        DUD_BR.Enabled = Not RB_485_Off.Checked And InModifica
        DUD_BR2.Enabled = Not RB_485_Off.Checked And InModifica
    End Sub

    Private Sub CheckBoxSA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSA.CheckedChanged
        ' The season selector is editable only in edit mode when CheckBoxSA is unchecked.
        DUP_Stagione.Enabled = Not CheckBoxSA.Checked And InModifica
    End Sub

    ''' <summary>
    ''' Called with False while a forcing is sent and with no argument afterwards, which re-enables
    ''' the controls.
    ''' </summary>
    Private Sub EnableForz(Optional ByVal P As Boolean = True)
        BF_Stop.Enabled = P
        FS.Enabled = P
        BF_Start.Enabled = P
        DTP1.Enabled = P
    End Sub

    Private Sub BL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutLed.Click, SmsLed.Click, InLed4.Click, InLed3.Click, InLed2.Click, InLed1.Click, SondaExtLed.Click, ConsumiLed.Click

        ' Toggles between DarkGreen and Lime, with Lime meaning active; any other colour becomes
        ' DarkGreen. For the leds that BL_BackColorChanged handles, this click then drives their
        ' dependent control.
        If CType(sender.backcolor, Color) = Color.DarkGreen Then
            sender.backcolor = Color.Lime
        Else
            sender.backcolor = Color.DarkGreen
        End If

    End Sub

    Private Sub BL_BackColorChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SmsLed.BackColorChanged, InLed4.BackColorChanged, InLed3.BackColorChanged, InLed2.BackColorChanged, InLed1.BackColorChanged, SondaExtLed.BackColorChanged
        ' Outside edit mode, colour changes leave the dependent controls as they are.
        If Not InModifica Then Exit Sub
        Dim R As Boolean = CType(sender.backcolor, Color) = Color.Lime

        Select Case sender.name
            Case "SondaExtLed"
                NUD_OFFSET_Temp.Enabled = R
            Case "InLed1"
                DomainUpDown1.Enabled = R
            Case "InLed2"
                DomainUpDown2.Enabled = R
            Case "InLed3"
                DomainUpDown3.Enabled = R
            Case "InLed4"
                DomainUpDown4.Enabled = R
        End Select

    End Sub

    ''' <summary>
    ''' After confirmation, sends the byte 4 and the master serial as command 66. Only on success
    ''' are the Modbus slave rows deleted in the database, both in-memory copies cleared, and the
    ''' Modbus variable fields blanked and written back.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        If MATRICOLA_MASTER = "" Then Exit Sub
        If MsgBox(QWE(391), CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, MsgBoxStyle)) <> MsgBoxResult.Yes Then Exit Sub
        NoClose = True
        Panel5.Enabled = False
        CursorON(True, "")

        DatiTX.Add(4)
        LoadString(MATRICOLA_MASTER, 7)

        If SendCommand(0, 66, False, False) Then

            ' DeleteAll empties the stored table, and the two Clear calls empty Form1's copy and
            ' this form's copy.
            Form1.TabModbusSlaveTableAdapter.DeleteAll()
            Form1.DatabaseDataSet.TabModbusSlave.Clear()
            DatabaseDataSet.TabModbusSlave.Clear()

            For c As Integer = 0 To Form1.DatabaseDataSet.TabModbus.Rows.Count - 1
                Form1.DatabaseDataSet.TabModbus(c).IndVariabile = ""
                Form1.DatabaseDataSet.TabModbus(c).Valore = ""
                Form1.DatabaseDataSet.TabModbus(c).Min = ""
                Form1.DatabaseDataSet.TabModbus(c).Max = ""
                Form1.DatabaseDataSet.TabModbus(c).Note = ""
            Next

            Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)

            FlashBorder(ButtonReset, "Lime", 5, 0.5D)

            CursorOFF(True, False)

        Else
            CursorOFF(True, False)
            ShowMsgBoxError(Nothing)

        End If
        Panel5.Enabled = True
        NoClose = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MATRICOLA_MASTER = "" Then Exit Sub
        If MsgBox(QWE(391), CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, MsgBoxStyle)) <> MsgBoxResult.Yes Then Exit Sub
        NoClose = True
        Panel5.Enabled = False
        CursorON(True, "")
        ' Passes &HFF as the fourth argument, where BF_OpenClose_Click passes 1.
        If AttivaForzatura(0, 0, 0, &HFF, 0, 0) Then
            CursorOFF(True, False)
            FlashBorder(Button1, "Lime", 5, 0.5D)
        Else
            CursorOFF(True, False)
            ShowMsgBoxError(Nothing)
        End If
        Panel5.Enabled = True
        NoClose = False
    End Sub

    Private Sub BF_OpenClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_Stop.Click, BF_Start.Click
        Dim R As Long = 0
        If sender.name <> "BF_Stop" Then
            ' Duration in seconds from the DTP1 time; for example, 01:30:15 gives 3600 + 1800 + 15
            ' = 5415. Start rejects zero, while Stop always sends 0.
            R = DTP1.Value.Hour * 3600 + DTP1.Value.Minute * 60 + DTP1.Value.Second
            If R = 0 Then MsgBox(QWE(85), MsgBoxStyle.Critical) : Exit Sub
        End If
        NoClose = True

        EnableForz(False)
        ' A SelectedIndex of -1 fails this conversion.
        Dim ST As Byte = CByte(FS.SelectedIndex)

        If AttivaForzatura(0, 0, 0, 1, ST, R) Then

            ' A timed forcing keeps L5 khaki until TimerForzatura fires; 5415 s gives an interval
            ' of 5,415,000 ms. Stop clears the colour at once.
            If R > 0 Then
                L5.BackColor = Color.Khaki
                TimerForzatura.Interval = R * 1000
                TimerForzatura.Enabled = True
            Else
                L5.BackColor = Color.White
                TimerForzatura.Enabled = False
            End If

        Else
            ShowMsgBoxError(QWE(86))
        End If

        EnableForz(True)
        NoClose = False
    End Sub

    Private Sub TimerForzatura_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerForzatura.Tick
        ' Fires once: the timer turns itself off and resets the colour.
        TimerForzatura.Enabled = False
        L5.BackColor = Color.White
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        'Seleziona tutti i check del DataGridView
        For i As Integer = 1 To DGV_Forz.Rows.Count
            ' Rows are indexed from 0, hence i - 1; every row's Col_Check follows CheckBox2.
            DGV_Forz.Item("Col_Check", i - 1).Value = CheckBox2.Checked
        Next
    End Sub

    Private Sub DGV_Forz_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_Forz.SelectionChanged
        ' Clearing on each change keeps rows from ever showing as selected.
        DGV_Forz.ClearSelection()
    End Sub


End Class
