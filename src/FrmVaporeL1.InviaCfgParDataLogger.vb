' Exchanges parameter blocks and data-logger records with a device through SendCommand, using the
' shared DatiTX list as the outgoing frame and DatiRX as the received frames. ButtonI_Click fills
' the per-block cache RX with command 69 when needed, builds each block from Cfg.MatPar and the
' form's controls, and writes it with command 70. Helpers encode single values, copy cached bytes
' back into a frame and gather the parameter codes shown on other tabs. ButtonDLRead_Click pulls
' log records one at a time with command 40 into DGV until a known date, an older date or a stop
' request.
Partial Public Class FrmVaporeL1
    Inherits Form

#Region " Read-Write CFG - Par - Time "

    Private Sub ButtonI_Click(sender As Object, e As EventArgs) _
        Handles ButtonIall.Click, ButtonIsel.Click
        ' Block indexes to send, one entry per block: from the visible tab for ButtonIsel, or for
        ' ButtonIall from every block that owns a numeric control.
        Dim IDxPar As New List(Of Byte)

        ' Nothing has been disabled yet, so returning here needs no cleanup at riabilita_CmdTX.
        If VarGlobal.MATRICOLA_MASTER = Nothing Then Return 'caso clear
        ' NoClose stays True until riabilita_CmdTX, which every error path after this point also
        ' reaches through GoTo.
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

        CursorON(True, QWE(37)) 'Lettura parametri in corso...

        ' Identity frame for command 11: master serial, slave address 1, the byte 8, slave address
        ' 2, a zero, the Cfg serial, two zeros, location, a 2-byte configuration counter and the
        ' check level.
        If sender Is ButtonIall OrElse TabControl3.SelectedTab Is TP_Conf_Gen Then

            LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(8) : DatiTX.Add(Cfg.IndSlave2) : DatiTX.Add(0)
            LoadString(Cfg.Matricola, 7)
            DatiTX.Add(0) : DatiTX.Add(0)
            LoadString(Cfg.Locazione, 15)
            LoadNumeric(Cfg.ContatoreConfig, 2)
            DatiTX.Add(CostantiCheck.Livello)

            If Not SendCommand(0, 11, False) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(38)) 'ERRORE nella COMUNICAZIONE.
                GoTo riabilita_CmdTX
            End If
        End If

        ' ButtonIsel maps the visible tab to its block. Sonda maps to blocks 2 and 3, and the
        ' counters tab maps to 14 and 20. A tab with no case leaves IDxPar empty, which later ends
        ' in the communication error.
        If sender Is ButtonIsel Then
            Select Case TabControl1.SelectedTab.Name
                Case TP_Configurazione.Name
                    Select Case TabControl3.SelectedTab.Name
                        Case TP_Conf_Gen.Name : IDxPar.Add(15)
                        Case TP_Conf_In.Name : IDxPar.Add(23)
                        Case TP_Conf_Out.Name : IDxPar.Add(24)
                        Case TP_Conf_Offset.Name : IDxPar.Add(8)
                        Case TP_Conf_Cascata.Name : IDxPar.Add(9)
                        Case TP_Conf_Modbus.Name : IDxPar.Add(15)
                        Case TP_Conf_RetroazioneO2.Name : IDxPar.Add(MAX_SLAVE)
                    End Select
                Case TP_Generatore.Name
                    Select Case TabControl4.SelectedTab.Name
                        Case TP_Gen_Pressione.Name : IDxPar.Add(2)
                        Case TP_Gen_Bruciatore.Name : IDxPar.Add(2)
                        Case TP_Gen_Sonda.Name : IDxPar.Add(2) : IDxPar.Add(3)
                        Case TP_Gen_Pompe.Name : IDxPar.Add(4)
                        Case TP_Gen_ValvolaCarico.Name : IDxPar.Add(5)
                        Case TP_Gen_ValvolaSpurgo.Name : IDxPar.Add(6)
                        Case TP_Gen_TDS.Name : IDxPar.Add(7)
                        Case TP_Gen_PO.Name : IDxPar.Add(2)
                        Case TP_Gen_AcquaAlimento.Name : IDxPar.Add(33)
                        Case TP_ValvolaVapore.Name : IDxPar.Add(31)
                        Case TP_Degasatore.Name : IDxPar.Add(36)
                    End Select
                Case TP_StatoAllarmi.Name
                    Select Case TabControl6.SelectedTab.Name
                        Case TP_LMV37_OssigenoPotenza.Name : IDxPar.Add(30)
                    End Select
                Case TP_DatiContatori.Name : IDxPar.Add(14) : IDxPar.Add(20)
            End Select
        Else
            ' Block 1 is not scanned here, so a full send covers blocks 2 to MaxB that have at
            ' least one NumericUpDownT.
            For idxb = 2 To MaxB
                For idxp = 1 To MaxP
                    If Cfg.MatPar(idxb, idxp).NUDT IsNot Nothing Then
                        IDxPar.Add(idxb)
                        Exit For
                    End If
                Next
            Next
            IDxPar.Remove(1)
        End If

        ' When CONN_DIR is False, blocks are read from the device and kept in RX. If any RX entry
        ' from index 1 up is already filled, the read is skipped and the cached data is used.
        If Not CONN_DIR Then
            For i = 1 To RX.Length - 1
                If RX(i) IsNot Nothing Then GoTo red_dirRX
            Next

            LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)
            ' Bit (idxb - 1) marks block idxb as wanted when any of its parameters has a numeric
            ' or label control. For example, blocks 1, 2 and 4 give 1 + 2 + 8 = 11, sent as the
            ' little-endian bytes 0B 00 00 00 00 00 00 00.
            Dim Flag2Byte As UInt64
            For idxb = 1 To MaxB
                For idxp = 1 To MaxP
                    If Cfg.MatPar(idxb, idxp).NUDT IsNot Nothing OrElse Cfg.MatPar(idxb, idxp).ListLblT IsNot Nothing Then
                        Flag2Byte = Flag2Byte Or 2 ^ (idxb - 1)
                        Exit For
                    End If
                Next
            Next

            DatiTX.AddRange(BitConverter.GetBytes(Flag2Byte))

            ' Command 69 is sent with True and can answer with several frames in DatiRX, which the
            ' loop below splits by block.
            If Not SendCommand(0, 69, True) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(38)) 'ERRORE nella COMUNICAZIONE.
                GoTo riabilita_CmdTX
            End If
            For Jx = 1 To DatiRX.Count
                ' Frames of 11 bytes or fewer carry no parameters and are skipped. Byte 10 names
                ' the block, and everything after the 11-byte header becomes that block's RX
                ' cache.
                If DatiRX(Jx - 1).length <= 11 Then Continue For
                Dim Ix_RX As Byte = DatiRX(Jx - 1)(10) 'indice blocco par letto
                Dim Ix_Par As New List(Of Byte)(CType(DatiRX(Jx - 1), Byte()))
                Ix_Par.RemoveRange(0, 11) ' rimuove primi 11 byte cmd generico
                RX(Ix_RX) = New List(Of Byte)(Ix_Par)
            Next
        End If

