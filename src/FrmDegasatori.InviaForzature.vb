' Writes parameter blocks from this form to the remote unit through the serial command layer, and
' drives the forced-alarm panel. ButtonI_Click picks which blocks to write, loads the unit's block
' images into RX once per modem session (command code 69), then for each block encodes the
' Cfg.MatPar values into DatiTX, pads the frame with the tail of the RX image and sends command
' code 70. DatiTX_Par, DatiTX_PG and CkeckSendPar queue single-parameter changes; PG_cmd keeps the
' shared header to one copy until a caller clears it. BFstartstop_Click sends forcing masks and a
' timeout with command code 12, and TimerF2 later reverts the panel, while ShowForz rebuilds the
' panel from block 2. Every send shares the DatiTX buffer, and NoClose is raised while a transfer
' runs.
Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

#Region "Variabili"

#End Region

#Region "Gestione Pagine"

    ''' <summary>
    ''' Handles both write buttons. ButtonIsel writes only the blocks behind the visible page, and
    ''' ButtonIall writes every block that has numeric controls. All exits after NoClose is raised
    ''' go through EndSub, so buttons and NoClose are always restored.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIsel.Click, ButtonIall.Click

        Dim Tmp_b As Byte, ContTx As Integer
        Dim Temp_List As List(Of Byte)
        Dim Temp_RX As List(Of Byte)
        Dim BinMask As ULong

        If MATRICOLA_MASTER = Nothing Then Exit Sub
        ' Raised before any traffic and cleared at EndSub.
        NoClose = True
        EnableButton(False)
        CursorON(True, QWE(37)) 'inizio scrittura.

        ' Only a full write over a non-direct link first pushes the variable configuration
        ' (command code 11), before the page writes.
        If sender Is ButtonIall And Not CONN_DIR Then
            'invia il nuovo indirizzo se la conn è tramite modem
                'invia indirizzo macchina
                LoadString(MATRICOLA_MASTER, 7)
                ' Frame order matters to the receiver: master serial (7), IndSlave1, 12,
                ' IndSlave2, 0, Matricola (7), 0, 0, Locazione (15), ContatoreConfig (2 bytes),
                ' level.
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(12)
                DatiTX.Add(Cfg.IndSlave2)
                DatiTX.Add(0)
                LoadString(Cfg.Matricola, 7)
                DatiTX.Add(0)
                DatiTX.Add(0)
                LoadString(Cfg.Locazione, 15)
                LoadNumeric(Cfg.ContatoreConfig, 2)
                DatiTX.Add(CostantiCheck.Livello)
                If Not SendCommand(0, 11, False, False) Then 'scrive configurazione variabile
                    CursorOFF(True, True) : ShowMsgBoxError(QWE(38)) : GoTo EndSub
                End If
        End If

        Temp_List = New List(Of Byte)
        ' Maps the visible sub-page to block numbers. The Allarmi page spans blocks 10 and 11. The
        ' Uscite page adds no block, so the list stays empty and the empty-list check below
        ' reports the error.
        If sender Is ButtonIsel Then 'scrive solo una pagina

            Select Case TabControl1.SelectedTab.Name
                Case Tab_Service.Name
                    Select Case TabControl_SER.SelectedTab.Name
                        Case TabPage_Sistema.Name
                            Temp_List.Add(1)
                        Case TabPage_Forzature.Name
                            Temp_List.Add(2)
                    End Select
                Case Tab_Generali.Name
                    Select Case TabControl_GEN.SelectedTab.Name
                        Case TabPage_Ingressi.Name
                            Temp_List.Add(3)
                        Case TabPage_Uscite.Name
                        Case TabPage_Porte.Name
                            Temp_List.Add(4)
                        Case TabPage_ScaleOffset.Name
                            Temp_List.Add(5)
                    End Select
                Case Tab_Operativi.Name
                    Select Case TabControl_OPE.SelectedTab.Name
                        Case TabPage_ConfDegasatore.Name
                            Temp_List.Add(6)
                        Case TabPage_ConfAllarmi.Name
                            Temp_List.Add(7)
                        Case TabPage_StatoIngressi.Name
                            Temp_List.Add(8)
                        Case TabPage_StatoUscite.Name
                            Temp_List.Add(9)
                    End Select
                Case Tab_Informazione.Name
                    Select Case TabControl_INF.SelectedTab.Name
                        Case TabPage_Allarmi.Name
                            Temp_List.Add(10) : Temp_List.Add(11)
                        Case TabPage_Contatori.Name
                            Temp_List.Add(12)
                    End Select
            End Select

        Else 'scrive tutte le pagine

            'applica l'unione schede
            For B As Integer = 1 To MaxB
                ' A block qualifies as soon as one parameter has a numeric control, and Exit For
                ' ensures it is added once.
                For P As Integer = 1 To MaxP
                    If Cfg.MatPar(B, P).NUDT IsNot Nothing Then
                        Temp_List.Add(B) : Exit For
                    End If
                Next
            Next

        End If

        ' RX caches each block's last reply. If any slot from index 1 up is filled, the layout
        ' request is skipped, so the fetch happens once until RX is cleared.
        If Not CONN_DIR Then

            For I As Integer = 1 To RX.Length - 1
                If RX(I) IsNot Nothing Then GoTo SkipConfigRX
            Next

            'recupera il layout della macchina

                'invia indirizzo macchina
                LoadString(MATRICOLA_MASTER, 7)
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)

                'effettua l'estrapolazione del layout
                For B As Integer = 1 To MaxB
                    For P As Integer = 1 To MaxP
                        ' Bit B-1 marks block B when it has a numeric control or a label list on
                        ' its first parameter. For example, blocks 1 and 3 give mask 5. The 8 mask
                        ' bytes are appended in machine byte order.
                        If Cfg.MatPar(B, P).NUDT IsNot Nothing OrElse _
                            Cfg.MatPar(B, 1).ListLblT IsNot Nothing Then
                            BinMask = BinMask Or CLng(2 ^ (B - 1)) : Exit For
                        End If
                    Next
                Next
                DatiTX.AddRange(BitConverter.GetBytes(BinMask))

                If Not SendCommand(0, 69, True, False) Then 'acquisizione layout
                    CursorOFF(True, True) : ShowMsgBoxError(QWE(38)) : GoTo EndSub
                Else
                    ' Replies of 11 bytes or fewer are ignored. Byte 10 of each reply names its
                    ' block, and the whole reply, header included, becomes that block's RX image.
                    For I As Integer = 1 To DatiRX.Count
                        If DatiRX(I - 1).length <= 11 Then Continue For 'risposta errata
                        Tmp_b = DatiRX(I - 1)(10)
                        Temp_RX = New List(Of Byte)(CType(DatiRX(I - 1), Array))
                        RX(Tmp_b) = New List(Of Byte)(Temp_RX)
                    Next
                End If

        End If

