' Sets up the output section of FrmGestioneImpianto. Clicking one of the seven Out_ buttons marks
' it yellow and stores its name suffix in OutSelected. It then shows the panel set for that kind
' of output and calls SendCfgOutTo followed by SetLabelValvMix. While InModificaOut is True, the
' ValueChanged handlers keep each Isteresi value at or below its paired Diff or ValLim value, and
' the ValvMix handlers choose which numeric fields are editable from DUD_OutValvMix_SondaRif and
' the two CurvaClimatica selectors. The other handlers turn a label gold and enable its panel once
' a DomainUpDown moves past its first item, and enable threshold panels from check boxes.
Partial Public Class FrmGestioneImpianto
    Inherits Form

    '----------------------------------------------------------------------------------
    'seleziono out
    Private Sub Out_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Out_P1.Click, Out_P2.Click, Out_V1.Click, Out_V2.Click, Out_PM.Click, Out_0_10V.Click, Out_4_20mA.Click
        ' Yellow marks the output that is already selected, so clicking it again does not reload
        ' the panels or resend the configuration. The access is late-bound, so sender must be a
        ' control that exposes BackColor.
        If CType(sender.backcolor, Color) = Color.Yellow Then Exit Sub

        If InModificaOut Then Exit Sub ' serve per disabilitare il click sull'out durante (e solo se) la modifica di un'uscita gia' configurata


        ' All seven buttons go back to Gainsboro before the sender turns yellow. This keeps
        ' exactly one button yellow, and that yellow colour is what the early exit above relies
        ' on.
        Out_P1.BackColor = Color.Gainsboro
        Out_P2.BackColor = Color.Gainsboro
        Out_PM.BackColor = Color.Gainsboro
        Out_V1.BackColor = Color.Gainsboro
        Out_V2.BackColor = Color.Gainsboro
        Out_0_10V.BackColor = Color.Gainsboro
        Out_4_20mA.BackColor = Color.Gainsboro
        sender.backcolor = Color.Yellow
        ' Substring(4) drops the four-character "Out_" prefix, so Out_P1 gives "P1" and Out_4_20mA
        ' gives "4_20mA". The Case labels below depend on this, so renaming a button without
        ' keeping the prefix would make its click match no case.
        OutSelected = sender.name.substring(4)
        ' The prefix text comes from SetMenu.QWE(298), and underscores become hyphens only for
        ' display: "0_10V" is shown as "0-10V". Each Case then appends the matching CfgGen
        ' description after the " : ".
        Label_DescrizioneUscita.Text = SetMenu.QWE(298) & OutSelected.Replace("_", "-") & " : "

        ' The cases differ only in which Panel_Cons_ panels are visible. No Case Else exists, so a
        ' suffix matching none of them keeps the visibility left by the previous click.
        Select Case OutSelected
            Case "P1", "P2"

                Panel_Cons_DGT.Visible = True
                Panel_Cons_DeltaT.Visible = True
                Panel_Cons_SogliaAn.Visible = True
                Panel_Cons_SogliaT.Visible = True
                Panel_Cons_RichiestaN.Visible = True
                Panel_Cons_Gen.Visible = True
                Panel_Cons_Allarme.Visible = True

                ' P1 and P2 show the same seven panels, and Mod, ValvMix and both Prop panels are
                ' hidden.
                Panel_Cons_Mod.Visible = False
                Panel_Cons_ValvMix.Visible = False
                Panel_Cons_PropAn.Visible = False
                Panel_Cons_PropN.Visible = False
                If OutSelected = "P1" Then Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOutP1 Else Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOutP2
            Case "PM"

                ' PM gets the P1/P2 set plus Panel_Cons_Mod. It is the only case that shows Mod.
                Panel_Cons_DGT.Visible = True
                Panel_Cons_DeltaT.Visible = True
                Panel_Cons_SogliaAn.Visible = True
                Panel_Cons_SogliaT.Visible = True
                Panel_Cons_RichiestaN.Visible = True
                Panel_Cons_Gen.Visible = True
                Panel_Cons_Mod.Visible = True
                Panel_Cons_Allarme.Visible = True

                Panel_Cons_ValvMix.Visible = False
                Panel_Cons_PropAn.Visible = False
                Panel_Cons_PropN.Visible = False
                Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOutPM


            Case "V1", "V2"

                Panel_Cons_DGT.Visible = True
                Panel_Cons_DeltaT.Visible = True
                Panel_Cons_SogliaAn.Visible = True
                Panel_Cons_SogliaT.Visible = True
                Panel_Cons_RichiestaN.Visible = True
                Panel_Cons_Gen.Visible = True
                Panel_Cons_Allarme.Visible = True

                ' Mod is hidden here, so ValvMix is moved into Mod's slot. Label72 and
                ' NUD_OutValvMix_3pt are shown only for V1/V2.
                Panel_Cons_ValvMix.Location = Panel_Cons_Mod.Location
                Label72.Visible = True
                NUD_OutValvMix_3pt.Visible = True
                Panel_Cons_ValvMix.Visible = True
                Panel_Cons_Mod.Visible = False
                Panel_Cons_PropAn.Visible = False
                Panel_Cons_PropN.Visible = False
                If OutSelected = "V1" Then Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOutV1 Else Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOutV2


            Case "0_10V", "4_20mA"
                ' The analog outputs hide all eight threshold and general panels and keep only
                ' ValvMix and the two Prop panels.
                Panel_Cons_DGT.Visible = False
                Panel_Cons_DeltaT.Visible = False
                Panel_Cons_SogliaAn.Visible = False
                Panel_Cons_SogliaT.Visible = False
                Panel_Cons_RichiestaN.Visible = False
                Panel_Cons_Gen.Visible = False
                Panel_Cons_Mod.Visible = False
                Panel_Cons_Allarme.Visible = False

                ' ValvMix moves to the DGT slot at the top, because DGT is hidden. The location is
                ' reassigned on every click, so switching between V and analog outputs moves the
                ' panel back and forth; the designer positions of Panel_Cons_DGT and
                ' Panel_Cons_Mod must therefore stay fixed.
                Panel_Cons_ValvMix.Location = Panel_Cons_DGT.Location
                Label72.Visible = False
                NUD_OutValvMix_3pt.Visible = False
                Panel_Cons_ValvMix.Visible = True
                Panel_Cons_PropAn.Visible = True
                Panel_Cons_PropN.Visible = True

                If OutSelected = "0_10V" Then Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOut0_10V Else Label_DescrizioneUscita.Text &= CfgGen.DescrizioneOut4_20mA


        End Select
        ' SetLabelValvMix runs after SendCfgOutTo, so the labels follow whatever index
        ' DUD_OutValvMix_SondaRif holds once that call returns.
        SendCfgOutTo("FORM", OutSelected, True)
        SetLabelValvMix()

    End Sub

    Private Sub Out_Mousemove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Out_P1.MouseMove, Out_P2.MouseMove, Out_V1.MouseMove, Out_V2.MouseMove, Out_PM.MouseMove, Out_0_10V.MouseMove, Out_4_20mA.MouseMove
        ' The hand cursor appears only while InModifica is False. MouseLeave always restores the
        ' default cursor.
        If Not InModifica Then Cursor = Cursors.Hand
    End Sub
    Private Sub Out_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Out_P1.MouseLeave, Out_P2.MouseLeave, Out_V1.MouseLeave, Out_V2.MouseLeave, Out_PM.MouseLeave, Out_0_10V.MouseLeave, Out_4_20mA.MouseLeave
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' P defaults to True, so a call with no argument enables every entry in OutPanels. The entries
    ''' are typed Object, so Enabled is set through late binding.
    ''' </summary>
    Private Sub EnabelPanels(Optional ByVal P As Boolean = True)
        For Each GB As Object In OutPanels
            GB.Enabled = P
        Next

    End Sub


    ''' <summary>
    ''' Only while InModificaOut is set, Diff is not allowed below Isteresi. Example: with Isteresi
    ''' 3, typing Diff 2 snaps it back to 3. Assigning Value raises this event again, but the second
    ''' pass finds Diff equal to Isteresi and stops.
    ''' </summary>
    Private Sub NUD_DeT_Diff_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_DeT_Diff.ValueChanged

        If InModificaOut Then
            If NUD_DeT_Diff.Value < NUD_DeT_Isteresi.Value Then
                NUD_DeT_Diff.Value = NUD_DeT_Isteresi.Value

                Exit Sub
            End If
        End If


    End Sub

    ''' <summary>
    ''' This applies the same rule to the analog threshold pair, keeping ValLim at or above Isteresi
    ''' while editing.
    ''' </summary>
    Private Sub NUD_SogliaSgnAn_ValLim_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_SogliaSgnAn_ValLim.ValueChanged
        If InModificaOut Then
            If NUD_SogliaSgnAn_ValLim.Value < NUD_SogliaSgnAn_Isteresi.Value Then
                NUD_SogliaSgnAn_ValLim.Value = NUD_SogliaSgnAn_Isteresi.Value

                Exit Sub
            End If
        End If


    End Sub

    ''' <summary>
    ''' This is the other side of the DeT pair: raising Isteresi above Diff pushes Diff up with it.
    ''' Example: with Diff 5, setting Isteresi to 6 makes Diff 6. Together with
    ''' NUD_DeT_Diff_ValueChanged, Isteresi never ends above Diff during editing.
    ''' </summary>
    Private Sub NUD_DeT_Isteresi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_DeT_Isteresi.ValueChanged
        If InModificaOut Then
            If NUD_DeT_Isteresi.Value > NUD_DeT_Diff.Value Then
                NUD_DeT_Diff.Value = NUD_DeT_Isteresi.Value
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Raising the analog Isteresi drags ValLim up to the same value. The ValLim handler then sees
    ''' equal values and changes nothing.
    ''' </summary>
    Private Sub NUD_SogliaSgnAn_Isteresi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_SogliaSgnAn_Isteresi.ValueChanged
        If InModificaOut Then
            If NUD_SogliaSgnAn_Isteresi.Value > NUD_SogliaSgnAn_ValLim.Value Then
                NUD_SogliaSgnAn_ValLim.Value = NUD_SogliaSgnAn_Isteresi.Value
                Exit Sub
            End If
        End If

    End Sub