red_dirRX:

        'rimuove IDxB non letti
        For IdxB_Read = IDxPar.Count - 1 To 0 Step -1
            ' Walks backwards so RemoveAt does not shift entries still to be checked; blocks the
            ' device did not return are dropped rather than sent.
            If RX(IDxPar(IdxB_Read)) Is Nothing Then IDxPar.RemoveAt(IdxB_Read)
        Next

        If IDxPar.Count = 0 Then
            'ERRORE nella COMUNICAZIONE.
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(38))
            GoTo riabilita_CmdTX
        End If

        ' One command-70 frame per block: a 10-byte prefix (serial, two slave addresses, block
        ' index) followed by the parameters in position order 1 to MaxP.
        For IdxPar_Count = 1 To IDxPar.Count
            LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)

            Dim IDxB As Byte = IDxPar(IdxPar_Count - 1)
            DatiTX.Add(IDxB)

            ' ConfCtr counts payload bytes written after the prefix, so it matches the RX offset
            ' where the next parameter starts.
            Dim ConfCtr As Integer = 0
            For idxp As Integer = 1 To MaxP
                If Cfg.MatPar(IDxB, idxp).NUDT IsNot Nothing Then
                    Dim nud As NumericUpDownT = Cfg.MatPar(IDxB, idxp).NUDT
                    Dim Dimensione As Byte = nud.myDimValue
                    Dim ToSend As Int64
                    ' The value is scaled to an integer by its decimal places, and a negative
                    ' result becomes its two's complement within Dimensione bytes. For example,
                    ' -1.5 with one decimal and size 2 gives -15 + 65536 = 65521 (F1 FF) before
                    ' myOffset is added.
                    ToSend = CDec(Cfg.MatPar(IDxB, idxp).Value) * (10 ^ nud.DecimalPlaces)
                    If ToSend < 0 Then ToSend += 256 ^ Dimensione
                    ToSend += nud.myOffset
                    Dim tmp() As Byte = BitConverter.GetBytes(ToSend)
                    ' GetBytes yields 8 little-endian bytes; keeping the first Dimensione keeps
                    ' the low-order part.
                    ReDim Preserve tmp(Dimensione - 1)
                    DatiTX.AddRange(tmp)

                    ConfCtr += Dimensione
                ElseIf IDxB = 1 AndAlso idxp = 9 Then
                    SetExtraPar(IDxB, idxp, 20, ConfCtr)
                ElseIf IDxB = 1 AndAlso idxp = 10 Then
                    SetExtraPar(IDxB, idxp, 6, ConfCtr)

                ElseIf IDxB = 1 AndAlso idxp = 14 Then
                    SetExtraPar(IDxB, idxp, 15, ConfCtr)
                ElseIf IDxB = 2 AndAlso idxp = 29 Then
                    SetExtraPar(IDxB, idxp, 84, ConfCtr)
                ElseIf Cfg.MatPar(IDxB, idxp).ListLblT IsNot Nothing Then
                    Dim tmp(Cfg.MatPar(IDxB, idxp).ListLblT(0).myDimValue - 1) As Byte
                    DatiTX.AddRange(tmp)
                    ConfCtr += tmp.Length
                End If
            Next

            ' Bytes the device returned past the last mapped parameter are sent back unchanged, so
            ' the block keeps its read length.
            If ConfCtr < RX(IDxB).Count Then
                DatiTX.AddRange(RX(IDxB).GetRange(ConfCtr, RX(IDxB).Count - ConfCtr))
            End If

            ' For ButtonIsel without LeggiOK, blocks 15 and 2 are shared by several tabs.
            ' Parameters shown on the other tabs are overwritten in the frame with the values last
            ' read into RX, so only the visible tab's values change. Other blocks skip this.
            If Not LeggiOK AndAlso Not sender Is ButtonIall Then
                Dim arrsub2() As String = New String() {}
                If IDxB = 15 Then 'Conf_Gen <-> Modbus

                    Select Case TabControl3.SelectedTab.Name
                        Case TP_Conf_Gen.Name
                            'lettura Modbus
                            arrsub2 = GetListNUDT(TabControl3.TabPages("TP_Conf_Modbus"))
                        Case TP_Conf_Modbus.Name
                            'lettura Gen -> Prima Accensione
                            arrsub2 = GetListNUDT(TabControl3.TabPages("TP_Conf_Gen"))
                    End Select

                ElseIf IDxB = 2 Then

                    Select Case TabControl4.SelectedTab.Name
                        Case TP_Gen_Pressione.Name
                            'lettura sonda
                            Dim tmp1 = GetListNUDT(TabControl4.TabPages("TP_Gen_Sonda"))
                            Dim tmp2 = GetListNUDT(TabControl4.TabPages("TP_Gen_Bruciatore"))

                            Array.Resize(arrsub2, tmp1.Length + tmp2.Length)
                            Array.Copy(tmp1, 0, arrsub2, 0, tmp1.Length)
                            Array.Copy(tmp2, 0, arrsub2, tmp1.Length, tmp2.Length)

                            ' Parameter 02.29, the 84-byte hex field, is also restored from RX on
                            ' these three tabs; the TP_Gen_PO case does not restore it.
                            DatiTX_RX("02.29")
                        Case TP_Gen_Bruciatore.Name
                            'lettura Pressione
                            Dim tmp1 = GetListNUDT(TabControl4.TabPages("TP_Gen_Pressione"))
                            Dim tmp2 = GetListNUDT(TabControl4.TabPages("TP_Gen_Sonda"))

                            Array.Resize(arrsub2, tmp1.Length + tmp2.Length)
                            Array.Copy(tmp1, 0, arrsub2, 0, tmp1.Length)
                            Array.Copy(tmp2, 0, arrsub2, tmp1.Length, tmp2.Length)

                            DatiTX_RX("02.29")
                        Case TP_Gen_Sonda.Name
                            'lettura Pressione e Bruc
                            Dim tmp1 = GetListNUDT(TabControl4.TabPages("TP_Gen_Pressione"))
                            Dim tmp2 = GetListNUDT(TabControl4.TabPages("TP_Gen_Bruciatore"))

                            Array.Resize(arrsub2, tmp1.Length + tmp2.Length)
                            Array.Copy(tmp1, 0, arrsub2, 0, tmp1.Length)
                            Array.Copy(tmp2, 0, arrsub2, tmp1.Length, tmp2.Length)

                            DatiTX_RX("02.29")
                        Case TP_Gen_PO.Name
                            Dim tmp1 = GetListNUDT(TabControl4.TabPages("TP_Gen_Pressione"))
                            Dim tmp2 = GetListNUDT(TabControl4.TabPages("TP_Gen_Bruciatore"))
                            Dim tmp3 = GetListNUDT(TabControl4.TabPages("TP_Gen_Sonda"))

                            Array.Resize(arrsub2, tmp1.Length + tmp2.Length + tmp3.Length)
                            Array.Copy(tmp1, 0, arrsub2, 0, tmp1.Length)
                            Array.Copy(tmp2, 0, arrsub2, tmp1.Length, tmp2.Length)
                            Array.Copy(tmp3, 0, arrsub2, tmp1.Length + tmp2.Length, tmp3.Length)

                    End Select
                Else
                    GoTo invia_TX
                End If

                ' Only codes of this block are restored; for example, block 2 keeps codes starting
                ' with "02".
                Dim BPSTR As String = Format(IDxB, "00")
                For Each P As String In arrsub2
                    If Not P.StartsWith(BPSTR) Then Continue For
                    DatiTX_RX(P)
                Next

                ' RX for this block is replaced with the payload about to be sent, taken from
                ' DatiTX after its 10-byte prefix, so later partial sends start from these values.
                Dim tmpRX_Buffer(RX(IDxB).Count - 1) As Byte
                Array.Copy(DatiTX.ToArray, 10, tmpRX_Buffer, 0, tmpRX_Buffer.Length)
                RX(IDxB).Clear()
                RX(IDxB).AddRange(tmpRX_Buffer)
            End If

