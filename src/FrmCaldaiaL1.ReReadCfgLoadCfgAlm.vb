' Sends the boiler configuration and alarm settings from this form to the connected board, then
' reads the board back to bring the form, and the database if there is one, in line with it.
' ButtonI_Click sends the configuration with command &HB and the alarm settings with command &H2C,
' then calls ReReadCfg unless the sender is ButtonOF. ReReadCfg sends command 10 and, when the
' database exists, compares the two identifiers in the reply with L_IB1 and L_IB2. It then reloads
' Cfg, merges selected fields from the command &H9 state reply, and pushes the result to the form
' and the database. LoadCfgAlmFrom fills CfgAlm from the first database row or from the form
' controls, packing checkboxes into bit masks. Shared state includes the DatiTX and DatiRX
' buffers, Cfg, CfgStato, CfgAlm and NoClose.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports

Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False only when a SendCommand fails, since Exit Function leaves the Boolean at its
    ''' default; every other path, including the identifier mismatch, returns True.
    ''' </summary>
    Private Function ReReadCfg() As Boolean

        ' The command 10 request is LoadString's output followed by two address bytes: zeros when
        ' CONN_DIR is set, otherwise the slave addresses held in Cfg.
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(Cfg.IndSlave2)
        End If
        If Not SendCommand(0, 10, False, False) Then
            Exit Function
        End If

        ' With a database, the board must first be checked against the identifiers on screen;
        ' without one, the else branch reads the board with no check and saves nothing.
        If DB_Exist Then

            ' Fields 0 and 2 of the first reply row are compared as strings with the label texts;
            ' both must match before anything is loaded or saved.
            If CStr(DatiRX(0)(0)) = L_IB1.Text AndAlso CStr(DatiRX(0)(2)) = L_IB2.Text Then
                ' Reloads Cfg from the board reply before DatiTX is rebuilt for the next command,
                ' so the slave addresses added below come from the freshly loaded Cfg.
                LoadCfgFrom("BOARD")

                LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                If CONN_DIR Then
                    DatiTX.Add(0)
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                End If
                ' Command &H9 takes the same header as command 10 plus three zero bytes;
                ' LoadStatoFrom then fills CfgStato from its reply.
                DatiTX.Add(0)
                DatiTX.Add(0)
                DatiTX.Add(0)
                If Not SendCommand(0, &H9, False, False) Then
                    Exit Function
                End If
                LoadStatoFrom("BOARD")

                ' For the digital inputs and the four input descriptions, the value in the state
                ' reply replaces the one from the configuration reply. Each comparison only guards
                ' an assignment, so the result equals copying unconditionally.
                If Cfg.InDigitali <> CfgStato.InDigitali Then
                    Cfg.InDigitali = CfgStato.InDigitali
                End If

                If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then
                    Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
                End If
                If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then
                    Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
                End If
                If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then
                    Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
                End If
                If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then
                    Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V
                End If

                ' The merged Cfg goes to the form first. Alarm settings reach the form only when
                ' DGV_R has no selected rows, while the database always receives both.
                SendCfgTo("FORM", True)

                If DGV_R.SelectedRows.Count = 0 Then
                    SendCfgAlmTo("FORM", True)
                End If

                SendCfgTo("DB", True)
                SendCfgAlmTo("DB", True)

                ' RefreshData runs only over a slave connection, using Ind_L1 and Ind_L2.
                If Not CONN_DIR Then
                    RefreshData(Ind_L1, Ind_L2, True)
                End If

            Else
                ' Restores the cursor before the modal message. The text names each identifier
                ' that differs, with the value the board reported, so one or two lines can appear.
                CursorOFF(True, True)
                Dim E_ = ""
                If CStr(DatiRX(0)(0)) <> L_IB1.Text Then
                    E_ = QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !" & vbCrLf
                End If
                If CStr(DatiRX(0)(2)) <> L_IB2.Text Then
                    E_ &= QWE(253) & " = " & CStr(DatiRX(0)(2)) & " !"
                End If

                MsgBox(QWE(254) & vbCrLf & E_, MsgBoxStyle.Critical)
            End If

        Else

            ' The no-database path repeats the configuration load, the &H9 state merge and the
            ' form refresh, but writes nothing to the database and skips RefreshData.
            LoadCfgFrom("BOARD")

            LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)
            End If
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)
            If Not SendCommand(0, &H9, False, False) Then
                Exit Function
            End If
            LoadStatoFrom("BOARD")

            If Cfg.InDigitali <> CfgStato.InDigitali Then
                Cfg.InDigitali = CfgStato.InDigitali
            End If

            If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then
                Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
            End If
            If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then
                Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
            End If
            If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then
                Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
            End If
            If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then
                Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V
            End If

            SendCfgTo("FORM", True)

            If DGV_R.SelectedRows.Count = 0 Then
                SendCfgAlmTo("FORM", True)
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes the form's settings to the board. A click from ButtonOF skips validation, the
    ''' confirmation prompt and the read-back, so it only sends.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonI.Click

        PanelT.Visible = False

        ' Nothing is sent when MATRICOLA_MASTER equals Nothing; this check runs before any control
        ' is disabled, so nothing needs restoring.
        If MATRICOLA_MASTER = Nothing Then
            Exit Sub
        End If

        If sender IsNot ButtonOF Then

            If Not CheckConfOK() Then
                Exit Sub
            End If

            ' A failed alarm check switches to TP7 before leaving, while a failed configuration
            ' check leaves the current tab as it is.
            If Not CheckAlmOK() Then
                TabControl1.SelectTab(TP7)
                Exit Sub
            End If

            If MsgBox(QWE(52), MsgBoxStyle.Question + MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If

        ' NoClose stays True until END_, and the buttons stay disabled, so the form is not closed
        ' and the operation not restarted while the serial exchange runs.
        NoClose = True
        ButtonM.Enabled = False
        ButtonI.Enabled = False
        ButtonL.Enabled = False
        ButtonA.Enabled = False
        ButtonS.Enabled = False
        P_ChangeSlave.Enabled = False
        ButtonOF.Enabled = False
        ButtonSF.Enabled = False

        CursorON(True, QWE(37))

        ' Order matters: SendCfgTo loads the configuration before command &HB, then SendCfgAlmTo
        ' loads the alarm settings before command &H2C. The first failure jumps to Error_ and
        ' skips the later steps.
        SendCfgTo("BOARD", True)

        If Not SendCommand(0, &HB, False, False) Then
            GoTo Error_
        End If

        SendCfgAlmTo("BOARD", True)

        If Not SendCommand(0, &H2C, False, False) Then
            GoTo Error_
        End If

        If sender IsNot ButtonOF Then
            ' The read-back runs only after both writes succeed, so the form then shows what the
            ' board actually holds.
            If Not ReReadCfg() Then
                GoTo Error_
            End If
        End If

        ' Success flashes TP2 in lime, then jumps past Error_ so no error message is shown.
        FlashBorderInt(TP2, "Lime", 5, 0.5D)
        CursorOFF(True, True)
        GoTo END_

' Error_ falls through into END_, so the controls and NoClose are restored on both paths. END_
' re-enables the controls listed there, and ButtonA and ButtonS keep whatever state they have.
Error_:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(38))

END_:
        ButtonI.Enabled = True
        ButtonL.Enabled = True
        ButtonM.Enabled = True
        P_ChangeSlave.Enabled = True
        ButtonOF.Enabled = True
        ButtonSF.Enabled = True
        NoClose = False

    End Sub

    ''' <summary>
    ''' Any Source other than "DB" or "FORM" leaves CfgAlm unchanged.
    ''' </summary>
    Public Sub LoadCfgAlmFrom(ByVal Source As String)
        Select Case Source
            ' Every field is copied from DS_RowC(0), so DS_RowC must hold at least one row before
            ' this case runs.
            Case "DB"

                CfgAlm.Soglia_Alm_NTC_min = DS_RowC(0).Soglia_Alm_NTC_min
                CfgAlm.Soglia_Alm_NTC_max = DS_RowC(0).Soglia_Alm_NTC_max
                CfgAlm.Soglia_Alm_PT1_min = DS_RowC(0).Soglia_Alm_PT1_min
                CfgAlm.Soglia_Alm_PT1_max = DS_RowC(0).Soglia_Alm_PT1_max
                CfgAlm.Soglia_Alm_PT2_min = DS_RowC(0).Soglia_Alm_PT2_min
                CfgAlm.Soglia_Alm_PT2_max = DS_RowC(0).Soglia_Alm_PT2_max
                CfgAlm.Soglia_Alm_PT3_min = DS_RowC(0).Soglia_Alm_PT3_min
                CfgAlm.Soglia_Alm_PT3_max = DS_RowC(0).Soglia_Alm_PT3_max
                CfgAlm.Soglia_Alm_010V_min = DS_RowC(0).Soglia_Alm_010V_min
                CfgAlm.Soglia_Alm_010V_max = DS_RowC(0).Soglia_Alm_010V_max
                CfgAlm.Soglia_Temp_SondaFumi = DS_RowC(0).Soglia_Temp_SondaFumi
                CfgAlm.Alm_SMS = DS_RowC(0).Alm_SMS
                CfgAlm.Registrazione = DS_RowC(0).Registrazione
                CfgAlm.Int_Registrazioni = DS_RowC(0).Int_Registrazioni
                CfgAlm.FlagVari = DS_RowC(0).FlagVari
                CfgAlm.Alm_FlagVari_PT1 = DS_RowC(0).Alm_FlagVari_PT1
                CfgAlm.Alm_InDgt_PT1 = DS_RowC(0).Alm_InDgt_PT1
                CfgAlm.Alm_Ritardo_PT1 = DS_RowC(0).Alm_Ritardo_PT1
                CfgAlm.Alm_FlagVari_PT2 = DS_RowC(0).Alm_FlagVari_PT2
                CfgAlm.Alm_InDgt_PT2 = DS_RowC(0).Alm_InDgt_PT2
                CfgAlm.Alm_Ritardo_PT2 = DS_RowC(0).Alm_Ritardo_PT2
                CfgAlm.Alm_FlagVari_PT3 = DS_RowC(0).Alm_FlagVari_PT3
                CfgAlm.Alm_InDgt_PT3 = DS_RowC(0).Alm_InDgt_PT3
                CfgAlm.Alm_Ritardo_PT3 = DS_RowC(0).Alm_Ritardo_PT3
                CfgAlm.Alm_FlagVari_NTC = DS_RowC(0).Alm_FlagVari_NTC
                CfgAlm.Alm_InDgt_NTC = DS_RowC(0).Alm_InDgt_NTC
                CfgAlm.Alm_Ritardo_NTC = DS_RowC(0).Alm_Ritardo_NTC
                CfgAlm.Alm_FlagVari_0_10V = DS_RowC(0).Alm_FlagVari_0_10V
                CfgAlm.Alm_InDgt_0_10V = DS_RowC(0).Alm_InDgt_0_10V
                CfgAlm.Alm_Ritardo_0_10V = DS_RowC(0).Alm_Ritardo_0_10V
                CfgAlm.Contatore_PesoImpulso = DS_RowC(0).Contatore_PesoImpulso
                CfgAlm.Contatore_SogliaAllarme = DS_RowC(0).Contatore_SogliaAllarme
                CfgAlm.Contatore_TempoReset = DS_RowC(0).Contatore_TempoReset

            Case "FORM"
                ' A threshold box is copied only when its text is not empty, so an empty box keeps
                ' the previous value. Control numbers do not follow the field order: 1 is PT1, 2
                ' is NTC, 3 is PT2, 4 is PT3 and 5 is 0-10V.
                If DUD_S_Min1.Text <> "" Then CfgAlm.Soglia_Alm_PT1_min = DUD_S_Min1.Text
                If DUD_S_Max1.Text <> "" Then CfgAlm.Soglia_Alm_PT1_max = DUD_S_Max1.Text
                If DUD_S_Min2.Text <> "" Then CfgAlm.Soglia_Alm_NTC_min = DUD_S_Min2.Text
                If DUD_S_Max2.Text <> "" Then CfgAlm.Soglia_Alm_NTC_max = DUD_S_Max2.Text
                If DUD_S_Min3.Text <> "" Then CfgAlm.Soglia_Alm_PT2_min = DUD_S_Min3.Text
                If DUD_S_Max3.Text <> "" Then CfgAlm.Soglia_Alm_PT2_max = DUD_S_Max3.Text
                If DUD_S_Min4.Text <> "" Then CfgAlm.Soglia_Alm_PT3_min = DUD_S_Min4.Text
                If DUD_S_Max4.Text <> "" Then CfgAlm.Soglia_Alm_PT3_max = DUD_S_Max4.Text
                If DUD_S_Min5.Text <> "" Then CfgAlm.Soglia_Alm_010V_min = DUD_S_Min5.Text
                If DUD_S_Max5.Text <> "" Then CfgAlm.Soglia_Alm_010V_max = DUD_S_Max5.Text
                CfgAlm.Soglia_Temp_SondaFumi = DUD_SondaFumiSoglia.Text

                ' Each checkbox sets or clears one bit of Alm_SMS and keeps all other bits. The
                ' bits are not in checkbox order: SMS1=1, SMS8=2, SMS3=4, SMS10=8, SMS4=16,
                ' SMS11=32, SMS2=64, SMS9=128, SMS5=256, SMS12=512, SMS6=1024, SMS7=2048,
                ' CB_CR=4096. For example, with only SMS1 and SMS2 checked and no higher bits set,
                ' Alm_SMS becomes 65.
                If CB_SMS1.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 1L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 1L
                End If
                If CB_SMS8.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 2L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 2L
                End If
                If CB_SMS2.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 64L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 64L
                End If
                If CB_SMS9.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 128L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 128L
                End If
                If CB_SMS3.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 4L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 4L
                End If
                If CB_SMS10.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 8L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 8L
                End If
                If CB_SMS4.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 16L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 16L
                End If
                If CB_SMS11.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 32L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 32L
                End If
                If CB_SMS5.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 256L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 256L
                End If
                If CB_SMS12.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 512L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 512L
                End If
                If CB_SMS6.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 1024L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 1024L
                End If
                If CB_SMS7.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 2048L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 2048L
                End If
                If CB_CR.Checked Then
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS Or 4096L
                Else
                    CfgAlm.Alm_SMS = CfgAlm.Alm_SMS And Not 4096L
                End If

                ' FlagVari is rebuilt from zero, so only bit 0 (DUD_AlmAlimBruc past its first
                ' entry) can be set here, and any other bits it held before are dropped.
                Dim FlagVari As Integer
                FlagVari = 0
                If DUD_AlmAlimBruc.SelectedIndex > 0 Then FlagVari = FlagVari Or 1L
                CfgAlm.FlagVari = FlagVari

                Dim Registrazioni As Byte
                Registrazioni = 0
                ' CB_RAT adds 2^1 = 2, so only bit 1 of Registrazione can be set, and bit 0 is
                ' always cleared here.
                If CB_RAT.Checked Then Registrazioni += 2 ^ 1
                CfgAlm.Registrazione = Registrazioni
                ' Converts DTP_OI text in hh:mm form to minutes from the first two characters and
                ' the text after index 3; "01:30" gives 1*60+30 = 90. Text shorter than three
                ' characters makes Substring throw.
                CfgAlm.Int_Registrazioni = Val(DTP_OI.Text.Substring(0, 2)) * 60 + Val(DTP_OI.Text.Substring(3))

                ' Each probe uses two bytes. In the flag byte, bit 0 is the RIC box, bits 1-3 are
                ' P1-P3 and bits 4-6 are S_1-S_3. In the digital-input byte, bits 0-4 are the five
                ' INDGT boxes. For example, CB_RIC_1 with CB_A_S1_2 gives &H21 = 33. The largest
                ' value, &H7F, fits in a Byte.
                Dim Alm_FlagVari_PT1 As Byte = 0
                Dim Alm_InDgt_PT1 As Byte = 0

                If CB_RIC_1.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H1UL
                If CB_A_P1_1.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H2UL
                If CB_A_P2_1.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H4UL
                If CB_A_P3_1.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H8UL
                If CB_A_S1_1.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H10UL
                If CB_A_S1_2.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H20UL
                If CB_A_S1_3.Checked Then Alm_FlagVari_PT1 = Alm_FlagVari_PT1 Or &H40UL

                If CB_A_INDGT1_1.Checked Then Alm_InDgt_PT1 = Alm_InDgt_PT1 Or &H1UL
                If CB_A_INDGT1_2.Checked Then Alm_InDgt_PT1 = Alm_InDgt_PT1 Or &H2UL
                If CB_A_INDGT1_3.Checked Then Alm_InDgt_PT1 = Alm_InDgt_PT1 Or &H4UL
                If CB_A_INDGT1_4.Checked Then Alm_InDgt_PT1 = Alm_InDgt_PT1 Or &H8UL
                If CB_A_INDGT1_5.Checked Then Alm_InDgt_PT1 = Alm_InDgt_PT1 Or &H10UL

                CfgAlm.Alm_FlagVari_PT1 = Alm_FlagVari_PT1
                CfgAlm.Alm_InDgt_PT1 = Alm_InDgt_PT1
                CfgAlm.Alm_Ritardo_PT1 = NUD_A_R1.Value

                ' PT2 reads the controls with suffix 3 and NUD_A_R3.
                Dim Alm_FlagVari_PT2 As Byte = 0
                Dim Alm_InDgt_PT2 As Byte = 0

                If CB_RIC_3.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H1UL
                If CB_A_P1_3.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H2UL
                If CB_A_P2_3.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H4UL
                If CB_A_P3_3.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H8UL
                If CB_A_S3_1.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H10UL
                If CB_A_S3_2.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H20UL
                If CB_A_S3_3.Checked Then Alm_FlagVari_PT2 = Alm_FlagVari_PT2 Or &H40UL

                If CB_A_INDGT3_1.Checked Then Alm_InDgt_PT2 = Alm_InDgt_PT2 Or &H1UL
                If CB_A_INDGT3_2.Checked Then Alm_InDgt_PT2 = Alm_InDgt_PT2 Or &H2UL
                If CB_A_INDGT3_3.Checked Then Alm_InDgt_PT2 = Alm_InDgt_PT2 Or &H4UL
                If CB_A_INDGT3_4.Checked Then Alm_InDgt_PT2 = Alm_InDgt_PT2 Or &H8UL
                If CB_A_INDGT3_5.Checked Then Alm_InDgt_PT2 = Alm_InDgt_PT2 Or &H10UL

                CfgAlm.Alm_FlagVari_PT2 = Alm_FlagVari_PT2
                CfgAlm.Alm_InDgt_PT2 = Alm_InDgt_PT2
                CfgAlm.Alm_Ritardo_PT2 = NUD_A_R3.Value

                ' PT3 reads the controls with suffix 4 and NUD_A_R4.
                Dim Alm_FlagVari_PT3 As Byte = 0
                Dim Alm_InDgt_PT3 As Byte = 0

                If CB_RIC_4.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H1UL
                If CB_A_P1_4.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H2UL
                If CB_A_P2_4.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H4UL
                If CB_A_P3_4.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H8UL
                If CB_A_S4_1.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H10UL
                If CB_A_S4_2.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H20UL
                If CB_A_S4_3.Checked Then Alm_FlagVari_PT3 = Alm_FlagVari_PT3 Or &H40UL

                If CB_A_INDGT4_1.Checked Then Alm_InDgt_PT3 = Alm_InDgt_PT3 Or &H1UL
                If CB_A_INDGT4_2.Checked Then Alm_InDgt_PT3 = Alm_InDgt_PT3 Or &H2UL
                If CB_A_INDGT4_3.Checked Then Alm_InDgt_PT3 = Alm_InDgt_PT3 Or &H4UL
                If CB_A_INDGT4_4.Checked Then Alm_InDgt_PT3 = Alm_InDgt_PT3 Or &H8UL
                If CB_A_INDGT4_5.Checked Then Alm_InDgt_PT3 = Alm_InDgt_PT3 Or &H10UL

                CfgAlm.Alm_FlagVari_PT3 = Alm_FlagVari_PT3
                CfgAlm.Alm_InDgt_PT3 = Alm_InDgt_PT3
                CfgAlm.Alm_Ritardo_PT3 = NUD_A_R4.Value

                ' NTC reads the controls with suffix 2 and NUD_A_R2, matching the threshold box
                ' numbering above.
                Dim Alm_FlagVari_NTC As Byte = 0
                Dim Alm_InDgt_NTC As Byte = 0

                If CB_RIC_2.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H1UL
                If CB_A_P1_2.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H2UL
                If CB_A_P2_2.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H4UL
                If CB_A_P3_2.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H8UL
                If CB_A_S2_1.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H10UL
                If CB_A_S2_2.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H20UL
                If CB_A_S2_3.Checked Then Alm_FlagVari_NTC = Alm_FlagVari_NTC Or &H40UL

                If CB_A_INDGT2_1.Checked Then Alm_InDgt_NTC = Alm_InDgt_NTC Or &H1UL
                If CB_A_INDGT2_2.Checked Then Alm_InDgt_NTC = Alm_InDgt_NTC Or &H2UL
                If CB_A_INDGT2_3.Checked Then Alm_InDgt_NTC = Alm_InDgt_NTC Or &H4UL
                If CB_A_INDGT2_4.Checked Then Alm_InDgt_NTC = Alm_InDgt_NTC Or &H8UL
                If CB_A_INDGT2_5.Checked Then Alm_InDgt_NTC = Alm_InDgt_NTC Or &H10UL

                CfgAlm.Alm_FlagVari_NTC = Alm_FlagVari_NTC
                CfgAlm.Alm_InDgt_NTC = Alm_InDgt_NTC
                CfgAlm.Alm_Ritardo_NTC = NUD_A_R2.Value

                ' 0-10V has no RIC box, so bit 0 of its flag byte always stays clear.
                Dim Alm_FlagVari_0_10V As Byte = 0
                Dim Alm_InDgt_0_10V As Byte = 0

                If CB_A_P1_5.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H2UL
                If CB_A_P2_5.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H4UL
                If CB_A_P3_5.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H8UL
                If CB_A_S5_1.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H10UL
                If CB_A_S5_2.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H20UL
                If CB_A_S5_3.Checked Then Alm_FlagVari_0_10V = Alm_FlagVari_0_10V Or &H40UL

                If CB_A_INDGT5_1.Checked Then Alm_InDgt_0_10V = Alm_InDgt_0_10V Or &H1UL
                If CB_A_INDGT5_2.Checked Then Alm_InDgt_0_10V = Alm_InDgt_0_10V Or &H2UL
                If CB_A_INDGT5_3.Checked Then Alm_InDgt_0_10V = Alm_InDgt_0_10V Or &H4UL
                If CB_A_INDGT5_4.Checked Then Alm_InDgt_0_10V = Alm_InDgt_0_10V Or &H8UL
                If CB_A_INDGT5_5.Checked Then Alm_InDgt_0_10V = Alm_InDgt_0_10V Or &H10UL

                CfgAlm.Alm_FlagVari_0_10V = Alm_FlagVari_0_10V
                CfgAlm.Alm_InDgt_0_10V = Alm_InDgt_0_10V
                CfgAlm.Alm_Ritardo_0_10V = NUD_A_R5.Value

                ' The pulse weight stores the selected index of DUD_CR_LI, not the item text.
                CfgAlm.Contatore_PesoImpulso = DUD_CR_LI.SelectedIndex
                CfgAlm.Contatore_SogliaAllarme = NUD_CR_SA.Value
                ' The reset time is stored in minutes: 02:15 gives 2*60+15 = 135. The date part of
                ' the picker is ignored.
                CfgAlm.Contatore_TempoReset = (DTP_CR_TR.Value.Hour * 60) + DTP_CR_TR.Value.Minute
        End Select
    End Sub

End Class
