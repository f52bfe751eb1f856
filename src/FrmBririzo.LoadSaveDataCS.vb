' Moves the master configuration between the first row of TabMasterBririzo and the form's
' controls, and lets the user edit, cancel, save or re-read it from the device. LoadDataCS unpacks
' the IO and SMSKronos bit bytes into LED colours, check boxes and radio buttons, and SaveDataCS
' packs them back, so each LED's Lime or DarkGreen colour is the only place that state lives
' between the two calls. ButtonM starts an edit. ButtonS checks CheckRed and CheckData before
' saving, and ButtonA reloads the row to discard edits. ButtonL fetches a full frame from the
' device, Ins_ConfigMaster_DB stores and refills the table, and LoadDataCS then shows the fresh
' row.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the first TabMasterBririzo row into the controls. On any error it reports and closes
    ''' the form.
    ''' </summary>
    Private Sub LoadDataCS()
        On Error GoTo Err_

        ' IO byte layout: bits 0 to 3 drive InLed1 to InLed4 and bit 4 drives OutLed, so IO = &H13
        ' lights InLed1, InLed2 and OutLed.
        Dim DatoByteIN As Byte

        Dim DatoByteRegistroMaster As Byte
        Dim DatoByteMessaggiSMS As Byte

        ' Every read goes through row 0 only, so an empty table fails here and jumps to Err_.
        DatoByteIN = Form1.DatabaseDataSet.TabMasterBririzo(0).IO
        ' SMSKronos layout: bit 0 SmsLed, bit 1 CheckBoxM, bit 2 CheckBoxSA, bit 3 RS232 mode, bit
        ' 4 CheckBoxOA, bit 5 ConsumiLed.
        DatoByteMessaggiSMS = Form1.DatabaseDataSet.TabMasterBririzo(0).SMSKronos


        ''' INPUT E ABILITAZIONI
        If Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt = 1 Then
            SondaExtLed.BackColor = Color.Lime
        Else
            SondaExtLed.BackColor = Color.DarkGreen
        End If
        If ((DatoByteIN) And &H1) > 0 Then
            InLed1.BackColor = Color.Lime
        Else
            InLed1.BackColor = Color.DarkGreen
        End If
        If ((DatoByteIN) And &H2) > 0 Then
            InLed2.BackColor = Color.Lime
        Else
            InLed2.BackColor = Color.DarkGreen
        End If
        If ((DatoByteIN) And &H4) > 0 Then
            InLed3.BackColor = Color.Lime
        Else
            InLed3.BackColor = Color.DarkGreen
        End If
        If ((DatoByteIN) And &H8) > 0 Then
            InLed4.BackColor = Color.Lime
        Else
            InLed4.BackColor = Color.DarkGreen
        End If

        If ((DatoByteIN) And &H10) > 0 Then
            OutLed.BackColor = Color.Lime
        Else
            OutLed.BackColor = Color.DarkGreen
        End If

        ''' MESSAGGI
        If ((DatoByteMessaggiSMS) And &H1) > 0 Then
            SmsLed.BackColor = Color.Lime
        Else
            SmsLed.BackColor = Color.DarkGreen
        End If

        ''' REGISTRO MASTER 
        If ((DatoByteMessaggiSMS) And &H2) > 0 Then
            CheckBoxM.Checked = True
        Else
            CheckBoxM.Checked = False
        End If
        If ((DatoByteMessaggiSMS) And &H4) > 0 Then
            CheckBoxSA.Checked = True
        Else
            CheckBoxSA.Checked = False
        End If
        If ((DatoByteMessaggiSMS) And &H8) > 0 Then
            RB_RS232_Jalnelor.Checked = True
        Else
            ' A clear bit 3 selects the Mbus button, so one of the two RS232 options is always
            ' checked after a load.
            RB_RS232_Mbus.Checked = True
        End If
        If ((DatoByteMessaggiSMS) And &H10) > 0 Then
            CheckBoxOA.Checked = True
        Else
            CheckBoxOA.Checked = False
        End If
        If ((DatoByteMessaggiSMS) And &H20) > 0 Then
            ' While the ConsumiLed bit is set, ButtonLCI and ButtonLSC are hidden. SaveDataCS
            ' repeats the same rule from the LED colour.
            ConsumiLed.BackColor = Color.Lime
            ButtonLCI.Visible = False
            ButtonLSC.Visible = False
        Else
            ConsumiLed.BackColor = Color.DarkGreen
            ButtonLCI.Visible = True
            ButtonLSC.Visible = True
        End If

        CC(DomainUpDown1, Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri1)
        CC(DomainUpDown2, Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri2)
        CC(DomainUpDown3, Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri3)
        CC(DomainUpDown4, Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri4)
        CC(DUP_Stagione, Form1.DatabaseDataSet.TabMasterBririzo(0).Stagione)
        CC(NUD_OFFSET_Temp, Form1.DatabaseDataSet.TabMasterBririzo(0).OffsetTemp)

        ' Each date picker is paired with its Label_H_ label, and CheckRed blocks saving while any
        ' of those labels is visible.
        SetDTP(DTP_IE, Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioEstate, Label_H_IE)
        SetDTP(DTP_FE, Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineEstate, Label_H_FE)
        SetDTP(DTP_II, Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioInverno, Label_H_II)
        SetDTP(DTP_FI, Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineInverno, Label_H_FI)

        CC(NUD_PC, Form1.DatabaseDataSet.TabMasterBririzo(0).PotereCalorifico)
        CC(NUD_R, Form1.DatabaseDataSet.TabMasterBririzo(0).Rendimento)

        ' The RS485 and baud-rate controls are touched only when M701 is True. Otherwise they keep
        ' whatever they already showed.
        If (M701 = True) Then
            DatoByteRegistroMaster = Form1.DatabaseDataSet.TabMasterBririzo(0).RS485
            'Abilita 485 
            Select Case DatoByteRegistroMaster Mod (16)
                Case 0
                    RB_485_Off.Checked = True
                Case 1
                    RB_485_Master.Checked = True
                Case 2
                    RB_485_Slave.Checked = True
                Case Else
                    RB_485_Off.Checked = True
            End Select

            Select Case DatoByteRegistroMaster \ 16
                Case 0
                    DUD_BR2.SelectedItem = ("N, 8, 1")
                Case 1
                    DUD_BR2.SelectedItem = ("E, 8, 1")
                Case 2
                    DUD_BR2.SelectedItem = ("N, 8, 2")
                Case Else
                    DUD_BR2.SelectedItem = ("N, 8, 1")
            End Select

            'Baudrate 1 = 2400, 2 = 4800, 3 = 9600, 4 = 19200, 5 = 38400, 6 = 57600, 7 = 115200 
            Select Case Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate
                Case 1
                    DUD_BR.SelectedItem = ("2400")
                Case 2
                    DUD_BR.SelectedItem = ("4800")
                Case 3
                    DUD_BR.SelectedItem = ("9600")
                Case 4
                    DUD_BR.SelectedItem = ("19200")
                Case 5
                    DUD_BR.SelectedItem = ("38400")
                Case 6
                    DUD_BR.SelectedItem = ("57600")
                Case 7
                    DUD_BR.SelectedItem = ("115200")
                Case Else
                    DUD_BR.SelectedItem = ("9600")
            End Select

            ' Reset is allowed only while RS485 is not Off, judged from the radio button just set
            ' above.
            If RB_485_Off.Checked Then
                ButtonReset.Enabled = False
            Else
                ButtonReset.Enabled = True
            End If
        End If

        Exit Sub
Err_:
        ErrorDB("")
        Close()
    End Sub

    Private Sub SaveDataCS()
        On Error GoTo Err_

        ' DatoByteIN carries only the SondaExt flag (1 or 0), while DatoByteOUT rebuilds the IO
        ' byte with the same bit layout LoadDataCS reads.
        Dim DatoByteIN, DatoByteOUT As Byte

        Dim DatoByteMessaggiSMS As Byte
        Dim RS485_0, RS485_1 As Byte


        ''' INPUT E ABILITAZIONI
        If SondaExtLed.BackColor = Color.Lime Then DatoByteIN = &H1
        ' Each LED's colour is the saved state. Only Lime sets the bit, and any other colour
        ' leaves it 0.
        If InLed1.BackColor = Color.Lime Then DatoByteOUT = (DatoByteOUT) Or &H1
        If InLed2.BackColor = Color.Lime Then DatoByteOUT = (DatoByteOUT) Or &H2
        If InLed3.BackColor = Color.Lime Then DatoByteOUT = (DatoByteOUT) Or &H4
        If InLed4.BackColor = Color.Lime Then DatoByteOUT = (DatoByteOUT) Or &H8

        If OutLed.BackColor = Color.Lime Then DatoByteOUT = (DatoByteOUT) Or &H10


        ''' MESSAGGI
        If SmsLed.BackColor = Color.Lime Then DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H1

        ''' REGISTRO MASTER 
        If CheckBoxM.Checked = True Then DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H2
        If CheckBoxSA.Checked = True Then DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H4
        ' Only the Jalnelor button sets bit 3. The Mbus choice is stored as a clear bit, which
        ' LoadDataCS maps back to Mbus.
        If RB_RS232_Jalnelor.Checked = True Then DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H8
        If CheckBoxOA.Checked = True Then DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H10
        If ConsumiLed.BackColor = Color.Lime Then
            DatoByteMessaggiSMS = (DatoByteMessaggiSMS) Or &H20
            ButtonLCI.Visible = False
            ButtonLSC.Visible = False
        Else
            ButtonLCI.Visible = True
            ButtonLSC.Visible = True
        End If

        Form1.DatabaseDataSet.TabMasterBririzo(0).SondaExt = DatoByteIN
        Form1.DatabaseDataSet.TabMasterBririzo(0).IO = DatoByteOUT
        ' The list-type values are stored as SelectedIndex, so the item positions in these
        ' controls must match the stored codes.
        Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri1 = DomainUpDown1.SelectedIndex
        Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri2 = DomainUpDown2.SelectedIndex
        Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri3 = DomainUpDown3.SelectedIndex
        Form1.DatabaseDataSet.TabMasterBririzo(0).NumLitri4 = DomainUpDown4.SelectedIndex
        Form1.DatabaseDataSet.TabMasterBririzo(0).SMSKronos = DatoByteMessaggiSMS
        Form1.DatabaseDataSet.TabMasterBririzo(0).Stagione = DUP_Stagione.SelectedIndex
        Form1.DatabaseDataSet.TabMasterBririzo(0).OffsetTemp = NUD_OFFSET_Temp.Value

        Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioEstate = DTP_IE.Value
        Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineEstate = DTP_FE.Value
        Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioInverno = DTP_II.Value
        Form1.DatabaseDataSet.TabMasterBririzo(0).DataFineInverno = DTP_FI.Value

        Form1.DatabaseDataSet.TabMasterBririzo(0).PotereCalorifico = NUD_PC.Value
        Form1.DatabaseDataSet.TabMasterBririzo(0).Rendimento = NUD_R.Value

        If (M701 = True) Then
            ' Both nibbles start at 0, so Off and "N, 8, 1" are what any unmatched selection saves
            ' as.
            RS485_0 = 0
            RS485_1 = 0
            'Abilita 485 
            If RB_485_Master.Checked = True Then
                RS485_0 = 1
            ElseIf RB_485_Slave.Checked = True Then
                RS485_0 = 2
            End If

            If DUD_BR2.SelectedItem = ("E, 8, 1") Then
                RS485_1 = 1
            ElseIf DUD_BR2.SelectedItem = ("N, 8, 2") Then
                RS485_1 = 2
            End If

            ' The role and framing are recombined into one byte. Slave with "N, 8, 2" gives 2 Or
            ' (2 << 4) = 34.
            Form1.DatabaseDataSet.TabMasterBririzo(0).RS485 = RS485_0 Or (RS485_1 << 4)

            ' BaudRate is coded 1 to 7 as in LoadDataCS, and a selection matching no case leaves
            ' the stored BaudRate unchanged.
            Select Case DUD_BR.SelectedItem
                Case (2400)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 1
                Case (4800)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 2
                Case (9600)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 3
                Case (19200)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 4
                Case (38400)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 5
                Case (57600)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 6
                Case (115200)
                    Form1.DatabaseDataSet.TabMasterBririzo(0).BaudRate = 7
            End Select

        End If

        ' The edited row reaches the database only here. Every earlier assignment changes just the
        ' in-memory DataSet.
        Form1.TabMasterBririzoTableAdapter.Update(Form1.DatabaseDataSet.TabMasterBririzo)

        Exit Sub
