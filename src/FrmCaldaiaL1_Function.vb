Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'Form Dispositivo SLAVE di caldaia
    '
    'Variabili Form
    '
    'Ind_L1				        Indirizzo Liv1
    'InModifica					Disposizione Grafica Form (In modifica dei dati: finestra ingrandita con panel per la risposta dell'utente)
    'SelectedRow			        Riga del DGV nella quale è stato fatto click con mouse
    'SelectedColumn		        Colonna del DGV nella quale è stato fatto click con mouse
    'AL_SlavesOnThisLevel        array con gli indirizzi dei Slave presenti allo stesso livello del corrente Form
    'OnChange					Box di modifica dato abilitato

    'Passa il focus addr piu alto
    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click 'addressButtonNext
        'passo al successivo slave di stesso livello o al più alto se nel frattempo ho selezionato
        'direttamente l'ultimo, e quindi ad una addr piu alta dello slave successivo di quella corrente..
        If AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1) = Val(TB_NS.Text) Then Exit Sub
        ' Navigation is blocked while the change box is active.
        If OnChange = True Then Exit Sub
        ' Stops at Count - 2 so that i + 1 stays inside the list. If the shown address is not in
        ' the list, nothing happens.
        For i As Integer = 0 To AL_SlavesOnThisLevel.Count - 2
            If AL_SlavesOnThisLevel.Item(i) = Val(TB_NS.Text) Then
                TB_NS.Text = AL_SlavesOnThisLevel.Item(i + 1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
    End Sub
    'Passa il focus addr piu alto
    Private Sub Button_Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Last.Click 'addressButtonLast
        If AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1) = Val(TB_NS.Text) Then Exit Sub
        If OnChange = True Then Exit Sub
        TB_NS.Text = AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1)
        LoadNewSlave()
    End Sub

    'Visualizzazione dati dei dispositivi gestiti solo se presenti device
    Private Function SlaveDetected() As Boolean
        SlaveDetected = False
        ' A grid holding only row 0, or no rows at all, reports no slave. Row 0 is never checked
        ' for a type.
        If Not DGV_Ind.RowCount = 1 Then
            For i As Integer = 1 To DGV_Ind.RowCount - 1
                If DGV_Ind.Item("TipoSlaveDB", i).Value > 0 Then
                    Return True
                End If
            Next
        End If
    End Function

    'Creazione Pannello per visualizzazione Pesantezza supplementare
    Private Sub GroupBox10_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox10.VisibleChanged
        'Make the Expand PB invisible when Min PB is visible 
        'and vice versa...
        Panel_PIU.Visible = Not sender.visible
        ' Exactly one of the expand and collapse panels is shown, matching the group box
        ' visibility.
        Panel_MENO.Visible = CBool(sender.visible)
    End Sub

    'Creazione Pannello per la modifica dei dati globali 130826
    Private Sub GroupBox14_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox14.VisibleChanged
        'Make the Expand PB invisible when Min PB is visible 
        'and vice versa...
        Panel_PIU_dati.Visible = Not sender.visible
        Panel_MENO_dati.Visible = CBool(sender.visible)
    End Sub

    'Visualizzazione e Accensione Panel Piu 130720
    Private Sub Panel_MENO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_MENO.Click
        GroupBox10.Visible = False
        Panel_MENO.Visible = False
        Panel_PIU.Visible = True
    End Sub
    Private Sub Panel_PIU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_PIU.Click
        GroupBox10.Visible = True
        Panel_MENO.Visible = True
        Panel_PIU.Visible = False
    End Sub


    'Visualizzazione e Accensione Panel Meno dati 130826
    Private Sub Panel_MENO_dati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_MENO_dati.Click
        ' The data panel cannot be collapsed while editing, because that panel carries the user's
        ' answer.
        If InModifica = True Then Exit Sub
        GroupBox14.Visible = False
        Panel_MENO_dati.Visible = False
        Panel_PIU_dati.Visible = True
    End Sub
    Private Sub Panel_PIU_dati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_PIU_dati.Click
        GroupBox14.Visible = True
        Panel_MENO_dati.Visible = True
        Panel_PIU_dati.Visible = False
    End Sub

    'Modifica dati globali (locazione) 130826
    Private Sub B_Modifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Modifica.Click
        If SlaveDetected() = False Then Exit Sub

        SetModifica(True)
        SetColumnsMod(True)
    End Sub

    Private Sub B_Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Annulla.Click
        SetModifica(False)
        SetColumnsMod(False)
        CursorON(False, "")

        ' Reloads from the database, which discards unsaved grid edits.
        RefreshData_DB(True)
        CursorOFF(True, True)
    End Sub

    Private Sub B_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Salva.Click
        Me.B_Annulla.Enabled = False
        Me.B_Salva.Enabled = False
        Me.B_Invia_Dati.Enabled = False
        CursorON(True, QWE(79))

        SetColumnsMod(False)
        DGV_Ind.Refresh()
        Try
            ' TabSlave is written and reloaded before the boiler and plant controller tables are
            ' updated from the grid values.
            Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

            For I = 1 To DGV_Ind.Rows.Count
                Dim Locazione As String = ""
                ' A null cell leaves the field as "".
                Try : Locazione = DGV_Ind.Item("Locazione", I - 1).Value : Catch : End Try

                ' Absent units (type 0) get no per-type table write.
                Select Case DGV_Ind.Item("TipoSlaveDB", I - 1).Value
                    Case 3 'Caldaia
                        Form1.TabCaldaiaTableAdapter.UpdateLocazione(Locazione, Ind_L1, DGV_Ind.Item("IndSlave2", I - 1).Value)
                    Case 4 'GestioneImpianto
                        Form1.TabGestioneImpiantoTableAdapter.UpdateLocazione(Locazione, Ind_L1, DGV_Ind.Item("IndSlave2", I - 1).Value)
                End Select
            Next
            Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
            Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

        Catch
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ErrorDB("")
            Close()
        End Try
        SetModifica(False)
        CursorOFF(True, True)
    End Sub

    ' Edit mode locks every other action until Salva or Annulla leaves it.
    Private Sub SetModifica(ByVal Val As Boolean)
        InModifica = Val
        Me.B_Modifica.Enabled = Not Val
        Me.B_Annulla.Enabled = Val
        Me.B_Salva.Enabled = Val
        Me.B_Invia_Dati.Enabled = Not Val
        GroupBox10.Enabled = Not Val
        Me.B_LeggiGenerale.Enabled = Not Val
        Me.B_Esporta.Enabled = Not Val
        Me.B_AggiornaDB.Enabled = Not Val
        P_ChangeSlave.Enabled = Not Val
    End Sub

    Private Sub SetColumnsMod(ByVal Val As Boolean)
        If Val Then
            SetDGVColor(DGV_Ind, Color.White)
            ' The grid itself is read-only, which would keep the column read-only too.
            DGV_Ind.ReadOnly = False
            DGV_Ind.Columns("Locazione").ReadOnly = False
            For I = 1 To DGV_Ind.Rows.Count
                DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Khaki
            Next
        Else
            For I = 1 To DGV_Ind.RowCount
                DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.White
            Next
            DGV_Ind.Columns("Locazione").ReadOnly = True
            DGV_Ind.ReadOnly = True
        End If
    End Sub

    'Invio dati globali (locazione) agli slave
    Private Sub B_Invia_Dati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Invia_Dati.Click
        If SlaveDetected() = False Then Exit Sub

        NoClose = True
        EnableTast(False)
        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)
        CursorON(True, QWE(76))
        DGV_Ind.FirstDisplayedScrollingRowIndex = 0

        For I = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("TipoSlaveDB", I - 1).Value > 0 Then 'Caldaia = 3 / Gestione impianto = 4
                ' The order of these loads builds the payload for command 45. Reordering them, or
                ' changing the lengths 7, 15, 15 and 7, changes what is sent.
                Call LoadString(MATRICOLA_MASTER, 7)
                Seriale.DatiTX.Add(Ind_L1)
                Seriale.DatiTX.Add(DGV_Ind.Item("IndSlave2", I - 1).Value)
                Seriale.DatiTX.Add(0)

                Dim ST_Locazione As String = DGV_Ind.Item("Locazione", I - 1).Value.ToString
                Call LoadString(ST_Locazione, 15)

                ' Tenant and SMS code have no column in this grid: they go as the slave table keeps
                ' them.
                Call LoadString(DGV_Ind.Rows(I - 1).DataBoundItem("Inq").ToString, 15)
                Call LoadString(DGV_Ind.Rows(I - 1).DataBoundItem("SMS").ToString, 7)

                Dim ErrorCode As Double = 0

                If SendCommand(0, 45, False, False) Then 'Modifica dati slave
                    DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.YellowGreen

                ElseIf ERROR_CODE.Contains("ErrCode") Then
                    ' Parses the number after the colon, e.g. "ErrCode:2" gives 2. Val yields 0
                    ' for non-numeric text, which matches no case, so that row is left uncoloured
                    ' and the loop goes on.
                    ErrorCode = Val(ERROR_CODE.Substring(ERROR_CODE.IndexOf(":") + 1))
                    Select Case ErrorCode
                        ' Aborts the whole send: later rows are not sent and the finishing flash
                        ' and Chiamata(90) are skipped.
                        Case 1 'Device already exists
                            CursorOFF(True, True)
                            ShowMsgBoxError(QWE(77))
                            GoTo Fine

                        ' Only this row is marked failed; the loop continues with the next device.
                        Case 2
                            DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Red
                    End Select

                Else
                    ' Any failure without an error code resets all colours and aborts, like code
                    ' 1.
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(77))
                    SetDGVColor(DGV_Ind, Color.White)
                    GoTo Fine
                End If
            End If
        Next

        CursorOFF(True, True)
        FlashBorder(DGV_Ind, "Lime", 10, 0.5D)
        Chiamata(90, "")

