' Builds the firmware-target list from the slave tables, then reshapes the per-slave grid and
' labels for whichever target is chosen, and checks any firmware file the user browses to.
' SetFwList fills ComboBox1, and setting its index raises ComboBox1_TextChanged, which resets the
' controls, lists the slaves of the chosen type in DGV_FW and looks up a default file for Label1,
' plus Label37 for Kronos. Each label keeps a full path in AccessibleDescription and a formatted
' name in Text. Label1_TextChanged turns those texts into ButtonInviaFW's enabled state and the
' grid's visibility, and DGV_FW_VisibleChanged then places the select and deselect buttons.
' ButtonSelectFW_Click swaps in a checked file, and the select buttons bulk-edit the L1 and L2
' columns.
Imports System.IO

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ComboBox1 with the main unit first, then one entry per device type in TabSlave, then
    ''' Kronos if any TabSlaveBririzo row has it enabled. The entry texts must match the Case labels
    ''' in ComboBox1_TextChanged.
    ''' </summary>
    Private Sub SetFwList()

        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(QWE(138))
        ' Clear leaves no selection, so setting index 0 raises SelectedIndexChanged, and
        ' ComboBox1_TextChanged builds the view for the main-unit entry straight away.
        ComboBox1.SelectedIndex = 0

        Dim Tipimoduli As Byte

        ' The loops run from 1 and read row indice - 1, so every TabSlave row is visited once.
        For indice As Integer = 1 To Form1.DatabaseDataSet.TabSlave.Rows.Count
            If Form1.DatabaseDataSet.TabSlave(indice - 1).Tipo <= 5 Then
                ' Each Tipo up to 5 sets bit Tipo in a mask, so repeated types count once.
                ' Example: rows of Tipo 1, 3 and 3 give 2 Or 8 = 10, and only the checks for bits
                ' 2 and 8 below add an entry.
                Tipimoduli = Tipimoduli Or 2 ^ Form1.DatabaseDataSet.TabSlave(indice - 1).Tipo
            End If
        Next

        If (Tipimoduli And 2) <> 0 Then ComboBox1.Items.Add(QWE(139))
        If (Tipimoduli And 4) <> 0 Then ComboBox1.Items.Add(QWE(47))
        If (Tipimoduli And 8) <> 0 Then ComboBox1.Items.Add(QWE(4))
        If (Tipimoduli And 16) <> 0 Then ComboBox1.Items.Add(QWE(57))
        If (Tipimoduli And 32) <> 0 Then ComboBox1.Items.Add("MBUS")

        ' Kronos is added once at most, when the first row with bit 0 of ImpostazKronos set is
        ' found.
        For indice As Integer = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Count
            If (Form1.DatabaseDataSet.TabSlaveBririzo(indice - 1).ImpostazKronos And 1) <> 0 Then
                ComboBox1.Items.Add("Kronos")
                Exit For
            End If
        Next
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        ' Emptying the label texts raises Label1_TextChanged, which turns off ButtonInviaFW and
        ' hides the grid until a path is found again below.
        Label1.Text = ""
        Label37.Text = ""

        DGV_FW.Rows.Clear()

        ' Resets the column layout to a single editable L1 column with L2 hidden, so each case
        ' shows only what it turns back on.
        Column_L1.ReadOnly = False
        Column_L2.Visible = False
        Label36.Visible = False
        Label37.Visible = False
        ButtonSelectFWeKronos.Visible = False
        Label20.Visible = True
        Label38.Visible = False

        Dim IndiciBririzo As List(Of String)
        Dim CodiciDisponibili As String()

        Dim TipoSlave As String = ComboBox1.Text

        ' Each Case fills the grid for one slave type and stores the default file path from
        ' FileFWFound in AccessibleDescription, which the formatting step after End Select reads.
        Select Case TipoSlave

            Case QWE(138)
                ' The main unit has no per-slave choice, so the grid stays hidden and only the
                ' file path is set.
                DGV_FW.Visible = False
                If M701 Then
                    Label1.AccessibleDescription = FileFWFound(REVFW_701)
                Else
                    Label1.AccessibleDescription = FileFWFound(REVFW_534)
                End If

            Case "MBUS"

                Column_L1.ThreeState = False

                ' Several Tipo 5 rows can share a Matricola. Distinct keeps one per code, and each
                ' row is labelled by the byte GetIndMin returns for that code.
                IndiciBririzo = New List(Of String)
                For indiceSlave As Integer = 1 To Form1.DatabaseDataSet.TabSlave.Rows.Count
                    If Form1.DatabaseDataSet.TabSlave(indiceSlave - 1).Tipo = 5 Then
                        IndiciBririzo.Add(Form1.DatabaseDataSet.TabSlave(indiceSlave - 1).Matricola)
                    End If
                Next
                CodiciDisponibili = IndiciBririzo.Distinct().ToArray()

                For riga As Integer = 1 To CodiciDisponibili.Count
                    Dim IndSlave As Byte = Form1.TabSlaveTableAdapter.GetIndMin(CodiciDisponibili(riga - 1))
                    DGV_FW.Rows.Add(CStr(IndSlave), CheckState.Unchecked, CheckState.Unchecked)
                Next

                DGV_FW.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_610)

            Case QWE(139)
                Column_L1.ThreeState = False

                For slave As Integer = 1 To DatabaseDataSet.TabSlave.Rows.Count
                    If DatabaseDataSet.TabSlave(slave - 1).Tipo = 1 Then
                        DGV_FW.Rows.Add(CStr(DatabaseDataSet.TabSlave(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Unchecked)
                    End If
                Next

                DGV_FW.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_544)

            Case QWE(47)

                Column_L1.ThreeState = False

                For slave As Integer = 1 To DatabaseDataSet.TabSlave.Rows.Count
                    If DatabaseDataSet.TabSlave(slave - 1).Tipo = 2 Then
                        DGV_FW.Rows.Add(CStr(DatabaseDataSet.TabSlave(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Unchecked)
                    End If
                Next

                DGV_FW.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_546)

            Case "Kronos"
                Column_L1.ThreeState = False

                ' Lists the same TabSlaveBririzo rows that made SetFwList add the Kronos entry.
                For slave As Integer = 1 To Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Count
                    If (Form1.DatabaseDataSet.TabSlaveBririzo(slave - 1).ImpostazKronos And 1) <> 0 Then
                        DGV_FW.Rows.Add(CStr(Form1.DatabaseDataSet.TabSlaveBririzo(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Unchecked)
                    End If
                Next

                DGV_FW.Visible = True
                ' Kronos needs a second file, so Label38 replaces Label20 and Label37 gets its own
                ' default path.
                Label20.Visible = False
                Label38.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_545)
                Label37.AccessibleDescription = FileFWFound(REVFW_623)

            Case QWE(4)
                Dim NumLevel As Byte = Form1.TabCaldaiaTableAdapter.GetNumL2

                ' With GetNumL2 at zero the Tipo 3 slaves get only an L1 box. Otherwise each row
                ' also gets an L2 cell.
                If NumLevel = 0 Then

                    Column_L1.ThreeState = False

                    For slave As Integer = 1 To DatabaseDataSet.TabSlave.Rows.Count
                        If DatabaseDataSet.TabSlave(slave - 1).Tipo = 3 Then
                            DGV_FW.Rows.Add(CStr(DatabaseDataSet.TabSlave(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Unchecked)
                        End If
                    Next

                Else
                    Column_L1.ThreeState = False

                    Column_L2.ThreeState = True
                    Column_L2.Visible = True

                    For slave As Integer = 1 To DatabaseDataSet.TabSlave.Rows.Count
                        If DatabaseDataSet.TabSlave(slave - 1).Tipo = 3 Then
                            ' L2 starts Indeterminate and locked. It becomes an editable Unchecked
                            ' box only when GetNumSlaveLiv2Tipo reports at least one Tipo 3 slave
                            ' under this IndSlave1.
                            DGV_FW.Rows.Add(CStr(DatabaseDataSet.TabSlave(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Indeterminate)
                            DGV_FW("Column_L2", DGV_FW.RowCount - 1).ReadOnly = True
                            If Form1.TabSlaveTableAdapter.GetNumSlaveLiv2Tipo(DatabaseDataSet.TabSlave(slave - 1).IndSlave1, 3) > 0 Then
                                DGV_FW("Column_L2", DGV_FW.RowCount - 1).Value = CheckState.Unchecked
                                DGV_FW("Column_L2", DGV_FW.RowCount - 1).ReadOnly = False
                            End If
                        End If
                    Next

                End If

                DGV_FW.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_598)

            Case QWE(57)
                Dim NumL1, NumL2 As Byte

                NumL1 = Form1.TabGestioneImpiantoTableAdapter.GetNumL1
                NumL2 = Form1.TabGestioneImpiantoTableAdapter.GetNumL2

                ' The three branches cover level 1 only, level 2 only, and both. When both counts
                ' are zero, none runs and the grid is shown empty.
                If NumL1 > 0 AndAlso NumL2 = 0 Then
                    Column_L1.ThreeState = False

                    For slave As Integer = 1 To DatabaseDataSet.TabSlave.Rows.Count
                        If DatabaseDataSet.TabSlave(slave - 1).Tipo = 4 Then
                            DGV_FW.Rows.Add(CStr(DatabaseDataSet.TabSlave(slave - 1).IndSlave1), CheckState.Unchecked, CheckState.Unchecked)
                        End If
                    Next

                ElseIf NumL1 = 0 AndAlso NumL2 > 0 Then
                    Column_L1.ThreeState = True

                    Column_L2.ThreeState = False

                    Column_L2.Visible = True

                    ' riempio vettore bool 
                    Dim slavePresent(250) As Boolean
                    ' IndSlave1 is used as the array index, so values must lie in 0 to 250.
                    ' Duplicate addresses collapse to one flag, and the rows come out in ascending
                    ' address order.
                    For slave As Integer = 1 To Form1.DatabaseDataSet.TabSlave.Rows.Count
                        If Form1.DatabaseDataSet.TabSlave(slave - 1).Tipo = 4 Then
                            slavePresent(Form1.DatabaseDataSet.TabSlave(slave - 1).IndSlave1) = True
                        End If
                    Next

                    ' stampo solo gli slave presenti
                    For k As Integer = 1 To 250
                        If slavePresent(k) Then
                            ' In the level-2-only layout L1 shows Indeterminate and the whole L1
                            ' column is locked just below, so only L2 can be ticked.
                            DGV_FW.Rows.Add(CStr(k), CheckState.Indeterminate, CheckState.Unchecked)
                        End If
                    Next

                    Column_L1.ReadOnly = True

                ElseIf NumL1 > 0 AndAlso NumL2 > 0 Then
                    Column_L1.ThreeState = True

                    Column_L2.ThreeState = True

                    Column_L2.Visible = True

                    ' riempio matrice bool
                    Dim slavePresent(250, 2) As Boolean

                    For slave As Integer = 1 To Form1.DatabaseDataSet.TabSlave.Rows.Count
                        If Form1.DatabaseDataSet.TabSlave(slave - 1).Tipo = 4 Then
                            ' IndSlave2 = 0 marks the slave as level 1 (slot 1), and any other
                            ' value marks it as level 2 (slot 2).
                            If Form1.DatabaseDataSet.TabSlave(slave - 1).IndSlave2 = 0 Then
                                slavePresent(Form1.DatabaseDataSet.TabSlave(slave - 1).IndSlave1, 1) = True
                            Else
                                slavePresent(Form1.DatabaseDataSet.TabSlave(slave - 1).IndSlave1, 2) = True
                            End If
                        End If
                    Next

                    For k As Integer = 1 To 250
                        ' An address flagged at both levels takes this branch and gets only an L1
                        ' row. For example, k = 7 with both flags gives row "7" with L1 Unchecked
                        ' and L2 Indeterminate and locked.
                        If slavePresent(k, 1) Then
                            DGV_FW.Rows.Add(CStr(k), CheckState.Unchecked, CheckState.Indeterminate)
                            DGV_FW("Column_L2", DGV_FW.RowCount - 1).ReadOnly = True
                        ElseIf slavePresent(k, 2) Then
                            DGV_FW.Rows.Add(CStr(k), CheckState.Indeterminate, CheckState.Unchecked)
                            DGV_FW("Column_L1", DGV_FW.RowCount - 1).ReadOnly = True
                        End If
                    Next
                End If

                DGV_FW.Visible = True
                Label1.AccessibleDescription = FileFWFound(REVFW_600)
        End Select

        ' Label37 and its button were hidden at the top, so they come back only for Kronos. This
        ' also lets Label1_TextChanged require both files only in that case.
        If ComboBox1.Text = "Kronos" Then
            Label36.Visible = True
            Label37.Visible = True
            ButtonSelectFWeKronos.Visible = True
        End If

        'Format firmware
        If Label1.AccessibleDescription <> "" Then
            ' Setting Text raises Label1_TextChanged again, which re-enables sending and shows the
            ' grid once a path is present.
            Label1.Text = FormatFW(Label1.AccessibleDescription)
        End If
        If Label37.AccessibleDescription <> "" Then
            Label37.Text = FormatFW(Label37.AccessibleDescription)
        End If

        ' Repeats the button layout from DGV_FW_VisibleChanged, because VisibleChanged does not
        ' fire when the grid was already visible and only its rows or columns changed.
        If DGV_FW.Visible Then
            If DGV_FW.Columns("Column_L2").Visible Then
                ' With L2 shown, the L1 buttons move a fixed distance right of the grid's left
                ' edge so both pairs fit. Bulk buttons appear only when the grid has more than one
                ' row.
                ButtonSelect1.Left = DGV_FW.Left + 59
                ButtonSelect1.Visible = DGV_FW.RowCount > 1
                ButtonDeselect1.Left = DGV_FW.Left + 59
                ButtonDeselect1.Visible = DGV_FW.RowCount > 1
                ButtonSelect2.Visible = DGV_FW.RowCount > 1
                ButtonDeselect2.Visible = DGV_FW.RowCount > 1
            Else
                ButtonSelect1.Left = ButtonSelect2.Left
                ButtonSelect1.Visible = DGV_FW.RowCount > 1
                ButtonDeselect1.Left = ButtonDeselect2.Left
                ButtonDeselect1.Visible = DGV_FW.RowCount > 1
                ButtonSelect2.Visible = False
                ButtonDeselect2.Visible = False
            End If
        End If

    End Sub

    Private Sub ButtonSelectFW_Click(sender As Object, e As EventArgs) Handles ButtonSelectFW.Click, ButtonSelectFWeKronos.Click

        Dim OneText, RealText As String
        Dim FileNumber, VecFileNumber() As Integer
        Dim TipoSlave As String


        FileNumber = FreeFile()

        ' The .dfw file next to the shared folder holds the folder of the last accepted firmware
        ' file on its first line. Without it the dialog opens in DirFirmware, or in Documents if
        ' that assignment throws.
        If File.Exists(DirAllUsers & "\" & My.Application.Info.Title & ".dfw") = True Then
            FileOpen(FileNumber, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input)
            OpenFileDialog1.InitialDirectory = LineInput(FileNumber)
            VecFileNumber = {FileNumber}
            FileClose(VecFileNumber)
        Else
            Try
                OpenFileDialog1.InitialDirectory = DirFirmware
            Catch
                OpenFileDialog1.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
            End Try
        End If
        OpenFileDialog1.Filter = "Firmware files (*.MHX)|*.MHX"
        ' The title comes from the clicked button through late binding, so either handled button
        ' gives its own caption.
        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = Nothing

        ' Cancelling leaves both labels and the saved folder as they were.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The label is cleared before the file is checked, so a rejected file leaves it empty and
        ' ButtonInviaFW disabled through Label1_TextChanged.
        If sender.name = "ButtonSelectFW" Then
            Label1.Text = Nothing
        Else
            Label37.Text = Nothing
        End If

        OneText = OpenFileDialog1.SafeFileName.Substring(0, OpenFileDialog1.SafeFileName.LastIndexOf("."))
        ' The check below is made on the name GetRealName returns for the chosen file, not on the
        ' name shown in the dialog.
        RealText = GetRealName(OpenFileDialog1.FileName)

        TipoSlave = ComboBox1.Text

        ' Each target accepts only files whose real name contains its own marker. For Kronos the
        ' clicked button decides which of the two markers applies, and any mismatch jumps to the
        ' error message.
        Select Case TipoSlave
            Case QWE(138)
                If M701 Then
                    If Not (RealText.Contains("FW0701A")) Then GoTo AvvisoFileErrato
                Else
                    If Not (RealText.Contains("FW0534A")) Then GoTo AvvisoFileErrato
                End If
            Case QWE(139)
                If Not (RealText.Contains("FW0544A")) Then GoTo AvvisoFileErrato
            Case QWE(47)
                If Not (RealText.Contains("FW0546A")) Then GoTo AvvisoFileErrato
            Case QWE(4)
                If Not (RealText.Contains("FW0598AB")) Then GoTo AvvisoFileErrato
            Case QWE(57)
                If Not (RealText.Contains("FW0600AB")) Then GoTo AvvisoFileErrato
            Case "Kronos"
                If sender.name = "ButtonSelectFW" Then
                    If Not (RealText.Contains("FW0545A")) Then GoTo AvvisoFileErrato
                Else
                    If Not (RealText.Contains("FW0623AA")) Then GoTo AvvisoFileErrato
                End If
            Case "MBUS"
                If Not (RealText.Contains("FW0610A")) Then GoTo AvvisoFileErrato
        End Select

        FileNumber = FreeFile()
        ' Reached only for an accepted file. The .dfw file is overwritten with this file's folder,
        ' so the next browse starts there.
        FileOpen(FileNumber, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output)
        Print(FileNumber, IO.Path.GetDirectoryName(OpenFileDialog1.FileName.Replace("\", "/")))
        VecFileNumber = {FileNumber}
        FileClose(VecFileNumber)

        ' The full path goes into AccessibleDescription and the formatted name into Text, the same
        ' pair that ComboBox1_TextChanged fills.
        If sender.name = "ButtonSelectFW" Then
            Label1.AccessibleDescription = OpenFileDialog1.FileName
            Label1.Text = FormatFW(Label1.AccessibleDescription)
        Else
            Label37.AccessibleDescription = OpenFileDialog1.FileName
            Label37.Text = FormatFW(Label37.AccessibleDescription)
        End If

        ' Keeps the success path from falling into the error message below.
        Exit Sub

AvvisoFileErrato:
        MsgBox(QWE(137), MsgBoxStyle.Critical)

    End Sub

    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged, Label37.TextChanged
        ' Label37 is visible only for Kronos, which needs both files. Every other target needs
        ' only Label1.
        If Label37.Visible Then
            ButtonInviaFW.Enabled = (Label1.Text <> "" AndAlso Label37.Text <> "")
        Else
            ButtonInviaFW.Enabled = (Label1.Text <> "")
        End If
        ' The grid shows only while sending is enabled, and never for the main unit, which has no
        ' slave rows.
        DGV_FW.Visible = ButtonInviaFW.Enabled AndAlso Not (ComboBox1.Text = QWE(138))
    End Sub

    Private Sub DGV_FW_VisibleChanged(sender As Object, e As EventArgs) Handles DGV_FW.VisibleChanged
        ' Fires whenever the text handlers or the combo handler change the grid's visibility, so
        ' the bulk buttons follow the grid's current layout.
        If Not DGV_FW.Visible Then
            ButtonSelect1.Visible = False
            ButtonSelect2.Visible = False
            ButtonDeselect1.Visible = False
            ButtonDeselect2.Visible = False
        ElseIf DGV_FW.Columns("Column_L2").Visible Then
            ButtonSelect1.Left = DGV_FW.Left + 59
            ButtonSelect1.Visible = DGV_FW.RowCount > 1
            ButtonDeselect1.Left = DGV_FW.Left + 59
            ButtonDeselect1.Visible = DGV_FW.RowCount > 1
            ButtonSelect2.Visible = DGV_FW.RowCount > 1
            ButtonDeselect2.Visible = DGV_FW.RowCount > 1
        Else
            ButtonSelect1.Left = ButtonSelect2.Left
            ButtonSelect1.Visible = DGV_FW.RowCount > 1
            ButtonDeselect1.Left = ButtonDeselect2.Left
            ButtonDeselect1.Visible = DGV_FW.RowCount > 1
            ButtonSelect2.Visible = False
            ButtonDeselect2.Visible = False
        End If
    End Sub

    Private Sub ButtonSelect1_Click(sender As Object, e As EventArgs) Handles ButtonSelect1.Click
        Label23.Focus()
        For riga As Integer = 1 To DGV_FW.Rows.Count
            ' Only Unchecked L1 cells are ticked, so Indeterminate cells in the level-2-only
            ' layout stay as they are.
            If DGV_FW("Column_L1", riga - 1).Value = CheckState.Unchecked Then DGV_FW("Column_L1", riga - 1).Value = CheckState.Checked
            ' Ticking L1 unlocks the row's L2 cell when it is Unchecked. Indeterminate L2 cells
            ' stay locked.
            If Column_L2.Visible AndAlso DGV_FW("Column_L2", riga - 1).Value = CheckState.Unchecked Then DGV_FW("Column_L2", riga - 1).ReadOnly = False
        Next
    End Sub

    Private Sub ButtonDeselect1_Click(sender As Object, e As EventArgs) Handles ButtonDeselect1.Click
        Label23.Focus()
        For riga As Integer = 1 To DGV_FW.Rows.Count
            ' Rows whose L1 value Ticked rejects are skipped, so their L2 cells keep both value
            ' and lock.
            If Ticked(DGV_FW("Column_L1", riga - 1).Value) Then
                DGV_FW("Column_L1", riga - 1).Value = CheckState.Unchecked
                If Ticked(DGV_FW("Column_L2", riga - 1).Value) Then DGV_FW("Column_L2", riga - 1).Value = CheckState.Unchecked
                ' Once L1 is cleared, L2 is unticked and locked, so it can only be ticked again
                ' after L1 is selected.
                DGV_FW("Column_L2", riga - 1).ReadOnly = True
            End If
        Next
    End Sub

    Private Sub ButtonSelect2_Click(sender As Object, e As EventArgs) Handles ButtonSelect2.Click
        Label23.Focus()
        For riga As Integer = 1 To DGV_FW.Rows.Count
            ' Only unlocked, Unchecked L2 cells are ticked. Rows whose L2 was never unlocked by
            ' their L1 stay unticked.
            If DGV_FW("Column_L2", riga - 1).Value = CheckState.Unchecked AndAlso DGV_FW("Column_L2", riga - 1).ReadOnly = False Then DGV_FW("Column_L2", riga - 1).Value = CheckState.Checked
        Next
    End Sub

End Class