invia_TX:
            ' A failed write stops the remaining blocks.
            If Not SendCommand(0, 70, False) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(38)) 'ERRORE nella COMUNICAZIONE.
                GoTo riabilita_CmdTX
            End If
        Next

        Try

            ' Block 1 counter parameters go in a separate exchange: command 64 sends a fixed
            ' request, then the six codes below are packed into one command-65 frame.
            If sender Is ButtonIall OrElse TabControl3.SelectedTab Is TP_Conf_Gen Then
                '############################################### lettura contatori generici #################################
                Dim cntGen As Byte = 1
                DatiTX.Add(0)
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)
                DatiTX.Add(8)
                DatiTX.Add(1) : DatiTX.Add(13)

                If SendCommand(0, 64, False) Then
                    Try : cntGen = DatiRX(0)(4) : Catch : End Try
                End If
                ' Each call adds a code only if it exists in DIDT_Idx and falls inside cached
                ' block 1; the first one that passes also writes the frame header through
                ' DatiTX_PG.
                DatiTX_Par("01.11")
                DatiTX_Par("01.12")
                DatiTX_Par("01.13")
                DatiTX_Par("01.31")
                DatiTX_Par("01.32")
                DatiTX_Par("01.34")
                ' Cleared so the next batch built through DatiTX_PG gets its own header.
                PG_cmd = False

                If Not SendCommand(0, 65, False) Then
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(38)) 'ERRORE nella COMUNICAZIONE.
                    GoTo riabilita_CmdTX
                End If
                '############################################### lettura contatori generici #################################
            End If

        Catch ex As Exception
            CursorOFF(True, True)
            ' Errors whose source starts with "SQL Server" go to ErrorDB; any other error is shown
            ' as a message.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB()
            Else
                MsgBox(Err.Description, vbCritical)
            End If
            GoTo riabilita_CmdTX
        End Try

        CursorOFF(True, True)

        ' The success flash goes on the inner tab control for ButtonIall and on its selected page
        ' for ButtonIsel.
        SetPageSel() 'back page

        If sender Is ButtonIall Then
            FlashBorder(TabPageSel, "Lime", 8, 0.5D)
        Else
            FlashBorderInt(PageSel, "Lime", 8, 0.5D)
        End If

        InitToolTipLabel()

