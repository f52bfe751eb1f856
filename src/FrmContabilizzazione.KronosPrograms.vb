' Drives a form's program-table and Kronos-settings tab. It reads and writes a 168-byte program
' table in ProgrammiOrari, shows the second zone only for qualifying setups, flags conflicting
' limits, and runs the edit, cancel, save and read-from-board buttons. Each board exchange builds
' a frame in DatiTX, calls SendCommand, and reads the reply from DatiRX. A frame holds the
' LoadString header, the slave address (or 0 on a direct connection), a 0 byte and the payload.
' Zone 1 uses bytes 0–83 and zone 2 uses bytes 84–167; zone 2 is transferred only while GB_Zona2
' is visible. Edits are gated by InModifica and checked by background colour, so any non-white
' up-down field blocks saving.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the program table from the board with command &amp;H2B. The selector byte is 1 plus
    ''' the clicked button's AccessibleDescription for zone 1 and 2 plus it for zone 2, so a
    ''' description of "2" sends 3, then 4. A zone-2 failure aborts after zone 1 has already been
    ''' overwritten, and ProgramsView is not called.
    ''' </summary>
    Private Sub ButtonK_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKPO_L.Click, ButtonKL_L.Click
        Dim Tmp() As Byte

        ' Every exit path, on failure or success, reaches EndSub, which clears NoClose and
        ' re-enables the buttons.
        VarGlobal.NoClose = True
        EnableButtons(False, False, False, False, False, False, False, False, False, False)
        CursorON(True, QWE(260))
        LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR Then
            DatiTX.Add(CByte(&H0))
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(CByte(&H0))
        ' The late-bound addition converts the description string to a number before CByte, so a
        ' non-numeric description throws here.
        DatiTX.Add(CByte(1 + sender.accessibledescription))

        If Not SendCommand(0, &H2BS, False, False) Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(261))
            GoTo EndSub
        End If
        ' Only the first 84 bytes of the reply are used; ConstrainedCopy either copies all of them
        ' or leaves the target untouched.
        Tmp = GetBuffer(DatiRX.Item(0), 84)
        Array.ConstrainedCopy(Tmp, 0, VarGlobal.ProgrammiOrari, 0, 84)

        If GB_Zona2.Visible Then
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(CByte(&H0))
            Else
                DatiTX.Add(Cfg.IndSlave)
            End If
            DatiTX.Add(CByte(&H0))
            DatiTX.Add(CByte(2 + sender.accessibledescription))
            If Not SendCommand(0, &H2BS, False, False) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(261))
                GoTo EndSub
            End If
            Tmp = GetBuffer(DatiRX.Item(0), 84)
            Array.ConstrainedCopy(Tmp, 0, VarGlobal.ProgrammiOrari, 84, 84)
        End If

        ProgramsView()
        CursorOFF(True, True)
        FlashProgOr(Panel2, LabelCP8.Visible)
        ' The slave address and a 0 byte are queued in ListSlave before Chiamata(230), the same
        ' pairing the write and read handlers use.
        ListSlave.Add(Cfg.IndSlave)
        ListSlave.Add(CByte(&H0))
        Call Chiamata(230, "")

