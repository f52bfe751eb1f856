Imports System.Drawing.Drawing2D
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the components container
        ' throws. The exception still propagates once the base call has finished.
        Try
            ' When disposing is False, the call comes from the finalizer and other managed objects
            ' may already be finalized, so components is touched only on an explicit Dispose.
            ' AndAlso puts the Nothing check first because components starts as Nothing and stays
            ' so until something assigns it.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it. Those
                ' components need not be in the form's Controls collection, so the base call below
                ' would not reach them.
                components.Dispose()
            End If
        Finally
            ' Form's own Dispose releases the window handle and disposes the controls in its
            ' Controls collection, so the control fields below are cleaned up through this call
            ' rather than one by one. Leaving it out would keep them and the handle alive.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause that names one is wired through the
    ''' field. Assigning a new control to the field moves those handlers onto the new control.
    ''' Renaming or removing a field breaks every Handles clause that names it. Being Friend, the
    ''' controls can be reached by any code in the same assembly.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each WithEvents field starts as Nothing. While it is Nothing, the Handles clauses that name
    ''' it are attached to no control, and reading any member through the field throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents TB10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click both for a mouse click and for keyboard activation, so a Click handler
    ''' cannot assume the mouse was used.
    ''' </summary>
    Friend WithEvents ButtonM As System.Windows.Forms.Button
    ''' <summary>
    ''' A TrackBar's Value is an Integer that must lie between Minimum and Maximum. Setting it
    ''' outside that range from code throws ArgumentOutOfRangeException instead of clamping.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TBI As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BL2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A TextBox's Text is never Nothing; an empty box returns "". Converting that with CInt or
    ''' CDbl throws InvalidCastException, so numeric reads of a box the user left empty need a check
    ''' first.
    ''' </summary>
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents BL3 As System.Windows.Forms.Button
    Friend WithEvents BL1 As System.Windows.Forms.Button
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents TB6 As System.Windows.Forms.TextBox
    Friend WithEvents TB9 As System.Windows.Forms.TextBox
    Friend WithEvents TB8 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BL7 As System.Windows.Forms.Button
    Friend WithEvents BL6 As System.Windows.Forms.Button
    Friend WithEvents BL5 As System.Windows.Forms.Button
    Friend WithEvents BL4 As System.Windows.Forms.Button
    Friend WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonL As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabControl shows only its selected TabPage. Controls on the other pages still exist and
    ''' keep their values while hidden.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabPage is shown only while it sits in its TabControl's TabPages collection. Removing it
    ''' hides it but does not dispose it.
    ''' </summary>
    Friend WithEvents TP1 As System.Windows.Forms.TabPage
    Friend WithEvents TP2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value must lie between MinDate and MaxDate. Assigning a date outside that
    ''' span throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DTPF As System.Windows.Forms.DateTimePicker
    Friend WithEvents BF_ON As System.Windows.Forms.Button
    Friend WithEvents BF_OFF As System.Windows.Forms.Button
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L10 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents ButtonLS As System.Windows.Forms.Button
    Friend WithEvents L28 As System.Windows.Forms.Label
    Friend WithEvents L27 As System.Windows.Forms.Label
    Friend WithEvents L26 As System.Windows.Forms.Label
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents L24_1 As System.Windows.Forms.Label
    Friend WithEvents L33 As System.Windows.Forms.Label
    Friend WithEvents L32 As System.Windows.Forms.Label
    Friend WithEvents L31 As System.Windows.Forms.Label
    Friend WithEvents L30 As System.Windows.Forms.Label
    Friend WithEvents L29 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a CheckBox's Checked from code raises CheckedChanged just as a click does, but only
    ''' when the value actually changes. Handlers therefore also run during programmatic updates.
    ''' </summary>
    Friend WithEvents CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents CB6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A DomainUpDown's current value is its Text and SelectedItem, taken from its Items
    ''' collection. When ReadOnly is False, the user can type text that matches no item, and
    ''' SelectedItem then does not follow the typed text.
    ''' </summary>
    Friend WithEvents DUD16 As System.Windows.Forms.DomainUpDown
    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal held between Minimum and Maximum. Assigning a number
    ''' outside that range from code throws ArgumentOutOfRangeException, while text the user types
    ''' outside it is pulled back to the nearest bound when the control validates.
    ''' </summary>
    Friend WithEvents NUD14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DUD14 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DUD17 As System.Windows.Forms.DomainUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DUD15 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar raises ValueChanged for changes made from code as well as by the user, but raises
    ''' Scroll only for user movement. Which event a handler uses decides whether code-driven
    ''' changes reach it.
    ''' </summary>
    Friend WithEvents TrackBar_CI3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls inside a GroupBox are positioned relative to it and are hidden or disabled along
    ''' with it, so disabling the group disables every child without touching their own Enabled
    ''' values.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_CI2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_CI1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents BL9 As System.Windows.Forms.Button
    Friend WithEvents NUD15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents L37 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents NUD16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ButtonKPO_L As System.Windows.Forms.Button
    Friend WithEvents ButtonKPO_I As System.Windows.Forms.Button
    Friend WithEvents ButtonKM As System.Windows.Forms.Button
    Friend WithEvents ButtonKS As System.Windows.Forms.Button
    Friend WithEvents ButtonKA As System.Windows.Forms.Button
    Friend WithEvents GB_Zona2 As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_TC_Est_Z2 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Converting a NumericUpDown's Decimal Value with CInt uses banker's rounding: CInt(2.5D)
    ''' gives 2 and CInt(3.5D) gives 4, which can surprise code that expects halves to round up.
    ''' </summary>
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Inv_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents NUD_TR_Est_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TM_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_OS_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TR_Inv_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonKL As System.Windows.Forms.Button
    Friend WithEvents GB_Zona1 As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_TC_Est_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Inv_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents NUD_TR_Est_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TM_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_OS_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TR_Inv_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonKI As System.Windows.Forms.Button
    Friend WithEvents GB_Generale As System.Windows.Forms.GroupBox
    Friend WithEvents DUD_TA As System.Windows.Forms.DomainUpDown
    ''' <summary>
    ''' Increment sets only the step used by the arrows and arrow keys. Each step raises
    ''' ValueChanged, so holding an arrow down fires the handler once per step.
    ''' </summary>
    Friend WithEvents NUD_LR_Est As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LR_Inv As System.Windows.Forms.NumericUpDown
    Friend WithEvents DUD_PO_Inv As System.Windows.Forms.DomainUpDown
    Friend WithEvents DUD_PO_Est As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents DUD_MV As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents NUD_LC_Est As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LC_Inv As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A StatusStrip keeps its labels in its Items collection, not in the form's Controls
    ''' collection. Searching Controls by name will not find them.
    ''' </summary>
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A ToolStripStatusLabel is a ToolStripItem rather than a Control, so it has no window handle
    ''' of its own and is drawn by its owning strip.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel23 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel22 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelP1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a plain container. Its children move, hide and disable together with it, and
    ''' their Location values are relative to the panel.
    ''' </summary>
    Friend WithEvents P_SK As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' DataGridView cell values are Objects. A cell in the new-row line can hold Nothing and a
    ''' data-bound cell can hold DBNull.Value, so a value must be checked before it is converted.
    ''' </summary>
    Friend WithEvents DGV_SK As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonA_Ks As System.Windows.Forms.Button
    Friend WithEvents GB_Param As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonI_Ks As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents P14 As System.Windows.Forms.Panel
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents P8 As System.Windows.Forms.Panel
    Friend WithEvents P9 As System.Windows.Forms.Panel
    Friend WithEvents P13 As System.Windows.Forms.Panel
    Friend WithEvents P10 As System.Windows.Forms.Panel
    Friend WithEvents P12 As System.Windows.Forms.Panel
    Friend WithEvents P11 As System.Windows.Forms.Panel
    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents P_SS As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' When ThreeState is True, a CheckBox in the Indeterminate state still reports Checked as
    ''' True. Only CheckState tells the two states apart.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' When AllowUserToAddRows is True, Rows.Count includes the blank new-row line. A grid showing
    ''' two data rows reports 3, so loops over rows must skip the row whose IsNewRow is True.
    ''' </summary>
    Friend WithEvents DGV_SS As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents L91 As System.Windows.Forms.Label
    Friend WithEvents L90 As System.Windows.Forms.Label
    Friend WithEvents L96 As System.Windows.Forms.Label
    Friend WithEvents L95 As System.Windows.Forms.Label
    Friend WithEvents L93 As System.Windows.Forms.Label
    Friend WithEvents L92 As System.Windows.Forms.Label
    Friend WithEvents L94 As System.Windows.Forms.Label
    Friend WithEvents LabelCP14 As System.Windows.Forms.Label
    Friend WithEvents LabelCP7 As System.Windows.Forms.Label
    Friend WithEvents LabelCP13 As System.Windows.Forms.Label
    Friend WithEvents LabelCP12 As System.Windows.Forms.Label
    Friend WithEvents LabelCP6 As System.Windows.Forms.Label
    Friend WithEvents LabelCP5 As System.Windows.Forms.Label
    Friend WithEvents LabelCP11 As System.Windows.Forms.Label
    Friend WithEvents LabelCP10 As System.Windows.Forms.Label
    Friend WithEvents LabelCP9 As System.Windows.Forms.Label
    Friend WithEvents LabelCP8 As System.Windows.Forms.Label
    Friend WithEvents LabelCP4 As System.Windows.Forms.Label
    Friend WithEvents LabelCP3 As System.Windows.Forms.Label
    Friend WithEvents LabelCP2 As System.Windows.Forms.Label
    Friend WithEvents LabelCP1 As System.Windows.Forms.Label
    Friend WithEvents TB13 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' With Wrap left False, a DomainUpDown stops at the first or last item instead of cycling.
    ''' Stepping up from the last item leaves the selection unchanged.
    ''' </summary>
    Friend WithEvents DUDT As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents BL10 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents DUDZ1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents DUDZ2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents ButtonKL_L As System.Windows.Forms.Button
    Friend WithEvents ButtonKL_I As System.Windows.Forms.Button
    Friend WithEvents LTS As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LTR As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ButtonMC As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BL8 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    ''' <summary>
    ''' TickFrequency affects only the drawn marks. SmallChange sets the step for the arrow keys,
    ''' and LargeChange sets the step for Page Up, Page Down and clicks on the track.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4H As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_CI3H As System.Windows.Forms.TrackBar
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. Whoever
    ''' created the old image remains responsible for disposing it.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WithEvents accepts only class or interface types. Handles clauses on this field can attach
    ''' only to events that lorvaDex.MyPB itself declares.
    ''' </summary>
    Friend WithEvents myPB As lorvaDex.MyPB
    ''' <summary>
    ''' A check box cell's new value is committed only when the cell leaves edit mode or CommitEdit
    ''' is called. After a click, CellValueChanged can therefore lag until focus moves, unless the
    ''' edit is committed explicitly.
    ''' </summary>
    Friend WithEvents C_C As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A DataGridView column can belong to only one grid at a time. Adding a column that is already
    ''' in another grid's Columns collection throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents CI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' This is a Public field, so code outside the assembly can read it or replace it. The Friend
    ''' controls above are reachable only within the assembly.
    ''' </summary>
    Public Cfg As TipoCfgClima

    ''' <summary>
    ''' Despite the name, this holds a whole TabSlaveBririzoDataTable, not one row. It is Public, so
    ''' code outside the assembly can read it or replace it.
    ''' </summary>
    Public DS_Row As New DatabaseDataSet.TabSlaveBririzoDataTable

    ''' <summary>
    ''' A class-level Dim is Private, so this is visible only inside FrmClima.
    ''' </summary>
    Dim CfgKronos As VarGlobal.TipoCfgKronos

    ''' <summary>
    ''' These fields are Private and start False until code sets them.
    ''' </summary>
    Dim InModifica As Boolean
    Dim InvioConfInCorso As Boolean
    Dim NoControl As Boolean
    ''' <summary>
    ''' This field is Private and starts at 0 until it is assigned.
    ''' </summary>
    Dim CodiceSchedaKronos As Integer

    ''' <summary>
    ''' This starts as Nothing, not an empty string. The = operator treats Nothing as equal to "",
    ''' but calling Length or other String members on it throws.
    ''' </summary>
    Dim RevIcone As String

    ''' <summary>
    ''' This starts as Nothing. Reading X, Y or Button before it is first assigned throws
    ''' NullReferenceException. It holds a reference to the event arguments it was given, not a copy
    ''' of the coordinates.
    ''' </summary>
    Dim MousePointerPosition As System.Windows.Forms.MouseEventArgs
    ''' <summary>
    ''' This starts False and stays False until code sets it.
    ''' </summary>
    Dim OnDrag As Boolean
    ''' <summary>
    ''' A Byte holds only 0 to 255. Under Visual Basic's default integer checks, assigning a value
    ''' outside that range throws OverflowException rather than wrapping.
    ''' </summary>
    Dim LevelDrag As Byte
    ''' <summary>
    ''' These bounds all start at 0. Until they are assigned, any comparison against them uses 0 for
    ''' both the minimum and the maximum.
    ''' </summary>
    Dim LabelX_min As Integer
    Dim LabelX_max As Integer
    Dim LabelY_min As Integer
    Dim LabelY_max As Integer
    ''' <summary>
    ''' Both label references start as Nothing. Any member access on them before they are assigned
    ''' throws NullReferenceException.
    ''' </summary>
    Dim LabelSource As System.Windows.Forms.Label
    Dim LabelDestination As System.Windows.Forms.Label

    ''' <summary>
    ''' This is Private and starts False.
    ''' </summary>
    Dim Pressed As Boolean

End Class
