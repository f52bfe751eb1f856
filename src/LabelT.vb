''' <summary>
''' Shows a raw unsigned reading, given as a decimal digit string, in decoded form on a label. The
''' myValue setter accepts only digit strings and then calls SetText. SetText shows the text paired
''' with the value in the myItemsCP table, otherwise the value plus a positive offset, otherwise the
''' value read as two's complement or as a single-precision float, divided by the divisor and
''' formatted. Only one of the complement and float flags can be on, since each setter clears the
''' other. The other setters do not refresh Text; their settings apply on the next myValue
''' assignment or SetText call.
''' </summary>
Public Class LabelT
    Inherits Label

    Private Liv As Byte = 3
    Private DV As Byte = 1
    Private V As String
    Private aCPs() As String
    Private ListIdxCP As New List(Of ULong)
    Private ListTxtCP As New List(Of String)
    Private OS As Integer

    Private D As Decimal = 1
    Private C2 As Boolean
    Private FP As Boolean
    Private F As String = "0"

    Private BLOCK As Byte = 0
    Private PAR As Byte = 0

    Public Sub SetText()

        ' A matching lookup entry wins over every numeric conversion. With duplicate indexes,
        ' IndexOf finds the first, so the earliest text is shown.
        If (ListIdxCP IsNot Nothing) AndAlso (ListIdxCP.Contains(CULng(V))) Then
            Me.Text = ListTxtCP(ListIdxCP.IndexOf(CULng(V)))
        Else

            ' A positive offset bypasses divisor, format and sign handling. Zero or negative
            ' offsets fall through and are ignored.
            If (OS > 0) Then
                Me.Text = CStr(CDbl(V) + OS)
            Else

                Dim t As Decimal = CDec(V)
                If (C2) Then
                    ' With a width of one byte the threshold is 127, so raw 200 shows as 200 - 256
                    ' = -56.
                    If CDbl(V) > (256 ^ DV) / 2 - 1 Then
                        t -= (256 ^ DV)
                    End If
                ElseIf (FP) Then
                    ' Reinterprets the low four bytes of the value as a single-precision float on
                    ' little-endian machines, so 1065353216 gives 1.0. NaN and infinity cannot
                    ' become Decimal, so they are shown as is, skipping divisor and format.
                    Dim wb() As Byte = BitConverter.GetBytes(CLng(V))
                    ReDim Preserve wb(3)

                    Dim tw As Single = BitConverter.ToSingle(wb, 0)
                    If Single.IsNaN(tw) OrElse Single.IsInfinity(tw) Then
                        Me.Text = tw.ToString()
                        Return
                    End If
                    t = CDec(tw)
                End If
                t /= D
                Me.Text = Format(t, F)
            End If

        End If
    End Sub
    Public Property Livello() As Byte
        Get
            Return (Liv)
        End Get
        Set(ByVal value As Byte)
            Liv = value
        End Set
    End Property
    Public Property myDimValue() As Byte
        Get
            Return (DV)
        End Get
        Set(ByVal value As Byte)
            DV = value
        End Set
    End Property
    Public Property myValue() As String
        Get
            Return (V)
        End Get
        Set(ByVal value As String)
            ' Signs, decimal points and spaces count as invalid, so "-5" or "1.5" blank the label
            ' instead of being shown.
            If (value = "") Then
                V = ""
                Me.Text = ""
                Return
            Else
                For I As Integer = 1 To value.Length
                    If Asc(value.Chars(I - 1)) < Asc("0"c) OrElse Asc(value.Chars(I - 1)) > Asc("9"c) Then
                        V = ""
                        Me.Text = ""
                        Return
                    End If
                Next
            End If
            V = value
            SetText()
        End Set
    End Property
    Public Property myItemsCP() As String()
        Get
            Return (aCPs)
        End Get
        Set(ByVal value As String())
            ' Nothing keeps the previous table. Each entry is split at "=": the left part must
            ' convert to ULong and the right part becomes the text, so "3=Open" maps 3 to "Open".
            If (value Is Nothing) Then
                Return
            Else
                ListIdxCP.Clear()
                ListTxtCP.Clear()
                aCPs = value
                For i As Integer = 1 To aCPs.Length
                    Dim tw() As String = Split(aCPs(i - 1), "=")
                    ListIdxCP.Add(CULng(tw(0)))
                    ListTxtCP.Add(tw(1))
                Next
            End If
            If (V <> "") AndAlso (ListIdxCP.Contains(CULng(V))) Then
                Me.Text = ListTxtCP(ListIdxCP.IndexOf(CULng(V)))
            End If
        End Set
    End Property
    Public Property myOffset() As Integer
        Get
            Return (OS)
        End Get
        Set(ByVal value As Integer)
            OS = value
        End Set
    End Property

    Public Property myDivisor() As Decimal
        Get
            Return (D)
        End Get
        Set(ByVal value As Decimal)
            D = value
        End Set
    End Property
    Public Property myComplemento2() As Boolean
        Get
            Return (C2)
        End Get
        Set(ByVal value As Boolean)
            If (value) AndAlso (FP) Then FP = False
            C2 = value
        End Set
    End Property
    Public Property myFloatingPoint() As Boolean
        Get
            Return (FP)
        End Get
        Set(ByVal value As Boolean)
            If (value) AndAlso (C2) Then C2 = False
            FP = value
        End Set
    End Property
    Public Property myFormat() As String
        Get
            Return (F)
        End Get
        Set(ByVal value As String)
            F = value
        End Set
    End Property

    Public Property myB() As Byte
        Get
            Return (BLOCK)
        End Get
        Set(ByVal value As Byte)
            BLOCK = value
        End Set
    End Property
    Public Property myP() As Byte
        Get
            Return (PAR)
        End Get
        Set(ByVal value As Byte)
            PAR = value
        End Set
    End Property

End Class
