' Drives the outputs tab of the plant form: threshold panel toggles, an edit/cancel/save cycle for
' the output in OutSelected, and reading or writing that output's configuration on the master
' board, plus decoding the time-program settings. ButtonOut_M starts editing and sets
' InModificaOut, while ButtonOut_A and ButtonOut_S end it, reloading the form or storing its
' values. ButtonOut_L reads block NumBlock from the board. ButtonOut_I first writes the board,
' then reads the block back through the same DatiTX/DatiRX exchange. Save and write first run
' CheckRed, whose shared RedFound flag the caller must reset. NoClose stays set while a board
' transfer runs.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking enables the NTC threshold panel and preselects the upper radio button; unchecking
    ''' clears both radio buttons, so a disabled threshold keeps no direction.
    ''' </summary>
    Private Sub CB_SogliaT_NTC_E_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_NTC_E.CheckedChanged

        If sender.checked Then
            Panel_ST_NTC_E.Enabled = True
            RB_SogliaT_NTC_Sup_E.Checked = True
        Else
            Panel_ST_NTC_E.Enabled = False
            RB_SogliaT_NTC_Sup_E.Checked = False
            RB_SogliaT_NTC_Inf_E.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as the NTC threshold: checking enables the panel and preselects the upper
    ''' option, unchecking clears both options.
    ''' </summary>
    Private Sub CB_SogliaT_EXT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_EXT.CheckedChanged

        If sender.checked Then
            Panel_ST_EXT.Enabled = True
            RB_SogliaT_EXT_Sup.Checked = True
        Else
            Panel_ST_EXT.Enabled = False
            RB_SogliaT_EXT_Sup.Checked = False
            RB_SogliaT_EXT_Inf.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Recursive depth-first search for a visible NumericUpDown or DomainUpDown with a red
    ''' background. RedFound is shared across the recursion and stops every level once set, and
    ''' children are searched before the container's own direct controls. The flag is never cleared
    ''' here, so callers reset it after reading it or every later check returns at once.
    ''' </summary>
    Private Sub CheckRed(ByVal Container As Control)

        If RedFound Then Exit Sub

        If Container.HasChildren Then
            For Each ctrl As Control In Container.Controls
                CheckRed(ctrl)
            Next
        End If

        For Each ctrl As Control In Container.Controls
            If TypeOf ctrl Is NumericUpDown OrElse TypeOf ctrl Is DomainUpDown Then
                ' Visible is false when the control or any parent is hidden, so red fields in
                ' hidden panels do not block saving.
                If ctrl.BackColor = Color.Red AndAlso ctrl.Visible Then
                    RedFound = True
                    Exit Sub
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Enters edit mode: only cancel and save stay active, and slave switching is locked so the
    ''' edited output cannot change target mid-edit.
    ''' </summary>
    Private Sub ButtonOut_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut_M.Click

        ButtonOut_M.Enabled = False
        ButtonOut_I.Enabled = False
        ButtonOut_L.Enabled = False
        ButtonOut_A.Enabled = True
        ButtonOut_S.Enabled = True
        P_ChangeSlave.Enabled = False

        EnabelPanels(True)

        InModificaOut = True

    End Sub

    ''' <summary>
    ''' Cancel: pushes the stored configuration back to the form, discarding unsaved edits, then
    ''' locks the panels again.
    ''' </summary>
    Private Sub ButtonOut_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut_A.Click

        ButtonOut_A.Enabled = False
        ButtonOut_I.Enabled = True
        ButtonOut_L.Enabled = True
        ButtonOut_M.Enabled = True
        ButtonOut_S.Enabled = False
        P_ChangeSlave.Enabled = True

        SendCfgOutTo("FORM", OutSelected, True)

        EnabelPanels(False)

        InModificaOut = False

    End Sub

    Private Sub ButtonOut_S_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut_S.Click

        ' Any visible red field aborts the save; RedFound is reset so the next attempt checks
        ' again.
        CheckRed(TabPage2)
        If RedFound Then
            RedFound = False
            Exit Sub
        End If

        Select Case OutSelected
            Case "V1", "V2", "0_10V", "4_20mA"
                ' For valve and analog outputs, a reference probe index above 3 forces the climate
                ' curve to OFF and caps the four percentage values at 100, e.g. 130 becomes 100.
                If DUD_OutValvMix_SondaRif.SelectedIndex > 3 Then
                    DUD__OutValvMix_C_CurvaClimatica.SelectedItem = "OFF"

                    If NUD__OutValvMix_C_PFR.Value > 100 Then NUD__OutValvMix_C_PFR.Value = 100
                    If NUD__OutValvMix_C_PFC.Value > 100 Then NUD__OutValvMix_C_PFC.Value = 100
                    If NUD__OutValvMix_F_PFR.Value > 100 Then NUD__OutValvMix_F_PFR.Value = 100
                    If NUD__OutValvMix_F_PFC.Value > 100 Then NUD__OutValvMix_F_PFC.Value = 100
                End If

        End Select

        ButtonOut_A.Enabled = False
        ButtonOut_S.Enabled = False
        ButtonOut_I.Enabled = True
        ButtonOut_L.Enabled = True
        ButtonOut_M.Enabled = True
        P_ChangeSlave.Enabled = True

        ' Form values are collected first, so the DB receives what was just validated and clamped.
        LoadCfgOutFrom("FORM", OutSelected)
        If DB_Exist Then SendCfgOutTo("DB", OutSelected, True)

        EnabelPanels(False)

        InModificaOut = False

    End Sub

    Private Sub ButtonOut_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut_L.Click

        ' NoClose marks a board transfer in progress; every button and output selector is disabled
        ' so OutSelected cannot change before the reply is handled.
        NoClose = True

        ButtonOut_M.Enabled = False
        ButtonOut_I.Enabled = False
        ButtonOut_L.Enabled = False
        ButtonOut_A.Enabled = False
        ButtonOut_S.Enabled = False
        P_ChangeSlave.Enabled = False
        Out_P1.Enabled = False
        Out_P2.Enabled = False
        Out_PM.Enabled = False
        Out_V1.Enabled = False
        Out_V2.Enabled = False
        Out_0_10V.Enabled = False
        Out_4_20mA.Enabled = False

        CursorON(True, QWE(29))

        LoadString(MATRICOLA_MASTER, 7)

        ' Payload after LoadString: two address bytes (0,0 on a direct connection, otherwise
        ' Ind_L1/Ind_L2), then the block number.
        If CONN_DIR Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L1)
            DatiTX.Add(Ind_L2)
        End If

        ' Output-to-block mapping: P1=3 up to 4_20mA=9. An unmatched OutSelected leaves NumBlock
        ' at its previous value.
        Select Case OutSelected
            Case "P1"
                NumBlock = 3
            Case "P2"
                NumBlock = 4
            Case "PM"
                NumBlock = 5
            Case "V1"
                NumBlock = 6
            Case "V2"
                NumBlock = 7
            Case "0_10V"
                NumBlock = 8
            Case "4_20mA"
                NumBlock = 9
        End Select
        DatiTX.Add(NumBlock)

        'Invio comando
        If SendCommand(0, 10, False, False) Then ' Comando al Master --->  Legge la configurazione delle uscite

            If DB_Exist Then

                ' With a DB the reply must echo the addresses in bytes 0 and 2, carry 4 in byte 1
                ' and the requested block in byte 3; otherwise nothing is loaded.
                If CStr(DatiRX(0)(0)) = Ind_L1 AndAlso CStr(DatiRX(0)(2)) = Ind_L2 AndAlso DatiRX(0)(1) = 4 AndAlso DatiRX(0)(3) = NumBlock Then
                    LoadCfgOutFrom("BOARD", OutSelected)
                Else
                    CursorOFF(True, True)

                    Dim Msg As String = ""
                    ' The message names each address that differed, and GoTo jumps past all form
                    ' and DB updates straight to re-enabling the controls.
                    If CStr(DatiRX(0)(0)) <> Ind_L1 Then Msg = QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !" & vbCrLf
                    If CStr(DatiRX(0)(2)) <> Ind_L2 Then Msg &= QWE(253) & " = " & CStr(DatiRX(0)(2)) & " !"
                    MsgBox(QWE(254) & vbCrLf & Msg, MsgBoxStyle.Critical)
                    GoTo Riabilita

                End If

            Else

                LoadCfgOutFrom("BOARD", OutSelected)

            End If

            SendCfgOutTo("FORM", OutSelected, True)

            SetLabelValvMix()

            'Fa lampeggiare le tab di impostazione range che sono state caricate dalla scheda master
            Dim OutPanelsToFlash As New Collection
            ' Only visible panels flash, so just the ranges shown for this output are highlighted.
            For Each ctrl As Panel In OutPanels
                If ctrl.Visible Then OutPanelsToFlash.Add(ctrl)
            Next
            FlashBorders(OutPanelsToFlash, "Lime", 5, 0.2D)

            CursorOFF(True, True)

            If DB_Exist Then SendCfgOutTo("DB", OutSelected, True)

            ' Chiamata code is 200 plus the block offset, e.g. V1 gives block 6, so 203.
            ListSlave.Add(Ind_L1)
            ListSlave.Add(Ind_L2)
            Chiamata(200 + (NumBlock - 3), "")    'Aggiorno le uscite sul pannello

        Else

            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))

        End If

