' Stand-in for the controller board (stubs/Board): the frame layer of the board's serial protocol,
' as the program's SendCommand builds and checks it (src/ComponentsFunctions.vb, src/xSeriale.vb):
' SOH, length (2 + payload, little-endian), address, command, payload, 16-bit sum of address,
' command and payload (little-endian), EOT. Error replies use command 21.
Module Frames

    Public Const SOH As Byte = 1
    Public Const EOT As Byte = 4
    Public Const CmdError As Byte = 21
    ' The longest frame the program sends is a firmware page: 2 + 2 + 256.
    Public Const MaxLen As Integer = 1024
    ' Raw switch probe of Switch_Troll_To_ICI (not a frame); the board answers one byte 0x18.
    Public ReadOnly TrollProbe As Byte() = {&H80, 0, &HA, 0, 2, &H8C}
    Public Const TrollAnswer As Byte = &H18

    ''' <summary>One complete frame with the given command and data (address 0).</summary>
    Public Function Build(cmd As Byte, data As Byte()) As Byte()
        If data Is Nothing Then data = New Byte() {}
        Dim f(data.Length + 7) As Byte
        Dim len As Integer = data.Length + 2
        f(0) = SOH : f(1) = len And &HFF : f(2) = len >> 8
        f(3) = 0 : f(4) = cmd
        Dim sum As Integer = cmd
        For i As Integer = 0 To data.Length - 1
            f(5 + i) = data(i) : sum += data(i)
        Next
        f(5 + data.Length) = sum And &HFF
        f(6 + data.Length) = (sum >> 8) And &HFF
        f(7 + data.Length) = EOT
        Return f
    End Function

    Public Function ErrorFrame(n As Integer, Optional b2 As Byte = 0, Optional b3 As Byte = 0) As Byte()
        Return Build(CmdError, {CByte(n And &HFF), CByte(n >> 8), b2, b3})
    End Function

    ''' <summary>
    ''' Takes the next item off the front of Buf: a valid frame (Cmd and Payload set, returns 1), the
    ''' Troll probe (returns 2), or nothing yet (returns 0, more bytes needed). Anything that is not
    ''' the start of a valid frame is dropped byte by byte, so the reader resynchronises on SOH.
    ''' Stale = True drops a first byte that is still waiting for the rest of its frame.
    ''' </summary>
    Public Function TakeFrame(buf As List(Of Byte), ByRef cmd As Byte, ByRef payload As Byte(), Optional stale As Boolean = False) As Integer
        Do While buf.Count > 0
            If buf(0) = TrollProbe(0) Then
                Dim n As Integer = Math.Min(buf.Count, 6), same As Boolean = True
                For i As Integer = 0 To n - 1
                    If buf(i) <> TrollProbe(i) Then same = False
                Next
                If same AndAlso n = 6 Then buf.RemoveRange(0, 6) : Return 2
                If same AndAlso Not stale Then Return 0
                buf.RemoveAt(0) : stale = False : Continue Do
            End If
            If buf(0) <> SOH Then buf.RemoveAt(0) : Continue Do
            Dim len As Integer = If(buf.Count >= 3, buf(1) + buf(2) * 256, 2)
            If len < 2 OrElse len > MaxLen OrElse (buf.Count > 3 AndAlso buf(3) <> 0) Then buf.RemoveAt(0) : Continue Do
            If buf.Count < len + 6 Then
                If Not stale Then Return 0
                buf.RemoveAt(0) : stale = False : Continue Do
            End If
            Dim sum As Integer = 0
            For i As Integer = 3 To len + 2
                sum += buf(i)
            Next
            If buf(len + 5) <> EOT OrElse (sum And &HFFFF) <> buf(len + 3) + buf(len + 4) * 256 Then
                buf.RemoveAt(0) : Continue Do
            End If
            cmd = buf(4)
            payload = buf.GetRange(5, len - 2).ToArray
            buf.RemoveRange(0, len + 6)
            Return 1
        Loop
        Return 0
    End Function

    Public Function HexText(b As IEnumerable(Of Byte)) As String
        Return String.Join(" ", b.Select(Function(x) x.ToString("X2")))
    End Function

End Module
