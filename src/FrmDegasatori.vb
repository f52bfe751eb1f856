' Declares the fields of a Windows Forms window: the designer-managed controls, plus the state
' used while reading parameters and sending firmware. The controls include a firmware tab with
' buttons to pick and send a file, a progress bar and two timers. The other fields hold a typed
' row table for TabDegasatore, byte buffers, the list of parameters to read with its count, the
' selected tab page and tab control, ready flags, and lists of input controls. All of it is
' per-instance state that the form's own handlers share.
Imports System.Data.SqlServerCe
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler in this partial class attach to these controls through a Handles
    ''' clause, and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents LabelT77 As lorvaDex.LabelT
    Friend WithEvents LabelT76 As lorvaDex.LabelT
    Friend WithEvents Tab_Firmware As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxFW As System.Windows.Forms.GroupBox
    Friend WithEvents Label630 As System.Windows.Forms.Label
    Friend WithEvents ButtonInviaFW As System.Windows.Forms.Button
    Friend WithEvents LabelFWN As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectFW As System.Windows.Forms.Button
    Friend WithEvents myPB As lorvaDex.MyPB
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update labels and the
    ''' progress bar directly without Invoke.
    ''' </summary>
    Friend WithEvents TimerFW As System.Windows.Forms.Timer
    Friend WithEvents L_IB2 As System.Windows.Forms.Label
    Friend WithEvents L_IB1 As System.Windows.Forms.Label
    Friend WithEvents LabelT78 As lorvaDex.LabelT
    Friend WithEvents LabelT81 As lorvaDex.LabelT
    Friend WithEvents LabelT80 As lorvaDex.LabelT
    Friend WithEvents LabelT79 As lorvaDex.LabelT
    Friend WithEvents LabelT91 As lorvaDex.LabelT
    Friend WithEvents LabelT90 As lorvaDex.LabelT
    Friend WithEvents LabelT89 As lorvaDex.LabelT
    Friend WithEvents LabelT88 As lorvaDex.LabelT
    Friend WithEvents LabelT87 As lorvaDex.LabelT
    Friend WithEvents LabelT86 As lorvaDex.LabelT
    Friend WithEvents LabelT85 As lorvaDex.LabelT
    Friend WithEvents LabelT84 As lorvaDex.LabelT
    Friend WithEvents LabelT82 As lorvaDex.LabelT
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents L_MB As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents LabelF_IC1 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT10 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT9 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT8 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT7 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT6 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT5 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT4 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT3 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT2 As System.Windows.Forms.Label
    Friend WithEvents LabelF_PT1 As System.Windows.Forms.Label
    Friend WithEvents LabelF_IC3 As System.Windows.Forms.Label
    Friend WithEvents LabelF_IC2 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelForz1 As System.Windows.Forms.Panel
    Friend WithEvents PanelForz2 As System.Windows.Forms.Panel
    Friend WithEvents LabelT92 As lorvaDex.LabelT
    Friend WithEvents LabelT93 As lorvaDex.LabelT
    Friend WithEvents Label104 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like TimerFW, this timer ticks on the UI thread and does nothing until it is enabled.
    ''' </summary>
    Friend WithEvents TimerAutoRead As System.Windows.Forms.Timer

  Private LivDeg As Integer
  ''' <summary>
  ''' The type is nested in FrmDegasatori, so it is reached through the class name.
  ''' </summary>
  Private Cfg As FrmDegasatori.TipoCfg
  ''' <summary>
  ''' Public, so code outside the form can replace this table.
  ''' </summary>
  Public DS_RowD As New DatabaseDataSet.TabDegasatoreDataTable
  ''' <summary>
  ''' The array has no bounds yet, so it is Nothing until ReDim or assignment, and each List element
  ''' is also Nothing until it is created.
  ''' </summary>
  Private RX() As List(Of Byte)

#Region "Gestione cicli lettura"
  ''' <summary>
  ''' As a Byte, this count is limited to 0–255 and wraps or overflows past 255 depending on the
  ''' compile options.
  ''' </summary>
  Friend MaxB As Byte                                                                 ' numero massimo di boiler
  Friend MaxP As Byte                                                                 ' numero massimo di pompe
  Private Lst() As String                                                             'lista dei parametri da leggere
  ''' <summary>
  ''' The count is kept apart from Lst, so code that changes one must keep the other in step.
  ''' </summary>
  Private nLst As Integer                                                             'numero di parametri nella lista
  Private PageSel As TabPage                                                          'tab selezionato 
  Private TabPageSel As TabControl                                                    'tabControl selezionato
  ''' <summary>
  ''' A Boolean field starts as False, so the page is not ready until code sets it.
  ''' </summary>
  Private PG_cmd As Boolean                                                           'flag stato pronto lettura pagina
  Private LeggiOK As Boolean
#End Region

  Private Const idxBF As Integer = 2
  ''' <summary>
  ''' Starts False, which matches the four control lists below being Nothing until they are created.
  ''' </summary>
  Private ListOK As Boolean
  ''' <summary>
  ''' These lists start as Nothing, so any loop over them needs them to be filled first.
  ''' </summary>
  Private ListCKF As List(Of CheckBox)
  Private ListLBF As List(Of Label)
  Private ListDUD As List(Of DomainUpDown)
  Private ListNUM As List(Of NumericUpDown)
  ''' <summary>
  ''' Matches the name of the typed TabDegasatoreDataTable held in DS_RowD, so it can name that
  ''' table in text such as queries.
  ''' </summary>
  Private Const TAB_DB As String = "TabDegasatore"

End Class
