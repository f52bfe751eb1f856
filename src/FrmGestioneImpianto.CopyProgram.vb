' Copies the red/unlit pattern of one program panel onto another inside Panel1. The source and
' destination numbers are read from the names of LabelSource and LabelDestination, and each number
' is used to find the matching child panel by name. The source's labels are flattened into a
' string of 1s and 0s, which is then replayed onto the destination's labels in the same nested
' order.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region "Proprietà"

#End Region

#Region "Metodi"

    Private Sub CopyProgram()
        Dim pnSource, pnDestination As New Panel
        Dim temp As String
        Dim i As Integer
        Dim bytSource, bytDestination As Byte

        ' Everything after the first seven characters is converted to a Byte, so the name must end
        ' in a number from 0 to 255.
        bytSource = Me.LabelSource.Name.Substring(7)
        bytDestination = Me.LabelDestination.Name.Substring(7)

        For Each x In Me.Panel1.Controls
            If TypeOf x Is Panel Then
                ' Only names of up to three characters are compared; the first character is
                ' dropped, so a name such as X12 matches 12.
                If x.Name.Length <= 3 Then
                    If bytSource = CByte(x.Name.Substring(1)) Then
                        pnSource = x
                        Exit For
                    End If
                End If
            End If
        Next

        For Each x In Me.Panel1.Controls
            If TypeOf x Is Panel Then
                If x.Name.Length <= 3 Then
                    If bytDestination = CByte(x.Name.Substring(1)) Then
                        pnDestination = x
                        Exit For
                    End If
                End If
            End If
        Next

        temp = Nothing
        ' Red labels become 1 and all others 0, read sub-panel by sub-panel in control order.
        For Each x As Panel In pnSource.Controls
            For Each y As Label In x.Controls
                If y.BackColor = Color.Red Then
                    temp &= "1"
                Else
                    temp &= "0"
                End If
            Next
        Next

        i = 0
        For Each x As Panel In pnDestination.Controls
            For Each y As Label In x.Controls
                ' The destination is walked in the same order, so the index matches labels by
                ' position; it must hold no more labels than the source.
                If temp(i) = "0" Then
                    y.BackColor = Color.Transparent
                Else
                    y.BackColor = Color.Red
                End If
                i += 1
            Next
        Next
    End Sub

#End Region

End Class
