' Polls the slave devices listed in the DGV_Ind grid and colours each row by how well its reply
' matches the stored data. It also wires parameter controls into the Cfg.MatPar matrix and sets
' their visibility and enabled state by user level. Each parameter control's tooltip text
' "row.column" (for example "01.13") serves as its key: GetDimMatPar sizes the matrix from it,
' SetInitPar fills cells and attaches handlers, and SetEnabParByValue and SetVisEnab then act on
' those cells. The Enabled and Visible handlers mirror a control's state onto the plain labels
' stored in its matrix cell.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

#Region "VARIE"

    ''' <summary>
    ''' Queries every grid row whose stored slave type is 8 or 10, one at a time. All buttons are
    ''' disabled up front and re-enabled at FINE, which both the normal path and the
    ''' communication-failure path reach.
    ''' </summary>
    Private Sub B_LeggiGenerale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LeggiGenerale.Click
        ' Returns before any control is disabled, so an unset master serial leaves the form
        ' untouched.
        If MATRICOLA_MASTER = Nothing Then Return

        If DGV_Ind.Rows.Count = 0 Then Exit Sub

        ' Raised for the whole poll and lowered again at FINE on every exit after this point.
        NoClose = True

        B_LeggiGenerale.Enabled = False
        GroupBox10.Enabled = False
        B_AggiornaDB.Enabled = False
        CursorON(True, QWE(69))

        Dim i As Integer
        DGV_Ind.ClearSelection()

        ' Resets colours and live-value columns first, so a row that gets no reply shows nothing
        ' left over from an earlier read.
        SetDGVColor(DGV_Ind, Color.White)
        ClearDGVColumn(DGV_Ind, "Stato")
        ClearDGVColumn(DGV_Ind, "StatoBruciatore")
        ClearDGVColumn(DGV_Ind, "PressioneSet")
        ClearDGVColumn(DGV_Ind, "PressioneAttuale")
        ClearDGVColumn(DGV_Ind, "PotenzaBruciatore")
        ClearDGVColumn(DGV_Ind, "Allarmi")

        ' The loop index is 1-based while grid indices are 0-based, hence every "i - 1".
        For i = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("TipoSlaveDB", i - 1).Value = 8 OrElse DGV_Ind.Item("TipoSlaveDB", i - 1).Value = 10 Then
                ' The request payload is the value IndV_L1 followed by the row's IndSlave2 value.
                DatiTX.Add(IndV_L1)
                DatiTX.Add(DGV_Ind.Item("IndSlave2", i - 1).Value)
                If SendCommand(0, 37, False, False) Then
                    Dim VettRX() As Byte = DatiRX(0) 'DATI EEP
                    ' A two-byte reply marks the row red, and its other cells are left unchanged.
                    If VettRX.Length = 2 Then
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.Red)
                        Continue For
                    End If

                    ' Pads shorter replies to 71 bytes (indices 0 to 70), so every fixed offset
                    ' read below is in range and missing bytes read as zero.
                    If VettRX.Length < 71 Then ReDim Preserve VettRX(70)

                    ' Bit flags for mismatches: &H1 address, &H2 serial number, &H4 slave type.
                    ' Each flag later colours one cell orange.
                    Dim Errori As Byte = 0

                    Dim newRA_ADD As Byte = VettRX(0)
                    Const CAEM_VecReg = 1
                    Dim newRA_LOC As Byte = VettRX(CAEM_VecReg)
                    ' Byte 0 must equal IndV_L1 and byte 1 must equal the row's IndSlave2,
                    ' otherwise the address flag is set.
                    If newRA_ADD <> IndV_L1 OrElse newRA_LOC <> DGV_Ind.Item("IndSlave2", i - 1).Value Then '8
                        Errori = Errori Or &H1
                    End If
                    ' The serial number is the 7 bytes starting at index 2 (bytes 2 to 8).
                    Dim newMATR As String = VettByte_to_String(VettRX, CAEM_VecReg + 1, 7)
                    If newMATR <> DGV_Ind.Item("Matricola", i - 1).Value Then '9
                        Errori = Errori Or &H2
                    End If

                    Dim newTipoSlave As Byte = VettRX(9) 'Reg 10
                    If newTipoSlave <> DGV_Ind.Item("TipoSlaveDB", i - 1).Value Then
                        Errori = Errori Or &H4
                    End If

                    ' A row with no mismatch turns YellowGreen. The final loop relies on this
                    ' colour to tell fully matching rows apart.
                    If Errori = 0 Then
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.YellowGreen)
                    Else
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.Yellow)
                        If Errori And &H1 Then
                            DGV_Ind.Item("IndSlave2", i - 1).Style.BackColor = Color.Orange
                        End If
                        If Errori And &H2 Then
                            DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Orange
                        End If
                        If Errori And &H4 Then
                            ' A type mismatch colours the displayed TipoSlave cell, not the
                            ' TipoSlaveDB column that was compared.
                            DGV_Ind.Item("TipoSlave", i - 1).Style.BackColor = Color.Orange
                        End If
                    End If

                    ' The branch depends on the type byte in the reply, not on the stored type. A
                    ' reply reporting another type fills no live values.
                    If newTipoSlave = 8 Then
                        Dim L1_STAT As String = ""
                        ' In byte 10, bits 0-1 give the mode and bit 2 gives the burner state. For
                        ' example, 6 (binary 110) gives mode 2, "SMART", and burner "ON".
                        Dim newSTATO As Byte = VettRX(10) And &H3
                        Select Case newSTATO
                            Case 0
                                L1_STAT = "MAN"
                            Case 1
                                L1_STAT = "AUTO"
                            Case 2
                                L1_STAT = "SMART"
                            Case 3
                                L1_STAT = "CASCADE"
                        End Select
                        DGV_Ind.Item("Stato", i - 1).Value = L1_STAT
                        Dim BurnerData As String = ""
                        If VettRX(10) And &H4 Then
                            BurnerData = "ON" 'ON
                        Else
                            BurnerData = "OFF" 'OFF
                        End If
                        DGV_Ind.Item("StatoBruciatore", i - 1).Value = BurnerData


                        ' Firmware text comes from bytes 11 and 12. When byte 58 is non-zero, " T"
                        ' and that number are appended, e.g. byte 58 = 3 gives " T3".
                        Dim revFW_L1con As String = FW_to_string(VettRX(11), VettRX(12)) 'FW

                        If VettRX(58) > 0 Then
                            revFW_L1con = revFW_L1con & " T" & VettRX(58)
                        End If
                        DGV_Ind.Item("FW", i - 1).Value = revFW_L1con

                        Dim PresSetPointStr As String = Format((VettRX(13) + (VettRX(14) * 256)) / 10, "0.0")
                        DGV_Ind.Item("PressioneSet", i - 1).Value = PresSetPointStr

                        Dim Press_Str As String = Format((VettRX(15) + (VettRX(16) * 256)) / 10, "0.0")
                        DGV_Ind.Item("PressioneAttuale", i - 1).Value = Press_Str

                        Dim potenzaStr As String = Format((VettRX(17) + (VettRX(18) * 256)) / 10, "0.0")
                        DGV_Ind.Item("PotenzaBruciatore", i - 1).Value = potenzaStr

                        ' The location text is 30 bytes starting at index 19 (bytes 19 to 48).
                        DGV_Ind.Item("Locazione", i - 1).Value = VettByte_to_String(VettRX, 19, 30) 'LOC

                        ' And binds tighter than OrElse, so alarms are decoded when
                        ' CostantiCheck.Livello is 1 or bit 0 of byte 61 is set. Otherwise the
                        ' cell shows the SecurityLock image.
                        If CostantiCheck.Livello = 1 OrElse VettRX(61) And &H1 Then
                            ' Packs 12 bytes as 56-57, 59-60, 63-70. The first 8 form ALARMI and
                            ' the last 4 (bytes 67-70) form ALARMI_IO, read by BitConverter in the
                            ' machine's byte order.
                            Dim StudyCost As Byte() = New Byte(11) {}
                            Array.ConstrainedCopy(VettRX, 56, StudyCost, 0, 2)
                            Array.ConstrainedCopy(VettRX, 59, StudyCost, 2, 2)
                            Array.ConstrainedCopy(VettRX, 63, StudyCost, 4, 8)
                            Dim ALARMI As UInt64 = BitConverter.ToUInt64(StudyCost, 0)
                            Dim ALARMI_IO As UInt32 = BitConverter.ToUInt32(StudyCost, 8)

                            If ALARMI = 0 AndAlso ALARMI_IO = 0 Then
                                DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.SI
                                DGV_Ind.Item("Allarmi", i - 1).ToolTipText = ""
                            Else
                                DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.AlarmFound
                                ' Main alarm text comes from GetAlmString. I/O alarm text is
                                ' appended to it below.
                                If ALARMI > 0 Then
                                    DGV_Ind.Item("Allarmi", i - 1).ToolTipText = GetAlmString(ALARMI, newTipoSlave, True, False)
                                End If
                                If ALARMI_IO > 0 Then
                                    Dim ALMIO_STR As String = ""
                                    ' A leading line break is added only when main alarm text
                                    ' already exists, so the two parts appear on separate lines.
                                    If DGV_Ind.Item("Allarmi", i - 1).ToolTipText <> "" Then ALMIO_STR = vbNewLine
                                    ' For each set bit r of ALARMI_IO, adds text QWE(964 + r),
                                    ' skipping entries with empty text.
                                    For r As Integer = 0 To 31
                                        If ALARMI_IO And Math.Pow(2, r) Then
                                            If QWE(960 + 4 + r) <> "" Then
                                                ALMIO_STR = ALMIO_STR & QWE(960 + 4 + r) & vbNewLine
                                            End If
                                        End If
                                    Next
                                    ' Cuts at the last line break, dropping the trailing one. If
                                    ' only the leading break was added, the string becomes empty
                                    ' and nothing is appended.
                                    If ALMIO_STR.Contains(vbNewLine) Then ALMIO_STR = ALMIO_STR.Remove(ALMIO_STR.LastIndexOf(vbNewLine))
                                    If ALMIO_STR <> "" Then
                                        With DGV_Ind.Item("Allarmi", i - 1)
                                            .ToolTipText = .ToolTipText & ALMIO_STR
                                        End With
                                    End If
                                End If
                            End If
                        Else
                            DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.SecurityLock
                        End If

                        'ED VERIFICA CHE IL SUO FW LO PERMETTA
                        If VettRX(62) > 0 AndAlso CheckRevFw598(revFW_L1con) Then
                            If Not (DGV_Ind.Item("TipoSlave", i - 1).Value.Contains("[")) Then
                                Dim TrattC As String = " [" & VettRX(62) & "]"
                                With DGV_Ind.Item("TipoSlave", i - 1)
                                    .Value = .Value & TrattC
                                End With
                            End If
                        Else
                            ' Otherwise removes a tag left by an earlier poll, cutting the text
                            ' back to just before " [".
                            If (DGV_Ind.Item("TipoSlave", i - 1).Value.Contains("[")) Then
                                DGV_Ind.Item("TipoSlave", i - 1).Value = DGV_Ind.Item("TipoSlave", i - 1).Value.ToString.Substring(0, DGV_Ind.Item("TipoSlave", i - 1).Value.ToString.IndexOf(" ["))
                            End If
                        End If

                        ' For the slave whose address byte is 0, location and firmware are also
                        ' copied into Cfg and shown in TB_LOC and L_FWB.
                        If newRA_LOC = 0 Then
                            Cfg.Locazione = DGV_Ind.Item("Locazione", i - 1).Value
                            TB_LOC.Text = DGV_Ind.Item("Locazione", i - 1).Value
                            Cfg.RevFW = revFW_L1con
                            L_FWB.Text = revFW_L1con
                        End If
                    ElseIf newTipoSlave = 10 Then
                        Dim revFW_L1acs As String = FW_to_string(VettRX(11), VettRX(12)) 'FW
                        If VettRX(58) > 0 Then
                            revFW_L1acs = revFW_L1acs & " T" & VettRX(58)
                        End If
                        DGV_Ind.Item("FW", i - 1).Value = revFW_L1acs
                    End If
                Else
                    ' On a failed command, the remaining rows are skipped and the jump to FINE
                    ' bypasses the database update and the flash below. The buttons are still
                    ' re-enabled.
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(70)) 'NON MI RISULTA CONNESSO
                    RefreshDGV()
                    GoTo FINE
                End If
            End If
        Next
        ' Writes the TabSlave table of this form's dataset back through the adapter held by Form1,
        ' once per successful poll.
        Form1.TabSlaveTableAdapter.Update(Me.DatabaseDataSet.TabSlave)

        CursorOFF(True, True)

        Wait(1)

        'alla fine
        FlashBorderInt(TP_Ind, "Lime", 10, 0.5D) 'come asterisco
        ' Rows whose IndSlave2 cell is still YellowGreen (full match) go back to white. Red,
        ' yellow and orange rows stay highlighted as a result.
        For i = 1 To DGV_Ind.Rows.Count 'mantiene visibili solo quelli precedentemente evidenziati
            If DGV_Ind.Item("IndSlave2", i - 1).Style.BackColor = Color.YellowGreen Then
                SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.White)
            End If
        Next

FINE:
        B_LeggiGenerale.Enabled = True
        GroupBox10.Enabled = True
        B_AggiornaDB.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Selection is cleared on every change, so a selected row's highlight never hides the status
    ''' colours.
    ''' </summary>
    Private Sub DGV_Ind_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_Ind.SelectionChanged
        DGV_Ind.ClearSelection()
    End Sub

#End Region

#Region "MATRICI"

#Region "DIMENSIONI PAR"
    'Trova le Dim.Max delle Matrici

    Private Sub GetDimMatPar(ByRef C As Control)
        ' Children of NumericUpDownT and LabelT controls are not searched, because only the Else
        ' branch recurses.
        If TypeOf (C) Is NumericUpDownT OrElse TypeOf (C) Is LabelT Then
            Dim TT As String = ToolTipPar.GetToolTip(C)

            If TT <> "" Then
                Dim V() As String
                V = Split(TT, ".")
                If V(0) > MaxB Then MaxB = V(0)
                If V(1) > MaxP Then MaxP = V(1)
            End If
        Else
            If C.HasChildren Then
                Dim CX As Control
                For Each CX In C.Controls()
                    GetDimMatPar(CX)
                Next
            End If
        End If
    End Sub

#End Region

#Region "POPOLA MATRICI"

    'Popola Ogni Par

    Private Sub SetInitPar(ByRef C As Control)
        If TypeOf (C) Is NumericUpDownT Then
            Dim TT As String = ToolTipPar.GetToolTip(C)

            If TT <> "" Then
                ' These handlers are attached only to controls that have a key, because each of
                ' them splits the tooltip into two parts.
                AddHandler DirectCast(C, NumericUpDownT).ValueChanged, AddressOf Me.NumericUpDownT_ValueChanged 'Aggiunge logica se Master
                AddHandler DirectCast(C, NumericUpDownT).EnabledChanged, AddressOf Me.NumericUpDownT_EnabledChanged
                AddHandler DirectCast(C, NumericUpDownT).VisibleChanged, AddressOf Me.NumericUpDownT_VisibleChanged
                AddHandler DirectCast(C, NumericUpDownT).LostFocus, AddressOf Me.NumericUpDownT_LostFocus
                Dim V() As String
                V = Split(TT, ".")
                Cfg.MatPar(V(0), V(1)).NUDT = DirectCast(C, NumericUpDownT)
                ' The cell keeps a reference to the control and a copy of its value at this
                ' moment. Later edits change only the control's own value.
                Cfg.MatPar(V(0), V(1)).Value = DirectCast(C, NumericUpDownT).Value
            End If

        ElseIf TypeOf (C) Is LabelT Then
            Dim TT As String = ToolTipPar.GetToolTip(C)

            If TT <> "" Then
                AddHandler DirectCast(C, LabelT).EnabledChanged, AddressOf Me.LabelT_EnabledChanged
                AddHandler DirectCast(C, LabelT).VisibleChanged, AddressOf Me.LabelT_VisibleChanged
                Dim V() As String
                V = Split(TT, ".")
                If Cfg.MatPar(V(0), V(1)).ListLblT Is Nothing Then Cfg.MatPar(V(0), V(1)).ListLblT = New List(Of LabelT)
                Cfg.MatPar(V(0), V(1)).ListLblT.Add(DirectCast(C, LabelT))
            End If

        ElseIf TypeOf (C) Is Label Then
            Dim TT As String = ToolTipPar.GetToolTip(C)

            If TT <> "" Then
                Dim V() As String
                V = Split(TT, ".")
                ' Plain labels carry no handlers. They are the lists that the Enabled and Visible
                ' handlers below update.
                If Cfg.MatPar(V(0), V(1)).listLbl Is Nothing Then Cfg.MatPar(V(0), V(1)).listLbl = New List(Of Label)
                Cfg.MatPar(V(0), V(1)).listLbl.Add(DirectCast(C, Label))
            End If

        Else
            If C.HasChildren Then
                Dim CX As Control
                For Each CX In C.Controls()
                    SetInitPar(CX)
                Next
            End If
        End If
    End Sub

#End Region

#Region "GESTIONE VISIBILITA'"
    ''' <summary>
    ''' Applies SetVisEnab to every NumericUpDownT and LabelT in the tree, recursing through other
    ''' containers.
    ''' </summary>
    Private Sub SetEnabParByLevel(ByRef C As Control)
        If TypeOf (C) Is NumericUpDownT Then
            SetVisEnab(C)
        ElseIf TypeOf (C) Is LabelT Then
            SetVisEnab(C)
        Else
            If C.HasChildren Then
                Dim CX As Control
                For Each CX In C.Controls()
                    SetEnabParByLevel(CX)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays ValueChanged for every filled cell in 1..MaxB by 1..MaxP, so unit-dependent controls
    ''' match the current values. It assumes GetDimMatPar and SetInitPar have already run.
    ''' </summary>
    Private Sub SetEnabParByValue()
        Dim i As Integer
        Dim j As Integer

        For i = 1 To MaxB 'RIGA
            For j = 1 To MaxP 'COLONNE
                If Not Cfg.MatPar(i, j).NUDT Is Nothing Then 'SE ESISTE-ACCEDE
                    NumericUpDownT_ValueChanged(Cfg.MatPar(i, j).NUDT, Nothing)
                End If
            Next
        Next
    End Sub


    ''' <summary>
    ''' When NumDataIDT is 173 or more, the state comes from the DataIDTable entry whose index in
    ''' DIDT_Idx matches the tooltip. Otherwise it comes from comparing the control's own Livello
    ''' with Form1.LivelloVapore.
    ''' </summary>
    Private Sub SetVisEnab(ByRef C As Control)
        If NumDataIDT >= 173 Then

            Dim i As Integer
            Dim Livello As Integer = Form1.LivelloVapore

            Dim Visibile As Boolean = True
            Dim ISLBLT = TypeOf (C) Is LabelT

            Dim ToolTipText As String = ToolTipPar.GetToolTip(C)

            ' Keys starting with "13" keep whatever state they already have.
            If ToolTipText.StartsWith("13") Then
                Return
            End If

            If ToolTipText <> "" Then
                i = Array.IndexOf(DIDT_Idx, ToolTipText)
                ' A key not found in DIDT_Idx leaves the control unchanged.
                If i >= 0 Then
                    Dim tdt As TipoDataIDTable = DataIDTable(i)
                    ' Under VisLivello, "read-only" means a LabelT is enabled and a NumericUpDownT
                    ' is disabled. 1 is read-only at all levels, 2 enabled, 3 read-only only at
                    ' level 3, 4 hidden at level 3 and otherwise read-only. 0 and unknown codes
                    ' hide the control.
                    Select Case tdt.VisLivello
                        Case 0
                            Visibile = False
                        Case 1
                            If ISLBLT Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        Case 2
                            C.Enabled = True
                        Case 3
                            If Livello = 3 Then
                                If ISLBLT Then
                                    C.Enabled = True
                                Else
                                    C.Enabled = False
                                End If
                            Else
                                C.Enabled = True
                            End If
                        Case 4 'TRUE per 1 2 
                            If Livello = 3 Then
                                Visibile = False
                            Else
                                If ISLBLT Then
                                    C.Enabled = True
                                Else
                                    C.Enabled = False
                                End If
                            End If
                        ' Level 1 enables the control, level 2 makes it read-only, level 3 hides
                        ' it. Any other level leaves it as it was.
                        Case 5
                            If Livello = 1 Then
                                C.Enabled = True
                            ElseIf Livello = 2 Then
                                If ISLBLT Then
                                    C.Enabled = True
                                Else
                                    C.Enabled = False
                                End If
                            ElseIf Livello = 3 Then
                                Visibile = False
                            End If
                        Case 6
                            If Livello = 3 Then
                                Visibile = False
                            Else
                                C.Enabled = True
                            End If
                        Case 7
                            If Livello = 1 Then
                                If ISLBLT Then
                                    C.Enabled = True
                                Else
                                    C.Enabled = False
                                End If
                            Else
                                ' Visibility is set here directly rather than through Visibile, so
                                ' the label resync block below does not run for this case.
                                C.Visible = False
                            End If
                        Case 8
                            If Livello = 1 Then C.Enabled = True Else Visibile = False


                        Case 9
                            If Livello = 1 Then
                                C.Enabled = True
                            ElseIf ISLBLT Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If

                        Case Else
                            Visibile = False
                    End Select
                    ' If the control is already hidden, setting Visible to False raises no
                    ' VisibleChanged event. The handler is called by hand so the plain labels in
                    ' its cell are hidden too.
                    If Not Visibile Then
                        If Not C.Visible Then
                            If ISLBLT Then LabelT_VisibleChanged(C, Nothing) Else NumericUpDownT_VisibleChanged(C, Nothing)
                        End If
                        C.Visible = False
                    End If
                End If
            End If
        Else
            If TypeOf (C) Is NumericUpDownT Then
                Dim TT As String = ToolTipPar.GetToolTip(C)
                If TT <> "" Then
                    ' A control is enabled while the user level number is at most its own Livello.
                    ' For example, LivelloVapore 2 with Livello 1 disables it.
                    C.Enabled = Form1.LivelloVapore <= (DirectCast(C, NumericUpDownT).Livello)
                End If


            ElseIf TypeOf (C) Is LabelT Then 'SERVE OLTRE
                Dim TT As String = ToolTipPar.GetToolTip(C)
                If TT <> "" Then

                    C.Enabled = Form1.LivelloVapore <= DirectCast(C, LabelT).Livello

                End If
            Else
                If C.HasChildren Then
                    Dim CX As Control
                    For Each CX In C.Controls()
                        ' Recurses through SetEnabParByLevel, which passes only NumericUpDownT and
                        ' LabelT controls back into this method.
                        SetEnabParByLevel(CX)
                    Next
                End If
            End If
        End If
    End Sub

