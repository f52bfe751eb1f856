''' <summary>
''' Window of a plant-management unit (slave type 10, firmware FW0769A): the unit at bus address
''' IndV_L2 of the steam master, or the board itself on a direct connection (CONN_DIR).
''' AccessibleName carries the unit's subtype as the master reports it (TabSlave.SMS).
''' The unit's identity comes from cmd 10 and its parameter blocks 1..20 from cmd 69; they are kept
''' in its TabVaporeGestioneImpianto row, one block per column P01..P20 holding the block's bytes
''' separated by ";".
''' </summary>
Public Class FrmVaporeGestioneImpianto

    Private Const MaxB As Byte = 20

    Structure TipoCfgVaporeGI
        Dim IndSlave1 As Short
        Dim IndSlave2 As Short
        Dim Matricola As String
        Dim ContatoreConfig As Long
        Dim RevFW As String
        Dim Locazione As String
        Dim Blocchi() As String
    End Structure

    Public Cfg As TipoCfgVaporeGI
    Public DS_Row As New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
    Private Lettura As Boolean

    Private Sub FrmVaporeGestioneImpianto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me)
        Cfg.IndSlave1 = IndV_L1
        Cfg.IndSlave2 = IndV_L2
        ReDim Cfg.Blocchi(MaxB)
        Me.Text = QWE(623) & "  -  " & Cfg.IndSlave2 & "  (" & Me.AccessibleName & ")"

        If CONN_DIR Then
            ShowCfg()
            ButtonL_Click(Nothing, Nothing)
        Else
            Try
                Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave1, Cfg.IndSlave2)
                If DS_Row.Count > 0 Then
                    Cfg.Matricola = DS_Row(0)("Matricola").ToString
                    Cfg.ContatoreConfig = Val(DS_Row(0)("ContatoreConfig").ToString)
                    Cfg.RevFW = DS_Row(0)("RevFW").ToString
                    Cfg.Locazione = DS_Row(0)("Locazione").ToString
                    For B As Integer = 1 To MaxB
                        Cfg.Blocchi(B) = DS_Row(0)("P" & Format(B, "00")).ToString
                    Next
                End If
            Catch
                ErrorDB("")
            End Try
            ShowCfg()
        End If
    End Sub

    ''' <summary>
    ''' Reads the unit and stores it in its TabVaporeGestioneImpianto row. True when both worked.
    ''' </summary>
    Public Function ReadDB() As Boolean
        If Not ReadUnit() Then Return False
        ShowCfg()
        Return SaveDB()
    End Function

    Private Function ReadUnit() As Boolean
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)
        DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(0)
        If Not SendCommand(0, 10, False, False) OrElse DatiRX.Count = 0 Then Return False
        Dim x() As Byte = CType(DatiRX(0), Byte())
        If x.Length < 37 Then ReDim Preserve x(36)
        Cfg.Matricola = VettByte_to_String(x, 10, 7)
        Cfg.ContatoreConfig = x(34) + x(35) * 256
        Cfg.RevFW = FW_to_string(x(17), x(18))
        Cfg.Locazione = VettByte_to_String(x, 19, 15)

        ' Bits 0..19 of the mask ask for blocks 1..20.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)
        DatiTX.Add(Cfg.IndSlave2)
        DatiTX.AddRange(BitConverter.GetBytes(CULng(2 ^ MaxB - 1)))
        If Not SendCommand(0, 69, True, False) Then Return False
        ' Byte 10 of each reply frame is the block index and its data starts at byte 11.
        For Each R As Byte() In DatiRX
            If R.Length <= 11 OrElse R(10) < 1 OrElse R(10) > MaxB Then Continue For
            Cfg.Blocchi(R(10)) = String.Join(";", R.Skip(11).Select(Function(b) b.ToString).ToArray)
        Next
        Return True
    End Function

    Private Function SaveDB() As Boolean
        Try
            Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(DS_Row, Cfg.IndSlave1, Cfg.IndSlave2)
            DS_Row(0).Matricola = Cfg.Matricola
            DS_Row(0).ContatoreConfig = Cfg.ContatoreConfig
            DS_Row(0).RevFW = Cfg.RevFW
            DS_Row(0).Locazione = Cfg.Locazione
            For B As Integer = 1 To MaxB
                If Cfg.Blocchi(B) IsNot Nothing Then DS_Row(0)("P" & Format(B, "00")) = Cfg.Blocchi(B)
            Next
            Form1.TabVaporeGestioneImpiantoTableAdapter.Update(DS_Row)
            Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
            Functions.UpdateTabSlave(DS_Row(0), 10)
            Return True
        Catch
            Functions.ErrorDB("")
            Return False
        End Try
    End Function

    Private Sub ShowCfg()
        L_IB1.Text = CStr(Cfg.IndSlave1)
        L_IB2.Text = CStr(Cfg.IndSlave2)
        L_MB.Text = Cfg.Matricola
        L_FWB.Text = Cfg.RevFW
        L_LOC.Text = Cfg.Locazione
        DGV.Rows.Clear()
        For B As Integer = 1 To MaxB
            DGV.Rows.Add(Format(B, "00"), Cfg.Blocchi(B))
        Next
    End Sub

    ''' <summary>
    ''' Reads the unit; away from a direct connection the result is also stored in the database.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        If MATRICOLA_MASTER = Nothing Then Exit Sub
        Lettura = True
        NoClose = True
        ButtonL.Enabled = False
        CursorON(True, QWE(29))
        If ReadUnit() Then
            ShowCfg()
            CursorOFF(True, True)
            If Not CONN_DIR Then SaveDB()
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))
        End If
        ButtonL.Enabled = True
        NoClose = False
        Lettura = False
    End Sub

    Private Sub FrmVaporeGestioneImpianto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Lettura Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' After a direct connection the main window's menus and grid come back, CONN_DIR is cleared,
    ''' the adapter watch stops and the port is closed; otherwise the steam master's tabs are
    ''' enabled again and IndV_L2 is cleared.
    ''' </summary>
    Private Sub FrmVaporeGestioneImpianto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If CONN_DIR Then
            Form1.mnuFile.Enabled = True
            Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            FrmInstallazione.PanelButtons.Enabled = True
            CONN_DIR = False
            Form1.TimerConnDir.Enabled = False
            Try : SP.Close() : Catch : End Try
        Else
            FrmVaporeL1.TabControl1.Enabled = True
            IndV_L2 = 0
        End If
    End Sub

End Class
