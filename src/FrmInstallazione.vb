' Edits the single master-installation record, row 0 of TabAnagraficaMaster, through controls
' bound to that row, spinners and colour toggles. On load, DetectCom fills the serial-port list,
' LoadData reads and normalises the record and maps its stored codes onto the controls, and
' EnableMod or DisableMod then puts the form into editing or locked mode. Annulla reverts by
' running DisableMod and then LoadData again. The spinner and link handlers write values straight
' into the same row and refresh the bindings, so that row is the state the methods share. SetCom
' chooses the port for SP from the stored communication type and relies on the port list being
' filled first.
Partial Public Class FrmInstallazione
    Inherits Form

    ''' <summary>
    ''' Builds DUDCOM's list from the system's serial ports. Each item holds only the port number
    ''' without the "COM" prefix, e.g. "7" for COM7, sorted numerically.
    ''' </summary>
    Private Sub DetectCom()

        Dim lista As New List(Of String)
        For Each com As String In My.Computer.Ports.SerialPortNames
            ' The length check ensures the text after "COM" is not empty. IsNumeric then guards
            ' the two Val calls, which keep ports 1 to 255 only.
            If com.Length >= 4 Then
                If com.Substring(0, 3) = "COM" AndAlso IsNumeric(com.Substring(3)) AndAlso Val(com.Substring(3)) > 0 AndAlso Val(com.Substring(3)) <= 255 Then
                    lista.Add(com)
                End If
            End If
        Next
        ' Duplicates are removed so that a single Remove per USB name below is enough to drop that
        ' name.
        lista = lista.Distinct.ToList
        ' Ports returned for these two device groups are removed by whole-name match, e.g. "COM4",
        ' before any renumbering. The match only works while the list still holds full "COMn"
        ' names.
        Dim USBs() As String = GetUSBT.GetUSBs("TROLL").ToArray
        Dim i As Integer
        For i = 0 To USBs.Length - 1
            lista.Remove(USBs(i))
        Next
        USBs = GetUSBT.GetUSBs("ICI").ToArray
        For i = 0 To USBs.Length - 1
            lista.Remove(USBs(i))
        Next
        ' Zero-padding to three digits makes the string sort numeric. For COM10 and COM9, the
        ' values become "010" and "009", sort as "009", "010", and come back as "9", "10" in the
        ' next loop.
        For i = 1 To lista.Count
            lista(i - 1) = Format(Val(lista(i - 1).Substring(3)), "000")
        Next
        lista.Sort()
        For i = 1 To lista.Count
            lista(i - 1) = Format(Val(lista(i - 1)), "0")
        Next

        DUDCOM.Items.AddRange(lista)

    End Sub
    ''' <summary>
    ''' Sets SP's port name from the stored Comunicazione value, and leaves it unchanged when no
    ''' port can be found.
    ''' </summary>
    Private Sub SetCom()
        'cerca porta com
        Dim porta As String = ""
        ' Comunicazione needs at least three characters here. LoadData replaces an empty value
        ' with "USB". "Internet" matches no case, so porta stays empty and SP is not touched.
        Select Case DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione.Substring(0, 3)
            Case "GSM"
                porta = GetUSBT.GetUSB("TROLL")
            Case "USB"
                porta = GetUSBT.GetUSB("ICI")
            Case "COM"
                ' The stored "COMn" is used only if its number n is among the ports DetectCom
                ' listed, so DetectCom must have run first.
                If DUDCOM.Items.Contains(DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione.Substring(3)) Then
                    porta = DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione
                End If
        End Select
        ' Plain And evaluates both sides. The port is only reassigned when a port was found and it
        ' differs from the current one.
        If porta <> "" And SP.PortName <> porta Then
            Try
                ' SerialPort does not accept a new PortName while open, so the port is closed
                ' first. Any failure is swallowed, and the previous name stays.
                If SP.IsOpen = True Then SP.Close()
                SP.PortName = porta
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reloads the form's texts from the message table while keeping ButtonConnetti's meaning. The
    ''' button's current text is matched against the disconnect and cancel messages before
    ''' LoadMessages replaces the texts. It then gets the same message again in the new text,
    ''' defaulting to the connect message.
    ''' </summary>
    Sub InitMessaggi()
        Dim s As Integer = MSG_CONNETTI
        Select Case ButtonConnetti.Text
            Case QWE(MSG_DISCONNETTI)
                s = MSG_DISCONNETTI
            Case QWE(MSG_ANNULLA)
                s = MSG_ANNULLA
        End Select
        LoadMessages(Me)
        ButtonConnetti.Text = QWE.Item(s)


    End Sub
    ''' <summary>
    ''' Loads row 0 of the master table and maps its fields onto the controls. An empty table makes
    ''' the first row access throw, which FrmInstallazione_Load catches.
    ''' </summary>
    Private Sub LoadData()

        TB1.Text = Form1.DatabaseDataSet.TabInstallazione(0).IDInst

        ' Clearing before Fill prevents stale or duplicated rows when this runs again after
        ' Annulla.
        DatabaseDataSet.TabAnagraficaMaster.Clear()
        Form1.TabAnagraficaMasterTableAdapter.Fill(DatabaseDataSet.TabAnagraficaMaster)
        Dim save As Boolean
        If DatabaseDataSet.TabAnagraficaMaster(0).IP_Address = "" Then
            DatabaseDataSet.TabAnagraficaMaster(0).IP_Address = "0.0.0.0"
            save = True
        End If
        If DatabaseDataSet.TabAnagraficaMaster(0).SubnetMask = "" Then
            DatabaseDataSet.TabAnagraficaMaster(0).SubnetMask = "0.0.0.0"
            save = True
        End If
        If DatabaseDataSet.TabAnagraficaMaster(0).Gateway = "" Then
            DatabaseDataSet.TabAnagraficaMaster(0).Gateway = "0.0.0.0"
            save = True
        End If
        If DatabaseDataSet.TabAnagraficaMaster(0).DNS1 = "" Then
            DatabaseDataSet.TabAnagraficaMaster(0).DNS1 = "0.0.0.0"
            save = True
        End If
        If DatabaseDataSet.TabAnagraficaMaster(0).DNS2 = "" Then
            DatabaseDataSet.TabAnagraficaMaster(0).DNS2 = "0.0.0.0"
            save = True
        End If
        If save Then
            Form1.TabAnagraficaMasterTableAdapter.Update(DatabaseDataSet.TabAnagraficaMaster)
            ' Form1's own copy of the table is refilled, so the main window sees the same
            ' normalised values.
            Form1.TabAnagraficaMasterTableAdapter.Fill(Form1.DatabaseDataSet.TabAnagraficaMaster)
        End If

        ' Maps the stored type code to the list index: 1→0, 2→1, 3→2, 8→3, 11→4. A new
        ' installation with TipoMaster 0 gives -1, which means no selection, and EnableMod then
        ' unlocks DUD1.
        Select Case DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster
            Case 8
                DUD1.SelectedIndex = 3
            Case 11
                DUD1.SelectedIndex = 4
            Case Else
                DUD1.SelectedIndex = DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster - 1
        End Select
        ' TipoMaster 3 is the M701 master, as the first save sets it; the flag is cleared on close.
        M701 = DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3

        Dim B As Byte
        Dim bl As Boolean
        ' Only bit 0 of AbilChiamate drives BL1. Lime means on and DarkGreen means off, the same
        ' convention BL_Click toggles.
        B = DatabaseDataSet.TabAnagraficaMaster(0).AbilChiamate
        If (B And 1) <> 0 Then BL1.BackColor = Color.Lime Else BL1.BackColor = Color.DarkGreen

        If DatabaseDataSet.TabAnagraficaMaster(0).Xml Then BL2.BackColor = Color.Lime Else BL2.BackColor = Color.DarkGreen

        bl = DatabaseDataSet.TabAnagraficaMaster(0).AbilGPRS
        If bl Then
            BL3.BackColor = Color.Lime
        Else
            BL3.BackColor = Color.DarkGreen
        End If

        ' The checks run in order, so only the value "COM" followed by a number reaches the COM
        ' branch. For example, "COM5" selects RB_COM and item "5" if DetectCom found that port,
        ' and otherwise leaves the list blank.
        If DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "Internet" Then
            RB_Internet.Checked = True
        ElseIf DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "GSM" Then
            RB_GSM.Checked = True
        ElseIf DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "USB" Then
            RB_USB.Checked = True
        ElseIf DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione.Contains("COM") Then
            RB_COM.Checked = True
            Dim s As String = DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione.Substring(3)
            If DUDCOM.Items.Contains(s) Then
                DUDCOM.SelectedItem = s
            Else
                DUDCOM.Text = ""
            End If
        ElseIf DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "" Then
            ' An empty value is set to USB only in the in-memory row. The save above has already
            ' run, so it reaches the database only when the record is later saved.
            DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "USB"
            RB_USB.Checked = True
        End If

        ' When COM is not the active type, the first detected port is preselected, so switching to
        ' RB_COM later already has a value.
        If Not RB_COM.Checked AndAlso DUDCOM.Items.Count > 0 AndAlso DUDCOM.Text = "" Then DUDCOM.SelectedItem = DUDCOM.Items(0)

        If Not CosmobileUnlocked Then TextBox2.Text = "" Else TextBox2.Text = KeyCosmobile


        TextBox8.Text = SerialHD


        ' A zero frequency is shown as 120, but like the USB default it is changed only in the
        ' row.
        If DatabaseDataSet.TabAnagraficaMaster(0).FreqConn = 0 Then DatabaseDataSet.TabAnagraficaMaster(0).FreqConn = 120


        ' The LAN, WiFi and WiFi2 flags map to NUDLAN as follows: none→0, LAN→1, LAN+WiFi→2,
        ' WiFi→3, LAN+WiFi2→4. Any other combination leaves NUDLAN at its previous value.
        Dim canALAN As Boolean = DatabaseDataSet.TabAnagraficaMaster(0).LAN
        Dim ableWiFi, ableWiFi2 As Boolean
        ableWiFi = DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi
        ableWiFi2 = DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2

        If Not canALAN AndAlso Not ableWiFi AndAlso Not ableWiFi2 Then
            NUDLAN.Value = 0
        ElseIf canALAN AndAlso Not ableWiFi AndAlso Not ableWiFi2 Then
            NUDLAN.Value = 1
        ElseIf canALAN AndAlso ableWiFi AndAlso Not ableWiFi2 Then
            NUDLAN.Value = 2
        ElseIf Not canALAN AndAlso ableWiFi AndAlso Not ableWiFi2 Then
            NUDLAN.Value = 3
        ElseIf canALAN AndAlso Not ableWiFi AndAlso ableWiFi2 Then
            NUDLAN.Value = 4
        End If

        NumericUpDown3.Value = DatabaseDataSet.TabAnagraficaMaster(0).LAN_TipoPassword
        NumericUpDown4.Value = DatabaseDataSet.TabAnagraficaMaster(0).LAN_TipoProtezione

        Dim i As Integer
        ' Finds the stored APN among the presets and sets the spinner to Maximum minus the preset
        ' index. With nine presets, index 0 gives 9. Maximum equals Operatori.Count, which
        ' FrmInstallazione_Load sets before calling this method.
        For i = 0 To Operatori.Count - 1
            If Operatori(i).APN = DatabaseDataSet.TabAnagraficaMaster(0).APN Then
                NumericUpDown1.Value = NumericUpDown1.Maximum - i
                ' A change of value raises NumericUpDown1_ValueChanged, which overwrites APN, user
                ' name and password in the row with the preset's values.
                Exit Sub
            End If
        Next
        ' No matching preset means a custom APN. If the spinner was not already 0, the handler
        ' clears APN, user and password in the row.
        NumericUpDown1.Value = 0

    End Sub
    ''' <summary>
    ''' Applies the selected APN preset or switches back to custom entry. The value counts down from
    ''' the end of Operatori: value 1 is the last preset, and value Count is the first, which undoes
    ''' the Maximum - i mapping in LoadData.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Dim i As Byte = NumericUpDown1.Value
        If i > 0 Then
            Label18.Text = Operatori(Operatori.Count - i).Nome
            DatabaseDataSet.TabAnagraficaMaster(0).APN = Operatori(Operatori.Count - i).APN
            ' With a preset chosen, the three fields it fills are locked (lavender) so they cannot
            ' diverge from the preset.
            TextBox4.ReadOnly = True
            TextBox4.BackColor = Color.Lavender
            DatabaseDataSet.TabAnagraficaMaster(0).GPRS_UserName = Operatori(Operatori.Count - i).UserName
            TextBox5.ReadOnly = True
            TextBox5.BackColor = Color.Lavender
            DatabaseDataSet.TabAnagraficaMaster(0).GPRS_Password = Operatori(Operatori.Count - i).Password
            TextBox3.ReadOnly = True
            TextBox3.BackColor = Color.Lavender
        Else
            Label18.Text = "..."
            DatabaseDataSet.TabAnagraficaMaster(0).APN = ""
            TextBox4.ReadOnly = False
            TextBox4.BackColor = Color.White
            DatabaseDataSet.TabAnagraficaMaster(0).GPRS_UserName = ""
            TextBox5.ReadOnly = False
            TextBox5.BackColor = Color.White
            DatabaseDataSet.TabAnagraficaMaster(0).GPRS_Password = ""
            TextBox3.ReadOnly = False
            TextBox3.BackColor = Color.White

        End If
        ' Commits the row changes and shows them in the bound boxes.
        TabAnagraficaMasterBindingSource.EndEdit()
        TabAnagraficaMasterBindingSource.ResetBindings(False)
    End Sub
    ''' <summary>
    ''' Switches the form into editing mode. It unlocks fields depending on the master type, the
    ''' user level and the connection state, and disables the actions that must not run during an
    ''' edit.
    ''' </summary>
    Private Sub EnableMod()
        ' The type list can only be chosen while no type is set. Once a record has a type, it
        ' stays locked here.
        If DUD1.SelectedIndex = -1 Then
            LabelBox1.Text = Nothing
            LabelBox1.BackColor = Color.White
            DUD1.Enabled = True
        End If
        DUD2.Enabled = True
        LabelBox2.BackColor = Color.White
        NumericUpDown1.Enabled = True
        Label18.BackColor = Color.White

        If Livello = 1 Then
            TB1.ReadOnly = False
            TB1.BackColor = Color.White
        End If

        ' TB2 becomes editable only while TB1 is empty.
        If TB1.Text = "" Then
            TB2.ReadOnly = False
            TB2.BackColor = Color.White
        End If
        ' SetTextBox unlocks all shared fields first. The later blocks then lock some of them
        ' again, so they must stay after this call.
        SetTextBox(True)
        BL1.Enabled = True
        ' BL2 is offered only for indexes 0 and 2, which are TipoMaster 1 and 3.
        If DUD1.SelectedIndex = 0 OrElse DUD1.SelectedIndex = 2 Then BL2.Enabled = True
        BL3.Enabled = True
        If Not VarGlobal.DCD Then
            If ButtonConnetti.Text <> QWE(MSG_DISCONNETTI) Then
                RB_USB.Enabled = True
                RB_Internet.Enabled = True
                RB_GSM.Enabled = True
                ' In a single-line If, both statements after Then depend on the condition. DUDCOM
                ' is unlocked only when ports exist and RB_COM is checked.
                If DUDCOM.Items.Count > 0 Then RB_COM.Enabled = True : DUDCOM.Enabled = RB_COM.Checked

            End If
        End If
        ButtonModifica.Enabled = False
        ButtonAnnulla.Enabled = True
        ButtonSalva.Enabled = True
        ButtonMaster.Enabled = False
        ButtonConnetti.Enabled = False
        ButtonLeggi.Enabled = False
        ButtonInvia.Enabled = False
        ButtonGestionePassword.Enabled = False

        ' Restores the lock for preset APN fields that SetTextBox(True) has just opened.
        If NumericUpDown1.Value > 0 Then
            TextBox4.ReadOnly = True
            TextBox4.BackColor = Color.Lavender
            TextBox5.ReadOnly = True
            TextBox5.BackColor = Color.Lavender
            TextBox3.ReadOnly = True
            TextBox3.BackColor = Color.Lavender
        End If
        LinkLabel1.Enabled = True
        LinkLabel2.Enabled = True
        NumericUpDown2.Enabled = True
        NumericUpDown2.BackColor = Color.White
        Label21.Visible = False

        ' The LAN/WiFi choice is editable for M701 and for indexes 1, 3 and 4, which are
        ' TipoMaster 2, 8 and 11.
        If VarGlobal.M701 OrElse DUD1.SelectedIndex = 1 OrElse DUD1.SelectedIndex = 3 OrElse DUD1.SelectedIndex = 4 Then
            NUDLAN.Enabled = True
            LabelLAN.BackColor = Color.White
        End If
        ' Index 3, TipoMaster 8, keeps TB16 to TB21 and the BL1 toggle locked even while editing.
        If DUD1.SelectedIndex = 3 Then
            TB16.ReadOnly = True
            TB16.BackColor = Color.Lavender
            BL1.Enabled = False
            TB17.ReadOnly = True
            TB17.BackColor = Color.Lavender
            TB18.ReadOnly = True
            TB18.BackColor = Color.Lavender
            TB19.ReadOnly = True
            TB19.BackColor = Color.Lavender
            TB20.ReadOnly = True
            TB20.BackColor = Color.Lavender
            TB21.ReadOnly = True
            TB21.BackColor = Color.Lavender

        End If

        ' The password type only applies to WPA protection. It matches the rule
        ' NumericUpDown4_ValueChanged applies when the protection changes.
        If Label26.Text.Contains("WPA") Then
            NumericUpDown3.Enabled = True
            Label23.BackColor = Color.White
        End If

        NumericUpDown4.Enabled = True
        Label26.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Switches the form back to locked mode and enables the actions that fit the stored
    ''' communication type and the connection state.
    ''' </summary>
    Private Sub DisableMod()
        DUD1.Enabled = False

        LabelBox1.BackColor = Color.Lavender
        If DUD1.SelectedIndex = -1 Then
            LabelBox1.Text = Nothing
        End If
        DUD2.Enabled = False
        LabelBox2.BackColor = Color.Lavender
        NumericUpDown1.Enabled = False
        Label18.BackColor = Color.Lavender
        TB1.ReadOnly = True
        TB1.BackColor = Color.Lavender
        TB2.ReadOnly = True
        TB2.BackColor = Color.Lavender
        SetTextBox(False)
        BL1.Enabled = False
        BL2.Enabled = False
        BL3.Enabled = False
        RB_USB.Enabled = False
        RB_Internet.Enabled = False
        RB_GSM.Enabled = False
        RB_COM.Enabled = False
        DUDCOM.Enabled = False
        ButtonModifica.Enabled = True
        ButtonAnnulla.Enabled = False
        ButtonSalva.Enabled = False

        ' Tag is reset on every call and set to True below only in the offline case for local
        ' links.
        ButtonInvia.Tag = False

        ' GSM and Internet count as links through an external module. Every other type, such as
        ' USB or COM, is handled in the Case Else branch.
        Dim moduloesterno As Boolean = True
        If DUD1.SelectedIndex <> -1 Then
            Select Case DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione
                Case "GSM"
                    If Not IsOpen("FrmGSM") Then
                        ButtonConnetti.Enabled = (TextBox1.Text <> "")
                    End If
                Case "Internet"
                    If ButtonConnetti.Text = QWE(MSG_DISCONNETTI) OrElse (TextBox2.Text <> "" AndAlso TB2.Text <> "" AndAlso (TB1.Text <> "" OrElse Livello > 1)) Then
                        ButtonConnetti.Enabled = (TextBox1.Text <> "")
                    End If
                Case Else
                    moduloesterno = False
                    ButtonMaster.Enabled = True
                    ButtonLeggi.Enabled = True
                    ' When online or under DCD, sending and password management need a known
                    ' master serial number and a verified password. When offline, sending stays
                    ' available and is marked by Tag.
                    If Internet.InternetConnected OrElse VarGlobal.DCD Then
                        ButtonInvia.Enabled = (MATRICOLA_MASTER <> "" AndAlso PasswordOk)
                        ButtonGestionePassword.Enabled = (MATRICOLA_MASTER <> "" AndAlso PasswordOk)
                    Else
                        ButtonInvia.Enabled = True
                        ButtonInvia.Tag = True
                    End If
            End Select

            ' For external modules, level-1 users can always connect and open the master, but send
            ' and read only once the connect button no longer shows the connect message. Other
            ' users get these actions only after that point.
            If moduloesterno Then
                If Livello = 1 Then
                    ButtonConnetti.Enabled = True
                    ButtonMaster.Enabled = True
                    ButtonInvia.Enabled = (ButtonConnetti.Text <> QWE(MSG_CONNETTI))
                    ButtonLeggi.Enabled = ButtonInvia.Enabled
                ElseIf ButtonConnetti.Text <> QWE(MSG_CONNETTI) Then
                    ButtonConnetti.Enabled = True
                    ButtonMaster.Enabled = (TextBox1.Text <> "")
                    ButtonLeggi.Enabled = (TextBox1.Text <> "")
                End If
            End If
        End If
        LinkLabel1.Enabled = False
        LinkLabel2.Enabled = False
        NumericUpDown2.Enabled = False
        NumericUpDown2.BackColor = Color.Lavender
        ' When locked, Label21 shows the spinner's value in its place, but only if the spinner
        ' itself is visible.
        If NumericUpDown2.Visible Then Label21.Visible = True

        NUDLAN.Enabled = False
        LabelLAN.BackColor = Color.Lavender
        NumericUpDown3.Enabled = False
        Label23.BackColor = Color.Lavender
        NumericUpDown4.Enabled = False
        Label26.BackColor = Color.Lavender
    End Sub
    ''' <summary>
    ''' Locks or unlocks the shared text fields as a group. Lavender marks read-only and white marks
    ''' editable. The parameter Val hides VB's Val function inside this method.
    ''' </summary>
    Private Sub SetTextBox(ByVal Val As Boolean)
        Dim cole As Color
        If Val Then cole = Color.White Else cole = Color.Lavender
        TB4.ReadOnly = Not Val : TB4.BackColor = cole
        TB7.ReadOnly = Not Val : TB7.BackColor = cole
        TB8.ReadOnly = Not Val : TB8.BackColor = cole
        TB9.ReadOnly = Not Val : TB9.BackColor = cole
        TB10.ReadOnly = Not Val : TB10.BackColor = cole
        TB12.ReadOnly = Not Val : TB12.BackColor = cole
        TB14.ReadOnly = Not Val : TB14.BackColor = cole
        TB16.ReadOnly = Not Val : TB16.BackColor = cole
        TB17.ReadOnly = Not Val : TB17.BackColor = cole
        TB18.ReadOnly = Not Val : TB18.BackColor = cole
        TB19.ReadOnly = Not Val : TB19.BackColor = cole
        TB20.ReadOnly = Not Val : TB20.BackColor = cole
        TB21.ReadOnly = Not Val : TB21.BackColor = cole
        TB_Data.ReadOnly = Not Val : TB_Data.BackColor = cole
        TextBox1.ReadOnly = Not Val : TextBox1.BackColor = cole
        TextBox4.ReadOnly = Not Val : TextBox4.BackColor = cole
        TextBox5.ReadOnly = Not Val : TextBox5.BackColor = cole
        TextBox3.ReadOnly = Not Val : TextBox3.BackColor = cole
        TextBox6.ReadOnly = Not Val : TextBox6.BackColor = cole
        TextBox7.ReadOnly = Not Val : TextBox7.BackColor = cole
        TextBox10.ReadOnly = Not Val : TextBox10.BackColor = cole
        TextBox9.ReadOnly = Not Val : TextBox9.BackColor = cole
        ' Focus moves to L1 so that no text box keeps the caret after its lock state changes.
        L1.Focus()
    End Sub
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_COM.CheckedChanged
        ' Reacts only while RB_COM is enabled. During LoadData the radios are disabled, so loading
        ' a COM record does not unlock the port list.
        If RB_COM.Enabled Then
            DUDCOM.Enabled = RB_COM.Checked
            If DUDCOM.Text = "" AndAlso DUDCOM.Items.Count > 0 Then DUDCOM.SelectedItem = DUDCOM.Items(0)
        End If
    End Sub
    Private Sub DUD1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD1.TextChanged
        LabelBox1.Text = DUD1.Text
        ' VarGlobal.TypeMaster holds the trimmed display text of the selected type.
        VarGlobal.TypeMaster = DUD1.Text.Trim
    End Sub
    Private Sub LabelBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBox2.Click
        DUD2.Focus()
    End Sub
    Private Sub DUD2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD2.TextChanged
        LabelBox2.Text = DUD2.Text
    End Sub

    Private Sub BL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BL1.Click, BL2.Click, BL3.Click
        ' sender is used late-bound. Any colour other than DarkGreen becomes DarkGreen, so a
        ' toggle that starts in another colour switches off on its first click.
        Select Case CType(sender.backcolor, Color)
            Case Color.DarkGreen
                sender.backcolor = Color.Lime
            Case Else
                sender.backcolor = Color.DarkGreen
        End Select
    End Sub
    Private Sub TBRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB2.Click, TB_Data.Click
        ' A red field goes back to white when clicked. TB2 and TB_Data are also handled by
        ' TB_Click, and both handlers run.
        If CType(sender.backcolor, Color) = Color.Red Then
            sender.backcolor = Color.White
        End If
    End Sub


    Private Sub DUD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD1.Click
        LabelBox1.BackColor = Color.White
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Fills the URL field with a fixed default address, then commits and redisplays the row
        ' like NumericUpDown1_ValueChanged does.
        DatabaseDataSet.TabAnagraficaMaster(0).IP_URL = "www.vendor.example"
        TabAnagraficaMasterBindingSource.EndEdit()
        TabAnagraficaMasterBindingSource.ResetBindings(False)

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Sets the port field to a fixed default value, committed the same way.
        DatabaseDataSet.TabAnagraficaMaster(0).NumPorta = "10051"
        TabAnagraficaMasterBindingSource.EndEdit()
        TabAnagraficaMasterBindingSource.ResetBindings(False)
    End Sub


    Private Sub ButtonModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonModifica.Click
        EnableMod()
    End Sub

    Private Sub ButtonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnulla.Click
        ' A TipoMaster of 0 in Form1's copy means the record was never saved with a type, so there
        ' is nothing to revert to and the form closes.
        If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 0 Then
            Me.Close()
        Else
            ' DisableMod runs first, so the radios are disabled before LoadData checks them and
            ' RadioButton_CheckedChanged ignores the change.
            DisableMod()
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Accepts a leading "+" or digit followed only by digits 0–9 (ASCII 48 to 57). "+39123" passes
    ''' and "39 12" fails. TB14 must not be empty, and "+" alone passes because the loop never runs.
    ''' </summary>
    Private Function CheckNumGSM() As Boolean
        If TB14.Text(0) <> "+" Then
            If Asc(TB14.Text(0)) < 48 OrElse Asc(TB14.Text(0)) > 57 Then
                Return False
            End If
        End If
        Dim i As Integer
        For i = 1 To TB14.Text.Length - 1
            If Asc(TB14.Text(i)) < 48 OrElse Asc(TB14.Text(i)) > 57 Then Return False
        Next
        Return True

    End Function

    Private Sub TB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB14.Click, TB2.Click, TB_Data.Click, TextBox4.Click, TextBox6.Click, TextBox7.Click
        ' Only editable fields lose a highlight on click. Read-only fields keep their lavender
        ' colour.
        If Not sender.readonly Then sender.backcolor = Color.White
    End Sub

    ''' <summary>
    ''' The record opens locked; a new installation (TipoMaster 0) opens ready for editing. If the
    ''' record cannot be loaded, TimerErr reports it and closes the form once it is shown.
    ''' </summary>
    Private Sub FrmInstallazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The port list must exist before LoadData selects the stored COM number.
        DetectCom()
        ' Index order is TipoMaster 1, 2, 3, 8, 11 (see LoadData); the names are those of Form1's list.
        DUD1.Items.AddRange(New Object() {"BRIRIZO", QWE(4), "JALNELOR", QWE(551), "HWETERM"})
        InitMessaggi()
        ' Must be set before LoadData, whose APN lookup computes spinner values from Maximum.
        NumericUpDown1.Maximum = Operatori.Count
        Try
            LoadData()
        Catch
            PanelButtons.Enabled = False
            TimerErr.Start()
            Exit Sub
        End Try
        ' A record without a type opens for editing. Any other record opens locked.
        If DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 0 Then EnableMod() Else DisableMod()
        TimerBusy.Start()
    End Sub

    ''' <summary>
    ''' 0 is the 3G modem, 1 to 4 the LAN/WiFi module (see LoadData); their panels share one place.
    ''' </summary>
    Private Sub NUDLAN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDLAN.ValueChanged
        ' The value indexes the five labels directly. For example, 2 shows "LAN-WiFi" and reveals
        ' PanelWiFi.
        LabelLAN.Text = New String() {"Mod.3G", "LAN", "LAN-WiFi", "WiFi", "LAN(2)"}(CInt(NUDLAN.Value))
        PanelModem.Visible = (NUDLAN.Value = 0)
        PanelWiFi.Visible = Not PanelModem.Visible
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Label21 mirrors the value so DisableMod can show it in place of the locked spinner.
        Label21.Text = CStr(NumericUpDown2.Value)
    End Sub

    ''' <summary>
    ''' The WPA password types, 0 to Maximum (0 is the designer's).
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' The value is used as an index, so 0 shows "WPA-TKIP" and 1 shows "WPA-AES".
        Label23.Text = New String() {"WPA-TKIP", "WPA-AES"}(CInt(NumericUpDown3.Value))
    End Sub

    ''' <summary>
    ''' The WiFi protection types, 0 to Maximum (0 is the designer's). While editing, the password
    ''' type opens for the WPA ones and closes for the others, as EnableMod decides.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        Label26.Text = New String() {"none", "WEP-64", "WEP-128", "WPA-PSK", "WPA2-PSK", "WPA/WPA2-PSK", "WPA3-SAE", "WPA2-PSK/WPA3-SAE", "WPA-Enterprise", "WPA2-Enterprise", "WPA3-Enterprise"}(CInt(NumericUpDown4.Value))
        ' In a single-line If, both statements depend on the condition, so nothing changes while
        ' locked. For example, "WEP-64" disables the password type, while "WPA3-SAE" enables it.
        If NumericUpDown4.Enabled Then NumericUpDown3.Enabled = Label26.Text.Contains("WPA") : Label23.BackColor = If(NumericUpDown3.Enabled, Color.White, Color.Lavender)
    End Sub

    ''' <summary>
    ''' Mobile-operator presets for NumericUpDown1: the Italian operators with their public APN,
    ''' none of which asks for a user or a password.
    ''' </summary>
    Private Operatori As New List(Of TipoOperatore) From {
        New TipoOperatore With {.Nome = "TIM", .APN = "ibox.tim.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "Vodafone", .APN = "web.omnitel.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "WindTre", .APN = "internet.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "Iliad", .APN = "iliad", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "PosteMobile", .APN = "wap.postemobile.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "CoopVoce", .APN = "web.coopvoce.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "Fastweb", .APN = "apn.fastweb.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "Kena Mobile", .APN = "web.kenamobile.it", .UserName = "", .Password = ""},
        New TipoOperatore With {.Nome = "ho. Mobile", .APN = "web.ho-mobile.it", .UserName = "", .Password = ""}}

    ''' <summary>
    ''' Shows or clears the link state of the installation in the main window: the Internet menu and
    ''' the status text.
    ''' </summary>
    Private Sub SetConnection(ByVal Connected As Boolean)
        ' Only the main window's menu and status text change. SP and this form's buttons are left
        ' as they are.
        Form1.mnuInternet.Visible = Connected
        If Connected Then Form1.StatusLabel.Text = QWE(618) Else Form1.StatusLabel.Text = ""
    End Sub
End Class
