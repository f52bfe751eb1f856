Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The links (USB, GSM modem, internet socket), the direct connection, the serial monitor and the
''' firmware upload, through the program's own SendCommand against the stand-in board (the run
''' needs the board's environment: eval "$(stubs/board.sh --run DIR)"); the frame checks against a
''' socket that answers each request with the bytes the test gives it.
''' </summary>
Public Class CommTests

    Private Const Matr As String = "1234567", Inst As String = "I000201", Mst As String = "M000201"

    Public Sub New()
        TestEnv.InitFolders()
        OnUi(Sub()
                 CONN_DIR = False : FirstAccess = False : DCD = False : STOP_FW = False
                 SP.BaudRate = 19200 : SP.DtrEnable = True : SP.RtsEnable = True      ' as Form1_Load sets the port
                 Frm.Form1.DatabaseDataSet.TabAnagraficaMaster.Clear()
             End Sub)
    End Sub

#Region "Stand-in board, plant"

    ''' <summary>A boiler master whose own unit (address 0,0) is of the given type.</summary>
    Private Shared Function Board(Optional ByVal device As Integer = 3, Optional ByVal password As String = "") As String
        Return "<board matricola=""" & Matr & """ masterType=""2"" device=""" & device & """ fw=""2.1.5"" password=""" & password &
            """ idMaster=""" & Mst & """ idInst=""" & Inst & """ />"
    End Function

    ''' <summary>A plant file holding the board as master and its unit at 0,0 (type 3), as Form1's current plant.</summary>
    Private Shared Function PlantFile(ByVal link As String, ByVal password As String) As String
        Dim name = TestEnv.NewPlantFile(Inst, Mst)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(name))
                 Frm.Form1.TabInstallazioneTableAdapter.Insert(Inst, Mst)
                 Dim am As New DatabaseDataSet.TabAnagraficaMasterDataTable
                 Dim r = am.NewRow()
                 For Each c As DataColumn In am.Columns
                     r(c) = If(c.DataType Is GetType(String), "", 0)
                 Next
                 r("IDMaster") = Mst : r("TipoMaster") = 2 : r("Matricola") = Matr : r("Comunicazione") = link : r("Password") = password
                 am.Rows.Add(r)
                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(am)
                 Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 0, 3, Matr, "", "", "")
                 Assert.True(Functions.ConnectDB(name))
             End Sub)
        Return name
    End Function

    ''' <summary>A new plant through File → Nuovo impianto, its record filled in and saved.</summary>
    Private Shared Sub NewPlant(ByVal fill As Action(Of FrmInstallazione))
        OnUi(Sub()
                 Frm.FrmNewInst.Show()
                 Frm.FrmNewInst.TB1.Text = Inst
                 Frm.FrmNewInst.TB2.Text = Mst
                 Frm.FrmNewInst.ButtonOK.PerformClick()
             End Sub)
        Assert.True(WaitFor(Function() IsOpen("FrmInstallazione")))
        OnUi(Sub()
                 Dim f = Frm.FrmInstallazione
                 f.DUD1.SelectedIndex = 1                              ' boiler master
                 Type(f.TB_Data, "14/12/2026")
                 fill(f)
                 f.ButtonSalva.PerformClick()
                 Assert.False(f.ButtonSalva.Enabled)
             End Sub)
    End Sub

    Private Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Shared Sub CloseAll(ParamArray names As String())
        OnUi(Sub()
                 For Each n In names
                     If IsOpen(n) Then Application.OpenForms(n).Dispose()
                 Next
                 CONN_DIR = False : DCD = False
                 Frm.Form1.TimerConnDir.Enabled = False          ' a failed direct-connection test leaves it watching
                 SP.Close()
             End Sub)
    End Sub

    Private Shared Function Sql(ByVal query As String) As Object
        Using c As New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & Path.Combine(VarGlobal.DirDB, Inst & "_" & Mst & ".sdf"))
            c.Open()
            Return New System.Data.SqlServerCe.SqlCeCommand With {.Connection = c, .CommandText = query}.ExecuteScalar
        End Using
    End Function

    ''' <summary>The board's firmware version as the master data (35/1) report it, bytes 25-26.</summary>
    Private Shared Function BoardFw() As String
        Return OnUi(Function()
                        DatiTX.Add(1)
                        Assert.True(SendCommand(0, 35), ERROR_CODE)
                        Return Hex(DatiRX(0)(25)) & "." & DatiRX(0)(26)
                    End Function)
    End Function

    Private Shared Sub OpenUsb()
        OnUi(Sub()
                 SP.PortName = GetUSB("ICI")
                 SP.Open()
                 Assert.True(SP.IsOpen, "USB port " & SP.PortName)
             End Sub)
    End Sub

