' Stand-in for the controller board (stubs/Board): the program and its links. It serves one board
' (started from an editable XML image) on its standard input/output — run by socat on a
' pseudo-terminal, which the program opens as its USB port — or on a given pty end, and/or on a
' 127.0.0.1 TCP port (the internet path). --modem puts a Hayes AT front-end (the GSM modem) before
' the protocol; the carrier and DTR lines are the files of stubs/ptyshim.c (PTYSHIM_CD/PTYSHIM_DTR).
' The parameter table (steam/degasser block layouts) is the program's own DataID_Table file, copied
' beside Board.exe by the build, or the one --table names.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Public Dev As New Device
    Public LogOn As Boolean
    Public CdFile As String = Environment.GetEnvironmentVariable("PTYSHIM_CD")
    Public DtrFile As String = Environment.GetEnvironmentVariable("PTYSHIM_DTR")

    Function Main(args As String()) As Integer
        Dim state As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "board.xml")
        Dim stdio As Boolean, pty As String = Nothing, tcp As Integer, modem As Boolean
        Try
            For i As Integer = 0 To args.Length - 1
                Select Case args(i)
                    Case ""
                    Case "--stdio" : stdio = True
                    Case "--pty" : i += 1 : pty = args(i)
                    Case "--tcp" : i += 1 : tcp = CInt(args(i))
                    Case "--modem" : modem = True
                    Case "--state" : i += 1 : state = args(i)
                    Case "--table" : i += 1 : Dev.TablePath = args(i)
                    Case "--cd-file" : i += 1 : CdFile = args(i)
                    Case "--dtr-file" : i += 1 : DtrFile = args(i)
                    Case "--log" : LogOn = True
                    Case Else : Throw New ArgumentException(args(i))
                End Select
            Next
            If Not stdio AndAlso pty Is Nothing AndAlso tcp = 0 Then Throw New ArgumentException("no link")
        Catch ex As Exception
            Console.Error.WriteLine("Board: " & ex.Message & vbLf &
                "usage: Board.exe (--stdio | --pty PATH) [--modem] [--tcp PORT] [--state board.xml] [--table DataID_Table.dat] [--cd-file F --dtr-file F] [--log]")
            Return 2
        End Try
        Dev.Load(state)
        Log("board " & Dev.Matricola & " type " & Dev.MasterType & " from " & state)

        If tcp > 0 Then
            Dim listener As New TcpListener(IPAddress.Loopback, tcp)
            listener.Start()
            Dim th As New Thread(Sub() Accept(listener)) With {.IsBackground = True}
            th.Start()
            If Not stdio AndAlso pty Is Nothing Then th.Join()
        End If
        If stdio Then Call New Link("stdio", Console.OpenStandardInput, Console.OpenStandardOutput, modem).Run()
        If pty IsNot Nothing Then
            Call New Link(pty, New FileStream(pty, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
                     New FileStream(pty, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1), modem).Run()
        End If
        Return 0
    End Function

    ''' <summary>Each TCP connection is a session of its own; 0x00 keep-alive bytes are skipped.</summary>
    Private Sub Accept(listener As TcpListener)
        Do
            Dim c As TcpClient = listener.AcceptTcpClient()
            Dim th As New Thread(Sub()
                                     Dim s As NetworkStream = c.GetStream
                                     Call New Link("tcp", s, s, False).Run()
                                     c.Close()
                                 End Sub) With {.IsBackground = True}
            th.Start()
        Loop
    End Sub

    Private ReadOnly LogLock As New Object

    Public Sub Log(s As String)
        If Not LogOn Then Return
        SyncLock LogLock
            Console.Error.WriteLine(Now.ToString("HH:mm:ss.fff") & " " & s)
        End SyncLock
    End Sub

    Public Sub WriteFlag(file As String, v As String)
        If file Is Nothing Then Return
        Try
            IO.File.WriteAllText(file, v)
        Catch
        End Try
    End Sub

    Public Function ReadFlag(file As String, def As Char) As Char
        Try
            Dim s As String = IO.File.ReadAllText(file)
            If s.Length > 0 Then Return s(0)
        Catch
        End Try
        Return def
    End Function

End Module

''' <summary>One serial line or TCP connection: bytes in, frames out.</summary>
Public Class Link

    Private ReadOnly Name As String, Inp As Stream, Out As Stream, Modem As Boolean
    Private ReadOnly Buf As New List(Of Byte)
    Private ReadOnly Arrived As New AutoResetEvent(False)
    Private Ended As Boolean
    Private ReadOnly Ses As New Session
    Private Online As Boolean           ' modem: carrier up after CONNECT
    Private LastDtr As Char
    Private Line As String = ""

    Public Sub New(name As String, inp As Stream, out As Stream, modem As Boolean)
        Me.Name = name : Me.Inp = inp : Me.Out = out : Me.Modem = modem
    End Sub

    Public Sub Run()
        Log(Name & ": open" & If(Modem, " (modem)", ""))
        If Modem Then WriteFlag(CdFile, "0")
        Dim reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
        reader.Start()
        Dim quiet As Integer, got As Boolean
        Do
            got = Arrived.WaitOne(20)
            quiet = If(got, 0, quiet + 1)
            If Modem AndAlso Online Then WatchDtr()
            SyncLock Buf
                If Modem AndAlso Not Online Then AtInput() Else TakeFrames(quiet >= 15)
            End SyncLock
        Loop Until (Ended AndAlso Not got) OrElse Ses.CloseRequested
        Log(Name & ": closed")
        If Ses.CloseRequested Then Inp.Close() : Out.Close()
    End Sub

    Private Sub ReadLoop()
        Dim b(4095) As Byte
        Try
            Do
                Dim n As Integer = Inp.Read(b, 0, b.Length)
                If n <= 0 Then Exit Do
                SyncLock Buf
                    Buf.AddRange(b.Take(n))
                End SyncLock
                Arrived.Set()
            Loop
        Catch
        End Try
        Ended = True
        Arrived.Set()
    End Sub

    ''' <summary>Frames (and the Troll probe) off the buffer; stale drops a half frame that no more
    ''' bytes came for in 300 ms.</summary>
    Private Sub TakeFrames(stale As Boolean)
        Dim cmd As Byte, p As Byte() = Nothing
        Do
            Dim k As Integer = Frames.TakeFrame(Buf, cmd, p, stale)
            stale = False
            If k = 0 Then Exit Do
            If k = 2 Then       ' the switch probe starts a direct connection
                Log(Name & " <-- probe")
                Ses.LoggedIn = False
                Send({Frames.TrollAnswer})
                Continue Do
            End If
            Log(Name & " <-- " & HexText(Frames.Build(cmd, p)))
            For Each f As Byte() In Dev.Handle(Ses, cmd, p)
                Send(f)
            Next
            If Ses.CloseRequested AndAlso Name <> "tcp" Then Ses.CloseRequested = False  ' 57 ends TCP sessions only
            If Ses.CloseRequested Then Exit Do
        Loop
    End Sub

    Private Sub Send(f As Byte())
        Log(Name & " --> " & HexText(f))
        SyncLock Out
            Out.Write(f, 0, f.Length)
            Out.Flush()
        End SyncLock
    End Sub

    Private Sub SendText(s As String)
        Send(s.Select(Function(c) CByte(AscW(c) And &HFF)).ToArray)
    End Sub

    ''' <summary>Hayes commands before CONNECT: AT → OK, AT+CPIN? → READY, ATD… → carrier on and
    ''' CONNECT 9600; anything else that starts with AT → OK.</summary>
    Private Sub AtInput()
        Do While Buf.Count > 0
            Dim c As Char = Chr(Buf(0))
            Buf.RemoveAt(0)
            If c <> vbCr AndAlso c <> vbLf Then
                If Line.Length < 200 Then Line &= c
                Continue Do
            End If
            Dim l As String = Line.Trim.ToUpperInvariant
            Line = ""
            If l.IndexOf("AT") < 0 Then Continue Do
            l = l.Substring(l.IndexOf("AT"))
            Log(Name & " <-- " & l)
            If l.StartsWith("ATD") Then
                WriteFlag(CdFile, "1")
                LastDtr = ReadFlag(DtrFile, "1"c)
                Online = True : Ses.LoggedIn = False
                SendText(vbCrLf & "CONNECT 9600" & vbCrLf)
                Exit Sub
            ElseIf l = "AT+CPIN?" Then
                SendText(vbCrLf & "+CPIN: READY" & vbCrLf & vbCrLf & "OK" & vbCrLf)
            Else
                SendText(vbCrLf & "OK" & vbCrLf)
            End If
        Loop
    End Sub

    ''' <summary>DTR dropped by the program (hang-up): carrier off, NO CARRIER, back to commands.</summary>
    Private Sub WatchDtr()
        Dim d As Char = ReadFlag(DtrFile, "1"c)
        If d = "0"c AndAlso LastDtr = "1"c Then
            Online = False : Ses.LoggedIn = False
            WriteFlag(CdFile, "0")
            SyncLock Buf
                Buf.Clear()
            End SyncLock
            SendText(vbCrLf & "NO CARRIER" & vbCrLf)
        End If
        LastDtr = d
    End Sub

End Class
