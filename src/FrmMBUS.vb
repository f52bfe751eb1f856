''' <summary>
''' An M-Bus meter (TabSlave Tipo 5) behind a concentrator of the Bririzo master, opened from
''' FrmBririzo for the selected row. It shows the unit's TabSlaveBririzo row and reads its
''' configuration from the board with command 10, addressed through the concentrator
''' ([matr][concentrator address][meter address]). The reply has the layout of the other Bririzo
''' units: serial 2-8, firmware 9-10 (test build 88), meter installation date 13-15 (yy mm dd),
''' meter serial 16-19, location 20-34, tenant 35-49, SMS code 51-57, note 58-82, language 84,
''' flags 85, configuration counter 86-87. B_AggiornaDB and the automatic call use the default
''' instance without showing it (LoadCfgFrom("BOARD"), DS_Row, SendCfgTo("DB")).
''' </summary>
Public Class FrmMBUS

    ''' <summary>
    ''' Cfg is the common record between the three ends: LoadCfgFrom fills it from the database row
    ''' or from the received reply, and SendCfgTo copies it into the row or into the labels.
    ''' </summary>
    Public Structure TipoCfgMBUS
        Public IndSlave As Byte
        Public Matricola As String
        Public SMS As String
        Public FW_Slave As String
        Public NumSerieCont As Int64
        Public DataInstCont As String
        Public Locazione As String
        Public Inquilino As String
        Public Note As String
        Public Lingua As Byte
        Public Flag As Byte
        Public ContatoreConfig As Integer
    End Structure

    Public Cfg As TipoCfgMBUS
    ''' <summary>
    ''' Every access uses row 0, so the table must already hold the unit's row before
    ''' LoadCfgFrom("DB") or SendCfgTo("DB") runs; the Load handler fills it with GetDataSlave.
    ''' </summary>
    Public DS_Row As New DatabaseDataSet.TabSlaveBririzoDataTable

    Private Sub FrmMBUS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while filling or showing the row, such as GetDataSlave returning no row so
        ' DS_Row(0) throws, reports ErrorDB and closes the window.
        On Error GoTo L6

        LoadMessages(Me)

        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value)
        LoadCfgFrom("DB")
        SendCfgTo("FORM")
        Exit Sub
