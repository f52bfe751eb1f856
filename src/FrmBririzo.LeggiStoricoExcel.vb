' Reads the consumption history into the date grid, sends a confirmed command through SendCommand,
' opens a detail form from the slave grid, and exports the shown data into a copy of an Excel
' template. The read and the export disable the form's controls while they run, raise NoClose for
' that time, and re-enable everything afterwards. The export takes its data from four places: the
' selected row of DGV_CDate, column 2 of DGV_CM, every row of DGV_CS, and the last IndSlave1 value
' of DGV_Ind. Livello 3 blocks the command shortcut and blanks columns G to K of the export.
Option Explicit On

Imports System.IO.Ports
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LeggiStoricoConsumi returns a list holding a success flag at index 0, a list of dates at
    ''' index 1 and a list of items exposing Data at index 2. The controls are re-enabled on both
    ''' the success path and the error path.
    ''' </summary>
    Private Sub ButtonLSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLSC.Click

        NoClose = True
        ButtonLCI.Enabled = False
        ButtonLSC.Enabled = False
        GroupBox7.Enabled = False
        B_Excel.Enabled = False
        DGV_CM.Enabled = False
        DGV_CS.Enabled = False
        DGV_CDate.Enabled = False

        CursorON(True, QWE(129))
        Dim Dati As ArrayList = LeggiStoricoConsumi()
        CursorOFF(True, True)

        If Dati(0) = False Then
            ShowMsgBoxError(QWE(130))
        Else
            Dim AnnoC(Dati(1).count - 1) As Date, AnnoCS(Dati(2).count - 1) As Date
            For I = 1 To Dati(1).Count
                AnnoC(I - 1) = Dati(1)(I - 1)
            Next
            For I = 1 To Dati(2).Count
                AnnoCS(I - 1) = Dati(2)(I - 1).Data
            Next

            ' Counts distinct dates in each list; the message at the end reports both counts even
            ' when both are zero.
            Dim Conta As String = Aggregate Item In AnnoC Distinct Into Count()
            Dim Conta2 As String = Aggregate Item In AnnoCS Distinct Into Count()
            If Val(Conta2) + Val(Conta) > 0 Then
                Dim DataCons As New ArrayList
                ' The selected date value is saved before Refresh_DGV_Date rebuilds the grid, so
                ' the same row can be reselected by matching the first cell. With no prior
                ' selection, the SelectionChanged handler is called directly so the dependent
                ' grids still update.
                If DGV_CDate.SelectedRows.Count > 0 Then DataCons.Add(DGV_CDate.SelectedRows(0).Cells(0).Value)

                DGV_CDate.Enabled = True
                Refresh_DGV_Date()

                If DataCons.Count > 0 Then
                    For R As Integer = 1 To DGV_CDate.Rows.Count
                        If DGV_CDate.Rows(R - 1).Cells(0).Value = DataCons(0) Then
                            DGV_CDate.ClearSelection()
                            DGV_CDate.Rows(R - 1).Selected = True
                            Exit For
                        End If
                    Next
                Else
                    DGV_CDate_SelectionChanged(Nothing, Nothing)
                End If
            End If
            MsgBox(QWE(131) & vbCrLf & QWE(132) & Conta & vbCrLf & QWE(133) & Conta2)
            Chiamata(140, "")
        End If

        ButtonLCI.Enabled = True
        ButtonLSC.Enabled = True
        GroupBox7.Enabled = True
        B_Excel.Enabled = True
        DGV_CM.Enabled = True
        DGV_CS.Enabled = True
        DGV_CDate.Enabled = True

        NoClose = False

    End Sub
    Private Sub DGV_CDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV_CDate.KeyDown
        ' Ctrl+Alt+R acts only after the user confirms, and is ignored when Livello is 3.
        If e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.R Then
            If Livello = 3 Then Exit Sub
            Dim Risposta As MsgBoxResult
            Risposta = MsgBox(QWE(134), MsgBoxStyle.YesNo)
            If Risposta = MsgBoxResult.Yes Then
                ButtonLCI.Enabled = False
                ButtonLSC.Enabled = False
                DGV_CM.Enabled = False
                DGV_CS.Enabled = False
                DGV_CDate.Enabled = False

                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                Me.Cursor = Cursors.WaitCursor

                ' &HFF is added to DatiTX before SendCommand runs with code &H28. The progress bar
                ' and cursor are restored in both branches before the message box appears.
                DatiTX.Add(&HFFS)
                If SendCommand(0, &H28, False, True) = True Then
                    Form1.StatusPB.Style = ProgressBarStyle.Blocks
                    Me.Cursor = Cursors.Default
                    MsgBox(QWE(135))
                Else
                    Form1.StatusPB.Style = ProgressBarStyle.Blocks
                    Me.Cursor = Cursors.Default
                    ShowMsgBoxError(QWE(81))
                End If

                ButtonLCI.Enabled = True
                ButtonLSC.Enabled = True
                DGV_CM.Enabled = True
                DGV_CS.Enabled = True
                DGV_CDate.Enabled = True

            End If
        End If
    End Sub

    Public Sub DGV_CS_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_CS.CellMouseDoubleClick

        ' Ignored while InModifica is set, while ButtonMCS is lime, and for the header row
        ' (RowIndex -1). The cast works because the handler is declared with plain EventArgs.
        If InModifica = True Then Exit Sub
        If ButtonMCS.BackColor = Color.Lime Then Exit Sub
        Dim MEA = CType(e, DataGridViewCellMouseEventArgs)
        If MEA.RowIndex = -1 Then Exit Sub

        ' Closing an open default instance first makes Show create a fresh form instead of
        ' bringing back the old one.
        If IsOpen("FrmConsumiSlave") Then FrmConsumiSlave.Close()

        CursorON(False, "")
        FrmConsumiSlave.Show()
        CursorOFF(False, False)
    End Sub

    ''' <summary>
    ''' Copies the language template to DirConsumption, fills the copy through Excel automation,
    ''' then saves it and quits Excel. Any failure in the outer Try shows Err.Description, and the
    ''' lines after it still re-enable TabControl1 and reset the progress bar.
    ''' </summary>
    Private Sub B_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Excel.Click
        Try

            sCreateDirectory(DirConsumption)

            Dim Co As String, RigaBasso As Byte
            Dim DateC As String = ""
            ' With no selected row, the indexing throws and the label text is used instead, minus
            ' its first and last characters and with ":00" appended.
            Try
                DateC = DGV_CDate.SelectedRows(0).Cells(0).Value.ToString
            Catch
                DateC = LabelShowData1.Text.Substring(1, LabelShowData1.Text.Length - 2) & ":00"
            End Try
            Dim RigaAlto As Byte, IndPrec As Byte
            Dim I As Object

            Dim NomeE As String = Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "_" & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & "_" & DateC
            ' For "dd/mm/yyyy hh:mm:ss", the name becomes "ID_Master_dd_mm_yyyy hh-mm-ss";
            ' removing the last three characters then drops "-ss" before ".xls" is added.
            NomeE = NomeE.Replace("/", "_").Replace(".", "-").Replace(":", "-")
            NomeE = NomeE.Remove(NomeE.Length - 3) & ".xls"

            ' Only the first checked language item is used. Its first three letters, in capitals,
            ' select the template, with ENG_TCG.xls as the fallback.
            For Each ToolItem As ToolStripMenuItem In Form1.mnuLanguage.DropDownItems
                If ToolItem.Checked = True Then
                    Dim NFile As String = ToolItem.Text.Substring(0, 3).ToUpper & "_TCG.xls"
                    If System.IO.File.Exists(DirXls & "\" & NFile) = False Then NFile = "ENG_TCG.xls"

                    Try
                        sFileCopy(DirXls & "\" & NFile, DirConsumption & "\" & NomeE)
                    Catch
                        ' On error 57, processes whose window title contains the file name are
                        ' closed. After half a second the list is checked again: if one remains
                        ' the export stops, otherwise the copy is retried.
                        If Err.Number = 57 Then
                            Dim app() = Process.GetProcesses
                            Dim a, c As Integer
                            For a = 1 To app.Length
                                If app(a - 1).MainWindowTitle.Contains(NomeE) Then
                                    app(a - 1).CloseMainWindow()
                                    app(a - 1).Close()
                                    Wait(0.5)
                                    app = Process.GetProcesses
                                    For c = 1 To app.Length
                                        If app(c - 1).MainWindowTitle.Contains(NomeE) Then
                                            MsgBox(QWE(381) & NomeE & vbCrLf & QWE(382), MsgBoxStyle.Critical)
                                            Exit Sub
                                        End If
                                    Next
                                    sFileCopy(DirXls & "\" & NFile, DirConsumption & "\" & NomeE)
                                    Exit For
                                End If
                            Next
                        Else
                            MsgBox(Err.Description, MsgBoxStyle.Critical)
                            Exit Sub
                        End If

                    End Try
                    Exit For
                End If
            Next

            ' Late binding: CreateObject needs Excel installed, and the first worksheet of the
            ' copy is the one filled.
            Dim ExcelObj = CreateObject("Excel.Application")
            Dim ExcelWK = ExcelObj.Workbooks.open(DirConsumption & "\" & NomeE)
            Dim ExcelSheet = ExcelWK.Worksheets(1)

            TabControl1.Enabled = False
            Form1.StatusPB.Maximum = DGV_CS.RowCount

            NoClose = True

            ExcelSheet.Range("D" & 1).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDInst
            ExcelSheet.Range("D" & 2).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
            ' D3 gets the text before the first space, and D4 the text after it without its last
            ' three characters (":ss").
            ExcelSheet.Range("D" & 3).Value = DateC.Substring(0, DateC.IndexOf(" "))
            ExcelSheet.Range("D" & 4).Value = DateC.Remove(DateC.Length - 3).Substring(DateC.IndexOf(" ") + 1)

            ExcelSheet.Range("D" & 6).Value = DGV_CM(2, 0).Value.ToString
            ExcelSheet.Range("D" & 7).Value = DGV_CM(2, 1).Value.ToString
            ExcelSheet.Range("D" & 8).Value = DGV_CM(2, 2).Value.ToString
            ExcelSheet.Range("D" & 9).Value = DGV_CM(2, 3).Value.ToString

            ' Visible columns, plus those named EnR*, are written to consecutive sheet columns,
            ' starting at row 13 and shifted down by RigaAlto.
            For I = 1 To DGV_CS.RowCount
                RigaBasso = 0

                For J As Integer = 1 To DGV_CS.ColumnCount
                    If DGV_CS.Columns(J - 1).Visible = True OrElse DGV_CS.Columns(J - 1).Name.StartsWith("EnR") = True Then
                        If RigaBasso <= 25 Then
                            ' RigaBasso 0 to 25 maps to A to Z, and higher values map to two
                            ' letters. For example, 31 gives "A" & Chr(70) = "AF", which takes the
                            ' cell's tooltip instead of its value.
                            Co = Chr(65 + RigaBasso)
                        Else
                            Co = "A" & Chr(65 + RigaBasso - 26)
                        End If
                        RigaBasso += 1
                        Dim VSC As String = ""
                        Select Case Co
                            Case "AF"
                                VSC = DGV_CS(J - 1, I - 1).ToolTipText
                            Case "L", "M"
                                If DGV_CS(J - 1, I - 1).Value IsNot Nothing Then VSC = DGV_CS(J - 1, I - 1).Value.ToString
                                ' A value such as "2:30" is written as minutes: 2*60+30 = 150.
                                If VSC <> "" AndAlso VSC.Contains(":") = True Then
                                    Dim ora1 As Long = VSC.Substring(0, VSC.IndexOf(":"))
                                    Dim Min1 As Long = VSC.Substring(VSC.IndexOf(":") + 1)
                                    VSC = ora1 * 60 + Min1
                                End If
                            Case "G", "H", "I", "J", "K"
                                If Livello = 3 Then
                                    VSC = ""
                                Else
                                    If DGV_CS(J - 1, I - 1).Value IsNot Nothing Then VSC = DGV_CS(J - 1, I - 1).Value.ToString
                                End If
                            Case Else
                                If DGV_CS(J - 1, I - 1).Value IsNot Nothing Then VSC = DGV_CS(J - 1, I - 1).Value.ToString
                        End Select
                        If J = 1 Then
                            ' The first column holds an index, and any skipped indices get their
                            ' own rows. Example: IndPrec 0 and value 3 write 1 and 2 on rows 13
                            ' and 14, set RigaAlto to 2, and put 3 on row 15. Indices must rise
                            ' and stay within Byte range, or CByte throws.
                            For AS1 As Byte = 1 To CByte(VSC - IndPrec - 1)
                                RigaAlto += 1
                                ExcelSheet.Range(Co & ((13 + I - 1) + RigaAlto - 1)).Value = CStr(IndPrec + AS1)
                            Next
                            IndPrec = CByte(VSC)
                        End If
                        ExcelSheet.Range(Co & ((13 + I - 1) + RigaAlto)).Value = VSC
                    End If
                Next
                Form1.StatusPB.Value += 1
                System.Windows.Forms.Application.DoEvents()
            Next
            Dim RM As Byte = CByte(DGV_Ind("IndSlave1", DGV_Ind.RowCount - 1).Value)
            For W As Integer = CInt(IndPrec + 1) To RM
                ExcelSheet.Range("A" & ((13 + I - 1) + RigaAlto + (W - (IndPrec + 1)))).Value = CStr(W)
            Next

            ExcelWK.Save()
            ExcelWK.close()
            ExcelObj.Quit()

            MsgBox(QWE(135))
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

        TabControl1.Enabled = True
        Form1.StatusPB.Value = 0

        NoClose = False

    End Sub

End Class
