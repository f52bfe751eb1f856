' Holds the designer-declared half of a Windows Forms form: the control fields, the component
' container, the Dispose override, and the form's own state fields. Each control is a Friend
' WithEvents field, so other code in the same assembly can reach it and event handlers can attach
' with Handles clauses. Below the controls sit the shared state: a public configuration value, a
' typed data table, flags for editing and sending a configuration, and fields that track a mouse
' drag between labels. Dispose first releases the container's components and then always passes
' control to the base form.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws, so the
        ' form's window handle and child controls are still released.
        Try
            ' When disposing is False, the call comes from finalization and managed objects must
            ' not be touched, so only the True path disposes the container; components stays
            ' Nothing if no component was ever placed in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose disposes the child controls in the Controls collection and
            ' destroys the window handle, so the control fields below need no disposal here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Because each control field is WithEvents, assigning a new instance to it detaches the
    ''' handlers from the old control and attaches them to the new one; assigning Nothing removes
    ''' them.
    ''' </summary>
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only one page of a TabControl is shown at a time; its controls are still created with the
    ''' form, even while their page is not selected.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TP1 As System.Windows.Forms.TabPage
    Friend WithEvents TP2 As System.Windows.Forms.TabPage
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents TB6 As System.Windows.Forms.TextBox
    Friend WithEvents TB7 As System.Windows.Forms.TextBox
    Friend WithEvents TB8 As System.Windows.Forms.TextBox
    Friend WithEvents TB11 As System.Windows.Forms.TextBox
    Friend WithEvents TB10 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar Value is an Integer between Minimum and Maximum; setting it outside that range
    ''' throws ArgumentOutOfRangeException instead of clamping, so any code that writes it from
    ''' stored data must respect the bounds.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is never Nothing when read; a cleared box returns an empty string, so numeric
    ''' parsing of these boxes must handle empty input.
    ''' </summary>
    Friend WithEvents TBI As System.Windows.Forms.TextBox
    Friend WithEvents BL1 As System.Windows.Forms.Button
    Friend WithEvents BL3 As System.Windows.Forms.Button
    Friend WithEvents BL2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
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
    Friend WithEvents L2_F1 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents ButtonLS As System.Windows.Forms.Button
    Friend WithEvents L17 As System.Windows.Forms.Label
    Friend WithEvents L16 As System.Windows.Forms.Label
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents L14 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents L23 As System.Windows.Forms.Label
    Friend WithEvents L22 As System.Windows.Forms.Label
    Friend WithEvents L21 As System.Windows.Forms.Label
    Friend WithEvents L20 As System.Windows.Forms.Label
    Friend WithEvents L19 As System.Windows.Forms.Label
    Friend WithEvents L18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A DomainUpDown has SelectedIndex -1 when no item is selected, and unless ReadOnly is set,
    ''' the user can type text that matches no item, so Text and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents DUD14 As System.Windows.Forms.DomainUpDown
    Friend WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ButtonM As System.Windows.Forms.Button
    Friend WithEvents ButtonL As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TrackBar_CI1, TrackBar_CI2 and TrackBar_CI3 each sit in their own group box, so each group
    ''' box keeps its track bar and labels together when the box is moved or hidden.
    ''' </summary>
    Friend WithEvents TrackBar_CI1 As System.Windows.Forms.TrackBar
    Friend WithEvents TB12 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker.Value must lie between MinDate and MaxDate; assigning a date outside that
    ''' range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DTPF As System.Windows.Forms.DateTimePicker
    Friend WithEvents BF_ON As System.Windows.Forms.Button
    Friend WithEvents BF_OFF As System.Windows.Forms.Button
    Friend WithEvents TP4 As System.Windows.Forms.TabPage
    Friend WithEvents DUD2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents ButtonS As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFW As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ButtonInviaFW As System.Windows.Forms.Button
    Friend WithEvents LabelFWN As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectFW As System.Windows.Forms.Button
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns DialogResult.OK only when the user confirms a file; on
    ''' Cancel, FileName keeps its previous value.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TP3 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonKI As System.Windows.Forms.Button
    ''' <summary>
    ''' DGV_SS and DGV_SK are separate grids; columns declared further down belong to whichever grid
    ''' the designer code adds them to.
    ''' </summary>
    Friend WithEvents DGV_SS As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A typed DataSet instance owned by the form; its tables hold rows in memory until code fills
    ''' them or writes them back through adapters.
    ''' </summary>
    Friend WithEvents DatabaseDataSet As lorvaDex.DatabaseDataSet
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls, keeping a current position;
    ''' moving that position changes which row the bound controls show.
    ''' </summary>
    Friend WithEvents TabSlaveBririzoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 while nothing is selected, so reading SelectedItem then yields
    ''' Nothing.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BL8 As System.Windows.Forms.Button
    Friend WithEvents LB13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a Panel's Visible to False also hides every control it contains, without changing
    ''' their own Visible values.
    ''' </summary>
    Friend WithEvents P_SS As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents P_ChangeSlave As System.Windows.Forms.Panel
    Friend WithEvents TB_NS As System.Windows.Forms.TextBox
    Friend WithEvents Button_Previous As System.Windows.Forms.Button
    Friend WithEvents Button_Next As System.Windows.Forms.Button
    Friend WithEvents Button_Last As System.Windows.Forms.Button
    Friend WithEvents Button_First As System.Windows.Forms.Button
    ''' <summary>
    ''' One ToolTip component serves every control; the text for each control is set per control,
    ''' and it is disposed through the components container.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_CI3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_CI2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal; assigning a value outside Minimum..Maximum throws
    ''' ArgumentOutOfRangeException, while typed input is clamped into range when the control
    ''' validates it.
    ''' </summary>
    Friend WithEvents NUD15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents NUD16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents DUD1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TB13 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents BL6 As System.Windows.Forms.Button
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox with ThreeState off only reports Checked True or False; CheckState is
    ''' Indeterminate only when ThreeState allows it or code sets it.
    ''' </summary>
    Friend WithEvents CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents DUD15 As System.Windows.Forms.DomainUpDown
    Friend WithEvents L2_F2 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents L94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' These NumericUpDown fields come in Inv and Est pairs for Z1 and Z2, so a change to one field
    ''' of a pair usually needs the matching change to its partner.
    ''' </summary>
    Friend WithEvents NUD_TR_Inv_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DUD_PO_Inv As System.Windows.Forms.DomainUpDown
    Friend WithEvents DUD_PO_Est As System.Windows.Forms.DomainUpDown
    Friend WithEvents ButtonKM As System.Windows.Forms.Button
    Friend WithEvents GB_Zona2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents NUD_TR_Est_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TM_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_OS_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TR_Inv_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonKS As System.Windows.Forms.Button
    Friend WithEvents ButtonKL As System.Windows.Forms.Button
    Friend WithEvents ButtonKA As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonI_Ks As System.Windows.Forms.Button
    Friend WithEvents DGV_SK As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonA_Ks As System.Windows.Forms.Button
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_LR_Est As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LR_Inv As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Est_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Inv_Z2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Est_Z1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_TC_Inv_Z1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' DUD_TA, like the other DomainUpDown fields, returns its current choice as an Object through
    ''' SelectedItem, so callers must convert it before using it as a number.
    ''' </summary>
    Friend WithEvents DUD_TA As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonKPO_L As System.Windows.Forms.Button
    Friend WithEvents ButtonKPO_I As System.Windows.Forms.Button
    Friend WithEvents GB_Param As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents DUDT As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents BL10 As System.Windows.Forms.Button
    Friend WithEvents DUDZ2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DUDZ1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ButtonKL_L As System.Windows.Forms.Button
    Friend WithEvents ButtonKL_I As System.Windows.Forms.Button
    Friend WithEvents ButtonMC As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox does not dispose an Image assigned to it; code that replaces the image must
    ''' dispose the old one itself.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents myPB As lorvaDex.MyPB
    ''' <summary>
    ''' These grid columns are declared as fields, so code can reach them by name rather than by
    ''' index; a check box column's cell value is Nothing until it is set.
    ''' </summary>
    Friend WithEvents C_C As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public, so code outside the form can set it directly before or after the form loads.
    ''' </summary>
    Public Cfg As TipoCfgContab
    ''' <summary>
    ''' Despite the name, this holds a whole TabSlaveBririzoDataTable, not one row. Iterating it
    ''' covers every row in the table.
    ''' </summary>
    Public DS_Row As New DatabaseDataSet.TabSlaveBririzoDataTable
    ''' <summary>
    ''' Private copy of the configuration; being a field of the form, it lives for as long as the
    ''' form instance does.
    ''' </summary>
    Private CfgKronos As VarGlobal.TipoCfgKronos
    ''' <summary>
    ''' Boolean fields start False, so a new form begins with no edit and no send in progress.
    ''' </summary>
    Private InModifica As Boolean        'Indica modifica in corso
    Private InvioConfInCorso As Boolean      'Indica invio configurazione in corso
    ''' <summary>
    ''' Starts False like the other flags; it is private, so only this form's code can change it.
    ''' </summary>
    Private NoControl As Boolean

    ''' <summary>
    ''' An Integer field starts at 0, which is none of the codes 1 to 4 listed beside it, so code
    ''' that reads it before a board type is set sees a value outside that set.
    ''' </summary>
    Private CodiceSchedaKronos As Integer ' 1-2-3-4 Indica il tipo di scheda collegata STARTER ='1' ; START&GO = '2'; POINT = '3' ; PLUG&PLAY = '4'
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, until something assigns it.
    ''' </summary>
    Private RevIcone As String

    ''' <summary>
    ''' Stores a MouseEventArgs reference, which is Nothing until assigned; its X, Y and Button
    ''' values are fixed when the event is raised.
    ''' </summary>
    Private MousePointerPosition As MouseEventArgs
    Private OnDrag As Boolean
    ''' <summary>
    ''' A Byte holds only 0 to 255; arithmetic that goes past that range throws OverflowException
    ''' when overflow checks are on.
    ''' </summary>
    Private LevelDrag As Byte
    ''' <summary>
    ''' The four bounds all start at 0, so until they are assigned, the min to max range in each
    ''' direction is a single point.
    ''' </summary>
    Private LabelX_min As Integer
    Private LabelX_max As Integer
    Private LabelY_min As Integer
    Private LabelY_max As Integer
    ''' <summary>
    ''' Source and destination labels start as Nothing; code that uses them during a drag must first
    ''' check that both have been set.
    ''' </summary>
    Private LabelSource As Label
    Private LabelDestination As Label
    ''' <summary>
    ''' Starts False like the other flags.
    ''' </summary>
    Private Pressed As Boolean
End Class
