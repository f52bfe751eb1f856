''' <summary>
''' Sends commands that reprogram and configure devices over the serial link, each built in
''' Seriale.DatiTX and sent with SendCommand. SendFW streams a prepared firmware image from the
''' temporary folder as numbered 256-byte frames, then a shorter last frame, then a closing frame.
''' It mirrors progress on Form1's status bar and an optional second bar, and deletes its temporary
''' files when it finishes or aborts. InSendFW stays raised during the transfer, and STOP_FW is
''' polled between frames to abort. SincronizzaOrologio sends a clock setting taken from the PC or
''' from its arguments.
''' </summary>
Module Comandi

    Public InSendFW As Boolean

    ''' <summary>
    ''' The extension of FileName is ignored: the image read is its base name with .dat, in DirTemp.
    ''' Returns True only after the closing frame is sent, and False in every other case.
    ''' </summary>
    Public Function SendFW(ByVal FileName As String, ByVal TipoFW As Byte, Optional ByVal Indirizzi() As Byte = Nothing, Optional ByVal PB2 As MyPB = Nothing) As Boolean

        Dim ImageFileName As String
        Dim BytesLen As Integer
        Dim Campioni As Integer
        Dim Residuo As Integer
        Dim FNum As Byte
        Dim i As Integer

        ImageFileName = System.IO.Path.GetFileNameWithoutExtension(FileName) & ".dat"

        If System.IO.File.Exists(VarGlobal.DirTemp & "\" & ImageFileName) = False Then
            Return False
        End If

        ' Calcolo del numero campioni
        BytesLen = FileLen(VarGlobal.DirTemp & "\" & ImageFileName)
        ' For a 1000-byte image this gives 3 full frames and a 232-byte remainder.
        Campioni = BytesLen \ 256
        Residuo = BytesLen Mod 256

        FNum = FreeFile()

        Try
            FileOpen(FNum, VarGlobal.DirTemp & "\" & ImageFileName, OpenMode.Binary)
        Catch ex As Exception
            SendFW = False
            GoTo Fine
        End Try

        InSendFW = True

        ' Value is zeroed before Maximum is set, so a value left from an earlier run never exceeds
        ' the new maximum. The maximum counts each full frame, plus one step for the remainder
        ' stage and one for the closing frame.
        Form1.StatusPB.Value = 0
        UpdatePB2(PB2)
        Form1.StatusPB.Style = ProgressBarStyle.Blocks
        Form1.StatusPB.Maximum = Campioni + 2
        UpdatePB2(PB2)

        ' Invio dei campioni della FW
        For i = 1 To Campioni
            If VarGlobal.STOP_FW Then
                Form1.StatusLabel.Text = SetMenu.QWE(44)
                Functions.Wait(10)
                GoTo Fine
            End If

            ' The 1-based frame number is sent low byte first, then high byte: frame 300 gives 44
            ' and 1.
            Dim IdxArray As Byte = i Mod 256
            Dim CodePage As Byte = i \ 256

            Dim Dato_loc(255) As Byte
            ' Binary-mode positions are 1-based, so frame i starts at (i - 1) * 256 + 1; frame 2
            ' reads bytes 257 to 512.
            FileGet(FNum, Dato_loc, ((i - 1) * 256) + 1)
            Seriale.DatiTX.Add(IdxArray)
            Seriale.DatiTX.Add(CodePage)
            For j As Integer = 1 To 256 : Seriale.DatiTX.Add(Dato_loc(j - 1)) : Next
            ' A failed send jumps to cleanup with SendFW still at its default False.
            If Not Seriale.SendCommand(0, TipoFW, False, False) Then GoTo Fine

            Form1.StatusPB.Value += 1
            Form1.StatusStrip1.Refresh()
            UpdatePB2(PB2)
        Next

        ' Invio dell'ultimo campione
        If Residuo > 0 Then

            If VarGlobal.STOP_FW Then
                Form1.StatusLabel.Text = SetMenu.QWE(44)
                Functions.Wait(10)
                GoTo Fine
            End If

            Dim Dato_loc(Residuo - 1) As Byte
            ' After the For loop, i equals Campioni + 1, so the remainder takes the next frame
            ' number and offset. For 1000 bytes, that is frame 4, read from position 769, with 232
            ' bytes.
            FileGet(FNum, Dato_loc, ((i - 1) * 256) + 1)
            Seriale.DatiTX.Add(i Mod 256)
            Seriale.DatiTX.Add(i \ 256)
            For j As Integer = 1 To Residuo : Seriale.DatiTX.Add(Dato_loc(j - 1)) : Next
            If Not Seriale.SendCommand(0, TipoFW, False, False) Then GoTo Fine
        End If

        ' Counted even when there is no remainder, so the bar still reaches its maximum after the
        ' closing frame.
        Form1.StatusPB.Value += 1
        UpdatePB2(PB2)

        If VarGlobal.STOP_FW Then
            Form1.StatusLabel.Text = SetMenu.QWE(44)
            Functions.Wait(10)
            GoTo Fine
        End If

        ' The closing frame carries frame number 0. For these two types it carries nothing else;
        ' for other types the target addresses follow.
        If (TipoFW = 16) Or (TipoFW = 51) Then ' SE E' FIRMWARE CONVERTITORE (ICU) O FIRMWARE ANALOGICO
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
            If Not Seriale.SendCommand(0, TipoFW, False, False) Then GoTo Fine
        Else
            Seriale.DatiTX.Add(&H0) ' SE E' FIRMWARE TERMINALI
            Seriale.DatiTX.Add(&H0)

            If Not Indirizzi Is Nothing Then

                ' Errors while appending addresses are ignored, and the frame is still sent with
                ' whatever was added.
                Try

                    For j As Byte = 1 To Indirizzi.Length
                        Seriale.DatiTX.Add(Indirizzi(j - 1)) ' E Indirizzo del Terminale
                    Next

                Catch

                End Try

            End If

            If Not Seriale.SendCommand(0, TipoFW, False, False) Then GoTo Fine

        End If

        Form1.StatusPB.Value += 1
        UpdatePB2(PB2)

        SendFW = True

Fine:
        ' Reached on success and on every abort after the open. Both the .dat image and the file
        ' named like FileName in DirTemp are deleted, so another attempt needs them prepared
        ' again.
        FileClose(FNum)
        sFileDelete(VarGlobal.DirTemp & "\" & ImageFileName)
        sFileDelete(VarGlobal.DirTemp & "\" & IO.Path.GetFileName(FileName))

        Form1.StatusPB.Value = 0
        UpdatePB2(PB2)

        InSendFW = False

        Return SendFW

    End Function

    ''' <summary>
    ''' Copies Form1.StatusPB's maximum and value onto the optional second bar, and shows that bar
    ''' only while the value is above zero.
    ''' </summary>
    Private Sub UpdatePB2(ByVal PB2 As MyPB)

        If PB2 Is Nothing = False Then
            With Form1.StatusPB
                PB2.Maximum = .Maximum
                PB2.Value = .Value
                PB2.Visible = .Value > 0
            End With
        End If

    End Sub

    ''' <summary>
    ''' A day of 0 selects the PC clock and ignores the other arguments; otherwise all six values
    ''' are sent as given. Returns True only when the send succeeds, otherwise the default False.
    ''' </summary>
    Public Function SincronizzaOrologio(Optional ByVal year As Byte = 0, Optional ByVal month As Byte = 0, Optional ByVal day As Byte = 0, Optional ByVal hour As Byte = 0, Optional ByVal minute As Byte = 0, Optional ByVal second As Byte = 0) As Boolean

        Dim _year, _month, _day, _hour, _minute, _second As Byte

        If day = 0 Then

            Dim _now As Date = Now
            ' Only the last two digits of the year are sent.
            _year = _now.Year Mod 100
            _month = _now.Month
            _day = _now.Day
            _hour = _now.Hour
            _minute = _now.Minute
            _second = _now.Second

        Else

            _year = year
            _month = month
            _day = day
            _hour = hour
            _minute = minute
            _second = second

        End If

        ' The six bytes go out in year, month, day, hour, minute, second order as command 20.
        Seriale.DatiTX.Add(_year) ' aa
        Seriale.DatiTX.Add(_month) ' mm
        Seriale.DatiTX.Add(_day) ' gg
        Seriale.DatiTX.Add(_hour) ' hh
        Seriale.DatiTX.Add(_minute) ' mn
        Seriale.DatiTX.Add(_second) ' ss

        If Seriale.SendCommand(0, 20, False, False) Then Return True

    End Function

End Module