Err_:
        ErrorDB("")
        Close()
    End Sub

    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click
        ' InModifica marks an edit in progress. It stays set until ButtonA or ButtonS clears it.
        InModifica = True
        ButtonM.Enabled = False
        ButtonL.Enabled = False
        ButtonI.Enabled = False
        ButtonA.Enabled = True
        ButtonS.Enabled = True

        EnableModifica()

        'Ferma Forzatura
        EnableForz(False)
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        InModifica = False
        ButtonM.Enabled = True
        ButtonL.Enabled = True
        ButtonI.Enabled = True
        ButtonA.Enabled = False
        ButtonS.Enabled = False

        DisableModifica()
        ' Reloading from the unchanged DataSet row puts back every control the user edited, which
        ' is how the cancel discards changes.
        LoadDataCS()

        'Abilita Forzatura
        EnableForz(OutLed.BackColor = Color.Lime)
    End Sub

    '''''''''''''''''''''''''''''''''''''' 
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        ' CheckRed runs first, so a save with any field flagged red or any date label showing does
        ' nothing and leaves the form in edit mode.
        If CheckRed() Then Exit Sub

        ' CheckData receives the winter start and end and then the summer start and end. A failure
        ' shows message 80 and also keeps edit mode.
        If Not CheckData(DTP_II.Value, DTP_FI.Value, DTP_IE.Value, DTP_FE.Value) Then
            MsgBox(SetMenu.QWE(80), MsgBoxStyle.Critical)
            Exit Sub
        End If

        InModifica = False

        ButtonM.Enabled = True
        ButtonL.Enabled = True
        ButtonI.Enabled = True
        ButtonA.Enabled = False
        ButtonS.Enabled = False

        DisableModifica()
        ' DisableModifica runs before SaveDataCS. If the save fails, SaveDataCS reports and closes
        ' the form.
        SaveDataCS()

        'Abilita Forzatura

        EnableForz(OutLed.BackColor = Color.Lime)
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''
    Sub Ins_ConfigMaster_DB()
        On Error GoTo Err_

        Dim Dato1, DatoByteMessaggiSMS, Dato4 As Byte
        Dim DatoByteMaster1, DatoByteMaster2 As Byte
        Dim DatoLongMaster1 As Integer
        Dim DatoSingle1, DatoSingle2, DatoSingle3 As Decimal
        Dim NumLitri1, NumLitri2, NumLitri3, NumLitri4 As Byte
        Dim Stagione As Byte
        Dim MasterCorrente As Byte
        Dim Descrizione, NumeroCasa, NumeroSMS1, NumeroSMS2, SondaEstera As String
        Dim DataFineEstate, DataInizioEstate, DataFineInverno, DataInizioInverno As String


        Dim a_data() As Byte

        ' The reply frame is padded with zero bytes to 110 so that every fixed offset below can be
        ' read even from a short frame.
        a_data = CType(DatiRX(0), Byte())
        If a_data.Length < 110 Then ReDim Preserve a_data(109)

        ' Frame layout: bytes 0 to 6 hold the description, and bytes 7 and 8 hold a little-endian
        ' 16-bit value. For example, 7 = &H10 and 8 = &H27 give 16 + 39 × 256 = 10000.
        Descrizione = VettByte_to_String(a_data, 0, 7)
        DatoLongMaster1 = (CInt(a_data(7))) + (CInt(a_data(8)) * 256)

        DatoByteMaster1 = a_data(9)
        DatoByteMaster2 = a_data(10)
        Dato4 = a_data(11)

        ' Byte 11 packs four 2-bit litre settings, lowest bits first. For example, &HE4 (11100100)
        ' gives NumLitri1 = 0, NumLitri2 = 1, NumLitri3 = 2 and NumLitri4 = 3.
        NumLitri1 = Dato4 And &H3
        NumLitri2 = (Dato4 >> 2) And &H3
        NumLitri3 = (Dato4 >> 4) And &H3
        NumLitri4 = (Dato4 >> 6) And &H3

        '' Lettura Dati Master
        NumeroCasa = VettByte_to_String(a_data, 12, 20)
        NumeroSMS1 = VettByte_to_String(a_data, 32, 20)
        NumeroSMS2 = VettByte_to_String(a_data, 52, 20)
        SondaEstera = VettByte_to_String(a_data, 72, 20)

        DatoByteMessaggiSMS = a_data(92)

        Stagione = a_data(93)

        ' Bytes 94 to 101 form four date strings, each made of two bytes formatted as two digits
        ' and joined by "/". For example, 31 and 8 give "31/08".
        DataFineEstate = CStr(Format(a_data(94), "00")) & "/" & CStr(Format(a_data(95), "00"))
        DataInizioEstate = CStr(Format(a_data(96), "00")) & "/" & CStr(Format(a_data(97), "00"))
        DataFineInverno = CStr(Format(a_data(98), "00")) & "/" & CStr(Format(a_data(99), "00"))
        DataInizioInverno = CStr(Format(a_data(100), "00")) & "/" & CStr(Format(a_data(101), "00"))

        DatoSingle3 = Complemento2_1Byte_Dec(a_data(102))
        ' Lettura ENERGIA

        DatoSingle1 = ((CInt(a_data(103))) + (CInt(a_data(104)) * 256) + (CInt(a_data(105)) * 65536)) / 100
        ' Bytes 106 and 107 are a 16-bit value, also scaled by 1/100.
        DatoSingle2 = ((CInt(a_data(106))) + (CInt(a_data(107)) * 256)) / 100


        Dato1 = a_data(108)
        MasterCorrente = a_data(109)

        ' The installation's IDMaster selects the row to overwrite, and IndModbusSlave is passed
        ' through from the current row so it is kept.
        Form1.TabMasterBririzoTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, CShort(DatoByteMaster1), CShort(DatoByteMaster2), CShort(DatoByteMessaggiSMS), CShort(Stagione), DataFineEstate, DataInizioEstate, DataFineInverno, DataInizioInverno, CShort(NumLitri1), CShort(NumLitri2), CShort(NumLitri3), CShort(NumLitri4), NumeroCasa, NumeroSMS1, NumeroSMS2, SondaEstera, CLng(DatoLongMaster1), CSng(DatoSingle3), CSng(DatoSingle1), CSng(DatoSingle2), Dato1, MasterCorrente, Form1.DatabaseDataSet.TabMasterBririzo(0).IndModbusSlave, Form1.DatabaseDataSet.TabInstallazione(0).IDMaster)

        ' The table is refilled so the DataSet row matches what was just written, ready for
        ' LoadDataCS.
        Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)

        Exit Sub
