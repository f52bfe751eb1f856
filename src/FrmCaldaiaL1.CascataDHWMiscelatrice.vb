' Partial form logic that turns groups of boiler settings on and off as selectors change. When a
' group is switched off, its DomainUpDown and NumericUpDown controls are blanked, given a white
' background and disabled. When it is switched on, each control is refilled from a matching Cfg
' value through CC, and it is editable only while InModifica is True. The fields f, g, h and j
' hold each selector's previous index, so values are reloaded only when a group goes from off to
' on. LoadProgOrFrom fills CfgProgOr from the database row, the received serial bytes or the
' form's own controls.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    Private Sub DUD_CALD_SelectedItemChanged(sender As Object, e As System.EventArgs) Handles DUD_CALD.SelectedItemChanged

        ' A negative index means nothing is selected, which can happen while the list is being
        ' refilled, so nothing is changed.
        If DUD_CALD.SelectedIndex < 0 Then Exit Sub

        ' The same selector drives a different group depending on L_IB2. When L_IB2 shows "0",
        ' index 1 switches the cascade group on. Otherwise index 0 switches the operating-mode
        ' group on, and every other index switches it off.
        If L_IB2.Text = "0" Then Cascata(DUD_CALD.SelectedIndex = 1) Else TipoFunzionamento(DUD_CALD.SelectedIndex = 0)

    End Sub

    Private Sub Cascata(ByVal P As Boolean)

        ' On the off path the children are only blanked; the GroupBox11.Enabled assignment below
        ' disables all of them together.
        If P = False Then
            For Each c As Control In GroupBox11.Controls
                If TypeOf c Is DomainUpDown OrElse TypeOf c Is NumericUpDown Then
                    c.ResetText()
                    c.BackColor = Color.White
                End If
            Next
        Else
            CC(NUD2, Cfg.CaricoBase)
            CC(NUD3, Cfg.RitardoCaldSucc)
            CC(DUD4, Cfg.DifferenzCaldColl)
            CC(DUD5, Cfg.TempoInvCascata)
            CC(NUD62, Cfg.RitardoOffSuccessivo)

            CC(NUD63, Cfg.TempoAggiustamentoCollettore)
            CC(NUD65, Cfg.CoeffAggiustamentoCollettore)
            CC(NUD66, Cfg.InizAggiustamentoCollettore)

            CC(NUD_INC, Cfg.TempoIncCaricoBase)
            CC(NUD_DEC, Cfg.TempoDecCaricoBase)

            CC(NUD70, Cfg.NumeroBoilerStandby)
        End If
        GroupBox11.Enabled = P
        ' Both statements after Then belong to the single-line If, so Label83 is also left
        ' untouched when DUD_CALD is disabled.
        If DUD_CALD.Enabled = True Then DUD_Excluse.Enabled = P : Label83.Enabled = P

    End Sub

    Private Sub TipoFunzionamento(ByVal P As Boolean)

        If P = False Then
            For Each c As Control In GroupBox2.Controls
                If TypeOf c Is DomainUpDown OrElse TypeOf c Is NumericUpDown Then
                    c.ResetText()
                    c.BackColor = Color.White
                    c.Enabled = False
                End If
            Next
        Else
            ' Outside edit mode the controls keep whatever enabled state they had, so a group
            ' switched off earlier stays greyed out even though its values are reloaded.
            If InModifica = True Then
                For Each c As Control In GroupBox2.Controls
                    If TypeOf c Is DomainUpDown OrElse TypeOf c Is NumericUpDown Then
                        c.Enabled = True
                    End If
                Next
            End If

            CC(DUD7, Cfg.PuntoFisso1)
            CC(NUD6, Cfg.TemperaturaPuntoFisso1)
            CC(DUD_P1, Cfg.ProgOrarioPuntoFisso1)

            CC(DUD9, Cfg.PuntoFisso2)
            CC(NUD8, Cfg.TemperaturaPuntoFisso2)
            CC(DUD_P2, Cfg.ProgOrarioPuntoFisso2)

            CC(DUD_P3, Cfg.FunzProgramma)
            CC(NUD10, Cfg.FunzProgTempComfort)
            CC(NUD11, Cfg.FunzProgTempRidotta)

            CC(DUD13, Cfg.FunzClimatico)
            CC(DUD12, Cfg.CurvaClimatica)
            CC(DUD_P4, Cfg.ProgOrarioClimatico)

            CC(DUD15, Cfg.Funz0_10V)
            CC(NUD14, Cfg.Temperatura10V)
            CC(DUD_P5, Cfg.ProgOrario0_10V)
            CC(DUD16, Cfg.Consenso0_10V)
        End If

    End Sub


    Private Sub DUD6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD6.TextChanged

        ' A negative index is ignored and f is not updated, so the next real selection is still
        ' compared with the last valid one.
        If DUD6.SelectedIndex < 0 Then Exit Sub

        ' Index 0 always switches the hot-water group off. Any other index reloads it only when f
        ' is 0, so 0→2 reloads the values while 2→1 keeps the user's edits.
        If DUD6.SelectedIndex = 0 Then
            DHW(False)
        ElseIf f = 0 Then
            DHW(True)
        End If

        Try : f = DUD6.SelectedIndex : Catch : End Try
    End Sub

    Private Sub DHW(ByVal P As Boolean)

        If P = False Then
            For Each c As Control In GroupBox6.Controls
                ' DUD6 is skipped so the user can still switch the group back on. Labels stay
                ' enabled here but are disabled by nothing else in this method.
                If c.Name <> "DUD6" Then
                    If TypeOf c Is DomainUpDown OrElse TypeOf c Is NumericUpDown Then
                        c.ResetText()
                        c.BackColor = Color.White
                    End If
                    If TypeOf c Is Label = False Then c.Enabled = False
                End If
            Next
        Else
            CC(DUD8, Cfg.SensoreBollitore)
            CC(NUD31, Cfg.SetPointBollitore)
            CC(NUD32, Cfg.TemperaturaMandSanit)

            CC(DUD3, Cfg.ProgOrarioBollitore)
            CC(DUD10, Cfg.PrecedenzaSanitario)
            CC(DUD11, Cfg.SmaltimentoInerziaBollitore)

            CC(DUD14, Cfg.AntilegionellaGiorno)
            CC(NUD34, Cfg.AntilegionellaTemperatura)
            CC(DUD_OraA, Cfg.AntilegionellaOra)
            CC(NUD4, Cfg.AntilegionellaDurata)

            ' This loop enables every child, labels and DUD6 included, to undo the off path above.
            If InModifica = True Then
                For Each c As Control In GroupBox6.Controls
                    c.Enabled = True
                Next
            End If
        End If

    End Sub


    Private Sub DUD1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD1.TextChanged

        ' Unlike DUD6, a negative index is stored into g. The later g <= 0 test then treats
        ' "nothing selected" like "off", so the first real selection reloads the group.
        If DUD1.SelectedIndex < 0 Then g = DUD1.SelectedIndex : Exit Sub

        If DUD1.SelectedIndex = 0 Then
            ValvolaMiscelatrice(False)
        ElseIf g <= 0 Then
            ValvolaMiscelatrice(True)
            ' SetMix runs after the values are loaded so that fields not used by the chosen mode
            ' are blanked again.
            SetMix()
        End If

        Try : g = DUD1.SelectedIndex : Catch : End Try
    End Sub

    Private Sub ValvolaMiscelatrice(ByVal P As Boolean)

        If P = False Then
            For Each c As Control In GroupBox13.Controls
                ' As in DHW, the DUD1 selector is kept active and labels are not disabled.
                If c.Name <> "DUD1" Then
                    If TypeOf c Is DomainUpDown OrElse TypeOf c Is NumericUpDown Then
                        c.ResetText()
                        c.BackColor = Color.White
                    End If
                    If TypeOf c Is Label = False Then c.Enabled = False
                End If
            Next
        Else
            CC(DUD_CDVM, Cfg.ValvolaMixConsDigit)
            CC(DUD2, Cfg.ValvolaMixFunz)
            CC(NUD35, Cfg.ValvolaMixTempComfort)
            CC(NUD36, Cfg.ValvolaMixTempRidotto)
            CC(NUD37, Cfg.ValvolaMixCurva)
            CC(DUD_P6, Cfg.ValvolaMixProgOrario)
            CC(NUD58, Cfg.ValvolaMixTempSetPointMax)
            CC(NUD42, Cfg.ValvolaMixTempSetPointMin)
            CC(DUD24, Cfg.ValvolaMixIngrSonda)
            CC(NUD33, Cfg.ValvolaMixPeriodoCampionam)

            CC(NUD55, Cfg.ValvolaMixPIDProp)
            CC(NUD56, Cfg.ValvolaMixPIDInt)
            CC(NUD57, Cfg.ValvolaMixPIDDer)
            CC(NUD59, Cfg.ValvolaMixTempoAperturaMinMax)
            CC(NUD60, Cfg.ValvolaMixTempoImpulsoMin)
            CC(DUD61, Cfg.ValvolaMixDifferenzialeCM)

            If InModifica = True Then
                For Each c As Control In GroupBox13.Controls
                    c.Enabled = True
                Next
            End If
        End If

    End Sub


    Private Sub DUD17_21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD17.TextChanged, DUD21.TextChanged
        ' Both selectors must hold a valid index, and nothing runs while LanguageChanging is True,
        ' when the lists are probably being refilled.
        If DUD17.SelectedIndex < 0 OrElse DUD21.SelectedIndex < 0 OrElse LanguageChanging = True Then Exit Sub

        ' sender.name is resolved late-bound, so this compiles only with Option Strict Off. It
        ' limits the update to the pair of fields owned by the selector that changed.
        SetOutR(sender.name)

    End Sub

    ''' <summary>
    ''' An empty S updates both outputs. Only "DUD17" or "DUD21" limits it to one, and any other
    ''' name skips both blocks but still runs the shared NUD7/NUD9 block.
    ''' </summary>
    Private Sub SetOutR(Optional ByVal S As String = "")

        If S = "" OrElse S = "DUD17" Then
            ' Index 2 is the only choice that uses the plant-configuration field DUD19. It copies
            ' DUD17's enabled state, so it is editable only when the selector is.
            If DUD17.SelectedIndex = 2 Then
                CC(DUD19, Cfg.ConfigImpiantoR1)
                DUD19.Enabled = DUD17.Enabled
            Else
                DUD19.ResetText()
                DUD19.BackColor = Color.White
                DUD19.Enabled = False
            End If
            If DUD17.SelectedIndex > 0 Then
                ' The value is reloaded only when the previous index h was 0, so changing between
                ' two non-zero choices keeps the current anti-lock setting.
                If h = 0 Then CC(DUD20, Cfg.AntibloccaggioPompaR1)
                DUD20.Enabled = DUD17.Enabled
            Else
                DUD20.ResetText()
                DUD20.BackColor = Color.White
                DUD20.Enabled = False
            End If
        End If

        If S = "" OrElse S = "DUD21" Then
            If DUD21.SelectedIndex = 2 Then
                CC(DUD22, Cfg.ConfigImpiantoR2)
                DUD22.Enabled = DUD21.Enabled
            Else
                DUD22.ResetText()
                DUD22.BackColor = Color.White
                DUD22.Enabled = False
            End If
            If DUD21.SelectedIndex > 0 Then
                If j = 0 Then CC(DUD23, Cfg.AntibloccaggioPompaR2)
                DUD23.Enabled = DUD21.Enabled
            Else
                DUD23.ResetText()
                DUD23.BackColor = Color.White
                DUD23.Enabled = False
            End If
        End If

        ' NUD7 and NUD9 are used when either output is at index 4.
        If DUD17.SelectedIndex <> 4 AndAlso DUD21.SelectedIndex <> 4 Then
            NUD7.ResetText()
            NUD7.BackColor = Color.White
            NUD7.Enabled = False

            NUD9.ResetText()
            NUD9.BackColor = Color.White
            NUD9.Enabled = False
        Else
            ' The values are reloaded only if neither output was at index 4 before. For example,
            ' DUD17 moving 1→4 with DUD21 at 0 gives h=1 and j=0, so they reload, while DUD21
            ' moving 0→4 with DUD17 already at 4 does not. Both controls follow DUD17.Enabled even
            ' when DUD21 caused the change.
            If h < 4 AndAlso j < 4 Then
                CC(NUD7, Cfg.DifferenzialePompaSolare)
                CC(NUD9, Cfg.LimiteScaricoPuffer)
            End If
            NUD7.Enabled = DUD17.Enabled
            NUD9.Enabled = DUD17.Enabled
        End If

        ' h and j are updated last so the tests above compare with the state before this change.
        ' For a single-sender call the other value is simply stored again.
        Try : h = DUD17.SelectedIndex : Catch : End Try
        Try : j = DUD21.SelectedIndex : Catch : End Try
    End Sub


    Private Sub SetMix()
        ' Indices 0 and 2 use the comfort and reduced temperatures, while index 1 uses the curve
        ' and the min/max set points. Any other index, including -1, changes nothing.
        If DUD2.SelectedIndex = 0 OrElse DUD2.SelectedIndex = 2 Then
            NUD37.ResetText()
            NUD37.Enabled = False

            ' Editable only in edit mode with the valve switched on (DUD1 > 0). Writing Value back
            ' into Text shows the number again after an earlier ResetText blanked it.
            NUD35.Enabled = InModifica And DUD1.SelectedIndex > 0
            NUD35.Text = NUD35.Value.ToString
            ' The reduced temperature applies only when a time programme is chosen (DUD_P6 > 0).
            If DUD_P6.SelectedIndex > 0 Then
                NUD36.Enabled = InModifica And DUD1.SelectedIndex > 0
                NUD36.Text = NUD36.Value.ToString
            Else
                NUD36.ResetText()
                NUD36.Enabled = False
            End If

            NUD58.ResetText()
            NUD58.Enabled = False
            NUD42.ResetText()
            NUD42.Enabled = False
        ElseIf DUD2.SelectedIndex = 1 Then
            NUD37.Enabled = InModifica And DUD1.SelectedIndex > 0
            NUD37.Text = NUD37.Value.ToString

            NUD35.ResetText()
            NUD35.Enabled = False
            NUD36.ResetText()
            NUD36.Enabled = False

            NUD58.Enabled = InModifica And DUD1.SelectedIndex > 0
            NUD58.Text = NUD58.Value.ToString
            NUD42.Enabled = InModifica And DUD1.SelectedIndex > 0
            NUD42.Text = NUD42.Value.ToString
        End If
    End Sub
    'DUD2_SelectedItemChanged
    Private Sub DUD2_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD2.SelectedItemChanged

        ' Outside edit mode the fields are set by loading code, so they are not rearranged here.
        If InModifica = False Then Exit Sub

        SetMix()

    End Sub


    Private Sub DUD_P6_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_P6.SelectedItemChanged
        If InModifica = False Then Exit Sub

        ' This repeats SetMix's rule for NUD36 alone, but it enables the field without checking
        ' DUD1.
        If (DUD2.SelectedIndex = 0 OrElse DUD2.SelectedIndex = 2) AndAlso DUD_P6.SelectedIndex > 0 Then
            NUD36.Enabled = True
            NUD36.Text = NUD36.Value.ToString
        Else
            NUD36.ResetText()
            NUD36.Enabled = False
        End If

    End Sub


    Private Sub DUD18_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD18.SelectedItemChanged

        ' Only index 5 uses NUD67. CC is given the control's own current value, not a Cfg field.
        If DUD18.SelectedIndex <> 5 Then
            NUD67.Enabled = False
            NUD67.ResetText()
            NUD67.BackColor = Color.White
        Else
            If InModifica = True Then NUD67.Enabled = True
            CC(NUD67, NUD67.Value)
        End If

        If DUD18.SelectedIndex <> 8 Then
            NUD68.Enabled = False
            NUD68.ResetText()
            NUD68.BackColor = Color.White

            NUD69.Enabled = False
            NUD69.ResetText()
            NUD69.BackColor = Color.White
        Else
            ' As at the Cascata label, both Enabled assignments sit inside the single-line If, so
            ' neither control is enabled outside edit mode.
            If InModifica = True Then NUD68.Enabled = True : NUD69.Enabled = True
            CC(NUD68, NUD68.Value)
            CC(NUD69, NUD69.Value)
        End If
    End Sub

    Private Sub DUD_Stagione_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DUD_Stagione.MouseDown
        ' Focus moves to Label73 on each mouse press, so DUD_Stagione never keeps keyboard focus.
        Label73.Focus()

    End Sub

    Public Sub LoadProgOrFrom(ByVal Source As String)

        ' Any Source other than the three exact strings leaves CfgProgOr unchanged.
        Select Case Source
            Case "DB"
                ' The database path fills the setting and the four season dates but not either
                ' programming timestamp.
                CfgProgOr.ImpostazProgOraria = DS_RowC(0).ImpostazProgrOraria
                CfgProgOr.DataInizioInverno = DS_RowC(0).DataInizioInverno
                CfgProgOr.DataFineInverno = DS_RowC(0).DataFineInverno
                CfgProgOr.DataInizioEstate = DS_RowC(0).DataInizioEstate
                CfgProgOr.DataFineEstate = DS_RowC(0).DataFineEstate
            Case "BOARD"

                ' Only the first received buffer is read, and it needs at least 15 bytes. Byte 0
                ' is the setting, bytes 1–6 the year through the second, bytes 7–10 the summer
                ' start and end, and bytes 11–14 the winter start and end.
                Dim B() As Byte = Seriale.DatiRX(0)

                Dim FASCIA_A As Byte = B(0)
                Dim ANNO_PROG_0RARIA As String = GetYear(B(1), True)
                ' The "00" format pads to two digits, so a byte of 5 becomes "05". Together the
                ' values build a "dd/MM/yyyy HH:mm:ss" board timestamp and "dd/MM" season dates.
                Dim MESE_PROG_0RARIA As String = Format(B(2), "00")
                Dim GIORNO_PROG_0RARIA As String = Format(B(3), "00")
                Dim ORA_PROG_0RARIA As String = Format(B(4), "00")
                Dim MINUTO_PROG_0RARIA As String = Format(B(5), "00")
                Dim SECONDO_PROG_0RARIA As String = Format(B(6), "00")

                Dim MESE_INIZIO_ESTATE As String = Format(B(7), "00")
                Dim GIORNO_INIZIO_ESTATE As String = Format(B(8), "00")
                Dim MESE_FINE_ESTATE As String = Format(B(9), "00")
                Dim GIORNO_FINE_ESTATE As String = Format(B(10), "00")

                Dim MESE_INIZIO_INVERNO As String = Format(B(11), "00")
                Dim GIORNO_INIZIO_INVERNO As String = Format(B(12), "00")
                Dim MESE_FINE_INVERNO As String = Format(B(13), "00")
                Dim GIORNO_FINE_INVERNO As String = Format(B(14), "00")

                CfgProgOr.ImpostazProgOraria = FASCIA_A
                CfgProgOr.DataOraProgOraria_Scheda = GIORNO_PROG_0RARIA & "/" & MESE_PROG_0RARIA & "/" & ANNO_PROG_0RARIA & " " & ORA_PROG_0RARIA & ":" & MINUTO_PROG_0RARIA & ":" & SECONDO_PROG_0RARIA
                CfgProgOr.DataInizioInverno = GIORNO_INIZIO_INVERNO & "/" & MESE_INIZIO_INVERNO
                CfgProgOr.DataFineInverno = GIORNO_FINE_INVERNO & "/" & MESE_FINE_INVERNO
                CfgProgOr.DataInizioEstate = GIORNO_INIZIO_ESTATE & "/" & MESE_INIZIO_ESTATE
                CfgProgOr.DataFineEstate = GIORNO_FINE_ESTATE & "/" & MESE_FINE_ESTATE

            Case "FORM"
                ' The season index is doubled into the low bits. Bit &H8 then follows CB_Stagione
                ' and bit &H10 follows CB_Ora, and each is cleared with its inverse mask when
                ' unchecked. For example, index 2 gives 4; with CB_Stagione checked 4 Or 8 = 12,
                ' and with CB_Ora unchecked 12 And &HEF stays 12.
                CfgProgOr.ImpostazProgOraria = DUD_Stagione.SelectedIndex * 2
                If CB_Stagione.Checked = True Then CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria Or &H8 Else CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria And &HF7
                If CB_Ora.Checked = True Then CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria Or &H10 Else CfgProgOr.ImpostazProgOraria = CfgProgOr.ImpostazProgOraria And &HEF

                ' The form path stores the PC's date and time text in the _PC field, apart from
                ' the board time read on the serial path.
                CfgProgOr.DataOraProgOraria_PC = DTP_DataOra_PC.Text
                CfgProgOr.DataInizioInverno = DTP_II.Value
                CfgProgOr.DataFineInverno = DTP_FI.Value
                CfgProgOr.DataInizioEstate = DTP_IE.Value
                CfgProgOr.DataFineEstate = DTP_FE.Value
        End Select

    End Sub
End Class
