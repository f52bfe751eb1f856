Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'Nota: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.NumericUpDownT47 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT48 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT49 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT50 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT51 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT52 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT53 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT54 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT55 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT56 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT57 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT58 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT59 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT60 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT61 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT62 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT63 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT64 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT65 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT66 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT67 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT68 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT69 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT70 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT71 = New lorvaDex.NumericUpDownT
        Me.LabelT88 = New lorvaDex.LabelT
        Me.LabelT89 = New lorvaDex.LabelT
        Me.LabelT90 = New lorvaDex.LabelT
        Me.LabelT91 = New lorvaDex.LabelT
        Me.LabelT92 = New lorvaDex.LabelT
        Me.LabelT93 = New lorvaDex.LabelT
        Me.LabelT94 = New lorvaDex.LabelT
        Me.LabelT95 = New lorvaDex.LabelT
        Me.LabelT96 = New lorvaDex.LabelT
        Me.LabelT97 = New lorvaDex.LabelT
        Me.LabelT98 = New lorvaDex.LabelT
        Me.LabelT99 = New lorvaDex.LabelT
        Me.LabelT100 = New lorvaDex.LabelT
        Me.LabelT101 = New lorvaDex.LabelT
        Me.LabelT102 = New lorvaDex.LabelT
        Me.LabelT103 = New lorvaDex.LabelT
        Me.LabelT104 = New lorvaDex.LabelT
        Me.LabelT105 = New lorvaDex.LabelT
        Me.LabelT106 = New lorvaDex.LabelT
        Me.LabelT107 = New lorvaDex.LabelT
        Me.LabelT108 = New lorvaDex.LabelT
        Me.LabelT109 = New lorvaDex.LabelT
        Me.LabelT110 = New lorvaDex.LabelT
        Me.LabelT111 = New lorvaDex.LabelT
        Me.LabelT112 = New lorvaDex.LabelT
        Me.LabelT113 = New lorvaDex.LabelT
        Me.LabelT114 = New lorvaDex.LabelT
        Me.LabelT115 = New lorvaDex.LabelT
        Me.LabelT116 = New lorvaDex.LabelT
        Me.LabelT117 = New lorvaDex.LabelT
        Me.TimerMN = New System.Windows.Forms.Timer(Me.components)
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label326 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.Label613 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.SaveFileDialogCFG = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialogCFG = New System.Windows.Forms.OpenFileDialog
        Me.TimerF2 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerL = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTipParExtra = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.LabelUser = New System.Windows.Forms.Label
        Me.TimerRepeat = New System.Windows.Forms.Timer(Me.components)
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher
        Me.PanelButton = New System.Windows.Forms.Panel
        Me.TabControl1.SuspendLayout()
        Me.TP_Ind.SuspendLayout()
        Me.Panel_MI.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DGV_Ind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSlaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Configurazione.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TP_Conf_Gen.SuspendLayout()
        CType(Me.NumericUpDownT469, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDownT205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT189, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_In.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDownT107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT119, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDownT94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT106, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDownT89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDownT472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_Out.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDownT122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT131, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDownT135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT144, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDownT148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT157, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDownT165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT164, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_Offset.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDownT365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT254, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_Cascata.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericUpDownT9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT341, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_Modbus.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDownT234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT190, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDownT431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT231, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Conf_RetroazioneO2.SuspendLayout()
        CType(Me.NumericUpDownT409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT273, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Generatore.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TP_Gen_Pressione.SuspendLayout()
        CType(Me.NumericUpDownT451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT73, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_Bruciatore.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDownT332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT298, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_Sonda.SuspendLayout()
        CType(Me.NumericUpDownT453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT312, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_Pompe.SuspendLayout()
        CType(Me.NumericUpDownT465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT315, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_ValvolaCarico.SuspendLayout()
        CType(Me.NumericUpDownT455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT364, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_ValvolaSpurgo.SuspendLayout()
        CType(Me.NumericUpDownT402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT436, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_TDS.SuspendLayout()
        CType(Me.NumericUpDownT468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT445, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_PO.SuspendLayout()
        Me.PanelCP.SuspendLayout()
        Me.PanelPO.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Gen_AcquaAlimento.SuspendLayout()
        CType(Me.NumericUpDownT342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT320, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_ValvolaVapore.SuspendLayout()
        CType(Me.NumericUpDownT430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT267, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Degasatore.SuspendLayout()
        CType(Me.NumericUpDownT478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT473, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_StatoAllarmi.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TP_Stato_In.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TP_Stato_Out.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Stato_Alm.SuspendLayout()
        Me.TP_Stato_Foto.SuspendLayout()
        CType(Me.NFOTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVFdb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabVaporeFotoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_DataLogger.SuspendLayout()
        Me.PanelDL.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Stato_Inv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TP_Stato_Lmv37.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TP_LMV37_Stato.SuspendLayout()
        Me.TP_LMV37_Allarmi.SuspendLayout()
        Me.TP_LMV37_OssigenoPotenza.SuspendLayout()
        CType(Me.NumericUpDownT244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT181, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Stato_In_Old.SuspendLayout()
        Me.TP_Stato_Out_Old.SuspendLayout()
        Me.TP_DatiContatori.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TP_DatCont_Cal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDownT442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT440, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT437, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDownT385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT347, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_DatCont_Misu.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDownT330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT435, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Test.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NUD_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NUD_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Firmware.SuspendLayout()
        Me.GroupBoxFW.SuspendLayout()
        CType(Me.NumericUpDownT47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP_Ind)
        Me.TabControl1.Controls.Add(Me.TP_Configurazione)
        Me.TabControl1.Controls.Add(Me.TP_Generatore)
        Me.TabControl1.Controls.Add(Me.TP_StatoAllarmi)
        Me.TabControl1.Controls.Add(Me.TP_DatiContatori)
        Me.TabControl1.Controls.Add(Me.TP_LAN)
        Me.TabControl1.Controls.Add(Me.TP_Test)
        Me.TabControl1.Controls.Add(Me.TP_Firmware)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1174, 645)
        Me.TabControl1.TabIndex = 1
        '
        'TP_Ind
        '
        Me.TP_Ind.AutoScroll = True
        Me.TP_Ind.BackColor = System.Drawing.Color.Lavender
        Me.TP_Ind.Controls.Add(Me.B_AggiornaDB)
        Me.TP_Ind.Controls.Add(Me.B_LeggiGenerale)
        Me.TP_Ind.Controls.Add(Me.B_Esporta)
        Me.TP_Ind.Controls.Add(Me.Panel_MI)
        Me.TP_Ind.Controls.Add(Me.GroupBox10)
        Me.TP_Ind.Controls.Add(Me.DGV_Ind)
        Me.TP_Ind.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP_Ind.Location = New System.Drawing.Point(4, 22)
        Me.TP_Ind.Name = "TP_Ind"
        Me.TP_Ind.Size = New System.Drawing.Size(1166, 619)
        Me.TP_Ind.TabIndex = 3
        Me.TP_Ind.Tag = "13"
        Me.TP_Ind.Text = "INDIRIZZAMENTO"
        Me.TP_Ind.UseVisualStyleBackColor = True
        '
        'B_AggiornaDB
        '
        Me.B_AggiornaDB.AutoEllipsis = True
        Me.B_AggiornaDB.BackColor = System.Drawing.Color.White
        Me.B_AggiornaDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_AggiornaDB.ForeColor = System.Drawing.Color.Black
        Me.B_AggiornaDB.Image = CType(resources.GetObject("B_AggiornaDB.Image"), System.Drawing.Image)
        Me.B_AggiornaDB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_AggiornaDB.Location = New System.Drawing.Point(954, 486)
        Me.B_AggiornaDB.Name = "B_AggiornaDB"
        Me.B_AggiornaDB.Size = New System.Drawing.Size(178, 24)
        Me.B_AggiornaDB.TabIndex = 30
        Me.B_AggiornaDB.Tag = "22"
        Me.B_AggiornaDB.Text = "AGGIORNA DATABASE"
        Me.B_AggiornaDB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_AggiornaDB.UseVisualStyleBackColor = False
        '
        'B_LeggiGenerale
        '
        Me.B_LeggiGenerale.AutoEllipsis = True
        Me.B_LeggiGenerale.BackColor = System.Drawing.Color.White
        Me.B_LeggiGenerale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LeggiGenerale.ForeColor = System.Drawing.Color.Black
        Me.B_LeggiGenerale.Image = CType(resources.GetObject("B_LeggiGenerale.Image"), System.Drawing.Image)
        Me.B_LeggiGenerale.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_LeggiGenerale.Location = New System.Drawing.Point(954, 456)
        Me.B_LeggiGenerale.Name = "B_LeggiGenerale"
        Me.B_LeggiGenerale.Size = New System.Drawing.Size(178, 24)
        Me.B_LeggiGenerale.TabIndex = 16
        Me.B_LeggiGenerale.Tag = "21"
        Me.B_LeggiGenerale.Text = "LEGGI GENERALE"
        Me.B_LeggiGenerale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_LeggiGenerale.UseVisualStyleBackColor = False
        '
        'B_Esporta
        '
        Me.B_Esporta.AutoEllipsis = True
        Me.B_Esporta.BackColor = System.Drawing.Color.White
        Me.B_Esporta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Esporta.ForeColor = System.Drawing.Color.Black
        Me.B_Esporta.Image = CType(resources.GetObject("B_Esporta.Image"), System.Drawing.Image)
        Me.B_Esporta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Esporta.Location = New System.Drawing.Point(954, 516)
        Me.B_Esporta.Name = "B_Esporta"
        Me.B_Esporta.Size = New System.Drawing.Size(178, 24)
        Me.B_Esporta.TabIndex = 12
        Me.B_Esporta.Tag = "23"
        Me.B_Esporta.Text = "ESPORTA IN EXCEL"
        Me.B_Esporta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Esporta.UseVisualStyleBackColor = False
        '
        'Panel_MI
        '
        Me.Panel_MI.Controls.Add(Me.Panel_MENO)
        Me.Panel_MI.Controls.Add(Me.Panel_PIU)
        Me.Panel_MI.Controls.Add(Me.Label_INDIRIZZAMENTO)
        Me.Panel_MI.Location = New System.Drawing.Point(26, 423)
        Me.Panel_MI.Name = "Panel_MI"
        Me.Panel_MI.Size = New System.Drawing.Size(232, 18)
        Me.Panel_MI.TabIndex = 28
        '
        'Panel_MENO
        '
        Me.Panel_MENO.BackColor = System.Drawing.Color.White
        Me.Panel_MENO.BackgroundImage = CType(resources.GetObject("Panel_MENO.BackgroundImage"), System.Drawing.Image)
        Me.Panel_MENO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_MENO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_MENO.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MENO.Name = "Panel_MENO"
        Me.Panel_MENO.Size = New System.Drawing.Size(18, 18)
        Me.Panel_MENO.TabIndex = 24
        '
        'Panel_PIU
        '
        Me.Panel_PIU.BackColor = System.Drawing.Color.White
        Me.Panel_PIU.BackgroundImage = CType(resources.GetObject("Panel_PIU.BackgroundImage"), System.Drawing.Image)
        Me.Panel_PIU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_PIU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_PIU.Location = New System.Drawing.Point(0, 0)
        Me.Panel_PIU.Name = "Panel_PIU"
        Me.Panel_PIU.Size = New System.Drawing.Size(18, 18)
        Me.Panel_PIU.TabIndex = 25
        '
        'Label_INDIRIZZAMENTO
        '
        Me.Label_INDIRIZZAMENTO.AutoSize = True
        Me.Label_INDIRIZZAMENTO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_INDIRIZZAMENTO.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_INDIRIZZAMENTO.Location = New System.Drawing.Point(21, 3)
        Me.Label_INDIRIZZAMENTO.Name = "Label_INDIRIZZAMENTO"
        Me.Label_INDIRIZZAMENTO.Size = New System.Drawing.Size(175, 13)
        Me.Label_INDIRIZZAMENTO.TabIndex = 23
        Me.Label_INDIRIZZAMENTO.Tag = "14"
    End Sub

End Class
