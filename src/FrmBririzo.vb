' Declares the designer-managed half of a Windows Forms form: the component container, one
' WithEvents field per control, grid column, binding source, timer and dialog, and a region of
' state fields that the form's event handlers share. Dispose releases the component container
' first and then always hands off to the base form. The state fields get no values here beyond the
' language defaults (False, 0, Nothing) or a fresh empty collection, so whichever handler runs
' first sees those. Two nested structures model a concentrator, with its serial, its address and a
' list of the meters behind it.
Imports System.IO.Ports
Imports System.Data.SqlServerCe
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-visual components. Dispose only releases it when disposing is True and
    ''' the container was actually created, so a form with no such components skips this step.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even when releasing the container throws.
        ' Without it, the child controls and window handle owned by the base form could be left
        ' undisposed.
        Try
            ' AndAlso short-circuits, so components is never read when disposing is False. That is
            ' the finalizer path, where other managed objects may already be finalized and must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last and passes disposing through unchanged, so the base form applies the same
            ' managed/unmanaged split as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to this control's events. If the
    ''' field is reassigned, those handlers detach from the old instance and attach to the new one.
    ''' </summary>
    Friend WithEvents BF_ON As System.Windows.Forms.Button
    Friend WithEvents BF_OFF As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TP7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A column field lets code address the column by reference, for example
    ''' Cells(SomeColumn.Index), instead of by a name string, which would only fail at run time if
    ''' the column were renamed.
    ''' </summary>
    Friend WithEvents FWslaveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FWcronobusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumSerieContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocazioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeInquilinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SondaExtLed As System.Windows.Forms.Button
    Friend WithEvents ButtonSelectFW As System.Windows.Forms.Button
    Friend WithEvents ButtonInviaFW As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName is only meaningful when that result is OK. A
    ''' cancelled dialog leaves whatever value was there before.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxFW As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Typed dataset instance. The TabConsumiSlaveTemp field below is typed as a table class nested
    ''' inside this same DatabaseDataSet class.
    ''' </summary>
    Friend WithEvents DatabaseDataSet As lorvaDex.DatabaseDataSet
    ''' <summary>
    ''' A BindingSource sits between a grid and its data. Changing its DataSource, DataMember or
    ''' Filter is what makes a bound grid show different rows.
    ''' </summary>
    Friend WithEvents TabSlaveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents B_LeggiGenerale As System.Windows.Forms.Button
    Friend WithEvents TB_I As System.Windows.Forms.TextBox
    Friend WithEvents TB_M As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtonS As System.Windows.Forms.Button
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Panel_VM As System.Windows.Forms.Panel
    Friend WithEvents CB9 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' DomainUpDown holds a list of Items rather than a numeric range, so its value comes back as
    ''' text and needs parsing before numeric use. DUD_BR, DUD_MODBUS and DUD_BR2 below follow the
    ''' same rule.
    ''' </summary>
    Friend WithEvents FS As System.Windows.Forms.DomainUpDown
    Friend WithEvents DGV_Alm_S As System.Windows.Forms.DataGridView
    Friend WithEvents TabAllarmiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LeggiAlmIC As System.Windows.Forms.Button
    Friend WithEvents DGV_Alm_IC As System.Windows.Forms.DataGridView
    Friend WithEvents LeggiAlmS As System.Windows.Forms.Button
    Friend WithEvents LabelAIC As System.Windows.Forms.Label
    Friend WithEvents LabelSA As System.Windows.Forms.Label
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread. Its handlers can touch controls
    ''' directly, but the UI freezes while a handler runs, and Tick does not fire again until the
    ''' previous handler returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DGV_CS As System.Windows.Forms.DataGridView
    Friend WithEvents TabConsumiSlaveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DGV_CDate As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_CM As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonLCI As System.Windows.Forms.Button
    Friend WithEvents ButtonLSC As System.Windows.Forms.Button
    Friend WithEvents FlagVariDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlagVariDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LabelCS As System.Windows.Forms.Label
    Friend WithEvents LabelCM As System.Windows.Forms.Label
    Friend WithEvents LabelL As System.Windows.Forms.Label
    Friend WithEvents TimerL1 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents B_Modifica As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Salva As System.Windows.Forms.Button
    Friend WithEvents B_Annulla As System.Windows.Forms.Button
    Friend WithEvents TB_MC As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents C2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents B_EliminaSelDB As System.Windows.Forms.Button
    Friend WithEvents B_InviaSel As System.Windows.Forms.Button
    Friend WithEvents B_EliminaSel_Board As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, and setting it outside Minimum..Maximum throws
    ''' ArgumentOutOfRangeException. Storing it into a Byte or Short needs an explicit conversion,
    ''' which itself throws OverflowException if the configured range exceeds the target type.
    ''' </summary>
    Friend WithEvents NUD_PC As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectFWeKronos As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DataOra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Durata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Slave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoChiamata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Extra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxOA As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents B_Excel As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents B_NewMbus As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents CB_MODBUS As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GB_RS485 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_485_Off As System.Windows.Forms.RadioButton
    Friend WithEvents RB_485_Master As System.Windows.Forms.RadioButton
    Friend WithEvents RB_485_Slave As System.Windows.Forms.RadioButton
    Friend WithEvents DUD_BR As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TP8 As System.Windows.Forms.TabPage
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TabModbusSlaveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonMS_S As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_M As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_A As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_IS As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_ES As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_Rem As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_Add As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_L As System.Windows.Forms.Button
    Friend WithEvents ButtonMS_IT As System.Windows.Forms.Button
    Friend WithEvents ButtonOF As System.Windows.Forms.Button
    Friend WithEvents ButtonSF As System.Windows.Forms.Button
    Friend WithEvents GB_Add As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_IM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents NUD_P As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_I2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_I1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GB_IS As System.Windows.Forms.GroupBox
    Friend WithEvents TB_IS As System.Windows.Forms.TextBox
    Friend WithEvents GB_P As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value is an Integer clamped by the control to Minimum..Maximum. Assigning a value
    ''' outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents CB_MS As System.Windows.Forms.CheckBox
    Friend WithEvents DGV_MS As System.Windows.Forms.DataGridView
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialogCFG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialogCFG As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelDesc As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonEE As System.Windows.Forms.Button
    Friend WithEvents DUD_MODBUS As System.Windows.Forms.DomainUpDown
    Friend WithEvents TP9 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents CheckBoxM As System.Windows.Forms.CheckBox
    Friend WithEvents DUD_BR2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents IndSlaveColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatricolaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocazioneColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InquilinoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumSerieCont1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumSerieCont2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnRiscColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnRaffColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcquaCaldaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcquaFreddaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Acqua3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempoRiscColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempoSanitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempEstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AperturaMixColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempRiscSetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempRiscEffColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempMandataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempRitornoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortataIstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortataTotColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PotenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempAmbSetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempAmbEffColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempAmbSet_Z2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempAmbEff_Z2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TA_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ciclo_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TA_Z2_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ciclo_Z2_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stagione_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Allarmi_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDMasterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataOraColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flags_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flags2_H_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flags1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TA_S_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ciclo_S_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TA_S_Z2_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ciclo_S_Z2_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stagione_S_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Allarmi_S_Column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents myPB As lorvaDex.MyPB
    Friend WithEvents ConsumiLed As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unbound check box cells start with Value set to Nothing, not False. Reads should therefore
    ''' compare against True rather than cast directly to Boolean.
    ''' </summary>
    Friend WithEvents C_Sel As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Clicks on link cells arrive through the owning grid's CellContentClick or CellClick events,
    ''' not through any event on this column object.
    ''' </summary>
    Friend WithEvents IndSlave1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Matricola As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDMaster As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndSlave2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Locazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Inquilino As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceSMS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumSlaveLiv2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoSlave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoSchema As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FWSlave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FWIciKronos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatricolaContatore As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' When an image cell's value is Nothing or DBNull, the grid draws its default placeholder
    ''' image unless the column's DefaultCellStyle.NullValue is set.
    ''' </summary>
    Friend WithEvents Allarmi As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CBColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDMasterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndModbusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndL1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndL2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BloccoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoSchedaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UMColumn As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "variabili "

    ''BYTE COMANDO di sistema
    Private CmdFW As Byte
    ''' <summary>
    ''' Every Boolean field in this region starts as False when the form is constructed. Because
    ''' these are fields rather than locals, a value set in one event handler persists and is seen
    ''' by later handlers until something resets it.
    ''' </summary>
    Private FW_DoubleLevel As Boolean
    ''' <summary>
    ''' Items come back as Object and must be cast before typed use.
    ''' </summary>
    Private RowsColor As New ArrayList
    ''' <summary>
    ''' Declared As Object, so member access on it is late-bound. It only compiles with Option
    ''' Strict Off and fails at run time if the stored value lacks the member. The field starts as
    ''' Nothing.
    ''' </summary>
    Private DS_LastAlmRow As Object
    ''' <summary>
    ''' Shared between handlers for the lifetime of the form. Because UI events run one at a time on
    ''' the UI thread, reads and writes here need no locking as long as only UI-thread code touches
    ''' it.
    ''' </summary>
    Private Noselect As Boolean
    Private ConsReading As Boolean
    Private InModifica As Boolean
    Private InModificaD_H As Boolean
    ''' <summary>
    ''' Starts as Nothing. A table instance must be assigned before rows are added or read,
    ''' otherwise any access throws NullReferenceException.
    ''' </summary>
    Private TabConsumiSlaveTemp As DatabaseDataSet.TabConsumiSlaveDataTable
    Private FineMonitor As Boolean
    ''' <summary>
    ''' Short covers -32768 to 32767. DataGridView row and column indices are Integer, and VB checks
    ''' overflow by default, so assigning an index such as 40000 throws OverflowException. A header
    ''' index of -1 fits.
    ''' </summary>
    Public SelectedRow As Short
    Public SelectedColumn As Short
    ''' <summary>
    ''' Each element holds 0 to 255, and Byte arithmetic that leaves that range throws
    ''' OverflowException.
    ''' </summary>
    Public TipoSchema_LetturaGenerale(255) As Byte

    ''' <summary>
    ''' A False default means "not yet done", so any logic keyed on this flag treats a freshly
    ''' constructed form as uninitialised.
    ''' </summary>
    Private InitCalls As Boolean

    ''' <summary>
    ''' ArrayList accepts duplicates, and Contains compares with Equals, so boxed values of
    ''' different numeric types do not match.
    ''' </summary>
    Private KronosDetected As New ArrayList
    ''' <summary>
    ''' Starts as an empty list at construction. Because Contains uses Equals on boxed values, a
    ''' list holding Integer 5 returns False for Contains(CByte(5)), so adds and lookups must use
    ''' the same numeric type.
    ''' </summary>
    Private eKronosDetected As New ArrayList
    ''' <summary>
    ''' Starts False. Once set, it stays set for the life of the form unless a handler clears it
    ''' explicitly.
    ''' </summary>
    Private FoundFw623 As Boolean

    ''' <summary>
    ''' Late-bound like DS_LastAlmRow. The compiler does not check what it holds, so a wrong runtime
    ''' type only surfaces as an exception when a member is used.
    ''' </summary>
    Private K As Object
    ''' <summary>
    ''' Its tables exist only in memory.
    ''' </summary>
    Private dsDate As New DataSet
    ''' <summary>
    ''' Short, so the same overflow rule as SelectedRow applies. Grid scroll values such as
    ''' FirstDisplayedScrollingRowIndex are Integer and throw OverflowException above 32767 when
    ''' stored here.
    ''' </summary>
    Private ScrollPos As Short

    ''' <summary>
    ''' An M-Bus concentrator (serial and address) with the meters behind it.
    ''' </summary>
    Private Structure TipoMBUS
        ''' <summary>
        ''' A new TipoMBUS starts with this String as Nothing, not as an empty string, so string
        ''' methods called on it before assignment throw NullReferenceException.
        ''' </summary>
        Dim MatricolaA As String
        ''' <summary>
        ''' Byte holds 0 to 255, and a conversion from a larger value throws OverflowException. A
        ''' fresh structure has address 0 until it is set.
        ''' </summary>
        Dim IndirizzoA As Byte
        ''' <summary>
        ''' Structure fields are not auto-initialised, so this list is Nothing until a New List(Of
        ''' TipoCont) is assigned. Copying a TipoMBUS copies only the list reference, so both copies
        ''' then share and modify one list.
        ''' </summary>
        Dim Contatori As List(Of TipoCont)
    End Structure

    ''' <summary>
    ''' One meter: its address in the table and its 8-digit serial.
    ''' </summary>
    Private Structure TipoCont
        ''' <summary>
        ''' TipoCont is a value type, so an item read from a List(Of TipoCont) is a copy. Writing a
        ''' field through the indexer, as in list(0).IndirizzoDB = 3, does not compile. The item has
        ''' to be read out, changed and stored back.
        ''' </summary>
        Dim IndirizzoDB As Byte
        ''' <summary>
        ''' Nothing in the structure checks the serial's length or digits. The field accepts any
        ''' String, including Nothing, so any length rule has to be enforced by the code that fills
        ''' it.
        ''' </summary>
        Dim Matricola As String
    End Structure

#End Region

End Class
