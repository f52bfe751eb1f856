' Keeps the form's slave-address table. The user types an address (1 to 31) in TB_I and a serial
' in TB_M; the text-box handlers check number form, range and duplicates against DGV_Ind;
' B_Aggiungi_Click inserts the slave through the TabSlave adapter; RefreshDGV then refills the
' table and relabels each row. After an insert, NextFree or MinFree proposes the next unused
' address, and the add button is disabled once the grid holds MAX_SLAVE rows. Other members set
' label tooltips, the user-level label and its password change, and the option lists of two
' numeric selectors.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Addresses run from 0 to 31, so this is both the size of the per-address arrays and the most
    ''' rows the grid may hold.
    ''' </summary>
    Private Const MAX_SLAVE As Integer = 32

    Private Sub InitToolTipLabel()
        Try
            ' Both bounds are inclusive. Any exception ends the whole loop silently, so the labels
            ' after it get no tooltip.
            For iBoard As Integer = 0 To MaxB
                For iPar As Integer = 0 To MaxP
                    With Cfg.MatPar(iBoard, iPar)
                        If .listLbl IsNot Nothing Then
                            For iLbl As Integer = 0 To .listLbl.Count - 1
                                ' The tooltip repeats the label's own text, which lets a label too
                                ' narrow for its text still show it in full.
                                ToolTip1.SetToolTip(.listLbl(iLbl), .listLbl(iLbl).Text)
                            Next
                        End If
                    End With
                Next
            Next
        Catch
        End Try
    End Sub

    Public Sub InitMessaggiWHB(isWHB As Boolean)
        If isWHB Then
            ' The list is rebuilt from its entry 0 plus new "n=" entries split on CrLf, so calling
            ' this again replaces entries 1 and up rather than appending to them.
            NumericUpDownT84.ItemsCP = Split(NumericUpDownT84.ItemsCP(0) & vbCrLf + _
             "1=" & QWE(771), vbCrLf)
            NumericUpDownT93.ItemsCP = Split(NumericUpDownT93.ItemsCP(0) & vbCrLf + _
                     "1=" & QWE(774) & vbCrLf + _
                     "2=" & QWE(773) & vbCrLf + _
                     "3=" & QWE(775) & vbCrLf + _
                     "4=" & QWE(710) & vbCrLf + _
                     "5=" & QWE(781), vbCrLf)
        Else
            ' Only entry 1 of T84 and entry 2 of T93 differ from the isWHB branch; the other
            ' entries use the same messages.
            NumericUpDownT84.ItemsCP = Split(NumericUpDownT84.ItemsCP(0) & vbCrLf + _
             "1=" & QWE(652), vbCrLf)
            NumericUpDownT93.ItemsCP = Split(NumericUpDownT93.ItemsCP(0) & vbCrLf + _
                     "1=" & QWE(774) & vbCrLf + _
                     "2=" & QWE(772) & vbCrLf + _
                     "3=" & QWE(775) & vbCrLf + _
                     "4=" & QWE(710) & vbCrLf + _
                     "5=" & QWE(781), vbCrLf)
        End If
    End Sub

    Private Sub SetLabelUser()
        ' Levels other than 1 and 2 leave the label as it was.
        Select Case Form1.LivelloVapore
            Case 1
                LabelUser.Text = "OEM"
                LabelUser.TextAlign = ContentAlignment.MiddleCenter
                ToolTip1.SetToolTip(LabelUser, QWE(628))
            Case 2
                LabelUser.Text = "SERVICE"
                LabelUser.TextAlign = ContentAlignment.MiddleRight
                ToolTip1.SetToolTip(LabelUser, QWE(629))
        End Select
    End Sub

    Private Sub LabelUser_Click(sender As System.Object, e As System.EventArgs) Handles LabelUser.Click
        Dim LivAttuale As Byte

        LivAttuale = Form1.LivelloVapore

        ' Closing first means ShowDialog is not called on a form that is already shown, which
        ' would throw.
        FrmPwdVap.Close()
        FrmPwdVap.ShowDialog()
        Application.DoEvents()

        ' Controls are re-enabled only when the dialog changed the level. Cancelling or
        ' re-entering the same level leaves them as they were.
        If Form1.LivelloVapore <> LivAttuale Then
            SetLabelUser()
            Me.SetEnabParByLevel(TabControl3)
            Me.SetEnabParByLevel(TabControl4)
            Me.SetEnabParByLevel(TabControl5)
            Me.SetEnabParByLevel(TabControl7)
            Me.SetEnabParByValue()
        End If
    End Sub

    Friend Sub RefreshDGV()
        Try
            Dim iGvInd() As Object
            ' One slot per address 0 to 31, indexed by IndSlave2.
            ReDim iGvInd(MAX_SLAVE - 1)

            For i As Integer = 0 To DGV_Ind.Rows.Count - 1
                ' Saves each row's alarm value by address, because the refill below rebuilds the
                ' rows and the values are written back by address at the end of the loop.
                iGvInd(DGV_Ind.Item("IndSlave2", i).Value) = DGV_Ind.Item("Allarmi", i).Value
            Next

            Form1.TabSlaveTableAdapter.FillOrd(DatabaseDataSet.TabSlave)

            For i As Integer = 0 To DGV_Ind.Rows.Count - 1
                Dim TipoSlave As Object = DGV_Ind.Item("TipoSlaveDB", i).Value
                Select Case TipoSlave
                    ' Types 60, 70 and 90 are the codes B_Aggiungi_Click stores for the three
                    ' MODBUS choices, so they get the same label as type 0.
                    Case 0, 60, 70, 90
                        DGV_Ind.Item("TipoSlave", i).Value = QWE(45)
                    Case 8
                        DGV_Ind("TipoSlave", i).Value = QWE(551)
                        Dim dt As New DatabaseDataSet.TabVaporeDataTable
                        Form1.TabVaporeTableAdapter.GetDataSlave(dt, IndV_L1, DGV_Ind.Item("IndSlave2", i).Value)
                        Try
                            ' If the firmware query returns no row, dt(0) throws and the FW cell
                            ' is left as it was.
                            DGV_Ind("FW", i).Value = dt(0).RevFW
                        Catch
                        End Try
                    Case 9
                        DGV_Ind.Item("TipoSlave", i).Value = QWE(622)

                    Case 6 : DGV_Ind.Item("TipoSlave", i).Value = "MODBUS INTEGER"
                    Case 7 : DGV_Ind.Item("TipoSlave", i).Value = "MODBUS REAL"
                    Case 10
                        DGV_Ind.Item("TipoSlave", i).Value = QWE(623)
                        Dim dt As New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
                        Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(dt, IndV_L1, DGV_Ind.Item("IndSlave2", i).Value)
                        Try
                            DGV_Ind("FW", i).Value = dt(0).RevFW
                        Catch
                        End Try
                End Select

                ' An address with no saved value gets Nothing, which clears the alarm cell of a
                ' newly added slave.
                DGV_Ind.Item("Allarmi", i).Value = iGvInd(DGV_Ind.Item("IndSlave2", i).Value)

                ' Row 0 gets no delete label, so the first row cannot be marked for deletion here.
                If i > 0 Then
                    DGV_Ind.Item("C_Delete", i).Value = QWE(21)
                End If
            Next
            ' A full table also clears the inputs so no leftover entry can be added.
            If DGV_Ind.Rows.Count = MAX_SLAVE Then
                B_Aggiungi.Enabled = False
                TB_I.Clear()
                TB_M.Clear()
            Else
                B_Aggiungi.Enabled = True
            End If
        Catch
            ' Database errors go to ErrorDB. Any other error is shown with its description.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB("")
            Else
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End If
        End Try
    End Sub

    Private Sub GroupBox10_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox10.VisibleChanged
        ' sender is read late-bound. The plus and minus panels always show the opposite of the
        ' group box's visibility.
        Panel_PIU.Visible = Not sender.visible
        Panel_MENO.Visible = sender.visible
    End Sub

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

    Private Sub CB_MODBUS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_MODBUS.CheckedChanged
        If CB_MODBUS.Checked = True Then
            DUD_MODBUS.Visible = True
            ' MODBUS serials are limited to 3 digits, and longer text is cut to its first 3
            ' characters; otherwise up to 7 are allowed.
            TB_M.MaxLength = 3
            If TB_M.TextLength > TB_M.MaxLength Then
                TB_M.Text = TB_M.Text.Substring(0, TB_M.MaxLength)
            End If
        Else
            DUD_MODBUS.Visible = False
            TB_M.MaxLength = 7
        End If
    End Sub

    Private Sub TB_M_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_M.TextChanged
        If TB_M.Text = "" Then Exit Sub

        If TB_M.Text = vbCrLf Then
            TB_M.Text = ""
            Exit Sub
        End If

        ' Anything that is not a number is wiped at once, so the box can only hold numeric text.
        If Not IsNumeric(TB_M.Text) Then
            TB_M.Text = ""
            Exit Sub
        End If

        ' When the box is full, focus jumps to the other box, or to the add button if the other
        ' box is already filled.
        If TB_M.Text.Length = TB_M.MaxLength Then
            If TB_I.Text <> "" Then
                B_Aggiungi.Focus()
            Else
                TB_I.Focus()
            End If
        End If
    End Sub

    Private Sub TB_I_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_I.TextChanged
        If TB_I.Text = "" Then Exit Sub

        If TB_I.Text = vbCrLf Then
            TB_I.Text = ""
            Exit Sub
        End If

        If Not IsNumeric(TB_I.Text) Then
            TB_I.Text = ""
            Exit Sub
        Else
            ' Values above 31 are wiped as typed. The lower bound of 1 is checked later, on
            ' validation and on Enter.
            If Val(TB_I.Text) > 31 Then
                TB_I.Text = ""
                Exit Sub
            End If
        End If

        If TB_I.Text.Length = TB_I.MaxLength Then
            If TB_M.Text <> "" Then
                B_Aggiungi.Focus()
            Else
                TB_M.Focus()
            End If
        End If
    End Sub

    Private Sub TB_M_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_M.Validated
        If TB_M.Text = "" Then Exit Sub

        ' With MODBUS on and any choice but the first, the duplicate-serial check is skipped, so
        ' those slaves may share a serial.
        If CB_MODBUS.Checked = True AndAlso DUD_MODBUS.SelectedIndex <> 0 Then Exit Sub

        For i As Integer = 1 To DGV_Ind.RowCount
            If Val(TB_M.Text) = Val(DGV_Ind.Item("Matricola", i - 1).Value) Then
                TB_M.Clear()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub TB_I_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_I.Validated
        If TB_I.Text = "" Then Exit Sub

        ' Address 0 is refused here as well as anything above 31, and an address already in the
        ' grid is cleared below.
        If Val(TB_I.Text) < 1 OrElse Val(TB_I.Text) > 31 Then
            TB_I.Clear()
            Exit Sub
        End If

        For i As Integer = 1 To DGV_Ind.RowCount
            If Val(TB_I.Text) = Val(DGV_Ind.Item("IndSlave2", i - 1).Value) Then
                TB_I.Clear()
                Exit Sub
            End If
        Next

    End Sub

    Private Sub TB_M_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_M.KeyDown
        ' Only Enter (key 13) acts. It repeats the numeric and duplicate checks before adding.
        If e.KeyValue <> 13 Then Exit Sub
        If TB_M.Text = "" Then Exit Sub

        If Not IsNumeric(TB_M.Text) Then
            TB_M.Text = ""
            Exit Sub
        End If

        For i As Integer = 1 To DGV_Ind.RowCount
            If Val(TB_M.Text) = Val(DGV_Ind.Item("Matricola", i - 1).Value) Then
                TB_M.Clear()
                Exit Sub
            End If
        Next

        If TB_I.Text <> "" Then
            ' Handlers are called with Nothing arguments. Adding needs both boxes filled,
            ' otherwise focus moves to the empty one.
            B_Aggiungi_Click(Nothing, Nothing)
        Else
            TB_I.Focus()
        End If
    End Sub

    Private Sub TB_I_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_I.KeyDown
        If e.KeyValue <> 13 Then Exit Sub
        If TB_I.Text = "" Then Exit Sub

        If Not IsNumeric(TB_I.Text) Then
            TB_I.Text = ""
            Exit Sub
        Else
            If Val(TB_I.Text) < 1 OrElse Val(TB_I.Text) > 31 Then
                TB_I.Clear()
                Exit Sub
            End If
        End If

        For i As Integer = 1 To DGV_Ind.RowCount
            If Val(TB_I.Text) = Val(DGV_Ind.Item("IndSlave2", i - 1).Value) Then
                TB_I.Clear()
                Exit Sub
            End If
        Next

        If TB_M.Text <> "" Then
            B_Aggiungi_Click(Nothing, Nothing)
        Else
            TB_M.Focus()
        End If
    End Sub

    'esporta su file excel
    Private Sub B_Esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Esporta.Click
        ' An empty grid exports nothing. The grid is wrapped in a Collection to pass it to
        ' PrintCSV.
        If DGV_Ind.RowCount = 0 Then Exit Sub
        Dim Grid As New Collection
        Grid.Add(DGV_Ind)
        PrintCSV(Grid, True, "", False, True, False)
    End Sub

    Private Sub B_Aggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Aggiungi.Click
        If TB_I.Text = "" Then Exit Sub
        If TB_M.Text = "" Then Exit Sub
        Dim Ind As String = TB_I.Text
        ' The serial is zero-padded to the box's maximum length, for example "42" gives "0000042",
        ' or "042" in MODBUS mode.
        Dim Mat As String = Format(Val(TB_M.Text), Space(TB_M.MaxLength).Replace(" "c, "0"c))

        ' Type 0 for a plain slave. MODBUS choices 0, 1 and 2 map to 90, 60 and 70, which
        ' RefreshDGV labels the same as type 0.
        Dim mod_type As Integer = 0
        If CB_MODBUS.Checked = True Then
            Select Case DUD_MODBUS.SelectedIndex
                Case 0 : mod_type = 90
                Case 1
                    mod_type = 60
                Case 2
                    mod_type = 70
            End Select
        End If

        ' The master id comes from row 0 of the installation table, so that table must already
        ' hold a row.
        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, _
                                         IndV_L1, Ind, mod_type, Mat, "", "", "")

        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        RefreshDGV()

        ' Selects and scrolls to the row just added, matched by its address.
        For i As Integer = 1 To DGV_Ind.Rows.Count
            If DGV_Ind.Item("IndSlave2", i - 1).Value = Ind Then
                DGV_Ind.FirstDisplayedScrollingRowIndex = i - 1
                DGV_Ind.Rows.Item(i - 1).Selected = True
                Exit For
            End If
        Next

        If DGV_Ind.Rows.Count < MAX_SLAVE Then
            ' At address 31 NextFree has nothing above to scan, so the search starts from the
            ' lowest gap.
            If TB_I.Text = 31 Then
                TB_I.Text = MinFree()
            Else
                TB_I.Text = NextFree()
            End If
            TB_M.Clear()
            TB_M.Focus()
        End If

        ' The total slave count goes into the C5 cell of Form1's selected row, so Form1.DGV needs
        ' a selected row at this point.
        Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot

    End Sub

    ''' <summary>
    ''' Returns the first gap in the slave addresses, with rows in ascending address order and
    ''' the master at address 0 in row 0. For example, addresses 0,1,2,4 give 3. With no gap the
    ''' loop ends at Count, so 0,1,2,3 give 4.
    ''' </summary>
    Private Function MinFree() As Byte
        Dim i As Byte
        ' With only the master row, the loop does not run and 1 is returned.
        For i = 1 To DatabaseDataSet.TabSlave.Count - 1
            If DatabaseDataSet.TabSlave(i).IndSlave2 > i Then Return i
        Next
        Return i
    End Function

    Private Function NextFree() As Byte
        ' Marks used addresses, with indexes 0 to 32. Example: rows at 0, 1, 2, 5 and TB_I "2"
        ' give 3. If every address above TB_I is taken, the lowest gap from MinFree is used.
        Dim ind(MAX_SLAVE) As Boolean
        For i As Byte = 1 To DatabaseDataSet.TabSlave.Count
            ind(DatabaseDataSet.TabSlave(i - 1).IndSlave2) = True
        Next
        ' TB_I still holds the address just inserted, so the search starts just after it.
        For i As Byte = CByte(TB_I.Text) + 1 To MAX_SLAVE - 1
            If ind(i) = False Then Return i
        Next
        Return MinFree()
    End Function

End Class