EndSub:
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        VarGlobal.NoClose = False
    End Sub

    ''' <summary>
    ''' Packs the grid into ProgrammiOrari. Light-green row panels are scanned, red labels are
    ''' counted per slot, and every four slots are packed into one byte. That gives 14 rows × 12
    ''' bytes = 168 bytes, so rows 1–7 fill zone 1 and rows 8–14 fill zone 2.
    ''' </summary>
    Private Sub LoadProgramsFromForm()
        ' Because the As clause is shared, LoadProg is a Byte array too, with 14 rows of 48 slots,
        ' all starting at 0.
        Dim LoadProg(13, 47), Cnt As Byte
        Dim TContr As Object, TPan As Panel, TLab As Label
        Dim CDU As Byte, CFasce As Byte
        For Each TContr In Panel2.Controls
            If TypeOf TContr Is Panel Then
                If TContr.BackColor() = Color.LightGreen Then
                    ' The row number comes from the panel name after its first character, so "P8"
                    ' fills row index 7; rows whose panel is not light green stay zero.
                    CDU = CByte(TContr.Name.Substring(1))
                    For Each TPan In TContr.Controls
                        ' The slot number is read from characters 5–6 of the child panel's name
                        ' and must be 1–48 to index LoadProg.
                        CFasce = CByte(TPan.Name.Substring(4, 2))
                        For Each TLab In TPan.Controls
                            If TLab.BackColor = Color.Red Then
                                ' Each slot gets 2 bits in the packed byte, so only counts of 0–3
                                ' stay separate from the next slot.
                                LoadProg(CDU - 1, CFasce - 1) += CByte(1)
                            End If
                        Next
                    Next
                End If
            End If
        Next
        Cnt = 0
        For I1 As Int32 = 0 To 13
            For I2 As Int32 = 0 To 47 Step 4
                ' Slot counts 1, 0, 2 and 3 pack to 1 + 0 + 32 + 192 = 225, with the first slot in
                ' the lowest bits.
                ProgrammiOrari(Cnt) = CByte(LoadProg(I1, I2) + (LoadProg(I1, I2 + 1) * 4.0) + (LoadProg(I1, I2 + 2) * 16.0) + (LoadProg(I1, I2 + 3) * 64.0))
                Cnt += CByte(1)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the packed table with command &amp;H2A, using the same selector rule as the read (1 +
    ''' AD for zone 1, 2 + AD for zone 2). It returns False on the first failed send, so a zone-1
    ''' failure never sends zone 2, while a zone-2 failure leaves zone 1 already written.
    ''' </summary>
    Private Function SendProgramsToBoard(ByVal AddrSl As Byte, ByVal AD As Byte) As Boolean
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(CByte(&H0))
        Else
            DatiTX.Add(AddrSl)
        End If
        DatiTX.Add(CByte(&H0))
        DatiTX.Add(CByte(1 + AD))
        For I1 As Int32 = 0 To 83
            DatiTX.Add(ProgrammiOrari(I1))
        Next
        If Not SendCommand(0, &H2AS, False, False) Then Return False
        If GB_Zona2.Visible Then
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(CByte(&H0))
            Else
                DatiTX.Add(AddrSl)
            End If
            DatiTX.Add(CByte(&H0))
            DatiTX.Add(CByte(2 + AD))
            For I1 As Int32 = 84 To 167
                DatiTX.Add(ProgrammiOrari(I1))
            Next
            If Not SendCommand(0, &H2AS, False, False) Then Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Write handler: it packs the form, sends it, and on success may offer to copy the programs to
    ''' other slaves before calling Chiamata(240).
    ''' </summary>
    Private Sub ButtonKPO_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKPO_I.Click, ButtonKL_I.Click
        VarGlobal.NoClose = True
        EnableButtons(False, False, False, False, False, False, False, False, False, False)
        CursorON(True, QWE(262))
        LoadProgramsFromForm()
        ' Unlike the read handler, the raw description is passed here and SendProgramsToBoard adds
        ' 1 or 2 itself.
        If Not SendProgramsToBoard(Cfg.IndSlave, CByte(sender.accessibledescription)) Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(263))
            GoTo EndSub
        End If
        ListSlave.Add(Cfg.IndSlave)
        ListSlave.Add(CByte(&H0))
        CursorOFF(True, True)
        FlashProgOr(Panel2, LabelCP8.Visible)
        Try
            ' The prompt appears only on a network connection with more than one slave in the
            ' database's K-type count.
            If Not CONN_DIR Then
                Dim NTN As Int32 = 1
                If Form1.TabSlaveTableAdapter.GetNumSlaveTipoK > NTN Then
                    If MsgBox(QWE(255), MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = vbYes Then
                        Form1.TabSlaveBririzoTableAdapter.FillTipoK(Me.DatabaseDataSet.TabSlaveBririzo, Cfg.IndSlave)
                        ButtonI_Ks.AccessibleDescription = sender.AccessibleDescription
                        GB_Param.Visible = False
                        P_SK.Visible = True
                        ' Leaving here skips EndSub, so NoClose stays True and the buttons stay
                        ' disabled while P_SK is shown.
                        Exit Sub
                    End If
                End If
            End If
        Catch
            ' A database error is reported and the flow continues to the DB_Exist check.
            ErrorDB("")
        End Try
        ' Without a database, the buttons are restored here and Chiamata(240) is skipped.
        If Not DB_Exist Then
            EnableButtons(True, False, False, True, True, True, True, True, True, True)
            VarGlobal.NoClose = False
            Exit Sub
        End If
        Call Chiamata(240, "")
EndSub:
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        VarGlobal.NoClose = False
    End Sub

    ''' <summary>
    ''' Shows or hides every zone-2 control at once, which also decides whether the program
    ''' transfers and CheckValid include zone 2.
    ''' </summary>
    Private Sub View2ndZone()
        Dim Tipo As Int32
        ' Zone 2 needs bits 8 and 16 of ImpostazioniClima and TipoModulo = 2. It also needs either
        ' CodiceSchedaKronos = 623, or a network connection with code 0 and either an "e" in
        ' FW_Kronos or a non-empty Matricola_eKronos. Code 0 on a direct connection, for example,
        ' hides zone 2.
        If (Cfg.ImpostazioniClima And 8UL) = 0 OrElse (Cfg.ImpostazioniClima And 16UL) = 0 OrElse Cfg.TipoModulo <> 2 OrElse (CodiceSchedaKronos <> 623 AndAlso (CONN_DIR OrElse CodiceSchedaKronos <> 0 OrElse (Not Cfg.FW_Kronos.Contains("e") AndAlso Cfg.Matricola_eKronos = ""))) Then
            Tipo = 0
        Else
            Tipo = 1
        End If
        GB_Zona2.Visible = CBool(Tipo)
        StatusStrip2.Visible = CBool(Tipo)
        Label181.Visible = CBool(Tipo)
        LabelCP8.Visible = CBool(Tipo)
        LabelCP9.Visible = CBool(Tipo)
        LabelCP10.Visible = CBool(Tipo)
        LabelCP11.Visible = CBool(Tipo)
        LabelCP12.Visible = CBool(Tipo)
        LabelCP13.Visible = CBool(Tipo)
        LabelCP14.Visible = CBool(Tipo)
        P8.Visible = CBool(Tipo)
        P9.Visible = CBool(Tipo)
        P10.Visible = CBool(Tipo)
        P11.Visible = CBool(Tipo)
        P12.Visible = CBool(Tipo)
        P13.Visible = CBool(Tipo)
        P14.Visible = CBool(Tipo)
    End Sub

#Region "Gestione OE - TA - TCr - TRi"

    ''' <summary>
    ''' Ignored outside edit mode. ON enables the interior limits and rechecks them; OFF disables
    ''' the limits and clears only their yellow warnings.
    ''' </summary>
    Private Sub DUD_PO_Inv_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_PO_Inv.SelectedItemChanged
        If Not InModifica Then Exit Sub
        If DUD_PO_Inv.Text() = "ON" Then
            NUD_LC_Inv.Enabled = True
            NUD_LR_Inv.Enabled = True
            CompatibilityControl(Nothing, Nothing)
        Else
            NUD_LC_Inv.Enabled = False
            NUD_LR_Inv.Enabled = False
            ' Red markings are left as they are; only yellow warnings go back to white.
            If DUD_TA.BackColor = Color.Yellow Then DUD_TA.BackColor = Color.White()
            If NUD_TC_Inv_Z1.BackColor = Color.Yellow Then NUD_TC_Inv_Z1.BackColor = Color.White()
            If NUD_TR_Inv_Z1.BackColor = Color.Yellow Then NUD_TR_Inv_Z1.BackColor = Color.White()
            If NUD_TC_Inv_Z2.BackColor = Color.Yellow Then NUD_TC_Inv_Z2.BackColor = Color.White()
            If NUD_TR_Inv_Z2.BackColor = Color.Yellow Then NUD_TR_Inv_Z2.BackColor = Color.White()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the interior handler for the exterior limits and fields.
    ''' </summary>
    Private Sub DUD_PO_Est_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_PO_Est.SelectedItemChanged
        If Not InModifica Then Exit Sub
        If DUD_PO_Est.Text() = "ON" Then
            NUD_LC_Est.Enabled = True
            NUD_LR_Est.Enabled = True
            CompatibilityControl(Nothing, Nothing)
        Else
            NUD_LC_Est.Enabled = False
            NUD_LR_Est.Enabled = False
            If NUD_TC_Est_Z1.BackColor = Color.Yellow Then NUD_TC_Est_Z1.BackColor = Color.White()
            If NUD_TR_Est_Z1.BackColor = Color.Yellow Then NUD_TR_Est_Z1.BackColor = Color.White()
            If NUD_TC_Est_Z2.BackColor = Color.Yellow Then NUD_TC_Est_Z2.BackColor = Color.White()
            If NUD_TR_Est_Z2.BackColor = Color.Yellow Then NUD_TR_Est_Z2.BackColor = Color.White()
        End If
    End Sub

    ''' <summary>
    ''' Recolours temperature fields against their limits, skipping any field already red. An
    ''' interior value above its limit turns yellow, for example a limit of 20 with zone 1 at 22,
    ''' and otherwise turns white. NoControl suppresses the whole check.
    ''' </summary>
    Private Sub CompatibilityControl(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_LC_Est.ValueChanged, NUD_LC_Inv.ValueChanged, NUD_TR_Est_Z1.ValueChanged, NUD_TM_Z1.ValueChanged, NUD_LR_Est.ValueChanged, NUD_LR_Inv.ValueChanged, NUD_TC_Est_Z1.ValueChanged, NUD_TC_Inv_Z1.ValueChanged, NUD_TR_Inv_Z1.ValueChanged, NUD_TC_Est_Z2.ValueChanged, NUD_TC_Inv_Z2.ValueChanged, NUD_TR_Est_Z2.ValueChanged, NUD_TR_Inv_Z2.ValueChanged, NUD_TM_Z2.ValueChanged
        If NoControl Then Exit Sub
        If DUD_PO_Inv.Text() = "ON" Then
            ' A red limit is itself invalid, so the fields are not compared against it.
            If NUD_LC_Inv.BackColor = Color.Red Then GoTo TR_INV
            If Not (NUD_TC_Inv_Z1.BackColor = Color.Red) Then
                If NUD_TC_Inv_Z1.Value > NUD_LC_Inv.Value Then NUD_TC_Inv_Z1.BackColor = Color.Yellow Else NUD_TC_Inv_Z1.BackColor = Color.White
            End If
            If Not (NUD_TC_Inv_Z2.BackColor = Color.Red) Then
                If NUD_TC_Inv_Z2.Value > NUD_LC_Inv.Value Then NUD_TC_Inv_Z2.BackColor = Color.Yellow Else NUD_TC_Inv_Z2.BackColor = Color.White
            End If
TR_INV:
            If NUD_LR_Inv.BackColor = Color.Red Then GoTo TR_EST
            If Not (NUD_TR_Inv_Z1.BackColor = Color.Red) Then
                If NUD_TR_Inv_Z1.Value > NUD_LR_Inv.Value Then NUD_TR_Inv_Z1.BackColor = Color.Yellow Else NUD_TR_Inv_Z1.BackColor = Color.White
            End If
            If Not (NUD_TR_Inv_Z2.BackColor = Color.Red) Then
                If NUD_TR_Inv_Z2.Value > NUD_LR_Inv.Value Then NUD_TR_Inv_Z2.BackColor = Color.Yellow Else NUD_TR_Inv_Z2.BackColor = Color.White
            End If
        End If

TR_EST:
        If DUD_PO_Est.Text() = "ON" Then
            If NUD_LC_Est.BackColor = Color.Red Then GoTo LR_EST
            If Not (NUD_TC_Est_Z1.BackColor = Color.Red) Then
                ' Exterior checks are reversed: a value below its limit is the warning.
                If NUD_TC_Est_Z1.Value < NUD_LC_Est.Value Then NUD_TC_Est_Z1.BackColor = Color.Yellow Else NUD_TC_Est_Z1.BackColor = Color.White
            End If
            If Not (NUD_TC_Est_Z2.BackColor = Color.Red) Then
                If NUD_TC_Est_Z2.Value < NUD_LC_Est.Value Then NUD_TC_Est_Z2.BackColor = Color.Yellow Else NUD_TC_Est_Z2.BackColor = Color.White
            End If
LR_EST:
            ' With a red exterior rest limit nothing is left to check, so the method returns.
            If NUD_LR_Est.BackColor = Color.Red Then Exit Sub
            If Not (NUD_TR_Est_Z1.BackColor = Color.Red) Then
                If NUD_TR_Est_Z1.Value < NUD_LR_Est.Value Then NUD_TR_Est_Z1.BackColor = Color.Yellow Else NUD_TR_Est_Z1.BackColor = Color.White
            End If
            If Not (NUD_TR_Est_Z2.BackColor = Color.Red) Then
                If NUD_TR_Est_Z2.Value < NUD_LR_Est.Value Then NUD_TR_Est_Z2.BackColor = Color.Yellow Else NUD_TR_Est_Z2.BackColor = Color.White
            End If
        End If
    End Sub

#End Region

#Region "Abilita e Valida"

    ''' <summary>
    ''' Toggles every non-label control in the three group boxes, hidden ones included.
    ''' </summary>
    Private Sub EnableKronos(Optional ByVal Val As Boolean = True)
        For Each TContr In GB_Generale.Controls
            If Not (TypeOf TContr Is Label) Then TContr.enabled = Val
        Next
        For Each TContr In GB_Zona1.Controls
            If Not (TypeOf TContr Is Label) Then TContr.enabled = Val
        Next
        For Each TContr In GB_Zona2.Controls
            If Not (TypeOf TContr Is Label) Then TContr.enabled = Val
        Next
    End Sub

    ''' <summary>
    ''' Returns False if any NumericUpDown or DomainUpDown in a visible group is not white, so
    ''' yellow warnings block saving as well as red errors. Fields in hidden groups are ignored.
    ''' </summary>
    Private Function CheckValid() As Boolean
        Dim MyGB As New Collection
        MyGB.Add(GB_Generale)
        MyGB.Add(GB_Zona1)
        MyGB.Add(GB_Zona2)
        For Each TGB In MyGB
            If CBool(TGB.Visible) Then
                For Each TContr As Object In TGB.Controls
                    If (TypeOf TContr Is NumericUpDown) OrElse (TypeOf TContr Is DomainUpDown) Then
                        If TContr.backcolor <> Color.White Then Return False
                    End If
                Next TContr
            End If
        Next TGB
        Return True
    End Function

#End Region

    ''' <summary>
    ''' InModifica must be set before the two calls, because they return at once otherwise. The
    ''' calls apply the current ON/OFF state to the limit fields and their colours.
    ''' </summary>
    Private Sub ButtonKM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKM.Click
        EnableButtons(False, True, True, False, False, False, False, False, False, False)
        EnableKronos()
        InModifica = True
        DUD_PO_Inv_SelectedItemChanged(Nothing, Nothing)
        DUD_PO_Est_SelectedItemChanged(Nothing, Nothing)
    End Sub

    Private Sub ButtonKA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKA.Click
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        ' The form is refilled while InModifica is still True, so the ON/OFF handlers react to the
        ' restored values.
        Call SendCfgKronosTo("FORM", 0, 63)
        EnableKronos(False)
        InModifica = False
    End Sub

    Private Sub ButtonKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKS.Click
        ' On invalid input the form stays in edit mode and nothing is saved.
        If Not CheckValid() Then Exit Sub
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        LoadCfgKronosFrom("FORM")
        ' The settings are always taken from the form, but they are only written to the database
        ' when it exists.
        If DB_Exist Then SendCfgKronosTo("DB", 0, 63)
        EnableKronos(False)
        InModifica = False
    End Sub

#Region "Cerca Contabilizzatori"

    ''' <summary>
    ''' Reads the settings from the board with command &amp;H36, loads them into the form (and the
    ''' database when present), then flashes the visible group boxes.
    ''' </summary>
    Private Sub ButtonKL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKL.Click
        Dim Found As Boolean
        VarGlobal.NoClose = True
        EnableButtons(False, False, False, False, False, False, False, False, False, False)
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(CByte(&H0))
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        CursorON(True, QWE(29))
        Found = SendCommand(0, &H36, False, False)
        CursorOFF(True, True)
        If Not Found Then
            ShowMsgBoxError(QWE(36))
            GoTo EndSub
        End If
        If DB_Exist Then
            ' With a database, the first reply byte must equal TBI.Text. On a mismatch the board's
            ' settings are shown in a message and nothing is loaded.
            If CStr(DatiRX.Item(0)(0)) <> TBI.Text Then
                MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX.Item(0)(0)) & " !", MsgBoxStyle.Critical)
                GoTo EndSub
            End If
            LoadCfgKronosFrom("BOARD")
            SendCfgKronosTo("FORM", 0, 63)
            SendCfgKronosTo("DB", 0, 63)
        Else
            LoadCfgKronosFrom("BOARD")
            SendCfgKronosTo("FORM", 0, 63)
        End If

        Dim MyCont As New Collection
        For Each TContr In TP3.Controls
            If (TypeOf TContr Is GroupBox AndAlso TContr.visible) Then MyCont.Add(TContr)
        Next TContr
        FlashBorders(MyCont, "Lime", 5, 0.5D)

        ' Here the slave is taken from TBI.Text rather than Cfg.IndSlave, so a non-numeric entry
        ' makes CByte throw.
        ListSlave.Add(CByte(TBI.Text))
        ListSlave.Add(CByte(&H0))
        Call Chiamata(170, "")

EndSub:
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        VarGlobal.NoClose = False
    End Sub

#End Region

End Class