#End Region

    ' Comunicazione diretta: the USB adapter from the registry, the switch probe, 22 (serial), 10
    ' (unit type 3), the plant file that holds the unit, the unit's window; stopping the board
    ' (unplugging) closes the window and offers the connection again.
    <Fact>
    Public Sub DirectConnection_OpensTheUnitWindowAndUnpluggingClosesIt()
        PlantFile("USB", "")
        OnUi(Sub() Functions.DisConnectDB())
        StartBoard(Board(3))
        Try
            Dim done = PostUi(Sub() Frm.Form1.mnuComDir.PerformClick())
            AnswerMessageBox(DialogResult.OK)                    ' connect the board to the USB port
            Assert.True(WaitFor(Function() done() AndAlso IsOpen("FrmCaldaiaL1") AndAlso Frm.Form1.TimerConnDir.Enabled, 20))   ' connected, watching the adapter
            OnUi(Sub()
                     Assert.True(CONN_DIR)
                     Assert.True(DB_Exist)
                     Assert.Equal(Matr, MATRICOLA_MASTER)
                 End Sub)
            BoardSh("stop")
            Assert.NotNull(AnswerMessageBox(DialogResult.Cancel, 10))
            Assert.True(WaitFor(Function() Not IsOpen("FrmCaldaiaL1") AndAlso Not CONN_DIR AndAlso Frm.Form1.mnuComDir.Enabled))
        Finally
            CloseAll("FrmCaldaiaL1")
        End Try
    End Sub

    ' GSM: Connetti finds the modem (FTSER2K), checks it and the SIM; the GSM window dials (ATD,
    ' CONNECT, carrier); Leggi logs in with the stored password and reads the master over the
    ' call; Riaggancia drops DTR and the carrier goes.
    <Fact>
    Public Sub Gsm_ConnettiDialsReadsOverTheCallAndHangsUp()
        StartBoard(Board(3, "pwd1234"), "--modem --no-usb")
        Try
            NewPlant(Sub(f)
                         f.RB_GSM.Checked = True
                         Type(f.TB14, "3331234567")
                         Type(f.TextBox1, "pwd1234")
                     End Sub)
            PostUi(Sub() Frm.FrmInstallazione.ButtonConnetti.PerformClick())
            Assert.True(WaitFor(Function() IsOpen("FrmGSM") AndAlso Frm.FrmGSM.Visible, 10))
            OnUi(Sub() Frm.FrmGSM.ButtonChiama.PerformClick())
            Assert.True(OnUi(Function() DCD AndAlso Frm.FrmInstallazione.ButtonLeggi.Enabled))
            PostUi(Sub() Frm.FrmInstallazione.ButtonLeggi.PerformClick())
            Assert.True(WaitFor(Function() Not NoClose AndAlso Frm.FrmInstallazione.PanelButtons.Enabled, 20))
            Assert.Equal(Matr & " 2.1.5", CStr(Sql("SELECT Matricola || ' ' || FW FROM TabAnagraficaMaster")))
            OnUi(Sub() Frm.FrmGSM.ButtonRiaggancia.PerformClick())
            Assert.True(WaitFor(Function() Not DCD AndAlso Not Frm.FrmInstallazione.ButtonLeggi.Enabled, 5))
        Finally
            CloseAll("FrmGSM", "FrmInstallazione")
        End Try
    End Sub

    ' Internet: without a licence key the connect button stays off, and the server refuses the
    ' board request (56). Behind that gate, on a socket opened as ConnectServer opens it, the
    ' commands run over TCP and DisConnectBoard (57) ends the session.
    <Fact>
    Public Sub Internet_ConnectStaysClosedWithoutKey_CommandsRunOverTheSocket()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        StartBoard(Board(3, "pwd1234"), "--no-usb --tcp " & port)
        Try
            NewPlant(Sub(f)
                         f.RB_Internet.Checked = True
                         Type(f.TextBox6, "127.0.0.1")
                         Type(f.TextBox7, CStr(port))
                         Type(f.TextBox1, "pwd1234")
                     End Sub)
            OnUi(Sub()
                     Assert.False(Frm.FrmInstallazione.ButtonConnetti.Enabled)
                     Assert.True(ConnectServer())
                     Assert.Equal(2, CInt(ConnectBoard()))            ' licence code not correct
                     Assert.False(InternetConnected)
                     Assert.True(ConnectServer())
                     InternetConnected = True
                     FirstAccess = True
                     Assert.True(SendCommand(0, 22), ERROR_CODE)       ' after the login (49)
                     Assert.Equal(Matr, VettByte_to_String(DatiRX(0), 0, 7))
                     DisConnectBoard()
                     Assert.False(InternetConnected)
                 End Sub)
        Finally
            OnUi(Sub() DisConnectBoard())
            CloseAll("FrmInstallazione")
        End Try
    End Sub

    ' The serial monitor shows each frame sent (black) and received (red) as hex bytes.
    <Fact>
    Public Sub SerialView_ShowsTheFramesSentAndReceived()
        StartBoard(Board())
        Try
            OpenUsb()
            OnUi(Sub()
                     CONN_DIR = True
                     Frm.Form1.mnuSerial.PerformClick()
                     Assert.True(SendCommand(0, 22), ERROR_CODE)
                     Dim t = Frm.FrmSerialView.RichTextBox1
                     Assert.Contains("--> 01  02  00  00  16  16  00  04", t.Text)
                     Dim i = t.Text.IndexOf("<-- 01  09  00  00  16  31  32  33  34  35  36  37  82  01  04")
                     Assert.True(i >= 0, t.Text)
                     t.Select(i + 4, 2)
                     Assert.Equal(Color.Red.ToArgb, t.SelectionColor.ToArgb)
                     Frm.FrmSerialView.Close()
                     Assert.False(TrollOpen)
                 End Sub)
        Finally
            CloseAll("FrmSerialView")
        End Try
    End Sub

