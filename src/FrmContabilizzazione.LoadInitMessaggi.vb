' Loads a metering control unit's configuration when the form opens, fills its localized texts,
' and lets the user switch between slave addresses. In direct-connection mode the board is read
' first, command 54 is sent, and the result decides whether the board, the database or the form
' supplies the Kronos data. In database mode the address comes from the row selected in
' FrmBririzo's grid, and everything is read from that slave's database row. LoadNewSlave reloads
' every view for the address in TB_NS. The Enter key and the four navigation buttons pick that
' address by scanning TabSlaveBririzo for Tipo = 1 rows, measured against Cfg.IndSlave.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

#Region "FunzioniStandard"

    Private Sub FrmContabilizzazione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Functions.SetDoubleBuffered(Me)
        Call Functions.ResizeForm(Me, 982, 660, True)
        ' The handler is installed only after the double-buffering and resize calls, so errors
        ' there do not reach L0. Any later error shows a database message when its source starts
        ' with "SQL Server", otherwise a message box, and then closes the form.
        On Error GoTo L0

        TP1.Select()
        DUD1.SelectedIndex = 0 'lingua
        DUD2.SelectedIndex = 0 'tempo on/off
        DUD14.SelectedIndex = 0 'giorno
        DUD15.SelectedIndex = 0 'giorno

        If VarGlobal.CONN_DIR = True Then 'gestione diretta
            Text = QWE(393)     '"Centralina Contabilizzazione"
            Functions.CentraCtrl(GroupBoxFW) 'centra il Gb
            P_ChangeSlave.Visible = False
            ButtonMC.Visible = True

            If VarGlobal.DB_Exist Then
                Call Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
            End If

            ' The board is read and shown on the form before command 54 is sent, so the basic
            ' configuration always comes from the board in this mode.
            LoadCfgFrom("BOARD")
            SendCfgTo("FORM", False, 0)

            'viene utilizzato per richiedere all'utente di applicare gli eventuali cambiamenti (inviati tramite GPRS) e
            'risincronizzare board = DB
            Call LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            ' A zero byte is appended to DatiTX after LoadString and before SendCommand.
            DatiTX.Add(CByte(0))
            Dim ok As Boolean = SendCommand(0, 54, False, False)

            ' If the command succeeds, the Kronos data also comes from the board, and with a
            ' database both configurations are written to that slave's row. If it fails and a
            ' database exists, the basic configuration still goes to the database but the Kronos
            ' data is read from it. With neither, the Kronos data is read back from the form.
            If ok = True AndAlso VarGlobal.DB_Exist = True Then
                LoadCfgKronosFrom("BOARD")
                SendCfgKronosTo("FORM", 0, 63)

                Call Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
                SendCfgTo("DB", False, 0)
                SendCfgKronosTo("DB", 0, 63)

            ElseIf ok = True AndAlso VarGlobal.DB_Exist = False Then
                LoadCfgKronosFrom("BOARD")
                SendCfgKronosTo("FORM", 0, 63)

            ElseIf ok = False AndAlso VarGlobal.DB_Exist = True Then
                Call Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
                SendCfgTo("DB", False, 0)
                LoadCfgKronosFrom("DB")
                SendCfgKronosTo("FORM", 0, 63)

            ElseIf ok = False AndAlso VarGlobal.DB_Exist = False Then
                LoadCfgKronosFrom("FORM")
            End If

        Else ' gestione via DB
            ' DB_Exist is forced True so the database calls and the title suffix below run. The
            ' fourth tab page is removed only in this mode.
            VarGlobal.DB_Exist = True
            Cfg.IndSlave = FrmBririzo.DGV_Ind.Item("IndSlave1", FrmBririzo.SelectedRow).Value
            Text = QWE(394) & CStr(Cfg.IndSlave)
            Me.TabControl1.TabPages.RemoveAt(3)

            ' DS_Row is fetched before both "DB" loads.
            Call Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
            LoadCfgFrom("DB")
            LoadCfgKronosFrom("DB")
            SendCfgTo("FORM", False, 0)
            SendCfgKronosTo("FORM", 0, 63)
        End If

        ' Stores the rectangle spanning LabelCP1 to the bottom of LabelCP14. For example, LabelCP1
        ' at Left 10 with Width 50 gives an X range of 10 to 60.
        DrawPanels()        'disegna pannelli GB
        LabelX_min = LabelCP1.Left
        LabelX_max = LabelX_min + LabelCP1.Width
        LabelY_min = LabelCP1.Top
        LabelY_max = LabelCP14.Top + LabelCP14.Height
        ' The suffix uses the first TabInstallazione row and is added only when one exists.
        If VarGlobal.DB_Exist AndAlso Form1.DatabaseDataSet.TabInstallazione.Count > 0 Then
            Text &= "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
        End If

        TB_NS.Text = Cfg.IndSlave
        Call CentraCtrl(P_SS)
        Call CentraCtrl(GroupBox1)      'centra GB
        Call CentraCtrl(GroupBox2)
        DisableAll()
        ' InitMessaggi rebuilds Text from scratch, replacing the title set above.
        InitMessaggi()

        SetHandles(GroupBox1)
        SetHandles(GB_Generale)
        SetHandles(GB_Zona1)
        SetHandles(GB_Zona2)

        HideCursor(TabControl1)
        Exit Sub
