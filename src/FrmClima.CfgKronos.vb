' Copies the CfgKronos settings between three places: the first dataset row DS_Row(0), the serial
' receive buffer, and this form's controls. It also paints a weekly schedule from ProgrammiOrari.
' LoadCfgKronosFrom fills the shared CfgKronos from one source, and SendCfgKronosTo writes it out
' to one destination, so moving data means a load followed by a send. On the board side,
' temperatures and limits travel as two-byte values in tenths, in the same field order in both
' directions. ProgramsView unpacks the packed 2-bit schedule codes into a grid and colours the
' labels of highlighted panels.
Partial Class FrmClima
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

#Region "Controls"
#End Region

#Region "Subs/Functions"
  'Load the variables from the specific object.
  Public Sub LoadCfgKronosFrom(ByVal Source As String)
    ' Source must be "DB", "BOARD" or "FORM"; any other string leaves CfgKronos untouched, and
    ' each branch overwrites the fields it handles.
    Dim RxBuf As Byte()

    Select Case Source
      Case "DB"
        ' An empty K_TempAntigelo marks a row never filled. The form's values are loaded and saved
        ' as the new record, and the sub returns before the CDec conversions below can run on the
        ' empty row.
        If DS_Row(0).K_TempAntigelo = "" Then  'In case of record not defined yet, add a new default one
          LoadCfgKronosFrom("FORM")   'First of all from the form
          SendCfgKronosTo("DB")       'Function of the Sub, set by default to item 0, with all the possible selection of items (i.e.63)
          Exit Sub
        End If
        CfgKronos.K_TempAntigelo = DS_Row(0).K_TempAntigelo
        CfgKronos.K_LimiteComfort_Inv = CDec(DS_Row(0).K_LimiteComfort_Inv)
        CfgKronos.K_LimiteComfort_Est = CDec(DS_Row(0).K_LimiteComfort_Est)
        CfgKronos.K_LimiteRidotto_Inv = CDec(DS_Row(0).K_LimiteRidotto_Inv)
        CfgKronos.K_LimiteRidotto_Est = CDec(DS_Row(0).K_LimiteRidotto_Est)
        ' The manual and antifreeze limits are always zeroed here rather than read from the row.
        CfgKronos.K_LimiteManuale_Inv = 0
        CfgKronos.K_LimiteManuale_Est = 0
        CfgKronos.K_LimiteAntigelo = 0
        CfgKronos.KZ1_TempManuale = CDec(DS_Row(0).KZ1_TempManuale)
        CfgKronos.KZ1_TempComfort_Inv = CDec(DS_Row(0).KZ1_TempComfort_Inv)
        CfgKronos.KZ1_TempComfort_Est = CDec(DS_Row(0).KZ1_TempComfort_Est)
        CfgKronos.KZ1_TempRidotto_Inv = CDec(DS_Row(0).KZ1_TempRidotto_Inv)
        CfgKronos.KZ1_TempRidotto_Est = CDec(DS_Row(0).KZ1_TempRidotto_Est)
        CfgKronos.KZ1_OffsetSonda = CDec(DS_Row(0).KZ1_OffsetSonda)
        CfgKronos.KZ2_TempManuale = CDec(DS_Row(0).KZ2_TempManuale)
        CfgKronos.KZ2_TempComfort_Inv = CDec(DS_Row(0).KZ2_TempComfort_Inv)
        CfgKronos.KZ2_TempComfort_Est = CDec(DS_Row(0).KZ2_TempComfort_Est)
        CfgKronos.KZ2_TempRidotto_Inv = CDec(DS_Row(0).KZ2_TempRidotto_Inv)
        CfgKronos.KZ2_TempRidotto_Est = CDec(DS_Row(0).KZ2_TempRidotto_Est)
        CfgKronos.KZ2_OffsetSonda = CDec(DS_Row(0).KZ2_OffsetSonda)
        CfgKronos.KZ1_Impostazioni = DS_Row(0).KZ1_Impostazioni
        CfgKronos.KZ2_Impostazioni = DS_Row(0).KZ2_Impostazioni
        CfgKronos.K_AbilGen = DS_Row(0).K_AbilGen
      Case "BOARD"  'Get data from the serial port
        ' Fifty-two bytes are taken from the receive data. The settings start at index 9, in the
        ' order SendCfgKronosTo writes them from its settings byte onward.
        RxBuf = GetBuffer(Seriale.DatiRX(0), 52)
        CfgKronos.KZ1_Impostazioni = RxBuf(9)
        ' Temperatures are unsigned low byte plus high byte times 256, in tenths. For example,
        ' bytes 215 and 0 give 21.5, and bytes 44 and 1 give 300/10 = 30.0.
        CfgKronos.KZ1_TempManuale = CDec((RxBuf(10) + RxBuf(11) * 256) / 10)
        CfgKronos.KZ1_TempComfort_Inv = CDec((RxBuf(12) + RxBuf(13) * 256) / 10)
        CfgKronos.KZ1_TempRidotto_Inv = CDec((RxBuf(14) + RxBuf(15) * 256) / 10)
        ' A raw value of 65535 (both bytes 255) is stored as the text "OFF"; any other value
        ' becomes text with one decimal, e.g. 50 gives "5.0".
        If (RxBuf(16) + RxBuf(17) * 256) = 65535 Then
          CfgKronos.K_TempAntigelo = "OFF"
        Else
          CfgKronos.K_TempAntigelo = Format((RxBuf(16) + RxBuf(17) * 256) / 10, "0.0")
        End If
        CfgKronos.KZ1_TempComfort_Est = CDec((RxBuf(18) + RxBuf(19) * 256) / 10)
        CfgKronos.KZ1_TempRidotto_Est = CDec((RxBuf(20) + RxBuf(21) * 256) / 10)
        CfgKronos.KZ2_Impostazioni = RxBuf(22)
        CfgKronos.KZ2_TempManuale = CDec((RxBuf(23) + RxBuf(24) * 256) / 10)
        CfgKronos.KZ2_TempComfort_Inv = CDec((RxBuf(25) + RxBuf(26) * 256) / 10)
        CfgKronos.KZ2_TempRidotto_Inv = CDec((RxBuf(27) + RxBuf(28) * 256) / 10)
        CfgKronos.KZ2_TempComfort_Est = CDec((RxBuf(29) + RxBuf(30) * 256) / 10)
        CfgKronos.KZ2_TempRidotto_Est = CDec((RxBuf(31) + RxBuf(32) * 256) / 10)
        ' The two offsets go through Complemento2_2Byte_Dec_NoErr on their byte pair instead of
        ' the unsigned formula used for the temperatures.
        CfgKronos.KZ1_OffsetSonda = Complemento2_2Byte_Dec_NoErr(RxBuf(33), RxBuf(34))
        CfgKronos.KZ2_OffsetSonda = Complemento2_2Byte_Dec_NoErr(RxBuf(35), RxBuf(36))
        CfgKronos.K_AbilGen = RxBuf(37)
        CfgKronos.K_LimiteComfort_Inv = CDec((RxBuf(38) + RxBuf(39) * 256) / 10)
        CfgKronos.K_LimiteRidotto_Inv = CDec((RxBuf(40) + RxBuf(41) * 256) / 10)
        CfgKronos.K_LimiteManuale_Inv = 0
        ' Bytes 42 to 45 lie between the winter and summer limits and are not read; both manual
        ' limits and the antifreeze limit end up 0.
        CfgKronos.K_LimiteAntigelo = 0 'Not yet implemented
        CfgKronos.K_LimiteComfort_Est = CDec((RxBuf(46) + RxBuf(47) * 256) / 10)
        CfgKronos.K_LimiteRidotto_Est = CDec((RxBuf(48) + RxBuf(49) * 256) / 10)
        CfgKronos.K_LimiteManuale_Est = 0
      Case "FORM"  'Get data from form
        'Per comodita' forzo a 0 le variabili non ancora utilizzate.
        CfgKronos.K_TempAntigelo = DUD_TA.Text
        CfgKronos.K_LimiteComfort_Inv = NUD_LC_Inv.Value
        CfgKronos.K_LimiteComfort_Est = NUD_LC_Est.Value
        CfgKronos.K_LimiteRidotto_Inv = NUD_LR_Inv.Value
        CfgKronos.K_LimiteRidotto_Est = NUD_LR_Est.Value
        CfgKronos.K_LimiteManuale_Inv = 0
        CfgKronos.K_LimiteManuale_Est = 0
        CfgKronos.K_LimiteAntigelo = 0 'Not yet implemented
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
        Dim Imp1 As Byte
        Dim Imp2 As Byte
        'MODO 1ZONE ONLY NON CONSIDERATO - INOLTRE MANCANO ABILIZ e ABILEST
        Imp1 = ((2 - DUDZ1.SelectedIndex) << 1)
        If IsNumeric(DUD_TA.Text) Then
          ' Value 16 is added when the antifreeze text is numeric, so index 1 with "5.0" gives 2
          ' Or 16 = 18, while "OFF" leaves 2.
          Imp1 = Imp1 Or 16UL
        End If
        CfgKronos.KZ1_Impostazioni = Imp1

        Imp2 = ((2 - DUDZ2.SelectedIndex) << 1)
        CfgKronos.KZ2_Impostazioni = Imp2

        Dim AbilGen As Byte
        ' AbilGen starts at 0 and gets 1, 2 and 4 for the three controls, each only when its text
        ' is exactly "ON"; all three on gives 7.
        If DUD_MV.Text = "ON" Then
          AbilGen = AbilGen Or 1UL
        End If
        If DUD_PO_Inv.Text = "ON" Then
          AbilGen = AbilGen Or 2UL
        End If
        If DUD_PO_Est.Text = "ON" Then
          AbilGen = AbilGen Or 4UL
        End If
        CfgKronos.K_AbilGen = AbilGen
    End Select
  End Sub

  'Send the variables to the specific object.
  Public Sub SendCfgKronosTo(ByVal Destination As String, Optional ByVal Addr As Byte = 0, Optional ByVal Selection As Byte = 63)
    ' Addr and Selection are used only by the "BOARD" branch; the defaults matter when this is
    ' called with just a destination.
    Select Case Destination
      Case "DB"       'Set data to DB
        Try
          DS_Row(0).K_TempAntigelo = CfgKronos.K_TempAntigelo
          DS_Row(0).K_LimiteComfort_Inv = CfgKronos.K_LimiteComfort_Inv
          DS_Row(0).K_LimiteComfort_Est = CfgKronos.K_LimiteComfort_Est
          DS_Row(0).K_LimiteRidotto_Inv = CfgKronos.K_LimiteRidotto_Inv
          DS_Row(0).K_LimiteRidotto_Est = CfgKronos.K_LimiteRidotto_Est
          DS_Row(0).K_LimiteManuale_Inv = 0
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
          ' Update saves the changed row, and FillOrdLiv1 then reloads the table in Form1's
          ' dataset. An exception in any assignment, the update or the refill is passed to ErrorDB
          ' with an empty string.
          Form1.TabSlaveBririzoTableAdapter.Update(DS_Row)
          Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
        Catch
          ErrorDB("")
        End Try
      Case "BOARD"   'Set data to serial port
        ' This branch only appends the frame to DatiTX and does not transmit it. The field order
        ' must stay in step with the BOARD branch of LoadCfgKronosFrom.
        LoadString(MATRICOLA_MASTER, 7)
        ' An Addr of 0, the default, means the frame is addressed to Cfg.IndSlave instead.
        If Addr > 0 Then
          DatiTX.Add(Addr)
        Else
          DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(CByte(1))
        DatiTX.Add(CfgKronos.KZ1_Impostazioni)
        ' Each value is multiplied by 10 and written as two bytes, so 21.5 goes out as 215,
        ' matching the tenths decoding on the receive side.
        LoadNumeric(CfgKronos.KZ1_TempManuale * 10, 2)
        LoadNumeric(CfgKronos.KZ1_TempComfort_Inv * 10, 2)
        LoadNumeric(CfgKronos.KZ1_TempRidotto_Inv * 10, 2)
        ' "OFF" is sent as 65535, which the load side turns back into "OFF". Any other text goes
        ' through CDec, which throws if the text is not a number.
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
        ' Offsets are scaled by 10 like the temperatures, although the load side decodes them with
        ' Complemento2_2Byte_Dec_NoErr.
        LoadNumeric(CfgKronos.KZ1_OffsetSonda * 10, 2)
        LoadNumeric(CfgKronos.KZ2_OffsetSonda * 10, 2)
        DatiTX.Add(CfgKronos.K_AbilGen)
        LoadNumeric(CfgKronos.K_LimiteComfort_Inv * 10, 2)
        LoadNumeric(CfgKronos.K_LimiteRidotto_Inv * 10, 2)
        LoadNumeric(0, 2) 'Manuale J
        LoadNumeric(0, 2) 'Antigelo not yet implemented
        LoadNumeric(CfgKronos.K_LimiteComfort_Est * 10, 2)
        LoadNumeric(CfgKronos.K_LimiteRidotto_Est * 10, 2)
        LoadNumeric(0, 2) 'Manuale J A
        ' Selection, 63 by default, fills the last two-byte slot after the three zero
        ' placeholders.
        LoadNumeric(Selection, 2)         'Selezione band: WRITE BLOCK TO EEPROM in several areas
      Case "FORM" 'Set data to form
        ' While NoControl is True, the NumericUpDown cross-check handlers are kept from reacting
        ' to each value set below; it is cleared only after every control is loaded.
        NoControl = True   'Serve per disabilitare le procedure di controllo reciproco dei NumericUpDown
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

        'MODO 1ZONE ONLY NON CONSIDERATO - INOLTRE MANCANO ABILIZ e ABILEST
        CC(DUDZ1, 2 - GetBit(CfgKronos.KZ1_Impostazioni, 1, 2))
        CC(DUDZ2, 2 - GetBit(CfgKronos.KZ2_Impostazioni, 1, 2))

        ' Each of the three K_AbilGen flag bits is used directly as the selected index of its
        ' control, so an unset bit selects index 0.
        DUD_MV.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 0, 0)
        DUD_PO_Inv.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 1, 1)
        DUD_PO_Est.SelectedIndex = GetBit(CfgKronos.K_AbilGen, 2, 2)
        NoControl = False  'Permette il controllo reciproco
        ' Runs the compatibility check once over the complete loaded set, with Nothing for both
        ' handler arguments.
        CompatibilityControl(Nothing, Nothing)
    End Select
  End Sub

  Private Sub ProgramsView()
    ' The grid has 14 rows by 48 columns; the 168 schedule bytes times 4 codes each give 672 = 14
    ' × 48 cells, so the loop fills it exactly.
    Dim TPo(13, 47) As Byte
    Dim VP, VH, Bit As Byte
    Dim C As Integer

    Dim O As Object
    Dim C2 As Panel
    Dim B As Byte
    Dim TL As Byte
    Dim TC, TC1, TC2 As Label

    VH = 0
    VP = 0

    For C = 0 To 24 * 7 - 1
      ' Each byte packs four 2-bit codes, lowest pair first. For example, 36 unpacks as 0, 1, 2, 0
      ' (36 And 3, then 9 And 3, then 2 And 3, then 0).
      Bit = ProgrammiOrari(C) And 3
      TPo(VH, VP) = Bit
      VP = VP + 1
      Bit = (ProgrammiOrari(C) \ 4) And 3
      TPo(VH, VP) = Bit
      VP = VP + 1
      Bit = (ProgrammiOrari(C) \ 16) And 3
      TPo(VH, VP) = Bit
      VP = VP + 1
      Bit = (ProgrammiOrari(C) \ 64) And 3
      TPo(VH, VP) = Bit
      VP = VP + 1

      ' Every 12 bytes, or 48 codes, complete a row, and filling moves on to the next one.
      If VP = 48 Then
        VP = 0
        VH = VH + 1
      End If
    Next C

    ' Only panels inside Panel2 whose back colour is LightGreen are repainted. The text after the
    ' first character of the panel's name is its 1-based grid row.
    For Each O In Panel2.Controls
      If TypeOf O Is Panel Then
        If CType(O.BackColor, Color) = Color.LightGreen Then
          TL = O.Name.Substring(1)
          For Each C2 In O.Controls
            ' Characters 4 and 5 of each child panel's name give its 1-based grid column.
            B = C2.Name.Substring(4, 2)
            ' Code 0 clears every label, code 1 colours red only labels whose name from index 7 is
            ' not "U", and code 2 colours all labels red. Code 3 matches no case and leaves the
            ' colours as they were.
            Select Case TPo(TL - 1, B - 1)
              Case 0
                For Each TC In C2.Controls
                  TC.BackColor = Color.Transparent
                Next
              Case 1
                For Each TC1 In C2.Controls
                  If TC1.Name.Substring(7) = "U" Then
                    TC1.BackColor = Color.Transparent
                  Else
                    TC1.BackColor = Color.Red
                  End If
                Next
              Case 2
                For Each TC2 In C2.Controls
                  TC2.BackColor = Color.Red
                Next
            End Select
          Next
        End If
      End If
    Next

  End Sub

#End Region

End Class
