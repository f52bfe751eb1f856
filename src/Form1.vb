' Runs the main window's startup, lines up the grid columns and manages the per-column filter
' controls drawn above them. Load prepares menus, serial-port settings, working folders and the
' saved column choices. Shown then builds the filter lists, shows FrmSelectFolder as a modal
' dialog and calls LoadInst. Each filter is a button in ListB paired by index with an editor in
' ListF, so both lists must keep the same order, and the timer places each pair over its column
' after a resize. Clicks, the Enter key, the context menu and Filter.ini all pass through SetB for
' the button's look and SetFilter to apply the result.
Imports System.IO
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents C16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C7 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents C8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents smnuAuto As System.Windows.Forms.ToolStripMenuItem

    ' Livello as text, taken at load.
    Private Lev As String = ""

#Region "Form"

    ''' <summary>
    ''' Lev stays empty until Load has run, so the first activation does nothing. After that, a
    ''' change of Livello since the last check calls CloseAllForms with this form's name and stores
    ''' the new level, so the call happens once per change.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If Lev <> "" AndAlso Lev <> Livello Then
            CloseAllForms("Form1")
            Lev = Livello
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDoubleBuffered(Me)

        SetTabFirmware()

        ' These entries start hidden and unchecked; the Columns.ini handling below may run their
        ' click handlers.
        mnuChiamateAut.Visible = False
        ChiamataProgrammataToolStripMenuItem.Checked = False
        ChiamataProgrammataToolStripMenuItem.Visible = False
        EsitoChiamataProgrammataToolStripMenuItem.Checked = False
        EsitoChiamataProgrammataToolStripMenuItem.Visible = False
        AllarmeRilevatoToolStripMenuItem.Checked = False ' new V1.1.2.4
        AllarmeRilevatoToolStripMenuItem.Visible = False
        SmnuCancellaEsiti.Visible = False
        FixDBFileToolStripMenuItem.Visible = False

        Seriale.SP.BaudRate = 19200
        Seriale.SP.DtrEnable = True
        Seriale.SP.RtsEnable = True

        If Livello = 1 Then LivelloVapore = 1 ' se USER  LivelloVapore bloccato a 1

        Try ' carica dati Impostazioni

            Lev = Livello
            Me.Text = My.Application.Info.Title

            CreateMnuLanguage()

            LoadINI()

            sCreateDirectory(DirDB)

            sCreateDirectory(DirSettings)
            SsmnuCfg.Text = DirSettings

            sCreateDirectory(DirFirmware)
            SsmnuFW.Text = DirFirmware

            sCreateDirectory(DirTemp)

            sCreateDirectory(DirRegistrations)
            SSmnuXlsFoto.Text = DirRegistrations

            sCreateDirectory(DirConsumption)
            SSmnuCsvConsumi.Text = DirConsumption

            SsmnuXml.Visible = False
            SmnuXml.Visible = False

            sDeleteDirectory(DirXml)

            If CodeCLIENT = 0 Then
                sCreateDirectory(LogMonitor)
            Else
                SmnuLog.Visible = False
            End If

            ' The result picks the message: zero or less shows nothing, 1 shows text 615, and any
            ' higher value shows the pending Err description under caption 614. Loading continues
            ' in every case.
            Dim Res = Load_DataID_Table("TEST")
            If Res = 1 Then
                MsgBox(QWE(615), MsgBoxStyle.Critical)
            ElseIf Res > 1 Then
                MsgBox(Err.Description, MsgBoxStyle.Critical, QWE(614))
            End If


            sCreateDirectory(DirDB)

            ' Columns.ini holds one menu item name per line. A matching line forces that item
            ' unchecked and runs its click handler, and lines that match no item are skipped. A
            ' read or handler error stops the loop silently, keeping the lines already applied.
            If IO.File.Exists(DirAllUsers & "\Columns.ini") Then
                Try
                    Dim riga As String() = IO.File.ReadAllLines(DirAllUsers & "\Columns.ini")
                    For i = 1 To riga.Length
                        Select Case riga(i - 1)
                            Case DescrizioneToolStripMenuItem.Name
                                DescrizioneToolStripMenuItem.Checked = False
                                DescrizioneToolStripMenuItem_Click(DescrizioneToolStripMenuItem, Nothing)
                            Case NumeroSlaveToolStripMenuItem.Name
                                NumeroSlaveToolStripMenuItem.Checked = False
                                NumeroSlaveToolStripMenuItem_Click(NumeroSlaveToolStripMenuItem, Nothing)
                            Case TipoMasterToolStripMenuItem.Name
                                TipoMasterToolStripMenuItem.Checked = False
                                TipoMasterToolStripMenuItem_Click(TipoMasterToolStripMenuItem, Nothing)
                            Case ChiamataProgrammataToolStripMenuItem.Name
                                ChiamataProgrammataToolStripMenuItem.Checked = False
                                ChiamataProgrammataToolStripMenuItem_Click(ChiamataProgrammataToolStripMenuItem, Nothing)
                            Case EsitoChiamataProgrammataToolStripMenuItem.Name
                                EsitoChiamataProgrammataToolStripMenuItem.Checked = False
                                EsitoChiamataProgrammataToolStripMenuItem_Click(EsitoChiamataProgrammataToolStripMenuItem, Nothing)
                            Case AllarmeRilevatoToolStripMenuItem.Name
                                AllarmeRilevatoToolStripMenuItem.Checked = False
                                AllarmeRilevatoToolStripMenuItem_Click(AllarmeRilevatoToolStripMenuItem, Nothing)
                            Case StatoFirmwareToolStripMenuItem.Name
                                StatoFirmwareToolStripMenuItem.Checked = False
                                StatoFirmwareToolStripMenuItem_Click(StatoFirmwareToolStripMenuItem, Nothing)
                            Case NazioneToolStripMenuItem.Name
                                NazioneToolStripMenuItem.Checked = False
                                NazioneToolStripMenuItem_Click(NazioneToolStripMenuItem, Nothing)
                            Case CittàToolStripMenuItem.Name
                                CittàToolStripMenuItem.Checked = False
                                CittàToolStripMenuItem_Click(CittàToolStripMenuItem, Nothing)
                            Case NumeroTelefonoToolStripMenuItem.Name
                                NumeroTelefonoToolStripMenuItem.Checked = False
                                NumeroTelefonoToolStripMenuItem.Checked = False
                                NumeroTelefonoToolStripMenuItem_Click(NumeroTelefonoToolStripMenuItem, Nothing)
                            Case ImeiToolStripMenuItem.Name
                                ImeiToolStripMenuItem.Checked = False
                                ImeiToolStripMenuItem.Checked = False
                                ImeiToolStripMenuItem_Click(ImeiToolStripMenuItem, Nothing)
                            Case ComunicazioneToolStripMenuItem.Name
                                ComunicazioneToolStripMenuItem.Checked = False
                                ComunicazioneToolStripMenuItem_Click(ComunicazioneToolStripMenuItem, Nothing)
                            Case PasswordToolStripMenuItem.Name
                                PasswordToolStripMenuItem.Checked = False
                                PasswordToolStripMenuItem_Click(PasswordToolStripMenuItem, Nothing)
                            Case FirmwareMasterToolStripMenuItem.Name
                                FirmwareMasterToolStripMenuItem.Checked = False
                                FirmwareMasterToolStripMenuItem_Click(FirmwareMasterToolStripMenuItem, Nothing)
                            Case NoteToolStripMenuItem.Name
                                NoteToolStripMenuItem.Checked = False
                                NoteToolStripMenuItem_Click(NoteToolStripMenuItem, Nothing)
                        End Select
                    Next i

                Catch

                End Try
            End If


        Catch
            ' Any failure in the block above ends the program with End after reporting it. Errors
            ' whose source starts with SQL Server go to ErrorDB, and all others go to a message
            ' box.
            If Err.Source.StartsWith("SQL Server") Then
                ErrorDB("")
            Else
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End If
            End
        End Try

    End Sub

    ''' <summary>
    ''' InitFilter must run before the dialog and LoadInst, because DGV_EnabledChanged and the
    ''' filter handlers index ListB and ListF. Shown fires once per form, so the lists are filled
    ''' once.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        InitFilter()
        FrmSelectFolder.ShowDialog(Me)

        FixDBFileToolStripMenuItem.Visible = True
        LoadInst(Nothing)
    End Sub


    Private Sub DGV_ColumnWidthChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DGV.ColumnWidthChanged
        ' Restarting the timer on every width change delays the realignment in Timer1_Tick until
        ' the changes pause. A dragged column therefore moves the filters once rather than at
        ' every step.
        Timer1.Stop()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Hidden columns count as zero width, so the offsets in Timer1_Tick skip them. C1, C2 and C16
    ''' are summed directly and so always take up space.
    ''' </summary>
    Private Function GetW(ByVal C As DataGridViewColumn) As UInt16
        If C.Visible Then
            Return C.Width
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Each button sits 4 pixels inside the left edge of its column, found by summing the widths of
    ''' the columns before it. Its editor starts 1 pixel after the button and spans the column width
    ''' minus the button width minus 8. Example: DGV.Left 10, C1 width 100 and B1 width 20 give
    ''' B1.Left 14, TB1.Left 35 and TB1.Width 72.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()

        B1.Left = DGV.Left + 4
        TB1.Left = B1.Left + B1.Width + 1
        TB1.Width = C1.Width - B1.Width - 8

        B2.Left = DGV.Left + C1.Width + 4
        TB2.Left = B2.Left + B2.Width + 1
        TB2.Width = C2.Width - B2.Width - 8

        B17.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + 4
        TB17.Left = B17.Left + B17.Width + 1
        TB17.Width = C17.Width - B17.Width - 8

        B6.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + 4
        CLB6.Left = B6.Left + B6.Width + 1
        CLB6.Width = GetW(C6) - B6.Width - 8

        B16.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + 4
        TB16.Left = B16.Left + B16.Width + 1
        TB16.Width = C16.Width - B16.Width - 8

        ' C5 has no filter of its own, but its width still shifts the filters to its right, as C10
        ' does for those after C2.
        B4.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + 4
        TB4.Left = B4.Left + B4.Width + 1
        TB4.Width = GetW(C4) - B4.Width - 8

        B11.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + GetW(C4) + 4
        TB11.Left = B11.Left + B11.Width + 1
        TB11.Width = GetW(C11) - B11.Width - 8

        B12.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + GetW(C4) + GetW(C11) + 4
        TB12.Left = B12.Left + B12.Width + 1
        TB12.Width = GetW(C12) - B12.Width - 8

        B18.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + GetW(C4) + GetW(C11) + GetW(C12) + 4
        TB18.Left = B18.Left + B18.Width + 1
        TB18.Width = GetW(C18) - B18.Width - 8

        B13.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + GetW(C4) + GetW(C11) + GetW(C12) + GetW(C18) + 4
        TB13.Left = B13.Left + B13.Width + 1
        TB13.Width = GetW(C13) - B13.Width - 8

        B19.Left = DGV.Left + C1.Width + C2.Width + GetW(C10) + GetW(C17) + GetW(C6) + C16.Width + GetW(C5) + GetW(C4) + GetW(C11) + GetW(C12) + GetW(C18) + GetW(C13) + 4
        TB19.Left = B19.Left + B19.Width + 1
        TB19.Width = GetW(C19) - B19.Width - 8
    End Sub

    Private Sub DGV_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV.EnabledChanged
        FixDBFileToolStripMenuItem.Enabled = True

        ' Buttons and editors are paired by index, so both lists must have the same count. Focus
        ' returns to the grid when the grid is re-enabled.
        For i = 1 To ListB.Count
            ListB(i - 1).Enabled = DGV.Enabled
            ListF(i - 1).Enabled = DGV.Enabled
        Next i

        If DGV.Enabled Then DGV.Focus()
    End Sub


    ''' <summary>
    ''' The order of the Add calls sets the pairing between buttons and editors, and also the line
    ''' order Filter.ini must follow: the third entry is CLB6 and the rest are text boxes.
    ''' </summary>
    Private Sub InitFilter()
        ListB.Add(B1)
        ListB.Add(B2)
        ListB.Add(B6)
        ListB.Add(B4)
        ListB.Add(B11)
        ListB.Add(B12)
        ListB.Add(B13)
        ListB.Add(B17)
        ListB.Add(B18)
        ListB.Add(B16)
        ListB.Add(B19)

        ListF.Add(TB1)
        ListF.Add(TB2)
        ListF.Add(CLB6)
        ListF.Add(TB4)
        ListF.Add(TB11)
        ListF.Add(TB12)
        ListF.Add(TB13)
        ListF.Add(TB17)
        ListF.Add(TB18)
        ListF.Add(TB16)
        ListF.Add(TB19)

        For i = 1 To ListB.Count
            ToolTip1.SetToolTip(ListB(i - 1), QWE(562))
            ListB(i - 1).SendToBack()

        Next i

        ' The loop over ListF also wires the click handlers of ListB, which relies on the two
        ' lists being equal in length. SendToBack puts each control behind the others in z-order.
        For i = 1 To ListF.Count
            AddHandler ListF(i - 1).KeyDown, AddressOf Filter_KeyDown
            AddHandler ListF(i - 1).TextChanged, AddressOf Filter_Changed
            AddHandler ListB(i - 1).Click, AddressOf Button_Click
            ListF(i - 1).SendToBack()
        Next i

        ' All CheckedListBox items start checked, which counts as no filtering. SetB callers treat
        ' any unchecked item as an active filter.
        For i = 0 To CLB6.Items.Count - 1
            CLB6.SetItemChecked(i, True)
        Next i
        AddHandler CLB6.SelectedValueChanged, AddressOf Filter_Changed
    End Sub

    ''' <summary>
    ''' Filter.ini needs at least seven lines, each containing "=", and the text after the first "="
    ''' goes to the editor at the same index. Any exception ends the load without a message, leaving
    ''' the editors already set as they are and skipping SetFilter.
    ''' </summary>
    Private Sub LoadFilter()

        Try
            If Not IO.File.Exists(DirAllUsers & "\Filter.ini") Then Return
            Dim riga As String() = IO.File.ReadAllLines(DirAllUsers & "\Filter.ini")
            If riga.Length < 7 Then Return ' nuovo contiene 7 filtri

            For i = 1 To riga.Length
                If Not riga(i - 1).Contains("=") Then Return
            Next

            For i = 1 To riga.Length
                Dim valueKey As String = riga(i - 1).Substring(riga(i - 1).IndexOf("=") + 1)
                If TypeOf (ListF(i - 1)) Is TextBox Then
                    ListF(i - 1).Text = valueKey
                    If ListF(i - 1).Text <> "" Then SetB(ListB(i - 1), 2, Color.Red)
                Else
                    Dim CLB As CheckedListBox = ListF(i - 1)
                    ' The value is read with Val as a bit mask over the first four items, and a
                    ' clear bit unchecks its item. For example, 5 (binary 0101) keeps items 0 and
                    ' 2 and unchecks items 1 and 3. Text that Val reads as 0 unchecks all four.
                    For j = 0 To 3
                        If (Val(valueKey) And 2 ^ j) = 0 Then CLB.SetItemChecked(j, False)
                    Next j
                    If CLB.CheckedItems.Count < CLB.Items.Count Then SetB(ListB(i - 1), 2, Color.Red)
                End If
            Next i
            SetFilter()
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Border size and colour encode the button's state. Size 1 black is idle, with tooltip 562.
    ''' Size 1 red marks an open editor, with no tooltip. Size 2 marks an active filter and also
    ''' attaches ContextMenuStrip1, so the filter can be cleared from the button.
    ''' </summary>
    Private Sub SetB(ByVal B As Button, ByVal Size As Byte, ByVal Col As Color)
        B.FlatAppearance.BorderSize = Size
        B.FlatAppearance.BorderColor = Col
        If B.FlatAppearance.BorderSize = 2 Then
            B.ContextMenuStrip = ContextMenuStrip1
            ToolTip1.SetToolTip(B, QWE(563))
        Else
            B.ContextMenuStrip = Nothing
            If Col = Color.Black Then
                ToolTip1.SetToolTip(B, QWE(562))
            Else
                ToolTip1.SetToolTip(B, Nothing)
            End If
        End If
    End Sub


    ''' <summary>
    ''' sender must be a button from ListB, because its index selects the editor. Opening shows the
    ''' editor and marks the button red. Closing moves focus to the grid before hiding the editor,
    ''' then checks whether the filter holds a value and sets the border to match.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim index As Integer = ListB.IndexOf(sender)
        If Not ListF(index).Visible Then
            ListF(index).Visible = True
            ListF(index).Focus()
            SetB(sender, 1, Color.Red)
        Else
            DGV.Focus()
            ListF(index).Visible = False

            Dim fooCol As Boolean = False
            If TypeOf (ListF(index)) Is TextBox Then
                If ListF(index).Text <> "" Then
                    fooCol = True
                End If
            Else
                Dim CLB As CheckedListBox = ListF(index)
                If CLB.CheckedItems.Count < CLB.Items.Count Then
                    fooCol = True
                End If
            End If
            If fooCol Then
                SetB(sender, 2, Color.Red)
            Else
                SetB(sender, 1, Color.Black)
            End If
        End If
    End Sub

    Private Sub Filter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Pressing Enter in an editor acts as a click on its paired button, which closes the
        ' editor and updates the button.
        If e.KeyCode = Keys.Enter Then Button_Click(ListB(ListF.IndexOf(sender)), Nothing)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' SourceControl is the button whose context menu was opened. SetB attaches this menu only
        ' in the size-2 state, and clearing resets that button to idle.
        Dim MNU As ContextMenuStrip = ToolStripMenuItem1.GetCurrentParent
        Dim index As Integer = ListB.IndexOf(MNU.SourceControl)
        If TypeOf (ListF(index)) Is TextBox Then
            ListF(index).Text = ""
        Else
            Dim CLB As CheckedListBox = ListF(index)
            For i = 1 To CLB.Items.Count
                CLB.SetItemChecked(i - 1, True)
            Next i
        End If
        SetB(MNU.SourceControl, 1, Color.Black)
        SetFilter()
    End Sub

    Private Sub mnuFilters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilters.Click
        ' The menu entry hides itself and then clears every filter through the same handler as
        ' ToolStripMenuItem2.
        mnuFilters.Visible = False
        ToolStripMenuItem2_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        ' Every editor is reset to empty or all-checked and hidden, and its button returns to
        ' idle. SetFilter runs once at the end, so the grid shows the cleared state.
        For i = 1 To ListF.Count
            If TypeOf (ListF(i - 1)) Is TextBox Then
                ListF(i - 1).Text = ""
            Else
                Dim CLB As CheckedListBox = ListF(i - 1)
                For j = 1 To CLB.Items.Count
                    CLB.SetItemChecked(j - 1, True)
                Next j
            End If
            ListF(i - 1).Visible = False
            SetB(ListB(i - 1), 1, Color.Black)
        Next i

        SetFilter()
    End Sub

    Private Sub Filter_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only a visible editor applies its change at once. Values set in code on hidden editors,
        ' as in LoadFilter, wait for the single SetFilter call their caller makes. Visible is read
        ' late-bound on Object, which requires Option Strict Off.
        If sender.visible Then SetFilter()
    End Sub


#End Region


End Class
