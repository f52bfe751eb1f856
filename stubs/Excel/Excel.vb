' Stand-in for Excel (a host program that can't be had here; under Mono there is no COM).
' Microsoft.VisualBasic's CreateObject under Mono finds a class by its ProgId attribute among the
' .dll/.exe files beside the program, so CreateObject("Excel.Application") makes an Application
' below. Only the members lorvaDex's exports use: Workbooks.Open, Worksheets(n), Range("A1").Value,
' UsedRange.Rows.Count, Save, Close, Quit. A workbook file is an XML Spreadsheet 2003 document
' (the XML form Excel itself reads); Save writes the cells set back into it.
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Xml

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Return New Workbook(Filename)
        End Function
    End Class

    Public Class Workbook
        Friend Const NS As String = "urn:schemas-microsoft-com:office:spreadsheet"
        Private ReadOnly FileName As String
        Private ReadOnly Doc As New XmlDocument
        Private ReadOnly Sheets As New List(Of Worksheet)

        Friend Sub New(ByVal FileName As String)
            Me.FileName = FileName
            Doc.Load(FileName)
            For Each ws As XmlElement In Doc.GetElementsByTagName("Worksheet", NS)
                Sheets.Add(New Worksheet(ws))
            Next
        End Sub

        ''' <summary>The sheet at the 1-based index.</summary>
        Public Function Worksheets(ByVal Index As Integer) As Worksheet
            Return Sheets(Index - 1)
        End Function

        Public Sub Save()
            For Each ws In Sheets
                ws.Store()
            Next
            Doc.Save(FileName)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Table As XmlElement
        ' Row number -> its Row element; per row, column number -> its Cell element.
        Private ReadOnly Rows As New SortedDictionary(Of Integer, XmlElement)
        Private ReadOnly Cells As New Dictionary(Of Integer, SortedDictionary(Of Integer, XmlElement))

        Friend Sub New(ByVal ws As XmlElement)
            Table = ws("Table", Workbook.NS)
            If Table Is Nothing Then Table = ws.AppendChild(ws.OwnerDocument.CreateElement("Table", Workbook.NS))
            Dim r = 0
            For Each row As XmlElement In Table.GetElementsByTagName("Row", Workbook.NS)
                r = If(row.HasAttribute("Index", Workbook.NS), CInt(row.GetAttribute("Index", Workbook.NS)), r + 1)
                Rows(r) = row
                Cells(r) = New SortedDictionary(Of Integer, XmlElement)
                Dim c = 0
                For Each cell As XmlElement In row.GetElementsByTagName("Cell", Workbook.NS)
                    c = If(cell.HasAttribute("Index", Workbook.NS), CInt(cell.GetAttribute("Index", Workbook.NS)), c + 1)
                    Cells(r)(c) = cell
                Next
            Next
        End Sub

        ''' <summary>The one cell named by an address such as "AB12".</summary>
        Public Function Range(ByVal Cell1 As String) As Range
            Dim i = 0, col = 0
            Dim a = Cell1.ToUpperInvariant
            While Char.IsLetter(a(i))
                col = col * 26 + AscW(a(i)) - 64
                i += 1
            End While
            Return New Range(Me, CInt(a.Substring(i)), col)
        End Function

        ''' <summary>The rows from the first to the last one the sheet holds (Excel counts formatted rows too).</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                If Rows.Count = 0 Then Return New Range(Me, 1, 1)
                Return New Range(Me, Rows.Keys.First, 1, Rows.Keys.Last - Rows.Keys.First + 1)
            End Get
        End Property

        Friend Function GetCell(ByVal r As Integer, ByVal c As Integer, ByVal create As Boolean) As XmlElement
            If Not Rows.ContainsKey(r) Then
                If Not create Then Return Nothing
                Rows(r) = Table.OwnerDocument.CreateElement("Row", Workbook.NS)
                Cells(r) = New SortedDictionary(Of Integer, XmlElement)
            End If
            If Not Cells(r).ContainsKey(c) AndAlso create Then Cells(r)(c) = Table.OwnerDocument.CreateElement("Cell", Workbook.NS)
            Return If(Cells(r).ContainsKey(c), Cells(r)(c), Nothing)
        End Function

        ''' <summary>Writes the rows and cells back into the Table in order, each with its index.</summary>
        Friend Sub Store()
            Table.RemoveAttribute("ExpandedRowCount", Workbook.NS)
            Table.RemoveAttribute("ExpandedColumnCount", Workbook.NS)
            For Each row In Rows.Values
                If row.ParentNode IsNot Nothing Then row.ParentNode.RemoveChild(row)
            Next
            For Each r In Rows.Keys
                Dim row = Rows(r)
                row.SetAttribute("Index", Workbook.NS, CStr(r))
                For Each c In Cells(r).Keys
                    Dim cell = Cells(r)(c)
                    If cell.ParentNode IsNot Nothing Then row.RemoveChild(cell)
                    cell.SetAttribute("Index", Workbook.NS, CStr(c))
                    row.AppendChild(cell)
                Next
                Table.AppendChild(row)
            Next
        End Sub
    End Class

    Public Class Range
        Private ReadOnly Sheet As Worksheet
        Private ReadOnly Row, Col, RowCount As Integer

        Friend Sub New(ByVal Sheet As Worksheet, ByVal Row As Integer, ByVal Col As Integer, Optional ByVal RowCount As Integer = 1)
            Me.Sheet = Sheet : Me.Row = Row : Me.Col = Col : Me.RowCount = RowCount
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return RowCount
            End Get
        End Property

        ''' <summary>A number is kept as a Number cell, anything else as text; an empty cell reads as Nothing.</summary>
        Public Property Value As Object
            Get
                Dim cell = Sheet.GetCell(Row, Col, False)
                If cell Is Nothing OrElse cell("Data", Workbook.NS) Is Nothing Then Return Nothing
                Dim d = cell("Data", Workbook.NS)
                If d.GetAttribute("Type", Workbook.NS) = "Number" Then Return Double.Parse(d.InnerText, CultureInfo.InvariantCulture)
                Return d.InnerText
            End Get
            Set(ByVal v As Object)
                Dim cell = Sheet.GetCell(Row, Col, True)
                cell.InnerXml = ""
                If v Is Nothing Then Return
                Dim d As XmlElement = cell.AppendChild(cell.OwnerDocument.CreateElement("Data", Workbook.NS))
                If TypeOf v Is String OrElse Not IsNumeric(v) Then
                    d.SetAttribute("Type", Workbook.NS, "String")
                    d.InnerText = CStr(v)
                Else
                    d.SetAttribute("Type", Workbook.NS, "Number")
                    d.InnerText = Convert.ToDouble(v).ToString(CultureInfo.InvariantCulture)
                End If
            End Set
        End Property
    End Class

End Namespace
