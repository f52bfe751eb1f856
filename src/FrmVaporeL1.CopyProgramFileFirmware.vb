Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'struttura della configurazione
    'dataset della riga corrente del database

    'variabili che tengono i limiti del pannello di controllo

    'variabile che contiene l'etichetta site in cui é premuto il mouse
    Private LabelSource As System.Windows.Forms.Label
    'variabile che contiene l'etichetta dove copiare i dati
    Private LabelDestination As System.Windows.Forms.Label
    'variabile se il tasto é premuto
    Private Pressed As Boolean

    ''' <summary>
    ''' rimouve i label arancioni dal pannello di programmazione
    ''' </summary>
    Private Sub RemoveOrange()
        For Each c In PanelCP.Controls
            ' Only orange labels are reset, so the yellow source keeps its colour during the drag.
            If CType(c.BackColor, Color) = Color.Orange Then
                c.backcolor = Color.LightGray
            End If
        Next
    End Sub

    ''' <summary>
    ''' controllo posizione mouse
    ''' </summary>
    Private Sub Label_M_Move(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseMove, LabelCP2.MouseMove, LabelCP3.MouseMove, LabelCP4.MouseMove, LabelCP5.MouseMove, LabelCP6.MouseMove, LabelCP7.MouseMove
        If PanelPO.Enabled = False Then Exit Sub
        If Pressed = False Then Exit Sub
        '
        'controllo se sono all'interno dell'intervallo della label target
        Dim X, y As Object
        ' The label captures the mouse on MouseDown, so events keep arriving from the source
        ' label. Adding its Left/Top turns the point into panel coordinates: e.Y = 5 on a label
        ' with Top = 40 gives y = 45.
        X = e.X + sender.left
        y = e.Y + sender.Top
        If (X < LabelX_min) OrElse (X > LabelX_max) Then
            Me.Cursor = Cursors.No
            RemoveOrange()
            Exit Sub
        End If
        If (y < LabelY_min) OrElse (y > LabelY_max) Then
            Me.Cursor = Cursors.No
            RemoveOrange()
            Exit Sub
        End If
        '
        'controllo se sono il label target
        Dim Labelc, YMin, YMax As Object, contr As Object
        ' The target is chosen by vertical position only. X was checked only against the panel
        ' limits. Both ends are inclusive, so a y on the border of two labels matches the first
        ' one in Controls order.
        For Each Labelc In PanelCP.Controls
            YMin = Labelc.Top : YMax = YMin + Labelc.Height
            ' The source is excluded so it stays yellow while the pointer is over it.
            If (y >= YMin AndAlso y <= YMax) AndAlso (LabelSource.Name <> Labelc.Name) Then
                Me.Cursor = Cursors.Cross
                Labelc.BackColor = Color.Orange
                ' Only one label is orange at a time. All others except the source go back to
                ' light gray.
                For Each contr In PanelCP.Controls
                    If contr.name <> Labelc.name AndAlso contr.name <> LabelSource.Name Then
                        contr.BackColor = Color.LightGray
                    End If
                Next
                Exit Sub
            End If
        Next
        Me.Cursor = Cursors.No
        RemoveOrange()
    End Sub

    ''' <summary>
    ''' controllo per sapere se ho premuto su una label che contiene dati
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseDown, LabelCP2.MouseDown, LabelCP3.MouseDown, LabelCP4.MouseDown, LabelCP5.MouseDown, LabelCP6.MouseDown, LabelCP7.MouseDown
        If PanelPO.Enabled = False Then Exit Sub
        Pressed = True
        LabelSource = sender
        sender.backcolor = Color.Yellow
        Me.Cursor = Cursors.No
    End Sub

    ''' <summary>
    ''' mi sposto su una altra label per vedere se copiare i dati
    ''' </summary>
    Private Sub Label_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelCP1.MouseUp, LabelCP2.MouseUp, LabelCP3.MouseUp, LabelCP4.MouseUp, LabelCP5.MouseUp, LabelCP6.MouseUp, LabelCP7.MouseUp
        If PanelPO.Enabled = False Then Exit Sub
        'disabilito le drag&drop
        Pressed = False
        Me.Cursor = Cursors.Default
        RemoveOrange()
        '
        'controllo se sono all'interno dell'intervallo della label target
        Dim X, y As Object
        X = e.X + sender.left
        y = e.Y + sender.Top
        If (X < LabelX_min) OrElse (X > LabelX_max) Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
            Exit Sub
        End If
        If (y < LabelY_min) OrElse (y > LabelY_max) Then
            LabelSource.BackColor = Color.LightGray
            LabelSource = Nothing
            Exit Sub
        End If
        '
        'controllo se sono il label target
        Dim Labelc, YMin, YMax As Object
        For Each Labelc In PanelCP.Controls
            YMin = Labelc.Top : YMax = YMin + Labelc.Height
            If (y >= YMin AndAlso y <= YMax) Then
                ' Dropping on the source label copies nothing but still clears the selection.
                If (LabelSource.Name <> Labelc.Name) Then
                    LabelDestination = Labelc
                    CopyProgram()
                    LabelDestination = Nothing
                End If
                LabelSource.BackColor = Color.LightGray
                LabelSource = Nothing
                Exit Sub
            End If
        Next
        LabelSource.BackColor = Color.LightGray
        LabelSource = Nothing
    End Sub

    ''' <summary>
    ''' copia i valori dell'etichetta selezionata nell'altro
    ''' </summary>
    Private Sub CopyProgram()
        Dim P1, P2 As System.Windows.Forms.Panel
        Dim P As Object
        Dim Ind_S, Ind_D As Byte
        ' These start as empty panels, so if no panel matches, looping over that panel's children
        ' runs zero times.
        P1 = New System.Windows.Forms.Panel
        P2 = New System.Windows.Forms.Panel
        ' "LabelCP" is 7 characters, so Substring(7) of "LabelCP3" gives "3". CByte throws if the
        ' rest of the name is not a number from 0 to 255.
        Ind_S = CByte(LabelSource.Name.Substring(7))
        Ind_D = CByte(LabelDestination.Name.Substring(7))

        'cerco il controllo sorgente
        For Each P In PanelPO.Controls
            ' Only names of up to 3 characters are parsed, and the first character is dropped to
            ' get the index. Longer names are skipped so CByte never sees them.
            If P.Name.Length <= 3 Then
                If Ind_S = CByte(P.Name.Substring(1)) Then
                    P1 = P
                    Exit For
                End If
            End If
        Next
        'cerco il controllo destinazione
        For Each P In PanelPO.Controls
            If P.Name.Length <= 3 Then
                If Ind_D = CByte(P.Name.Substring(1)) Then
                    P2 = P
                    Exit For
                End If
            End If
        Next

        'creo la stringa da tasferire
        Dim Stringa As String = Nothing
        Dim q As Object, q1 As System.Windows.Forms.Panel, T As System.Windows.Forms.Label
        ' One character per label, in child order: red gives "1", any other colour gives "0".
        ' Three groups of four labels make a 12-character string.
        For Each q In P1.Controls
            For Each T In q.Controls
                If T.BackColor = Color.Red Then
                    Stringa &= "1"
                Else
                    Stringa &= "0"
                End If
            Next
        Next
        'trasferisco i 1 e 0 nella seconda label P2
        Dim b As Integer = 0
        ' The destination must have at least as many labels, in the same order, as the source.
        ' Otherwise Chars(b) throws past the end of the string.
        For Each q1 In P2.Controls
            For Each T In q1.Controls
                If Stringa.Chars(b) = "0" Then
                    T.BackColor = Color.Transparent
                Else
                    T.BackColor = Color.Red
                End If
                b += 1
            Next
        Next
    End Sub

    ''' <summary>
    ''' bottone che carica la configurazione letta da file
    ''' </summary>
    Private Sub ButtonOF_Click(sender As Object, e As System.EventArgs) Handles ButtonOF.Click
        OpenFileDialogCFG.InitialDirectory = VarGlobal.DirSettings
        If OpenFileDialogCFG.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()
        '
        'checksum
        If CheckCfg(OpenFileDialogCFG.FileName, "TabVapore") = False Then Exit Sub
        '
        'creo un datatable con una riga
        Dim DataSet = New DataSet("DatabaseDataSet")
        ' Copying the table gives the dataset the TabVapore schema; Clear empties it before
        ' ReadXml fills it from the file.
        DataSet.Tables.Add(Form1.DatabaseDataSet.TabVapore.Copy)
        DataSet.Tables("TabVapore").Clear()
        'carico nel datatable la cfg
        DataSet.ReadXml(OpenFileDialogCFG.FileName, XmlReadMode.InferSchema)
        RemoveDbNull(DataSet)
        '
        'sistemo le variabili
        DataSet.Tables("TabVapore")(0)("IDMaster") = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        DataSet.Tables("TabVapore")(0)("IndSlave1") = Cfg.IndSlave1
        DataSet.Tables("TabVapore")(0)("IndSlave2") = Cfg.IndSlave2
        DataSet.Tables("TabVapore")(0)("Matricola") = Cfg.Matricola
        DataSet.Tables("TabVapore")(0)("ContatoreConfig") = Cfg.ContatoreConfig
        DataSet.Tables("TabVapore")(0)("RevFW") = Cfg.RevFW
        DataSet.Tables("TabVapore")(0)("Locazione") = Cfg.Locazione
        '
        'trasferisco dal datatable al dataset
        For I As Integer = 0 To DS_RowV.Columns.Count - 1
            DS_RowV.Item(0).Item(I) = DataSet.Tables("TabVapore")(0).Item(I)
        Next
        ' The row is updated in memory first, so Cfg and the form are refreshed from it before the
        ' database write.
        LoadCfgFrom("DB")
        SendCfgTo("FORM")
        '
        'aggiorno il database
        Try
            Form1.TabVaporeTableAdapter.Update(DS_RowV)
            '
            'rileggo la riga dal db
            Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
            '
            'aggiorno la tabella degli slave
            UpdateTabSlave(DS_RowV(0), 8)
            '
            'finito, mi chiede se voglio scriverlo nel master
            If MsgBox(SetMenu.QWE(527), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ButtonI_Click(ButtonIall, Nothing)
            End If
        Catch
            ErrorDB("")
        End Try
    End Sub

    ''' <summary>
    ''' bottone che salva la configurazione su file
    ''' </summary>
    Private Sub ButtonSF_Click(sender As Object, e As System.EventArgs) Handles ButtonSF.Click
        SaveFileDialogCFG.InitialDirectory = VarGlobal.DirSettings
        If SaveFileDialogCFG.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()
        '
        'azzero alcune variabili che sono legate allo slave
        ' They are blanked in a copy, so the in-memory row keeps them for the next save.
        Dim DS As DatabaseDataSet.TabVaporeDataTable = DS_RowV.Copy
        DS(0).IDMaster = ""
        DS(0).IndSlave1 = 0
        DS(0).IndSlave2 = 0
        DS(0).Matricola = ""
        DS(0).ContatoreConfig = 0
        DS(0).RevFW = ""
        DS(0).Locazione = ""
        '
        'scrivo il database su file
        Functions.WriteXml(DS, SaveFileDialogCFG.FileName)
    End Sub

    ''' <summary>
    ''' metodo che gestisce la tab page firmware
    ''' </summary>
    Private Sub TP_Firmware_Enter(sender As Object, e As System.EventArgs) Handles TP_Firmware.Enter
        ' SelectedIndexChanged fires only if the index actually changes. Entering the tab when it
        ' is already 0 does not refresh the list.
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' gestione cambiamento selezione revisione firmware
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Everything is cleared first, so an index other than 0 or 1 leaves no file and an empty
        ' list.
        LabelMHX.AccessibleDescription = "" : LabelMHX.Text = ""
        ListView1.Visible = False
        ListView1.Items.Clear()
        ButtonSelectFWC.Visible = False : ButtonDeselectFWC.Visible = False
        '
        Select Case ComboBox1.SelectedIndex
            Case 0
                LabelMHX.AccessibleDescription = FileFWFound(VarGlobal.REVFW_766)
            Case 1
                LabelMHX.AccessibleDescription = FileFWFound(VarGlobal.REVFW_769)
        End Select
        '
        'se sono slave, nascondo la listbox e carico la tabella slave
        If VarGlobal.CONN_DIR = False AndAlso VarGlobal.IndV_L2 = 0 Then
            ListView1.Visible = True : ButtonSelectFWC.Visible = True : ButtonDeselectFWC.Visible = True
            Select Case ComboBox1.SelectedIndex
                Case 0
                    For Ta As Integer = 0 To DGV_Ind.Rows.Count - 1
                        If DGV_Ind.Item("TipoSlaveDB", Ta).Value = 8 Then
                            ListView1.Items.Add(DGV_Ind.Item("IndSlave2", Ta).Value)
                        End If
                    Next
                Case 1
                    For Ta As Integer = 0 To DGV_Ind.Rows.Count - 1
                        If DGV_Ind.Item("TipoSlaveDB", Ta).Value = 10 Then
                            ListView1.Items.Add(DGV_Ind.Item("IndSlave2", Ta).Value)
                        End If
                    Next
            End Select
        End If


        ' The list is filled before Text is set, because setting Text raises LabelMHX_TextChanged,
        ' which reads the list to enable the send button.
        If LabelMHX.AccessibleDescription <> "" Then
            LabelMHX.Text = FormatFW(LabelMHX.AccessibleDescription)
        End If
    End Sub

    ''' <summary>
    ''' gestisco il bottone invia 
    ''' </summary>
    Private Sub LabelMHX_TextChanged(sender As Object, e As System.EventArgs) Handles LabelMHX.TextChanged, ListView1.VisibleChanged
        ' Sending needs a firmware file and, when the list is visible, at least one checked item.
        ' A hidden list needs no selection. The list reads as hidden until its page is shown, so
        ' the button is set again when it is.
        ButtonInviaFW.Enabled = ((LabelMHX.Text <> "") AndAlso ((ListView1.Visible = True AndAlso ListView1.CheckedIndices.Count > 0) OrElse ListView1.Visible = False))
    End Sub

    ''' <summary>
    ''' controllo se esiste almeno uno slave selezionato e nel caso cambiare lo stato del bottone invio
    ''' </summary>
    Private Sub ListView1_ItemChecked(sender As Object, e As System.EventArgs) Handles ListView1.ItemChecked
        ' Static keeps Scarta between calls. While a firmware transfer runs, each user check is
        ' undone here, and undoing it raises ItemChecked again; the flag makes that second event
        ' pass so the item is not flipped back.
        Static Scarta As Boolean
        If VarGlobal.Tx_Fw_InProgress = False Then
            'gestisco la selezione del bottone invio firmware
            ButtonInviaFW.Enabled = ((LabelMHX.Text <> "") AndAlso ((ListView1.Visible = True AndAlso ListView1.CheckedIndices.Count > 0) OrElse ListView1.Visible = False))
        Else
            'stringa codice REGION SCARTA GLI ITEM DURANTE LO SCAMBIO
            If Scarta = True Then
                Scarta = False
            Else
                Scarta = True
                Dim C = CType(e, ItemCheckedEventArgs)
                ListView1.Items(C.Item.Index).Checked = Not C.Item.Checked
            End If
            'stringa codice ENDREGION SCARTA GLI ITEM DURANTE LO SCAMBIO
        End If
    End Sub

    ''' <summary>
    ''' gestisce il click sui bottoni 
    ''' </summary>
    Private Sub ButtonSelectDeselectFWC_Click(sender As Object, e As System.EventArgs) Handles ButtonSelectFWC.Click, ButtonDeselectFWC.Click
        For Each c In ListView1.Items
            ' Each change raises ItemChecked, so during a transfer these changes are undone as
            ' well.
            c.checked = (sender Is ButtonSelectFWC)
        Next
    End Sub

    ''' <summary>
    ''' mi sposto via dalla listview per non lasciare marcato la parte selezionata
    ''' </summary>
    Private Sub ListView1_MouseUpDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp, ListView1.MouseDown
        Label203.Focus()
    End Sub

    ''' <summary>
    ''' gestisco il tasto select firmware
    ''' </summary>
    Private Sub ButtonSelectFW_Click(sender As Object, e As System.EventArgs) Handles ButtonSelectFW.Click
        Dim f As Integer = FreeFile()
        ' The .dfw file holds the last firmware folder on its first line. If it is missing, the
        ' dialog starts in Documents.
        If System.IO.File.Exists(VarGlobal.DirAllUsers & "\" & My.Application.Info.Title & ".dfw") Then
            FileOpen(f, VarGlobal.DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input)
            OpenFileDialog1.InitialDirectory = LineInput(f) : FileClose(f)
        Else
            OpenFileDialog1.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If
        'leggo il firmware dalla posizione
        OpenFileDialog1.Filter = "Firmware files (*.SREC)|*.SREC"
        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = Nothing
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Clearing the label first means a rejected file leaves no selection, and the send button
        ' is disabled through TextChanged.
        LabelMHX.Text = Nothing
        Dim NomeReale As String = GetRealName(OpenFileDialog1.FileName)
        Select Case ComboBox1.SelectedIndex
            Case 0
                ' The check runs on the name from GetRealName, not the path, and only requires the
                ' tag to appear somewhere in it.
                If Not NomeReale.Contains("FW0766A") Then
                    MsgBox(SetMenu.QWE(137), MsgBoxStyle.Critical)
                    Exit Sub
                End If
            Case 1
                If Not NomeReale.Contains("FW0769A") Then
                    MsgBox(SetMenu.QWE(137), MsgBoxStyle.Critical)
                    Exit Sub
                End If
        End Select
        f = FreeFile()
        FileOpen(f, VarGlobal.DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output)
        ' The folder is remembered only after validation, so a rejected file does not change it.
        ' "C:\fw\a.SREC" stores "C:\fw".
        Print(f, IO.Path.GetDirectoryName(OpenFileDialog1.FileName.Replace("\", "/")))
        FileClose(f)

        ' The full path is kept here; Text holds only the formatted display form.
        LabelMHX.AccessibleDescription = OpenFileDialog1.FileName
        LabelMHX.Text = Functions.FormatFW(LabelMHX.AccessibleDescription)
    End Sub

End Class
