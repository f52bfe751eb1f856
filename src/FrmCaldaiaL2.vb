' Defines the data records for a boiler's status, alarm settings, configuration and time
' programming, and controls how the boiler window closes. Closing can be blocked by shared flags,
' or cancelled by the user when offline changes have not been exported. After closing, the code
' restores the main window's menus, grid and other forms. Which of these it restores depends on
' whether the session was offline, a direct serial connection, or opened through the Ind_L1/Ind_L2
' addresses. A helper compares dotted firmware revision strings. A derived form places itself
' offset from the base form whenever it is activated.
Imports System.IO.Ports

Partial Public Class FrmCaldaiaL1
    Inherits Form

    ''' <summary>
    ''' Snapshot record of one boiler: addresses, readings, setpoints, counters, alarm thresholds
    ''' and flags. Analogue readings and thresholds are held as String, and most flags and small
    ''' settings as Byte.
    ''' </summary>
    Structure TipoStato
        Public IndSlave1 As Byte
        Public IndSlave2 As Byte
        Public DataOra As String
        Public Stato As Byte
        Public InDigitali As Byte
        Public In_NTC As String
        Public In_PT1 As String
        Public In_PT2 As String
        Public In_PT3 As String
        Public In_010V As String
        Public OutDigit As Byte
        Public RichiesteAttive As Integer
        Public Temperatura_PF1 As Byte
        Public Temperatura_PF2 As Byte
        Public Temperatura_ProgOr As Byte
        Public Temperatura_Climatico As Byte
        Public Temperatura_010V As Byte
        Public Temperatura_Sanit As Byte
        Public Temperatura_Mix As Byte
        Public Temperatura_Potenza_Cascata As Byte
        Public ProgrammaOrario As Byte
        Public NumeroStart As Integer
        Public OreFunz As Integer
        Public ForzatureAttive As Byte
        Public TipoFunzionamento As Byte
        Public TempSetManuale As Byte
        'ALLARMI
        Public Soglia_Alm_NTC_min As String
        Public Soglia_Alm_NTC_max As String
        Public Soglia_Alm_PT1_min As String
        Public Soglia_Alm_PT1_max As String
        Public Soglia_Alm_PT2_min As String
        Public Soglia_Alm_PT2_max As String
        Public Soglia_Alm_PT3_min As String
        Public Soglia_Alm_PT3_max As String
        Public Soglia_Alm_010V_min As String
        Public Soglia_Alm_010V_max As String
        Public Alm_SMS As Integer
        Public Registrazione As Byte
        Public Int_Registrazioni As Integer 'min
        'VARIE
        Public NomeIn0_10V As String
        Public UnitaMisura As String
        Public Temperatura_Esterna As String
        Public Stadio_Modulazione As Byte
        Public P_0_10V As Byte
        Public ContatoreTempoAttivazioneR1 As Integer
        Public ContatoreTempoAttivazioneR2 As Integer
        Public TipoBruciatore As Byte
        Public FlagVari As Integer
        Public DescrizioneInNTC As Integer
        Public DescrizioneInPT2 As Integer
        Public DescrizioneInPT3 As Integer
        Public DescrizioneIn010V As Integer
        Public DescrizioneOutR1 As Byte
        Public DescrizioneOutR2 As Byte
        Public Mix_setPoint As String
        Public Mix_Apertura As Byte
        Public Mix_TempAtt As String
        Public Alm_FlagVari_PT1 As Byte
        Public Alm_InDgt_PT1 As Byte
        Public Alm_Ritardo_PT1 As Byte
        Public Alm_FlagVari_PT2 As Byte
        Public Alm_InDgt_PT2 As Byte
        Public Alm_Ritardo_PT2 As Byte
        Public Alm_FlagVari_PT3 As Byte
        Public Alm_InDgt_PT3 As Byte
        Public Alm_Ritardo_PT3 As Byte
        Public Alm_FlagVari_NTC As Byte
        Public Alm_InDgt_NTC As Byte
        Public Alm_Ritardo_NTC As Byte
        Public Alm_FlagVari_0_10V As Byte
        Public Alm_InDgt_0_10V As Byte
        Public Alm_Ritardo_0_10V As Byte
        Public Alm_FlagVari_4_20mA As Byte
        Public Alm_InDgt_4_20mA As Byte
        Public Alm_Ritardo_4_20mA As Byte
        Public Allarmi As Long
        Public TipoLettura As Byte

        Public ImpostazProgrOraria As Byte
        Public PotenzaSegnaleGSM As Byte
        'Contatore impulsi------------------------------------------------------------------------------------------------------------
        Public Soglia_Temp_SondaFumi As String
        Public Contatore_PesoImpulso As Byte
        Public Contatore_SogliaAllarme As Integer
        Public Contatore_TempoReset As Integer
        Public Contatore_Totale As Long
        Public Contatore_Parziale As Long
        '-----------------------------------------------------------------------------------------------------------------------------
    End Structure

    ''' <summary>
    ''' Subset of TipoStato covering alarm thresholds, recording and pulse-counter settings. Each
    ''' field has the same name and type as in TipoStato, so values can be assigned one to one
    ''' between the two.
    ''' </summary>
    Public Structure TipoCfgAllarmi
        Public Soglia_Alm_NTC_min As String
        Public Soglia_Alm_NTC_max As String
        Public Soglia_Alm_PT1_min As String
        Public Soglia_Alm_PT1_max As String
        Public Soglia_Alm_PT2_min As String
        Public Soglia_Alm_PT2_max As String
        Public Soglia_Alm_PT3_min As String
        Public Soglia_Alm_PT3_max As String
        Public Soglia_Alm_010V_min As String
        Public Soglia_Alm_010V_max As String
        Public Alm_SMS As Integer
        Public Registrazione As Byte
        Public Int_Registrazioni As Integer 'min
        Public FlagVari As Integer
        Public Alm_FlagVari_PT1 As Byte
        Public Alm_InDgt_PT1 As Byte
        Public Alm_Ritardo_PT1 As Byte
        Public Alm_FlagVari_PT2 As Byte
        Public Alm_InDgt_PT2 As Byte
        Public Alm_Ritardo_PT2 As Byte
        Public Alm_FlagVari_PT3 As Byte
        Public Alm_InDgt_PT3 As Byte
        Public Alm_Ritardo_PT3 As Byte
        Public Alm_FlagVari_NTC As Byte
        Public Alm_InDgt_NTC As Byte
        Public Alm_Ritardo_NTC As Byte
        Public Alm_FlagVari_0_10V As Byte
        Public Alm_InDgt_0_10V As Byte
        Public Alm_Ritardo_0_10V As Byte
        'Contatore impulsi------------------------------------------------------------------------------------------------------------
        Public Soglia_Temp_SondaFumi As String
        Public Contatore_PesoImpulso As Byte
        Public Contatore_SogliaAllarme As Integer
        Public Contatore_TempoReset As Integer
        '-----------------------------------------------------------------------------------------------------------------------------
    End Structure

    ''' <summary>
    ''' Full boiler configuration. Here IndSlave1 and IndSlave2 are Short, while TipoStato stores
    ''' them as Byte. Converting between them with CByte throws OverflowException for values outside
    ''' 0 to 255.
    ''' </summary>
    Public Structure TipoCfgCaldaia
        Public IndSlave1 As Short
        Public IndSlave2 As Short
        Public Matricola As String
        Public ContatoreConfig As Long
        Public RevFW As String
        Public DataConfig As String
        Public Locazione As String
        Public Lingua As Byte
        Public ModCaldaia As Byte
        Public SondaExt As Byte
        Public EsclusoCascata As Byte
        Public TipoBruciatore As Byte
        Public TempoMinON As Byte
        ''' <summary>
        ''' Tuning values such as modulation ranges, PID gains and offsets are Decimal, which keeps
        ''' fractional settings exact instead of rounding them as binary floating point would.
        ''' </summary>
        Public CampoModulazSup As Decimal
        Public CampoModulazInf As Decimal
        Public IsteresiModulazSup As Decimal
        Public IsteresiModulazInf As Decimal
        Public TempoStabilizzazione As Integer
        Public PeriodoCampionamento As Integer
        Public PidProp As Decimal
        Public PidInt As Decimal
        Public PidDer As Decimal
        Public CorsaMinMax As Integer
        Public ImpulsoMinModulaz As Decimal
        Public DifferenzialeAccensione As Decimal
        Public VminStart_0_10V As Decimal
        Public PuntoFisso1 As Byte
        Public TemperaturaPuntoFisso1 As Byte
        Public ProgOrarioPuntoFisso1 As Byte
        Public PuntoFisso2 As Byte
        Public TemperaturaPuntoFisso2 As Byte
        Public ProgOrarioPuntoFisso2 As Byte
        Public FunzProgramma As Byte
        Public FunzProgTempComfort As Byte
        Public FunzProgTempRidotta As Byte
        Public FunzClimatico As Byte
        Public CurvaClimatica As String
        Public ProgOrarioClimatico As Byte
        Public Funz0_10V As Byte
        Public Temperatura10V As Byte
        Public ProgOrario0_10V As Byte
        Public Consenso0_10V As Byte
        Public NomeInput0_10V As String
        Public UnitaMisura As String
        Public Valore0V As Decimal
        Public Valore10V As Decimal
        Public TemperaturaMaxSetPoint As Byte
        Public TemperaturaMinSetPoint As Byte
        Public TemperaturaMaxCaldaia As Byte
        Public TemperaturaAntigelo As String
        Public TemperaturaMinPompa As Byte
        Public PostCircolazione As Byte
        Public TemperaturaAmbComfort As Byte
        Public TemperaturaAmbRidotta As Byte
        Public OffsetNTC As Decimal
        Public OffsetPT1 As Decimal
        Public OffsetPT2 As Decimal
        Public OffsetPT3 As Decimal
        Public TemperaturaPompaAnticondensa As String
        Public TemperaturaSetpoint0V As Byte
        Public TemperaturaSetpoint10V As Byte
        Public RichiestaSanitario As Byte
        Public SensoreBollitore As Byte
        Public SetPointBollitore As Byte
        Public TemperaturaMandSanit As Byte
        Public ProgOrarioBollitore As Byte
        Public PrecedenzaSanitario As Byte
        Public SmaltimentoInerziaBollitore As Byte
        Public AntilegionellaGiorno As Byte
        Public AntilegionellaTemperatura As Byte
        Public AntilegionellaOra As String
        Public AntilegionellaDurata As Decimal
        Public ConfigOutR1 As Byte
        Public ConfigImpiantoR1 As Byte
        Public AntibloccaggioPompaR1 As Byte
        Public ConfigOutR2 As Byte
        Public ConfigImpiantoR2 As Byte
        Public AntibloccaggioPompaR2 As Byte
        Public DifferenzialePompaSolare As Byte
        Public LimiteScaricoPuffer As Byte
        Public ValvolaMixTipo As Byte
        Public ValvolaMixConsDigit As Byte
        Public ValvolaMixFunz As Byte
        Public ValvolaMixTempComfort As Byte
        Public ValvolaMixTempRidotto As Byte
        Public ValvolaMixCurva As Byte
        Public ValvolaMixProgOrario As Byte
        Public ValvolaMixTempSetPointMax As Byte
        Public ValvolaMixTempSetPointMin As Byte
        Public ValvolaMixIngrSonda As Byte
        Public ValvolaMixPeriodoCampionam As Integer
        Public ValvolaMixPIDProp As Decimal
        Public ValvolaMixPIDInt As Decimal
        Public ValvolaMixPIDDer As Decimal
        Public ValvolaMixTempoAperturaMinMax As Integer
        Public ValvolaMixTempoImpulsoMin As Decimal
        Public ValvolaMixDifferenzialeCM As String
        Public RitardoOffSuccessivo As Integer
        Public TempoAggiustamentoCollettore As Byte
        Public CoeffAggiustamentoCollettore As Decimal
        Public InizAggiustamentoCollettore As Byte
        Public CaricoBase As Byte
        Public RitardoCaldSucc As Integer
        Public DifferenzCaldColl As String
        Public TempoInvCascata As String
        Public TempoIncCaricoBase As Integer
        Public TempoDecCaricoBase As Integer
        Public NumeroBoilerStandby As Byte
        Public InDigitali As Byte
        Public DescrizioneInNTC As Integer
        Public DescrizioneInPT2 As Integer
        Public DescrizioneInPT3 As Integer
        Public DescrizioneIn010V As Integer
        Public ContatoreReintegro As Byte
        Public SondaFumi As Byte
    End Structure

    ''' <summary>
    ''' Time-programming settings. The board and PC timestamps and the season boundaries are kept as
    ''' strings, so any date parsing or comparison is left to the code that uses them.
    ''' </summary>
    Public Structure TipoProgrammazioneOraria
        Public ImpostazProgOraria As Byte
        Public DataOraProgOraria_PC As String
        Public DataOraProgOraria_Scheda As String
        Public DataInizioInverno As String
        Public DataFineInverno As String
        Public DataInizioEstate As String
        Public DataFineEstate As String
    End Structure

#Region "Declarations"

#End Region


#Region "FormEvents"

    ''' <summary>
    ''' Two independent checks run in sequence. The second can still prompt even after the first has
    ''' already set e.Cancel. Answering OK at that prompt does not clear a cancel set by the first
    ''' check.
    ''' </summary>
    Public Overridable Sub FrmCaldaiaL1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused while the monitor label is shown, while a firmware transfer is in
        ' progress, or while NoClose is set.
        If Me.LabelMonitor.Visible = True OrElse Tx_Fw_InProgress OrElse NoClose Then
            e.Cancel = True
        End If

        ' In offline mode with unexported changes, the user is asked to confirm. Choosing Cancel
        ' keeps the form open and the changes in memory.
        If offline = True And ModOfflineExported = False Then
            If MsgBox(QWE(550), MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the rest of the application according to how this form was opened. The offline test
    ''' comes first, so it takes precedence over CONN_DIR when both are set.
    ''' </summary>
    Public Overridable Sub FrmFrmCaldaiaL1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If offline Then
            Form1.mnuFile.Enabled = True
            Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            ' Clearing offline here means the unexported-changes prompt in FormClosing no longer
            ' applies to later sessions.
            offline = False

        ElseIf CONN_DIR = True Then
            ' For a direct connection, the flag is cleared, the main menus and grid are re-enabled
            ' and the connection timer is stopped. After that the serial port and the database
            ' connection are released.
            CONN_DIR = False
            Form1.mnuFile.Enabled = True
            Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            Form1.TimerConnDir.Enabled = False
            ' Any error from closing the port is swallowed, so DisConnectDB still runs even if the
            ' port was already closed or faulted.
            Try
                SP.Close()
            Catch

            End Try
            DisConnectDB()
        Else
            ' Ind_L1 and Ind_L2 choose which caller to restore. For example, Ind_L1 = 3 and Ind_L2
            ' = 0 closes FrmGestioneImpianto if it is open, re-enables FrmBririzo's tabs and
            ' clears RefreshConfCaldaia. Negative values match none of the four cases.
            If Ind_L1 > 0 And Ind_L2 = 0 Then
                If IsOpen("FrmGestioneImpianto") Then
                    FrmGestioneImpianto.Close()
                End If
                FrmBririzo.TabControl1.Enabled = True
                RefreshConfCaldaia = False
            ElseIf Ind_L1 > 0 And Ind_L2 > 0 Then
                ' When Ind_L2 is positive, only CaldaiaLiv2 is reset, whatever Ind_L1 is; no other
                ' form is touched.
                CaldaiaLiv2 = 0
            ElseIf Ind_L1 = 0 And Ind_L2 = 0 Then
                If IsOpen("FrmGestioneImpianto") Then
                    FrmGestioneImpianto.Close()
                End If
                ' With both addresses at zero, the installation form's buttons are re-enabled
                ' instead of FrmBririzo's tabs.
                FrmInstallazione.PanelButtons.Enabled = True
                RefreshConfCaldaia = False
            ElseIf Ind_L1 = 0 And Ind_L2 > 0 Then
                CaldaiaLiv2 = 0
            End If
            ' Runs for every outcome of this branch, including when none of the Ind cases matched.
            ' It is followed by re-enabling the language menu.
            FrmInstallazione.TimerCloseC.Enabled = True

            Form1.mnuLanguage.Enabled = True
        End If
    End Sub

#End Region

#Region "General"
    ''' <summary>
    ''' Returns True when revision FWsch is equal to or newer than FWck. Only the text before the
    ''' first space in FWsch is used. If that text differs from FWck, both are split on dots and
    ''' compared numerically part by part, over as many parts as FWck has; the first differing part
    ''' decides. A non-numeric part makes CInt throw InvalidCastException. Example: FWsch "2.10.3
    ''' beta" against FWck "2.9.0" gives parts 2 = 2, then 10 &gt; 9, so True.
    ''' </summary>
    Private Function CkRevFw(ByVal FWsch As String, ByVal FWck As String) As Boolean
        ' In Visual Basic, a Nothing string compares equal to "", so both an empty and a Nothing
        ' FWsch fall back to FwMaster.
        If FWsch = "" Then
            FWsch = FwMaster
        End If
        ' Reached only when FwMaster is itself Nothing; no revision is known, so the check fails.
        If FWsch Is Nothing Then
            Return False
        End If
        Dim strArr() As String
        Dim cstrchk() As String, cstrsch() As String
        strArr = FWsch.Split(New Char() {CChar(" ")})
        ' An exact textual match, such as "1.0.0" against "1.0.0", succeeds without any numeric
        ' parsing.
        If strArr(0) = FWck Then Return True
        cstrchk = strArr(0).Split(New Char() {CChar(".")})
        cstrsch = FWck.Split(New Char() {CChar(".")})

        Dim i As Integer
        ' A revision with fewer than three dotted parts is rejected outright. For example, "3.1"
        ' against "1.0" returns False even though 3 > 1.
        If cstrchk.Length < 3 Then
            Return False
        End If
        For i = 0 To cstrsch.Length - 1
            If CInt(cstrchk(i)) > CInt(cstrsch(i)) Then
                Return True
            ElseIf CInt(cstrchk(i)) < CInt(cstrsch(i)) Then
                Return False
            End If

        Next

        ' Reached when every compared part is numerically equal but the texts differ, as with
        ' "2.01.0" against "2.1.0", which returns False.
        Return False
    End Function
#End Region

End Class

''' <summary>
''' Second-level boiler form; all closing behaviour and CkRevFw are inherited from FrmCaldaiaL1.
''' </summary>
Public Class FrmCaldaiaL2
    Inherits FrmCaldaiaL1

#Region "Form events"

    ''' <summary>
    ''' On every activation, the form moves 30 pixels right of and below the FrmCaldaiaL1 default
    ''' form instance, so it cascades over it. Any manual repositioning is undone the next time it
    ''' is activated.
    ''' </summary>
    Private Sub FrmCaldaiaL2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Top = (FrmCaldaiaL1.Top + 30)
        Me.Left = (FrmCaldaiaL1.Left + 30)
    End Sub


#End Region

End Class