' Reached on success, failure or address mismatch; cancel and save stay disabled because no edit
' is open after a transfer.
Riabilita:
        ButtonOut_I.Enabled = True
        ButtonOut_L.Enabled = True
        ButtonOut_M.Enabled = True
        P_ChangeSlave.Enabled = True
        Out_P1.Enabled = True
        Out_P2.Enabled = True
        Out_PM.Enabled = True
        Out_V1.Enabled = True
        Out_V2.Enabled = True
        Out_0_10V.Enabled = True
        Out_4_20mA.Enabled = True

        NoClose = False

    End Sub

    Private Sub ButtonOut_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut_I.Click

        ' The same validation as save, done before anything is sent to the board.
        CheckRed(TabPage2)
        If RedFound Then
            RedFound = False
            Exit Sub
        End If

        NoClose = True

        ButtonOut_M.Enabled = False
        ButtonOut_I.Enabled = False
        ButtonOut_L.Enabled = False
        ButtonOut_A.Enabled = False
        ButtonOut_S.Enabled = False
        P_ChangeSlave.Enabled = False
        Out_P1.Enabled = False
        Out_P2.Enabled = False
        Out_PM.Enabled = False
        Out_V1.Enabled = False
        Out_V2.Enabled = False
        Out_0_10V.Enabled = False
        Out_4_20mA.Enabled = False

        CursorON(True, QWE(37))

        ' The configuration is written to the board before command 11 and then read back with
        ' command 10, so the form shows what the board accepted.
        SendCfgOutTo("BOARD", OutSelected, True)

        ' Comando al Master  --->  Scrive le configurazioni delle uscite su tutta la ring
        If SendCommand(0, 11, False, False) Then

            LoadString(MATRICOLA_MASTER, 7)

            If CONN_DIR Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Ind_L1)
                DatiTX.Add(Ind_L2)
            End If

            Select Case OutSelected
                Case "P1"
                    NumBlock = 3
                Case "P2"
                    NumBlock = 4
                Case "PM"
                    NumBlock = 5
                Case "V1"
                    NumBlock = 6
                Case "V2"
                    NumBlock = 7
                Case "0_10V"
                    NumBlock = 8
                Case "4_20mA"
                    NumBlock = 9
            End Select
            DatiTX.Add(NumBlock)

            'Invio comando
            If SendCommand(0, 10, False, False) Then ' Comando al Master --->  Legge la configurazione delle uscite

                If DB_Exist Then

                    ' Same reply check as the read button: address echo, 4 in byte 1, requested
                    ' block in byte 3.
                    If CStr(DatiRX(0)(0)) = Ind_L1 AndAlso CStr(DatiRX(0)(2)) = Ind_L2 AndAlso DatiRX(0)(1) = 4 AndAlso DatiRX(0)(3) = NumBlock Then
                        LoadCfgOutFrom("BOARD", OutSelected)
                    Else
                        CursorOFF(True, True)

                        Dim Msg As String = ""
                        If CStr(DatiRX(0)(0)) <> Ind_L1 Then Msg = QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !" & vbCrLf
                        If CStr(DatiRX(0)(2)) <> Ind_L2 Then Msg &= QWE(253) & " = " & CStr(DatiRX(0)(2)) & " !"
                        MsgBox(QWE(254) & vbCrLf & Msg, MsgBoxStyle.Critical)
                        GoTo Riabilita

                    End If

                Else

                    LoadCfgOutFrom("BOARD", OutSelected)

                End If

                SendCfgOutTo("FORM", OutSelected, True)

                'Fa lampeggiare le tab di impostazione range che sono state caricate dalla scheda master
                Dim OutPanelsToFlash As New Collection
                For Each ctrl As Panel In OutPanels
                    If ctrl.Visible Then OutPanelsToFlash.Add(ctrl)
                Next

                If DB_Exist Then SendCfgOutTo("DB", OutSelected, True)

                FlashBorders(OutPanelsToFlash, "Lime", 5, 0.2D)

                CursorOFF(True, True)

                ListSlave.Add(Ind_L1)
                ListSlave.Add(Ind_L2)
                ' Write notifications use 210 plus the offset, e.g. 4_20mA gives block 9, so 216.
                Chiamata(210 + (NumBlock - 3), "")    'Aggiorno le uscite sul pannello

            Else

                ' Failure of either the write or the read-back command shows the same error text.
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(38))

            End If

        Else

            CursorOFF(True, True)
            ShowMsgBoxError(QWE(38))

        End If