#End Region

#End Region

#Region "VISUALIZZAZIONE MODIFICA PAR"

    ''' <summary>
    ''' Parameters whose value changes what other controls show: 01.13 the pressure unit, 07.11 the
    ''' conductivity unit.
    ''' </summary>
    Private Sub NumericUpDownT_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Called both by the event and by SetEnabParByValue, which passes Nothing for e. The
        ' handler never reads e.
        Select Case ToolTipPar.GetToolTip(sender)
            Case "01.13"
                Set_bar_PSI(sender.Value)
            Case "07.11"
                Set_uS_PPM(sender.Value)
        End Select
    End Sub

    Private Sub NumericUpDownT_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Mirrors the control's Enabled state onto every plain label in its matrix cell. A cell
        ' without labels is skipped.
        Dim Pos() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(Pos(0), Pos(1)).listLbl Is Nothing Then Exit Sub
        For I As Integer = 1 To Cfg.MatPar(Pos(0), Pos(1)).listLbl.Count
            Cfg.MatPar(Pos(0), Pos(1)).listLbl(I - 1).Enabled = sender.Enabled 'DaL1
        Next
    End Sub

    ''' <summary>
    ''' Mirrors visibility the same way. SetVisEnab calls it directly when hiding a control that is
    ''' already hidden.
    ''' </summary>
    Private Sub NumericUpDownT_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pos() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(Pos(0), Pos(1)).listLbl Is Nothing Then Exit Sub
        For I As Integer = 1 To Cfg.MatPar(Pos(0), Pos(1)).listLbl.Count
            Cfg.MatPar(Pos(0), Pos(1)).listLbl(I - 1).Visible = sender.Visible  'DaL1
        Next
    End Sub

    ''' <summary>
    ''' Restores the text from Value when the box is left empty, so the shown text never stays
    ''' blank.
    ''' </summary>
    Private Sub NumericUpDownT_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.Text = "" Then
            sender.Text = sender.Value
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring as for NumericUpDownT, but driven by the LabelT's state. It uses the
    ''' plain-label list, not ListLblT.
    ''' </summary>
    Private Sub LabelT_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pos() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(Pos(0), Pos(1)).listLbl Is Nothing Then Exit Sub
        For I As Integer = 1 To Cfg.MatPar(Pos(0), Pos(1)).listLbl.Count
            Cfg.MatPar(Pos(0), Pos(1)).listLbl(I - 1).Enabled = sender.Enabled 'DaL1
        Next
    End Sub

    ''' <summary>
    ''' Also called directly from SetVisEnab with e set to Nothing.
    ''' </summary>
    Private Sub LabelT_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pos() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(Pos(0), Pos(1)).listLbl Is Nothing Then Exit Sub
        For I As Integer = 1 To Cfg.MatPar(Pos(0), Pos(1)).listLbl.Count
            Cfg.MatPar(Pos(0), Pos(1)).listLbl(I - 1).Visible = sender.Visible  'DaL1
        Next
    End Sub
#End Region

End Class
