' Sets up the localized captions of a form that lists slave devices in the grid DGV_Ind, and
' refreshes that grid from dataset tables. InitMessaggi gives controls and grid columns numeric
' Tag values, fills captions, list items and tooltips from QWE strings, and turns each row's
' numeric Tipo into a type label. RefreshData_DB refills the grid's source table and, depending on
' Tipo, adds firmware, scheme and meter serial to each row. It also caches each row's scheme in
' TipoSchema_LetturaGenerale under the IndSlave1 address, and InitMessaggi reads that cache back.
' The remaining handlers keep the plus/minus panels matched to two group boxes, set the C_Sel
' column on all rows and clear grid selection.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Public Sub InitMessaggi()
        Dim I%

        ' From here on a failing statement is skipped and execution continues with the next one.
        ' For example, if DUP_Stagione has fewer than three items, the missing ones are simply not
        ' renamed.
        On Error Resume Next

        ' All Tag numbers are assigned before LoadMessages(Me) runs further down, which receives
        ' the whole form.
        IndSlave1.Tag = 9
        NumSlaveLiv2.Tag = 10
        Matricola.Tag = 11
        TipoSlave.Tag = 12
        TipoSchema.Tag = 13
        FWSlave.Tag = 14
        FWIciKronos.Tag = 15
        MatricolaContatore.Tag = 16
        Locazione.Tag = 17
        Inquilino.Tag = 18
        CodiceSMS.Tag = 19

        Allarmi.Tag = 5

        ' The LAN captions are set only when TP9 holds exactly one control. That control is taken
        ' as UserControl_LAN; with zero or several controls the block is skipped.
        If TP9.Controls.Count = 1 Then
            Dim UcL As UserControl_LAN = TP9.Controls(0)

            With UcL.DGVLAN
                .Columns(0).HeaderText = SetMenu.QWE(565)
                .Columns(1).HeaderText = SetMenu.QWE(566)
                .Columns(2).HeaderText = SetMenu.QWE(567)
            End With

            UcL.Label58.Text = SetMenu.QWE(568)
            UcL.Label60.Text = SetMenu.QWE(569)
            UcL.RB_DHCP.Text = SetMenu.QWE(570)
            UcL.RB_Static.Text = SetMenu.QWE(571)

            UcL.Label313.Text = SetMenu.QWE(572)
            UcL.Label312.Text = SetMenu.QWE(573)
            UcL.Label311.Text = SetMenu.QWE(574)
            UcL.Label8.Text = SetMenu.QWE(575)
            UcL.Label7.Text = SetMenu.QWE(576)

            UcL.BLAN_M.Text = SetMenu.QWE(577)
            UcL.BLAN_A.Text = SetMenu.QWE(578)
            UcL.BLAN_S.Text = SetMenu.QWE(579)
            UcL.BLAN_L.Text = SetMenu.QWE(580)
            UcL.BLAN_I.Text = SetMenu.QWE(581)
        End If

        Col_Ind.Tag = 53
        Col_MatricolaSlave.Tag = 54
        Col_TipoSlave.Tag = 55
        Col_SchemaImpianto.Tag = 56
        Col_UscitaProgF1.Tag = 57
        Col_UscitaProgF2.Tag = 58
        Col_Pompa.Tag = 59
        Col_ValvolaDeviatrice.Tag = 60
        Col_ValvolaMix.Tag = 61

        DataOra_Alm.Tag = 67
        IndSlave1_Alm.Tag = 68
        SchedaS.Tag = 69
        AllarmiS.Tag = 70

        IndSlaveColumn.Tag = 23
        MatricolaColumn.Tag = 87
        LocazioneColumn.Tag = 88
        InquilinoColumn.Tag = 89
        NumSerieCont1Column.Tag = 90
        EnRiscColumn.Tag = 91
        EnRaffColumn.Tag = 92
        AcquaCaldaColumn.Tag = 93
        AcquaFreddaColumn.Tag = 94
        Acqua3Column.Tag = 95
        TempAmbSetColumn.Tag = 96
        TempAmbEffColumn.Tag = 97
        TempoRiscColumn.Tag = 98
        TempoSanitColumn.Tag = 99
        TempEstColumn.Tag = 100
        AperturaMixColumn.Tag = 101
        TempRiscSetColumn.Tag = 102
        TempRiscEffColumn.Tag = 103
        TempMandataColumn.Tag = 104
        TempRitornoColumn.Tag = 105
        PortataTotColumn.Tag = 106
        PotenzaColumn.Tag = 107
        NumSerieCont2Column.Tag = 108
        Ciclo_S_Column.Tag = 109
        Stagione_S_Column.Tag = 110
        TA_S_Column.Tag = 111
        Allarmi_S_Column.Tag = 112
        NumeroIngresso.Tag = 113
        NomeIngresso.Tag = 114
        Consumo.Tag = 115
        PortataIstColumn.Tag = 122
        TempAmbSet_Z2.Tag = 133
        TempAmbEff_Z2.Tag = 134
        Ciclo_S_Z2_Column.Tag = 135
        TA_S_Z2_Column.Tag = 136

        DataOra.Tag = 73
        TipoChiamata.Tag = 74
        Descrizione.Tag = 75
        Durata.Tag = 76
        Slave.Tag = 77
        Col_Ind_FW.Tag = 78
        Column_L1.Tag = 79
        Column_L2.Tag = 80

        IndModbusColumn.Tag = 145
        IndL1Column.Tag = 146
        IndL2Column.Tag = 147
        BloccoColumn.Tag = 148
        ParametroColumn.Tag = 149
        TipoSchedaColumn.Tag = 150
        DescrizioneColumn.Tag = 151

        ' This comes after every Tag assignment above and before the captions set directly below.
        LoadMessages(Me)

        ' The suffix is appended to the current title, so each further call adds it again.
        If M701 Then
            Me.Text = Me.Text + " JALNELOR"
        Else
            Me.Text = Me.Text + " BRIRIZO"
        End If

        ' The padding is one space per four pixels of the tab control's left offset, e.g. Left =
        ' 40 gives 10 spaces. Row 0 of TabInstallazione and TabAnagraficaMaster is read; if either
        ' is empty the statement is skipped and the label keeps its old text.
        LabelStatusID.Text = Space(TabControl1.Left / 4) & "ID JALNELOR: " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "   -   " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & "   -   " & QWE(20) & ": " & Form1.DatabaseDataSet.TabAnagraficaMaster(0).Descrizione

        ' Each header panel is as wide as its label plus the expand panel, leaving room for the
        ' plus/minus button beside the text.
        Panel_MI.Width = Label_INDIRIZZAMENTO.Width + Panel_PIU.Width
        Panel_MD.Width = Label_DATI.Width + Panel_PIU.Width

        ' Rows are 1-based in the loop and 0-based in the grid, hence I - 1. Only Tipo 1 and 2 get
        ' a scheme name, taken from the TipoSchema_LetturaGenerale cache that RefreshData_DB
        ' fills. Tipo 6, 7 and other values leave TipoSlave as it was.
        For I = 1 To DGV_Ind.Rows.Count
            Select Case DGV_Ind.Item("Tipo", I - 1).Value
                Case 0
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(45)

                Case 1
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(46)
                    DGV_Ind.Item("TipoSchema", I - 1).Value = GetNameSchema(TipoSchema_LetturaGenerale(DGV_Ind.Item("IndSlave1", I - 1).Value), DGV_Ind.Item("Tipo", I - 1).Value)
                Case 2
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(47)
                    DGV_Ind.Item("TipoSchema", I - 1).Value = GetNameSchema(TipoSchema_LetturaGenerale(DGV_Ind.Item("IndSlave1", I - 1).Value), DGV_Ind.Item("Tipo", I - 1).Value)

                Case 3
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(4)

                Case 4
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(57)

                Case 5
                    DGV_Ind.Item("TipoSlave", I - 1).Value = "MBUS"

                Case 60
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(45) & " 1"

                Case 70
                    DGV_Ind.Item("TipoSlave", I - 1).Value = QWE(45) & " 2"

            End Select
        Next

        ' The index order 0, 1, 2 must match the order the rest of the form expects; SetDUD is
        ' called only after all three texts are replaced.
        DUP_Stagione.Items(0) = QWE(22) '"Estate"
        DUP_Stagione.Items(1) = QWE(23) '"Transitorio"
        DUP_Stagione.Items(2) = QWE(24) 'Inverno

        SetDUD(DUP_Stagione)

        FS.Items(0) = QWE(288) '"Fast"
        FS.Items(1) = QWE(287) '"Slow"

        ' Index 1 is applied only when nothing is selected, so an existing choice survives a
        ' re-run.
        If FS.SelectedIndex = -1 Then FS.SelectedIndex = 1 ' Slow

        SetDUD(FS)

        ' trasformo gli allarmi
        RefreshMessage()
        ' Runs after RefreshMessage. C3 is rebuilt from C6 alone, and C4 from C5 together with C6,
        ' for every alarm row.
        For I = 1 To DGV_Alm_IC.RowCount

            DGV_Alm_IC.Item("C3", I - 1).Value = GetBoardTypeString(DGV_Alm_IC.Item("C6", I - 1).Value)
            DGV_Alm_IC.Item("C4", I - 1).Value = GetAlmString(DGV_Alm_IC.Item("C5", I - 1).Value, DGV_Alm_IC.Item("C6", I - 1).Value, False, True)

        Next

        ' Places LabelShowData1 10 pixels past LabelCM's right edge, e.g. Left 100 and Width 50
        ' give 160.
        LabelShowData1.Left = LabelCM.Left + LabelCM.Width + 10

        ' SetMessageCall receives the grid and a 0-based row index.
        For I = 1 To DGV_CHIAMATE.RowCount
            SetMessageCall(DGV_CHIAMATE, I - 1)
        Next

        ' ButtonSelect1/2, ButtonDeselect1/2, BF_Start/BF_ON and BF_Stop/BF_OFF share tooltip
        ' texts in pairs.
        ToolTip1.SetToolTip(LeggiAlmS, QWE(94))
        ToolTip1.SetToolTip(LeggiAlmIC, QWE(95))
        ToolTip1.SetToolTip(Button_Refresh, QWE(96))
        ToolTip1.SetToolTip(ButtonClock, QWE(97))
        ToolTip1.SetToolTip(ButtonSelect1, QWE(98))
        ToolTip1.SetToolTip(ButtonSelect2, QWE(98))
        ToolTip1.SetToolTip(ButtonDeselect1, QWE(99))
        ToolTip1.SetToolTip(ButtonDeselect2, QWE(99))

        ToolTip1.SetToolTip(BF_Start, QWE(100))
        ToolTip1.SetToolTip(BF_ON, QWE(100))

        ToolTip1.SetToolTip(BF_Stop, QWE(101))
        ToolTip1.SetToolTip(BF_OFF, QWE(101))

        ToolTip1.SetToolTip(Button4, QWE(532))
        ToolTip1.SetToolTip(Button5, QWE(533))

        ToolTip1.SetToolTip(Button2, QWE(534))

        ToolTip1.SetToolTip(Button6, QWE(535))

        ToolTip1.SetToolTip(Button7, QWE(536))

    End Sub

    ''' <summary>
    ''' Returns True at the first row whose Tipo is 1 to 7. Tipo 0, 60 and 70 do not count, and an
    ''' empty grid yields False.
    ''' </summary>
    Private Function SlaveDetected() As Boolean
        Dim A%
        SlaveDetected = False
        For A = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("Tipo", A - 1).Value > 0 AndAlso DGV_Ind.Item("Tipo", A - 1).Value <= 7 Then
                Return True
            End If
        Next

    End Function

