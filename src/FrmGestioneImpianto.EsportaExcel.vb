' Exports the recorded states listed in grid DGV_R to one Excel workbook per installation and
' slave pair, adding only rows newer than the last row already in the sheet. For each row, the
' stored state is read from the database and shown on the form through LoadStatoFrom and
' SendStatoTo. The cells are then filled from the text of those controls, so the form's display
' also does the formatting. That overwrites the state the user was viewing, so CfgStato is kept
' first and restored or cleared at the end, and the recording controls stay disabled while rows
' are written. Excel is driven by late-bound COM from CreateObject, so calls on xl, xlBook and
' xlSheets are resolved only at run time.
Imports System.Math
Imports System.Data.SqlServerCe

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region " Excel "
    ''' <summary>
    ''' Does nothing when the grid is empty. Early exits before the UI is disabled leave the form
    ''' untouched, and every other path ends at the restore block after the Try.
    ''' </summary>
    Private Sub B_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Excel.Click
        If DGV_R.RowCount = 0 Then Exit Sub
        ' Holds the state shown before the export, because the row loop loads each exported row
        ' into CfgStato and the form.
        Dim CfgStatoOLD As TipoStato = New TipoStato : CfgStatoOLD = CfgStato
        ' An empty timestamp label means no record was on screen, so the end of the method calls
        ' ClearStato instead of restoring this value.
        If Label_DO.Text = "" Then CfgStatoOLD.DataOra = ""
        Dim xl As Object = Nothing
        Dim xlBook As Object = Nothing
        Try
            ' The registrations menu entry is pointed at the folder only when sCreateDirectory
            ' returns True.
            If Functions.sCreateDirectory(VarGlobal.DirRegistrations) Then
                Form1.SSmnuXlsFoto.Text = VarGlobal.DirRegistrations
                Form1.SmnuXlsFoto.Visible = True
            End If

            ' The name is IDInst_IDMaster_Matricola_IndSlave1_IndSlave2_SGI.xls, so each slave
            ' pair has its own workbook and later exports reopen and extend the same file.
            Dim fXLS As String = Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "_" & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & "_" & CfgGen.Matricola & "_" & CfgGen.IndSlave1 & "_" & CfgGen.IndSlave2 & "_SGI.xls"
            ' The SGI.xls template is copied only the first time, so data already in an existing
            ' workbook is kept.
            If Not IO.File.Exists(VarGlobal.DirRegistrations & "\" & fXLS) Then
                Functions.sFileCopy(VarGlobal.DirXls & "\SGI.xls", VarGlobal.DirRegistrations & "\" & fXLS)
            End If
            Dim counter As Integer
            Dim currentprocess As String
            ' Looks for a process whose main window title contains the workbook name, so the file
            ' is not open elsewhere while it is written. Processes without a window have an empty
            ' title and never match.
            Dim p() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcesses()
            For counter = 1 To p.Length
                currentprocess = p(counter - 1).MainWindowTitle
                If currentprocess.Contains(fXLS) Then
                    p(counter - 1).CloseMainWindow()
                    p(counter - 1).Close()
                    ' After the close request, processes are listed again. If a window with the
                    ' name is still there, a message is shown and the method leaves before any UI
                    ' change.
                    Functions.Wait(0.5)
                    Dim p0() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcesses()
                    For counter0 As Integer = 1 To p0.Length
                        Dim currentprocess0 As String = p0(counter0 - 1).MainWindowTitle
                        If currentprocess0.Contains(fXLS) Then
                            MsgBox(QWE(381) & fXLS & vbCrLf & QWE(382), MsgBoxStyle.Critical) : Exit Sub
                        End If
                    Next
                    ' Only the first matching process is handled.
                    Exit For
                End If
            Next

            ' Starts a new Excel instance. Every path after this point saves, closes or quits it.
            xl = CreateObject("Excel.Application")
            xlBook = xl.Workbooks.open(VarGlobal.DirRegistrations & "\" & fXLS)
            Dim xlSheets As Object
            xlSheets = xlBook.Worksheets(1)
            ' When the used range has exactly 8 rows, only the template's header area is present
            ' and nothing has been exported yet. The count is kept in a String, so the comparisons
            ' and the later +1 rely on implicit conversion.
            Dim LastRowC As String = xlSheets.UsedRange.Rows.Count
            ' Fills the header area once, on a fresh sheet: captions in rows 1 to 5 of column A,
            ' group titles in row 7 and column sub-headers in row 8.
            If LastRowC = 8 Then
                xlSheets.Range("A" & 1).Value = QWE(363)
                xlSheets.Range("A" & 2).Value = QWE(364)
                xlSheets.Range("A" & 3).Value = QWE(365)
                xlSheets.Range("A" & 4).Value = QWE(366)
                xlSheets.Range("A" & 5).Value = QWE(367)
                xlSheets.Range("A" & 7).Value = QWE(368)
                xlSheets.Range("B" & 7).Value = QWE(369)
                xlSheets.Range("C" & 7).Value = GroupBox5.Text
                xlSheets.Range("D" & 7).Value = QWE(370)
                xlSheets.Range("E" & 7).Value = Label69.Text
                xlSheets.Range("F" & 7).Value = QWE(223) & " " & Label74.Text
                xlSheets.Range("G" & 7).Value = QWE(223) & " " & Label89.Text
                xlSheets.Range("H" & 7).Value = QWE(223) & " " & Label91.Text
                xlSheets.Range("I" & 7).Value = Label5.Text
                ' Each input takes three columns (description, value, unit), so the six inputs
                ' start at J, M, P, S, V and Y.
                xlSheets.Range("J" & 7).Value = "INPUT " & Label6.Text
                xlSheets.Range("M" & 7).Value = "INPUT " & Label7.Text
                xlSheets.Range("P" & 7).Value = "INPUT " & Label8.Text
                xlSheets.Range("S" & 7).Value = "INPUT " & Label9.Text
                xlSheets.Range("V" & 7).Value = "INPUT " & Label18.Text
                xlSheets.Range("Y" & 7).Value = "INPUT " & Label11.Text
                ' Outputs AB, AE and AH take three columns, AK and AP take five, and AU and AY
                ' take four. This matches the row 8 sub-headers and the data columns written in
                ' the loop.
                xlSheets.Range("AB" & 7).Value = "OUTPUT " & Label29.Text
                xlSheets.Range("AE" & 7).Value = "OUTPUT " & Label28.Text
                xlSheets.Range("AH" & 7).Value = "OUTPUT " & Label25.Text
                xlSheets.Range("AK" & 7).Value = "OUTPUT " & Label22.Text
                xlSheets.Range("AP" & 7).Value = "OUTPUT " & Label16.Text
                xlSheets.Range("AU" & 7).Value = "OUTPUT " & Label20.Text
                xlSheets.Range("AY" & 7).Value = "OUTPUT " & Label31.Text

                xlSheets.Range("J" & 8).Value = Label10.Text
                xlSheets.Range("K" & 8).Value = Label35.Text
                xlSheets.Range("L" & 8).Value = Label36.Text
                xlSheets.Range("M" & 8).Value = Label10.Text
                xlSheets.Range("N" & 8).Value = Label35.Text
                xlSheets.Range("O" & 8).Value = Label36.Text
                xlSheets.Range("P" & 8).Value = Label10.Text
                xlSheets.Range("Q" & 8).Value = Label35.Text
                xlSheets.Range("R" & 8).Value = Label36.Text
                xlSheets.Range("S" & 8).Value = Label10.Text
                xlSheets.Range("T" & 8).Value = Label35.Text
                xlSheets.Range("U" & 8).Value = Label36.Text
                xlSheets.Range("V" & 8).Value = Label10.Text
                xlSheets.Range("W" & 8).Value = Label35.Text
                xlSheets.Range("X" & 8).Value = Label36.Text
                xlSheets.Range("Y" & 8).Value = Label10.Text
                xlSheets.Range("Z" & 8).Value = Label35.Text
                xlSheets.Range("AA" & 8).Value = Label36.Text
                xlSheets.Range("AB" & 8).Value = Label21.Text
                xlSheets.Range("AC" & 8).Value = Label13.Text
                xlSheets.Range("AD" & 8).Value = Label12.Text
                xlSheets.Range("AE" & 8).Value = Label21.Text
                xlSheets.Range("AF" & 8).Value = Label13.Text
                xlSheets.Range("AG" & 8).Value = Label12.Text
                xlSheets.Range("AH" & 8).Value = Label21.Text
                xlSheets.Range("AI" & 8).Value = Label13.Text
                xlSheets.Range("AJ" & 8).Value = Label12.Text
                xlSheets.Range("AK" & 8).Value = Label21.Text
                xlSheets.Range("AL" & 8).Value = Label13.Text
                xlSheets.Range("AM" & 8).Value = Label12.Text
                xlSheets.Range("AN" & 8).Value = QWE(379) & " - " & Label52.Text
                xlSheets.Range("AO" & 8).Value = QWE(379) & " - " & Label26.Text
                xlSheets.Range("AP" & 8).Value = Label21.Text
                xlSheets.Range("AQ" & 8).Value = Label13.Text
                xlSheets.Range("AR" & 8).Value = Label12.Text
                xlSheets.Range("AS" & 8).Value = QWE(379) & " - " & Label52.Text
                xlSheets.Range("AT" & 8).Value = QWE(379) & " - " & Label26.Text
                xlSheets.Range("AU" & 8).Value = Label21.Text
                xlSheets.Range("AV" & 8).Value = Label13.Text
                xlSheets.Range("AW" & 8).Value = QWE(379) & " - " & Label52.Text
                xlSheets.Range("AX" & 8).Value = QWE(379) & " - " & Label26.Text
                xlSheets.Range("AY" & 8).Value = Label21.Text
                xlSheets.Range("AZ" & 8).Value = Label13.Text
                xlSheets.Range("BA" & 8).Value = QWE(379) & " - " & Label52.Text
                xlSheets.Range("BB" & 8).Value = QWE(379) & " - " & Label26.Text
            End If
            ' Identification cells are rewritten on every export, so they follow the current
            ' configuration even for an existing sheet.
            xlSheets.Range("C" & 1).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDInst
            xlSheets.Range("C" & 2).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
            xlSheets.Range("C" & 3).Value = CfgGen.IndSlave1
            xlSheets.Range("C" & 4).Value = CfgGen.IndSlave2
            xlSheets.Range("C" & 5).Value = CfgGen.Locazione
            ' itStart is the index of the first grid row to export. It is 0 for a fresh sheet.
            Dim itStart As Integer = 0
            If LastRowC = 8 Then
                Form1.StatusPB.Maximum = DGV_R.RowCount
            Else
                ' Walks the grid from the end while rows are newer than the last exported
                ' timestamp. Example: 10 rows, and the last 3 are newer, so itStart goes 10, 9, 8,
                ' 7 and 3 rows are exported.
                itStart = DGV_R.RowCount
                ' Column A holds the date and column B holds the rest of the label, including its
                ' leading space (see the row loop). Joining them gives a "date time" text that is
                ' converted to a Date.
                Dim DaDt As Date = xlSheets.Range("A" & LastRowC).Value & xlSheets.Range("B" & LastRowC).Value
                Dim row_ As Integer
                For row_ = DGV_R.RowCount - 1 To 0 Step -1
                    Dim RowDt As Date = DGV_R.Rows(row_).Cells(0).Value
                    ' Assumes the grid is in ascending time order. The walk stops at the first row
                    ' not newer, so a row with the same timestamp is not exported again.
                    If Not RowDt > DaDt Then Exit For
                    itStart = itStart - 1
                Next
                Form1.StatusPB.Maximum = DGV_R.RowCount - itStart
            End If
            ' With nothing new, the workbook is saved and closed, Excel quits, a message is shown
            ' and the method leaves.
            If itStart < DGV_R.RowCount Then
                NoClose = True
                GB_Rec.Enabled = False
                Panel8.Visible = False
                P_ChangeSlave.Enabled = False
                Form1.StatusPB.Value = 0
                GroupBoxS.Visible = False
                GIFW.Visible = True
                CursorON(False, "")
            Else
                xlBook.Save()
                xlBook.close()
                xl.Quit()
                MsgBox(QWE(136))
                Exit Sub
            End If
            For row_ As Integer = itStart To DGV_R.RowCount - 1
                Dim RowDt As Date = DGV_R.Rows(row_).Cells(0).Value
                ' Maximum is at least 1 here, so there is no division by zero. Value never exceeds
                ' Maximum, so the percentage stays within 0 to 100 and fits a Byte. Example: Value
                ' 1 of Maximum 3 gives 33.
                Dim PercPB As Byte = CByte((Form1.StatusPB.Value / Form1.StatusPB.Maximum) * 100)
                Form1.StatusLabel.Text = QWE(378) & "   " & RowDt.ToString() & " (" & PercPB & "%)"
                ' The order matters: the stored state for this slave pair and timestamp is
                ' fetched, loaded into CfgStato and shown on the form before any cell reads the
                ' controls below.
                Form1.TabStatoGestioneImpiantoTableAdapter.GetDataSlave(Me.DS_Row_Stato, CfgGen.IndSlave1, CfgGen.IndSlave2, RowDt)
                LoadStatoFrom("DB", False)
                SendStatoTo("FORM", True, True, 0, True)
                LastRowC = LastRowC + 1

                ' The timestamp label is split at its first space into date and time. A label
                ' without a space makes IndexOf return -1, Substring throws, and the Catch handles
                ' it.
                xlSheets.Range("A" & LastRowC).Value = Label_DO.Text.Substring(0, Label_DO.Text.IndexOf(" "))
                xlSheets.Range("B" & LastRowC).Value = Label_DO.Text.Substring(Label_DO.Text.IndexOf(" "))
                xlSheets.Range("C" & LastRowC).Value = TA.Text
                xlSheets.Range("D" & LastRowC).Value = Label_Funz.Text
                xlSheets.Range("E" & LastRowC).Value = Label_St.Text
                xlSheets.Range("F" & LastRowC).Value = Label_P1.Text
                xlSheets.Range("G" & LastRowC).Value = Label_P2.Text
                xlSheets.Range("H" & LastRowC).Value = Label_P3.Text
                xlSheets.Range("I" & LastRowC).Value = Label_TE.Text

                ' Columns J to BB follow the row 7 and 8 header layout, so moving a column here
                ' means moving its header too.
                xlSheets.Range("J" & LastRowC).Value = TB_Descr_In_PT1.Text
                xlSheets.Range("K" & LastRowC).Value = L_V_I1.Text
                xlSheets.Range("L" & LastRowC).Value = TB_UM1.Text
                xlSheets.Range("M" & LastRowC).Value = TB_Descr_In_PT2.Text
                xlSheets.Range("N" & LastRowC).Value = L_V_I2.Text
                xlSheets.Range("O" & LastRowC).Value = TB_UM2.Text
                xlSheets.Range("P" & LastRowC).Value = TB_Descr_In_PT3.Text
                xlSheets.Range("Q" & LastRowC).Value = L_V_I3.Text
                xlSheets.Range("R" & LastRowC).Value = TB_UM3.Text
                xlSheets.Range("S" & LastRowC).Value = TB_Descr_In_NTC.Text
                xlSheets.Range("T" & LastRowC).Value = L_V_I4.Text
                xlSheets.Range("U" & LastRowC).Value = TB_UM4.Text
                xlSheets.Range("V" & LastRowC).Value = TB_Descr_In_0_10V.Text
                xlSheets.Range("W" & LastRowC).Value = L_V_I5.Text
                xlSheets.Range("X" & LastRowC).Value = TB_UM5.Text
                xlSheets.Range("Y" & LastRowC).Value = TB_Descr_In_4_20mA.Text
                xlSheets.Range("Z" & LastRowC).Value = L_V_I6.Text
                xlSheets.Range("AA" & LastRowC).Value = TB_UM6.Text

                xlSheets.Range("AB" & LastRowC).Value = TB_Descr_P1.Text
                xlSheets.Range("AC" & LastRowC).Value = Label_Stato_P1.Text
                xlSheets.Range("AD" & LastRowC).Value = Label_Cont_P1.Text
                xlSheets.Range("AE" & LastRowC).Value = TB_Descr_P2.Text
                xlSheets.Range("AF" & LastRowC).Value = Label_Stato_P2.Text
                xlSheets.Range("AG" & LastRowC).Value = Label_Cont_P2.Text
                xlSheets.Range("AH" & LastRowC).Value = TB_Descr_PM.Text
                xlSheets.Range("AI" & LastRowC).Value = Label_Stato_PM.Text
                xlSheets.Range("AJ" & LastRowC).Value = Label_Cont_PM.Text
                xlSheets.Range("AK" & LastRowC).Value = TB_Descr_V1.Text
                xlSheets.Range("AL" & LastRowC).Value = Label_Stato_V1.Text
                xlSheets.Range("AM" & LastRowC).Value = Label_Cont_V1.Text
                xlSheets.Range("AN" & LastRowC).Value = Label_SP_V1.Text
                xlSheets.Range("AO" & LastRowC).Value = Label_TA_V1.Text
                xlSheets.Range("AP" & LastRowC).Value = TB_Descr_V2.Text
                xlSheets.Range("AQ" & LastRowC).Value = Label_Stato_V2.Text
                xlSheets.Range("AR" & LastRowC).Value = Label_Cont_V2.Text
                xlSheets.Range("AS" & LastRowC).Value = Label_SP_V2.Text
                xlSheets.Range("AT" & LastRowC).Value = Label_TA_V2.Text
                xlSheets.Range("AU" & LastRowC).Value = TB_Descr_0_10V.Text
                xlSheets.Range("AV" & LastRowC).Value = Label_Stato_0_10V.Text
                xlSheets.Range("AW" & LastRowC).Value = Label_SP_010V.Text
                xlSheets.Range("AX" & LastRowC).Value = Label_TA_010V.Text
                xlSheets.Range("AY" & LastRowC).Value = TB_Descr_4_20mA.Text
                xlSheets.Range("AZ" & LastRowC).Value = Label_Stato_4_20mA.Text
                xlSheets.Range("BA" & LastRowC).Value = Label_SP_420mA.Text
                xlSheets.Range("BB" & LastRowC).Value = Label_TA_420mA.Text

                Form1.StatusPB.Value += 1
                ' Lets the progress bar and status label repaint during a long export.
                Application.DoEvents()
            Next
            xlBook.Save()
            xlBook.close()
            xl.Quit()
            CursorOFF(True, True)
            Form1.StatusLabel.Text = ""
            GIFW.Visible = False
            MsgBox(QWE(135))
        Catch
            CursorOFF(True, True)
            GIFW.Visible = False
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Try
                If xlBook IsNot Nothing Then xlBook.close()
            Catch
            End Try
            Try
                If xl IsNot Nothing Then xl.Quit()
            Catch
            End Try
        End Try
        ' Reached after success or error, except the early exits above. Re-enables the controls
        ' disabled before the row loop.
        GB_Rec.Enabled = True
        Panel8.Visible = True
        P_ChangeSlave.Enabled = True
        ' Shows the state the user had before the export again, or clears the display if none was
        ' shown.
        If CfgStatoOLD.DataOra <> "" Then
            CfgStato = CfgStatoOLD
            SendStatoTo("FORM", True, True, 0, True)
        Else
            ClearStato()
        End If
        GroupBoxS.Visible = True
        NoClose = False
    End Sub
#End Region

End Class