Err_:
        ' The error is raised again rather than handled, so the caller's Try/Catch in
        ' ButtonL_Click shows message 81 with its description.
        Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub

    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        ' Nothing happens until a master serial number is known.
        If MATRICOLA_MASTER = "" Then Exit Sub
        ' NoClose and the disabled Panel5 hold the form open and block input during the exchange.
        ' Both are restored at Fine on every path.
        NoClose = True
        Panel5.Enabled = False
        CursorON(True, SetMenu.QWE(29))

        ' The command byte is queued in DatiTX before SendCommand, which is called with the
        ' matching reply type.
        DatiTX.Add(CByte(TypeCommand.RCOMPLETO))

        If SendCommand(0, TypeCommand.ASCOMPLETO, False, True) Then
            Try
                Ins_ConfigMaster_DB()
            Catch
                CursorOFF(True, True)
                MsgBox(SetMenu.QWE(81) & vbCrLf & Err.Description, MsgBoxStyle.Critical)
                ' A failed parse skips LoadDataCS and the stats request, so the controls keep
                ' their previous values.
                GoTo Fine
            End Try

            LoadDataCS()

            UpdateXML(1, 2, Nothing, Nothing)

            ' If the stats request fails, the status labels are blanked instead of showing stale
            ' values.
            If False = SendCommand(0, TypeCommand.RECSTATS, False, False) Then
                L0.Text = ""
                L1.Text = ""
                L2.Text = ""
                L3.Text = ""
                L4.Text = ""
                L5.Text = ""
                L5.BackColor = Color.White
                LabelDataOraScheda.Text = ""
            Else
                StateView()
            End If
            FlashBorder(GroupBox1, "Lime", 5, 0.5D)

            CursorOFF(True, True)
            Chiamata(100, "")

        Else
            CursorOFF(True, True)
            ShowMsgBoxError(SetMenu.QWE(36))
        End If
Fine:
        Panel5.Enabled = True

        'AbilitazioneForzatura
        EnableForz(OutLed.BackColor = Color.Lime)
        NoClose = False

    End Sub


    Private Function CheckRed() As Boolean
        ' True means at least one field is flagged invalid, either by a visible date label or by a
        ' red background. The save button then refuses to save.
        Return Label_H_IE.Visible OrElse Label_H_FE.Visible OrElse Label_H_II.Visible OrElse Label_H_FI.Visible _
                                   OrElse DomainUpDown1.BackColor = Color.Red _
                                   OrElse DomainUpDown2.BackColor = Color.Red _
                                   OrElse DomainUpDown3.BackColor = Color.Red _
                                   OrElse DomainUpDown4.BackColor = Color.Red _
                                   OrElse DUP_Stagione.BackColor = Color.Red _
                                   OrElse NUD_OFFSET_Temp.BackColor = Color.Red
    End Function
End Class
