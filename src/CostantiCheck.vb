Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility.VB6
Module CostantiCheck
    ' in codice
    Public Const prog_name As String = "WSW0242"
    ' in codice
    Public Const DemoCodici As Boolean = False

    Public change_select As Boolean
    Public levelchange As Boolean
    Public DataScade As String
    Public Demo As Boolean
    Public Livello As Integer
    Public Const keyfix As String = ""
    ' x il controllo al momento della partenza chiave funzionale 
    ' per testare più eseguibili 
    ' disabilita tutte le chiavi interne e usa
    ' solo la data di scadenza  forzata in declarations
    Public Const file_chiavi As String = "WSW0242.key"
    Public Const fileN As String = "WSW0242.dat" ' da modificare sempre
    Public Const max_tentativi As Integer = 10
    ''' <summary>
    ''' A Byte holds at most 255, so max_tentativi must stay below that.
    ''' </summary>
    Public cont_tentativi As Byte
    Public Indice As String
    Public MyBox1, MyBox2, MyBox3 As GroupBox
    ' *********   nuove dim per struttura codiceclienti  *********
    Public CodeCLIENT = 34
    ''' <summary>
    ''' Each number is the upper index, so code has 201 elements, 0 to 200.
    ''' </summary>
    Public code(200)
    Public insertR(20), insert(20), insertT(20), level(10)
    Public TextBox1_Check(4) As TextBox
    Public TextBox2_Check(4) As TextBox
    Public TextBox3_Check(10) As TextBox

    Public AppDir, DirSize


    ''' <summary>
    ''' ANSI entry point. The return value is the length of the path written, so only that many
    ''' characters of the buffer hold the path.
    ''' </summary>
    Public Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" _
    (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    Public BufferSize = 250, keypc As String
    ''' <summary>
    ''' Keep this length equal to BufferSize, which is passed as nSize.
    ''' </summary>
    Public lpBuffer As New String(" "c, 250)

    Public Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByVal lpMutexAttributes _
     As Integer, ByVal bInitialOwner As Integer, ByVal lpName As String) As Integer
    Public Immagine(500) As Integer

    Public HDnumber, Hnumber, Lnumber As String
    Public FileData, FileSdate, Fdate1, Fdate2, Fdate3, codcliT, keylevel As String
    Public file_copy(22) As String
End Module