SkipConfigRX:

        ' Runs backwards so RemoveAt does not shift items not yet visited; blocks with no cached
        ' image cannot be padded and are dropped.
        For I As Integer = Temp_List.Count - 1 To 0 Step -1
            'controlla che l'elemento della lista DEVE essere allineato anche con l'RX
            If RX(Temp_List.Item(I)) Is Nothing Then Temp_List.RemoveAt(I)
        Next

        ' Nothing left to write, for example when the unit returned no image for the chosen page.
        If Temp_List.Count = 0 Then
            CursorOFF(True, True) : ShowMsgBoxError(QWE(38)) : GoTo EndSub
        End If

        'cicla la lista di schede o di pagine
        For idxL As Integer = 1 To Temp_List.Count

            'applica l'unione schede
                'invia indirizzo macchina
                LoadString(MATRICOLA_MASTER, 7)
                ' Per-block frame: master serial, both slave addresses, block number, then the
                ' parameter bytes in parameter order.
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)

                Dim idxB As Byte = Temp_List.Item(idxL - 1)
                DatiTX.Add(idxB)
                ContTx = 0

                ' ContTx counts the parameter bytes emitted so far; it later selects where the RX
                ' padding starts.
                For idxP As Integer = 1 To MaxP

                    If Cfg.MatPar(idxB, idxP).NUDT IsNot Nothing Then

                        'definisce una variabile numerica
                        Dim NUD As NumericUpDownT = Cfg.MatPar(idxB, idxP).NUDT
                        ' Numeric encoding: scale by 10^DecimalPlaces, wrap negatives into DimMask
                        ' bytes, add the offset, keep the low bytes. Example: -1.5 with 1 decimal,
                        ' 2 bytes, offset 0 gives -15, then 65521, sent as F1 FF on a
                        ' little-endian machine.
                        Dim DimMask As Byte = NUD.myDimValue
                        Dim Temp_L As Long = CLng(CDec(Cfg.MatPar(idxB, idxP).Value) * (10 ^ NUD.DecimalPlaces))
                        If Temp_L < 0 Then Temp_L += 256 ^ DimMask
                        Temp_L += NUD.myOffset
                        Dim temp_b() As Byte = BitConverter.GetBytes(Temp_L)
                        ' Truncating to DimMask keeps the low-order bytes, matching the wrap
                        ' above.
                        ReDim Preserve temp_b(DimMask - 1)
                        DatiTX.AddRange(temp_b)
                        ContTx += DimMask

                    ElseIf idxB = 1 AndAlso idxP = 5 Then    'variazione minima di timeout di ultimo cambio stato
                        ' These two parameters have no control; their Value is a hex string sent
                        ' as raw bytes (20 and 6 bytes).
                        SetExtraPar(idxB, idxP, 20, ContTx)

                    ElseIf idxB = 1 AndAlso idxP = 6 Then    'variazione minima di timeout di ultimo cambio stato
                        SetExtraPar(idxB, idxP, 6, ContTx)

                    ElseIf Cfg.MatPar(idxB, idxP).ListLblT IsNot Nothing Then

                        ' Label-list parameters take the size of their first label, zero-filled.
                        ' Only block 2 fills it from Value, copying its low bytes: "255" in a
                        ' 1-byte slot sends FF.
                        Dim temp_b(Cfg.MatPar(idxB, idxP).ListLblT.Item(0).myDimValue - 1) As Byte
                        If idxB = 2 Then    'messaggio rfid lo riempie di dati esadecimali
                            Dim Tmp_L As Long = CDec(Cfg.MatPar(idxB, idxP).Value), temp_r() As Byte = BitConverter.GetBytes(Tmp_L)
                            For I As Integer = 0 To temp_b.Length - 1
                                temp_b(I) = temp_r(I)
                            Next
                        End If
                        DatiTX.AddRange(temp_b)
                        ContTx += temp_b.Length

                    ElseIf ContTx >= DIDT_byte(idxB) Then
                        Exit For
                    End If

                Next

                ' Appends the cached image from index ContTx to its end. Example: a 40-byte image
                ' with 12 bytes emitted adds 28 bytes.
                If ContTx < RX(idxB).Count Then
                    DatiTX.AddRange(RX(idxB).GetRange(ContTx, RX(idxB).Count - ContTx))
                End If

                ' Each block is a separate command; the first failure aborts the remaining blocks.
                If Not SendCommand(0, 70, False, False) Then 'scrittura pagina
                    CursorOFF(True, True) : ShowMsgBoxError(QWE(38)) : GoTo EndSub
                End If

        Next

        ' Only a fully successful write refreshes the selection and flashes the border green.
        CursorOFF(True, True) : SetPageSel()

        If sender Is ButtonIall Then
            FlashBorder(TabPageSel, "Lime", 8, 0.5D)
        Else
            FlashBorderInt(PageSel, "Lime", 8, 0.5D)
        End If

