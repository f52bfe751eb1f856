' Sends the stored master configuration to the connected device as up to three frames, re-reads
' it, and decides whether the form may close. Each frame is built in the shared DatiTX list with
' DatiTX.Add, LoadString and LoadNumeric, then sent with SendCommand. A failed send jumps to the
' ERR label, and every path ends at FINE, which re-enables the buttons and clears NoClose. While
' NoClose is set, FormClosing cancels and WebReset ignores clicks. Closing either discards the
' last grid row, when TipoMaster is 0, or records the firmware status and disconnects the
' database.
Partial Public Class FrmInstallazione
    Inherits System.Windows.Forms.Form

    Friend WithEvents TimerCloseC As System.Windows.Forms.Timer
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LedGPRS As System.Windows.Forms.Label
    Friend WithEvents Linketerm As System.Windows.Forms.LinkLabel
    Friend WithEvents WebReset As System.Windows.Forms.Button
    Friend WithEvents TimerBusy As System.Windows.Forms.Timer
    Friend WithEvents TimerErr As System.Windows.Forms.Timer

    ''' <summary>
    ''' Sent as a two-byte numeric field right after the serial in both the slave and the master
    ''' frames.
    ''' </summary>
    Dim ContConfMaster As Long


#Region "Funzioni INVIO"

    Private Sub ButtonInvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvia.Click
        ' Blocks FormClosing and WebReset until FINE clears it, so the form cannot close in the
        ' middle of a send.
        NoClose = True
        L1.Focus()
        PanelButtons.Enabled = False
        CursorON(True, QWE(37))
        ' First frame: type byte 1, serial (7), counter (2), master type (1), two 7-character IDs,
        ' then three zero bytes.
        DatiTX.Add(1) 'CTRL_SLAVE
        LoadString(MATRICOLA_MASTER, 7)
        LoadNumeric(ContConfMaster, 2)
        LoadNumeric(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster, 1)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).IDMaster, 7)
        LoadString(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst, 7)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)

        Dim R1 As Date
        Dim R2 As String
        Dim R3, R4, R5 As Byte

        Try
            ' The year is sent as an offset from GetYear, followed by month, day and two zero
            ' bytes.
            R1 = CDate(Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).DataInst)
            DatiTX.Add(R1.Year - GetYear(R1.Year, False))
            DatiTX.Add(R1.Month)
            DatiTX.Add(R1.Day)
            DatiTX.Add(0)
            DatiTX.Add(0)
        Catch
            ' When CDate fails, the text is split on its first and last "/". For "25/12/19" this
            ' gives R3=25, R4=12 and R5=19, sent as year offset, 12, 25, so the first part goes
            ' last.
            R2 = Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).DataInst
            R3 = CByte(R2.Substring(0, R2.IndexOf("/")))
            R4 = CByte(R2.Substring(R2.IndexOf("/") + 1, R2.LastIndexOf("/") - R2.IndexOf("/") - 1))
            R5 = CByte(R2.Substring(R2.LastIndexOf("/") + 1))
            R5 = R5 - GetYear(R5, False)
            DatiTX.Add(R5)
            DatiTX.Add(R4)
            DatiTX.Add(R3)
            DatiTX.Add(0)
            DatiTX.Add(0)
        End Try

        ' Now is read once so that all five fields come from the same instant and cannot straddle
        ' a minute change; the year is sent as its last two digits.
        Dim _now As Date = Now
        DatiTX.Add(CByte(_now.Year Mod 100))
        DatiTX.Add(CByte(_now.Month))
        DatiTX.Add(CByte(_now.Day))
        DatiTX.Add(CByte(_now.Hour))
        DatiTX.Add(CByte(_now.Minute))

        ' The second argument of LoadString is the field width, and the layout depends on these
        ' exact widths.
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Descrizione, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Indirizzo, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Citta, 20)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Provincia, 20)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Nazione, 20)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).Note, 25)
        ' Two blank fields keep the later fields at their fixed positions.
        LoadString("", 20)
        LoadString("", 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).NumTelMaster, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).NumTelSMS, 30)

        ' A trailing zero ends the frame. If SendCommand fails, the code jumps to ERR and skips
        ' every later frame.
        DatiTX.Add(0)
        Dim result As Boolean = SendCommand(0, 36, False, True)
        If Not result Then GoTo ERR

        ' Set only after the first frame is accepted; FINE uses it to enable the password button.
        PasswordOk = True

        ' Second frame: type 3, serial, counter, call-enable byte, five 30-character SMS entries
        ' and five blank 30-character fields.
        DatiTX.Add(3) 'CTRL_MASTER
        LoadString(MATRICOLA_MASTER, 7)
        LoadNumeric(ContConfMaster, 2)

        DatiTX.Add(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).AbilChiamate)

        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).SMS1, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).SMS2, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).SMS3, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).SMS4, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).SMS5, 30)

        LoadString("", 30)
        LoadString("", 30)
        LoadString("", 30)
        LoadString("", 30)
        LoadString("", 30)

        result = SendCommand(0, 36, False, True)
        If Not result Then GoTo ERR

        'ABILITAZIONE MODULO GPRS

        If DUD1.SelectedIndex = 0 AndAlso _
            Val(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).FW.Substring(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).FW.LastIndexOf(".") + 1)) > 13 Then GoTo CONF
        ' The GPRS frame is sent when the number after the last "." in FW exceeds 13 for selection
        ' 0 or 26 for selection 1. For example, FW ending ".14" with selection 0 goes to CONF.
        If DUD1.SelectedIndex = 1 AndAlso _
            Val(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).FW.Substring(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).FW.LastIndexOf(".") + 1)) > 26 Then GoTo CONF
        ' Selections 2 to 4 always reach CONF. Any other selection skips the third frame and goes
        ' straight to L3.
        If DUD1.SelectedIndex <> 2 AndAlso DUD1.SelectedIndex <> 3 AndAlso DUD1.SelectedIndex <> 4 Then GoTo L3

