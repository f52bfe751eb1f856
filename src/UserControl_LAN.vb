''' <summary>
''' LAN page of a master (Jalnelor, steam master): the state of its network interfaces and its IP
''' configuration, kept in TabAnagraficaMaster (MAC_Address, IP_Address, SubnetMask, Gateway, DNS1,
''' DNS2; an empty IP_Address means DHCP). The settings are read with command 35 and written with
''' command 36, sub-code 4 (LAN). Reply of 35/4 after the master serial: flags (7, bit 0 = DHCP),
''' IP, subnet mask, gateway, DNS 1 and DNS 2 as set (8-11, 12-15, 16-19, 20-23, 24-27), then per
''' interface (LAN at 28, WiFi at 39) the MAC address (6), the address in use (4) and the link
''' state (1). The request of 36/4 is [4][master serial][flags][the five addresses].
''' </summary>
Public Class UserControl_LAN

    Private Const LEN_LAN As Integer = 50

    Private Sub UserControl_LAN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DGVLAN.ClearSelection()
    End Sub

    ''' <summary>
    ''' Shows the settings stored for the master.
    ''' </summary>
    Public Sub LoadLAN()
        If FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster.Count = 0 Then Exit Sub
        With FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster(0)
            TB_IP.Text = Testo(.Item("IP_Address"))
            TB_Mask.Text = Testo(.Item("SubnetMask"))
            TB_GW.Text = Testo(.Item("Gateway"))
            TB_DNS1.Text = Testo(.Item("DNS1"))
            TB_DNS2.Text = Testo(.Item("DNS2"))
            DGVLAN.Rows.Clear()
            DGVLAN.Rows.Add("LAN", Testo(.Item("MAC_Address")), "")
        End With
        RB_DHCP.Checked = (TB_IP.Text = "")
        RB_Static.Checked = Not RB_DHCP.Checked
        EnableEdit(False)
    End Sub

    Private Sub BLAN_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLAN_M.Click
        EnableEdit(True)
    End Sub

    Private Sub BLAN_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLAN_A.Click
        LoadLAN()
    End Sub

    Private Sub BLAN_S_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLAN_S.Click
        If Not CheckIP() Then Exit Sub
        If SaveLAN() Then EnableEdit(False)
    End Sub

    Private Sub BLAN_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLAN_L.Click
        If MATRICOLA_MASTER = "" Then Exit Sub
        NoClose = True
        Enabled = False
        CursorON(True, QWE(29))
        If ReadLAN() Then
            CursorOFF(True, True)
            FlashBorder(DGVLAN, "Lime", 5, 0.5D)
            Chiamata(MSG_LETTURA_CONFIGURAZIONE_STATO, "")
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))
        End If
        Enabled = True
        NoClose = False
    End Sub

    Private Sub BLAN_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLAN_I.Click
        If MATRICOLA_MASTER = "" Then Exit Sub
        If Not CheckIP() Then Exit Sub
        NoClose = True
        Enabled = False
        CursorON(True, QWE(37))

        DatiTX.Add(4)
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(If(RB_DHCP.Checked, 1, 0))
        For Each TB As TextBox In {TB_IP, TB_Mask, TB_GW, TB_DNS1, TB_DNS2}
            Dim IP() As Byte = IPBytes(TB.Text)
            For i As Integer = 0 To 3
                DatiTX.Add(IP(i))
            Next
        Next

        ' The settings are read back, so the page and the database show what the master took.
        If SendCommand(0, 36, False, True) AndAlso ReadLAN() Then
            CursorOFF(True, True)
            EnableEdit(False)
            FlashBorder(DGVLAN, "Lime", 5, 0.5D)
            Chiamata(MSG_SCRITTURA_CONFIGURAZIONE, "")
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(38))
        End If
        Enabled = True
        NoClose = False
    End Sub

    Private Sub RB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_DHCP.CheckedChanged, RB_Static.CheckedChanged
        If Not BLAN_S.Enabled Then Exit Sub
        For Each TB As TextBox In {TB_IP, TB_Mask, TB_GW, TB_DNS1, TB_DNS2}
            TB.ReadOnly = RB_DHCP.Checked
        Next
    End Sub

    ''' <summary>
    ''' Reads the settings from the master into the page and the database.
    ''' </summary>
    Private Function ReadLAN() As Boolean
        DatiTX.Add(4)
        If Not SendCommand(0, 35, False, True) Then Return False

        Dim Dati() As Byte = GetBuffer(DatiRX(0), LEN_LAN)
        RB_DHCP.Checked = (Dati(7) And 1) <> 0
        RB_Static.Checked = Not RB_DHCP.Checked
        Dim i As Integer = 8
        For Each TB As TextBox In {TB_IP, TB_Mask, TB_GW, TB_DNS1, TB_DNS2}
            TB.Text = If(RB_DHCP.Checked, "", IPText(Dati, i))
            i += 4
        Next

        DGVLAN.Rows.Clear()
        DGVLAN.Rows.Add("LAN", MACText(Dati, 28), IPText(Dati, 34))
        DGVLAN.Rows.Add("WiFi", MACText(Dati, 39), IPText(Dati, 45))
        DGVLAN.Rows(0).Cells(0).Style.BackColor = If(Dati(38) <> 0, Color.YellowGreen, Color.White)
        DGVLAN.Rows(1).Cells(0).Style.BackColor = If(Dati(49) <> 0, Color.YellowGreen, Color.White)
        DGVLAN.ClearSelection()

        Return SaveLAN()
    End Function

    Private Function SaveLAN() As Boolean
        Try
            With FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster(0)
                .Item("IP_Address") = If(RB_DHCP.Checked, "", TB_IP.Text)
                .Item("SubnetMask") = TB_Mask.Text
                .Item("Gateway") = TB_GW.Text
                .Item("DNS1") = TB_DNS1.Text
                .Item("DNS2") = TB_DNS2.Text
                If DGVLAN.RowCount > 0 Then .Item("MAC_Address") = DGVLAN(1, 0).Value
            End With
            Form1.TabAnagraficaMasterTableAdapter.Update(FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster)
        Catch
            ErrorDB("")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' With a static address every field must hold an IPv4 address (DNS 2 may stay empty);
    ''' wrong fields flash red.
    ''' </summary>
    Private Function CheckIP() As Boolean
        If RB_DHCP.Checked Then Return True
        Dim Errati As New Collection
        For Each TB As TextBox In {TB_IP, TB_Mask, TB_GW, TB_DNS1, TB_DNS2}
            If TB Is TB_DNS2 AndAlso TB.Text = "" Then Continue For
            If IPBytes(TB.Text) Is Nothing Then Errati.Add(TB)
        Next
        If Errati.Count = 0 Then Return True
        FlashControls(Errati, "Red", 0.5D)
        Return False
    End Function

    Private Sub EnableEdit(ByVal Par As Boolean)
        BLAN_M.Enabled = Not Par
        BLAN_L.Enabled = Not Par
        BLAN_I.Enabled = Not Par
        BLAN_A.Enabled = Par
        BLAN_S.Enabled = Par
        RB_DHCP.Enabled = Par
        RB_Static.Enabled = Par
        For Each TB As TextBox In {TB_IP, TB_Mask, TB_GW, TB_DNS1, TB_DNS2}
            TB.ReadOnly = Not Par OrElse RB_DHCP.Checked
        Next
    End Sub

    ''' <summary>
    ''' The four bytes of a dotted address; an empty field gives 0.0.0.0, a wrong one Nothing.
    ''' </summary>
    Private Function IPBytes(ByVal S As String) As Byte()
        If S = "" Then Return New Byte() {0, 0, 0, 0}
        Dim P() As String = S.Split("."c)
        If P.Length <> 4 Then Return Nothing
        Dim B(3) As Byte
        For i As Integer = 0 To 3
            If Not Byte.TryParse(P(i), B(i)) Then Return Nothing
        Next
        Return B
    End Function

    Private Function IPText(ByVal Dati() As Byte, ByVal Pos As Integer) As String
        Return Dati(Pos) & "." & Dati(Pos + 1) & "." & Dati(Pos + 2) & "." & Dati(Pos + 3)
    End Function

    Private Function MACText(ByVal Dati() As Byte, ByVal Pos As Integer) As String
        Dim S As String = ""
        For i As Integer = 0 To 5
            S &= If(i > 0, ":", "") & Hex(Dati(Pos + i)).PadLeft(2, "0"c)
        Next
        Return S
    End Function

    Private Function Testo(ByVal V As Object) As String
        If IsDBNull(V) OrElse V Is Nothing Then Return ""
        Return CStr(V)
    End Function

End Class
