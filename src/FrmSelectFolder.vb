Imports System.IO

Partial Public Class FrmSelectFolder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The folder chosen last is kept in the user's FolderDB.ini, one line "DirDB=path". A folder
    ''' that no longer exists falls back to the current DirDB.
    ''' </summary>
    Private Sub FrmSelectFolder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB1.Text = DirDB
        Try
            If File.Exists(DirDocuments & "\FolderDB.ini") Then
                Dim S As String = File.ReadAllText(DirDocuments & "\FolderDB.ini").Trim
                If S.StartsWith("DirDB=") AndAlso Directory.Exists(S.Substring(6)) Then TB1.Text = S.Substring(6)
            End If
        Catch
        End Try
    End Sub

    Private Sub ButtonSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSfoglia.Click
        Form1.FolderBrowserDialog.SelectedPath = TB1.Text
        If Form1.FolderBrowserDialog.ShowDialog(Me) = DialogResult.OK Then TB1.Text = Form1.FolderBrowserDialog.SelectedPath
    End Sub

    ''' <summary>
    ''' Only OK sets DirDB; closing the window keeps the folder in use.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        DirDB = TB1.Text
        Try
            File.WriteAllText(DirDocuments & "\FolderDB.ini", "DirDB=" & DirDB)
        Catch
        End Try
        Me.Close()
    End Sub

End Class
