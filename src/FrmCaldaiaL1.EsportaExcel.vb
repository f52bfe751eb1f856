' Exports the history grid to a per-installation Excel workbook, appending only the rows newer
' than the last row already saved. The click handler copies a template workbook if needed, closes
' any window already showing that file, and opens the workbook through late-bound Excel
' automation. For each row it loads the stored state into the form through LoadStatoFrom and
' SendStatoTo, then copies the form's labels into the sheet's cells. Because the export overwrites
' the form's displayed state, the state shown before the click is saved first and restored or
' cleared at the end.
Imports System.IO
Imports Microsoft.Win32
Imports System.Data.SqlServerCe

Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region "Funzioni in comune su Storico"

    Private Sub B_Excel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Excel.Click
        'Funzione: Esportazione dati a foglio elettronico
        If DGV_R.RowCount = 0 Then Exit Sub

        'Salvo qual'era la situazione al momento di lanciare la funzione
        Dim OldCfgStato As New TipoStato
        OldCfgStato = CfgStato
        ' When no date/time is displayed, DataOra is blanked so that the end of the handler calls
        ' ClearStato instead of restoring this snapshot.
        If Label_DO.Text = "" Then OldCfgStato.DataOra = ""

        ' Declared outside the Try so the Catch block can still save, close and quit whatever was
        ' opened.
        Dim XL As Object = Nothing
        Dim WB As Object = Nothing
        Try

            ' Only when sCreateDirectory returns True is the target folder shown in Form1's menu.
            If Functions.sCreateDirectory(VarGlobal.DirRegistrations) = True Then
                'Segnalo il percorso del file salvato
                Form1.SSmnuXlsFoto.Text = VarGlobal.DirRegistrations
                Form1.SmnuXlsFoto.Visible = True
            End If

            Dim NewRow As String
            ' The name joins the installation and master IDs with Matricola and both slave
            ' addresses, so each combination gets its own workbook.
            Dim FileNameStorico As String = Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "_" & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & "_" & Cfg.Matricola & "_" & Cfg.IndSlave1 & "_" & Cfg.IndSlave2 & "_SGC.xls"

            ' A missing workbook starts as a copy of the SGC.xls template in DirXls.
            If IO.File.Exists(VarGlobal.DirRegistrations & "\" & FileNameStorico) = False Then
                Functions.sFileCopy(VarGlobal.DirXls & "\SGC.xls", VarGlobal.DirRegistrations & "\" & FileNameStorico)
            End If

            'Verifica se il Foglio di Excel stesso è già aperto
            Dim prc() As Process, i, j As Integer
            prc = Process.GetProcesses()
            ' The process scan is 1-based, hence the i - 1 index. A match is asked to close its
            ' window, and after half a second the list is read again. If the title is still
            ' present, the export stops here, before any control has been disabled.
            For i = 1 To prc.Length
                If prc(i - 1).MainWindowTitle.Contains(FileNameStorico) = True Then
                    prc(i - 1).CloseMainWindow()
                    prc(i - 1).Close()
                    Wait(0.5)
                    prc = Process.GetProcesses
                    For j = 1 To prc.Length
                        If prc(j - 1).MainWindowTitle.Contains(FileNameStorico) = True Then
                            MsgBox(QWE(381) & FileNameStorico & vbCrLf & QWE(382), MsgBoxStyle.Critical)
                            Exit Sub
                        End If
                    Next
                    Exit For
                End If
            Next

            'Apri Excel attuale (invisibile)
            Dim WS As Object
            ' Excel is driven through late binding, so every WS, WB and XL member call is resolved
            ' at run time.
            XL = CreateObject("Excel.Application")
            WB = XL.Workbooks.open(VarGlobal.DirRegistrations & "\" & FileNameStorico)
            WS = WB.Worksheets(1)

            ' NewRow is a String but holds the used row count; it is converted implicitly when
            ' compared with 8 and when incremented.
            NewRow = WS.UsedRange.Rows.Count

            'Setta la prima volta
            If NewRow = 8 Then
                WS.Range("A" & 1).Value = QWE(363)
                WS.Range("A" & 2).Value = QWE(364)
                WS.Range("A" & 3).Value = QWE(365)
                WS.Range("A" & 4).Value = QWE(366)
                WS.Range("A" & 5).Value = QWE(367)
                WS.Range("A" & 7).Value = QWE(368)
                WS.Range("B" & 7).Value = QWE(369)
                WS.Range("C" & 7).Value = GroupBox18.Text
                WS.Range("D" & 7).Value = QWE(370)
                WS.Range("E" & 7).Value = Label129.Text
                WS.Range("F" & 7).Value = Label105.Text
                WS.Range("G" & 7).Value = Label246.Text
                WS.Range("H" & 7).Value = Label247.Text
                WS.Range("I" & 7).Value = Label219.Text
                WS.Range("J" & 7).Value = Label218.Text
                WS.Range("K" & 7).Value = Label194.Text.ToUpper
                WS.Range("L" & 7).Value = GroupBox9.Text
                WS.Range("T" & 7).Value = Label117.Text
                WS.Range("U" & 7).Value = Label118.Text
                WS.Range("W" & 7).Value = Label300.Text
                WS.Range("Y" & 7).Value = Label301.Text
                WS.Range("AA" & 7).Value = Label119.Text
                WS.Range("AC" & 7).Value = QWE(371)
                WS.Range("AD" & 7).Value = QWE(372)
                WS.Range("AE" & 7).Value = Label222.Text
                WS.Range("AF" & 7).Value = Label220.Text
                WS.Range("AG" & 7).Value = Label221.Text
                WS.Range("AH" & 7).Value = Label224.Text
                WS.Range("AI" & 7).Value = Label302.Text
                WS.Range("AK" & 7).Value = Label303.Text
                WS.Range("AM" & 7).Value = Label53.Text
                WS.Range("AN" & 7).Value = QWE(373)
                WS.Range("AP" & 7).Value = GroupBox12.Text

                WS.Range("L" & 8).Value = Label204.Text
                WS.Range("M" & 8).Value = Label201.Text
                WS.Range("N" & 8).Value = Label200.Text
                WS.Range("O" & 8).Value = Label199.Text
                WS.Range("P" & 8).Value = Label215.Text
                WS.Range("Q" & 8).Value = Label214.Text
                WS.Range("R" & 8).Value = Label213.Text
                WS.Range("S" & 8).Value = Label61.Text
                WS.Range("U" & 8).Value = QWE(374)
                WS.Range("V" & 8).Value = QWE(375)
                WS.Range("W" & 8).Value = QWE(374)
                WS.Range("X" & 8).Value = QWE(375)
                WS.Range("Y" & 8).Value = QWE(374)
                WS.Range("Z" & 8).Value = QWE(375)
                WS.Range("AA" & 8).Value = QWE(374)
                WS.Range("AB" & 8).Value = QWE(376)
                WS.Range("AI" & 8).Value = QWE(370)
                WS.Range("AJ" & 8).Value = QWE(377)
                WS.Range("AK" & 8).Value = QWE(370)
                WS.Range("AL" & 8).Value = QWE(377)
                WS.Range("AN" & 8).Value = Label229.Text
                WS.Range("AO" & 8).Value = Label227.Text
                WS.Range("AP" & 8).Value = Label251.Text
                WS.Range("AQ" & 8).Value = Label252.Text
                WS.Range("AR" & 8).Value = Label253.Text
            End If

            ' Cells C1 to C5 are rewritten on every export, so they show the current installation
            ' and slave settings.
            WS.Range("C" & 1).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDInst
            WS.Range("C" & 2).Value = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
            WS.Range("C" & 3).Value = Cfg.IndSlave1
            WS.Range("C" & 4).Value = Cfg.IndSlave2
            WS.Range("C" & 5).Value = Cfg.Locazione

            'Salva le Righe che mancano da stampare (in modo da mantenere lo stesso intervallo nelle stampe dell'utente)
            Dim VS As Integer = 0
            ' VS becomes the index of the first grid row to write. On a fresh sheet this is 0, and
            ' the progress bar covers the whole grid.
            If NewRow = 8 Then
                Form1.StatusPB.Maximum = DGV_R.RowCount
            Else
                VS = DGV_R.RowCount
                ' Column A holds the date part and column B the rest, including the leading space,
                ' so joining them gives back a parseable date and time.
                Dim DataUltimaRiga As Date = WS.Range("A" & NewRow).Value & WS.Range("B" & NewRow).Value

                'Parte dal fondo per cercare quale potrebbe essere la prima riga da scrivere (in modo da far risparmiare iterazioni in caso di molto storico)
                For k As Integer = DGV_R.RowCount - 1 To 0 Step -1
                    If CDate(DGV_R.Rows(k).Cells(0).Value) <= DataUltimaRiga Then Exit For
                    VS -= 1
                Next

                Form1.StatusPB.Maximum = DGV_R.RowCount - VS

            End If

            ' VS equal to RowCount means nothing is newer. The workbook is saved and closed and
            ' the handler returns before any control is disabled.
            If VS < DGV_R.RowCount Then 'Permette di salvare senza sovrascrivere le foto aperte
                ' The flag and the disabled controls stay set until the end of the handler, after
                ' the Catch, where they are reset.
                VarGlobal.NoClose = True
                GB_Rec.Enabled = False
                B__L.Enabled = False
                B__M.Enabled = False
                P_ChangeSlave.Enabled = False
                Form1.StatusPB.Value = 0
                GroupBoxS.Visible = False
                GIFW.Visible = True
                CursorON(False, "")
            Else
                WB.Save()
                WB.close()
                XL.Quit()
                MsgBox(QWE(136))
                Exit Sub
            End If

            'Ciclo di aggiornamento storico 
            For i = VS To DGV_R.RowCount - 1
                Dim DataRiga As Date = CDate(DGV_R.Rows(i).Cells(0).Value)
                ' Since VS < RowCount here, Maximum is at least 1. For example, a value of 3 with
                ' a maximum of 12 gives 25%.
                Dim j1 As Byte = (Form1.StatusPB.Value / Form1.StatusPB.Maximum) * 100
                Form1.StatusLabel.Text = QWE(378) & "   " & DataRiga.ToString & " (" & j1 & "%)"
                'Correzione stato se modificata la Slave con cui si lavora
                Form1.TabStatoCaldaiaTableAdapter.GetDataSlave(DS_RowS, Cfg.IndSlave1, Cfg.IndSlave2, DataRiga)
                LoadStatoFrom("DB")
                SendStatoTo("FORM", True, 0, True)

                NewRow += 1
                WS.Range("A" & NewRow).Value = Label_DO.Text.Substring(0, Label_DO.Text.IndexOf(" "))
                WS.Range("B" & NewRow).Value = Label_DO.Text.Substring(Label_DO.Text.IndexOf(" "))
                WS.Range("C" & NewRow).Value = TA.Text
                WS.Range("D" & NewRow).Value = Label_F.Text
                WS.Range("E" & NewRow).Value = Label_St.Text
                WS.Range("F" & NewRow).Value = Label_P1.Text
                WS.Range("G" & NewRow).Value = Label_P2.Text
                WS.Range("H" & NewRow).Value = Label_P3.Text
                WS.Range("I" & NewRow).Value = Label_TE.Text
                WS.Range("J" & NewRow).Value = LabelS7.Text
                WS.Range("K" & NewRow).Value = Label_F_SM.Text
                WS.Range("L" & NewRow).Value = Label_PF1.Text
                WS.Range("M" & NewRow).Value = Label_PF2.Text
                WS.Range("N" & NewRow).Value = Label_PO.Text
                WS.Range("O" & NewRow).Value = Label_C.Text
                WS.Range("P" & NewRow).Value = Label_0_10V.Text
                WS.Range("Q" & NewRow).Value = Label_S.Text
                WS.Range("R" & NewRow).Value = Label_VM.Text
                WS.Range("S" & NewRow).Value = Label_PC.Text
                WS.Range("T" & NewRow).Value = LabelS1.Text
                ' The list-box columns take the value returned by GetListBox, not a label caption.
                WS.Range("U" & NewRow).Value = GetListBox(LB_NTC)
                WS.Range("V" & NewRow).Value = LabelS2.Text
                WS.Range("W" & NewRow).Value = GetListBox(LB_PT2)
                WS.Range("X" & NewRow).Value = LabelS3.Text
                WS.Range("Y" & NewRow).Value = GetListBox(LB_PT3)
                WS.Range("Z" & NewRow).Value = LabelS4.Text
                WS.Range("AA" & NewRow).Value = GetListBox(LB_010V)
                WS.Range("AB" & NewRow).Value = LabelS5.Text
                WS.Range("AC" & NewRow).Value = Label_PF_1.Text
                WS.Range("AD" & NewRow).Value = Label_PF_2.Text
                WS.Range("AE" & NewRow).Value = Label_Bruc.Text
                WS.Range("AF" & NewRow).Value = GetPanelBlocks()
                WS.Range("AG" & NewRow).Value = Label_OutT6T7.Text
                WS.Range("AH" & NewRow).Value = Label_OutT6T8.Text
                WS.Range("AI" & NewRow).Value = Label_R1.Text
                WS.Range("AJ" & NewRow).Value = Label_Cont_R1.Text
                WS.Range("AK" & NewRow).Value = Label_R2.Text
                WS.Range("AL" & NewRow).Value = Label_Cont_R2.Text
                WS.Range("AM" & NewRow).Value = Label_010V.Text
                WS.Range("AN" & NewRow).Value = Label_NS.Text
                WS.Range("AO" & NewRow).Value = Label_OF.Text
                WS.Range("AP" & NewRow).Value = Label_Mix_SP.Text
                WS.Range("AQ" & NewRow).Value = Label_Mix_Ap.Text
                WS.Range("AR" & NewRow).Value = Label_Mix_TA.Text
                Form1.StatusPB.Value += 1
                ' Processing pending messages keeps the form and its progress bar updating during
                ' long exports.
                Application.DoEvents()
            Next

            ' The workbook is saved in place, and Excel is quit so no hidden instance stays open.
            WB.Save()
            WB.close()
            XL.Quit()
            CursorOFF(True, True)
            Form1.StatusLabel.Text = ""

            GIFW.Visible = False
            MsgBox(QWE(135))
        Catch

            ' The error is reported first. Saving and then closing run in separate Try blocks, so
            ' a failed save still lets the workbook close and Excel quit.
            CursorOFF(True, True)
            GIFW.Visible = False
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Try
                If WB IsNot Nothing Then WB.Save()
            Catch
            End Try
            Try
                If WB IsNot Nothing Then WB.close()
                If XL IsNot Nothing Then XL.Quit()
            Catch
            End Try
        End Try

        ' These run after both the normal and the error path, because the Catch does not return.
        GB_Rec.Enabled = True
        B__L.Enabled = True
        B__M.Enabled = True
        P_ChangeSlave.Enabled = True

        'Ritorno al precedente stato del rec
        If OldCfgStato.DataOra <> "" Then
            CfgStato = OldCfgStato
            SendStatoTo("FORM", True, 0, True)
        Else
            ClearStato()
        End If

        GroupBoxS.Visible = True
        VarGlobal.NoClose = False
    End Sub

#End Region

End Class
