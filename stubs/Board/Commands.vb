' Stand-in for the controller board (stubs/Board): the commands the board answers. Each is read
' from what the program's callers in src/ send (DatiTX) and what their parsers index in DatiRX;
' the reply lengths are those the parsers pad to or read up to.
Partial Public Class Device

    ' Commands answered without a login, and those whose request starts with the board serial
    ' (at payload offset 0, or 1 after a sub-code).
    Private Shared ReadOnly NoLogin As Integer() = {3, 22, 49, 50, 56, 57}
    Private Shared ReadOnly MatrAt0 As Integer() = {8, 9, 10, 11, 12, 15, 25, 28, 29, 38, 42, 43, 45, 46, 54, 69, 70, 74}
    Private Shared ReadOnly MatrAt1 As Integer() = {36, 44, 66}
    Private Shared ReadOnly FwCmds As Integer() = {16, 17, 19, 51, 52, 53}

    Private Loading As List(Of Byte()), Scan As List(Of Byte())     ' unit registration (8, 6)
    Private Pages As New Dictionary(Of Integer, Byte()), PagesCmd As Byte
    Private Distrib As New Queue(Of Byte)                         ' units still to get the image

    ''' <summary>The reply frames to one request (none for 57, which ends the session).</summary>
    Public Function Handle(ses As Session, cmd As Byte, p As Byte()) As List(Of Byte())
        SyncLock Me
            ' While an image is handed out to the units, other commands get error 3 with the unit
            ' being updated (the firmware timers poll with 3, CaldaiaL1 with 43); 36 sub 6 stops it.
            If Distrib.Count > 0 AndAlso Not FwCmds.Contains(cmd) AndAlso Not {22, 49, 50, 56, 57}.Contains(cmd) AndAlso
               Not (cmd = 36 AndAlso p.Length > 0 AndAlso p(0) = 6) Then
                Dim a As Byte = Distrib.Dequeue
                Return Fail(3, a, a)
            End If
            If Password <> "" AndAlso Not ses.LoggedIn AndAlso Not NoLogin.Contains(cmd) Then Return Fail(5)
            Dim mo As Integer = If(MatrAt0.Contains(cmd), 0, If(MatrAt1.Contains(cmd), 1, -1))
            If mo >= 0 AndAlso p.Length >= mo + 7 Then
                Dim w As Byte() = Slice(p, mo, 7)
                If Not w.SequenceEqual(Pad(Matricola, 7)) AndAlso w.Any(Function(x) x <> 0) Then Return Fail(1)
            End If
            Try
                Return Run(ses, cmd, p)
            Catch ex As IndexOutOfRangeException      ' a request too short for its command
                Return Fail(4)
            End Try
        End SyncLock
    End Function

    Private Function Run(ses As Session, cmd As Byte, p As Byte()) As List(Of Byte())
        Select Case cmd
            Case 3 : Return Ack(3)                              ' ready (nothing being distributed)
            Case 22 : Return One(22, Pad(Matricola, 7))
            Case 20 : SetClock(p(0), p(1), p(2), p(3), p(4), p(5)) : Return Ack(20)
            Case 49     ' login [password 7][new password 7]: 2 accepted, 1 refused
                ses.LoggedIn = Password = "" OrElse Str(p, 0, 7) = Password
                Return One(49, {CByte(If(ses.LoggedIn, 2, 1))})
            Case 50     ' the first field becomes the password, within a session allowed to
                If Password <> "" AndAlso Not ses.LoggedIn Then Return One(50, {1})
                Password = Str(p, 0, 7) : ses.LoggedIn = True
                Return One(50, {2})
            Case 56     ' internet: [installation ID 7][licence code 20]; no key exists, refused
                Return One(56, {2})
            Case 57 : ses.CloseRequested = True : Return New List(Of Byte())
            Case 35
                Dim m As Byte() = MasterData(p(0))
                Return If(m Is Nothing, Fail(4), One(35, m))
            Case 36
                If p(0) = 6 Then Distrib.Clear() Else Merge("35/" & p(0), Slice(p, 1))
                Return Ack(36)
            Case 46     ' [matr][0][plant ID 7] or [matr][2][0] web reset (GPRS online flag off)
                If p(7) = 0 Then Merge("35/1", Slice(p, 8, 7), 10)
                If p(7) = 2 Then
                    Dim g As Byte() = Fit(Img("35/5"), 171)
                    g(7) = g(7) And Not 2 : Images("35/5") = g
                End If
                Return Ack(46)
            Case 41 : Return One(41, MasterStatus())
            Case 29     ' [matr][changed mask][In1..In4, 3 bytes each]
                For k As Integer = 0 To 3
                    If (p(7) And (1 << k)) <> 0 Then Merge("29", Slice(p, 8 + 3 * k, 3), 3 * k)
                Next
                Return Ack(29)
            Case 10 : Return ReadCfg(p(7), p(8), If(p.Length > 9, p(9), CByte(0)))
            Case 11, 25 : Return WriteCfg(cmd, p)
            Case 9 : Return Status(p)
            Case 15, 54 : Return Kronos(cmd, p)
            Case 42, 43 : Return Schedule(cmd, p)
            Case 38, 39 : Return Level2List(cmd, p)
            Case 8 : Return Register(p)
            Case 6 : Return Pack(6, Registration())
            Case 37 : Return General(p)
            Case 45 : Return UnitText(p)
            Case 7      ' difference/alarm counters: [matr][address][type][code 4] per unit in alarm
                Return Pack(7, Units.Where(Function(u) u IsNot Self AndAlso u.Alarm <> 0).Select(
                    Function(u) Pad(Matricola, 7).Concat({If(u.Ind1 > 0, u.Ind1, u.Ind2), u.Type}).Concat(BitConverter.GetBytes(u.Alarm)).ToArray))
            Case 13 : Return Pack(13, History.Select(Function(h) Pad(Matricola, 7).Concat(h).ToArray))
            Case 24     ' stop all forcings: the outputs of each level-1 unit, address at 0
                Return Pack(24, Units.Where(Function(u) u.Ind1 > 0 AndAlso u.Ind2 = 0 AndAlso Not u.Silent).Select(Function(u) Fit({u.Ind1}, 45)))
            Case 40     ' Bririzo-style master: consumption readings; other boards: the steam data log
                If MasterType <> 1 AndAlso MasterType <> 3 Then Return One(40, New Byte(12) {})  ' no records (date 0 ends it)
                If p(0) = &HFF Then Readings.Clear() : Return One(40, Fit(Pad(Matricola, 7), 8))
                Return Pack(40, If(p(0) = 0, ReadingNow(Clock()), Readings))
            Case 12 : Return One(12, p)                 ' forcing / restart: the request comes back
            Case 28, 44, 48, 53                         ' kept as written
                Images(cmd & "/" & String.Join("/", Slice(p, 0, Math.Min(p.Length, 11)).Skip(7))) = p
                Counters(cmd, p)
                If cmd = 44 AndAlso p.Length >= 13 AndAlso p(9) = 3 Then BoilerState(p)
                Return Ack(cmd)
            Case 64, 65 : Return Param(cmd, p)
            Case 66 : Return Modbus(p)
            Case 69, 70 : Return Blocks(cmd, p)
            Case 74 : Return Snapshot(p)
            Case 16, 17, 19, 51, 52 : Return Firmware(cmd, p)
        End Select
        Return Fail(4)
    End Function

#Region "Master"

    ''' <summary>Command 35: sub 1 (317 B), 2 (110 B), 3 (310 B), 4 (50 B: the LAN settings 36 writes
    ''' at 7-27, the interfaces' MAC/IP/link at 28-49 from the image), 5 (171 B) as written by 36.</summary>
    Private Function MasterData(s As Byte) As Byte()
        Dim size As Integer = If(s = 1, 317, If(s = 2, 110, If(s = 3, 310, If(s = 4, 50, If(s = 5, 171, 0)))))
        If size = 0 AndAlso Img("35/" & s) Is Nothing Then Return Nothing
        Dim m As Byte() = Fit(Img("35/" & s), size)
        Put(m, 0, Pad(Matricola, 7))
        If s = 1 Then       ' type 9, firmware 25-26 and T 292, password 293-299 are the board's own
            m(9) = MasterType : m(25) = Self.Fw1 : m(26) = Self.Fw2 : m(292) = Self.FwT
            Put(m, 293, Pad(Password, 7))
        End If
        Return m
    End Function

    ''' <summary>Command 41: clock 8-12, outside probe 13-14 (7FFF none), counters 16-27.</summary>
    Private Function MasterStatus() As Byte()
        Dim m As Byte() = Fit(Img("41"), 32)
        Put(m, 0, Pad(Matricola, 7))
        Put(m, 8, Slice(Clock(), 0, 5))
        If m(13) = 0 AndAlso m(14) = 0 Then m(13) = &HFF : m(14) = &H7F
        Put(m, 16, Fit(Img("29"), 12).Take(12).ToArray)
        Return m
    End Function

#End Region

#Region "Consumption readings (40), corrections (28, 44), M-Bus meter serials (48)"

    ''' <summary>Command 40 sub 0 (src/Consumi.vb): the master frame [matr][0][yy mm dd hh mi][outside
    ''' temperature 13-14][counters 16-27] as in 41, then one 89-byte frame per level-1 unit:
    ''' [matr][address][date][type 13][serial 14-20][meter serials 21-28][alarms 29-32][values from 33].</summary>
    Public Function ReadingNow(d As Byte()) As List(Of Byte())
        Dim m As Byte() = Slice(MasterStatus(), 0, 28)
        m(7) = 0 : Put(m, 8, Slice(d, 0, 5))
        Dim r As New List(Of Byte()) From {m}
        For Each u As Unit In Units.Where(Function(x) x.Ind1 > 0 AndAlso x.Ind2 = 0 AndAlso Not x.Silent).OrderBy(Function(x) x.Ind1)
            Dim f As Byte() = Fit(ReadingImg(u.Ind1), 89), c As Byte() = Fit(Img(CfgKey(u, 0)), 124)
            Put(f, 0, Pad(Matricola, 7)) : f(7) = u.Ind1 : Put(f, 8, Slice(d, 0, 5)) : f(13) = u.Type : Put(f, 14, u.Wire)
            Put(f, 21, Slice(c, 16, 4)) : If u.Type = 2 Then Put(f, 25, Slice(c, 96, 4))
            Put(f, 29, BitConverter.GetBytes(u.Alarm))
            r.Add(f)
        Next
        Return r
    End Function

    ''' <summary>A unit's consumption values (key 40/address, in the frame's layout); the temperatures
    ''' read 7FFF (none) until an image gives them.</summary>
    Private Function ReadingImg(a As Byte) As Byte()
        If Img("40/" & a) Is Nothing Then
            Dim m(88) As Byte
            For i As Integer = 63 To 79 Step 2
                m(i) = &HFF : m(i + 1) = &H7F
            Next
            Images("40/" & a) = m
        End If
        Return Images("40/" & a)
    End Function

    ''' <summary>28 [matr][address][type][serial][11×0][hot, cold, third water, heating and sanitary
    ''' minutes, 3 bytes each] and 44 [0][matr][address][2][flow×1000][heating×10][cooling×10] correct
    ''' the unit's readings; 48 [concentrator serial][IndAcc][address][meter serial 4] gives the meter
    ''' at that address its serial (10 bytes 16-19).</summary>
    Private Sub Counters(cmd As Byte, p As Byte())
        If cmd = 28 AndAlso p.Length >= 42 Then
            Dim m As Byte() = ReadingImg(p(7))
            Put(m, 39, Slice(p, 27, 9)) : Put(m, 57, Slice(p, 36, 6))
        ElseIf cmd = 44 AndAlso p.Length >= 19 AndAlso p(0) = 0 AndAlso p(9) = 2 Then
            Dim m As Byte() = ReadingImg(p(8))
            Put(m, 48, Slice(p, 10, 3)) : Put(m, 33, Slice(p, 13, 6))
        ElseIf cmd = 48 AndAlso p.Length >= 13 AndAlso Find(p(8), 0) IsNot Nothing Then
            Put(UnitCfg(Find(p(8), 0)), 16, Slice(p, 9, 4))
        End If
    End Sub

#End Region

#Region "Unit configuration, status, schedules"

    Private Function CfgKey(u As Unit, blk As Byte) As String
        Return "10/" & u.Ind1 & "/" & u.Ind2 & "/" & If(u.Type = 4 OrElse IsNew(u.Type), blk, 0)
    End Function

    ''' <summary>Command 10 [matr][Ind1][Ind2][block]: the image written by 11, serial and firmware
    ''' always the unit's own; an M-Bus meter answers to [IndAcc][its address].</summary>
    Private Function ReadCfg(i1 As Byte, i2 As Byte, blk As Byte) As List(Of Byte())
        Dim u As Unit = Find(i1, i2)
        If u Is Nothing AndAlso Find(i2, 0) IsNot Nothing AndAlso Find(i2, 0).Type = 5 Then u = Find(i2, 0)
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        Dim t As Byte = u.Type, w As Byte() = u.Wire, m As Byte()
        If IsNew(t) Then
            If blk = 9 Then     ' firmware list: [length 2][type][maj.min][rel][T] × board, 2 expanders
                m = New Byte(24) {}
                m(0) = 1 : m(2) = t : m(3) = u.Fw1 : m(4) = u.Fw2 : m(5) = u.FwT
                Return One(10, m)
            End If
            m = Fit(Img(CfgKey(u, blk)), 37)
            Put(m, 0, Pad(Matricola, 7)) : m(7) = i1 : m(8) = t : m(9) = i2
            If blk = 0 Then Put(m, 10, w) : m(17) = u.Fw1 : m(18) = u.Fw2
        ElseIf t = 3 Then
            m = Fit(Img(CfgKey(u, 0)), 163)
            m(0) = i1 : m(1) = 3 : m(2) = i2 : Put(m, 3, w) : m(10) = u.Fw1 : m(11) = u.Fw2
        ElseIf t = 4 Then
            m = Fit(Img(CfgKey(u, blk)), 157)
            m(0) = i1 : m(1) = 4 : m(2) = i2 : m(3) = blk
            If blk = 0 Then Put(m, 4, w) : m(11) = u.Fw1 : m(12) = u.Fw2 : m(60) = u.FwT
        Else                    ' 1 metering, 2 climate, 5 M-Bus meters (type-1 layout), Modbus units
            m = UnitCfg(u).Clone
            m(0) = If(t = 5, u.Ind1, i1) : m(1) = t : Put(m, 2, w) : m(9) = u.Fw1 : m(10) = u.Fw2
            If t = 1 OrElse t = 5 Then m(88) = u.FwT
            If t = 2 Then m(102) = u.FwT
        End If
        Return One(10, m)
    End Function

    ''' <summary>Commands 11 and 25: [matr][Ind1][type][Ind2 | serial…]; stored as 10 returns it.</summary>
    Private Function WriteCfg(cmd As Byte, p As Byte()) As List(Of Byte())
        Dim t As Byte = p(8), i1 As Byte = p(7)
        Dim i2 As Byte = If(t = 1 OrElse t = 2, CByte(0), p(9))
        Dim u As Unit = Find(i1, i2)
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        If u.Type <> t Then Return Fail(4)
        If IsNew(t) Then
            Merge(CfgKey(u, p(10)), Slice(p, 0, 10).Concat(Slice(p, 11)).ToArray)
        ElseIf t = 1 OrElse t = 2 Then
            Images(CfgKey(u, 0)) = CfgWrite(t, cmd = 25, Slice(p, 7), UnitCfg(u))
        Else
            Merge(CfgKey(u, If(t = 4, p(10), CByte(0))), Slice(p, 7))
        End If
        Return Ack(cmd)
    End Function

    ''' <summary>The stored configuration of a unit of the type-1 layout (types 1, 2, 5, Modbus units),
    ''' made on first use with the unit's SMS code at 51.</summary>
    Private Function UnitCfg(u As Unit) As Byte()
        Dim k As String = CfgKey(u, 0)
        Images(k) = Fit(If(Img(k), New Byte(50) {}.Concat(Pad(u.Sms, 7)).ToArray), If(u.Type = 1 OrElse u.Type = 5, 114, 124))
        Return Images(k)
    End Function

    ''' <summary>
    ''' Types 1 and 2 (FrmContabilizzazione.LoadSendCfg.vb, FrmClima.SendCfgTo.vb: SendCfgTo "BOARD" against LoadCfgFrom): the
    ''' write frame carries a Livello byte at L (86 / 100) that the unit does not keep; the read has
    ''' the configuration counter (2) and T (1) there and every later field 2 bytes up. Firmware 9-12,
    ''' meter serials 16-19 (and 96-99 of type 2) and the icon revision (101-102 / 110-111) stay the
    ''' unit's own; the counter goes up at each write. The light frame of 25 (copy to another unit)
    ''' carries only the fields of Light, mapped here as [from, to, length]; the rest is kept.
    ''' </summary>
    Private Shared Function CfgWrite(t As Byte, light As Boolean, w As Byte(), r As Byte()) As Byte()
        Dim n As Byte() = r.Clone, L As Integer = If(t = 1, 86, 100)
        If light Then
            Dim map As Integer() = If(t = 1, {13, 13, 3, 20, 50, 1, 21, 83, 3, 24, 89, 4, 28, 96, 5, 33, 111, 1, 34, 58, 25, 59, 112, 2},
                                             {13, 13, 3, 20, 50, 1, 21, 83, 13, 34, 103, 4, 38, 58, 25, 63, 120, 4})
            For i As Integer = 0 To map.Length - 1 Step 3
                Put(n, map(i + 1), Slice(w, map(i), map(i + 2)))
            Next
        Else
            Put(n, 0, Slice(w, 0, L)) : Put(n, L + 3, Slice(w, L + 1))
            Dim own As Integer() = If(t = 1, {9, 4, 16, 4, 101, 2}, {9, 4, 16, 4, 96, 4, 110, 2})
            For i As Integer = 0 To own.Length - 1 Step 2
                Put(n, own(i), Slice(r, own(i), own(i + 1)))
            Next
        End If
        Dim c As Integer = (r(L) + r(L + 1) * 256 + 1) And &HFFFF
        n(L) = CByte(c And &HFF) : n(L + 1) = CByte(c >> 8)
        Return n
    End Function

    ''' <summary>Boiler (FrmCaldaiaL1) 44 [0][matr][Ind1][3][Ind2][alarm configuration 46] goes into
    ''' its status at 39-84; [1][matr][Ind1][3][Ind2][function][manual set point] at 37-38.</summary>
    Private Sub BoilerState(p As Byte())
        If p(0) = 0 Then Merge("9/" & p(8) & "/" & p(10), Slice(p, 11, 46), 39)
        If p(0) = 1 Then Merge("9/" & p(8) & "/" & p(10), Slice(p, 11, 2), 37)
    End Sub

    ''' <summary>Command 9 [matr][Ind1][Ind2][kind][index 2]: live status (kind 0) with the clock at
    ''' 3-8; stored records (kind 1, 2) are none, FF dates end the list.</summary>
    Private Function Status(p As Byte()) As List(Of Byte())
        Dim i1 As Byte = p(7), i2 As Byte = p(8), kind As Byte = If(p.Length > 9, p(9), CByte(0))
        Dim u As Unit = Find(i1, i2)
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        Dim live As Boolean = kind = 0 OrElse IsNew(u.Type)
        Dim m As Byte() = If(live, Fit(Img("9/" & i1 & "/" & i2), 163), New Byte(162) {})
        m(0) = i1 : m(1) = u.Type
        If live AndAlso u.Type = 1 Then         ' the unit's own settings as its configuration has them (FrmContabilizzazione.StateView.vb)
            Dim c As Byte() = UnitCfg(u)
            m(69) = CByte((m(69) And &HE5) Or (c(111) And &H18) Or If(c(94) + c(95) * 256 = 623, 2, 0)) : m(70) = c(96)
        ElseIf live AndAlso u.Type = 2 Then     ' (FrmClima.StateView.vb)
            Dim c As Byte() = UnitCfg(u)
            m(78) = CByte((m(78) And &HE7) Or (c(84) And &H18)) : m(79) = c(89)
        End If
        If u.Type <> 1 AndAlso u.Type <> 2 Then
            m(2) = i2
            If live Then Put(m, 3, Clock()) Else Put(m, 3, {&HFF, &HFF, &HFF, &HFF, &HFF, &HFF})
        End If
        Return One(9, m)
    End Function

    ''' <summary>Kronos thermostat: 15 writes [matr][Addr][1][fields from 9], 54 [matr][Addr] reads
    ''' 52 bytes with the address at 0.</summary>
    Private Function Kronos(cmd As Byte, p As Byte()) As List(Of Byte())
        Dim a As Byte = p(7)
        If a <> 0 AndAlso Find(a, 0) Is Nothing Then Return Fail(2)
        If cmd = 15 Then Merge("54/" & a, p) : Return Ack(15)
        Dim m As Byte() = Fit(Img("54/" & a), 52)
        Array.Clear(m, 0, 7)
        m(0) = a : m(7) = a : m(8) = 1
        Return One(54, m)
    End Function

    ''' <summary>42 [matr][Ind1][Ind2][block][data] / 43 reads it. Block 0: [setting][year month day
    ''' hour minute second][season dates]; the clock runs on from what was set.</summary>
    Private Function Schedule(cmd As Byte, p As Byte()) As List(Of Byte())
        Dim i1 As Byte = p(7), i2 As Byte = p(8), b As Byte = p(9)
        If Find(i1, i2) Is Nothing Then Return Fail(2)
        Dim key As String = "42/" & i1 & "/" & i2 & "/" & b
        If cmd = 42 Then
            Dim d As Byte() = Slice(p, 10)
            If b = 0 AndAlso d.Length >= 7 Then SetClock(d(1), d(2), d(3), d(4), d(5), d(6))
            Merge(key, d)
            Return Ack(42)
        End If
        Dim m As Byte() = Fit(Img(key), If(b = 0, 15, 84))
        If b = 0 Then Put(m, 1, Clock())
        Return One(43, m)
    End Function

