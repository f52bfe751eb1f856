' Manages the slave address grid DGV_Ind and the fields for adding entries to it. Releasing the
' left button on column 1 opens a configuration window chosen by the row's Tipo. The delete button
' removes the checked rows from the database and reloads only the tables of the deleted types. The
' add button validates TB_I, TB_M and TB_MC, inserts the slave, refreshes the grid and prepares
' the next entry. The MBUS and Modbus checkboxes exclude each other and rearrange those fields,
' while Form1's table adapters and column C5 of Form1.DGV take the database changes and the new
' slave total.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

#Region "GESTIONE LOGICA"

    'Riga/colonna selezionata corrente
    Private Sub DGV_Ind_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_Ind.CellMouseUp
        'Quando lascio il click sulla riga, faccio apparire la finestra di configurazione dell'indirizzo

        If e.RowIndex < 0 Then Exit Sub

        'Se sono in modifica esco
        If InModifica Then Exit Sub

        ' The row and column come from the grid's current cell, not from e, and are kept in
        ' form-level fields.
        SelectedRow = DGV_Ind.CurrentCell.RowIndex
        SelectedColumn = DGV_Ind.CurrentCell.ColumnIndex

        If SelectedRow >= 0 Then
            If SelectedRow >= 0 AndAlso SelectedColumn = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
                If InModifica Then Exit Sub
                'Attivo la finestra di configurazione per lo slave selezionato
                If SelectedRow >= 0 Then
                    ' Tipo picks the window. Types 1, 2 and 5 are closed and shown again, 3 and 4
                    ' are only shown, and 6 or 7 is passed to FrmModbus through
                    ' AccessibleDescription.
                    Select Case DGV_Ind.Item("Tipo", SelectedRow).Value
                        Case 1
                            FrmContabilizzazione.Close()
                            FrmContabilizzazione.Show()
                        Case 2
                            FrmClima.Close()
                            FrmClima.Show()
                        Case 3
                            FrmCaldaiaL1.Show()
                        Case 4
                            FrmGestioneImpianto.Show()
                        Case 5
                            FrmMBUS.Close()
                            FrmMBUS.Show()
                        Case 6, 7
                            FrmModbus.AccessibleDescription = DGV_Ind.Item("Tipo", SelectedRow).Value

                            FrmModbus.Show()
                        Case Else
                            Exit Sub
                    End Select

                    ' Case Else exits before this, so an unknown Tipo leaves TabControl1 enabled.
                    TabControl1.Enabled = False
                End If
            End If
        End If
    End Sub

#End Region

