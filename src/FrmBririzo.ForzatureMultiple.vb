' Provides the form's tabs for forcing outputs on several slave boards at once and for reading
' alarms. TP3_Enter rebuilds DGV_Forz from the type 1 and 2 rows of DGV_Ind and lines the option
' panels up over the output columns. BF_ON, BF_OFF and Button3 send commands row by row, or as one
' command, and show each result by colouring cells. While they run they set NoClose and disable
' GroupBox6 and the panels, then restore both. On the alarm tab, TP4_Enter arms Timer1 once,
' RefreshMessage turns the raw alarm columns into text, and LeggiAlmIC decodes the reply buffers
' of a read command into DGV_Alm_IC.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

#Region " Tab3 ALL "

    ''' <summary>
    ''' Rebuilds the grid on every entry to the tab, so ticks and colours set earlier are lost. With
    ''' On Error Resume Next, a statement that fails is skipped and the next one runs, so a row
    ''' whose lookup fails is still added and counted.
    ''' </summary>
    Private Sub TP3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP3.Enter

        On Error Resume Next

        Dim Row As Integer

        'Pulizia da vecchio log
        DGV_Forz.Rows.Clear()

        'Set colonne
        Const S = 1
        ' Row is the next free row of DGV_Forz and moves on only when a source row is copied. For
        ' example, DGV_Ind types 1,3,2 give DGV_Forz rows 0 and 1, taken from source rows 0 and 2.
        Row = 0
        For i As Integer = S To DGV_Ind.Rows.Count
            Dim TipoS As Byte = DGV_Ind.Item("Tipo", i - 1).Value
            If TipoS = 1 Or TipoS = 2 Then
                'Aggiunge scheda Slave
                DGV_Forz.Rows.Add()
                DGV_Forz.Item("Col_Ind", Row).Value = DGV_Ind.Item("IndSlave1", i - 1).Value
                DGV_Forz.Item("Col_MatricolaSlave", Row).Value = DGV_Ind.Item("Matricola", i - 1).Value
                DGV_Forz.Item("Col_TipoSlave", Row).Value = DGV_Ind.Item("TipoSlave", i - 1).Value
                DGV_Forz.Item("Col_Tipo", Row).Value = TipoS

                ' The plant type comes from the table adapter, keyed by the slave address just
                ' copied into Col_Ind. Together with the board type it chooses the schema name.
                Dim TipoImp As Byte = Form1.TabSlaveBririzoTableAdapter.GetTipoClima(DGV_Forz.Item("Col_Ind", Row).Value)
                DGV_Forz.Item("Col_SchemaImpianto", Row).Value = GetNameSchema(TipoImp, TipoS)

                Row += 1
            End If
        Next

        ' With no slave rows the forcing controls stay disabled, so the buttons cannot act on an
        ' empty grid.
        If DGV_Forz.Rows.Count = 0 Then
            GroupBox6.Enabled = False
        Else
            GroupBox6.Enabled = True
        End If


        ' DPos is the x position of the left edge of the first output column: the grid's Left plus
        ' the widths of the five leading columns. This holds only while those columns keep this
        ' order and come before the outputs.
        Dim DPos As Short

        'Set posizionamento etichette in perfetto accordo con macro dimensioni colonne DGV
        'Col_Check
        'Col_Ind
        'Col_MatricolaSlave
        'Col_TipoSlave
        'Col_SchemaImpianto
        DPos = DGV_Forz.Left + (DGV_Forz.Columns("Col_Check").Width + _
                                 DGV_Forz.Columns("Col_Ind").Width + _
                                 DGV_Forz.Columns("Col_MatricolaSlave").Width + _
                                 DGV_Forz.Columns("Col_TipoSlave").Width + _
                                 DGV_Forz.Columns("Col_SchemaImpianto").Width)
        'Col_UscitaProgF1
        Dim DF1 As Short = DPos + DGV_Forz.Columns("Col_UscitaProgF1").Width
        'Col_UscitaProgF2
        Dim DF2 As Short = DF1 + DGV_Forz.Columns("Col_UscitaProgF2").Width
        'Col_Pompa
        Dim DP As Short = DF2 + DGV_Forz.Columns("Col_Pompa").Width
        'Col_ValvolaDeviatrice
        Dim DD As Short = DP + DGV_Forz.Columns("Col_ValvolaDeviatrice").Width

        ' Each panel is centred over its column, and each output column starts at the right edge
        ' of the one before it. Example: DPos=400, column width 80, panel width 60 gives Left =
        ' 400 + 20\2 = 410.
        Panel_UPF1.Left = DPos + (DGV_Forz.Columns("Col_UscitaProgF1").Width - Panel_UPF1.Width) \ 2
        Panel_UPF2.Left = DF1 + (DGV_Forz.Columns("Col_UscitaProgF2").Width - Panel_UPF2.Width) \ 2
        Panel_P.Left = DF2 + (DGV_Forz.Columns("Col_Pompa").Width - Panel_P.Width) \ 2
        Panel_VD.Left = DP + (DGV_Forz.Columns("Col_ValvolaDeviatrice").Width - Panel_VD.Width) \ 2
        Panel_VM.Left = DD + (DGV_Forz.Columns("Col_ValvolaMix").Width - Panel_VM.Width) \ 2
    End Sub


    '######################################################################################################################
    '########################### Gestione Forzature
    '######################################################################################################################

#Region " Forzature "

    ''' <summary>
    ''' Crea il timer per riportare a bianco lo sfondo della cella allo scadere della forzatura
    ''' </summary>
    ''' <param name="TimeOut">Timeout in secondi per autodisattivazione
    ''' </param>
    ''' <param name="Cell">
    ''' Cella a cui associare il timer. La cella viene associata al TAG
    ''' </param>
    Private Sub SetTimerForz(ByVal TimeOut As Long, ByVal Cell As DataGridViewCell)

        ' Each call creates a separate one-shot timer. Its Tag holds the cell to restore. Interval
        ' is in milliseconds; the largest NS from the time picker, 86399 s, gives 86,399,000 ms,
        ' which fits the Integer interval.
        Dim Tim As New Timer
        Tim.Interval = TimeOut * 1000
        Tim.Tag = Cell
        Tim.Enabled = True
        AddHandler Tim.Tick, AddressOf TimerForz_Tick

    End Sub

    ''' <summary>
    ''' Disattiva il timer e riporta a bianco lo sfondo della cella associata al tag del timer
    ''' </summary>
    ''' <param name="sender">Timer che ha generato l'evento</param>
    Private Sub TimerForz_Tick(ByVal sender As Object, ByVal e As EventArgs)

        'Update delle rows
        sender.enabled = False
        ' The tick disables its own timer. It resets the colour only if the cell is still Khaki,
        ' so a cell turned red, or white by BF_OFF, keeps its colour. Reading sender.tag this way
        ' needs late binding.
        If CType(sender.tag.Style.BackColor, Color) = Color.Khaki Then
            sender.tag.style.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Forces the selected outputs on every ticked row for a duration taken from DTP_FM. Successful
    ''' cells turn Khaki until their timer expires; failed cells turn red.
    ''' </summary>
    Private Sub BF_ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_ON.Click

        'Calcolo secondi da Data inizio con 00:00:00
        Dim NS As Integer = DTP_FM.Value.Hour * 3600
        NS += DTP_FM.Value.Minute * 60
        NS += DTP_FM.Value.Second
        If NS = 0 Then
            MsgBox(QWE(85), MsgBoxStyle.Critical)
            Return
        End If

        'Verifica che sia selezionato almeno un tipo di forzatura
        If CB1.Checked = False And CB2.Checked = False And _
            CB3.Checked = False And CB4.Checked = False And _
            CB5.Checked = False And CB6.Checked = False And _
            CB7.Checked = False And CB8.Checked = False And _
            CB9.Checked = False Then
            MsgBox(QWE(88), MsgBoxStyle.Critical)
            Return
        End If

        ' Jumps to the label at the first ticked row; the label matches because VB labels are
        ' case-insensitive. If no row is ticked, the message is shown and nothing is sent.
        For i As Integer = 1 To DGV_Forz.Rows.Count
            If DGV_Forz.Item("Col_Check", i - 1).Value = True Then GoTo Continua
        Next
        MsgBox(QWE(89), MsgBoxStyle.Critical)
        Return

continua:
        NoClose = True
        Dim FF As Boolean = False
        ' All cells go back to white first, so only the colours from this run remain.
        SetDGVColor(DGV_Forz, Color.White)
        GroupBox6.Enabled = False
        Panel_UPF1.Enabled = False
        Panel_P.Enabled = False
        Panel_VD.Enabled = False
        Panel_VM.Enabled = False
        Panel_UPF2.Enabled = False

        'Parte output base
        CursorON(True, QWE(90))
        ' Each checkbox pair picks one output code: CB1/CB2 is 1, CB7/CB8 is 2, CB3/CB4 is 3 and
        ' CB5/CB6 is 4. The value is 1 if the first box of the pair is checked and 0 if the second
        ' is. CB9 is code 5, with a scaled value.
        For i As Integer = 1 To DGV_Forz.Rows.Count
            If DGV_Forz.Item("Col_Check", i - 1).Value Then
                'Check UscitaProgF
                If CB1.Checked = True Or CB2.Checked = True Then
                    Dim Tp1 As Byte = 0
                    If CB1.Checked Then Tp1 = 1
                    ' Arguments are slave address, 0, board type, output code, value and duration
                    ' in seconds. A True result turns the cell Khaki and starts its restore timer.
                    If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 1, Tp1, NS) Then
                        DGV_Forz.Item("Col_UscitaProgF1", i - 1).Style.BackColor = Color.Khaki
                        SetTimerForz(NS, DGV_Forz.Item("Col_UscitaProgF1", i - 1))
                    Else
                        DGV_Forz.Item("Col_UscitaProgF1", i - 1).Style.BackColor = Color.Red
                    End If
                    FF = True
                End If
                If CB7.Checked = True Or CB8.Checked = True Then
                    Dim Tp4 As Byte = 0
                    If CB7.Checked Then Tp4 = 1
                    If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 2, Tp4, NS) Then
                        DGV_Forz.Item("Col_UscitaProgF2", i - 1).Style.BackColor = Color.Khaki
                        SetTimerForz(NS, DGV_Forz.Item("Col_UscitaProgF2", i - 1))
                    Else
                        DGV_Forz.Item("Col_UscitaProgF2", i - 1).Style.BackColor = Color.Red
                    End If
                    FF = True
                End If

                ' Codes 3, 4 and 5 are sent only to rows whose Col_Tipo is 2. Type 1 rows get only
                ' codes 1 and 2.
                If DGV_Forz.Item("Col_Tipo", i - 1).Value = 2 Then

                    If CB3.Checked = True Or CB4.Checked = True Then
                        Dim Tp3 As Byte = 0
                        If CB3.Checked Then Tp3 = 1
                        If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 3, Tp3, NS) Then
                            DGV_Forz.Item("Col_Pompa", i - 1).Style.BackColor = Color.Khaki
                            SetTimerForz(NS, DGV_Forz.Item("Col_Pompa", i - 1))
                        Else
                            DGV_Forz.Item("Col_Pompa", i - 1).Style.BackColor = Color.Red
                        End If
                        FF = True
                    End If
                    If CB5.Checked = True Or CB6.Checked = True Then
                        Dim Tp6 As Byte = 0
                        If CB5.Checked Then Tp6 = 1
                        If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 4, Tp6, NS) Then
                            DGV_Forz.Item("Col_ValvolaDeviatrice", i - 1).Style.BackColor = Color.Khaki
                            SetTimerForz(NS, DGV_Forz.Item("Col_ValvolaDeviatrice", i - 1))
                        Else
                            DGV_Forz.Item("Col_ValvolaDeviatrice", i - 1).Style.BackColor = Color.Red
                        End If
                        FF = True
                    End If
                    If CB9.Checked = True Then
                        ' Scales the NumericUpDown1 value to 0..220 with integer division. For
                        ' example, 50 gives 50*220\100 = 110, and 100 gives 220, which still fits
                        ' in a Byte.
                        Dim Temp As Byte = NumericUpDown1.Value * 220 \ 100
                        If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 5, Temp, NS) Then
                            DGV_Forz.Item("Col_ValvolaMix", i - 1).Style.BackColor = Color.Khaki
                            SetTimerForz(NS, DGV_Forz.Item("Col_ValvolaMix", i - 1))
                        Else
                            DGV_Forz.Item("Col_ValvolaMix", i - 1).Style.BackColor = Color.Red
                        End If
                        FF = True
                    End If

                End If
                ' Scrolls the current row into view so progress can be followed during a long run.
                DGV_Forz.FirstDisplayedScrollingRowIndex = i - 1
                ' In RadioButton2 mode, the code waits NumericUpDown2.Value between ticked rows
                ' but not after the last row. FF is set by the first command and never cleared, so
                ' every later ticked row also waits.
                If RadioButton2.Checked Then
                    If i < DGV_Forz.Rows.Count Then
                        If FF = True Then Wait(NumericUpDown2.Value)
                    End If
                End If
            End If
        Next
        ' The green flash shows that the run finished, not that every command worked; red cells
        ' show the failures.
        FlashBorder(DGV_Forz, "Lime", 10, 0.5D)
        CursorOFF(True, True)
        GroupBox6.Enabled = True
        Panel_UPF1.Enabled = True
        Panel_P.Enabled = True
        Panel_VD.Enabled = True
        Panel_VM.Enabled = True
        Panel_UPF2.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Clears forcing on ticked rows by sending value 0 and duration 0 for every output code,
    ''' whatever the checkboxes say. Codes 3 to 5 are sent only for type 2 rows.
    ''' </summary>
    Private Sub BF_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_OFF.Click

        Dim FF As Boolean = False

        For i As Integer = 1 To DGV_Forz.Rows.Count
            If DGV_Forz.Item("Col_Check", i - 1).Value = True Then GoTo Continua
        Next
        MsgBox(QWE(89), MsgBoxStyle.Critical)
        Return

continua:
        NoClose = True
        ' Only the Col_Ind cells are whitened here. Output cells keep their colour until this
        ' row's reply sets them white or red.
        For i As Integer = 1 To DGV_Forz.Rows.Count
            DGV_Forz.Item("Col_Ind", i - 1).Style.BackColor = Color.White
        Next

        GroupBox6.Enabled = False
        Panel_UPF1.Enabled = False
        Panel_P.Enabled = False
        Panel_VD.Enabled = False
        Panel_VM.Enabled = False
        Panel_UPF2.Enabled = False

        'Parte output base
        CursorON(True, QWE(91))
        For i As Integer = 1 To DGV_Forz.Rows.Count
            If DGV_Forz.Item("Col_Check", i - 1).Value Then
                'Check UscitaProgF
                If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 1, 0, 0) Then
                    ' Turning the cell white also stops any pending restore timer from changing
                    ' it, since that timer acts only on Khaki cells.
                    DGV_Forz.Item("Col_UscitaProgF1", i - 1).Style.BackColor = Color.White
                Else
                    DGV_Forz.Item("Col_UscitaProgF1", i - 1).Style.BackColor = Color.Red
                End If
                FF = True

                If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 2, 0, 0) Then
                    DGV_Forz.Item("Col_UscitaProgF2", i - 1).Style.BackColor = Color.White
                Else
                    DGV_Forz.Item("Col_UscitaProgF2", i - 1).Style.BackColor = Color.Red
                End If

                If DGV_Forz.Item("Col_Tipo", i - 1).Value = 2 Then
                    'Check pompa
                    If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 3, 0, 0) Then
                        DGV_Forz.Item("Col_Pompa", i - 1).Style.BackColor = Color.White
                    Else
                        DGV_Forz.Item("Col_Pompa", i - 1).Style.BackColor = Color.Red
                    End If

                    'Check ValvolaDeviatrice
                    If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 4, 0, 0) Then
                        DGV_Forz.Item("Col_ValvolaDeviatrice", i - 1).Style.BackColor = Color.White
                    Else
                        DGV_Forz.Item("Col_ValvolaDeviatrice", i - 1).Style.BackColor = Color.Red
                    End If

                    'Check ValvolaMix
                    If AttivaForzatura(DGV_Forz.Item("Col_Ind", i - 1).Value, 0, DGV_Forz.Item("Col_Tipo", i - 1).Value, 5, 0, 0) Then
                        DGV_Forz.Item("Col_ValvolaMix", i - 1).Style.BackColor = Color.White
                    Else
                        DGV_Forz.Item("Col_ValvolaMix", i - 1).Style.BackColor = Color.Red
                    End If
                    FF = True
                End If
                DGV_Forz.FirstDisplayedScrollingRowIndex = i - 1
                If RadioButton2.Checked Then
                    If i < DGV_Forz.Rows.Count Then
                        If FF = True Then Wait(NumericUpDown2.Value)
                    End If
                End If
            End If
        Next
        FlashBorder(DGV_Forz, "Lime", 10, 0.5D)
        CursorOFF(True, True)
        GroupBox6.Enabled = True
        Panel_UPF1.Enabled = True
        Panel_P.Enabled = True
        Panel_VD.Enabled = True
        Panel_VM.Enabled = True
        Panel_UPF2.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Stops all forcing with one command, SendCommand(0,24,...), instead of per-row commands, and
    ''' it does not look at the row ticks.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Stoppo tutte le forzature e azzero le stringhe
        NoClose = True
        SetDGVColor(DGV_Forz, Color.White)
        ' Indices 5 to 9 come after the five leading columns summed in TP3_Enter. They are the
        ' five output columns only while that column order holds.
        For i As Integer = 5 To 9
            ClearDGVColumn(DGV_Forz, i)
        Next

        GroupBox6.Enabled = False
        Panel_UPF1.Enabled = False
        Panel_P.Enabled = False
        Panel_VD.Enabled = False
        Panel_VM.Enabled = False
        Panel_UPF2.Enabled = False

        CursorON(True, QWE(92))
        If SendCommand(0, 24, True, False) Then
            ' Rows after the last reply are still white and are marked red as unanswered, as
            ' ViewGeneralRead_Old does for the rows before each reply.
            For j As Integer = DGV_Forz.Rows.Count To 1 Step -1
                ' Scanning from the bottom, the first non-white Col_Ind cell ends the loop. For
                ' example, with 5 rows where rows 3 and 4 are white and row 2 is coloured, rows 3
                ' and 4 turn red. If every row is white, all of them turn red.
                If DGV_Forz.Item("Col_Ind", j - 1).Style.BackColor <> Color.White Then
                    Exit For
                End If
                DGV_Forz.Item("Col_Ind", j - 1).Style.BackColor = Color.Red
            Next
            CursorOFF(True, True)
            FlashBorder(DGV_Forz, "Lime", 10, 0.5D)
        Else   'seriale
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(93))
        End If
        GroupBox6.Enabled = True
        Panel_UPF1.Enabled = True
        Panel_P.Enabled = True
        Panel_VD.Enabled = True
        Panel_VM.Enabled = True
        Panel_UPF2.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Ticks every row; DeselectAll_Click below does the reverse. Neither has a Handles clause.
    ''' </summary>
    Private Sub SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 1 To DGV_Forz.Rows.Count
            DGV_Forz.Item("Col_Check", i - 1).Value = True
        Next
    End Sub

    Private Sub DeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 1 To DGV_Forz.Rows.Count
            DGV_Forz.Item("Col_Check", i - 1).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Together with the other CB click handlers, keeps each pair exclusive while still allowing
    ''' both boxes to be clear, which leaves that output out of BF_ON. Click runs after Checked has
    ''' toggled, so checking one box clears its partner.
    ''' </summary>
    Private Sub CB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.Click
        If CB1.Checked Then CB2.Checked = False
    End Sub

    Private Sub CB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2.Click
        If CB2.Checked Then CB1.Checked = False
    End Sub

    Private Sub CB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB3.Click
        If CB3.Checked Then CB4.Checked = False
    End Sub

    Private Sub CB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB4.Click
        If CB4.Checked Then CB3.Checked = False
    End Sub

    Private Sub CB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB5.Click
        If CB5.Checked Then CB6.Checked = False
    End Sub

    Private Sub CB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB6.Click
        If CB6.Checked Then CB5.Checked = False
    End Sub

    Private Sub CB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB7.Click
        If CB7.Checked Then CB8.Checked = False
    End Sub

    Private Sub CB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB8.Click
        If CB8.Checked Then CB7.Checked = False
    End Sub

    ''' <summary>
    ''' Handles both radio buttons. The delay between rows can be set only in RadioButton2 mode, the
    ''' only mode BF_ON and BF_OFF wait in.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            NumericUpDown2.Enabled = True
        Else
            NumericUpDown2.Enabled = False
        End If
    End Sub


#End Region

#End Region

#Region " Tab4 ALL "

    Private Sub TP4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP4.Enter

        ' The r flag lets Timer1 start only once, on the first entry when alarm rows exist. Later
        ' entries do nothing.
        If r = False Then
            If DGV_Alm_S.Rows.Count > 0 Then
                Timer1.Enabled = True
                r = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The refresh and scroll run from the timer tick, not directly in TP4_Enter. The tick turns
    ''' the timer off, so it runs once for each time it is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        RefreshMessage()
        Try
            DGV_Alm_S.FirstDisplayedScrollingRowIndex = DGV_Alm_S.Rows.Count - 1
        Catch
            'Purtroppo il DGV in diverse situazioni(sopratutto se non ordinato e il msg ricevuto non è l'ultimo) viene disegnato in lentezza e questo crea errori
        End Try
    End Sub

    ''' <summary>
    ''' After each sort, the text columns are rebuilt from the raw columns of each row.
    ''' </summary>
    Private Sub DGV_Alm_S_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_Alm_S.Sorted
        RefreshMessage()
    End Sub

    ''' <summary>
    ''' Fills SchedaS and AllarmiS from the raw values in SchedaH and AllarmiH. A negative AllarmiH
    ''' would make CULng throw. The grid is redrawn after each row.
    ''' </summary>
    Private Sub RefreshMessage()
        For i As Integer = 1 To DGV_Alm_S.Rows.Count
            Dim b As Byte = DGV_Alm_S.Item("SchedaH", i - 1).Value
            Dim s As Long = DGV_Alm_S.Item("AllarmiH", i - 1).Value   '<- Allarmi Box
            DGV_Alm_S.Item("SchedaS", i - 1).Value = GetBoardTypeString(b)
            DGV_Alm_S.Item("AllarmiS", i - 1).Value = GetAlmString(CULng(s), b, False, True)
            DGV_Alm_S.Refresh()
        Next
    End Sub

    ''' <summary>
    ''' Sends read command 7 and shows one row per reply buffer in DatiRX. Both read buttons and
    ''' closing the form are blocked until it finishes.
    ''' </summary>
    Private Sub LeggiAlmIC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeggiAlmIC.Click
        NoClose = True
        LeggiAlmS.Enabled = False
        LeggiAlmIC.Enabled = False
        Dim Ret As Byte()
        Dim Alarm As Long
        CursorON(True, QWE(102))
        DGV_Alm_IC.Rows.Clear()
        If SendCommand(0, 7, True, True) Then
            ' One timestamp is taken before the loop, so every row of this read shows the same
            ' time.
            Dim d As String = FormatNow("dd/MM/yyyy HH:mm", 0, 0, -1, -1, -1)
            Dim Tipo As Byte
            For i As Integer = 1 To DatiRX.Count
                Ret = DatiRX(i - 1)
                ' Short replies are padded to 13 bytes so that indexes 7 to 12 exist; the added
                ' bytes read as 0.
                If Ret.Length < 13 Then ReDim Preserve Ret(12)
                Tipo = Ret(7)
                Dim Ind As Byte = Ret(8)
                ' Builds a 32-bit little-endian value from bytes 9 to 12. For example, 01 02 00 00
                ' gives 1 + 2*256 = 513. CLng is needed on the top byte because 255*16777216 would
                ' overflow Integer.
                Alarm = Ret(9) + Ret(10) * 256 + Ret(11) * 65536 + CLng(Ret(12)) * 16777216
                ' Byte 8, not the Tipo byte, gives the board type string and the alarm decoding.
                ' The raw alarm value and byte 8 are kept in the last two columns.
                DGV_Alm_IC.Rows.Add(d, Tipo, GetBoardTypeString(Ind), GetAlmString(CULng(Alarm), Ind, False, True), Alarm, Ind)
                DGV_Alm_IC.FirstDisplayedScrollingRowIndex = i - 1
            Next
            ' The raw reply buffers and the shared timestamp are passed to Drarador.UpdateXML
            ' along with the two constants.
            Drarador.UpdateXML(4, 4, DatiRX, d)
            ' LabelAIC stays Lime while FlashBorder runs and is then set back to Lavender.
            LabelAIC.BackColor = Color.Lime
            FlashBorder(DGV_Alm_IC, "Lime", 12, 0.5D)
            LabelAIC.BackColor = Color.Lavender
            CursorOFF(True, True)
            Chiamate.Chiamata(130, "")
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(103))
        End If
        LeggiAlmS.Enabled = True
        LeggiAlmIC.Enabled = True
        NoClose = False
    End Sub

#End Region

End Class
