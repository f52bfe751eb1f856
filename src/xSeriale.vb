''' <summary>
''' Decodes replies from addressed terminals, arriving over a serial port or a network socket, into
''' the grids of FrmBririzo, and provides the send, wait, receive and hex-trace routines for that
''' exchange. A full general-read reply is matched to its grid row by address and checked against
''' the stored type and serial. It then either fills the row or flags the mismatched cells, and rows
''' above it that are still unmarked are painted red. Each call picks its transport: the socket when
''' InternetConnected holds (in DataArrived also InternetSelected()), otherwise SP. DataSend clears
''' pending input before writing, so DataArrived and DataReceive, which wait for and read a byte
''' count, see only data that came after the send.
''' </summary>
Module xSeriale

  Private TWC As New Stopwatch
  Private WC As New Stopwatch
  Dim bRX(1) As Byte
  ' VB6 colour values for FrmSerialView.AddText.
  Private Const vbBlack As Integer = &H0
  Private Const vbRed As Integer = &HFF

  ''' <summary>
  ''' Handles one general-read reply. A 4-byte reply carries the address in byte 3 and only marks
  ''' rows red. Any other length is a full reply with the address in byte 0, whose fields are
  ''' checked against the grid and then written into that address's row.
  ''' </summary>
  Friend Sub ViewGeneralRead_New(BufferRX() As Byte)

    If BufferRX.Length = 4 Then
      Dim Ind As Byte = BufferRX(3)

      'se il terminale č stato modificato, allora lo evidenzio (rosso)
      For Y As Integer = 1 To FrmBririzo.DGV_Ind.RowCount - 1
        If FrmBririzo.DGV_Ind.Item("IndSlave1", Y - 1).Value >= Ind Then Exit For
        If FrmBririzo.DGV_Ind.Item("Tipo", Y - 1).Value > 0 AndAlso FrmBririzo.DGV_Ind.Item("Tipo", Y - 1).Value <= 7 Then
          If FrmBririzo.DGV_Ind.Item("Matricola", Y - 1).Style.BackColor = Color.White AndAlso FrmBririzo.DGV_Ind.Item("TipoSlave", Y - 1).Style.BackColor = Color.White Then
            SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(Y - 1), Color.Red)
          End If
        End If
      Next

      'se richiesta solo matricola, allora evidenzio (rosso) tutti gli altri terminali dello stesso gruppo
      Dim Filtro As String = "IndSlave1 = " & CStr(Ind) & " AND IndSlave2 = 0"
      If Form1.DatabaseDataSet.TabSlave.Select(Filtro).Count > 0 Then
        Dim TipoTerm As Byte = Form1.DatabaseDataSet.TabSlave.Select(Filtro)(0).Item("Tipo")
        If TipoTerm > 0 AndAlso TipoTerm <= 7 Then
          For Y As Integer = 1 To FrmBririzo.DGV_Ind.RowCount
            If FrmBririzo.DGV_Ind.Item("IndSlave1", Y - 1).Value = Ind Then
              SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(Y - 1), Color.Red)
              ' For type 5, each later row sharing the same Matricola with Tipo 5 is also painted
              ' red. The search starts at index Y, the row after the one just found.
              If TipoTerm = 5 Then
                Dim Matr As String = FrmBririzo.DGV_Ind.Item("Matricola", Y - 1).Value
                For k As Integer = Y To FrmBririzo.DGV_Ind.RowCount - 1
                  If FrmBririzo.DGV_Ind.Item("Matricola", k).Value = Matr AndAlso FrmBririzo.DGV_Ind.Item("Tipo", k).Value = 5 Then
                    SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(k), Color.Red)
                  End If
                Next
              End If
              Exit For
            End If
          Next
        End If
      End If

    Else   'richiesta completa

      ' Pads the reply with zeros to 65 bytes (indices 0 to 64), so the fixed offsets read below,
      ' up to byte 62, stay in range. The parameter is ByVal, so the caller's array keeps its
      ' size.
      If BufferRX.Length < 65 Then ReDim Preserve BufferRX(64)

      Dim Ind As Byte = BufferRX(0)

      'se il terminale č stato modificato, allora lo evidenzio (rosso)
      For Y As Integer = 1 To FrmBririzo.DGV_Ind.RowCount - 1
        If FrmBririzo.DGV_Ind.Item("IndSlave1", Y - 1).Value >= Ind Then Exit For
        If FrmBririzo.DGV_Ind.Item("Tipo", Y - 1).Value > 0 Then
          If FrmBririzo.DGV_Ind.Item("Matricola", Y - 1).Style.BackColor = Color.White Then
            If FrmBririzo.DGV_Ind.Item("TipoSlave", Y - 1).Style.BackColor = Color.White Then
              SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(Y - 1), Color.Red)
            End If
          End If
        End If
      Next

      Dim Filtro As String = "IndSlave1 = " & CStr(Ind) & " AND IndSlave2 = 0"
      If Form1.DatabaseDataSet.TabSlave.Select(Filtro).Count > 0 Then
        Dim TipoTerm As Byte = Form1.DatabaseDataSet.TabSlave.Select(Filtro)(0).Item("Tipo")
        If TipoTerm > 0 AndAlso TipoTerm <= 7 Then
          'cerco l'indice del rispettivo ind
          Dim IndX As Byte = 0
          For Y As Integer = 1 To FrmBririzo.DGV_Ind.RowCount
            If FrmBririzo.DGV_Ind.Item("IndSlave1", Y - 1).Value = Ind Then
              IndX = Y - 1
              Exit For
            End If
          Next

          ' Bit 0 (value 1) flags a changed serial and bit 1 (value 2) a changed terminal type.
          ' When both differ the value is 3.
          Dim ErrCode As Byte = 0
          Dim TipoTermLetto As Byte = BufferRX(8)

          If TipoTermLetto <> FrmBririzo.DGV_Ind.Item("Tipo", IndX).Value Then   'se il tipo terminale č cambiato,  allora segnalo come errore
            ErrCode = ErrCode Or 2 'BIT=1
          End If

          ' The serial comes from the 7 bytes starting at offset 1, and the type from byte 8.
          Dim Matr As String = VettByte_to_String(BufferRX, 1, 7)
          If TipoTermLetto = 6 OrElse TipoTermLetto = 7 Then 'se DCF oppure DCF monostadio, allora tolgo le prime 4 cifre
            ' An empty Matr makes Matr(0) throw. The Catch then leaves Matr as read, and the
            ' comparison below still runs.
            Try
              If Matr(0) = "M" Then Matr = Matr.Substring(4) 'se restituisce una M, allora significa che non č stata estratta la matricola, ma č stata restituita la progressiva ma la posizione (es. M02-010-00-9999 e non 02-010-00-9999)
            Catch : End Try
          End If

          If Matr <> FrmBririzo.DGV_Ind.Item("Matricola", IndX).Value Then  'se la matricola č cambiata,  allora segnalo come errore
            ErrCode = ErrCode Or 1 'BIT=0
          End If

          ' With no mismatch the row is filled from the reply. A type 5 row ends yellow, and every
          ' other type ends YellowGreen.
          If ErrCode = 0 Then

            If TipoTermLetto = 5 Then  'se gli altri vimar, allora li sblocco
              ' Starts at IndX itself, so the replying row turns yellow along with the other
              ' type-5 rows sharing its serial.
              For k As Integer = IndX To FrmBririzo.DGV_Ind.RowCount - 1
                If FrmBririzo.DGV_Ind.Item("Matricola", k).Value = Matr AndAlso FrmBririzo.DGV_Ind.Item("Tipo", k).Value = 5 Then
                  SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(k), Color.Yellow)
                End If
              Next
            End If

            If TipoTermLetto <= 5 Then

              Select Case TipoTermLetto
                Case 1, 2 'conv/dualfuel
                  FrmBririzo.DGV_Ind.Item("TipoSchema", IndX).Value = GetNameSchema(BufferRX(9), TipoTermLetto)
                  FrmBririzo.TipoSchema_LetturaGenerale(Ind) = BufferRX(9)
              End Select

              'FW terminale
              Dim VerFw As String = FW_to_string(BufferRX(10), BufferRX(11))
              ' A nonzero byte 57 adds a suffix, so byte 57 = 3 appends " T3".
              If BufferRX(57) > 0 Then VerFw &= " T" & BufferRX(57)
              FrmBririzo.DGV_Ind.Item("FWSlave", IndX).Value = VerFw

              Select Case TipoTermLetto
                Case 1, 2 'conv/dualfuel
                  FrmBririzo.DGV_Ind.Item("FWIciKronos", IndX).Value = FW_to_string(BufferRX(12), BufferRX(13)) 'FW Scheda ICI-Kronos
                  If FrmBririzo.DGV_Ind.Item("FWIciKronos", IndX).Value <> "" AndAlso FrmBririzo.DGV_Ind.Item("FWIciKronos", IndX).Value <> "---" Then
                    ' Bytes 61 and 62 form a little-endian 16-bit value. For example, 111 and 2
                    ' give 111 + 2*256 = 623, which selects " (e-kronos)"; any other value gives "
                    ' (ICI Kronos)".
                    If (BufferRX(61) + BufferRX(62) * 256) = 623 Then
                      FrmBririzo.DGV_Ind.Item("FWIciKronos", IndX).Value &= " (e-kronos)"
                    Else
                      FrmBririzo.DGV_Ind.Item("FWIciKronos", IndX).Value &= " (ICI Kronos)"
                    End If
                  End If
              End Select

              'Matricola contatore
              Select Case TipoTermLetto
                Case 1, 2 'conv/dualfuel
                  ' Bytes 14 to 17 form a little-endian 32-bit number, and the Long literal keeps
                  ' byte 17 times 16777216 from overflowing Integer. For example, bytes 57, 48, 0,
                  ' 0 give 57 + 48*256 = 12345, shown as "00012345".
                  FrmBririzo.DGV_Ind.Item("MatricolaContatore", IndX).Value = Format$(BufferRX(14) + BufferRX(15) * 256 + BufferRX(16) * 65536 + BufferRX(17) * 16777216L, "00000000")
              End Select

              If TipoTermLetto <> 5 Then

                ' Text sits in fixed slices: location in bytes 18 to 32, tenant in 33 to 47 and
                ' SMS code in 48 to 54. Types 3 and 4 get only the location.
                FrmBririzo.DGV_Ind.Item("Locazione", IndX).Value = VettByte_to_String(BufferRX, 18, 15)
                If TipoTermLetto <> 3 AndAlso TipoTermLetto <> 4 Then FrmBririzo.DGV_Ind.Item("Inquilino", IndX).Value = VettByte_to_String(BufferRX, 33, 15)
                If TipoTermLetto <> 3 AndAlso TipoTermLetto <> 4 Then FrmBririzo.DGV_Ind.Item("CodiceSMS", IndX).Value = VettByte_to_String(BufferRX, 48, 7)

                'GESTIONE SEGNALAZIONE ALLARME
                Dim AlarmMask As Byte = BufferRX(60)
                ' Bit 0 of the mask decides whether alarm data is shown at all; without it the
                ' cell gets the SecurityLock image. The alarm code is built from bytes 55, 56, 58
                ' and 59, skipping byte 57, which holds the firmware suffix.
                If AlarmMask And 1 Then
                  Dim CodAlarm As Int64 = BufferRX(55) + BufferRX(56) * 256 + BufferRX(58) * 65536 + BufferRX(59) * 16777216L
                  ' Bit 1 raises the alarm icon by itself only on type 3. On other types it only
                  ' adds the QWE(508) text when a nonzero code already raised the icon.
                  If CodAlarm > 0 OrElse (TipoTermLetto = 3 AndAlso (AlarmMask And 2) <> 0) Then
                    FrmBririzo.DGV_Ind.Item("Allarmi", IndX).Value = My.Resources.AlarmFound

                    If CodAlarm > 0 Then
                      FrmBririzo.DGV_Ind.Item("Allarmi", IndX).ToolTipText = GetAlmString(CodAlarm, TipoTermLetto, True, False)
                    End If
                    If (AlarmMask And 2) <> 0 Then
                      If CodAlarm > 0 Then
                        FrmBririzo.DGV_Ind.Item("Allarmi", IndX).ToolTipText &= vbCrLf & QWE(508)
                      Else
                        FrmBririzo.DGV_Ind.Item("Allarmi", IndX).ToolTipText = QWE(508)
                      End If
                    End If
                  Else
                    FrmBririzo.DGV_Ind.Item("Allarmi", IndX).Value = My.Resources.SI
                    FrmBririzo.DGV_Ind.Item("Allarmi", IndX).ToolTipText = ""
                  End If
                Else
                  FrmBririzo.DGV_Ind.Item("Allarmi", IndX).Value = My.Resources.SecurityLock
                  FrmBririzo.DGV_Ind.Item("Allarmi", IndX).ToolTipText = ""
                End If

                If TipoTermLetto = 3 Then 'modulo Myhome
                  If BufferRX(61) > 0 AndAlso Functions.CheckRevFw598(VerFw) Then
                    ' The "[" check stops the bracketed value from being appended again on
                    ' repeated reads. The else branch strips it when byte 61 is zero or
                    ' CheckRevFw598 rejects the version.
                    If Not FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value.Contains("[") Then
                      FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value &= " " & "[" & BufferRX(61) & "]"
                    End If
                  Else
                    If FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value.Contains("[") Then
                      FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value = FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value.ToString.Substring(0, FrmBririzo.DGV_Ind.Item("TipoSlave", IndX).Value.ToString.IndexOf(" ["))
                    End If
                  End If
                End If

                SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(IndX), Color.YellowGreen)

              End If

            Else
              SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(IndX), Color.YellowGreen)
            End If

          Else
            ' On a mismatch the row is reset to white and only the offending cells turn orange.
            ' This also keeps the row out of the red marking done by later replies, since that
            ' marking needs both cells white.
            SetDGVRowColor(FrmBririzo.DGV_Ind.Rows(IndX), Color.White)
            If (ErrCode And 1) <> 0 Then FrmBririzo.DGV_Ind.Rows(IndX).Cells("Matricola").Style.BackColor = Color.Orange
            If (ErrCode And 2) <> 0 Then FrmBririzo.DGV_Ind.Rows(IndX).Cells("TipoSlave").Style.BackColor = Color.Orange
          End If

          ' Keeps the replying row 15 rows below the top of the view; for example, IndX 40 scrolls
          ' to row 25.
          If IndX >= 15 Then FrmBririzo.DGV_Ind.FirstDisplayedScrollingRowIndex = IndX - 15
        End If
      End If

    End If

  End Sub

  ''' <summary>
  ''' Handles an older-protocol reply for the forcing grid. Idx is the 1-based row where the search
  ''' begins, and being ByVal it is reused as the loop variable without changing the caller's value.
  ''' If no row from Idx on carries the address in byte 0, nothing changes and EXTRA_TIME is left as
  ''' it was.
  ''' </summary>
  Friend Sub ViewGeneralRead_Old(BufferRX() As Byte, ByVal Idx As Byte, ByRef EXTRA_TIME As Int16)

    ' Pads to 45 bytes so the reads up to byte 38 stay in range.
    If BufferRX.Length < 45 Then ReDim Preserve BufferRX(44)
    Dim Indirizzo As Byte = BufferRX(0)

    For Idx = Idx To FrmBririzo.DGV_Forz.Rows.Count
      If FrmBririzo.DGV_Forz.Item("Col_Ind", Idx - 1).Value = Indirizzo Then

        ' Walks upward from the row above the match, painting white Col_Ind cells red. It stops at
        ' the first cell of any other colour, so only the unbroken white run directly above is
        ' marked.
        If Idx > 1 Then
          For k As Integer = Idx - 1 To 1 Step -1
            If FrmBririzo.DGV_Forz.Item("Col_Ind", k - 1).Style.BackColor = Color.White Then
              FrmBririzo.DGV_Forz.Item("Col_Ind", k - 1).Style.BackColor = Color.Red
            Else : Exit For
            End If
          Next
        End If
        FrmBririzo.DGV_Forz.Item("Col_Ind", Idx - 1).Style.BackColor = Color.YellowGreen

        Dim Out_ProgF1, Out_Pompa, Out_ValvDevia As Boolean
        Dim Ch_BiAnteriore_F1 As Boolean '(F1)
        Dim Ch_Biposta_F2 As Boolean '(F2)
        Dim Out_Pompa_Priority, Out_ValvDevia_Priority, Out_ProgF2_Priority As Boolean
        Dim Out_ValvMix, Out_ValvMix_Priority As Byte

        Out_ProgF1 = (BufferRX(34) And 2) <> 0
        Out_Pompa = (BufferRX(36) And 8) <> 0
        Out_ValvDevia = (BufferRX(36) And 16) <> 0
        Out_ValvMix = BufferRX(38)

        ' The F2 channel bit depends on Col_Tipo: mask 16 of byte 34 for type 1, mask 2 of byte 36
        ' for type 2. Other types leave it False.
        Select Case FrmBririzo.DGV_Forz.Item("Col_Tipo", Idx - 1).Value
          Case = 1
            Ch_Biposta_F2 = (BufferRX(34) And 16) <> 0
          Case = 2
            Ch_Biposta_F2 = (BufferRX(36) And 2) <> 0
        End Select

        Ch_BiAnteriore_F1 = (BufferRX(34) And 4) <> 0
        Out_Pompa_Priority = (BufferRX(34) And 16) <> 0
        Out_ValvDevia_Priority = (BufferRX(34) And 32) <> 0
        ' Keeps the masked value, 0 or 64, which is tested against 0 below.
        Out_ValvMix_Priority = BufferRX(34) And 64

        ' For type 1 the F2 priority uses mask 32 of byte 34, the same bit as the valve priority.
        ' For type 2 it uses mask 8.
        Select Case FrmBririzo.DGV_Forz.Item("Col_Tipo", Idx - 1).Value
          Case = 1
            Out_ProgF2_Priority = (BufferRX(34) And 32) <> 0
          Case = 2
            Out_ProgF2_Priority = (BufferRX(34) And 8) <> 0
        End Select

        If Out_ProgF1 Then
          FrmBririzo.DGV_Forz.Item("Col_UscitaProgF1", Idx - 1).Value = "ON"
        Else
          FrmBririzo.DGV_Forz.Item("Col_UscitaProgF1", Idx - 1).Value = "OFF"
        End If
        ' Khaki marks a set priority bit; this code sets the colour but never clears it.
        If Ch_BiAnteriore_F1 Then FrmBririzo.DGV_Forz.Item("Col_UscitaProgF1", Idx - 1).Style.BackColor = Color.Khaki

        If Ch_Biposta_F2 Then
          FrmBririzo.DGV_Forz.Item("Col_UscitaProgF2", Idx - 1).Value = "ON"
        Else
          FrmBririzo.DGV_Forz.Item("Col_UscitaProgF2", Idx - 1).Value = "OFF"
        End If
        If Out_ProgF2_Priority Then FrmBririzo.DGV_Forz.Item("Col_UscitaProgF2", Idx - 1).Style.BackColor = Color.Khaki

        ' The pump, diverter valve and mix valve columns are filled only for Col_Tipo 2.
        If FrmBririzo.DGV_Forz.Item("Col_Tipo", Idx - 1).Value = 2 Then

          If Out_Pompa Then
            FrmBririzo.DGV_Forz.Item("Col_Pompa", Idx - 1).Value = "ON"
          Else
            FrmBririzo.DGV_Forz.Item("Col_Pompa", Idx - 1).Value = "OFF"
          End If
          If Out_Pompa_Priority Then FrmBririzo.DGV_Forz.Item("Col_Pompa", Idx - 1).Style.BackColor = Color.Khaki

          If Out_ValvDevia Then
            FrmBririzo.DGV_Forz.Item("Col_ValvolaDeviatrice", Idx - 1).Value = QWE(189) ' "Caldo"
          Else
            FrmBririzo.DGV_Forz.Item("Col_ValvolaDeviatrice", Idx - 1).Value = QWE(190) ' "Freddo"
          End If
          If Out_ValvDevia_Priority Then FrmBririzo.DGV_Forz.Item("Col_ValvolaDeviatrice", Idx - 1).Style.BackColor = Color.Khaki

          FrmBririzo.DGV_Forz.Item("Col_ValvolaMix", Idx - 1).Value = Out_ValvMix
          If Out_ValvMix_Priority <> 0 Then FrmBririzo.DGV_Forz.Item("Col_ValvolaMix", Idx - 1).Style.BackColor = Color.Khaki

        End If

        ' Counts the rows after the match and multiplies by 8; for example, 10 rows with the match
        ' at row 4 give 48.
        EXTRA_TIME = (FrmBririzo.DGV_Forz.Rows.Count - Idx) * 8

        FrmBririzo.DGV_Forz.FirstDisplayedScrollingRowIndex = Idx - 1

        Exit For
      End If
    Next

  End Sub

  ''' <summary>
  ''' Takes the address from byte 7 and its 1-based position in TabSlaveBririzo, allowing 4 per
  ''' remaining row. For example, 20 rows with the address at position 5 give 60. An address of 0,
  ''' or one not found, leaves EXTRA_TIME unchanged.
  ''' </summary>
  Friend Sub UpdateTimeout(BufferRX() As Byte, ByRef EXTRA_TIME As Int16)

    Dim Ind As Byte = BufferRX(7) '(GENERAL_READ)
    If Ind > 0 Then
      Dim LenIndirizzi As Byte = Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Count
      For i As Integer = 1 To LenIndirizzi
        If Ind = Form1.DatabaseDataSet.TabSlaveBririzo.Item(i - 1).IndSlave1 Then
          EXTRA_TIME = (LenIndirizzi - i) * 4
          Exit For
        End If
      Next
    End If

  End Sub

  ''' <summary>
  ''' Returns True only when the reply matches Seriale.DatiTX exactly, in length and in every byte.
  ''' Two empty sequences compare equal.
  ''' </summary>
  Friend Function ForzaturaOK(BufferRX() As Byte) As Boolean

    If Seriale.DatiTX.Count <> BufferRX.Length Then Return False
    For i As Integer = 0 To BufferRX.Count - 1
      If Seriale.DatiTX.Item(i) <> BufferRX(i) Then Return False
    Next

    Return True

  End Function

  ''' <summary>
  ''' Polls until at least Num bytes are buffered or Timeout seconds pass, so Timeout 2 allows about
  ''' 2000 ms. The socket path returns False at once when disconnected and also ends when
  ''' AbortConnection is set. The serial path ignores exceptions and keeps polling. DoEvents keeps
  ''' the UI responsive and Sleep(1) avoids a busy spin. The loop test comes after the body, so even
  ''' Timeout 0 checks once.
  ''' </summary>
  Friend Function DataArrived(ByVal Num As Int16, ByVal Timeout As Int16) As Boolean

    Dim SW As Stopwatch = Stopwatch.StartNew
    If InternetConnected OrElse InternetSelected() Then
      Do
        If Not WinSocket.Connected Then Return False
        If WinSocket.Available >= Num Then Return True
        Application.DoEvents()
        Threading.Thread.Sleep(1)
      Loop While SW.ElapsedMilliseconds <= Timeout * 1000 AndAlso AbortConnection = False
    Else
      Do
        Try  'La prossima istruzione va in errore dopo il cambio seriale
          If SP.IsOpen AndAlso SP.BytesToRead >= Num Then
            Return True
          End If
        Catch : End Try
        Application.DoEvents()
        Threading.Thread.Sleep(1)
      Loop While SW.ElapsedMilliseconds <= Timeout * 1000
    End If
    SW.Stop()

    Return False

  End Function

  Friend Sub DataSend(ByVal TX() As Byte, ByVal Web As Boolean)
    If Web Then
      ' Reads and drops whatever is already waiting on the socket, so the next read starts with
      ' the reply to this frame.
      Dim GrBuff As Int32 = WinSocket.Available
      If GrBuff > 0 Then
        Dim SvGr(GrBuff - 1) As Byte
        WinSocket.Receive(SvGr, GrBuff, Net.Sockets.SocketFlags.None)
      End If
      WinSocket.Send(TX, TX.Length, Net.Sockets.SocketFlags.None)
    Else
      If Not SP.IsOpen Then
        SP.Open()
        Wait(0.1)
      End If
      ' Clearing both buffers drops stale input, so DataArrived counts only bytes that arrive
      ' after this write.
      SP.DiscardInBuffer()
      SP.DiscardOutBuffer()
      SP.Write(TX, 0, TX.Length)
    End If
  End Sub

  ''' <summary>
  ''' RX is filled in place: arrays are references, so the bytes reach the caller despite ByVal.
  ''' Socket.Receive and SerialPort.Read may return fewer bytes than asked, and DataArrived waits
  ''' until RX.Length bytes are buffered.
  ''' </summary>
  Friend Sub DataReceive(ByVal RX() As Byte, ByVal Web As Boolean)
    If Web Then
      WinSocket.Receive(RX, RX.Length, Net.Sockets.SocketFlags.None)
    Else
      SP.Read(RX, 0, RX.Length)
    End If
  End Sub

  Friend Sub ViewTX(ByVal B_TX() As Byte)
    ' Tracing runs only while TrollOpen is set and InSendFW is not.
    If TrollOpen And Not InSendFW Then
      FrmSerialView.AddText("--> ", vbBlack)
      For i As Integer = 0 To B_TX.Length - 1
        ' Each byte becomes two uppercase hex digits and two spaces, so 10 gives "0A  " and 255
        ' gives "FF  ".
        FrmSerialView.AddText(Right("0" & Hex(B_TX(i)), 2) & "  ", vbBlack)
      Next
      FrmSerialView.AddText(vbCrLf & vbCrLf, vbBlack)
    End If
  End Sub

  ''' <summary>
  ''' With no array given, it reads, and so consumes, everything buffered at that moment. StartRX
  ''' adds the "&lt;-- " prefix and EndRX adds the closing blank line, so one reply can be traced
  ''' across several calls.
  ''' </summary>
  Friend Sub ViewRX(Optional ByVal B_RX() As Byte = Nothing, Optional ByVal StartRX As Boolean = False, Optional ByVal EndRX As Boolean = False)
    If TrollOpen And Not InSendFW Then
      Try
        If B_RX Is Nothing Then
          If InternetConnected Then
            ' When nothing is available, the ReDim gives an empty array and nothing is printed.
            ' With a closed port, B_RX stays Nothing and the Length check throws, which the Catch
            ' absorbs.
            ReDim B_RX(WinSocket.Available - 1)
          Else
            If SP.IsOpen Then ReDim B_RX(SP.BytesToRead - 1)
          End If
          If B_RX.Length > 0 Then
            If InternetConnected Then
              WinSocket.Receive(B_RX, B_RX.Length, Net.Sockets.SocketFlags.None)
            Else
              SP.Read(B_RX, 0, B_RX.Length)
            End If
          End If
        End If
        If B_RX.Length > 0 Then
          If StartRX Then FrmSerialView.AddText("<-- ", vbRed)
          For i As Integer = 0 To B_RX.Length - 1
            FrmSerialView.AddText(Right("0" & Hex(B_RX(i)), 2) & "  ", vbRed)
          Next
          If EndRX Then FrmSerialView.AddText(vbCrLf & vbCrLf, vbBlack)
        End If
      Catch : End Try
    End If
  End Sub

End Module
