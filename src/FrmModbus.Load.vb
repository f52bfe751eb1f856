' Sets up the Modbus slave editor when the form opens: it reads the slave type from the form's
' AccessibleDescription, adapts the title, the block limit and the visible controls, then fills
' the shared TabModbus table on Form1's dataset. Offline, it builds a blank 270-row template
' numbered by block and position, and leaves the columns editable. Online, it reloads the table
' from the database and takes the current slave from whichever caller form is active. It then tops
' up every type 6 or 7 slave whose row count shows it predates blocks 13–15, saves and reloads.
' FillBlock, message loading and clearing NoWrite run last, in that order.
Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBL As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonRA As System.Windows.Forms.Button
    Friend WithEvents ButtonR As System.Windows.Forms.Button
    Friend WithEvents CBColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BloccoColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametroColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MODBUSColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MINIMOColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MASSIMOColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOTEColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ValoreColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDMasterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndSlaveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatricolaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BloccoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MODBUSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MINIMOColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MASSIMOColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOTEColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ValoreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancelColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents FormatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllarmeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoltiplicatoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DecimaliDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub FrmModbus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Double buffering and the 900×700 size are applied before any grid is filled, so the
        ' later data loads draw into the final layout.
        SetDoubleBuffered(Me)
        ResizeForm(Me, 900, 700, True)

        TabPage1.Select()

        ' Columns in the first grid and their ...Column2 counterparts get the same numeric Tags
        ' (22–27), so code reading a column's Tag gets the same number from either grid; only
        ' BloccoColumn2 has a Tag of its own (5).
        ParametroColumn.Tag = 22
        MODBUSColumn.Tag = 23
        MINIMOColumn.Tag = 24
        MASSIMOColumn.Tag = 25
        NOTEColumn.Tag = 26
        ValoreColumn.Tag = 27
        BloccoColumn2.Tag = 5
        ParametroColumn2.Tag = 22
        MODBUSColumn2.Tag = 23
        MINIMOColumn2.Tag = 24
        MASSIMOColumn2.Tag = 25
        NOTEColumn2.Tag = 26
        ValoreColumn2.Tag = 27

        ' CByte throws if AccessibleDescription is empty or not a number from 0 to 255, so the
        ' opener must set it before showing the form. Values other than 6 and 7 match neither Case
        ' below and leave the title and MaxBlock untouched.
        TipoSlave = CByte(Me.AccessibleDescription)

        Select Case TipoSlave
            Case 6
                Me.Text = "SLAVE MODBUS INTEGER"
                ' Integer slaves allow up to 15 blocks and show the minimum column in the second
                ' grid.
                MaxBlock = 15
                DGV2.Columns("MINIMOColumn2").Visible = True
            Case 7
                Me.Text = "SLAVE MODBUS REAL"
                ' Real slaves allow only 10 blocks, and four group boxes give way to Panel3.
                MaxBlock = 10

                GroupBox2.Visible = False
                GroupBox3.Visible = False
                GroupBox4.Visible = False
                GroupBox5.Visible = False

                Panel3.Visible = True

        End Select

        ' Offline there is no device to talk to, so every read and write button and the live value
        ' columns are hidden, and the descriptive columns become editable.
        If offline = True Then
            P_ChangeSlave.Visible = False

            ValoreColumn.Visible = False
            CancelColumn.Visible = True
            ButtonL.Visible = False
            ButtonI.Visible = False
            ButtonM.Visible = False
            ButtonA.Visible = False
            ButtonS.Visible = False
            ButtonR.Visible = False
            ButtonRA.Visible = False
            MODBUSColumn.ReadOnly = False
            MINIMOColumn.ReadOnly = False
            MASSIMOColumn.ReadOnly = False
            NOTEColumn.ReadOnly = False
            ROColumn1.ReadOnly = False
            CB1.Visible = False

            CBColumn2.Visible = False
            ValoreColumn2.Visible = False
            ButtonLG.Visible = False
            ButtonIG.Visible = False
            ButtonLGM.Visible = False
            B_Excel.Visible = False
            GroupBox1.Visible = False
            ' Each loop adds one blank row per position in a block. The two arguments before the
            ' loop index are the block number and the position, so block 1 gets rows 1–20. The
            ' other values are left blank or zero and bound to no slave. The trailing numbers pair
            ' 0.01 with 2, 0.1 with 1 and 1 with 0, and that pairing repeats in every block of the
            ' template.
            For I = 1 To 20
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 1, I, "", "", "", "", "", 1, 0, 0.01, 2, False)
            Next
            For I = 1 To 20
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 2, I, "", "", "", "", "", 1, 0, 0.1, 1, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 3, I, "", "", "", "", "", 1, 0, 1, 0, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 4, I, "", "", "", "", "", 1, 0, 1, 1, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 5, I, "", "", "", "", "", 1, 0, 1, 2, False)
            Next
            ' Blocks 6–10 repeat the pattern of blocks 1–5, with 2 in place of 1 as the first
            ' trailing value.
            For I = 1 To 20
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 6, I, "", "", "", "", "", 2, 0, 0.01, 2, False)
            Next
            For I = 1 To 20
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 7, I, "", "", "", "", "", 2, 0, 0.1, 1, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 8, I, "", "", "", "", "", 2, 0, 1, 0, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 9, I, "", "", "", "", "", 2, 0, 1, 1, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 10, I, "", "", "", "", "", 2, 0, 1, 2, False)
            Next
            ' Blocks 11 and 12 have 50 rows each, and all their trailing values are zero except
            ' one flag, which is 1 only in block 12.
            For I = 1 To 50
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 11, I, "", "", "", "", "", 0, 0, 0, 0, False)
            Next
            For I = 1 To 50
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 12, I, "", "", "", "", "", 0, 1, 0, 0, False)
            Next

            ' Blocks 13–15 use the same values that UpdateDB1 adds to existing slaves. The full
            ' template is 40+30+40+30+100+30 = 270 rows, the count the online branch checks
            ' against.
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 13, I, "", "", "", "", "", 3, 0, 1, 0, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 14, I, "", "", "", "", "", 3, 0, 1, 1, False)
            Next
            For I = 1 To 10
                My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow("", 0, "", 0, 15, I, "", "", "", "", "", 3, 0, 1, 2, False)
            Next

            ' FillBlock runs only after all template rows exist.
            FillBlock()

            SetColorEdit1(True)
        Else
            ' The title is extended with the installation and master IDs, read from the first
            ' TabInstallazione row, with labels taken from QWE.
            Me.Text = Me.Text & "     (" & QWE(364) & ": " & My.Forms.Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  -  " & QWE(19) & ": " & My.Forms.Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
            'questo è importante per ricevere in tempo reale gli stessi dati che volendo possono essere modificati nello stesso momento anche da Educk
            My.Forms.Form1.TabModbusTableAdapter.FillOrd(My.Forms.Form1.DatabaseDataSet.TabModbus)

            ' The current slave comes from the steam-line form's grid when the installation
            ' selector is at index 3, and from FrmBririzo otherwise. Each branch reads a different
            ' grid and column name for the slave index.
            If My.Forms.FrmInstallazione.DUD1.SelectedIndex = 3 Then
                'vaporelinea

                IndSlave = CByte(My.Forms.FrmVaporeL1.DGV_Ind.Item("IndSlave2", My.Forms.FrmVaporeL1.DGV_Ind.CurrentCell.RowIndex).Value)
                LabelM.Text = CStr(My.Forms.FrmVaporeL1.DGV_Ind.Item("Matricola", My.Forms.FrmVaporeL1.DGV_Ind.CurrentCell.RowIndex).Value)

                ' ListSlave gathers the indexes of all slaves of the same type as this one. Rows
                ' are walked with a 1-based counter, so each access subtracts 1.
                For I As Integer = 1 To My.Forms.FrmVaporeL1.DGV_Ind.RowCount
                    If My.Forms.FrmVaporeL1.DGV_Ind.Item("TipoSlaveDB", I - 1).Value = TipoSlave Then
                        ListSlave.Add(CByte(My.Forms.FrmVaporeL1.DGV_Ind.Item("IndSlave2", I - 1).Value))
                    End If
                Next

                ' The caller's tabs are disabled, so the selection this form was opened for cannot
                ' change underneath it.
                My.Forms.FrmVaporeL1.TabControl1.Enabled = False
            Else
                IndSlave = CByte(My.Forms.FrmBririzo.DGV_Ind.Item("IndSlave1", My.Forms.FrmBririzo.SelectedRow).Value)
                LabelM.Text = CStr(My.Forms.FrmBririzo.DGV_Ind.Item("Matricola", My.Forms.FrmBririzo.SelectedRow).Value)

                ' Here the candidate slaves come from TabSlave rather than from the caller grid,
                ' filtered by the same type.
                For I As Integer = 1 To My.Forms.Form1.DatabaseDataSet.TabSlave.Count
                    If My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).Tipo = TipoSlave Then
                        ListSlave.Add(CByte(My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).IndSlave1))
                    End If
                Next

                My.Forms.FrmBririzo.TabControl1.Enabled = False
            End If

            TB_NS.Text = CStr(IndSlave)
            Dim ListMatricola As New List(Of String)
            Dim ListIndSlave As New List(Of Byte)
            Dim ListTipoSlave As New List(Of Byte)

            ' These lists hold every type 6 and 7 slave, not just the current type. The three
            ' lists share an index, so item k of each describes the same slave.
            For I = 1 To My.Forms.Form1.DatabaseDataSet.TabSlave.Count
                If My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).Tipo = 6 OrElse My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).Tipo = 7 Then
                    ListMatricola.Add(My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).Matricola)
                    ListIndSlave.Add(CByte(My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).IndSlave1))
                    ListTipoSlave.Add(CByte(My.Forms.Form1.DatabaseDataSet.TabSlave(I - 1).Tipo))
                End If
            Next

            Dim rows() As DataRow

            ' A complete slave has 270 rows. At 200 rows it also lacks blocks 13–15, so UpdateDB1
            ' adds those 30 rows, which brings it to 230, the count at which only UpdateDB2 runs.
            ' For example, a slave at 230 gets UpdateDB2 alone. Any other count under 270 gets no
            ' rows added, but it still triggers the save.
            For I = 1 To ListIndSlave.Count
                rows = My.Forms.Form1.DatabaseDataSet.TabModbus.Select("IndSlave = " & CStr(ListIndSlave.Item(I - 1)))
                If rows.Count < 270 Then
                    If rows.Count = 200 Then
                        UpdateDB1(ListIndSlave.Item(I - 1), ListMatricola.Item(I - 1), ListTipoSlave.Item(I - 1))
                        UpdateDB2(ListIndSlave.Item(I - 1), ListMatricola.Item(I - 1), ListTipoSlave.Item(I - 1))
                    ElseIf rows.Count = 230 Then
                        UpdateDB2(ListIndSlave.Item(I - 1), ListMatricola.Item(I - 1), ListTipoSlave.Item(I - 1))
                    End If
                    ' The save runs inside the loop, so each topped-up slave is written before the
                    ' next one is checked.
                    My.Forms.Form1.TabModbusTableAdapter.Update(My.Forms.Form1.DatabaseDataSet.TabModbus)
                End If
            Next
            ' The reload after the saves puts the new rows into the dataset in the same order
            ' FillOrd gives at startup.
            My.Forms.Form1.TabModbusTableAdapter.FillOrd(My.Forms.Form1.DatabaseDataSet.TabModbus)

            FillBlock()

        End If

        ' NoWrite is cleared as the very last step, after all grids, rows and messages are in
        ' place.
        InitMessaggi()
        NoWrite = False

    End Sub


    ''' <summary>
    ''' Loads the form's texts through LoadMessages, kept as a separate method so it can be called
    ''' again later.
    ''' </summary>
    Sub InitMessaggi()
        LoadMessages(Me)
    End Sub
    ''' <summary>
    ''' Appends blocks 13–15, 10 rows each with the same values as the offline template. These rows
    ''' are bound to the given slave and to the master ID of the first installation row. The rows
    ''' are only added to the dataset; the caller saves them.
    ''' </summary>
    Private Sub UpdateDB1(ByVal IndSlaveX As Byte, ByVal MatricolaX As String, ByVal TipoSlaveX As Byte)
        For I = 1 To 10
            My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(My.Forms.Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 13, I, "", "", "", "", "", 3, 0, 1, 0, False)
        Next
        For I = 1 To 10
            My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(My.Forms.Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 14, I, "", "", "", "", "", 3, 0, 1, 1, False)
        Next
        For I = 1 To 10
            My.Forms.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(My.Forms.Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 15, I, "", "", "", "", "", 3, 0, 1, 2, False)
        Next

    End Sub

End Class
