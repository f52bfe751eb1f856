' Keeps the form's DatabaseDataSet tables and the database behind Form1's table adapters in step
' when slave devices are removed, and also holds helpers for the modem, the serial port, threshold
' values and up-down controls. DeleteSlaveDBOnly deletes rows in the database only, so the
' in-memory tables stay stale until they are refilled, for example by UpdateGlobalDataset with a
' bit mask of the tables touched. DeleteSlave and DeleteSlaveMod instead refill each table right
' after deleting from it. GetThreshold/SetThreshold and their 16-bit twins convert between a
' stored code and the text shown to the user. SetHandles wires RemoveRed so that a red error
' marking on an up-down control clears once the user edits or clicks it.
Imports System.Data.Sql
Imports System.Data.SqlServerCe
Imports System.Data.Odbc

Partial Module Functions


    ''' <summary>
    ''' Empties nine slave-related tables both in memory and in the database. Each pair clears the
    ''' DataSet rows first, then runs the adapter's DeleteAll against the database.
    ''' </summary>
    Public Sub DeleteAllSlave()
        ' Rows.Clear drops the rows without marking them Deleted, so a later adapter Update would
        ' not remove anything. The database side is emptied only by the DeleteAll call that
        ' follows.
        Form1.DatabaseDataSet.TabSlave.Rows.Clear()
        Form1.TabSlaveTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Clear()
        Form1.TabSlaveBririzoTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabAccentratore.Rows.Clear()
        Form1.TabAccentratoreTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabCaldaia.Rows.Clear()
        Form1.TabCaldaiaTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabStatoCaldaia.Rows.Clear()
        Form1.TabStatoCaldaiaTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabGestioneImpianto.Rows.Clear()
        Form1.TabGestioneImpiantoTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabUsciteGestioneImpianto.Rows.Clear()
        Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabStatoGestioneImpianto.Rows.Clear()
        Form1.TabStatoGestioneImpiantoTableAdapter.DeleteAll()

        Form1.DatabaseDataSet.TabModbus.Rows.Clear()
        Form1.TabModbusTableAdapter.DeleteAll()

    End Sub


    ''' <summary>
    ''' Dials Num by sending "ATD" + Num + CR through Modem.ModemAnswer, after a one-unit Wait. It
    ''' succeeds when "CONNECT" appears anywhere in the reply.
    ''' </summary>
    Public Function ChiamaGSM(ByVal Num As String) As Boolean

        Dim NumString As String
        Wait(1)

        NumString = Modem.ModemAnswer("ATD" + Num + vbCr, 65)
        If NumString.Contains("CONNECT") Then
            Return True
        Else
            ' Nothing in a Boolean function converts to False, so any reply without "CONNECT"
            ' counts as a failed call.
            Return Nothing
        End If

    End Function


    ''' <summary>
    ''' Sends a fixed six-byte frame on SP and returns True only when the first byte read back
    ''' matches the expected echo. On a timeout or a wrong byte it returns the default False. On an
    ''' exception it also returns False, and the error text is placed in Mess.
    ''' </summary>
    Public Function Switch_Troll_To_ICI(Optional ByRef Mess As String = "") As Boolean

        Dim VLI As Long
        Dim VHI As Byte
        Dim VLO As Byte
        Dim BuffOut(5) As Byte

        Dim START, SourceA, DestinL, SourceH, PSW, SA, CheckSum As Byte

        START = &H80
        DestinL = 0
        SourceH = 0
        ' All three operands are ORed together, so with DestinL and SourceH at 0 the first byte is
        ' just START (&H80 = 128).
        SourceA = START Or DestinL Or SourceH

        PSW = &H0
        VLI = 10
        ' Splits VLI into high and low bytes. With VLI = 10: VHI = 10 \ 256 = 0 and VLO = 10 Mod
        ' 256 = 10.
        VHI = VLI \ &H100
        VLO = VLI Mod &H100
        SA = 2
        ' The checksum is the byte sum of the five header bytes. Here 128 + 0 + 10 + 0 + 2 = 140.
        CheckSum = (SourceA + PSW + VLO + VHI + SA) And &HFF
        BuffOut(0) = SourceA
        BuffOut(1) = PSW
        BuffOut(2) = VLO
        BuffOut(3) = VHI
        BuffOut(4) = SA
        BuffOut(5) = CheckSum

        Try

            ' Opens the port only when needed and pauses briefly after opening before the first
            ' write.
            If Not SP.IsOpen Then
                SP.Open()
                Wait(0.1)
            End If

            SP.Write(BuffOut, 0, 6)

            Dim Temp() As Byte
            Dim Waited As New Stopwatch
            Waited.Start()
            ' Polls every 10 ms, calling DoEvents so the UI keeps responding. It stops as soon as
            ' any byte arrives or after 2.5 seconds.
            Do
                Threading.Thread.Sleep(10)
                Application.DoEvents()
            Loop Until SP.BytesToRead > 0 Or Waited.ElapsedMilliseconds > 2500
            Waited.Stop()
            ' The elapsed time is checked again to tell a timeout from a reply. When the time has
            ' run out the function exits with its default False.
            If Waited.ElapsedMilliseconds > 2500 Then
                Exit Function
            Else
                ReDim Temp(0)
                SP.Read(Temp, 0, 1)
                ' The device is expected to answer with twice the checksum, kept to one byte. For
                ' checksum 140 that is 280 And 255 = 24. Only this one byte is read.
                If Temp(0) = (CheckSum * 2 And 255) Then
                    Return True
                End If
            End If

        Catch
            Mess = Err.Description
        End Try

    End Function

    ''' <summary>
    ''' Sends "AT" + CR with 1 as ModemAnswer's second argument and allows one retry. The first
    ''' empty answer sets retrying, a second empty answer returns False, and any non-empty answer
    ''' returns True.
    ''' </summary>
    Public Function TestModemAnswer() As Boolean
        Dim risp As String
        Dim retrying As Boolean = False
        Do
            risp = Modem.ModemAnswer("AT" + vbCr, 1)
            If risp = "" Then
                If retrying Then
                    Return False
                Else
                    retrying = True
                End If
            Else
                Return True
            End If

        Loop


    End Function

    ''' <summary>
    ''' Turns a one-byte threshold code into display text. Codes 223, 224 and 225 are the words OFF,
    ''' OPEN and CLOSED. Codes 251 to 255 stand for -5 to -1, and every other code is shown as its
    ''' own value followed by the unit.
    ''' </summary>
    Public Function GetThreshold(ByVal Val As Byte, Optional ByVal UM As String = "°C") As String

        Select Case Val
            Case 223
                Return "OFF"
            Case 224
                Return "OPEN"
            Case 225
                Return "CLOSED"
            ' Val - 256 gives the negative reading, for example 253 gives -3 and 255 gives -1.
            ' This case comes after 223-225, so those three never reach it.
            Case Is >= &HFB
                Return CStr(Val - 255 - 1) + " " + UM
            Case Else
                Return CStr(Val) + " " + UM
        End Select
    End Function

    ''' <summary>
    ''' 16-bit version of GetThreshold. 32735, 32736 and 32737 are the words, and 65531 to 65535
    ''' stand for -5 to -1; for example, 65534 - 65536 gives -2.
    ''' </summary>
    Public Function GetThreshold2(ByVal Val As Integer, Optional ByVal UM As String = "°C") As String

        Select Case Val
            Case 32735
                Return "OFF"
            Case 32736
                Return "OPEN"
            Case 32737
                Return "CLOSED"
            Case Is >= 65531
                Return CStr(Val - 65535 - 1) + " " + UM
            Case Else
                Return CStr(Val) + " " + UM
        End Select
    End Function

    ''' <summary>
    ''' Reverse of GetThreshold. The words map back to 223, 224 and 225, and a number (with an
    ''' optional unit) becomes a byte, with negatives stored as 256 + value.
    ''' </summary>
    Public Function SetThreshold(ByVal ValS As String) As Byte
        Dim Val As Short
        'Threshold
        Select Case ValS
            Case "OFF"
                Return 223
            Case "OPEN"
                Return 224
            Case "CLOSED"
                Return 225
            Case Else
                ' Only "°C" and "%" are recognised as units. The text is then cut at the first
                ' space, so "-3 °C" becomes "-3".
                If ValS.Contains("°C") OrElse ValS.Contains("%") Then
                    ValS = ValS.Substring(0, ValS.IndexOf(" "))
                End If
                Val = CShort(ValS)
                If Val < 0 Then
                    ' Negative values wrap into the top of the byte range. For example, -3 gives
                    ' 255 - 3 + 1 = 253, which GetThreshold shows again as "-3 °C".
                    Return 255 + Val + 1
                Else
                    Return CByte(Val)
                End If
        End Select


    End Function

    ''' <summary>
    ''' 16-bit reverse of GetThreshold2. The words map to 32735, 32736 and 32737, and negatives
    ''' become 65536 + value; for example, "-2 %" gives 65534.
    ''' </summary>
    Public Function SetThreshold2(ByVal ValS As String) As Integer
        Dim Val As Integer
        'Threshold
        Select Case ValS
            Case "OFF"
                Return 32735
            Case "OPEN"
                Return 32736
            Case "CLOSED"
                Return 32737
            Case Else
                If ValS.Contains("°C") OrElse ValS.Contains("%") Then
                    ValS = ValS.Substring(0, ValS.IndexOf(" "))
                End If
                Val = CInt(ValS)
                If Val < 0 Then
                    Return 65535 + Val + 1
                Else
                    Return CInt(Val)
                End If
        End Select

    End Function


    ''' <summary>
    ''' Removes one slave's rows from the database without refilling any DataSet table. Tipo picks
    ''' which dependent tables are touched, Ind1 and Ind2 locate the slave, and AllMatrEqual (used
    ''' for Tipo 0 and 5) deletes by Matr alone instead.
    ''' </summary>
    Public Sub DeleteSlaveDBOnly(ByVal Tipo As Byte, ByVal Matr As String, Optional ByVal Ind1 As Byte = 0, Optional ByVal Ind2 As Byte = 0, Optional ByVal AllMatrEqual As Boolean = False)

        ' Matr is normalised to seven zero-padded digits, so "123" becomes "0000123". It must
        ' therefore parse as a Long.
        Matr = Format(CLng(Matr), "0000000")
        Select Case Tipo
            Case 0
                If AllMatrEqual Then
                    Form1.TabSlaveTableAdapter.DeleteMatr(Matr)
                    Form1.TabAccentratoreTableAdapter.DeleteMatr(Matr)
                Else
                    Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                    Form1.TabAccentratoreTableAdapter.DeletePar(Ind1, Matr)
                End If

            Case 60, 70  'bririzo
                ' For these types TabSlave stores only the last three digits, so "0000123" is
                ' matched as "123".
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr.Substring(4))

            Case 1, 2
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                Form1.TabSlaveBririzoTableAdapter.Delete(Ind1)

            Case 5    'elios
                If AllMatrEqual Then
                    Form1.TabSlaveTableAdapter.DeleteMatr(Matr)
                    Form1.TabSlaveBririzoTableAdapter.DeleteMatr(Matr)
                Else
                    Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                    Form1.TabSlaveBririzoTableAdapter.Delete(Ind1)
                End If
            Case 3
                ' Ind2 > 0 removes a single level-2 entry and its boiler rows. Ind2 = 0 removes
                ' everything filed under level-1 index Ind1.
                If Ind2 > 0 Then
                    Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                    Form1.TabCaldaiaTableAdapter.Delete(Ind1, Ind2)
                    Form1.TabStatoCaldaiaTableAdapter.DeleteLiv2(Ind1, Ind2)
                Else
                    'evitabile :
                    Form1.TabSlaveTableAdapter.DeleteSlaveLiv1(Ind1)        '//write to all != FF ind slave liv 1>=Ind1 che sono liv 2!
                    Form1.TabCaldaiaTableAdapter.DeletePar(Ind1)
                    Form1.TabStatoCaldaiaTableAdapter.DeleteLiv1(Ind1)
                    ' The plant-management output and status rows are only removed when DeletePar
                    ' reports at least one deleted plant-management row.
                    If Form1.TabGestioneImpiantoTableAdapter.DeletePar(Ind1) > 0 Then
                        Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteLiv(Ind1)
                        Form1.TabStatoGestioneImpiantoTableAdapter.DeleteLiv(Ind1)
                    End If
                End If
            Case 4
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                Form1.TabGestioneImpiantoTableAdapter.Delete(Ind1, Ind2)
                Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2)
                Form1.TabStatoGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2)
            Case 6, 7
                ' Uses the same three-digit Matr form as types 60 and 70, then drops the Modbus
                ' rows for Ind1.
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr.Substring(4))
                Form1.TabModbusTableAdapter.DeleteSlave(Ind1)
            Case Else
        End Select

    End Sub


    '''''''''''''''''

    ' 0x01 -> Accentratore
    ' 0x02 -> Bririzo
    ' 0x04 -> Bririzo
    ' 0x08 -> Caldaia, TabStatoCaldaia, TabGestioneImpianto, TabUsciteGestioneImpianto, TabStatoGestioneImpianto
    ' 0X10 -> TabGestioneImpianto, TabUsciteGestioneImpianto, TabStatoGestioneImpianto
    ' 0X20 -> TabSlaveBririzo
    Public Sub UpdateGlobalDataset(ByVal T As Byte)

        ' TabSlave is refilled for every mask. The other tables are refilled only when their bit
        ' is set. 0x02, 0x04 and 0x20 all refill TabSlaveBririzo.
        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        ' Each bit test works because a nonzero And result converts to True.
        If (T And &H1) Then
            Form1.TabAccentratoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAccentratore)
        End If

        If (T And &H2) OrElse (T And &H4) OrElse (T And &H20) Then
            Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
        End If

        If (T And &H8) Then

            Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
            Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
            Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
            Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
            ' Bit 0x08 already refills the 0x10 tables and leaves here, so the TabModbus refill
            ' for 0x40/0x80 is done here before leaving.
            If (T And &H40) OrElse (T And &H80) Then
                Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
            End If
            Exit Sub

        ElseIf (T And &H10) Then
            Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
            Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
        End If

        ' Reached only when bit 0x08 is clear, so TabModbus is refilled once at most.
        If (T And &H40) OrElse (T And &H80) Then
            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
        End If

    End Sub


    ''' <summary>
    ''' Same deletions as DeleteSlaveDBOnly for Tipo 0 to 5, but each touched DataSet table is
    ''' refilled straight away. Some refills happen only when the delete returned a nonzero row
    ''' count. Tipo values not listed, such as 6 or 7, change nothing here.
    ''' </summary>
    Public Sub DeleteSlave(ByVal Tipo As Byte, ByVal Matr As String, Optional ByVal Ind1 As Byte = 0, Optional ByVal Ind2 As Byte = 0)

        Matr = Format(CLng(Matr), "0000000")
        Select Case Tipo
            Case 0
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                ' The accentratore table is refilled only when DeletePar reports at least one
                ' deleted row.
                If Form1.TabAccentratoreTableAdapter.DeletePar(Ind1, Matr) > 0 Then
                    Form1.TabAccentratoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAccentratore)
                End If

            Case 1, 2, 5 'BRIRIZO, ELIOS_SLAVE 1, ELIOS_SLAVE2)
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                Form1.TabSlaveBririzoTableAdapter.Delete(Ind1)
                Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
            Case 3    'molto difficilmente si arriva qua
                'in teoria se si cancella slave liv. 1, bisogna cancellare tutta la serie di slave liv.2
                If Ind2 > 0 Then
                    Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                    Form1.TabCaldaiaTableAdapter.Delete(Ind1, Ind2)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)

                    If Form1.TabStatoCaldaiaTableAdapter.DeleteLiv2(Ind1, Ind2) > 0 Then
                        Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
                    End If
                Else
                    'evitabile :
                    Form1.TabSlaveTableAdapter.DeleteSlaveLiv1(Ind1)        '//write to all != FF ind slave liv 1>=Ind1 che sono liv 2!
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                    Form1.TabCaldaiaTableAdapter.DeletePar(Ind1)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)

                    If Form1.TabStatoCaldaiaTableAdapter.DeleteLiv1(Ind1) > 0 Then
                        Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
                    End If

                    ' The plant-management tables are touched only when the level-1
                    ' plant-management delete removed a row. In that case their output and status
                    ' rows go as well.
                    If Form1.TabGestioneImpiantoTableAdapter.DeletePar(Ind1) > 0 Then
                        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

                        Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteLiv(Ind1)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)

                        If Form1.TabStatoGestioneImpiantoTableAdapter.DeleteLiv(Ind1) > 0 Then
                            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                        End If

                    End If
                End If
            Case 4
                Form1.TabSlaveTableAdapter.Delete(Ind1, Ind2, Matr)
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                Form1.TabGestioneImpiantoTableAdapter.Delete(Ind1, Ind2)
                Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

                Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2)
                Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)

                If Form1.TabStatoGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2) > 0 Then
                    Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                End If
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Clears a module under level-1 index Ind1 instead of deleting its TabSlave entry. UpdateTipo
    ''' and UpdateData are each called with Ind1 and 0 as their last two arguments, then the level-2
    ''' rows under Ind1 are deleted and TabSlave is refilled. Tipo then chooses the dependent tables
    ''' to purge and refill; Ind2 is used only for Tipo 4.
    ''' </summary>
    Public Sub DeleteSlaveMod(ByVal Tipo As Byte, Optional ByVal Ind1 As Byte = 0, Optional ByVal Ind2 As Byte = 0)
        Form1.TabSlaveTableAdapter.UpdateTipo(0, Ind1, 0)
        Form1.TabSlaveTableAdapter.UpdateData("", "", "", Ind1, 0)
        Form1.TabSlaveTableAdapter.DeleteSlaveLiv2(Ind1)

        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

        Select Case Tipo
            Case 1, 2, 5
                Form1.TabSlaveBririzoTableAdapter.Delete(Ind1)
                Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
            Case 3
                Form1.TabCaldaiaTableAdapter.DeletePar(Ind1)
                Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)

                If Form1.TabStatoCaldaiaTableAdapter.DeleteLiv1(Ind1) > 0 Then
                    Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
                End If

                If Form1.TabGestioneImpiantoTableAdapter.DeletePar(Ind1) > 0 Then
                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

                    Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteLiv(Ind1)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)

                    If Form1.TabStatoGestioneImpiantoTableAdapter.DeleteLiv(Ind1) > 0 Then
                        Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                    End If

                End If
            Case 4
                Form1.TabGestioneImpiantoTableAdapter.Delete(Ind1, Ind2)
                Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

                Form1.TabUsciteGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2)
                Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)

                If Form1.TabStatoGestioneImpiantoTableAdapter.DeleteInd(Ind1, Ind2) > 0 Then
                    Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                End If

            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first, children before their parent's own loop. It hooks
    ''' RemoveRed onto every DomainUpDown and NumericUpDown found. Each call adds the handlers
    ''' again, so a second call on the same controls makes RemoveRed run twice per event.
    ''' </summary>
    Public Sub SetHandles(ByVal Container As Control)
        Dim SubComp As Control
        Dim Dom As DomainUpDown
        Dim Num As NumericUpDown

        If Container.HasChildren Then
            For Each SubComp In Container.Controls
                SetHandles(SubComp)
            Next
        End If


        For Each SubComp In Container.Controls
            If TypeOf SubComp Is DomainUpDown Then
                Dom = SubComp
                AddHandler Dom.TextChanged, AddressOf RemoveRed
                AddHandler Dom.Click, AddressOf RemoveRed
            ElseIf TypeOf SubComp Is NumericUpDown Then
                Num = SubComp
                AddHandler Num.ValueChanged, AddressOf RemoveRed
                AddHandler Num.Click, AddressOf RemoveRed
            End If
        Next

    End Sub

    ''' <summary>
    ''' Late-bound handler: sender is used as Object, so the BackColor, Text and item members are
    ''' resolved at run time. It acts only on a control currently painted red, restoring white on
    ''' black.
    ''' </summary>
    Public Sub RemoveRed(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.BackColor = Color.Red Then
            sender.BackColor = Color.White
            sender.ForeColor = Color.Black
            ' An empty control is given a valid starting value. A DomainUpDown gets its first
            ' item, and a NumericUpDown gets its Minimum.
            If sender.text = "" Then
                ' The match is on the exact type name, so a control class derived from either type
                ' takes neither branch.
                Select Case sender.GetType.Name
                    Case "DomainUpDown"
                        sender.selectedindex = 0
                        sender.text = sender.items(0)
                    Case "NumericUpDown"
                        sender.value = sender.minimum
                        sender.text = CStr(sender.value)
                End Select
            End If
        End If
    End Sub


End Module
