' Copies a general configuration record, passed in as CG, into the controls of the plant
' management form. Plain values go straight into labels and text boxes, or are passed to CC
' together with the target control. Packed bit fields are split one bit at a time into radio
' buttons and check boxes. Sensor channels are always handled in the same order: PT1, PT2, PT3,
' NTC, 0-10V and 4-20mA, which match control suffixes 1 to 6. The recording interval is the only
' step wrapped in a Try block, so a bad value there does not stop the rest of the form from
' filling.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method only reads from CG and only writes to controls, and it never compares against
    ''' what the controls already hold. Each control listed here is therefore overwritten on every
    ''' call. m and s are Bytes, which limits each part of the split interval to 0..255.
    ''' </summary>
    Private Sub ConfGenToForm(ByVal CG As TipoCfgGen)
        Dim m As Byte
        Dim s As Byte
        Label_I1.Text = CG.IndSlave1
        Label_I2.Text = CG.IndSlave2
        LabelRevFW.Text = CG.RevFW
        L_Matricola.Text = CG.Matricola
        TB_Loc.Text = CG.Locazione
        CC(DUD_Lingua, CG.Lingua)
        CC(DUD_SondaExt, CG.SondaExt)

        ' Bits 0 to 4 of ImpostazioneIngressi choose, for inputs 1 to 5, the A radio button when
        ' the bit is set and the D button when it is clear; higher bits are not read. For example,
        ' &H5 selects A for inputs 1 and 3 and D for inputs 2, 4 and 5. Only the chosen button is
        ' set to True here; this code never sets its partner to False.
        If (CG.ImpostazioneIngressi And &H1UL) <> 0 Then
            RB_I1_A.Checked = True
        Else
            RB_I1_D.Checked = True
        End If

        If (CG.ImpostazioneIngressi And &H2UL) <> 0 Then
            RB_I2_A.Checked = True
        Else
            RB_I2_D.Checked = True
        End If

        If (CG.ImpostazioneIngressi And &H4UL) <> 0 Then
            RB_I3_A.Checked = True
        Else
            RB_I3_D.Checked = True
        End If

        If (CG.ImpostazioneIngressi And &H8UL) <> 0 Then
            RB_I4_A.Checked = True
        Else
            RB_I4_D.Checked = True
        End If

        If (CG.ImpostazioneIngressi And &H10UL) <> 0 Then
            RB_I5_A.Checked = True
        Else
            RB_I5_D.Checked = True
        End If

        ' Only bit 0 of TipoFunzionamento is tested: set shows RUN and clear shows OFF, whatever
        ' the other bits hold.
        If (CG.TipoFunzionamento And &H1UL) <> 0 Then
            Label_Funz.Text = "RUN"
        Else
            Label_Funz.Text = "OFF"
        End If

        ' The scaling ends of the analog inputs are loaded as min/max pairs, the first pair for
        ' the voltage input and the second for the current input.
        CC(NUD1_MIN, CG.Valore_0V)
        CC(NUD1_MAX, CG.Valore_10V)
        CC(NUD2_MIN, CG.Valore_4mA)
        CC(NUD2_MAX, CG.Valore_20mA)

        ' Alarm thresholds follow the channel order PT1, PT2, PT3, NTC, 0-10V, 4-20mA, so control
        ' index 4 belongs to the NTC probe and not to a fourth PT input.
        CC(DUD_S_Min1, CG.Soglia_Alm_PT1_min)
        CC(DUD_S_Max1, CG.Soglia_Alm_PT1_max)
        CC(DUD_S_Min2, CG.Soglia_Alm_PT2_min)
        CC(DUD_S_Max2, CG.Soglia_Alm_PT2_max)
        CC(DUD_S_Min3, CG.Soglia_Alm_PT3_min)
        CC(DUD_S_Max3, CG.Soglia_Alm_PT3_max)
        CC(DUD_S_Min4, CG.Soglia_Alm_NTC_min)
        CC(DUD_S_Max4, CG.Soglia_Alm_NTC_max)
        CC(DUD_S_Min5, CG.Soglia_Alm_0_10V_min)
        CC(DUD_S_Max5, CG.Soglia_Alm_0_10V_max)
        CC(DUD_S_Min6, CG.Soglia_Alm_4_20mA_min)
        CC(DUD_S_Max6, CG.Soglia_Alm_4_20mA_max)

        ' abilitazione SMS allarmi
        If (CG.AbilitazSMS_Alm And &H1&) <> 0 Then
            CB_S_Min1.Checked = True
        Else
            CB_S_Min1.Checked = False
        End If
        If (CG.AbilitazSMS_Alm And &H2&) <> 0 Then
            CB_S_Max1.Checked = True
        Else
            CB_S_Max1.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H4&) <> 0 Then
            CB_S_Min2.Checked = True
        Else
            CB_S_Min2.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H8&) <> 0 Then
            CB_S_Max2.Checked = True
        Else
            CB_S_Max2.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H10&) <> 0 Then
            CB_S_Min3.Checked = True
        Else
            CB_S_Min3.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H20&) <> 0 Then
            CB_S_Max3.Checked = True
        Else
            CB_S_Max3.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H40&) <> 0 Then
            CB_S_Min4.Checked = True
        Else
            CB_S_Min4.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H80&) <> 0 Then
            CB_S_Max4.Checked = True
        Else
            CB_S_Max4.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H100&) <> 0 Then
            CB_S_Min5.Checked = True
        Else
            CB_S_Min5.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H200&) <> 0 Then
            CB_S_Max5.Checked = True
        Else
            CB_S_Max5.Checked = False
        End If

        ' Channel 6 uses bits &H1000 and &H2000 instead of the next pair, and bit &H800 is not
        ' read at all. For example, AbilitazSMS_Alm = &H1401 checks CB_S_Min1, CB_SMS_SG and
        ' CB_S_Min6 and clears every other SMS box.
        If (CG.AbilitazSMS_Alm And &H1000&) <> 0 Then
            CB_S_Min6.Checked = True
        Else
            CB_S_Min6.Checked = False
        End If

        If (CG.AbilitazSMS_Alm And &H2000&) <> 0 Then
            CB_S_Max6.Checked = True
        Else
            CB_S_Max6.Checked = False
        End If

        ' Bit &H400 sits between the channel 5 and channel 6 pairs and drives a separate box that
        ' is not tied to any threshold.
        If (CG.AbilitazSMS_Alm And &H400&) <> 0 Then
            CB_SMS_SG.Checked = True
        Else
            CB_SMS_SG.Checked = False
        End If

        CC(NUD_OFFSET_NTC, CG.OffsetNTC)
        CC(NUD_OFFSET_PT1, CG.OffsetPT1)
        CC(NUD_OFFSET_PT2, CG.OffsetPT2)
        CC(NUD_OFFSET_PT3, CG.OffsetPT3)

        ' Only bit 1 (&H2) of Registrazione is read here; bit 0 and the higher bits have no
        ' control.
        CB_RAT.Checked = (CG.Registrazione And &H2UL) <> 0

        Try
            ' Integer division and Mod by 60 split Int_Registrazioni into the two parts shown as
            ' "00:00". For example, 125 gives m = 2 and s = 5, so the text becomes "02:05".
            ' Because m and s are Bytes, a quotient above 255 (an interval of 15360 or more) or a
            ' negative quotient or remainder fails the conversion and jumps to the Catch.
            m = CG.Int_Registrazioni \ 60
            s = CG.Int_Registrazioni Mod 60

            DTP_OI.Text = Format(m, "00") + ":" + Format(s, "00")
            ' A zero interval, shown as "00:00", makes Label_H_OI visible, and any nonzero
            ' interval hides it.
            If m = 0 And s = 0 Then
                Label_H_OI.Visible = True
            Else
                Label_H_OI.Visible = False
            End If

        Catch ex As Exception
            ' A conversion failure shows the label just as a zero interval does. If the failure
            ' happens before the assignment, DTP_OI keeps its previous text.
            Label_H_OI.Visible = True
        End Try

        ' Each channel block reads two masks. In Alm_FlagVari, bit 0 drives the RIC box, bits 1 to
        ' 3 drive P1..P3 and bits 4 to 6 drive the three S boxes. In Alm_InDgt, bits 0 to 4 drive
        ' the five INDGT boxes. The delay comes last, through CC. Every box gets the result of its
        ' comparison directly, so a clear bit always unchecks it.
        CB_RIC_1.Checked = (CG.Alm_FlagVari_PT1 And &H1UL) <> 0
        CB_A_P1_1.Checked = (CG.Alm_FlagVari_PT1 And &H2UL) <> 0
        CB_A_P2_1.Checked = (CG.Alm_FlagVari_PT1 And &H4UL) <> 0
        CB_A_P3_1.Checked = (CG.Alm_FlagVari_PT1 And &H8UL) <> 0
        CB_A_S1_1.Checked = (CG.Alm_FlagVari_PT1 And &H10UL) <> 0
        CB_A_S1_2.Checked = (CG.Alm_FlagVari_PT1 And &H20UL) <> 0
        CB_A_S1_3.Checked = (CG.Alm_FlagVari_PT1 And &H40UL) <> 0
        CB_A_INDGT1_1.Checked = (CG.Alm_InDgt_PT1 And &H1UL) <> 0
        CB_A_INDGT1_2.Checked = (CG.Alm_InDgt_PT1 And &H2UL) <> 0
        CB_A_INDGT1_3.Checked = (CG.Alm_InDgt_PT1 And &H4UL) <> 0
        CB_A_INDGT1_4.Checked = (CG.Alm_InDgt_PT1 And &H8UL) <> 0
        CB_A_INDGT1_5.Checked = (CG.Alm_InDgt_PT1 And &H10UL) <> 0
        CC(NUD_A_R1, CG.Alm_Ritardo_PT1)


        ' Channel 2 repeats the channel 1 layout bit for bit, and the PT3 and NTC blocks below
        ' follow it with suffixes 3 and 4.
        CB_RIC_2.Checked = (CG.Alm_FlagVari_PT2 And &H1UL) <> 0
        CB_A_P1_2.Checked = (CG.Alm_FlagVari_PT2 And &H2UL) <> 0
        CB_A_P2_2.Checked = (CG.Alm_FlagVari_PT2 And &H4UL) <> 0
        CB_A_P3_2.Checked = (CG.Alm_FlagVari_PT2 And &H8UL) <> 0
        CB_A_S2_1.Checked = (CG.Alm_FlagVari_PT2 And &H10UL) <> 0
        CB_A_S2_2.Checked = (CG.Alm_FlagVari_PT2 And &H20UL) <> 0
        CB_A_S2_3.Checked = (CG.Alm_FlagVari_PT2 And &H40UL) <> 0
        CB_A_INDGT2_1.Checked = (CG.Alm_InDgt_PT2 And &H1UL) <> 0
        CB_A_INDGT2_2.Checked = (CG.Alm_InDgt_PT2 And &H2UL) <> 0
        CB_A_INDGT2_3.Checked = (CG.Alm_InDgt_PT2 And &H4UL) <> 0
        CB_A_INDGT2_4.Checked = (CG.Alm_InDgt_PT2 And &H8UL) <> 0
        CB_A_INDGT2_5.Checked = (CG.Alm_InDgt_PT2 And &H10UL) <> 0
        CC(NUD_A_R2, CG.Alm_Ritardo_PT2)
        CB_RIC_3.Checked = (CG.Alm_FlagVari_PT3 And &H1UL) <> 0
        CB_A_P1_3.Checked = (CG.Alm_FlagVari_PT3 And &H2UL) <> 0
        CB_A_P2_3.Checked = (CG.Alm_FlagVari_PT3 And &H4UL) <> 0
        CB_A_P3_3.Checked = (CG.Alm_FlagVari_PT3 And &H8UL) <> 0
        CB_A_S3_1.Checked = (CG.Alm_FlagVari_PT3 And &H10UL) <> 0
        CB_A_S3_2.Checked = (CG.Alm_FlagVari_PT3 And &H20UL) <> 0
        CB_A_S3_3.Checked = (CG.Alm_FlagVari_PT3 And &H40UL) <> 0
        CB_A_INDGT3_1.Checked = (CG.Alm_InDgt_PT3 And &H1UL) <> 0
        CB_A_INDGT3_2.Checked = (CG.Alm_InDgt_PT3 And &H2UL) <> 0
        CB_A_INDGT3_3.Checked = (CG.Alm_InDgt_PT3 And &H4UL) <> 0
        CB_A_INDGT3_4.Checked = (CG.Alm_InDgt_PT3 And &H8UL) <> 0
        CB_A_INDGT3_5.Checked = (CG.Alm_InDgt_PT3 And &H10UL) <> 0
        CC(NUD_A_R3, CG.Alm_Ritardo_PT3)
        CB_RIC_4.Checked = (CG.Alm_FlagVari_NTC And &H1UL) <> 0
        CB_A_P1_4.Checked = (CG.Alm_FlagVari_NTC And &H2UL) <> 0
        CB_A_P2_4.Checked = (CG.Alm_FlagVari_NTC And &H4UL) <> 0
        CB_A_P3_4.Checked = (CG.Alm_FlagVari_NTC And &H8UL) <> 0
        CB_A_S4_1.Checked = (CG.Alm_FlagVari_NTC And &H10UL) <> 0
        CB_A_S4_2.Checked = (CG.Alm_FlagVari_NTC And &H20UL) <> 0
        CB_A_S4_3.Checked = (CG.Alm_FlagVari_NTC And &H40UL) <> 0
        CB_A_INDGT4_1.Checked = (CG.Alm_InDgt_NTC And &H1UL) <> 0
        CB_A_INDGT4_2.Checked = (CG.Alm_InDgt_NTC And &H2UL) <> 0
        CB_A_INDGT4_3.Checked = (CG.Alm_InDgt_NTC And &H4UL) <> 0
        CB_A_INDGT4_4.Checked = (CG.Alm_InDgt_NTC And &H8UL) <> 0
        CB_A_INDGT4_5.Checked = (CG.Alm_InDgt_NTC And &H10UL) <> 0
        CC(NUD_A_R4, CG.Alm_Ritardo_NTC)
        ' The 0-10V and 4-20mA blocks start at bit 1. Bit 0 of their Alm_FlagVari is never read,
        ' because no RIC box is assigned for these two channels.
        CB_A_P1_5.Checked = (CG.Alm_FlagVari_0_10V And &H2UL) <> 0
        CB_A_P2_5.Checked = (CG.Alm_FlagVari_0_10V And &H4UL) <> 0
        CB_A_P3_5.Checked = (CG.Alm_FlagVari_0_10V And &H8UL) <> 0
        CB_A_S5_1.Checked = (CG.Alm_FlagVari_0_10V And &H10UL) <> 0
        CB_A_S5_2.Checked = (CG.Alm_FlagVari_0_10V And &H20UL) <> 0
        CB_A_S5_3.Checked = (CG.Alm_FlagVari_0_10V And &H40UL) <> 0
        CB_A_INDGT5_1.Checked = (CG.Alm_InDgt_0_10V And &H1UL) <> 0
        CB_A_INDGT5_2.Checked = (CG.Alm_InDgt_0_10V And &H2UL) <> 0
        CB_A_INDGT5_3.Checked = (CG.Alm_InDgt_0_10V And &H4UL) <> 0
        CB_A_INDGT5_4.Checked = (CG.Alm_InDgt_0_10V And &H8UL) <> 0
        CB_A_INDGT5_5.Checked = (CG.Alm_InDgt_0_10V And &H10UL) <> 0
        CC(NUD_A_R5, CG.Alm_Ritardo_0_10V)
        CB_A_P1_6.Checked = (CG.Alm_FlagVari_4_20mA And &H2UL) <> 0
        CB_A_P2_6.Checked = (CG.Alm_FlagVari_4_20mA And &H4UL) <> 0
        CB_A_P3_6.Checked = (CG.Alm_FlagVari_4_20mA And &H8UL) <> 0
        CB_A_S6_1.Checked = (CG.Alm_FlagVari_4_20mA And &H10UL) <> 0
        CB_A_S6_2.Checked = (CG.Alm_FlagVari_4_20mA And &H20UL) <> 0
        CB_A_S6_3.Checked = (CG.Alm_FlagVari_4_20mA And &H40UL) <> 0
        CB_A_INDGT6_1.Checked = (CG.Alm_InDgt_4_20mA And &H1UL) <> 0
        CB_A_INDGT6_2.Checked = (CG.Alm_InDgt_4_20mA And &H2UL) <> 0
        CB_A_INDGT6_3.Checked = (CG.Alm_InDgt_4_20mA And &H4UL) <> 0
        CB_A_INDGT6_4.Checked = (CG.Alm_InDgt_4_20mA And &H8UL) <> 0
        CB_A_INDGT6_5.Checked = (CG.Alm_InDgt_4_20mA And &H10UL) <> 0
        CC(NUD_A_R6, CG.Alm_Ritardo_4_20mA)
        ' Descrizioni
        TB_Descr_In_PT1.Text = CG.DescrizioneInPT1
        TB_Descr_In_PT2.Text = CG.DescrizioneInPT2
        TB_Descr_In_PT3.Text = CG.DescrizioneInPT3
        TB_Descr_In_NTC.Text = CG.DescrizioneInNTC
        TB_Descr_In_0_10V.Text = CG.DescrizioneIn0_10V
        TB_Descr_In_4_20mA.Text = CG.DescrizioneIn4_20mA
        ' Unit-of-measure texts use the same 1 to 6 channel order as the thresholds and the alarm
        ' blocks.
        TB_UM1.Text = CG.UM_PT1
        TB_UM2.Text = CG.UM_PT2
        TB_UM3.Text = CG.UM_PT3
        TB_UM4.Text = CG.UM_NTC
        TB_UM5.Text = CG.UM_0_10V
        TB_UM6.Text = CG.UM_4_20mA
        ' Output descriptions are copied as they are, with no length or content check at this
        ' point.
        TB_Descr_P1.Text = CG.DescrizioneOutP1
        TB_Descr_P2.Text = CG.DescrizioneOutP2
        TB_Descr_PM.Text = CG.DescrizioneOutPM
        TB_Descr_V1.Text = CG.DescrizioneOutV1
        TB_Descr_V2.Text = CG.DescrizioneOutV2
        TB_Descr_0_10V.Text = CG.DescrizioneOut0_10V
        TB_Descr_4_20mA.Text = CG.DescrizioneOut4_20mA
    End Sub

End Class