' Restores every control disabled at the start, on success and on each error path.
riabilita_CmdTX:
        ButtonM.Enabled = True
        ButtonL.Enabled = True
        ButtonIall.Enabled = True
        ButtonIsel.Enabled = True
        ButtonIdt.Enabled = True
        ButtonIdpct.Enabled = True
        ButtonOF.Enabled = True
        ButtonSF.Enabled = True
        BFstart.Enabled = True
        BFstop.Enabled = True
        PanelDL.Enabled = True

        VarGlobal.NoClose = False
    End Sub

    ''' <summary>
    ''' Records the inner tab control and page that match the top-level tab for the border flash;
    ''' any other top-level tab leaves TabPageSel and PageSel as they were.
    ''' </summary>
    Private Sub SetPageSel()
        Select Case TabControl1.SelectedTab.Name
            Case TP_Configurazione.Name
                TabPageSel = TabControl3
                PageSel = TabControl3.SelectedTab
            Case TP_Generatore.Name
                TabPageSel = TabControl4
                PageSel = TabControl4.SelectedTab
            Case TP_StatoAllarmi.Name
                TabPageSel = TabControl5
                PageSel = TabControl5.SelectedTab
            Case TP_DatiContatori.Name
                TabPageSel = TabControl7
                PageSel = TabControl7.SelectedTab
        End Select
    End Sub

    ''' <summary>
    ''' ToolTipPar codes ("BB.PP") of the NumericUpDownT controls placed on Cin, at any depth.
    ''' </summary>
    Private Function GetListNUDT(ByVal Cin As Control) As String()
        Dim Lst As New List(Of String)
        For Each C As Control In Cin.Controls
            ' A NumericUpDownT's own children are not searched, and controls with an empty tooltip
            ' are left out.
            If TypeOf C Is NumericUpDownT Then
                If ToolTipPar.GetToolTip(C) <> "" Then Lst.Add(ToolTipPar.GetToolTip(C))
            ElseIf C.HasChildren Then
                Lst.AddRange(GetListNUDT(C))
            End If
        Next
        Return Lst.ToArray
    End Function

    ''' <summary>
    ''' True only when idip is a known "BB.PP" code whose byte position lies within the cached RX
    ''' block. For example, "01.11" needs its DIDT_pos to be below RX(1).Count.
    ''' </summary>
    Private Function CkeckSendPar(ByVal idip As String) As Boolean
        Try
            Dim IDxPar = Array.IndexOf(DIDT_Idx, idip)
            If IDxPar < 0 Then Return False

            Dim arr() As String = idip.Split(".")
            If arr.Length <> 2 Then Return False
            Dim IdxB As Integer = arr(0)
            Return DIDT_pos(IDxPar) < RX(IdxB).Count
        Catch ex As Exception
            ' Any failure, such as a non-numeric block part or an unfilled RX entry, counts as not
            ' sendable.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Value holds two hex digits per byte; for example, "0A1F" with dimPar 2 sends 0A then 1F.
    ''' ContTx advances by dimPar so the caller's byte count stays in step.
    ''' </summary>
    Private Sub SetExtraPar(ByVal idxB As Byte, ByVal idxP As Byte, _
                            ByVal dimPar As Byte, ByRef ContTx As Byte)
        Dim tmp(dimPar - 1) As Byte

        For k As Integer = 0 To tmp.Length - 1
            tmp(k) = Val("&H" & Cfg.MatPar(idxB, idxP).Value.Substring(k * 2, 2))
        Next
        DatiTX.AddRange(tmp)
        ContTx += tmp.Length
    End Sub

    ''' <summary>
    ''' Writes the command-65 header only once. Later DatiTX_Par calls append to the same frame
    ''' until the caller clears PG_cmd.
    ''' </summary>
    Private Sub DatiTX_PG()
        If PG_cmd Then Return
        PG_cmd = True
        DatiTX.Add(0)
        DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(8)
    End Sub

    ''' <summary>
    ''' Appends one tagged parameter (format, block, parameter, value bytes) from the control's
    ''' current value, using the same scale, two's-complement and offset encoding as ButtonI_Click.
    ''' </summary>
    Private Sub DatiTX_Par(ByVal idip As String)
        If Not CkeckSendPar(idip) Then Return
        Dim IDxPar = Array.IndexOf(DIDT_Idx, idip)
        Dim DataID = DataIDTable(IDxPar)

        Dim nud As NumericUpDownT = Cfg.MatPar(DataID.Blocco, DataID.Parametro).NUDT
        If nud Is Nothing Then Exit Sub

        Dim Dimensione As Byte = nud.myDimValue
        Dim ToSend As Int64
        ToSend = Convert.ToDouble(nud.Value) * (10 ^ nud.DecimalPlaces)
        If ToSend < 0 Then ToSend += 256 ^ Dimensione
        ToSend += nud.myOffset
        Dim tmp() As Byte = BitConverter.GetBytes(ToSend)
        Array.Resize(tmp, Dimensione)

        DatiTX_PG()
        DatiTX.Add(DataID.Formato) : DatiTX.Add(DataID.Blocco) : DatiTX.Add(DataID.Parametro)
        DatiTX.AddRange(tmp)
    End Sub

    ''' <summary>
    ''' Copies a parameter's bytes from the cached RX block into the frame, shifted by the 10-byte
    ''' prefix; a Dimensione of 0 counts as 1. For example, pos 5 and size 2 copy RX bytes 5 and 6
    ''' to DatiTX 15 and 16.
    ''' </summary>
    Private Sub DatiTX_RX(ByVal idip As String)
        Dim IDxPar = Array.IndexOf(DIDT_Idx, idip)
        Dim pos = DIDT_pos(IDxPar)
        Dim DataID = DataIDTable(IDxPar)

        Dim dim1 As Byte = DataID.Dimensione
        If dim1 = 0 Then dim1 = 1
        dim1 -= 1

        For i As Integer = pos To pos + dim1
            DatiTX(i + 10) = RX(DataID.Blocco)(i)
        Next
    End Sub

