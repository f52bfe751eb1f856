''' <summary>
''' Corrects the consumption counters of the unit shown by its owner, FrmContabilizzazione or
''' FrmClima, in direct connection. The owner leaves the unit serial in its AccessibleName and the
''' values of its last status read in its labels. The new values go to the unit with command 28
''' (write slave consumptions): master serial, address, unit type, unit serial, 11 bytes 0, then
''' hot, cold and third water and heating and sanitary time in minutes, 3 bytes each.
''' </summary>
Public Class FrmModConsSlave

    Private Tipo As Byte
    Private Ind As Byte

    Private Sub FrmModConsSlave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me)

        If TypeOf Owner Is FrmContabilizzazione Then
            Dim F As FrmContabilizzazione = Owner
            Tipo = 1
            Ind = If(CONN_DIR, 0, F.Cfg.IndSlave)
            TB1.Text = Numero(F.L10.Text)
            TB2.Text = Numero(F.L11.Text)
            TB3.Text = Numero(F.L12.Text)
            TB4.Text = F.L98.Text.Replace(" ", "")
            ' The metering unit counts no sanitary time.
            TB5.Text = "00:00"
            TB5.Enabled = False
            Label6.Enabled = False
        Else
            Dim F As FrmClima = Owner
            Tipo = 2
            Ind = If(CONN_DIR, 0, F.Cfg.IndSlave)
            TB1.Text = Numero(F.L13.Text)
            TB2.Text = Numero(F.L14.Text)
            TB3.Text = Numero(F.L15.Text)
            TB4.Text = F.LTR.Text.Replace(" ", "")
            TB5.Text = F.LTS.Text.Replace(" ", "")
        End If
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        Close()
    End Sub

    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        Dim Valori(4) As Long
        Dim Errati As New Collection

        For Each TB As TextBox In {TB1, TB2, TB3}
            If Not IsNumeric(TB.Text) OrElse Val(TB.Text) < 0 OrElse Val(TB.Text) >= &H1000000 OrElse TB.Text.Contains(".") OrElse TB.Text.Contains(",") Then Errati.Add(TB)
        Next
        For Each TB As TextBox In {TB4, TB5}
            If Minuti(TB.Text) < 0 Then Errati.Add(TB)
        Next
        If Errati.Count > 0 Then
            FlashControls(Errati, "Red", 0.5D)
            Exit Sub
        End If

        Valori(0) = Val(TB1.Text)
        Valori(1) = Val(TB2.Text)
        Valori(2) = Val(TB3.Text)
        Valori(3) = Minuti(TB4.Text)
        Valori(4) = Minuti(TB5.Text)

        If MsgBox(QWE(342), vbYesNo + MsgBoxStyle.Exclamation) <> vbYes Then Exit Sub

        NoClose = True
        ButtonI.Enabled = False
        CursorON(True, "")

        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Ind)
        DatiTX.Add(Tipo)
        LoadString(Owner.AccessibleName, 7)
        For i As Integer = 0 To 10
            DatiTX.Add(0)
        Next
        For i As Integer = 0 To 4
            LoadNumeric(Valori(i), 3)
        Next

        If SendCommand(0, 28, False, True) Then
            CursorOFF(True, True)
            ' The owner shows the written values until its next status read.
            If Tipo = 1 Then
                Dim F As FrmContabilizzazione = Owner
                F.L10.Text = Valori(0)
                F.L11.Text = Valori(1)
                F.L12.Text = FormatNumber(Valori(2), 0)
                F.L98.Text = Format(Valori(3) \ 60, "00") & " : " & Format(Valori(3) Mod 60, "00")
            Else
                Dim F As FrmClima = Owner
                F.L13.Text = Valori(0)
                F.L14.Text = Valori(1)
                F.L15.Text = FormatNumber(Valori(2), 0)
                F.LTR.Text = Format(Valori(3) \ 60, "00") & " : " & Format(Valori(3) Mod 60, "00")
                F.LTS.Text = Format(Valori(4) \ 60, "00") & " : " & Format(Valori(4) Mod 60, "00")
            End If
            MsgBox(QWE(135))
            NoClose = False
            Close()
            Exit Sub
        End If

        CursorOFF(True, True)
        ShowMsgBoxError(QWE(81))
        ButtonI.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' The number shown in a label, group separators included ("1.234" gives "1234").
    ''' </summary>
    Private Function Numero(ByVal S As String) As String
        Dim D As Decimal
        If Decimal.TryParse(S, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, D) Then Return CLng(D).ToString
        Return S
    End Function

    ''' <summary>
    ''' "h:mm" as minutes, up to 16777215; -1 when the text is not a time.
    ''' </summary>
    Private Function Minuti(ByVal S As String) As Long
        If S = "" OrElse Not S.Contains(":") Then Return -1
        Dim Ore As String = S.Substring(0, S.IndexOf(":"))
        Dim Min As String = S.Substring(S.IndexOf(":") + 1)
        If Not IsNumeric(Ore) OrElse Not IsNumeric(Min) Then Return -1
        If Val(Min) < 0 OrElse Val(Min) > 59 OrElse Val(Ore) < 0 Then Return -1
        Dim M As Long = Val(Ore) * 60 + Val(Min)
        If M > &HFFFFFF Then Return -1
        Return M
    End Function

End Class
