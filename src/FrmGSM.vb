''' <summary>
''' GSM session of FrmInstallazione: dials the master's number through the modem on SP, keeps DCD
''' equal to the carrier while the call lasts, and hangs up by dropping DTR as the automatic call
''' does. FrmInstallazione opens it once the modem and SIM answered.
''' </summary>
Public Class FrmGSM

    ''' <summary>
    ''' True while the number is being dialled; FrmInstallazione does not close meanwhile.
    ''' </summary>
    Public Connecting As Boolean

    Private Sub FrmGSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitMessaggi()
        L_NumTel.Text = FrmInstallazione.TB14.Text
        L_Stato.Text = ""
        TimerDCD.Start()
    End Sub

    Public Sub InitMessaggi()
        LoadMessages(Me)
    End Sub

    Private Sub ButtonChiama_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChiama.Click
        Connecting = True
        ButtonChiama.Enabled = False
        L_Stato.Text = QWE(301) & " " & L_NumTel.Text & " " & QWE(302)
        CursorON(True, L_Stato.Text)
        If ChiamaGSM(L_NumTel.Text) Then
            DCD = True
            L_Stato.Text = QWE(509)
            ButtonRiaggancia.Enabled = True
            FrmInstallazione.ButtonLeggi.Enabled = True
            FrmInstallazione.ButtonMaster.Enabled = True
        Else
            L_Stato.Text = QWE(303)
            ButtonChiama.Enabled = True
        End If
        CursorOFF(True, True)
        Connecting = False
    End Sub

    Private Sub ButtonRiaggancia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRiaggancia.Click
        ' DTR low for 0.1 s makes the modem drop the line; TimerDCD then sees the carrier go.
        If SP.IsOpen AndAlso SP.CDHolding Then
            SP.DtrEnable = False
            Wait(0.1)
            SP.DtrEnable = True
        End If
    End Sub

    Private Sub TimerDCD_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDCD.Tick
        If DCD AndAlso Not (SP.IsOpen AndAlso SP.CDHolding) Then
            DCD = False
            L_Stato.Text = QWE(522)
            ButtonChiama.Enabled = True
            ButtonRiaggancia.Enabled = False
            FrmInstallazione.ButtonLeggi.Enabled = False
            FrmInstallazione.ButtonInvia.Enabled = False
            FrmInstallazione.ButtonGestionePassword.Enabled = False
            FrmInstallazione.ButtonMaster.Enabled = (Livello = 1)
        End If
    End Sub

    Private Sub FrmGSM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The line must be hung up first.
        If Connecting OrElse DCD Then e.Cancel = True
    End Sub

    Private Sub FrmGSM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TimerDCD.Stop()
        ' A hang-up that left DTR low (FrmInstallazione) is undone for the next call.
        SP.DtrEnable = True
        FrmInstallazione.ButtonConnetti.Enabled = True
    End Sub

End Class
