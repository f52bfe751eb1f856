''' <summary>
''' Serial port whose Open and Close act only when the open state calls for it, ignore any
''' exception, and keep finalization of the port and its stream off while open.
''' </summary>
Public Class MySerialPort : Inherits System.IO.Ports.SerialPort
    Public Sub New()
        MyBase.New()
    End Sub

    Public Overloads Sub Open()
        If Me.IsOpen = False Then
            GC.SuppressFinalize(Me)
            Try
                MyBase.Open()
                GC.SuppressFinalize(Me.BaseStream)
            Catch
            End Try
        End If
    End Sub

    Public Overloads Sub Close()
        If Me.IsOpen = True Then
            Try
                ' Turns finalization back on for the stream before the base close and for the port
                ' after it, undoing what Open suppressed.
                GC.ReRegisterForFinalize(Me.BaseStream)
                MyBase.Close()
                GC.ReRegisterForFinalize(Me)
            Catch
            End Try
        End If
    End Sub
End Class
