''' <summary>
''' Every stored reading of one unit, opened by a double click on a row of FrmBririzo's
''' consumption grid. The columns are the bound columns of that grid, with the reading date in
''' front.
''' </summary>
Public Class FrmConsumiSlave

    Private TabConsumi As New DatabaseDataSet.TabConsumiSlaveDataTable

    Private Sub FrmConsumiSlave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo L6

        Dim Riga As DataGridViewRow = FrmBririzo.DGV_CS.CurrentRow
        Dim Ind As Short = Riga.Cells("IndSlaveColumn").Value

        ' The date goes first and the address, the same on every row, is left out.
        For Each C As DataGridViewColumn In FrmBririzo.DGV_CS.Columns
            If C.DataPropertyName = "" OrElse C.Name = "IndSlaveColumn" Then Continue For
            Dim NC As New DataGridViewTextBoxColumn With {.Name = C.Name, .HeaderText = C.HeaderText, .DataPropertyName = C.DataPropertyName,
                .Width = C.Width, .Visible = C.Visible, .SortMode = C.SortMode, .DefaultCellStyle = New DataGridViewCellStyle(C.DefaultCellStyle)}
            If C.Name = "DataOraColumn" Then
                NC.Visible = True
                NC.DefaultCellStyle.Format = "dd/MM/yyyy HH:mm"
                DGV.Columns.Insert(0, NC)
            Else
                DGV.Columns.Add(NC)
            End If
        Next

        Form1.TabConsumiSlaveTableAdapter.FillSlaveOrdDate(TabConsumi, Ind)
        DGV.DataSource = TabConsumi

        LoadMessages(Me)
        DGV.Columns(0).HeaderText = FrmBririzo.DataOra.HeaderText
        LabelSlave.Text = Ind & "   -   " & Riga.Cells("MatricolaColumn").Value & "   " & Riga.Cells("LocazioneColumn").Value & "   " & Riga.Cells("InquilinoColumn").Value

        If DGV.RowCount > 0 Then DGV.FirstDisplayedScrollingRowIndex = DGV.RowCount - 1
        Exit Sub
L6:
        ErrorDB("")
        Close()
    End Sub

End Class
