''' <summary>
''' Window of a steam unit on Modbus (slave type 9) at bus address IndV_L2 of the steam master.
''' Such a unit has only its TabSlave record (address, serial, location), which is what it shows.
''' The opener disables FrmVaporeL1.TabControl1; closing enables it again and clears IndV_L2.
''' </summary>
Public Class FrmVaporeModbus

    Private Sub FrmVaporeModbus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me)
        Me.Text = QWE(622) & "  -  " & IndV_L2
        L_IB2.Text = CStr(IndV_L2)
        For Each R As DataRow In Form1.DatabaseDataSet.TabSlave.Rows
            If R("IndSlave1") = IndV_L1 AndAlso R("IndSlave2") = IndV_L2 Then
                L_MB.Text = R("Matricola").ToString
                L_LOC.Text = R("Loc").ToString
                Exit For
            End If
        Next
    End Sub

    Private Sub FrmVaporeModbus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FrmVaporeL1.TabControl1.Enabled = True
        IndV_L2 = 0
    End Sub

End Class
