''' <summary>
''' The board's password: login (command 49) and setting it (command 50).
''' </summary>
Module Password

    ''' <summary>
    ''' The password held by the board, as read with the master data (command 35, bytes 293-299).
    ''' A direct connection clears it.
    ''' </summary>
    Public RealPassword As String = ""
    ''' <summary>
    ''' Set by FrmInsertPassword: True when the board accepted the password typed for the direct
    ''' connection.
    ''' </summary>
    Public Password_ConnDir_OK As Boolean

    ''' <summary>
    ''' Command 49 logs in with Pwd; command 50 makes Pwd the board's password. The payload is Pwd
    ''' then NewPwd, 7 bytes each, zero padded. Returns the status byte of the reply (2 = accepted),
    ''' or 0 when no reply was read. It runs inside SendCommand too, so the caller's DatiTX,
    ''' FirstAccess and SendingCommand are kept.
    ''' </summary>
    Public Function SetPassword(ByVal Cmd As Byte, ByVal Pwd As String, ByVal NewPwd As String) As Byte
        Dim SavedTX As New List(Of Byte)(DatiTX)
        Dim SavedFirstAccess As Boolean = FirstAccess
        Dim SavedSending As Boolean = SendingCommand

        DatiTX.Clear()
        ' Cleared for this exchange, or SendCommand would log in again before sending the login.
        FirstAccess = False
        LoadString(Pwd, 7)
        LoadString(NewPwd, 7)
        If SendCommand(0, Cmd, False, False) AndAlso DatiRX.Count > 0 Then
            SetPassword = DatiRX(0)(0)
        End If

        FirstAccess = SavedFirstAccess
        SendingCommand = SavedSending
        DatiTX.AddRange(SavedTX)
    End Function

End Module
