' Reads and writes a board's 168-byte ProgrammiOrari buffer and its configuration through
' request/response exchanges, and controls when the configuration fields can be edited. Each
' exchange fills DatiTX (LoadString, then an address byte, then a payload) before SendCommand, and
' the reply is read from DatiRX(0). ProgrammiOrari is shared: the read handler fills it from the
' board, LoadProgramsFromForm rebuilds it from the panels, and SendProgramsToBoard transmits it,
' with bytes 84–167 moved only while GB_Zona2 is visible. InModifica and NoControl gate the
' validation handlers, and NoClose plus EnableButtons bracket every exchange so the form stays
' locked while it runs.
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by two buttons, whose AccessibleDescription gives the request base: with "0" the
    ''' requests carry 1 and 2, with "2" they carry 3 and 4. Each exit path, including the failure
    ''' returns, clears NoClose and restores the same button pattern.
    ''' </summary>
    Private Sub ButtonKPO_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKPO_L.Click, ButtonKL_L.Click

        NoClose = True

        EnableButtons(False, False, False, False, False, False, False, False, False, False)

        CursorON(True, QWE(260))

        ' salva comando nel buffer di trasmissione:
        LoadString(MATRICOLA_MASTER, 7)
        ' On a direct connection the address byte is 0; otherwise it is the configured slave
        ' index.
        If CONN_DIR Then
            DatiTX.Add(0)    ' MODIFICA_14
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(0)
        ' The description string is converted to a number late-bound before the addition, so it
        ' must hold a number.
        DatiTX.Add(CByte(1 + sender.accessibledescription))

        If SendCommand(0, 43, False, False) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(261))
            EnableButtons(True, False, False, True, True, True, True, True, True, True)
            NoClose = False
            Exit Sub
        End If

        ' Only the first 84 bytes of the reply are used; they become programs 1–7 (bytes 0–83).
        Dim buffer() As Byte = GetBuffer(DatiRX(0), 84)

        Array.ConstrainedCopy(buffer, 0, ProgrammiOrari, 0, 84)

        ' The second request goes out only when zone 2 is shown. Its 84 bytes fill offsets 84–167,
        ' the rows that LabelCP8 and P8–P14 display.
        If GB_Zona2.Visible = True Then
            ' salva comando nel buffer di trasmissione:
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(0)    ' MODIFICA_14
            Else
                DatiTX.Add(Cfg.IndSlave)
            End If
            DatiTX.Add(0)
            DatiTX.Add(CByte(2 + sender.accessibledescription))
            If SendCommand(0, 43, False, False) = False Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(261))
                EnableButtons(True, False, False, True, True, True, True, True, True, True)
                NoClose = False
                Exit Sub
            End If
            buffer = GetBuffer(DatiRX(0), 84)
            Array.ConstrainedCopy(buffer, 0, ProgrammiOrari, 84, 84)
        End If

        ' The panels are redrawn only after both halves are in ProgrammiOrari, so a failed second
        ' read leaves the display unchanged.
        ProgramsView()

        CursorOFF(True, True)
        FlashProgOr(Panel2, LabelCP8.Visible)

        ListSlave.Add(Cfg.IndSlave)
        ListSlave.Add(0)
        Chiamata(230, "")

        EnableButtons(True, False, False, True, True, True, True, True, True, True)

        NoClose = False

    End Sub

    Private Sub LoadProgramsFromForm()

        ' One row per program (14) and one cell per slot (48). Each cell counts red labels and
        ' must stay within 0–3 to fit in two bits when packed below.
        Dim TempArray(13, 47) As Byte
        Dim count As Byte
        Dim Var As Object
        Dim AD, IND As Byte
        Dim PannPO As Panel
        Dim lbl As Label
        Dim i, j As Integer

        For Each Var In Panel2.Controls
            If TypeOf Var Is Panel Then
                ' Only panels highlighted LightGreen are read. Rows of other panels stay zero in
                ' TempArray and therefore in ProgrammiOrari.
                If CType(Var.BackColor, Color) = Color.LightGreen Then
                    ' viene evidenziato il programma modificato
                    IND = CByte(Var.Name.Substring(1))
                    For Each PannPO In Var.Controls
                        ' The slot number is the two characters at index 4 of the inner panel
                        ' name, so "xxxx07" gives column index 6.
                        AD = CByte(PannPO.Name.Substring(4, 2))
                        For Each lbl In PannPO.Controls
                            If lbl.BackColor = Color.Red Then TempArray(IND - 1, AD - 1) += 1
                        Next
                    Next
                End If
            End If
        Next

        ' REPORT DI PO IN Decimale A ProgrammiOrari
        count = 0
        ' Four consecutive slots pack into one byte, with the first slot in the lowest two bits.
        ' For example, counts 1, 0, 2, 3 give 1 + 0 + 32 + 192 = 225. Fourteen rows of 12 bytes
        ' fill all 168 bytes.
        For i = 0 To 13
            For j = 0 To 47 Step 4
                ProgrammiOrari(count) = CByte(TempArray(i, j) + TempArray(i, j + 1) * 4 + TempArray(i, j + 2) * 16 + TempArray(i, j + 3) * 64)
                count += 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Writing mirrors reading: command 42 with the request number and 84 payload bytes. It returns
    ''' False at the first failed send, so the second half is not attempted once the first fails.
    ''' </summary>
    Private Function SendProgramsToBoard(ByVal AddrSl As Byte, ByVal AD As Byte) As Boolean

        ' salva comando nel buffer di trasmissione:
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)    ' MODIFICA_14
        Else
            DatiTX.Add(AddrSl)
        End If
        DatiTX.Add(0)
        DatiTX.Add(1 + AD)
        For x As Integer = 0 To 83
            DatiTX.Add(ProgrammiOrari(x))
        Next
        ' The first half, bytes 0–83, is always sent.
        If SendCommand(0, 42, False, False) = False Then Return False

        ' The second half, bytes 84–167, is sent only while zone 2 is visible, matching the read
        ' path.
        If GB_Zona2.Visible = True Then
            ' salva comando nel buffer di trasmissione:
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(0)    ' MODIFICA_14
            Else
                DatiTX.Add(AddrSl)
            End If
            DatiTX.Add(0)
            DatiTX.Add(2 + AD)
            For x As Integer = 84 To 167
                DatiTX.Add(ProgrammiOrari(x))
            Next
            If SendCommand(0, 42, False, False) = False Then Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' The buffer is rebuilt from the panels before sending, so any unsaved panel edits are what
    ''' reaches the board. The AccessibleDescription is converted to the Byte parameter AD.
    ''' </summary>
    Private Sub ButtonKPO_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKPO_I.Click, ButtonKL_I.Click

        NoClose = True

        EnableButtons(False, False, False, False, False, False, False, False, False, False)

        CursorON(True, QWE(262))

        LoadProgramsFromForm()

        If SendProgramsToBoard(Cfg.IndSlave, sender.accessibledescription) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(263))
        Else

            ListSlave.Add(Cfg.IndSlave)
            ListSlave.Add(0)

            CursorOFF(True, True)
            FlashProgOr(Panel2, LabelCP8.Visible)

            ' Any exception from the slave count query, the prompt or the fill is swallowed, and
            ' control continues to the DB_Exist step.
            Try
                If CONN_DIR = False Then
                    Dim x As Integer = 1
                    ' The prompt appears only when more than one slave of this kind exists, and
                    ' never on a direct connection.
                    If Form1.TabSlaveTableAdapter.GetNumSlaveTipoK() > x Then
                        If MsgBox(QWE(255), MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Form1.TabSlaveBririzoTableAdapter.FillTipoK(DatabaseDataSet.TabSlaveBririzo, Cfg.IndSlave)
                            ButtonI_Ks.AccessibleDescription = sender.AccessibleDescription
                            GB_Param.Visible = False
                            P_SK.Visible = True
                            ' Returning here skips the final EnableButtons and the NoClose reset.
                            ' Buttons stay disabled and NoClose stays True while P_SK is shown,
                            ' and ButtonI_Ks keeps the sender's description.
                            Exit Sub
                        End If
                    End If
                End If
            Catch
            End Try

            If DB_Exist = True Then
                Chiamata(240, "")
            End If

        End If

        EnableButtons(True, False, False, True, True, True, True, True, True, True)

        NoClose = False

    End Sub

    Private Sub View2ndZone()

        Dim count As Integer = 0

        ' Zone 2 is hidden (count > 0) unless bits 8 and 16 of ImpostazioniClima are both set. For
        ' example, a value of 24 passes this test, while 8 alone hides the zone.
        If (Cfg.ImpostazioniClima And 8) = 0 OrElse (Cfg.ImpostazioniClima And 16) = 0 Then
            count += 1
        Else
            Select Case Cfg.TipoModulo
                ' Among these module types, code 623 always shows zone 2. Any other code shows it
                ' only when the connection is not direct, CodiceSchedaKronos is 0, and either
                ' FW_Kronos contains "e" or Matricola_eKronos is non-empty.
                Case 1, 2, 3, 5, 7, 12, 13, 14
                    If CodiceSchedaKronos <> 623 AndAlso (CONN_DIR = True OrElse CodiceSchedaKronos <> 0 OrElse (Cfg.FW_Kronos.Contains("e") = False AndAlso Cfg.Matricola_eKronos = "")) Then
                        count += 1
                    End If
                ' Module types not listed always hide zone 2.
                Case Else
                    count += 1
            End Select
        End If

        Dim visibility As Boolean = If(count = 0, True, False)

        GB_Zona2.Visible = visibility
        StatusStrip2.Visible = visibility

        Label181.Visible = visibility
        LabelCP8.Visible = visibility
        LabelCP9.Visible = visibility
        LabelCP10.Visible = visibility
        LabelCP11.Visible = visibility
        LabelCP12.Visible = visibility
        LabelCP13.Visible = visibility
        LabelCP14.Visible = visibility

        P8.Visible = visibility
        P9.Visible = visibility
        P10.Visible = visibility
        P11.Visible = visibility
        P12.Visible = visibility
        P13.Visible = visibility
        P14.Visible = visibility

    End Sub

    Private Sub DUD_PO_Inv_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_PO_Inv.SelectedItemChanged

        ' Outside edit mode the handler does nothing, so loading values into the control does not
        ' change enablement.
        If InModifica = False Then Exit Sub

        If DUD_PO_Inv.Text = "ON" Then
            NUD_LC_Inv.Enabled = True
            NUD_LR_Inv.Enabled = True

            CompatibilityControl(Nothing, Nothing)

        Else

            ' Switching OFF resets yellow warnings to white. Red fields keep their colour, so
            ' CheckValid still blocks saving because of them.
            NUD_LC_Inv.Enabled = False
            NUD_LR_Inv.Enabled = False

            If DUD_TA.BackColor = Color.Yellow Then DUD_TA.BackColor = Color.White
            If NUD_TC_Inv_Z1.BackColor = Color.Yellow Then NUD_TC_Inv_Z1.BackColor = Color.White
            If NUD_TR_Inv_Z1.BackColor = Color.Yellow Then NUD_TR_Inv_Z1.BackColor = Color.White
            If NUD_TC_Inv_Z2.BackColor = Color.Yellow Then NUD_TC_Inv_Z2.BackColor = Color.White
            If NUD_TR_Inv_Z2.BackColor = Color.Yellow Then NUD_TR_Inv_Z2.BackColor = Color.White

        End If

    End Sub

    Private Sub DUD_PO_Est_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_PO_Est.SelectedItemChanged

        ' Same guard as the other season: changes are ignored unless editing is active.
        If InModifica = False Then Exit Sub

        If DUD_PO_Est.Text = "ON" Then
            NUD_LC_Est.Enabled = True
            NUD_LR_Est.Enabled = True

            CompatibilityControl(Nothing, Nothing)

        Else

            NUD_LC_Est.Enabled = False
            NUD_LR_Est.Enabled = False

            ' Only yellow warnings are cleared when the limits are switched off.
            If NUD_TC_Est_Z1.BackColor = Color.Yellow Then NUD_TC_Est_Z1.BackColor = Color.White
            If NUD_TR_Est_Z1.BackColor = Color.Yellow Then NUD_TR_Est_Z1.BackColor = Color.White
            If NUD_TC_Est_Z2.BackColor = Color.Yellow Then NUD_TC_Est_Z2.BackColor = Color.White
            If NUD_TR_Est_Z2.BackColor = Color.Yellow Then NUD_TR_Est_Z2.BackColor = Color.White

        End If

    End Sub

    Private Sub CompatibilityControl(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_TC_Est_Z1.ValueChanged, NUD_TC_Inv_Z1.ValueChanged, NUD_TR_Est_Z1.ValueChanged, NUD_TR_Inv_Z1.ValueChanged, NUD_TC_Est_Z2.ValueChanged, NUD_TC_Inv_Z2.ValueChanged, NUD_TR_Est_Z2.ValueChanged, NUD_TR_Inv_Z2.ValueChanged, NUD_TM_Z1.ValueChanged, NUD_TM_Z2.ValueChanged, NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged

        ' NoControl suppresses validation, for example while values are being loaded.
        If NoControl = True Then Exit Sub

        ' A target above its limit is flagged yellow. For example, NUD_LC_Inv 22 with
        ' NUD_TC_Inv_Z1 24 turns the zone 1 field yellow. A field already red, or one whose limit
        ' is red, is left untouched.
        If DUD_PO_Inv.Text = "ON" Then
            If NUD_LC_Inv.BackColor <> Color.Red Then
                If NUD_TC_Inv_Z1.BackColor <> Color.Red Then
                    If NUD_TC_Inv_Z1.Value > NUD_LC_Inv.Value Then
                        NUD_TC_Inv_Z1.BackColor = Color.Yellow
                    Else
                        NUD_TC_Inv_Z1.BackColor = Color.White
                    End If
                End If
                If NUD_TC_Inv_Z2.BackColor <> Color.Red Then
                    If NUD_TC_Inv_Z2.Value > NUD_LC_Inv.Value Then
                        NUD_TC_Inv_Z2.BackColor = Color.Yellow
                    Else
                        NUD_TC_Inv_Z2.BackColor = Color.White
                    End If
                End If
            End If
            If NUD_LR_Inv.BackColor <> Color.Red Then
                If NUD_TR_Inv_Z1.BackColor <> Color.Red Then
                    If NUD_TR_Inv_Z1.Value > NUD_LR_Inv.Value Then
                        NUD_TR_Inv_Z1.BackColor = Color.Yellow
                    Else
                        NUD_TR_Inv_Z1.BackColor = Color.White
                    End If
                End If
                If NUD_TR_Inv_Z2.BackColor <> Color.Red Then
                    If NUD_TR_Inv_Z2.Value > NUD_LR_Inv.Value Then
                        NUD_TR_Inv_Z2.BackColor = Color.Yellow
                    Else
                        NUD_TR_Inv_Z2.BackColor = Color.White
                    End If
                End If
            End If
        End If

        ' Here the check is reversed: a target below the limit is flagged. For example, NUD_LC_Est
        ' 26 with NUD_TC_Est_Z1 24 turns yellow.
        If DUD_PO_Est.Text = "ON" Then
            If NUD_LC_Est.BackColor <> Color.Red Then
                If NUD_TC_Est_Z1.BackColor <> Color.Red Then
                    If NUD_TC_Est_Z1.Value < NUD_LC_Est.Value Then
                        NUD_TC_Est_Z1.BackColor = Color.Yellow
                    Else
                        NUD_TC_Est_Z1.BackColor = Color.White
                    End If
                End If
                If NUD_TC_Est_Z2.BackColor <> Color.Red Then
                    If NUD_TC_Est_Z2.Value < NUD_LC_Est.Value Then
                        NUD_TC_Est_Z2.BackColor = Color.Yellow
                    Else
                        NUD_TC_Est_Z2.BackColor = Color.White
                    End If
                End If
            End If
            If NUD_LR_Est.BackColor <> Color.Red Then
                If NUD_TR_Est_Z1.BackColor <> Color.Red Then
                    If NUD_TR_Est_Z1.Value < NUD_LR_Est.Value Then
                        NUD_TR_Est_Z1.BackColor = Color.Yellow
                    Else
                        NUD_TR_Est_Z1.BackColor = Color.White
                    End If
                End If
                If NUD_TR_Est_Z2.BackColor <> Color.Red Then
                    If NUD_TR_Est_Z2.Value < NUD_LR_Est.Value Then
                        NUD_TR_Est_Z2.BackColor = Color.Yellow
                    Else
                        NUD_TR_Est_Z2.BackColor = Color.White
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every non-Label child of the three group boxes is switched, including hidden ones, through a
    ''' late-bound Enabled assignment.
    ''' </summary>
    Private Sub EnableKronos(Optional ByVal Val As Boolean = True)

        For Each ctrl In GB_Generale.Controls
            If TypeOf ctrl Is Label Then Continue For
            ctrl.enabled = Val
        Next

        For Each ctrl In GB_Zona1.Controls
            If TypeOf ctrl Is Label Then Continue For
            ctrl.enabled = Val
        Next

        For Each ctrl In GB_Zona2.Controls
            If TypeOf ctrl Is Label Then Continue For
            ctrl.enabled = Val
        Next

    End Sub

    ''' <summary>
    ''' Any NumericUpDown or DomainUpDown whose BackColor is not white, whether yellow or red,
    ''' blocks saving. Controls in a hidden group box, such as zone 2 when it is not shown, are not
    ''' checked.
    ''' </summary>
    Private Function CheckValid() As Boolean

        Dim aaa As New Collection
        aaa.Add(GB_Generale)
        aaa.Add(GB_Zona1)
        aaa.Add(GB_Zona2)

        For Each ctrlGB In aaa

            If ctrlGB.Visible = True Then

                For Each ctrl In ctrlGB.Controls
                    If TypeOf ctrl Is NumericUpDown OrElse TypeOf ctrl Is DomainUpDown Then
                        If CType(ctrl.backcolor, Color) <> Color.White Then
                            Return False
                        End If
                    End If
                Next

            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' InModifica must be set before the two handler calls, because their guard would otherwise
    ''' exit. Those calls apply the enable state and warnings that match the current ON/OFF
    ''' selections.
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

        ' Cancel does no validation. It calls SendCfgKronosTo with target "FORM" and locks the
        ' fields, while the save path instead reads the configuration from "FORM".
        SendCfgKronosTo("FORM", 0, 63)

        EnableKronos(False)

        InModifica = False

    End Sub

    Private Sub ButtonKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKS.Click

        ' When validation fails, edit mode and the edit buttons stay as they were, so the user can
        ' correct the highlighted fields.
        If CheckValid() = False Then
            Exit Sub
        End If

        EnableButtons(True, False, False, True, True, True, True, True, True, True)

        LoadCfgKronosFrom("FORM")

        If DB_Exist = True Then
            ' The configuration is written to the database only when one exists. There is no board
            ' exchange on this path.
            SendCfgKronosTo("DB", 0, 63)
        End If

        EnableKronos(False)

        InModifica = False

    End Sub

    ''' <summary>
    ''' Command 54 carries only the header and the address byte. The wait cursor is shown only
    ''' around the send itself.
    ''' </summary>
    Private Sub ButtonKL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKL.Click

        Dim ret As Boolean
        Dim c As Collection

        NoClose = True

        EnableButtons(False, False, False, False, False, False, False, False, False, False)

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If

        CursorON(True, QWE(29))
        ret = SendCommand(0, 54, False, False)
        CursorOFF(True, True)

        If ret = False Then
            ShowMsgBoxError(QWE(36))
            EnableButtons(True, False, False, True, True, True, True, True, True, True)
            NoClose = False
            Exit Sub
        End If

        If DB_Exist Then
            ' With a database, the first element of the reply, compared as a string with TBI.Text,
            ' must match. A mismatch aborts before anything is loaded, and the message shows the
            ' received value.
            Dim strp As String = DatiRX(0)(0)
            If strp <> TBI.Text Then
                MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                EnableButtons(True, False, False, True, True, True, True, True, True, True)
                NoClose = False
                Exit Sub
            Else
                LoadCfgKronosFrom("BOARD")
                SendCfgKronosTo("FORM", 0, 63)
                SendCfgKronosTo("DB", 0, 63)
            End If
        Else
            LoadCfgKronosFrom("BOARD")
            SendCfgKronosTo("FORM", 0, 63)
        End If

        c = New Collection
        For Each ctrlGB In TP3.Controls
            ' Only visible GroupBox children of TP3 are flashed, so a hidden zone 2 is skipped.
            If Not TypeOf ctrlGB Is GroupBox OrElse ctrlGB.visible = False Then Continue For
            c.Add(ctrlGB)
        Next
        FlashBorders(c, "Lime", 5, 0.5D)

        ' This path queues the slave number from TBI.Text, while the program handlers use
        ' Cfg.IndSlave. CByte requires TBI.Text to be numeric and within 0–255.
        ListSlave.Add(CByte(TBI.Text))
        ListSlave.Add(0)
        Chiamata(170, "")

        EnableButtons(True, False, False, True, True, True, True, True, True, True)

        NoClose = False

    End Sub

End Class
