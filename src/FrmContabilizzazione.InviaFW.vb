' Uploads a firmware file to a device and blocks tab changes and form closing while the upload
' runs. ButtonInviaFW_Click builds the data file with CreaFileDat and sends it with SendFW, using
' a code chosen from the combo box and the board code. When the code is 51, it may also send an
' icon file in 256-byte pages with command 52, and then sends command 53. It then checks the
' device up to five times. The shared flag Tx_Fw_InProgress is set for the whole upload and is
' read by TabControl1_Selecting and FormClosing. FormClosed restores the calling window, or ends a
' direct connection.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    Public Structure TipoCfgContab
        Public IndSlave As Byte
        Public Matricola As String
        Public SMS As String
        Public FW_Slave As String
        Public FW_Kronos As String
        Public NumSerieCont As Int64
        Public DataInstCont As String
        Public Locazione As String
        Public Inquilino As String
        Public Note As String
        Public Lingua As Byte

        Public ImpostazioniKronos As Byte
        Public Flag As Byte

        Public ContatoreImpulsi1 As Byte
        Public ContatoreImpulsi2 As Byte
        Public ContatoreImpulsi3 As Byte
        Public ContatoreConfig As Integer
        Public SogliaUmidita As Byte
        Public OffsetUmidita As Decimal
        'v1.1.2.4
        Public Matricola_eKronos As String
        Public ImpostazioniClima As Byte
        Public TipoModulo As Byte
        Public OpzioniSchemaImpianto As Int64
        Public TollerAllTraf As String
    End Structure

    ' Programmable outputs F1 and F2 as numbered by the forcing command (AttivaForzatura).
    Private Const FORZ1 As Byte = 1
    Private Const FORZ2 As Byte = 2


    Private Sub ButtonInviaFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInviaFW.Click
        Dim i As Integer
        Dim cod As Byte

        ' For Kronos, if the loaded firmware's name matches the current firmware with "e" removed,
        ' the user must confirm. Answering No returns before any control is disabled.
        If ComboBox1.Text = "Kronos" AndAlso LabelFWN.Text = Cfg.FW_Kronos.Replace("e", "") Then
            If MsgBox(QWE(478), MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ComboBox1.Enabled = False
        ButtonInviaFW.Enabled = False
        ButtonSelectFW.Enabled = False

        ' This flag stays set until VIA or the WrongFW exit clears it. Meanwhile
        ' TabControl1_Selecting and FormClosing cancel any tab change or close.
        Tx_Fw_InProgress = True

        CursorON(True, QWE(142))

        ' The chosen firmware path is held in the label's AccessibleDescription.
        Dim p As String = LabelFWN.AccessibleDescription
        Try
            ' Any exception from CreaFileDat is treated the same as WrongFW. The controls are
            ' re-enabled and the flag is cleared before returning.
            CreaFileDat(p)
        Catch
            WrongFW = True
        End Try

        If WrongFW Then
            CursorOFF(True, True)
            MsgBox(QWE(137), MsgBoxStyle.Critical)
            ButtonInviaFW.Enabled = True
            ButtonSelectFW.Enabled = True
            ComboBox1.Enabled = True
            Tx_Fw_InProgress = False
            Exit Sub
        End If

        Form1.StatusLabel.Text = QWE(143)

        ' QWE(139) gives code 17. Kronos gives 19 for board code 0 or 545 and 51 for 623. Any
        ' other case leaves cod at 0, and that value is passed to SendFW.
        Select Case ComboBox1.Text
            Case QWE(139)
                cod = 17
            Case "Kronos"
                Select Case CodiceSchedaKronos
                    Case 0, 545
                        cod = 19
                    Case 623
                        'ADUL12
                        cod = 51
                End Select
        End Select

        If SendFW(p, cod, Nothing, myPB) Then
            If cod = 51 Then
                'ADUL14
                '-----------
                Dim nome As String = LabelFWN.AccessibleDescription
                ' Backslashes become forward slashes before the name and directory are split.
                Dim Nome_file As String = IO.Path.GetFileNameWithoutExtension(nome.Replace("\", "/"))
                Dim path As String = IO.Path.GetDirectoryName(nome.Replace("\", "/"))
                Dim Nome_file_eKronos As String = ""
                ' Finds the IC entry whose FW matches the firmware file name. If there is no
                ' match, the last entry of Tab_eKronos is used.
                For i = 1 To Tab_eKronos.Count
                    If Tab_eKronos.Item(i - 1).FW = Nome_file Then
                        Nome_file_eKronos = Tab_eKronos.Item(i - 1).IC
                        Exit For
                    End If
                Next
                If Nome_file_eKronos = "" Then Nome_file_eKronos = Tab_eKronos.Item(Tab_eKronos.Count - 1).IC

                ' Builds a version from characters 9 and 10 plus the numeric value from index 12.
                ' For example, '1', '2' and "05" give "1.2.5". The icon file is sent only if this
                ' differs from RevIcone.
                If Nome_file_eKronos(9) & "." & Nome_file_eKronos(10) & "." & Val(Nome_file_eKronos.Substring(12)) <> RevIcone Then
                    Dim Path_Name As String = path & "\" & Nome_file_eKronos
                    Dim FileBIN() As Byte = GetFileFim(Path_Name & ".fim")
                    ' For example, a 600-byte file gives NumPag 2 and NumRimanenze 88, so the
                    ' progress maximum is 3.
                    Dim NumPag As Int32 = (FileBIN.Count \ 256)
                    Dim NumRimanenze As Integer = FileBIN.Count Mod 256
                    Form1.StatusPB.Maximum = NumPag + 1
                    Dim OfsC As Byte
                    Dim OfsL As Byte
                    Dim j As Integer
                    Dim Data(0 To 255) As Byte
                    For j = 1 To NumPag
                        ' Each frame starts with a two-byte page index, low byte first and
                        ' counting from 1, followed by 256 data bytes. DatiTX is filled before
                        ' each command 52.
                        OfsC = j Mod 256
                        OfsL = j \ 256
                        Array.ConstrainedCopy(FileBIN, (256 * (j - 1)), Data, 0, 256)
                        DatiTX.Add(OfsC)
                        DatiTX.Add(OfsL)
                        For i = 0 To 255
                            DatiTX.Add(Data(i))
                        Next
                        If Not SendCommand(0, 52, False, False) Then
                            CursorOFF(True, True)
                            ShowMsgBoxError(QWE(144))
                            GoTo VIA
                        End If
                        Form1.StatusPB.Value += 1
                    Next
                    ' After the loop, j is NumPag + 1, so the last partial page takes the next
                    ' index. For 600 bytes that is index 3, offset 512 and 88 bytes.
                    If NumRimanenze > 0 Then
                        Dim Data2(0 To NumRimanenze - 1) As Byte
                        Array.ConstrainedCopy(FileBIN, (256 * (j - 1)), Data2, 0, NumRimanenze)
                        DatiTX.Add(j Mod 256)
                        DatiTX.Add(j \ 256)
                        For i = 0 To NumRimanenze - 1
                            DatiTX.Add(Data2(i))
                        Next
                        If Not SendCommand(0, 52, False, False) Then
                            CursorOFF(True, True)
                            ShowMsgBoxError(QWE(144))
                            GoTo VIA
                        End If
                    End If
                    ' A frame with index 0 and no data closes the icon transfer.
                    DatiTX.Add(0)
                    DatiTX.Add(0)
                    If Not SendCommand(0, 52, False, False) Then
                        CursorOFF(True, True)
                        ShowMsgBoxError(QWE(144))
                        GoTo VIA
                    End If
                    Form1.StatusPB.Value += 1
                End If
                '-----------

                DatiTX.Add(0)
                ' Command 53 with two zero bytes is sent after every code-51 upload, whether or
                ' not the icon was sent.
                DatiTX.Add(0)
                If Not SendCommand(0, 53, False, False) Then
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(144))
                    GoTo VIA
                End If
            End If
            CursorON(True, QWE(44))
            ' Makes up to five attempts, each after Wait(2). Codes 19 and 51 succeed on the first
            ' attempt. Other codes need Switch_Troll_To_ICI to succeed, or they jump to C and
            ' retry. After five failures QWE(281) is shown.
            For i = 1 To 5
                Wait(2)
                Select Case cod
                    Case 19, 51
                        'nop
                    Case Else
                        Dim OldVal As String = ""
                        If Not Switch_Troll_To_ICI(OldVal) Then GoTo C
                End Select
                CursorOFF(True, True)
                ' CByte throws if TBI.Text is not a number from 0 to 255. The slave index and a
                ' zero byte are queued before call 160.
                ListSlave.Add(CByte(TBI.Text))
                ListSlave.Add(0)
                Chiamata(160, "")
                MsgBox(QWE(146), MsgBoxStyle.Information)
                GoTo VIA
C:
            Next
            CursorOFF(True, True)
            MsgBox(QWE(281), MsgBoxStyle.Critical)
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(144))
        End If
' All paths except the two early exits end here to re-enable the controls and clear the transfer
' flag.
VIA:
        ButtonInviaFW.Enabled = True
        ButtonSelectFW.Enabled = True
        ComboBox1.Enabled = True
        Tx_Fw_InProgress = False
    End Sub

    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyDown
        ' Ctrl+Alt+W opens the password dialog, but only during a direct connection.
        If CONN_DIR Then
            If e.Control = True And e.Alt = True And e.KeyCode = Keys.W Then
                FrmInsertPassword.ShowDialog()
            End If
        End If
    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Selecting
        If Tx_Fw_InProgress Then
            ' The Selecting arguments are cast to TabControlCancelEventArgs so the change can be
            ' cancelled.
            CType(e, System.Windows.Forms.TabControlCancelEventArgs).Cancel = True
            Exit Sub
        End If
        ' In Selecting, SelectedTab is still the tab being left. So leaving TP3 is blocked while
        ' BL1 is dark green, and otherwise leaving TP3 calls View2ndZone. Editing or a visible
        ' P_SS blocks every change.
        If InModifica OrElse P_SS.Visible OrElse (TabControl1.SelectedTab.Name = "TP3" AndAlso BL1.BackColor = Color.DarkGreen) Then 'ADUL1.1.9
            CType(e, System.Windows.Forms.TabControlCancelEventArgs).Cancel = True
        ElseIf TabControl1.SelectedTab.Name = "TP3" Then
            View2ndZone()
        End If
    End Sub

    Private Sub FrmContabilizzazione_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is refused during an upload or while NoClose is set.
        If Tx_Fw_InProgress OrElse NoClose Then e.Cancel = True
    End Sub

    Private Sub FrmContabilizzazione_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Without a direct connection, only the FrmBririzo controls are re-enabled. With one,
        ' CONN_DIR is cleared, the Form1 menus and grid come back, and the timer stops.
        If Not CONN_DIR Then
            FrmBririzo.TabControl1.Enabled = True
            FrmBririzo.GroupBox5.Enabled = True
        Else
            CONN_DIR = False
            Form1.mnuFile.Enabled = True
            Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            Form1.TimerConnDir.Enabled = False
            Try
                ' Errors from Close are ignored so that DisConnectDB still runs.
                SP.Close()
            Catch
            End Try
            DisConnectDB()
        End If
    End Sub

End Class