CONF:
        DatiTX.Add(5) 'CTRL_CONF_GPRS
        LoadString(MATRICOLA_MASTER, 7)

        ' Bit mask of enabled channels: 1 for GPRS, 4 for LAN, 8 for LAN plus WiFi1, 32 for WiFi1
        ' alone, 64 for LAN plus WiFi2. GPRS with LAN and WiFi1 gives 1|4|8 = 13. No flags, WiFi2
        ' without LAN, or LAN with both WiFi options add no bits.
        Dim AbilVia As Byte = 0

        If Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).AbilGPRS Then
            AbilVia = AbilVia Or 1
        End If

        Dim AbilLAN, AbilWIFI1, AbilWIFI2 As Boolean

        AbilLAN = Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN
        AbilWIFI1 = Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_AbilWiFi
        AbilWIFI2 = Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_AbilWiFi2

        If Not AbilLAN AndAlso Not AbilWIFI1 AndAlso Not AbilWIFI2 Then

        ElseIf AbilLAN AndAlso Not AbilWIFI1 AndAlso Not AbilWIFI2 Then

            AbilVia = AbilVia Or 4

        ElseIf AbilLAN AndAlso AbilWIFI1 AndAlso Not AbilWIFI2 Then

            AbilVia = AbilVia Or 4
            AbilVia = AbilVia Or 8

        ElseIf Not AbilLAN AndAlso AbilWIFI1 AndAlso Not AbilWIFI2 Then

            AbilVia = AbilVia Or 32

        ElseIf AbilLAN AndAlso Not AbilWIFI1 Then

            If AbilWIFI2 Then
                AbilVia = AbilVia Or 4
                AbilVia = AbilVia Or 64
            End If

        End If

        DatiTX.Add(AbilVia)

        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).APN, 30)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).GPRS_UserName, 20)
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).GPRS_Password, 20)
        ' When the text box is hidden, a default value is written into the dataset row itself
        ' before sending, so the stored data changes too; the same happens for the port below.
        If Not Me.TextBox6.Visible Then Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_URL = "www.device-portal.example"
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_URL, 30)
        If Not Me.TextBox7.Visible Then Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).NumPorta = "10051"
        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).NumPorta, 5)
        LoadNumeric(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).FreqConn, 2)

        LoadString(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_NomeRete, 20)
        ' A name shorter than 20 characters gets a zero byte right after its last character inside
        ' the 20-byte field. With a name of length 8, index Count-20+8 is the field's ninth byte.
        ' This relies on LoadString appending exactly 20 bytes.
        If Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_NomeRete.Length < 20 Then
            DatiTX(DatiTX.Count - 20 + Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_NomeRete.Length) = 0
        End If
        ' The password is copied as character codes into a 32-byte buffer with zeros after it.
        ' Bytes 0–19 form the Ethernet part and bytes 20–31 the Wi-Fi part, which is sent after
        ' the protection type.
        Dim pwd(31) As Byte
        For i As Integer = 1 To Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_Password.Length
            pwd(i - 1) = Asc(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_Password(i - 1))
        Next
        Dim PWD_ETH(19), PWD_WIFI(11) As Byte
        Array.ConstrainedCopy(pwd, 0, PWD_ETH, 0, PWD_ETH.Length)
        Array.ConstrainedCopy(pwd, 20, PWD_WIFI, 0, PWD_WIFI.Length)
        DatiTX.AddRange(PWD_ETH)
        ' Asc of the value's text sends the code of its first character.
        DatiTX.Add(Asc(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_TipoPassword.ToString))
        DatiTX.Add(0) 'spare

        ' The protection type is always sent as three bytes: values 0–8 as one ASCII digit plus
        ' two zeros, 9 and 10 as three ASCII digits. Any other value adds nothing and shortens the
        ' frame.
        Select Case Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_TipoProtezione
            Case 0, 1, 2, 3, 4, 5, 6, 7, 8
                DatiTX.Add(Asc(Me.DatabaseDataSet.TabAnagraficaMaster.Item(0).LAN_TipoProtezione.ToString))
                DatiTX.Add(0) 'spare
                DatiTX.Add(0) 'spare
            Case 9
                DatiTX.Add(49) '1
                DatiTX.Add(48) '0
                DatiTX.Add(53) '5
            Case 10
                DatiTX.Add(49) '1
                DatiTX.Add(48) '0
                DatiTX.Add(54) '6
        End Select

        DatiTX.AddRange(PWD_WIFI)

        result = SendCommand(0, 36, False, True)
        If Not result Then GoTo ERR

