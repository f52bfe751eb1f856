' Loads a saved plant-management configuration file, shows it on the form, optionally stores it in
' the database, and after the user confirms, sends it to the board. The file holds eight text
' sections joined by a line of asterisks. Section 1 becomes the general-configuration row, and
' sections 2 to 8 become the seven output rows. Each section is written to a temporary file, read
' back through DataSet.ReadXml, and copied into the DS_Row_ tables that the later load, database
' update and board send all read. The form is locked while sending, and both the success path and
' the failure path unlock it at the OnError label.
Option Explicit On

Imports System.IO

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing changes unless the user picks a file and CheckCfg accepts it for the
    ''' "TabGestioneImpianto" table.
    ''' </summary>
    Private Sub ButtonOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOF.Click
        Dim Idx As Integer
        Dim FileName As String

        OpenFileDialogCFG.InitialDirectory = DirSettings
        If OpenFileDialogCFG.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Lets the form repaint after the dialog closes, before the file work starts.
        Application.DoEvents()

        If CheckCfg(OpenFileDialogCFG.FileName, "TabGestioneImpianto") Then

            OutSelected = ""

            '----------------------------
            '      CARICO NOME FILE
            '----------------------------
            Dim DS_CFG As DataSet

            Dim Entire As String
            Dim ListFiles() As String

            Try
                'Carico file selezionato
                Entire = File.ReadAllText(OpenFileDialogCFG.FileName)
            Catch ex As Exception
                ' A file that cannot be read ends the load after showing the error.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
            'e lo divido in 8 parti
            ListFiles = Split(Entire, vbCrLf + "**************************************************" + vbCrLf)

            'Esporto 8 file in temp
            FileName = IO.Path.GetFileName(OpenFileDialogCFG.FileName)
            ' For a file named plant.cfg, the sections go to DirTemp\plant.cfg1 through
            ' DirTemp\plant.cfg8. Any sections past the eighth are ignored.
            For Idx = 1 To 8
                Try
                    ' A missing section makes ListFiles(Idx - 1) throw, and the Catch shows the
                    ' error and ends the load.
                    File.WriteAllText(DirTemp + "\" + FileName + CStr(Idx), ListFiles(Idx - 1))
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            Next

            'Esporto il 1° file in una tabella che concatena
            DS_CFG = New DataSet("DatabaseDataSet")

            'Tabella gen
            DS_CFG.Tables.Add(Form1.DatabaseDataSet.TabGestioneImpianto.Copy)
            ' Copy brings the rows already in the table along with its schema, so they are
            ' cleared. This way row 0 can only be the row read from section 1.
            DS_CFG.Tables("TabGestioneImpianto").Clear()
            DS_CFG.ReadXml(DirTemp + "\" + FileName + "1", System.Data.XmlReadMode.InferSchema)
            sFileDelete(DirTemp + "\" + FileName + "1")

            ' When online, the values read from the file are replaced by the identity of the
            ' connected installation and board. These are the master ID (only when a database
            ' exists), the slave indexes, the serial and the firmware revision.
            If offline = False Then

                If DB_Exist Then
                    ' Row 0 must exist, so section 1 has to contain at least one row.
                    DS_CFG.Tables("TabGestioneImpianto")(0).Item("IDMaster") = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
                End If
                DS_CFG.Tables("TabGestioneImpianto")(0).Item("IndSlave1") = CfgGen.IndSlave1
                DS_CFG.Tables("TabGestioneImpianto")(0).Item("IndSlave2") = CfgGen.IndSlave2

                DS_CFG.Tables("TabGestioneImpianto")(0).Item("Matricola") = CfgGen.Matricola
                DS_CFG.Tables("TabGestioneImpianto")(0).Item("RevFW") = CfgGen.RevFW

            End If

            'Tabella usci
            DS_CFG.Tables.Add(Form1.DatabaseDataSet.TabUsciteGestioneImpianto.Copy)
            DS_CFG.Tables("TabUsciteGestioneImpianto").Clear()

            ' ReadXml appends into the existing output table, and each section is expected to add
            ' one row. Section Idx then lands at row Idx-2. For example, section 2 is row 0 (P1)
            ' and section 8 is row 6 (4-20 mA).
            For Idx = 2 To 8
                DS_CFG.ReadXml(DirTemp + "\" + FileName + CStr(Idx), System.Data.XmlReadMode.InferSchema)
                sFileDelete(DirTemp + "\" + FileName + CStr(Idx))

                If offline = False Then
                    If DB_Exist Then
                        DS_CFG.Tables("TabUsciteGestioneImpianto")(Idx - 2).Item("IDMaster") = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
                    End If
                    DS_CFG.Tables("TabUsciteGestioneImpianto")(Idx - 2).Item("IndSlave1") = CfgGen.IndSlave1
                    DS_CFG.Tables("TabUsciteGestioneImpianto")(Idx - 2).Item("IndSlave2") = CfgGen.IndSlave2
                End If
            Next
            RemoveDbNull(DS_CFG)

            'CARICO IN RIGHE DI TABELLE PER SUCCESIVO INVIO
            InsertRowConf()

            'CARICO CAMPI CONFIGURAZIONE
            For i As Integer = 0 To DS_Row_CfgGen.Columns.Count - 1
                ' Columns are copied by position, not by name. The loaded table must therefore
                ' have the same column order as DS_Row_CfgGen, and at least as many columns.
                DS_Row_CfgGen(0).Item(i) = DS_CFG.Tables("TabGestioneImpianto")(0).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOutP1.Columns.Count - 1
                ' Output rows map in a fixed order: 0 P1, 1 P2, 2 PM, 3 V1, 4 V2, 5 0-10 V, 6 4-20
                ' mA.
                DS_Row_CfgOutP1(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(0).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOutP2.Columns.Count - 1
                DS_Row_CfgOutP2(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(1).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOutPM.Columns.Count - 1
                DS_Row_CfgOutPM(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(2).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOutV1.Columns.Count - 1
                DS_Row_CfgOutV1(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(3).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOutV2.Columns.Count - 1
                DS_Row_CfgOutV2(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(4).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOut0_10V.Columns.Count - 1
                DS_Row_CfgOut0_10V(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(5).Item(i)
            Next
            For i As Integer = 0 To DS_Row_CfgOut4_20mA.Columns.Count - 1
                DS_Row_CfgOut4_20mA(0).Item(i) = DS_CFG.Tables("TabUsciteGestioneImpianto")(6).Item(i)
            Next

            'SCRIVO VALORI SU FORM PER MOSTRARE IN MODULO VB CONFIGURAZIONE GEN. USCITE 
            LoadCfgGenFrom("DB", 0)
            ' The general values go from the row into CfgGen first, and then from CfgGen onto the
            ' form controls.
            SendCfgGenTo("FORM", 0, True)

            LoadCfgOutFromDB(CfgOutP1, DS_Row_CfgOutP1(0))
            LoadCfgOutFromDB(CfgOutP2, DS_Row_CfgOutP2(0))
            LoadCfgOutFromDB(CfgOutPM, DS_Row_CfgOutPM(0))
            LoadCfgOutFromDB(CfgOutV1, DS_Row_CfgOutV1(0))
            LoadCfgOutFromDB(CfgOutV2, DS_Row_CfgOutV2(0))
            LoadCfgOutFromDB(CfgOut0_10V, DS_Row_CfgOut0_10V(0))
            LoadCfgOutFromDB(CfgOut4_20mA, DS_Row_CfgOut4_20mA(0))


            '-------------------------------------------------------------
            '                      AGGIORNO DB
            '-------------------------------------------------------------
            If DB_Exist = True Then
                If offline = False Then
                    Try
                        ' The general row is saved first and the table is reloaded. Then the slave
                        ' tables are updated and, without a direct connection, the data are
                        ' refreshed. Only after that are the seven output rows saved.
                        Form1.TabGestioneImpiantoTableAdapter.Update(DS_Row_CfgGen)
                        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

                        'AGGIORNO TABELLE ARRAY
                        UpdateTabSlave(DS_Row_CfgGen(0), 4)
                        ' CByte throws if Ind_L1 or Ind_L2 is outside 0 to 255. The Catch below
                        ' would then report it as a database error.
                        If CONN_DIR = False Then RefreshData(CByte(Ind_L1), CByte(Ind_L2), True)

                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOutP1(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOutP2(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOutPM(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOutV1(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOutV2(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOut0_10V(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DS_Row_CfgOut4_20mA(0))
                        Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)

                    Catch
                        ' Any failure in the block ends the handler. Updates already done before
                        ' the failure are not undone, and nothing is sent to the board.
                        ErrorDB("")
                        Exit Sub
                    End Try
                End If
            End If

            '----------------------------
            '      SEND CONFIGURATION
            '----------------------------
            If offline = False Then
                If CheckCfgGen() = True Then
                    ' A failed alarm check cancels the send, while a failed general check just
                    ' skips it. In both cases the database changes above are kept.
                    If CheckCfgAlm() = False Then Exit Sub

                    Dim msg As String
                    ' The confirmation text depends on whether a database exists.
                    If DB_Exist = True Then
                        msg = CStr(QWE(527))
                    Else
                        msg = CStr(QWE(528))
                    End If
                    If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        'BLOCCO FORM
                        NoClose = True

                        ' NoClose and the disabled pages keep the user from closing the form or
                        ' changing data while the board is being written.
                        TabPage1.Enabled = False
                        TabPageAlm.Enabled = False
                        TabPage2.Enabled = False

                        P_ChangeSlave.Enabled = False
                        CursorON(True, CStr(QWE(37)))

                        ' The general configuration is sent three times, with index 0, 1 and 2,
                        ' and each send is followed by command 11. The first failure stops the
                        ' whole send.
                        For Idx = 0 To 2
                            SendCfgGenTo("BOARD", CByte(Idx), True)
                            If SendCommand(0, 11, False, False) = False Then
                                CursorOFF(True, True)
                                ShowMsgBoxError(CStr(QWE(38)))
                                ' CursorOFF is already called here, so the jump skips the one at
                                ' the end of the loop and only restores the controls.
                                GoTo OnError
                            End If
                        Next

                        'Mostro configurazione generale appena scaricata
                        FlashBorderInt(TabPage1, "Lime", 5, 0.5)

                        GB_A.Text = CStr(QWE(54))
                        ' Switches to the third tab so each output's page can be shown and checked
                        ' as it is sent.
                        TabControl1.SelectedIndex = 2

                        ButtonOut_M.Enabled = False
                        ButtonOut_I.Enabled = False
                        ButtonOut_L.Enabled = False
                        ButtonOut_A.Enabled = False
                        ButtonOut_S.Enabled = False
                        Out_P1.Enabled = False
                        Out_P2.Enabled = False
                        Out_PM.Enabled = False
                        Out_V1.Enabled = False
                        Out_V2.Enabled = False
                        Out_0_10V.Enabled = False
                        Out_4_20mA.Enabled = False

                        ' The collection fixes the order in which the outputs are checked and
                        ' sent, from P1 to 4-20 mA.
                        Dim El As Microsoft.VisualBasic.Collection
                        El = New Microsoft.VisualBasic.Collection
                        El.Add(Out_P1)
                        El.Add(Out_P2)
                        El.Add(Out_PM)
                        El.Add(Out_V1)
                        El.Add(Out_V2)
                        El.Add(Out_0_10V)
                        El.Add(Out_4_20mA)
                        ' Every element is cast to Label, so only labels may be added to the
                        ' collection.
                        For Each Lb As System.Windows.Forms.Label In El
                            ' Passing the label as sender acts like a user click on that output
                            ' before its page is checked. OutSelected is what SendCfgOutTo then
                            ' receives.
                            Out_Click(Lb, Nothing)

                            CheckRed(TabPage2)
                            ' An output whose page shows a red field is reported and skipped, and
                            ' the loop moves on to the next output. RedFound is reset so the next
                            ' check starts clear.
                            If RedFound = True Then
                                MsgBox(QWE(529), MsgBoxStyle.Critical, "Out " & Lb.Text)
                                RedFound = False
                            Else

                                SendCfgOutTo("BOARD", OutSelected, True)
                                If SendCommand(0, 11, False, False) = False Then
                                    CursorOFF(True, True)
                                    ShowMsgBoxError(CStr(QWE(38)))
                                    GoTo OnError
                                Else
                                    Dim Col As Collection
                                    Col = New Collection()
                                    ' Only the panels currently visible are flashed, to confirm
                                    ' that this output was sent.
                                    For Each Pn As System.Windows.Forms.Panel In OutPanels
                                        If Pn.Visible = True Then
                                            Col.Add(Pn)
                                        End If
                                    Next

                                    FlashBorders(Col, "Lime", 5, 0.2)
                                End If

                            End If

                        Next

                        CursorOFF(True, True)
' Reached both after a successful send and from the GoTo on a failed command, so the form is
' always unlocked.
OnError:
                        TabPage1.Enabled = True
                        TabPageAlm.Enabled = True
                        TabPage2.Enabled = True
                        P_ChangeSlave.Enabled = True
                        ButtonOut_I.Enabled = True
                        ButtonOut_L.Enabled = True
                        ButtonOut_M.Enabled = True
                        P_ChangeSlave.Enabled = True
                        Out_P1.Enabled = True
                        Out_P2.Enabled = True
                        Out_PM.Enabled = True
                        Out_V1.Enabled = True
                        Out_V2.Enabled = True
                        Out_0_10V.Enabled = True
                        Out_4_20mA.Enabled = True

                        NoClose = False

                    End If
                End If
            End If
        End If 'se errore lettura file
    End Sub

End Class
