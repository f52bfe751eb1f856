' Validates and saves an installation's master settings, then opens the matching master editor.
' ButtonSalva_Click checks the inputs and paints any bad control red. It may turn the record into
' a master by inserting starter rows, then writes the communication and LAN choices into
' TabAnagraficaMaster, saves through Form1's adapters and copies the values into the selected row
' of Form1.DGV. Only after a successful save does it call OverWriteID, which moves a changed
' IDMaster into the dependent tables and renames and reconnects the database file.
' ButtonMaster_Click reads the data first if needed, then shows the editor for the type selected
' in DUD1.
Imports System.IO
Imports System.IO.File
Imports System.IO.Ports
Imports System.Data.SqlServerCe

Partial Public Class FrmInstallazione
    Inherits System.Windows.Forms.Form

    Friend WithEvents TB14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BL1, BL2 and BL3 work as toggles: the save code reads their BackColor, and Lime means the
    ''' option is on.
    ''' </summary>
    Friend WithEvents BL1 As System.Windows.Forms.Button
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB7 As System.Windows.Forms.TextBox
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseDataSet As lorvaDex.DatabaseDataSet
    Friend WithEvents TabAnagraficaMasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DUD1's selected index chooses the master type. Indexes 0 to 4 drive both the conversion in
    ''' ButtonSalva_Click and the form shown by ButtonMaster_Click.
    ''' </summary>
    Friend WithEvents DUD1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents TB_Data As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox1 As System.Windows.Forms.Label
    Friend WithEvents BL2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMaster As System.Windows.Forms.Button
    Friend WithEvents RB_COM As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GSM As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Internet As System.Windows.Forms.RadioButton
    Friend WithEvents RB_USB As System.Windows.Forms.RadioButton
    Friend WithEvents DUDCOM As System.Windows.Forms.DomainUpDown
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents BL3 As System.Windows.Forms.Button
    ''' <summary>
    ''' NUDLAN selects the network mode. The save maps 0 to 4 onto the LAN, LAN_AbilWiFi and
    ''' LAN_AbilWiFi2 flags; any other value leaves them unchanged.
    ''' </summary>
    Friend WithEvents NUDLAN As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' While this is False, ButtonMaster_Click reads the data first through ButtonLeggi_Click
    ''' before it opens any editor.
    ''' </summary>
    Dim FlagLetturaAnagrafica As Boolean

    Private Sub ButtonSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalva.Click

        Dim FlagAbilChiamate As Byte
        Dim FlagGSM As Boolean

        ' Collects every control that fails a check, so all of them turn red at once rather than
        ' only the first.
        Dim ErrorCollection As New Microsoft.VisualBasic.Collection

        ' When no type is selected, LabelBox1 is marked, not DUD1 itself.
        If (DUD1.SelectedIndex = -1) Then
            ErrorCollection.Add(LabelBox1)
        End If
        If Not IsDateIT(TB_Data.Text) Then
            ErrorCollection.Add(TB_Data)
        End If
        ' An empty ID is accepted, and so is a read-only TB1; text of 1 to 6 characters is
        ' rejected. For example, "12345" has length 5 and is flagged.
        If TB1.ReadOnly = False AndAlso TB1.Text.Trim.Length > 0 AndAlso TB1.Text.Trim.Length < 7 Then   ' TB1 non e' in sola lettura
            ErrorCollection.Add(TB1)
        End If
        If TB2.Text.Trim.Length < 7 Then
            ErrorCollection.Add(TB2)
        End If
        ' The phone number is checked by CheckNumGSM only when one has been typed.
        If TB14.Text.Length > 0 AndAlso Not CheckNumGSM() Then
            ErrorCollection.Add(TB14)
        End If


        ' The connection fields are checked only when the BL3 toggle is on.
        If (BL3.BackColor = Color.Lime) Then

            ' TextBox4 may be blank only when a network mode other than 0 is chosen in NUDLAN.
            If TextBox4.Text = "" AndAlso NUDLAN.Value = 0 Then
                ErrorCollection.Add(TextBox4)
            End If

            ' At Livello 1 the host and the port must be typed. At other levels, blanks are filled
            ' with default values in the row, and ResetBindings(False) makes the bound controls
            ' read the row again.
            If CostantiCheck.Livello = 1 Then

                If TextBox6.Text = "" Then
                    ErrorCollection.Add(TextBox6)
                End If
                If TextBox7.Text = "" Then
                    ErrorCollection.Add(TextBox7)
                End If

            Else

                If TextBox6.Text = "" Then
                    DatabaseDataSet.TabAnagraficaMaster.Item(0).IP_URL = "www.plantserver.example"
                End If
                If TextBox7.Text = "" Then
                    DatabaseDataSet.TabAnagraficaMaster.Item(0).NumPorta = "10051"
                End If
                TabAnagraficaMasterBindingSource.ResetBindings(False)

            End If

            If TextBox7.Text = "" Then
                ErrorCollection.Add(TextBox7)
            End If

        End If

        ' Any failure paints the collected controls red and returns before anything is written.
        ' The assignment is late-bound, so a Label and a TextBox are handled alike.
        If ErrorCollection.Count > 0 Then
            Dim MyObject As Object
            For Each MyObject In ErrorCollection
                MyObject.backcolor = Color.Red
            Next

            Exit Sub
        End If

        ''''''''''''''''''''''''''''''''''        '''''''''''''''''''''''''''''''''
        '                                               '         LETTURA IMPIANTO PER SAPERE CHE TIPO DI MASTER CONTROELLA
        '                   IL MASTER 
        '                   - GIA CONTROLLA: quindi faccio solo variazioni anagrafiche
        '                   - NON CONTROLLA: lo trasformo in master con le infinite possibilita' di allagare tutte le segnalazioni, 
        ' 			sotto voci...
        '            09-02-12

        '''''''''''''''''''''''''''''''''        '''''''''''''''''''''''''''''''''

        Dim Variato_IDInstallazione As Boolean = TB1.Text <> Form1.DatabaseDataSet.TabInstallazione(0).IDInst
        ' Both flags compare the typed text with the stored row. Together they decide the
        ' overwrite confirmation, the file-name clash check and the later call to OverWriteID.
        Dim Variato_Indirizzo As Boolean = TB2.Text <> Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster
        '''''''''''''''''''''''''''''''''

        If Variato_IDInstallazione OrElse Variato_Indirizzo Then     ' cambio solo IDimp

            ' The confirmation appears only when an installation ID is already stored. Any answer
            ' but Yes leaves without changing anything.
            If Form1.DatabaseDataSet.TabInstallazione(0).IDInst <> "" AndAlso MsgBox(SetMenu.QWE(25) & Chr(13) & Chr(10) &
                            SetMenu.QWE(26) & " '" & GetSdfName(TB1.Text, TB2.Text) & ".sdf" & "'" & Chr(13) & Chr(10) &
                            SetMenu.QWE(27), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            ' If a database file with the new name already exists, the changed text boxes get
            ' their stored values back and the save stops, so the other file is not overwritten.
            If File.Exists(DirDB & "\" & GetSdfName(TB1.Text, TB2.Text) & ".sdf") Then
                MsgBox(SetMenu.QWE(28) & GetSdfName(TB1.Text, TB2.Text) & ".sdf", MsgBoxStyle.Critical)
                If Variato_Indirizzo Then
                    TB2.Text = Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster
                End If
                If Variato_IDInstallazione Then
                    TB1.Text = Form1.DatabaseDataSet.TabInstallazione(0).IDInst      ' cambio ID.ID
                End If
                Exit Sub
            End If
            ' The cursor turned on here is turned off at the label fine, which both the success
            ' path and the database-error path reach.
            CursorON(False)
        End If

        ' The conversion runs only while TipoMaster is 0. After it, TipoMaster is non-zero, so
        ' later saves only update the master data.
        If Me.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 0 Then
            '''''''''''           CASO IN IL tab_master non esiste quindi
            ''''''''''' DEVO TRASFORMARLO IN MASTER ''''''''''''''
            Select Case Me.DUD1.SelectedIndex

                Case 0, 2               ' Jalnelor nuovo e Bririzo...
                    ' The index is stored plus one: index 0 gives TipoMaster 1 and index 2 gives
                    ' 3. The same value goes into the grid tag below.
                    Me.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = DUD1.SelectedIndex + 1          '1, 2, 3
                    Form1.TabMasterBririzoTableAdapter.Insert(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster,
                                                     0, 0,
                                                     8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0,
                                                     "", "", "", "", 0, 0, 0, 0, 3, 32, 0)
                    Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
                    If DUD1.SelectedIndex = 2 Then M701 = True
                    ' Needs a selected row in Form1.DGV; the tag on cell C6 records the new master
                    ' type for that row.
                    Form1.DGV.SelectedRows(0).Cells("C6").Tag = DUD1.SelectedIndex + 1

                Case 1          ' Generico ***************   
                    Me.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2
                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster, 0, 0, 3, "", "", "", "")
                    Form1.TabSlaveTableAdapter.Fill(Form1.DatabaseDataSet.TabSlave)
                    ' After the generic slave row, a Caldaia row is added for the same IDMaster,
                    ' and both tables are refilled so Form1's dataset shows the new rows.
                    InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster, 0, 0, "", "")
                    Form1.TabCaldaiaTableAdapter.Fill(Form1.DatabaseDataSet.TabCaldaia)
                    Form1.DGV.SelectedRows(0).Cells("C6").Tag = 2

                Case 3          ' Vapore ***************   
                    Me.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 8
                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster, 0, 0, 8, "", "", "", "")
                    Form1.TabSlaveTableAdapter.Fill(Form1.DatabaseDataSet.TabSlave)
                    InsertDB.InsertDB_NewVapore(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster, 0, 0, "", "")
                    Form1.TabVaporeTableAdapter.Fill(Form1.DatabaseDataSet.TabVapore)
                    Form1.DGV.SelectedRows(0).Cells("C6").Tag = 8

                ' Index 4 inserts only a slave row with type 11; no extra table is created and no
                ' grid tag is set.
                Case 4          ' M701   ***************   
                    Me.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 11
                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster, 0, 0, 11, "", "", "", "")
                    Form1.TabSlaveTableAdapter.Fill(Form1.DatabaseDataSet.TabSlave)

            End Select

        End If
        '''''''' FINE CASO IN IL tab_master non esiste quindi e DEVO TRASFORMARLO IN MASTER ''''''''''''''


        If BL1.BackColor = Color.Lime Then FlagAbilChiamate = FlagAbilChiamate Or 1              ' ABIL CHIAMATE TELEFONICA

        ' Only bit 0 is ever set, so the stored value is 0 or 1 depending on BL1.
        Me.DatabaseDataSet.TabAnagraficaMaster(0).AbilChiamate = FlagAbilChiamate
        ' Stores whether the BL2 toggle is Lime.
        Me.DatabaseDataSet.TabAnagraficaMaster(0).Xml = BL2.BackColor = Color.Lime

        If BL3.BackColor = Color.Lime Then FlagGSM = True                    ' ABIL CHIAMATA GSM
        Me.DatabaseDataSet.TabAnagraficaMaster(0).AbilGPRS = FlagGSM

        If RB_Internet.Checked Then
            Me.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "Internet"
        ElseIf RB_GSM.Checked Then
            Me.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "GSM"
        ElseIf RB_USB.Checked Then
            ' Comunicazione is set to "USB" even when no matching port is found or the port switch
            ' fails, because the Try block hides errors.
            Me.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "USB"                     ' VRF USB
            Dim portname As String = GetUSB("ICI")
            If portname <> "" Then
                Try
                    ' The port is reopened only when the detected name differs from the current
                    ' one. A port that is open already is closed first, because PortName cannot be
                    ' changed while the port is open.
                    If Seriale.SP.PortName <> portname Then
                        If Seriale.SP.IsOpen Then Seriale.SP.Close()                        ' CHIUDO
                        Seriale.SP.PortName = portname                      ' CAMBIO SERIALE
                        Seriale.SP.Open()                           ' OPEN PORT
                    End If

                Catch
                End Try
            End If
        ElseIf RB_COM.Checked AndAlso DUDCOM.Text <> "" Then
            ' With RB_COM checked but DUDCOM empty, and with no radio button checked,
            ' Comunicazione keeps its earlier value.
            Me.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "COM" & DUDCOM.Text
        End If

        Select Case NUDLAN.Value
            Case 0      '' LAN non abilitato
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN = False
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi = False
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2 = False
            Case 1      '' LAN
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN = True
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi = False
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2 = False
            Case 2      '' LAN-WiFi
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN = True
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi = True
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2 = False
            Case 3      '' WiFi
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN = False
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi = True
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2 = False
            Case 4      '' LAN(2)
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN = True
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi = False
                Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2 = True
        End Select

        ' CByte rounds the control values and throws if a value falls outside 0 to 255.
        Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_TipoPassword = CByte(NumericUpDown3.Value)
        Me.DatabaseDataSet.TabAnagraficaMaster(0).LAN_TipoProtezione = CByte(NumericUpDown4.Value)

        If Not DCD Then SetCom()           ' salva params COM se e' collegata

        ' EndEdit pushes pending control edits into the row first; without it, the last edited
        ' field would be missing from the Update.
        TabAnagraficaMasterBindingSource.EndEdit()            ' salva
        Try
            ' The refill reloads Form1's own copy of the table from the database after this form's
            ' dataset has been saved.
            Form1.TabAnagraficaMasterTableAdapter.Update(Me.DatabaseDataSet.TabAnagraficaMaster)
            Form1.TabAnagraficaMasterTableAdapter.Fill(Form1.DatabaseDataSet.TabAnagraficaMaster)
        Catch
            ' A database failure disables the buttons and jumps to fine, which skips the ID write,
            ' the grid updates and the file rename.
            PanelButtons.Enabled = False
            ErrorDB()
            GoTo fine
        End Try

        ' A changed installation ID is stored in TabInstallazione and shown in grid column C1 of
        ' the selected row.
        If Variato_IDInstallazione Then
            Form1.DatabaseDataSet.TabInstallazione(0).IDInst = TB1.Text
            Form1.TabInstallazioneTableAdapter.Update(Me.DatabaseDataSet.TabInstallazione)
            Form1.TabInstallazioneTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione)
            ' MODIFICA DGV
            Form1.DGV.Item("C1", Form1.DGV.SelectedRows(0).Index).Value = TB1.Text
        End If

        If Variato_Indirizzo Then         ' devo modificare tutte le tab del master
            ' MODIFICA DGV
            Form1.DGV.Item("C2", Form1.DGV.SelectedRows(0).Index).Value = TB2.Text
        End If

        ' MODIFICA DGV
        Form1.DGV.Item("C4", Form1.DGV.SelectedRows(0).Index).Value = TB7.Text
        ' C6 shows the type name from LabelBox1, while the Tag set during the conversion holds the
        ' type number.
        Form1.DGV.Item("C6", Form1.DGV.SelectedRows(0).Index).Value = LabelBox1.Text
        ' MODIFICA DGV
        Form1.DGV.Item("C11", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster(0).Nazione
        Form1.DGV.Item("C12", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster(0).Citta
        Form1.DGV.Item("C13", Form1.DGV.SelectedRows(0).Index).Value = DatabaseDataSet.TabAnagraficaMaster(0).NumTelMaster
        Form1.DGV.Item("C14", Form1.DGV.SelectedRows(0).Index).Value = Me.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione
        Form1.DGV.Item("C15", Form1.DGV.SelectedRows(0).Index).Value = Me.DatabaseDataSet.TabAnagraficaMaster(0).Password
        Form1.DGV.Item("C18", Form1.DGV.SelectedRows(0).Index).Value = Me.DatabaseDataSet.TabAnagraficaMaster(0).Note

        ' Runs only after a successful save. OverWriteID builds the new file name from TB1 and the
        ' new address.
        If Variato_IDInstallazione OrElse Variato_Indirizzo Then OverWriteID(TB2.Text)

        ' And, not AndAlso, so IsOpen and DCD are both evaluated.
        If IsOpen("FrmGSM") And Not DCD Then
            FrmGSM.L_NumTel.Text = TB14.Text
        End If

' Both the normal path and the database-error path end here, resetting the cursor and calling
' DisableMod.
fine:
        CursorOFF()
        DisableMod()
    End Sub

    ''' <summary>
    ''' Writes the new address ID_M into every dependent table, moves the open .sdf file to a name
    ''' built by GetSdfName from TB1 and ID_M, reconnects to it and updates the module-level file
    ''' names. Failures are reported through ErrorDB with the new file name.
    ''' </summary>
    Private Sub OverWriteID(ByVal ID_M As String)

        ' Every table carrying IDMaster gets the new address. The Bririzo table is touched only for
        ' selections 0 and 2, the only ones that insert a row there.
        Form1.DatabaseDataSet.TabInstallazione(0).SetField(Of String)("IDMaster", ID_M)
        ' The installation row gets the new IDMaster and is saved before the bulk updates of the
        ' other tables.
        Form1.TabInstallazioneTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione)
        If DUD1.SelectedIndex = 0 OrElse DUD1.SelectedIndex = 2 Then Form1.TabMasterBririzoTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabSlaveTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabCaldaiaTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabVaporeTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabSlaveBririzoTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabGestioneImpiantoTableAdapter.UpdateIDMaster(ID_M)
        Form1.TabUsciteGestioneImpiantoTableAdapter.UpdateIDMaster(ID_M)

        Dim ConnStrH As String = Form1.TabAnagraficaMasterTableAdapter.Connection.ConnectionString       ' recupero anagrafica...
        ' Substring(12) drops the 12-character "Data Source=" prefix. For example "Data
        ' Source=C:\Data\old.sdf" gives "C:\Data\old.sdf", with parent "C:\Data" and file name
        ' "old.sdf". The string must start with exactly that prefix.
        Dim DBPath As String = ConnStrH.Substring(12)      ' tolgo "Data Source="
        Dim ParentDir As String = Path.GetDirectoryName(DBPath)
        Dim FileDBOLD As String = Path.GetFileName(DBPath)       ' 00000123_IDMaster.sdf
        Dim FileDbNew As String = GetSdfName(TB1.Text, ID_M) & ".sdf"

        ' The file is renamed inside its own folder before any connection uses the new name.
        sFileMove(DBPath, ParentDir & "\" & FileDbNew)

        ' When the database folder and the program share a drive root, ConnectDB opens the renamed
        ' file directly. Otherwise the connection string points at the copy in DirTemp, the old
        ' file in DirDB is deleted and the new file is copied into DirDB.
        If Path.GetPathRoot(DirDB) = Path.GetPathRoot(DirApp) Then      ' file DB nella stessa unita di programma - nessuna copia per unita'
            If Not ConnectDB(FileDbNew) Then GoTo L3
        Else
            Dim DBSource As String = "Data Source=" & DirTemp & "\" & FileDbNew
            If Not SetDBConnectionString(DBSource) Then GoTo L3   ' imposta il nuovo 
            sFileDelete(DirDB & "\" & FileDBOLD)
            sFileCopy(DirTemp & "\" & FileDbNew, DirDB & "\" & FileDbNew)
        End If

        sFileDelete(Me.AccessibleName)       ' cancello il file db precedente
        ' AccessibleName is rebuilt in the same folder from GetSdfName, without the .sdf
        ' extension.
        Me.AccessibleName = Path.GetDirectoryName(Me.AccessibleName) & "\" & GetSdfName(TB1.Text, ID_M)
        ' FileDB keeps the new name with its extension and FileDBn keeps it without.
        FileDB = Path.GetFileName(ParentDir & "\" & FileDbNew)
        FileDBn = Path.GetFileNameWithoutExtension(ParentDir & "\" & FileDbNew)

        ' Success is judged only by whether the renamed file exists; if it is missing, the code
        ' falls through to the error path.
        If File.Exists(ParentDir & "\" & FileDbNew) Then
            Exit Sub
        End If
' Reached after a failed ConnectDB or SetDBConnectionString, or when the renamed file is missing.
' The buttons stay disabled.
L3:
        PanelButtons.Enabled = False
        ErrorDB(FileDbNew)
    End Sub

#Region "MASTER"

    ''' <summary>
    ''' Opens the editor form for the master type selected in DUD1, reading the data first if it has
    ''' not been read. The buttons stay disabled while the Vapore form is open.
    ''' </summary>
    Private Sub ButtonMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaster.Click
        L1.Focus()
        Me.Cursor = Cursors.WaitCursor
        PanelButtons.Enabled = False            ' disabilito X impedire click su stesso bottone due volte
        '''''''''
        If FlagLetturaAnagrafica = False Then
            ' AccessibleDescription is cleared first because ButtonLeggi_Click signals failure by
            ' setting it to "KO"; a value left over from a previous attempt would cancel the open.
            ButtonMaster.AccessibleDescription = ""
            ButtonLeggi_Click(Me.ButtonMaster, Nothing)         ' caso usb
            If ButtonMaster.AccessibleDescription = "KO" Then GoTo fine
        End If
        '''''''''
        FwMaster = TB5.Text
        Try
            Select Case Me.DUD1.SelectedIndex
                Case 0, 2           ' Master Jalnelor Nuovo e bririzo
                    FrmBririzo.Show(Me)
                Case 1              ' Master Generico
                    FrmCaldaiaL1.Show(Me)
                Case 3              ' Master Vapore
                    ' For Vapore above Livello 1 over GSM or Internet, RealPassword must match the
                    ' stored password.
                    If Livello > 1 Then
                        If RB_GSM.Checked OrElse RB_Internet.Checked Then
                            If RealPassword <> Me.DatabaseDataSet.TabAnagraficaMaster(0).Password Then
                                MsgBox(SetMenu.QWE(390), MsgBoxStyle.Critical)
                                GoTo fine
                            End If
                        End If
                    End If
                    ' LivelloVapore 3 requires a password dialog. If it is still 3 after the
                    ' dialog closes, the editor does not open. The dialog is closed first because
                    ' ShowDialog cannot be called on a form that is already visible.
                    If Form1.LivelloVapore = 3 Then
                        Me.Cursor = Cursors.Default
                        FrmPwdVap.Close()
                        FrmPwdVap.ShowDialog()
                        Application.DoEvents()
                        If Form1.LivelloVapore = 3 Then GoTo fine
                    End If
                    CursorON(False, SetMenu.QWE(44))
                    FrmVaporeL1.Show(Me)
                    CursorOFF(False, True)
                ' Index 4 opens no form and goes straight on to re-enable the buttons.
                Case 4              ' M701
            End Select

        Catch ex As Exception
            ' Errors whose source starts with "SQL Server" go to ErrorDB; any other error shows
            ' its description.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB()
            Else
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End If
        End Try

fine:
        Me.Cursor = Cursors.Default
        ' While FrmVaporeL1 is open, PanelButtons stays disabled; in every other case the buttons
        ' are enabled again.
        If IsOpen("FrmVaporeL1") Then Exit Sub
        PanelButtons.Enabled = True
    End Sub

#End Region

End Class