' Reached after the third frame or when it is skipped. After the call and a half-second wait, the
' settings are read back through ButtonLeggi_Click before the status checks.
L3:
        Chiamata(40, "")

        Wait(0.5)

        ButtonLeggi_Click(ButtonInvia, Nothing)

        If BL3.BackColor = Color.Lime Then

            If LedGPRS.ImageIndex = 0 Then
                If DCD Then
                    MsgBox(QWE(506), MsgBoxStyle.Information)
                Else
                    MsgBox(QWE(531), MsgBoxStyle.Information)
                End If
            End If

        End If


        ' Success path: jumps over the error handling.
        GoTo FINE
' Reached only when a SendCommand returns False.
ERR:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(38))

' Both paths run this. The password button needs a non-empty serial and at least the first frame
' accepted.
FINE:
        PanelButtons.Enabled = True
        If InternetSelected() AndAlso Not InternetConnected Then
            ButtonLeggi.Enabled = False
            ButtonInvia.Enabled = False
            ButtonGestionePassword.Enabled = False
            Form1.StatusLabel.Text = QWE(617)
        Else
            ButtonGestionePassword.Enabled = MATRICOLA_MASTER <> "" AndAlso PasswordOk
        End If
        NoClose = False

    End Sub

#End Region

#Region "Gestione Password e WebReset"

    Private Sub ButtonGestionePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGestionePassword.Click
        FrmInsertPassword.ShowDialog()
    End Sub

    Private Sub WebReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebReset.Click
        ' Serial first, then type byte 2, then command 46. On success the button stays disabled
        ' and the LED index is set to 0; on failure the button is re-enabled.
        If NoClose Then Exit Sub
        CursorON(True, "")
        WebReset.Enabled = False
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(2) 'CTRL_SLAVE_WEB_RESET
        DatiTX.Add(0)
        If SendCommand(0, 46, False, False) Then
            LedGPRS.ImageIndex = 0
        Else
            WebReset.Enabled = True
        End If
        CursorOFF(True, False)

        Label19.Focus()
    End Sub


    Private Sub Linketerm_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linketerm.LinkClicked

        ' Opens the link text with the shell's default handler.
        Process.Start(Linketerm.Text)

    End Sub

#End Region

