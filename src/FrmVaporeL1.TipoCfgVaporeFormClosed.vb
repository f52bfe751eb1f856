' Reacts to this form closing and appends hardware-revision suffixes to firmware labels. On close
' it either restores the main window after a direct connection or closes related child forms, then
' closes FrmVaporeFoto if it is open. The three LabelT TextChanged handlers share Altok as a guard
' and use GetHWrev to turn the sender's myValue into a suffix.
Imports System
Imports System.Collections
Imports Microsoft.VisualBasic

Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while one of the three TextChanged handlers is rewriting labels, so the change it
    ''' causes is ignored.
    ''' </summary>
    Private Altok As Boolean

    'codice modificato il 01/06/2010  AGGIUNTA GESTIONE VAPORE per prossima lettura matricola e FW
    Structure TipoCfgVapore ' Structure
        Dim IndSlave1 As Short
        Dim IndSlave2 As Short
        Dim Matricola As String
        Dim ContatoreConfig As Long
        Dim RevFW As String
        Dim Locazione As String
        Dim MatPar(,) As TipoPar
    End Structure
    Structure TipoPar
        Dim NUDT As NumericUpDownT
        Dim Value As String
        Dim ListLblT As List(Of LabelT)
        Dim listLbl As List(Of Label)
    End Structure

    Public Overridable Sub FrmVaporeL1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The cleanup runs only when the sender's string form contains the class name, but the
        ' FrmVaporeFoto check below always runs.
        If sender.ToString.Contains("FrmVaporeL1") Then
            ' A direct connection had disabled the main menus and grid; closing re-enables them,
            ' clears CONN_DIR, stops the adapter watch and closes the port.
            If CONN_DIR Then
                Form1.mnuFile.Enabled = True
                Form1.mnuComDir.Enabled = True
                Form1.mnuChiamateAut.Enabled = True
                Form1.DGV.Enabled = True
                FrmInstallazione.PanelButtons.Enabled = True
                CONN_DIR = False
                Form1.TimerConnDir.Enabled = False
                ' An exception from closing the port is swallowed so the form still finishes
                ' closing.
                Try : SP.Close() : Catch : End Try
            Else
                If IndV_L2 > 0 Then FrmVaporeL2.Close()
                FrmInstallazione.PanelButtons.Enabled = True
                If IsOpen("FrmModbus") Then FrmModbus.Close()
                If IsOpen("FrmVaporeModbus") Then FrmVaporeModbus.Close()
            End If
        End If

        ' FrmVaporeFoto is closed only when it appears in a snapshot of the open forms.
        Dim ArrForms As New ArrayList(My.Application.OpenForms)
        If ArrForms.Contains(FrmVaporeFoto) Then FrmVaporeFoto.Close()
    End Sub


    'MODIFICATO IL 20/12/2012 CODICE FUNZIONE NON ANCORA DEFINITIVO
    Private Sub LabelT527_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelT527.TextChanged
        ' Clearing sender.Text below raises this handler again, and Altok makes that call exit at
        ' once. An empty L_FWE1, or one already holding "HW", is left alone, so the suffix is
        ' added once.
        If (Altok) Or (L_FWE1.Text = "") Then Exit Sub
        If L_FWE1.Text.Contains("HW") Then Exit Sub
        Altok = True
        L_FWE1.Text += GetHWrev(sender.myValue)
        sender.Text = ""
        Altok = False
    End Sub

    ''' <summary>
    ''' Same pattern as LabelT527_TextChanged, for L_FWE2.
    ''' </summary>
    Private Sub LabelT528_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelT528.TextChanged
        If (Altok) Or (L_FWE2.Text = "") Then Exit Sub
        If L_FWE2.Text.Contains("HW") Then Exit Sub
        Altok = True
        L_FWE2.Text += GetHWrev(sender.myValue)
        sender.Text = ""
        Altok = False
    End Sub

    ''' <summary>
    ''' Same pattern as LabelT527_TextChanged, for L_FWE3.
    ''' </summary>
    Private Sub LabelT529_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelT529.TextChanged
        If (Altok) Or (L_FWE3.Text = "") Then Exit Sub
        If L_FWE3.Text.Contains("HW") Then Exit Sub
        Altok = True
        L_FWE3.Text += GetHWrev(sender.myValue)
        sender.Text = ""
        Altok = False
    End Sub

    Private Function GetHWrev(ByVal Hrev As String) As String
        Dim Out As String = ""

        ' For example, "1.05" with code "1" becomes "1.05 HW:B". Code "0" adds nothing, so a later
        ' change can still add a suffix, and any other code, empty included, gives " HW:?".
        Select Case Hrev
            Case "0"
                Out = ""
            Case "1"
                Out = " HW:B"
            Case "2"
                Out = " HW:C"
            Case Else
                Out = " HW:?"
        End Select

        Return Out
    End Function
End Class
