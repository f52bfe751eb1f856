' SendCfgAlmTo copies the alarm configuration held in CfgAlm to one of three destinations chosen
' by a string. "DB" fills the first row of DS_RowC and can save it through Form1's table adapter.
' "BOARD" appends a fixed byte layout to DatiTX. "FORM" decodes the stored values and bit masks
' into this form's check boxes, spinners and labels. Every case only reads CfgAlm and never writes
' back to it. A Destination other than the three strings does nothing, and the BOARD case only
' appends to DatiTX without sending anything itself.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' UpdateDB is read only in the "DB" case; passing False refreshes the in-memory row without
    ''' saving it.
    ''' </summary>
    Public Sub SendCfgAlmTo(ByVal Destination As String, Optional ByVal UpdateDB As Boolean = True)
        ' H and M are Bytes, so an Int_Registrazioni of 15360 minutes or more overflows H and
        ' lands in the Catch of the FORM case, which then shows 00:00.
        Dim H, M As Byte
        Dim T1, T2, T4 As Integer

        Select Case Destination

            ' Any exception in this block, including one from the field assignments or from the
            ' save, is handled by ErrorDB("") instead of propagating.
            Case "DB"
                Try
                    ' Assumes DS_RowC already holds at least one row; an empty set throws here and
                    ' goes to ErrorDB.
                    DS_RowC(0).Soglia_Alm_NTC_min = CfgAlm.Soglia_Alm_NTC_min
                    DS_RowC(0).Soglia_Alm_NTC_max = CfgAlm.Soglia_Alm_NTC_max
                    DS_RowC(0).Soglia_Alm_PT1_min = CfgAlm.Soglia_Alm_PT1_min
                    DS_RowC(0).Soglia_Alm_PT1_max = CfgAlm.Soglia_Alm_PT1_max
                    DS_RowC(0).Soglia_Alm_PT2_min = CfgAlm.Soglia_Alm_PT2_min
                    DS_RowC(0).Soglia_Alm_PT2_max = CfgAlm.Soglia_Alm_PT2_max
                    DS_RowC(0).Soglia_Alm_PT3_min = CfgAlm.Soglia_Alm_PT3_min
                    DS_RowC(0).Soglia_Alm_PT3_max = CfgAlm.Soglia_Alm_PT3_max
                    DS_RowC(0).Soglia_Alm_010V_min = CfgAlm.Soglia_Alm_010V_min
                    DS_RowC(0).Soglia_Alm_010V_max = CfgAlm.Soglia_Alm_010V_max
                    DS_RowC(0).Soglia_Temp_SondaFumi = CfgAlm.Soglia_Temp_SondaFumi
                    DS_RowC(0).Alm_SMS = CfgAlm.Alm_SMS
                    DS_RowC(0).Registrazione = CfgAlm.Registrazione
                    DS_RowC(0).Int_Registrazioni = CfgAlm.Int_Registrazioni
                    DS_RowC(0).FlagVari = CfgAlm.FlagVari

                    DS_RowC(0).Alm_FlagVari_PT1 = CfgAlm.Alm_FlagVari_PT1
                    DS_RowC(0).Alm_InDgt_PT1 = CfgAlm.Alm_InDgt_PT1
                    DS_RowC(0).Alm_Ritardo_PT1 = CfgAlm.Alm_Ritardo_PT1

                    DS_RowC(0).Alm_FlagVari_PT2 = CfgAlm.Alm_FlagVari_PT2
                    DS_RowC(0).Alm_InDgt_PT2 = CfgAlm.Alm_InDgt_PT2
                    DS_RowC(0).Alm_Ritardo_PT2 = CfgAlm.Alm_Ritardo_PT2

                    DS_RowC(0).Alm_FlagVari_PT3 = CfgAlm.Alm_FlagVari_PT3
                    DS_RowC(0).Alm_InDgt_PT3 = CfgAlm.Alm_InDgt_PT3
                    DS_RowC(0).Alm_Ritardo_PT3 = CfgAlm.Alm_Ritardo_PT3

                    DS_RowC(0).Alm_FlagVari_NTC = CfgAlm.Alm_FlagVari_NTC
                    DS_RowC(0).Alm_InDgt_NTC = CfgAlm.Alm_InDgt_NTC
                    DS_RowC(0).Alm_Ritardo_NTC = CfgAlm.Alm_Ritardo_NTC

                    DS_RowC(0).Alm_FlagVari_0_10V = CfgAlm.Alm_FlagVari_0_10V
                    DS_RowC(0).Alm_InDgt_0_10V = CfgAlm.Alm_InDgt_0_10V
                    DS_RowC(0).Alm_Ritardo_0_10V = CfgAlm.Alm_Ritardo_0_10V

                    DS_RowC(0).Contatore_PesoImpulso = CfgAlm.Contatore_PesoImpulso
                    DS_RowC(0).Contatore_SogliaAllarme = CfgAlm.Contatore_SogliaAllarme
                    DS_RowC(0).Contatore_TempoReset = CfgAlm.Contatore_TempoReset


                    ' The row has already been updated in memory, so being offline or having no
                    ' database only skips the save. Exit Sub is harmless because nothing follows
                    ' in this case.
                    If DB_Exist = True Then
                        If offline = True Then Exit Sub
                        If UpdateDB = True Then
                            ' Update writes DS_RowC back first, then FillOrd reloads TabCaldaia so
                            ' Form1's dataset reflects what was saved.
                            Form1.TabCaldaiaTableAdapter.Update(DS_RowC)
                            Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                        End If
                    End If
                Catch
                    ErrorDB("")
                End Try


            ' The order of the appends and the width of each item define the layout: DatiTX.Add
            ' gives one byte and LoadNumeric(..., 2) gives two. Reordering any item or changing
            ' its width shifts every field after it.
            Case "BOARD"

                ' The header is a 0 byte, MATRICOLA_MASTER through LoadString with length 7, the
                ' first slave address, a constant 3 and then the second slave address.
                DatiTX.Add(0)
                LoadString(MATRICOLA_MASTER, 7)
                ' With a direct connection both address bytes are sent as 0 instead of
                ' Cfg.IndSlave1 and Cfg.IndSlave2.
                If CONN_DIR = True Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CByte(Cfg.IndSlave1))
                End If


                DatiTX.Add(3)

                If CONN_DIR = True Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CByte(Cfg.IndSlave2))
                End If


                ' "OFF" is sent as 32767. Any other text goes through Val, which reads the leading
                ' number, so non-numeric text is sent as 0.
                If CfgAlm.Soglia_Temp_SondaFumi = "OFF" Then
                    LoadNumeric(32767, 2)
                Else
                    LoadNumeric(Val(CfgAlm.Soglia_Temp_SondaFumi), 2)
                End If

                ' The NTC and 0-10V thresholds use SetThreshold and take one byte each. The PT1 to
                ' PT3 thresholds use SetThreshold2 and take two bytes each.
                DatiTX.Add(SetThreshold(CfgAlm.Soglia_Alm_NTC_min))
                DatiTX.Add(SetThreshold(CfgAlm.Soglia_Alm_NTC_max))
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT1_min), 2)
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT1_max), 2)
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT2_min), 2)
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT2_max), 2)
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT3_min), 2)
                LoadNumeric(SetThreshold2(CfgAlm.Soglia_Alm_PT3_max), 2)
                DatiTX.Add(SetThreshold(CfgAlm.Soglia_Alm_010V_min))
                DatiTX.Add(SetThreshold(CfgAlm.Soglia_Alm_010V_max))
                ' The Alm_SMS mask takes two bytes, Registrazione one byte followed by a fixed 0
                ' byte, and FlagVari comes before Int_Registrazioni here, the reverse of the DB
                ' order.
                LoadNumeric(CfgAlm.Alm_SMS, 2)
                DatiTX.Add(CfgAlm.Registrazione)
                DatiTX.Add(0)
                LoadNumeric(CfgAlm.FlagVari, 2)
                LoadNumeric(CfgAlm.Int_Registrazioni, 2)


                ' Each input sends three bytes: flags, digital-input mask and delay. The order is
                ' PT1, PT2, PT3, NTC and then 0-10V.
                DatiTX.Add(CfgAlm.Alm_FlagVari_PT1)
                DatiTX.Add(CfgAlm.Alm_InDgt_PT1)
                DatiTX.Add(CfgAlm.Alm_Ritardo_PT1)

                DatiTX.Add(CfgAlm.Alm_FlagVari_PT2)
                DatiTX.Add(CfgAlm.Alm_InDgt_PT2)
                DatiTX.Add(CfgAlm.Alm_Ritardo_PT2)

                DatiTX.Add(CfgAlm.Alm_FlagVari_PT3)
                DatiTX.Add(CfgAlm.Alm_InDgt_PT3)
                DatiTX.Add(CfgAlm.Alm_Ritardo_PT3)

                DatiTX.Add(CfgAlm.Alm_FlagVari_NTC)
                DatiTX.Add(CfgAlm.Alm_InDgt_NTC)
                DatiTX.Add(CfgAlm.Alm_Ritardo_NTC)

                DatiTX.Add(CfgAlm.Alm_FlagVari_0_10V)
                DatiTX.Add(CfgAlm.Alm_InDgt_0_10V)
                DatiTX.Add(CfgAlm.Alm_Ritardo_0_10V)

                ' The pulse weight takes one byte, while the alarm threshold and the reset time
                ' take two bytes each.
                DatiTX.Add(CfgAlm.Contatore_PesoImpulso)
                LoadNumeric(CfgAlm.Contatore_SogliaAllarme, 2)
                LoadNumeric(CfgAlm.Contatore_TempoReset, 2)

            ' Each check box gets mask And bit, which converts to True for any nonzero result. For
            ' example, Alm_FlagVari_PT1 = 5 sets bits 1 and 4, so only CB_RIC_1 and CB_A_P2_1 end
            ' up checked.
            Case "FORM"
                CB_RIC_1.Checked = CfgAlm.Alm_FlagVari_PT1 And 1UL
                CB_A_P1_1.Checked = CfgAlm.Alm_FlagVari_PT1 And 2UL
                CB_A_P2_1.Checked = CfgAlm.Alm_FlagVari_PT1 And 4UL
                CB_A_P3_1.Checked = CfgAlm.Alm_FlagVari_PT1 And 8UL
                CB_A_S1_1.Checked = CfgAlm.Alm_FlagVari_PT1 And 16UL
                CB_A_S1_2.Checked = CfgAlm.Alm_FlagVari_PT1 And 32UL
                CB_A_S1_3.Checked = CfgAlm.Alm_FlagVari_PT1 And 64UL

                CB_A_INDGT1_1.Checked = CfgAlm.Alm_InDgt_PT1 And 1UL
                CB_A_INDGT1_2.Checked = CfgAlm.Alm_InDgt_PT1 And 2UL
                CB_A_INDGT1_3.Checked = CfgAlm.Alm_InDgt_PT1 And 4UL
                CB_A_INDGT1_4.Checked = CfgAlm.Alm_InDgt_PT1 And 8UL
                CB_A_INDGT1_5.Checked = CfgAlm.Alm_InDgt_PT1 And 16UL

                CC(NUD_A_R1, CfgAlm.Alm_Ritardo_PT1)

                ' Control suffixes do not follow input order: PT1 maps to _1, NTC to _2, PT2 to
                ' _3, PT3 to _4 and 0-10V to _5.
                CB_RIC_3.Checked = CfgAlm.Alm_FlagVari_PT2 And 1UL
                CB_A_P1_3.Checked = CfgAlm.Alm_FlagVari_PT2 And 2UL
                CB_A_P2_3.Checked = CfgAlm.Alm_FlagVari_PT2 And 4UL
                CB_A_P3_3.Checked = CfgAlm.Alm_FlagVari_PT2 And 8UL
                CB_A_S3_1.Checked = CfgAlm.Alm_FlagVari_PT2 And 16UL
                CB_A_S3_2.Checked = CfgAlm.Alm_FlagVari_PT2 And 32UL
                CB_A_S3_3.Checked = CfgAlm.Alm_FlagVari_PT2 And 64UL

                CB_A_INDGT3_1.Checked = CfgAlm.Alm_InDgt_PT2 And 1UL
                CB_A_INDGT3_2.Checked = CfgAlm.Alm_InDgt_PT2 And 2UL
                CB_A_INDGT3_3.Checked = CfgAlm.Alm_InDgt_PT2 And 4UL
                CB_A_INDGT3_4.Checked = CfgAlm.Alm_InDgt_PT2 And 8UL
                CB_A_INDGT3_5.Checked = CfgAlm.Alm_InDgt_PT2 And 16UL

                CC(NUD_A_R3, CfgAlm.Alm_Ritardo_PT2)

                CB_RIC_4.Checked = CfgAlm.Alm_FlagVari_PT3 And 1UL
                CB_A_P1_4.Checked = CfgAlm.Alm_FlagVari_PT3 And 2UL
                CB_A_P2_4.Checked = CfgAlm.Alm_FlagVari_PT3 And 4UL
                CB_A_P3_4.Checked = CfgAlm.Alm_FlagVari_PT3 And 8UL
                CB_A_S4_1.Checked = CfgAlm.Alm_FlagVari_PT3 And 16UL
                CB_A_S4_2.Checked = CfgAlm.Alm_FlagVari_PT3 And 32UL
                CB_A_S4_3.Checked = CfgAlm.Alm_FlagVari_PT3 And 64UL

                CB_A_INDGT4_1.Checked = CfgAlm.Alm_InDgt_PT3 And 1UL
                CB_A_INDGT4_2.Checked = CfgAlm.Alm_InDgt_PT3 And 2UL
                CB_A_INDGT4_3.Checked = CfgAlm.Alm_InDgt_PT3 And 4UL
                CB_A_INDGT4_4.Checked = CfgAlm.Alm_InDgt_PT3 And 8UL
                CB_A_INDGT4_5.Checked = CfgAlm.Alm_InDgt_PT3 And 16UL

                CC(NUD_A_R4, CfgAlm.Alm_Ritardo_PT3)

                CB_RIC_2.Checked = CfgAlm.Alm_FlagVari_NTC And 1UL
                CB_A_P1_2.Checked = CfgAlm.Alm_FlagVari_NTC And 2UL
                CB_A_P2_2.Checked = CfgAlm.Alm_FlagVari_NTC And 4UL
                CB_A_P3_2.Checked = CfgAlm.Alm_FlagVari_NTC And 8UL
                CB_A_S2_1.Checked = CfgAlm.Alm_FlagVari_NTC And 16UL
                CB_A_S2_2.Checked = CfgAlm.Alm_FlagVari_NTC And 32UL
                CB_A_S2_3.Checked = CfgAlm.Alm_FlagVari_NTC And 64UL

                CB_A_INDGT2_1.Checked = CfgAlm.Alm_InDgt_NTC And 1UL
                CB_A_INDGT2_2.Checked = CfgAlm.Alm_InDgt_NTC And 2UL
                CB_A_INDGT2_3.Checked = CfgAlm.Alm_InDgt_NTC And 4UL
                CB_A_INDGT2_4.Checked = CfgAlm.Alm_InDgt_NTC And 8UL
                CB_A_INDGT2_5.Checked = CfgAlm.Alm_InDgt_NTC And 16UL

                CC(NUD_A_R2, CfgAlm.Alm_Ritardo_NTC)

                ' The 0-10V group has no check box for bit 1, so that bit of Alm_FlagVari_0_10V is
                ' not shown.
                CB_A_P1_5.Checked = CfgAlm.Alm_FlagVari_0_10V And 2UL
                CB_A_P2_5.Checked = CfgAlm.Alm_FlagVari_0_10V And 4UL
                CB_A_P3_5.Checked = CfgAlm.Alm_FlagVari_0_10V And 8UL
                CB_A_S5_1.Checked = CfgAlm.Alm_FlagVari_0_10V And 16UL
                CB_A_S5_2.Checked = CfgAlm.Alm_FlagVari_0_10V And 32UL
                CB_A_S5_3.Checked = CfgAlm.Alm_FlagVari_0_10V And 64UL

                CB_A_INDGT5_1.Checked = CfgAlm.Alm_InDgt_0_10V And 1UL
                CB_A_INDGT5_2.Checked = CfgAlm.Alm_InDgt_0_10V And 2UL
                CB_A_INDGT5_3.Checked = CfgAlm.Alm_InDgt_0_10V And 4UL
                CB_A_INDGT5_4.Checked = CfgAlm.Alm_InDgt_0_10V And 8UL
                CB_A_INDGT5_5.Checked = CfgAlm.Alm_InDgt_0_10V And 16UL


                CC(NUD_A_R5, CfgAlm.Alm_Ritardo_0_10V)


                ''''''''''''''      SOGLIE SPECIALI SMS USCITE IN DIGITALE MODIFICABILE   SCRITTA                 '''''''''''''''''



                T1 = CfgAlm.Alm_SMS

                CC(DUD_S_Min1, CfgAlm.Soglia_Alm_PT1_min)
                CC(DUD_S_Max1, CfgAlm.Soglia_Alm_PT1_max)

                ' Alm_SMS holds pairs of bits per input: PT1 uses 1 and 2, PT2 uses 4 and 8, PT3
                ' uses 16 and 32, NTC uses 64 and 128, and 0-10V uses 256 and 512. For example, T1
                ' = 66 checks CB_SMS8 and CB_SMS2.
                CB_SMS1.Checked = CBool(T1 And 1)
                CB_SMS8.Checked = CBool(T1 And 2)

                ' For NTC, PT2 and PT3, any answer other than "A" selects the digital view.
                If GetInputAD("NTC") = "A" Then
                    Set_NTC_StateView("A")
                Else
                    Set_NTC_StateView("D")
                End If

                CC(DUD_S_Min2, CfgAlm.Soglia_Alm_NTC_min)
                CC(DUD_S_Max2, CfgAlm.Soglia_Alm_NTC_max)

                CB_SMS2.Checked = CBool(T1 And 64)
                CB_SMS9.Checked = CBool(T1 And 128)

                If GetInputAD("PT2") = "A" Then
                    Set_PT2_StateView("A")
                Else
                    Set_PT2_StateView("D")
                End If

                CC(DUD_S_Min3, CfgAlm.Soglia_Alm_PT2_min)
                CC(DUD_S_Max3, CfgAlm.Soglia_Alm_PT2_max)

                CB_SMS3.Checked = CBool(T1 And 4)
                CB_SMS10.Checked = CBool(T1 And 8)

                If GetInputAD("PT3") = "A" Then
                    Set_PT3_StateView("A")
                Else
                    Set_PT3_StateView("D")
                End If

                CC(DUD_S_Min4, CfgAlm.Soglia_Alm_PT3_min)
                CC(DUD_S_Max4, CfgAlm.Soglia_Alm_PT3_max)

                CB_SMS4.Checked = CBool(T1 And 16)
                CB_SMS11.Checked = CBool(T1 And 32)

                ' Unlike the other inputs, the test is on "D", so any answer other than "D"
                ' selects the analog view for 0-10V.
                If GetInputAD("0-10V") = "D" Then
                    Set_0_10V_StateView("D")
                Else
                    Set_0_10V_StateView("A")
                End If

                CC(DUD_S_Min5, CfgAlm.Soglia_Alm_010V_min)
                CC(DUD_S_Max5, CfgAlm.Soglia_Alm_010V_max)

                CB_SMS5.Checked = CBool(T1 And 256)
                CB_SMS12.Checked = CBool(T1 And 512)

                CB_SMS6.Checked = CBool(T1 And 1024)

                ' Only bit 0 of FlagVari is used, so the selected index is always 0 or 1.
                DUD_AlmAlimBruc.SelectedIndex = CfgAlm.FlagVari And 1L

                CB_SMS7.Checked = CBool(T1 And 2048)



                CC(DUD_SondaFumiSoglia, CfgAlm.Soglia_Temp_SondaFumi)

                ' Only bit 2 of Registrazione is reflected in the form.
                CB_RAT.Checked = CfgAlm.Registrazione And 2UL


                'MOSTRA TEMPO APERTURA/ CHIUSURA EVENTO

                Try
                    ' Converts minutes to HH:MM; for example, 90 gives H = 1 and M = 30, which
                    ' shows as 01:30.
                    H = CfgAlm.Int_Registrazioni \ 60
                    M = CfgAlm.Int_Registrazioni Mod 60
                    DTP_OI.Text = Format(H, "00") & ":" & Format(M, "00")
                    ' A zero interval shows 00:00 and makes Label_H_OI visible.
                    If H = 0 AndAlso M = 0 Then
                        Label_H_OI.Visible = True
                    Else
                        Label_H_OI.Visible = False
                    End If
                Catch
                    ' A failed conversion ends in the same display as a zero interval.
                    DTP_OI.Text = "00:00"
                    Label_H_OI.Visible = True
                End Try

                CC(DUD_CR_LI, CfgAlm.Contatore_PesoImpulso)

                ' A pulse-weight index past the last item of DUD_CR_LI clears LabelCR_TRL. With 3
                ' items, a value of 3 exceeds the last index of 2.
                If CfgAlm.Contatore_PesoImpulso > DUD_CR_LI.Items.Count - 1 Then
                    LabelCR_TRL.Text = ""
                End If

                Try
                    ' NumericUpDown.Value throws when the number lies outside Minimum..Maximum. In
                    ' that case Label275 is shown in red and LabelCR_TRL is cleared.
                    NUD_CR_SA.Value = CfgAlm.Contatore_SogliaAllarme
                Catch
                    Label275.Text = ""
                    Label275.BackColor = Color.Red
                    Label275.Visible = True
                    LabelCR_TRL.Text = ""
                End Try


                ' T2 and T4 are Integers, so this split cannot overflow; for example, 125 gives
                ' 02:05. More than 99 hours formats with three digits.
                T2 = CfgAlm.Contatore_TempoReset \ 60
                T4 = CfgAlm.Contatore_TempoReset Mod 60

                Try
                    DTP_CR_TR.Text = Format(T2, "00") & ":" & Format(T4, "00")
                Catch
                    Label276.Text = ""
                    Label276.BackColor = Color.Red
                    Label276.Visible = True
                End Try

                ' Bit 4096 of the same Alm_SMS mask drives the counter check box.
                CB_CR.Checked = CBool(T1 And 4096)


                ' Called last, once every control above has its value.
                SetDescriptionIn()

        End Select
    End Sub

End Class