#Region "Timers"

    ''' <summary>
    ''' Heartbeat counter written by TimerBusy.
    ''' </summary>
    Dim p As Long

    Private Sub TimerC_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerC.Tick
        ' Parses "mm:ss", adds one second and reformats it, so "01:59" becomes 119+1=120 and shows
        ' "02:00".
        Dim s() As String = Split(Me.Label30.Text, ":")
        Dim secondi As UInt16 = (CDbl(s(0)) * 60) + CDbl(s(1))
        secondi += 1
        Me.Label30.Text = Format(secondi \ 60, "00") & ":" & Format(secondi Mod 60, "00")

    End Sub

    Private Sub TimerErr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerErr.Tick
        ' Stops first so that it fires only once before reporting and closing.
        Me.TimerErr.Stop()
        ErrorDB("")
        Me.Close()
    End Sub

    'CHIUSURA FORM
    Private Sub TimerCloseC_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCloseC.Tick
        ' Stops itself so it runs once. Then it either re-enables the level-1 tab control or
        ' closes the level-2 form.
        Me.TimerCloseC.Stop()
        If CaldaiaLiv2 = 0 Then
            FrmCaldaiaL1.TabControl1.Enabled = True
        Else
            FrmCaldaiaL2.Close()
        End If
    End Sub

    Private Sub TimerBusy_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBusy.Tick
        ' The first tick gives p=1 and creates the hidden directory. On wrap, p restarts at 2, so
        ' the directory check never runs again. Write errors are ignored so the timer keeps
        ' ticking; the file is deleted on close.
        If p = Long.MaxValue Then p = 1
        p += 1
        Try
            If p = 1 AndAlso Not IO.Directory.Exists(IO.Path.GetDirectoryName(Me.AccessibleName)) Then
                sCreateDirectory(IO.Path.GetDirectoryName(Me.AccessibleName))
                SetAttr(IO.Path.GetDirectoryName(Me.AccessibleName), vbHidden)
            End If
            IO.File.WriteAllText(Me.AccessibleName, p.ToString)
        Catch
        End Try
    End Sub

#End Region

    Private Sub FrmInstallazione_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim TipoFw As Byte

        If Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 0 Then

            Dim DB As Object = Form1.DGV.Rows(Form1.DGV.RowCount - 1).Cells("C3").Value
            ' The grid's last row is removed and the file named in its C3 cell is deleted. This
            ' branch never cancels closing.
            sFileDelete(DirDB & "\" & Form1.DGV.Rows(Form1.DGV.RowCount - 1).Cells("C3").Value)
            Form1.DGV.Rows.RemoveAt(Form1.DGV.RowCount - 1) 'CANCELLO LA RIGA DAL DATAGRID VIEW
            TimerBusy.Stop()
            sFileDelete(Me.AccessibleName)

        Else

            ' Each active condition cancels the close and leaves TimerBusy running; only when all
            ' are clear does the cleanup below run.
            If DCD Then
                e.Cancel = True
                Exit Sub
            End If

            If ButtonConnetti.Text = QWE(MSG_DISCONNETTI) OrElse ButtonConnetti.Text = QWE(MSG_ANNULLA) Then
                e.Cancel = True
                Exit Sub
            End If

            If FrmGSM.Connecting Then
                e.Cancel = True
                Exit Sub
            End If

            If Tx_Fw_InProgress Then
                e.Cancel = True
                Exit Sub
            End If

            If NoClose Then
                e.Cancel = True
                Exit Sub
            End If
            TimerBusy.Stop()

            ' Maps the selection to a firmware type code; any other index leaves TipoFw at 0.
            Select Case Me.DUD1.SelectedIndex

                Case 0 '9000  
                    TipoFw = 1

                Case 1 '9500 M700
                    TipoFw = 2

                Case 2 '9500 U300
                    TipoFw = 3

                Case 3 '9500 SIX4
                    TipoFw = 8

                Case 4 '9000 MIX
                    TipoFw = 11

            End Select

            ' Writes into the grid's selected row, so one row must be selected.
            Form1.DGV.SelectedRows(0).Cells("C10").Value = GetFwStatus(TipoFw, Me.TB5.Text, Nothing, Nothing, Nothing, Nothing, Nothing)
            Form1.DGV.SelectedRows(0).Cells("C10").Tag = FwStatus

            ' The database is disconnected before FixDB works on FileDB.
            DisConnectDB()
            FixDB(FileDB, False)

            sFileDelete(Me.AccessibleName)

            ' The bsy folder is removed only when it holds no files.
            If IO.Directory.Exists(DirDB & "\bsy") AndAlso IO.Directory.GetFiles(DirDB & "\bsy").Count = 0 Then
                sDeleteDirectory(DirDB & "\bsy")
            End If

            SetConnection(False)
            CursorOFF(True, True)

            Form1.LedRX.BackColor = Color.Transparent
            Form1.LedTX.BackColor = Color.Transparent

        End If

    End Sub

    Private Sub FrmInstallazione_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Re-enables the main form's menus and grid, then resets the shared flags. Closing SP
        ' ignores any exception.
        Form1.mnuFile.Enabled = True
        Form1.mnuComDir.Enabled = True
        Form1.mnuChiamateAut.Enabled = True
        Form1.SmnuChangeFolderDB.Enabled = True
        Form1.DGV.Enabled = True
        Form1.DGV.ClearSelection()
        CloseAllForms("Form1")

        FirstAccess = False
        M701 = False
        Try
            SP.Close()
        Catch
        End Try

    End Sub

End Class