#Region "Pannelli Ind - Dati"

    ''' <summary>
    ''' sender is GroupBox5, read late-bound: the plus panel shows while the box is hidden and the
    ''' minus panel while it is visible.
    ''' </summary>
    Private Sub GroupBox5_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.VisibleChanged
        Panel_PIU.Visible = Not sender.visible
        Panel_MENO.Visible = sender.visible
    End Sub

    Private Sub GroupBox10_VisibleChanged(sender As Object, e As EventArgs) Handles GroupBox10.VisibleChanged
        Panel_PIU_dati.Visible = Not sender.visible
        Panel_MENO_dati.Visible = sender.visible
    End Sub

    ''' <summary>
    ''' Collapsing is refused while InModifica is set, whereas expanding is always allowed.
    ''' </summary>
    Private Sub Panel_MENO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_MENO.Click
        If InModifica Then Exit Sub
        GroupBox5.Visible = False
        Panel_MENO.Visible = False
        Panel_PIU.Visible = True
    End Sub

    Private Sub Panel_PIU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_PIU.Click
        GroupBox5.Visible = True
        Panel_MENO.Visible = True
        Panel_PIU.Visible = False
    End Sub

    Private Sub Panel_MENO_dati_Click(sender As Object, e As EventArgs) Handles Panel_MENO_dati.Click
        If InModifica Then Exit Sub
        GroupBox10.Visible = False
        Panel_MENO_dati.Visible = False
        Panel_PIU_dati.Visible = True
    End Sub

    Private Sub Panel_PIU_dati_Click(sender As Object, e As EventArgs) Handles Panel_PIU_dati.Click
        GroupBox10.Visible = True
        Panel_MENO_dati.Visible = True
        Panel_PIU_dati.Visible = False
    End Sub
#End Region

    ''' <summary>
    ''' Writes the checkbox state into C_Sel of every row, so unchecking clears all rows too.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Dim A%

        For A = 1 To DGV_Ind.Rows.Count
            DGV_Ind.Rows(A - 1).Cells("C_Sel").Value = CheckBox1.Checked
        Next

    End Sub

    ''' <summary>
    ''' With ReLoad False the grid is not refilled; only the per-row labels and details below are
    ''' recomputed.
    ''' </summary>
    Public Sub RefreshData_DB(Optional ReLoad As Boolean = True)

        Dim Dt As DatabaseDataSet.TabSlaveBririzoDataTable
        Dim TabCaldaia As DatabaseDataSet.TabCaldaiaDataTable
        Dim TabGestioneImpianto As DatabaseDataSet.TabGestioneImpiantoDataTable
        Dim A%, K%
        Dim Ret As Boolean

        On Error GoTo L6

        If ReLoad Then
            ' The Allarmi values are saved before the refill and put back afterwards by position.
            ' This assumes the refill keeps the row order. Rows beyond the saved count keep the
            ' value the refill gave them.
            Dim AllEdit As New List(Of Object)
            For K = 1 To DGV_Ind.Rows.Count
                AllEdit.Add(DGV_Ind.Item("Allarmi", K - 1).Value)
            Next K

            ' Refills the TabSlave table of DatabaseDataSet through Form1's adapter.
            Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)

            For K = 1 To Math.Min(DGV_Ind.Rows.Count, AllEdit.Count)
                DGV_Ind.Item("Allarmi", K - 1).Value = AllEdit(K - 1)
            Next K
        End If

        ' These tables are created once and refilled by each GetDataSlave call in the loop, so
        ' Dt(0) always holds the row of the current address.
        Dt = New DatabaseDataSet.TabSlaveBririzoDataTable
        TabCaldaia = New DatabaseDataSet.TabCaldaiaDataTable
        TabGestioneImpianto = New DatabaseDataSet.TabGestioneImpiantoDataTable

        For A = 1 To DGV_Ind.Rows.Count
            Dim Tp = DGV_Ind.Item("Tipo", A - 1).Value

            Select Case Tp
                Case 0
                    DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(45)

                    For K = 1 To Form1.DatabaseDataSet.TabAccentratore.Rows.Count
                        If Form1.DatabaseDataSet.TabAccentratore(K - 1).Ind1 = DGV_Ind.Item("IndSlave1", A - 1).Value Then DGV_Ind.Item("MatricolaContatore", A - 1).Value = Form1.DatabaseDataSet.TabAccentratore(K - 1).MatricolaContatore
                    Next

                ' Types 1, 2 and 5 share the GetDataSlave lookup, and Ret tells whether it
                ' succeeded. Type 5 gets firmware and serial but no scheme and no FWIciKronos.
                Case 1, 2, 5
                    Select Case Tp
                        Case 1
                            DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(46)
                        Case 2
                            DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(47)
                        Case 5
                            DGV_Ind.Item("TipoSlave", A - 1).Value = "MBUS"
                    End Select

                    Ret = Form1.TabSlaveBririzoTableAdapter.GetDataSlave(Dt, DGV_Ind.Item("IndSlave1", A - 1).Value)

                    If Ret AndAlso (Tp = 1 OrElse Tp = 2) Then
                        ' The scheme found here is also stored in TipoSchema_LetturaGenerale,
                        ' where InitMessaggi later reads it for its name.
                        DGV_Ind.Item("TipoSchema", A - 1).Value = GetNameSchema(Dt(0).TipoClima, Tp)

                        TipoSchema_LetturaGenerale(DGV_Ind.Item("IndSlave1", A - 1).Value) = Dt(0).TipoClima
                    End If

                    If Ret AndAlso Tp <> 5 Then
                        ' FWIciKronos, FWSlave and the serial are set only when Ret is True.
                        DGV_Ind.Item("FWIciKronos", A - 1).Value = GetFwKronos(Dt(0).FWKronos)
                    End If

                    If Ret Then
                        DGV_Ind.Item("FWSlave", A - 1).Value = Dt(0).FWSlave
                        ' Pads the serial to eight digits, e.g. 1234 becomes "00001234".
                        DGV_Ind.Item("MatricolaContatore", A - 1).Value = Format(Dt(0).NumSerieCont, "00000000")
                    End If

                ' Row 0 of TabCaldaia is read without checking the fill. An empty result raises an
                ' error that jumps to L6 and closes the form; type 4 below behaves the same way.
                Case 3
                    DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(4)
                    DGV_Ind.Item("NumSlaveLiv2", A - 1).Value = Form1.TabSlaveTableAdapter.GetNumSlaveLiv2(DGV_Ind.Item("IndSlave1", A - 1).Value)

                    Form1.TabCaldaiaTableAdapter.GetDataSlave(TabCaldaia, DGV_Ind.Item("IndSlave1", A - 1).Value, 0)

                    DGV_Ind.Item("FWSlave", A - 1).Value = TabCaldaia(0).RevFW

                Case 4
                    DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(57)

                    Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(TabGestioneImpianto, DGV_Ind.Item("IndSlave1", A - 1).Value, 0)

                    DGV_Ind.Item("FWSlave", A - 1).Value = TabGestioneImpianto(0).RevFW

                ' Types 6 and 7 get only a fixed label, with no database lookup.
                Case 6
                    DGV_Ind.Item("TipoSlave", A - 1).Value = "MODBUS INT"

                Case 7
                    DGV_Ind.Item("TipoSlave", A - 1).Value = "MODBUS REAL"

                Case 60
                    DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(45) & " 1"

                Case 70
                    DGV_Ind.Item("TipoSlave", A - 1).Value = QWE(45) & " 2"
            End Select
        Next

        ' At 250 rows adding is disabled; any smaller count enables it again.
        If DGV_Ind.Rows.Count = 250 Then B_Aggiungi.Enabled = False Else B_Aggiungi.Enabled = True

        Exit Sub
' Any error in this method ends here: ErrorDB is called with an empty string and the form closes.
L6:     ' ERRORE GENERICO
        ErrorDB("")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the selection on every change, so no row stays highlighted.
    ''' </summary>
    Private Sub DGV_Ind_SelectionChanged(sender As Object, e As EventArgs) Handles DGV_Ind.SelectionChanged
        DGV_Ind.ClearSelection()
    End Sub

End Class
