' FrmClima's startup fills the climate configuration form from the board, the database, or both,
' then puts localized text on its controls. On a direct connection, the board's reply to
' SendCommand decides which source fills the form and whether the database is updated. Through the
' master, everything is read from the database, using the slave address picked in FrmBririzo's
' grid. After loading, Load measures the label area, centres the panels, calls InitMessaggi and
' wires the handlers. Any error in Load jumps to label e, which reports it and closes the form.
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form


    Private Sub TP3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TP3.Paint
        Using p As New System.Drawing.Pen(System.Drawing.Color.RoyalBlue, 2)
            ' Two frames of the same width at x=4: the first covers y 5 to 207, the second y 216
            ' to 596, leaving a 9-pixel gap.
            e.Graphics.DrawRectangle(p, 4, 5, 941, 202)
            e.Graphics.DrawRectangle(p, 4, 216, 941, 380)
        End Using
    End Sub


    Private Sub FrmClima_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo e

        SetDoubleBuffered(Me)
        ResizeForm(Me, 982, 674, True)

        TP1.Select()
        ' Selects the first entry in each list, so every list shows a value even if the
        ' configuration leaves it unchanged.
        DUD1.SelectedIndex = 0
        DUD2.SelectedIndex = 0
        DUD14.SelectedIndex = 0
        DUD15.SelectedIndex = 0
        DUD16.SelectedIndex = 0
        DUD17.SelectedIndex = 0


        If CONN_DIR Then
            Text = QWE(395)
            CentraCtrl(GroupBoxFW)
            P_ChangeSlave.Visible = False
            ButtonMC.Visible = True

            If DB_Exist Then
                ' Il database è disponibile. Carico le tabelle
                Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
            End If

            LoadCfgFrom("BOARD")
            SendCfgTo("FORM", False, 0)    ' Carico il form e non aspetto l'ack
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(CByte(0))
            ' The board's reply to this command sets x. Together with DB_Exist, it picks one of
            ' four cases.
            Dim x As Boolean = SendCommand(0, &H36, False, False)
            ' The board answered: its Kronos data goes to the form and, with a database, both
            ' configurations are written to the slave's row.
            If x AndAlso DB_Exist Then
                LoadCfgKronosFrom("BOARD")
                SendCfgKronosTo("FORM", 0, 63)

                Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
                SendCfgTo("DB", False, 0)
                SendCfgKronosTo("DB", 0, 63)
            ElseIf x AndAlso Not DB_Exist Then
                LoadCfgKronosFrom("BOARD")
                SendCfgKronosTo("FORM", 0, 63)
            ElseIf Not x AndAlso DB_Exist Then
                ' Carico la board con i dati del server
                Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
                ' (Se fossero avvenute delle modifiche da parte di altri utenti allo stesso slave,
                ' quesste dovrebbero essere riscritte nel db
                SendCfgTo("DB", False, 0)
                LoadCfgKronosFrom("DB")
                SendCfgKronosTo("FORM", 0, 63)

            ElseIf Not x AndAlso Not DB_Exist Then
                ' With no board and no database, the Kronos configuration is read back from the
                ' form itself.
                LoadCfgKronosFrom("FORM")
            End If

        Else
            ' Sono COLLEGATO TRAMITE MASTER
            DB_Exist = True
            Cfg.IndSlave = CByte(FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value)
            Text = QWE(396) & CStr(Cfg.IndSlave)
            ' Removing tab 3 shifts any later tabs down by one index.
            TabControl1.TabPages.RemoveAt(3)

            Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave)
            LoadCfgFrom("DB")
            LoadCfgKronosFrom("DB")
            SendCfgTo("FORM", False, 0)    ' Carico il form e non aspetto l'ack
            SendCfgKronosTo("FORM", 0, 63)
        End If
        DrawPanels()
        ' The label area runs from LabelCP1's top-left to LabelCP14's bottom. Its width comes from
        ' LabelCP1 alone.
        LabelX_min = LabelCP1.Left
        LabelX_max = LabelX_min + LabelCP1.Width
        LabelY_min = LabelCP1.Top
        LabelY_max = LabelCP14.Top + LabelCP14.Height

        If DB_Exist AndAlso Form1.DatabaseDataSet.TabInstallazione.Rows.Count > 0 Then
            ' This is skipped if TabInstallazione has no rows.
            Text = Text & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  " & "-" & "  " _
                   & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
        End If

        ' indirizzo slave della board

        TB_NS.Text = CStr(Cfg.IndSlave)

        CentraCtrl(P_SS)
        CentraCtrl(GroupBox1)
        CentraCtrl(GroupBox8)

        ' DisableAll comes before the handlers are attached by SetHandles.
        DisableAll()
        InitMessaggi()
        SetHandles(GroupBox1)
        SetHandles(GB_Generale)
        SetHandles(GB_Zona1)
        SetHandles(GB_Zona2)
        HideCursor(TabControl1)
        GroupBox4H.Location = GroupBox4.Location


        If Livello = 3 Then
            Button8.Visible = False
            Button9.Visible = False
        End If

        Exit Sub

e:

        ' Errors whose source starts with "SQL Server" go to ErrorDB. Any other error shows its
        ' description. The form closes in both cases.
        If Err.Source.StartsWith("SQL Server") Then
            ErrorDB("")
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Public, so it can run again to relabel. The lists must already hold at least 14 (DUD1) and 9
    ''' (DUD2) items, because entries are replaced by index.
    ''' </summary>
    Public Sub InitMessaggi()
        LoadMessages(Me)
        Dim j As Integer
        For j = 0 To 13
            DUD1.Items(j) = QWE(399 + j)
        Next
        For j = 0 To 8
            DUD2.Items(j) = QWE(424 + j)
        Next

        If ComboBox1.Items.Count > 0 Then
            ComboBox1.Items(0) = QWE(47)
            If ComboBox1.Items.Count > 1 Then
                ComboBox1.Items(1) = "Kronos"
            End If
        End If

        DUD16.Items(0) = QWE(362)
        DUD16.Items(1) = QWE(417)

        DUD17.Items(0) = QWE(416).toupper
        DUD17.Items(1) = QWE(415).toupper
        ToolTip1.SetToolTip(BF_ON, QWE(100))
        ToolTip1.SetToolTip(BF_OFF, QWE(101))


        ' Rebuilds the title and replaces the one Load set.
        If CONN_DIR Then
            Me.Text = QWE(395)
        Else
            Me.Text = QWE(396) & CStr(Cfg.IndSlave)
        End If

        ' The empty Catch leaves the title without the suffix when row 0 of TabInstallazione
        ' cannot be read.
        Try
            If DB_Exist Then
                Me.Text = Me.Text & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  " & "-" & "  " _
                       & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
            End If
        Catch
        End Try


        ' Both zone lists get the same three texts.
        DUDZ1.Items(0) = QWE(197)
        DUDZ1.Items(1) = QWE(201)
        DUDZ1.Items(2) = QWE(362)
        DUDZ2.Items(0) = QWE(197)
        DUDZ2.Items(1) = QWE(201)
        DUDZ2.Items(2) = QWE(362)

    End Sub

End Class
