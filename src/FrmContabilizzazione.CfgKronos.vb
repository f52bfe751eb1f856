' Moves the Kronos thermostat settings held in CfgKronos between three places: the first row of
' the DS_Row table, a 52-byte reply buffer or an outgoing DatiTX frame for the board, and the
' form's up-down controls. LoadCfgKronosFrom fills CfgKronos from one source, and SendCfgKronosTo
' writes CfgKronos to one destination. A sync runs as a load followed by a send. The board read
' and the board write use the same field order, so a loaded configuration can be sent back
' unchanged. ProgramsView unpacks the ProgrammiOrari bytes into a grid of two-bit codes and
' colours the matching labels inside the highlighted panels.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

#Region "CARICA IMPOSTAZIONI KRONOS"

    ''' <summary>
    ''' Source picks the origin ("DB", "BOARD" or "FORM"), and any other value leaves CfgKronos
    ''' untouched. The manual and antifreeze limits are forced to 0 in every branch.
    ''' </summary>
    Public Sub LoadCfgKronosFrom(ByVal Source As String)
        Dim DatiBoard() As Byte
        Dim TempAntigelo As Long
        Dim Impostazioni As Byte '8 bit

        Select Case Source
            Case "DB"
                ' An empty antifreeze field marks a row that was never saved. The form's current
                ' values are loaded and written to the row in this order, so that the row gets
                ' defaults before it is used.
                If DS_Row(0).K_TempAntigelo = "" Then
                    LoadCfgKronosFrom("FORM")
                    SendCfgKronosTo("DB")
                Else
                    CfgKronos.K_TempAntigelo = DS_Row(0).K_TempAntigelo
                    CfgKronos.K_LimiteComfort_Inv = DS_Row(0).K_LimiteComfort_Inv
                    CfgKronos.K_LimiteComfort_Est = DS_Row(0).K_LimiteComfort_Est
                    CfgKronos.K_LimiteRidotto_Inv = DS_Row(0).K_LimiteRidotto_Inv
                    CfgKronos.K_LimiteRidotto_Est = DS_Row(0).K_LimiteRidotto_Est
                    CfgKronos.K_LimiteManuale_Inv = 0 'non disponibile
                    CfgKronos.K_LimiteManuale_Est = 0
                    CfgKronos.K_LimiteAntigelo = 0
                    CfgKronos.KZ1_TempManuale = DS_Row(0).KZ1_TempManuale
                    CfgKronos.KZ1_TempComfort_Inv = DS_Row(0).KZ1_TempComfort_Inv
                    CfgKronos.KZ1_TempComfort_Est = DS_Row(0).KZ1_TempComfort_Est
                    CfgKronos.KZ1_TempRidotto_Inv = DS_Row(0).KZ1_TempRidotto_Inv
                    CfgKronos.KZ1_TempRidotto_Est = DS_Row(0).KZ1_TempRidotto_Est
                    CfgKronos.KZ1_OffsetSonda = DS_Row(0).KZ1_OffsetSonda
                    CfgKronos.KZ2_TempManuale = DS_Row(0).KZ2_TempManuale
                    CfgKronos.KZ2_TempComfort_Inv = DS_Row(0).KZ2_TempComfort_Inv
                    CfgKronos.KZ2_TempComfort_Est = DS_Row(0).KZ2_TempComfort_Est
                    CfgKronos.KZ2_TempRidotto_Inv = DS_Row(0).KZ2_TempRidotto_Inv
                    CfgKronos.KZ2_TempRidotto_Est = DS_Row(0).KZ2_TempRidotto_Est
                    CfgKronos.KZ2_OffsetSonda = DS_Row(0).KZ2_OffsetSonda
                    CfgKronos.KZ1_Impostazioni = DS_Row(0).KZ1_Impostazioni
                    CfgKronos.KZ2_Impostazioni = DS_Row(0).KZ2_Impostazioni
                    CfgKronos.K_AbilGen = DS_Row(0).K_AbilGen
                End If

            Case "BOARD"
                ' Reads 52 bytes of the first received reply. Most values are 16-bit little-endian
                ' words in tenths, so bytes 0xE1, 0x00 give 225 / 10 = 22.5.
                DatiBoard = GetBuffer(DatiRX(0), 52)
                CfgKronos.KZ1_Impostazioni = DatiBoard(9)
                CfgKronos.KZ1_TempManuale = (DatiBoard(10) + DatiBoard(11) * 256) / 10
                CfgKronos.KZ1_TempComfort_Inv = (DatiBoard(12) + DatiBoard(13) * 256) / 10
                CfgKronos.KZ1_TempRidotto_Inv = (DatiBoard(14) + DatiBoard(15) * 256) / 10
                ' The raw word is checked before scaling because 65535 (bytes 0xFF, 0xFF) means
                ' the antifreeze function is off. It is stored as the text "OFF" rather than
                ' 6553.5.
                TempAntigelo = DatiBoard(16) + DatiBoard(17) * 256
                If TempAntigelo = 65535 Then
                    CfgKronos.K_TempAntigelo = "OFF"
                Else
                    CfgKronos.K_TempAntigelo = Format((DatiBoard(16) + DatiBoard(17) * 256) / 10, "0.0")
                End If
                CfgKronos.KZ1_TempComfort_Est = (DatiBoard(18) + DatiBoard(19) * 256) / 10
                CfgKronos.KZ1_TempRidotto_Est = (DatiBoard(20) + DatiBoard(21) * 256) / 10
                CfgKronos.KZ2_Impostazioni = DatiBoard(22)
                CfgKronos.KZ2_TempManuale = (DatiBoard(23) + DatiBoard(24) * 256) / 10
                CfgKronos.KZ2_TempComfort_Inv = (DatiBoard(25) + DatiBoard(26) * 256) / 10
                CfgKronos.KZ2_TempRidotto_Inv = (DatiBoard(27) + DatiBoard(28) * 256) / 10
                CfgKronos.KZ2_TempComfort_Est = (DatiBoard(29) + DatiBoard(30) * 256) / 10
                CfgKronos.KZ2_TempRidotto_Est = (DatiBoard(31) + DatiBoard(32) * 256) / 10
                ' Offsets go through Complemento2_2Byte_Dec_NoErr, unlike the other fields, which
                ' are taken as unsigned words.
                CfgKronos.KZ1_OffsetSonda = Complemento2_2Byte_Dec_NoErr(DatiBoard(33), DatiBoard(34))
                CfgKronos.KZ2_OffsetSonda = Complemento2_2Byte_Dec_NoErr(DatiBoard(35), DatiBoard(36))
                CfgKronos.K_AbilGen = DatiBoard(37)
                ' Bytes 42-45 are skipped and the two unavailable limits are set to 0. The summer
                ' limits are read from bytes 46-49.
                CfgKronos.K_LimiteComfort_Inv = (DatiBoard(38) + DatiBoard(39) * 256) / 10
                CfgKronos.K_LimiteRidotto_Inv = (DatiBoard(40) + DatiBoard(41) * 256) / 10
                CfgKronos.K_LimiteManuale_Inv = 0 'non disponibile
                CfgKronos.K_LimiteAntigelo = 0
                CfgKronos.K_LimiteComfort_Est = (DatiBoard(46) + DatiBoard(47) * 256) / 10
                CfgKronos.K_LimiteRidotto_Est = (DatiBoard(48) + DatiBoard(49) * 256) / 10
                CfgKronos.K_LimiteManuale_Est = 0 'non disponibile

            Case "FORM"
                ' The antifreeze value is kept as the selector's text, so it holds either a number
                ' or "OFF".
                CfgKronos.K_TempAntigelo = DUD_TA.Text
                CfgKronos.K_LimiteComfort_Inv = NUD_LC_Inv.Value
                CfgKronos.K_LimiteComfort_Est = NUD_LC_Est.Value
                CfgKronos.K_LimiteRidotto_Inv = NUD_LR_Inv.Value
                CfgKronos.K_LimiteRidotto_Est = NUD_LR_Est.Value
                CfgKronos.K_LimiteManuale_Inv = 0 'non disponibile
                CfgKronos.K_LimiteManuale_Est = 0
                CfgKronos.K_LimiteAntigelo = 0
                CfgKronos.KZ1_TempManuale = NUD_TM_Z1.Value
                CfgKronos.KZ1_TempComfort_Inv = NUD_TC_Inv_Z1.Value
                CfgKronos.KZ1_TempComfort_Est = NUD_TC_Est_Z1.Value
                CfgKronos.KZ1_TempRidotto_Inv = NUD_TR_Inv_Z1.Value
                CfgKronos.KZ1_TempRidotto_Est = NUD_TR_Est_Z1.Value
                CfgKronos.KZ1_OffsetSonda = NUD_OS_Z1.Value
                CfgKronos.KZ2_TempManuale = NUD_TM_Z2.Value
                CfgKronos.KZ2_TempComfort_Inv = NUD_TC_Inv_Z2.Value
                CfgKronos.KZ2_TempComfort_Est = NUD_TC_Est_Z2.Value
                CfgKronos.KZ2_TempRidotto_Inv = NUD_TR_Inv_Z2.Value
                CfgKronos.KZ2_TempRidotto_Est = NUD_TR_Est_Z2.Value
                CfgKronos.KZ2_OffsetSonda = NUD_OS_Z2.Value

                ' Encodes the zone mode selector into bits 1-2. Index 0 gives 2 << 1 = 4, index 1
                ' gives 2, and index 2 gives 0.
                Impostazioni = (2 - DUDZ1.SelectedIndex) << 1
                ' Bit 4 (value 16) is set in zone 1's byte only, and only when the antifreeze text
                ' is numeric, meaning it is not "OFF". Index 0 with a numeric antifreeze gives 4
                ' Or 16 = 20.
                If IsNumeric(DUD_TA.Text) Then Impostazioni = Impostazioni Or (1 << 4)
                CfgKronos.KZ1_Impostazioni = Impostazioni
                Impostazioni = (2 - DUDZ2.SelectedIndex) << 1
                CfgKronos.KZ2_Impostazioni = Impostazioni

                ' K_AbilGen packs three ON/OFF selectors into bits 0, 1 and 2. All three ON gives
                ' 7.
                Impostazioni = 0
                If DUD_MV.Text = "ON" Then Impostazioni = Impostazioni Or (1 << 0)
                If DUD_PO_Inv.Text = "ON" Then Impostazioni = Impostazioni Or (1 << 1)
                If DUD_PO_Est.Text = "ON" Then Impostazioni = Impostazioni Or (1 << 2)
                CfgKronos.K_AbilGen = Impostazioni

        End Select
    End Sub

    ''' <summary>
    ''' Addr overrides the slave address when it is above 0. Selection is sent as the final word of
    ''' the board frame and defaults to &amp;H3F.
    ''' </summary>
    Public Sub SendCfgKronosTo(ByVal Destination As String, Optional ByVal Addr As Byte = 0, Optional ByVal Selection As Byte = &H3F)
        Select Case Destination
            Case "DB"
                Try
                    ' All fields are copied into the row before a single Update. Any exception in
                    ' the copy, save or refill ends in ErrorDB and skips the remaining steps.
                    DS_Row(0).K_TempAntigelo = CfgKronos.K_TempAntigelo
                    DS_Row(0).K_LimiteComfort_Inv = CfgKronos.K_LimiteComfort_Inv
                    DS_Row(0).K_LimiteComfort_Est = CfgKronos.K_LimiteComfort_Est
                    DS_Row(0).K_LimiteRidotto_Inv = CfgKronos.K_LimiteRidotto_Inv
                    DS_Row(0).K_LimiteRidotto_Est = CfgKronos.K_LimiteRidotto_Est
                    DS_Row(0).K_LimiteManuale_Inv = 0 'non disponibile
                    DS_Row(0).K_LimiteManuale_Est = 0
                    DS_Row(0).K_LimiteAntigelo = 0
                    DS_Row(0).KZ1_TempManuale = CfgKronos.KZ1_TempManuale
                    DS_Row(0).KZ1_TempComfort_Inv = CfgKronos.KZ1_TempComfort_Inv
                    DS_Row(0).KZ1_TempComfort_Est = CfgKronos.KZ1_TempComfort_Est
                    DS_Row(0).KZ1_TempRidotto_Inv = CfgKronos.KZ1_TempRidotto_Inv
                    DS_Row(0).KZ1_TempRidotto_Est = CfgKronos.KZ1_TempRidotto_Est
                    DS_Row(0).KZ1_OffsetSonda = CfgKronos.KZ1_OffsetSonda
                    DS_Row(0).KZ2_TempManuale = CfgKronos.KZ2_TempManuale
                    DS_Row(0).KZ2_TempComfort_Inv = CfgKronos.KZ2_TempComfort_Inv
                    DS_Row(0).KZ2_TempComfort_Est = CfgKronos.KZ2_TempComfort_Est
                    DS_Row(0).KZ2_TempRidotto_Inv = CfgKronos.KZ2_TempRidotto_Inv
                    DS_Row(0).KZ2_TempRidotto_Est = CfgKronos.KZ2_TempRidotto_Est
                    DS_Row(0).KZ2_OffsetSonda = CfgKronos.KZ2_OffsetSonda
                    DS_Row(0).KZ1_Impostazioni = CfgKronos.KZ1_Impostazioni
                    DS_Row(0).KZ2_Impostazioni = CfgKronos.KZ2_Impostazioni
                    DS_Row(0).K_AbilGen = CfgKronos.K_AbilGen
                    ' The row is saved first and the TabSlaveBririzo table is refilled afterwards,
                    ' so the form's dataset shows what was just stored.
                    My.Forms.Form1.TabSlaveBririzoTableAdapter.Update(DS_Row)
                    My.Forms.Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(My.Forms.Form1.DatabaseDataSet.TabSlaveBririzo)
                Catch ex As Exception
                    ErrorDB("")
                End Try

            Case "BOARD"
                ' The header is the master serial, then the target address, then a constant 1. The
                ' fields that follow appear in the same order as the offsets
                ' LoadCfgKronosFrom("BOARD") reads from byte 9 onward.
                LoadString(MATRICOLA_MASTER, 7)
                If Addr > 0 Then
                    DatiTX.Add(Addr)
                Else
                    DatiTX.Add(Cfg.IndSlave)
                End If
                DatiTX.Add(CByte(1))
                DatiTX.Add(CfgKronos.KZ1_Impostazioni)
                ' Values are multiplied by 10 into words of tenths, the reverse of the board read.
                ' 22.5 is sent as 225.
                LoadNumeric(CfgKronos.KZ1_TempManuale * 10, 2)
                LoadNumeric(CfgKronos.KZ1_TempComfort_Inv * 10, 2)
                LoadNumeric(CfgKronos.KZ1_TempRidotto_Inv * 10, 2)
                ' "OFF" is sent as the 65535 marker. Any other text is converted with CDec, so
                ' "5.0" goes out as 50.
                If CfgKronos.K_TempAntigelo = "OFF" Then
                    LoadNumeric(65535, 2)
                Else
                    LoadNumeric(CDec(CfgKronos.K_TempAntigelo) * 10, 2)
                End If
                LoadNumeric(CfgKronos.KZ1_TempComfort_Est * 10, 2)
                LoadNumeric(CfgKronos.KZ1_TempRidotto_Est * 10, 2)
                DatiTX.Add(CfgKronos.KZ2_Impostazioni)
                LoadNumeric(CfgKronos.KZ2_TempManuale * 10, 2)
                LoadNumeric(CfgKronos.KZ2_TempComfort_Inv * 10, 2)
                LoadNumeric(CfgKronos.KZ2_TempRidotto_Inv * 10, 2)
                LoadNumeric(CfgKronos.KZ2_TempComfort_Est * 10, 2)
                LoadNumeric(CfgKronos.KZ2_TempRidotto_Est * 10, 2)
                LoadNumeric(CfgKronos.KZ1_OffsetSonda * 10, 2)
                LoadNumeric(CfgKronos.KZ2_OffsetSonda * 10, 2)
                DatiTX.Add(CfgKronos.K_AbilGen)
                LoadNumeric(CfgKronos.K_LimiteComfort_Inv * 10, 2)
                LoadNumeric(CfgKronos.K_LimiteRidotto_Inv * 10, 2)
                ' These two zero words fill the slot of bytes 42-45, which the board read skips.
                LoadNumeric(0, 2)
                LoadNumeric(0, 2)
                LoadNumeric(CfgKronos.K_LimiteComfort_Est * 10, 2)
                LoadNumeric(CfgKronos.K_LimiteRidotto_Est * 10, 2)
                ' This zero word sits where the read's bytes 50-51 fall, so the selection word
                ' ends the frame.
                LoadNumeric(0, 2)
                LoadNumeric(Selection, 2) 'selezione parametri

            Case "FORM"
                ' NoControl stays True while the controls are written and is cleared just before
                ' CompatibilityControl runs once over the finished values.
                NoControl = True
                CC(DUD_TA, CfgKronos.K_TempAntigelo)
                CCT(NUD_LC_Inv, CfgKronos.K_LimiteComfort_Inv)
                CCT(NUD_LC_Est, CfgKronos.K_LimiteComfort_Est)
                CCT(NUD_LR_Inv, CfgKronos.K_LimiteRidotto_Inv)
                CCT(NUD_LR_Est, CfgKronos.K_LimiteRidotto_Est)
                CC(NUD_LC_Inv, CfgKronos.K_LimiteComfort_Inv)
                CC(NUD_LC_Est, CfgKronos.K_LimiteComfort_Est)
                CC(NUD_LR_Inv, CfgKronos.K_LimiteRidotto_Inv)
                CC(NUD_LR_Est, CfgKronos.K_LimiteRidotto_Est)
                CC(NUD_TM_Z1, CfgKronos.KZ1_TempManuale)
                CC(NUD_TC_Inv_Z1, CfgKronos.KZ1_TempComfort_Inv)
                CC(NUD_TC_Est_Z1, CfgKronos.KZ1_TempComfort_Est)
                CC(NUD_TR_Inv_Z1, CfgKronos.KZ1_TempRidotto_Inv)
                CC(NUD_TR_Est_Z1, CfgKronos.KZ1_TempRidotto_Est)
                CC(NUD_OS_Z1, CfgKronos.KZ1_OffsetSonda)
                CC(NUD_TM_Z2, CfgKronos.KZ2_TempManuale)
                CC(NUD_TC_Inv_Z2, CfgKronos.KZ2_TempComfort_Inv)
                CC(NUD_TC_Est_Z2, CfgKronos.KZ2_TempComfort_Est)
                CC(NUD_TR_Inv_Z2, CfgKronos.KZ2_TempRidotto_Inv)
                CC(NUD_TR_Est_Z2, CfgKronos.KZ2_TempRidotto_Est)
                CC(NUD_OS_Z2, CfgKronos.KZ2_OffsetSonda)
                ' The mode selector is rebuilt from bits 1-2 as 2 minus their value, the inverse
                ' of the form encoding. A stored 4 gives 2 - 2 = index 0.
                CC(DUDZ1, 2 - GetBit(CfgKronos.KZ1_Impostazioni, 1, 2))
                CC(DUDZ2, 2 - GetBit(CfgKronos.KZ2_Impostazioni, 1, 2))
                ' Each ON/OFF selector index is taken from one bit of K_AbilGen, so a stored 5
                ' gives indexes 1, 0 and 1.
                DUD_MV.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 0, 0)
                DUD_PO_Inv.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 1, 1)
                DUD_PO_Est.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 2, 2)
                NoControl = False
                CompatibilityControl(Nothing, Nothing)

        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Refreshes only the panels whose BackColor is LightGreen. The others keep their current label
    ''' colours.
    ''' </summary>
    Private Sub ProgramsView()
        ' Sized 14 rows by 48 slots, which is 672 codes: 168 bytes times 4 codes per byte. Z1 and
        ' B start at 0 as Byte locals.
        Dim temp(13, 47) As Byte
        Dim Z1, Z2, B As Byte
        Dim I As Integer

        I = 0
        Do
            ' Each byte gives four 2-bit codes, lowest bits first. 0xE4 (11 10 01 00) yields 0, 1,
            ' 2, 3 into consecutive slots.
            temp(Z1, B) = ProgrammiOrari(I) And &H3
            B += 1
            temp(Z1, B) = ProgrammiOrari(I) >> 2 And &H3
            B += 1
            temp(Z1, B) = ProgrammiOrari(I) >> 4 And &H3
            B += 1
            temp(Z1, B) = ProgrammiOrari(I) >> 6 And &H3
            B += 1
            ' After 48 codes, which is 12 bytes, filling moves to the next row. The last of the
            ' 168 bytes completes row 13.
            If B = 48 Then '1 giorno
                B = 0
                Z1 += 1
            End If
            I += 1
        Loop While I <= 167
        For Each ctrlPanel As Object In Panel2.Controls
            If TypeOf ctrlPanel Is Panel Then
                If CType(ctrlPanel.BackColor, Color) = Color.LightGreen Then
                    ' The panel name after its first character is the 1-based row number, so a
                    ' panel named like "D3" reads row index 2.
                    Z1 = CByte(ctrlPanel.Name.Substring(1))
                    For Each ctrlPanelOra As Panel In ctrlPanel.Controls
                        ' Characters 4-5 of each hour panel's name give the 1-based slot number.
                        ' Every child of a highlighted panel is cast to Panel, and every child of
                        ' an hour panel is cast to Label.
                        Z2 = CByte(ctrlPanelOra.Name.Substring(4, 2))
                        ' Code 0 clears every label and code 2 reddens every label. Code 1 reddens
                        ' all labels except those whose name from character 7 on is "U". Code 3
                        ' matches no case, so it leaves the colours unchanged.
                        Select Case temp(Z1 - 1, Z2 - 1)
                            Case 0
                                For Each ctrlLabel As Label In ctrlPanelOra.Controls
                                    ctrlLabel.BackColor = Color.Transparent
                                Next
                            Case 1
                                For Each ctrlLabel As Label In ctrlPanelOra.Controls
                                    If ctrlLabel.Name.Substring(7) = "U" Then
                                        ctrlLabel.BackColor = Color.Transparent
                                    Else
                                        ctrlLabel.BackColor = Color.Red
                                    End If
                                Next
                            Case 2
                                For Each ctrlLabel As Label In ctrlPanelOra.Controls
                                    ctrlLabel.BackColor = Color.Red
                                Next
                        End Select
                    Next
                End If
            End If
        Next
    End Sub

End Class
