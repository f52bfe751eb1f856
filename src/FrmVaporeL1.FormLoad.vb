' Builds and fills the form's parameter screen when it loads. Four tab controls are scanned to set
' the bounds MaxB and MaxP, and Cfg.MatPar is sized from them and then given initial values.
' Unless CONN_DIR is set, the values are loaded from the database. They are then pushed to the
' controls, and pages and fields are hidden according to CONN_DIR and IndV_L2. Order matters:
' sizing must finish before ReDim, and values must reach the controls before the TextChanged
' handlers are hooked. Those handlers copy the names typed in rows 23 and 24 into the labels of
' rows 21 and 27.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MatPar is indexed as (group, parameter) and is redimensioned on every load to (MaxB, MaxP).
    ''' </summary>
    Public Cfg As TipoCfgVapore
    Public DS_RowV As New DatabaseDataSet.TabVaporeDataTable
    ''' <summary>
    ''' One entry per group index from 0 to MaxB, allocated on load; the lists themselves are not
    ''' created here.
    ''' </summary>
    Private RX() As List(Of Byte)
    ''' <summary>
    ''' MaxB and MaxP are read only after the four GetDimMatPar calls, which size the parameter
    ''' matrix and RX.
    ''' </summary>
    Friend MaxB As Byte
    Friend MaxP As Byte

    Public Overridable Sub FrmVaporeL1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        SetDoubleBuffered(Me)
        ' From here on, any runtime error jumps to the Err label, which reports it and closes the
        ' form.
        On Error GoTo Err
        ResizeForm(Me, 1178, 700, True)

        Dim response = Load_DataID_Table("8")
        ' A response of 1 gets a fixed message, and any larger value shows the current error
        ' description.
        If response = 1 Then
            MsgBox(QWE(615), MsgBoxStyle.Critical)
        ElseIf response > 1 Then
            MsgBox(Err.Description, MsgBoxStyle.Critical, QWE(614))
        End If

        FrmInstallazione.PanelButtons.Enabled = False
        PanelButton.Visible = False
        If CONN_DIR = True Then
            ButtonOF.Visible = False
            ButtonSF.Visible = False
        Else
            ' Tipo 10 rows with an empty SMS get "0", and the table is written back only if at
            ' least one row changed.
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
            Dim bModificato As Boolean = False
            For i = 1 To Form1.DatabaseDataSet.TabSlave.Rows.Count
                If Form1.DatabaseDataSet.TabSlave(i - 1).Tipo = 10 AndAlso Form1.DatabaseDataSet.TabSlave(i - 1).SMS = "" Then
                    Form1.DatabaseDataSet.TabSlave(i - 1).SMS = "0"
                    bModificato = True
                End If
            Next
            If bModificato Then
                Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabSlave)
            End If
        End If

        ' The LAN control is added even when TP_LAN is removed a few lines below.
        Dim UcLan = New UserControl_LAN()
        TP_LAN.Controls.Add(UcLan)
        CentraCtrl(UcLan)
        UcLan.LoadLAN()

        L_IB1.Text = IndV_L1
        L_IB2.Text = IndV_L2

        DUD_MODBUS.SelectedIndex = 0

        ' The index grid and LAN pages stay only when not in direct connection and IndV_L2 is 0.
        If CONN_DIR = False AndAlso IndV_L2 = 0 Then
            RefreshDGV()
            DGV_Ind.ClearSelection()
        Else
            TabControl1.TabPages.Remove(TP_Ind)
            TabControl1.TabPages.Remove(TP_LAN)
            TabControl1.SelectedTab.Show()    ' under Mono the page taking TP_Ind's place stays hidden until shown
            CheckButton()    ' and raises no Selecting, so its buttons are set here
        End If

        ' Only DomainUpDowns that are direct children of group boxes on TP_Stato_Out start at
        ' index 1.
        For Each ctrl As Control In TP_Stato_Out.Controls
            If TypeOf ctrl Is GroupBox Then
                For Each ctrlS As Control In ctrl.Controls
                    If TypeOf ctrlS Is DomainUpDown Then
                        DirectCast(ctrlS, DomainUpDown).SelectedIndex = 1
                    End If
                Next
            End If
        Next

        GetDimMatPar(TabControl3)
        GetDimMatPar(TabControl4)
        GetDimMatPar(TabControl5)
        GetDimMatPar(TabControl7)

        ' VB bounds are inclusive, so MaxB 30 and MaxP 60 give 31 by 61 elements; the next writes
        ' need MaxB >= 2 and MaxP >= 29.
        ReDim Cfg.MatPar(MaxB, MaxP)

        ReDim RX(MaxB)

        SetInitPar(TabControl3)
        SetInitPar(TabControl4)
        SetInitPar(TabControl5)
        SetInitPar(TabControl7)

        ' Builds a string of 168 "0" characters by replacing the spaces from Space(168).
        Cfg.MatPar(2, 29).Value = Space(168).Replace(" ", "0")
        DrawPanels()

        ' In direct connection nothing is read from the database, and the controls show only the
        ' SetInitPar and line-86 defaults.
        If CONN_DIR = False Then
            'Carica modifiche X com start-stop
            Form1.TabVaporeTableAdapter.GetDataSlave(DS_RowV, IndV_L1, IndV_L2)
            LoadCfgFrom("DB")
        End If
        SetEnabParByLevel(TabControl3)
        SetEnabParByLevel(TabControl4)
        SetEnabParByLevel(TabControl5)
        SetEnabParByLevel(TabControl7)

        SendCfgTo("FORM")

        ' Runs after SendCfgTo, so the controls already hold the loaded values when these steps
        ' read them.
        SetEnabParByValue()
        SetTextInOut()
        DisableConf()

        ' With IndV_L2 above 0, five label and numeric pairs and the photo status page are hidden.
        ' Otherwise the photo table is filled, but only outside direct connection.
        If IndV_L2 > 0 Then

            Label631.Visible = False
            NumericUpDownT7.Visible = False

            Label632.Visible = False
            NumericUpDownT8.Visible = False

            Label634.Visible = False
            NumericUpDownT10.Visible = False

            Label640.Visible = False
            NumericUpDownT16.Visible = False

            Label638.Visible = False
            NumericUpDownT14.Visible = False

            TabControl5.TabPages.Remove(TP_Stato_Foto)
        Else
            If CONN_DIR = False Then Form1.TabVaporeFotoTableAdapter.FillOrd(DatabaseDataSet.TabVaporeFoto, IndV_L1, IndV_L2)
        End If

        DUD_0.SelectedIndex = 1
        DUD_1.SelectedIndex = 1
        DUD_2.SelectedIndex = 1
        DUD_3.SelectedIndex = 1
        DUD_4.SelectedIndex = 1
        DUD_7.SelectedIndex = 1
        DUD_8.SelectedIndex = 1
        DUD_9.SelectedIndex = 1
        DUD_10.SelectedIndex = 1
        DUD_11.SelectedIndex = 1
        DUD_12.SelectedIndex = 1

        ComboBox1.SelectedIndex = 0
        InitMessaggi()
        HideCursor(TabControl1)

        ' In direct connection, ButtonL's click handler is called directly, with Nothing as event
        ' args.
        If CONN_DIR = True Then ButtonL_Click(ButtonL, Nothing)
        SetECxInputlabel()
        RemoveDisableCtrl()
        Exit Sub

Err:
        ' Errors whose source starts with "SQL Server" go to ErrorDB, others to a message box;
        ' both paths close the form.
        If Err.Source.StartsWith("SQL Server") Then
            ErrorDB("")
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stacks the extra labels for each input onto one reference label's position and gives them
    ''' all a sunken 3D border.
    ''' </summary>
    Private Sub SetECxInputlabel()
        'LabelT385 = in1
        LabelT386.Location = LabelT385.Location
        LabelT387.Location = LabelT385.Location
        LabelT494.Location = LabelT385.Location
        LabelT591.Location = LabelT385.Location
        LabelT592.Location = LabelT385.Location
        LabelT611.Location = LabelT385.Location
        LabelT386.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT387.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT494.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT591.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT592.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT611.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in3
        LabelT593.Location = LabelT389.Location
        LabelT594.Location = LabelT389.Location
        LabelT593.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT594.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in4
        LabelT595.Location = LabelT388.Location
        LabelT596.Location = LabelT388.Location
        LabelT595.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT596.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in5
        LabelT597.Location = LabelT392.Location
        LabelT598.Location = LabelT392.Location
        LabelT612.Location = LabelT392.Location
        LabelT597.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT598.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT612.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in6
        LabelT599.Location = LabelT391.Location
        LabelT600.Location = LabelT391.Location
        LabelT613.Location = LabelT391.Location
        LabelT599.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT600.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT613.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in7
        LabelT496.Location = LabelT390.Location
        LabelT601.Location = LabelT390.Location
        LabelT602.Location = LabelT390.Location
        LabelT496.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT601.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT602.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in8
        LabelT603.Location = LabelT589.Location
        LabelT604.Location = LabelT589.Location
        LabelT603.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT604.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'in9
        LabelT605.Location = LabelT590.Location
        LabelT606.Location = LabelT590.Location
        LabelT605.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT606.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        'live_out3
        LabelT607.Location = LabelT496.Location
        LabelT608.Location = LabelT496.Location
        LabelT607.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        LabelT608.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
    End Sub

    ''' <summary>
    ''' TP_Test being present in TabControl1 is the only test for removing it and the three
    ''' TabControl5 pages.
    ''' </summary>
    Private Sub RemoveDisableCtrl()
        'RIMUOVO LE TABPAGE DEL SOTTO-MENU DISABILITATO IN TABCONTROL1
        If TabControl1.TabPages.Contains(TP_Test) Then
            TabControl1.TabPages.Remove(TP_Test)
            TabControl5.TabPages.Remove(TP_Stato_In_Old)
            TabControl5.TabPages.Remove(TP_Stato_Out_Old)
            TabControl5.TabPages.Remove(TP_DataLogger)
        End If
    End Sub

    ''' <summary>
    ''' For parameters 1 to MaxP, each row 23 or row 24 element with an NUDT gets a TextChanged
    ''' handler and one immediate call, so labels are correct before any edit. Any exception skips
    ''' that parameter silently.
    ''' </summary>
    Private Sub SetTextInOut()
        For j = 1 To MaxP
            Try
                If Cfg.MatPar(23, j).NUDT IsNot Nothing Then
                    AddHandler Cfg.MatPar(23, j).NUDT.TextChanged, AddressOf UpdateTextIn
                    UpdateTextIn(Cfg.MatPar(23, j).NUDT, Nothing)
                End If
                If Cfg.MatPar(24, j).NUDT IsNot Nothing Then
                    AddHandler Cfg.MatPar(24, j).NUDT.TextChanged, AddressOf UpdateTextOut
                    UpdateTextOut(Cfg.MatPar(24, j).NUDT, Nothing)
                End If
            Catch : End Try
        Next
    End Sub

    ''' <summary>
    ''' The parameter number is the second dot-separated field of the sender's tooltip. For example,
    ''' a tooltip ending ".49" gives NPar 49, mapped to NparIN 46. Parameters 46 to 48 are ignored
    ''' here. Parameters 49 to 51 update row 21 at 46 to 48, and only when CheckRevFw passes for
    ''' "0.0.26".
    ''' </summary>
    Private Sub UpdateTextIn(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim NPar As Byte = CByte(Split(ToolTipPar.GetToolTip(sender), ".")(1))
            Dim NparIN As Byte = NPar
            If NPar = 46 Or NPar = 47 Or NPar = 48 Then Exit Sub 'rpm,imp1/2
            If NPar = 49 Or NPar = 50 Or NPar = 51 Then
                NparIN = NPar - 3
                If CheckRevFw(Cfg.RevFW, "0.0.26") = False Then Exit Sub
            End If
            If Cfg.MatPar(21, NparIN).listLbl Is Nothing Then Exit Sub
            For i = 1 To Cfg.MatPar(21, NparIN).listLbl.Count
                If Cfg.MatPar(21, NparIN).listLbl(i - 1) IsNot Nothing Then
                    ' The prefix comes from row 23 at NPar, not NparIN. If that label reads "In"
                    ' and the sender text is "Pump", each label reads "In: Pump".
                    Cfg.MatPar(21, NparIN).listLbl(i - 1).Text = Cfg.MatPar(23, NPar).listLbl(0).Text & ": " & sender.text
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Works like UpdateTextIn with no remapping: row 27 labels get row 24's first label text, ": "
    ''' and the sender text.
    ''' </summary>
    Private Sub UpdateTextOut(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim NPar As Byte = CByte(Split(ToolTipPar.GetToolTip(sender), ".")(1))
            If Cfg.MatPar(27, NPar).listLbl Is Nothing Then Exit Sub
            For i = 1 To Cfg.MatPar(27, NPar).listLbl.Count
                If Cfg.MatPar(27, NPar).listLbl(i - 1) IsNot Nothing Then
                    Cfg.MatPar(27, NPar).listLbl(i - 1).Text = Cfg.MatPar(24, NPar).listLbl(0).Text & ": " & sender.text
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' In direct connection the title has no installation details and the method returns early.
    ''' Otherwise the title depends on IndV_L2, and row 0 of TabInstallazione and
    ''' TabAnagraficaMaster must exist.
    ''' </summary>
    Public Overridable Sub SetTitles()
        If CONN_DIR = True Then
            Me.Text = QWE(552)
            SetLabelUser()
            Exit Sub
        End If
        If IndV_L2 = 0 Then
            Me.Text = QWE(555)
            SetLabelUser()
        Else
            Me.Text = QWE(553) & IndV_L2
        End If
        Me.Text = Me.Text & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & ")"
        ' The padding is TabControl1.Left / 4 spaces with banker's rounding: Left 100 gives 25,
        ' and Left 10 gives 2.
        LabelStatusID.Text = Space(CInt(Math.Round(TabControl1.Left / 4))) + QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDInst & "   -   " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster & "   -   " & QWE(20) & ": " & Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).Descrizione
    End Sub

End Class
