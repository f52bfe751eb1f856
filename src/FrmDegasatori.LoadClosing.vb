' Sets up and tears down a configuration window for one device. On load it sizes the window,
' checks a data table, builds a parameter matrix from four tab controls and fills the controls
' from a stored configuration. It then takes one of two paths: a direct path, also forced when
' offline, or a path that reads slave rows from the database. Closing is blocked during a firmware
' transfer or while NoClose is set. On close, the shared flag CONN_DIR decides which controls on
' other forms are re-enabled, and the port SP is closed.
Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    Private Sub FrmDegasatori_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Functions.ResizeForm(Me, 920, 664, True)

        Dim RetS As Integer
        RetS = Functions.Load_DataID_Table("12")
        ' A result of 0 lets loading go on, while 1 and values above 1 each show their own error
        ' and close the form.
        If RetS = 1 Then
            MsgBox(QWE(615), MsgBoxStyle.Critical, QWE(613))
            Me.Close()
            Exit Sub
        ElseIf RetS > 1 Then
            MsgBox(QWE(614), MsgBoxStyle.Critical, QWE(613))
            Me.Close()
            Exit Sub
        End If


        GetDimMatPar(TabControl_SER)
        GetDimMatPar(TabControl_GEN)
        GetDimMatPar(TabControl_OPE)
        GetDimMatPar(TabControl_INF)

        ' This comes after the four GetDimMatPar passes and before SetInitPar, so the arrays exist
        ' when initial values are written into them.
        ReDim Cfg.MatPar(MaxB, MaxP)
        ReDim RX(MaxB)

        SetInitPar(TabControl_SER)
        SetInitPar(TabControl_GEN)
        SetInitPar(TabControl_OPE)
        SetInitPar(TabControl_INF)

        Me.DomainUpDown1.SelectedIndex = 1
        Me.DomainUpDown2.SelectedIndex = 1
        Me.DomainUpDown3.SelectedIndex = 1
        Me.DomainUpDown4.SelectedIndex = 1
        Me.DomainUpDown5.SelectedIndex = 1
        Me.DomainUpDown6.SelectedIndex = 1

        ' Setting CONN_DIR here sends the branch further down through the direct path.
        If offline = True Then
            InsertRowConf()
            LoadCfgFrom("DB")
            SendCfgTo("FORM")
            CONN_DIR = True

        End If

        InitMessaggi()

        Me.TabControl1.TabPages.Remove(Tab_Firmware)
        Me.TabControl_GEN.TabPages.Remove(TabPage_Porte)
        Me.TabControl_INF.TabPages.Remove(TabPage_StoricoAllarmi)

        SetLivel()
        DisableConf()

        L_IB1.Visible = True
        L_IB2.Visible = True

        Me.BFstart.Enabled = False
        Me.BFstop.Enabled = False

        If CONN_DIR = False Then
            Try
                Form1.TabDegasatoreTableAdapter.GetDataSlave(DS_RowD, IndV_L1, IndV_L2)
                LoadCfgFrom("DB")
                SendCfgTo("FORM")
            Catch
                ' SQL Server errors go to ErrorDB, and any other error shows its description.
                If Err.Source.StartsWith("SQL Server") Then
                    ErrorDB("")
                Else
                    MsgBox(Err.Description, MsgBoxStyle.Critical)
                End If

                Me.Close()
            End Try
        Else

            Cfg.IndSlave1 = IndV_L1
            Cfg.IndSlave2 = IndV_L2

            Me.ButtonOF.Visible = False
            Me.ButtonSF.Visible = False

            LabelFWN.AccessibleDescription = FileFWFound(REVFW_769)
            If LabelFWN.AccessibleDescription <> "" Then LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)
            ' A live reading is only requested when the form is not offline.
            If offline = False Then ButtonL_Click(Nothing, Nothing)
        End If

        Me.CheckButton()
    End Sub
    Private Sub FrmDegasatori_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Tx_Fw_InProgress = True Then
            e.Cancel = True
        ElseIf NoClose = True Then
            e.Cancel = True
        End If

    End Sub

    Private Sub FrmDegasatori_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Re-enables whichever controls match the path taken at load, and resets CONN_DIR or
        ' IndV_L2 for the next opening.
        If CONN_DIR Then
            Form1.mnuComDir.Enabled = True
            Form1.DGV.Enabled = True
            FrmInstallazione.PanelButtons.Enabled = True
            CONN_DIR = False
        Else
            FrmVaporeL1.TabControl1.Enabled = True
            IndV_L2 = 0
        End If

        If SP.IsOpen Then SP.Close()

    End Sub
End Class
