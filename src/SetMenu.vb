' Loads translated UI text from .lng language files and applies it to Windows Forms. LanguageOK
' checks a file's layout against a fixed table of section headers and grows the shared NumMessaggi
' and ArrayControlMessages to the expected line count. SetMessages then reads that many lines into
' ArrayControlMessages (per-form sections) and QWE (the trailing ***Box messages), and passes each
' open form to CallExist. LoadMessages takes a form's section, builds an array indexed by each
' entry's numeric tag and hands it to LoadRecursive, which sets the text of each control whose Tag
' holds an index. SaveINI and LoadINI store the chosen language name and select it again through
' Form1's language menu.
Imports System.IO
Imports System.Text
Module SetMenu
    ''' <summary>
    ''' One parsed line of a language file. For a message line, Tag is the integer before the first
    ''' comma and Message is the text between the first and last double quote. For a section header,
    ''' Message holds the ***Name line and Tag is left at 0.
    ''' </summary>
    Public Structure TipoMess
        Dim Message As String
        Dim Tag As Int16
    End Structure
    Public Language As String
    ''' <summary>
    ''' Number of lines SetMessages reads from a language file. LanguageOK raises it to the last
    ''' value of its header table (3086) and never lowers it.
    ''' </summary>
    Public NumMessaggi As Integer
    ''' <summary>
    ''' Holds one entry for each line before the ***Box header, at index line number minus one.
    ''' SetMessages shrinks it so it ends just before ***Box.
    ''' </summary>
    Public ArrayControlMessages() As TipoMess = {}
    ''' <summary>
    ''' Texts from the ***Box section, ordered by their numeric id, with the id removed.
    ''' </summary>
    Public QWE As New ArrayList
    ''' <summary>
    ''' Ritorna false se viene trovato un errore nel file inglese!
    ''' </summary>
    Public Function LanguageOK(ByVal L As String) As Boolean
        Dim A() As String
        Dim I, Indice As Integer
        Dim Messaggio As String
        Dim NumLinea(20) As Integer
        Dim FileErr As String
        Dim LineaCont(20) As String

        ' NumLinea(k) is the 1-based line where header LineaCont(k) must appear, built as running
        ' sums of section sizes: 1, 1+58=59, 59+4=63, and so on up to ***Box at 2090. Slot 20 is
        ' 2090+996=3086, the total line count, and has no header text.
        Indice = 0
        NumLinea(Indice) = 1
        LineaCont(Indice) = "***Form1"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 58
        LineaCont(Indice) = "***FrmNewInst"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 4
        LineaCont(Indice) = "***FrmInstallazione"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 44
        LineaCont(Indice) = "***FrmBririzo"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 161
        LineaCont(Indice) = "***FrmCaldaiaL1"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 254
        LineaCont(Indice) = "***FrmGestioneImpianto"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 144
        LineaCont(Indice) = "***FrmConsumiSlave"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 3
        LineaCont(Indice) = "***FrmGSM"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 7
        LineaCont(Indice) = "***FrmContabilizzazione"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 112
        LineaCont(Indice) = "***FrmClima"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 143
        LineaCont(Indice) = "***FrmMBUS"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 33
        LineaCont(Indice) = "***FrmCallConfig"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 25
        LineaCont(Indice) = "***FrmChangeMbus"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 3
        LineaCont(Indice) = "***FrmModConsSlave"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 7
        LineaCont(Indice) = "***FrmModbus"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 34
        LineaCont(Indice) = "***FrmVaporeL1"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 831
        LineaCont(Indice) = "***FrmVaporeModbus"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 84
        LineaCont(Indice) = "***FrmVaporeGestioneImpianto"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 138
        LineaCont(Indice) = "***FrmPwdVap"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 4
        LineaCont(Indice) = "***Box"
        Indice = Indice + 1
        NumLinea(Indice) = NumLinea(Indice - 1) + 996

        ' Grows the shared count and array so SetMessages can read a checked file in full. A
        ' larger value set earlier is kept.
        If (NumMessaggi < NumLinea(20)) Then
            NumMessaggi = NumLinea(20)
            Array.Resize(ArrayControlMessages, NumLinea(20))
        End If

        FileErr = DirDocuments + "\" + L.Substring(L.LastIndexOf("\") + 1).Replace("lng", "log")
        Messaggio = ""

        Try
            ' A read failure ends the function with its default result, False.
            A = File.ReadAllLines(L, Encoding.UTF8)
        Catch ex As Exception
            Exit Function
        End Try

        ' The file must have at least NumMessaggi lines, and its first line must start with
        ' ***Form1 followed by a space. Anything else returns False.
        If A.Length = 0 OrElse A.Length < NumMessaggi OrElse A(0).IndexOf(" ") < 0 Then Exit Function
        Messaggio = A(0)
        Messaggio = Messaggio.Substring(0, Messaggio.IndexOf(" "))
        If Messaggio = LineaCont(0) Then
            Try
                ' A(I) is line I+1 of the file, which is why header positions are looked up with
                ' I+1.
                For I = 1 To A.Length - 1
                    Messaggio = A(I)
                    ' Blank lines are allowed only beyond the expected line count.
                    If Messaggio = "" Then
                        If I < NumMessaggi Then GoTo ERRORE__
                        Continue For
                    End If
                    If Messaggio.StartsWith("***") Then
                        Indice = Array.IndexOf(NumLinea, I + 1)
                        If Indice >= 0 AndAlso Messaggio = LineaCont(Indice) Then
                            Continue For
                        Else
                            GoTo ERRORE__
                        End If
                    End If
                    ' Every other line needs a comma and two separate double quotes, the
                    ' number,"text" shape that SetMessages parses.
                    If Not Messaggio.Contains(",") Then
                        Console.WriteLine(I.ToString + " MANCA ,")
                        GoTo ERRORE__
                    End If
                    If Not Messaggio.Contains("""") Then
                        Console.WriteLine(I.ToString + " MANCA """)
                        GoTo ERRORE__
                    End If

                    ' When the first and last quote are at the same index, the line has only one
                    ' quote.
                    If Messaggio.IndexOf(""""c) = Messaggio.LastIndexOf(""""c) Then
                        Console.WriteLine(I.ToString + " MANCA una """)
                        GoTo ERRORE__
                    End If
                Next

            Catch
                GoTo ERRORE__
            End Try
            ' Reached only when every line has passed. Any failure jumps past this line, and the
            ' function returns False.
            Return True
        End If
ERRORE__:
        'File INGLESE NON CORRETTO!
    End Function

    Public Sub SaveINI()
        ' Writes a single Language=<name> line to <title>.ini in DirAllUsers, replacing any
        ' earlier file. Errors are shown in a message box instead of being raised.
        Dim fnum As Integer = FreeFile()

        Try
            FileOpen(fnum, DirAllUsers + "\" + My.Application.Info.Title + ".ini", OpenMode.Output)
            Try
                PrintLine(fnum, "Language=" + Language)
            Catch ex As Exception
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End Try
            ' Runs even when the write fails, so the file number is released.
            FileClose(fnum)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the startup language. It uses the saved name if Form1's language menu has an enabled
    ''' item with that text, and otherwise the first enabled item. If no item is enabled, nothing is
    ''' selected.
    ''' </summary>
    Public Sub LoadINI()
        Dim fnum As Integer
        Dim I As Integer

        If (File.Exists(DirAllUsers + "\" + My.Application.Info.Title + ".ini")) Then

            fnum = FreeFile()
            FileOpen(fnum, DirAllUsers + "\" + My.Application.Info.Title + ".ini", OpenMode.Input)
            Try
                ' Substring(9) drops the nine characters of "Language=", the prefix that SaveINI
                ' writes.
                Language = LineInput(fnum).Substring(9)
                FileClose(fnum)
                For I = 1 To Form1.mnuLanguage.DropDownItems.Count
                    If Form1.mnuLanguage.DropDownItems(I - 1).ToString = Language Then
                        If Form1.mnuLanguage.DropDownItems(I - 1).Enabled Then
                            ' Here the saved name string is passed as the sender, while the
                            ' fallback below passes the menu item itself.
                            Form1.smnuLanguage_Click(Language, Nothing)
                            Exit Sub
                        End If
                    End If
                Next
            Catch
                ' An empty or too-short file makes LineInput or Substring fail. The file is then
                ' only closed, and the default choice below is used.
                FileClose(fnum)
            End Try
        End If
        For I = 1 To Form1.mnuLanguage.DropDownItems.Count
            If Form1.mnuLanguage.DropDownItems(I - 1).Enabled Then
                Form1.smnuLanguage_Click(Form1.mnuLanguage.DropDownItems(I - 1), Nothing)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the first NumMessaggi lines of DirLNG\&lt;L&gt;.lng, so LanguageOK must have set
    ''' NumMessaggi first. A shorter file makes ReadLine return Nothing, and the StartsWith call
    ''' that follows throws.
    ''' </summary>
    Public Sub SetMessages(ByVal L As String)
        Array.Clear(ArrayControlMessages, 0, ArrayControlMessages.Length)
        QWE.Clear()
        Dim mystr As String
        Dim J, K As Integer
        Dim Nome As Object

        Using TF = New FileIO.TextFieldParser(DirLNG + "\" + L + ".lng", Encoding.UTF8)
            mystr = ""
            Dim ii As Integer
            For ii = 1 To NumMessaggi
                mystr = TF.ReadLine()
                If (mystr.StartsWith("***")) Then
                    If mystr = "***Box" Then
                        ' At ***Box on line ii, the array is cut to ii-1 entries, so it keeps only
                        ' the lines before the header.
                        ReDim Preserve ArrayControlMessages(ii - 2)
                        For J = ii + 1 To NumMessaggi
                            mystr = TF.ReadLine()
                            ' Each remaining line becomes a sort key: 12,"Stop" becomes 0012_Stop.
                            ' The zero padding makes string order match numeric order for ids from
                            ' 0 to 9999.
                            QWE.Add(Format(Val(mystr.Substring(0, mystr.IndexOf(","))), "0000") + "_" + mystr.Substring(mystr.IndexOf(""""c) + 1, (mystr.LastIndexOf(""""c) - (mystr.IndexOf(""""c))) - 1))
                        Next

                        QWE.Sort()

                        For K = 1 To QWE.Count
                            ' Removing the five-character NNNN_ prefix leaves the texts in id
                            ' order, so QWE(0) holds the text with the smallest id.
                            QWE(K - 1) = QWE(K - 1).Remove(0, 5)
                        Next

                        Exit For
                    Else
                        If mystr.Contains("***Form1") Then
                            Try
                                ' The first line carries extra text after ***Form1. Only the part
                                ' before the first space is stored, so that LoadMessages can match
                                ' "***" + form name.
                                mystr = mystr.Substring(0, mystr.IndexOf(" "))
                            Catch
                            End Try
                        End If
                        ArrayControlMessages(ii - 1).Message = mystr

                    End If
                Else
                    ' Tag is the number before the first comma. Message is the text between the
                    ' outermost quotes, with one trailing space removed.
                    ArrayControlMessages(ii - 1).Tag = CType(mystr.Substring(0, mystr.IndexOf(",")), Int16)
                    ArrayControlMessages(ii - 1).Message = mystr.Substring(mystr.IndexOf(""""c) + 1, mystr.LastIndexOf(""""c) - (mystr.IndexOf(""""c)) - 1)
                    If Not ArrayControlMessages(ii - 1).Message.StartsWith("***") Then
                        If ArrayControlMessages(ii - 1).Message.EndsWith(" ") Then
                            ArrayControlMessages(ii - 1).Message = ArrayControlMessages(ii - 1).Message.Remove(ArrayControlMessages(ii - 1).Message.Length - 1, 1)
                        End If
                    End If

                End If
            Next
            TF.Close()
        End Using

        ' Each open form is passed to CallExist with the name InitMessaggi. Exceptions are
        ' ignored, so one form cannot stop the rest.
        For Each Nome In My.Application.OpenForms
            Try
                CallExist(Nome, "InitMessaggi", Nothing)
            Catch

            End Try
        Next
    End Sub
    ''' <summary>
    ''' Finds the section headed ***&lt;form name&gt;, collects its entries by tag and applies them.
    ''' A form with no section is left unchanged.
    ''' </summary>
    Public Sub LoadMessages(ByVal F As System.Windows.Forms.Form)
        Dim I, J As Integer
        Dim Y As Short

        For I = 0 To ArrayControlMessages.Length - 1
            If ArrayControlMessages(I).Message = "***" + F.Name Then
                Y = I + 1
                Do
                    I += 1
                Loop While (I <> ArrayControlMessages.Count - 1 AndAlso Not (ArrayControlMessages(I + 1).Message.StartsWith("***")))
                ' Dim takes an upper bound, so CM has I-Y+2 slots. For example, Form1's entries
                ' are at indexes 1 to 57, so Y=1 and I=57, and CM(57) has 58 slots; its tags must
                ' stay within 0 to 57.
                Dim CM(I - Y + 1) As String
                For J = Y To I
                    ' Entries are placed by tag, not by their order in the file. A tag outside
                    ' CM's range throws, and with a duplicate tag the later text wins.
                    CM(ArrayControlMessages(J).Tag) = ArrayControlMessages(J).Message
                Next
                ' The form's own Tag selects its caption.
                If F.Tag <> Nothing Then
                    F.Text = CM(F.Tag)
                End If
                LoadRecursive(F, CM)

                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Walks C's controls and chooses a branch by exact runtime type name. A class derived from
    ''' MenuStrip, DataGridView or StatusStrip therefore goes to the Case Else branch.
    ''' </summary>
    Public Sub LoadRecursive(ByVal C As Object, ByVal AF() As String)

        Dim ctl As Control
        Dim MyStrip As MenuStrip
        Dim fff As ToolStripMenuItem
        Dim DDD, aaa, bbb As Object
        Dim MyDataGridView As DataGridView
        Dim Col As DataGridViewColumn
        Dim MyToolStrip As ToolStrip

        For Each ctl In C.Controls
            Select Case ctl.GetType.Name
                Case "MenuStrip"
                    MyStrip = CType(ctl, MenuStrip)
                    ' Menu texts are set for the top items and three nested drop-down levels.
                    ' Deeper items are not reached, and below the top level only ToolStripMenuItem
                    ' entries are handled.
                    For Each fff In MyStrip.Items
                        If (fff.Tag <> Nothing) Then
                            fff.Text = AF(CType(fff.Tag, Integer))
                        End If
                        For Each DDD In CType(fff, ToolStripMenuItem).DropDownItems
                            If TypeOf DDD Is ToolStripMenuItem Then
                                If (DDD.Tag <> Nothing) Then
                                    DDD.Text = AF(DDD.Tag)
                                End If
                                For Each aaa In DDD.DropDownItems
                                    If TypeOf aaa Is ToolStripMenuItem Then
                                        If (aaa.Tag <> Nothing) Then
                                            aaa.Text = AF(aaa.Tag)
                                        End If
                                        For Each bbb In aaa.DropDownItems
                                            If TypeOf bbb Is ToolStripMenuItem Then
                                                If (bbb.Tag <> Nothing) Then
                                                    bbb.Text = AF(bbb.Tag)
                                                End If
                                            End If
                                        Next bbb
                                    End If
                                Next aaa
                            End If
                        Next DDD
                    Next fff
                Case "DataGridView"
                    MyDataGridView = CType(ctl, DataGridView)
                    For Each Col In MyDataGridView.Columns
                        If (Col.Tag <> Nothing) Then
                            ' Column headers and the Case Else branch check that the tag is inside
                            ' AF. Menu and status items use their tag without this check.
                            If AF.Length > Val(Col.Tag) Then
                                Col.HeaderText = AF(CInt(Col.Tag))
                            End If
                        End If
                    Next Col
                Case "StatusStrip"
                    ' StatusStrip derives from ToolStrip, so this cast gives access to its Items.
                    MyToolStrip = CType(ctl, ToolStrip)
                    For Each aaa In MyToolStrip.Items
                        If (aaa.Tag <> Nothing) Then
                            aaa.Text = AF(aaa.Tag)
                        End If

                    Next
                Case Else
                    ' Every TabPage also gets a lavender background when its form's texts are
                    ' loaded.
                    If ctl.GetType.Name = "TabPage" Then
                        ctl.BackColor = Color.Lavender
                    End If


                    ' Only this branch recurses, so nested controls are reached only through Case
                    ' Else. Children are handled before the control's own text is set.
                    If (ctl.HasChildren) Then
                        LoadRecursive(ctl, AF)
                    End If
                    If (ctl.Tag <> Nothing) Then
                        If AF.Length > Val(ctl.Tag) Then
                            ctl.Text = AF(CType(ctl.Tag, Integer))
                        End If
                    End If
            End Select
        Next

    End Sub
End Module
