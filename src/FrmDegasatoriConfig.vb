' Sets up the steam-degasser configuration form in several steps. It localizes texts and builds
' value lists for the mode controls, then walks the control tree reading each parameter control's
' tooltip as a "b.p" key. That key sizes and links the shared Cfg.MatPar matrix through MaxB and
' MaxP. Next it applies the access level in LivDeg to enable, disable or hide each control, and
' removes tab pages left with nothing visible. SetEnabParByValue only reaches cells up to MaxB and
' MaxP, so GetDimMatPar must run before it, and SetLivel sets LivDeg before SetVisEnab reads it.
Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each ItemsCP list is built as one string of "value=text" pairs joined by vbCrLf and split
    ''' back on vbCrLf. So "0=" &amp; QWE(1001) &amp; vbCrLf &amp; "1=" &amp; QWE(1005) yields two
    ''' entries, and the texts themselves must not contain a CrLf.
    ''' </summary>
    Public Sub InitMessaggi()
        Call LoadMessages(Me)
        If CONN_DIR Then
            Me.Text = Me.Text & " - " & QWE(626)  'configurazione degasatori
        End If
        NumericUpDownT32.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1004), vbCrLf)   'OFF-STAND BY
        NumericUpDownT13.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1005), vbCrLf)   'OFF-ON
        ' Here the second key is 255, not 1, so this control's non-off entry is matched to a value
        ' of 255; T21 to T24 follow the same pattern.
        NumericUpDownT14.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "255=" & QWE(1006), vbCrLf) 'OFF-TERMOSTATO
        NumericUpDownT15.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1007), vbCrLf)   'OFF-START
        NumericUpDownT16.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1008), vbCrLf)   'OFF-ON
        NumericUpDownT17.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1009), vbCrLf)   'OFF-ON
        NumericUpDownT18.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1010), vbCrLf)   'OFF-ON
        NumericUpDownT19.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1011), vbCrLf)   'OFF-ON
        NumericUpDownT20.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1012), vbCrLf)   'OFF-ON
        NumericUpDownT21.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "255=" & QWE(1013), vbCrLf) 'OFF-ATTIVO
        NumericUpDownT22.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "255=" & QWE(1014), vbCrLf) 'OFF-ON E POMPE OFF
        NumericUpDownT23.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "255=" & QWE(1015), vbCrLf) 'OFF-ON
        NumericUpDownT24.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "255=" & QWE(1016), vbCrLf) 'OFF-ON
        NumericUpDownT25.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1018), vbCrLf)   'OFF-ON
        NumericUpDownT26.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1019), vbCrLf)   'OFF-ON
        NumericUpDownT27.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1020), vbCrLf)   'OFF-ON  RIFERIMENTO A 0-10V
        NumericUpDownT28.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1021), vbCrLf)   'OFF-ON  RIFERIMENTO A 0-10V
        NumericUpDownT29.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1022), vbCrLf)   'OFF-ON
        NumericUpDownT30.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1023), vbCrLf)   'OFF-ON
        NumericUpDownT31.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1024), vbCrLf)   'OFF-ON
        NumericUpDownT33.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1025), vbCrLf)   'OFF-ON
        NumericUpDownT34.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1026), vbCrLf)   'OFF-ON
        ' This is the only list with three entries, keyed 0, 1 and 2.
        NumericUpDownT145.ItemsCP = Split("0=" & QWE(1001) & vbCrLf & "1=" & QWE(1031) & vbCrLf & "2=" & QWE(1032), vbCrLf) 'OFF-STAND BY-AUTO
        SetInOutName()
    End Sub

    ''' <summary>
    ''' Recursively finds the largest row and column used by any parameter tooltip, taking each
    ''' maximum on its own. Tooltips "3.7" and "5.2" give MaxB 5 and MaxP 7. A tooltip must contain
    ''' a dot, or Spl(1) does not exist. Only non-parameter containers are descended into.
    ''' </summary>
    Private Sub GetDimMatPar(ByRef C As Control)
        Dim ToolTip As String
        Dim Spl() As String
        If TypeOf C Is NumericUpDownT OrElse TypeOf C Is LabelT Then
            ToolTip = ToolTipPar.GetToolTip(C)
            If ToolTip <> "" Then
                Spl = Split(ToolTip, ".")
                If Spl(0) > MaxB Then
                    MaxB = Spl(0)
                End If
                If Spl(1) > MaxP Then
                    MaxP = Spl(1)
                End If
            End If
        Else
            If C.HasChildren = True Then
                For Each ChildCtrl As Control In C.Controls
                    GetDimMatPar(ChildCtrl)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Links each tagged control to its cell Cfg.MatPar(b, p), using the same tooltip walk as
    ''' GetDimMatPar. A NumericUpDownT gets its event handlers, becomes the cell's NUDT, and copies
    ''' its current value into the cell. A LabelT is appended to the cell's label list, so several
    ''' labels can share one cell. A plain Label is only listed, with no handlers and no Init flag.
    ''' </summary>
    Private Sub SetInitPar(ByRef C As Control)
        Dim ToolTip As String = ""
        Dim Spl() As String
        If TypeOf C Is NumericUpDownT Then
            ToolTip = ToolTipPar.GetToolTip(C)
            If (ToolTip <> "") Then
                ' Handlers are attached on every call, so running this twice over the same
                ' controls would raise each handler twice per event.
                AddHandler CType(C, NumericUpDownT).ValueChanged, AddressOf NumericUpDownT_ValueChanged
                AddHandler CType(C, NumericUpDownT).EnabledChanged, AddressOf NumericUpDownT_EnabledChanged
                AddHandler CType(C, NumericUpDownT).VisibleChanged, AddressOf NumericUpDownT_VisibleChanged
                AddHandler CType(C, NumericUpDownT).LostFocus, AddressOf NumericUpDownT_LostFocus
                Spl = Split(ToolTip, ".")
                ' The two tooltip parts index the matrix directly, relying on implicit
                ' string-to-integer conversion.
                Cfg.MatPar(Spl(0), Spl(1)).NUDT = CType(C, NumericUpDownT)
                Cfg.MatPar(Spl(0), Spl(1)).Value = CType(C, NumericUpDownT).Value
                Cfg.MatPar(Spl(0), Spl(1)).Init = True
            End If
        ElseIf TypeOf C Is LabelT Then
            ToolTip = ToolTipPar.GetToolTip(C)
            If (ToolTip <> "") Then
                AddHandler CType(C, LabelT).EnabledChanged, AddressOf LabelT_EnabledChanged
                AddHandler CType(C, LabelT).VisibleChanged, AddressOf LabelT_VisibleChanged
                Spl = Split(ToolTip, ".")
                ' The list is created lazily when the first label for this cell is found.
                If Cfg.MatPar(Spl(0), Spl(1)).ListLblT Is Nothing Then
                    Cfg.MatPar(Spl(0), Spl(1)).ListLblT = New List(Of LabelT)
                End If
                Cfg.MatPar(Spl(0), Spl(1)).ListLblT.Add(CType(C, LabelT))
                Cfg.MatPar(Spl(0), Spl(1)).Init = True
            End If
        ElseIf TypeOf C Is Label Then
            ToolTip = ToolTipPar.GetToolTip(C)
            If (ToolTip <> "") Then
                Spl = Split(ToolTip, ".")
                If Cfg.MatPar(Spl(0), Spl(1)).listLbl Is Nothing Then
                    Cfg.MatPar(Spl(0), Spl(1)).listLbl = New List(Of Label)
                End If
                Cfg.MatPar(Spl(0), Spl(1)).listLbl.Add(CType(C, Label))
            End If
        Else
            If C.HasChildren = True Then
                For Each ChildCtrl As Control In C.Controls
                    SetInitPar(ChildCtrl)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chooses the access level from Livello when CONN_DIR is set, otherwise from
    ''' Form1.LivelloVapore, then applies it.
    ''' </summary>
    Private Sub SetLivel()
        If CONN_DIR = True Then
            LivDeg = Livello
        Else
            LivDeg = Form1.LivelloVapore
        End If
        ' Per-control visibility must be set before ChkTabControl runs, because the tab pruning
        ' judges pages by what remains visible.
        Call sSetEnabParByLevel(TabControl1)
        Call ChkTabControl(TabControl1)
        ' t is True for any level other than 1 or 2. For example, LivDeg 3 removes
        ' TabPage_Forzature and hides both forcing panels.
        Dim t As Boolean = Not (LivDeg = 1 Or LivDeg = 2)
        If t = True Then
            TabControl_SER.TabPages.Remove(TabPage_Forzature)
        End If
        PanelForz1.Visible = Not t
        PanelForz2.Visible = Not t
    End Sub

    ''' <summary>
    ''' Looks only two levels down: each child page of C, then any TabControl placed directly on
    ''' that page. Parameters not under such a nested TabControl are not visited here.
    ''' </summary>
    Private Sub sSetEnabParByLevel(ByRef C As Control)
        For Each ChildCtrl As Control In C.Controls
            For Each CtrlTabControl As Control In ChildCtrl.Controls
                If TypeOf CtrlTabControl Is TabControl Then
                    SetEnabParByLevel(CtrlTabControl)
                End If
            Next
        Next
    End Sub

    Private Sub SetEnabParByLevel(ByRef C As Control)
        If TypeOf C Is NumericUpDownT Then
            SetVisEnab(C)
        ElseIf TypeOf C Is LabelT Then
            SetVisEnab(C)
        Else
            If C.HasChildren = True Then
                For Each ChildCtrl As Control In C.Controls
                    SetEnabParByLevel(ChildCtrl)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replays the value-changed handler for every linked NumericUpDownT so dependent controls
    ''' reflect the loaded values. Indices start at 1, so row or column 0 is never visited. The
    ''' handler receives Nothing as its event arguments.
    ''' </summary>
    Private Sub SetEnabParByValue()
        For b As Integer = 1 To MaxB
            For p As Integer = 1 To MaxP
                If Cfg.MatPar(b, p).NUDT IsNot Nothing Then
                    NumericUpDownT_ValueChanged(Cfg.MatPar(b, p).NUDT, Nothing)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Applies the rule selected by the control's DataIDTable entry (VisLivello) to the current
    ''' level. b marks a LabelT, which in several rules stays enabled where a NumericUpDownT is
    ''' disabled. For example, VisLivello 3 at level 3 disables a NumericUpDownT but enables a
    ''' LabelT, while at level 1 both are enabled.
    ''' </summary>
    Private Sub SetVisEnab(ByRef C As Control)
        Dim iDIDT As Integer
        ' This local Livello shadows the outer Livello read in SetLivel and holds LivDeg.
        Dim Livello As Integer = LivDeg
        Dim IsVisible As Boolean = True
        Dim DataTable As VarGlobal.TipoDataIDTable
        Dim b As Boolean = TypeOf C Is LabelT
        Dim ToolTip As String = ToolTipPar.GetToolTip(C)
        If ToolTip <> "" Then
            ' If the tooltip is not in DIDT_Idx, IndexOf returns -1 and the control is left
            ' untouched, including its AccessibleDescription.
            iDIDT = System.Array.IndexOf(DIDT_Idx, ToolTip)
            If iDIDT >= 0 Then
                DataTable = VarGlobal.DataIDTable(iDIDT)
                Select Case DataTable.VisLivello
                    Case 0 'invisibile a tutti
                        IsVisible = False
                    Case 1 ' visibile e abilitato solo per il costruttore, per LabelT visibile
                        If b = True Then
                            C.Enabled = True
                        Else
                            C.Enabled = False
                        End If
                    Case 2 ' visibile e abilitato solo per costruttore ed installatore
                        C.Enabled = True
                    Case 3   ' visibile e abilitato solo per costruttore e manitenzione, disabilitato e visibile per installatore
                        If (Livello = 3) Then
                            If b = True Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        Else
                            C.Enabled = True
                        End If
                    Case 4 'invisibile per manutentore, visibile e abilitato per cloutente e costruttore, 
                        If (Livello = 3) Then 'invisibile per manutentore
                            IsVisible = False
                        Else
                            If b = True Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        End If
                    ' With a level outside 1 to 3, this rule changes neither Enabled nor
                    ' visibility.
                    Case 5
                        If (Livello = 1) Then 'abilitato solo per Costruttore
                            C.Enabled = True
                        ElseIf (Livello = 2) Then 'abilitato per manutentore e costruttore installatore
                            If b = True Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        ElseIf (Livello = 3) Then 'invisibile per manutentore, visibile e abilitato per cloutente e costruttore, 
                            IsVisible = False
                        End If
                    Case 6
                        If (Livello = 3) Then 'invisibile per manutentore, visibile e abilitato per cloutente e costruttore, 
                            IsVisible = False
                        Else
                            C.Enabled = True
                        End If
                    Case 7
                        If (Livello = 1) Then 'abilitato solo per Costruttore
                            If b = True Then
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        Else
                            IsVisible = False
                        End If
                    Case 8
                        If (Livello = 1) Then 'abilitato solo per Costruttore
                            C.Enabled = True
                        Else
                            IsVisible = False
                        End If
                    Case 9
                        If (Livello = 1) Then 'abilitato solo per Costruttore  Installatore  
                            C.Enabled = True
                        Else
                            If b = True Then  'abilitato solo per Installatore e visibile per cliente ed utente 
                                C.Enabled = True
                            Else
                                C.Enabled = False
                            End If
                        End If
                    ' Any unlisted VisLivello value hides the control.
                    Case Else
                        IsVisible = False
                End Select
                ' Assigning False to a control already reporting not visible need not raise
                ' VisibleChanged, so the matching handler is called directly to still run its hide
                ' logic.
                If IsVisible = False Then
                    If C.Visible = False Then
                        If b = True Then
                            LabelT_VisibleChanged(C, Nothing)
                        Else
                            NumericUpDownT_VisibleChanged(C, Nothing)
                        End If
                    End If
                    C.Visible = False
                End If
                ' The outcome is recorded as "SI" or "NO". Visible controls are never set Visible
                ' = True here; only hiding is applied.
                If IsVisible = True Then
                    C.AccessibleDescription = "SI"
                Else
                    C.AccessibleDescription = "NO"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Considers only pages of C that hold exactly one control, and only when that control is a
    ''' TabControl. ChkTabPage prunes that inner control's pages and reports whether any remain.
    ''' Emptied outer pages are collected first and removed after the loop, so the Controls
    ''' collection being enumerated is not changed mid-loop.
    ''' </summary>
    Private Sub ChkTabControl(ByRef C As Control)
        Dim visible As Boolean
        Dim TabCtrl As Control
        Dim ListTabPage As New List(Of TabPage)
        If C.HasChildren Then
            For Each ChildCtrl As Control In C.Controls
                If ChildCtrl.Controls.Count = 1 Then
                    If TypeOf ChildCtrl.Controls(0) Is TabControl Then
                        TabCtrl = ChildCtrl.Controls(0)
                        visible = ChkTabPage(TabCtrl)
                        If visible = False Then
                            ListTabPage.Add(ChildCtrl)
                        End If
                    End If
                End If
            Next
        End If
        For Each t As TabPage In ListTabPage
            ' Removal always targets TabControl1, whatever control was passed as C.
            TabControl1.TabPages.Remove(t)
        Next
    End Sub

    ''' <summary>
    ''' For each inner page, scans its direct children with CtrlVisible and stops at the first True.
    ''' A page with no match, or with no children at all, is removed after the loop. Returns True if
    ''' at least one page survives. When C has no children, the result is the default False.
    ''' </summary>
    Private Function ChkTabPage(ByRef C As Control) As Boolean
        Dim visible As Boolean
        Dim ListTabPage As New List(Of TabPage)
        Dim b As Boolean
        If C.HasChildren Then
            For Each ChildCtrl As Control In C.Controls
                b = False
                For Each ChildCtrl1 In ChildCtrl.Controls
                    b = CtrlVisible(ChildCtrl1)
                    If b = True Then
                        Exit For
                    End If
                Next
                If b = False Then
                    ListTabPage.Add(ChildCtrl)
                End If
            Next
            For Each t As TabPage In ListTabPage
                CType(C, TabControl).TabPages.Remove(t)
            Next
            If CType(C, TabControl).TabPages.Count = 0 Then
                Return False
            Else
                Return True
            End If
        End If
        Return visible
    End Function

End Class
