' Sends a captured controller state (CfgStato) either into the database or onto this form's
' labels, sends maintenance commands from keyboard shortcuts, and handles choosing and uploading a
' firmware file. The firmware flow spans several handlers. ButtonSelectFW_Click validates a file
' and stores its full path in LabelFWN.AccessibleDescription, and the label's Text then enables
' the send button. ButtonInviaFW_Click transmits the file and starts TimerCD, whose ticks send the
' closing command and only then re-enable the buttons. Tx_Fw_InProgress is raised for the whole
' upload, and TabControl1_Selecting reads it to refuse tab changes.
Imports System.IO
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False only when the "DB" branch throws. "FORM" and any unrecognised Destination
    ''' return True; an unrecognised Destination does nothing at all.
    ''' </summary>
    Public Function SendStatoTo(ByVal Destination As String, Optional ByVal All As Boolean = True, Optional ByVal SaveInDB As Boolean = True, Optional ByVal TipoLettura As Byte = 0, Optional ByVal ShowMsgBox As Boolean = True) As Boolean
        Dim Ris As Boolean = True
        Select Case Destination
            Case "DB"
                Try
                    ' TipoLettura is stamped on CfgStato before the row is built so that the new
                    ' row carries it among its values.
                    CfgStato.TipoLettura = TipoLettura
                    ' IDMaster comes from the first row of Form1's TabInstallazione. If that table
                    ' is empty, the call throws and is caught below, so the method returns False.
                    ' The row is added in memory only; the database is written only in the
                    ' SaveInDB step.
                    DatabaseDataSet.TabStatoGestioneImpianto.AddTabStatoGestioneImpiantoRow(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, CfgStato.DatiConfGen.IndSlave1, CfgStato.DatiConfGen.IndSlave2, CfgStato.DataOra, CfgStato.DatiConfGen.Matricola, CfgStato.DatiConfGen.Locazione, CfgStato.DatiConfGen.RevFW, CfgStato.DatiConfGen.ContatoreConfig, CfgStato.DatiConfGen.Lingua, CfgStato.DatiConfGen.SondaExt, CfgStato.DatiConfGen.ImpostazioneIngressi, CfgStato.DatiConfGen.Valore_0V, CfgStato.DatiConfGen.Valore_10V, CfgStato.DatiConfGen.Valore_4mA, CfgStato.DatiConfGen.Valore_20mA, CfgStato.DatiConfGen.Soglia_Alm_PT1_min, CfgStato.DatiConfGen.Soglia_Alm_PT1_max, CfgStato.DatiConfGen.Soglia_Alm_PT2_min, CfgStato.DatiConfGen.Soglia_Alm_PT2_max, CfgStato.DatiConfGen.Soglia_Alm_PT3_min, CfgStato.DatiConfGen.Soglia_Alm_PT3_max, CfgStato.DatiConfGen.Soglia_Alm_NTC_min, CfgStato.DatiConfGen.Soglia_Alm_NTC_max, CfgStato.DatiConfGen.Soglia_Alm_0_10V_min, CfgStato.DatiConfGen.Soglia_Alm_0_10V_max, CfgStato.DatiConfGen.Soglia_Alm_4_20mA_min, CfgStato.DatiConfGen.Soglia_Alm_4_20mA_max, CfgStato.DatiConfGen.AbilitazSMS_Alm, CfgStato.DatiConfGen.DescrizioneInPT1, CfgStato.DatiConfGen.DescrizioneInPT2, CfgStato.DatiConfGen.DescrizioneInPT3, CfgStato.DatiConfGen.DescrizioneInNTC, CfgStato.DatiConfGen.DescrizioneIn0_10V, CfgStato.DatiConfGen.DescrizioneIn4_20mA, CfgStato.DatiConfGen.UM_PT1, CfgStato.DatiConfGen.UM_PT2, CfgStato.DatiConfGen.UM_PT3, CfgStato.DatiConfGen.UM_NTC, CfgStato.DatiConfGen.UM_0_10V, CfgStato.DatiConfGen.UM_4_20mA, CfgStato.DatiConfGen.DescrizioneOutP1, CfgStato.DatiConfGen.DescrizioneOutP2, CfgStato.DatiConfGen.DescrizioneOutPM, CfgStato.DatiConfGen.DescrizioneOutV1, CfgStato.DatiConfGen.DescrizioneOutV2, CfgStato.DatiConfGen.DescrizioneOut0_10V, CfgStato.DatiConfGen.DescrizioneOut4_20mA, CfgStato.In_PT1_DGT1, CfgStato.In_PT2_DGT2, CfgStato.In_PT3_DGT3, CfgStato.In_NTC_DGT4, CfgStato.In_0_10V_DGT5, CfgStato.In_4_20mA, CfgStato.Out_P1, CfgStato.Out_P2, CfgStato.Out_PM, CfgStato.Out_V1, CfgStato.Out_V2, CfgStato.Out_0_10V, CfgStato.Out_4_20mA, CfgStato.Temperatura_Esterna, CfgStato.DatiConfGen.TipoFunzionamento, CfgStato.ContatoreTempoAttivazione_P1, CfgStato.ContatoreTempoAttivazione_P2, CfgStato.ContatoreTempoAttivazione_PM, CfgStato.ContatoreTempoAttivazione_V1, CfgStato.ContatoreTempoAttivazione_V2, CfgStato.DatiConfGen.OffsetNTC, CfgStato.DatiConfGen.OffsetPT1, CfgStato.DatiConfGen.OffsetPT2, CfgStato.DatiConfGen.OffsetPT3, CfgStato.ForzatureAttive, CfgStato.SetPoint_V1, CfgStato.SetPoint_V2, CfgStato.SetPoint_0_10V, CfgStato.SetPoint_4_20mA, CfgStato.DatiConfGen.Registrazione, CfgStato.DatiConfGen.Int_Registrazioni, CfgStato.TempAtt_V1, CfgStato.TempAtt_V2, CfgStato.TempAtt_0_10V, CfgStato.TempAtt_4_20mA, CfgStato.Allarmi, CfgStato.DatiConfGen.Alm_FlagVari_PT1, CfgStato.DatiConfGen.Alm_InDgt_PT1, CfgStato.DatiConfGen.Alm_Ritardo_PT1, CfgStato.DatiConfGen.Alm_FlagVari_PT2, CfgStato.DatiConfGen.Alm_InDgt_PT2, CfgStato.DatiConfGen.Alm_Ritardo_PT2, CfgStato.DatiConfGen.Alm_FlagVari_PT3, CfgStato.DatiConfGen.Alm_InDgt_PT3, CfgStato.DatiConfGen.Alm_Ritardo_PT3, CfgStato.DatiConfGen.Alm_FlagVari_NTC, CfgStato.DatiConfGen.Alm_InDgt_NTC, CfgStato.DatiConfGen.Alm_Ritardo_NTC, CfgStato.DatiConfGen.Alm_FlagVari_0_10V, CfgStato.DatiConfGen.Alm_InDgt_0_10V, CfgStato.DatiConfGen.Alm_Ritardo_0_10V, CfgStato.DatiConfGen.Alm_FlagVari_4_20mA, CfgStato.DatiConfGen.Alm_InDgt_4_20mA, CfgStato.DatiConfGen.Alm_Ritardo_4_20mA, CfgStato.TipoLettura, CfgStato.ProgrammaOrario, CfgStato.ImpostazProgOraria)
                    If SaveInDB Then
                        ' Update writes the added row through Form1's adapter, and FillOrd then
                        ' reloads Form1's copy of the table. With SaveInDB False, the row stays
                        ' only in this form's in-memory DataSet.
                        Form1.TabStatoGestioneImpiantoTableAdapter.Update(DatabaseDataSet.TabStatoGestioneImpianto)
                        Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                    End If
                Catch
                    Ris = False
                    ' Any failure, including a missing installation row or an Update error, ends
                    ' here. ErrorDB is called only when ShowMsgBox is True.
                    If ShowMsgBox Then ErrorDB("")
                End Try
            Case "FORM"
                Label_DO.Text = CfgStato.DataOra
                Label_TE.Text = CfgStato.Temperatura_Esterna

                L_V_I1.Text = CfgStato.In_PT1_DGT1
                L_V_I2.Text = CfgStato.In_PT2_DGT2
                L_V_I3.Text = CfgStato.In_PT3_DGT3
                L_V_I4.Text = CfgStato.In_NTC_DGT4
                L_V_I5.Text = CfgStato.In_0_10V_DGT5
                L_V_I6.Text = CfgStato.In_4_20mA

                Label_Stato_P1.Text = CfgStato.Out_P1
                Label_Stato_P2.Text = CfgStato.Out_P2
                Label_Stato_PM.Text = CfgStato.Out_PM
                Label_Stato_V1.Text = CfgStato.Out_V1
                Label_Stato_V2.Text = CfgStato.Out_V2
                Label_Stato_0_10V.Text = CfgStato.Out_0_10V
                Label_Stato_4_20mA.Text = CfgStato.Out_4_20mA

                Label_Cont_P1.Text = CfgStato.ContatoreTempoAttivazione_P1
                Label_Cont_P2.Text = CfgStato.ContatoreTempoAttivazione_P2
                Label_Cont_PM.Text = CfgStato.ContatoreTempoAttivazione_PM
                Label_Cont_V1.Text = CfgStato.ContatoreTempoAttivazione_V1
                Label_Cont_V2.Text = CfgStato.ContatoreTempoAttivazione_V2

                ' Each bit of ForzatureAttive marks one output label: bit 0 is P1, bit 1 P2, bit 2
                ' PM, bit 3 V1, bit 4 V2, bit 5 0_10V and bit 6 4_20mA. A set bit paints the label
                ' Khaki and a clear bit paints it White. For example, a value of 9 (binary 1001)
                ' paints P1 and V1 Khaki and the rest White.
                Dim Forzatura As Integer = CfgStato.ForzatureAttive
                If Forzatura And 1L Then
                    Label_Stato_P1.BackColor = Color.Khaki
                Else
                    Label_Stato_P1.BackColor = Color.White
                End If
                If Forzatura And 2L Then
                    Label_Stato_P2.BackColor = Color.Khaki
                Else
                    Label_Stato_P2.BackColor = Color.White
                End If
                If Forzatura And 4L Then
                    Label_Stato_PM.BackColor = Color.Khaki
                Else
                    Label_Stato_PM.BackColor = Color.White
                End If
                If Forzatura And 8L Then
                    Label_Stato_V1.BackColor = Color.Khaki
                Else
                    Label_Stato_V1.BackColor = Color.White
                End If
                If Forzatura And 16L Then
                    Label_Stato_V2.BackColor = Color.Khaki
                Else
                    Label_Stato_V2.BackColor = Color.White
                End If
                If Forzatura And 32L Then
                    Label_Stato_0_10V.BackColor = Color.Khaki
                Else
                    Label_Stato_0_10V.BackColor = Color.White
                End If
                If Forzatura And 64L Then
                    Label_Stato_4_20mA.BackColor = Color.Khaki
                Else
                    Label_Stato_4_20mA.BackColor = Color.White
                End If

                Label_SP_V1.Text = CfgStato.SetPoint_V1
                Label_SP_V2.Text = CfgStato.SetPoint_V2
                Label_SP_010V.Text = CfgStato.SetPoint_0_10V
                Label_SP_420mA.Text = CfgStato.SetPoint_4_20mA

                Label_TA_V1.Text = CfgStato.TempAtt_V1
                Label_TA_V2.Text = CfgStato.TempAtt_V2
                Label_TA_010V.Text = CfgStato.TempAtt_0_10V
                Label_TA_420mA.Text = CfgStato.TempAtt_4_20mA

                TA.ResetText()
                TA.Text = GetAlmString(CfgStato.Allarmi, 4, True, False)


                ' ProgrammaOrario packs three 2-bit fields: bits 0-1 feed Label_P1, bits 2-3
                ' Label_P2 and bits 4-5 Label_P3. For example, &H19 gives 1, 2 and 1, so the
                ' labels show QWE(268), QWE(269) and QWE(268). A field value of 3 matches no case
                ' and leaves that label's previous text.
                Dim Prog As Byte = CfgStato.ProgrammaOrario
                Select Case (Prog) And &H3
                    Case &H0
                        Label_P1.Text = "OFF"
                    Case &H1
                        Label_P1.Text = QWE(268)
                    Case &H2
                        Label_P1.Text = QWE(269)
                End Select
                Select Case (Prog >> 2) And &H3
                    Case &H0
                        Label_P2.Text = "OFF"
                    Case &H1
                        Label_P2.Text = QWE(268)
                    Case &H2
                        Label_P2.Text = QWE(269)
                End Select
                Select Case (Prog >> 4) And &H3
                    Case &H0
                        Label_P3.Text = "OFF"
                    Case &H1
                        Label_P3.Text = QWE(268)
                    Case &H2
                        Label_P3.Text = QWE(269)
                End Select
                ' GetBit's result chooses among QWE(22), QWE(23) and QWE(24) for values 0 to 2;
                ' any other value blanks Label_St.
                Select Case GetBit(CfgStato.ImpostazProgOraria, 1, 2)
                    Case &H0
                        Label_St.Text = QWE(22)
                    Case &H1
                        Label_St.Text = QWE(23)
                    Case &H2
                        Label_St.Text = QWE(24)
                    Case Else
                        Label_St.Text = ""
                End Select

                ' With All False only the live values above are refreshed; the general
                ' configuration is pushed to the form only when All is True.
                If All Then ConfGenToForm(CfgStato.DatiConfGen)
        End Select
        Return Ris
    End Function
    Private Sub TabControl1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyDown

        ' The shortcuts work only while TabPage1 is selected.
        If TabControl1.SelectedTab.Name = "TabPage1" Then
            Dim Tipo As Byte = 0
            ' Ctrl+Alt+R, P and A each ask for confirmation and then send the same command with
            ' Tipo 1, 2 or 3. Answering anything but Yes aborts before any transmission.
            If e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.R Then
                If MsgBox(QWE(277), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                Tipo = 1
            ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.P Then
                If MsgBox(QWE(359), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                Tipo = 2
            ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.A Then
                If MsgBox(QWE(360), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                Tipo = 3
            ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.W Then
                ' Ctrl+Alt+W never sends a command. It only opens the password dialog, and only on
                ' a direct connection.
                If CONN_DIR Then
                    FrmInsertPassword.ShowDialog()
                    Exit Sub
                End If
                Exit Sub
            Else
                Exit Sub
            End If

            CursorON(True, "")

            ' The tab control stays disabled until SendCommand returns, so no second shortcut can
            ' start a command while one is running.
            TabControl1.Enabled = False
            ' After LoadString, bytes are appended to DatiTX in a fixed order: two address bytes,
            ' then Tipo. On a direct connection both address bytes are 0; otherwise they are
            ' Ind_L1 and Ind_L2.
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(CByte(Ind_L1))
                DatiTX.Add(CByte(Ind_L2))
            End If
            DatiTX.Add(Tipo)

            If SendCommand(0, 45, False, False) Then
                CursorOFF(True, False)
                MsgBox(QWE(135))
            Else
                CursorOFF(True, False)
                ShowMsgBoxError(QWE(81))
            End If
            TabControl1.Enabled = True

            TabControl1.Focus()

        End If
    End Sub
    Private Sub ButtonSelectFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFW.Click
        Dim I As Integer = FreeFile()

        ' The last folder used for firmware is kept as the first line of a .dfw file, named after
        ' the application title, in DirAllUsers. When that file is missing, the dialog starts in
        ' Documents.
        If File.Exists(DirAllUsers & "\" & My.Application.Info.Title & ".dfw") Then
            FileOpen(I, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input)
            OpenFileDialog1.InitialDirectory = LineInput(I)
            FileClose(I)
        Else
            OpenFileDialog1.InitialDirectory = _
                MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If
        OpenFileDialog1.Filter = ("Firmware files (*.MHX)|*.MHX")
        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = vbNullString


        ' Cancelling returns before LabelFWN is cleared, so the previously selected file stays
        ' ready to send.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Clearing the label first means a rejected file leaves it empty, and LabelFWN_TextChanged
        ' then disables the send button.
        LabelFWN.Text = vbNullString

        Dim TmpFileName As String = OpenFileDialog1.SafeFileName.Substring(0, OpenFileDialog1.SafeFileName.LastIndexOf("."))
        Dim RealName As String = GetRealName(OpenFileDialog1.FileName)
        ' A file is accepted only if the name returned by GetRealName contains "FW0600A"; the
        ' chosen file name itself is not what is tested.
        If Not RealName.Contains("FW0600A") Then
            MsgBox(QWE(137), MsgBoxStyle.Critical)
        Else
            'salvo in file indirizzo ultima cartella FW
            I = FreeFile()
            ' OpenMode.Output overwrites the .dfw file, so only the most recent accepted folder is
            ' remembered.
            FileOpen(I, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output)
            Print(I, IO.Path.GetDirectoryName(OpenFileDialog1.FileName))
            FileClose(I)
            ' The full path goes in AccessibleDescription because ButtonInviaFW_Click reads it
            ' from there, while Text holds only the formatted name for display.
            LabelFWN.AccessibleDescription = OpenFileDialog1.FileName
            LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)
        End If
    End Sub

    Private Sub ButtonInviaFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInviaFW.Click
        ButtonInviaFW.Enabled = False
        ButtonSelectFW.Enabled = False
        ' Tx_Fw_InProgress makes TabControl1_Selecting cancel tab changes until the upload
        ' finishes or fails.
        Tx_Fw_InProgress = True

        CursorON(True, QWE(142))

        Dim FWName As String = LabelFWN.AccessibleDescription
        Try
            CreaFileDat(FWName)
        Catch
            ' An exception from CreaFileDat is treated as a wrong file. WrongFW may also already
            ' be True from CreaFileDat itself; both cases lead to the same message.
            WrongFW = True
        End Try
        If WrongFW Then
            CursorOFF(True, True)

            MsgBox(QWE(137), MsgBoxStyle.Critical)
        Else

            Form1.StatusLabel.Text = QWE(143)

            ' MyKey has two bytes: index 0 keeps its default of 0, and index 1 carries the
            ' clock-type byte.
            Dim MyKey(1) As Byte
            MyKey(1) = &H80 'Tipo Orologio
            If SendFW(FWName, 17, MyKey, myPB) Then
                CursorON(True, QWE(143))

                TimerCD.Enabled = True
                ' On success the buttons and the in-progress flag are left as they are;
                ' TimerCD_Tick restores them when it completes.
                Exit Sub
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))

            End If
        End If
        ButtonInviaFW.Enabled = True
        ButtonSelectFW.Enabled = True
        Tx_Fw_InProgress = False
    End Sub

    'Timer per il reset del sistema dopo l'aggiornamento del FW
    Private Sub TimerCD_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCD.Tick
        ' n rises by one on every tick. Until it reaches 5 the tick does nothing else, which gives
        ' a wait before the closing command is first sent.
        n += CByte(1)
        If n >= 5 Then
            TimerCD.Enabled = False
            'termine aggiornamento FW
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(0) 'ind H
            DatiTX.Add(0) 'ind L
            DatiTX.Add(0) 'ind slave

            ' The closing command goes to address bytes 0, 0, 0. If it fails the timer is
            ' re-armed, and each later tick sends it again while n stays below 30. Attempts are
            ' therefore made at n = 5 through 30, up to 26 in all.
            If SendCommand(0, 43, False, False) Then

            Else
                If n < 30 Then
                    TimerCD.Enabled = True
                    Exit Sub
                End If
            End If
            ' This point is reached either when the command succeeds or when n reaches 30. The
            ' completion steps and message run in both cases.
            CursorOFF(True, True)

            ListSlave.Add(CByte(Ind_L1))
            ListSlave.Add(CByte(Ind_L2))
            Chiamata(160, "")
            MsgBox(QWE(146))
            ButtonInviaFW.Enabled = True
            ButtonSelectFW.Enabled = True
            Tx_Fw_InProgress = False
            ' Resetting n lets the next upload wait through the same number of ticks again.
            n = 0

        End If

    End Sub

    Private Sub LabelFWN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFWN.TextChanged
        ' The send button follows the label text, so every path that blanks LabelFWN also disables
        ' sending.
        If LabelFWN.Text = vbNullString Then
            ButtonInviaFW.Enabled = False
        Else
            ButtonInviaFW.Enabled = True
        End If
    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Selecting


        ' The tab change is cancelled while an upload runs, while LabelM or GIFW is visible, or
        ' while output editing is active. General editing also cancels it unless the selected tab
        ' is TabPage1 or TabPageAlm.
        If (InModifica AndAlso (TabControl1.SelectedTab.Name <> "TabPage1" AndAlso TabControl1.SelectedTab.Name <> "TabPageAlm")) OrElse InModificaOut OrElse LabelM.Visible OrElse Tx_Fw_InProgress OrElse GIFW.Visible Then
            CType(e, TabControlCancelEventArgs).Cancel = True
        Else
            If TabControl1.SelectedTab.Name = "TabPage1" Then
                ' SetForzOutPM runs only when DGV_R has no selected row.
                If DGV_R.SelectedRows.Count = 0 Then SetForzOutPM()
            ElseIf TabControl1.SelectedTab.Name = "TabPage2" Then
                ' When no output is selected, Timer1 is started instead of building the header. An
                ' OutSelected value outside the seven listed names leaves the header unchanged.
                If OutSelected = "" Then
                    Timer1.Enabled = True
                Else
                    Select Case OutSelected
                        Case "P1"
                            ' These output descriptions are read from CfgGen, not from
                            ' CfgStato.DatiConfGen.
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOutP1
                        Case "P2"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOutP2
                        Case "PM"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOutPM
                        Case "V1"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOutV1
                        Case "V2"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOutV2
                        Case "0_10V"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOut0_10V
                        Case "4_20mA"
                            Label_DescrizioneUscita.Text = QWE(298) & OutSelected & " : " & CfgGen.DescrizioneOut4_20mA
                    End Select
                End If
            ElseIf TabControl1.SelectedTab.Name = "TP3" Then
                DTP_DataOra_PC.Value = Now
                ' The date-time timer runs on a direct connection, or when both Ind_L1 and Ind_L2
                ' are 0. For example, an indirect connection with Ind_L1 = 0 and Ind_L2 = 3 keeps
                ' it off.
                TimerDataOra.Enabled = ((CONN_DIR = False AndAlso (Ind_L1 <> 0 OrElse Ind_L2 <> 0)) = False)
            ElseIf TabControl1.SelectedTab.Name = "TabPageAlm" Then
                If Not offline AndAlso DGV_R.SelectedRows.Count = 0 Then GB_A.Text = QWE(54)
                For Each c As Control In GB_A.Controls
                    ' Only NumericUpDown, DomainUpDown, CheckBox and Panel children of GB_A follow
                    ' InModifica; any other control keeps its current Enabled state.
                    If TypeOf c Is NumericUpDown OrElse TypeOf c Is DomainUpDown OrElse TypeOf c Is CheckBox OrElse TypeOf c Is Panel Then
                        c.Enabled = InModifica
                    End If
                Next
            End If
        End If
        ' This step and the TabPage10 step below run even when the change was cancelled above.
        If TabControl1.SelectedTab.Name <> "TP3" Then TimerDataOra.Enabled = False
        If TabControl1.SelectedTab.Name = "TabPage10" Then
            LabelFWN.Text = ""
            ' An empty result from FileFWFound leaves LabelFWN blank, which keeps the send button
            ' disabled.
            LabelFWN.AccessibleDescription = FileFWFound(REVFW_600)
            If LabelFWN.AccessibleDescription <> "" Then LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)
        End If
    End Sub


End Class
