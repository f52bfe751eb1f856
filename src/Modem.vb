''' <summary>
''' AT dialogue with the GSM modem on Seriale.SP, before the binary protocol starts.
''' </summary>
Module Modem

    ''' <summary>
    ''' Writes the AT command and collects the modem's text until a final result code (OK, ERROR,
    ''' CONNECT, NO CARRIER, BUSY, NO ANSWER, NO DIALTONE) or until TimeOut seconds have passed.
    ''' Returns the text received, "" when there was none. The port is opened if it is closed.
    ''' </summary>
    Public Function ModemAnswer(ByVal Cmd As String, ByVal TimeOut As Integer) As String
        Dim Risposta As String = ""
        Try
            If Not SP.IsOpen Then
                SP.Open()
                Wait(0.1)
            End If
            SP.DiscardInBuffer()
            SP.Write(Cmd)

            Dim SW As Stopwatch = Stopwatch.StartNew
            Do
                If SP.BytesToRead > 0 Then
                    Risposta &= SP.ReadExisting()
                    ' Only ended lines are checked; the last piece may still be arriving. After
                    ' CONNECT the line carries the binary protocol, so nothing more is read.
                    Dim Righe() As String = Risposta.Split({vbCr, vbLf}, StringSplitOptions.None)
                    For i As Integer = 0 To Righe.Length - 2
                        Dim Riga As String = Righe(i)
                        If Riga = "OK" OrElse Riga.StartsWith("ERROR") OrElse Riga.StartsWith("+CME ERROR") OrElse
                           Riga.StartsWith("CONNECT") OrElse Riga = "NO CARRIER" OrElse Riga = "BUSY" OrElse
                           Riga = "NO ANSWER" OrElse Riga = "NO DIALTONE" Then Return Risposta
                    Next
                End If
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop While SW.ElapsedMilliseconds <= TimeOut * 1000
        Catch
        End Try
        Return Risposta
    End Function

End Module
