''' <summary>
''' The system's special folders, read through Environment.GetFolderPath.
''' </summary>
Public Class MySpecialFolders

    Public Enum Folder
        Documents
        CommonDocuments
        LocalApplicationData
        CommonApplicationData
        Temp
    End Enum

    ''' <summary>
    ''' Returns the folder path without a trailing separator, or "" when the system gives none.
    ''' Create makes the folder when it is missing.
    ''' </summary>
    Public Shared Function GetSpecialFolder(ByVal F As Folder, ByVal Create As Boolean) As String
        Dim Opt As Environment.SpecialFolderOption = Environment.SpecialFolderOption.None
        If Create Then Opt = Environment.SpecialFolderOption.Create
        Try
            Select Case F
                Case Folder.Documents
                    Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments, Opt)
                Case Folder.CommonDocuments
                    Return Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments, Opt)
                Case Folder.LocalApplicationData
                    Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData, Opt)
                Case Folder.CommonApplicationData
                    Return Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData, Opt)
                Case Folder.Temp
                    Return IO.Path.GetTempPath.TrimEnd(IO.Path.DirectorySeparatorChar)
            End Select
        Catch
        End Try
        Return ""
    End Function

End Class