#Region "XXX"

    ''' <summary>
    ''' n, i and z are Bytes, so a count or row index past 255 raises an overflow, which jumps to
    ''' err_.
    ''' </summary>
    Private Sub EliminaSelDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_EliminaSelDB.Click
        Dim k As Integer
        Dim n, j As Byte
        Dim i, z As Byte

        ' On any error, err_ reports through ErrorDB and closes the form.
        On Error GoTo err_ 'sorgenti

        'Controllo nr. slave selezionati
        For k = 1 To DGV_Ind.RowCount
            ' Counts the rows whose C_Sel checkbox is ticked; nothing happens when none are
            ' ticked.
            If CBool(DGV_Ind.Rows.Item(k - 1).Cells("C_Sel").Value) Then
                n += 1
            End If
        Next

        If n > 0 Then
            ' Deletion goes ahead only if the user answers Yes.
            If MsgBox(QWE(419), MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> MsgBoxResult.Yes Then
                Exit Sub
            End If

            ' If every row is checked, the else branch wipes all slaves instead of deleting them
            ' one by one.
            If n < DGV_Ind.RowCount Then
                ' The progress bar goes up by one for each deleted row, so its maximum is the
                ' checked count.
                Form1.StatusPB.Maximum = n

                j = 0

                For i = 0 To DGV_Ind.RowCount - 1
                    'Slave selezionato
                    If CBool(DGV_Ind.Rows(i).Cells("C_Sel").Value) Then
                        'Codice direttamente dalla tabella TipoAlarm
                        z = CByte(DGV_Ind.Item("Tipo", i).Value)

                        ' After each delete, types 60 and 70 are mapped to 0 and bit 2^z is ORed
                        ' into j. For example, deleting a type 1 and a type 3 row gives j = 2 Or 8
                        ' = 10.
                        Call DeleteSlaveDBOnly(z, _
                                               DGV_Ind.Item("Matricola", i).Value, _
                                               DGV_Ind.Item("IndSlave1", i).Value, 0, False)
                        'Controllo se DB bririzo V2.00 (solo ver.200)
                        If z = 60 OrElse z = 70 Then
                            'IL VALORE NON DEVE ESSERE ESATTAMENTE UGUALE AL TIPO
                            '(SALE: 3000->1000, per esempio)!!
                            z = 0
                        End If

                        'Scelta tabella da modificare
                        'matrice particolare di bit con 1 in un certo punto a seconda della tabella/tipo
                        '(da upd_table)
                        j = j Or 2 ^ z

                        ' Refreshing the status strip makes the progress visible while the loop is
                        ' still running.
                        Form1.StatusPB.Value += 1
                        Form1.StatusStrip1.Refresh()
                    End If
                Next i

                ' The bit mask in j tells UpdateGlobalDataset which tables the deleted types
                ' touch.
                Call UpdateGlobalDataset(j)

                'tabelle specifiche del tipo di slave rilevato
                '(se aggiungiamo/modifichiamo l'ultimo slave di un certo tipo dobbiamo
                'aggiornare anche la tabella corrispondente!!)
                Form1.TabSlaveTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabSlave)
                ' And binds tighter than Or, so this is true when bit 1, 2 or 5 is set. With j =
                ' 10, j And 2 gives 2, so TabSlaveBririzo is reloaded.
                If j And (2 ^ 1) Or _
                   j And (2 ^ 2) Or _
                   j And (2 ^ 5) Then

                    Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabSlaveBririzo)
                End If
                ' Bit 3 (type 3) means TabCaldaia must be reloaded.
                If j And (2 ^ 3) Then

                    Form1.TabCaldaiaTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabCaldaia)
                End If
                ' Bit 4 (type 4) means TabGestioneImpianto must be reloaded.
                If j And (2 ^ 4) Then

                    Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabGestioneImpianto)
                End If

                ' Reloads the grid data, then resets the progress bar for later operations.
                Call RefreshData_DB(False)
                Form1.StatusPB.Value = 0
            Else
                'Se ho eliminato tutti gli Slave in lista resetto la tabella
                Call DeleteAllSlave()
                ' Empties every table of this form's dataset, not only TabSlave.
                Me.DatabaseDataSet.Clear()

            End If
            ' Both input fields are cleared whether some rows or all rows were deleted.
            TB_I.Clear()
            TB_M.Clear()

            ' Writes the new slave total into column C5 of Form1's selected row; with no selected
            ' row there, this throws and goes to err_.
            Form1.DGV.Item("C5", Form1.DGV.SelectedRows.Item(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()

        End If

        ' Keeps the normal path out of the error handler below.
        Exit Sub
        '____
err_:
        Call ErrorDB("")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Collects each invalid TextBox at most once. TB_I must be numeric, round into 0..255 and not
    ''' already be an IndSlave1 address. For example, "300" rounds to 300 and is rejected.
    ''' </summary>
    Private Function DataValid() As Boolean
        Dim WrongControl As Collection
        Dim j, V As Integer
        Dim T As TextBox

        WrongControl = New Collection
        If Not IsNumeric(TB_I.Text) OrElse Math.Round(CDbl(TB_I.Text)) < 0 OrElse Math.Round(CDbl(TB_I.Text)) > 255 Then
            WrongControl.Add(TB_I)
        Else
            For j = 1 To DGV_Ind.Rows.Count
                If Val(DGV_Ind.Item("IndSlave1", j - 1).Value) = Val(TB_I.Text) Then
                    WrongControl.Add(TB_I)
                    Exit For
                End If
            Next
        End If

        ' Duplicate Matricola values are rejected only when neither MBUS nor Modbus is checked.
        If Not IsNumeric(TB_M.Text) Then
            WrongControl.Add(TB_M)
        ElseIf CB_MBUS.Checked = False And CB_MODBUS.Checked = False Then
            For j = 1 To DGV_Ind.Rows.Count
                If Val(DGV_Ind.Item("Matricola", j - 1).Value) = Val(TB_M.Text) Then
                    WrongControl.Add(TB_M)
                    Exit For
                End If
            Next
        End If

        ' In MBUS mode the counter serial must be numeric and must not already appear in
        ' MatricolaContatore.
        If CB_MBUS.Checked Then
            If Not IsNumeric(TB_MC.Text) Then
                WrongControl.Add(TB_MC)
            Else
                For V = 1 To DGV_Ind.Rows.Count
                    If Val(DGV_Ind.Item("MatricolaContatore", V - 1).Value) = Val(TB_MC.Text) Then
                        WrongControl.Add(TB_MC)
                        Exit For
                    End If
                Next
            End If
        End If

        ' Invalid fields flash red for 0.5 and are emptied, so the user retypes them.
        If WrongControl.Count > 0 Then
            Call FlashControls(WrongControl, "Red", 0.5D)
            For Each T In WrongControl
                T.Clear()
            Next T
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' Enter moves to the next field, which is TB_MC in MBUS mode and TB_M otherwise.
    ''' </summary>
    Private Sub TB_I_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_I.KeyDown
        If e.KeyValue = Keys.Enter Then
            If CB_MBUS.Checked Then
                TB_MC.Focus()
            Else
                TB_M.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter submits unless MBUS mode still needs a counter serial.
    ''' </summary>
    Private Sub TB_M_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_M.KeyDown
        If e.KeyValue = Keys.Enter Then
            If CB_MBUS.Checked Then
                If TB_MC.Text <> "" Then
                    Call B_Aggiungi_Click(Nothing, Nothing)
                Else
                    TB_MC.Focus()
                End If
            Else
                Call B_Aggiungi_Click(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter submits only when TB_M is filled; otherwise focus goes back to it.
    ''' </summary>
    Private Sub TB_MC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_MC.KeyDown

        If e.KeyValue = Keys.Enter Then
            If TB_M.Text <> "" Then
                Call B_Aggiungi_Click(Nothing, Nothing)
            Else
                TB_M.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On any error, err_ reports through ErrorDB and closes the form.
    ''' </summary>
    Private Sub B_Aggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Aggiungi.Click
        On Error GoTo err_ 'sorgenti

        ' Modbus slaves can only be added while RB_485_Master is checked.
        If CB_MODBUS.Checked AndAlso Not RB_485_Master.Checked Then
            MsgBox(QWE(549), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not DataValid() Then Exit Sub


        Dim ID, TypeMod As Byte
        Dim Group As ArrayList

        ID = CByte(TB_I.Text)
        ' Pads the serial with zeros to TB_M.MaxLength digits: "42" becomes "0000042" with length
        ' 7, or "042" in Modbus mode (length 3). MatCont is always padded to 8 digits.
        Dim Mat As String = Format(Val(TB_M.Text), Space(TB_M.MaxLength).Replace(" ", "0"))
        Dim MatCont As String = Format(Val(TB_MC.Text), "00000000")
        If DUD_MODBUS.Visible Then
            ' Index 0 gives 60 and index 1 gives 70, the same types the delete handler maps to bit
            ' 0. With DUD_MODBUS hidden, TypeMod stays 0.
            TypeMod = ((DUD_MODBUS.SelectedIndex + 6) * 10)
        End If

        ' The new slave is attached to the IDMaster of the first TabInstallazione row.
        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, _
                                          ID, 0, _
                                          TypeMod, Mat, _
                                          "", "", "")


        'Memorizzo i selezionati in lista
        Group = New ArrayList
        ' The refill below resets the checkboxes, so checked addresses are saved here and ticked
        ' again afterwards.
        Dim r, k, V, pos As Integer
        For r = 1 To DGV_Ind.Rows.Count
            'Saved
            If CBool(DGV_Ind.Item("C_Sel", r - 1).Value) Then
                Group.Add(DGV_Ind.Item("IndSlave1", r - 1).Value)
            End If
        Next

        Form1.TabSlaveTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabSlave)

        If Group.Count > 0 Then
            For k = 0 To Group.Count - 1
                For V = 1 To DGV_Ind.Rows.Count
                    If DGV_Ind.Item("IndSlave1", V - 1).Value = Group.Item(k) Then
                        DGV_Ind.Item("C_Sel", V - 1).Value = True
                    End If
                Next V
            Next k
        End If

        ' Form1's own copy of TabSlave is refilled too, separately from this form's dataset.
        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        'memorizzo anche in accentratori MBUS
        If CB_MBUS.Checked Then
            ' In MBUS mode an accentratore row with the address, serial and counter serial is also
            ' inserted.
            Form1.TabAccentratoreTableAdapter.Insert(ID, Mat, MatCont, 0)
            Form1.TabAccentratoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAccentratore)
        End If
        Call RefreshData_DB(False)


        'metto in risalto nuova riga inserita
        For pos = 1 To DGV_Ind.Rows.Count
            ' Finds the new row by its address, then scrolls to it, selects it and ticks it.
            If DGV_Ind.Item("IndSlave1", pos - 1).Value = ID Then
                DGV_Ind.FirstDisplayedScrollingRowIndex = pos - 1
                DGV_Ind.Rows(pos - 1).Selected = True
                DGV_Ind.Item("C_Sel", pos - 1).Value = True

                Exit For
            End If
        Next


        'Aggiornamento TB_I
        If DGV_Ind.Rows.Count < 250 Then
            ' Once 250 is used, the next address restarts from MinFree; otherwise NextFree follows
            ' the current one. Nothing changes once the grid holds 250 rows.
            If TB_I.Text = "250" Then
                TB_I.Text = MinFree()
            Else
                TB_I.Text = NextFree(TB_I.Text)
            End If
        End If

        'Aggiornamento TB_M
        If Not CB_MBUS.Checked Then
            ' In MBUS mode TB_M keeps its serial for the next counter, which DataValid allows
            ' because it skips the Matricola duplicate check in that mode.
            TB_M.Clear()
            TB_M.Focus()
        Else
            TB_MC.Clear()
            TB_MC.Focus()
        End If

        ' Updates the slave total shown in Form1's selected row.
        Form1.DGV.Item("C5", Form1.DGV.SelectedRows.Item(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()


        Exit Sub
        '____
err_:
        Call ErrorDB("")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each change swaps the positions of TB_M/Label9 with TB_MC/Label26 and their tab indices 19
    ''' and 21. Checking puts the counter field first; unchecking swaps them back.
    ''' </summary>
    Private Sub CB_MBUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_MBUS.CheckedChanged
        TB_MC.Clear()
        Dim C5, C4, C12, C11 As Object

        If CB_MBUS.Checked Then
            C5 = Label9.Location
            C4 = TB_M.Location
            C12 = Label26.Location
            C11 = TB_MC.Location
            TB_MC.Location = C4
            Label26.Location = C5
            TB_M.Location = C11
            Label9.Location = C12
            TB_MC.TabIndex = 19
            TB_M.TabIndex = 21

            TB_MC.Visible = True
            Label26.Visible = True
            ' Unchecking Modbus here keeps the two modes exclusive.
            CB_MODBUS.Checked = False
        Else
            C5 = Label26.Location
            C4 = TB_MC.Location
            C12 = Label9.Location
            C11 = TB_M.Location
            TB_M.Location = C4
            Label9.Location = C5
            TB_MC.Location = C11
            Label26.Location = C12
            TB_MC.TabIndex = 21
            TB_M.TabIndex = 19

            TB_MC.Visible = False
            Label26.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Modbus mode unchecks MBUS (which runs its swap back), shows the type selector and Label42
    ''' instead of Label9, and limits the serial to 3 characters.
    ''' </summary>
    Private Sub CB_MODBUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_MODBUS.CheckedChanged
        If CB_MODBUS.Checked Then
            CB_MBUS.Checked = False

            DUD_MODBUS.Visible = True
            Label9.Visible = False
            Label42.Visible = True

            TB_M.MaxLength = 3
            ' Text already longer than the new limit is cut to its first 3 characters.
            If TB_M.TextLength > TB_M.MaxLength Then TB_M.Text = TB_M.Text.Substring(0, TB_M.MaxLength)
        Else
            DUD_MODBUS.Visible = False
            Label9.Visible = True
            Label42.Visible = False

            ' Outside Modbus mode the serial goes back to 7 characters.
            TB_M.MaxLength = 7
        End If
    End Sub

    ''' <summary>
    ''' Scans List for the entry with both Ind and Matr. The scan stops as soon as an Ind is larger,
    ''' so List must be sorted by Ind ascending. A match returns Tipo, then its zero-based index,
    ''' then CodSMS joined as text; no match returns "".
    ''' </summary>
    Private Function SlaveDetected(ByVal List, ByVal Ind, ByVal Matr) As String
        Dim Result As String = ""
        Dim i

        For i = 1 To List.Count
            If List(i - 1).Ind = Ind Then
                If List(i - 1).Matricola = Matr Then
                    Return List(i - 1).Tipo & i - 1 & List(i - 1).CodSMS
                End If
            End If

            If List(i - 1).Ind > Ind Then Exit For

        Next i

        Return Result

    End Function

    ''' <summary>
    ''' Enables or disables the two group boxes and four buttons together; called without an
    ''' argument, it enables them.
    ''' </summary>
    Private Sub EnableTast(Optional ByVal Par As Boolean = True)

        GroupBox10.Enabled = Par
        GroupBox5.Enabled = Par
        B_LeggiGenerale.Enabled = Par
        B_Esporta.Enabled = Par
        B_AggiornaDB.Enabled = Par
        B_NewMbus.Enabled = Par
    End Sub


#End Region

End Class
