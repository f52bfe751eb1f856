Imports System.Data.SqlServerCe
Imports System.Text.Encoding

Partial Module Functions
 

#Region "Supervisione"
#Region "Alarm List"

    ''' <summary>
    ''' Get alarm string from active alarms 
    ''' </summary>
    Public Function GetAlmString(ByVal Alm As UInt64, ByVal TipoSlave As Byte, Optional ByVal CrLf As Boolean = False, Optional ByVal FromReadAlarm As Boolean = False) As String

        ' Builds one string of localized alarm texts, one for each set bit that TipoSlave
        ' recognises, in ascending bit order. Set bits that a unit type does not test are ignored.
        ' A TipoSlave with no Case, such as 6 or 7, returns "".
        Dim ReturnValue As String
        Dim Delimiter As String = ". "
        ' The default joins alarms on one line with ". ". CrLf puts each alarm on its own line.
        If CrLf Then
            Delimiter = Chr(13) + Chr(10)
        End If
        ReturnValue = ""
        Select Case TipoSlave
            Case 1
                ' Each test relies on a nonzero And result counting as True. The order of the
                ' tests sets the order of the listed alarms.
                If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(111) & Delimiter 'Errore sonda ambiente
                If (Alm And 2) Then ReturnValue = ReturnValue & SetMenu.QWE(112) & Delimiter
                If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(113) & Delimiter
                If (Alm And 8) Then ReturnValue = ReturnValue & SetMenu.QWE(114) & Delimiter
                If (Alm And 16) Then ReturnValue = ReturnValue & SetMenu.QWE(115) & Delimiter
                If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(116) & Delimiter
                If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(117) & Delimiter
                ' For type 1, bits 128, 512 to 4096 and 16384 are not reported. Bit 8192 shows
                ' text 500, while type 2 shows text 124 for the same bit.
                If (Alm And 256) Then ReturnValue = ReturnValue & SetMenu.QWE(499) & Delimiter 'allarme da BMS
                If (Alm And 8192) Then ReturnValue = ReturnValue & SetMenu.QWE(500) & Delimiter 'allarme in 
                If (Alm And 32768) Then ReturnValue = ReturnValue & SetMenu.QWE(126) & Delimiter 'allarme linea seriale
                If (Alm And 65536) Then ReturnValue = ReturnValue & SetMenu.QWE(9) & Delimiter 'allarme connessione    
                If (Alm And 131072) Then ReturnValue = ReturnValue & SetMenu.QWE(502) & Delimiter 'allarme modifica setpoint
            Case 2
                If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(111) & Delimiter 'Errore sonda ambiente
                If (Alm And 2) Then ReturnValue = ReturnValue & SetMenu.QWE(112) & Delimiter
                If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(113) & Delimiter
                If (Alm And 8) Then ReturnValue = ReturnValue & SetMenu.QWE(114) & Delimiter
                If (Alm And 16) Then ReturnValue = ReturnValue & SetMenu.QWE(115) & Delimiter
                If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(116) & Delimiter
                If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(117) & Delimiter
                If (Alm And 128) Then ReturnValue = ReturnValue & SetMenu.QWE(118) & Delimiter 'Motore non funziona
                If (Alm And 256) Then ReturnValue = ReturnValue & SetMenu.QWE(119) & Delimiter 'Compressore non parte
                If (Alm And 512) Then ReturnValue = ReturnValue & SetMenu.QWE(120) & Delimiter 'Quadro da spegnere
                If (Alm And 1024) Then ReturnValue = ReturnValue & SetMenu.QWE(121) & Delimiter 'Allarme fan controller
                If (Alm And 2048) Then ReturnValue = ReturnValue & SetMenu.QWE(122) & Delimiter 'UTA Fermo
                If (Alm And 4096) Then ReturnValue = ReturnValue & SetMenu.QWE(123) & Delimiter 'Controllore off-line
                If (Alm And 8192) Then ReturnValue = ReturnValue & SetMenu.QWE(124) & Delimiter 'allarme da BMS
                If (Alm And 16384) Then ReturnValue = ReturnValue & SetMenu.QWE(125) & Delimiter
                If (Alm And 32768) Then ReturnValue = ReturnValue & SetMenu.QWE(126) & Delimiter 'allarme linea seriale
                If (Alm And 65536) Then ReturnValue = ReturnValue & SetMenu.QWE(9) & Delimiter 'allarme connessione    
                If (Alm And 131072) Then ReturnValue = ReturnValue & SetMenu.QWE(502) & Delimiter 'allarme modifica setpoint
            Case 3
                'FC
                If FromReadAlarm = False Then
                    If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(322) & Delimiter	'AL Sonda ambiente fuori range
                    If (Alm And 2) Then ReturnValue = ReturnValue & SetMenu.QWE(323) & Delimiter	'AL Sonda antigelo fuori range
                    If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(324) & Delimiter	'AL Tubi congelati
                    If (Alm And 8) Then ReturnValue = ReturnValue & SetMenu.QWE(325) & Delimiter	'AL Sonda lingua di ghiaccio fuori range 
                    If (Alm And 16) Then ReturnValue = ReturnValue & SetMenu.QWE(326) & Delimiter 	'AL Tubi congelati scambiatore principale
                    If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(327) & Delimiter	'AL Sonda pavimento fuori range
                    If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(328) & Delimiter	'AL Sonda aria esterna fuori range
                    If (Alm And 128) Then ReturnValue = ReturnValue & SetMenu.QWE(329) & Delimiter	'AL Sonda aria esterna fuori range (Terziario)
                    If (Alm And 256) Then ReturnValue = ReturnValue & SetMenu.QWE(330) & Delimiter 'AL1 Limite 1 intevenuto
                    If (Alm And 512) Then ReturnValue = ReturnValue & SetMenu.QWE(331) & Delimiter 'AL2 Limite 2 intevenuto
                    If (Alm And 1024) Then ReturnValue = ReturnValue & SetMenu.QWE(332) & Delimiter  'AL3 Anomalia sbrinamento 
                    If (Alm And 2048) Then ReturnValue = ReturnValue & SetMenu.QWE(345) & Delimiter  'AL4 Allarmi Unita Uno
                    If (Alm And 4096) Then ReturnValue = ReturnValue & SetMenu.QWE(346) & Delimiter  'AL5 Allarmi Unita Due
                    If (Alm And 8192) Then ReturnValue = ReturnValue & SetMenu.QWE(347) & Delimiter  'AL6 Allarmi Unita Tre
                    If (Alm And 16384) Then ReturnValue = ReturnValue & SetMenu.QWE(348) & Delimiter 'AL7 Allarmi Unita Quattro
                    If (Alm And 32768) Then ReturnValue = ReturnValue & SetMenu.QWE(349) & Delimiter 'AL8 Comando flussostato o allarme ventilconvettore
                    ' Each sensor channel uses two adjacent bits. They share texts 352 and 353,
                    ' and the suffix tells the channels apart. Changing text 352 or 353 changes
                    ' every channel that uses it.
                    If (Alm And 65536) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT1" & Delimiter 'PT1_OPEN
                    If (Alm And 131072) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT1" & Delimiter 'PT1_CLOSE
                    If (Alm And 262144) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT2" & Delimiter 'PT2_OPEN
                    If (Alm And 524288) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT2" & Delimiter 'PT2_CLOSE
                    If (Alm And 1048576) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT3" & Delimiter 'PT3_OPEN
                    If (Alm And 2097152) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT3" & Delimiter 'PT3_CLOSE
                    If (Alm And 4194304) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " NTC" & Delimiter 'NTC_CLOSE
                    If (Alm And 8388608) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " NTC" & Delimiter 'NTC_OPEN
                    If (Alm And 16777216) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " 0-10V" & Delimiter 'ANA1_CLOSE
                    If (Alm And 33554432) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " 0-10V" & Delimiter 'ANA1_OPEN
                    ' Bits 26 and 27 mean something different for type 4, where they show the
                    ' 4-20mA channel texts.
                    If (Alm And 67108864) Then ReturnValue = ReturnValue & SetMenu.QWE(440) & Delimiter 'AL_VALVOLE
                    If (Alm And 134217728) Then ReturnValue = ReturnValue & SetMenu.QWE(482) & Delimiter 'Allarme Ingresso Digitale
                Else
                    ' Here the list holds bit numbers instead of texts. Only bits 0 to 15 are
                    ' checked, and Delimiter is not used. For example, Alm = 5 gives "0 - 2 - ".
                    ' The next step shortens that to "0 - 2" and puts text 380 in front.
                    Dim x As Integer = 0
                    For x = 0 To 15
                        If (Alm And CLng(Math.Pow(2, x))) Then
                            ReturnValue = ReturnValue & CStr(x) & " - "
                        End If
                    Next
                    If ReturnValue <> "" Then
                        ' Removes the last " - " (three characters). This runs only when at least
                        ' one bit was found, so the length is never below three.
                        ReturnValue = ReturnValue.Substring(0, ReturnValue.Length - 3)
                        ReturnValue = SetMenu.QWE(380) & ReturnValue
                    End If
                End If
                'End of FC
            Case 4
                'DC
                If FromReadAlarm = False Then
                    If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(322) & Delimiter	'AL Sonda ambiente fuori range
                    If (Alm And 2) Then ReturnValue = ReturnValue & SetMenu.QWE(323) & Delimiter	'AL Sonda antigelo fuori range
                    If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(324) & Delimiter	'AL Tubi congelati
                    If (Alm And 8) Then ReturnValue = ReturnValue & SetMenu.QWE(325) & Delimiter	'AL Sonda lingua di ghiaccio fuori range 
                    If (Alm And 16) Then ReturnValue = ReturnValue & SetMenu.QWE(326) & Delimiter 	'AL Tubi congelati scambiatore principale
                    If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(327) & Delimiter	'AL Sonda pavimento fuori range
                    ' Bits 64 and 128 use texts 350 and 351 here, where type 3 uses 328 and 329.
                    If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(350) & Delimiter	'AL deumidificatore non partito
                    If (Alm And 128) Then ReturnValue = ReturnValue & SetMenu.QWE(351) & Delimiter	'AL pressostato
                    If (Alm And 256) Then ReturnValue = ReturnValue & SetMenu.QWE(330) & Delimiter 'AL1 Limite 1 intevenuto
                    If (Alm And 512) Then ReturnValue = ReturnValue & SetMenu.QWE(331) & Delimiter 'AL2 Limite 2 intevenuto
                    If (Alm And 1024) Then ReturnValue = ReturnValue & SetMenu.QWE(332) & Delimiter  'AL3 Anomalia sbrinamento 
                    If (Alm And 2048) Then ReturnValue = ReturnValue & SetMenu.QWE(345) & Delimiter  'AL4 Allarmi Unita Uno
                    If (Alm And 4096) Then ReturnValue = ReturnValue & SetMenu.QWE(346) & Delimiter  'AL5 Allarmi Unita Due
                    If (Alm And 8192) Then ReturnValue = ReturnValue & SetMenu.QWE(347) & Delimiter  'AL6 Allarmi Unita Tre
                    If (Alm And 16384) Then ReturnValue = ReturnValue & SetMenu.QWE(348) & Delimiter 'AL7 Allarmi Unita Quattro
                    If (Alm And 32768) Then ReturnValue = ReturnValue & SetMenu.QWE(349) & Delimiter 'AL8 Comando flussostato o allarme ventilconvettore
                    If (Alm And 65536) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT1" & Delimiter 'PT1_OPEN
                    If (Alm And 131072) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT1" & Delimiter 'PT1_CLOSE
                    If (Alm And 262144) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT2" & Delimiter 'PT2_OPEN
                    If (Alm And 524288) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT2" & Delimiter 'PT2_CLOSE
                    If (Alm And 1048576) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " PT3" & Delimiter 'PT3_OPEN
                    If (Alm And 2097152) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " PT3" & Delimiter 'PT3_CLOSE
                    If (Alm And 4194304) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " NTC" & Delimiter 'NTC_CLOSE
                    If (Alm And 8388608) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " NTC" & Delimiter 'NTC_OPEN
                    If (Alm And 16777216) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " 0-10V" & Delimiter 'ANA1_CLOSE
                    If (Alm And 33554432) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " 0-10V" & Delimiter 'ANA1_OPEN
                    If (Alm And 67108864) Then ReturnValue = ReturnValue & SetMenu.QWE(352) & " 4-20mA" & Delimiter 'I420_CLOSE
                    If (Alm And 134217728) Then ReturnValue = ReturnValue & SetMenu.QWE(353) & " 4-20mA" & Delimiter 'I420_OPEN
              
                End If
                'End of DC
            Case 5
                'FC+ACS
                If FromReadAlarm = False Then 'Errore in Visualizzazione allarmi analogici
                    If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(383) & Delimiter	'AL Sonda ambiente fuori range
                    If (Alm And 2) Then ReturnValue = ReturnValue & SetMenu.QWE(384) & Delimiter	'AL Sonda antigelo fuori range
                    If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(385) & Delimiter	'AL Tubi congelati
                    If (Alm And 8) Then ReturnValue = ReturnValue & SetMenu.QWE(386) & Delimiter	'AL Sonda lingua di ghiaccio fuori range 
                    If (Alm And 16) Then ReturnValue = ReturnValue & SetMenu.QWE(387) & Delimiter 	'AL Tubi congelati scambiatore principale
                    If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(388) & Delimiter	'AL Sonda pavimento fuori range
                    If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(389) & Delimiter	'AL Sonda Acs fuori range
                    ' Bits 128 and 32768 reuse texts 113 and 116, which type 1 uses for bits 4 and
                    ' 32.
                    If (Alm And 128) Then ReturnValue = ReturnValue & SetMenu.QWE(113) & Delimiter
                    If (Alm And 32768) Then ReturnValue = ReturnValue & SetMenu.QWE(116) & Delimiter
                Else
                    ' When reading alarms, only bits 1, 4, 32 and 64 are reported, and bits 1, 4
                    ' and 32 map to different texts than in the branch above.
                    If (Alm And 1) Then ReturnValue = ReturnValue & SetMenu.QWE(111) & Delimiter 'Errore sonda ambiente
                    If (Alm And 4) Then ReturnValue = ReturnValue & SetMenu.QWE(113) & Delimiter
                    If (Alm And 32) Then ReturnValue = ReturnValue & SetMenu.QWE(116) & Delimiter
                    If (Alm And 64) Then ReturnValue = ReturnValue & SetMenu.QWE(389) & Delimiter	'AL Sonda Acs fuori range
                End If
            Case 8
                'Flessibile ACS
                Dim y As Int32 = 0
                ' Bit 0 is never tested for this unit type. Bit y reads text 900 + y, so Alm = 6
                ' lists texts 901 and 902. Math.Pow gives exact powers of two up to 2^63, which
                ' still fits in UInt64.
                For y = 1 To 63
                    If (Alm And CULng(Math.Pow(2, y))) Then
                        If SetMenu.QWE(900 + y) <> "" Then 'Verifica perchè è presente un'altra cella dell'array che non va toccata.
                            ' Trim removes padding around the stored text, so the delimiter alone
                            ' separates entries.
                            ReturnValue = ReturnValue & Trim(SetMenu.QWE(900 + y)) & Delimiter
                        End If
                    End If
                Next
        End Select
        ' Every entry, including the last, ends with Delimiter, so cutting at its last occurrence
        ' drops only the trailing separator. For example, with texts A and B the string "A. B. "
        ' becomes "A. B". If nothing was appended, the result stays "".
        If ReturnValue.Contains(Delimiter) Then
            ReturnValue = ReturnValue.Remove(ReturnValue.LastIndexOf(Delimiter))
        End If
        Return ReturnValue
    End Function

 

#End Region

#End Region

End Module
