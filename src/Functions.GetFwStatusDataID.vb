' Collects shared helpers for a Windows Forms program: resetting a group of input controls,
' judging whether recorded firmware strings match reference revisions, turning on double
' buffering, loading a parameter description table from disk, building and splitting sdf names,
' and converting between raw bytes/words and signed values. GetFwStatus and Load_DataID_Table do
' the main work and write shared state (FwStatus, DataIDTable, DIDT_Idx, DIDT_pos, Load_Tipo,
' NumDataIDT) that other code reads afterwards. Load_DataID_Table relies on BlocPar to key each
' entry, and the conversion pairs are exact inverses of each other.
Imports lorvaDex.VarGlobal
Imports System.Data.SqlServerCe

Partial Module Functions

    ''' <summary>
    ''' Resets only the direct children of the group box; controls inside a nested container are
    ''' left as they are. ctrl is late bound, so each property is set through the matched type.
    ''' </summary>
    Public Sub ClearForzature(ByRef GB As GroupBox)
        For Each ctrl In GB.Controls
            If TypeOf ctrl Is CheckBox Then
                ctrl.checked = False
            ElseIf TypeOf ctrl Is DomainUpDown Then
                ctrl.selectedindex = 0
            ElseIf TypeOf ctrl Is NumericUpDown Then
                ctrl.value = ctrl.minimum
            ElseIf TypeOf ctrl Is DateTimePicker Then
                ctrl.Value = Now.Date
            End If
        Next
    End Sub
    ''' <summary>
    ''' Compares the master firmware string FwM, and the firmware of every slave, boiler and plant
    ''' row, against the reference REVFW_ strings. Leaves a code in FwStatus and returns the
    ''' matching image: one digit when there are no slaves, two digits (master, then slaves)
    ''' otherwise.
    ''' </summary>
    Public Function GetFwStatus(ByVal TM As Byte, ByVal FwM As String, Optional NS As Object = Nothing, Optional DataSN As Object = Nothing, Optional DataC As Object = Nothing, Optional DataGI As Object = Nothing, Optional DataV As Object = Nothing) As Image
        FwStatus = ""
        ' TM 0 returns the empty image and leaves FwStatus as "".
        If TM = 0 Then
            Return My.Resources.FW_Empty
        End If
        Dim FW As String = ""
        Dim SubFW As String = ""
        Dim Rev As String = ""

        Dim M_Uguale As Boolean
        If FwM <> "" Then
            Select Case TM
                Case 1
                    ' A reference string gives three parts: the single characters at index 9 and
                    ' 10, and everything from index 12 on.
                    FW = REVFW_534.Substring(9, 1)
                    SubFW = REVFW_534.Substring(10, 1)
                    Rev = REVFW_534.Substring(12)
                Case 2
                    FW = REVFW_598.Substring(9, 1)
                    SubFW = REVFW_598.Substring(10, 1)
                    Rev = REVFW_598.Substring(12)
                Case 3
                    FW = REVFW_701.Substring(9, 1)
                    SubFW = REVFW_701.Substring(10, 1)
                    Rev = REVFW_701.Substring(12)
                Case 8
                    FW = REVFW_766.Substring(9, 1)
                    SubFW = REVFW_766.Substring(10, 1)
                    Rev = REVFW_766.Substring(12)
            End Select
            Try
                ' A version such as "3.2.15 beta" splits into "3", "2", "15 beta"; the third part
                ' is cut at its first space to "15". The first two parts must equal the reference
                ' characters as text, and the third is compared by Val, so "015" equals "15". A
                ' string with fewer than three parts, or any error, leaves M_Uguale False.
                Dim sp() As String = Split(FwM, ".")
                If sp.Count < 3 Then Exit Try
                If sp(2).Contains(" ") Then sp(2) = sp(2).Substring(0, sp(2).IndexOf(" "))
                If sp(0) = FW AndAlso sp(1) = SubFW AndAlso Val(sp(2)) = Val(Rev) Then
                    M_Uguale = True
                End If
            Catch
            End Try
        End If

        ' Nothing means no slaves are present, so the one-digit result is used; False or True is
        ' the outcome of the slave checks.
        Dim M_Slave As Boolean?
        If NS Is Nothing Then
            ' If the count query fails, NS stays 0 and the slave checks are skipped.
            NS = 0
            Try
                NS = Form1.TabSlaveTableAdapter.GetNumSlaveTotRil
            Catch
            End Try
        End If
        If NS > 0 Then 'Ci sono degli Slave del tipo Modello selezionato
            ' Starts False and becomes True only after every row of the three tables passes; the
            ' first mismatch or error leaves through Exit Try or the Catch with it still False.
            ' Tables with no rows pass.
            M_Slave = False
            Try
                If DataSN Is Nothing Then
                    DataSN = Form1.TabSlaveBririzoTableAdapter.GetData
                End If
                For i = 1 To DataSN.Rows.Count
                    Dim row = DataSN.rows(i - 1)
                    ' Type 1 and 2 rows each have their own reference; any other type uses
                    ' REVFW_610.
                    If row.item("Tipo") = 1 Then
                        FW = REVFW_544.Substring(9, 1)
                        SubFW = REVFW_544.Substring(10, 1)
                        Rev = REVFW_544.Substring(12)
                    ElseIf row.item("Tipo") = 2 Then
                        FW = REVFW_546.Substring(9, 1)
                        SubFW = REVFW_546.Substring(10, 1)
                        Rev = REVFW_546.Substring(12)
                    Else
                        FW = REVFW_610.Substring(9, 1)
                        SubFW = REVFW_610.Substring(10, 1)
                        Rev = REVFW_610.Substring(12)
                    End If
                    Dim sp() As String = Split(row.item("FWSlave"), ".")
                    If sp.Count < 3 Then Exit Try
                    If sp(2).Contains(" ") Then sp(2) = sp(2).Substring(0, sp(2).IndexOf(" "))
                    If sp(0) <> FW Then Exit Try
                    If sp(1) <> SubFW Then Exit Try
                    If Val(sp(2)) <> Val(Rev) Then Exit Try

                    ' The second firmware field is checked only when it is neither empty nor
                    ' "---". A value containing "e" is checked against REVFW_623 instead of
                    ' REVFW_545.
                    If row.item("FWKronos") <> "" AndAlso row.item("FWKronos") <> "---" Then
                        If Not row.item("FWKronos").Contains("e") Then
                            FW = REVFW_545.Substring(9, 1)
                            SubFW = REVFW_545.Substring(10, 1)
                            Rev = REVFW_545.Substring(12)
                        Else
                            FW = REVFW_623.Substring(9, 1)
                            SubFW = REVFW_623.Substring(10, 1)
                            Rev = REVFW_623.Substring(12)
                            ' The "e" is removed in the row's own FWKronos field before it is
                            ' split.
                            row.item("FWKronos") = row.item("FWKronos").Replace("e", "")
                        End If

                        sp = Split(row.item("FWKronos"), ".")
                        If sp.Count < 3 Then Exit Try
                        If sp(2).Contains(" ") Then sp(2) = sp(2).Substring(0, sp(2).IndexOf(" "))
                        If sp(0) <> FW Then Exit Try
                        If sp(1) <> SubFW Then Exit Try
                        If Val(sp(2)) <> Val(Rev) Then Exit Try
                    End If
                Next
                If DataC Is Nothing Then
                    DataC = Form1.TabCaldaiaTableAdapter.GetData
                End If
                For i = 1 To DataC.Rows.Count
                    Dim row = DataC.rows(i - 1)
                    ' Every row of this table and of the next one is checked against a single
                    ' fixed reference.
                    FW = REVFW_598.Substring(9, 1)
                    SubFW = REVFW_598.Substring(10, 1)
                    Rev = REVFW_598.Substring(12)
                    Dim sp() As String = Split(row.item("RevFW"), ".")
                    If sp.Count < 3 Then Exit Try
                    If sp(2).Contains(" ") Then sp(2) = sp(2).Substring(0, sp(2).IndexOf(" "))
                    If sp(0) <> FW Then Exit Try
                    If sp(1) <> SubFW Then Exit Try
                    If Val(sp(2)) <> Val(Rev) Then Exit Try
                Next
                If DataGI Is Nothing Then
                    DataGI = Form1.TabGestioneImpiantoTableAdapter.GetData
                End If
                For i = 1 To DataGI.Rows.Count
                    Dim row = DataGI.rows(i - 1)
                    FW = REVFW_600.Substring(9, 1)
                    SubFW = REVFW_600.Substring(10, 1)
                    Rev = REVFW_600.Substring(12)
                    Dim sp() As String = Split(row.item("RevFW"), ".")
                    If sp.Count < 3 Then Exit Try
                    If sp(2).Contains(" ") Then sp(2) = sp(2).Substring(0, sp(2).IndexOf(" "))
                    If sp(0) <> FW Then Exit Try
                    If sp(1) <> SubFW Then Exit Try
                    If Val(sp(2)) <> Val(Rev) Then Exit Try
                Next
                M_Slave = True 'I gruppi sono tutti uguali
            Catch
            End Try
        End If
        ' For example, master matching with all slave groups matching gives "11", and master
        ' differing with any slave group differing gives "00".
        If M_Slave Is Nothing Then
            If M_Uguale Then
                FwStatus = "1"
                Return My.Resources.FW_M1
            Else
                FwStatus = "0"
                Return My.Resources.FW_M0
            End If
        Else
            If M_Uguale Then
                If CBool(M_Slave) Then
                    FwStatus = "11"
                    Return My.Resources.FW_M1_S1
                Else
                    FwStatus = "10"
                    Return My.Resources.FW_M1_S0
                End If
            Else
                If CBool(M_Slave) Then
                    FwStatus = "01"
                    Return My.Resources.FW_M0_S1
                Else
                    FwStatus = "00"
                    Return My.Resources.FW_M0_S0
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' DoubleBuffered is a non-public instance property of Control, so it is set through
    ''' reflection. Recursion extends the setting to every descendant control.
    ''' </summary>
    Public Sub SetDoubleBuffered(ByVal ctrl As Control)
        Dim p = ctrl.GetType.GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If p IsNot Nothing Then p.SetValue(ctrl, True, Nothing)
        For Each c As Control In ctrl.Controls
            SetDoubleBuffered(c)
        Next
    End Sub
    ''' <summary>
    ''' Returns 0 when the table is loaded or Tipo is already loaded, 1 when no usable file is
    ''' found, 2 when reading or parsing throws, and 3 when no line is kept. With Tipo "TEST" the
    ''' file is parsed without filtering or storing anything, and the shared table is neither
    ''' checked nor cleared.
    ''' </summary>
    Public Function Load_DataID_Table(ByVal Tipo As String) As Integer
        Dim TEST As Boolean = (Tipo = "TEST")
        If TEST = False Then

            If Load_Tipo = Tipo Then Return 0
            DataIDTable.Clear()
            Load_Tipo = ""
        End If
        Dim Di = New IO.DirectoryInfo(DirApp)
        ' A file named "DataID_Table 12.dat" gives "DataID_Table 12" and then the number 12 from
        ' the text after the first space. With several files the highest number wins. A lone file
        ' is used whatever its number, but among several, files numbered 0 or with unreadable
        ' names are never chosen.
        Dim Fi() As IO.FileInfo = Di.GetFiles("DataID_Table*.dat")
        Dim i As Integer = 0
        Dim max = 0
        Dim filename = ""
        If Fi.Length = 1 Then
            Try
                Dim s = Fi(0).Name.Replace(Fi(0).Extension, "")
                i = Val(s.Split(" ")(1))
                filename = Fi(0).FullName
            Catch
            End Try
        ElseIf Fi.Length > 1 Then
            For Each File In Fi
                Try
                    Dim s = File.Name.Replace(File.Extension, "")
                    i = Val(s.Split(" ")(1))
                    If i > max Then
                        max = i
                        filename = File.FullName
                    End If
                Catch
                End Try
            Next
            i = max
        End If
        If filename = "" Then
            Return 1
        End If
        NumDataIDT = i
        Dim row() As String
        Dim n As Integer = 0
        Dim CBloc As Integer = 0
        Dim CArg As Integer
        Try
            row = IO.File.ReadAllLines(filename)
            ' Sized to the line count at first; only the first n entries are filled.
            ReDim Preserve DIDT_Idx(row.Length - 1)
            ReDim Preserve DIDT_pos(row.Length - 1)
            For i = 0 To row.Length - 1
                Dim ss() As String = row(i).Split(",")
                Dim nt = ss.Length
                If TEST = False Then
                    ' The first field is compared to Tipo as written in the file, before quotes
                    ' and spaces are stripped.
                    Select Case ss(0)
                        Case Tipo
                        Case Else
                            Continue For
                    End Select
                End If
                ' Lines with fewer than 16 fields are skipped and are not counted in n.
                Select Case nt
                    Case Is >= 16
                        Dim Idt As New TipoDataIDTable()
                        For j = 0 To ss.Length - 1
                            ss(j) = ss(j).Replace(Chr(34), "").Trim()
                        Next
                        Idt.TipoScheda = Val(ss(0))
                        Idt.Blocco = Val(ss(1))
                        Idt.Parametro = Val(ss(2))
                        ' Field 3 sets both the visibility flag (anything but "0") and the numeric
                        ' visibility level.
                        Idt.Visibile = (ss(3) <> "0")
                        Idt.VisLivello = Val(ss(3))
                        Idt.Sololettura = (ss(4) = "1")
                        Idt.Allarme = (ss(5) = "1")
                        Idt.Formato = Val(ss(6))
                        Idt.Dimensione = Val(ss(7))
                        Idt.Moltiplicatore = ss(8)
                        Idt.Offset = ss(9)
                        Idt.Risoluzione = ss(10)
                        Idt.Min = ss(11)
                        Idt.ErrMin = ss(12)
                        Idt.Max = ss(13)
                        Idt.ErrMax = ss(14)
                        Idt.Descrizione = ss(15)
                        Idt.BlocPar = BlocPar(Idt.Blocco, Idt.Parametro)
                        If nt > 16 Then
                            Idt.UnitaMisura = ss(16)
                            Try
                                If nt > 17 Then
                                    ' The fields after the unit come in id/text pairs; 21 fields
                                    ' give (21 - 17) \ 2 = 2 pairs, at 17/18 and 19/20. An odd
                                    ' trailing field is ignored.
                                    Dim NumVar = (nt - 17) \ 2
                                    ReDim Preserve Idt.VariantiId(NumVar - 1)
                                    ReDim Preserve Idt.VariantiTxt(NumVar - 1)
                                    For j = 0 To NumVar - 1
                                        Idt.VariantiId(j) = ss(j * 2 + 17)
                                        Idt.VariantiTxt(j) = ss(j * 2 + 18)
                                    Next

                                End If
                            Catch
                            End Try
                        End If
                        If TEST = False Then
                            ' CArg is a running offset within the current block and restarts at 0
                            ' when the block number changes. Sizes 2, 0 and 4 in one block give
                            ' positions 0, 2 and 3, because a size of 0 counts as 1.
                            If CBloc <> Idt.Blocco Then
                                CBloc = Idt.Blocco
                                CArg = 0
                            End If
                            ' DataIDTable, DIDT_Idx and DIDT_pos stay parallel: entry n of each
                            ' describes the same parameter.
                            DataIDTable.Add(Idt)
                            DIDT_Idx(n) = Idt.BlocPar
                            DIDT_pos(n) = CArg
                            CArg += IIf(Idt.Dimensione = 0, 1, Idt.Dimensione)
                        End If
                        n += 1
                End Select
            Next
        Catch
            If TEST = False Then DataIDTable.Clear()
            Return 2
        End Try
        ' Outside TEST this trims the arrays to the rows kept. When n is 0 they become empty.
        If TEST = False Then ReDim Preserve DIDT_Idx(n - 1)
        If TEST = False Then ReDim Preserve DIDT_pos(n - 1)
        If n = 0 Then
            If TEST = False Then DataIDTable.Clear()
            Return 3
        Else
            ' Remembering the type lets a repeat call for the same type return at once.
            Load_Tipo = Tipo
            Return 0
        End If
    End Function
    ''' <summary>
    ''' The "##00" format pads to at least two digits, so BlocPar(5, 12) gives "05.12".
    ''' </summary>
    Public Function BlocPar(ByVal Blocco As Byte, ByVal Parametro As Byte) As String
        Return Format(Blocco, "##00") & "." & Format(Parametro, "##00")
    End Function
    ''' <summary>
    ''' Counts the characters after the first dot, so "0.01" gives 2 and "10" gives 0.
    ''' </summary>
    Public Function GetDecimalPlaces(ByVal Ris As String) As Integer
        If Ris Is Nothing OrElse Ris = "" Then Return 0
        Dim s = Ris.Split(".")
        If s.Length = 1 Then Return 0
        Return s(1).Length
    End Function
    ''' <summary>
    ''' GetSdfName("ABC1234", "XYZ5678") gives "ABC1234_XYZ5678"; an empty first part returns just
    ''' the second.
    ''' </summary>
    Public Function GetSdfName(ByVal ID_E As String, ByVal ID_I As String) As String
        If ID_E Is Nothing OrElse ID_E = "" Then Return ID_I
        Return ID_E & "_" & ID_I
    End Function
    ''' <summary>
    ''' Takes the first seven characters when the name contains "_"; otherwise, or if the name is
    ''' null or too short, returns "".
    ''' </summary>
    Public Function GetID_E(ByVal SdfName As String) As String
        Dim id_e As String = ""
        Try
            If SdfName.Contains("_") Then
                id_e = SdfName.Substring(0, 7)
            End If
        Catch
        End Try
        Return id_e
    End Function
    Public Function GetID_I(ByVal SdfName As String) As String
        Dim Out As String
        Try
            ' The path (cut at the last backslash, as the callers build it) and extension are dropped.
            SdfName = IO.Path.GetFileNameWithoutExtension(SdfName.Substring(SdfName.LastIndexOf("\") + 1))
            ' For "C:\dir\ABC1234_XYZ5678.sdf" this yields "XYZ5678". A name without "_" yields
            ' its first seven characters, and any name too short for that makes Substring throw,
            ' which returns "".
            If SdfName.Contains("_") AndAlso SdfName.Length >= 7 Then
                Out = SdfName.Split("_")(1).Substring(0, 7)
            Else
                Out = SdfName.Substring(0, 7)
            End If
        Catch
            Return ""
        End Try
        Return Out
    End Function

    ''' <summary>
    ''' Reads a byte as a signed 8-bit value, so 200 gives 200 - 256 = -56.
    ''' </summary>
    Public Function Byte_To_Complemento2(ByVal Valore As Byte) As Short
        If Valore > 127 Then
            Return Valore - 256
        Else
            Return Valore
        End If
    End Function
    ''' <summary>
    ''' Inverse of Byte_To_Complemento2: -56 gives 200.
    ''' </summary>
    Public Function Complemento2_To_Byte(ByVal Valore As Short) As Byte
        If Valore < 0 Then
            Return Valore + 256
        Else
            Return Valore
        End If
    End Function
    ''' <summary>
    ''' Reads a 16-bit word as signed, so 65535 gives -1 and 32768 gives -32768.
    ''' </summary>
    Public Function Word_To_Complemento2(ByVal Valore As Integer) As Integer
        If Valore > 32767 Then
            Return Valore - 65536
        Else
            Return Valore
        End If
    End Function

    ''' <summary>
    ''' Inverse of Word_To_Complemento2: -1 gives 65535.
    ''' </summary>
    Public Function Complemento2_To_Word(ByVal Valore As Integer) As Integer
        If Valore < 0 Then
            Return Valore + 65536
        Else
            Return Valore
        End If
    End Function
End Module
