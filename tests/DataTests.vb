Imports lorvaDex

Public Class DataTests

    Public Sub New()
        TestEnv.InitFolders()
    End Sub

    <Fact>
    Public Sub ConnectDB_OpensTheTemplateCopy()
        Dim name = TestEnv.NewPlantFile("1234567", "7654321")
        Assert.True(OnUi(Function() Functions.ConnectDB(name)))
    End Sub

End Class