L6:
        ErrorDB("")
        Close()
    End Sub

    ''' <summary>
    ''' A Source other than "DB" or "BOARD" leaves Cfg unchanged.
    ''' </summary>
    Public Sub LoadCfgFrom(ByVal Source As String)
        Dim RawDatirx() As Byte
        Dim BufferData As Date

        Select Case Source
            Case "DB"
                Cfg.IndSlave = DS_Row(0).IndSlave1
                Cfg.Matricola = DS_Row(0).Matricola
                Cfg.SMS = DS_Row(0).SMS
                Cfg.FW_Slave = DS_Row(0).FWSlave
                Cfg.NumSerieCont = DS_Row(0).NumSerieCont
                Cfg.DataInstCont = DS_Row(0).DataInstCont
                Cfg.Locazione = DS_Row(0).Locazione
                Cfg.Inquilino = DS_Row(0).Inquilino
                Cfg.Note = DS_Row(0).Note
                Cfg.Lingua = DS_Row(0).Lingua
                Cfg.Flag = DS_Row(0).Flag
                Cfg.ContatoreConfig = DS_Row(0).ContatoreConfig

            Case "BOARD"
                ' The address stays the one the unit was asked for: the meter answers through its
                ' concentrator.
                RawDatirx = GetBuffer(Seriale.DatiRX(0), 89)
                Cfg.Matricola = VettByte_to_String(RawDatirx, 2, 7)
                Cfg.SMS = VettByte_to_String(RawDatirx, 51, 7)
                Cfg.FW_Slave = FW_to_string(RawDatirx(9), RawDatirx(10))
                If RawDatirx(88) > 0 Then Cfg.FW_Slave &= " T" & RawDatirx(88)
                ' The four bytes are little-endian: 78h, 56h, 34h, 12h give 12345678h = 305419896.
                ' The Long factor keeps byte 19 times 16777216 from overflowing Integer.
                Cfg.NumSerieCont = RawDatirx(16) + RawDatirx(17) * 256 + RawDatirx(18) * 65536 + RawDatirx(19) * 16777216L
                Try
                    Cfg.DataInstCont = Format(RawDatirx(15), "00") & "/" & Format(RawDatirx(14), "00") & "/" & Format(GetYear(RawDatirx(13), True), "0000")
                    ' Assigning the text to a Date converts it with the current culture and throws
                    ' for an impossible date, such as month 13 or day 0, so the field ends up
                    ' empty instead.
                    BufferData = Cfg.DataInstCont
                Catch
                    Cfg.DataInstCont = ""
                End Try
                Cfg.Locazione = VettByte_to_String(RawDatirx, 20, 15)
                Cfg.Inquilino = VettByte_to_String(RawDatirx, 35, 15)
                Cfg.Note = VettByte_to_String(RawDatirx, 58, 25)
                Cfg.Lingua = RawDatirx(84)
                Cfg.Flag = RawDatirx(85)
                ' Little-endian: byte 86 = 16 and byte 87 = 2 give 16 + 512 = 528.
                Cfg.ContatoreConfig = RawDatirx(86) + (RawDatirx(87) * 256)
        End Select
    End Sub

    Public Sub SendCfgTo(ByVal Destination As String, Optional ByVal Light As Boolean = False, Optional ByVal Addr As Byte = 0)
        Select Case Destination
            ' IndSlave is not written back; the row keeps its own address.
            Case "DB"
                Try
                    DS_Row(0).Matricola = Cfg.Matricola
                    DS_Row(0).SMS = Cfg.SMS
                    DS_Row(0).FWSlave = Cfg.FW_Slave
                    DS_Row(0).NumSerieCont = Cfg.NumSerieCont
                    DS_Row(0).DataInstCont = Cfg.DataInstCont
                    DS_Row(0).Locazione = Cfg.Locazione
                    DS_Row(0).Inquilino = Cfg.Inquilino
                    DS_Row(0).Note = Cfg.Note
                    DS_Row(0).Lingua = Cfg.Lingua
                    DS_Row(0).Flag = Cfg.Flag
                    DS_Row(0).ContatoreConfig = Cfg.ContatoreConfig

                    ' The row is saved first, then Form1's shared table is refilled so its views
                    ' show the new values.
                    Form1.TabSlaveBririzoTableAdapter.Update(Me.DS_Row)
                    Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
                    UpdateTabSlave(DS_Row(0), 5)
                Catch
                    ErrorDB("")
                End Try

            Case "FORM"
                LInd.Text = Cfg.IndSlave
                LMatr.Text = Cfg.Matricola
                ' The meter's place in its concentrator: how many meters of the group come before
                ' it, plus one, out of the group's count.
                Try
                    LNum.Text = (Form1.TabSlaveBririzoTableAdapter.CountIdxCont(Cfg.Matricola, Cfg.IndSlave) + 1) & " / " & Form1.TabSlaveBririzoTableAdapter.GetNumContAcc(Cfg.Matricola)
                Catch
                    LNum.Text = ""
                End Try
                ' Eight digits with leading zeros: 1234 shows as "00001234".
                LCont.Text = Format(Cfg.NumSerieCont, "00000000")
                LFW.Text = Cfg.FW_Slave
                LData.Text = Cfg.DataInstCont
                LLoc.Text = Cfg.Locazione
                LInq.Text = Cfg.Inquilino
                LSMS.Text = Cfg.SMS
                LNote.Text = Cfg.Note
        End Select
    End Sub

    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        ' While NoClose is True, FormClosing cancels any close, so the window stays open until the
        ' exchange ends.
        NoClose = True
        ButtonL.Enabled = False
        CursorON(True, QWE(29))

        ' Request frame: seven characters of the master serial, then the concentrator address from
        ' GetIndAcc, then the meter address.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(GetIndAcc(Cfg.IndSlave))
        DatiTX.Add(Cfg.IndSlave)
        If SendCommand(0, 10, False, False) Then
            ' The reply is parsed before anything else, because LoadCfgFrom("BOARD") reads the
            ' buffer of this exchange.
            LoadCfgFrom("BOARD")
            SendCfgTo("FORM")
            FlashBorder(GroupBox1, "Lime", 5, 0.5D)
            SendCfgTo("DB")
            FrmBririzo.RefreshData_DB(True)
            UpdateXML(3, 1, Cfg.IndSlave, Nothing)
            CursorOFF(True, True)

            ' ListSlave receives the meter address followed by 0 before Chiamata(170) runs.
            ListSlave.Add(Cfg.IndSlave)
            ListSlave.Add(0)
            Chiamata(170, "")
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))
        End If

        ButtonL.Enabled = True
        NoClose = False
    End Sub

    Private Sub FrmMBUS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If NoClose Then e.Cancel = True
    End Sub

    Private Sub FrmMBUS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' FrmBririzo's tabs are enabled again once the close goes through; a close cancelled by
        ' NoClose never gets here.
        FrmBririzo.TabControl1.Enabled = True
    End Sub

End Class
