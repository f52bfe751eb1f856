''' <summary>
''' Provides a numeric up-down that can show an out-of-range figure or a fixed label in place of its
''' value, and a routine that frames a command, sends it to a master board and reads back its
''' checked reply. In NumericUpDownT, TextOOR is the shared switch: SetValue, SetMax and SetMin fill
''' it, UpdateEditText paints it bold in the out-of-range colour, and keys, spin buttons and
''' in-range sets clear it. ItemsCP maps values to labels that UpdateEditText shows instead of the
''' number. SendCommand takes its payload from DatiTX, which callers fill beforehand and which is
''' cleared on every way out. It leaves each received data block in DatiRX and reports failure
''' through ERROR_CODE and its Boolean result, while retries jump back to start_function and resend
''' the same frame.
''' </summary>
Public Class NumericUpDownT
    Inherits NumericUpDown

    ''' <summary>
    ''' While non-empty, this text is shown instead of the value, bold and in ForeColor_OOR; an
    ''' empty string means the normal display.
    ''' </summary>
    Public TextOOR As String
    ''' <summary>
    ''' Follows the control's colour while no out-of-range text is shown; UpdateEditText restores
    ''' this colour whenever no out-of-range text is shown.
    ''' </summary>
    Private ForeColor As Color = MyBase.ForeColor
    Private Liv As Byte = 2
    Private ForeColorOOR As Color
    ''' <summary>
    ''' Raw "key=text" entries as last given to ItemsCP; ListIdxCP and ListTxtCP hold the parsed
    ''' halves at matching indexes.
    ''' </summary>
    Private aCPs() As String
    Private ListIdxCP As New List(Of Decimal)
    Private ListTxtCP As New List(Of String)
    Private BLOCK As Byte = 0
    Private PAR As Byte = 0
    Private DV As Byte = 1
    Private OS As Integer
    ''' <summary>
    ''' Backing value of myEnabled, also read by OnMouseWheel so that a disabled control ignores the
    ''' wheel.
    ''' </summary>
    Private Enab As Boolean = True

    Public Property Livello As Byte
        Get
            Return Liv
        End Get
        Set(value As Byte)
            Liv = value
        End Set
    End Property

    ''' <summary>
    ''' A colour whose Name is "0" is stored as red, so the out-of-range text still gets a visible
    ''' colour.
    ''' </summary>
    Public Property ForeColor_OOR As Color
        Get
            Return ForeColorOOR
        End Get
        Set(value As Color)
            If value.Name = "0" Then
                ForeColorOOR = Color.Red
            Else
                ForeColorOOR = value
            End If
        End Set
    End Property

    Public Property ItemsCP As String()
        Get
            Return aCPs
        End Get
        Set(value As String())
            ' Each entry must read "key=text" with a key convertible to Decimal; both lists are
            ' rebuilt from scratch. Text that is itself numeric is wrapped in non-breaking spaces,
            ' e.g. "3=10" shows Chr(160) & "10" & Chr(160) when Value is 3. A Nothing array leaves
            ' the previous mapping in place.
            If value IsNot Nothing Then
                ListIdxCP.Clear()
                ListTxtCP.Clear()
                aCPs = value
                Dim Tempi() As String
                For i = 1 To aCPs.Length
                    Tempi = Split(aCPs(i - 1), "=")
                    ListIdxCP.Add(Tempi(0))
                    If IsNumeric(Tempi(1)) Then
                        Tempi(1) = Chr(160) & Tempi(1) & Chr(160)
                    End If
                    ListTxtCP.Add(Tempi(1))
                Next
                ' Redraws at once so a label for the current value appears without waiting for a
                ' value change.
                UpdateEditText()
            End If
        End Set
    End Property


    'myB
    Public Property myB As Byte
        Get
            Return BLOCK
        End Get
        Set(value As Byte)
            BLOCK = value
        End Set
    End Property

    'myP
    Public Property myP As Byte
        Get
            Return PAR
        End Get
        Set(value As Byte)
            PAR = value
        End Set
    End Property

    'myDimValue
    Public Property myDimValue As Byte
        Get
            Return DV
        End Get
        Set(value As Byte)
            DV = value
        End Set
    End Property

    'myOffset
    Public Property myOffset As Integer
        Get
            Return OS
        End Get
        Set(value As Integer)
            OS = value
        End Set
    End Property

    'myEnabled
    Public Property myEnabled As Boolean
        Get
            Return Enab
        End Get
        Set(value As Boolean)
            ' Controls(1) is cast to the edit TextBox and made read-only and Controls(0) is
            ' disabled, so with arrow keys off and the wheel ignored, typing, arrows and the wheel
            ' stop changing the value.
            Me.Controls.Item(0).Enabled = value
            CType(Controls.Item(1), TextBox).ReadOnly = Not (value)
            Me.InterceptArrowKeys = value
            Enab = value
        End Set
    End Property

    ''' <summary>
    ''' Chooses the display in priority order: out-of-range text first, then a label from ItemsCP
    ''' matching Value, else the base formatted number. The font is rebuilt bold or regular each
    ''' time, and the saved ForeColor returns when the out-of-range text goes away.
    ''' </summary>
    Protected Overrides Sub UpdateEditText()
        If TextOOR <> "" Then
            MyBase.Text = TextOOR
            MyBase.ForeColor = ForeColorOOR
            MyBase.Font = New Font(MyBase.Font.FontFamily, MyBase.Font.Size, FontStyle.Bold, MyBase.Font.Unit, 0)
        Else
            MyBase.ForeColor = ForeColor
            MyBase.Font = New Font(MyBase.Font.FontFamily, MyBase.Font.Size, FontStyle.Regular, MyBase.Font.Unit, 0)
            ' Contains and IndexOf compare decimals by value, so Value 5.00 matches a key parsed
            ' from "5".
            If ListIdxCP IsNot Nothing AndAlso ListIdxCP.Contains(Value) Then
                MyBase.Text = ListTxtCP.Item(ListIdxCP.IndexOf(Value))
            Else
                MyBase.UpdateEditText()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The red set by UpdateEditText passes through here too, but is not recorded while
    ''' out-of-range text is shown, so it never replaces the colour to restore.
    ''' </summary>
    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        If TextOOR = "" Then ForeColor = MyBase.ForeColor
        MyBase.OnForeColorChanged(e)
    End Sub

    ''' <summary>
    ''' Any key clears the out-of-range text and raises ValueChanged before the base handles the
    ''' key; handlers receive Nothing as their event argument.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(e As System.Windows.Forms.KeyEventArgs)
        If TextOOR <> "" Then
            TextOOR = ""
            OnValueChanged(Nothing)
        End If
        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Clears the out-of-range text and redraws before stepping, so the step starts from the stored
    ''' Value, which stayed in range. E.g. range 0..10, Value 10, "15" shown: Up shows 10 and the
    ''' base step stays at the Maximum.
    ''' </summary>
    Public Overrides Sub UpButton()
        If TextOOR <> "" Then
            TextOOR = ""
            UpdateEditText()
            OnValueChanged(Nothing)
        End If
        MyBase.UpButton()
    End Sub

    ''' <summary>
    ''' Same as UpButton, stepping down instead.
    ''' </summary>
    Public Overrides Sub DownButton()
        If TextOOR <> "" Then
            TextOOR = ""
            UpdateEditText()
            OnValueChanged(Nothing)
        End If
        MyBase.DownButton()
    End Sub


    Protected Overrides Sub OnMouseWheel(e As System.Windows.Forms.MouseEventArgs)
        If myEnabled Then
            MyBase.OnMouseWheel(e)
        End If
    End Sub

    ''' <summary>
    ''' Values outside Minimum..Maximum are not stored: the figure is shown as out-of-range text and
    ''' Value keeps its old content. E.g. range 0..100: SetValue(150) shows "150" in the
    ''' out-of-range style; SetValue(40) clears that text and sets Value to 40.
    ''' </summary>
    Public Sub SetValue(x As Decimal)
        If x < Minimum Or x > Maximum Then
            TextOOR = x
            UpdateEditText()
        Else
            TextOOR = ""
            Value = x
        End If
    End Sub

    ''' <summary>
    ''' The current text is captured before Maximum is set, because lowering Maximum below Value
    ''' pulls Value down to it. E.g. Value 80, SetMax(50): "80" stays on screen as out-of-range text
    ''' while Value becomes 50. Otherwise the out-of-range text is dropped and the display redrawn.
    ''' </summary>
    Public Sub SetMax(max As Decimal)
        If max < Value Then
            TextOOR = MyBase.Text
            Maximum = max
        Else
            Maximum = max
            TextOOR = ""
            UpdateEditText()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of SetMax for the lower bound: the shown text is kept when the new Minimum lifts
    ''' Value above it.
    ''' </summary>
    Public Sub SetMin(min As Decimal)
        If min > Value Then
            TextOOR = MyBase.Text
            Minimum = min
        Else
            Minimum = min
            TextOOR = ""
            UpdateEditText()
        End If
    End Sub

    ''' <summary>
    ''' Rescales range and value by 10^(DecimalPlaces - decimali) so the same digits read with the
    ''' new number of decimals, e.g. DecimalPlaces 0 to 2: Maximum 1000 becomes 10.00, Value 250
    ''' becomes 2.50, Increment 0.01. DecimalPlaces is changed last because the factor uses the old
    ''' count.
    ''' </summary>
    Public Sub SetDecimal(decimali As Double)
        If TextOOR <> "" Then
            ' Out-of-range text must be numeric here, as CDec parses it; it is scaled by the same
            ' factor to stay consistent with the range.
            TextOOR = Convert.ToDouble(CDec(TextOOR)) * 10 ^ (DecimalPlaces - decimali)
            ' Value is saved before Minimum and Maximum change, since those setters can clamp it.
            Dim myValue As Decimal = Value
            Minimum = Convert.ToDouble(Minimum) * 10 ^ (DecimalPlaces - decimali)
            Maximum = Convert.ToDouble(Maximum) * 10 ^ (DecimalPlaces - decimali)
            Value = Convert.ToDouble(myValue) * 10 ^ (DecimalPlaces - decimali)
        Else
            Dim myValue As Decimal
            myValue = Value
            Minimum = Convert.ToDouble(Minimum) * 10 ^ (DecimalPlaces - decimali)
            Maximum = Convert.ToDouble(Maximum) * 10 ^ (DecimalPlaces - decimali)
            Value = Convert.ToDouble(myValue) * 10 ^ (DecimalPlaces - decimali)
        End If
        Increment = 1 / 10 ^ decimali
        DecimalPlaces = decimali
    End Sub
End Class

''' <summary>
''' Shared state for board communication: SendCommand reads DatiTX and writes DatiRX, ERROR_CODE and
''' SendingCommand for other code to read.
''' </summary>
Module Seriale
    Public WinSocket As System.Net.Sockets.Socket
    Public WithEvents SP As New MySerialPort
    ''' <summary>
    ''' Payload of the next command; callers append bytes before calling SendCommand.
    ''' </summary>
    Public DatiTX As New List(Of Byte)
    ''' <summary>
    ''' Filled by SendCommand with one Byte array per received frame that carries data, in arrival
    ''' order.
    ''' </summary>
    Public DatiRX As New ArrayList
    ''' <summary>
    ''' Empty after a clean call; otherwise names the failure, and for "ErrCode" also carries the
    ''' board's error number and sometimes two more fields, separated by colons.
    ''' </summary>
    Public ERROR_CODE As String = ""
    ''' <summary>
    ''' True from the first line of SendCommand until it returns.
    ''' </summary>
    Public SendingCommand As Boolean
    ''' <summary>
    ''' SOH opens and EOT closes every frame in both directions.
    ''' </summary>
    Public Const SOH As Byte = 1
    Public Const EOT As Byte = 4
    ''' <summary>
    ''' Returns True only when a reply passed every check, and for command 12 also ForzaturaOK.
    ''' Packages makes it read frames until one with no data arrives; CheckMatr compares the first
    ''' seven data bytes with MATRICOLA_MASTER.
    ''' </summary>
    Public Function SendCommand(ByVal IndMaster As Byte, ByVal NumCmd As Byte, Optional Packages As Boolean = False, Optional CheckMatr As Boolean = False) As Boolean

        SendingCommand = True

        Dim EndOK As Boolean
        Dim DataAnswer As Byte() 'risposta generica al comando inviato
        Dim CodeAnswer As Byte() 'codice di ritorno dati scambiati
        Dim DatiReadR As Byte()

        ' Keep-alive and disconnect timers are paused during the exchange; exit_function restarts
        ' them on the way out.
        If InternetConnected Then
            Form1.TimerKeepAlive.Stop()
            Form1.TimerInternetDisconnect.Stop()
        End If

        ' With GSM selected and no carrier the call fails at once, before the frame is built.
        If GSMSelected() AndAlso Not DCD Then
            DatiTX.Clear()
            ERROR_CODE = "ErrDevice"
            GoTo exit_function
        End If

        ' True when internet is connected or merely selected; commands 56 and 57 can arrive here
        ' with internet selected but not connected, since the check below skips them.
        Dim Inet As Integer = If(Not InternetConnected AndAlso Not InternetSelected(), 0, 1)
        Dim VeroInternetCollegato As Boolean = Inet <> 0

        If NumCmd <> 56 AndAlso NumCmd <> 57 Then
            If InternetSelected() AndAlso Not InternetConnected Then
                DatiTX.Clear()
                ERROR_CODE = "ErrDevice"
                GoTo exit_function
            End If

            ' For commands other than 56 and 57, the stored password is sent once on first access;
            ' a non-zero result from SetPassword ends first-access mode.
            If FirstAccess Then
                If SetPassword(49, Form1.DatabaseDataSet.TabAnagraficaMaster(0).Password, "") <> 0 Then
                    FirstAccess = False
                End If
            End If
        End If

        ' Receive timeouts for DataArrived: ValueT1 for the five-byte header, ValueT2 for the
        ' rest. E.g. carrier present and internet connected: ValueT1 = 3+5+10 = 18, ValueT2 =
        ' 3+4+2 = 9. Commands 56 and 57 get no internet extra.
        Dim ValueT1 As Integer = 3
        Dim ValueT2 As Integer = 3
        If DCD OrElse (SP.IsOpen AndAlso SP.CDHolding) Then
            ValueT1 += 5
            ValueT2 += 4
        End If
        If VeroInternetCollegato AndAlso NumCmd <> 56 AndAlso NumCmd <> 57 Then
            ValueT1 += 10
            ValueT2 += 2
        End If

        Dim NumTent As Integer = 0
        Dim TentRX As Byte = 0
        Dim chkCodeAnswer As Boolean = False
        Dim errNumR As Integer = 0
        Dim ChiudiDorato As Boolean = False
        Dim ErrorString As String = Nothing
        Dim Dim_T5_ModStart_ToE As Short

        ' Cleared only after the early exits above, which set it themselves.
        ERROR_CODE = ""

        'ricostruisco il pacchetto dati da inviare al master
        Dim DimData As Short = 2 + DatiTX.Count
        Dim DimData1 As Byte = DimData Mod 256
        Dim DimData2 As Byte = DimData \ 256
        Dim tempV As Integer = 0
        For NumTent = 1 To DatiTX.Count
            tempV += DatiTX(NumTent - 1)
        Next
        Dim PacketChk As Integer = ((CInt(IndMaster) + NumCmd) + tempV) And 65535
        Dim PacketChk1 As Byte = PacketChk Mod 256
        Dim PacketChk2 As Byte = PacketChk \ 256
        ' Payload count plus eight bytes of framing.
        Dim DataTX(0 To DatiTX.Count + 7) As Byte
        DataTX(0) = SOH
        DataTX(1) = DimData1
        DataTX(2) = DimData2
        DataTX(3) = IndMaster
        DataTX(4) = NumCmd
        ' After this loop NumTent is 5 + DatiTX.Count, one past the last payload index, even with
        ' an empty payload, so the trailer lands right after the payload.
        For NumTent = 5 To 4 + DatiTX.Count
            DataTX(NumTent) = DatiTX(NumTent - 5)
        Next
        DataTX(NumTent) = PacketChk1
        DataTX(NumTent + 1) = PacketChk2
        DataTX(NumTent + 2) = EOT

        'Invio e ricezione dei dati
start_function:
        ' Runs once per attempt; every retry re-enters through start_function and resends the same
        ' DataTX.
        Do
            ErrorString = ""
            Try
                DataSend(DataTX, VeroInternetCollegato)
                ViewTX(DataTX)
                Form1.LedRX.BackColor = Color.Transparent
                Form1.LedTX.BackColor = Color.Lime
                ' Command 57 is only sent: no reply is read, so EndOK stays False.
                If NumCmd = 57 Then Exit Do
            Catch
                ErrorString = "ErrDevice"
                Exit Do
            End Try

            ' Reset per attempt, so after a retry DatiRX holds only the frames of the last
            ' attempt.
            DatiRX.Clear()
            ReDim CodeAnswer(0 To 4)
            ReDim DataAnswer(0 To 2)
            ReDim DatiReadR(0 To -1)
            Dim DimDatiReadR As Short = 0

            ' DimDatiReadR adds to the header timeout for commands with larger replies, for
            ' several only when CONN_DIR is False. Commands 24 and 40 scale it with a row count
            ' and also hand it to their handlers below.
            Select Case NumCmd
                Case 9 'Lettura step ed unità di misura
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 10 'Lettura delle soglie di conversione orario/antiorario
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 11 'Lettura delle velocità da limitare
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 12 'Lettura comandi linea di forzatura
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 15 'Lettura dei finecorsa
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 16, 17, 19, 51, 52
                    DimDatiReadR = 4

                Case 24
                    DimDatiReadR = FrmBririzo.DGV_Forz.RowCount * 8

                Case 25
                    DimDatiReadR = 8

                Case 28 'Adattamento CPU
                    DimDatiReadR = 8

                Case 37
                    DimDatiReadR = 4

                Case 38
                    DimDatiReadR = 8

                Case 39 'Lettura syncro
                    DimDatiReadR = 8

                Case 40 'Lettura dei timeout
                    DimDatiReadR = 4 * Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Count

                Case 42, 43 'Lettura delle uscite ausiliare
                    If Not CONN_DIR Then DimDatiReadR = 4

                Case 44 'Lettura velocita secondaria
                    If Not CONN_DIR Then DimDatiReadR = 4

                Case 45
                    DimDatiReadR = 8

                Case 47, 48
                    DimDatiReadR = 8

                Case 54
                    If Not CONN_DIR Then DimDatiReadR = 8

                Case 56
                    DimDatiReadR = 3000

            End Select

            Dim TentReadBlockByte As Byte = 1
            Dim TentReadBlockParam As Byte = 1
            ' Reads one reply frame per pass; with Packages, passes repeat until a frame with no
            ' data arrives.
            Do
                Array.Clear(CodeAnswer, 0, 5)
                Array.Clear(DataAnswer, 0, 3)
                Try
                    ' Waits for the five header bytes: SOH, length low, length high, echoed master
                    ' index and echoed command.
                    If Not DataArrived(5, CShort(ValueT1 + DimDatiReadR)) Then
                        ViewRX(Nothing, True, True)
                        ErrorString = "ErrRX"
                        GoTo check_error
                    End If
                    DataReceive(CodeAnswer, VeroInternetCollegato)
                    ViewRX(CodeAnswer, True, False)
                    Form1.LedTX.BackColor = Color.Transparent
                    Form1.LedRX.BackColor = Color.Lime
                    Form1.LedRX.Invalidate()
                Catch
                    ErrorString = "ErrDevice"
                    GoTo check_error
                End Try
                If CodeAnswer(0) <> SOH Then
                    ErrorString = "ErrDataIntegrity"
                    ViewRX(Nothing, False, True)
                    GoTo check_error
                End If
                Try
                    ' A length below 2 gives an upper bound below -1, so the ReDim throws and is
                    ' reported as ErrDataIntegrity; a length of exactly 2 yields an empty data
                    ' array.
                    Dim_T5_ModStart_ToE = CodeAnswer(1) + (CodeAnswer(2) * 256)
                    ReDim DatiReadR(0 To Dim_T5_ModStart_ToE - 3)
                Catch
                    ErrorString = "ErrDataIntegrity"
                    ViewRX(Nothing, False, False)
                    GoTo check_error
                End Try
                If CodeAnswer(3) <> IndMaster Then
                    ErrorString = "ErrDataIntegrity"
                    ViewRX(Nothing, False, True)
                    GoTo check_error
                End If
                If CodeAnswer(4) <> NumCmd Then
                    ' Command code 21 in place of the echo marks an error reply, whose error
                    ' number is checked after the checksum.
                    If CodeAnswer(4) = 21 Then
                        chkCodeAnswer = True 'controllo il messaggio di errore al prossimo passaggio
                    Else
                        ErrorString = "ErrDataIntegrity"
                        ViewRX(Nothing, False, True)
                        GoTo check_error
                    End If
                Else
                    chkCodeAnswer = False
                End If

                Try
                    ' The rest is L - 2 data bytes plus checksum low, checksum high and EOT, so L
                    ' + 1 bytes. E.g. L = 10: 8 data bytes, 11 bytes awaited.
                    If Not DataArrived(CShort(Dim_T5_ModStart_ToE + 1), CShort(ValueT2)) Then
                        ViewRX(Nothing, False, True)
                        ErrorString = "ErrRX"
                        GoTo check_error
                    End If
                    If Dim_T5_ModStart_ToE > 2 Then
                        DataReceive(DatiReadR, VeroInternetCollegato)
                        ViewRX(DatiReadR, False, False)
                    End If
                    DataReceive(DataAnswer, VeroInternetCollegato)
                    ViewRX(DataAnswer, False, True)
                Catch
                    ErrorString = "ErrDevice"
                    GoTo check_error
                End Try
                If DataAnswer(2) <> EOT Then
                    ErrorString = "ErrDataIntegrity"
                    ViewRX(Nothing, True, True)
                    GoTo check_error
                End If

                ' The checksum covers the echoed index, the echoed command (21 for an error reply)
                ' and the data, compared little-endian with the first two trailer bytes.
                Dim TempPachetChk As Integer = CInt(CodeAnswer(3)) + CodeAnswer(4)
                For NumTent = 1 To DatiReadR.Length
                    TempPachetChk += DatiReadR(NumTent - 1)
                Next
                If (TempPachetChk And 65535) <> DataAnswer(0) + (DataAnswer(1) * 256) Then 'Check
                    ErrorString = "ErrDataIntegrity"
                    ViewRX(Nothing, True, True)
                    GoTo check_error
                End If

                If chkCodeAnswer Then
                    ' The first two data bytes of an error reply form the error number; error 2 to
                    ' command 37 is accepted as a normal reply.
                    errNumR = DatiReadR(0) + (DatiReadR(1) * 256)
                    If NumCmd = 37 AndAlso errNumR = 2 Then
                        chkCodeAnswer = False
                    Else
                        ErrorString = "ErrCode"
                        ViewRX(Nothing, True, True)
                        GoTo check_error 'Return errore
                    End If
                End If
                If Dim_T5_ModStart_ToE > 2 Then
                    If CheckMatr Then
                        Dim MatrRX As String = Nothing
                        ' Only the first seven data bytes are compared, as characters.
                        For NumTent = 0 To 6 'controllo per le prime 7 cifre
                            MatrRX &= Chr(DatiReadR(NumTent))
                        Next
                        If MatrRX <> VarGlobal.MATRICOLA_MASTER Then
                            ErrorString = "ErrCheckMatr"
                            ViewRX(Nothing, True, True)
                            GoTo check_error
                        End If
                    End If
                End If

                If Dim_T5_ModStart_ToE > 2 Then
                    DatiRX.Add(DatiReadR) 'salvo i dati ricevuti
                    ' Each data frame goes to its handler as it arrives: 37 only with Packages and
                    ' tab TP7 not selected, 24 and 40 always.
                    Select Case NumCmd
                        Case 37 'Lettura settaggi bririzo
                            If Packages AndAlso FrmBririzo.TabControl1.SelectedTab.Name <> "TP7" Then
                                ViewGeneralRead_New(DatiReadR)
                            End If
                        Case 24 'Lettura start parziale forzature
                            ViewGeneralRead_Old(DatiReadR, TentReadBlockByte, DimDatiReadR)
                        Case 40 'Timeout
                            UpdateTimeout(DatiReadR, DimDatiReadR)
                    End Select
                End If

            Loop Until Not Packages OrElse Dim_T5_ModStart_ToE = 2

            ' Command 12's data goes through ForzaturaOK; a failed check leaves EndOK False
            ' without setting ERROR_CODE.
            If NumCmd = 12 AndAlso Not ForzaturaOK(DatiReadR) Then
                ViewRX(Nothing, True, True)
            Else
                EndOK = True
            End If
            ' The outer Do never repeats by itself; this leaves after the first full pass.
            Exit Do
        Loop

check_error:
        Form1.LedTX.BackColor = Color.Transparent
        Form1.LedRX.BackColor = Color.Transparent

        ' In VB an empty string equals Nothing, so a pass that ended with ErrorString "" skips all
        ' handling; AbortConnection also suppresses any error, leaving ERROR_CODE empty.
        If ErrorString = Nothing OrElse AbortConnection Then GoTo end_function
        Select Case ErrorString
            Case "ErrDataIntegrity"
                ' ChiudiDorato allows a single extra attempt for the whole call, shared by the
                ' integrity, receive, USB, read-only and remote password retries. Once it is used, those
                ' errors are final. With Packages no integrity retry is made.
                If Not ChiudiDorato AndAlso Not Packages Then
                    Form1.LedRX.BackColor = Color.Yellow
                    ChiudiDorato = True
                    GoTo start_function '(18/07/2022): Tentativo Read data again 
                End If

                ERROR_CODE = ErrorString
                Form1.LedRX.BackColor = Color.Yellow


            Case "ErrDevice"
                Form1.LedTX.BackColor = Color.Red
                ERROR_CODE = ErrorString
                ' An internet link is dropped on device errors, through FrmInstallazione's connect
                ' button handler when that form is open, otherwise through DisConnectBoard.
                If InternetConnected Then
                    If IsOpen("FrmInstallazione") Then
                        FrmInstallazione.ButtonConnetti_Click(Nothing, Nothing)
                    Else
                        DisConnectBoard()
                    End If
                End If

            Case "ErrRX"
                'provo a richiedere il comando fino a 4 volte per importanza
                If (NumCmd = 16 OrElse NumCmd = 17 OrElse NumCmd = 19 OrElse NumCmd = 51 OrElse NumCmd = 52) AndAlso
                    Not (IsOpen("FrmGSM") AndAlso Not DCD AndAlso Not InternetConnected) Then
                    ' These firmware pages are sent up to five times in all before a receive
                    ' failure is reported, except when FrmGSM is open with neither carrier nor
                    ' internet.
                    TentRX += 1
                    If TentRX < 5 Then GoTo start_function
                Else
                    ' Over internet or carrier one retry is made; a second receive failure on
                    ' internet drops the link as for ErrDevice.
                    If InternetConnected OrElse DCD Then
                        If Not ChiudiDorato Then
                            ChiudiDorato = True
                            GoTo start_function  '(18/07/2022): Tentativo Read data again 
                        Else
                            If InternetConnected Then
                                If IsOpen("FrmInstallazione") Then
                                    FrmInstallazione.ButtonConnetti_Click(Nothing, Nothing)
                                Else
                                    DisConnectBoard()
                                End If
                            End If
                        End If
                    Else
                        Try
                            ' On a local USB link the port is looked up again via GetUSBT.GetUSB
                            ' and reopened if its name changed, then one retry is made. Any
                            ' exception here is swallowed and the error is reported below.
                            If Not ChiudiDorato AndAlso Not CONN_DIR AndAlso Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "USB" Then
                                Dim sPort As String = GetUSBT.GetUSB("ICI")
                                If sPort <> "" AndAlso SP.PortName <> sPort Then
                                    If SP.IsOpen Then SP.Close()
                                    SP.PortName = sPort
                                    SP.Open()
                                End If
                                ChiudiDorato = True
                                GoTo start_function
                            End If
                        Catch
                        End Try
                    End If
                End If
                ' Every ErrRX path that does not retry ends here with a red RX led.
                Form1.LedRX.BackColor = Color.Red
                ERROR_CODE = ErrorString


            Case "ErrCheckMatr"
                ERROR_CODE = ErrorString

            Case "ErrCode"
                ' ERROR_CODE takes the form "ErrCode:n", extended to "ErrCode:3:x:y" for error 3.
                ERROR_CODE = ErrorString & ":" & errNumR
                Select Case errNumR  'Codice errore
                    Case 1
                    Case 2
                    Case 3 'Invio comando gestione bloccata
                        ReDim Preserve DatiReadR(0 To DatiReadR.Length - 1)
                        ' Data bytes 2 and 3 are appended, so an error 3 reply must carry at least
                        ' four data bytes.
                        ERROR_CODE &= ":" & DatiReadR(2) & ":" & DatiReadR(3) 'contiene l'indice del comando e dell'operazione bloccata
                    Case 4 'Requested data not writable 
                    Case 5 'Insert password
                        If CONN_DIR Then 'password per la connessione diretta
                            ' Read-only user on a direct link: if SetPassword(49) returns 2 and
                            ' the extra attempt is unused, command 50 is sent with RealPassword
                            ' and the command retried.
                            If CostantiCheck.Livello = 1 Then 'Utente Read Only
                                If SetPassword(49, "", "") = 2 AndAlso Not ChiudiDorato Then
                                    ChiudiDorato = True
                                    CursorOFF(True, False)
                                    SetPassword(50, RealPassword, "")
                                    CursorON(True, "")
                                    GoTo start_function
                                Else
                                    GoTo end_function 'esco dal ciclo perchè c'è un errore
                                End If

                            Else 'utente con diritti di scrittura
                                ' A user with write rights is asked for the password in a dialog;
                                ' this retry does not use ChiudiDorato, so it repeats as long as
                                ' the dialog reports success.
                                CursorOFF(True, True)
                                FrmInsertPassword.ShowDialog()
                                If Password_ConnDir_OK Then
                                    GoTo start_function
                                Else
                                    GoTo end_function
                                End If
                            End If
                        Else 'password per la connessione da remoto
                            ' Remote link: the stored password is resent and the command retried
                            ' if SetPassword returns 2.
                            If SetPassword(49, Form1.DatabaseDataSet.TabAnagraficaMaster(0).Password, "") = 2 AndAlso Not ChiudiDorato Then
                                ChiudiDorato = True
                                GoTo start_function
                            Else
                                GoTo end_function
                            End If
                        End If
                End Select
        End Select

end_function:
        ' The payload is consumed here; the two early exits clear it themselves before jumping
        ' past this line.
        DatiTX.Clear()
exit_function:
        ' Paused timers restart only if internet is still connected; after command 57 they stay
        ' stopped.
        If InternetConnected AndAlso NumCmd <> 57 Then
            Form1.TimerKeepAlive.Start()
            Form1.TimerInternetDisconnect.Start()
        End If
        SendingCommand = False
        Return EndOK
    End Function

End Module
