' Reads the configuration of every slave board known to the master over the serial link and writes
' it into the local database, showing progress on the DGV_Ind grid. The single handler first sends
' a master-level command and stores the master configuration. It then walks TabSlave and, for each
' slave type, pairs each board read (SendCommand, then a form's LoadCfg...From("BOARD")) with the
' matching database row and a SendCfg...To("DB") write. Cell colours carry state between
' iterations: yellow means in progress, yellow-green means done, and red or orange means failed. A
' red cell makes the remaining rows of the same level-1 slave be skipped. DatiTX is filled with a
' payload before every SendCommand, and DatiRX is read after it.
Imports System.Data.OleDb 'libreria per database
Imports System.Data.SqlClient
Imports System.IO 'libreria per accedere ai file (aprire, leggere/scrivere, ecc)


Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing without a master serial, with an empty grid, or while an edit is in progress.
    ''' Otherwise it optionally includes level-2 slaves, reads every slave, and ends with a summary
    ''' of the slaves that answered with error code 2.
    ''' </summary>
    Private Sub B_AggiornaDB_Click(sender As System.Object, e As System.EventArgs) Handles B_AggiornaDB.Click
        Dim IndRif_Lin As Byte
        Dim IndSlave2_Lin As Byte
        Dim First_Row As Byte
        Dim Lista_Err As ArrayList
        Dim MsgListaErr As String
        Dim Pos_First As String
        Dim ix As Integer
        Dim Type_Lin As Byte
        Dim RifModSlave2_Lin As Byte
        Dim Find_Slave2 As Boolean
        Dim IdxMod As Short
        Dim IndVarMod As Integer
        Dim MinMod As Integer
        Dim MaxMod As Integer
        Dim NumParMod As Byte
        Dim NumIndVer As Byte
        Dim SavVariabile As String
        Dim Stringa As String
        Dim my_Variabile() As Byte
        Dim Buf_Float() As Byte
        Dim var_USINT As UShort
        Dim Tmp_Var As UInt16
        Dim ii, ir, i, iy As Integer

        If VarGlobal.MATRICOLA_MASTER = Nothing Then Exit Sub
        If DGV_Ind.RowCount = 0 Then Exit Sub
        If InModifica = True Then Exit Sub

        ' The question is asked at most once, at the first type-3 grid row whose level-2 count is
        ' above zero. Yes includes level-2 slaves and No goes on without them. Cancel leaves
        ' before anything is sent or the UI is locked.
        Find_Slave2 = False
        For i = 1 To DGV_Ind.RowCount
            If DGV_Ind("Tipo", i - 1).Value = 3 Then
                If Val(DGV_Ind("NumSlaveLiv2", i - 1).Value) > 0 Then
                    Select Case MsgBox(QWE(71), MsgBoxStyle.YesNoCancel)
                        Case MsgBoxResult.Yes
                            Find_Slave2 = True
                            Exit For
                        Case MsgBoxResult.Cancel
                            Exit Sub
                        Case Else
                            Exit For
                    End Select
                End If
            End If
        Next

        ' From here on, every exit path resets NoClose and re-enables the keys, either at Esci or
        ' in the two Catch blocks that close the form.
        NoClose = True

        EnableTast(False)

        CursorON(True, QWE(72))

        ' Colours left over from an earlier run are cleared so that every colour seen afterwards
        ' refers to this run.
        SetDGVColor(DGV_Ind, Color.White)

        ' Command 35 with payload 2 goes to the master before anything else, so a failure here
        ' aborts before any database write.
        DatiTX.Add(2)
        If SendCommand(0, 35) = False Then
            CursorOFF(True)
            ShowMsgBoxError()
            GoTo Esci
        End If

        ' The master configuration is stored before the slave loop. A failure shows the error text
        ' and aborts without touching slave rows.
        Try
            Ins_ConfigMaster_DB()
        Catch
            CursorOFF(True)
            MsgBox(QWE(81) & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            GoTo Esci
        End Try

        LoadDataCS()

        ' First_Row (a grid row index held in a Byte) and RifModSlave2_Lin (the level-1 index of
        ' the previous slave handled) let consecutive TabSlave rows with the same level-1 index
        ' share one grid row.
        First_Row = 0
        RifModSlave2_Lin = 0

        ' Lista_Err collects "(level1,level2)" pairs for slaves that failed with error code 2.
        ' Pos_First keeps, as text, the grid row of the first such failure so the grid can scroll
        ' to it at the end.
        Lista_Err = New ArrayList
        Pos_First = ""

        For ii = 1 To Form1.DatabaseDataSet.TabSlave.Count
            Type_Lin = Form1.DatabaseDataSet.TabSlave(ii - 1).Tipo
            ' Types 0 and above 7 have no handler. Level-2 rows are processed only if the user
            ' answered Yes above.
            If Type_Lin = 0 Or Type_Lin > 7 Then Continue For

            IndSlave2_Lin = Form1.DatabaseDataSet.TabSlave(ii - 1).IndSlave2
            If IndSlave2_Lin > 0 Then
                If Find_Slave2 = False Then Continue For
            End If

            IndRif_Lin = Form1.DatabaseDataSet.TabSlave(ii - 1).IndSlave1

            ' On a new level-1 index, a yellow NumSlaveLiv2 cell on the previous grid row means
            ' its level-2 slaves finished, so it turns yellow-green. On the same index, red on
            ' Matricola means the parent failed and red on NumSlaveLiv2 means an addressing
            ' mismatch; either one skips the remaining rows of that group.
            If RifModSlave2_Lin <> IndRif_Lin Then
                If DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Yellow Then DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.YellowGreen
                First_Row = GetIdxDGV(IndRif_Lin)
                RifModSlave2_Lin = IndRif_Lin
            Else
                If DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Red Then Continue For
                If DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Red Then Continue For
            End If

            ' Any exception inside this Try ends the whole command through the Catch below, which
            ' closes the form.
            Try

                Select Case Type_Lin
                    ' Command 10 reads the main configuration and command 54 reads the Kronos
                    ' configuration. Each reply is parsed from "BOARD" and saved to "DB" after the
                    ' table adapter has loaded the matching row into DS_Row. The counter serial is
                    ' padded to 8 digits, so 1234 shows as "00001234".
                    Case 1
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(0)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmContabilizzazione.LoadCfgFrom("BOARD")
                        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmContabilizzazione.DS_Row, IndRif_Lin)
                        FrmContabilizzazione.SendCfgTo("DB")

                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        If SendCommand(0, 54, False, False) = False Then GoTo EsciErr

                        FrmContabilizzazione.LoadCfgKronosFrom("BOARD")
                        FrmContabilizzazione.SendCfgKronosTo("DB", 0)


                        DGV_Ind("TipoSchema", First_Row).Value = GetNameSchema(FrmContabilizzazione.Cfg.TipoModulo, Type_Lin)
                        DGV_Ind("FWSlave", First_Row).Value = FrmContabilizzazione.Cfg.FW_Slave
                        DGV_Ind("FWIciKronos", First_Row).Value = GetFwKronos(FrmContabilizzazione.Cfg.FW_Kronos)
                        DGV_Ind("MatricolaContatore", First_Row).Value = Format(FrmContabilizzazione.Cfg.NumSerieCont, "00000000")
                        DGV_Ind("Locazione", First_Row).Value = FrmContabilizzazione.Cfg.Locazione
                        DGV_Ind("Inquilino", First_Row).Value = FrmContabilizzazione.Cfg.Inquilino
                        DGV_Ind("CodiceSMS", First_Row).Value = FrmContabilizzazione.Cfg.SMS
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen

                        UpdateXML(3, 1, IndRif_Lin)

                    ' Same read, parse and save sequence as case 1, handled by FrmClima.
                    Case 2
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(0)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmClima.LoadCfgFrom("BOARD")
                        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmClima.DS_Row, IndRif_Lin)
                        FrmClima.SendCfgTo("DB")

                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        If SendCommand(0, 54, False, False) = False Then GoTo EsciErr

                        FrmClima.LoadCfgKronosFrom("BOARD")
                        FrmClima.SendCfgKronosTo("DB", 0)

                        DGV_Ind("TipoSchema", First_Row).Value = GetNameSchema(FrmClima.Cfg.TipoModulo, Type_Lin)
                        DGV_Ind("FWSlave", First_Row).Value = FrmClima.Cfg.FW_Slave
                        DGV_Ind("FWIciKronos", First_Row).Value = GetFwKronos(FrmClima.Cfg.FW_Kronos)
                        DGV_Ind("MatricolaContatore", First_Row).Value = Format(FrmClima.Cfg.NumSerieCont, "00000000")
                        DGV_Ind("Locazione", First_Row).Value = FrmClima.Cfg.Locazione
                        DGV_Ind("Inquilino", First_Row).Value = FrmClima.Cfg.Inquilino
                        DGV_Ind("CodiceSMS", First_Row).Value = FrmClima.Cfg.SMS
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen
                        UpdateXML(3, 1, IndRif_Lin)

                    ' A level-1 slave is marked on Matricola and a level-2 slave on NumSlaveLiv2.
                    ' Both indices go into the payload, so one command serves both levels.
                    Case 3
                        If IndSlave2_Lin = 0 Then
                            DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        Else
                            DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Yellow
                        End If
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        ' For a level-2 slave, the first reply byte must echo the level-1 index.
                        ' If it does not, the red NumSlaveLiv2 cell makes the check above skip the
                        ' rest of this group, and nothing is saved for this row.
                        If IndSlave2_Lin > 0 Then
                            If DatiRX(0)(0) <> IndRif_Lin Then
                                MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                                DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Red
                                Continue For
                            End If
                        End If

                        FrmCaldaiaL1.LoadCfgFrom("BOARD")

                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        ' Command 9 reads the status. The input descriptions found in the status
                        ' overwrite those in Cfg before saving, so the database always receives
                        ' the status-side text.
                        If SendCommand(0, 9, False, False) = False Then GoTo EsciErr

                        FrmCaldaiaL1.LoadStatoFrom("BOARD")

                        If FrmCaldaiaL1.Cfg.InDigitali <> FrmCaldaiaL1.CfgStato.InDigitali Then FrmCaldaiaL1.Cfg.InDigitali = FrmCaldaiaL1.CfgStato.InDigitali
                        If FrmCaldaiaL1.Cfg.DescrizioneInNTC <> FrmCaldaiaL1.CfgStato.DescrizioneInNTC Then FrmCaldaiaL1.Cfg.DescrizioneInNTC = FrmCaldaiaL1.CfgStato.DescrizioneInNTC
                        If FrmCaldaiaL1.Cfg.DescrizioneInPT2 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT2 Then FrmCaldaiaL1.Cfg.DescrizioneInPT2 = FrmCaldaiaL1.CfgStato.DescrizioneInPT2
                        If FrmCaldaiaL1.Cfg.DescrizioneInPT3 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT3 Then FrmCaldaiaL1.Cfg.DescrizioneInPT3 = FrmCaldaiaL1.CfgStato.DescrizioneInPT3
                        If FrmCaldaiaL1.Cfg.DescrizioneIn010V <> FrmCaldaiaL1.CfgStato.DescrizioneIn010V Then FrmCaldaiaL1.Cfg.DescrizioneIn010V = FrmCaldaiaL1.CfgStato.DescrizioneIn010V

                        ' The boiler row is selected by both indices, then the configuration and
                        ' the alarm configuration are written from the same Cfg.
                        Form1.TabCaldaiaTableAdapter.GetDataSlave(FrmCaldaiaL1.DS_RowC, IndRif_Lin, IndSlave2_Lin)

                        FrmCaldaiaL1.SendCfgTo("DB", True)
                        FrmCaldaiaL1.SendCfgAlmTo("DB", True)


                        ' Level-2 rows also reach Prox by falling out of the Select, with
                        ' NumSlaveLiv2 left yellow until the level-1 index changes or the loop
                        ' ends.
                        If IndSlave2_Lin = 0 Then
                            DGV_Ind("Locazione", First_Row).Value = FrmCaldaiaL1.Cfg.Locazione
                            DGV_Ind("FWSlave", First_Row).Value = FrmCaldaiaL1.Cfg.RevFW
                            DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen
                            GoTo Prox
                        End If

                    ' The general configuration arrives in three parts, sub-indices 0 to 2. Each
                    ' part is parsed by LoadCfgGenFrom before the next command replaces DatiRX.
                    Case 4
                        If IndSlave2_Lin = 0 Then
                            DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        Else
                            DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Yellow
                        End If

                        For ix = 0 To 2
                            LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                            DatiTX.Add(IndRif_Lin)
                            DatiTX.Add(IndSlave2_Lin)
                            DatiTX.Add(ix)
                            If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                            ' GoTo Prox leaves both the part loop and the Try, so a mismatch saves
                            ' nothing for this row.
                            If IndSlave2_Lin > 0 Then
                                If DatiRX(0)(0) <> IndRif_Lin Then
                                    MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                                    DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Red
                                    GoTo Prox
                                End If
                            End If

                            FrmGestioneImpianto.LoadCfgGenFrom("BOARD")
                        Next

                        ' Saved only after all three parts have been parsed. Only level-1 slaves
                        ' update the grid text.
                        Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(FrmGestioneImpianto.DS_Row_CfgGen, IndRif_Lin, IndSlave2_Lin)
                        FrmGestioneImpianto.SendCfgGenTo("DB")

                        If IndSlave2_Lin = 0 Then
                            DGV_Ind("Locazione", First_Row).Value = FrmGestioneImpianto.CfgGen.Locazione
                            DGV_Ind("FWSlave", First_Row).Value = FrmGestioneImpianto.CfgGen.RevFW
                        End If

                        'uscite in P1
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        ' Sub-indices 3 to 9 read the output groups P1, P2, PM, V1, V2, 0_10V and
                        ' 4_20mA, in that order. In each block, the same number must go to
                        ' LoadCfgOutFrom and its label to GetDataOut and SendCfgOutTo, or one
                        ' group's data lands in another's row.
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(3)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 3)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP1, IndRif_Lin, IndSlave2_Lin, "P1")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "P1")

                        'uscite in P2
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(4)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 4)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP2, IndRif_Lin, IndSlave2_Lin, "P2")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "P2")

                        'uscite in PM
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(5)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 5)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutPM, IndRif_Lin, IndSlave2_Lin, "PM")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "PM")

                        'uscite in V1
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(6)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 6)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV1, IndRif_Lin, IndSlave2_Lin, "V1")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "V1")

                        'uscite in V2
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(7)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 7)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV2, IndRif_Lin, IndSlave2_Lin, "V2")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "V2")

                        'uscite in 0_10V
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(8)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 8)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut0_10V, IndRif_Lin, IndSlave2_Lin, "0_10V")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "0_10V")

                        'uscite in 4_20mA
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(IndSlave2_Lin)
                        DatiTX.Add(9)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 9)
                        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut4_20mA, IndRif_Lin, IndSlave2_Lin, "4_20mA")
                        FrmGestioneImpianto.SendCfgOutTo("DB", "4_20mA")

                        ' Only level-1 slaves turn green here. Level-2 progress stays on the
                        ' yellow NumSlaveLiv2 cell.
                        If IndSlave2_Lin = 0 Then
                            DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen
                            GoTo Prox
                        End If

                    ' The payload order differs from the other types: the GetIndAcc result comes
                    ' first, then the level-1 index, with no level-2 index.
                    Case 5
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(GetIndAcc(IndRif_Lin))
                        DatiTX.Add(IndRif_Lin)
                        If SendCommand(0, 10, False, False) = False Then GoTo EsciErr

                        FrmMBUS.LoadCfgFrom("BOARD")
                        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmMBUS.DS_Row, IndRif_Lin)
                        FrmMBUS.SendCfgTo("DB", 0)

                        DGV_Ind("FWSlave", First_Row).Value = FrmMBUS.Cfg.FW_Slave
                        DGV_Ind("MatricolaContatore", First_Row).Value = Format(FrmMBUS.Cfg.NumSerieCont, "00000000")
                        DGV_Ind("Locazione", First_Row).Value = FrmMBUS.Cfg.Locazione
                        DGV_Ind("Inquilino", First_Row).Value = FrmMBUS.Cfg.Inquilino
                        DGV_Ind("CodiceSMS", First_Row).Value = FrmMBUS.Cfg.SMS

                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen
                        UpdateXML(3, 1, IndRif_Lin)

                    Case 6, 7
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Yellow
                        ' TabModbus is laid out in blocks of 270 rows (FrmModbus' layout), one block
                        ' per Modbus slave, and only the first row of each block is checked for the
                        ' address. If no block matches, IdxMod ends past the table, and the row
                        ' access below throws into the outer Catch.
                        For IdxMod = 0 To (Form1.DatabaseDataSet.TabModbus.Rows.Count - 1) Step 270
                            If Form1.DatabaseDataSet.TabModbus(IdxMod).IndSlave = IndRif_Lin Then Exit For
                        Next
                        ' The payload is: 0, master serial, slave index, type, the string "M",
                        ' type character, GetPreM result and grid serial, then 0. It is sent as
                        ' command 66 with True as the third argument.
                        DatiTX.Add(0)

                        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                        DatiTX.Add(IndRif_Lin)
                        DatiTX.Add(Type_Lin)
                        LoadString("M" & Chr(Type_Lin) & GetPreM(IndRif_Lin) & DGV_Ind("Matricola", First_Row).Value, 7)
                        DatiTX.Add(0)
                        If SendCommand(0, 66, True, False) = False Then GoTo EsciErr

                        ' The whole 270-row block is cleared first, so any variable missing from
                        ' this reply ends up empty instead of keeping an old value.
                        For iy = IdxMod To IdxMod + 269
                            Form1.DatabaseDataSet.TabModbus(iy).IndVariabile = ""
                            Form1.DatabaseDataSet.TabModbus(iy).Min = ""
                            Form1.DatabaseDataSet.TabModbus(iy).Max = ""
                            Form1.DatabaseDataSet.TabModbus(iy).Valore = ""
                        Next

                        ' Each DatiRX record describes one variable. Byte 0 is the group and byte
                        ' 1 is the index within the group. Bytes 2-3, 4-5 and 6-7 are the
                        ' little-endian address, min and max, and bytes 8-11 hold the value.
                        For ir = 1 To DatiRX.Count
                            my_Variabile = DatiRX(ir - 1)

                            ' Short records are extended to 12 bytes. ReDim Preserve keeps the
                            ' received bytes and fills the added ones with 0.
                            If my_Variabile.Length < 12 Then
                                ReDim Preserve my_Variabile(11)
                            End If

                            NumParMod = my_Variabile(0)
                            NumIndVer = my_Variabile(1)
                            ' Low byte first: bytes 0x10 and 0x02 give 16 + 2*256 = 528.
                            IndVarMod = my_Variabile(2) + (my_Variabile(3) * 256)
                            MinMod = my_Variabile(4) + (my_Variabile(5) * 256)
                            MaxMod = my_Variabile(6) + (my_Variabile(7) * 256)
                            SavVariabile = ""

                            ' A value of four 255 bytes stores address, min and max with an empty
                            ' value.
                            If my_Variabile(8) = 255 And my_Variabile(9) = 255 And my_Variabile(10) = 255 And my_Variabile(11) = 255 Then GoTo RevNum

                            ' Type 6 stores plain integers. Groups 1-12 use 16 bits, and groups
                            ' 13-15 use 32 bits. The Int64 cast keeps a byte 11 of 128 or more
                            ' from overflowing Integer, since 255*16777216 = 4278190080. Any other
                            ' group gets an empty value.
                            Select Case Type_Lin
                                Case 6
                                    Select Case NumParMod
                                        Case 1 To 12
                                            SavVariabile = CStr(my_Variabile(8) + (256 * my_Variabile(9)))
                                            GoTo RevNum

                                        Case 13 To 15
                                            SavVariabile = CStr(my_Variabile(8) + (256 * my_Variabile(9)) + _
                                            (65536 * my_Variabile(10)) + (16777216 * CType(my_Variabile(11), Int64)))
                                            GoTo RevNum

                                        Case Else
                                            GoTo RevNum

                                    End Select
                                ' Type 7 falls through to the group-based decoding below.
                                Case 7

                                Case Else
                                    GoTo RevNum

                            End Select

                            ' The number of decimals depends on the group. Groups 11 and above get
                            ' no format here because they are not decoded below.
                            Stringa = ""
                            Select Case NumParMod
                                Case 1, 4, 6, 9
                                    Stringa = "0"
                                Case 2, 7
                                    Stringa = "0.0"
                                Case 3, 5, 8, 10
                                    Stringa = "0.00"
                            End Select

                            ' Groups 1-5 read bytes 8-11 as a Single in BitConverter's byte order.
                            ' Groups 6-10 pass a 16-bit value to FPh2Num. A group 2 value of 21.37
                            ' is stored as "21.4".
                            Select Case NumParMod
                                Case 1 To 5
                                    ReDim Buf_Float(3)
                                    Array.Copy(my_Variabile, 8, Buf_Float, 0, 4)
                                    SavVariabile = Format(BitConverter.ToSingle(Buf_Float, 0), Stringa)
                                Case 6, 7, 8, 9, 10
                                    ' The largest result is 255 + 256*255 = 65535, which still
                                    ' fits the UInt16.
                                    Tmp_Var = (my_Variabile(8) + (256 * my_Variabile(9)))
                                    SavVariabile = Format(FPh2Num(Tmp_Var), Stringa)
                                Case Else
                                    GoTo RevNum
                            End Select
RevNum:
                            ' Each slave's 270 rows are split by group as in FrmModbus: groups 1, 2,
                            ' 6 and 7 get 20 rows, groups 11 and 12 get 50, the others 10, so the
                            ' groups start at the rows below. NumIndVer counts from 1, so group 3
                            ' index 4 lands on row 43 and group 13 index 1 on row 240. In group 1, a
                            ' NumIndVer of 0 gives -1, which does not fit the UShort var_USINT, and
                            ' a group outside 1-15 has no start row: both go to the outer Catch.
                            var_USINT = New Integer() {0, 20, 40, 50, 60, 70, 90, 110, 120, 130, 140, 190, 240, 250, 260}(NumParMod - 1) + NumIndVer - 1

                            ' Address, min and max go to the row computed above, offset from the
                            ' slave's block start IdxMod.
                            Form1.DatabaseDataSet.TabModbus(IdxMod + var_USINT).IndVariabile = CStr(IndVarMod)
                            Form1.DatabaseDataSet.TabModbus(IdxMod + var_USINT).Min = CStr(MinMod)
                            Form1.DatabaseDataSet.TabModbus(IdxMod + var_USINT).Max = CStr(MaxMod)
                            ' If Valore rejects the text, the error is ignored and the row keeps
                            ' the empty value set by the clearing loop.
                            Try
                                Form1.DatabaseDataSet.TabModbus(IdxMod + var_USINT).Valore = CStr(SavVariabile)
                            Catch
                            End Try

                        Next
                        ' The Modbus table is saved once per slave, after every record has been
                        ' placed.
                        Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
                        DGV_Ind("Matricola", First_Row).Style.BackColor = Color.YellowGreen

                End Select

            Catch
                ' Rows already saved stay in the database, but the TabSlave update after the loop
                ' is not reached.
                CursorOFF(True)
                ErrorDB()
                EnableTast(True)
                NoClose = False
                Me.Close()
                Exit Sub
            End Try

Prox:
            ' Keeps the current row visible with 15 rows above it. Row 20 scrolls the grid so that
            ' row 5 is at the top.
            If First_Row > 15 Then
                DGV_Ind.FirstDisplayedScrollingRowIndex = First_Row - 15
            End If

            ' Skips EsciErr, which is reached only by GoTo after a failed command.
            Continue For
EsciErr:
            ' Error code 2 (the number read from the ninth character of Seriale.ERROR_CODE onward)
            ' counts as a failure of this slave alone: the cell is coloured, the pair is logged
            ' and the loop goes on. Any other failure aborts the run and whitens the grid, but
            ' database writes already done stay.
            If Seriale.ERROR_CODE.Contains("ErrCode") = True AndAlso Val(Seriale.ERROR_CODE.Substring(8)) = 2 Then
                If IndSlave2_Lin = 0 Then
                    DGV_Ind("Matricola", First_Row).Style.BackColor = Color.Red
                Else
                    DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Orange
                End If
                ' Only the first failure sets the row to scroll to in the summary.
                If Pos_First = "" Then Pos_First = First_Row
                Lista_Err.Add("(" & IndRif_Lin.ToString & "," & IndSlave2_Lin.ToString & ")")
            Else
                CursorOFF(True)
                ShowMsgBoxError(QWE(73))
                SetDGVColor(DGV_Ind, Color.White)
                GoTo Esci
            End If

            If First_Row > 15 Then DGV_Ind.FirstDisplayedScrollingRowIndex = First_Row - 15

        Next

        Try
            ' TabSlave is saved only after the loop. A failure here closes the form like the Catch
            ' inside the loop.
            Form1.TabSlaveTableAdapter.Update(Me.DatabaseDataSet.TabSlave)
        Catch
            CursorOFF(True)
            ErrorDB()
            EnableTast(True)
            NoClose = False
            Me.Close()
            Exit Sub
        End Try


        ' The last level-1 group has no index change after it, so its yellow NumSlaveLiv2 cell is
        ' finalised here.
        If DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.Yellow Then DGV_Ind("NumSlaveLiv2", First_Row).Style.BackColor = Color.YellowGreen
        CursorOFF(True)

        ' The summary starts with QWE(74). When failures exist, QWE(75) and one "(level1,level2)"
        ' pair per line are added, and the grid scrolls to the first failure, ignoring any scroll
        ' error.
        MsgListaErr = QWE(74)

        If Lista_Err.Count > 0 Then
            MsgListaErr = MsgListaErr & "." & vbCrLf & QWE(75) & vbCrLf
            For ix = 1 To Lista_Err.Count
                MsgListaErr = MsgListaErr & Lista_Err.Item(ix - 1)
                If ix < Lista_Err.Count Then MsgListaErr = MsgListaErr & vbCrLf
            Next
            Try
                DGV_Ind.FirstDisplayedScrollingRowIndex = Val(Pos_First)
            Catch
            End Try
        End If

        MsgBox(MsgListaErr)

        ' Runs only after the user has closed the summary.
        Chiamata(260)

        ' With failures, only the green cells are whitened, so the red and orange ones stay
        ' visible. Without failures, the whole grid is reset.
        If Lista_Err.Count > 0 Then
            For ix = 1 To DGV_Ind.Rows.Count
                If DGV_Ind("Matricola", ix - 1).Style.BackColor = Color.YellowGreen Then DGV_Ind("Matricola", ix - 1).Style.BackColor = Color.White
                If DGV_Ind("NumSlaveLiv2", ix - 1).Style.BackColor = Color.YellowGreen Then DGV_Ind("NumSlaveLiv2", ix - 1).Style.BackColor = Color.White
            Next
        Else
            SetDGVColor(DGV_Ind, Color.White)
        End If

' Reached by the normal end and by every abort that does not close the form.
Esci:
        EnableTast(True)
        NoClose = False
    End Sub


End Class
