' Reads a device's configuration and live state and fills this form's parameter controls, and
' writes the PC clock to the device. ButtonL_Click sends command 10 for identity data, command 10
' with selector 9 for firmware, then command 69 with a 64-bit mask of wanted blocks. Each reply
' frame loses its 11-byte header, is kept in RX under its block number, and is decoded parameter
' by parameter into Cfg.MatPar through NumericUpDownT or LabelT controls, with GetExtraPar for
' fixed-length hex fields. The read requests start with LoadString(MATRICOLA_MASTER, 7) and the
' two slave addresses, and their results come from DatiRX. ButtonIdpct_Click loads Now into block
' 1 and hands off to ButtonIdt_Click, which sends command 65.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    '#################################################################
    '############### DEFINIZIONE VARIABILI PER USI VARI ###############
    '#################################################################
    Private TabPageSel As TabControl            ' Contenitore selezionato
    Private PageSel As TabPage                  ' Tab selezionato
    ''' <summary>
    ''' Cleared by ButtonIdt_Click just before command 65 is sent.
    ''' </summary>
    Private PG_cmd As Boolean                   ' True se ho premuto uno dei bottoni per impostare qualcosa sul FW
    ''' <summary>
    ''' Set to True here only when ButtonL_Click reaches the end of a read without jumping to
    ''' FineLettura; nothing in this file sets it back to False.
    ''' </summary>
    Private LeggiOK As Boolean                  ' True se Ho appena eseguito una ButtonL_Click() senza errori

    ''' <summary>
    ''' Every abort jumps to FineLettura, which re-enables what is disabled below, so new exits must
    ''' go there too; in monitor mode the dynamic part repeats from RxStateMachine_Entry.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        ' Comparing a String with Nothing using = is also True for an empty string, so both leave
        ' without touching the UI.
        If VarGlobal.MATRICOLA_MASTER = Nothing Then Exit Sub
        VarGlobal.NoClose = True
        ButtonM.Enabled = False
        ButtonL.Enabled = False
        ButtonIall.Enabled = False
        ButtonIsel.Enabled = False
        ButtonIdt.Enabled = False
        ButtonIdpct.Enabled = False
        ButtonOF.Enabled = False
        ButtonSF.Enabled = False
        BFstart.Enabled = False
        BFstop.Enabled = False
        PanelDL.Enabled = False
        CursorON(True, SetMenu.QWE(29))
        ' configurazione
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        ' The closing value 0 sets this command-10 request apart from the firmware request below,
        ' which sends 9 instead.
        DatiTX.Add(Cfg.IndSlave1)                   ' indirizzo dJalnelor #1
        DatiTX.Add(Cfg.IndSlave2)                   ' indirizzo dJalnelor #2
        DatiTX.Add(0S)
        ' A failed send and a reply list with no frames are treated alike: error message, then
        ' straight to FineLettura.
        If Not SendCommand(0, 10, False, False) OrElse DatiRX.Count = 0 Then
            CursorOFF(True, True)
            ShowMsgBoxError(SetMenu.QWE(36))
            GoTo FineLettura
        End If
        Dim RX26 As Byte() = CType(DatiRX(0), Byte())
        ' A short first frame is padded with zero bytes up to index 36, so the fixed offsets read
        ' below (7 to 35) give 0 instead of throwing; a 20-byte frame gets bytes 20 to 36 set to
        ' 0.
        If RX26.Length < 37 Then
            ReDim Preserve RX26(36)
        End If
        '-------------------------------------------------------------------------------------------------------------------------------------------
        'verifico se l'indirizzo 485 dell'jalneLor è uguale a quello impostato manualmente
        '-------------------------------------------------------------------------------------------------------------------------------------------
        If Not VarGlobal.CONN_DIR Then
            ' The device's addresses are compared as decimal text with the labels, so byte 5
            ' against a label reading "05" counts as a mismatch; the message lists only the
            ' addresses that differ, and the read stops.
            If CStr(RX26(7)) <> L_IB1.Text OrElse CStr(RX26(9)) <> L_IB2.Text Then
                CursorOFF(True, True)
                Dim Strd As String = ""
                If CStr(RX26(7)) <> L_IB1.Text Then Strd = SetMenu.QWE(252) & " = " & RX26(7) & " !" & vbNewLine
                If CStr(RX26(9)) <> L_IB2.Text Then Strd &= SetMenu.QWE(253) & " = " & RX26(9) & " !"
                MsgBox(SetMenu.QWE(254) & vbNewLine & Strd, MsgBoxStyle.Critical)
                GoTo FineLettura
            End If
        End If
        If Not VarGlobal.CONN_DIR Then
            ' Only reached when both bytes already match the labels, so this stores the same
            ' addresses in numeric form.
            Cfg.IndSlave1 = RX26(7)                 ' Primo indirizzo impostato nell'applicazione (eliminabile quando gestito dinamicamente all'interno del dJalnelor)
            Cfg.IndSlave2 = RX26(9)                 ' Secondo indirizzo impostato nell'applicazione (eliminabile quando gestito dinamicamente all'interno del dJalnelor)
        End If
        Cfg.Matricola = VettByte_to_String(RX26, 10, 7)
        ' Little-endian 16-bit value: byte 34 = 16 and byte 35 = 2 give 16 + 2 × 256 = 528.
        Cfg.ContatoreConfig = RX26(34) + (RX26(35) * 256)
        Cfg.RevFW = FW_to_string(RX26(17), RX26(18))
        Cfg.Locazione = VettByte_to_String(RX26, 19, 15)
        ' eseguo la lettura dei FW di tutti i dispositivi (master + expander(s))
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)       ' indirizzo dJalnelor #1
        DatiTX.Add(Cfg.IndSlave2)       ' indirizzo dJalnelor #2
        DatiTX.Add(9S)
        ' A failed firmware read or a ShowFWs exception is ignored and the read goes on to the
        ' dynamic values.
        If SendCommand(0, 10, False, False) Then
            Try
                RX26 = CType(DatiRX(0), Byte())
                ShowFWs(RX26)
            Catch
            End Try
        End If
        '--------------------------------------------
        ' lettura dei valori dinamici del dispositivo
        '--------------------------------------------
RxStateMachine_Entry:
        ' Monitor mode jumps back to this label, so the request is rebuilt from scratch on every
        ' pass.
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)       ' indirizzo dJalnelor #1
        DatiTX.Add(Cfg.IndSlave2)       ' indirizzo dJalnelor #2
        '-----------------------------------------------------------------
        ' creo TX comando 69 per leggere ADD PARAMETRI dei blocchi abilitati
        '-----------------------------------------------------------------
        Dim B As UInt64 = 0                                         ' Mappa che sarà letto con il comando 69
        For a = 1 To MaxB
            ' se monitor attivo .. leggo solo i parametri del blocco visibile
            '----------------------------------------------------------------
            If CheckBoxMonitor.Visible AndAlso CheckBoxMonitor.Checked Then
                ' With the monitor on, only the blocks of the visible status page are asked for,
                ' e.g. 10 and 27 on the outputs page.
                Select Case TabControl5.SelectedTab.Name
                    Case TP_Stato_In.Name
                        If Not (a = 2 Or a = 11 Or a = 21) Then Continue For
                    Case TP_Stato_Out.Name
                        If Not (a = 10 Or a = 27) Then Continue For
                    Case TP_Stato_Alm.Name
                        If Not (a = 12 Or a = 22) Then Continue For
                    Case TP_Stato_Inv.Name
                        If Not (a = 12 Or a = 16) Then Continue For
                End Select
            End If
            For p = 1 To MaxP
                ' in B vanno aggiunti i soli blocchi con parametri attivi ..... 
                '------------------------------------------------------------------------
                If a <> 13 Then
                    If Not Cfg.MatPar(a, p).NUDT Is Nothing OrElse Not Cfg.MatPar(a, p).ListLblT Is Nothing Then
                        ' 2 ^ (a - 1) is computed as a Double and turned into an integer for the
                        ' Or; for block 4 it is 8, bit 3.
                        B = B Or (2 ^ (a - 1))
                        Exit For
                    End If
                End If
            Next
        Next
        ' The mask goes out as 8 bytes in the platform's byte order, low byte first on
        ' little-endian machines.
        DatiTX.AddRange(BitConverter.GetBytes(B))        ' in vettore B ogni bit a 1 indica un messaggio da leggere in RX
        '------------------------------------------------------------------
        ' eseguo la richiesta dello stato dinamico al dispositivo (CMD 69)
        '------------------------------------------------------------------
        If Not SendCommand(0, 69, True, False) Then
            CursorOFF(True, True)
            ShowMsgBoxError(SetMenu.QWE(36))
            GoTo FineLettura
        End If
        '----------------------------------------------------------------------------------------------------------------------------------
        ' ciclo che ricerca, percorrendo gli elementi della lista RX ricevuti dal dispositivo, se esiste la risposta ad un determinato messaggio ...
        '----------------------------------------------------------------------------------------------------------------------------------
        Dim BitUscite5VLetti As Boolean = False
        ' A reply may hold several frames, one per block; frames of 11 bytes or fewer carry no
        ' payload and are skipped.
        For a = 1 To DatiRX.Count
            ' cerco di indicare come non presente la risposta al blocco appena trattato così da visualizzarlo sul display ( _____ )
            '----------------------------------------------------------------------------------------------------------------------
            If DatiRX(a - 1).length <= 11 Then Continue For
            ' Byte 10 of the header picks the block; l and RX(Add_bnum) are two separate lists
            ' holding the same payload.
            Dim Add_bnum As Byte = DatiRX(a - 1)(10)    ' Numero identificativo del blocco di parametri dinamici
            Dim l As New List(Of Byte)(CType(DatiRX(a - 1), Array))
            l.RemoveRange(0, 11)
            RX(Add_bnum) = New List(Of Byte)(l)
            ' Byte cursor into the payload, moved on by each decoded parameter's width; being a
            ' Byte it ranges from 0 to 255.
            Dim Add_pnum As Byte = 0    ' indirizzo del parametro nel messaggio ricevuto
            For p = 1 To MaxP
                Dim DimPar As Byte = 0
                Try
                    ' Parameters past the end of the payload get a Tan background to show no value
                    ' arrived; when data is present a Tan background goes back to White, so a
                    ' value that comes back on a later monitor pass looks normal again.
                    If Add_pnum >= RX(Add_bnum).Count Then
                        If Not Cfg.MatPar(Add_bnum, p).NUDT Is Nothing Then
                            CType(Cfg.MatPar(Add_bnum, p).NUDT, NumericUpDown).BackColor = Color.Tan
                        ElseIf Not Cfg.MatPar(Add_bnum, p).ListLblT Is Nothing Then
                            For i = 0 To Cfg.MatPar(Add_bnum, p).ListLblT.Count - 1
                                Cfg.MatPar(Add_bnum, p).ListLblT(i).BackColor = Color.Tan
                            Next
                        End If
                        Continue For
                    Else
                        If Not Cfg.MatPar(Add_bnum, p).NUDT Is Nothing Then
                            If CType(Cfg.MatPar(Add_bnum, p).NUDT, NumericUpDownT).BackColor = Color.Tan Then CType(Cfg.MatPar(Add_bnum, p).NUDT, NumericUpDownT).BackColor = Color.White
                        ElseIf Not Cfg.MatPar(Add_bnum, p).ListLblT Is Nothing Then
                            For i = 0 To Cfg.MatPar(Add_bnum, p).ListLblT.Count - 1
                                If Cfg.MatPar(Add_bnum, p).ListLblT(i).BackColor = Color.Tan Then Cfg.MatPar(Add_bnum, p).ListLblT(i).BackColor = Color.White
                            Next
                        End If
                    End If

                    '----------------------------------------------------------------------------------------------
                    ' caso del parametro da NumericUpDownT con stesso tipo di dimensione x dati e x display
                    '----------------------------------------------------------------------------------------------
                    If Not Cfg.MatPar(Add_bnum, p).NUDT Is Nothing Then

                        ' blocco 1, parametro 13: imposto direttamente il valore letto nel controllo
                        '---------------------------------------------------------------------------
                        If Add_bnum = 1 AndAlso p = 13 Then Cfg.MatPar(Add_bnum, p).NUDT.SetValue(l(Add_pnum))

                        ' assegno il valore letto a Cfg.MatPar(bln,p).Value e alla variabile numerica gestita dal controllo
                        '-------------------------------------------------------------------------------------------------
                        Dim tmp As NumericUpDownT = Cfg.MatPar(Add_bnum, p).NUDT
                        ' Little-endian decode over the control's width: with width 2 and bytes
                        ' 0x34, 0x12, Val = 52 + 18 × 256 = 4660; if the payload runs out, the
                        ' rest of this frame is dropped.
                        DimPar = tmp.myDimValue
                        Dim Val As Decimal = 0
                        For v = 0 To DimPar - 1
                            If Add_pnum + v >= l.Count Then GoTo NextBlock
                            Val += (l(Add_pnum + v) * (256 ^ v))
                        Next
                        ' Two's complement when the control allows negatives: width 1 and byte 200
                        ' is above 127, so 200 - 256 = -56.
                        If tmp.Minimum < 0 AndAlso Val > ((256 ^ DimPar) / 2) - 1 Then
                            Val -= (256 ^ DimPar)
                        End If
                        ' Offset first, then decimals: raw 1234 with offset 0 and DecimalPlaces 1
                        ' gives 123.4.
                        Val -= tmp.myOffset
                        Val = Val / (10 ^ tmp.DecimalPlaces)
                        If Add_bnum = 2 AndAlso p = 3 Then       ' valore tra 0 e 3
                            ' Block 2 parameter 3 is kept in 0 to 3, so 4 and 5 both show as 3.
                            If Val = 4 OrElse Val = 5 Then Val = 3
                        End If
                        Cfg.MatPar(Add_bnum, p).Value = Val
                        ' If the parameter also has LabelT controls, the cursor is not moved here
                        ' and the LabelT code below decodes the same bytes again and moves it by
                        ' the label's width.
                        If Cfg.MatPar(Add_bnum, p).ListLblT Is Nothing Then
                            Add_pnum += DimPar
                            GoTo NextParameter
                        End If
                    ElseIf Add_bnum = 1 AndAlso p = 9 Then
                        If ErrExtraPar(l, Add_pnum) Then
                            Exit For
                        Else
                            GetExtraPar(l, Add_bnum, p, 20, Add_pnum)
                        End If
                        GoTo NextParameter
                    ElseIf Add_bnum = 1 AndAlso p = 10 Then
                        If ErrExtraPar(l, Add_pnum) Then
                            Exit For
                        Else
                            GetExtraPar(l, Add_bnum, p, 6, Add_pnum)
                        End If
                        GoTo NextParameter
                    ElseIf Add_bnum = 1 AndAlso p = 14 Then
                        If ErrExtraPar(l, Add_pnum) Then
                            Exit For
                        Else
                            GetExtraPar(l, Add_bnum, p, 15, Add_pnum)
                        End If
                        GoTo NextParameter
                    ElseIf Add_bnum = 1 AndAlso p >= 15 AndAlso p <= 26 Then
                        If ErrExtraPar(l, Add_pnum) Then
                            Exit For
                        Else
                            GetExtraPar(l, Add_bnum, p, 1, Add_pnum)
                        End If
                        GoTo NextParameter
                    ElseIf Add_bnum = 2 AndAlso p = 29 Then
                        If ErrExtraPar(l, Add_pnum) Then
                            Exit For
                        Else
                            GetExtraPar(l, Add_bnum, p, 84, Add_pnum)
                        End If
                        GoTo NextParameter
                    End If

                    ' .. qualsiasi parametro gestito con ListLblT
                    '--------------------------------------------------------------------------------
                    If Not Cfg.MatPar(Add_bnum, p).ListLblT Is Nothing Then
                        Dim tmp As List(Of LabelT) = Cfg.MatPar(Add_bnum, p).ListLblT
                        ' All labels of a parameter share the first label's width and offset; the
                        ' raw value is unsigned, with no sign step, and disabled labels are
                        ' blanked.
                        DimPar = tmp(0).myDimValue
                        Dim Val As Int64 = 0
                        For v = 0 To DimPar - 1
                            If Add_pnum + v >= l.Count Then GoTo NextBlock
                            Val += (l(Add_pnum + v) * (256 ^ v))
                        Next
                        For c = 1 To tmp.Count
                            If tmp(c - 1).Enabled Then
                                tmp(c - 1).myValue = Val - tmp(0).myOffset
                                '--- caso visualizzazione uscita speciale varistep ---
                                If Split(ToolTipPar.GetToolTip(tmp(c - 1)), ".")(0) = 12 Then
                                    If CType(tmp(c - 1), Label).Text = "ON" Then
                                        tmp(c - 1).Font = New Font("Verdana", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                                        tmp(c - 1).ForeColor = Color.Red
                                    Else
                                        tmp(c - 1).Font = New Font("Verdana", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                                        tmp(c - 1).ForeColor = Color.Green
                                    End If
                                End If
                            Else
                                CType(tmp(c - 1), Label).Text = ""
                            End If
                        Next
                        Add_pnum += DimPar
                    End If
                Catch ex As Exception
                    ' Error number 5 stops parsing this block. Any other error goes on to the next
                    ' parameter, past the bytes of the failed one.
                    If Err.Number = 5 Then Exit For
                    Add_pnum += DimPar
                End Try
' Only passes that reach this label count: the Tan branch's Continue For and every Exit For skip
' it, so a block-21 payload ending before parameter 48 leaves the flag False.
NextParameter:
                ' se il blocco 21 è stato letto fino al parametro 48, i bit delle uscite 5V sono già aggiornati
                '---------------------------------------------------------------------------------------------
                If Not BitUscite5VLetti AndAlso Add_bnum = 21 AndAlso p >= 48 Then BitUscite5VLetti = True
            Next
' A GoTo here leaves the parameter loop and carries on with the next reply frame.
NextBlock:
        Next
        '---------------------------------------------------------------------------------
        ' se i bit delle uscite 5V non sono stati letti, li leggo con GetF123()
        '---------------------------------------------------------------------------------
        If Not BitUscite5VLetti Then GetF123()

        ' invio a FORM le variabili correttamente trattate (la connessione al master viene mantenuta allo stato attuale) 
        '---------------------------------------------------------------------------------------------------------------
        SendCfgTo("FORM")

        ' invio Cfg al database e aggiorno la griglia
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        If Not VarGlobal.CONN_DIR Then
            ' The database and the grid are only updated when not on a direct connection; the form
            ' is always updated.
            SendCfgTo("DB")
            RefreshDGV()
        End If

        ' badge lampeggiante .. per indicare il riempimento della form
        '-------------------------------------------------------------
        SetPageSel()
        FlashBorder(TabPageSel, "Lime", 8, 0.5)
        '-------------------------------------------------------------------------
        ' se è attivo l'aggiornamento ciclico ripeto la lettura dei valori dinamici
        '-------------------------------------------------------------------------
        If CheckBoxMonitor.Visible AndAlso CheckBoxMonitor.Checked Then
            ' Repeats until the box is unchecked or hidden, or a send fails; the box is unchecked
            ' again at FineLettura, so monitoring has to be turned on again after each run.
            GoTo RxStateMachine_Entry
        End If
        CursorOFF(True, True)
        LeggiOK = True

' Reached on success and on every abort; it re-enables the eleven controls disabled at entry and
' clears NoClose.
FineLettura:
        Me.ButtonM.Enabled = True
        Me.ButtonL.Enabled = True
        Me.ButtonIall.Enabled = True
        Me.ButtonIsel.Enabled = True
        Me.ButtonIdt.Enabled = True
        Me.ButtonIdpct.Enabled = True
        Me.ButtonOF.Enabled = True
        Me.ButtonSF.Enabled = True
        Me.BFstart.Enabled = True
        Me.BFstop.Enabled = True
        Me.PanelDL.Enabled = True
        CheckBoxMonitor.Checked = False
        VarGlobal.NoClose = False

        ' Gives focus back to the counters page, or to the alarm status tab, whichever is showing.
        If CType(TabControl1.SelectedTab, Object) Is TP_DatiContatori Then
            TP_DatiContatori.Focus()
        ElseIf CType(TabControl1.SelectedTab, Object) Is TP_StatoAllarmi Then
            If TabControl5.SelectedTab Is TP_Stato_Alm Then TP_Stato_Alm.Focus()
        End If

    End Sub

    '########
    ' GETF123
    '########
    Private Sub GetF123()
        ' Command 9 with selector 3; byte 19 of the first reply holds three bit flags.
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)       ' indirizzo dJalnelor #1
        DatiTX.Add(Cfg.IndSlave2)       ' indirizzo dJalnelor #2
        DatiTX.Add(3S)
        If SendCommand(0, 9, False, False) Then
            Try
                Dim Rx25 As Byte
                Rx25 = CType(DatiRX(0), Object)(19)
                ' CByte(True) is 255 in VB, so each flag becomes 0 or 255: byte 19 = 5 (binary
                ' 101) gives 255, 0, 255 for parameters 46, 47, 48. A short reply throws and the
                ' Catch leaves the values unchanged.
                Cfg.MatPar(21, 46).ListLblT(0).myValue = CByte(CBool(Rx25 And 1UL))
                Cfg.MatPar(21, 47).ListLblT(0).myValue = CByte(CBool(Rx25 And 2UL))
                Cfg.MatPar(21, 48).ListLblT(0).myValue = CByte(CBool(Rx25 And 4UL))
            Catch
            End Try
        End If
    End Sub

    '##############
    ' ERRORE_EXTRA
    '##############
    Private Function ErrExtraPar(ByVal block As List(Of Byte), ByVal dimPar As Byte) As Boolean
        ' The caller passes its payload cursor in dimPar, so this is True when the cursor is at or
        ' past the end: Count 10 and cursor 10 give True. It does not check that the whole field
        ' fits.
        Return dimPar >= block.Count
    End Function

    '##############
    ' GETEXTRAPAR
    '##############
    Private Sub GetExtraPar(ByVal block As List(Of Byte), ByVal idxB As Byte, ByVal idxP As Byte, ByVal dimPar As Byte, ByRef idxRx As Byte, Optional ByVal foto As Boolean = False)
        ' Takes dimPar bytes from the cursor and writes each one as two uppercase hex digits:
        ' bytes 0x0A, 0xFF give "0AFF". The result goes to FrmVaporeFoto's Cfg when foto is set,
        ' otherwise to this form's Cfg, and the ByRef cursor moves past the field. GetRange throws
        ' if fewer than dimPar bytes remain.
        Dim ListVal As Byte() = block.GetRange(idxRx, dimPar).ToArray
        Dim Val As String = ""
        For i = 0 To ListVal.Length - 1
            Val += Microsoft.VisualBasic.Right("0" & Hex(ListVal(i)), 2)
        Next
        If foto Then
            FrmVaporeFoto.Cfg.MatPar(idxB, idxP).Value = Val
        Else
            Cfg.MatPar(idxB, idxP).Value = Val
        End If
        idxRx += ListVal.Length
    End Sub

    '################################################################
    ' BUTTON Carica data e ora del dispositivo con data e ora di PC
    '################################################################
    '---> CMD 65
    Private Sub ButtonIdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIdt.Click
        ' Unlike ButtonL_Click, this keeps the previous enabled state of ButtonM, ButtonA and
        ' ButtonS as "True"/"False" text in AccessibleDescription and restores it at Fine; the
        ' other buttons are simply turned back on.
        If VarGlobal.MATRICOLA_MASTER = Nothing Then Exit Sub
        VarGlobal.NoClose = True
        ButtonIdt.Enabled = False
        ButtonIdpct.Enabled = False
        ButtonL.Enabled = False
        ButtonIall.Enabled = False
        ButtonIsel.Enabled = False
        ButtonM.AccessibleDescription = CStr(ButtonM.Enabled)
        ButtonM.Enabled = False
        ButtonA.AccessibleDescription = CStr(ButtonA.Enabled)
        ButtonA.Enabled = False
        ButtonS.AccessibleDescription = CStr(ButtonS.Enabled)
        ButtonS.Enabled = False
        ButtonM.Enabled = False
        ButtonA.Enabled = False
        ButtonS.Enabled = False
        ButtonOF.Enabled = False
        ButtonSF.Enabled = False
        CursorON(True, "")
        Dim Esito As Boolean
        Try
            ' If block 1 has never been read, RX(1) gets ten zero bytes, so it is not Nothing when
            ' the DatiTX_Par calls run.
            Dim tmp1(9) As Byte
            If RX(1) Is Nothing Then
                RX(1) = New List(Of Byte)(tmp1)
            End If

            ' Parameters are named as "block.parameter" text; these seven are the ones
            ' ButtonIdpct_Click fills, in the same order.
            DatiTX_Par("01.02")     ' YearRT
            DatiTX_Par("01.03")     ' monthRT
            DatiTX_Par("01.04")     ' dayRT
            DatiTX_Par("01.05")     ' hourRT
            DatiTX_Par("01.06")     ' minuteRT
            DatiTX_Par("01.07")     ' secondRT
            DatiTX_Par("01.08")     ' dayofweekRT
        Catch ex As Exception
            CursorOFF(True, False)
            ' Errors whose Source starts with "SQL Server" go to ErrorDB and others to a message
            ' box; either way nothing is sent.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB("")
            Else
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End If
            GoTo Fine
        End Try
        '-------------------------------------------------------------------------
        PG_cmd = False
        ' On success the seven date and time controls flash to confirm the write.
        Esito = SendCommand(0, 65, False, False)
        CursorOFF(True, False)
        If Esito Then
            Dim l2 As New Collection
            l2.Add(NumericUpDownT237)
            l2.Add(NumericUpDownT236)
            l2.Add(NumericUpDownT235)
            l2.Add(NumericUpDownT238)
            l2.Add(NumericUpDownT239)
            l2.Add(NumericUpDownT240)
            l2.Add(NumericUpDownT241)
            FlashControls(l2, "Lime", 0.5)
        Else
            ShowMsgBoxError(SetMenu.QWE(81))
        End If

Fine:
        ButtonIdt.Enabled = True
        ButtonIdpct.Enabled = True
        ButtonL.Enabled = True
        ButtonIall.Enabled = True
        ButtonIsel.Enabled = True
        ButtonM.Enabled = CBool(ButtonM.AccessibleDescription)
        ButtonA.Enabled = CBool(ButtonA.AccessibleDescription)
        ButtonS.Enabled = CBool(ButtonS.AccessibleDescription)
        ButtonOF.Enabled = True
        ButtonSF.Enabled = True
        VarGlobal.NoClose = False
    End Sub

    '###############################################################
    ' BUTTON Carica data e ora del dispositivo con dati di PC
    '###############################################################
    Private Sub ButtonIdpct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIdpct.Click
        ' Now is read once, so every field comes from the same instant.
        Dim _now As Date = Now
        Cfg.MatPar(1, 2).NUDT.SetValue(_now.Year)        ' YearRT
        Cfg.MatPar(1, 3).NUDT.SetValue(_now.Month)       ' monthRT
        Cfg.MatPar(1, 4).NUDT.SetValue(_now.Day)         ' dayRT
        Cfg.MatPar(1, 5).NUDT.SetValue(_now.Hour)        ' hourRT
        Cfg.MatPar(1, 6).NUDT.SetValue(_now.Minute)      ' minuteRT
        Cfg.MatPar(1, 7).NUDT.SetValue(_now.Second)      ' secondRT
        ' The daylight-saving flag is sent as 255 when DST is in effect, otherwise 0.
        Cfg.MatPar(1, 8).NUDT.SetValue(IIf(_now.IsDaylightSavingTime, 255, 0))
        ' Calls the send handler with the same arguments; if no master serial is set it returns at
        ' once, leaving the controls updated but nothing sent.
        ButtonIdt_Click(sender, e)
    End Sub
End Class