#Region "Abilitazione Cursori"

    Private Sub DUD_C_Allarme_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_Allarme.SelectedItemChanged
        ' Index 0 and -1 (no selection) both count as off and give LightSteelBlue; any later item
        ' gives Gold. This handler only recolours and enables no panel.
        If sender.selectedindex > 0 Then
            Label1.BackColor = Color.Gold
        Else
            Label1.BackColor = Color.LightSteelBlue
        End If
    End Sub

    Private Sub DUD_C_InputDGT_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_InputDGT.SelectedItemChanged
        ' The pattern used by each DUD_C_ handler below: the first item leaves the linked Pnl_
        ' disabled and the label LightSteelBlue, while any later item enables the panel and
        ' colours the label Gold.
        Pnl_InputDGT.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_Input_DGT.BackColor = Color.Gold
        Else
            Label_Input_DGT.BackColor = Color.LightSteelBlue
        End If


    End Sub

    Private Sub DUD_C_DeltaT_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_DeltaT.SelectedItemChanged

        ' DeltaT follows the same first-item-off rule for Pnl_DeltaT and Label_DiffTemp.
        Pnl_DeltaT.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_DiffTemp.BackColor = Color.Gold
        Else
            Label_DiffTemp.BackColor = Color.LightSteelBlue
        End If


    End Sub
    Private Sub DUD_C_SogliaT_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_SogliaT.SelectedItemChanged

        ' SogliaT follows the same rule for Pnl_SogliaT and Label_SogliaTemp.
        Pnl_SogliaT.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_SogliaTemp.BackColor = Color.Gold
        Else
            Label_SogliaTemp.BackColor = Color.LightSteelBlue
        End If

    End Sub
    Private Sub DUD_C_OutBririzo_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_OutBririzo.SelectedItemChanged


        ' OutBririzo follows the same rule for Pnl_OutBririzo and Label_OutRichBririzo.
        Pnl_OutBririzo.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_OutRichBririzo.BackColor = Color.Gold
        Else
            Label_OutRichBririzo.BackColor = Color.LightSteelBlue
        End If
    End Sub
    Private Sub DUD_C_SogliaSgnAn_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_SogliaSgnAn.SelectedItemChanged

        ' SogliaSgnAn follows the same rule for Pnl_SogliaSgnAn and Label_SogliaAn.
        Pnl_SogliaSgnAn.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_SogliaAn.BackColor = Color.Gold
        Else
            Label_SogliaAn.BackColor = Color.LightSteelBlue
        End If
    End Sub
    Private Sub DUD_C_OutValvMix_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_OutValvMix.SelectedItemChanged
        ' Enabling Pnl_OutValvMix here raises its EnabledChanged handler, which then sets the
        ' inner ValvMix fields.
        Pnl_OutValvMix.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_OutValvMix.BackColor = Color.Gold
        Else
            Label_OutValvMix.BackColor = Color.LightSteelBlue
        End If
    End Sub
    Private Sub DUD_C_OutMod_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_OutMod.SelectedItemChanged
        ' OutMod follows the same rule for Pnl_OutMod and Label_OutMod.
        Pnl_OutMod.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_OutMod.BackColor = Color.Gold
        Else
            Label_OutMod.BackColor = Color.LightSteelBlue
        End If
    End Sub
    ''' <summary>
    ''' The handler acts only when the panel becomes enabled; when the panel is disabled, its child
    ''' controls are unusable through the parent anyway. DUD_OutValvMix_SondaRif_TextChanged also
    ''' calls it directly with Nothing arguments, which works because sender and e are never read.
    ''' </summary>
    Private Sub Pnl_OutValvMix_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pnl_OutValvMix.EnabledChanged
        If Pnl_OutValvMix.Enabled Then

            ' Indices 0 to 3, and -1, allow the CurvaClimatica selectors. Each of the C and F
            ' groups then enables either PFR/PFC or the four TCR/TCC/LMaxC/LMinC fields, never
            ' both sets at once.
            If DUD_OutValvMix_SondaRif.SelectedIndex <= 3 Then
                ' The comparison uses the exact text "OFF", so any other item, whatever its
                ' wording, enables the TCR/TCC/LMaxC/LMinC side.
                If DUD__OutValvMix_C_CurvaClimatica.Text = "OFF" Then
                    NUD__OutValvMix_C_PFR.Enabled = True
                    NUD__OutValvMix_C_PFC.Enabled = True
                    NUD__OutValvMix_C_TCR.Enabled = False
                    NUD__OutValvMix_C_TCC.Enabled = False
                    NUD__OutValvMix_C_LMaxC.Enabled = False
                    NUD__OutValvMix_C_LMinC.Enabled = False
                Else
                    NUD__OutValvMix_C_PFR.Enabled = False
                    NUD__OutValvMix_C_PFC.Enabled = False
                    NUD__OutValvMix_C_TCR.Enabled = True
                    NUD__OutValvMix_C_TCC.Enabled = True
                    NUD__OutValvMix_C_LMaxC.Enabled = True
                    NUD__OutValvMix_C_LMinC.Enabled = True
                End If
                DUD__OutValvMix_C_CurvaClimatica.Enabled = True
                If DUD__OutValvMix_F_CurvaClimatica.Text = "OFF" Then
                    NUD__OutValvMix_F_PFR.Enabled = True
                    NUD__OutValvMix_F_PFC.Enabled = True
                    NUD__OutValvMix_F_TCR.Enabled = False
                    NUD__OutValvMix_F_TCC.Enabled = False
                    NUD__OutValvMix_F_LMaxC.Enabled = False
                    NUD__OutValvMix_F_LMinC.Enabled = False
                Else
                    NUD__OutValvMix_F_PFR.Enabled = False
                    NUD__OutValvMix_F_PFC.Enabled = False
                    NUD__OutValvMix_F_TCR.Enabled = True
                    NUD__OutValvMix_F_TCC.Enabled = True
                    NUD__OutValvMix_F_LMaxC.Enabled = True
                    NUD__OutValvMix_F_LMinC.Enabled = True
                End If
                DUD__OutValvMix_F_CurvaClimatica.Enabled = True
            Else
                ' Above index 3, both CurvaClimatica selectors are disabled and only PFR/PFC stay
                ' editable, whatever text the selectors show.
                NUD__OutValvMix_C_PFR.Enabled = True
                NUD__OutValvMix_C_PFC.Enabled = True
                DUD__OutValvMix_C_CurvaClimatica.Enabled = False
                NUD__OutValvMix_C_TCR.Enabled = False
                NUD__OutValvMix_C_TCC.Enabled = False
                NUD__OutValvMix_C_LMaxC.Enabled = False
                NUD__OutValvMix_C_LMinC.Enabled = False
                NUD__OutValvMix_F_PFR.Enabled = True
                NUD__OutValvMix_F_PFC.Enabled = True
                DUD__OutValvMix_F_CurvaClimatica.Enabled = False
                NUD__OutValvMix_F_TCR.Enabled = False
                NUD__OutValvMix_F_TCC.Enabled = False
                NUD__OutValvMix_F_LMaxC.Enabled = False
                NUD__OutValvMix_F_LMinC.Enabled = False
            End If
        End If


    End Sub
    ''' <summary>
    ''' Uses the same index-3 split as the enabled-state logic. The low range loads SetMenu.QWE
    ''' entries 545, 218, 219, 220 and 486; the high range loads 544, 546 and 547 and fills TipoFunz
    ''' items 2 and 3 with "---". DUD_OutValvMix_TipoFunz must already hold at least four items,
    ''' because the items are overwritten in place by index.
    ''' </summary>
    Private Sub SetLabelValvMix()
        If DUD_OutValvMix_SondaRif.SelectedIndex <= 3 Then
            Label162.Text = SetMenu.QWE(545)
            Label106.Text = SetMenu.QWE(218)
            Label70.Text = SetMenu.QWE(219)
            DUD_OutValvMix_TipoFunz.Items(0) = SetMenu.QWE(218)
            DUD_OutValvMix_TipoFunz.Items(1) = SetMenu.QWE(219)
            DUD_OutValvMix_TipoFunz.Items(2) = SetMenu.QWE(220)
            DUD_OutValvMix_TipoFunz.Items(3) = SetMenu.QWE(486)

        Else
            Label162.Text = SetMenu.QWE(544)
            Label106.Text = SetMenu.QWE(546)
            Label70.Text = SetMenu.QWE(547)
            DUD_OutValvMix_TipoFunz.Items(0) = SetMenu.QWE(546)
            DUD_OutValvMix_TipoFunz.Items(1) = SetMenu.QWE(547)
            DUD_OutValvMix_TipoFunz.Items(2) = "---"
            DUD_OutValvMix_TipoFunz.Items(3) = "---"
        End If
        ' SetDUD receives TipoFunz only after all four items have been replaced.
        SetDUD(DUD_OutValvMix_TipoFunz)
    End Sub

    Private Sub DUD_OutValvMix_SondaRif_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD_OutValvMix_SondaRif.TextChanged
        ' Only while editing does a probe change re-run both the enabled-state logic and the label
        ' refresh. Outside editing, Out_Click calls SetLabelValvMix itself after loading an
        ' output.
        If InModificaOut Then
            Pnl_OutValvMix_EnabledChanged(Nothing, Nothing)
            SetLabelValvMix()
        End If
    End Sub

    Private Sub DUD__OutValvMix_C_CurvaClimatica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD__OutValvMix_C_CurvaClimatica.TextChanged
        ' Repeats the C-group branch of Pnl_OutValvMix_EnabledChanged, without checking the probe
        ' index. A user change reaches it only in the 0 to 3 range, because the selector is
        ' disabled above that.
        If InModificaOut Then
            If DUD__OutValvMix_C_CurvaClimatica.Text = "OFF" Then
                NUD__OutValvMix_C_PFR.Enabled = True
                NUD__OutValvMix_C_PFC.Enabled = True
                NUD__OutValvMix_C_TCR.Enabled = False
                NUD__OutValvMix_C_TCC.Enabled = False
                NUD__OutValvMix_C_LMaxC.Enabled = False
                NUD__OutValvMix_C_LMinC.Enabled = False
            Else
                NUD__OutValvMix_C_PFR.Enabled = False
                NUD__OutValvMix_C_PFC.Enabled = False
                NUD__OutValvMix_C_TCR.Enabled = True
                NUD__OutValvMix_C_TCC.Enabled = True
                NUD__OutValvMix_C_LMaxC.Enabled = True
                NUD__OutValvMix_C_LMinC.Enabled = True
            End If
        End If
    End Sub

    Private Sub DUD__OutValvMix_F_CurvaClimatica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD__OutValvMix_F_CurvaClimatica.TextChanged
        ' This mirrors the C-group handler for the F group, under the same InModificaOut guard and
        ' the same "OFF" test.
        If InModificaOut Then
            If DUD__OutValvMix_F_CurvaClimatica.Text = "OFF" Then
                NUD__OutValvMix_F_PFR.Enabled = True
                NUD__OutValvMix_F_PFC.Enabled = True
                NUD__OutValvMix_F_TCR.Enabled = False
                NUD__OutValvMix_F_TCC.Enabled = False
                NUD__OutValvMix_F_LMaxC.Enabled = False
                NUD__OutValvMix_F_LMinC.Enabled = False
            Else
                NUD__OutValvMix_F_PFR.Enabled = False
                NUD__OutValvMix_F_PFC.Enabled = False
                NUD__OutValvMix_F_TCR.Enabled = True
                NUD__OutValvMix_F_TCC.Enabled = True
                NUD__OutValvMix_F_LMaxC.Enabled = True
                NUD__OutValvMix_F_LMinC.Enabled = True
            End If
        End If
    End Sub

    Private Sub DUD_C_Out_Prop_In_An_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_Out_Prop_In_An.SelectedItemChanged
        ' The analog Prop panel uses the first-item-off rule to enable Pnl_Out_Prop_In_An and
        ' colour Label_OutPropAn.
        Pnl_Out_Prop_In_An.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_OutPropAn.BackColor = Color.Gold
        Else
            Label_OutPropAn.BackColor = Color.LightSteelBlue
        End If
    End Sub
    Private Sub DUD_C_Out_Prop_Bririzo_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_C_Out_Prop_Bririzo.SelectedItemChanged
        ' The Prop Bririzo panel follows the same rule for Pnl_Out_Prop_Bririzo and
        ' Label_OutPropBririzo.
        Pnl_Out_Prop_Bririzo.Enabled = sender.selectedindex > 0
        If sender.selectedindex > 0 Then
            Label_OutPropBririzo.BackColor = Color.Gold
        Else
            Label_OutPropBririzo.BackColor = Color.LightSteelBlue
        End If
    End Sub
    Private Sub CB_SogliaT_PT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT1.CheckedChanged
        ' Checking the box always reselects Sup, even if Inf had been chosen earlier, so a
        ' threshold that is switched back on starts as Sup. Unchecking clears both radios, so a
        ' disabled threshold keeps no direction.
        If sender.checked Then
            Panel_ST_PT1.Enabled = True
            RB_SogliaT_PT1_Sup.Checked = True
        Else
            Panel_ST_PT1.Enabled = False
            RB_SogliaT_PT1_Sup.Checked = False
            RB_SogliaT_PT1_Inf.Checked = False
        End If
    End Sub
    Private Sub CB_SogliaT_PT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT2.CheckedChanged
        ' PT2 has the same check-box behaviour: Sup is the default when enabled, and both radios
        ' are cleared when disabled.
        If sender.checked Then
            Panel_ST_PT2.Enabled = True
            RB_SogliaT_PT2_Sup.Checked = True
        Else
            Panel_ST_PT2.Enabled = False
            RB_SogliaT_PT2_Sup.Checked = False
            RB_SogliaT_PT2_Inf.Checked = False
        End If
    End Sub
    Private Sub CB_SogliaT_PT3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT3.CheckedChanged
        ' PT3 has the same check-box behaviour as PT1 and PT2.
        If sender.checked Then
            Panel_ST_PT3.Enabled = True
            RB_SogliaT_PT3_Sup.Checked = True
        Else
            Panel_ST_PT3.Enabled = False
            RB_SogliaT_PT3_Sup.Checked = False
            RB_SogliaT_PT3_Inf.Checked = False
        End If
    End Sub
    Private Sub CB_SogliaT_NTC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_NTC.CheckedChanged
        ' NTC uses the same enable-with-Sup and clear-on-uncheck rule.
        If sender.checked Then
            Panel_ST_NTC.Enabled = True
            RB_SogliaT_NTC_Sup.Checked = True
        Else
            Panel_ST_NTC.Enabled = False
            RB_SogliaT_NTC_Sup.Checked = False
            RB_SogliaT_NTC_Inf.Checked = False
        End If
    End Sub

    Private Sub CB_SogliaT_PT1_E_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT1_E.CheckedChanged
        ' The _E check boxes repeat the PT1 rule on their own panels and radio pairs, independent
        ' of the boxes without the suffix.
        If sender.checked Then
            Panel_ST_PT1_E.Enabled = True
            RB_SogliaT_PT1_Sup_E.Checked = True
        Else
            Panel_ST_PT1_E.Enabled = False
            RB_SogliaT_PT1_Sup_E.Checked = False
            RB_SogliaT_PT1_Inf_E.Checked = False
        End If
    End Sub
    Private Sub CB_SogliaT_PT2_E_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT2_E.CheckedChanged
        ' PT2_E follows the _E pattern: Sup on check, both radios cleared on uncheck.
        If sender.checked Then
            Panel_ST_PT2_E.Enabled = True
            RB_SogliaT_PT2_Sup_E.Checked = True
        Else
            Panel_ST_PT2_E.Enabled = False
            RB_SogliaT_PT2_Sup_E.Checked = False
            RB_SogliaT_PT2_Inf_E.Checked = False
        End If
    End Sub
    Private Sub CB_SogliaT_PT3_E_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SogliaT_PT3_E.CheckedChanged
        ' PT3_E follows the same _E pattern, completing the set of seven threshold check boxes.
        If sender.checked Then
            Panel_ST_PT3_E.Enabled = True
            RB_SogliaT_PT3_Sup_E.Checked = True
        Else
            Panel_ST_PT3_E.Enabled = False
            RB_SogliaT_PT3_Sup_E.Checked = False
            RB_SogliaT_PT3_Inf_E.Checked = False
        End If
    End Sub


#End Region

End Class
