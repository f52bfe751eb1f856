' Sends data-logger and output-forcing commands to the instrument and keeps the form in step with
' the results, and also loads the configuration buffer Cfg from a database row or from the form's
' controls. Each device operation follows the same order: it disables the buttons, calls CursorON,
' appends the payload bytes to the shared DatiTX list, calls SendCommand with a code (65 to
' delete, 12 to force), then restores the UI whatever the outcome. Forcing starts a one-shot timer
' (TimerF2) whose tick clears the label highlights that a successful start set.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation before any command, with the button's tooltip as the title; answering
    ''' No leaves the device and the grid untouched.
    ''' </summary>
    Private Sub ButtonDelete_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDLDelete.Click

        If MsgBox(QWE(391), MsgBoxStyle.YesNo, ToolTip1.GetToolTip(sender)) = MsgBoxResult.No Then Exit Sub
        ' The buttons stay disabled until the command returns, so a second command cannot be
        ' queued into DatiTX while one is in progress.
        ButtonL.Enabled = False
        ButtonDLRead.Enabled = False
        ButtonDLDelete.Enabled = False
        ButtonDLSave.Enabled = False
        ButtonDLClear.Enabled = False
        CursorON(True)
        ' The payload is sent exactly as listed; the device reads it by position, so the byte
        ' order must not change.
        Dim DatiRX() As Byte = {0, 0, 0, 8, 0, 100, &H6, &HFF}
        DatiTX.AddRange(DatiRX) 'Indirizzo inattivo=0

        If Not SendCommand(0, 65) Then
            CursorOFF(True)
            ShowMsgBoxError()
        Else
            ' The grid is cleared only after the device confirms the delete; on failure the rows
            ' stay visible.
            DGV.Rows.Clear()

            CursorOFF(True)
            FlashBorder(DGV, "Lime")
        End If
        ' These lines run on both the success and the failure path, so the UI never stays locked
        ' after a failed send.
        ButtonL.Enabled = True
        ButtonDLRead.Enabled = True
        ButtonDLDelete.Enabled = True
        ButtonDLSave.Enabled = True
        ButtonDLClear.Enabled = True
    End Sub

    ''' <summary>
    ''' Exports the grid as semicolon-separated text: one header row, then one line per grid row,
    ''' with a trailing semicolon on every line.
    ''' </summary>
    Private Sub ButtonDLSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDLSave.Click
        If DGV.RowCount = 0 Then Exit Sub
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Try
            Dim csv As String = ""
            ' The loops count from 1 and subtract 1 because grid columns and rows are indexed from
            ' zero.
            For i = 1 To Me.DGV.ColumnCount
                csv += DGV.Columns(i - 1).HeaderText + ";"
            Next
            csv += vbCrLf

            'importazione dati
            For rows = 1 To DGV.RowCount
                For cols = 1 To Me.DGV.ColumnCount
                    ' The & operator turns a Nothing cell into an empty string, so empty cells
                    ' become empty fields and do not raise an error.
                    csv &= DGV(cols - 1, rows - 1).Value & ";"
                Next
                csv += vbCrLf
            Next
            IO.File.WriteAllText(SaveFileDialog1.FileName, csv, System.Text.Encoding.UTF8)
        Catch
            ' An error from SQL Server goes to ErrorDB; any other error, such as a file write
            ' failure, is shown with its description.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB()
            Else
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the local grid and sends nothing to the device, unlike ButtonDelete_Click,
    ''' although both use the same confirmation text.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDLClear.Click
        If DGV.RowCount = 0 Then Exit Sub
        If MsgBox(QWE(391), MsgBoxStyle.YesNo, ToolTip1.GetToolTip(sender)) = MsgBoxResult.No Then Exit Sub
        DGV.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Handles both Start and Stop. Stop skips the validation and the duration, so it sends T_Sec =
    ''' 0, but it still packs the current checkbox settings.
    ''' </summary>
    Private Sub BFstartstop_Click(sender As System.Object, e As System.EventArgs) Handles BFstart.Click, BFstop.Click
        ' Start is refused unless at least one CheckBox inside a GroupBox placed directly on
        ' TP_Stato_Out is checked; NonClickato becomes True as soon as one is found.
        If sender Is BFstart Then
            Dim NonClickato As Boolean = False
            For Each G As Control In TP_Stato_Out.Controls
                If TypeOf G Is GroupBox Then
                    For Each C As Control In G.Controls
                        If TypeOf C Is CheckBox Then
                            If CType(C, CheckBox).Checked Then NonClickato = True : Exit For
                        End If
                    Next
                    If NonClickato Then Exit For
                End If
            Next
            If Not NonClickato Then
                MsgBox(QWE(344), MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        Dim T_Sec As Long = 0 'Secondi complessivi
        If sender Is BFstart Then
            ' The picker's time of day becomes the forcing length in seconds, for example 01:30:00
            ' gives 3600 + 1800 + 0 = 5400.
            T_Sec = DTPF.Value.Hour * 3600 + DTPF.Value.Minute * 60 + DTPF.Value.Second
            If T_Sec = 0 Then
                ' A zero duration is accepted only if the user confirms with Ok. It is then sent
                ' as 65535, which the code below treats as having no local timeout.
                If MsgBox(QWE(538), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question) <> MsgBoxResult.Ok Then Exit Sub
                T_Sec = 65535
            ElseIf T_Sec > 36000 Then
                T_Sec = 36000 '10 ore
                DTPF.Text = "10:00:00"
            End If
        End If
        ' NoClose is raised for the length of the exchange and cleared at the end of the handler
        ' on both outcomes.
        NoClose = True
        BFstart.Enabled = False
        BFstop.Enabled = False
        ButtonL.Enabled = False
        CursorON(True, QWE(276))

        ' The frame layout is fixed: serial (7), &H8, the two slave addresses, the duration (2
        ' bytes), then the output words and bytes in the order below.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(&H8)
        DatiTX.Add(Cfg.IndSlave1)
        DatiTX.Add(Cfg.IndSlave2)
        LoadNumeric(T_Sec, 2)

        ' Each output owns a pair of bits, at offsets 0, 2, 4 and so on. The DomainUpDown index
        ' picks which bit of the pair is set; for example, CheckBox24 with index 1 sets 2^(2+1) =
        ' 8.
        Dim w As UInt16 = 0 'word
        If CheckBox51.Checked Then w = w Or 2 ^ (0 + DomainUpDown1.SelectedIndex)
        If CheckBox24.Checked Then w = w Or 2 ^ (2 + DomainUpDown2.SelectedIndex)
        If CheckBox23.Checked Then w = w Or 2 ^ (4 + DomainUpDown3.SelectedIndex)
        If CheckBox20.Checked Then w = w Or 2 ^ (6 + DomainUpDown4.SelectedIndex)
        If CheckBox19.Checked Then w = w Or 2 ^ (8 + DomainUpDown5.SelectedIndex)
        LoadNumeric(w, 2)

        Dim w2 As UInt16 = 0 'word
        If CheckBox15.Checked Then w2 = w2 Or 2 ^ (0 + DomainUpDown8.SelectedIndex)
        If CheckBox14.Checked Then w2 = w2 Or 2 ^ (2 + DomainUpDown7.SelectedIndex)
        If CheckBox13.Checked Then w2 = w2 Or 2 ^ (4 + DomainUpDown6.SelectedIndex)
        If CheckBox12.Checked Then w2 = w2 Or 2 ^ (6 + DomainUpDown11.SelectedIndex)
        If CheckBox11.Checked Then w2 = w2 Or 2 ^ (8 + DomainUpDown10.SelectedIndex)
        If CheckBox10.Checked Then w2 = w2 Or 2 ^ (10 + DomainUpDown9.SelectedIndex)
        LoadNumeric(w2, 2)

        ' &H7F marks an output as inactive. A checked output sends its NumericUpDown value, which
        ' is narrowed to Byte and so must be within 0–255.
        Dim uB18 As Byte = &H7F 'Set unactive
        If CheckBox22.Checked Then uB18 = NumericUpDown18.Value
        DatiTX.Add(uB18)
        Dim uB81 As Byte = &H7F 'Set unactive
        If CheckBox16.Checked Then uB81 = NumericUpDown81.Value
        DatiTX.Add(uB81)

        Dim uB19 As Byte = &H7F 'Set unactive
        If CheckBox21.Checked Then uB19 = NumericUpDown19.Value
        DatiTX.Add(uB19)

        Dim uB20 As Byte = &H7F 'Set unactive
        If CheckBox17.Checked Then uB20 = NumericUpDown20.Value
        DatiTX.Add(uB20)

        Dim uB40 As Byte = &H7F 'Set unactive
        If CheckBox18.Checked Then uB40 = NumericUpDown40.Value
        DatiTX.Add(uB40)

        Dim w17 As UInt16 = 0 'word
        If CheckBox25.Checked Then w17 = w17 Or 2 ^ (0 + DomainUpDown17.SelectedIndex)
        If CheckBox7.Checked Then w17 = w17 Or 2 ^ (2 + DomainUpDown16.SelectedIndex)
        If CheckBox6.Checked Then w17 = w17 Or 2 ^ (4 + DomainUpDown15.SelectedIndex)
        If CheckBox5.Checked Then w17 = w17 Or 2 ^ (6 + DomainUpDown14.SelectedIndex)
        If CheckBox4.Checked Then w17 = w17 Or 2 ^ (8 + DomainUpDown13.SelectedIndex)
        If CheckBox3.Checked Then w17 = w17 Or 2 ^ (10 + DomainUpDown12.SelectedIndex)
        LoadNumeric(w17, 2)

        Dim uB7 As Byte = &H7F 'Set unactive
        If CheckBox1.Checked Then uB7 = NumericUpDown82.Value
        DatiTX.Add(uB7)
        Dim uB32 As Byte = &H7F 'Set unactive
        If CheckBox9.Checked Then uB32 = NumericUpDown84.Value
        DatiTX.Add(uB32)
        Dim uB31 As Byte = &H7F 'Set unactive
        If CheckBox8.Checked Then uB31 = NumericUpDown83.Value
        DatiTX.Add(uB31)

        Dim w50 As UInt16 = 0 'word
        If CheckBox59.Checked Then w50 = w50 Or 2 ^ (0 + DomainUpDown23.SelectedIndex)
        If CheckBox56.Checked Then w50 = w50 Or 2 ^ (2 + DomainUpDown22.SelectedIndex)
        If CheckBox55.Checked Then w50 = w50 Or 2 ^ (4 + DomainUpDown21.SelectedIndex)
        If CheckBox54.Checked Then w50 = w50 Or 2 ^ (6 + DomainUpDown20.SelectedIndex)
        If CheckBox53.Checked Then w50 = w50 Or 2 ^ (8 + DomainUpDown19.SelectedIndex)
        If CheckBox52.Checked Then w50 = w50 Or 2 ^ (10 + DomainUpDown18.SelectedIndex)
        LoadNumeric(w50, 2)

        Dim uB9 As Byte = &H7F 'Set unactive
        If CheckBox2.Checked Then uB9 = NumericUpDown27.Value
        DatiTX.Add(uB9)
        Dim uB48 As Byte = &H7F 'Set unactive
        If CheckBox58.Checked Then uB48 = NumericUpDown85.Value
        DatiTX.Add(uB48)
        Dim uB37 As Byte = &H7F 'Set unactive
        If CheckBox57.Checked Then uB37 = NumericUpDown37.Value
        DatiTX.Add(uB37)

        ' The highlighting runs only after the device accepts the frame. With T_Sec = 0 (Stop),
        ' every label turns white.
        If SendCommand(0, 12) Then
            'Colore di background anche per la label relativa al campo input.
            If T_Sec > 0 AndAlso CheckBox51.Checked Then LabelT248.BackColor = Color.Khaki Else LabelT248.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox24.Checked Then LabelT247.BackColor = Color.Khaki Else LabelT247.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox23.Checked Then LabelT246.BackColor = Color.Khaki Else LabelT246.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox22.Checked Then LabelT245.BackColor = Color.Khaki Else LabelT245.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox21.Checked Then LabelT244.BackColor = Color.Khaki Else LabelT244.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox20.Checked Then LabelT243.BackColor = Color.Khaki Else LabelT243.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox19.Checked Then LabelT242.BackColor = Color.Khaki Else LabelT242.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox17.Checked Then LabelT241.BackColor = Color.Khaki Else LabelT241.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox18.Checked Then LabelT240.BackColor = Color.Khaki Else LabelT240.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox16.Checked Then LabelT239.BackColor = Color.Khaki Else LabelT239.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox15.Checked Then LabelT238.BackColor = Color.Khaki Else LabelT238.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox14.Checked Then LabelT237.BackColor = Color.Khaki Else LabelT237.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox13.Checked Then LabelT236.BackColor = Color.Khaki Else LabelT236.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox12.Checked Then LabelT235.BackColor = Color.Khaki Else LabelT235.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox11.Checked Then LabelT234.BackColor = Color.Khaki Else LabelT234.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox10.Checked Then LabelT233.BackColor = Color.Khaki Else LabelT233.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox9.Checked Then LabelT232.BackColor = Color.Khaki Else LabelT232.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox8.Checked Then LabelT231.BackColor = Color.Khaki Else LabelT231.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox1.Checked Then LabelT230.BackColor = Color.Khaki Else LabelT230.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox25.Checked Then LabelT229.BackColor = Color.Khaki Else LabelT229.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox7.Checked Then LabelT228.BackColor = Color.Khaki Else LabelT228.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox6.Checked Then LabelT227.BackColor = Color.Khaki Else LabelT227.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox5.Checked Then LabelT226.BackColor = Color.Khaki Else LabelT226.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox4.Checked Then LabelT225.BackColor = Color.Khaki Else LabelT225.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox3.Checked Then LabelT224.BackColor = Color.Khaki Else LabelT224.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox58.Checked Then LabelT349.BackColor = Color.Khaki Else LabelT349.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox57.Checked Then LabelT348.BackColor = Color.Khaki Else LabelT348.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox2.Checked Then LabelT347.BackColor = Color.Khaki Else LabelT347.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox59.Checked Then LabelT346.BackColor = Color.Khaki Else LabelT346.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox56.Checked Then LabelT345.BackColor = Color.Khaki Else LabelT345.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox55.Checked Then LabelT344.BackColor = Color.Khaki Else LabelT344.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox54.Checked Then LabelT343.BackColor = Color.Khaki Else LabelT343.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox53.Checked Then LabelT342.BackColor = Color.Khaki Else LabelT342.BackColor = Color.White
            If T_Sec > 0 AndAlso CheckBox52.Checked Then LabelT341.BackColor = Color.Khaki Else LabelT341.BackColor = Color.White

            ' The 65535 case keeps its highlights but starts no timer, so they stay until the next
            ' Stop. The largest finite value, 36000 s, gives an interval of 36,000,000 ms.
            If T_Sec > 0 AndAlso T_Sec <> 65535 Then
                TimerF2.Interval = T_Sec * 1000
                TimerF2.Start()
            Else
                TimerF2.Stop()
            End If
            CursorOFF(True, True)
        Else
            CursorOFF(True, True)
            ' On failure the label colours and the timer are left as they were before the click.
            ShowMsgBoxError(QWE(86))
        End If

        BFstart.Enabled = True
        BFstop.Enabled = True
        ButtonL.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' TimerF2 is one-shot, so it stops itself and then clears the highlight on every LabelT inside
    ''' the GroupBoxes; it sends nothing to the device.
    ''' </summary>
    Private Sub TimerF2_Tick(sender As System.Object, e As System.EventArgs) Handles TimerF2.Tick
        TimerF2.Stop()
        For Each G As Control In TP_Stato_Out.Controls
            If TypeOf G Is GroupBox Then
                For Each C As Control In G.Controls
                    If TypeOf C Is LabelT Then C.BackColor = Color.White
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any Source other than "DB" or "FORM" changes nothing.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)
        '--- Carica la Configurazione da parte dello strumento, del database o dal form
        Dim B, P As Integer
        Select Case Source
            Case "DB"
                ' Only the first row of DS_RowV is read.
                Cfg.IndSlave1 = DS_RowV(0).IndSlave1
                Cfg.IndSlave2 = DS_RowV(0).IndSlave2
                Cfg.Matricola = DS_RowV(0).Matricola
                Cfg.ContatoreConfig = DS_RowV(0).ContatoreConfig
                Cfg.RevFW = DS_RowV(0).RevFW
                Cfg.Locazione = DS_RowV(0).Locazione
                'Importazione dati bufori (i parametri non configurabili del Codice di Riferimento vengono presi direttamente)
                For B = 1 To MaxB
                    Dim MS As String = DS_RowV(0).Item("P" & Format(B, "00"))
                    If MS <> "" Then
                        Dim strarr() As String = Split(MS, ";")
                        For s = 1 To strarr.Length 'Carica i parametri Letti
                            ' In block 2, a value of 4 or 5 in the third field is stored as 3. For
                            ' example, "10;;5" stores 10 in field 1, keeps field 2 as it was, and
                            ' stores 3 in field 3.
                            If B = 2 AndAlso s = 3 AndAlso strarr(s - 1) <> "" Then
                                If CDbl(strarr(s - 1)) = 4 OrElse CDbl(strarr(s - 1)) = 5 Then strarr(s - 1) = 3
                            End If
                            ' Empty fields are skipped, so the buffer keeps its previous value for
                            ' those parameters.
                            If strarr(s - 1) <> "" Then Cfg.MatPar(B, s).Value = strarr(s - 1) 'Scarica nel buffer
                        Next
                    End If
                Next
            Case "FORM"
                'Selezione dei comportamenti in uscita e della programmazione temporale
                Cfg.Locazione = TB_LOC.Text
                Dim loc As String = ""
                For c = 1 To Cfg.Locazione.Length
                    ' Each character becomes its Asc code as two hex digits, for example "AB"
                    ' becomes "4142". The result is then padded with "0" to 30 characters;
                    ' PadRight never shortens, so text longer than 15 characters gives a longer
                    ' string.
                    loc &= Hex(Asc(Cfg.Locazione(c - 1))).PadLeft(2, "0"c)
                Next c
                loc = loc.PadRight(30, "0"c)
                Cfg.MatPar(1, 14).Value = loc
                'Carica bufori dal form
                For b = 1 To MaxB
                    For p = 1 To MaxP
                        ' A parameter bound to an input control takes that control's value only
                        ' when TextOOR is empty. Otherwise it falls through to the weekly-schedule
                        ' case, or keeps its old value.
                        If Cfg.MatPar(b, p).NUDT IsNot Nothing AndAlso Cfg.MatPar(b, p).NUDT.TextOOR = "" Then
                            Cfg.MatPar(b, p).Value = Cfg.MatPar(b, p).NUDT.Value
                        ElseIf b = 2 AndAlso p = 29 Then '(P12B2)
                            Dim PO(6, 47) As Byte
                            'PO(K, J)
                            'J = indice fascia oraria 0-47
                            'K = indice giorno 0:=Lunedi, 6:=Domenica
                            Dim x As Byte, k As Integer
                            Dim n As Byte, f As Byte
                            ' Only day buttons coloured LightGreen contribute; every slot of a day
                            ' that is not selected stays 0. The day number comes from the name
                            ' after its first character, and the slot number from characters 5–6
                            ' of each child panel's name.
                            For Each Btn As Object In PanelPO.Controls
                                If CType(Btn.BackColor, Color) = Color.LightGreen Then
                                    n = Btn.Name.Substring(1)
                                    For Each P1 As Panel In Btn.Controls
                                        f = P1.Name.Substring(4, 2)
                                        For Each L As Label In P1.Controls
                                            ' A slot's value is the number of red labels inside
                                            ' it. That count must stay within 0–3 to fit the two
                                            ' bits it gets when packed.
                                            If L.BackColor = Color.Red Then PO(n - 1, f - 1) += 1 'n = giorno f = fascia
                                        Next L
                                    Next P1
                                End If
                            Next Btn
                            x = 0
                            Dim j As Integer
                            ' Four consecutive slots are packed into one byte, two bits each, with
                            ' the earliest slot in the lowest bits. For example, counts 1,0,2,3
                            ' give 1+0+32+192 = 225. 7 days × 12 bytes fill ProgrammaOrario(0) to
                            ' (83).
                            For k = 0 To 6 'k = indice giorno 0:=Lunedi, 6:=Domenica
                                For j = 0 To 47 Step 4 'j = indice numero fascia 0-47
                                    ProgrammaOrario(x) = (PO(k, j) * 1) + (PO(k, j + 1) * 4) + (PO(k, j + 2) * 16) + (PO(k, j + 3) * 64)
                                    x = x + 1
                                Next j
                            Next k

                            Dim S As String = ""
                            For x = 0 To 83
                                ' Each byte becomes two hex digits (225 gives "E1"), so the stored
                                ' value is always 168 characters long.
                                S &= Microsoft.VisualBasic.Right("0" & Hex(ProgrammaOrario(x)), 2)
                            Next x
                            Cfg.MatPar(b, p).Value = S
                        End If
                    Next p
                Next b
        End Select
    End Sub

End Class
