<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
     Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    'DA QUI IN GIU': Required by Windows Form Designer
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusPB = New System.Windows.Forms.ToolStripProgressBar
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.LedTX = New System.Windows.Forms.ToolStripStatusLabel
        Me.LedRX = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAuto = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.smnuCrea = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuContabilizzazione = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuClima = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuCaldaia = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuGestioneImpianto = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuModbus1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ssmnuModbus2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.smnuEsci = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuComDir = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuChiamateAut = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuAttiva = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuPausa = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDisattiva = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuLogCall = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.smnuCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualizzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatoFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TipoMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumeroSlaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DescrizioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CittàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumeroTelefonoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImeiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComunicazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChiamataProgrammataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsitoChiamataProgrammataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllarmeRilevatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInternet = New System.Windows.Forms.ToolStripMenuItem
        Me.smnuDisconnect = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLanguage = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuOpenFolderDB = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuChangeFolderDB = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuEsporta = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuXlsFoto = New System.Windows.Forms.ToolStripMenuItem
        Me.SSmnuXlsFoto = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuCsvConsumi = New System.Windows.Forms.ToolStripMenuItem
        Me.SSmnuCsvConsumi = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuCfg = New System.Windows.Forms.ToolStripMenuItem
        Me.SsmnuCfg = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuXml = New System.Windows.Forms.ToolStripMenuItem
        Me.SsmnuXml = New System.Windows.Forms.ToolStripMenuItem
        Me.SssmnuXml = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuFW = New System.Windows.Forms.ToolStripMenuItem
        Me.SsmnuFW = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuLicenza = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuManuale = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuStopFW = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuCancellaEsiti = New System.Windows.Forms.ToolStripMenuItem
        Me.SsmnuCancellaEsitiSel = New System.Windows.Forms.ToolStripMenuItem
        Me.SsmnuCancellaEsitiAll = New System.Windows.Forms.ToolStripMenuItem
        Me.SmnuLog = New System.Windows.Forms.ToolStripMenuItem
        Me.FixDBFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSerial = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuChiamataInCorso = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFilters = New System.Windows.Forms.ToolStripMenuItem
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.C1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C10 = New System.Windows.Forms.DataGridViewImageColumn
        Me.C17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C7 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.C8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.TimerConnDir = New System.Windows.Forms.Timer(Me.components)
        Me.TimerChiamataAut = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimerInternet = New System.Windows.Forms.Timer(Me.components)
        Me.TimerKeepAlive = New System.Windows.Forms.Timer(Me.components)
        Me.TimerInternetDisconnect = New System.Windows.Forms.Timer(Me.components)
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.TB11 = New System.Windows.Forms.TextBox
        Me.TB12 = New System.Windows.Forms.TextBox
        Me.TB13 = New System.Windows.Forms.TextBox
        Me.CLB6 = New System.Windows.Forms.CheckedListBox
        Me.B1 = New System.Windows.Forms.Button
        Me.B11 = New System.Windows.Forms.Button
        Me.B13 = New System.Windows.Forms.Button
        Me.B12 = New System.Windows.Forms.Button
        Me.B4 = New System.Windows.Forms.Button
        Me.B6 = New System.Windows.Forms.Button
        Me.B2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataSetDrarador = New DataSetDrarador
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.B17 = New System.Windows.Forms.Button
        Me.TB17 = New System.Windows.Forms.TextBox
        Me.B18 = New System.Windows.Forms.Button
        Me.TB18 = New System.Windows.Forms.TextBox
        Me.B16 = New System.Windows.Forms.Button
        Me.TB16 = New System.Windows.Forms.TextBox
        Me.B19 = New System.Windows.Forms.Button
        Me.TB19 = New System.Windows.Forms.TextBox
        Me.DatabaseDataSet = New DatabaseDataSet
        Me.TabInstallazioneTableAdapter = New DatabaseDataSetTableAdapters.TabInstallazioneTableAdapter
        Me.TabAnagraficaMasterTableAdapter = New DatabaseDataSetTableAdapters.TabAnagraficaMasterTableAdapter
        Me.TabMasterBririzoTableAdapter = New DatabaseDataSetTableAdapters.TabMasterBririzoTableAdapter
        Me.TabStatoCaldaiaTableAdapter = New DatabaseDataSetTableAdapters.TabStatoCaldaiaTableAdapter
        Me.TabCaldaiaTableAdapter = New DatabaseDataSetTableAdapters.TabCaldaiaTableAdapter
        Me.TabSlaveTableAdapter = New DatabaseDataSetTableAdapters.TabSlaveTableAdapter
        Me.TabSlaveBririzoTableAdapter = New DatabaseDataSetTableAdapters.TabSlaveBririzoTableAdapter
        Me.TabGestioneImpiantoTableAdapter = New DatabaseDataSetTableAdapters.TabGestioneImpiantoTableAdapter
        Me.TabAllarmiTableAdapter = New DatabaseDataSetTableAdapters.TabAllarmiTableAdapter
        Me.TabChiamateTableAdapter = New DatabaseDataSetTableAdapters.TabChiamateTableAdapter
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabConsumiMasterTableAdapter = New DatabaseDataSetTableAdapters.TabConsumiMasterTableAdapter
        Me.TabConsumiSlaveTableAdapter = New DatabaseDataSetTableAdapters.TabConsumiSlaveTableAdapter
        Me.TabStatoGestioneImpiantoTableAdapter = New DatabaseDataSetTableAdapters.TabStatoGestioneImpiantoTableAdapter
        Me.TabUsciteGestioneImpiantoTableAdapter = New DatabaseDataSetTableAdapters.TabUsciteGestioneImpiantoTableAdapter
        Me.TabAccentratoreTableAdapter = New DatabaseDataSetTableAdapters.TabAccentratoreTableAdapter
        Me.TabModbusTableAdapter = New DatabaseDataSetTableAdapters.TabModbusTableAdapter
        Me.TabModbusSlaveTableAdapter = New DatabaseDataSetTableAdapters.TabModbusSlaveTableAdapter
        Me.TabVaporeTableAdapter = New DatabaseDataSetTableAdapters.TabVaporeTableAdapter
        Me.TabVaporeGestioneImpiantoTableAdapter = New DatabaseDataSetTableAdapters.TabVaporeGestioneImpiantoTableAdapter
        Me.TabVaporeFotoTableAdapter = New DatabaseDataSetTableAdapters.TabVaporeFotoTableAdapter
        Me.TabDegasatoreTableAdapter = New DatabaseDataSetTableAdapters.TabDegasatoreTableAdapter
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataSetDrarador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AllowMerge = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusPB, Me.StatusLabel, Me.LedTX, Me.LedRX})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1192, 28)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 269
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusPB
        '
        Me.StatusPB.AutoSize = False
        Me.StatusPB.Name = "StatusPB"
        Me.StatusPB.Size = New System.Drawing.Size(117, 22)
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = False
        Me.StatusLabel.BackColor = System.Drawing.SystemColors.Control
        Me.StatusLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(1009, 23)
        Me.StatusLabel.Spring = True
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedTX
        '
        Me.LedTX.BackColor = System.Drawing.Color.Transparent
        Me.LedTX.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.LedTX.Name = "LedTX"
        Me.LedTX.Size = New System.Drawing.Size(23, 23)
        Me.LedTX.Text = "TX"
        '
        'LedRX
        '
        Me.LedRX.BackColor = System.Drawing.Color.Transparent
        Me.LedRX.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.LedRX.Name = "LedRX"
        Me.LedRX.Size = New System.Drawing.Size(24, 23)
        Me.LedRX.Text = "RX"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuComDir, Me.mnuChiamateAut, Me.VisualizzaToolStripMenuItem, Me.mnuInternet, Me.mnuLanguage, Me.mnuInfo, Me.mnuSerial, Me.MnuChiamataInCorso, Me.mnuFilters})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1192, 24)
        Me.MenuStrip1.TabIndex = 270
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuNew, Me.smnuDelete, Me.smnuAuto, Me.ToolStripSeparator4, Me.smnuCrea, Me.ToolStripSeparator1, Me.smnuEsci})
        Me.mnuFile.Image = CType(resources.GetObject("mnuFile.Image"), System.Drawing.Image)
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(58, 20)
        Me.mnuFile.Tag = "1"
        Me.mnuFile.Text = "File"
        '
        'smnuNew
        '
        Me.smnuNew.Image = CType(resources.GetObject("smnuNew.Image"), System.Drawing.Image)
        Me.smnuNew.Name = "smnuNew"
        Me.smnuNew.Size = New System.Drawing.Size(217, 22)
        Me.smnuNew.Tag = "2"
        Me.smnuNew.Text = "Nuovo impianto"
        '
        'smnuDelete
        '
        Me.smnuDelete.Image = CType(resources.GetObject("smnuDelete.Image"), System.Drawing.Image)
        Me.smnuDelete.Name = "smnuDelete"
        Me.smnuDelete.Size = New System.Drawing.Size(217, 22)
        Me.smnuDelete.Tag = "3"
        Me.smnuDelete.Text = "Elimina impianto"
        '
        'smnuAuto
        '
        Me.smnuAuto.Name = "smnuAuto"
        Me.smnuAuto.Size = New System.Drawing.Size(217, 22)
        Me.smnuAuto.Text = "Auto impianto"
        Me.smnuAuto.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(214, 6)
        '
        'smnuCrea
        '
        Me.smnuCrea.AccessibleName = "2"
        Me.smnuCrea.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssmnuContabilizzazione, Me.ssmnuClima, Me.ssmnuCaldaia, Me.ssmnuGestioneImpianto, Me.ssmnuModbus1, Me.ssmnuModbus2})
        Me.smnuCrea.Image = CType(resources.GetObject("smnuCrea.Image"), System.Drawing.Image)
        Me.smnuCrea.ImageTransparentColor = System.Drawing.Color.White
        Me.smnuCrea.Name = "smnuCrea"
        Me.smnuCrea.Size = New System.Drawing.Size(217, 22)
        Me.smnuCrea.Tag = "35"
        Me.smnuCrea.Text = "Nuova configurazione"
        '
        'ssmnuContabilizzazione
        '
        Me.ssmnuContabilizzazione.Name = "ssmnuContabilizzazione"
        Me.ssmnuContabilizzazione.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuContabilizzazione.Tag = "36"
        Me.ssmnuContabilizzazione.Text = "Contabilizzazione"
        Me.ssmnuContabilizzazione.Visible = False
        '
        'ssmnuClima
        '
        Me.ssmnuClima.Name = "ssmnuClima"
        Me.ssmnuClima.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuClima.Tag = "37"
        Me.ssmnuClima.Text = "Clima"
        Me.ssmnuClima.Visible = False
        '
        'ssmnuCaldaia
        '
        Me.ssmnuCaldaia.Name = "ssmnuCaldaia"
        Me.ssmnuCaldaia.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuCaldaia.Tag = "38"
        Me.ssmnuCaldaia.Text = "Caldaia"
        '
        'ssmnuGestioneImpianto
        '
        Me.ssmnuGestioneImpianto.Name = "ssmnuGestioneImpianto"
        Me.ssmnuGestioneImpianto.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuGestioneImpianto.Tag = "39"
        Me.ssmnuGestioneImpianto.Text = "Gestione impianto"
        '
        'ssmnuModbus1
        '
        Me.ssmnuModbus1.AccessibleDescription = "6"
        Me.ssmnuModbus1.Name = "ssmnuModbus1"
        Me.ssmnuModbus1.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuModbus1.Text = "Modbus Integer"
        '
        'ssmnuModbus2
        '
        Me.ssmnuModbus2.AccessibleDescription = "7"
        Me.ssmnuModbus2.Name = "ssmnuModbus2"
        Me.ssmnuModbus2.Size = New System.Drawing.Size(193, 22)
        Me.ssmnuModbus2.Text = "Modbus Real"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(214, 6)
        '
        'smnuEsci
        '
        Me.smnuEsci.Image = CType(resources.GetObject("smnuEsci.Image"), System.Drawing.Image)
        Me.smnuEsci.ImageTransparentColor = System.Drawing.Color.Black
        Me.smnuEsci.Name = "smnuEsci"
        Me.smnuEsci.Size = New System.Drawing.Size(217, 22)
        Me.smnuEsci.Tag = "4"
        Me.smnuEsci.Text = "Esci"
        '
        'mnuComDir
        '
        Me.mnuComDir.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuComDir.Image = CType(resources.GetObject("mnuComDir.Image"), System.Drawing.Image)
        Me.mnuComDir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuComDir.Name = "mnuComDir"
        Me.mnuComDir.Size = New System.Drawing.Size(182, 20)
        Me.mnuComDir.Tag = "5"
        Me.mnuComDir.Text = "Comunicazione diretta"
        Me.mnuComDir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mnuChiamateAut
        '
        Me.mnuChiamateAut.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuAttiva, Me.smnuPausa, Me.smnuDisattiva, Me.smnuLogCall, Me.ToolStripSeparator3, Me.smnuCheck})
        Me.mnuChiamateAut.Image = CType(resources.GetObject("mnuChiamateAut.Image"), System.Drawing.Image)
        Me.mnuChiamateAut.Name = "mnuChiamateAut"
        Me.mnuChiamateAut.Size = New System.Drawing.Size(184, 20)
        Me.mnuChiamateAut.Tag = "28"
        Me.mnuChiamateAut.Text = "Chiamate automatiche"
        '
        'smnuAttiva
        '
        Me.smnuAttiva.Enabled = False
        Me.smnuAttiva.Image = CType(resources.GetObject("smnuAttiva.Image"), System.Drawing.Image)
        Me.smnuAttiva.Name = "smnuAttiva"
        Me.smnuAttiva.Size = New System.Drawing.Size(295, 22)
        Me.smnuAttiva.Tag = "30"
        Me.smnuAttiva.Text = "Attiva"
        '
        'smnuPausa
        '
        Me.smnuPausa.Enabled = False
        Me.smnuPausa.Image = CType(resources.GetObject("smnuPausa.Image"), System.Drawing.Image)
        Me.smnuPausa.Name = "smnuPausa"
        Me.smnuPausa.Size = New System.Drawing.Size(295, 22)
        Me.smnuPausa.Tag = "31"
        Me.smnuPausa.Text = "Pausa"
        '
        'smnuDisattiva
        '
        Me.smnuDisattiva.Enabled = False
        Me.smnuDisattiva.Image = CType(resources.GetObject("smnuDisattiva.Image"), System.Drawing.Image)
        Me.smnuDisattiva.Name = "smnuDisattiva"
        Me.smnuDisattiva.Size = New System.Drawing.Size(295, 22)
        Me.smnuDisattiva.Tag = "32"
        Me.smnuDisattiva.Text = "Disattiva"
        '
        'smnuLogCall
        '
        Me.smnuLogCall.Image = CType(resources.GetObject("smnuLogCall.Image"), System.Drawing.Image)
        Me.smnuLogCall.Name = "smnuLogCall"
        Me.smnuLogCall.Size = New System.Drawing.Size(295, 22)
        Me.smnuLogCall.Text = "Log"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(292, 6)
        '
        'smnuCheck
        '
        Me.smnuCheck.CheckOnClick = True
        Me.smnuCheck.Name = "smnuCheck"
        Me.smnuCheck.Size = New System.Drawing.Size(295, 22)
        Me.smnuCheck.Tag = "41"
        Me.smnuCheck.Text = "Attiva all'apertura del programma"
        '
        'VisualizzaToolStripMenuItem
        '
        Me.VisualizzaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatoFirmwareToolStripMenuItem, Me.FirmwareMasterToolStripMenuItem, Me.TipoMasterToolStripMenuItem, Me.NumeroSlaveToolStripMenuItem, Me.DescrizioneToolStripMenuItem, Me.NazioneToolStripMenuItem, Me.CittàToolStripMenuItem, Me.NoteToolStripMenuItem, Me.NumeroTelefonoToolStripMenuItem, Me.ImeiToolStripMenuItem, Me.ComunicazioneToolStripMenuItem, Me.PasswordToolStripMenuItem, Me.ChiamataProgrammataToolStripMenuItem, Me.EsitoChiamataProgrammataToolStripMenuItem, Me.AllarmeRilevatoToolStripMenuItem})
        Me.VisualizzaToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VisualizzaToolStripMenuItem.Image = CType(resources.GetObject("VisualizzaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizzaToolStripMenuItem.Name = "VisualizzaToolStripMenuItem"
        Me.VisualizzaToolStripMenuItem.Size = New System.Drawing.Size(99, 20)
        Me.VisualizzaToolStripMenuItem.Tag = "42"
        Me.VisualizzaToolStripMenuItem.Text = "Visualizza"
        '
        'StatoFirmwareToolStripMenuItem
        '
        Me.StatoFirmwareToolStripMenuItem.Checked = True
        Me.StatoFirmwareToolStripMenuItem.CheckOnClick = True
        Me.StatoFirmwareToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatoFirmwareToolStripMenuItem.Name = "StatoFirmwareToolStripMenuItem"
        Me.StatoFirmwareToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.StatoFirmwareToolStripMenuItem.Tag = "48"
        Me.StatoFirmwareToolStripMenuItem.Text = "Stato Firmware"
        '
        'FirmwareMasterToolStripMenuItem
        '
        Me.FirmwareMasterToolStripMenuItem.Checked = True
        Me.FirmwareMasterToolStripMenuItem.CheckOnClick = True
        Me.FirmwareMasterToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FirmwareMasterToolStripMenuItem.Name = "FirmwareMasterToolStripMenuItem"
        Me.FirmwareMasterToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.FirmwareMasterToolStripMenuItem.Tag = "56"
        Me.FirmwareMasterToolStripMenuItem.Text = "Firmware Master"
        '
        'TipoMasterToolStripMenuItem
        '
        Me.TipoMasterToolStripMenuItem.Checked = True
        Me.TipoMasterToolStripMenuItem.CheckOnClick = True
        Me.TipoMasterToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TipoMasterToolStripMenuItem.Name = "TipoMasterToolStripMenuItem"
        Me.TipoMasterToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.TipoMasterToolStripMenuItem.Tag = "13"
        Me.TipoMasterToolStripMenuItem.Text = "Tipo Master"
        '
        'NumeroSlaveToolStripMenuItem
        '
        Me.NumeroSlaveToolStripMenuItem.Checked = True
        Me.NumeroSlaveToolStripMenuItem.CheckOnClick = True
        Me.NumeroSlaveToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NumeroSlaveToolStripMenuItem.Name = "NumeroSlaveToolStripMenuItem"
        Me.NumeroSlaveToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.NumeroSlaveToolStripMenuItem.Tag = "12"
        Me.NumeroSlaveToolStripMenuItem.Text = "Numero Slave"
        '
        'DescrizioneToolStripMenuItem
        '
        Me.DescrizioneToolStripMenuItem.Checked = True
        Me.DescrizioneToolStripMenuItem.CheckOnClick = True
        Me.DescrizioneToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DescrizioneToolStripMenuItem.Name = "DescrizioneToolStripMenuItem"
        Me.DescrizioneToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DescrizioneToolStripMenuItem.Tag = "11"
        Me.DescrizioneToolStripMenuItem.Text = "Descrizione installazione"
        '
        'NazioneToolStripMenuItem
        '
        Me.NazioneToolStripMenuItem.Checked = True
        Me.NazioneToolStripMenuItem.CheckOnClick = True
        Me.NazioneToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NazioneToolStripMenuItem.Name = "NazioneToolStripMenuItem"
        Me.NazioneToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.NazioneToolStripMenuItem.Tag = "43"
        Me.NazioneToolStripMenuItem.Text = "Nazione"
        '
        'CittàToolStripMenuItem
        '
        Me.CittàToolStripMenuItem.Checked = True
        Me.CittàToolStripMenuItem.CheckOnClick = True
        Me.CittàToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CittàToolStripMenuItem.Name = "CittàToolStripMenuItem"
        Me.CittàToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.CittàToolStripMenuItem.Tag = "44"
        Me.CittàToolStripMenuItem.Text = "Città"
        '
        'NoteToolStripMenuItem
        '
        Me.NoteToolStripMenuItem.Checked = True
        Me.NoteToolStripMenuItem.CheckOnClick = True
        Me.NoteToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NoteToolStripMenuItem.Name = "NoteToolStripMenuItem"
        Me.NoteToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.NoteToolStripMenuItem.Tag = "57"
        Me.NoteToolStripMenuItem.Text = "Note"
        '
        'NumeroTelefonoToolStripMenuItem
        '
        Me.NumeroTelefonoToolStripMenuItem.Checked = True
        Me.NumeroTelefonoToolStripMenuItem.CheckOnClick = True
        Me.NumeroTelefonoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NumeroTelefonoToolStripMenuItem.Name = "NumeroTelefonoToolStripMenuItem"
        Me.NumeroTelefonoToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.NumeroTelefonoToolStripMenuItem.Tag = "45"
        Me.NumeroTelefonoToolStripMenuItem.Text = "Numero Telefono"
        '
        'ImeiToolStripMenuItem
        '
        Me.ImeiToolStripMenuItem.Checked = True
        Me.ImeiToolStripMenuItem.CheckOnClick = True
        Me.ImeiToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ImeiToolStripMenuItem.Name = "ImeiToolStripMenuItem"
        Me.ImeiToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.ImeiToolStripMenuItem.Text = "Imei"
        '
        'ComunicazioneToolStripMenuItem
        '
        Me.ComunicazioneToolStripMenuItem.Checked = True
        Me.ComunicazioneToolStripMenuItem.CheckOnClick = True
        Me.ComunicazioneToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ComunicazioneToolStripMenuItem.Name = "ComunicazioneToolStripMenuItem"
        Me.ComunicazioneToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.ComunicazioneToolStripMenuItem.Tag = "46"
        Me.ComunicazioneToolStripMenuItem.Text = "Comunicazione"
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.Checked = True
        Me.PasswordToolStripMenuItem.CheckOnClick = True
        Me.PasswordToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        Me.PasswordToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.PasswordToolStripMenuItem.Tag = "47"
        Me.PasswordToolStripMenuItem.Text = "Password"
        '
        'ChiamataProgrammataToolStripMenuItem
        '
        Me.ChiamataProgrammataToolStripMenuItem.Checked = True
        Me.ChiamataProgrammataToolStripMenuItem.CheckOnClick = True
        Me.ChiamataProgrammataToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChiamataProgrammataToolStripMenuItem.Name = "ChiamataProgrammataToolStripMenuItem"
        Me.ChiamataProgrammataToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.ChiamataProgrammataToolStripMenuItem.Tag = "14"
        Me.ChiamataProgrammataToolStripMenuItem.Text = "Chiamata programmata"
        '
        'EsitoChiamataProgrammataToolStripMenuItem
        '
        Me.EsitoChiamataProgrammataToolStripMenuItem.Checked = True
        Me.EsitoChiamataProgrammataToolStripMenuItem.CheckOnClick = True
        Me.EsitoChiamataProgrammataToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EsitoChiamataProgrammataToolStripMenuItem.Name = "EsitoChiamataProgrammataToolStripMenuItem"
        Me.EsitoChiamataProgrammataToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.EsitoChiamataProgrammataToolStripMenuItem.Tag = "15"
        Me.EsitoChiamataProgrammataToolStripMenuItem.Text = "Esito chiamata programmata"
        '
        'AllarmeRilevatoToolStripMenuItem
        '
        Me.AllarmeRilevatoToolStripMenuItem.Checked = True
        Me.AllarmeRilevatoToolStripMenuItem.CheckOnClick = True
        Me.AllarmeRilevatoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AllarmeRilevatoToolStripMenuItem.Name = "AllarmeRilevatoToolStripMenuItem"
        Me.AllarmeRilevatoToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.AllarmeRilevatoToolStripMenuItem.Tag = "17"
        Me.AllarmeRilevatoToolStripMenuItem.Text = "Allarme rilevato"
        '
        'mnuInternet
        '
        Me.mnuInternet.BackColor = System.Drawing.Color.Lime
        Me.mnuInternet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.smnuDisconnect})
        Me.mnuInternet.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuInternet.ForeColor = System.Drawing.Color.Red
        Me.mnuInternet.Image = CType(resources.GetObject("mnuInternet.Image"), System.Drawing.Image)
        Me.mnuInternet.Name = "mnuInternet"
        Me.mnuInternet.Size = New System.Drawing.Size(96, 20)
        Me.mnuInternet.Tag = ""
        Me.mnuInternet.Text = "Internet"
        Me.mnuInternet.Visible = False
        '
        'smnuDisconnect
        '
        Me.smnuDisconnect.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smnuDisconnect.Image = CType(resources.GetObject("smnuDisconnect.Image"), System.Drawing.Image)
        Me.smnuDisconnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.smnuDisconnect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.smnuDisconnect.ImageTransparentColor = System.Drawing.Color.White
        Me.smnuDisconnect.Name = "smnuDisconnect"
        Me.smnuDisconnect.Size = New System.Drawing.Size(149, 22)
        Me.smnuDisconnect.Text = "Disconnect"
        '
        'mnuLanguage
        '
        Me.mnuLanguage.Image = CType(resources.GetObject("mnuLanguage.Image"), System.Drawing.Image)
        Me.mnuLanguage.Name = "mnuLanguage"
        Me.mnuLanguage.Size = New System.Drawing.Size(78, 20)
        Me.mnuLanguage.Tag = "6"
        Me.mnuLanguage.Text = "Lingue"
        '
        'mnuInfo
        '
        Me.mnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmnuInfo, Me.SmnuOpenFolderDB, Me.SmnuChangeFolderDB, Me.SmnuEsporta, Me.SmnuXlsFoto, Me.SmnuCsvConsumi, Me.SmnuCfg, Me.SmnuXml, Me.SmnuFW, Me.SmnuLicenza, Me.SmnuManuale, Me.SmnuUpdate, Me.SmnuStopFW, Me.SmnuCancellaEsiti, Me.SmnuLog, Me.FixDBFileToolStripMenuItem})
        Me.mnuInfo.Image = CType(resources.GetObject("mnuInfo.Image"), System.Drawing.Image)
        Me.mnuInfo.Name = "mnuInfo"
        Me.mnuInfo.Size = New System.Drawing.Size(62, 20)
        Me.mnuInfo.Text = "Info"
        '
        'SmnuInfo
        '
        Me.SmnuInfo.Image = CType(resources.GetObject("SmnuInfo.Image"), System.Drawing.Image)
        Me.SmnuInfo.Name = "SmnuInfo"
        Me.SmnuInfo.Size = New System.Drawing.Size(260, 22)
        Me.SmnuInfo.Tag = "18"
        Me.SmnuInfo.Text = "Info"
        '
        'SmnuOpenFolderDB
        '
        Me.SmnuOpenFolderDB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuOpenFolderDB.Image = CType(resources.GetObject("SmnuOpenFolderDB.Image"), System.Drawing.Image)
        Me.SmnuOpenFolderDB.Name = "SmnuOpenFolderDB"
        Me.SmnuOpenFolderDB.Size = New System.Drawing.Size(260, 22)
        Me.SmnuOpenFolderDB.Tag = "20"
        Me.SmnuOpenFolderDB.Text = "Apri cartella DB"
        '
        'SmnuChangeFolderDB
        '
        Me.SmnuChangeFolderDB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuChangeFolderDB.Image = CType(resources.GetObject("SmnuChangeFolderDB.Image"), System.Drawing.Image)
        Me.SmnuChangeFolderDB.Name = "SmnuChangeFolderDB"
        Me.SmnuChangeFolderDB.Size = New System.Drawing.Size(260, 22)
        Me.SmnuChangeFolderDB.Tag = "21"
        Me.SmnuChangeFolderDB.Text = "Cambia cartella DB"
        '
        'SmnuEsporta
        '
        Me.SmnuEsporta.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuEsporta.Image = CType(resources.GetObject("SmnuEsporta.Image"), System.Drawing.Image)
        Me.SmnuEsporta.Name = "SmnuEsporta"
        Me.SmnuEsporta.Size = New System.Drawing.Size(260, 22)
        Me.SmnuEsporta.Tag = "51"
        Me.SmnuEsporta.Text = "Esporta tabella installazioni"
        '
        'SmnuXlsFoto
        '
        Me.SmnuXlsFoto.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSmnuXlsFoto})
        Me.SmnuXlsFoto.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuXlsFoto.Image = CType(resources.GetObject("SmnuXlsFoto.Image"), System.Drawing.Image)
        Me.SmnuXlsFoto.Name = "SmnuXlsFoto"
        Me.SmnuXlsFoto.Size = New System.Drawing.Size(260, 22)
        Me.SmnuXlsFoto.Tag = "24"
        Me.SmnuXlsFoto.Text = "Cartella Registrazioni"
        '
        'SSmnuXlsFoto
        '
        Me.SSmnuXlsFoto.Name = "SSmnuXlsFoto"
        Me.SSmnuXlsFoto.Size = New System.Drawing.Size(73, 22)
        Me.SSmnuXlsFoto.Text = " "
        '
        'SmnuCsvConsumi
        '
        Me.SmnuCsvConsumi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSmnuCsvConsumi})
        Me.SmnuCsvConsumi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuCsvConsumi.Image = CType(resources.GetObject("SmnuCsvConsumi.Image"), System.Drawing.Image)
        Me.SmnuCsvConsumi.Name = "SmnuCsvConsumi"
        Me.SmnuCsvConsumi.Size = New System.Drawing.Size(260, 22)
        Me.SmnuCsvConsumi.Tag = "26"
        Me.SmnuCsvConsumi.Text = "Cartella Consumi"
        '
        'SSmnuCsvConsumi
        '
        Me.SSmnuCsvConsumi.Name = "SSmnuCsvConsumi"
        Me.SSmnuCsvConsumi.Size = New System.Drawing.Size(73, 22)
        Me.SSmnuCsvConsumi.Text = " "
        '
        'SmnuCfg
        '
        Me.SmnuCfg.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SsmnuCfg})
        Me.SmnuCfg.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuCfg.Image = CType(resources.GetObject("SmnuCfg.Image"), System.Drawing.Image)
        Me.SmnuCfg.Name = "SmnuCfg"
        Me.SmnuCfg.Size = New System.Drawing.Size(260, 22)
        Me.SmnuCfg.Tag = "25"
        Me.SmnuCfg.Text = "Cartella Settings"
        '
        'SsmnuCfg
        '
        Me.SsmnuCfg.Name = "SsmnuCfg"
        Me.SsmnuCfg.Size = New System.Drawing.Size(73, 22)
        Me.SsmnuCfg.Text = " "
        '
        'SmnuXml
        '
        Me.SmnuXml.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SsmnuXml, Me.SssmnuXml})
        Me.SmnuXml.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuXml.Image = CType(resources.GetObject("SmnuXml.Image"), System.Drawing.Image)
        Me.SmnuXml.Name = "SmnuXml"
        Me.SmnuXml.Size = New System.Drawing.Size(260, 22)
        Me.SmnuXml.Tag = "27"
        Me.SmnuXml.Text = "Cartella Xml"
        '
        'SsmnuXml
        '
        Me.SsmnuXml.AutoToolTip = True
        Me.SsmnuXml.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmnuXml.Name = "SsmnuXml"
        Me.SsmnuXml.Size = New System.Drawing.Size(149, 22)
        '
        'SssmnuXml
        '
        Me.SssmnuXml.Name = "SssmnuXml"
        Me.SssmnuXml.Size = New System.Drawing.Size(149, 22)
        Me.SssmnuXml.Tag = "21"
        Me.SssmnuXml.Text = "Cambia cartella"
        '
        'SmnuFW
        '
        Me.SmnuFW.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SsmnuFW})
        Me.SmnuFW.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuFW.Image = CType(resources.GetObject("SmnuFW.Image"), System.Drawing.Image)
        Me.SmnuFW.Name = "SmnuFW"
        Me.SmnuFW.Size = New System.Drawing.Size(260, 22)
        Me.SmnuFW.Tag = "50"
        Me.SmnuFW.Text = "Cartella Firmware"
        '
        'SsmnuFW
        '
        Me.SsmnuFW.Name = "SsmnuFW"
        Me.SsmnuFW.Size = New System.Drawing.Size(73, 22)
        Me.SsmnuFW.Text = " "
        '
        'SmnuLicenza
        '
        Me.SmnuLicenza.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuLicenza.Image = CType(resources.GetObject("SmnuLicenza.Image"), System.Drawing.Image)
        Me.SmnuLicenza.Name = "SmnuLicenza"
        Me.SmnuLicenza.Size = New System.Drawing.Size(260, 22)
        Me.SmnuLicenza.Tag = "29"
        Me.SmnuLicenza.Text = "Contratto licenza"
        '
        'SmnuManuale
        '
        Me.SmnuManuale.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuManuale.Image = CType(resources.GetObject("SmnuManuale.Image"), System.Drawing.Image)
        Me.SmnuManuale.Name = "SmnuManuale"
        Me.SmnuManuale.Size = New System.Drawing.Size(260, 22)
        Me.SmnuManuale.Tag = "34"
        Me.SmnuManuale.Text = "Manuale utente"
        '
        'SmnuUpdate
        '
        Me.SmnuUpdate.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuUpdate.Image = CType(resources.GetObject("SmnuUpdate.Image"), System.Drawing.Image)
        Me.SmnuUpdate.Name = "SmnuUpdate"
        Me.SmnuUpdate.Size = New System.Drawing.Size(260, 22)
        Me.SmnuUpdate.Tag = "33"
        Me.SmnuUpdate.Text = "Controlla aggiornamenti"
        '
        'SmnuStopFW
        '
        Me.SmnuStopFW.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuStopFW.Image = CType(resources.GetObject("SmnuStopFW.Image"), System.Drawing.Image)
        Me.SmnuStopFW.ImageTransparentColor = System.Drawing.Color.White
        Me.SmnuStopFW.Name = "SmnuStopFW"
        Me.SmnuStopFW.Size = New System.Drawing.Size(260, 22)
        Me.SmnuStopFW.Tag = "40"
        Me.SmnuStopFW.Text = "Interrompi invio firmware"
        '
        'SmnuCancellaEsiti
        '
        Me.SmnuCancellaEsiti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SsmnuCancellaEsitiSel, Me.SsmnuCancellaEsitiAll})
        Me.SmnuCancellaEsiti.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuCancellaEsiti.Image = CType(resources.GetObject("SmnuCancellaEsiti.Image"), System.Drawing.Image)
        Me.SmnuCancellaEsiti.Name = "SmnuCancellaEsiti"
        Me.SmnuCancellaEsiti.Size = New System.Drawing.Size(260, 22)
        Me.SmnuCancellaEsiti.Tag = "52"
        Me.SmnuCancellaEsiti.Text = "Cancella esiti chiamate programmate"
        '
        'SsmnuCancellaEsitiSel
        '
        Me.SsmnuCancellaEsitiSel.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmnuCancellaEsitiSel.Name = "SsmnuCancellaEsitiSel"
        Me.SsmnuCancellaEsitiSel.Size = New System.Drawing.Size(128, 22)
        Me.SsmnuCancellaEsitiSel.Tag = "53"
        Me.SsmnuCancellaEsitiSel.Text = "Selezionato"
        '
        'SsmnuCancellaEsitiAll
        '
        Me.SsmnuCancellaEsitiAll.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmnuCancellaEsitiAll.Name = "SsmnuCancellaEsitiAll"
        Me.SsmnuCancellaEsitiAll.Size = New System.Drawing.Size(128, 22)
        Me.SsmnuCancellaEsitiAll.Tag = "54"
        Me.SsmnuCancellaEsitiAll.Text = "Tutti"
        '
        'SmnuLog
        '
        Me.SmnuLog.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmnuLog.Name = "SmnuLog"
        Me.SmnuLog.Size = New System.Drawing.Size(260, 22)
        Me.SmnuLog.Text = "Log"
        Me.SmnuLog.Visible = False
        '
        'FixDBFileToolStripMenuItem
        '
        Me.FixDBFileToolStripMenuItem.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixDBFileToolStripMenuItem.Image = CType(resources.GetObject("FixDBFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FixDBFileToolStripMenuItem.Name = "FixDBFileToolStripMenuItem"
        Me.FixDBFileToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.FixDBFileToolStripMenuItem.Text = "Fix DB file"
        '
        'mnuSerial
        '
        Me.mnuSerial.Image = CType(resources.GetObject("mnuSerial.Image"), System.Drawing.Image)
        Me.mnuSerial.Name = "mnuSerial"
        Me.mnuSerial.Size = New System.Drawing.Size(28, 20)
        Me.mnuSerial.Visible = False
        '
        'MnuChiamataInCorso
        '
        Me.MnuChiamataInCorso.BackColor = System.Drawing.Color.Lime
        Me.MnuChiamataInCorso.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuChiamataInCorso.ForeColor = System.Drawing.Color.Red
        Me.MnuChiamataInCorso.Name = "MnuChiamataInCorso"
        Me.MnuChiamataInCorso.Size = New System.Drawing.Size(206, 20)
        Me.MnuChiamataInCorso.Tag = "8"
        Me.MnuChiamataInCorso.Text = "CHIAMATA GSM IN CORSO"
        Me.MnuChiamataInCorso.Visible = False
        '
        'mnuFilters
        '
        Me.mnuFilters.BackColor = System.Drawing.Color.Yellow
        Me.mnuFilters.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFilters.ForeColor = System.Drawing.Color.Black
        Me.mnuFilters.Image = CType(resources.GetObject("mnuFilters.Image"), System.Drawing.Image)
        Me.mnuFilters.Name = "mnuFilters"
        Me.mnuFilters.Size = New System.Drawing.Size(64, 20)
        Me.mnuFilters.Tag = "49"
        Me.mnuFilters.Text = "Filtri"
        Me.mnuFilters.Visible = False
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGV.ColumnHeadersHeight = 53
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C1, Me.C2, Me.C3, Me.C10, Me.C17, Me.C6, Me.C16, Me.C5, Me.C4, Me.C11, Me.C12, Me.C18, Me.C13, Me.C19, Me.C14, Me.C15, Me.C7, Me.C8, Me.C9})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGV.GridColor = System.Drawing.Color.Silver
        Me.DGV.Location = New System.Drawing.Point(2, 24)
        Me.DGV.MultiSelect = False
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.NullValue = Nothing
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowHeadersWidth = 4
        Me.DGV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1189, 512)
        Me.DGV.TabIndex = 271
        '
        'C1
        '
        Me.C1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C1.DefaultCellStyle = DataGridViewCellStyle14
        Me.C1.HeaderText = "ID JALNELOR"
        Me.C1.MinimumWidth = 100
        Me.C1.Name = "C1"
        Me.C1.ReadOnly = True
        '
        'C2
        '
        Me.C2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C2.DefaultCellStyle = DataGridViewCellStyle15
        Me.C2.HeaderText = "ID INSTALLAZIONE"
        Me.C2.MinimumWidth = 100
        Me.C2.Name = "C2"
        Me.C2.ReadOnly = True
        '
        'C3
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C3.DefaultCellStyle = DataGridViewCellStyle16
        Me.C3.HeaderText = "NOME FILE"
        Me.C3.Name = "C3"
        Me.C3.ReadOnly = True
        Me.C3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C3.Visible = False
        '
        'C10
        '
        Me.C10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C10.HeaderText = "STATO FIRMWARE"
        Me.C10.Image = My.Resources.Resources.AlarmFound
        Me.C10.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.C10.MinimumWidth = 92
        Me.C10.Name = "C10"
        Me.C10.ReadOnly = True
        Me.C10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.C10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'C17
        '
        Me.C17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C17.HeaderText = "FIRMWARE MASTER"
        Me.C17.MinimumWidth = 70
        Me.C17.Name = "C17"
        Me.C17.ReadOnly = True
        '
        'C6
        '
        Me.C6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C6.DefaultCellStyle = DataGridViewCellStyle17
        Me.C6.HeaderText = "TIPO MASTER"
        Me.C6.MinimumWidth = 78
        Me.C6.Name = "C6"
        Me.C6.ReadOnly = True
        '
        'C16
        '
        Me.C16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16.DefaultCellStyle = DataGridViewCellStyle18
        Me.C16.HeaderText = "MATRICOLA"
        Me.C16.MinimumWidth = 70
        Me.C16.Name = "C16"
        Me.C16.ReadOnly = True
        '
        'C5
        '
        Me.C5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C5.DefaultCellStyle = DataGridViewCellStyle19
        Me.C5.HeaderText = "NUMERO SLAVE"
        Me.C5.MinimumWidth = 30
        Me.C5.Name = "C5"
        Me.C5.ReadOnly = True
        '
        'C4
        '
        Me.C4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C4.DefaultCellStyle = DataGridViewCellStyle20
        Me.C4.HeaderText = "DESCRIZIONE INSTALLAZIONE"
        Me.C4.MinimumWidth = 30
        Me.C4.Name = "C4"
        Me.C4.ReadOnly = True
        '
        'C11
        '
        Me.C11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C11.DefaultCellStyle = DataGridViewCellStyle21
        Me.C11.HeaderText = "NAZIONE"
        Me.C11.MinimumWidth = 30
        Me.C11.Name = "C11"
        Me.C11.ReadOnly = True
        '
        'C12
        '
        Me.C12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.C12.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12.HeaderText = "CITTA'"
        Me.C12.MinimumWidth = 30
        Me.C12.Name = "C12"
        Me.C12.ReadOnly = True
        '
        'C18
        '
        Me.C18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C18.DefaultCellStyle = DataGridViewCellStyle5
        Me.C18.HeaderText = "NOTE"
        Me.C18.MinimumWidth = 30
        Me.C18.Name = "C18"
        Me.C18.ReadOnly = True
        '
        'C13
        '
        Me.C13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13.DefaultCellStyle = DataGridViewCellStyle6
        Me.C13.HeaderText = "NUMERO TEL"
        Me.C13.MinimumWidth = 30
        Me.C13.Name = "C13"
        Me.C13.ReadOnly = True
        '
        'C19
        '
        Me.C19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C19.FillWeight = 130.0!
        Me.C19.HeaderText = "IMEI"
        Me.C19.MinimumWidth = 30
        Me.C19.Name = "C19"
        Me.C19.ReadOnly = True
        '
        'C14
        '
        Me.C14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14.DefaultCellStyle = DataGridViewCellStyle7
        Me.C14.HeaderText = "COMUNICAZIONE"
        Me.C14.MinimumWidth = 30
        Me.C14.Name = "C14"
        Me.C14.ReadOnly = True
        '
        'C15
        '
        Me.C15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15.DefaultCellStyle = DataGridViewCellStyle8
        Me.C15.HeaderText = "PASSWORD"
        Me.C15.MinimumWidth = 30
        Me.C15.Name = "C15"
        Me.C15.ReadOnly = True
        '
        'C7
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C7.DefaultCellStyle = DataGridViewCellStyle9
        Me.C7.HeaderText = "CHIAMATA PROGRAMMATA"
        Me.C7.LinkColor = System.Drawing.Color.Blue
        Me.C7.Name = "C7"
        Me.C7.ReadOnly = True
        Me.C7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.C7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.C7.Visible = False
        Me.C7.VisitedLinkColor = System.Drawing.Color.Purple
        '
        'C8
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C8.DefaultCellStyle = DataGridViewCellStyle1
        Me.C8.HeaderText = "ESITO CHIAMATA PROGRAMMATA"
        Me.C8.Name = "C8"
        Me.C8.ReadOnly = True
        Me.C8.Visible = False
        '
        'C9
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        Me.C9.DefaultCellStyle = DataGridViewCellStyle2
        Me.C9.HeaderText = "ALLARME RILEVATO"
        Me.C9.Name = "C9"
        Me.C9.ReadOnly = True
        Me.C9.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator2, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 54)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem1.Tag = "55"
        Me.ToolStripMenuItem1.Text = "Rimuovi filtro"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem2.Tag = "56"
        Me.ToolStripMenuItem2.Text = "Rimuovi tutti i filtri"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.ShowNewFolderButton = False
        '
        'TimerConnDir
        '
        Me.TimerConnDir.Interval = 1000
        '
        'TimerChiamataAut
        '
        Me.TimerChiamataAut.Interval = 1000
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(1144, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 17)
        Me.Label1.TabIndex = 273
        Me.Label1.Visible = False
        '
        'TimerInternet
        '
        Me.TimerInternet.Interval = 1000
        '
        'TimerKeepAlive
        '
        Me.TimerKeepAlive.Interval = 11000
        '
        'TimerInternetDisconnect
        '
        Me.TimerInternetDisconnect.Interval = 600000
        '
        'TB1
        '
        Me.TB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB1.BackColor = System.Drawing.SystemColors.Window
        Me.TB1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TB1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.Location = New System.Drawing.Point(21, 55)
        Me.TB1.MaxLength = 7
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(44, 18)
        Me.TB1.TabIndex = 0
        Me.TB1.Visible = False
        '
        'TB2
        '
        Me.TB2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.Location = New System.Drawing.Point(119, 55)
        Me.TB2.MaxLength = 7
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(44, 18)
        Me.TB2.TabIndex = 0
        Me.TB2.Visible = False
        '
        'TB4
        '
        Me.TB4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.Location = New System.Drawing.Point(601, 55)
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(44, 18)
        Me.TB4.TabIndex = 0
        Me.TB4.Visible = False
        '
        'TB11
        '
        Me.TB11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB11.Location = New System.Drawing.Point(675, 55)
        Me.TB11.Name = "TB11"
        Me.TB11.Size = New System.Drawing.Size(44, 18)
        Me.TB11.TabIndex = 0
        Me.TB11.Visible = False
        '
        'TB12
        '
        Me.TB12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB12.Location = New System.Drawing.Point(747, 55)
        Me.TB12.Name = "TB12"
        Me.TB12.Size = New System.Drawing.Size(44, 18)
        Me.TB12.TabIndex = 0
        Me.TB12.Visible = False
        '
        'TB13
        '
        Me.TB13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB13.Location = New System.Drawing.Point(894, 55)
        Me.TB13.Name = "TB13"
        Me.TB13.Size = New System.Drawing.Size(44, 18)
        Me.TB13.TabIndex = 0
        Me.TB13.Visible = False
        '
        'CLB6
        '
        Me.CLB6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CLB6.CheckOnClick = True
        Me.CLB6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLB6.FormattingEnabled = True
        Me.CLB6.Items.AddRange(New Object() {"BRIRIZO", "CALDAIA", "JALNELOR", "VAPORE", "HWETERM"})
        Me.CLB6.Location = New System.Drawing.Point(384, 56)
        Me.CLB6.Name = "CLB6"
        Me.CLB6.Size = New System.Drawing.Size(39, 56)
        Me.CLB6.TabIndex = 291
        Me.CLB6.Visible = False
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.Transparent
        Me.B1.BackgroundImage = CType(resources.GetObject("B1.BackgroundImage"), System.Drawing.Image)
        Me.B1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1.Location = New System.Drawing.Point(4, 56)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(16, 17)
        Me.B1.TabIndex = 293
        Me.B1.UseVisualStyleBackColor = False
        '
        'B11
        '
        Me.B11.BackColor = System.Drawing.Color.Transparent
        Me.B11.BackgroundImage = CType(resources.GetObject("B11.BackgroundImage"), System.Drawing.Image)
        Me.B11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B11.Location = New System.Drawing.Point(658, 56)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(16, 17)
        Me.B11.TabIndex = 299
        Me.B11.UseVisualStyleBackColor = False
        '
        'B13
        '
        Me.B13.BackColor = System.Drawing.Color.Transparent
        Me.B13.BackgroundImage = CType(resources.GetObject("B13.BackgroundImage"), System.Drawing.Image)
        Me.B13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B13.Location = New System.Drawing.Point(877, 56)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(16, 17)
        Me.B13.TabIndex = 300
        Me.B13.UseVisualStyleBackColor = False
        '
        'B12
        '
        Me.B12.BackColor = System.Drawing.Color.Transparent
        Me.B12.BackgroundImage = CType(resources.GetObject("B12.BackgroundImage"), System.Drawing.Image)
        Me.B12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B12.Location = New System.Drawing.Point(730, 56)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(16, 17)
        Me.B12.TabIndex = 301
        Me.B12.UseVisualStyleBackColor = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.Transparent
        Me.B4.BackgroundImage = CType(resources.GetObject("B4.BackgroundImage"), System.Drawing.Image)
        Me.B4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B4.Location = New System.Drawing.Point(584, 56)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(16, 17)
        Me.B4.TabIndex = 302
        Me.B4.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.Transparent
        Me.B6.BackgroundImage = CType(resources.GetObject("B6.BackgroundImage"), System.Drawing.Image)
        Me.B6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B6.Location = New System.Drawing.Point(367, 56)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(16, 17)
        Me.B6.TabIndex = 303
        Me.B6.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.Transparent
        Me.B2.BackgroundImage = CType(resources.GetObject("B2.BackgroundImage"), System.Drawing.Image)
        Me.B2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B2.Location = New System.Drawing.Point(102, 56)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(16, 17)
        Me.B2.TabIndex = 304
        Me.B2.UseVisualStyleBackColor = False
        '
        'DataSetDrarador
        '
        Me.DataSetDrarador.DataSetName = "DataSetDrarador"
        Me.DataSetDrarador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'B17
        '
        Me.B17.BackColor = System.Drawing.Color.Transparent
        Me.B17.BackgroundImage = CType(resources.GetObject("B17.BackgroundImage"), System.Drawing.Image)
        Me.B17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B17.Location = New System.Drawing.Point(294, 56)
        Me.B17.Name = "B17"
        Me.B17.Size = New System.Drawing.Size(16, 17)
        Me.B17.TabIndex = 306
        Me.B17.UseVisualStyleBackColor = False
        '
        'TB17
        '
        Me.TB17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TB17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB17.Location = New System.Drawing.Point(311, 55)
        Me.TB17.MaxLength = 7
        Me.TB17.Name = "TB17"
        Me.TB17.Size = New System.Drawing.Size(44, 18)
        Me.TB17.TabIndex = 305
        Me.TB17.Visible = False
        '
        'B18
        '
        Me.B18.BackColor = System.Drawing.Color.Transparent
        Me.B18.BackgroundImage = CType(resources.GetObject("B18.BackgroundImage"), System.Drawing.Image)
        Me.B18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B18.Location = New System.Drawing.Point(803, 56)
        Me.B18.Name = "B18"
        Me.B18.Size = New System.Drawing.Size(16, 17)
        Me.B18.TabIndex = 308
        Me.B18.UseVisualStyleBackColor = False
        '
        'TB18
        '
        Me.TB18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB18.Location = New System.Drawing.Point(820, 55)
        Me.TB18.Name = "TB18"
        Me.TB18.Size = New System.Drawing.Size(44, 18)
        Me.TB18.TabIndex = 307
        Me.TB18.Visible = False
        '
        'B16
        '
        Me.B16.BackColor = System.Drawing.Color.Transparent
        Me.B16.BackgroundImage = CType(resources.GetObject("B16.BackgroundImage"), System.Drawing.Image)
        Me.B16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B16.Location = New System.Drawing.Point(444, 56)
        Me.B16.Name = "B16"
        Me.B16.Size = New System.Drawing.Size(16, 17)
        Me.B16.TabIndex = 310
        Me.B16.UseVisualStyleBackColor = False
        '
        'TB16
        '
        Me.TB16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB16.Location = New System.Drawing.Point(461, 55)
        Me.TB16.Name = "TB16"
        Me.TB16.Size = New System.Drawing.Size(44, 18)
        Me.TB16.TabIndex = 309
        Me.TB16.Visible = False
        '
        'B19
        '
        Me.B19.BackColor = System.Drawing.Color.Transparent
        Me.B19.BackgroundImage = CType(resources.GetObject("B19.BackgroundImage"), System.Drawing.Image)
        Me.B19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B19.Location = New System.Drawing.Point(949, 56)
        Me.B19.Name = "B19"
        Me.B19.Size = New System.Drawing.Size(16, 17)
        Me.B19.TabIndex = 312
        Me.B19.UseVisualStyleBackColor = False
        '
        'TB19
        '
        Me.TB19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB19.Location = New System.Drawing.Point(966, 55)
        Me.TB19.Name = "TB19"
        Me.TB19.Size = New System.Drawing.Size(44, 18)
        Me.TB19.TabIndex = 311
        Me.TB19.Visible = False
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabInstallazioneTableAdapter
        '
        Me.TabInstallazioneTableAdapter.ClearBeforeFill = True
        '
        'TabAnagraficaMasterTableAdapter
        '
        Me.TabAnagraficaMasterTableAdapter.ClearBeforeFill = True
        '
        'TabMasterBririzoTableAdapter
        '
        Me.TabMasterBririzoTableAdapter.ClearBeforeFill = True
        '
        'TabStatoCaldaiaTableAdapter
        '
        Me.TabStatoCaldaiaTableAdapter.ClearBeforeFill = True
        '
        'TabCaldaiaTableAdapter
        '
        Me.TabCaldaiaTableAdapter.ClearBeforeFill = True
        '
        'TabSlaveTableAdapter
        '
        Me.TabSlaveTableAdapter.ClearBeforeFill = True
        '
        'TabSlaveBririzoTableAdapter
        '
        Me.TabSlaveBririzoTableAdapter.ClearBeforeFill = True
        '
        'TabGestioneImpiantoTableAdapter
        '
        Me.TabGestioneImpiantoTableAdapter.ClearBeforeFill = True
        '
        'TabAllarmiTableAdapter
        '
        Me.TabAllarmiTableAdapter.ClearBeforeFill = True
        '
        'TabChiamateTableAdapter
        '
        Me.TabChiamateTableAdapter.ClearBeforeFill = True
        '
        'BindingSource
        '
        Me.BindingSource.AllowNew = True
        Me.BindingSource.DataSource = Me.DatabaseDataSet
        Me.BindingSource.Position = 0
        '
        'TabConsumiMasterTableAdapter
        '
        Me.TabConsumiMasterTableAdapter.ClearBeforeFill = True
        '
        'TabConsumiSlaveTableAdapter
        '
        Me.TabConsumiSlaveTableAdapter.ClearBeforeFill = True
        '
        'TabStatoGestioneImpiantoTableAdapter
        '
        Me.TabStatoGestioneImpiantoTableAdapter.ClearBeforeFill = True
        '
        'TabUsciteGestioneImpiantoTableAdapter
        '
        Me.TabUsciteGestioneImpiantoTableAdapter.ClearBeforeFill = True
        '
        'TabAccentratoreTableAdapter
        '
        Me.TabAccentratoreTableAdapter.ClearBeforeFill = True
        '
        'TabModbusTableAdapter
        '
        Me.TabModbusTableAdapter.ClearBeforeFill = True
        '
        'TabModbusSlaveTableAdapter
        '
        Me.TabModbusSlaveTableAdapter.ClearBeforeFill = True
        '
        'TabVaporeTableAdapter
        '
        Me.TabVaporeTableAdapter.ClearBeforeFill = True
        '
        'TabVaporeGestioneImpiantoTableAdapter
        '
        Me.TabVaporeGestioneImpiantoTableAdapter.ClearBeforeFill = True
        '
        'TabVaporeFotoTableAdapter
        '
        Me.TabVaporeFotoTableAdapter.ClearBeforeFill = True
        '
        'TabDegasatoreTableAdapter
        '
        Me.TabDegasatoreTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1192, 566)
        Me.Controls.Add(Me.CLB6)
        Me.Controls.Add(Me.B19)
        Me.Controls.Add(Me.TB19)
        Me.Controls.Add(Me.B17)
        Me.Controls.Add(Me.B16)
        Me.Controls.Add(Me.B18)
        Me.Controls.Add(Me.TB16)
        Me.Controls.Add(Me.B6)
        Me.Controls.Add(Me.TB17)
        Me.Controls.Add(Me.TB18)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.B13)
        Me.Controls.Add(Me.TB4)
        Me.Controls.Add(Me.TB13)
        Me.Controls.Add(Me.TB12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB11)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "jalnelor PC manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataSetDrarador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
