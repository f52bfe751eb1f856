Imports System.Net.Sockets

''' <summary>
''' Internet link. The PC connects to the server named in the plant record (IP_URL, NumPorta),
''' asks it for the board with command 56 and then speaks the frame protocol of SendCommand over
''' Seriale.WinSocket. Command 57 ends the session.
''' </summary>
Module Internet

    ''' <summary>
    ''' True from a successful ConnectBoard until DisConnectBoard.
    ''' </summary>
    Public InternetConnected As Boolean
    ''' <summary>
    ''' Set by the user's cancel or disconnect. DataArrived stops waiting and SendCommand makes no
    ''' retry while it is True.
    ''' </summary>
    Public AbortConnection As Boolean
    ''' <summary>
    ''' Sent by Form1.TimerKeepAlive while no command runs, so the server keeps the session open.
    ''' It is not a frame, so the board skips it.
    ''' </summary>
    Public KeepAlive() As Byte = {0}

    ''' <summary>
    ''' True when the open plant is reached over the internet and no direct connection is active.
    ''' </summary>
    Public Function InternetSelected() As Boolean
        Try
            ' Any failure reading the first master row counts as not internet.
            Return (CONN_DIR = False AndAlso Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "Internet")
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the TCP connection to the server at IP_URL:NumPorta of the plant record. Returns False
    ''' when the address is missing or the server cannot be reached.
    ''' </summary>
    Public Function ConnectServer() As Boolean
        Try
            If WinSocket IsNot Nothing Then WinSocket.Close()
            WinSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            WinSocket.Connect(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IP_URL, CInt(Form1.DatabaseDataSet.TabAnagraficaMaster(0).NumPorta))
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Asks the server for the board (command 56) and waits until it answers or AbortConnection
    ''' is set. The request carries the installation ID (7 bytes; the one typed in FrmInsertID when
    ''' the plant has none) and the licence code KeyCosmobile (20 bytes). Returns the first reply
    ''' byte: 1 unknown board, 2 licence code not correct, 3 board silent, 4 duplicate connection,
    ''' 255 connected; 0 when no reply was read. On any result but 255 the socket is closed.
    ''' </summary>
    Public Function ConnectBoard() As Byte
        Dim ID As String = Form1.DatabaseDataSet.TabInstallazione(0).IDInst
        If ID = "" Then ID = IDetermTemp
        LoadString(ID, 7)
        LoadString(KeyCosmobile, 20)
        If SendCommand(0, 56, False, False) AndAlso DatiRX.Count > 0 Then
            ConnectBoard = DatiRX(0)(0)
        End If

        If ConnectBoard = 255 Then
            ' SendCommand restarts the timers only while connected, so they are started here.
            InternetConnected = True
            Form1.TimerKeepAlive.Start()
            Form1.TimerInternetDisconnect.Start()
        Else
            WinSocket.Close()
        End If
    End Function

    ''' <summary>
    ''' Ends the session: command 57 while the socket is up, then the socket is closed, the
    ''' keep-alive timers stopped and the Internet menu hidden. Safe to call when not connected.
    ''' </summary>
    Public Sub DisConnectBoard()
        If InternetConnected AndAlso WinSocket IsNot Nothing AndAlso WinSocket.Connected Then
            SendCommand(0, 57, False, False)
        End If
        InternetConnected = False
        Form1.TimerKeepAlive.Stop()
        Form1.TimerInternetDisconnect.Stop()
        If WinSocket IsNot Nothing Then WinSocket.Close()
        Form1.mnuInternet.Visible = False
    End Sub

End Module
