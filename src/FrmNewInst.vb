Partial Public Class FrmNewInst
    Inherits System.Windows.Forms.Form

    Public Sub InitMessaggi()
        LoadMessages(Me)
    End Sub

    Private Sub FrmNewInst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitMessaggi()
    End Sub

    ''' <summary>
    ''' The IDs follow FrmInstallazione's rule: the installation ID 7 characters or empty, the
    ''' jalnelor ID 7 characters. A wrong box turns red and nothing is made.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        TB1.BackColor = Color.White
        TB2.BackColor = Color.White
        If TB1.Text.Trim.Length > 0 AndAlso TB1.Text.Trim.Length < 7 Then TB1.BackColor = Color.Red
        If TB2.Text.Trim.Length < 7 Then TB2.BackColor = Color.Red
        If TB1.BackColor = Color.Red OrElse TB2.BackColor = Color.Red Then Exit Sub

        If CreateInst(TB1.Text.Trim, TB2.Text) Then Me.Close()
    End Sub

    ''' <summary>
    ''' Makes DirDB\&lt;IDInst&gt;_&lt;IDMaster&gt;.sdf from the template DirApp\Database.sdf with its
    ''' installation row and a master row of TipoMaster 0 (type not chosen yet; every other
    ''' field gets its empty default, as in a converted file). Then it adds the grid row (the grid
    ''' sized as the loader sizes it, which an empty folder leaves at its header), selects it and
    ''' opens it as a double-click does. A file name already taken is refused.
    ''' </summary>
    Public Function CreateInst(ByVal IDInst As String, ByVal IDMaster As String) As Boolean
        Dim Name As String = GetSdfName(IDInst, IDMaster)
        Dim FileN As String = DirDB & "\" & Name & ".sdf"
        If IO.File.Exists(FileN) Then
            MsgBox(QWE(28) & Name & ".sdf", MsgBoxStyle.Critical)
            Return False
        End If

        Try
            IO.File.Copy(DirApp & "\Database.sdf", FileN)
            SetDBConnectionString("Data Source=" & FileN)
            Form1.DatabaseDataSet.Clear()
            Form1.DatabaseDataSet.TabInstallazione.AddTabInstallazioneRow(IDInst, IDMaster)
            Dim R As DatabaseDataSet.TabAnagraficaMasterRow = Form1.DatabaseDataSet.TabAnagraficaMaster.NewTabAnagraficaMasterRow
            R.IDMaster = IDMaster
            R.TipoMaster = 0
            Form1.DatabaseDataSet.TabAnagraficaMaster.AddTabAnagraficaMasterRow(R)
            RemoveDbNull(Form1.DatabaseDataSet)
            Form1.TabInstallazioneTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione)
            Form1.TabAnagraficaMasterTableAdapter.Update(Form1.DatabaseDataSet.TabAnagraficaMaster)
            DisConnectDB()
        Catch
            DisConnectDB()
            sFileDelete(FileN)
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return False
        End Try

        ' The row is laid out as the grid loader lays it; C3 holds the file name, which
        ' FrmInstallazione deletes when it is closed with the master type still 0.
        Dim Row As Integer = Form1.DGV.Rows.Add(IDInst, IDMaster, Name & ".sdf", GetFwStatus(0, ""), "", "", "", 0, "", "", "", "", "", "", "", "", QWE(5), "", "")
        Form1.DGV.Rows(Row).Cells("C10").Tag = FwStatus
        Form1.DGV.Rows(Row).Cells("C7").Tag = False
        Form1.DGV.Rows(Row).Cells("C6").Tag = 0
        Form1.DGV.Height = Form1.Height - Form1.DGV.Top - Form1.StatusStrip1.Height - 35
        Form1.DGV.CurrentCell = Form1.DGV.Rows(Row).Cells("C1")
        Form1.DGV_CellMouseDoubleClick(Form1.DGV, New DataGridViewCellMouseEventArgs(0, Row, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
        Return True
    End Function

End Class
