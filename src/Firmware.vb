Option Strict Off
Option Explicit On
Module Firmware
    '*****************************************************************************
    ' 24 / 01 / 2013
    '*****************************************************************************
    Public Structure strend
        Dim ini As Long
        Dim endB As Long
    End Structure

    Public WrongFW As Boolean
    Public Const LENFLASH As Long = 2097151
    Public Const BLOCKP As Long = 1032192
    Public file_data(LENFLASH) As Byte
    Public num_byte As Integer
    Public tipoFile As String

    '-----------------------
    ' costanti per inserimento BLOCKS nel file flash.dat
    '
    Public Const MAXBLOCCHI As Integer = 7
    Public Const MAXSUBBLOCK As Integer = 3
    Public Const DIMBLOCK As Integer = &H10000

    '-----------------------

    Public TabAddrBlock(MAXBLOCCHI, MAXSUBBLOCK) As strend
    Public SubBlock(MAXBLOCCHI) As Byte
    Public nomeFile As String
    Public MemAddr As Long
    Public Const MAXCMND As Integer = 128
    Public mflash(LENFLASH) As Byte

    Public Sub CreaFileDat(ByVal NomeFileFW As String)
        WrongFW = False
        If System.IO.File.Exists(NomeFileFW) = False Then
            WrongFW = True
            Exit Sub

        End If
        ' Must run first: it produces the DirTemp copy that the following steps read.
        Firmware.CheckMHX(NomeFileFW)
        ' inizializza il vettore con gli indirizzi di inizio e fine dei settori
        InitBlockAddress()
        NomeFileFW = VarGlobal.DirTemp & "\" & System.IO.Path.GetFileName(NomeFileFW)

        If System.IO.File.Exists(NomeFileFW) = False Then
            WrongFW = True
            Exit Sub
        End If
        CaricaFile(NomeFileFW)
        PreparaFile(NomeFileFW)

    End Sub
    '****************************************************************************
    ' Imposta i bit SubBlock affinchè possano coprire le varie fasce di indirizzi
    ' degli eventi di scrittura del firmware memorizzati nel file flash.MHX
    ' Parametri :   long addr
    ' Ritorna un byte => sottoblock
    '****************************************************************************
    Function SetSubBlock(addr As Long) As Byte
        Dim t As Byte
        Dim b As Byte
        Dim trovato As Boolean

        trovato = False
        SetSubBlock = 0

        For t = 0 To MAXBLOCCHI
            For b = 0 To MAXSUBBLOCK
                ' No match also returns 0, the same as sub-block 0. Unused entries span 0..0, so
                ' address 0 matches entry (0,1).
                If addr >= TabAddrBlock(t, b).ini And _
                    addr <= TabAddrBlock(t, b).endB Then
                    SubBlock(t) = SubBlock(t) Or 2 ^ b
                    SetSubBlock = b
                    Exit Function
                End If
            Next
        Next

    End Function

    '********************************************************************
    ' Ottiene il sottoblocco interessato dall'indirizzo di memoria (addr)
    ' Parametri: 1 => addr long
    ' Ritorna : 1 => b sottoblocco
    '********************************************************************
    Function FindSubBlock(addr As Long) As Byte
        Dim t As Byte
        Dim b As Byte
        Dim trovato As Boolean

        trovato = False
        FindSubBlock = 0
        For t = 0 To MAXBLOCCHI
            For b = 0 To MAXSUBBLOCK
                If addr >= TabAddrBlock(t, b).ini And _
                    addr <= TabAddrBlock(t, b).endB Then
                    FindSubBlock = b
                    Exit Function
                End If
            Next
        Next

    End Function

    '********************************************************************
    ' Ottieni il settore interessato dall'indirizzo di memoria (addr)
    ' Parametri : 1 => addr long
    ' Ritorna : 1 => t => settore
    '********************************************************************
    Function FindBlock(addr As Long) As Byte
        Dim t As Byte
        Dim b As Byte

        FindBlock = 0

        For t = 0 To MAXBLOCCHI
            For b = 0 To MAXSUBBLOCK
                If addr >= TabAddrBlock(t, b).ini And _
                    addr <= TabAddrBlock(t, b).endB Then
                    FindBlock = t
                    Exit Function
                End If
            Next
        Next
    End Function

    '*************************************************************
    ' Inizializza il vettore pubblico TabAddrBlock
    ' Parametri : nessuno
    ' Ritorna : nessuno
    '*************************************************************
    Public Sub InitBlockAddress()
        Dim r As Byte
        Dim c As Byte

        ' Cleared first so unused sub-blocks span 0..0.
        For r = 0 To MAXBLOCCHI
            For c = 0 To MAXSUBBLOCK
                TabAddrBlock(r, c).ini = 0
                TabAddrBlock(r, c).endB = 0
            Next
        Next

        ' Blocks 3 and 7 are split into 32K, 8K, 8K and 16K sub-blocks, and the others are a
        ' single 64K range.
        TabAddrBlock(0, 0).ini = &H80000
        TabAddrBlock(0, 0).endB = &H8FFFF
        TabAddrBlock(1, 0).ini = &H90000
        TabAddrBlock(1, 0).endB = &H9FFFF
        TabAddrBlock(2, 0).ini = &HA0000
        TabAddrBlock(2, 0).endB = &HAFFFF
        TabAddrBlock(3, 0).ini = &HB0000
        TabAddrBlock(3, 0).endB = &HB7FFF
        TabAddrBlock(3, 1).ini = &HB8000
        TabAddrBlock(3, 1).endB = &HB9FFF
        TabAddrBlock(3, 2).ini = &HBA000
        TabAddrBlock(3, 2).endB = &HBBFFF
        TabAddrBlock(3, 3).ini = &HBC000
        TabAddrBlock(3, 3).endB = &HBFFFF
        TabAddrBlock(4, 0).ini = &HC0000
        TabAddrBlock(4, 0).endB = &HCFFFF
        TabAddrBlock(5, 0).ini = &HD0000
        TabAddrBlock(5, 0).endB = &HDFFFF
        TabAddrBlock(6, 0).ini = &HE0000
        TabAddrBlock(6, 0).endB = &HEFFFF
        TabAddrBlock(7, 0).ini = &HF0000
        TabAddrBlock(7, 0).endB = &HF7FFF
        TabAddrBlock(7, 1).ini = &HF8000
        TabAddrBlock(7, 1).endB = &HF9FFF
        TabAddrBlock(7, 2).ini = &HFA000
        TabAddrBlock(7, 2).endB = &HFBFFF
        TabAddrBlock(7, 3).ini = BLOCKP
        TabAddrBlock(7, 3).endB = &HFFFFF

    End Sub

    '******************************************************
    ' Carica il file hexadecimal record .mhx in memoria
    ' Nota : il file flash.mhx viene generato dall'NFC
    ' tramite il programma mhxcomeq.exe
    ' Parametri : 1 => NomeFileFW string
    ' Ritorna : nessuno
    '*****************************************************
    Public Sub CaricaFile(NomeFileFW As String)
        Dim Indice As Long
        Dim conta, FileNumber As Integer
        Dim tline As String
        Dim hexstr As String
        Dim numrec, tmp As Double

        ' Gaps keep 0xFF, which PreparaFile treats as empty and skips.
        For Indice = 0 To LENFLASH
            file_data(Indice) = &HFF
        Next

        FileNumber = FreeFile()
        Try
            FileOpen(FileNumber, NomeFileFW, OpenMode.Input)
        Catch
            FileClose(FileNumber)
            Exit Sub
        End Try
        tline = LineInput(FileNumber)
        'legge il primo record del file MHX
        If Mid(tline, 1, 2) <> "S0" Then
            MsgBox(SetMenu.QWE(612), MsgBoxStyle.Exclamation, SetMenu.QWE(613))
            WrongFW = True
            FileClose(FileNumber)
            Exit Sub
        End If
        ' The S0 count covers 2 address bytes, the data and 1 checksum byte. So the name is
        ' (count-3)*2 hex characters from character 9; for example, &H13 gives 32 characters.
        numrec = Val("&H" & Mid(tline, 3, 2))
        nomeFile = Mid(tline, 9, (numrec - 3) * 2)
        If Len(nomeFile) > 16 Then  'legacy
            ' Keeps only the last 32 hex characters, which is 16 name bytes.
            nomeFile = Right(nomeFile, 32)
        End If
        conta = 0
        Do
            hexstr = LineInput(FileNumber)
            If Mid(hexstr, 1, 2) = "S2" Then
                ' Only the low five hex digits of the 24-bit S2 address are read, so addresses
                ' fall in 0..&HFFFFF.
                conta = Val("&H" & Mid(hexstr, 6, 5) & "&")
                ' The record count covers 3 address bytes and 1 checksum byte. For example, a
                ' count of &H14 gives 16 data bytes starting at character 11.
                num_byte = Val("&H" & Mid(hexstr, 3, 2)) - &H4
                Dim addr As Byte
                ' Only the record's start address marks a sub-block.
                addr = SetSubBlock(conta)
                For Indice = 0 To num_byte - 1
                    ' Data at or above BLOCKP (&HFC000) is dropped.
                    If conta >= LENFLASH Or conta >= BLOCKP Then
                        Exit For
                    End If
                    file_data(conta) = Val("&H" & Mid(hexstr, 11 + Indice * 2, 2))
                    conta += 1
                Next Indice
            End If
        Loop Until EOF(FileNumber)
        ' conta ends one past the last stored byte, or at BLOCKP if cut off, and becomes MemAddr.
        FileClose(FileNumber)
        ' memorizza l'ultimo indirizzo effettivo
        MemAddr = conta

    End Sub

    '###############################################################
    'Corpo principale della funzione crea file DAT e analizza le    #
    'incongruenze.                                                  #
    '                                                               #
    'Inoltre se il files contine differenti blocchi di indirizzi   #
    'sono presi come una sequenza continuano separata da verso 0xFF #
    '###############################################################
    Public Sub PreparaFile(NomeFileFW As String)
        ' Any error jumps to L1. If NomeNew was never set, File.Exists gets Nothing, returns
        ' False, and WrongFW is set.
        On Error GoTo L1

        ' inizializza il buffer con 0x00
        Dim x As Long
        Dim FileNumber As Integer
        Dim IndStart As Long
        Dim IndFlash As Long
        Dim contaFlash As Long
        Dim indSubBlocco As Integer

        For x = 0 To LENFLASH Step 1
            mflash(x) = &H0
        Next

        ' Nome prodotto (32 caratteri) comprende: 0x30 byte
        For x = 0 To 31 Step 1
            mflash(x) = &HFF
        Next

        For x = 0 To 15

            ' Names shorter than 16 bytes are padded with spaces.
            If (Len(nomeFile) / 2) <= x Then
                mflash(x + 32) = &H20
            Else
                ' Each hex pair of nomeFile becomes one character, uppercased.
                mflash(x + 32) = Asc(UCase(Chr(Val("&H" & Mid(nomeFile, x * 2 + 1, 2)))))
            End If

        Next x

        ' Bytes 48 and 49 set here are overwritten by the length below before the file is written.
        mflash(48) = tipoFile

        For x = 32 To 48 Step 1
            ' An underscore followed by two digits puts their numeric value in mflash(49). For
            ' example "_12" gives 12.
            If mflash(x) = &H5F Then
                mflash(49) = Val(Chr(mflash(x + 1)) & Chr(mflash(x + 2)))
            End If
        Next

        ' padding nome prodotto
        For x = 50 To 57 Step 1
            mflash(x) = &HFF
        Next
        '-----------------------------
        Dim NumRec As Integer
        Dim CmndPtr As Integer
        Dim indDati As Long
        Dim NumByte As Byte
        Dim cont As Integer
        Dim isc As Boolean
        Dim app As Long
        Dim ByteChcksum As String
        Dim high, mid1, low As Integer
        Dim b1, b3, b2 As Byte
        Dim lenCmnd As Integer
        Dim i As Integer
        Dim indAtmp As Long
        Dim bOff As Int64
        Dim blOff As Int64
        Dim BackupBlocks As Byte
        Dim BackupBlockOffset As Long
        Dim Supporto As Long
        '---------------------------------
        Dim sw1 As Stopwatch


        IndStart = 74  ' indice che parte da 0 a 2097151
        'mentre contaFlash va da 0 a 1038383
        IndFlash = 0
        lenCmnd = MAXCMND                       '80 byte

        BackupBlocks = MAXBLOCCHI
        BackupBlockOffset = 0
        indSubBlocco = 0
        indDati = TabAddrBlock(BackupBlocks, 0).ini     'inizio INDIRIZZO

        NumByte = 0

        Do

            isc = False

            Do

                ' verifica se tutti i byte del pacchetto sono FF
                For cont = 0 To lenCmnd - 1
                    NumByte = file_data(indDati + cont)
                    If NumByte <> &HFF Then
                        isc = True
                        Exit Do
                    End If
                Next


                ' prossimo indirizzo del pacchetto
                indDati = indDati + lenCmnd
                'ricalcola il subblocco se necessario
                indSubBlocco = FindSubBlock(indDati)
                ' se supera la fascia del blocco attiva il
                ' il prossimo blocco oppure esci con break
                If (indDati >= TabAddrBlock(BackupBlocks, indSubBlocco).endB Or indDati >= BLOCKP) Then
                    Exit Do
                End If


            Loop While (indDati < TabAddrBlock(BackupBlocks, indSubBlocco).endB)

            ' controllo anomalia
            If (indDati < BLOCKP) Then
                ' OrElse must stay: for block 7 the right side would read TabAddrBlock(8, 0),
                ' which is outside the array, so it is only evaluated for blocks 0 to 6.
                If (BackupBlocks >= MAXBLOCCHI OrElse indDati < TabAddrBlock(BackupBlocks + 1, 0).ini) Then
                    ' verifica se l'indirizzo di inizio va al byte dispari 
                    ' altimenti di -1 di modo da far partire il pkt. ad un byte pari.
                    contaFlash = Int(indDati / &H2)
                    ' An odd start moves back one byte, so the packet starts on an even address
                    ' and also includes the byte before.
                    Supporto = indDati Mod 2
                    If Supporto <> 0 Then
                        indDati = indDati - 1
                    End If
                    ' carica il pacchetto a partire dall'indirizzo del blocco (addr)
                    ' nell'indiceFlash di Flash 

                    high = (indDati Or &HF00000)
                    mid1 = high \ &H100
                    low = (high - (mid1 * &H100))
                    b1 = (mid1 \ &H100)
                    b3 = (mid1 - (b1 * &H100))
                    mflash(IndStart) = b1
                    mflash(IndStart + 1) = b3
                    mflash(IndStart + 2) = low
                    ' memorizza del pacchetto : 00(r_w) 0000(AB)
                    mflash(IndStart + 3) = &H0
                    ' Each packet header is 6 bytes: 3 address bytes, two zero bytes and a length
                    ' byte of lenCmnd (128).
                    mflash(IndStart + 4) = &H0
                    ' carica la lunghezza del pacchetto
                    mflash(IndStart + 5) = lenCmnd

                    ' Points at the first zero byte of this header. The first packet of each block
                    ' keeps it in blOff, and that byte later receives the block's sub-block mask.
                    indAtmp = IndStart + 3
                    ' passa ad un area per caricare i dati effettivi
                    ' del pacchetto.
                    IndStart = IndStart + 6
                    cont = 0

                    Do

                        ' carica i byte del pacchetto
                        mflash(IndStart) = file_data(indDati)

                        ' memorizza nel backup Blocks
                        indSubBlocco = FindSubBlock(indDati)
                        ' Each copied byte sets the bit of its sub-block in the current block's
                        ' mask.
                        BackupBlockOffset = BackupBlockOffset Or (2 ^ indSubBlocco)

                        If (indDati >= BLOCKP) Then
                            Exit Do
                        End If

                        BackupBlocks = FindBlock(indDati)

                        ' bOff starts at 0, so blOff is recorded only when the packet's block
                        ' differs from the last one seen.
                        If (BackupBlocks <> bOff) Then
                            bOff = BackupBlocks
                            blOff = indAtmp
                        End If

                        IndStart = IndStart + 1
                        ' prossimo blocco
                        indDati = indDati + 1
                        ' oppure superato il limite esce
                        If (indDati >= LENFLASH Or indDati >= BLOCKP) Then
                            Exit Do
                        End If
                        cont = cont + 1
                        ' controlla che non abbia superato il len cmnd
                    Loop Until (cont = lenCmnd)


                End If
            End If

            indSubBlocco = FindSubBlock(indDati)
            If (indDati >= TabAddrBlock(BackupBlocks, indSubBlocco).endB Or indDati >= BLOCKP) Then

                ' Block 0 is visited last, and leaving here ends packet generation before any mask
                ' is stored for it.
                If (BackupBlocks = 0) Then
                    Exit Do
                End If


                ' Sub-block 3 of block 7 starts at BLOCKP and is never loaded, so only bits 0 to 2
                ' are kept.
                If (BackupBlocks = 7) Then
                    BackupBlockOffset = BackupBlockOffset And &H7
                End If

                ' A block with no packets leaves the mask at 0 and writes nothing.
                If (BackupBlockOffset <> 0) Then
                    mflash(blOff) = BackupBlockOffset
                End If

                BackupBlockOffset = 0
                ' Blocks are walked from 7 down to 0, each starting at its sub-block 0 address.
                BackupBlocks = BackupBlocks - 1
                indDati = TabAddrBlock(BackupBlocks, 0).ini

            End If
            ' se la condizione e' falsa significa hanno inizializzato
            ' tutto il vettore flash.dat e quindi si esce dal ciclo
        Loop While (indDati > 0 And BackupBlocks >= 0)
        ' indica che ha terminato il caricamento dei pkts.
        ' row + aw ==> FF; + cmnd ==>00; +
        mflash(IndStart) = &HFF
        ' The terminator FF FF FF 00 00 00 is a header with address FFFFFF and length 0. It is
        ' counted in both the length and the checksum.
        mflash(IndStart + 1) = &HFF
        mflash(IndStart + 2) = &HFF
        mflash(IndStart + 3) = &H0
        mflash(IndStart + 4) = &H0
        mflash(IndStart + 5) = &H0
        ' somma il padding
        IndStart = IndStart + 6
        ' memorizza l'offset massimo delle istruzioni
        contaFlash = IndStart - 7
        ' ricalcola l'indccFlash all'ultimo byte memorizzato se
        ' si tratta di un inizilizzato da 0xFF
        contaFlash = contaFlash - 1
        For x = 0 To (lenCmnd - 1)
            If mflash(contaFlash) = &HFF Then
                contaFlash = contaFlash - 1
            Else
                Exit For
            End If

        Next

        ' calcola il checksum del vettore global postale dall'offset dei dati effetivi
        NumRec = IndStart

        Dim chcksm As Integer
        chcksm = 0
        ' Indices run from 74 to NumRec+16. Bytes from NumRec on are still zero from the initial
        ' clear, so the result is the 16-bit sum of the written packet bytes. It is stored low
        ' byte at 52, high byte at 53.
        For i = 58 To NumRec Step 1
            chcksm = chcksm + Val(mflash(i + 16))
            chcksm = chcksm And &HFFFF
        Next

        b1 = chcksm And &HFF
        b2 = (chcksm \ &H100)
        '-----------------------------------------------
        'ricava la lungezza della routine da memorizzare
        '----------------------------------------------------
        Dim x1 As Integer
        ' Length of the packet area including the terminator, stored little-endian. For example,
        ' 0x012345 gives 48=45, 49=23, 50=01.
        x1 = IndStart - 74

        mflash(51) = (x1) \ 1677216
        mflash(50) = (x1 \ &H10000) Mod &H100
        mflash(49) = (x1 \ &H100) Mod &H100
        mflash(48) = x1 Mod &H100

        mflash(52) = b1
        mflash(53) = b2
        For i = 54 To (64 - 1) Step 1
            mflash(i) = &H0
        Next
        FileNumber = FreeFile      'contiene il nuobo numero di file
        ' scrive il file backup in formato FLASH.DAT

        Dim NomeNew As String
        Dim x2 As Integer
        ' Keeps the file name with its dot and swaps a 3-character extension for "dat". For
        ' example C:\fw\flash.mhx gives DirTemp\flash.dat.
        NomeNew = VarGlobal.DirTemp & "\" & NomeFileFW.Substring(NomeFileFW.LastIndexOf("\") + 1, Len(NomeFileFW) _
                                                                 - NomeFileFW.LastIndexOf("\") - 4) & "dat"
        If System.IO.File.Exists(NomeNew) Then System.IO.File.Delete(NomeNew)
        FileOpen(FileNumber, NomeNew, OpenMode.Binary)
        ' The file holds header bytes 32-63 (name, length, checksum, zeros) and then the packets
        ' from 74. Bytes 64-73 are never written.
        For x1 = 32 To 63 Step 1
            FilePut(FileNumber, mflash(x1))
        Next
        For x2 = 74 To (NumRec - 1) Step 1
            FilePut(FileNumber, mflash(x2))
        Next x2

L1:
        If Err.Number <> 0 Then WrongFW = True
        FileClose(FileNumber)

        sw1 = New Stopwatch
        sw1.Start()
        ' Pumps window messages for 500 ms, so UI events can run inside this call.
        Do
            Application.DoEvents()
        Loop Until sw1.ElapsedMilliseconds >= 500
        sw1.Stop()
        If System.IO.File.Exists(NomeNew) = False Then WrongFW = True

    End Sub


    Sub CheckMHX(ByVal NomeFileFW As String)
        Dim n As Integer
        Dim strt As String
        Dim MHXtmp As String
        Dim i As Integer

        n = FreeFile()
        Dim sw1 As Stopwatch
        Try
            ' Open file to read from.
            FileOpen(n, NomeFileFW, OpenMode.Input)
        Catch
            Exit Sub
        End Try

        strt = LineInput(n)
        ' An empty first line triggers a rebuild without that line.
        If strt = "" Then
            MHXtmp = vbNullString
            Do
                strt = LineInput(n)
                ' Lines whose characters 5-6 read DF are dropped; in an S-record those hold the
                ' leading address byte.
                If (Mid(strt, 5, 2) <> "DF") Then
                    If (MHXtmp = vbNullString) Then
                        MHXtmp = strt
                    Else
                        MHXtmp = MHXtmp & vbCrLf & strt
                    End If
                End If
            Loop Until EOF(n)
            FileClose(n)
            FileOpen(n, VarGlobal.DirTemp & "\" & System.IO.Path.GetFileName(NomeFileFW), OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            PrintLine(n, MHXtmp)
            FileClose(n)
        Else
            FileClose(n)
            ' Otherwise the file is copied unchanged under the same name.
            Functions.sFileCopy(NomeFileFW, VarGlobal.DirTemp & "\" & System.IO.Path.GetFileName(NomeFileFW))
        End If
        sw1 = New Stopwatch
        sw1.Start()
        Do
            Application.DoEvents()
        Loop Until sw1.ElapsedMilliseconds >= 500
        sw1.Stop()


    End Sub
End Module
