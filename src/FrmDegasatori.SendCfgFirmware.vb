' Moves the configuration in Cfg between the form's controls, the first row of DS_RowD with its
' database table, and XML files, and uploads a firmware file to the board. Parameters live in
' Cfg.MatPar, indexed by block and position from 1, and each block is stored in the row as one
' semicolon-joined string in columns P01, P02 and so on. Firmware upload runs in a set order:
' ButtonSelectFW_Click puts the chosen path in LabelFWN, whose TextChanged handler enables
' ButtonInviaFW. Its click starts the transfer and TimerFW, and TimerFW_Tick later unlocks the
' buttons and clears NoClose and Tx_Fw_InProgress.
Option Explicit On

Imports System.IO

Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Configuration snapshot: the identity fields map to row columns of the same names, and MatPar
    ''' holds one TipoPar per block and position, indexed from 1 by the loops below.
    ''' </summary>
    Structure TipoCfg
        Public IndSlave1 As Short
        Public IndSlave2 As Short
        Public Matricola As String
        Public ContatoreConfig As Long
        Public RevFW As String
        Public Locazione As String
        Public MatPar(,) As TipoPar
    End Structure

    ''' <summary>
    ''' One parameter: Init marks it as present, NUDT is its editor and may be Nothing, and Value is
    ''' its text as stored in the row.
    ''' </summary>
    Structure TipoPar
        Public Init As Boolean
        Public NUDT As NumericUpDownT
        Public Value As String
        Public ListLblT As List(Of LabelT)
        Public listLbl As List(Of Label)
    End Structure

    ''' <summary>
    ''' invio la cfg  a:
    ''' </summary>
    Public Sub SendCfgTo(ByVal Destination As String)
        ' "DB" writes Cfg into DS_RowD(0) and saves it, "FORM" shows Cfg in the controls, and any
        ' other value does nothing.
        Select Case Destination
            Case "DB"
                DS_RowD(0).IndSlave1 = Cfg.IndSlave1
                DS_RowD(0).IndSlave2 = Cfg.IndSlave2
                DS_RowD(0).Matricola = Cfg.Matricola
                DS_RowD(0).ContatoreConfig = Cfg.ContatoreConfig
                DS_RowD(0).RevFW = Cfg.RevFW
                DS_RowD(0).Locazione = Cfg.Locazione

                Dim stringa As String
                For bx As Integer = 1 To MaxB
                    stringa = ""
                    For px As Integer = 1 To MaxP
                        stringa &= Cfg.MatPar(bx, px).Value & ";"
                    Next
                    ' Strips every trailing semicolon, so empty trailing values are not stored:
                    ' values 1, empty, 2, empty, empty give "1;;2;;;" and then "1;;2", and a block
                    ' whose values are all empty becomes an empty string.
                    For i As Integer = stringa.Length To 1 Step -1
                        If stringa(i - 1) <> ";" Then Exit For
                        stringa = stringa.Remove(i - 1, 1)
                    Next
                    ' Format picks the column, so block 3 goes to P03.
                    DS_RowD(0)("P" & Format(bx, "00")) = stringa
                Next

                ' Save the row, reload the ordered table and update the slave table; a failure in
                ' any of these is reported by ErrorDB.
                Try
                    Form1.TabDegasatoreTableAdapter.Update(DS_RowD)
                    Form1.TabDegasatoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabDegasatore)
                    UpdateTabSlave(DS_RowD(0), 8)
                Catch
                    ErrorDB("")
                End Try
            Case "FORM"
                L_IB1.Text = CInt(Cfg.IndSlave1)
                L_IB2.Text = CInt(Cfg.IndSlave2)
                L_MB.Text = Cfg.Matricola

                For bx As Integer = 1 To MaxB
                    For px As Integer = 1 To MaxP
                        ' Parameters without an editor are skipped, and a Value that CDec cannot
                        ' convert is ignored, leaving that editor at its old value.
                        If Cfg.MatPar(bx, px).NUDT Is Nothing Then Continue For
                        Try
                            Cfg.MatPar(bx, px).NUDT.SetValue(CDec(Cfg.MatPar(bx, px).Value))
                        Catch
                        End Try
                    Next
                Next

                Set_bar_PSI()
        End Select
    End Sub

    Private Sub RefreshDGV()

    End Sub

    ''' <summary>
    ''' Inserisco la riga di configurazione se la tabella è vuota
    ''' </summary>
    Private Sub InsertRowConf()
        ' Array holds, per block, the highest position whose Init is set, and it stays 0 for
        ' blocks with none; StrMat holds the joined string per block; index 0 of both is not used.
        Dim Array(30) As Integer
        Dim StrMat(30) As String

        ' Runs only when the row table is empty, so an existing configuration is never
        ' overwritten.
        If DS_RowD.Rows.Count <> 0 Then Exit Sub

        'recupero l'ultimo parametro
        For bx As Integer = 1 To MaxB
            For px As Integer = 1 To MaxP
                If Cfg.MatPar(bx, px).Init Then
                    If px > Array(bx) Then
                        Array(bx) = px
                    End If
                End If
            Next
        Next
        ' Join editor values up to that last position, writing 0 where a position has no editor,
        ' then drop the final semicolon: with Init at positions 1 and 3 and editor values 5 at 1,
        ' none at 2 and 7 at 3, the block gives "5;0;7".
        For bx As Integer = 1 To MaxB
            StrMat(bx) = ""
            For px As Integer = 1 To Array(bx)
                If Cfg.MatPar(bx, px).NUDT Is Nothing Then
                    StrMat(bx) &= "0;"
                Else
                    StrMat(bx) &= Cfg.MatPar(bx, px).NUDT.Value.ToString & ";"
                End If
            Next
            If StrMat(bx).Length > 0 Then StrMat(bx) = StrMat(bx).Substring(0, StrMat(bx).Length - 1)
        Next

        ' The new row gets blank identity values followed by the 30 block strings in column order.
        DS_RowD.AddTabDegasatoreRow("", 0S, 0S, "", 0L, "", "", StrMat(1), StrMat(2), StrMat(3), StrMat(4), StrMat(5), StrMat(6), StrMat(7), StrMat(8), StrMat(9), StrMat(10), StrMat(11), StrMat(12), StrMat(13), StrMat(14), StrMat(15), StrMat(16), StrMat(17), StrMat(18), StrMat(19), StrMat(20), StrMat(21), StrMat(22), StrMat(23), StrMat(24), StrMat(25), StrMat(26), StrMat(27), StrMat(28), StrMat(29), StrMat(30))
    End Sub

    ''' <summary>
    ''' Invio Cfg a DB
    ''' </summary>
    Private Sub ButtonOF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOF.Click
        Dim DS As DataSet
        Dim I1 As Integer

        OpenFileDialogCFG.InitialDirectory = DirSettings
        If OpenFileDialogCFG.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()

        ' A file rejected by CheckCfg leaves the row, Cfg and the form unchanged.
        If CheckCfg(OpenFileDialogCFG.FileName, TAB_DB) = False Then Exit Sub

        ' A copy of the table supplies the schema and is emptied, so the file's row becomes row 0.
        DS = New DataSet("DatabaseDataSet")
        DS.Tables.Add(Form1.DatabaseDataSet.TabDegasatore.Copy)
        DS.Tables(TAB_DB).Clear()
        DS.ReadXml(OpenFileDialogCFG.FileName, XmlReadMode.InferSchema)

        RemoveDbNull(DS)

        ' Identity fields come from the current row and Cfg, not the file, so loading a file never
        ' changes them.
        DS.Tables(TAB_DB)(0)("IDMaster") = DS_RowD(0).IDMaster
        DS.Tables(TAB_DB)(0)("IndSlave1") = Cfg.IndSlave1
        DS.Tables(TAB_DB)(0)("IndSlave2") = Cfg.IndSlave2
        DS.Tables(TAB_DB)(0)("Matricola") = Cfg.Matricola
        DS.Tables(TAB_DB)(0)("ContatoreConfig") = Cfg.ContatoreConfig
        DS.Tables(TAB_DB)(0)("RevFW") = Cfg.RevFW
        DS.Tables(TAB_DB)(0)("Locazione") = Cfg.Locazione

        ' Columns are copied by index, which lines up because the staging table is a copy of the
        ' same table.
        For I1 = 0 To DS_RowD.Columns.Count - 1
            DS_RowD(0)(I1) = DS.Tables(TAB_DB)(0)(I1)
        Next

        ' Refresh Cfg from the updated row, then show it in the controls, before saving.
        LoadCfgFrom("DB")
        SendCfgTo("FORM")

        Try
            Form1.TabDegasatoreTableAdapter.Update(DS_RowD)
            Form1.TabDegasatoreTableAdapter.FillOrd(Form1.DatabaseDataSet.TabDegasatore)
            UpdateTabSlave(DS_RowD(0), 12)
            ' After saving, the user is asked QWE(527), and on Yes ButtonI_Click runs with
            ' ButtonIall as sender; an exception there is also reported by ErrorDB.
            If MsgBox(QWE(527), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then ButtonI_Click(ButtonIall, Nothing)
        Catch
            ErrorDB("")
        End Try
    End Sub

    ''' <summary>
    ''' Exports DS_RowD as XML to the file the user picks.
    ''' </summary>
    Private Sub ButtonSF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSF.Click
        SaveFileDialogCFG.InitialDirectory = DirSettings
        If SaveFileDialogCFG.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()

        ' Identity fields are blanked in a copy before export so the file carries only parameters,
        ' and the in-memory row keeps them for the next save.
        Dim DS As DatabaseDataSet.TabDegasatoreDataTable = DS_RowD.Copy
        DS(0).IDMaster = ""
        DS(0).IndSlave1 = 0
        DS(0).IndSlave2 = 0
        DS(0).Matricola = ""
        DS(0).ContatoreConfig = 0
        DS(0).RevFW = ""
        DS(0).Locazione = ""

        WriteXml(DS, SaveFileDialogCFG.FileName)
    End Sub

    Private Sub ButtonSelectFW_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSelectFW.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        Dim I As Integer

        ' The .dfw file in DirAllUsers remembers the last firmware folder on its first line;
        ' without that file the dialog opens in Documents.
        I = FreeFile()
        If File.Exists(DirAllUsers & "\" & My.Application.Info.Title & ".dfw") Then
            FileOpen(I, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input)
            fd.InitialDirectory = LineInput(I)
            FileClose(I)
        Else
            fd.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If

        fd.Filter = "Firmware files (*.srec)|*.srec"
        fd.Title = sender.text
        fd.FileName = Nothing

        If fd.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' Clearing the label disables sending through LabelFWN_TextChanged, so a rejected file
        ' leaves nothing to send.
        LabelFWN.Text = Nothing

        Dim fi As New FileInfo(fd.FileName)
        ' The name without its extension, so X.srec gives X, is what FormatFW turns into the shown
        ' text.
        Dim nomefile As String = fi.Name.Replace(fi.Extension, "")
        Dim nomerealefile As String = GetRealName(fi.FullName)

        ' The name from GetRealName must contain this marker, or the file is rejected before its
        ' folder is remembered.
        If Not nomerealefile.Contains("FW0769A") Then
            MsgBox(QWE(137), MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Remember the folder for the next selection by overwriting the .dfw file.
        I = FreeFile()
        FileOpen(I, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output)
        Print(I, fi.DirectoryName)
        FileClose(I)

        ' The full path is kept in AccessibleDescription for ButtonInviaFW_Click to read.
        LabelFWN.AccessibleDescription = fi.FullName
        LabelFWN.Text = FormatFW(nomefile)
    End Sub

    Private Sub ButtonInviaFW_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInviaFW.Click
        Dim FileF As String
        Dim MyData() As Byte

        ' Lock the UI for the transfer; every path that ends the transfer must undo this, either
        ' at Fine or in TimerFW_Tick.
        ButtonInviaFW.Enabled = False
        ButtonSelectFW.Enabled = False
        Tx_Fw_InProgress = True
        PanelButton.Visible = False

        CursorON(True, QWE(142))

        FileF = LabelFWN.AccessibleDescription

        Try
            ' CreaFileDat2 returning False and CreaFileDat2 throwing both lead to Error_Proc,
            ' which shows the error and then falls through to Fine.
            If CreaFileDat2(FileF) = False Then GoTo Error_Proc
        Catch
            GoTo Error_Proc
        End Try
        GoTo Next1
Error_Proc:
        CursorOFF(True, True)
        MsgBox(QWE(137), MsgBoxStyle.Critical)
        GoTo Fine
Next1:
        CursorON(True, QWE(143))
        ' NoClose is set only once preparation succeeds, and it is cleared at Fine or by
        ' TimerFW_Tick.
        NoClose = True

        ReDim MyData(1)
        MyData(1) = 128

        ' On success the handler returns with the UI still locked and TimerFW takes over; on
        ' failure it unlocks at Fine.
        If SendFW(FileF, 16, MyData, myPB) Then
            CursorON(True, QWE(143))
            TimerFW.Enabled = True
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(144))
            GoTo Fine
        End If
        Exit Sub

Fine:
        ButtonInviaFW.Enabled = True
        ButtonSelectFW.Enabled = True
        Tx_Fw_InProgress = False
        PanelButton.Visible = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Controllo avvenuta programmazione
    ''' </summary>
    Private Sub TimerFW_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerFW.Tick
        ' n counts ticks across the whole wait and is reset only when the wait ends. Ticks below
        ' 15 do nothing; from tick 15 the board is checked on each tick, and the timer keeps
        ' running while the board is not ready and n is below 60.
        n += 1
        If n >= 15 Then
            TimerFW.Enabled = False
            If BoardReady() Then
            ElseIf n < 60 Then
                TimerFW.Enabled = True
                Exit Sub
            End If
            ' Reached when the board is ready or at tick 60: the message is shown and the UI is
            ' unlocked as at Fine in ButtonInviaFW_Click.
            CursorOFF(True, True)
            MsgBox(QWE(146))
            ButtonInviaFW.Enabled = True
            ButtonSelectFW.Enabled = True
            Tx_Fw_InProgress = False
            PanelButton.Visible = True
            n = 0
            NoClose = False
        End If
    End Sub

    Private Sub LabelFWN_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LabelFWN.TextChanged
        ' Setting Text to Nothing leaves it empty, which compares equal to Nothing here, so the
        ' send button is enabled only while a firmware name is shown.
        If LabelFWN.Text = Nothing Then
            ButtonInviaFW.Enabled = False
        Else
            ButtonInviaFW.Enabled = True
        End If
    End Sub
End Class