Fine:
        EnableTast(True)
        NoClose = False
    End Sub

    'Aggiornamento Dati Form
    'Input
    '
    'ReLoad
    '
    'Routine:
    'Carica/Aggiorna dati Form
    Public Sub RefreshData_DB(Optional ByVal ReLoad As Boolean = True)
        On Error GoTo err_Refresh
        If ReLoad = True Then
            Dim Allarmi As List(Of Object)
            Allarmi = New List(Of Object)
            For i As Integer = 1 To DGV_Ind.Rows.Count
                Allarmi.Add(DGV_Ind.Item("Allarmi", i - 1).Value)
            Next
            Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
            ' Alarm images are saved before the refill and put back by position only if the row
            ' count is unchanged. After an add or delete they are dropped rather than shifted onto
            ' the wrong rows.
            If Allarmi.Count = DGV_Ind.RowCount Then
                For i As Integer = 1 To DGV_Ind.Rows.Count
                    DGV_Ind.Item("Allarmi", i - 1).Value = Allarmi.Item(i - 1)
                Next
            End If
        End If
        Dim R_C As New DatabaseDataSet.TabCaldaiaDataTable
        Dim R_GI As New DatabaseDataSet.TabGestioneImpiantoDataTable

        For ind As Integer = 1 To DGV_Ind.Rows.Count 'aggiornamento uno ad uno
            Dim tipo As Object = DGV_Ind.Item("TipoSlaveDB", ind - 1).Value
            Select Case tipo
                Case Is = 0 'elemento assente
                    DGV_Ind.Item("TipoSlave", ind - 1).Value = SetMenu.QWE(45)
                Case Is = 3 'Caldaia
                    DGV_Ind.Item("TipoSlave", ind - 1).Value = SetMenu.QWE(4)
                    Form1.TabCaldaiaTableAdapter.GetDataSlave(R_C, Ind_L1, CShort(DGV_Ind.Item("IndSlave2", ind - 1).Value))
                    ' This assumes GetDataSlave returned at least one row. If none comes back,
                    ' Item(0) throws, ErrorDB is called, and the later rows and the add button
                    ' state are left as they were.
                    DGV_Ind.Item("FW", ind - 1).Value = R_C.Item(0).RevFW
                Case Is = 4 'GestioneImpianto
                    DGV_Ind.Item("TipoSlave", ind - 1).Value = SetMenu.QWE(57)
                    Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(R_GI, Ind_L1, CShort(DGV_Ind.Item("IndSlave2", ind - 1).Value))
                    DGV_Ind.Item("FW", ind - 1).Value = R_GI.Item(0).RevFW
            End Select
            ' Row 0 never gets a delete link, and the click handler also refuses to delete it.
            If ind > 1 Then DGV_Ind.Item("C_Delete", ind - 1).Value = SetMenu.QWE(21)
        Next
        ' Sixteen rows means row 0 plus the addresses 1 to 15, so the level is full and adding is
        ' disabled.
        If DGV_Ind.Rows.Count = 16 Then
            B_Aggiungi.Enabled = False
            TB_I.Clear()
            TB_M.Clear()
        Else
            B_Aggiungi.Enabled = True
        End If
        Exit Sub