#Region "Firmware"

    Private Shared Function Ascii(ByVal s As String) As Byte()
        Return s.Select(Function(c) CByte(AscW(c))).ToArray
    End Function

    ''' <summary>An S-record image: product type 0x80 at 0x803, version/revision at 0x4006, and 16 bytes in 64 KiB block 1.</summary>
    Private Shared Function SrecImage(Optional ByVal product As Byte = &H80) As List(Of String)
        Dim d = Enumerable.Range(0, 16).Select(Function(x) CByte(x + 1)).ToArray
        Dim p = d.ToArray : p(3) = product
        Dim v = d.ToArray : v(6) = &H42 : v(7) = 0 : v(8) = 1
        Return New List(Of String) From {Rec(0, 0, Ascii("FW0766AB")), Rec(1, &H800, p), Rec(1, &H4000, v), Rec(2, &H10000, d), Rec(9, 0, {})}
    End Function

    ''' <summary>An .MHX image: S0 with the firmware name, n S2 records of 16 bytes from addr, S8.</summary>
    Private Shared Function Mhx(ByVal name As String, ByVal addr As Integer, ByVal n As Integer) As String
        Dim f = Path.Combine(TestEnv.Root, name.Substring(0, 8) & ".MHX")
        File.WriteAllLines(f, {Rec(0, 0, Ascii(name))}.Concat(Enumerable.Range(0, n).Select(
            Function(k) Rec(2, addr + 16 * k, Enumerable.Range(0, 16).Select(Function(x) CByte((k + x) And &HFF))))).Concat({Rec(8, 0, {})}))
        Return f
    End Function

    ' Firmware: an .SREC made into the .dat by CreaFileDat2 goes to the board itself (16), an .MHX
    ' made by CreaFileDat to the units of the mask (17): the board checks each image and takes its
    ' version from the name. "Interrompi invio firmware" stops a send between pages; the progress
    ' bar shows the pages while they go.
    <Fact>
    Public Sub Firmware_SrecAndMhxAreConvertedSentAndStopped()
        StartBoard(Board())
        Dim pb As MyPB = Nothing
        Try
            OpenUsb()
            OnUi(Sub()
                     CONN_DIR = True
                     pb = New MyPB
                 End Sub)
            Dim srec = Path.Combine(TestEnv.Root, "FW0766AB_31.SREC")
            File.WriteAllLines(srec, SrecImage())
            OnUi(Sub()
                     Assert.True(CreaFileDat2(srec))
                     Assert.True(SendFW(srec, 16, Nothing, pb), ERROR_CODE)
                     Assert.Empty(Directory.GetFiles(DirTemp))
                 End Sub)
            Assert.Equal("31.0", BoardFw())
            Dim small = Mhx("FW0598AB_42", &HF0000, 64)
            Dim smallDat As Byte() = Nothing
            OnUi(Sub()
                     CreaFileDat(small)
                     Assert.False(WrongFW)
                     smallDat = File.ReadAllBytes(Path.Combine(DirTemp, "FW0598AB.dat"))
                     Assert.True(SendFW(small, 17, {0, &H80}, pb), ERROR_CODE)
                     Assert.Empty(Directory.GetFiles(DirTemp))               ' the .dat and the copy of the .MHX
                 End Sub)
            Assert.True(WaitFor(Function() BoardReady()))            ' the image handed on to the units
            Assert.Equal("42.0", BoardFw())
            Dim big = Mhx("FW0598AB_53", &H80000, 4096)
            OnUi(Sub() CreaFileDat(big))
            Dim ok As Boolean = True
            Dim done = PostUi(Sub() ok = SendFW(big, 17, {0, &H80}, pb))
            Assert.True(WaitFor(Function() pb.Visible AndAlso pb.Value > 2 AndAlso pb.Value < pb.Maximum))
            OnUi(Sub() Frm.Form1.SmnuStopFW.PerformClick())
            Assert.True(WaitFor(done, 20))
            Assert.False(ok)
            Assert.False(pb.Visible)
            Assert.Equal("42.0", BoardFw())
            OnUi(Sub()
                     CreaFileDat(big)                                        ' a larger .dat left unsent under the same name
                     CreaFileDat(Mhx("FW0598AB_42", &HF0000, 64))
                     Assert.Equal(smallDat, File.ReadAllBytes(Path.Combine(DirTemp, "FW0598AB.dat")))
                 End Sub)
            File.WriteAllLines(small, File.ReadAllLines(small).Skip(1))    ' no S0 record first: refused
            Dim conv = PostUi(Sub() CreaFileDat(small))
            AnswerMessageBox(DialogResult.OK)
            Assert.True(WaitFor(conv))
            Assert.True(OnUi(Function() WrongFW))
        Finally
            CloseAll()
        End Try
    End Sub

    ' CreaFileDat2 takes S0 first, S7/S8/S9 last, S1-S3 between, each with its count and checksum,
    ' and a known product type at 0x803. The .dat: a 32-byte header (name 16, body length, 32-bit
    ' sum of the body's 16-bit words, 1 at 24), 136-byte records [address BE][type: 0x1C first of
    ' block 0, 1 first of another block, 0 next][0][length 0x80 BE][128 bytes] over each block's
    ' used range widened to 128 bytes, FF FF FF FF 0 0 0 0, FF up to a multiple of 512.
    <Fact>
    Public Sub Srec_RecordRulesAndDatLayout()
        Dim f = Path.Combine(TestEnv.Root, "FW0766AB.SREC")
        Dim make = Function(lines As List(Of String)) As Boolean
                       File.WriteAllLines(f, lines)
                       Return OnUi(Function() CreaFileDat2(f))
                   End Function
        Dim good = SrecImage()
        Assert.True(make({""}.Concat(good).ToList))
        Dim dat = File.ReadAllBytes(Path.Combine(VarGlobal.DirTemp, "FW0766AB.dat"))
        Dim body = 114 * 136 + 8                                  ' block 0: 0x800-0x407F, block 1: 0-0x7F
        Assert.Equal(0, dat.Length Mod 512)
        Assert.Equal("FW0766AB        ", System.Text.Encoding.ASCII.GetString(dat, 0, 16))
        Assert.Equal(CUInt(body), BitConverter.ToUInt32(dat, 16))
        Dim sum As ULong = 0
        For i = 32 To 31 + body Step 2
            sum += dat(i) + dat(i + 1) * 256UL
        Next
        Assert.Equal(CUInt(sum And &HFFFFFFFFUL), BitConverter.ToUInt32(dat, 20))
        Assert.Equal(1, CInt(dat(24)))
        Assert.Equal(New Byte() {0, 0, 8, 0, &H1C, 0, 0, &H80, 1, 2, 3, &H80}, dat.Skip(32).Take(12).ToArray)
        Assert.Equal(0, CInt(dat(32 + 136 + 4)))
        Assert.Equal(New Byte() {0, 0, 0, 0, 5}, dat.Skip(32 + 112 * 136 + 8).Take(5).ToArray)   ' 0x4000: the sum (no range listed: 0)
        Assert.Equal(New Byte() {0, 1, 0, 0, 1, 0, 0, &H80, 1}, dat.Skip(32 + 113 * 136).Take(9).ToArray)
        Assert.Equal(New Byte() {&HFF, &HFF, &HFF, &HFF, 0, 0, 0, 0, &HFF}, dat.Skip(32 + body - 8).Take(9).ToArray)
        Dim badCount = good.ToList : badCount(1) = "S114" & badCount(1).Substring(4)
        Dim badSum = good.ToList : badSum(2) = badSum(2).Substring(0, badSum(2).Length - 2) & "00"
        For Each bad In {good.Skip(1).ToList, good.Take(4).ToList, badCount, badSum, SrecImage(&H7F)}
            Assert.False(make(bad))
        Next
    End Sub

#End Region

#Region "Frame checks"

    Private Class Exchanged
        Public Ok As Boolean, Err As String, RX As List(Of Byte()), Requests As New List(Of Byte())
    End Class

    ''' <summary>A frame as the board sends it: SOH, length, address 0, command, data, 16-bit sum, EOT.</summary>
    Private Shared Function Fr(ByVal cmd As Byte, ParamArray data As Byte()) As Byte()
        Dim s = cmd + data.Sum(Function(x) CInt(x))
        Return New Byte() {1, CByte((data.Length + 2) And &HFF), CByte((data.Length + 2) >> 8), 0, cmd}.Concat(data).Concat({CByte(s And &HFF), CByte((s >> 8) And &HFF), 4}).ToArray
    End Function

    Private Shared Function ReadN(ByVal s As Socket, ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        Do While got < n
            Dim k = s.Receive(b, got, n - got, SocketFlags.None)
            If k = 0 Then Throw New IOException("closed")
            got += k
        Loop
        Return b
    End Function

    ''' <summary>
    ''' One SendCommand over the internet socket to a peer that answers its n-th request with
    ''' replies(n) (whole replies, several frames for a packaged one).
    ''' </summary>
    Private Shared Function Exchange(ByVal cmd As Byte, ByVal payload As Byte(), ByVal replies As Byte()(), Optional ByVal packages As Boolean = False, Optional ByVal checkMatr As Boolean = False) As Exchanged
        Dim x As New Exchanged
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim peer As New Thread(Sub()
                                   Using c = l.AcceptSocket()
                                       Try
                                           Do
                                               Dim h = ReadN(c, 3)
                                               Dim f = h.Concat(ReadN(c, h(1) + h(2) * 256 + 3)).ToArray
                                               If f(4) = 57 Then Continue Do
                                               SyncLock x.Requests
                                                   x.Requests.Add(f)
                                               End SyncLock
                                               If x.Requests.Count <= replies.Length Then c.Send(replies(x.Requests.Count - 1))
                                           Loop
                                       Catch
                                       End Try
                                   End Using
                               End Sub) With {.IsBackground = True}
        peer.Start()
        OnUi(Sub()
                 WinSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                 WinSocket.Connect(IPAddress.Loopback, CType(l.LocalEndpoint, IPEndPoint).Port)
                 InternetConnected = True
                 DatiTX.AddRange(payload)
                 x.Ok = SendCommand(0, cmd, packages, checkMatr)
                 x.Err = ERROR_CODE
                 x.RX = DatiRX.Cast(Of Byte()).ToList
                 DisConnectBoard()
             End Sub)
        peer.Join(2000)
        l.Stop()
        Return x
    End Function

    ' A request goes out as SOH, length (2 + payload, low byte first), address, command, payload,
    ' 16-bit sum, EOT. A reply failing a check (sum, EOT, length, command) is asked for once more;
    ' a second bad reply, or a bad frame within a packaged reply, ends in ErrDataIntegrity.
    <Fact>
    Public Sub Frames_BadRepliesAreAskedForOnceMore()
        Dim good = Fr(9, 7, 8)
        Dim badSum = good.ToArray : badSum(7) += CByte(1)
        Dim badEot = good.ToArray : badEot(9) = 3
        Dim x = Exchange(9, {&H10, &H20}, {good})
        Assert.True(x.Ok)
        Assert.Equal(New Byte() {1, 4, 0, 0, 9, &H10, &H20, &H39, 0, 4}, x.Requests.Single)
        Assert.Equal(New Byte() {7, 8}, x.RX.Single)
        x = Exchange(9, {1}, {badSum, good})
        Assert.True(x.Ok)
        Assert.Equal(2, x.Requests.Count)
        Assert.Equal(x.Requests(0), x.Requests(1))
        For Each bad In {New Byte()() {badEot, Fr(8, 7, 8)}, New Byte()() {New Byte() {1, 1, 0, 0, 9}, badSum}}
            x = Exchange(9, {1}, bad)
            Assert.False(x.Ok)
            Assert.Equal("ErrDataIntegrity", x.Err)
            Assert.Equal(2, x.Requests.Count)
        Next
        x = Exchange(6, {1}, {Fr(6, 1).Concat(Fr(6, 2)).Concat(Fr(6)).ToArray}, packages:=True)
        Assert.True(x.Ok)
        Assert.Equal({1, 2}, x.RX.Select(Function(r) CInt(r.Single)))
        x = Exchange(6, {1}, {Fr(6, 1).Concat(badSum).ToArray, good}, packages:=True)
        Assert.Equal("ErrDataIntegrity", x.Err)
        Assert.Single(x.Requests)
        x = Exchange(20, {1}, {Fr(20)})
        Assert.True(x.Ok)
        Assert.Empty(x.RX)
    End Sub

    ' Error replies (command 21, error number low byte first): ErrCode:n, code 3 with the blocked
    ' command and operation; error 2 is data for 37. The board's serial must start the data when
    ' asked (ErrCheckMatr); 12 must come back as sent. Error 5 on a remote link logs in with the
    ' plant's password (49) and sends the request again.
    <Fact>
    Public Sub Frames_ErrorRepliesAndTheRemoteLogin()
        Assert.Equal("ErrCode:4", Exchange(9, {1}, {Fr(21, 4, 0, 0, 0)}).Err)
        Assert.Equal("ErrCode:3:7:9", Exchange(3, {}, {Fr(21, 3, 0, 7, 9)}).Err)
        Assert.True(Exchange(37, {1, 0}, {Fr(21, 2, 0, 0, 1)}).Ok)
        OnUi(Sub() MATRICOLA_MASTER = Matr)
        Assert.Equal("ErrCheckMatr", Exchange(35, {1}, {Fr(35, Ascii("7654321"))}, checkMatr:=True).Err)
        Assert.True(Exchange(35, {1}, {Fr(35, Ascii(Matr))}, checkMatr:=True).Ok)
        Dim x = Exchange(12, {1, 2}, {Fr(12, 1, 3)})
        Assert.False(x.Ok)
        Assert.Equal("", x.Err)
        PlantFile("Internet", "pwd1234")
        Try
            x = Exchange(9, {5, 6}, {Fr(21, 5, 0, 0, 0), Fr(49, 2), Fr(9, 1)})
            Assert.True(x.Ok, x.Err)
            Assert.Equal(Fr(49, Ascii("pwd1234").Concat(New Byte(6) {}).ToArray), x.Requests(1))
            Assert.Equal(x.Requests(0), x.Requests(2))
        Finally
            OnUi(Sub() Functions.DisConnectDB())
        End Try
    End Sub

    ' No reply over USB: the adapter's port is looked up again (GetUSB "ICI"); when it has another
    ' name now, it is opened and the request sent once more.
    <Fact>
    Public Sub Serial_NoReplyLooksTheUsbPortUpAgain()
        StartBoard(Board(), "--modem")                             ' the modem line leaves frames unanswered
        PlantFile("USB", "")
        Try
            OnUi(Sub()
                     SP.PortName = GetUSB("TROLL")
                     Assert.True(SendCommand(0, 22), ERROR_CODE)
                     Assert.Equal(GetUSB("ICI"), SP.PortName)
                     Assert.Equal(Matr, VettByte_to_String(DatiRX(0), 0, 7))
                 End Sub)
        Finally
            OnUi(Sub() Functions.DisConnectDB())
            CloseAll()
        End Try
    End Sub

#End Region

End Class
