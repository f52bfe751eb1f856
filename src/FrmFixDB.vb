Partial Public Class FrmFixDB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each chosen file goes through FixDB (verify, repair when needed, compact) in turn and is
    ''' then listed. FixDB reports no result, so the list only tells which files were done.
    ''' </summary>
    Private Sub ButtonFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFile.Click
        OpenFileDialog1.InitialDirectory = DirDB
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        FixFiles(OpenFileDialog1.FileNames)
    End Sub

    Public Sub FixFiles(ByVal Files() As String)
        ButtonFile.Enabled = False
        Cursor = Cursors.WaitCursor
        LB.Items.Clear()
        For Each F As String In Files
            FixDB(F, True)
            LB.Items.Add(IO.Path.GetFileName(F))
        Next
        Cursor = Cursors.Default
        ButtonFile.Enabled = True
    End Sub

End Class
