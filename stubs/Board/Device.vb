' Stand-in for the controller board (stubs/Board): the board's memory and its units. Written from
' the program's callers in src/ (what each command sends and what its reply parser reads). The
' starting image comes from a small XML file (board.xml); writes update the memory image and reads
' return it, shaped to the lengths the parsers in src/ index.
Imports System.Xml

''' <summary>A unit on the board's bus; the board itself is the unit at address 0,0.</summary>
Public Class Unit
    Public Ind1, Ind2, Type As Byte
    Public Serial As String = ""
    Public Fw1, Fw2, FwT As Byte
    Public Sms As String = ""
    Public Alarm As UInteger
    Public Silent As Boolean

    ''' <summary>
    ''' The 7 serial bytes as on the wire. Modbus units (types 6, 7, 9) given with a 3-character
    ''' serial go as "M", the type, two hex digits of the address and the serial (FrmBririzo.ReadLiv2InviaSel.vb).
    ''' </summary>
    Public Function Wire() As Byte()
        Dim s As String = Serial
        If (Type = 6 OrElse Type = 7 OrElse Type = 9) AndAlso s.Length <= 3 Then
            s = "M" & Chr(Type) & Right("0" & Conversion.Hex(If(Ind1 > 0, Ind1, Ind2)), 2) & s
        End If
        Return Device.Pad(s, 7)
    End Function
End Class

''' <summary>A snapshot of a unit (command 74): its list entry from byte 10 (date yy mm dd hh mi ss, AL 8,
''' AM 4) and its blocks [block][data in table layout].</summary>
Public Class Snap
    Public Ind1, Ind2 As Byte
    Public Head As Byte()
    Public Blocks As New List(Of Byte())
End Class

''' <summary>What one link (serial line or TCP connection) remembers: the login.</summary>
Public Class Session
    Public LoggedIn As Boolean
    Public CloseRequested As Boolean
End Class

Partial Public Class Device

    Public Matricola As String = "0000000"
    Public TablePath As String
    Public MasterType As Byte
    Public Password As String = ""
    Public Units As New List(Of Unit)
    ''' <summary>Memory image: key (command family / addresses / block) → bytes.</summary>
    Public Images As New Dictionary(Of String, Byte())
    ''' <summary>Alarm history for command 13: yy mm dd hh mi, unit address, unit type, code (4 bytes).</summary>
    Public History As New List(Of Byte())
    ''' <summary>Consumption readings the master has stored (command 40 sub 1): the frames of each.</summary>
    Public Readings As New List(Of Byte())
    ''' <summary>Snapshots (command 74) from the starting image.</summary>
    Public Snaps As New List(Of Snap)
    ''' <summary>Parameter table (DataID_Table n.dat, laid out as Load_DataID_Table reads it):
    ''' "type/block/param" → {position in the block, size}; "type/block" → block length.</summary>
    Public Table As New Dictionary(Of String, Integer())
    Public BlockLen As New Dictionary(Of String, Integer)
    Private ClockOffset As TimeSpan

    Public ReadOnly Property Self As Unit
        Get
            Return Units(0)
        End Get
    End Property

#Region "Starting image"

    Public Sub Load(path As String)
        Dim doc As New XmlDocument
        doc.Load(path)
        Dim b As XmlElement = doc.DocumentElement
        Matricola = A(b, "matricola", "0000000")
        MasterType = CByte(A(b, "masterType", "2"))
        Password = A(b, "password", "")
        Dim me0 As Unit = ReadUnit(b)
        me0.Ind1 = 0 : me0.Ind2 = 0 : me0.Serial = Matricola : me0.Type = CByte(A(b, "device", "3"))
        Units.Add(me0)
        For Each n As XmlElement In b.SelectNodes("slave")
            Units.Add(ReadUnit(n))
        Next
        For Each n As XmlElement In b.SelectNodes("image")
            Images(n.GetAttribute("key")) = FromHex(n.GetAttribute("hex"))
        Next
        For Each n As XmlElement In b.SelectNodes("alarm")
            Dim d As Date = Date.ParseExact(A(n, "date", ""), "yyyy-MM-dd HH:mm", Globalization.CultureInfo.InvariantCulture)
            Dim rec As New List(Of Byte) From {CByte(d.Year Mod 100), CByte(d.Month), CByte(d.Day), CByte(d.Hour), CByte(d.Minute)}
            Dim i1 As Byte = CByte(A(n, "ind1", "0")), i2 As Byte = CByte(A(n, "ind2", "0")), u As Unit = If(Find(i1, i2), Find(i1, 0))
            rec.Add(If(i1 > 0, i1, i2)) : rec.Add(CByte(A(n, "type", If(u Is Nothing, "0", CStr(u.Type)))))
            rec.AddRange(BitConverter.GetBytes(CUInt(A(n, "code", "0"))))
            History.Add(rec.ToArray)
        Next
        If TablePath Is Nothing Then TablePath = IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "DataID_Table*.dat").
            OrderBy(Function(x) Val(IO.Path.GetFileNameWithoutExtension(x).Substring(12))).LastOrDefault
        If TablePath IsNot Nothing Then LoadTable(TablePath)
        For Each n As XmlElement In b.SelectNodes("reading")
            Readings.AddRange(ReadingNow(Stamp(A(n, "date", ""), "yyyy-MM-dd HH:mm")))
        Next
        For Each n As XmlElement In b.SelectNodes("snapshot")
            Dim s As New Snap With {.Ind1 = CByte(A(n, "ind1", "0")), .Ind2 = CByte(A(n, "ind2", "0"))}
            Dim d As Byte() = Stamp(A(n, "date", ""), "yyyy-MM-dd HH:mm:ss")
            s.Head = d.Concat(BitConverter.GetBytes(CULng(A(n, "al", "0")))).Concat(BitConverter.GetBytes(CUInt(A(n, "am", "0")))).ToArray
            Dim u As Unit = Find(s.Ind1, s.Ind2)
            For Each k As String In BlockLen.Keys.Where(Function(x) u IsNot Nothing AndAlso x.StartsWith(u.Type & "/")).OrderBy(Function(x) Val(x.Substring(x.IndexOf("/") + 1)))
                Dim blk As Byte = CByte(k.Substring(k.IndexOf("/") + 1))
                Dim own As XmlElement = CType(n.SelectSingleNode("block[@n='" & blk & "']"), XmlElement)
                Dim data As Byte() = Slice(Fit(If(own Is Nothing, Img("69/" & s.Ind1 & "/" & s.Ind2 & "/" & blk), FromHex(own.GetAttribute("hex"))), BlockLen(k)), 0, BlockLen(k))
                If blk = 1 Then Put(data, 0, d)
                s.Blocks.Add(New Byte() {blk}.Concat(data).ToArray)
            Next
            Snaps.Add(s)
        Next
        ' Master data (command 35 sub 1): the plant ID at 10-16 and the installation ID at 17-23.
        If Not Images.ContainsKey("35/1") Then
            Dim m(316) As Byte
            Put(m, 10, Pad(A(b, "idMaster", ""), 7))
            Put(m, 17, Pad(A(b, "idInst", ""), 7))
            Images("35/1") = m
        End If
    End Sub

    ''' <summary>A date of the starting image as the board sends it: yy mm dd hh mi ss.</summary>
    Private Shared Function Stamp(s As String, fmt As String) As Byte()
        Dim d As Date = Date.ParseExact(s, fmt, Globalization.CultureInfo.InvariantCulture)
        Return {CByte(d.Year Mod 100), CByte(d.Month), CByte(d.Day), CByte(d.Hour), CByte(d.Minute), CByte(d.Second)}
    End Function

    ''' <summary>The parameter table as the program reads it (Load_DataID_Table): rows of 16 fields or
    ''' more, [type][block][param]…[size 7]; a parameter's position runs on within the rows of a
    ''' block (size 0 takes one byte).</summary>
    Public Sub LoadTable(path As String)
        Dim last As New Dictionary(Of String, String)
        For Each l As String In IO.File.ReadAllLines(path)
            Dim s() As String = l.Replace("""", "").Split(","c)
            If s.Length < 16 OrElse Not IsNumeric(s(0)) Then Continue For
            Dim t As String = CStr(Val(s(0))), key As String = t & "/" & Val(s(1)), n As Integer = Math.Max(1, CInt(Val(s(7))))
            Dim pos As Integer = If(last.ContainsKey(t) AndAlso last(t) = key, BlockLen(key), 0)
            last(t) = key
            Table(key & "/" & Val(s(2))) = {pos, n}
            BlockLen(key) = pos + n
        Next
    End Sub

    Private Shared Function A(n As XmlElement, name As String, def As String) As String
        Return If(n.HasAttribute(name), n.GetAttribute(name), def)
    End Function

    Private Shared Function ReadUnit(n As XmlElement) As Unit
        Dim u As New Unit With {.Ind1 = CByte(A(n, "ind1", "0")), .Ind2 = CByte(A(n, "ind2", "0")),
            .Type = CByte(A(n, "type", "0")), .Serial = A(n, "serial", ""), .Sms = A(n, "sms", ""),
            .Alarm = CUInt(A(n, "alarm", "0")), .Silent = A(n, "silent", "0") = "1"}
        SetFw(u, A(n, "fw", "1.0"))
        Return u
    End Function

    ''' <summary>"maj.min[.rel][ Tn]" → byte maj*16+min, byte rel, byte n (FW_to_string in src/).</summary>
    Public Shared Sub SetFw(u As Unit, s As String)
        u.FwT = 0
        Dim t As Integer = s.IndexOf("T")
        If t >= 0 Then u.FwT = CByte(Val(s.Substring(t + 1))) : s = s.Substring(0, t)
        Dim p() As String = s.Trim.Split("."c)
        u.Fw1 = CByte(Val(p(0)) * 16 + If(p.Length > 1, Val(p(1)), 0))
        u.Fw2 = CByte(If(p.Length > 2, Val(p(2)), 0))
    End Sub

#End Region

#Region "Helpers"

    Public Shared Function Pad(s As String, n As Integer) As Byte()
        Dim b(n - 1) As Byte
        For i As Integer = 0 To Math.Min(n, s.Length) - 1
            b(i) = CByte(Asc(s(i)) And &HFF)
        Next
        Return b
    End Function

    ''' <summary>Text of a zero-padded field (stops at the first 0).</summary>
    Public Shared Function Str(p As Byte(), off As Integer, n As Integer) As String
        Dim s As String = ""
        For i As Integer = off To Math.Min(off + n, p.Length) - 1
            If p(i) = 0 Then Exit For
            s &= Chr(p(i))
        Next
        Return s
    End Function

    Public Shared Function Slice(p As Byte(), off As Integer, Optional n As Integer = -1) As Byte()
        If n < 0 Then n = Math.Max(0, p.Length - off)
        Dim b(n - 1) As Byte
        Array.Copy(p, off, b, 0, Math.Min(n, Math.Max(0, p.Length - off)))
        Return b
    End Function

    ''' <summary>A copy at least n bytes long (zero padded); Nothing gives n zero bytes.</summary>
    Public Shared Function Fit(b As Byte(), n As Integer) As Byte()
        If b Is Nothing Then b = New Byte() {}
        Dim c(Math.Max(n, b.Length) - 1) As Byte
        Array.Copy(b, c, b.Length)
        Return c
    End Function

    Public Shared Sub Put(dst As Byte(), off As Integer, src As Byte())
        Array.Copy(src, 0, dst, off, Math.Min(src.Length, dst.Length - off))
    End Sub

    Public Shared Function FromHex(s As String) As Byte()
        s = s.Replace(" ", "").Replace(vbLf, "").Replace(vbCr, "").Replace(vbTab, "")
        Dim b(s.Length \ 2 - 1) As Byte
        For i As Integer = 0 To b.Length - 1
            b(i) = Convert.ToByte(s.Substring(i * 2, 2), 16)
        Next
        Return b
    End Function

    Private Function Img(key As String) As Byte()
        Dim b As Byte() = Nothing
        Images.TryGetValue(key, b)
        Return b
    End Function

    ''' <summary>A write: data replaces the start of the stored image, the rest is kept.</summary>
    Private Sub Merge(key As String, data As Byte(), Optional off As Integer = 0)
        Dim b As Byte() = Fit(Img(key), off + data.Length)
        Put(b, off, data)
        Images(key) = b
    End Sub

    Public Function Find(i1 As Byte, i2 As Byte) As Unit
        Return Units.FirstOrDefault(Function(u) u.Ind1 = i1 AndAlso u.Ind2 = i2)
    End Function

    Private Function FindWire(w As Byte()) As Unit
        If w.All(Function(x) x = 0) Then Return Nothing
        Return Units.FirstOrDefault(Function(u) u.Wire.SequenceEqual(w))
    End Function

    Private Shared Function IsNew(t As Byte) As Boolean
        Return t = 8 OrElse t = 10 OrElse t = 12
    End Function

    ''' <summary>Boards whose units register on level 2 (boiler, steam, M701 masters).</summary>
    Private ReadOnly Property Level2 As Boolean
        Get
            Return MasterType <> 1 AndAlso MasterType <> 3
        End Get
    End Property

    Private Function Clock() As Byte()
        Dim d As Date = Now + ClockOffset
        Return {CByte(d.Year Mod 100), CByte(d.Month), CByte(d.Day), CByte(d.Hour), CByte(d.Minute), CByte(d.Second)}
    End Function

    Private Sub SetClock(y As Integer, m As Integer, d As Integer, h As Integer, mi As Integer, s As Integer)
        Try
            ClockOffset = New Date(2000 + y, m, d, h, mi, s) - Now
        Catch
        End Try
    End Sub

    Private Shared Function One(cmd As Byte, data As Byte()) As List(Of Byte())
        Return New List(Of Byte()) From {Frames.Build(cmd, data)}
    End Function

    Private Shared Function Ack(cmd As Byte) As List(Of Byte())
        Return One(cmd, Nothing)
    End Function

    Private Shared Function Fail(n As Integer, Optional b2 As Byte = 0, Optional b3 As Byte = 0) As List(Of Byte())
        Return New List(Of Byte()) From {Frames.ErrorFrame(n, b2, b3)}
    End Function

    ''' <summary>A packaged reply: one frame per record, then the empty frame that ends it.</summary>
    Private Shared Function Pack(cmd As Byte, recs As IEnumerable(Of Byte())) As List(Of Byte())
        Dim r As List(Of Byte()) = recs.Select(Function(x) Frames.Build(cmd, x)).ToList
        r.Add(Frames.Build(cmd, Nothing))
        Return r
    End Function

#End Region

End Class