err_Refresh:
        ErrorDB("")
    End Sub

    'impostazione selezione sempre su riga nulla (pulizia della selezione, importante in DGV con rowCount > di quelle visibili
    Private Sub DGV_Ind_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_Ind.SelectionChanged
        ' The grid never shows a selection, so a click acts only through the mouse-up handler.
        DGV_Ind.ClearSelection()
    End Sub
    'controllo della riga/colonna nella quale si fa il trigger 
    Private Sub DGV_Ind_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_Ind.CellMouseUp

        Dim TempValue As Object
        Dim TempMatricola As String
        Dim TempTipoSlave As Byte
        Dim TempIndSlave2 As Byte

        SelectedRow = e.RowIndex
        ' The column comes from CurrentCell rather than from the event arguments. Only columns 0
        ' and 12 react: 12 deletes the row's slave and 0 opens its detail window.
        SelectedColumn = DGV_Ind.CurrentCell.ColumnIndex
        DGV_Ind.ClearSelection()

        ' No grid action while the form is in edit mode.
        If InModifica = True Then Exit Sub
        On Error GoTo err_RowChange
        If SelectedRow < 0 Then Exit Sub
        If Not (SelectedColumn = 12 Or SelectedColumn = 0) Then Exit Sub
        If e.Button = MouseButtons.Left Then
            'ho cliccato la dataline 
            With Me
                Select Case SelectedColumn 'colonna selezionata
                    Case Is = 12
                        If SelectedRow = 0 Then Exit Sub
                        TempValue = MsgBox(QWE(58) & DGV_Ind.Item("IndSlave2", SelectedRow).Value & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                        If TempValue = MsgBoxResult.No Then Exit Sub
                        ' Type, serial and address are read before DeleteSlave, because the refill
                        ' below replaces the rows.
                        TempTipoSlave = CByte(DGV_Ind.Item("TipoSlaveDB", SelectedRow).Value)
                        TempMatricola = CStr(DGV_Ind.Item("Matricola", SelectedRow).Value)
                        TempIndSlave2 = DGV_Ind.Item("IndSlave2", SelectedRow).Value
                        DeleteSlave(TempTipoSlave, TempMatricola, CByte(Ind_L1), TempIndSlave2)
                        Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
                        RefreshData_DB()
                        If Not DGV_Ind.Rows.Count <= 0 Then
                            If SelectedRow = 0 Then SelectedRow += 1 'scorre della riga sotto...
                            ' Scrolls so the row above the deleted one is at the top.
                            .DGV_Ind.FirstDisplayedScrollingRowIndex = SelectedRow - 1
                            DGV_Ind.ClearSelection()
                        End If
                        TB_I.Clear()
                        TB_M.Clear()
                        ' The totals in the main window are refreshed after the delete. The
                        ' level-2 count in FrmBririzo is updated only for a nonzero level address.
                        Form1.DGV("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot
                        If Ind_L1 > 0 Then
                            FrmBririzo.DGV_Ind("NumSlaveLiv2", FrmBririzo.DGV_Ind.CurrentRow.Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveLiv2(Ind_L1)
                        End If

                    Case Is = 0
                        ' Clicking the address of row 0 switches to the level 1 tab instead of
                        ' opening a slave.
                        If SelectedRow = 0 Then
                            TabControl1.SelectedIndex = 1 'DGV_Liv1
                            Exit Sub
                        End If
                        TempTipoSlave = CByte(DGV_Ind.Item("TipoSlaveDB", SelectedRow).Value)
                        Select Case TempTipoSlave
                            Case 3
                                ' The tab control stays disabled while the boiler detail window is
                                ' open. The error handler below enables it again.
                                TabControl1.Enabled = False
                                ' Level and address are stored in VarGlobal before the detail
                                ' window is shown.
                                VarGlobal.CaldaiaLiv1 = CByte(L_IB1.Text)
                                VarGlobal.CaldaiaLiv2 = CByte(DGV_Ind.Item("IndSlave2", SelectedRow).Value)
                                FrmCaldaiaL2.Show()
                            Case 4
                                FrmGestioneImpianto.Show()
                        End Select
                End Select
            End With
        End If
        Exit Sub
err_RowChange:
        ErrorDB("")
        TabControl1.Enabled = True
    End Sub
    'Inserimento DB di un nuovo slave inizialmente non OnLine (evitare duplicazione)
    Private Sub B_Aggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Aggiungi.Click
        'salvataggio dati sul DB e aggiunta della riga sul DataGrid
        On Error GoTo err_Add
        If (TB_I.Text = "") Or (TB_M.Text = "") Then Exit Sub
        Dim TempIndSlave2 As String = TB_I.Text
        ' The serial is padded to seven digits, so "123" is stored as "0000123". The key and
        ' validation handlers compare with Val, so "123" still matches the stored value.
        Dim TempMatricola As String = Format$(Val(TB_M.Text), "0000000")
        ' The new slave is inserted with type 0 (absent). Uniqueness of address and serial is
        ' checked by the key and validation handlers, not here.
        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, CShort(TempIndSlave2), CType(0, System.Nullable(Of Short)), TempMatricola, "", "", "")
        Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
        ' False skips the refill, since both fills were just done above.
        RefreshData_DB(False)
        For i As Integer = 1 To DGV_Ind.Rows.Count
            If DGV_Ind.Item("IndSlave2", i - 1).Value = TempIndSlave2 Then
                DGV_Ind.FirstDisplayedScrollingRowIndex = i - 1
                DGV_Ind.Rows(i - 1).Selected = True
                Exit For
            End If
        Next
        If DGV_Ind.Rows.Count < 16 Then 'slave disponibili da nuova indirizzazione
            ' After address 15 the proposal wraps to the lowest free address. Otherwise it moves
            ' upward from the one just used.
            If TB_I.Text = "15" Then 'ciclo nuovamente dal minimo libero
                TB_I.Text = MinFree()
            Else
                TB_I.Text = NextFree()
            End If
            TB_M.Clear()
            TB_M.Focus()
        End If
        If Ind_L1 > 0 Then
            FrmBririzo.DGV_Ind("NumSlaveLiv2", FrmBririzo.DGV_Ind.CurrentRow.Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveLiv2(Ind_L1)
        End If
        Form1.DGV("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot
        Exit Sub
err_Add:
        ErrorDB("")
    End Sub
    'selezione (minimoFree) dell'indirizzamento 
    Private Function MinFree() As Byte
        Dim i As Byte
        ' Compares each row's address with its zero-based position. If no row qualifies, the loop
        ' variable ends one past Count, so Count is returned.
        For i = 1 To Me.DatabaseDataSet.TabSlave.Count
            If Me.DatabaseDataSet.TabSlave.Item(i - 1).IndSlave2 > i - 1 Then
                Return i - 1
            End If
        Next
        Return i - 1
    End Function
    'menù della gestione next add libero + 1 (non per I=0)
    Private Function NextFree() As Byte
        ' Dim IndFree(16) gives indexes 0 to 16, so every stored address up to 16 can be marked as
        ' taken.
        Dim IndFree(16) As Boolean
        Dim k As Byte
        For k = 1 To Me.DatabaseDataSet.TabSlave.Count
            IndFree(Me.DatabaseDataSet.TabSlave.Item(k - 1).IndSlave2) = True
        Next
        For k = CByte(TB_I.Text) + 1 To 15
            If IndFree(k) = False Then Return k
        Next
        Return MinFree()
    End Function
    'Abilita disabilita UI
    Private Sub EnableTast(Optional ByVal Par As Boolean = True)
        GroupBox10.Enabled = Par
        GroupBox14.Enabled = Par
        B_LeggiGenerale.Enabled = Par
        B_Esporta.Enabled = Par
        B_AggiornaDB.Enabled = Par
        P_ChangeSlave.Enabled = Par
    End Sub
    'Modifica Matricola evidenziata (analisi input e validazione 241014)
    Private Sub TB_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_M.TextChanged
        If TB_M.Text = "" Then Exit Sub
        ' A bare line break from Enter is cleared rather than kept as a value.
        If TB_M.Text = vbCrLf Then TB_M.Text = "" : Exit Sub
        If Not IsNumeric(TB_M.Text) Then TB_M.Text = "" : Exit Sub
        ' When the field is full, focus jumps to the address field, or to Add if an address is
        ' already typed.
        If TB_M.Text.Length = TB_M.MaxLength Then
            If TB_I.Text <> "" Then
                B_Aggiungi.Focus()
            Else
                TB_I.Focus()
            End If
        End If
    End Sub

    'validazione di I
    Private Sub TB_I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_I.TextChanged
        If TB_I.Text = "" Then Exit Sub
        If TB_I.Text = vbCrLf Then TB_I.Text = "" : Exit Sub 'controllo input di solo vbcrlf
        If Not IsNumeric(TB_I.Text) Then TB_I.Text = "" : Exit Sub
        ' Anything above 15 is cleared while typing. 0 is still accepted here and is rejected only
        ' on Enter or validation.
        If Val(TB_I.Text) > 15 Then TB_I.Text = "" : Exit Sub
        If TB_I.Text.Length = TB_I.MaxLength Then
            If TB_M.Text <> "" Then
                B_Aggiungi.Focus()
            Else
                TB_M.Focus()
            End If
        End If
    End Sub

    'istruzioni da eseguire su testo campo matricola
    Private Sub TB_M_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_M.KeyDown
        If e.KeyValue = Keys.Enter Then
            If TB_M.Text = "" Then Exit Sub
            If Not IsNumeric(TB_M.Text) Then TB_M.Text = "" : Exit Sub
            For i As Integer = 1 To DGV_Ind.RowCount
                ' An existing serial is cleared, so Enter never adds a duplicate.
                If Val(TB_M.Text) = Val(DGV_Ind.Item("Matricola", i - 1).Value) Then TB_M.Clear() : Exit Sub
            Next
            If TB_I.Text <> "" Then
                ' The handler is called directly, so sender and e are Nothing.
                B_Aggiungi_Click(Nothing, Nothing)
            Else
                TB_I.Focus()
            End If
        End If
    End Sub
    Private Sub TB_I_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_I.KeyDown
        If e.KeyValue = Keys.Enter Then
            If TB_I.Text = "" Then Exit Sub
            If Not IsNumeric(TB_I.Text) Then TB_I.Text = "" : Exit Sub
            ' Addresses outside 1 to 15, or already in use on this level, are cleared before any
            ' add.
            If Val(TB_I.Text) < 1 Or Val(TB_I.Text) > 15 Then TB_I.Clear() : Exit Sub
            For i As Integer = 1 To DGV_Ind.RowCount
                If Val(TB_I.Text) = Val(DGV_Ind.Item("IndSlave2", i - 1).Value) Then TB_I.Clear() : Exit Sub
            Next
            If TB_M.Text <> "" Then
                B_Aggiungi_Click(Nothing, Nothing)
            Else
                TB_M.Focus()
            End If
        End If
    End Sub

    Private Sub TB_M_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_M.Validated
        'controllo correttezza matricola
        If TB_M.Text = "" Then Exit Sub
        For i As Integer = 1 To DGV_Ind.RowCount
            ' Same duplicate check as on Enter, applied when focus leaves the field.
            If Val(TB_M.Text) = Val(DGV_Ind.Item("Matricola", i - 1).Value) Then TB_M.Clear() : Exit Sub
        Next
    End Sub

    Private Sub TB_I_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_I.Validated
        'controllo correttezza indirizzo (deve essere unico, e compreso tra 1 e 15)
        If TB_I.Text = "" Then Exit Sub
        ' Same range and uniqueness rule as on Enter, applied when focus leaves the field.
        If Val(TB_I.Text) < 1 Or Val(TB_I.Text) > 15 Then TB_I.Clear() : Exit Sub
        For i As Integer = 1 To DGV_Ind.RowCount
            If Val(TB_I.Text) = Val(DGV_Ind.Item("IndSlave2", i - 1).Value) Then TB_I.Clear() : Exit Sub
        Next
    End Sub

End Class
