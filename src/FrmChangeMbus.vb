''' <summary>
''' Replaces the M-Bus concentrator of a group of meters (the TabSlave rows of Tipo 5 sharing its
''' serial) with a new one: the serial is changed in TabSlave and TabSlaveBririzo for every meter
''' of the group, and the group's rows are selected in FrmBririzo, ready for "INVIA SEL.".
''' </summary>
Public Class FrmChangeMbus

    Private Sub FrmChangeMbus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me)

        ComboBox1.Items.Clear()
        For R As Integer = 1 To FrmBririzo.DGV_Ind.RowCount
            If FrmBririzo.DGV_Ind("Tipo", R - 1).Value = 5 AndAlso Not ComboBox1.Items.Contains(FrmBririzo.DGV_Ind("Matricola", R - 1).Value) Then
                ComboBox1.Items.Add(FrmBririzo.DGV_Ind("Matricola", R - 1).Value)
            End If
        Next
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        On Error GoTo ErrDB

        If ComboBox1.SelectedIndex < 0 Then Exit Sub

        Dim Vecchia As String = ComboBox1.Text
        ' The new serial is numeric and not already in the table.
        If Not IsNumeric(TB_M.Text) OrElse TB_M.Text.Contains(".") OrElse TB_M.Text.Contains(",") OrElse Val(TB_M.Text) <= 0 Then GoTo Errata
        Dim Nuova As String = Format(Val(TB_M.Text), "0000000")
        For R As Integer = 1 To Form1.DatabaseDataSet.TabSlave.Count
            If Form1.DatabaseDataSet.TabSlave(R - 1).Matricola = Nuova Then GoTo Errata
        Next

        Dim Gruppo As New List(Of Byte)
        For R As Integer = 1 To FrmBririzo.DGV_Ind.RowCount
            If FrmBririzo.DGV_Ind("Tipo", R - 1).Value = 5 AndAlso FrmBririzo.DGV_Ind("Matricola", R - 1).Value = Vecchia Then
                Gruppo.Add(FrmBririzo.DGV_Ind("IndSlave1", R - 1).Value)
            End If
        Next

        For Each Ind As Byte In Gruppo
            Form1.TabSlaveTableAdapter.UpdateMatricola(Nuova, Ind, 0)
            Form1.TabSlaveBririzoTableAdapter.UpdateMatricola(Nuova, Ind)
        Next

        UpdateGlobalDataset(&H20)
        Form1.TabSlaveTableAdapter.FillOrdLiv1(FrmBririzo.DatabaseDataSet.TabSlave)
        Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(FrmBririzo.DatabaseDataSet.TabSlaveBririzo)
        FrmBririzo.RefreshData_DB(False)

        For R As Integer = 1 To FrmBririzo.DGV_Ind.RowCount
            If Gruppo.Contains(CByte(FrmBririzo.DGV_Ind("IndSlave1", R - 1).Value)) Then FrmBririzo.DGV_Ind("C_Sel", R - 1).Value = True
        Next

        MsgBox(QWE(135))
        Close()
        Exit Sub

Errata:
        Dim Ctrl As New Collection
        Ctrl.Add(TB_M)
        FlashControls(Ctrl, "Red", 0.5D)
        TB_M.Clear()
        Exit Sub

ErrDB:
        ErrorDB("")
        Close()
    End Sub

End Class