EndSub:
        EnableButton(True)
        NoClose = False

    End Sub

    ''' <summary>
    ''' Resolves which sub-tab control and page are showing. An unmatched main tab keeps the
    ''' previous TabPageSel, falling back to TabControl1 only when none was set.
    ''' </summary>
    Private Sub SetPageSel()

        'acquisisce il nome della pagina visualizzata
        If TabControl1.SelectedIndex < 0 Then Exit Sub
        Select Case TabControl1.SelectedTab.Name
            Case Tab_Service.Name
                TabPageSel = TabControl_SER
            Case Tab_Operativi.Name
                TabPageSel = TabControl_OPE
            Case Tab_Generali.Name
                TabPageSel = TabControl_GEN
            Case Tab_Informazione.Name
                TabPageSel = TabControl_INF
        End Select
        If TabPageSel Is Nothing Then TabPageSel = TabControl1

        PageSel = TabPageSel.SelectedTab
    End Sub

#End Region

#Region "Gestione Aggiornamento Tx"

    ''' <summary>
    ''' Lunghezza in byte della pagina del blocco secondo la DataID table (Dimensione 0 vale 1 byte).
    ''' </summary>
    Private Function DIDT_byte(ByVal Blocco As Byte) As Integer
        ' Example: entries of block 3 sized 2, 0 and 4 give 7 bytes.
        Dim n As Integer = 0
        For Each Idt As TipoDataIDTable In DataIDTable
            If Idt.Blocco = Blocco Then n += IIf(Idt.Dimensione = 0, 1, Idt.Dimensione)
        Next
        Return n
    End Function

    ''' <summary>
    ''' True only when idip is in DIDT_Idx, has exactly one dot, its first part is a block number,
    ''' and the parameter's position lies inside that block's RX image. Any exception, such as an
    ''' empty RX slot, returns False.
    ''' </summary>
    Private Function CkeckSendPar(ByVal idip As String) As Boolean
        Dim idx As Integer, B As Integer, K() As String
        Try
            idx = Array.IndexOf(DIDT_Idx, idip)
            If idx < 0 Then GoTo EndFunction
            K = idip.Split(CChar("."))
            If K.Length <> 2 Then GoTo EndFunction
            B = CInt(K(0))
            If DIDT_pos(idx) >= RX(B).Count Then GoTo EndFunction
            Return True
        Catch ex As Exception
        End Try