L0:
        If Err.Source.StartsWith("SQL Server") Then ErrorDB("") Else MsgBox(Err.Description, MsgBoxStyle.Critical)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overwrites list items by fixed index after LoadMessages. DUD1 needs at least 5 items, DUD2
    ''' 9, DUD14 and DUD15 2, and each DUDZ 3, or an out-of-range error is raised. For example, DUD1
    ''' item i takes text 488 + i, so i = 4 takes 492.
    ''' </summary>
    Public Sub InitMessaggi()
        Call LoadMessages(Me)

        For i = 0 To 4  'lingua
            DUD1.Items(i) = QWE(488 + i)
        Next
        For i = 0 To 8  'num periodi on/off
            DUD2.Items(i) = QWE(424 + i) 'S1 S9
        Next
        ' Only ComboBox1 is guarded by item counts.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.Items(0) = QWE(139) 'Nessuno
            If ComboBox1.Items.Count > 1 Then
                ComboBox1.Items(1) = "Kronos"
            End If
        End If
        DUD14.Items(0) = QWE(362)   'Libera
        DUD14.Items(1) = QWE(417)   'Occupata
        DUD15.Items(0) = QWE(362)   'Libera
        DUD15.Items(1) = QWE(417)   'Occupata
        ToolTip1.SetToolTip(BF_ON, QWE(100))       'Accensione forzata
        ToolTip1.SetToolTip(BF_OFF, QWE(101))      'Spegnimento forzato

        If VarGlobal.CONN_DIR = True Then
            Text = QWE(393)     'Centralina Contabilizzazione
        Else
            Text = QWE(394) & CStr(Cfg.IndSlave)  'Centralina Contab con indirizzo
        End If

        ' The empty Catch leaves the title without a suffix when no TabInstallazione row exists,
        ' instead of raising.
        Try
            If VarGlobal.DB_Exist = True Then
                Text &= "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
            End If
        Catch
        End Try

        'risoluzione temperatura
        DUDZ1.Items(0) = QWE(197)  '"0.1 °C"
        DUDZ1.Items(1) = QWE(201)  '"0.5 °C"
        DUDZ1.Items(2) = QWE(362)  '"Libera"

        'risoluzione temperatura
        DUDZ2.Items(0) = QWE(197)  '"0.1 °C"
        DUDZ2.Items(1) = QWE(201)  '"0.5 °C"
        DUDZ2.Items(2) = QWE(362)  '"Libera"
    End Sub

    ''' <summary>
    ''' Converting TB_NS.Text to Short fails on non-numeric or out-of-range text, which jumps to
    ''' ErrorDB. CodiceSchedaKronos is zeroed before the reload. View2ndZone runs only while TP3 is
    ''' the selected tab.
    ''' </summary>
    Private Sub LoadNewSlave()
        On Error GoTo L0
        Call Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, CType(TB_NS.Text, Short))
        CodiceSchedaKronos = 0
        LoadCfgFrom("DB")
        LoadCfgKronosFrom("DB")
        SendCfgTo("FORM", False, 0)
        If TabControl1.SelectedTab.Name = "TP3" Then Call View2ndZone()
        SendCfgKronosTo("FORM", 0, 63)

        ' The timer programs are zeroed before ProgramsView, so nothing from the previous slave is
        ' shown.
        Array.Clear(ProgrammiOrari, 0, ProgrammiOrari.Length)
        Call ProgramsView()

        'text
        Text = QWE(394) & CStr(Cfg.IndSlave) & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"

        'button clear
        Call ClearStato()
        Call ClearForzature(GroupBox4)
        Exit Sub
