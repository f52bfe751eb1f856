' Helpers for keeping the cached TabSlave rows in line with incoming data rows, refreshing forms
' and logging, handling firmware files, and comparing version strings. The firmware helpers share
' one naming layout: eight name bytes, then two firmware digits at positions 9–10 and two revision
' digits at 12–13. GetRealName decodes that name from a hex file's first line, and FileFWFound
' uses it to pick the right file. FormatFW turns a file name into a dotted version string, which
' CheckRevFw and CheckRevFw598 then judge. GetFileFim rebuilds a .fim file around a 32-byte header
' in the same layout, and CheckFileIcons checks the firmware and revision bytes of a .fim header
' against it.
Partial Module Functions

    ''' <summary>
    ''' Reloads TabSlave, then writes the row's values only when they differ from the cached row for
    ''' the same indices. Tipo 1, 2 and 5 are keyed by IndSlave1 alone and write 0 as the second
    ''' index. Tipo 3, 4, 8 and 10 are keyed by both indices. Any other Tipo only reloads the table.
    ''' </summary>
    Public Sub UpdateTabSlave(DR As DataRow, Tipo As Byte)
        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
        Select Case Tipo
            Case 1, 2, 5
                Dim Ind1 As Byte
                Dim Loc, LocC, Inq, InqC, SMS, SMSC As String

                Ind1 = CByte(DR.Item("IndSlave1"))

                Loc = CStr(DR.Item("Locazione"))
                Inq = CStr(DR.Item("Inquilino"))
                SMS = CStr(DR.Item("SMS"))

                ' With no matching row, Select returns an empty array and (0) throws. The cached
                ' value then stays "", so any non-empty incoming value counts as changed.
                LocC = ""
                Try
                    LocC = Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & Ind1)(0).Item("Loc")
                Catch
                End Try
                InqC = ""
                Try
                    InqC = Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & Ind1)(0).Item("Inq")
                Catch
                End Try
                SMSC = ""
                Try
                    SMSC = Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & Ind1)(0).Item("SMS")
                Catch
                End Try
                ' The write is skipped only when Loc, Inq and SMS all match. For example, if Loc
                ' and Inq match but SMS is "A" against a cached "B", control falls through to the
                ' update.
                If Loc = LocC Then
                    If Inq <> InqC Then GoTo FORCE_UPDATE
                    If SMS = SMSC Then Exit Select
                End If
FORCE_UPDATE:
                Form1.TabSlaveTableAdapter.UpdateData(Loc, Inq, SMS, Ind1, 0)
                ' Refilling after the write lets the next comparison see the stored values.
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
            Case 3, 4, 8, 10
                Dim Ind1, Ind2 As Byte
                Dim Loc, LocC, SMSC As String

                Ind1 = CByte(DR.Item("IndSlave1"))
                Ind2 = CByte(DR.Item("IndSlave2"))

                Loc = CStr(DR.Item("Locazione"))

                LocC = ""
                Try
                    LocC = Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & Ind1 & " AND IndSlave2 = " & Ind2)(0).Item("Loc")
                Catch
                End Try
                SMSC = ""
                Try
                    SMSC = Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & Ind1 & " AND IndSlave2 = " & Ind2)(0).Item("SMS")
                Catch
                End Try

                ' Only Loc decides here. The update writes an empty Inquilino and keeps the SMS
                ' already cached, which is "" when no row existed.
                If Loc = LocC Then Exit Select
                Form1.TabSlaveTableAdapter.UpdateData(Loc, "", SMSC, Ind1, Ind2)
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        End Select
    End Sub

    ''' <summary>
    ''' With I1 &gt; 0 and I2 = 0, FrmBririzo is refreshed, and FrmCaldaiaL1 is also refreshed when
    ''' more than one TabSlave row shares IndSlave1. Any other combination refreshes only
    ''' FrmCaldaiaL1.
    ''' </summary>
    Public Sub RefreshData(I1 As Byte, I2 As Byte, Optional Reload As Boolean = True)
        If I1 > 0 AndAlso I2 = 0 Then
            FrmBririzo.RefreshData_DB(Reload)
            Dim SQL As String = "IndSlave1 = " & I1
            Dim RowSlave() As DataRow
            RowSlave = Form1.DatabaseDataSet.TabSlave.Select(SQL)
            If RowSlave.Count > 1 Then
                FrmCaldaiaL1.RefreshData_DB(Reload)
            End If
        Else
            FrmCaldaiaL1.RefreshData_DB(Reload)
        End If
    End Sub

    ''' <summary>
    ''' Appends one line to LogMonitor.log and does nothing if the folder is missing. M must be
    ''' numeric: CLng throws on other text, the Catch swallows it, and no line is written. VB's
    ''' WriteLine wraps the string in quotes.
    ''' </summary>
    Public Sub WriteLog(T As String, M As String, I1 As Byte, I2 As Byte, C As String, E As String)
        Try
            If IO.Directory.Exists(LogMonitor) Then
                ' Pads to seven digits, so "42" becomes "0000042".
                Dim MS As String = Format(CLng(M), "0000000")
                Dim idx As Integer = FreeFile()
                FileOpen(idx, LogMonitor & "\LogMonitor.log", OpenMode.Append)
                WriteLine(idx, Now.ToString & " - " & T & " - " & MS & " - (" & I1 & "," & I2 & ") - " & C & " - " & E)
                FileClose(idx)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Codes 0–4 come from the QWE table and codes 5–7 are fixed labels. Any other code gives "".
    ''' </summary>
    Public Function GetTipoS(TipoValue As Byte) As String
        Dim Strg As String = ""

        Select Case TipoValue
            Case 0
                Return QWE(45)
            Case 1
                Return QWE(46)
            Case 2
                Return QWE(47)
            Case 3
                Return QWE(4)
            Case 4
                Return QWE(57)
            Case 5
                Return "MBUS"
            Case 6
                Return "MODBUS INT"
            Case 7
                Return "MODBUS REAL"
            Case Else
                Return Strg
        End Select
    End Function

    ''' <summary>
    ''' GetFiles matches by prefix only, so each candidate's decoded header name must equal REVFW
    ''' exactly. For REVFW "ABC", a file "ABC1.mhx" is listed but is accepted only if its name
    ''' decodes to "ABC". Returns "" if the folder is missing or nothing matches.
    ''' </summary>
    Public Function FileFWFound(REVFW As String) As String
        Dim Strg As String = ""

        If IO.Directory.Exists(DirFirmware) Then
            Dim files() As String = IO.Directory.GetFiles(DirFirmware, REVFW & "*")
            For I As Integer = 1 To files.Count
                If GetRealName(files(I - 1)) = REVFW Then
                    Return files(I - 1)
                End If
            Next
        End If

        Return Strg
    End Function

    Public Function FormatFW(FileName As String) As String
        ' Replace is case-sensitive, so only an upper-case ".MHX" is stripped.
        Dim N As String = IO.Path.GetFileName(FileName.Replace("\", "/")).Replace(".MHX", "")

        Dim E_Kronos, RV, RV_T As String
        ' The digits are read at fixed positions. Example: "ABCDEFGH_12B05_T3" gives N(9)="1",
        ' N(10)="2" and N(12..13)="05", which Format turns into "5". "_T" adds "3", so the result
        ' is "1.2.5 T3".
        Dim vRv1 = N(9)
        Dim vRv0 = N(10)

        E_Kronos = ""
        If N.Length > 11 Then
            E_Kronos = Format(Val(N(12) & N(13)), "0")
        End If

        RV_T = ""
        If N.Contains("_T") Then
            RV_T = Format(Val(N.Substring(N.IndexOf("_T") + 2)), "0")
        End If

        RV = vRv1 & "." & vRv0
        If E_Kronos <> "" Then RV &= "." & E_Kronos
        If RV_T <> "" Then RV &= " T" & RV_T

        Return RV
    End Function

    ''' <summary>
    ''' Replaces the file's 48-byte header with a 32-byte one and keeps every byte from offset 48
    ''' on. If the read fails, an empty array is returned.
    ''' </summary>
    Public Function GetFileFim(FileName) As Byte()
        Dim FileToRead() As Byte = {}

        Try
            FileToRead = IO.File.ReadAllBytes(FileName)
        Catch
            Return FileToRead
        End Try

        Dim DateFW(7) As Byte
        ' From the old header it takes the date from bytes 0–7, firmware from byte 16, revision
        ' from byte 22 and type from bytes 34–35.
        Array.ConstrainedCopy(FileToRead, 0, DateFW, 0, 8)

        Dim FW(1) As Byte
        FW(0) = FileToRead(16)
        Dim Revisione As Byte = FileToRead(22)

        Dim F_Size(3) As Byte
        ' The size is the payload length only: a 1048-byte file gives 1000, stored as four bytes
        ' in platform (little-endian) order.
        F_Size = BitConverter.GetBytes(FileToRead.Count - 48)

        Dim Checksum As Integer = 0
        ' The checksum is a 16-bit sum of the payload bytes that wraps at 65536. Payload bytes
        ' 0xFF and 0x02 give 0x0101, and only CDC's two low bytes are kept.
        For z = 48 To FileToRead.Count - 1
            Checksum = (Checksum + FileToRead(z)) And 65535
        Next
        Dim CDC(1) As Byte
        CDC = BitConverter.GetBytes(Checksum)
        ReDim Preserve CDC(1)

        Dim Type_File(1) As Byte
        Array.ConstrainedCopy(FileToRead, 34, Type_File, 0, 2)

        Dim Array32(31) As Byte
        Array.ConstrainedCopy(DateFW, 0, Array32, 0, 8)
        Array32(8) = Asc("_")
        ' Format gives two decimal digits, and Asc of each digit's Val stores an ASCII digit.
        ' Firmware 7 becomes "0" and "7"; for values above 99 only the first two digits are used.
        Array32(9) = Asc(Val(Format(FW(0), "00")(0)))
        Array32(10) = Asc(Val(Format(FW(0), "00")(1)))
        Array32(11) = Asc("B")
        Array32(12) = Asc(Val(Format(Revisione, "00")(0)))
        Array32(13) = Asc(Val(Format(Revisione, "00")(1)))
        For z = 14 To 15
            Array32(z) = 32
        Next
        Array.ConstrainedCopy(F_Size, 0, Array32, 16, 4)
        Array.ConstrainedCopy(CDC, 0, Array32, 20, 2)
        Array.ConstrainedCopy(Type_File, 0, Array32, 22, 2)
        For z = 24 To 31
            Array32(z) = 32
        Next

        ' The new length is 32 plus (n − 48), which is n − 16.
        Dim FileRet(FileToRead.Count - 16 - 1) As Byte
        Array.ConstrainedCopy(Array32, 0, FileRet, 0, 32)
        Array.ConstrainedCopy(FileToRead, 48, FileRet, 32, FileToRead.Count - 48)

        Return FileRet
    End Function

    ''' <summary>
    ''' Reads the first line, or the second if the first is empty, and skips its first eight
    ''' characters. It then turns each hex pair into a character and leaves out the last pair:
    ''' "xxxxxxxx414243CC" gives "ABC". Any failure returns "".
    ''' </summary>
    Public Function GetRealName(FileName As String) As String
        Dim REVFW As String = ""
        Dim In_file As Integer = 0

        Try
            In_file = FreeFile()
            FileOpen(In_file, FileName, OpenMode.Input)
            Dim S As String
            S = LineInput(In_file)
            If S = "" Then
                S = LineInput(In_file)
            End If
            Dim HS As String = ""
            For I As Integer = 8 To S.Length - 2 - 1 Step 2
                HS &= Chr(CByte("&H" & S.Substring(I, 2)))
            Next
            FileClose(In_file)
            REVFW = HS
        Catch
            If In_file > 0 Then FileClose(In_file)
        End Try

        Return REVFW
    End Function

    ''' <summary>
    ''' Only the first Tab_eKronos entry whose FW equals the file's base name is used. The .fim file
    ''' named by its IC, in the same folder, passes when its first 8 bytes equal IC's first 8
    ''' characters. Byte 16 must also equal the value of IC chars 9–10, and byte 22 the value of
    ''' chars 12–13. Any mismatch or error returns False.
    ''' </summary>
    Public Function CheckFileIcons(FileName As String) As Boolean
        Try
            Dim PATH As String = FileName.Substring(0, FileName.LastIndexOf("\"))
            Dim NameF As String = FileName.Substring(FileName.LastIndexOf("\") + 1, FileName.LastIndexOf(".") - FileName.LastIndexOf("\") - 1)

            Dim IC As String = ""
            For I As Integer = 1 To Tab_eKronos.Count
                If Tab_eKronos.Item(I - 1).FW = NameF Then
                    IC = Tab_eKronos.Item(I - 1).IC
                    Dim files() As String = IO.Directory.GetFiles(PATH, "*.fim")
                    Dim [DIM] As Integer
                    For I2 As Integer = 1 To files.Count
                        ' The path comparison is an exact, case-sensitive string match.
                        If files(I2 - 1) = (PATH & "\" & IC & ".fim") Then
                            [DIM] = FreeFile()
                            Try
                                FileOpen([DIM], files(I2 - 1), OpenMode.Binary, OpenAccess.Read)
                            Catch
                                Exit For
                            End Try
                            Dim RB As Byte
                            Try
                                Dim MyRev As String = ""
                                For ZZ As Integer = 1 To 8
                                    FileGet([DIM], RB)
                                    MyRev &= Chr(RB)
                                Next
                                If MyRev <> IC.Substring(0, 8) Then FileClose([DIM]) : Exit For
                                ' Seek positions are 1-based, so 17 reads offset 16 (firmware) and
                                ' 23 reads offset 22 (revision), the same bytes GetFileFim uses.
                                Seek([DIM], 17)
                                FileGet([DIM], RB)
                                If RB <> Val(IC.Substring(9, 2)) Then FileClose([DIM]) : Exit For
                                Seek([DIM], 23)
                                FileGet([DIM], RB)
                                If RB <> Val(IC.Substring(12, 2)) Then FileClose([DIM]) : Exit For
                            Catch
                                FileClose([DIM])
                                Exit For
                            End Try
                            FileClose([DIM])
                            Return True
                        End If
                    Next
                    Exit For
                End If
            Next
        Catch
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Pads with zero bytes up to DimBuffer and never shortens. ReDim Preserve makes a new array,
    ''' so callers must use the returned array.
    ''' </summary>
    Public Function GetBuffer(BufferRX() As Byte, DimBuffer As Int16)
        If BufferRX.Length < DimBuffer Then
            ReDim Preserve BufferRX(DimBuffer - 1)
        End If
        Return BufferRX
    End Function

    ''' <summary>
    ''' Every LabelCP sibling is narrowed by 3 during the flash and widened by 3 afterwards, so
    ''' their widths end where they started. When Zona2 is False, the panel flashes at height 170
    ''' and is then set to 325.
    ''' </summary>
    Public Sub FlashProgOr(ByRef P As Panel, Optional Zona2 As Boolean = True)
        For Each box In P.Parent.Controls
            If (box.name.contains("LabelCP")) Then
                box.width = box.width - 3
            End If
        Next

        If Zona2 Then
            FlashBorder(P, "Lime", 5, 0.5D)
        Else
            P.Height = 170
            FlashBorder(P, "Lime", 5, 0.5D)
            P.Height = 325
        End If

        For Each box In P.Parent.Controls
            If (box.name.contains("LabelCP")) Then
                box.width = box.width + 3
            End If
        Next
    End Sub

    ''' <summary>
    ''' "" and "---" are returned unchanged. Otherwise each "e" is replaced, so "1.2e" becomes "1.2
    ''' (e-kronos)", or a fixed suffix is appended when there is no "e".
    ''' </summary>
    Public Function GetFwKronos(Par) As String
        If Par <> "" AndAlso Par <> "---" Then
            If Par.Contains("e") Then
                Return Par.Replace("e", " (e-kronos)")
            Else
                Return Par & " (ZALSAFEN Kronos)"
            End If
        Else
            Return Par
        End If
    End Function

    ''' <summary>
    ''' The counter wraps from 65535 to 0. The change is saved through Form1's adapter, although the
    ''' data lives in FrmInstallazione's dataset.
    ''' </summary>
    Public Sub UpdateContInd()
        If FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster.Item(0).ContatoreInd = 65535 Then
            FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster.Item(0).ContatoreInd = 0
        Else
            FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster.Item(0).ContatoreInd += 1
        End If
        Form1.TabAnagraficaMasterTableAdapter.Update(FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster)
    End Sub

    ''' <summary>
    ''' Versions containing "T" always fail. Otherwise "a.b.c" passes when a &gt; 0, b &gt; 0 or c ≥
    ''' 34, so "0.0.34" passes and "0.0.33" fails. Malformed strings give False through the Catch.
    ''' </summary>
    Public Function CheckRevFw598(FWS As String) As Boolean
        Try
            If FWS.Contains("T") = False Then
                If Val(FWS.Substring(0, FWS.IndexOf("."))) > 0 OrElse Val(FWS.Substring(FWS.IndexOf(".") + 1, FWS.LastIndexOf(".") - FWS.IndexOf(".") - 1)) > 0 OrElse Val(FWS.Substring(FWS.LastIndexOf(".") + 1)) >= 34 Then
                    Return True
                End If
            End If
        Catch
        End Try
        Return False
    End Function

    ''' <summary>
    ''' An empty FW counts as "0.0.25", and a " T" suffix is dropped. The parts are compared
    ''' numerically from left to right: "1.2.5" against "1.2.3" is True. Different part counts give
    ''' False.
    ''' </summary>
    Public Function CheckRevFw(FW As String, minFW As String) As Boolean
        Try
            If FW = "" Then FW = "0.0.25"
            If FW.Contains("T") Then
                Dim TS() As String = Split(FW, " ")
                FW = TS(0)
            End If
            Dim RV1() As String = Split(FW, ".")
            Dim RV2() As String = Split(minFW, ".")
            If RV1.Length = RV2.Length Then
                If Val(RV1(0)) > Val(RV2(0)) Then Return True
                If Val(RV1(0)) = Val(RV2(0)) And Val(RV1(1)) > Val(RV2(1)) Then Return True
                If Val(RV1(0)) = Val(RV2(0)) And Val(RV1(1)) = Val(RV2(1)) And Val(RV1(2)) >= Val(RV2(2)) Then Return True
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns two upper-case hex digits, so 10 gives "0A" and 255 gives "FF".
    ''' </summary>
    Public Function GetPreM(addr As Byte) As String
        Return Right("0" & Hex(addr), 2)
    End Function

End Module
