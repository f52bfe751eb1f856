' Part of the FrmClima form that sends timed forcing commands for up to five checked items, picks
' and uploads a firmware file, and guards tab changes and form closing while that work runs.
' LabelFWN carries the chosen firmware: AccessibleDescription holds the full path and Text holds
' the formatted version, and a non-empty Text is what enables ButtonInviaFW. The flags NoClose and
' Tx_Fw_InProgress are raised around sends and read by FrmClima_FormClosing and
' TabControl1_Selecting, so the user cannot leave mid-transfer. For firmware type 51, icon pages
' from a matching .fim file are also sent after SendFW succeeds, before the board restart is
' awaited.
Imports System.IO

Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds fields only, with no methods. Because it is a Structure, assigning it copies every
    ''' field, so changing a copy leaves the source unchanged.
    ''' </summary>
    Public Structure TipoCfgClima
        Dim IndSlave As Byte
        Dim Matricola As String
        Dim SMS, FW_Slave, FW_Kronos As String
        Dim NumSerieCont As Long
        Dim DataInstCont, Locazione, Inquilino, Note As String
        Dim Lingua As Byte
        Dim ImpostazioniKronos As Byte
        Dim Flag As Byte
        Dim ContatoreImpulsi1, ContatoreImpulsi2, ContatoreImpulsi3 As Byte
        Dim ContatoreConfig As Integer
        Dim TipoModulo As Byte
        Dim ImpostazioniClima As Byte
        Dim NumSerieCont2 As Long
        Dim SetSanitario As Byte

        Dim CurvaClimatica As Byte
        Dim SetMandRisc, TempMandRiscMIN, TempMandRiscMAX As Byte
        Dim SetMandRaffr, TempMandRaffrMIN, TempMandRaffrMAX As Byte
        Dim SogliaUmidita As Byte
        Dim OffsetUmidita As Decimal
        Dim Matricola_eKronos As String
        Dim TollerAllTraf As String
        Dim OpzEmbedded As Integer
    End Structure

    Private Sub BF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_ON.Click, BF_OFF.Click
        Dim Secondi As Long = 0
        Dim Modo, TipoZona, Valore As Byte

        ' At least one of the five checkboxes must be ticked, or nothing is sent.
        If Not CB6.Checked And Not CB7.Checked And Not CB8.Checked And Not CB9.Checked And Not CB10.Checked Then
            MsgBox(QWE(344), MsgBoxStyle.Critical)
            Exit Sub
        End If

        If sender.name = "BF_ON" Then
            ' BF_ON takes a duration from the time-of-day part of DTPF; for example, 01:30:00
            ' gives 3600 + 1800 + 0 = 5400 seconds. BF_OFF leaves Secondi at 0, so the same calls
            ' go out with a zero duration and the labels turn white instead of khaki.
            Secondi = CType((DTPF.Value.Hour * 3600) + (DTPF.Value.Minute * 60) + DTPF.Value.Second, Long)
            If Secondi = 0 Then
                MsgBox(QWE(85), MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        ' The buttons are disabled so the handler cannot run again while commands are being sent.
        ' Every exit after this point goes through Fine, which enables them again.
        BF_ON.Enabled = False
        BF_OFF.Enabled = False
        ButtonLS.Enabled = False

        ' NoClose makes FrmClima_FormClosing cancel any close until the sends finish.
        NoClose = True

        If CB6.Checked Then
            Modo = 0
            Valore = 0
            TipoZona = 2
            ' An empty selection gives SelectedIndex -1, and CType to Byte then throws an
            ' overflow. The empty Catch swallows this, so Valore stays 0.
            Try : Valore = CType(DUD14.SelectedIndex, Byte) : Catch : End Try
            ' Each checked item gets its own call, with Modo 0, TipoZona 2 and a fourth argument
            ' from 1 to 5 that tells the items apart. On success a positive duration starts a
            ' countdown on the matching label through SetTimerForz.
            If AttivaForzatura(Cfg.IndSlave, Modo, TipoZona, 1, Valore, Secondi) Then
                If Secondi > 0 Then
                    L2.BackColor = Color.Khaki
                    SetTimerForz(Secondi, L2)
                Else
                    L2.BackColor = Color.White
                End If
            Else
                ShowMsgBoxError(QWE(86))
                ' A failed send skips every item after this one. Items already sent keep their new
                ' state.
                GoTo Fine
            End If
        End If

        If CB7.Checked Then
            Modo = 0
            Valore = 0
            TipoZona = 2
            Try : Valore = CType(DUD15.SelectedIndex, Byte) : Catch : End Try
            If AttivaForzatura(Cfg.IndSlave, Modo, TipoZona, 2, Valore, Secondi) Then
                If Secondi > 0 Then
                    L22.BackColor = Color.Khaki
                    SetTimerForz(Secondi, L22)
                Else
                    L22.BackColor = Color.White
                End If
            Else
                ShowMsgBoxError(QWE(86))
                GoTo Fine
            End If
        End If

        If CB8.Checked Then
            Modo = 0
            Valore = 0
            TipoZona = 2
            Try : Valore = CType(DUD16.SelectedIndex, Byte) : Catch : End Try
            If AttivaForzatura(Cfg.IndSlave, Modo, TipoZona, 3, Valore, Secondi) Then
                If Secondi > 0 Then
                    L20.BackColor = Color.Khaki
                    SetTimerForz(Secondi, L20)
                Else
                    L20.BackColor = Color.White
                End If
            Else
                ShowMsgBoxError(QWE(86))
                GoTo Fine
            End If
        End If

        If CB9.Checked Then
            Modo = 0
            Valore = 0
            TipoZona = 2
            Try : Valore = CType(DUD17.SelectedIndex, Byte) : Catch : End Try
            If AttivaForzatura(Cfg.IndSlave, Modo, TipoZona, 4, Valore, Secondi) Then
                If Secondi > 0 Then
                    L17.BackColor = Color.Khaki
                    SetTimerForz(Secondi, L17)
                Else
                    L17.BackColor = Color.White
                End If
            Else
                ShowMsgBoxError(QWE(86))
                GoTo Fine
            End If
        End If

        If CB10.Checked Then
            Modo = 0
            Valore = 0
            TipoZona = 2
            ' This item takes its value from the numeric up-down through CByte rather than from a
            ' list index. After a failure it simply falls through to Fine, as it is the last item.
            If AttivaForzatura(Cfg.IndSlave, Modo, TipoZona, 5, CByte(NUD14.Value), Secondi) Then
                If Secondi > 0 Then
                    L16.BackColor = Color.Khaki
                    SetTimerForz(Secondi, L16)
                Else
                    L16.BackColor = Color.White
                End If
            Else
                ShowMsgBoxError(QWE(86))
            End If
        End If

Fine:
        BF_ON.Enabled = True
        BF_OFF.Enabled = True
        ButtonLS.Enabled = True

        NoClose = False
    End Sub

    'GESTIONE INVIO FW
    Private Sub TP4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP4.Enter
        ' The combo is rebuilt each time the tab is entered. Setting SelectedIndex to 0 raises
        ' ComboBox1_TextChanged, which looks up the default firmware file. The Kronos entry is
        ' offered only when bit 0 of ImpostazioniKronos is set.
        LabelFWN.Text = Nothing
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(QWE(47))   'FW Clima
        ComboBox1.SelectedIndex = 0
        If (Cfg.ImpostazioniKronos And 1) <> 0 Then ComboBox1.Items.Add("Kronos")
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        LabelFWN.Text = Nothing
        LabelFWN.AccessibleDescription = Nothing
        ' For each target, FileFWFound is asked for a firmware file of the matching revision, and
        ' the path it returns is stored in AccessibleDescription. If a Kronos board code is not 0,
        ' 545 or 623, no case matches, the label stays empty, and LabelFWN_TextChanged keeps the
        ' send button disabled.
        Select Case ComboBox1.Text
            Case QWE(47)    'FW Clima
                Label91.Visible = False
                LabelFWN.AccessibleDescription = FileFWFound(REVFW_546)
            Case "Kronos"
                Select Case CodiceSchedaKronos
                    Case 0, 545
                        Label91.Text = "(ICI Kronos)" : Label91.Visible = True
                        LabelFWN.AccessibleDescription = FileFWFound(REVFW_545)
                    Case 623
                        Label91.Text = "(e-kronos)" : Label91.Visible = True
                        LabelFWN.AccessibleDescription = FileFWFound(REVFW_623)
                End Select
        End Select
        If LabelFWN.AccessibleDescription <> "" Then LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)
    End Sub

    Private Sub LabelFWN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelFWN.TextChanged
        ' The send button follows the label: any displayed firmware enables it, and empty text
        ' disables it.
        ButtonInviaFW.Enabled = Not LabelFWN.Text = ""
    End Sub

    Private Sub ButtonSelectFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFW.Click
        Dim fn2 As Integer = FreeFile()
        ' A .dfw file named after the application title, in DirAllUsers, remembers the last
        ' firmware folder. Its first line becomes the dialog's starting folder; without the file,
        ' the Documents folder is used.
        If File.Exists(DirAllUsers & "\" & My.Application.Info.Title & ".dfw") Then
            FileOpen(fn2, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input) : OpenFileDialog1.InitialDirectory = LineInput(fn2) : FileClose(fn2)
        Else
            OpenFileDialog1.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If
        OpenFileDialog1.Filter = "Firmware files (*.MHX)|*.MHX"
        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = Nothing
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim RealName As String
            LabelFWN.Text = Nothing

            Dim FW As String = OpenFileDialog1.SafeFileName.Substring(0, OpenFileDialog1.SafeFileName.LastIndexOf("."))
            ' The name from GetRealName must contain the code expected for the current target:
            ' FW0546A for the clima firmware, FW0545A for board code 0 or 545, and FW0623AA for
            ' 623. If it does not, the label stays cleared.
            RealName = GetRealName(OpenFileDialog1.FileName)
            Select Case ComboBox1.Text
                Case QWE(47)    'FW Clima
                    If Not RealName.Contains("FW0546A") Then
                        MsgBox(QWE(137), MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                Case "Kronos"
                    Select Case CodiceSchedaKronos
                        Case 0, 545
                            If Not RealName.Contains("FW0545A") Then
                                MsgBox(QWE(137), MsgBoxStyle.Critical)
                                Exit Sub
                            End If
                        Case 623
                            If Not RealName.Contains("FW0623AA") Then
                                MsgBox(QWE(137), MsgBoxStyle.Critical)
                                Exit Sub
                            End If
                    End Select
            End Select

            fn2 = FreeFile()
            ' The chosen file's folder is saved only after the name check passes, so a rejected
            ' file does not change the remembered folder.
            FileOpen(fn2, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output) : Print(fn2, IO.Path.GetDirectoryName(OpenFileDialog1.FileName.Replace("\", "/"))) : FileClose(fn2)
            LabelFWN.AccessibleDescription = OpenFileDialog1.FileName
            LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)
        End If
    End Sub

    Private Sub ButtonInviaFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInviaFW.Click
        ' If the label matches the board's recorded Kronos version once every "e" is removed, the
        ' user is asked to confirm; answering No sends nothing.
        If ComboBox1.Text = "Kronos" AndAlso LabelFWN.Text = Cfg.FW_Kronos.Replace("e", "") Then
            If MsgBox(QWE(478), MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If

        ComboBox1.Enabled = False : ButtonInviaFW.Enabled = False : ButtonSelectFW.Enabled = False
        ' Tx_Fw_InProgress blocks tab changes and form closing until Fine clears it.
        Tx_Fw_InProgress = True
        CursorON(True, QWE(142))
        Dim RealName As String = LabelFWN.AccessibleDescription

        ' Any exception from CreaFileDat marks the file as invalid through WrongFW, and the
        ' transfer stops before anything is sent.
        Try : lorvaDex.CreaFileDat(RealName) : Catch : WrongFW = True : End Try
        If WrongFW Then
            CursorOFF(True, True)
            MsgBox(QWE(137), MsgBoxStyle.Critical)  'Firmware NON Valido
            GoTo Fine
        End If

        Form1.StatusLabel.Text = QWE(143)   'CARICAMENTO

        Dim TipoFW As Byte
        ' The transfer type is 17 for the clima firmware, 19 for Kronos board code 0 or 545, and
        ' 51 for 623. For any other board code it stays 0.
        Select Case ComboBox1.Text
            Case QWE(47)    'FW Clima
                TipoFW = 17
            Case "Kronos"
                Select Case CodiceSchedaKronos
                    Case 0, 545
                        TipoFW = 19
                    Case 623
                        TipoFW = 51
                End Select
        End Select

        If SendFW(RealName, TipoFW, Nothing, myPB) Then
            If TipoFW = 51 Then 'kronos - invio anche le icone
                Dim RealNameFIM As String = LabelFWN.AccessibleDescription
                'tolgo l'estensione del file da RealNameFIM e trovo il percorso
                Dim RealNameSenzaExt As String = IO.Path.GetFileNameWithoutExtension(RealNameFIM.Replace("\", "/"))
                Dim DirStr As String = IO.Path.GetDirectoryName(RealNameFIM.Replace("\", "/"))

                'recupero il fileIC da caricare
                Dim FileIconeStr As String = ""
                ' The icon file is found by matching the firmware file name, without its
                ' extension, against the FW field of Tab_eKronos. If nothing matches, the IC of
                ' the last table entry is used.
                For In1 As Integer = 1 To Tab_eKronos.Count
                    If Tab_eKronos(In1 - 1).FW = RealNameSenzaExt Then
                        FileIconeStr = Tab_eKronos(In1 - 1).IC
                        Exit For
                    End If
                Next
                If FileIconeStr = "" Then FileIconeStr = Tab_eKronos(Tab_eKronos.Count - 1).IC

                ' The icon revision is built from characters 9 and 10 and the number parsed from
                ' position 12 onward. Icons are uploaded only when this differs from RevIcone.
                Dim FileIcone As String = FileIconeStr(9) & "." & FileIconeStr(10) & "." & CType(Val(FileIconeStr.Substring(12)), String)
                If FileIcone <> RevIcone Then
                    'leggo icone dal file
                    Dim RealNameICONE As String = DirStr & "\" & FileIconeStr
                    Dim FileIcoContent() As Byte = GetFileFim(RealNameICONE & ".fim")
                    Dim TotQuartine As Integer = Nothing
                    Dim TotResto As Integer

                    'carico icone
                    Dim InB, In1 As Integer
                    Dim PagD1, PagD2 As Byte
                    ' Icons go out in 256-byte pages numbered from 1. For example, 1000 bytes
                    ' gives 3 full pages and a remainder of 232. The progress maximum is then 4,
                    ' which matches the 3 increments in the loop plus the 1 after the closing
                    ' packet.
                    TotQuartine = FileIcoContent.Count \ 256
                    TotResto = FileIcoContent.Count Mod 256
                    Form1.StatusPB.Maximum = TotQuartine + 1
                    For In1 = 1 To TotQuartine
                        PagD1 = CByte(In1 Mod 256)
                        PagD2 = CByte(In1 \ 256)
                        Dim Temp(255) As Byte
                        Array.ConstrainedCopy(FileIcoContent, 256 * (In1 - 1), Temp, 0, 256)

                        ' Each packet is filled into DatiTX as the page number, low byte then high
                        ' byte, followed by the page data, and then sent with command 52.
                        DatiTX.Add(PagD1)
                        DatiTX.Add(PagD2)

                        For InB = 0 To 255
                            DatiTX.Add(Temp(InB))
                        Next

                        If Not SendCommand(0, 52, False, False) Then
                            CursorOFF(True, True) : ShowMsgBoxError(QWE(144))   'Comunicazione con la scheda fallita...
                            GoTo Fine
                        End If

                        Form1.StatusPB.Value += 1
                    Next

                    If TotResto > 0 Then
                        Dim Temp(TotResto - 1) As Byte
                        ' After the loop, In1 equals TotQuartine + 1, so the remainder is read
                        ' from offset 256 × TotQuartine and goes out as the next page number. In
                        ' the 1000-byte example, page 4 carries 232 bytes starting at offset 768.
                        Array.ConstrainedCopy(FileIcoContent, 256 * (In1 - 1), Temp, 0, TotResto)

                        DatiTX.Add(CByte(In1 Mod 256))
                        DatiTX.Add(CByte(In1 \ 256))

                        For InB = 0 To TotResto - 1
                            DatiTX.Add(Temp(InB))
                        Next

                        If Not SendCommand(0, 52, False, False) Then
                            CursorOFF(True, True) : ShowMsgBoxError(QWE(144))   'Comunicazione con la scheda fallita...
                            GoTo Fine
                        End If
                    End If

                    ' A final command-52 packet with page number 0 and no data follows the icon
                    ' pages.
                    DatiTX.Add(CByte((0) Mod 256))
                    DatiTX.Add(CByte((0) \ 256))

                    If Not SendCommand(0, 52, False, False) Then
                        CursorOFF(True, True) : ShowMsgBoxError(QWE(144))   'Comunicazione con la scheda fallita...
                        GoTo Fine
                    End If

                    Form1.StatusPB.Value += 1
                End If

                ' Command 53 with page number 0 is sent for every type-51 transfer, even when the
                ' icon upload was skipped.
                DatiTX.Add(CByte((0) Mod 256))
                DatiTX.Add(CByte((0) \ 256))

                If Not SendCommand(0, 53, False, False) Then
                    CursorOFF(True, True) : ShowMsgBoxError(QWE(144))   'Comunicazione con la scheda fallita...
                    GoTo Fine
                End If
            End If

            Form1.StatusPB.Style = ProgressBarStyle.Marquee

            CursorON(True, QWE(44)) 'RISTART SCHEDA...

            ' Up to five attempts are made, each one after Wait(2). For types 19 and 51 the first
            ' attempt succeeds at once. For other types, Switch_Troll_To_ICI must succeed, or the
            ' next attempt follows; after five failures, message 281 is shown.
            For In1 As Integer = 1 To 5
                Wait(2)

                Select Case TipoFW
                    Case 19
                    Case 51
                    Case Else
                        Dim Risposta As String = ""
                        If Not Switch_Troll_To_ICI(Risposta) Then Continue For
                End Select

                CursorOFF(True, True)
                ' The slave number from TBI and a 0 are queued in ListSlave before Chiamata(160,
                ' ""), so the table update covers this board.
                ListSlave.Add(CByte(TBI.Text))
                ListSlave.Add(0)
                Chiamata(160, "")   'aggiorno la tabella
                MsgBox(QWE(146), MsgBoxStyle.Information)   'TRASFERIMENTO EFFETTUATO CON SUCCESSO
                GoTo Fine
            Next
            CursorOFF(True, True)
            MsgBox(QWE(281), MsgBoxStyle.Critical)  'NON è STATO POSSIBILE RIPRISTINARE LA SCHEDA
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(144))   'Comunicazione con la scheda fallita...
        End If
Fine:
        ButtonInviaFW.Enabled = True : ButtonSelectFW.Enabled = True : ComboBox1.Enabled = True
        Tx_Fw_InProgress = False
    End Sub

    'CHIUSURE
    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyDown
        ' Only under CONN_DIR does Ctrl+Alt+W open the password dialog.
        If CONN_DIR AndAlso e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.W Then FrmInsertPassword.ShowDialog()
    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Selecting
        ' A tab change is cancelled during a firmware transfer, while InModifica is set, while
        ' P_SS is visible, or while TP3 is selected and BL1 is dark green. Handles clause accepts
        ' a plain EventArgs, but the Selecting event supplies a TabControlCancelEventArgs, so the
        ' cast to it can reach Cancel.
        If Tx_Fw_InProgress OrElse InModifica OrElse P_SS.Visible OrElse (TabControl1.SelectedTab.Name = "TP3" AndAlso BL1.BackColor = Color.DarkGreen) Then
            CType(e, TabControlCancelEventArgs).Cancel = True
        Else
            If TabControl1.SelectedTab.Name = "TP3" Then
                View2ndZone()
            End If
        End If
    End Sub

    Private Sub FrmClima_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is refused while a firmware transfer or a forcing send is in progress.
        If Tx_Fw_InProgress OrElse NoClose Then e.Cancel = True
    End Sub

    Private Sub FrmClima_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Without CONN_DIR, only the FrmBririzo controls are enabled again. With CONN_DIR, the
        ' flag is cleared, Form1's menus and grid are enabled again, its timer is stopped, the SP
        ' port is closed with any error ignored, and the database is disconnected.
        If Not CONN_DIR Then
            FrmBririzo.TabControl1.Enabled = True : FrmBririzo.GroupBox5.Enabled = True
        Else
            CONN_DIR = False
            Form1.mnuFile.Enabled = True : Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            Form1.TimerConnDir.Enabled = False
            Try : SP.Close() : Catch : End Try
            DisConnectDB()
        End If
    End Sub
End Class
