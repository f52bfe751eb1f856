''' <summary>
''' Assembly-level attribute that holds one author name, given to the constructor and exposed
''' read-only through Nome.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)> _
Public Class AttributeAutor
    Inherits System.Attribute

    Private _Nome

    Public ReadOnly Property Nome() As String
        Get
            Return _Nome
        End Get
    End Property

    Public Sub New(ByVal nome As String)
        _Nome = nome
    End Sub
End Class