#End Region


    ''' <summary>
    ''' The tooltip follows the button state: image 0 offers read, image 1 offers stop.
    ''' </summary>
    Private Sub ButtonDLRead_Paint(sender As Object, e As PaintEventArgs) _
        Handles ButtonDLRead.Paint
        Select Case ButtonDLRead.ImageIndex
            Case 0
                ToolTip1.SetToolTip(sender, QWE(602)) '<QWE602> leggi
            Case 1
                ToolTip1.SetToolTip(sender, QWE(603)) '<QWE603> Stop
        End Select
    End Sub

    Private Sub ButtonDLRead_Click(sender As Object, e As EventArgs) _
        Handles ButtonDLRead.Click

        ' A click during a running read only switches the image back to 0. The loop then ends when
        ' it checks ImageIndex after its current record.
        If ButtonDLRead.ImageIndex = 1 Then
            ButtonDLRead.ImageIndex = 0
            Return
        End If

        ButtonL.Enabled = False
        ButtonDLRead.Enabled = False
        ButtonDLDelete.Enabled = False
        ButtonDLSave.Enabled = False
        ButtonDLClear.Enabled = False

        CursorON(True, "")

        Dim LastDL As Object = Nothing
        ' Row 0 holds the newest log because the grid is re-sorted descending after each add;
        ' reading stops when that date comes back.
        If DGV.RowCount > 0 Then LastDL = CDate(DGV.Rows(0).Cells("Column1").Value)
        Dim DataLog As New Date
        Dim i As Integer = 0
        Dim cont As Integer = 0
        Do
            ' Requests index 0 for the first record and 1 for each following one.
            DatiTX.Add(i)
            If Not SendCommand(0, 40, False) Then
                CursorOFF(True, False)
                ShowMsgBoxError()
                GoTo ripristina_cmd
            End If
            Dim dlog() As Byte = DatiRX(0)

            ' Short replies are padded with zeros to 13 bytes; a zero month or day then fails in
            ' the Date constructor and ends the loop.
            If dlog.Length < 13 Then ReDim Preserve dlog(12)

            ' After the first reply the button becomes a stop button and is enabled again, so the
            ' read can be interrupted.
            If i = 0 Then
                ButtonDLRead.ImageIndex = 1
                i = 1
                ButtonDLRead.Enabled = True
            End If

            Try
                DataLog = New Date(GetYear(dlog(1), True), dlog(2), dlog(3), dlog(4), dlog(5), dlog(6))
            Catch
                Exit Do
            End Try

            If (LastDL IsNot Nothing AndAlso DataLog = LastDL) OrElse
               (DTPDL.Checked AndAlso DataLog < DTPDL.Value) Then Exit Do

            ' Status bytes 11 and 12 show 0 as OFF, 255 as ON, and any other value as its number.
            Dim str1 As String = dlog(11)
            Select Case dlog(11)
                Case 0 : str1 = "OFF"
                Case 255 : str1 = "ON"
            End Select

            Dim str2 As String = dlog(12)
            Select Case dlog(12)
                Case 0 : str2 = "OFF"
                Case 255 : str2 = "ON"
            End Select

            ' Bytes 7-8 and 9-10 are little-endian words in tenths. The first passes through
            ' Word_To_Complemento2; the second is used as is, so 2C 01 gives 300 and "30.0".
            DGV.Rows.Add(DataLog, Format(Word_To_Complemento2(dlog(7) + dlog(8) * 256) / 10, "0.0"), _
                         Format((CInt(dlog(9) + CInt(dlog(10) * 256)) / 10), "0.0"), str1, str2)
            DGV.Sort(DGV.Columns("Column1"), System.ComponentModel.ListSortDirection.Descending)

            cont += 1
            Label625.Text = cont & " new logs"
        Loop While ButtonDLRead.ImageIndex <> 0

        Label625.Text = cont & " new logs"

        CursorOFF(True, False)
        FlashBorder(DGV, "Lime", 10, 0.5D)

ripristina_cmd:
        ButtonL.Enabled = True
        ButtonDLRead.Enabled = True
        ButtonDLDelete.Enabled = True
        ButtonDLSave.Enabled = True
        ButtonDLClear.Enabled = True

        ' Resets the image to 0 so the next click starts a new read instead of stopping.
        ButtonDLRead.ImageIndex = 0
    End Sub

End Class
