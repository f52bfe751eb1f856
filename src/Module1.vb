''' <summary>
''' Converts an S-record firmware file into a binary .dat image. CreaFileDat2 reads the lines and
''' CheckSrec validates them. LoadSrec then fills the shared Flash image and the per-block ranges in
''' BlockFlash, writes a 32-bit sum over ranges listed inside the image into both the image and the
''' lines, and rebuilds the S0 header. CreaFileDat2 then reads that shared state to emit records, so
''' LoadSrec must succeed first. CallExist separately invokes a form method by name through
''' reflection.
''' </summary>
Module Module1

    Private Const DimF As Integer = 2 ^ 22
    Private Const DimBlockF As Integer = 2 ^ 16
    Private Flash(DimF - 1) As Byte
    ''' <summary>
    ''' One row per 64 KiB block of Flash, so 64 rows cover all of it. Columns 0 and 1 hold the
    ''' lowest and highest offset written in that block as text, and an empty string marks an unused
    ''' block.
    ''' </summary>
    Private BlockFlash(63, 1) As String

    ''' <summary>
    ''' The first line must be S0, the last S7, S8 or S9, and the others S1, S2 or S3. Each failed
    ''' check uses Exit Try, which skips Return True, so the function returns the default False; an
    ''' exception ends the same way.
    ''' </summary>
    Private Function CheckSrec(ByVal ListF As List(Of String)) As Boolean
        Try

            For j As UInteger = 0 To ListF.Count - 1
                Dim x As String = ListF.Item(j).Substring(0, 2)
                If j = 0 Then
                    If x <> "S0" Then
                        Exit Try
                    End If
                ElseIf j = ListF.Count - 1 Then
                    If x <> "S7" AndAlso x <> "S8" AndAlso x <> "S9" Then
                        Exit Try
                    End If
                Else
                    If x <> "S1" AndAlso x <> "S2" AndAlso x <> "S3" Then
                        Exit Try
                    End If
                End If
                'verifico byte numero dati
                Dim len As Byte = CByte(Val("&H" & ListF.Item(j).Substring(2, 2)))
                ' The count byte must equal the bytes after it, so 0x13 needs 38 hex digits after
                ' the first four characters.
                If len <> (ListF.Item(j).Length - 4) / 2 Then Exit Try

                'verifico checksum
                Dim CheckSum As Byte = CByte(Val("&H" & ListF.Item(j).Substring(ListF.Item(j).Length - 2)))
                Dim somma As UInt16 = 0
                ' Adds the count, address and data bytes, leaving out the last byte. The low byte
                ' of the ones' complement of that sum must match it, so a sum of 0x1A3 expects
                ' 0x5C.
                For i As Integer = 2 To ListF.Item(j).Length - 3 Step 2
                    somma = CUShort(somma + Val("&H" & ListF.Item(j).Substring(i, 2)))
                Next
                somma = CUShort(Not somma) And &HFFUS
                If CheckSum <> somma Then Exit Try
            Next
            Return True
        Catch
        End Try
    End Function
    Private Function LoadSrec(ByVal ListF As List(Of String)) As Boolean
        For i As UInteger = 0 To Flash.Length - 1
            Flash(i) = &HFF
        Next
        Array.Clear(BlockFlash, 0, BlockFlash.Length)

        Dim OldPoints(3) As Point

        For j As Integer = 1 To ListF.Count - 2
            ' Address width follows the type digit: S1 gives 2, S2 gives 3 and S3 gives 4 bytes.
            ' The data length is the count minus the address and the checksum byte, so S1 with
            ' count 0x13 carries 16 data bytes.
            Dim size As Byte = CByte(Asc(ListF(j).Chars(1)) - Asc("0"c) + 1)
            Dim addr As UInteger
            Dim len As Byte = CByte(Val("&H" & ListF(j).Substring(2, 2)) - size - 1)
            addr = CUInt("&H" & ListF(j).Substring(4, 2 * size))
            If addr < Flash.Length Then
                For i As UInteger = addr To addr + len - 1

                    Flash(i) = CByte("&H" & ListF(j).Substring(4 + size * 2 + (i - addr) * 2, 2))
                    If BlockFlash((i \ &H10000), 0) = "" Then
                        BlockFlash((i \ &H10000), 0) = CStr(i Mod &H10000)
                        BlockFlash((i \ &H10000), 1) = CStr(i Mod &H10000)
                    Else
                        BlockFlash((i \ &H10000), 0) = CStr(Math.Min(CUShort(BlockFlash((i \ &H10000), 0)), i Mod &H10000))
                        BlockFlash((i \ &H10000), 1) = CStr(Math.Max(CUShort(BlockFlash((i \ &H10000), 1)), i Mod &H10000))
                    End If

                    ' Remembers the line and character position of the bytes at 0x4000–0x4003 so
                    ' the computed sum can later be written into the text record.
                    If i = &H4000 Then
                        OldPoints(0).X = j
                        OldPoints(0).Y = 4 + size * 2 + (i - addr) * 2
                    ElseIf i = &H4001 Then
                        OldPoints(1).X = j
                        OldPoints(1).Y = 4 + size * 2 + (i - addr) * 2
                    ElseIf i = &H4002 Then
                        OldPoints(2).X = j
                        OldPoints(2).Y = 4 + size * 2 + (i - addr) * 2
                    ElseIf i = &H4003 Then
                        OldPoints(3).X = j
                        OldPoints(3).Y = 4 + size * 2 + (i - addr) * 2
                    End If
                Next
            Else
                Console.WriteLine("HyperFlash " & Hex(addr))
            End If
        Next
        ' Widens each range to whole 128-byte records: a lowest offset of 0x135 drops to 0x100,
        ' and a highest of 0x290 rises to 0x2FF.
        For i As UShort = 0 To BlockFlash.GetLength(0) - 1
            If BlockFlash(i, 0) <> "" Then
                Dim a1 As UInteger = CUInt(BlockFlash(i, 0))
                Dim a2 As UInteger = CUInt(BlockFlash(i, 1))
                a1 -= a1 Mod &H80UL
                a2 += &H7FUL - (a2 Mod &H80UL)
                BlockFlash(i, 0) = CStr(a1)
                BlockFlash(i, 1) = CStr(a2)
            End If
        Next

        Dim versione As UInt16 = CUShort(Flash(&H4006) + Flash(&H4007) * &H100US)
        Dim revision As Byte = Flash(&H4008)
        Dim NumBlocksFWblock1 As Byte = Flash(&H4008 + 2)
        Dim calibrazioneReg_NumBlocCal As Byte = Flash(&H4008 + 2 + 1)


        Dim typeProduct As Byte = Flash(&H803)
        Dim nBlk As Byte
        Dim pn As String = ""
        Dim dimHyper As UInt16 = 0

        ' The byte at 0x803 sets how many table entries are summed. Any other value fails the load
        ' after Flash has already been filled.
        Select Case typeProduct
            Case &H80
                nBlk = 20
                pn = "MB9B568R"
                dimHyper = 1024
            Case &H81
                nBlk = 12
                pn = "MB9B566R"
                dimHyper = 512
            Case &H82
                nBlk = 10
                pn = "S6E2DH"
                dimHyper = 384
            Case &H83
                nBlk = 8
                pn = "MB9B564R"
                dimHyper = 256
            Case Else
                Return (False)
        End Select


        Dim somma As UInt32 = 0
        ' Each 8-byte table entry from 0x4040 holds little-endian 32-bit start and end addresses.
        ' The 16-bit little-endian words in that span are added modulo 2^32. Entries whose end is
        ' not above their start add nothing, and words beyond the image are skipped.
        For i As UInteger = &H4040UL To &H4040UL + (nBlk - 1) * 8 Step 8
            'primo e ultimo indirizzo area di calcolo
            Dim inizioSomma As UInteger
            Dim fineSomma As UInt32
            inizioSomma = CUInt(Flash(i) + Flash(i + 1) * &H100 + Flash(i + 2) * &H10000 + CLng(Flash(i + 3)) * &H1000000UI)
            fineSomma = CUInt(Flash(i + 4) + Flash(i + 4 + 1) * &H100 + Flash(i + 4 + 2) * &H10000 + CLng(Flash(i + 4 + 3)) * &H1000000UI)

            If fineSomma > inizioSomma Then
                For idxSomma As UInt32 = inizioSomma To fineSomma Step 2
                    If idxSomma < Flash.Length Then
                        somma = CUInt((somma + (Flash(idxSomma) + Flash(idxSomma + 1) * &H100)) Mod &H100000000L)
                    End If
                Next
            End If


        Next

        Dim SommaArray() As Byte = BitConverter.GetBytes(somma)

        ' Each byte of the sum goes into Flash and replaces the two hex digits recorded for it.
        ' That line's checksum is then recalculated as in CheckSrec.
        For i As Integer = 0 To 3
            Flash(&H4000 + i) = SommaArray(i)
            ListF(OldPoints(i).X) = ListF(OldPoints(i).X).Remove(OldPoints(i).Y, 2)
            ListF(OldPoints(i).X) = ListF(OldPoints(i).X).Insert(OldPoints(i).Y, Right("0" & Hex(SommaArray(i)), 2))

            'Ricalcolo CheckSum
            Dim CheckSum As UInt16 = 0
            For idxCheckS As Integer = 2 To ListF.Item(OldPoints(i).X).Length - 3 Step 2
                CheckSum += CDbl("&H" & ListF.Item(OldPoints(i).X).Substring(idxCheckS, 2))
            Next
            CheckSum = CUShort(Not CheckSum) And &HFFUS
            ListF(OldPoints(i).X) = ListF(OldPoints(i).X).Remove(ListF(OldPoints(i).X).Length - 2)
            ListF(OldPoints(i).X) = ListF(OldPoints(i).X) & Right("0" & Hex(CheckSum), 2)
        Next

        ' Version 12 with revision 2 gives "FW0012AC". The "_nnBmm" suffix is added only when the
        ' second count is nonzero.
        Dim s0 As String = "FW" & Format(versione, "0000") & "A" & Chr(65 + revision)
        If calibrazioneReg_NumBlocCal > 0 Then
            s0 &= "_" & Format(NumBlocksFWblock1, "00") & "B" & Format(calibrazioneReg_NumBlocCal, "00")
        End If

        Dim s02 As String = ""
        For i As Integer = 1 To s0.Length
            s02 &= Right("0" & Hex(Asc(s0.Chars(i - 1))), 2)
        Next


        ' The record holds address 0000 plus the name's ASCII bytes, and the count covers these
        ' plus the checksum byte. An 8-character name therefore gives 10 bytes and a count of
        ' 0x0B.
        Dim s00 As String = "0000" & s02

        Dim lenty As Byte = CByte(s00.Length / 2 + 1)
        s00 = Right("0" & Hex(lenty), 2) & s00

        Dim cK As UInt16 = 0
        For i As Integer = 1 To s00.Length Step 2
            cK += CDbl("&H" & s00.Substring(i - 1, 2))
        Next
        cK = CUShort(Not cK) And &HFFUS

        s00 = "S0" & s00 & Right("0" & Hex(cK), 2)

        ListF.Item(0) = s00
        Return True
    End Function
    Public Function CreaFileDat2(ByVal NomeFileFW As String) As Boolean
        ''verifica esistenza file s19. se esiste caricamento.

        Dim ListF As List(Of String)
        Try
            ListF = New List(Of String)(System.IO.File.ReadAllLines(NomeFileFW))
        Catch
            Return (False)
        End Try

        If ListF.Count = 0 Then Return (False)
        If ListF.Item(0) = "" Then ListF.RemoveAt(0)

        If Not CheckSrec(ListF) Then Return (False)
        If Not LoadSrec(ListF) Then Return (False)


        Dim LFb As New List(Of Byte)

        For i As UInteger = 0 To BlockFlash.GetLength(0) - 1
            If BlockFlash(i, 0) <> "" Then
                Dim numrecord As UShort = CUShort((CDbl(BlockFlash(i, 1)) - CDbl(BlockFlash(i, 0)) + 1) / &H80)
                Dim addr As UInteger = CUInt(CDbl(BlockFlash(i, 0)) + i * &H10000)
                For rec As Integer = 0 To numrecord - 1
                    ' Each record is 136 bytes. It holds a big-endian 4-byte address, a type byte
                    ' (0x1C for block 0's first record, 1 for other blocks' first, 0 afterwards),
                    ' a zero byte, a big-endian length of 0x80 and 128 image bytes.
                    LFb.AddRange(BitConverter.GetBytes(CUInt(addr + &H80 * rec)).Reverse) 'indirizzo
                    If rec = 0 Then
                        If i = 0 Then
                            LFb.Add(&H1C) 'DataType
                        Else
                            LFb.Add(1) 'DataType
                        End If
                    Else
                        LFb.Add(0) 'DataType
                    End If

                    LFb.Add(0) 'AddressExtension

                    LFb.AddRange(BitConverter.GetBytes(CShort(&H80)).Reverse) 'length
                    For diR As Long = addr + &H80 * rec To addr + &H80 * rec + 127
                        LFb.Add(Flash(diR))
                    Next

                Next
            End If
        Next

        LFb.Add(&HFF)
        LFb.Add(&HFF)
        LFb.Add(&HFF)
        LFb.Add(&HFF)

        LFb.Add(0)
        LFb.Add(0)
        LFb.Add(0)
        LFb.Add(0)


        Dim MyName As String = System.IO.Path.GetFileNameWithoutExtension(NomeFileFW).PadRight(16)
        If MyName.Length > 16 Then MyName = MyName.Substring(0, 16)

        Dim lenFile As UInt32 = CUInt(LFb.Count)
        Dim chksum As UInt32
        Dim sommaChk As UInt64

        Try
            ' The body is always even in length (136-byte records plus an 8-byte trailer), so word
            ' pairs line up. The checksum is the low 32 bits of the sum of little-endian 16-bit
            ' words.
            For i As Integer = 0 To LFb.Count - 1 Step 2
                sommaChk += CType(LFb.Item(i) + LFb.Item(i + 1) * &H100UI, UInt64)
            Next
            chksum = CUInt(sommaChk And &HFFFFFFFFUL)
        Catch
        End Try

        ' Header layout: the name in bytes 0–15, the body length in 16–19, the checksum in 20–23,
        ' byte 24 set to 1 and the rest zero. The length and checksum cover the body only.
        Dim HH(31) As Byte
        For i As Integer = 0 To 15
            HH(i) = CByte(Asc(MyName.Chars(i)))
        Next
        Array.ConstrainedCopy(BitConverter.GetBytes(lenFile), 0, HH, 16, 4)
        Array.ConstrainedCopy(BitConverter.GetBytes(chksum), 0, HH, 20, 4)

        HH(24) = 1
        LFb.InsertRange(0, HH)

        ' Pads with 0xFF to a multiple of 512, counting the header, so a 1000-byte file gains 24
        ' bytes.
        If (LFb.Count Mod 512) <> 0 Then
            For i As Integer = 1 To 512 - LFb.Count Mod 512
                LFb.Add(&HFF)
            Next
        End If

        Try
            IO.File.WriteAllBytes(DirTemp & "\" & System.IO.Path.GetFileNameWithoutExtension(NomeFileFW) & ".dat", LFb.ToArray)
        Catch ex As Exception
            Return (False)
        End Try


        Return (True)

    End Function

    ''' <summary>
    ''' Looks up a public method by name on the form's runtime type. It calls that method with no
    ''' arguments, or with Par as its single argument if it declares parameters. The result tells
    ''' whether the method exists, not what it returns.
    ''' </summary>
    Public Function CallExist(ByVal frm As Form, ByVal SubName As String, Optional ByVal Par As Object = Nothing) As Boolean
        If (frm Is Nothing) Then Return (False)
        Dim ret As Boolean
        Dim MI As System.Reflection.MethodInfo
        MI = frm.GetType.GetMethod(SubName)
        ret = (MI IsNot Nothing)
        If (ret) Then
            If (MI.GetParameters.Length = 0) Then
                frm.GetType.GetMethod(SubName).Invoke(frm, Nothing)
            Else
                frm.GetType.GetMethod(SubName).Invoke(frm, New Object() {Par})
            End If
        End If
        Return (ret)
    End Function

End Module
