' Sets up the FrmBririzo window when it loads and gives back what it locked when it closes. Load
' fills the data tables through Form1's table adapters, adds any missing Modbus rows for slaves of
' type 6 or 7, shows or removes pages depending on M701 and CostantiCheck.Livello, attaches change
' handlers and binds the date and consumption grids. Any runtime error in Load is reported and the
' form is closed. Load disables the installation window's button panel, and FormClosed enables it
' again; FormClosing cancels the close while Tx_Fw_InProgress or NoClose is set. An owner
' description of '***' makes Load start Timer4, whose single tick shows one warning.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

#Disable Warning IDE1006 ' Naming Styles
    '================================================================
    Private Sub FrmMasterBririzo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error from here to Exit Sub jumps to L6, which restores the cursor, reports
        ' the error and closes the form, so a failed fill does not leave a half-loaded window
        ' open.
        On Error GoTo L6
        Cursor = Cursors.WaitCursor

        SetDoubleBuffered(Me)

        ' K holds ResizeForm's result for 1178 by 600; further down, a value of 1 centres Panel5.
        K = ResizeForm(Me, 1178, 600, True)

        ' FormClosed enables this again, so the installation window stays locked for as long as
        ' this form is open.
        FrmInstallazione.PanelButtons.Enabled = False

        'Sistema la larghezza della riga STATUS
        LabelStatusID.Width = Width

        'Leggi il DB
        Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)
        'Due volte x inserire correttamente le tabelle delle fasce
        Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlaveBririzo)
        Form1.TabCaldaiaTableAdapter.FillOrdLiv1(DatabaseDataSet.TabCaldaia)
        Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabGestioneImpianto)

        Form1.TabAccentratoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAccentratore)

        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        '#########################################################
        '###################### Modbus ###########################
        '#########################################################
        If M701 Then
            GB_RS232.Visible = False

            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)

            ' N1 is a Byte, so more than 255 slaves of type 6 or 7 would overflow and send control
            ' to L6.
            Dim N1 As Byte = Form1.DatabaseDataSet.TabSlave.Select("Tipo = 6 or Tipo = 7").Length

            ' Rows are added only when TabModbus holds exactly 200 rows per such slave. With 2
            ' slaves and 400 rows, 30 rows per slave are added, giving 460; on the next load 460 /
            ' 2 = 230, so nothing is added again. A zero N1 skips the division.
            If N1 > 0 AndAlso Form1.DatabaseDataSet.TabModbus.Count / N1 = 200 Then

                For i = 1 To Form1.DatabaseDataSet.TabSlave.Count
                    Dim K2 As Byte = Form1.DatabaseDataSet.TabSlave.Rows(i - 1)("Tipo")
                    If K2 = 6 OrElse K2 = 7 Then
                        Dim IDM As String = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
                        Dim IS1 As Byte = Form1.DatabaseDataSet.TabSlave.Rows(i - 1)("IndSlave1")
                        Dim Mst As String = Form1.DatabaseDataSet.TabSlave.Rows(i - 1)("Matricola")

                        ' Ten rows each for codes 13, 14 and 15, told apart by the value 0, 1 or 2
                        ' passed near the end of the row.
                        For Q = 1 To 10
                            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(IDM, IS1, Mst, K2, 13, Q, "", "", "", "", "", 3, 0, 1, 0, False)
                        Next
                        For Q = 1 To 10
                            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(IDM, IS1, Mst, K2, 14, Q, "", "", "", "", "", 3, 0, 1, 1, False)
                        Next
                        For Q = 1 To 10
                            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(IDM, IS1, Mst, K2, 15, Q, "", "", "", "", "", 3, 0, 1, 2, False)
                        Next
                    End If
                Next

                ' Update writes the added rows to the database before FillOrd reloads the table in
                ' order.
                Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
                Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
            End If

            Form1.TabModbusSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbusSlave)
            ' This second fill targets the unqualified DatabaseDataSet with key 0, not Form1's
            ' dataset filled on the line above.
            Form1.TabModbusSlaveTableAdapter.FillOrdKey(DatabaseDataSet.TabModbusSlave, 0)
        End If

        RefreshData_DB(False)

        ' Scrolls DGV_Ind to its last row and clears the default selection; this is skipped when
        ' the grid is empty.
        If DGV_Ind.Rows.Count > 0 Then
            DGV_Ind.FirstDisplayedScrollingRowIndex = DGV_Ind.Rows.Count - 1
            DGV_Ind.ClearSelection()
        End If

        If Not SlaveDetected() Then
            GroupBox5.Visible = True
        Else
            GroupBox10.Visible = True
        End If

        '#########################################################
        '###################### Modbus ###########################
        '#########################################################
        If M701 Then
            Label49.Visible = True
            CB_MODBUS.Visible = True
            GB_RS485.Visible = True
            ' This reads the first TabMasterBririzo row before the Fill below; ConnectDB has loaded it.
            TB_IS.Text = Form1.DatabaseDataSet.TabMasterBririzo(0).IndModbusSlave
        Else
            TabControl1.TabPages.RemoveByKey("TP8")
            TabControl1.TabPages.RemoveByKey("TP9")
        End If

        DUD_MODBUS.SelectedIndex = 0

        '**********************************************************************************
        'Detect modifiche
        '**********************************************************************************
        AddHandler DomainUpDown1.TextChanged, AddressOf RemoveRed

        AddHandler DomainUpDown2.TextChanged, AddressOf RemoveRed

        AddHandler DomainUpDown3.TextChanged, AddressOf RemoveRed

        AddHandler DomainUpDown4.TextChanged, AddressOf RemoveRed

        AddHandler DUP_Stagione.TextChanged, AddressOf RemoveRed

        AddHandler NUD_OFFSET_Temp.ValueChanged, AddressOf RemoveRed

        AddHandler NUD_PC.ValueChanged, AddressOf RemoveRed
        AddHandler NUD_R.ValueChanged, AddressOf RemoveRed

        Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)

        If K = 1 Then
            CentraCtrl(Panel5)
        End If

        LoadDataCS()

        ' The forcing controls are enabled only when OutLed currently shows lime.
        EnableForz(OutLed.BackColor = Color.Lime)

        DTP_DataOra_PC.Value = Now

        If M701 AndAlso CostantiCheck.Livello = 1 Then
            ConsumiLed.Visible = True
            Label57.Visible = True
        End If

        ' The LAN control is created at run time, centred in TP9 and then loaded.
        If M701 OrElse FrmInstallazione.DUD1.SelectedIndex = 3 Then
            Dim UserControlLan1 As New UserControl_LAN
            TP9.Controls.Add(UserControlLan1)
            CentraCtrl(UserControlLan1)
            UserControlLan1.LoadLAN()
        End If

        Form1.TabAllarmiTableAdapter.FillOrd(DatabaseDataSet.TabAllarmi)

        Form1.TabAllarmiTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAllarmi)

        ' dsDate gets a one-column table T1 that DGV_CDate displays; Tables.Add throws if a table
        ' named T1 already exists.
        dsDate.Tables.Add("T1")
        dsDate.Tables("T1").Columns.Add("C1")

        DGV_CDate.DataSource = dsDate.Tables("T1")

        'Crea le colonne Slave per Consumi
        DatabaseDataSet.TabConsumiSlave.Columns.Add("Ciclo1_S")
        DatabaseDataSet.TabConsumiSlave.Columns.Add("TA1_S")
        DatabaseDataSet.TabConsumiSlave.Columns.Add("Ciclo2_S")
        DatabaseDataSet.TabConsumiSlave.Columns.Add("TA2_S")
        DatabaseDataSet.TabConsumiSlave.Columns.Add("Stagione_S")

        Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
        Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)

        Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)

        For qq = 1 To 4
            ' DGV_CM gets four rows numbered 1 to 4, with their other three cells empty.
            DGV_CM.Rows.Add(qq, Nothing, Nothing, Nothing)
        Next

        Refresh_DGV_Date()
        Noselect = True

        ' ButtonLSC shows only below level 3, and level 3 also hides EnRiscColumn and
        ' EnRaffColumn.
        ButtonLSC.Visible = CostantiCheck.Livello < 3

        If CostantiCheck.Livello = 3 Then
            EnRiscColumn.Visible = False
            EnRaffColumn.Visible = False
        End If

        CentraCtrl(DGV_CHIAMATE)
        Form1.TabChiamateTableAdapter.FillOrd(DatabaseDataSet.TabChiamate)

        CentraCtrl(GroupBoxFW)

        InitMessaggi()

        HideCursor(TabControl1)
        ' An owner description of '***' acts as a one-time flag: it is cleared so it is not acted
        ' on again, and Timer4 then shows its message. Owner must be set; otherwise the access
        ' fails and L6 closes the form.
        If Me.Owner.AccessibleDescription = "***" Then
            Me.Owner.AccessibleDescription = ""
            Timer4.Start()
        End If

        Cursor = Cursors.Default

        Exit Sub
L6:
        Cursor = Cursors.Default

        ' Errors whose source starts with "SQL Server" go to ErrorDB; all others are shown in a
        ' critical message box.
        If Err.Source.StartsWith("SQL Server") Then
            ErrorDB("")
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If

        ' Close still passes through FormClosing, which cancels it when Tx_Fw_InProgress or
        ' NoClose is set.
        Close()
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' The timer is stopped before the message box, so the message appears only once.
        Timer4.Stop()
        MsgBox(QWE(526), MsgBoxStyle.Exclamation)
    End Sub

    Private Sub FrmBririzo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is refused while a firmware transfer or any exchange with the master is running.
        If Tx_Fw_InProgress OrElse NoClose Then e.Cancel = True
    End Sub

    Private Sub FrmBririzo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The installation window's buttons, locked in Load, and the language menu, locked by the
        ' firmware page, are given back.
        FrmInstallazione.PanelButtons.Enabled = True
        Form1.mnuLanguage.Enabled = True
    End Sub

End Class

#Enable Warning IDE1006 ' Naming Styles