EndFunction:
        Return False
    End Function

    ''' <summary>
    ''' Reads Value as dimPar hex byte pairs: "0A1F" gives 0A then 1F. Value must hold at least
    ''' 2*dimPar characters or Substring throws.
    ''' </summary>
    Private Sub SetExtraPar(ByVal idxB As Byte, ByVal idxP As Byte, ByVal dimPar As Byte, ByRef ContTx As Byte)

        Dim temp_b(dimPar - 1) As Byte
        For I As Integer = 0 To temp_b.Length - 1
            temp_b(I) = CByte(Val("&H" & Cfg.MatPar(idxB, idxP).Value.Substring(I * 2, 2)))
        Next
            DatiTX.AddRange(temp_b)
        ContTx += temp_b.Length

    End Sub


    ''' <summary>
    ''' Adds the header 0, IndSlave1, IndSlave2, 12 only on the first call; BFstartstop_Click clears
    ''' PG_cmd after its send so the next batch gets a fresh header.
    ''' </summary>
    Private Sub DatiTX_PG()
        If PG_cmd Then Exit Sub
        PG_cmd = True

            DatiTX.Add(0)
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(Cfg.IndSlave2)
            DatiTX.Add(12)
    End Sub

    ''' <summary>
    ''' Queues one parameter change as format, block, parameter and encoded bytes. The value comes
    ''' from the control, not from Cfg, and uses the same scale, wrap and offset rule as the page
    ''' write. Unknown or out-of-image identifiers are skipped.
    ''' </summary>
    Private Sub DatiTX_Par(ByVal idip As String)

        If Not CkeckSendPar(idip) Then Exit Sub

        Dim idx As Integer
        idx = Array.IndexOf(DIDT_Idx, idip)

        Dim Temp_L As Long, temp_b As Byte
        Dim ParIP As TipoDataIDTable = DataIDTable(idx)
        Dim NUD As NumericUpDownT = Cfg.MatPar(ParIP.Blocco, ParIP.Parametro).NUDT
        If NUD Is Nothing Then Exit Sub
        temp_b = CByte(NUD.myDimValue)
        Temp_L = CLng(CDec(NUD.Value) * (10 ^ NUD.DecimalPlaces))
        If Temp_L < 0 Then Temp_L += 256 ^ temp_b
        Temp_L += NUD.myOffset

        Dim temp_a() As Byte = BitConverter.GetBytes(Temp_L)
        ' Keeps the low myDimValue bytes, dropping the upper bytes of the Long.
        Array.Resize(temp_a, temp_b) 'seleziono in numero di byte significativi

        DatiTX_PG()

            DatiTX.Add(ParIP.Formato)
            DatiTX.Add(ParIP.Blocco)
            DatiTX.Add(ParIP.Parametro)
            DatiTX.AddRange(temp_a)

    End Sub

    ''' <summary>
    ''' Copies one parameter's bytes (Dimensione, at least 1) from the block's RX image into the
    ''' serial buffer ten places further on. For example, position 5 with size 2 copies items 5 and
    ''' 6 to 15 and 16.
    ''' </summary>
    Private Sub DatiTX_RX(ByVal idip As String)

        Dim idx As Integer, IdxRx As Integer
        Dim temp_b As Byte

        idx = Array.IndexOf(DIDT_Idx, idip)
        IdxRx = DIDT_pos(idx)
        Dim ParIP As TipoDataIDTable = DataIDTable(idx)
        temp_b = ParIP.Dimensione
        If temp_b = 0 Then temp_b = 1
        temp_b -= 1

        For I As Integer = IdxRx To IdxRx + temp_b
            Seriale.DatiTX.Item(I + 10) = RX(ParIP.Blocco).Item(I)
        Next

    End Sub