L0:
        Call ErrorDB("")
    End Sub

    ''' <summary>
    ''' Assumes TabSlaveBririzo is sorted by IndSlave1, since the scan stops at the first higher
    ''' address. Only slaves with Tipo = 1 are valid; a missing one or an exception gives False.
    ''' </summary>
    Private Function SlaveOk() As Boolean
        Try
            For i = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
                ' Val reads the leading number, so "12abc" compares as 12. If the loop ends
                ' without a match, the function returns the Boolean default, False.
                If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 = Val(TB_NS.Text) Then
                    If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).Tipo = 1 Then
                        Return True
                    Else
                        Return False
                    End If
                ElseIf Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 > Val(TB_NS.Text) Then
                    Return False 'non esiste quello slave
                End If
            Next
        Catch
            Return False
        End Try

    End Function

#End Region

#Region "Combo Slave"

    Private Sub TB_NS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_NS.LostFocus
        ' Any unconfirmed edit is discarded on leaving the box, so Enter is the only way to change
        ' slave.
        TB_NS.Text = Cfg.IndSlave
    End Sub

    Private Sub TB_NS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NS.KeyDown
        If e.KeyValue = Keys.Enter Then
            ' On the same address or an invalid one, focus moves to Label2, which fires LostFocus
            ' and restores the current address.
            If Val(TB_NS.Text) = Cfg.IndSlave Then
                Label2.Focus()
            ElseIf SlaveOk() = True Then 'slave valido
                LoadNewSlave()
            Else
                FlashControl(TB_NS, "Red", 0.3D)
                TB_NS.Text = Cfg.IndSlave
                Label2.Focus()
            End If
        End If
    End Sub

    Private Sub Button_First_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_First.Click
        On Error GoTo L0

        ' Scans upward, skipping Tipo other than 1, and loads the first valid row below the
        ' current address. On a sorted table that is the lowest address, and reaching the current
        ' address or higher means none exists.
        For i = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
            If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).Tipo <> 1 Then
            ElseIf Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 >= Cfg.IndSlave Then
                Exit For
            Else
                TB_NS.Text = CStr(Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
        Exit Sub
L0:
        ErrorDB("")
    End Sub

    Private Sub Button_Previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        On Error GoTo L0

        ' Scans downward and loads the first Tipo = 1 row below the current address. For example,
        ' with addresses 2, 5 and 9 and the current one at 9, it picks 5.
        For i = Form1.DatabaseDataSet.TabSlaveBririzo.Count To 1 Step -1
            If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 >= Cfg.IndSlave OrElse Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).Tipo <> 1 Then
            Else
                TB_NS.Text = CStr(Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
        Exit Sub
L0:
        ErrorDB("")
    End Sub

    Private Sub Button_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        On Error GoTo L0
        ' Scans upward and loads the first Tipo = 1 row above the current address. For example,
        ' with 2, 5 and 9 and the current one at 2, it picks 5.
        For i = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Count
            If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 <= Cfg.IndSlave OrElse Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).Tipo <> 1 Then
            Else
                TB_NS.Text = CStr(Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
        Exit Sub
L0:
        ErrorDB("")
    End Sub

    Private Sub Button_Last_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Last.Click
        On Error GoTo L0
        ' Scans downward, skipping Tipo other than 1, and stops at the first valid row that is not
        ' above the current address. Otherwise it loads the highest valid address.
        For i = Form1.DatabaseDataSet.TabSlaveBririzo.Count To 1 Step -1
            If Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).Tipo <> 1 Then
            ElseIf Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 <= Cfg.IndSlave Then
                Exit For
            Else
                TB_NS.Text = CStr(Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
        Exit Sub
L0:
        ErrorDB("")
    End Sub

#End Region

End Class
