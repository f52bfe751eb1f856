' Provides helpers that clear or recolour DataGridView cells, show an error box chosen from
' Seriale.ERROR_CODE, test whether GSM communication is selected, and send a forcing command. The
' error box adds the text of QWE entries for the current code ahead of any caller message.
' AttivaForzatura fills DatiTX step by step and only then calls SendCommand.
Option Explicit On
Imports System.IO.Ports
Imports System
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices

Partial Module Functions

#Region " Funzioni DataGridView "
    Public Sub ClearDGVColumn(ByVal DGV, ByVal Column)
        ' Counting from 1 and indexing with i - 1 visits every row; an empty grid skips the loop.
        ' DGV and Column are untyped, so their members are resolved at run time.
        For i = 1 To DGV.Rows.Count
            DGV.Rows(i - 1).Cells(Column).Value = Nothing
        Next
    End Sub
    Public Sub SetDGVColumnColor(ByVal DGV, ByVal Column, ByVal C)
        For i = 1 To DGV.Rows.Count
            ' Unlike ClearDGVColumn, Column must be an object with a name member, not a bare
            ' index.
            DGV.Rows(i - 1).Cells(Column.name).style.backcolor = C
        Next
    End Sub
    Public Sub SetDGVRowColor(ByRef R As DataGridViewRow, ByVal C As Color)
        For Each cell As DataGridViewCell In R.Cells
            cell.Style.BackColor = C
        Next
    End Sub
    Public Sub SetDGVColor(ByRef DGV As DataGridView, ByVal C As Color)
        For r = 1 To DGV.Rows.Count
            For col = 1 To DGV.ColumnCount
                ' The grid indexer takes the column first, then the row.
                DGV(col - 1, r - 1).Style.BackColor = C
            Next
        Next
    End Sub

#End Region

#Region "***Funzioni di utility***"
    '-------------------------------------------------------------------------------------------------------------
    '   Visualizza un messaggio di errore se si verificano problemi di comunicazione 
    '   inoltre serve per visualizzare eventuali messaggi di errore durante le varie operazioni
    '-------------------------------------------------------------------------------------------------------------
    Public Sub ShowMsgBoxError(Optional ByVal Message As String = Nothing)
        Dim ErrMsg As String = ""
        Select Case Seriale.ERROR_CODE
            Case "ErrDataIntegrity"
                ErrMsg = QWE(278) + vbCrLf
            Case "ErrDevice"
                If InternetSelected() Then
                    ErrMsg = QWE(507) + vbCrLf
                Else
                    ErrMsg = QWE(279) + vbCrLf + QWE(280) + vbCrLf
                End If
            Case "ErrRX"
                ' ErrRX builds its message by appending, so the internet line can follow the
                ' receive line.
                ErrMsg += QWE(281) + vbCrLf
                If InternetSelected() AndAlso Not InternetConnected Then
                    ErrMsg += QWE(507) + vbCrLf
                End If
            Case "ErrCheckMatr"
                ErrMsg = QWE(282) + vbCrLf
            Case Else
                Try
                    Dim z As Byte = 0
                    ' Only codes longer than eight characters carry a sub-code, read from the
                    ' ninth character; a code whose ninth character is "3" selects QWE(284). A
                    ' non-digit there makes CByte throw, and the empty Catch leaves ErrMsg blank.
                    If Seriale.ERROR_CODE.Length > 8 Then
                        z = CByte(Seriale.ERROR_CODE.Substring(8, 1))
                    End If

                    Select Case z
                        Case 1
                            ErrMsg = QWE(282) + vbCrLf
                        Case 2
                            ErrMsg = QWE(283) + vbCrLf
                        Case 3
                            ErrMsg = QWE(284) + vbCrLf
                        Case 4
                            ErrMsg = QWE(285) + vbCrLf
                        Case 5
                            ErrMsg = QWE(390) + vbCrLf ' Errore comunicazione GSM
                        Case Else
                    End Select
                Catch
                End Try
        End Select
        ' In Visual Basic, Nothing compares equal to "", so calling with no Message and an
        ' unmatched code still shows "Error".
        If ErrMsg = "" AndAlso Message = "" Then ErrMsg = "Error"

        MsgBox(ErrMsg & Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Application.Info.Title)
    End Sub

    Public Function GSMSelected() As Boolean
        Try
            ' Any failure, such as an empty TabAnagraficaMaster table, is reported as not GSM.
            Return (CONN_DIR = False AndAlso Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "GSM")
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function AttivaForzatura(ByVal Ind1 As Byte, ByVal Ind2 As Byte, ByVal TipoSlave As Byte, ByVal NumOut As Byte, ByVal TipoF As Byte, ByVal TmOut As Integer) As Boolean
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Ind1)
        DatiTX.Add(TipoSlave)
        DatiTX.Add(NumOut)
        DatiTX.Add(TipoF)
        LoadNumeric(TmOut, 3)
        ' When SendCommand fails, the function ends without Return and so yields the default
        ' False.
        If SendCommand(0, 12, False, False) Then
            Return True
        End If
    End Function
#End Region

End Module