#End Region

#Region "Gestione stato impianto"


    ''' <summary>
    ''' Builds the control lists once, guarded by ListOK. Index order is the contract: check i pairs
    ''' with label i, the first six with the up-down selectors and the last three with the numeric
    ''' inputs.
    ''' </summary>
    Private Sub ListForza()
        If ListOK Then Exit Sub
        ListOK = True

        ListCKF = New List(Of CheckBox)
        ListLBF = New List(Of Label)
        ListDUD = New List(Of DomainUpDown)
        ListNUM = New List(Of NumericUpDown)

        ListCKF.Add(CheckBox1) : ListCKF.Add(CheckBox2) : ListCKF.Add(CheckBox3)
        ListCKF.Add(CheckBox4) : ListCKF.Add(CheckBox5) : ListCKF.Add(CheckBox6)
        ListCKF.Add(CheckBox7) : ListCKF.Add(CheckBox8) : ListCKF.Add(CheckBox9)

        ListLBF.Add(LabelT58) : ListLBF.Add(LabelT59) : ListLBF.Add(LabelT60)
        ListLBF.Add(LabelT61) : ListLBF.Add(LabelT62) : ListLBF.Add(LabelT63)
        ListLBF.Add(LabelT64) : ListLBF.Add(LabelT65) : ListLBF.Add(LabelT66)

        ListDUD.Add(DomainUpDown1) : ListDUD.Add(DomainUpDown2)
        ListDUD.Add(DomainUpDown3) : ListDUD.Add(DomainUpDown4)
        ListDUD.Add(DomainUpDown5) : ListDUD.Add(DomainUpDown6)

        ListNUM.Add(NumericUpDown1) : ListNUM.Add(NumericUpDown2)
        ListNUM.Add(NumericUpDown3)

    End Sub

    ''' <summary>
    ''' Start sends the checked forcings, and Stop sends an empty mask with every forced value at
    ''' 127. Both send parameter 02.02 first (command code 65), then the forcing frame (command code
    ''' 12).
    ''' </summary>
    Private Sub BFstartstop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BFstop.Click, BFstart.Click

        Dim Cnt As Integer, Timeout As Long
        Dim soglia_prec As Boolean
        Dim EnCK As Boolean = False, Timer1 As Boolean = False
        ListForza()
        Dim Start As Boolean = sender Is BFstart

        'determina la presenza di almeno 1 check abilitato
        For Each ckf As CheckBox In ListCKF
            ' EnCK: at least one forcing box is checked.
            If ckf.Checked Then EnCK = True : Exit For
        Next

        'determina la presenza di almeno 1 label con valore diverso da AUTO
        For Each lbf As LabelT In ListLBF
            ' Timer1: at least one label still shows a forced state rather than AUTO.
            If lbf.Text <> "AUTO" Then Timer1 = True : Exit For
        Next

        NoClose = True
        ' Picker time in seconds, for example 01:30:00 gives 5400.
        Timeout = DTPF.Value.Hour * 3600 + DTPF.Value.Minute * 60 + DTPF.Value.Second
        ' A zero timeout on Start needs confirmation; otherwise values above 36000 are clamped so
        ' they fit the 2-byte field.
        If Start AndAlso Timeout = 0 Then
            'chiede conferma se timeout = 0
            If MsgBox(QWE(538), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.Critical) <> MsgBoxResult.Ok Then
                GoTo EndSub
            End If
        ElseIf Timeout > 36000 Then
            'ricalcola timeout max 10 ore
            Timeout = 36000 : DTPF.Text = "10:00:00"
        End If
        NoClose = True

        BFstart.Enabled = False : BFstop.Enabled = False : ButtonL.Enabled = False
        CursorON(True, QWE(276)) 'impostazione allarme.

        'determina variazione soglia (variaione prima per autoreset)
        soglia_prec = CDec(Cfg.MatPar(2, 2).NUDT.Value) <> 0
        ' 02.02 becomes 255 only when starting with a box checked, else 0. DatiTX_Par also adds
        ' the PG header.
        Cfg.MatPar(2, 2).NUDT.Value = IIf(EnCK And Start, 255, 0).ToString : DatiTX_Par("02.02")

        PG_cmd = False 'azzera informazione di pg già eseguito
        If Not Seriale.SendCommand(0, 65, False, False) Then 'invio allarmistica.
            CursorOFF(True, True) : ShowMsgBoxError(QWE(38)) : GoTo EndSub
        End If

            'invia indirizzo macchina
            LoadString(MATRICOLA_MASTER, 7)
            ' Command code 12 frame: master serial, 12, both addresses, timeout (2 bytes),
            ' threshold mask (2 bytes), three forced values.
            DatiTX.Add(12)
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(Cfg.IndSlave2)

            'imposta tempo tx
            If Start AndAlso Timeout = 0 Then Timeout = UInt16.MaxValue
            ' A confirmed zero on Start is sent as 65535.
            LoadNumeric(Timeout, 2)

            Dim ListMax As UInt16

            'applica soglie
            If sender Is BFstart Then
                For Cnt = 0 To 5
                    If ListCKF.Item(Cnt).Checked Then
                        ' Checked box Cnt sets bit 2*Cnt plus its selector index. Example: box 0
                        ' at index 1 sets bit 1, and box 2 at index 0 sets bit 4, giving 18.
                        ListMax += 2 ^ ((Cnt * 2) + ListDUD.Item(Cnt).SelectedIndex)
                    End If
                Next
            End If
            LoadNumeric(ListMax, 2)

            'valori di forzatura allarmi
            If sender Is BFstart Then
                For Cnt = 0 To 2
                    ' Boxes 6 to 8 send their numeric value as a byte; unchecked ones send 127.
                    If ListCKF.Item(6 + Cnt).Checked Then
                        ListMax += 2 ^ ((Cnt * 2) + ListDUD.Item(Cnt).SelectedIndex)
                        DatiTX.Add(CByte(ListNUM.Item(Cnt).Value))
                    Else
                        DatiTX.Add(127)
                    End If
                Next
            Else
                For Cnt = 0 To 2 : DatiTX.Add(127) : Next
            End If

            If SendCommand(0, 12, False, False) Then
                Dim col As System.Drawing.Color
                ' Khaki marks labels forced for a time; a zero timeout on Start is 65535 here, so
                ' it is also Khaki.
                If Timeout > 0 And Start Then
                    col = Drawing.Color.Khaki
                Else
                    col = Drawing.Color.White
                End If
                For Cnt = 0 To 8
                    If ListCKF.Item(Cnt).Checked Then
                        ListLBF.Item(Cnt).BackColor = col
                    Else
                        ListLBF.Item(Cnt).BackColor = Drawing.Color.White
                    End If
                Next

                ' Only finite timeouts arm the revert timer, in milliseconds (5400 s gives
                ' 5400000); 65535 leaves the forcing without an automatic revert.
                If Timeout > 0 AndAlso Timeout <> UInt16.MaxValue Then
                    TimerF2.Stop() : TimerF2.Interval = CInt(Timeout * 1000)
                    TimerF2.Start()
                Else
                    TimerF2.Stop()
                End If
                CursorOFF(True, True)
            Else
                CursorOFF(True, True) : ShowMsgBoxError(QWE(86)) 'errore scrittura
            End If

            ' Auto-read runs even after a failed send: on Start when a box was checked, on Stop
            ' when a label was forced.
            If Start Then
                If EnCK Then TimerAutoRead.Start()
            Else
                If Timer1 Then TimerAutoRead.Start()
            End If

EndSub:
        BFstart.Enabled = True : BFstop.Enabled = True : ButtonL.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' One-shot: stops itself, then returns the nine labels to white and block 2 parameters 3 to 11
    ''' to AUTO.
    ''' </summary>
    Private Sub TimerF2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerF2.Tick

        TimerF2.Stop()
        For Cnt As Integer = 0 To 8
            ListLBF.Item(Cnt).BackColor = System.Drawing.Color.White
            Cfg.MatPar(2, 3 + Cnt).ListLblT.Item(0).Text = "AUTO"
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the panel from block 2. Parameter 12 at "0" means nothing is forced. Otherwise
    ''' parameters 3 to 8 are forced unless their value is 2 (value 0 selects index 1, others index
    ''' 0), and parameters 9 to 11 are forced unless 127. Init also copies the values into the
    ''' labels.
    ''' </summary>
    Private Sub ShowForz(Optional ByVal Init As Boolean = False)

        ListForza()
        ' Resetting to MinDate first makes the picker show the stored seconds as a duration, for
        ' example 5400 gives 01:30:00.
        DTPF.Value = DTPF.MinDate : DTPF.Value = DTPF.Value.AddSeconds(Cfg.MatPar(2, 1).Value)
        If Cfg.MatPar(2, 12).Value = "0" Then
            For I As Integer = 0 To 8
                ListLBF.Item(I).BackColor = System.Drawing.Color.White
                If Init Then Cfg.MatPar(2, 3 + I).ListLblT(0).Text = "AUTO"
            Next
        Else
            Dim tmp_val As Integer, Freq As Boolean
            For I As Integer = 0 To 5
                tmp_val = CInt(Cfg.MatPar(2, 3 + I).Value)
                If Init Then Cfg.MatPar(2, 3 + I).ListLblT.Item(0).myValue = tmp_val.ToString
                Freq = tmp_val <> 2
                If Freq Then ListDUD.Item(I).SelectedIndex = CInt(IIf(tmp_val = 0, 1, 0)) : ListLBF.Item(I).BackColor = System.Drawing.Color.Khaki _
                    Else ListLBF.Item(I).BackColor = System.Drawing.Color.White
            Next
            For I As Integer = 0 To 2
                tmp_val = CInt(Cfg.MatPar(2, 9 + I).Value)
                If Init Then Cfg.MatPar(2, 9 + I).ListLblT.Item(0).myValue = tmp_val.ToString
                Freq = tmp_val <> 127
                If Freq Then ListNUM.Item(I).Value = CDec(Cfg.MatPar(2, 9 + I).Value) : ListLBF.Item(6 + I).BackColor = System.Drawing.Color.Khaki _
                    Else ListLBF.Item(6 + I).BackColor = System.Drawing.Color.White
            Next
        End If

    End Sub