#End Region

#Region "Bus: registration, level-2 lists, general read, texts"

    ''' <summary>Command 8: [matr][serial](FF FF) loads a slot, [matr] alone starts the scan,
    ''' [matr][serial][address][0] puts the unit in the master's list at that address (answer: its
    ''' type, 0 if none answers), …[1] takes that address out of the list (answer: the address;
    ''' FrmBririzo.EliminaSelBoard.vb ELIMINA SEL., and FrmBririzo.ReadLiv2InviaSel.vb after a KO).</summary>
    Private Function Register(p As Byte()) As List(Of Byte())
        If p.Length = 7 Then
            If Loading IsNot Nothing Then
                Scan = Loading : Loading = Nothing
                For k As Integer = 1 To Scan.Count
                    Dim u As Unit = FindWire(Scan(k - 1))
                    If u IsNot Nothing AndAlso u IsNot Self Then MoveTo(u, CByte(k))
                Next
            End If
            Return Ack(8)
        End If
        Dim w As Byte() = Slice(p, 7, 7)
        If p.Length = 14 OrElse (p.Length >= 16 AndAlso p(14) = &HFF AndAlso p(15) = &HFF) Then
            If Loading Is Nothing Then Loading = New List(Of Byte())
            Loading.Add(w)
            Return Ack(8)
        End If
        Dim f As Unit = FindWire(w), a As Byte = p(14)
        If p(15) = 0 AndAlso (f Is Nothing OrElse f.Silent) Then Return One(8, {0, 0})
        If a > 0 Then
            Scan = Listed()
            Do While Scan.Count < a
                Scan.Add(New Byte(6) {})
            Loop
            Scan(a - 1) = If(p(15) = 0, w, New Byte(6) {})
            Do While Scan.Count > 0 AndAlso Scan.Last.All(Function(x) x = 0)
                Scan.RemoveAt(Scan.Count - 1)
            Loop
        End If
        If p(15) <> 0 Then Return One(8, {a, 0})
        If f IsNot Self AndAlso f.Type <> 5 Then MoveTo(f, a)
        Return One(8, {f.Type, 0})
    End Function

    Private Sub MoveTo(u As Unit, a As Byte)
        If Level2 Then u.Ind1 = 0 : u.Ind2 = a Else u.Ind1 = a : u.Ind2 = 0
    End Sub

    ''' <summary>Command 6 (packaged): one 23-byte frame per slot [matr][serial][slot][type][SMS].</summary>
    Private Function Registration() As List(Of Byte())
        Dim slots As List(Of Byte()) = Listed()
        Dim r As New List(Of Byte())
        For k As Integer = 1 To slots.Count
            Dim u As Unit = FindWire(slots(k - 1))
            r.Add(Pad(Matricola, 7).Concat(slots(k - 1)).Concat({CByte(k), If(u Is Nothing OrElse u.Silent, CByte(0), u.Type)}).
                  Concat(If(u Is Nothing, New Byte(6) {}, Slice(Texts(u), 30, 7))).ToArray)
        Next
        Return r
    End Function

    ''' <summary>The master's list: that of the last scan or 8 edit, else the units as they are addressed.</summary>
    Private Function Listed() As List(Of Byte())
        Dim slots As List(Of Byte()) = Scan
        If slots Is Nothing Then
            slots = New List(Of Byte())
            Dim top As Integer = Units.Where(Function(u) u IsNot Self AndAlso If(Level2, u.Ind1 = 0, u.Ind2 = 0)).
                Select(Function(u) CInt(If(Level2, u.Ind2, u.Ind1))).DefaultIfEmpty(0).Max
            For k As Integer = 1 To top
                Dim u As Unit = If(Level2, Find(0, CByte(k)), Find(CByte(k), 0))
                slots.Add(If(u Is Nothing, New Byte(6) {}, u.Wire))
            Next
        End If
        Return slots
    End Function

    ''' <summary>38 [matr][boiler serial][Ind1][15 serials] sets the level-2 list of a boiler; 39 [Ind1]
    ''' reads it: exactly 150 bytes [matr][boiler serial][Ind1] + 15 × [serial][slot][type].</summary>
    Private Function Level2List(cmd As Byte, p As Byte()) As List(Of Byte())
        If cmd = 38 Then
            Dim list As Byte() = Slice(p, 15, 105)
            Images("39/" & p(14)) = list
            For k As Integer = 1 To 15
                Dim u As Unit = FindWire(Slice(list, (k - 1) * 7, 7))
                If u IsNot Nothing AndAlso u IsNot Self AndAlso u.Ind2 <> 0 Then u.Ind1 = p(14) : u.Ind2 = CByte(k)
            Next
            Return Ack(38)
        End If
        Dim j As Byte = p(0), boiler As Unit = Find(j, 0), lst As Byte() = Img("39/" & j)
        Dim r As New List(Of Byte)(Pad(Matricola, 7))
        r.AddRange(If(boiler Is Nothing, New Byte(6) {}, boiler.Wire)) : r.Add(j)
        For k As Integer = 1 To 15
            Dim w As Byte() = If(lst Is Nothing, Nothing, Slice(lst, (k - 1) * 7, 7))
            Dim u As Unit = If(lst Is Nothing, Find(j, CByte(k)), FindWire(w))
            If w Is Nothing Then w = If(u Is Nothing, New Byte(6) {}, u.Wire)
            r.AddRange(w) : r.Add(CByte(k)) : r.Add(If(u Is Nothing OrElse u.Silent, CByte(0), u.Type))
        Next
        Return One(39, r.ToArray)
    End Function

    ''' <summary>65-byte general record: [address][serial][type][schema][FW 2][Kronos FW 2][meter 4]
    ''' [location 15][tenant 15][SMS 7][alarm 55,56,58,59][T 57][alarm mask 60].</summary>
    Private Function GeneralRec(u As Unit) As Byte()
        Dim m(64) As Byte
        m(0) = If(u.Ind1 > 0, u.Ind1, u.Ind2) : Put(m, 1, u.Wire) : m(8) = u.Type
        m(10) = u.Fw1 : m(11) = u.Fw2 : m(57) = u.FwT
        Put(m, 18, Texts(u))
        Dim al As Byte() = BitConverter.GetBytes(u.Alarm)
        m(55) = al(0) : m(56) = al(1) : m(58) = al(2) : m(59) = al(3) : m(60) = 1
        Return m
    End Function

    ''' <summary>Command 37: empty payload → packaged, one record per level-1 unit (a silent one as
    ''' error 2 with its address at byte 3); [a][b] → that unit, 71 bytes [a][b][record from 1]
    ''' (only [a][b] when no unit answers).</summary>
    Private Function General(p As Byte()) As List(Of Byte())
        If p.Length >= 2 Then
            Dim u As Unit = If(Find(p(0), p(1)), Find(p(1), 0))
            If u Is Nothing OrElse u.Silent Then Return One(37, {p(0), p(1)})
            Return One(37, Fit(New Byte() {p(0), p(1)}.Concat(Slice(GeneralRec(u), 1)).ToArray, 71))
        End If
        Dim r As New List(Of Byte())
        For Each u As Unit In Units.Where(Function(x) x.Ind1 > 0 AndAlso x.Ind2 = 0).OrderBy(Function(x) x.Ind1)
            r.Add(If(u.Silent, Frames.ErrorFrame(2, 0, u.Ind1), Frames.Build(37, GeneralRec(u))))
        Next
        r.Add(Frames.Build(37, Nothing))
        Return r
    End Function

    ''' <summary>45 [matr][IndAcc|Ind][Ind|0][0][location 15][tenant 15][SMS 7] writes a unit's texts
    ''' (types 1, 2, 5 keep them in their configuration, 10 bytes 20-49 and 51-57); the short form
    ''' [matr][Ind1][Ind2][kind] resets its counters/alarms.</summary>
    Private Function UnitText(p As Byte()) As List(Of Byte())
        Dim u As Unit = If(Find(p(7), p(8)), If(p.Length >= 47, Find(p(8), 0), Nothing))
        If u Is Nothing Then Return Fail(2)
        If p.Length < 47 Then
            u.Alarm = 0
        ElseIf u.Type = 1 OrElse u.Type = 2 OrElse u.Type = 5 Then
            Put(UnitCfg(u), 20, Slice(p, 10, 30)) : Put(UnitCfg(u), 51, Slice(p, 40, 7))
        Else
            Images("45/" & u.Ind1 & "/" & u.Ind2) = Slice(p, 10, 37)
        End If
        Return Ack(45)
    End Function

    ''' <summary>A unit's location 15, tenant 15 and SMS code 7 (as 45 writes them).</summary>
    Private Function Texts(u As Unit) As Byte()
        If u.Type = 1 OrElse u.Type = 2 OrElse u.Type = 5 Then Return Slice(UnitCfg(u), 20, 30).Concat(Slice(UnitCfg(u), 51, 7)).ToArray
        Return If(Img("45/" & u.Ind1 & "/" & u.Ind2), New Byte(29) {}.Concat(Pad(u.Sms, 7)).ToArray)
    End Function

#End Region

#Region "Parameters, Modbus map, blocks, snapshots"

    ''' <summary>64 [0][Ind1][Ind2][type][block][param] (and 65 of that length) reads a parameter:
    ''' [valid 0x80][Ind1][Ind2][type][value lo][value hi]. 65 [0][Ind1][Ind2][type] + records
    ''' [format][block][param][value of format bytes, 0 = 1] writes: each value is kept by its block
    ''' and parameter and goes into the block image at its table position (block 100, the commands,
    ''' has none).</summary>
    Private Function Param(cmd As Byte, p As Byte()) As List(Of Byte())
        Dim i1 As Byte = p(1), i2 As Byte = p(2)
        Dim u As Unit = Find(i1, i2)
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        Dim key As String = "par/" & i1 & "/" & i2 & "/"
        If cmd = 65 AndAlso p.Length > 6 Then
            Dim k As Integer = 4, t As Integer() = Nothing
            Do While k + 3 < p.Length
                Dim n As Integer = Math.Max(1, CInt(p(k))), value As Byte() = Slice(p, k + 3, n)
                Images(key & p(k + 1) & "/" & p(k + 2)) = value
                If Table.TryGetValue(u.Type & "/" & p(k + 1) & "/" & p(k + 2), t) Then Merge("69/" & i1 & "/" & i2 & "/" & p(k + 1), Slice(value, 0, t(1)), t(0))
                k += 3 + n
            Loop
            Return Ack(65)
        End If
        Dim v As Byte() = Fit(Img(key & p(4) & "/" & p(5)), 2)
        Return One(cmd, {&H80, i1, i2, p(3), v(0), v(1)})
    End Function

    ''' <summary>66 [op][matr][unit][type][M-name 7][block][param][…]: op 0 reads the block (0 = all),
    ''' packaged 12-byte records [block][param][var 2][min 2][max 2][value 4],
    ''' 1 writes var/min/max, 3 writes the value, 2 clears the block, 4 clears the map.</summary>
    Private Function Modbus(p As Byte()) As List(Of Byte())
        If p(0) = 4 Then
            For Each k As String In Images.Keys.Where(Function(x) x.StartsWith("66/")).ToList
                Images.Remove(k)
            Next
            Return Ack(66)
        End If
        Dim pre As String = "66/" & p(8) & "/", blk As Byte = p(17)
        Select Case p(0)
            Case 0
                Dim recs As New List(Of Byte())
                For Each k As String In Images.Keys.Where(Function(x) x.StartsWith(pre)).OrderBy(Function(x) CInt(x.Split("/"c)(2)) * 256 + CInt(x.Split("/"c)(3)))
                    Dim b As Byte = CByte(k.Split("/"c)(2)), prm As Byte = CByte(k.Split("/"c)(3))
                    If blk <> 0 AndAlso b <> blk Then Continue For
                    recs.Add({b, prm}.Concat(Images(k)).ToArray)
                Next
                Return Pack(66, recs)
            Case 1, 3
                Dim key As String = pre & blk & "/" & p(18)
                Dim e As Byte() = If(Img(key), New Byte() {0, 0, 0, 0, 0, 0, &HFF, &HFF, &HFF, &HFF})
                If p(0) = 1 Then Put(e, 0, Slice(p, 19, 6)) Else Put(e, 6, Fit(Slice(p, 19), 4).Take(4).ToArray)
                Images(key) = e
            Case 2
                For Each k As String In Images.Keys.Where(Function(x) x.StartsWith(pre & blk & "/")).ToList
                    Images.Remove(k)
                Next
            Case Else
                Return Fail(4)
        End Select
        Return Ack(66)
    End Function

    ''' <summary>70 [matr][Ind1][Ind2][block][data] writes a parameter block; 69 [matr][Ind1][Ind2]
    ''' [64-bit mask] reads, packaged, one [matr][Ind1][type][Ind2][block][data] per mask bit, the
    ''' data at the block's length in the parameter table (128 bytes for a block it lacks).</summary>
    Private Function Blocks(cmd As Byte, p As Byte()) As List(Of Byte())
        Dim i1 As Byte = p(7), i2 As Byte = p(8)
        Dim u As Unit = Find(i1, i2)
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        Dim key As String = "69/" & i1 & "/" & i2 & "/"
        If cmd = 70 Then Merge(key & p(9), Slice(p, 10)) : Return Ack(70)
        Dim mask As ULong = BitConverter.ToUInt64(Fit(Slice(p, 9), 8), 0)
        Dim recs As New List(Of Byte())
        For b As Integer = 1 To 64
            If ((mask >> (b - 1)) And 1UL) = 0 Then Continue For
            Dim n As Integer
            Dim data As Byte() = If(BlockLen.TryGetValue(u.Type & "/" & b, n), Slice(Fit(Img(key & b), n), 0, n), Fit(Img(key & b), 128))
            recs.Add(Pad(Matricola, 7).Concat({i1, u.Type, i2, CByte(b)}).Concat(data).ToArray)
        Next
        Return Pack(69, recs)
    End Function

    ''' <summary>74 [matr][Ind1][Ind2][0][index] → the unit's snapshot of that index (board.xml):
    ''' [matr][Ind1][type][Ind2][yy mm dd hh mi ss][AL 8][AM 4], year FF past the last; sub 1 →
    ''' packaged [block][block data] of that snapshot.</summary>
    Private Function Snapshot(p As Byte()) As List(Of Byte())
        Dim u As Unit = Find(p(7), p(8))
        If u Is Nothing OrElse u.Silent Then Return Fail(2)
        Dim mine As List(Of Snap) = Snaps.Where(Function(x) x.Ind1 = p(7) AndAlso x.Ind2 = p(8)).ToList
        Dim s As Snap = If(p(10) < mine.Count, mine(p(10)), Nothing)
        If p(9) <> 0 Then Return Pack(74, If(s Is Nothing, New List(Of Byte()), s.Blocks))
        Return One(74, Pad(Matricola, 7).Concat({p(7), u.Type, p(8)}).Concat(If(s Is Nothing, {CByte(&HFF)}, s.Head)).ToArray)
    End Function

#End Region

#Region "Firmware"

    ''' <summary>Pages [page lo][page hi][data] from 1; the closing frame [0][0](+ address mask)
    ''' checks the .dat header, updates the firmware version from the image name (16 the board,
    ''' 17 the units of the mask) and queues the masked units, not the board, for the distribution.</summary>
    Private Function Firmware(cmd As Byte, p As Byte()) As List(Of Byte())
        If cmd <> PagesCmd Then Pages.Clear() : PagesCmd = cmd
        Dim page As Integer = p(0) + p(1) * 256
        If page > 0 Then Pages(page) = Slice(p, 2) : Return Ack(cmd)
        Dim body As New List(Of Byte)
        For k As Integer = 1 To Pages.Count
            If Not Pages.ContainsKey(k) Then Pages.Clear() : Return Fail(4)
            body.AddRange(Pages(k))
        Next
        Pages.Clear()
        Dim name As String = Nothing
        If cmd <> 52 AndAlso Not CheckDat(body.ToArray, name) Then Return Fail(4)
        Dim targets As New List(Of Byte)
        For i As Integer = 2 To p.Length - 1
            For j As Integer = 0 To 7
                If (p(i) And (1 << j)) = 0 Then Continue For
                Dim a As Integer = (i - 2) * 8 + j + 1                    ' bit n-1: unit n
                If a = 16 AndAlso Addressed(16) Is Nothing Then a = 0     ' bit 7 of byte 1: the board
                If a < 256 AndAlso Addressed(CByte(a)) IsNot Nothing Then targets.Add(CByte(a))
            Next
        Next
        If cmd = 16 Then SetFwFromName(Self, name)
        If cmd = 17 Then
            For Each a As Byte In If(p.Length = 2, New List(Of Byte) From {0}, targets)
                SetFwFromName(Addressed(a), name)
            Next
        End If
        For Each a As Byte In targets
            If a > 0 Then Distrib.Enqueue(a)      ' the board's own update follows its units' and is not reported
        Next
        Return Ack(cmd)
    End Function

    Private Function Addressed(a As Byte) As Unit
        If a = 0 Then Return Self
        Return If(Level2, Find(0, a), Find(a, 0))
    End Function

    ''' <summary>.dat header: name 0-15, body length 16-19; byte 24 = 1 (S-record image): 32-bit
    ''' sum of 16-bit words at 20, else 16-bit byte sum at 20.</summary>
    Private Shared Function CheckDat(b As Byte(), ByRef name As String) As Boolean
        If b.Length < 32 Then Return False
        Dim len As Long = BitConverter.ToUInt32(b, 16), sum As ULong = 0
        If len > b.Length - 32 Then Return False
        If b(24) = 1 Then
            If len Mod 2 <> 0 Then Return False
            For i As Long = 32 To 31 + len Step 2
                sum += b(i) + b(i + 1) * 256UL
            Next
            If (sum And &HFFFFFFFFUL) <> BitConverter.ToUInt32(b, 20) Then Return False
        Else
            For i As Long = 32 To 31 + len
                sum += b(i)
            Next
            If (sum And &HFFFFUL) <> BitConverter.ToUInt16(b, 20) Then Return False
        End If
        name = Text.Encoding.ASCII.GetString(b, 0, 16)
        Return True
    End Function

    ''' <summary>Name characters 9 and 10 are major and minor, 12-13 the release, "_Tn" the test
    ''' number (as FormatFW reads a firmware name).</summary>
    Private Shared Sub SetFwFromName(u As Unit, name As String)
        Dim n As String = If(name, "").TrimEnd
        If u Is Nothing OrElse n.Length < 11 OrElse Not Char.IsDigit(n(9)) OrElse Not Char.IsDigit(n(10)) Then Return
        Dim s As String = n(9) & "." & n(10)
        If n.Length > 13 AndAlso IsNumeric(n.Substring(12, 2)) Then s &= "." & Val(n.Substring(12, 2))
        If n.Contains("_T") Then s &= " T" & Val(n.Substring(n.IndexOf("_T") + 2))
        SetFw(u, s)
    End Sub

#End Region

End Class
