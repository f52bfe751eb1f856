' Copies the general configuration held in CfgGen to one of three places, switches the form
' between viewing and editing, and sends the switch-off command to the plant. SendCfgGenTo either
' copies CfgGen into the first dataset row and may persist it, or writes one block of it into the
' transmit buffer DatiTX without sending anything, or pushes it to the controls. EnableConf
' toggles the edit mode and records it in InModifica, which CB_RAT_CheckedChanged reads. The
' EnabledChanged handlers copy each main button's state onto its twin, so only the main buttons
' need toggling. Button_Funz_OFF_Click runs a two-step exchange through SendCommand and records a
' confirmed OFF in CfgGen, the dataset row and the label.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region "PC Variabili"

    ''' <summary>
    ''' Destination picks the target: "DB", "BOARD" or "FORM". Any other string does nothing. Blocco
    ''' matters only for "BOARD", and UpdateDB only for "DB".
    ''' </summary>
    Sub SendCfgGenTo(ByVal Destination As String, Optional ByVal Blocco As Byte = 0, Optional ByVal UpdateDB As Boolean = True)
        Select Case Destination
            Case "DB"
                ' The row is always updated in memory, even when the checks further down skip
                ' writing it to the database.
                DS_Row_CfgGen(0).IndSlave1 = CfgGen.IndSlave1
                DS_Row_CfgGen(0).IndSlave2 = CfgGen.IndSlave2
                DS_Row_CfgGen(0).Matricola = CfgGen.Matricola
                DS_Row_CfgGen(0).ContatoreConfig = CfgGen.ContatoreConfig
                DS_Row_CfgGen(0).RevFW = CfgGen.RevFW
                DS_Row_CfgGen(0).Locazione = CfgGen.Locazione
                DS_Row_CfgGen(0).Lingua = CfgGen.Lingua
                DS_Row_CfgGen(0).SondaExt = CfgGen.SondaExt
                DS_Row_CfgGen(0).ImpostazioneIngressi = CfgGen.ImpostazioneIngressi
                DS_Row_CfgGen(0).TipoFunzionamento = CfgGen.TipoFunzionamento
                DS_Row_CfgGen(0).Valore0V = CfgGen.Valore_0V
                DS_Row_CfgGen(0).Valore10V = CfgGen.Valore_10V
                DS_Row_CfgGen(0).Valore4mA = CfgGen.Valore_4mA
                DS_Row_CfgGen(0).Valore20mA = CfgGen.Valore_20mA
                DS_Row_CfgGen(0).Soglia_Alm_PT1_min = CfgGen.Soglia_Alm_PT1_min
                DS_Row_CfgGen(0).Soglia_Alm_PT1_max = CfgGen.Soglia_Alm_PT1_max
                DS_Row_CfgGen(0).Soglia_Alm_PT2_min = CfgGen.Soglia_Alm_PT2_min
                DS_Row_CfgGen(0).Soglia_Alm_PT2_max = CfgGen.Soglia_Alm_PT2_max
                DS_Row_CfgGen(0).Soglia_Alm_PT3_min = CfgGen.Soglia_Alm_PT3_min
                DS_Row_CfgGen(0).Soglia_Alm_PT3_max = CfgGen.Soglia_Alm_PT3_max
                DS_Row_CfgGen(0).Soglia_Alm_NTC_min = CfgGen.Soglia_Alm_NTC_min
                DS_Row_CfgGen(0).Soglia_Alm_NTC_max = CfgGen.Soglia_Alm_NTC_max
                DS_Row_CfgGen(0).Soglia_Alm_0_10V_min = CfgGen.Soglia_Alm_0_10V_min
                DS_Row_CfgGen(0).Soglia_Alm_0_10V_max = CfgGen.Soglia_Alm_0_10V_max
                DS_Row_CfgGen(0).Soglia_Alm_4_20mA_min = CfgGen.Soglia_Alm_4_20mA_min
                DS_Row_CfgGen(0).Soglia_Alm_4_20mA_max = CfgGen.Soglia_Alm_4_20mA_max
                DS_Row_CfgGen(0).AbilitazSMS_Alm = CfgGen.AbilitazSMS_Alm
                DS_Row_CfgGen(0).OffsetNTC = CfgGen.OffsetNTC
                DS_Row_CfgGen(0).OffsetPT1 = CfgGen.OffsetPT1
                DS_Row_CfgGen(0).OffsetPT2 = CfgGen.OffsetPT2
                DS_Row_CfgGen(0).OffsetPT3 = CfgGen.OffsetPT3
                DS_Row_CfgGen(0).Registrazione = CfgGen.Registrazione
                DS_Row_CfgGen(0).Int_Registrazione = CfgGen.Int_Registrazioni

                DS_Row_CfgGen(0).Alm_FlagVari_PT1 = CfgGen.Alm_FlagVari_PT1
                DS_Row_CfgGen(0).Alm_InDgt_PT1 = CfgGen.Alm_InDgt_PT1
                DS_Row_CfgGen(0).Alm_Ritardo_PT1 = CfgGen.Alm_Ritardo_PT1
                DS_Row_CfgGen(0).Alm_FlagVari_PT2 = CfgGen.Alm_FlagVari_PT2
                DS_Row_CfgGen(0).Alm_InDgt_PT2 = CfgGen.Alm_InDgt_PT2
                DS_Row_CfgGen(0).Alm_Ritardo_PT2 = CfgGen.Alm_Ritardo_PT2
                DS_Row_CfgGen(0).Alm_FlagVari_PT3 = CfgGen.Alm_FlagVari_PT3
                DS_Row_CfgGen(0).Alm_InDgt_PT3 = CfgGen.Alm_InDgt_PT3
                DS_Row_CfgGen(0).Alm_Ritardo_PT3 = CfgGen.Alm_Ritardo_PT3
                DS_Row_CfgGen(0).Alm_FlagVari_NTC = CfgGen.Alm_FlagVari_NTC
                DS_Row_CfgGen(0).Alm_InDgt_NTC = CfgGen.Alm_InDgt_NTC
                DS_Row_CfgGen(0).Alm_Ritardo_NTC = CfgGen.Alm_Ritardo_NTC
                DS_Row_CfgGen(0).Alm_FlagVari_0_10V = CfgGen.Alm_FlagVari_0_10V
                DS_Row_CfgGen(0).Alm_InDgt_0_10V = CfgGen.Alm_InDgt_0_10V
                DS_Row_CfgGen(0).Alm_Ritardo_0_10V = CfgGen.Alm_Ritardo_0_10V
                DS_Row_CfgGen(0).Alm_FlagVari_4_20mA = CfgGen.Alm_FlagVari_4_20mA
                DS_Row_CfgGen(0).Alm_InDgt_4_20mA = CfgGen.Alm_InDgt_4_20mA
                DS_Row_CfgGen(0).Alm_Ritardo_4_20mA = CfgGen.Alm_Ritardo_4_20mA

                DS_Row_CfgGen(0).Descr_In_PT1 = CfgGen.DescrizioneInPT1
                DS_Row_CfgGen(0).Descr_In_PT2 = CfgGen.DescrizioneInPT2
                DS_Row_CfgGen(0).Descr_In_PT3 = CfgGen.DescrizioneInPT3
                DS_Row_CfgGen(0).Descr_In_NTC = CfgGen.DescrizioneInNTC
                DS_Row_CfgGen(0).Descr_In_0_10V = CfgGen.DescrizioneIn0_10V
                DS_Row_CfgGen(0).Descr_In_4_20mA = CfgGen.DescrizioneIn4_20mA
                DS_Row_CfgGen(0).UnitaMisura_PT1 = CfgGen.UM_PT1
                DS_Row_CfgGen(0).UnitaMisura_PT2 = CfgGen.UM_PT2
                DS_Row_CfgGen(0).UnitaMisura_PT3 = CfgGen.UM_PT3
                DS_Row_CfgGen(0).UnitaMisura_NTC = CfgGen.UM_NTC
                DS_Row_CfgGen(0).UnitaMisura_0_10V = CfgGen.UM_0_10V
                DS_Row_CfgGen(0).UnitaMisura_4_20mA = CfgGen.UM_4_20mA

                DS_Row_CfgGen(0).DescrOut_P1 = CfgGen.DescrizioneOutP1
                DS_Row_CfgGen(0).DescrOut_P2 = CfgGen.DescrizioneOutP2
                DS_Row_CfgGen(0).DescrOut_PM = CfgGen.DescrizioneOutPM
                DS_Row_CfgGen(0).DescrOut_V1 = CfgGen.DescrizioneOutV1
                DS_Row_CfgGen(0).DescrOut_V2 = CfgGen.DescrizioneOutV2
                DS_Row_CfgGen(0).DescrOut_0_10V = CfgGen.DescrizioneOut0_10V
                DS_Row_CfgGen(0).DescrOut_4_20mA = CfgGen.DescrizioneOut4_20mA

                ' Nothing is saved unless a database exists, the program is online and the caller
                ' asked for it; the copy above still stands in every case. Any exception from the
                ' three steps goes to ErrorDB.
                If VarGlobal.DB_Exist Then
                    If VarGlobal.offline Then Exit Sub
                    If Not UpdateDB Then Exit Sub
                    Try
                        Form1.TabGestioneImpiantoTableAdapter.Update(DS_Row_CfgGen)
                        ' After Update writes the row, FillOrd reloads the whole table, so the
                        ' data-bound views show the saved state before UpdateTabSlave runs.
                        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                        UpdateTabSlave(DS_Row_CfgGen(0), 4)
                    Catch
                        ErrorDB("")
                    End Try
                End If

            Case "BOARD"

                ' The frame header is built as the master serial as 7 characters, the first slave
                ' address, the value 4, the second slave address, then the block number. With a
                ' direct connection (CONN_DIR) both addresses are sent as 0.
                LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave1)
                DatiTX.Add(4) 'master + slave + disp
                If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave2)
                ' Only DatiTX is filled here; sending it is left to the caller. A Blocco other
                ' than 0, 1 or 2 leaves just the header in the buffer.
                DatiTX.Add(Blocco)

                ' Bytes are appended strictly in order, so moving, adding or removing any field
                ' shifts every later value to a different position in the frame.
                Select Case Blocco
                    Case 0
                        LoadString(CfgGen.Matricola, 7)
                        ' Two zero bytes sit between the serial number and the 15-character
                        ' location.
                        DatiTX.Add(0)
                        DatiTX.Add(0)
                        LoadString(CfgGen.Locazione, 15)
                        LoadNumeric(CfgGen.ContatoreConfig, 2)
                        DatiTX.Add(CostantiCheck.Livello)
                        DatiTX.Add(CfgGen.Lingua)
                        DatiTX.Add(CfgGen.SondaExt)
                        ' Two settings share one byte, with TipoFunzionamento starting at bit 5.
                        ' For example, ImpostazioneIngressi 3 and TipoFunzionamento 1 give 3 + 32
                        ' = 35. An ImpostazioneIngressi of 32 or more would spill into
                        ' TipoFunzionamento's bits.
                        DatiTX.Add(CfgGen.ImpostazioneIngressi + CfgGen.TipoFunzionamento * 32)

                        ' Scale values are sent as tenths in two bytes. For example, 12.5 becomes
                        ' 125.
                        LoadNumeric(CfgGen.Valore_0V * 10, 2)
                        LoadNumeric(CfgGen.Valore_10V * 10, 2)
                        LoadNumeric(CfgGen.Valore_4mA * 10, 2)
                        LoadNumeric(CfgGen.Valore_20mA * 10, 2)

                        ' Only the minimum thresholds of PT1 to PT3 go here, as two bytes through
                        ' SetThreshold2; their maximums are appended at the very end of the block.
                        ' The NTC, 0-10V and 4-20mA thresholds below take one byte each through
                        ' SetThreshold.
                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT1_min), 2)
                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT2_min), 2)
                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT3_min), 2)
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_NTC_min))
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_NTC_max))
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_0_10V_min))
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_0_10V_max))
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_4_20mA_min))
                        DatiTX.Add(SetThreshold(CfgGen.Soglia_Alm_4_20mA_max))

                        LoadNumeric(CfgGen.AbilitazSMS_Alm, 2)

                        ' Each offset takes exactly one byte after Inv_Complemento2_1Byte_Dec.
                        DatiTX.Add(Inv_Complemento2_1Byte_Dec(CfgGen.OffsetNTC))
                        DatiTX.Add(Inv_Complemento2_1Byte_Dec(CfgGen.OffsetPT1))
                        DatiTX.Add(Inv_Complemento2_1Byte_Dec(CfgGen.OffsetPT2))
                        DatiTX.Add(Inv_Complemento2_1Byte_Dec(CfgGen.OffsetPT3))

                        'offset pressione
                        DatiTX.Add(0)
                        DatiTX.Add(CfgGen.Registrazione) 'registrazione
                        DatiTX.Add(0)

                        ' Each input contributes three alarm bytes (flags, digital input, delay)
                        ' in the fixed order PT1, PT2, PT3, NTC, 0-10V, 4-20mA.
                        DatiTX.Add(CfgGen.Alm_FlagVari_PT1)
                        DatiTX.Add(CfgGen.Alm_InDgt_PT1)
                        DatiTX.Add(CfgGen.Alm_Ritardo_PT1)
                        DatiTX.Add(CfgGen.Alm_FlagVari_PT2)
                        DatiTX.Add(CfgGen.Alm_InDgt_PT2)
                        DatiTX.Add(CfgGen.Alm_Ritardo_PT2)
                        DatiTX.Add(CfgGen.Alm_FlagVari_PT3)
                        DatiTX.Add(CfgGen.Alm_InDgt_PT3)
                        DatiTX.Add(CfgGen.Alm_Ritardo_PT3)
                        DatiTX.Add(CfgGen.Alm_FlagVari_NTC)
                        DatiTX.Add(CfgGen.Alm_InDgt_NTC)
                        DatiTX.Add(CfgGen.Alm_Ritardo_NTC)
                        DatiTX.Add(CfgGen.Alm_FlagVari_0_10V)
                        DatiTX.Add(CfgGen.Alm_InDgt_0_10V)
                        DatiTX.Add(CfgGen.Alm_Ritardo_0_10V)
                        DatiTX.Add(CfgGen.Alm_FlagVari_4_20mA)
                        DatiTX.Add(CfgGen.Alm_InDgt_4_20mA)
                        DatiTX.Add(CfgGen.Alm_Ritardo_4_20mA)

                        LoadNumeric(CfgGen.Int_Registrazioni, 2)

                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT1_max), 2)
                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT2_max), 2)
                        LoadNumeric(SetThreshold2(CfgGen.Soglia_Alm_PT3_max), 2)

                    Case 1
                        ' Block 1 carries the six input descriptions at 14 characters each,
                        ' followed by their six units at 10 characters each, for 144 characters
                        ' after the header.
                        LoadString(CfgGen.DescrizioneInPT1, 14)
                        LoadString(CfgGen.DescrizioneInPT2, 14)
                        LoadString(CfgGen.DescrizioneInPT3, 14)

                        LoadString(CfgGen.DescrizioneInNTC, 14)
                        LoadString(CfgGen.DescrizioneIn0_10V, 14)
                        LoadString(CfgGen.DescrizioneIn4_20mA, 14)

                        LoadString(CfgGen.UM_PT1, 10)
                        LoadString(CfgGen.UM_PT2, 10)
                        LoadString(CfgGen.UM_PT3, 10)

                        LoadString(CfgGen.UM_NTC, 10)
                        LoadString(CfgGen.UM_0_10V, 10)
                        LoadString(CfgGen.UM_4_20mA, 10)
                    Case 2
                        ' Block 2 carries seven output descriptions at 14 characters each, which
                        ' is 98 characters after the header.
                        LoadString(CfgGen.DescrizioneOutP1, 14)
                        LoadString(CfgGen.DescrizioneOutP2, 14)
                        LoadString(CfgGen.DescrizioneOutPM, 14)
                        LoadString(CfgGen.DescrizioneOutV1, 14)
                        LoadString(CfgGen.DescrizioneOutV2, 14)
                        LoadString(CfgGen.DescrizioneOut0_10V, 14)
                        LoadString(CfgGen.DescrizioneOut4_20mA, 14)
                End Select

            Case "FORM"
                ConfGenToForm(CfgGen)
        End Select

    End Sub

    ''' <summary>
    ''' The date picker follows the checkbox only in edit mode. Outside edit mode EnableConf keeps
    ''' it disabled together with the rest of the group.
    ''' </summary>
    Private Sub CB_RAT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_RAT.CheckedChanged
        If InModifica Then
            DTP_OI.Enabled = CB_RAT.Checked
        End If
    End Sub


    ''' <summary>
    ''' Par True enters edit mode and False leaves it. The same call also sets which action buttons
    ''' are available, so the two sets of buttons are always in opposite states.
    ''' </summary>
    Private Sub EnableConf(Optional ByVal Par As Boolean = True)
        Dim Gruppi As New Collection
        Gruppi.Add(GB_G)
        Gruppi.Add(GB_I)
        Gruppi.Add(GB_U)
        Gruppi.Add(GB_R)
        Gruppi.Add(GB_A)
        For Each Gr In Gruppi
            Dim c As Control
            ' Only direct children of the five group boxes are visited. Controls inside a nested
            ' GroupBox are neither enabled nor disabled here.
            For Each c In Gr.Controls
                If Not TypeOf c Is Label AndAlso Not TypeOf c Is GroupBox AndAlso Not TypeOf c Is TextBox AndAlso Not TypeOf c Is StatusStrip Then
                    c.Enabled = Par
                ElseIf TypeOf c Is TextBox Then
                    Dim t As TextBox = c
                    t.ReadOnly = Not Par
                End If
            Next
        Next
        ' The loop above enabled DTP_OI along with everything else, so this line puts it back in
        ' line with CB_RAT.
        If Par Then DTP_OI.Enabled = CB_RAT.Checked
        ButtonM.Enabled = Not Par
        ButtonI.Enabled = Not Par
        ButtonL.Enabled = Not Par
        ButtonA.Enabled = Par
        ButtonS.Enabled = Par
        ButtonOF.Enabled = Not Par
        ButtonSF.Enabled = Not Par
        Button_Monitor.Enabled = Not Par
        GB_Rec.Enabled = Not Par
        P_ChangeSlave.Enabled = Not Par

        ' In edit mode, for input y (1 to 5), every CB_A_INDGTx_y except x = y is disabled while
        ' DUD_S_Max y is visible.
        If Par Then
            CB_A_INDGT2_1.Enabled = Not DUD_S_Max1.Visible
            CB_A_INDGT3_1.Enabled = Not DUD_S_Max1.Visible
            CB_A_INDGT4_1.Enabled = Not DUD_S_Max1.Visible
            CB_A_INDGT5_1.Enabled = Not DUD_S_Max1.Visible
            CB_A_INDGT6_1.Enabled = Not DUD_S_Max1.Visible

            CB_A_INDGT1_2.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT3_2.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT4_2.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT5_2.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT6_2.Enabled = Not DUD_S_Max2.Visible

            CB_A_INDGT1_3.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT2_3.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT4_3.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT5_3.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT6_3.Enabled = Not DUD_S_Max3.Visible

            CB_A_INDGT1_4.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT2_4.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT3_4.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT5_4.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT6_4.Enabled = Not DUD_S_Max4.Visible

            CB_A_INDGT1_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT2_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT3_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT4_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT6_5.Enabled = Not DUD_S_Max5.Visible
        End If

        ' Moving focus to a label takes it away from whichever control was just disabled or made
        ' read-only.
        Label646.Focus()

        ' InModifica is set last, so any handler triggered during the changes above still sees the
        ' previous mode.
        InModifica = Par
    End Sub

    Private Sub ButtonM_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.EnabledChanged
        ' When offline, Label_RunOff keeps its current visibility.
        If Not VarGlobal.offline Then Label_RunOff.Visible = ButtonM.Enabled
        If Label_RunOff.Visible Then
            Button_Funz_OFF.Visible = True
            Button_Funz_RUN.Visible = True
        End If
        ' With TipoFunzionamento 0, which is the value the OFF click stores, the OFF button is
        ' disabled; with any other value the RUN button is. The other button keeps whatever state
        ' it had.
        If Not ButtonM.Enabled Then 'SE LI DEVO DISABILITARE DEVO DEI DISABILITARE QUELLO OPPOSTO
            If CfgGen.TipoFunzionamento = 0 Then
                Button_Funz_OFF.Enabled = False
            Else
                Button_Funz_RUN.Enabled = False
            End If
        Else
            Button_Funz_OFF.Enabled = True
            Button_Funz_RUN.Enabled = True
        End If
        ' This handler and the ones below copy each main button's Enabled state onto its _A twin,
        ' so EnableConf never has to touch the twins.
        ButtonM_A.Enabled = ButtonM.Enabled
    End Sub

    Private Sub ButtonA_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.EnabledChanged
        ButtonA_A.Enabled = ButtonA.Enabled
    End Sub

    Private Sub ButtonS_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.EnabledChanged
        ButtonS_A.Enabled = ButtonS.Enabled
    End Sub

    Private Sub ButtonL_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.EnabledChanged
        ButtonL_A.Enabled = ButtonL.Enabled
    End Sub

    Private Sub ButtonI_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.EnabledChanged
        ButtonI_A.Enabled = ButtonI.Enabled
    End Sub

    Private Sub Button_RDB_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RDB.EnabledChanged
        Button_RDB_A.Enabled = Button_RDB.Enabled
    End Sub

    Private Sub Button_Funz_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Funz_OFF.Click
        ' When Label_RunOff is hidden, no command is sent; only the label and the buttons change.
        If Label_RunOff.Visible Then
            Label646.Focus()
            If MsgBox(QWE(295), vbYesNo + vbQuestion + vbCritical) = vbYes Then
                ' Both buttons stay disabled and NoClose stays set until the fine label, which
                ' every path after the confirmation reaches.
                Button_Funz_OFF.Enabled = False
                Button_Funz_RUN.Enabled = False
                CursorON(True, "")

                VarGlobal.NoClose = True
                LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave1)
                DatiTX.Add(4) 'master + slave + disp
                If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave2)
                ' The first frame has the same header as SendCfgGenTo with block number 10 and a
                ' two-byte zero value, and it goes out as command 11.
                DatiTX.Add(10)
                LoadNumeric(0, 2) 'off
                If Not SendCommand(0, 11, False, False) Then
                    CursorOFF(True, False)
                    ShowMsgBoxError(Nothing)
                Else
                    ' The second frame, a read with code 10, leaves out the byte 4 that the first
                    ' frame carries.
                    LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                    If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave1)
                    If VarGlobal.CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave2)
                    DatiTX.Add(10)
                    If SendCommand(0, 10, False, False) Then
                        CursorOFF(True, False)
                        Dim RX() As Byte = DatiRX(0)
                        ' A reply shorter than 6 bytes is padded with zeros so the reads below
                        ' cannot go out of range. A padded reply then has bit 0 clear and is
                        ' treated as OFF.
                        If RX.Length < 6 Then ReDim Preserve RX(5)

                        ' verifica matricola
                        If VarGlobal.DB_Exist Then
                            ' Bytes 0 and 2 of the reply are compared as decimal text with the two
                            ' labels. On any mismatch the state is left unchanged and execution
                            ' jumps to fine.
                            If CStr(RX(0)) <> Label_I1.Text OrElse CStr(RX(2)) <> Label_I2.Text Then
                                Dim strMsg As String = ""
                                If CStr(RX(0)) <> Label_I1.Text Then
                                    strMsg = QWE(252) & " = " & RX(0) & " !" & vbNewLine
                                End If
                                If CStr(RX(2)) <> Label_I2.Text Then
                                    strMsg &= QWE(253) & " = " & RX(2) & " !"
                                End If
                                MsgBox(QWE(296) & vbNewLine & strMsg, vbCritical)
                                GoTo fine
                            End If
                        End If

                        ' Bytes 4 and 5 form a little-endian 16-bit value. For example, RX(4)=3
                        ' and RX(5)=1 give 3 + 256 = 259. Bit 0 is set there, so the label flashes
                        ' red and nothing is stored.
                        Dim AlmStartUpINT As Integer = RX(4) + RX(5) * 256
                        If AlmStartUpINT And 1 Then
                            FlashControl(Label_Funz, "Red", 0.5)
                        Else
                            ' Bit 0 is clear, so OFF is confirmed. It is stored in CfgGen, then in
                            ' the dataset row, and then saved with the same Update and FillOrd
                            ' sequence that SendCfgGenTo uses.
                            CfgGen.TipoFunzionamento = 0
                            If VarGlobal.DB_Exist Then
                                DS_Row_CfgGen(0).TipoFunzionamento = CfgGen.TipoFunzionamento
                                Try
                                    Form1.TabGestioneImpiantoTableAdapter.Update(DS_Row_CfgGen)
                                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                                Catch
                                    ErrorDB("")
                                End Try
                            End If
                            Label_Funz.Text = "OFF"
                            FlashControl(Label_Funz, "Lime", 0.5)
                        End If
                    Else
                        CursorOFF(True, False)
                        ShowMsgBoxError(Nothing)
                    End If
                End If

' Both success and failure paths land here to re-enable the buttons and clear NoClose.
fine:
                Button_Funz_OFF.Enabled = True
                Button_Funz_RUN.Enabled = True
                VarGlobal.NoClose = False

            End If
        Else
            ' With no command sent, OFF is shown as the current state and only RUN stays
            ' available.
            Label_Funz.Text = "OFF"
            Button_Funz_OFF.Enabled = False
            Button_Funz_RUN.Enabled = True
        End If
    End Sub

#End Region


End Class
