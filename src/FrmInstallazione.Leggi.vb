' Reads a controller's configuration through SendCommand in up to three exchanges, checks its
' serial number, plant ID and type against the local database, and saves the result to
' TabAnagraficaMaster. Request 1 and request 3 are sent first. Request 5, which carries the
' communication settings, follows only for some DUD1 selections and firmware numbers. Each request
' payload is put in DatiTX and each reply is taken from DatiRX(0), then decoded by fixed byte
' offsets. MATRICOLA_MASTER, PasswordOk and NoClose are shared with the rest of the form, and
' every exit except the type-mismatch close passes through the Fine label, which restores the
' buttons.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Math
Imports System.Threading

Partial Public Class FrmInstallazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler also runs for ButtonMaster, as the sender checks show. A failed or empty
    ''' exchange jumps to Errore_Com, while a user cancel or a rejected write jumps to Fine. Only
    ''' the controller-type mismatch path leaves through Exit Sub and skips what Fine restores.
    ''' </summary>
    Private Sub ButtonLeggi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonLeggi.Click

        Dim Buffer() As Byte
        Dim Matricola, LeadingZeroEnabledBit As String
        Dim VersFW, Station As String
        Dim NTel, ID_Master, IDInst, OldID_Master As String
        Dim risp As MsgBoxResult
        Dim FreqDrarador As Integer
        Dim Rip As Byte
        Dim TipoMaster As Byte
        Dim DataFW As String, DataEmissione As String
        Dim NuovaMatricola As Boolean
        Dim IndirizzoDB As Integer
        Dim CambiatoAnno, CambiatoName, AbilGPRS, LAN, LAN_AbilWiFi, LAN_AbilWiFi2 As Boolean
        Dim IndirSlv As Integer
        Dim CambiataFreqRip As Boolean
        Dim Commessa, Comunicazione, APNgprs, GPRS_UserName, GPRS_Password, Showtext, IP_URL, NumPorta As String
        Dim ValoreDUD2, Indirizzo As String
        Dim Dato1, Dato2, Dato3, Dato4, Dato5 As String
        Dim LAN_NomeRete, LAN_Password As String
        Dim LAN_TipoPassword As Byte
        Dim LAN_TipoProtezione As Byte

        Dim txt As String = ""
        Dim txt2 As String = ""

        Dim IDMasterRete As String
        Dim n_T As Byte

        ' Counts retries of the first two requests and is never reset inside the loop, so three
        ' identical replies in a row end the read as a communication error.
        Dim ContRX As Byte = 0

        Try
            Dim i As Integer

            ' Set back to False at Fine, and on the controller-type mismatch path before the form
            ' is closed.
            NoClose = True

            L1.Focus()
            PanelButtons.Enabled = False

            CursorON(True, QWE(29))

            SetCom()

            ' Each pass sends request 1, parses its reply, then sends request 3. The loop ends
            ' only when bytes 10–36 of the two replies differ, which the code treats as request 3
            ' having returned its own record. Buffer then holds the request-3 reply used from Rip
            ' on.
            Do

                ' PasswordOk becomes True only after the first reply is parsed, and Fine uses it
                ' to enable the send and password buttons.
                PasswordOk = False

                FirstAccess = True
                ' The payload goes into DatiTX before SendCommand. An empty DatiRX counts as a
                ' failed exchange even when SendCommand returns True.
                DatiTX.Add(1)
                If SendCommand(0, 35, False, False) Then

                    If DatiRX.Count = 0 Then
                        GoTo Errore_Com
                    End If

                    ' The 317 bytes requested cover the last field read below, IDMasterRete at
                    ' offsets 302–316.
                    Buffer = GetBuffer(DatiRX(0), 317)

                    ' These 27 raw characters at offsets 10–36 are used only to compare with the
                    ' second reply.
                    For i = 10 To 36
                        txt = txt & Chr(Buffer(i))
                    Next

                    Matricola = VettByte_to_String(Buffer, 0, 7)
                    ' Two bytes, little-endian: the low byte is at 7 and the high byte at 8, so
                    ' 0x34 and 0x12 give 52 + 18·256 = 4660. The value is later compared with
                    ' ContConfMaster.
                    IndirizzoDB = CInt(Buffer(7) + Buffer(8) * 256)
                    TipoMaster = Buffer(9)
                    ID_Master = VettByte_to_String(Buffer, 10, 7).ToUpper
                    IDInst = VettByte_to_String(Buffer, 17, 7).ToUpper
                    VersFW = FW_to_string(Buffer(25), Buffer(26))
                    DataFW = FormatNow("dd/MM/yyyy", Buffer(29), Buffer(28), Buffer(27), -1, -1)
                    DataEmissione = FormatNow("dd/MM/yyyy HH:mm", Buffer(34), Buffer(33), Buffer(32), Buffer(35), Buffer(36))
                    ' The text fields sit back to back: each offset plus its length gives the next
                    ' offset (37+30=67, 67+30=97, and so on). Bytes 182–231, between Station and
                    ' Indirizzo, are not read.
                    NTel = VettByte_to_String(Buffer, 37, 30)
                    Comunicazione = VettByte_to_String(Buffer, 67, 30)
                    LeadingZeroEnabledBit = VettByte_to_String(Buffer, 97, 20)
                    Commessa = VettByte_to_String(Buffer, 117, 20)
                    ValoreDUD2 = VettByte_to_String(Buffer, 137, 20)
                    Station = VettByte_to_String(Buffer, 157, 25)
                    Indirizzo = VettByte_to_String(Buffer, 232, 30)
                    Showtext = VettByte_to_String(Buffer, 262, 30)
                    n_T = Buffer(292)

                    ' A non-zero byte 292 is appended, so 3 adds " T3". The firmware check below
                    ' reads the number after the last dot with Val, which stops at the letter, so
                    ' the suffix leaves that number unchanged.
                    If n_T > 0 Then VersFW = VersFW & " T" & n_T

                    ' The password is taken as exactly seven raw characters from offsets 293–299,
                    ' without the conversion the other text fields use. It is the password the
                    ' default database update stores.
                    Password.RealPassword = ""
                    For i = 293 To 299
                        Password.RealPassword = Password.RealPassword & Chr(Buffer(i))
                    Next

                    ' Replaces the raw value with the first list entry that starts with it, so a
                    ' short code gains the entry's full text. With no match the raw value stays,
                    ' and an empty value matches the first entry because StartsWith with an empty
                    ' string is True.
                    For i = 0 To DUD2.Items.Count - 1
                        If DUD2.Items(i).StartsWith(ValoreDUD2) Then
                            ValoreDUD2 = DUD2.Items(i)
                            Exit For
                        End If
                    Next


                    ' Same two-byte little-endian layout as IndirizzoDB, using bytes 300 and 301.
                    IndirSlv = CInt(Buffer(300) + Buffer(301) * 256)

                    ' A mismatch with the stored ContatoreInd only marks the form with "***" in
                    ' AccessibleDescription; the read continues.
                    If IndirSlv <> DatabaseDataSet.TabAnagraficaMaster.Item(0).ContatoreInd Then
                        Me.AccessibleDescription = "***"
                    End If

                    IDMasterRete = VettByte_to_String(Buffer, 302, 15)

                    ' Set before request 3, so if the second exchange fails, PasswordOk is still
                    ' True at Fine.
                    PasswordOk = True

                    DatiTX.Add(3)
                    If SendCommand(0, 35, False, False) Then


                        If DatiRX.Count = 0 Then
                            GoTo Errore_Com
                        End If

                        ' The 310 bytes requested cover Dato5 at offsets 130–159.
                        Buffer = GetBuffer(DatiRX(0), 310)

                        For i = 10 To 36
                            txt2 = txt2 & Chr(Buffer(i))
                        Next

                        If txt <> txt2 Then
                            Exit Do
                        Else

                            ' Equal slices with ContRX at 0 and then 1 each wait 500 ms and resend
                            ' both requests. A third equal slice, with ContRX at 2, goes to
                            ' Errore_Com.
                            If ContRX >= 2 Then
                                GoTo Errore_Com
                            Else
                                ContRX = ContRX + 1
                                Thread.Sleep(500)
                            End If

                        End If

                    Else
                        GoTo Errore_Com
                    End If

                Else

                    GoTo Errore_Com

                End If

            Loop


            ' From here Buffer is the request-3 reply: byte 9 plus five 30-byte fields at offsets
            ' 10–159.
            Rip = Buffer(9)

            Dato1 = VettByte_to_String(Buffer, 10, 30)
            Dato2 = VettByte_to_String(Buffer, 40, 30)
            Dato3 = VettByte_to_String(Buffer, 70, 30)
            Dato4 = VettByte_to_String(Buffer, 100, 30)
            Dato5 = VettByte_to_String(Buffer, 130, 30)

            '----------------

            ' DEFINISCO VARIABILI ANAGRAFICA
            AbilGPRS = DatabaseDataSet.TabAnagraficaMaster.Item(0).AbilGPRS
            ' These stored communication values are the fallback. When request 5 is skipped, they
            ' are written back to the database unchanged.
            APNgprs = DatabaseDataSet.TabAnagraficaMaster.Item(0).APN
            GPRS_UserName = DatabaseDataSet.TabAnagraficaMaster.Item(0).GPRS_UserName
            GPRS_Password = DatabaseDataSet.TabAnagraficaMaster.Item(0).GPRS_Password
            IP_URL = DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_URL
            NumPorta = DatabaseDataSet.TabAnagraficaMaster.Item(0).NumPorta
            FreqDrarador = DatabaseDataSet.TabAnagraficaMaster.Item(0).FreqConn
            LAN = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN
            LAN_AbilWiFi = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_AbilWiFi
            LAN_AbilWiFi2 = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_AbilWiFi2
            LAN_NomeRete = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_NomeRete
            LAN_Password = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_Password
            LAN_TipoPassword = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_TipoPassword
            LAN_TipoProtezione = DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_TipoProtezione
            '---------------------------------


            If DUD1.SelectedIndex = 0 AndAlso Val(VersFW.Substring(VersFW.LastIndexOf(".") + 1)) > 13 Then GoTo Continua7
            ' With the line above: request 5 is sent for DUD1 index 0 when the number after the
            ' last dot of VersFW exceeds 13, for index 1 when it exceeds 26, and for index 2, 3 or
            ' 4 at any version. For example, index 1 with a final number of 26 skips it.
            If DUD1.SelectedIndex = 1 AndAlso Val(VersFW.Substring(VersFW.LastIndexOf(".") + 1)) > 26 Then GoTo Continua7
            If DUD1.SelectedIndex = 2 OrElse DUD1.SelectedIndex = 3 OrElse DUD1.SelectedIndex = 4 Then GoTo Continua7

            ' Skipping request 5 keeps the stored communication values loaded above.
            GoTo Continua3

Continua7:

            DatiTX.Add(5)
            If SendCommand(0, 35, False, False) Then

                If DatiRX.Count = 0 Then
                    GoTo Errore_Com
                End If

                ' Chiamata(30) runs only when the read button is the sender.
                If sender.name = "ButtonLeggi" Then Chiamata(30, "")

                ' The 171 bytes requested reach offset 170, the end of the second password part.
                Buffer = GetBuffer(DatiRX(0), 171)


                ' Byte 7 is a bit field. Bit 0 enables GPRS, bit 1 drives the GPRS LED and
                ' WebReset, and bits 2, 3, 5 and 6 (mask 108) select the network mode.
                AbilGPRS = CBool(Buffer(7) And 1)

                If CBool(Buffer(7) And 2) Then
                    LedGPRS.ImageIndex = 1
                    WebReset.Enabled = True
                Else
                    LedGPRS.ImageIndex = 0
                    WebReset.Enabled = False
                End If

                ' Only five patterns are recognized; any other combination leaves the three LAN
                ' flags at their stored values. Example: byte 7 = 13 gives AbilGPRS True, leaves
                ' bit 1 clear so the LED is off, and 13 And 108 = 12 sets LAN and LAN_AbilWiFi.
                Select Case (Buffer(7) And 108)
                    Case 0
                        LAN = False
                        LAN_AbilWiFi = False
                        LAN_AbilWiFi2 = False
                    Case 4
                        LAN = True
                        LAN_AbilWiFi = False
                        LAN_AbilWiFi2 = False
                    Case 12
                        LAN = True
                        LAN_AbilWiFi = True
                        LAN_AbilWiFi2 = False
                    Case 32
                        LAN = False
                        LAN_AbilWiFi = True
                        LAN_AbilWiFi2 = False
                    Case 68
                        LAN = True
                        LAN_AbilWiFi = False
                        LAN_AbilWiFi2 = True
                End Select


                ' A set LAN flag is kept only with M701 or DUD1 at index 3; otherwise all three
                ' flags are cleared, WiFi included. Pattern 32 has LAN False, so WiFi alone passes
                ' this check.
                If LAN AndAlso Not M701 AndAlso DUD1.SelectedIndex <> 3 Then
                    LAN = False
                    LAN_AbilWiFi = False
                    LAN_AbilWiFi2 = False
                End If

                ' Offsets 8–112 hold the GPRS and server fields, each starting where the previous
                ' one ends.
                APNgprs = VettByte_to_String(Buffer, 8, 30)
                GPRS_UserName = VettByte_to_String(Buffer, 38, 20)
                GPRS_Password = VettByte_to_String(Buffer, 58, 20)
                IP_URL = VettByte_to_String(Buffer, 78, 30)
                NumPorta = VettByte_to_String(Buffer, 108, 5)
                ' Two-byte little-endian value clamped into NumericUpDown2's Minimum to Maximum
                ' range; anything outside is replaced by the nearer limit.
                FreqDrarador = (Buffer(113) + Buffer(114) * 256)
                If FreqDrarador < NumericUpDown2.Minimum Then
                    FreqDrarador = NumericUpDown2.Minimum
                ElseIf FreqDrarador > NumericUpDown2.Maximum Then
                    FreqDrarador = NumericUpDown2.Maximum
                End If
                LAN_NomeRete = VettByte_to_String(Buffer, 115, 20)
                LAN_Password = VettByte_to_String(Buffer, 135, 20)
                ' When the 20-byte field yields a full 20 characters, 12 more from offsets 159–170
                ' are appended, for up to 32. Bytes 155–158 in between hold the two type fields
                ' read next.
                If LAN_Password.Length = 20 Then LAN_Password &= VettByte_to_String(Buffer, 159, 12)
                ' Byte 155 is read as an ASCII digit: "0" gives password type 0 and any other byte
                ' gives 1.
                Select Case (Buffer(155) - Asc("0"))
                    Case 0
                        LAN_TipoPassword = 0
                    Case 1
                        LAN_TipoPassword = 1
                    Case Else
                        LAN_TipoPassword = 1
                End Select

                Try
                    ' Offsets 156–158 hold the protection type as ASCII digits. 105 and 106 map to
                    ' 9 and 10, and other values above 8 become 4. A value outside 0–255 makes
                    ' CByte throw, and the Catch also sets 4. Examples: "106" gives 10, "7" gives
                    ' 7, "200" gives 4.
                    LAN_TipoProtezione = CByte(Val(VettByte_to_String(Buffer, 156, 3)))
                    Select Case LAN_TipoProtezione
                        Case 105
                            LAN_TipoProtezione = 9
                        Case 106
                            LAN_TipoProtezione = 10
                        Case Else
                            If LAN_TipoProtezione > 8 Then
                                LAN_TipoProtezione = 4
                            End If
                    End Select
                Catch
                    LAN_TipoProtezione = 4
                End Try
            Else
                GoTo Errore_Com
            End If

Continua3:

            ' Set as soon as the reads succeed, even though the checks below may still stop the
            ' save.
            FlagLetturaAnagrafica = True

            CursorOFF(True, True)

            ' A controller type that differs from the stored one stops the read, except a
            ' controller of type 3 where type 1 is stored, which continues normally.
            If TipoMaster <> DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster Then


                If TipoMaster <> 3 OrElse DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster <> 1 Then

                    ' Cleared before the prompt because the Exit Sub path below never reaches
                    ' Fine.
                    NoClose = False

                    If sender.name = ButtonMaster.Name Then ButtonMaster.AccessibleDescription = "KO"

                    ' Cancel goes to Fine with nothing saved. OK closes the form, also without
                    ' saving what was read.
                    If MsgBox(QWE(30), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical) = MsgBoxResult.Cancel Then GoTo Fine

                    ' While DCD is True, DTR is dropped and the loop processes messages every 10
                    ' ms, with no time limit, until DCD turns False; then FrmGSM is closed.
                    If DCD Then

                        Seriale.SP.DtrEnable = False
                        Do
                            Thread.Sleep(10)
                            Application.DoEvents()
                        Loop Until Not DCD

                        FrmGSM.Close()

                    End If

                    ' An open internet connection is closed by calling the connect button's
                    ' handler while its caption shows the disconnect text.
                    If InternetConnected AndAlso ButtonConnetti.Text = QWE(MSG_DISCONNETTI) Then ButtonConnetti_Click(Nothing, Nothing)

                    Me.Close()

                    Exit Sub
                End If
            End If

            ' These two flags decide, further down, whether the slave, boiler and steam tables
            ' receive the serial number.
            NuovaMatricola = False
            CambiataFreqRip = False

            ' If no serial number is known yet, the controller's is adopted without asking, and
            ' NuovaMatricola lets later failures reset it to empty. A different serial needs a
            ' Yes, which keeps the old one in MatricolaOLD; No ends the read with nothing saved.
            If MATRICOLA_MASTER <> "" Then
                If Matricola <> MATRICOLA_MASTER Then
                    CambiataFreqRip = True
                    If MsgBox(QWE(31), MsgBoxStyle.Critical + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        DatabaseDataSet.TabAnagraficaMaster.Item(0).MatricolaOLD = MATRICOLA_MASTER
                        MATRICOLA_MASTER = Matricola
                    Else
                        If sender.name = ButtonMaster.Name Then ButtonMaster.AccessibleDescription = "KO"
                        GoTo Fine
                    End If
                End If
            Else
                NuovaMatricola = True
                MATRICOLA_MASTER = Matricola
            End If

            CambiatoAnno = False
            If ID_Master <> "" Then
                If ID_Master <> Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster Then

                    ' With AutoSdf set, the question is skipped and treated as No, and the
                    ' matching .sdf file is deleted before its existence is tested.
                    If AutoSdf Then
                        risp = MsgBoxResult.No
                    Else
                        risp = MsgBox(QWE(32) & vbCrLf & QWE(33) & "'" & ID_Master & "'" & vbCrLf & QWE(34) & "'" & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & "'" & " ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                    End If

                    ' Yes writes the stored plant ID into the controller and then uses it as
                    ' ID_Master. No keeps the controller's ID, unless a database file named after
                    ' it is in the way.
                    If risp = MsgBoxResult.Yes Then

                        '---------------
Cancella2:


                        CursorON(True, "")

                        ' These calls fill DatiTX for request 46: the serial number (length 7), a
                        ' zero byte, then the stored plant ID (length 7).
                        LoadString(MATRICOLA_MASTER, 7)

                        DatiTX.Add(0)

                        LoadString(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, 7)

                        ' A failed write shows an error and ends at Fine. A serial number adopted
                        ' as new in this run is reset to empty, so the next read treats it as new
                        ' again.
                        If SendCommand(0, 46, False, False) = False Then

                            CursorOFF(True, True)
                            ShowMsgBoxError(QWE(35))
                            If NuovaMatricola Then
                                MATRICOLA_MASTER = ""
                            End If
                            GoTo Fine
                        Else
                            Chiamata(50, "")
                        End If

                        CursorOFF(True, True)

                        ID_Master = Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster

                        '-------------
                    Else

                        If AutoSdf Then
                            sFileDelete(DirDB & "\" & GetSdfName(IDInst, ID_Master) & ".sdf")
                        End If

                        ' If a database file named from IDInst and the controller's plant ID
                        ' exists, keeping that ID needs a decision. Yes jumps back to Cancella2
                        ' and writes the stored ID instead; No ends the read.
                        If File.Exists(DirDB & "\" & GetSdfName(IDInst, ID_Master) & ".sdf") Then

                            risp = MsgBox(QWE(28) & GetSdfName(IDInst, ID_Master) & ".sdf" & vbCrLf & QWE(34) & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & "?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo)

                            If risp = MsgBoxResult.Yes Then
                                GoTo Cancella2
                            Else
                                If NuovaMatricola Then
                                    MATRICOLA_MASTER = ""
                                End If
                                GoTo Fine
                            End If

                        End If

                        ' The controller's plant ID is kept, and CambiatoAnno later makes
                        ' OverWriteID run with it.
                        CambiatoAnno = True

                    End If
                End If
            Else
                ' An empty plant ID from the controller is replaced by the stored one without
                ' asking. If that write fails, the read ends before anything is written.
                CursorON(True, "")

                LoadString(MATRICOLA_MASTER, 7)

                DatiTX.Add(0)

                LoadString(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, 7)

                If SendCommand(0, 46, False, False) = True Then
                    CursorOFF(True, True)
                    ID_Master = Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster
                Else
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(35))
                    If NuovaMatricola Then
                        MATRICOLA_MASTER = ""
                    End If
                    GoTo Fine
                End If
            End If

            ' Cleared after the plant-ID decision, the only place in this method that reads it.
            AutoSdf = False

            CambiatoName = False
            ' A changed installation name is saved to TabInstallazione at once, before the master
            ' record below, and CambiatoName later triggers OverWriteID.
            If Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst <> IDInst Then
                CambiatoName = True
                Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst = IDInst
                Form1.TabInstallazioneTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione)
            End If

            ' Only for types 2, 8 and 11, and only when the serial number is new or was replaced,
            ' are the dependent rows given the serial and then reloaded with FillOrd. Type 2
            ' updates TabSlave and TabCaldaia; types 8 and 11 update TabSlave and TabVapore.
            If TipoMaster = 2 Then
                If CambiataFreqRip OrElse NuovaMatricola Then
                    Form1.TabSlaveTableAdapter.UpdateMatricola(Matricola, 0, 0)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                    Form1.TabCaldaiaTableAdapter.UpdateMatricola(Matricola, 0, 0)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                End If
            ElseIf TipoMaster = 8 Or TipoMaster = 11 Then
                If CambiataFreqRip OrElse NuovaMatricola Then
                    Form1.TabSlaveTableAdapter.UpdateMatricola(Matricola, 0, 0)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                    Form1.TabVaporeTableAdapter.UpdateMatricola(Matricola, 0, 0)
                    Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
                End If
            End If

            ' MatricolaOLD was set above when a replaced serial number was confirmed; otherwise it
            ' keeps its stored value.
            OldID_Master = DatabaseDataSet.TabAnagraficaMaster.Item(0).MatricolaOLD

            ' With DUD1 at index 3 or 4, Livello above 1 and GSM or internet selected, the update
            ' keeps the stored password; every other case stores the password read from the
            ' controller. The two calls differ only in that argument, so a new column has to be
            ' added to both.
            If ((DUD1.SelectedIndex = 3) Or (DUD1.SelectedIndex = 4)) AndAlso (Livello > 1) Then
                If RB_GSM.Checked OrElse RB_Internet.Checked Then
                    Form1.TabAnagraficaMasterTableAdapter.Update(ID_Master, TipoMaster,
                                                         Matricola, OldID_Master, VersFW, DataEmissione, NTel, Comunicazione, LeadingZeroEnabledBit, Commessa, ValoreDUD2, Station, Indirizzo, Showtext, Dato1, Dato2, Dato3, Dato4, Dato5, Rip, DataFW,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).Xml, DatabaseDataSet.TabAnagraficaMaster.Item(0).Comunicazione, DatabaseDataSet.TabAnagraficaMaster.Item(0).UserName, DatabaseDataSet.TabAnagraficaMaster.Item(0).Password,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Prog, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Prog <> 0, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Dati, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_StartTime, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_CallInt, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_ReCallInt, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_LastCall, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_LastAlarm,
                                                         AbilGPRS, APNgprs, GPRS_UserName, GPRS_Password, IP_URL, NumPorta, IndirSlv, FreqDrarador, LAN, IDMasterRete, LAN_AbilWiFi, LAN_NomeRete, LAN_Password, LAN_TipoPassword, LAN_TipoProtezione,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).MAC_Address, DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_Address, DatabaseDataSet.TabAnagraficaMaster.Item(0).SubnetMask, DatabaseDataSet.TabAnagraficaMaster.Item(0).Gateway, DatabaseDataSet.TabAnagraficaMaster.Item(0).DNS1, DatabaseDataSet.TabAnagraficaMaster.Item(0).DNS2, LAN_AbilWiFi2,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).IDMaster)
                    GoTo Continua2

                End If
            End If

            ' Communication fields come from request 5 when it ran, otherwise from the stored row.
            ' The final argument is the IDMaster held in this form's row.
            Form1.TabAnagraficaMasterTableAdapter.Update(ID_Master, TipoMaster,
                                                         Matricola, OldID_Master, VersFW, DataEmissione, NTel, Comunicazione, LeadingZeroEnabledBit, Commessa, ValoreDUD2, Station, Indirizzo, Showtext, Dato1, Dato2, Dato3, Dato4, Dato5, Rip, DataFW,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).Xml, DatabaseDataSet.TabAnagraficaMaster.Item(0).Comunicazione, DatabaseDataSet.TabAnagraficaMaster.Item(0).UserName, Password.RealPassword,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Prog, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Prog <> 0, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_Dati, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_StartTime, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_CallInt, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_ReCallInt, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_LastCall, DatabaseDataSet.TabAnagraficaMaster.Item(0).ChiamataAut_LastAlarm,
                                                         AbilGPRS, APNgprs, GPRS_UserName, GPRS_Password, IP_URL, NumPorta, IndirSlv, FreqDrarador, LAN, IDMasterRete, LAN_AbilWiFi, LAN_NomeRete, LAN_Password, LAN_TipoPassword, LAN_TipoProtezione,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).MAC_Address, DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_Address, DatabaseDataSet.TabAnagraficaMaster.Item(0).SubnetMask, DatabaseDataSet.TabAnagraficaMaster.Item(0).Gateway, DatabaseDataSet.TabAnagraficaMaster.Item(0).DNS1, DatabaseDataSet.TabAnagraficaMaster.Item(0).DNS2, LAN_AbilWiFi2,
                                                         DatabaseDataSet.TabAnagraficaMaster.Item(0).IDMaster)
Continua2:

            ' Reloads the row so that LoadData and the grid updates below see the values just
            ' written.
            Form1.TabAnagraficaMasterTableAdapter.Fill(Form1.DatabaseDataSet.TabAnagraficaMaster)

            Call LoadData()

            ' Types 4 to 7, 9 and 10 store nothing, but ContConfMaster is still updated. For types
            ' 1 and 3, TabMasterBririzo must hold a row after Fill, or Item(0) throws into the
            ' general handler.
            If ContConfMaster <> IndirizzoDB Then

                Select Case TipoMaster
                    Case 1, 3
                        Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
                        ' Only the in-memory ContatoreConfig changes here; this method issues no
                        ' adapter update for TabMasterBririzo.
                        Form1.DatabaseDataSet.TabMasterBririzo.Item(0).ContatoreConfig = IndirizzoDB

                    Case 2
                        Form1.TabCaldaiaTableAdapter.UpdateContatore(IndirizzoDB, 0, 0)
                    Case 4
                    Case 5
                    Case 6
                    Case 7
                    Case 8
                        Form1.TabVaporeTableAdapter.UpdateContatore(IndirizzoDB, 0, 0)
                    Case 9
                    Case 10
                    Case 11
                        Form1.TabVaporeTableAdapter.UpdateContatore(IndirizzoDB, 0, 0)
                End Select

                ' Once ContConfMaster matches, this block runs again only when the controller
                ' reports a different value.
                ContConfMaster = IndirizzoDB

            End If

            FlashBorderInt(Me, "Lime", 10, 0.5)

            ' The selected row of Form1.DGV is updated in place; with no selected row,
            ' SelectedRows(0) throws into the general handler. C4, C6 and C1 come from this form's
            ' controls, and the other cells come from the reloaded row and the values read.
            Form1.DGV.Item("C4", Form1.DGV.SelectedRows(0).Index).Value = TB7.Text
            Form1.DGV.Item("C6", Form1.DGV.SelectedRows(0).Index).Value = LabelBox1.Text
            Form1.DGV.Item("C1", Form1.DGV.SelectedRows(0).Index).Value = TB1.Text
            Form1.DGV.Item("C2", Form1.DGV.SelectedRows(0).Index).Value = ID_Master
            Form1.DGV.Item("C11", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).Nazione
            Form1.DGV.Item("C12", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).Citta
            Form1.DGV.Item("C13", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).NumTelMaster
            Form1.DGV.Item("C14", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).Comunicazione
            Form1.DGV.Item("C15", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).Password
            Form1.DGV.Item("C16", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster.Item(0).Matricola
            Form1.DGV.Item("C17", Form1.DGV.SelectedRows(0).Index).Value = VersFW
            Form1.DGV.Item("C18", Form1.DGV.SelectedRows(0).Index).Value = Station

            If CambiatoAnno OrElse CambiatoName Then
                OverWriteID(ID_Master)
            End If

            ' Types 1 and 3 also refresh their XML data through UpdateXML.
            If TipoMaster = 1 OrElse TipoMaster = 3 Then

                UpdateXML(1, 1, Nothing, Nothing)

            End If

            GoTo Fine


' Reached when request 1, 3 or 5 fails or returns no data.
Errore_Com:

            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))

            ' The main form's receive LED is reset only when the handler runs for ButtonMaster.
            If sender Is ButtonMaster Then
                Form1.LedRX.BackColor = Color.Transparent
            End If

            GoTo Fine

        Catch ex As Exception

            ' Any other exception lands here. A source starting with "SQL Server" goes to ErrorDB,
            ' anything else is shown with its description, and Fine then runs as usual.
            CursorOFF(True, True)

            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB("")
            Else
                MsgBox(Err.Description, 16)
            End If

        End Try
Fine:

        ' PanelButtons is re-enabled only for the read button; for other senders it stays disabled
        ' as set at the start.
        If ButtonLeggi.Name = sender.Name Then PanelButtons.Enabled = True

        ' With internet selected but not connected, the read, send and password buttons are
        ' disabled whatever the read's outcome.
        If InternetSelected() AndAlso Not InternetConnected Then
            ButtonLeggi.Enabled = False
            ButtonInvia.Enabled = False
            ButtonGestionePassword.Enabled = False
            Form1.StatusLabel.Text = QWE(617)
        Else
            ' ButtonInvia needs a known serial number and a parsed first reply, or a True Tag;
            ' ButtonGestionePassword needs the first two only.
            ButtonInvia.Enabled = (MATRICOLA_MASTER <> "" AndAlso PasswordOk) Or ButtonInvia.Tag
            ButtonGestionePassword.Enabled = (MATRICOLA_MASTER <> "" AndAlso PasswordOk)
        End If

        ' Cleared on every exit through Fine, whether the read succeeded or not.
        NoClose = False

    End Sub

End Class
