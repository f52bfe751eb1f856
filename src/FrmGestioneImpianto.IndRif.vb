' Translates a reference index in both directions between two byte encodings, with 255 on one side
' paired with 0 on the other.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms
Imports System.Drawing.Imaging



Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Perché fa questa roba strana?
    ''' </summary>
    Private Function GetIndRif(ByVal Idx As Byte) As Byte
        ' Idx 0 yields 255; any other n yields n-1, so 5 gives 4.
        Select Case Idx
            Case 0 : Return 255
            Case Else : Return CByte(Idx - 1)
        End Select

    End Function
    Private Function SetIndRif(ByVal Val As Byte) As Byte
        ' 255 gives 0 and 0–15 gives n+1, so 3 gives 4; values 16–254 return unchanged.
        Select Case Val
            Case 255 : Return 0
            Case 0 To 15 : Return CByte(Val + 1)
            Case Else : Return Val
        End Select
    End Function



End Class
