' Reads general configuration blocks from the master board, switches the plant-management form to
' another slave address, and exports the current configuration to a single file. The address text
' box and the first, previous, next and last buttons all lead into LoadNewSlave. It reloads the
' general and output settings from the database into variables and then onto the form, then
' reloads the hourly programs grid and clears the forced states. The shared OnChange flag stays
' True during a reload, so the navigation handlers and the text box's lost-focus reset do nothing
' until it ends. Ind_L1 and Ind_L2 identify the current slave, and when Ind_L2 is zero the slave
' is addressed by Ind_L1 alone.
Imports System.Math
Imports System.Threading.Thread
Imports JALNELOR_BasicLib.Seriale
Imports JALNELOR_BasicLib.Functions
Imports JALNELOR_BasicLib.Programmazione
Imports System.IO


Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form


    Dim n As Byte


    ''' <summary>
    ''' Requests board blocks 1 and 2 in turn, loading the master serial number before each request
    ''' and then three bytes whose last one selects the block. It returns False as soon as one
    ''' SendCommand fails, so block 2 is neither requested nor loaded after a block 1 failure, and
    ''' it returns True only when both blocks were loaded.
    ''' </summary>
    Private Function ReadConf_GI_Block1_2() As Boolean
        'Identifico Matricola alla quale rivolgere i comandi
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        'Blocco 1 BOARD
        DatiTX.Add(CByte(0)) : DatiTX.Add(CByte(0)) : DatiTX.Add(CByte(1))
        If SendCommand(0, 10, False, False) Then LoadCfgGenFrom("BOARD", 1) Else Return False
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        'Blocco 2 BOARD
        DatiTX.Add(CByte(0)) : DatiTX.Add(CByte(0)) : DatiTX.Add(CByte(2))
        If SendCommand(0, 10, False, False) Then LoadCfgGenFrom("BOARD", 2) Else Return False
        Return True
    End Function

    ''' <summary>
    ''' Attaches TB_Color to ReadOnlyChanged only for text boxes placed directly in each container
    ''' of the collection; text boxes nested inside inner containers are not reached, and each call
    ''' adds the handler again.
    ''' </summary>
    Private Sub SetHandlesColorTB(ByVal C As Collection)
        For Each e As Object In C
            For Each o As Object In e.controls
                If TypeOf o Is TextBox Then
                    AddHandler CType(o, TextBox).ReadOnlyChanged, AddressOf TB_Color
                End If
            Next
        Next
    End Sub

    Private Sub LoadNewSlave()
        'Inizializza i comandi all'indirizzo del nuovo Slave
        On Error GoTo Err_

        OnChange = True 'disabilita qualsiasi comando
        ' The typed address replaces Ind_L2 when a second-level address is in use, otherwise
        ' Ind_L1; Val turns non-numeric text into 0.
        If Ind_L2 = 0 Then Ind_L1 = Val(TB_NS.Text) Else Ind_L2 = Val(TB_NS.Text)

        ' The title shows Ind_L2 when the master type is 2 or FrmCaldaiaL1 is open (each case with
        ' its own leading text), and Ind_L1 in every other case.
        If Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 2 Then
            Me.Text = QWE(293) & Ind_L2 & ("  -  (ID JALNELOR: " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  ") & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
        ElseIf IsOpen("FrmCaldaiaL1") Then
            Me.Text = QWE(294) & Ind_L2 & ("  -  (ID JALNELOR: " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  ") & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
        Else
            Me.Text = QWE(293) & Ind_L1 & ("  -  (ID JALNELOR: " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  ") & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
        End If

        'Svuoto Tutti Led Stato
        ClearStato()

        ' Order matters: the row is filled from the database, turned into the configuration
        ' variable, and only then pushed to the form, so the form never shows the previous slave's
        ' values.
        Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(DS_Row_CfgGen, Ind_L1, Ind_L2) 'carico
        LoadCfgGenFrom("DB", 0) 'trasformo dataset in variabile
        SendCfgGenTo("FORM", 0, True) 'visualizzo su form

        ' Each output group from P1 to 4_20mA is fetched for the same slave address and converted
        ' by its own tag, exactly like the general row above.
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP1, Ind_L1, Ind_L2, "P1")
        LoadCfgOutFrom("DB", "P1")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP2, Ind_L1, Ind_L2, "P2")
        LoadCfgOutFrom("DB", "P2")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutPM, Ind_L1, Ind_L2, "PM")
        LoadCfgOutFrom("DB", "PM")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV1, Ind_L1, Ind_L2, "V1")
        LoadCfgOutFrom("DB", "V1")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV2, Ind_L1, Ind_L2, "V2")
        LoadCfgOutFrom("DB", "V2")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut0_10V, Ind_L1, Ind_L2, "0_10V")
        LoadCfgOutFrom("DB", "0_10V")
        Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut4_20mA, Ind_L1, Ind_L2, "4_20mA")
        LoadCfgOutFrom("DB", "4_20mA")
        ' With the outputs tab open, the highlighted output is reset to Gainsboro and OutSelected
        ' is emptied. Out_Click is then called on it as though the user had clicked it, so the
        ' same output stays selected for the new slave.
        If TabControl1.SelectedTab.Name = "TabPage2" Then
            OutSelected = ""
            If Out_P1.BackColor = Color.Yellow Then
                Out_P1.BackColor = Color.Gainsboro
                Out_Click(Out_P1, Nothing)
            ElseIf Out_P2.BackColor = Color.Yellow Then
                Out_P2.BackColor = Color.Gainsboro
                Out_Click(Out_P2, Nothing)
            ElseIf Out_PM.BackColor = Color.Yellow Then
                Out_PM.BackColor = Color.Gainsboro
                Out_Click(Out_PM, Nothing)
            ElseIf Out_V1.BackColor = Color.Yellow Then
                Out_V1.BackColor = Color.Gainsboro
                Out_Click(Out_V1, Nothing)
            ElseIf Out_V2.BackColor = Color.Yellow Then
                Out_V2.BackColor = Color.Gainsboro
                Out_Click(Out_V2, Nothing)
            ElseIf Out_0_10V.BackColor = Color.Yellow Then
                Out_0_10V.BackColor = Color.Gainsboro
                Out_Click(Out_0_10V, Nothing)
            ElseIf Out_4_20mA.BackColor = Color.Yellow Then
                Out_4_20mA.BackColor = Color.Gainsboro
                Out_Click(Out_4_20mA, Nothing)
            End If
        End If

        '************************************************************************************
        ' Carico Programmi Orari
        '************************************************************************************
        RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged

        ' The selection handler is detached just before this so that refilling the grid and
        ' clearing its selection raise no DGV_R_SelectionChanged; the fill is keyed on CfgGen's
        ' addresses rather than Ind_L1 and Ind_L2.
        Form1.TabStatoGestioneImpiantoTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoGestioneImpianto, CfgGen.IndSlave1, CfgGen.IndSlave2)
        DGV_R.ClearSelection()
        AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged

        ' The hourly programs array is zeroed before ProgramsView redraws it, so no entries from
        ' the previous slave remain.
        Array.Clear(ProgrammiOrari, 0, ProgrammiOrari.Length)

        ProgramsView()
        ClearForzature(GroupBox1)

        OnChange = False
        Exit Sub

' Any error skips the remaining loading steps; ErrorDB reports it, and OnChange is cleared so
' navigation is not left blocked.
Err_:
        ErrorDB("")
        OnChange = False
    End Sub

    ''' <summary>
    ''' On Enter, three cases apply: the same address only moves focus, an address listed on this
    ''' level loads that slave, and anything else flashes red and restores the current address. For
    ''' example, with current address 3 and level list {1,3,5}, typing 4 flashes red and puts 3
    ''' back.
    ''' </summary>
    Private Sub TB_NS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NS.KeyDown

        If e.KeyValue = Keys.Enter Then

            If (Ind_L2 = 0 AndAlso Val(TB_NS.Text) = Ind_L1) OrElse (Ind_L2 <> 0 AndAlso Val(TB_NS.Text) = Ind_L2) Then
                Label23.Focus()
                Exit Sub
            End If

            ' The loop counter is 1-based, so the list is read at i - 1.
            For i As Integer = 1 To AL_SlavesOnThisLevel.Count
                If (AL_SlavesOnThisLevel.Item(i - 1) = Val(TB_NS.Text)) Then

                    LoadNewSlave()


                    Exit Sub
                End If
            Next

            FlashControl(TB_NS, "Red", 0.3D)

            If Ind_L2 = 0 Then TB_NS.Text = Ind_L1 Else TB_NS.Text = Ind_L2

            Label23.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box restores the current address, so half-typed text never remains; this is
    ''' skipped while OnChange is set so text written by a navigation button survives the reload.
    ''' </summary>
    Private Sub TB_NS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_NS.LostFocus
        If OnChange Then Exit Sub

        If Ind_L2 = 0 Then TB_NS.Text = Ind_L1 Else TB_NS.Text = Ind_L2
    End Sub

    Private Sub Button_First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_First.Click
        If AL_SlavesOnThisLevel.Item(0) = Val(TB_NS.Text) Then Exit Sub
        If OnChange Then Exit Sub

        TB_NS.Text = AL_SlavesOnThisLevel.Item(0)

        LoadNewSlave()
    End Sub

    ''' <summary>
    ''' The search starts at index 1 because the first entry was handled by the exit above; if the
    ''' current address is not in the list, nothing happens. Example: list {2,4,7} with current 7
    ''' loads 4.
    ''' </summary>
    Private Sub Button_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        If AL_SlavesOnThisLevel.Item(0) = Val(TB_NS.Text) Then Exit Sub
        If OnChange Then Exit Sub
        For i As Integer = 1 To AL_SlavesOnThisLevel.Count - 1
            If (AL_SlavesOnThisLevel.Item(i) = Val(TB_NS.Text)) Then
                TB_NS.Text = AL_SlavesOnThisLevel.Item(i - 1)
                LoadNewSlave()
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' The search stops one before the end because the last entry has no successor; with list
    ''' {2,4,7} and current 4, address 7 is loaded.
    ''' </summary>
    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        If AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1) = Val(TB_NS.Text) Then Exit Sub
        If OnChange Then Exit Sub

        For i As Integer = 0 To AL_SlavesOnThisLevel.Count - 2
            If (AL_SlavesOnThisLevel.Item(i) = Val(TB_NS.Text)) Then
                TB_NS.Text = AL_SlavesOnThisLevel.Item(i + 1)
                LoadNewSlave()
                Exit Sub
            End If
        Next

    End Sub

    Private Sub Button_Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Last.Click
        If AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1) = Val(TB_NS.Text) Then Exit Sub
        If OnChange Then Exit Sub
        TB_NS.Text = AL_SlavesOnThisLevel.Item(AL_SlavesOnThisLevel.Count - 1)
        LoadNewSlave()
    End Sub

    Private Sub ButtonSF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSF.Click

        Dim FileName As String
        Dim FileContent As String

        SaveFileDialogCFG.InitialDirectory = VarGlobal.DirSettings
        If SaveFileDialogCFG.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Pending window messages are processed so the form repaints after the dialog closes,
        ' before the export work begins.
        Application.DoEvents()

        'creo il file
        InsertRowConf()

        '----------------GENERALE -----------------------
        SendCfgGenTo("DB", 0, False)
        ' The slave addresses, serial number and firmware revision are blanked, so the exported
        ' general row holds no data tied to a particular slave.
        DS_Row_CfgGen(0).IndSlave1 = 0
        DS_Row_CfgGen(0).IndSlave2 = 0
        DS_Row_CfgGen(0).Matricola = ""
        DS_Row_CfgGen(0).RevFW = ""

        '----------------P1 -----------------------------
        SendCfgOutTo("DB", "P1", False)
        ' Each output row has its slave addresses zeroed in the same way after being written from
        ' the form values.
        DS_Row_CfgOutP1(0).IndSlave1 = 0
        DS_Row_CfgOutP1(0).IndSlave2 = 0
        '----------------P2 ----------------------------
        SendCfgOutTo("DB", "P2", False)
        DS_Row_CfgOutP2(0).IndSlave1 = 0
        DS_Row_CfgOutP2(0).IndSlave2 = 0
        '----------------PM ----------------------------
        SendCfgOutTo("DB", "PM", False)
        DS_Row_CfgOutPM(0).IndSlave1 = 0
        DS_Row_CfgOutPM(0).IndSlave2 = 0
        '----------------V1 ----------------------------
        SendCfgOutTo("DB", "V1", False)
        DS_Row_CfgOutV1(0).IndSlave1 = 0
        DS_Row_CfgOutV1(0).IndSlave2 = 0
        '----------------V2 ----------------------------
        SendCfgOutTo("DB", "V2", False)
        DS_Row_CfgOutV2(0).IndSlave1 = 0
        DS_Row_CfgOutV2(0).IndSlave2 = 0
        '----------------0-10V-------------------------
        SendCfgOutTo("DB", "0_10V", False)
        DS_Row_CfgOut0_10V(0).IndSlave1 = 0
        DS_Row_CfgOut0_10V(0).IndSlave2 = 0
        '----------------4-20mA -------------------------
        SendCfgOutTo("DB", "4_20mA", False)
        DS_Row_CfgOut4_20mA(0).IndSlave1 = 0
        DS_Row_CfgOut4_20mA(0).IndSlave2 = 0

        ' Only the chosen file name is reused for the temporary files in DirTemp, with suffixes 1
        ' to 8 for the eight tables; for example, "impianto.cfg" gives "impianto.cfg1" through
        ' "impianto.cfg8".
        FileName = IO.Path.GetFileName(SaveFileDialogCFG.FileName)

        WriteXml(DS_Row_CfgGen, DirTemp & "\" & FileName & "1")
        WriteXml(DS_Row_CfgOutP1, DirTemp & "\" & FileName & "2")
        WriteXml(DS_Row_CfgOutP2, DirTemp & "\" & FileName & "3")
        WriteXml(DS_Row_CfgOutPM, DirTemp & "\" & FileName & "4")
        WriteXml(DS_Row_CfgOutV1, DirTemp & "\" & FileName & "5")
        WriteXml(DS_Row_CfgOutV2, DirTemp & "\" & FileName & "6")
        WriteXml(DS_Row_CfgOut0_10V, DirTemp & "\" & FileName & "7")
        WriteXml(DS_Row_CfgOut4_20mA, DirTemp & "\" & FileName & "8")

        FileContent = ""

        ' The parts are joined in suffix order, each followed by a line of asterisks. A part that
        ' cannot be read is left out silently but is still deleted, and a suffix whose file does
        ' not exist is skipped.
        For i As Integer = 1 To 8
            If System.IO.File.Exists(DirTemp & "\" & FileName & i) Then
                Try
                    FileContent &= System.IO.File.ReadAllText(DirTemp & "\" & FileName & i)
                    FileContent &= ("" & vbNewLine) & "**************************************************" & vbNewLine
                Catch
                End Try

                sFileDelete(DirTemp & "\" & FileName & i)

            End If

        Next

        Try
            ' A failed save shows the error and the export is not marked as done.
            System.IO.File.WriteAllText(SaveFileDialogCFG.FileName, FileContent, System.Text.Encoding.UTF8)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        ' The offline export flag is set only when running offline and only after the file was
        ' written successfully.
        If VarGlobal.offline Then ModOfflineExported = True

    End Sub


End Class