#End Region

#Region "Carica Dati da esterno"

    ''' <summary>
    ''' "DB" copies identity fields and parameter strings from row 0 of the dataset. "FORM" copies
    ''' control values into Cfg. Any other source leaves Cfg unchanged.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)

        Select Case Source
            'Dataset configurazione.
            Case "DB"

                Cfg.IndSlave1 = DS_RowD(0).IndSlave1
                Cfg.IndSlave2 = DS_RowD(0).IndSlave2
                Cfg.Matricola = DS_RowD(0).Matricola
                Cfg.ContatoreConfig = DS_RowD(0).ContatoreConfig
                Cfg.RevFW = DS_RowD(0).RevFW
                Cfg.Locazione = DS_RowD(0).Locazione

                Dim Tmp_s As String, Temp_ar() As String
                For idxB As Integer = 1 To MaxB
                    ' Column per block, for example block 5 reads "P05". Its fields are separated
                    ' by semicolons: "10;;3" sets parameters 1 and 3 and leaves 2 unchanged.
                    Tmp_s = DS_RowD(0).Item("P" & Format(idxB, "00")).ToString
                    If Tmp_s <> "" Then
                        Temp_ar = Split(Tmp_s, ";")
                        For idxP As Integer = 1 To Temp_ar.Length
                            If Temp_ar(idxP - 1) <> "" Then
                                Cfg.MatPar(idxB, idxP).Value = Temp_ar(idxP - 1)
                            End If
                        Next
                    End If
                Next

            Case "FORM"
                'Carica i valori NUMERICI EFFETTIVI (e non quelli incrementati per offset e decimali).
                For idxB As Integer = 1 To MaxB
                    For idxP As Integer = 1 To MaxP
                        If Cfg.MatPar(idxB, idxP).NUDT IsNot Nothing Then
                            ' Controls whose out-of-range text is set keep the previous Cfg value.
                            If Cfg.MatPar(idxB, idxP).NUDT.TextOOR = "" Then
                                Cfg.MatPar(idxB, idxP).Value = CStr(Cfg.MatPar(idxB, idxP).NUDT.Value)
                            End If
                        End If
                    Next
                Next

        End Select

    End Sub

#End Region

End Class