Riabilita:
        ButtonOut_I.Enabled = True
        ButtonOut_L.Enabled = True
        ButtonOut_M.Enabled = True
        P_ChangeSlave.Enabled = True
        Out_P1.Enabled = True
        Out_P2.Enabled = True
        Out_PM.Enabled = True
        Out_V1.Enabled = True
        Out_V2.Enabled = True
        Out_0_10V.Enabled = True
        Out_4_20mA.Enabled = True

        NoClose = False

    End Sub

    ''' <summary>
    ''' Moving focus to a label on mouse down keeps the domain control from changing its value by
    ''' click.
    ''' </summary>
    Private Sub DUD_Stagione_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DUD_Stagione.MouseDown

        'Tolgo il focus che farebbe variare il valore della DUD
        Label42.Focus()

    End Sub

    ''' <summary>
    ''' Fills CfgProgOr from one source: "DB" copies row 0 of the general settings, "BOARD" decodes
    ''' the first reply packet, and "FORM" reads the controls. Any other string leaves CfgProgOr
    ''' unchanged.
    ''' </summary>
    Public Sub LoadProgOrFrom(ByVal Source As String)

        Select Case Source
            Case "DB"
                CfgProgOr.ImpostazProgOraria = DS_Row_CfgGen.Item(0).ImpostazProgOraria
                CfgProgOr.DataInizioInverno = DS_Row_CfgGen.Item(0).DataInizioInverno
                CfgProgOr.DataFineInverno = DS_Row_CfgGen.Item(0).DataFineInverno
                CfgProgOr.DataInizioEstate = DS_Row_CfgGen.Item(0).DataInizioEstate
                CfgProgOr.DataFineEstate = DS_Row_CfgGen.Item(0).DataFineEstate
            Case "BOARD"
                Dim CurveClimChar As Byte()

                CurveClimChar = CType(DatiRX(0), Byte())  '### Assegno a "CurveClimChar" il pacchetto DatiRX(0) che è un "Byte()" 

                Dim ImpProgOra As Byte
                Dim Anno, Mese, Giorno, DInveS, MInveS, ADP, DInveE, MInveE, MSP, DEstaS, MEstaS, ADP2, DEstaE, MEstaE As String
                ' Reply layout: byte 0 holds the settings, 1–3 year, month and day, and 4–6 the
                ' time parts. Bytes 7–14 are month/day pairs for summer start, summer end, winter
                ' start and winter end, stored month first.
                ImpProgOra = CurveClimChar(0)
                Anno = GetYear(CurveClimChar(1), True)
                ' The "00" format pads single digits, e.g. 5 becomes "05", so dates keep a fixed
                ' dd/mm shape.
                Mese = Format(CurveClimChar(2), "00")
                Giorno = Format(CurveClimChar(3), "00")
                ADP = Format(CurveClimChar(4), "00")
                MSP = Format(CurveClimChar(5), "00")
                ADP2 = Format(CurveClimChar(6), "00")
                MEstaS = Format(CurveClimChar(7), "00")
                DEstaS = Format(CurveClimChar(8), "00")
                MEstaE = Format(CurveClimChar(9), "00")
                DEstaE = Format(CurveClimChar(10), "00")
                MInveS = Format(CurveClimChar(11), "00")
                DInveS = Format(CurveClimChar(12), "00")
                MInveE = Format(CurveClimChar(13), "00")
                DInveE = Format(CurveClimChar(14), "00")
                CfgProgOr.ImpostazProgOraria = ImpProgOra
                CfgProgOr.DataOraProgOraria_Scheda = Giorno & "/" & Mese & "/" & Anno & " " & ADP & ":" & MSP & ":" & ADP2
                ' Each pair is reversed to day/month, e.g. byte 11 = 10 and byte 12 = 15 give
                ' "15/10".
                CfgProgOr.DataInizioInverno = DInveS & "/" & MInveS
                CfgProgOr.DataFineInverno = DInveE & "/" & MInveE
                CfgProgOr.DataInizioEstate = DEstaS & "/" & MEstaS
                CfgProgOr.DataFineEstate = DEstaE & "/" & MEstaE
            Case "FORM"
                ' The season index times two fills the bits from bit 1 up; bit 3 (&H8) and bit 4
                ' (&H10) are then set or cleared one by one. Example: index 2 with both boxes
                ' checked gives 4 Or 8 Or 16 = 28.
                CfgProgOr.ImpostazProgOraria = DUD_Stagione.SelectedIndex * 2.0
                If CB_Stagione.Checked Then
                    CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria Or &H8
                Else
                    CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria And &HF7
                End If
                If CB_Ora.Checked Then
                    CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria Or &H10 'Estensione per programmazione oraria (bit 4) to leggere l'orario sul multicaldaia scheda pc 
                Else
                    CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria And &HEF 'Estensione per programmazione oraria (bit 4) 
                End If
                ' The time is taken as the picker's displayed text, unlike the four season dates,
                ' which use the pickers' Value.
                CfgProgOr.DataOraProgOraria_PC = DTP_DataOra_PC.Text
                CfgProgOr.DataInizioInverno = DTP_II.Value
                CfgProgOr.DataFineInverno = DTP_FI.Value
                CfgProgOr.DataInizioEstate = DTP_IE.Value
                CfgProgOr.DataFineEstate = DTP_FE.Value
        End Select

    End Sub

End Class
