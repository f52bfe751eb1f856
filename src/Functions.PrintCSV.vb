' Helper routines for a Windows Forms front end that act on controls, grids and data sets owned by
' other forms, with no state of their own. HideCursor must run on a container before
' HideCursor_MouseDown can fire, because it is what wires that handler. PrintCSV writes the whole
' file first and only afterwards, when asked, reads it back to rewrite hh:mm fields as minutes.
' CheckData and CheckSeason both treat a date range as wrapping when its start is not before its
' end.
Imports System.Data.SqlServerCe

Partial Module Functions


    ''' <summary>
    ''' The recursion covers nested containers, and the second loop wires the handler only on this
    ''' container's direct children. Each control therefore gets one handler per call, and calling
    ''' this again on the same container adds a second one.
    ''' </summary>
    Sub HideCursor(ByVal Container As Control)
        'cliccando su uno di questi controlli
        'si nasconde il cursore di testo
        If Container.HasChildren Then
            For Each oControl As Control In Container.Controls
                HideCursor(oControl)
            Next
        End If
        For Each oControl As Control In Container.Controls
            If TypeOf oControl Is DomainUpDown Then
                AddHandler DirectCast(oControl, DomainUpDown).MouseDown, AddressOf HideCursor_MouseDown
            ElseIf TypeOf oControl Is NumericUpDown Then
                AddHandler DirectCast(oControl, NumericUpDown).MouseDown, AddressOf HideCursor_MouseDown
            ElseIf TypeOf oControl Is TextBox Then
                AddHandler DirectCast(oControl, TextBox).MouseDown, AddressOf HideCursor_MouseDown
            End If
        Next
    End Sub
    ''' <summary>
    ''' sender is late-bound and must expose ReadOnly and Parent, as TextBox and both up-down types
    ''' do. For read-only controls, Focus is called on a zero-size label on the same parent, which
    ''' is created once and found again by name.
    ''' </summary>
    Sub HideCursor_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If sender.readonly Then
            Dim TempLab As Label
            If sender.Parent.Controls.ContainsKey("HideCursorLab") Then
                TempLab = sender.Parent.Controls("HideCursorLab")
            Else
                TempLab = New Label
                TempLab.Name = "HideCursorLab"
                TempLab.Width = 0
                TempLab.Height = 0
                sender.Parent.Controls.Add(TempLab)
            End If
            TempLab.Focus()
        End If
    End Sub

    Sub SetDUD(ByRef DUD As DomainUpDown)
        If DUD.SelectedIndex >= 0 Then
            DUD.Text = DUD.Items.Item(DUD.SelectedIndex)
        End If
    End Sub
    ''' <summary>
    ''' Clamps V first, because setting Value outside Minimum..Maximum throws. Example: with range
    ''' 0..100, V = 150 sets 100 and V = -5 sets 0.
    ''' </summary>
    Sub CCT(ByRef NUD As NumericUpDown, ByVal V As Decimal)
        Select Case V
            Case Is < NUD.Minimum
                NUD.Value = NUD.Minimum
            Case Is > NUD.Maximum
                NUD.Value = NUD.Maximum
            Case Else
                NUD.Value = V
        End Select
    End Sub

    ''' <summary>
    ''' Unlike CCT, out-of-range input is not clamped: the control is blanked and painted red, and
    ''' its value stays as it was. A String V must match an item, and any other V is an index from 0
    ''' to Items.Count - 1. Only these two exact type names are handled.
    ''' </summary>
    Sub CC(ByRef C As Object, ByVal V As Object) 'check control (DomainUpDown, NumericUpDown)

        Select Case C.GetType.Name
            Case "DomainUpDown"
                If TypeOf V Is String Then
                    If C.Items.Contains(V) Then
                        C.BackColor = Color.White
                        C.forecolor = Color.Black
                        C.SelectedItem = V
                        C.text = V
                    Else
                        C.ResetText()
                        C.BackColor = Color.Red
                    End If
                ElseIf V >= 0 AndAlso V < C.Items.Count Then
                    C.BackColor = Color.White
                    C.forecolor = Color.Black
                    C.SelectedIndex = V
                    C.text = C.items(V)
                Else
                    C.ResetText()
                    C.BackColor = Color.Red
                End If
            Case "NumericUpDown"
                If V > C.Maximum OrElse V < C.Minimum Then
                    C.BackColor = Color.Red
                    C.ResetText()
                Else
                    C.BackColor = Color.White
                    C.Value = V
                    C.text = C.value.ToString
                End If
        End Select

    End Sub
    ''' <summary>
    ''' The left shift drops the bits above EndBit and the right shift drops those below StartBit,
    ''' which leaves the field at bit 0. Example: B = 10110100, StartBit 2, EndBit 5: a left shift
    ''' by 2 gives 11010000, and a right shift by 4 gives 1101 = 13.
    ''' </summary>
    Public Function GetBit(ByVal B As Byte, Optional ByVal StartBit As Byte = 0, Optional ByVal EndBit As Byte = 7) As Byte
        'EndBit è il bit MSB
        'StartBit è il bit LSB
        Return CByte((B << (7 - EndBit)) >> (7 - EndBit + StartBit))
    End Function

    ''' <summary>
    ''' Writes each grid as a header line, one line per row and a blank line, with every field
    ''' ending in ';'. Only visible columns count: image columns never, link columns when numeric,
    ''' and check box columns when their header is not empty. With ShowDialog False the file goes to
    ''' VarGlobal.DirConsumption without asking, and with Msg False no message box is shown.
    ''' </summary>
    Sub PrintCSV(ByVal DGVs As Collection, Optional ByVal Msg As Boolean = True,
                 Optional ByVal NomeFile As String = "", Optional ByVal ShowEmpty As Boolean = False,
                 Optional ByVal ShowDialog As Boolean = True, Optional ByVal OreMinToMin As Boolean = False)
        Dim FileName As String
        If ShowDialog Then
            Form1.SaveFileDialog1.Filter = "data sheet (*.csv)|*.csv"
            Form1.SaveFileDialog1.FileName = NomeFile
            If Form1.SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
            FileName = Form1.SaveFileDialog1.FileName
        Else
            FileName = VarGlobal.DirConsumption & "\" & NomeFile & ".csv"
        End If

        Dim CsvFile As Integer
        CsvFile = FreeFile()
        Try
            FileOpen(CsvFile, FileName, OpenMode.Output)
        Catch
            If Msg Then MsgBox(Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Sub
        End Try


        Try
            'SCRIVO L'INTESTAZIONE AI CAMPI DELLA QUERY PRESI DAL DATAGRIDVIEW
            For Each DGV As DataGridView In DGVs
                Dim LineToWrite As String = ""
                For Each DGVC As DataGridViewColumn In DGV.Columns
                    If DGVC.Visible Then
                        Select Case DGVC.GetType.Name
                            Case "DataGridViewTextBoxColumn"
                                LineToWrite &= DGVC.HeaderText & ";"
                            Case "DataGridViewLinkColumn"
                                ' The header test reads row 0, so the grid needs a row; with none,
                                ' the lookup throws and the Catch below closes the file.
                                If IsNumeric(DGV.Item(DGVC.Name, 0).Value) Then
                                    LineToWrite &= DGVC.HeaderText & ";"
                                End If
                            Case "DataGridViewImageColumn"
                            Case "DataGridViewCheckBoxColumn"
                                If DGVC.HeaderText <> "" Then
                                    LineToWrite &= DGVC.HeaderText & ";"
                                End If
                        End Select
                    End If
                Next
                PrintLine(CsvFile, LineToWrite)

                'SCRIVO I VALORI DELLE RIGHE DEL DATAGRIDVIEW
                Dim ii As Byte = 0
                For Each R As DataGridViewRow In DGV.Rows
                    LineToWrite = ""
                    For Each C As DataGridViewCell In R.Cells
                        If C.Visible Then
                            Select Case C.GetType.Name
                                Case "DataGridViewTextBoxCell"
                                    If C.Value IsNot Nothing AndAlso C.Value.ToString <> "" Then
                                        LineToWrite &= C.FormattedValue & ";"
                                    Else
                                        LineToWrite &= ";"
                                    End If
                                Case "DataGridViewLinkCell"
                                    If IsNumeric(C.Value) Then
                                        LineToWrite &= C.Value.ToString & ";"
                                    End If
                                Case "DataGridViewImageCell"
                                Case "DataGridViewCheckBoxCell"
                                    If DGV.Columns(C.ColumnIndex).HeaderText <> "" Then
                                        LineToWrite &= Convert.ToString(C.Value) & ";"
                                    End If
                            End Select
                        End If
                    Next

                    'PER TUTTI GLI SLAVE PRESENTI NEL DATABASE MA NON AL MOMENTO 
                    'ADDRESSATI TRAMITE LA PORTA SERIALE COLLEGATA ALL'IMPIANTO
                    '(per gli slave non accessibili vengono scritti num. e matricola)
                    If ShowEmpty AndAlso DGV.Name = "DGV_CS" Then
                        ' CByte needs the row's first field to be a number from 0 to 255. TabSlave
                        ' entries strictly between the last written index ii and this one, except
                        ' Tipo 3 and 4, are written first as index;Matricola. Example: rows 3 and
                        ' 7 put slaves 1 and 2 before row 3 and slaves 4 to 6 before row 7,
                        ' provided the rows are sorted by that field.
                        Dim NewInd As Byte = CByte(LineToWrite.Substring(0, LineToWrite.IndexOf(";")))
                        'ESTRAGGO GLI ELEMENTI TRA L'ULTIMA LINEA AGGIUNTA
                        'E QUELLA CORRENTE DEL DGV_CS
                        Dim QuerySTR As String = "IndSlave1 < " & NewInd & " AND IndSlave1 > " & ii &
                            " AND Tipo <> 3 AND Tipo <> 4"
                        Dim Row() As DataRow = FrmBririzo.DatabaseDataSet.TabSlave.Select(QuerySTR)
                        For i = 1 To Row.Count
                            PrintLine(CsvFile, Row(i - 1)("IndSlave1") & ";" & Row(i - 1)("Matricola"))
                        Next
                        ii = NewInd
                    End If
                    PrintLine(CsvFile, LineToWrite)
                Next

                ' In the example above, the slaves from 8 upward follow row 7.
                If ShowEmpty AndAlso DGV.Name = "DGV_CS" Then
                    'ESTRAGGO GLI ELEMENTI TRA L'ULTIMA LINEA AGGIUNTA
                    'E L'ULTIMO ELEMENTO NEL DATABASE DELLA UTA
                    Dim QuerySTR As String = "IndSlave1 > " & ii & " AND Tipo <> 3 AND Tipo <> 4"
                    Dim Row() As DataRow = FrmBririzo.DatabaseDataSet.TabSlave.Select(QuerySTR)
                    For i = 1 To Row.Count
                        PrintLine(CsvFile, Row(i - 1)("IndSlave1") & ";" & Row(i - 1)("Matricola"))
                    Next
                End If

                PrintLine(CsvFile)
            Next

        Catch
            ' On a write error the partial file is closed and kept, and both the conversion and
            ' the final message are skipped.
            If Msg Then MsgBox(Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            FileClose(CsvFile)
            Exit Sub
        End Try
        FileClose(CsvFile)

        ' Works on the saved text, not on the grids. If reading fails, AllText stays empty and the
        ' file is rewritten empty.
        If OreMinToMin Then
            'CONVERTO IL VALORE DELLE ORE DI FUNZIONAMENTO, ORE IN MANO E ORE
            'CONSUMO IN MINUTI TOT, MODIFICANDO ANCHE L'INTESTAZIONE
            Dim AllText As String = ""
            Try
                AllText = System.IO.File.ReadAllText(FileName, System.Text.Encoding.Default)
            Catch
            End Try
            AllText = AllText.Replace("(hh:mm)", "(mm)")

            Dim ValoreStr As String, StrSX, StrDX As Long
            Dim i As Long = 0
            While i < AllText.Length
                ' The field is the text between the semicolons on each side of the colon. Example:
                ' "12:30" becomes 750. Only this field is rewritten.
                If AllText(i) = ":" Then
                    StrDX = i
                    StrSX = i
                    Do
                        StrSX -= 1
                    Loop While AllText(StrSX) <> ";"
                    Do
                        StrDX += 1
                    Loop While AllText(StrDX) <> ";"

                    ValoreStr = AllText.Substring(StrSX + 1, StrDX - StrSX - 1)
                    ' Val reads the leading number of each part, so "2:05" gives 2*60 + 5 = 125.
                    Dim NewVal As String = Val(ValoreStr.Substring(0, ValoreStr.IndexOf(":"))) * 60 +
                                Val(ValoreStr.Substring(ValoreStr.IndexOf(":") + 1))
                    AllText = AllText.Substring(0, StrSX + 1) & NewVal & AllText.Substring(StrDX)
                    ' Puts i on the last character of the new value, so the increment below
                    ' resumes the scan at the closing ';'. Example: with the opening ';' at 10 and
                    ' "750" written, i becomes 13 and then 14, which is that ';'.
                    i = StrSX + NewVal.Length
                End If
                i += 1
            End While
            ' If the rewrite fails, Msg is cleared so that no success message is shown.
            sFileDelete(FileName)
            Try
                System.IO.File.WriteAllText(FileName, AllText) 'CREO IL NUOVO FILE
            Catch
                Msg = False
            End Try
        End If

        If Msg Then
            Dim FN As String = IO.Path.GetFileName(FileName)
            Dim DIR As String = IO.Path.GetDirectoryName(FileName)
            MsgBox("File '" & FN & "' created in " & DIR, MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' True when the four dates are strictly increasing in cyclic order, that is A&lt;B&lt;C&lt;D
    ''' or one of its rotations, so any two equal dates give False. Example: D = 1 Feb, A = 1 Mar, B
    ''' = 1 Jun, C = 1 Sep matches the last case.
    ''' </summary>
    Function CheckData(ByVal A As DateTime, ByVal B As DateTime,
                       ByVal C As DateTime, ByVal D As DateTime) As Boolean
        CheckData = False
        Try
            If A < B AndAlso B < C AndAlso C < D Then
                CheckData = True
            ElseIf B < C AndAlso C < D AndAlso D < A Then
                CheckData = True
            ElseIf C < D AndAlso D < A AndAlso A < B Then
                CheckData = True
            ElseIf D < A AndAlso A < B AndAlso B < C Then
                CheckData = True
            End If
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Picks index 1 when DateNow is in [A, B), else 2 when it is in [C, D), else 0. A range whose
    ''' start is not before its end wraps: A = 1 Oct, B = 1 Mar matches from 1 Oct on and before 1
    ''' Mar, and A equal to B matches every date. The user confirms any change, and No keeps the
    ''' current selection.
    ''' </summary>
    Sub CheckSeason(ByVal DateNow As DateTime, ByRef SeasonNow As DomainUpDown,
                    ByVal A As DateTime, ByVal B As DateTime,
                    ByVal C As DateTime, ByVal D As DateTime)
        Dim NewSeason As Byte = 0
        If A < B Then
            If DateNow >= A AndAlso DateNow < B Then
                NewSeason = 1
            End If
        Else
            If DateNow < B OrElse DateNow >= A Then
                NewSeason = 1
            End If
        End If
        If NewSeason = 0 Then
            If C < D Then
                If DateNow >= C AndAlso DateNow < D Then
                    NewSeason = 2
                End If
            Else
                If DateNow < D OrElse DateNow >= C Then
                    NewSeason = 2
                End If
            End If
        End If
        If NewSeason <> SeasonNow.SelectedIndex Then
            Dim Answ As MsgBoxResult = MsgBox(QWE(608) & SeasonNow.Items(NewSeason) &
                                              " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If Answ = MsgBoxResult.Yes Then
                SeasonNow.SelectedIndex = NewSeason
            End If
        End If

    End Sub

    ''' <summary>
    ''' Value is mapped onto QWE by range. For Tipo 2, values 1 to 16 use 306 to 321 and values 17
    ''' to 30 use 450 to 463. For any other Tipo, values 1 to 10 use 488 to 497. Anything else
    ''' returns an empty string.
    ''' </summary>
    Function GetNameSchema(ByVal Value As Byte, ByVal Tipo As Byte) As String
        Dim F As String = ""
        If Tipo = 2 Then
            Select Case Value
                'CHECK SCHEMA 10 V
                Case 1 To 16
                    Return QWE(305 + Value)
                    'CHECK SCHEMA 20 V
                Case 17 To 30
                    Return QWE(305 + 128 + Value)
            End Select
        Else
            If Value > 0 AndAlso Value <= 10 Then
                Return QWE(305 + 182 + Value)
            End If
        End If
        Return F
    End Function
    ''' <summary>
    ''' A TabSlaveBririzo row with this IndSlave1 must exist, because Select otherwise returns an
    ''' empty array and taking element 0 throws.
    ''' </summary>
    Function GetIndAcc(ByVal IndSlave As Byte) As Byte
        Dim Q = "IndSlave1 = " & IndSlave
        Dim M As String = Form1.DatabaseDataSet.TabSlaveBririzo.Select(Q)(0)("Matricola")
        GetIndAcc = Form1.TabSlaveTableAdapter.GetIndMin(M)
    End Function

    ''' <summary>
    ''' The result comes straight from Seriale.SendCommand with the fixed arguments 0, 3, False,
    ''' False.
    ''' </summary>
    Public Function BoardReady() As Boolean
        Return Seriale.SendCommand(0, 3, False, False)
    End Function

End Module
