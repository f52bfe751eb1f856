' Handles the connect button, which drives either a GSM modem check over a serial port or a
' server-then-board connection. The button's caption doubles as the connection state: its text is
' compared with QWE lookups keyed by the MSG_ constants to choose between connecting, cancelling
' and disconnecting. NoClose is raised for the duration of the handler and lowered at the Esci
' label. AbortConnection carries a cancel request from a second click into the connect path that
' is still waiting on ConnectBoard.
Imports System.IO.Ports


Partial Public Class FrmInstallazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to False before every board connect and on disconnect; together with MATRICOLA_MASTER
    ''' it decides whether ButtonInvia is enabled after a successful connect, unless Livello is 1.
    ''' </summary>
    Private PasswordOk As Boolean


#Region "WM MESSAGE PASSING"

    ''' <summary>
    ''' These values are only used as keys into QWE, both to set the button caption and to recognise
    ''' the current state from it.
    ''' </summary>
    Private Const MSG_CONNETTI As Int32 = 504
    Private Const MSG_DISCONNETTI As Int32 = 505
    Private Const MSG_ANNULLA As Int32 = 289
#End Region

    Friend WithEvents ButtonInvia As System.Windows.Forms.Button
    Friend WithEvents ButtonModifica As System.Windows.Forms.Button
    Friend WithEvents ButtonLeggi As System.Windows.Forms.Button
    Friend WithEvents ButtonConnetti As System.Windows.Forms.Button
    Friend WithEvents ButtonGestionePassword As System.Windows.Forms.Button
    Friend WithEvents LabelW2 As System.Windows.Forms.Label
    Friend WithEvents PW As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TimerC As System.Windows.Forms.Timer

    Public Sub ButtonConnetti_Click(sender As System.Object, e As System.EventArgs) Handles ButtonConnetti.Click
        L1.Focus()
        NoClose = True
        ButtonConnetti.Enabled = False
        If RB_GSM.Checked = True Then
            If TB14.Text = "" Then
                MsgBox(QWE(42), vbCritical)
            Else
                Dim PortName As String = GetUSB("TROLL")
                If PortName <> "" Then
                    ' SerialPort does not allow PortName to change while the port is open, so any
                    ' earlier session is closed first.
                    If SP.IsOpen Then SP.Close()
                    SP.PortName = PortName
                    If TestModemAnswer() Then
                        ' AT+CPIN? asks the modem for the SIM PIN status; only a READY reply opens
                        ' FrmGSM, and the Exit Sub skips Esci, so NoClose is cleared here while
                        ' ButtonConnetti stays disabled.
                        Dim strBuff1 As String = ModemAnswer("AT+CPIN?" & vbCr, 2)
                        If strBuff1.Contains("READY") Then
                            FrmGSM.Show()
                            NoClose = False
                            Exit Sub
                        Else
                            MsgBox(QWE(39), vbCritical)
                        End If
                    Else
                        MsgBox(QWE(40), vbCritical)
                    End If
                Else
                    MsgBox(QWE(41), vbCritical)
                End If
            End If
        Else
            If ButtonConnetti.Text = QWE(MSG_DISCONNETTI) Then
                PasswordOk = False
                CursorON(True, QWE(44))
                DisConnectBoard()
                CursorOFF(True, True)
                ButtonConnetti.Text = QWE(MSG_CONNETTI)
                Form1.StatusLabel.Text = QWE(617)
                ButtonLeggi.Enabled = False
                ButtonInvia.Enabled = False
                ButtonGestionePassword.Enabled = False
            ElseIf ButtonConnetti.Text = QWE(MSG_ANNULLA) Then
                AbortConnection = True
                Exit Sub
            Else

                PasswordOk = False
                ' With no stored installation ID the user is asked for one; if IDetermTemp is
                ' still empty the handler jumps to Esci, skipping the ButtonMaster and
                ' ButtonModifica updates.
                If Form1.DatabaseDataSet.TabInstallazione(0).IDInst = "" Then
                    FrmInsertID.ShowDialog()
                    If IDetermTemp = "" Then GoTo Esci
                End If
                ButtonMaster.Enabled = False
                ButtonModifica.Enabled = False
                LabelW2.Text = "SERVER CONNECTING..."
                PW.Visible = True
                CursorON(True, "Server connecting...")
                If ConnectServer() Then
                    LabelW2.Text = "BOARD CONNECTING..."
                    Form1.StatusLabel.Text = "Board connecting..."
                    ' The button is re-enabled with the cancel caption so a second click can reach
                    ' the MSG_ANNULLA branch during the board connect.
                    ButtonConnetti.Text = QWE(MSG_ANNULLA)
                    ButtonConnetti.Enabled = True
                    Label30.Text = "00:00"
                    Label30.Visible = True
                    TimerC.Start()
                    Dim strBuf As Byte = ConnectBoard()
                    TimerC.Stop()
                    Label30.Visible = False
                    ' ConnectBoard returns 255 on success; codes 0 to 4 map to the messages below,
                    ' and any other code clears the status and resets the caption with no message.
                    If strBuf = 255 Then
                        Wait(2)
                        CursorOFF(True, True)
                        Form1.StatusLabel.Text = QWE(618)
                        ButtonConnetti.Text = QWE(MSG_DISCONNETTI)
                        ButtonLeggi.Enabled = True
                        ' Sending needs both a master serial and a verified password, except at
                        ' Livello 1, which enables it regardless.
                        ButtonInvia.Enabled = (MATRICOLA_MASTER <> "" AndAlso PasswordOk) Or Livello = 1
                        PW.Visible = False
                        Form1.mnuInternet.Visible = True
                    Else

                        CursorOFF(True, True)
                        Form1.StatusLabel.Text = ""
                        PW.Visible = False
                        If AbortConnection Then
                            AbortConnection = False
                            DisConnectBoard()
                        Else
                            Select Case strBuf
                                Case 0 : MsgBox("Board connection failed", vbCritical)
                                Case 1 : MsgBox("Unknown board", vbCritical)
                                Case 2 : MsgBox("License code not correct", vbCritical)
                                Case 3 : MsgBox("The board did not respond", vbCritical)
                                Case 4 : MsgBox("Duplicate connection", vbCritical)
                            End Select
                        End If
                        ButtonConnetti.Text = QWE(MSG_CONNETTI)
                    End If
                Else
                    CursorOFF(True, True)
                    PW.Visible = False
                    MsgBox("Server connection failed", vbCritical)
                    ButtonConnetti.Text = QWE(MSG_CONNETTI)
                End If
            End If
            ' At Livello 1 ButtonMaster is re-enabled; otherwise only when the caption shows a
            ' live connection, so after a failed connect it stays disabled.
            If Livello = 1 Then
                ButtonMaster.Enabled = True
            Else
                ButtonMaster.Enabled = ButtonConnetti.Text = QWE(MSG_DISCONNETTI)
            End If
            ButtonModifica.Enabled = True
        End If
' Common exit for the non-GSM paths and for GSM failures: clears NoClose and re-enables the
' button.
Esci:
        NoClose = False
        ButtonConnetti.Enabled = True
    End Sub


End Class
