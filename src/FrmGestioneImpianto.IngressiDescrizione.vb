' Switches each of five inputs between a digital mode and its normal range mode, and copies the
' six input description boxes into their matching TBA text boxes. One CheckedChanged handler
' serves all five RB_In_D radio buttons. It picks the input by the sender's control name, and
' every branch repeats the same steps on that input's own controls. In digital mode the
' maximum-threshold controls are hidden and the minimum list offers only fixed contact states;
' leaving digital mode rebuilds the minimum list from the maximum list. The InModifica flag
' decides whether the CB_A_INDGT check boxes change their enabled state.
Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of Checked, both when a button becomes checked and when it is cleared,
    ''' so both branches below run in normal use. The name and checked members are read late bound
    ''' through Object, so a sender whose name matches none of the five cases falls through with no
    ''' effect.
    ''' </summary>
    Private Sub RB_I_D_CheckedChanged(sender As Object, e As EventArgs) Handles RB_I1_D.CheckedChanged, RB_I5_D.CheckedChanged, RB_I4_D.CheckedChanged, RB_I3_D.CheckedChanged, RB_I2_D.CheckedChanged
        Select Case sender.name
            Case "RB_I1_D"
                ' Visibility is the inverse of Checked: checking RB_I1_D hides the offset, the max
                ' threshold, its check box and CB_RIC_1, and clearing it shows them again.
                NUD_OFFSET_PT1.Visible = Not sender.checked
                DUD_S_Max1.Visible = Not sender.checked
                CB_S_Max1.Visible = Not sender.checked
                CB_RIC_1.Visible = Not sender.checked

                ' The list is cleared before the items are added, so repeated toggling never
                ' stacks duplicate entries; it ends with exactly these three items in this order.
                If sender.checked Then
                    DUD_S_Min1.Items.Clear()
                    DUD_S_Min1.Items.Add("OFF")
                    DUD_S_Min1.Items.Add("OPEN")
                    DUD_S_Min1.Items.Add("CLOSED")
                    ' When InModifica is False these check boxes keep whatever enabled state they
                    ' had, so toggling outside edit mode changes only the lists and visibility.
                    If InModifica Then
                        ' Enables the INDGT boxes with suffix _1 for every index except 1 itself;
                        ' each branch skips its own index, so input 3 touches indexes 1, 2, 4, 5
                        ' and 6.
                        CB_A_INDGT2_1.Enabled = True
                        CB_A_INDGT3_1.Enabled = True
                        CB_A_INDGT4_1.Enabled = True
                        CB_A_INDGT5_1.Enabled = True
                        CB_A_INDGT6_1.Enabled = True
                    End If
                Else
                    DUD_S_Min1.Items.Clear()
                    ' Copies the maximum list's current items into the minimum list, so both lists
                    ' offer the same choices outside digital mode; if the max list is empty, the
                    ' min list ends up empty too.
                    DUD_S_Min1.Items.AddRange(DUD_S_Max1.Items)
                    If InModifica Then
                        CB_A_INDGT2_1.Enabled = False
                        CB_A_INDGT3_1.Enabled = False
                        CB_A_INDGT4_1.Enabled = False
                        CB_A_INDGT5_1.Enabled = False
                        CB_A_INDGT6_1.Enabled = False
                    End If
                End If

                ' CC receives each list only after its items were rebuilt above, together with
                ' this input's stored min and max values from CfgGen.
                CC(DUD_S_Min1, CfgGen.Soglia_Alm_PT1_min)
                CC(DUD_S_Max1, CfgGen.Soglia_Alm_PT1_max)

            ' Same steps as input 1, applied to the PT2 controls and the INDGT boxes with suffix
            ' _2.
            Case "RB_I2_D"
                NUD_OFFSET_PT2.Visible = Not sender.checked
                DUD_S_Max2.Visible = Not sender.checked
                CB_S_Max2.Visible = Not sender.checked
                CB_RIC_2.Visible = Not sender.checked

                If sender.checked Then
                    DUD_S_Min2.Items.Clear()
                    DUD_S_Min2.Items.Add("OFF")
                    DUD_S_Min2.Items.Add("OPEN")
                    DUD_S_Min2.Items.Add("CLOSED")
                    If InModifica Then
                        CB_A_INDGT1_2.Enabled = True
                        CB_A_INDGT3_2.Enabled = True
                        CB_A_INDGT4_2.Enabled = True
                        CB_A_INDGT5_2.Enabled = True
                        CB_A_INDGT6_2.Enabled = True
                    End If
                Else
                    DUD_S_Min2.Items.Clear()
                    DUD_S_Min2.Items.AddRange(DUD_S_Max2.Items)
                    If InModifica Then
                        CB_A_INDGT1_2.Enabled = False
                        CB_A_INDGT3_2.Enabled = False
                        CB_A_INDGT4_2.Enabled = False
                        CB_A_INDGT5_2.Enabled = False
                        CB_A_INDGT6_2.Enabled = False
                    End If
                End If

                CC(DUD_S_Min2, CfgGen.Soglia_Alm_PT2_min)
                CC(DUD_S_Max2, CfgGen.Soglia_Alm_PT2_max)

            ' Same steps for PT3, with the INDGT boxes with suffix _3.
            Case "RB_I3_D"
                NUD_OFFSET_PT3.Visible = Not sender.checked
                DUD_S_Max3.Visible = Not sender.checked
                CB_S_Max3.Visible = Not sender.checked
                CB_RIC_3.Visible = Not sender.checked

                If sender.checked Then
                    DUD_S_Min3.Items.Clear()
                    DUD_S_Min3.Items.Add("OFF")
                    DUD_S_Min3.Items.Add("OPEN")
                    DUD_S_Min3.Items.Add("CLOSED")
                    If InModifica Then
                        CB_A_INDGT1_3.Enabled = True
                        CB_A_INDGT2_3.Enabled = True
                        CB_A_INDGT4_3.Enabled = True
                        CB_A_INDGT5_3.Enabled = True
                        CB_A_INDGT6_3.Enabled = True
                    End If
                Else
                    DUD_S_Min3.Items.Clear()
                    DUD_S_Min3.Items.AddRange(DUD_S_Max3.Items)
                    If InModifica Then
                        CB_A_INDGT1_3.Enabled = False
                        CB_A_INDGT2_3.Enabled = False
                        CB_A_INDGT4_3.Enabled = False
                        CB_A_INDGT5_3.Enabled = False
                        CB_A_INDGT6_3.Enabled = False
                    End If
                End If

                CC(DUD_S_Min3, CfgGen.Soglia_Alm_PT3_min)
                CC(DUD_S_Max3, CfgGen.Soglia_Alm_PT3_max)

            ' Input 4 uses the NTC offset and the NTC thresholds but otherwise follows the same
            ' steps.
            Case "RB_I4_D"
                NUD_OFFSET_NTC.Visible = Not sender.checked
                DUD_S_Max4.Visible = Not sender.checked
                CB_S_Max4.Visible = Not sender.checked
                CB_RIC_4.Visible = Not sender.checked

                If sender.checked Then
                    DUD_S_Min4.Items.Clear()
                    DUD_S_Min4.Items.Add("OFF")
                    DUD_S_Min4.Items.Add("OPEN")
                    DUD_S_Min4.Items.Add("CLOSED")
                    If InModifica Then
                        CB_A_INDGT1_4.Enabled = True
                        CB_A_INDGT2_4.Enabled = True
                        CB_A_INDGT3_4.Enabled = True
                        CB_A_INDGT5_4.Enabled = True
                        CB_A_INDGT6_4.Enabled = True
                    End If
                Else
                    DUD_S_Min4.Items.Clear()
                    DUD_S_Min4.Items.AddRange(DUD_S_Max4.Items)
                    If InModifica Then
                        CB_A_INDGT1_4.Enabled = False
                        CB_A_INDGT2_4.Enabled = False
                        CB_A_INDGT3_4.Enabled = False
                        CB_A_INDGT5_4.Enabled = False
                        CB_A_INDGT6_4.Enabled = False
                    End If
                End If

                CC(DUD_S_Min4, CfgGen.Soglia_Alm_NTC_min)
                CC(DUD_S_Max4, CfgGen.Soglia_Alm_NTC_max)

            ' Input 5 hides NUD1_MIN and NUD1_MAX instead of an offset control and has no CB_RIC
            ' box to toggle; the remaining steps match the other inputs, using the 0_10V
            ' thresholds.
            Case "RB_I5_D"
                NUD1_MIN.Visible = Not sender.checked
                NUD1_MAX.Visible = Not sender.checked
                DUD_S_Max5.Visible = Not sender.checked
                CB_S_Max5.Visible = Not sender.checked

                If sender.checked Then
                    DUD_S_Min5.Items.Clear()
                    DUD_S_Min5.Items.Add("OFF")
                    DUD_S_Min5.Items.Add("OPEN")
                    DUD_S_Min5.Items.Add("CLOSED")
                    If InModifica Then
                        CB_A_INDGT1_5.Enabled = True
                        CB_A_INDGT2_5.Enabled = True
                        CB_A_INDGT3_5.Enabled = True
                        CB_A_INDGT4_5.Enabled = True
                        CB_A_INDGT6_5.Enabled = True
                    End If
                Else
                    DUD_S_Min5.Items.Clear()
                    DUD_S_Min5.Items.AddRange(DUD_S_Max5.Items)
                    If InModifica Then
                        CB_A_INDGT1_5.Enabled = False
                        CB_A_INDGT2_5.Enabled = False
                        CB_A_INDGT3_5.Enabled = False
                        CB_A_INDGT4_5.Enabled = False
                        CB_A_INDGT6_5.Enabled = False
                    End If
                End If

                CC(DUD_S_Min5, CfgGen.Soglia_Alm_0_10V_min)
                CC(DUD_S_Max5, CfgGen.Soglia_Alm_0_10V_max)

        End Select
    End Sub

    ''' <summary>
    ''' Copies the description on every text change, so TBA1 keeps showing the same text as
    ''' TB_Descr_In_PT1, including when the box is filled from code.
    ''' </summary>
    Private Sub TB_Descr_In_PT1_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_PT1.TextChanged
        TBA1.Text = TB_Descr_In_PT1.Text
    End Sub

    Private Sub TB_Descr_In_PT2_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_PT2.TextChanged
        TBA2.Text = TB_Descr_In_PT2.Text
    End Sub

    Private Sub TB_Descr_In_PT3_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_PT3.TextChanged
        TBA3.Text = TB_Descr_In_PT3.Text
    End Sub

    Private Sub TB_Descr_In_NTC_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_NTC.TextChanged
        TBA4.Text = TB_Descr_In_NTC.Text
    End Sub

    Private Sub TB_Descr_In_0_10V_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_0_10V.TextChanged
        TBA5.Text = TB_Descr_In_0_10V.Text
    End Sub

    ''' <summary>
    ''' The 4-20 mA input gets a description copy like the others, but it has no digital-mode radio
    ''' button in the handler above.
    ''' </summary>
    Private Sub TB_Descr_In_4_20mA_TextChanged(sender As Object, e As EventArgs) Handles TB_Descr_In_4_20mA.TextChanged
        TBA6.Text = TB_Descr_In_4_20mA.Text
    End Sub
End Class
