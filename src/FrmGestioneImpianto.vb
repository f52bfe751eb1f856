' Declares the controls and working state of a Windows Forms form as one partial piece of
' FrmGestioneImpianto; VB merges every Partial declaration of that class into a single type at
' compile time. Each control field is declared WithEvents, so any method of the class can attach
' to its events with a Handles clause. Seven public TipoCfgOut records, plus general, state and
' time-programming records, sit beside seven typed output DataTables and two other typed tables,
' all created with New when the form is constructed. Private flags, indices and collections hold
' the state that event handlers share between calls.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    Private components As IContainer
    ''' <summary>
    ''' Friend access lets any code in the same assembly, other forms included, read and change
    ''' these controls directly. Assigning a different control to one of these fields moves its
    ''' Handles bindings to the new control.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TP3 As TabPage
    Friend WithEvents LabelStatusID As Label
    Friend WithEvents StatusStrip3 As StatusStrip
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents Label545 As Label
    Friend WithEvents StatusStrip2 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents Label546 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents LabelCP14 As Label
    Friend WithEvents LabelCP21 As Label
    Friend WithEvents LabelCP7 As Label
    Friend WithEvents LabelCP13 As Label
    Friend WithEvents LabelCP12 As Label
    Friend WithEvents LabelCP6 As Label
    Friend WithEvents LabelCP5 As Label
    Friend WithEvents LabelCP15 As Label
    Friend WithEvents LabelCP19 As Label
    Friend WithEvents LabelCP18 As Label
    Friend WithEvents LabelCP17 As Label
    Friend WithEvents LabelCP16 As Label
    Friend WithEvents LabelCP11 As Label
    Friend WithEvents LabelCP10 As Label
    Friend WithEvents LabelCP9 As Label
    Friend WithEvents LabelCP8 As Label
    Friend WithEvents LabelCP4 As Label
    Friend WithEvents LabelCP3 As Label
    Friend WithEvents LabelCP2 As Label
    Friend WithEvents LabelCP20 As Label
    Friend WithEvents LabelCP1 As Label
    Friend WithEvents P21 As Panel
    Friend WithEvents P14 As Panel
    Friend WithEvents P7 As Panel
    Friend WithEvents P15 As Panel
    Friend WithEvents P16 As Panel
    Friend WithEvents P20 As Panel
    Friend WithEvents P17 As Panel
    Friend WithEvents P19 As Panel
    Friend WithEvents P18 As Panel
    Friend WithEvents P8 As Panel
    Friend WithEvents P9 As Panel
    Friend WithEvents P13 As Panel
    Friend WithEvents P10 As Panel
    Friend WithEvents P12 As Panel
    Friend WithEvents P11 As Panel
    Friend WithEvents P1 As Panel
    Friend WithEvents P2 As Panel
    Friend WithEvents P6 As Panel
    Friend WithEvents P3 As Panel
    Friend WithEvents P5 As Panel
    Friend WithEvents P4 As Panel
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents Panel_Cons_SogliaAn As Panel
    Friend WithEvents DUD_C_SogliaSgnAn As DomainUpDown
    Friend WithEvents Pnl_SogliaSgnAn As Panel
    Friend WithEvents DUD_SogliaSgnAn_In As DomainUpDown
    Friend WithEvents Label177 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents NUD_SogliaSgnAn_ValLim As NumericUpDown
    Friend WithEvents RB_SogliaSgnAn_Inf As RadioButton
    Friend WithEvents RB_SogliaSgnAn_Sup As RadioButton
    Friend WithEvents Label178 As Label
    Friend WithEvents NUD_SogliaSgnAn_Isteresi As NumericUpDown
    Friend WithEvents Label179 As Label
    Friend WithEvents DUD_SogliaSgnAn_IndRif As DomainUpDown
    Friend WithEvents Label_SogliaAn As Label
    Friend WithEvents Panel_Cons_RichiestaN As Panel
    Friend WithEvents Label_OutRichBririzo As Label
    Friend WithEvents DUD_C_OutBririzo As DomainUpDown
    Friend WithEvents Pnl_OutBririzo As Panel
    Friend WithEvents NUD_OutBririzo_max As NumericUpDown
    Friend WithEvents Label182 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents NUD_OutBririzo_min As NumericUpDown
    Friend WithEvents Panel_Cons_DeltaT As Panel
    Friend WithEvents Label_DiffTemp As Label
    Friend WithEvents DUD_C_DeltaT As DomainUpDown
    Friend WithEvents Pnl_DeltaT As Panel
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents NUD_DeT_Diff As NumericUpDown
    Friend WithEvents RB_DeT_Inf As RadioButton
    Friend WithEvents RB_DeT_Sup As RadioButton
    Friend WithEvents NUD_DeT_Isteresi As NumericUpDown
    Friend WithEvents Label188 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents DUD_DeT_SondaA As DomainUpDown
    Friend WithEvents DUD_DeT_SondaB As DomainUpDown
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents DUD_DeT_IndRif As DomainUpDown
    Friend WithEvents Panel_Cons_SogliaT As Panel
    Friend WithEvents Pnl_SogliaT As Panel
    Friend WithEvents NUD_SogliaT_Isteresi As NumericUpDown
    Friend WithEvents CB_SogliaT_PT1 As CheckBox
    Friend WithEvents Panel_ST_NTC As Panel
    Friend WithEvents RB_SogliaT_NTC_Sup As RadioButton
    Friend WithEvents RB_SogliaT_NTC_Inf As RadioButton
    Friend WithEvents NUD_SogliaT_Temp_NTC As NumericUpDown
    Friend WithEvents Label193 As Label
    Friend WithEvents Panel_ST_PT3 As Panel
    Friend WithEvents RB_SogliaT_PT3_Sup As RadioButton
    Friend WithEvents RB_SogliaT_PT3_Inf As RadioButton
    Friend WithEvents NUD_SogliaT_Temp_PT3 As NumericUpDown
    Friend WithEvents Panel_ST_PT1 As Panel
    Friend WithEvents RB_SogliaT_PT1_Sup As RadioButton
    Friend WithEvents RB_SogliaT_PT1_Inf As RadioButton
    Friend WithEvents NUD_SogliaT_Temp_PT1 As NumericUpDown
    Friend WithEvents CB_SogliaT_NTC As CheckBox
    Friend WithEvents Panel_ST_PT2 As Panel
    Friend WithEvents RB_SogliaT_PT2_Sup As RadioButton
    Friend WithEvents RB_SogliaT_PT2_Inf As RadioButton
    Friend WithEvents NUD_SogliaT_Temp_PT2 As NumericUpDown
    Friend WithEvents CB_SogliaT_PT3 As CheckBox
    Friend WithEvents CB_SogliaT_PT2 As CheckBox
    Friend WithEvents Label_SogliaTemp As Label
    Friend WithEvents DUD_C_SogliaT As DomainUpDown
    Friend WithEvents Label167 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label174 As Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these labels
    ''' and panels without Invoke, but a long Tick handler freezes the form.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TabStatoGestioneImpiantoBindingSource As BindingSource
    ''' <summary>
    ''' Typed adapter for the table whose rows DS_Row_Stato is typed to hold; it only moves data
    ''' when one of its methods is called.
    ''' </summary>
    Friend WithEvents TabStatoGestioneImpiantoTableAdapter As DatabaseDataSetTableAdapters.TabStatoGestioneImpiantoTableAdapter
    Friend WithEvents Label_DO As Label
    Friend WithEvents NUD_SogliaT_IndRif As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Panel_ST_PT1_E As Panel
    Friend WithEvents RB_SogliaT_PT1_Sup_E As RadioButton
    Friend WithEvents RB_SogliaT_PT1_Inf_E As RadioButton

    ''' <summary>
    ''' Public fields, so code outside this class can read or replace any of these records.
    ''' </summary>
    Public CfgGen As TipoCfgGen
    Public CfgOutP1 As TipoCfgOut
    Public CfgOutP2 As TipoCfgOut
    Public CfgOutPM As TipoCfgOut
    Public CfgOutV1 As TipoCfgOut
    Public CfgOutV2 As TipoCfgOut
    Public CfgOut0_10V As TipoCfgOut
    Public CfgOut4_20mA As TipoCfgOut
    Public CfgStato As TipoStato
    Public CfgProgOr As TipoProgrammazioneOraria
    ''' <summary>
    ''' Keeps a whole MouseEventArgs, whose X, Y and Button are fixed at the moment that event was
    ''' raised and are not updated by later mouse moves.
    ''' </summary>
    Private MousePointerPosition As MouseEventArgs
    Private OnDrag As Boolean
    ''' <summary>
    ''' Byte holds only 0 to 255; with VB's default overflow checking, storing 256 raises an
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Private LevelDrag As Byte
    Private LabelX_min, LabelX_max, LabelY_min, LabelY_max As Integer
    ''' <summary>
    ''' Both start as Nothing, so any code that reads them before they are assigned must test for
    ''' Nothing first.
    ''' </summary>
    Private LabelSource, LabelDestination As Label
    Private Pressed As Boolean
    ''' <summary>
    ''' Short fields start at 0, which is also a valid index value, so 0 alone cannot mean that
    ''' nothing is selected.
    ''' </summary>
    Private Ind_L1 As Short
    Private Ind_L2 As Short
    ''' <summary>
    ''' A VB Collection is 1-based, so Item(1) is the first element. Its string keys ignore case,
    ''' and adding a key that is already present throws ArgumentException.
    ''' </summary>
    Private C_CG As New Microsoft.VisualBasic.Collection
    Private OutPanels As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' Boolean fields start False, so each of these flags is off until some code sets it.
    ''' </summary>
    Private InModifica As Boolean
    Private InModificaOut As Boolean
    Private ActiveMonitor As Boolean
    Private AbortRequest As Boolean
    ''' <summary>
    ''' Starts as Nothing rather than an empty string until it is first assigned.
    ''' </summary>
    Private OutSelected As String
    ''' <summary>
    ''' Same 0 to 255 Byte range as LevelDrag, so a count of 256 blocks would overflow.
    ''' </summary>
    Private NumBlock As Byte
    Private RedFound As Boolean
    ''' <summary>
    ''' Created with New, so it is empty rather than Nothing; ArrayList stores Object and Contains
    ''' compares with Equals.
    ''' </summary>
    Private AL_SlavesOnThisLevel As New ArrayList                                       'usata x rilevare slave on nello strumento
    ''' <summary>
    ''' Another 1-based, case-insensitive VB Collection, separate from C_CG and OutPanels.
    ''' </summary>
    Private CA As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' One Dim line declares both names as Boolean, and both start False.
    ''' </summary>
    Private InitDUD2Def, ModOfflineExported As Boolean
    ''' <summary>
    ''' Each New creates a separate, empty table that already has the typed schema. Filling one of
    ''' the seven output tables leaves the other six unchanged.
    ''' </summary>
    Public DS_Row_CfgGen As New DatabaseDataSet.TabGestioneImpiantoDataTable
    Public DS_Row_CfgOutP1 As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOutP2 As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOutPM As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOutV1 As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOutV2 As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOut0_10V As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_CfgOut4_20mA As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
    Public DS_Row_Stato As New DatabaseDataSet.TabStatoGestioneImpiantoDataTable
    ''' <summary>
    ''' Starts False like the other Boolean flags.
    ''' </summary>
    Private OnChange As Boolean

End Class
