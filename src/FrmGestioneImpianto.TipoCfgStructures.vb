Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One-shot: the timer disables itself on the first tick, so this body runs once unless
    ''' something enables the timer again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' Defaults apply only on a direct connection with no database and no input selection yet;
        ' otherwise the controls keep the values they already hold.
        If CONN_DIR = True AndAlso DB_Exist = False AndAlso DUD_C_InputDGT.SelectedIndex = -1 Then
            ' Defaults are set first, so the seven loads below run with every DomainUpDown already
            ' on a selected item.
            SetDUD2Def(TabPage2)
            InitDUD2Def = True
            LoadCfgOutFrom("FORM", "P1")
            LoadCfgOutFrom("FORM", "P2")
            LoadCfgOutFrom("FORM", "PM")
            LoadCfgOutFrom("FORM", "V1")
            LoadCfgOutFrom("FORM", "V2")
            LoadCfgOutFrom("FORM", "0_10V")
            LoadCfgOutFrom("FORM", "4_20mA")
            ' There is no Try/Finally, so an exception in any of the loads above leaves the flag
            ' True.
            InitDUD2Def = False
        End If
        ' Runs on every tick, whether or not defaults were applied, with P1 as sender and no event
        ' args.
        Out_Click(Out_P1, Nothing)
    End Sub

    ''' <summary>
    ''' Walks C and every nested container. C is late-bound, so whatever is passed must expose a
    ''' Controls collection.
    ''' </summary>
    Private Sub SetDUD2Def(ByVal C As Object)
        For Each k As Control In C.Controls
            ' A DomainUpDown is not searched further; only other controls that have children are
            ' recursed into.
            If TypeOf k Is DomainUpDown Then
                ' Matched by name, so renaming this control sends it to the index-0 branch.
                If k.Name = "DUD__OutValvMix_C_CurvaClimatica" Then
                    ' The climatic curve defaults to its last item; with an empty list this gives
                    ' -1, which means no selection.
                    CType(k, DomainUpDown).SelectedIndex = CType(k, DomainUpDown).Items.Count - 1
                Else
                    ' Every other DomainUpDown defaults to its first item, so its item list must
                    ' not be empty.
                    CType(k, DomainUpDown).SelectedIndex = 0
                End If
            ElseIf k.HasChildren Then
                SetDUD2Def(k)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Two independent checks, either of which keeps the form open.
    ''' </summary>
    Private Sub FrmGestioneImpianto_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any of these three conditions cancels the close without a message of its own.
        If LabelM.Visible OrElse Tx_Fw_InProgress OrElse NoClose Then
            e.Cancel = True
        End If
        ' Short-circuiting means the message box appears only when offline and not exported.
        ' Cancel keeps the form open; OK lets it close and the unexported changes are dropped.
        If offline AndAlso Not ModOfflineExported AndAlso MsgBox(SetMenu.QWE(550), MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical) = MsgBoxResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Re-enables the window that matches the current mode. Only a direct connection also closes
    ''' the serial port and disconnects the database.
    ''' </summary>
    Private Sub FrmGestioneImpianto_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The offline branch returns early, so the port close and database disconnect below never
        ' run for it.
        If offline Then
            My.Forms.Form1.mnuFile.Enabled = True
            My.Forms.Form1.mnuComDir.Enabled = True
            My.Forms.Form1.mnuChiamateAut.Enabled = True
            My.Forms.Form1.DGV.Enabled = True
            offline = False
            Return
        End If
        ' Without a direct connection only a board window is re-enabled; the port and the database
        ' are left as they are.
        If Not CONN_DIR Then
            If Ind_L2 = 0 Then
                My.Forms.FrmBririzo.GroupBox5.Enabled = True
                My.Forms.FrmBririzo.TabControl1.Enabled = True
            Else
                My.Forms.FrmCaldaiaL1.TabControl1.Enabled = True
            End If
        Else
            ' Cleared first, so the flag already reads False while the rest of the teardown runs.
            CONN_DIR = False
            My.Forms.Form1.mnuFile.Enabled = True
            My.Forms.Form1.mnuComDir.Enabled = True
            My.Forms.Form1.mnuChiamateAut.Enabled = True
            My.Forms.Form1.DGV.Enabled = True
            My.Forms.Form1.TimerConnDir.Enabled = False
            ' A failure to close the port is swallowed so that DisConnectDB is still reached.
            Try
                Seriale.SP.Close()
            Catch ex As Exception
            End Try
            Functions.DisConnectDB()
        End If
    End Sub

    ''' <summary>
    ''' General board configuration. Structures are value types: assigning one copies every field,
    ''' and String fields hold Nothing until set.
    ''' </summary>
    Structure TipoCfgGen
        Dim IndSlave1 As Byte               'Indirizzo Slave 1 (Schede unita' interne) da 00h a 0Fh
        Dim IndSlave2 As Byte               'Indirizzo Slave 2 (Schede Stand Alone) da 10h a 1Fh
        Dim Matricola As String             'Numero di matricola della scheda Firefly Domino 16bit
        Dim ContatoreConfig As Long         'Contatore di confugurazioni
        Dim RevFW As String                 'Revisione Firmware Firefly di layer 2
        Dim Locazione As String             'Locazione (y0-9/+-/.) Valore fisso "00" significa non configurato.
        Dim Lingua As Byte                  'Indica la lingua usata nella scheda (Italiano o Inglese)
        Dim SondaExt As Byte                'Indica la presenza
        Dim ImpostazioneIngressi As Byte    'Indica l'impostazione  (indipendentemente e' una sola sonda)
        Dim Valore_0V As Decimal           'Valore in volt della tensione 0V
        Dim Valore_10V As Decimal          'Valore in volt della tensione 10V
        Dim Valore_4mA As Decimal          'Valore in corrente della tensione 4mA
        Dim Valore_20mA As Decimal         'Valore in corrente della tensione 20mA
        Dim TipoFunzionamento As Byte       'Indica la funzione_0 riscaldamento Funzione_1 raffrescamento
        'soglie di allarme FORM
        Dim Soglia_Alm_PT1_min As String          'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_PT1_max As String          'valore soglia in floating us "," come separatore
        Dim Soglia_Alm_PT2_min As String          'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_PT2_max As String         'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_PT3_min As String          'valore soglia in floating us "," come separatore
        Dim Soglia_Alm_PT3_max As String          'valore soglia in floating us "," come separatore
        Dim Soglia_Alm_NTC_min As String          'valore soglia in floating us "," come separatore
        Dim Soglia_Alm_NTC_max As String          'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_0_10V_min As String        'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_0_10V_max As String        'valore soglia in floating us "," come separatore
        Dim Soglia_Alm_4_20mA_min As String      'valore soglia in floating us "," come separatore 
        Dim Soglia_Alm_4_20mA_max As String      'valore soglia in floating us "," come separatore 
        Dim AbilitazSMS_Alm As Integer
        'Area descrizione su nuova EPROM (non importanti per la comunicazione)
        Dim DescrizioneInPT1 As String
        Dim DescrizioneInPT2 As String
        Dim DescrizioneInPT3 As String
        Dim DescrizioneInNTC As String
        Dim DescrizioneIn0_10V As String
        Dim DescrizioneIn4_20mA As String
        Dim UM_PT1 As String
        Dim UM_PT2 As String
        Dim UM_PT3 As String
        Dim UM_NTC As String
        Dim UM_0_10V As String
        Dim UM_4_20mA As String
        Dim DescrizioneOutP1 As String
        Dim DescrizioneOutP2 As String
        Dim DescrizioneOutPM As String
        Dim DescrizioneOutV1 As String
        Dim DescrizioneOutV2 As String
        Dim DescrizioneOut0_10V As String
        Dim DescrizioneOut4_20mA As String

        Dim OffsetNTC As Decimal      'valore da sommare alla sonda analogica
        Dim OffsetPT1 As Decimal     'valore da sommare alla sonda analogica
        Dim OffsetPT2 As Decimal      'valore da sommare alla sonda analogica
        Dim OffsetPT3 As Decimal      'valore da sommare alla sonda analogica
        'blocco di allarmi per ogni ingresso analogico
        Dim Registrazione As Byte               'attivazione della funzione di registrazione
        Dim Int_Registrazioni As Integer         'intervallo registrazioni    
        Dim Alm_FlagVari_PT1 As Byte
        Dim Alm_InDgt_PT1 As Byte
        Dim Alm_Ritardo_PT1 As Byte
        Dim Alm_FlagVari_PT2 As Byte
        Dim Alm_InDgt_PT2 As Byte
        Dim Alm_Ritardo_PT2 As Byte
        Dim Alm_FlagVari_PT3 As Byte
        Dim Alm_InDgt_PT3 As Byte
        Dim Alm_Ritardo_PT3 As Byte
        Dim Alm_FlagVari_NTC As Byte
        Dim Alm_InDgt_NTC As Byte
        Dim Alm_Ritardo_NTC As Byte
        Dim Alm_FlagVari_0_10V As Byte
        Dim Alm_InDgt_0_10V As Byte
        Dim Alm_Ritardo_0_10V As Byte
        Dim Alm_FlagVari_4_20mA As Byte
        Dim Alm_InDgt_4_20mA As Byte
        Dim Alm_Ritardo_4_20mA As Byte
    End Structure

    ''' <summary>
    ''' Per-output configuration. As a value type, a copy edited elsewhere leaves the original
    ''' unchanged.
    ''' </summary>
    Structure TipoCfgOut
        'DATI PER OGNI OUT
        Dim IndSlave1 As Byte                'Indirizzo Slave 1 (Schede unita' interne) da 00h a 0Fh
        Dim IndSlave2 As Byte                'Indirizzo Slave 2 (Schede Stand Alone) da 10h a 1Fh
        Dim Out As String
        Dim C_Gen As Byte                        'Valore fisso FA indica l'esistenza di tutte le configurazioni seguenti:
        Dim C_Gen_Isteresi_Tempo_Attivazione As Integer  'Temnpo minimo che il relè deve stare attivo  "00.00.00" =00h:00:00
        Dim C_Gen_Isteresi_Tempo_Disattivazione As Integer 'Temnpo minimo che il relè deve stare disattivo  "00.00.00" =00h:00:00
        'DATO CONFIGURAZINE INGRESSI DGT X RIFERIMENTO OUT_
        'il dato va ad indicare la configurazione degli ingressi dgt
        Dim C_InputDGT As Byte             'Configurazione ingresso digitale  : AAAAAAAA_0 NC , AAAAAAAA_1 NA
        Dim C_InputDGT_0 As Byte             'Configurazione ingresso digitale  : AAAAAAAA_0 NC , AAAAAAAA_1 NA
        Dim C_InputDGT_n As Byte             'Configurazione ingresso digitale  : AAAAAAAA_0 NC , AAAAAAAA_1 NA
        Dim C_InputDGT_IndRif As Byte       'Indice dando riferimento al dgt Interno con cui l'out controllerà i relativi ingressi
        'DATO CONTROLLO OSTERESI DI SOGLIA TEMPERATURA    
        Dim C_SogliaTemp As Byte                         'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B AAAAAAAA_2 controllo sonda A e B
        Dim C_SogliaTemp_IndRif As Byte                  'Indice di rifemento di valore da considerare da 0 a 4 rispettivamente PT1,PT2,PT3,NTC,GLOBALE
        Dim C_SogliaTemp_Isteresi As Byte                'Indice di rifemento di valore da considerare da 0 a 99 Isteresi desiderata
        'il dato va ad indicare valore soglia temperatura riferito ad una soglia globale => rif esterna
        Dim C_SogliaTemp_LimPT1 As Byte                    'entro limite di sonda compreso fra em70 //1260°C  oppure nessun limpite fissato
        Dim C_SogliaTemp_TempPT1 As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        Dim C_SogliaTemp_LimPT2 As Byte                     'entro limite di sonda compreso fra em70 //1260°C oppure nessun limpite fissato
        Dim C_SogliaTemp_TempPT2 As Short               'valore temenratura -70 //1260°C // nessun limpite fissato
        Dim C_SogliaTemp_LimPT3 As Byte                     'entro limite di sonda compreso fra em70 //1260°C oppure nessun limpite fissato
        Dim C_SogliaTemp_TempPT3 As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        Dim C_SogliaTemp_LimNTC As Byte                    'entro limite di sonda compreso fra em70 //1260°C oppure nessun limpite fissato
        Dim C_SogliaTemp_TempNTC As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        'il dato va ad indicare il valore soglia temperatura riferito ad una soglia globale => rif interna
        Dim C_SogliaTemp_LimPT1_E As Byte                 'entro limite di sonda compreso fra em70 //1260°C nessun limpite fissato
        Dim C_SogliaTemp_TempPT1_E As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        Dim C_SogliaTemp_LimPT2_E As Byte                 'entro limite di sonda compreso fra em70 //1260°C nessun limpite fissato
        Dim C_SogliaTemp_TempPT2_E As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        Dim C_SogliaTemp_LimPT3_E As Byte                 'entro limite di sonda compreso fra em70 //1260°C nessun limpite fissato
        Dim C_SogliaTemp_TempPT3_E As Short               'valore temenratura -70 //1260°C //nessun limpite fissato
        Dim C_SogliaTemp_LimNTC_E As Byte                    'entro limite di sonda compreso fra em70 //1260°C nessun limpite fissato
        Dim C_SogliaTemp_TempNTC_E As Short          'valore temenratura -70 //1260°C //nessun limpite fissato
        'soglia ingresso riferito a sonda EXT
        Dim C_SogliaTemp_LimEXT As Byte                'entro limite di sonda compreso fra em70 //1260°C nessun limpite fissato
        Dim C_SogliaTemp_TempEXT As Short      'valore temenratura -70 //1260°C //nessun limpite fissato
        'DATO CONTROLLO OSTERESI DI DELTA TEMPERATURA
        Dim C_DeltaTemp As Byte                     'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B AAAAAAAA_2 controllo sonda A e B
        Dim C_DeltaTemp_IndRif As Byte                'Indice di rifemento di valore da considerare da 0 a 4 rispettivamente PT1,PT2,PT3,NTC,GLOBALE
        Dim C_DeltaTemp_Isteresi As Byte                'Indice di rifemento di valore da considerare da 0 a 99 Isteresi desiderata
        Dim C_DeltaTemp_SondaA As Byte               'sonda A da prendere da 0 a 4 rispettivamete PT1 a EXT
        Dim C_DeltaTemp_SondaB As Byte                'sonda B  da prendere da 0 a 4 rispettivamete PT1 a EXT
        Dim C_DeltaTemp_Diff As Byte                 'AAAAAAAA_0 possitivo AAAAAAAA_1 negativo
        Dim C_DeltaTemp_Diff_Lim As Byte              'valore soglia differnza temperatura sonda A-sonda b da 0 a 99 °C
        'PER Sogli su ingresso generico analogico irferito a  0_10V
        Dim C_SogliaSgnAn As Byte                     'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B AAAAAAAA_2 controllo sonda A e B
        Dim C_SogliaSgnAn_IndRif As Byte                 'Indice di rifemento di valore da considerare da 0 a 5 rispettivamente PT1,PT2,PT3,NTC,0_10V,4_20mA
        Dim C_SogliaSgnAn_Isteresi As Byte                'Indice di rifemento di valore da considerare da 0 a 99 Isteresi desiderata
        Dim C_SogliaSgnAn_In As Byte                     'sonda A da prendere da 0 a 5 rispettivamete 0_10V,4_20mA
        Dim C_SogliaSgnAn_Val As Byte                     'AAAAAAAA_0 valore positivo AAAAAAAA_1 valore negativo  AAAAAAAA_2 entrambi
        Dim C_SogliaSgnAn_Val_Lim As Byte                     'valore assuluto della soglia analogica
        'PER ANDAMENTO ENTRO LIMITE OUT CONTINUO BRIRIZO
        Dim C_OutBririzo As Byte          'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B
        Dim C_OutBririzo_Min As Byte      'Limite in °C della sonda
        Dim C_OutBririzo_Max As Byte      'Limte in °C delñla sonda
        '-------------------------------------------------------------------------------
        'PER CODIFICA CURVE APERTURA IN VALORE MINIMO E MASSIMO complementare c_bririzoOnly per mandare a pieno
        '-------------------------------------------------------------------------------
        Dim C_OutMod As Byte             'indica lo stato dell'out modulante Stato 0 Modulante off stato 1 Modulante ON
        Dim C_OutMod_IndRif As Byte      'Indice di rifemento di valore da considerare da 0 a 4 rispettivamente PT1,PT2,PT3,NTC,GLOBALE
        'Delta Temperatura Tra Sonda A  sonda B 0 A 4 valore assoluto
        Dim C_OutMod_SondaA As Byte      'sonda A da prendere da 0 a 4 rispettivamete PT1 a EXT
        Dim C_OutMod_SondaB As Byte      'sonda B  da prendere da 0 a 4 rispettivamete PT1 a EXT
        Dim C_OutMod_DeltaMin As Byte    'delta 0 °C valore assoluto
        Dim C_OutMod_DeltaMax As Byte    'delta  30 °C valore assoluto
        Dim C_OutMod_ModStart As Byte        'Valore (da min a max) di modulante alla sua accensione in %
        '-----------------------------------------------------------------------------------------------
        'PER VALVOLE MISCELATRICI (voltaggio 0V funzionamento caldo: 0V minima temperatura - 10V massima temperatura
        '(voltaggio 10V funzionamento freddo: 0V massima temperatura - 10V minima temperatura)

        Dim C_ValvMix As Byte 'config valvola miscelatrice
        Dim C_ValvMix_TipoFunz As Byte 'tipo funzionamento (0=caldo, 1=freddo, 2=automatico)
        Dim C_ValvMix_RichiestaCaldaia As String  'path della caldaia che deve effettuare la spinta a soglia minima 11 a 25x
        Dim C_ValvMix_Delta As Byte               'delta di temperatura oltre cui attiva automaticamente freddo o caldo °C
        Dim C_ValvMix_Caldo_PuntoFissoRidotto As Byte     '-400° a 990°(risoluzione decimo di grado : es. -400 è -40,0°C)
        Dim C_ValvMix_Caldo_PuntoFissoComfort As Byte            '-400° a 990°(risoluzione decimo di grado : es. -400 è -40,0°C)
        Dim C_ValvMix_Caldo_CurvaClimatica As String       'numero corrispondente al nome della curva presente nel file .ini
        Dim C_ValvMix_Caldo_TempClimRidotto As Byte     '9 sotto -9° sopra 40°
        Dim C_ValvMix_Caldo_TempClimComfort As Byte         '9 sotto -9° sopra 40°
        Dim C_ValvMix_Caldo_LimMaxCalc As Byte        'limite superiore per il calcolo P.V (40°-990 °c)
        Dim C_ValvMix_Caldo_LimMinCalc As Byte        'limite inferiore per il calcolo P.V (40°-990 °c)
        Dim C_ValvMix_Freddo_PuntoFissoRidotto As Byte     '-400° a 990°(risoluzione decimo di grado : es. -400 è -40,0°C)
        Dim C_ValvMix_Freddo_PuntoFissoComfort As Byte            '-400° a 990°(risoluzione decimo di grado : es. -400 è -40,0°C)
        Dim C_ValvMix_Freddo_CurvaClimatica As String       'numero corrispondente al nome della curva presente nel file .ini
        Dim C_ValvMix_Freddo_TempClimRidotto As Byte     '9 sotto -9° sopra 40°
        Dim C_ValvMix_Freddo_TempClimComfort As Byte         '9 sotto -9° sopra 40°
        Dim C_ValvMix_Freddo_LimMaxCalc As Byte        'limite superiore per il calcolo P.V (40°-990 °c)
        Dim C_ValvMix_Freddo_LimMinCalc As Byte        'limite inferiore per il calcolo P.V (40°-990 °c)
        Dim C_ValvMix_PeriodoCamp As Integer              'sec periodo di campionamento in sec 1 -999
        Dim C_ValvMix_PidP As Decimal               'Valore parametro Proporzionale da 0 a 99
        Dim C_ValvMix_PidI As Decimal               'Valore parametro integrale da 0 a 99
        Dim C_ValvMix_PidD As Decimal               'Valore parametro derivativo da 0 a 99
        Dim C_ValvMix_Corsa As Integer   '10 sec corsa completa in sec
        Dim C_ValvMix_3pt As Decimal
        Dim C_ValvMix_IndSondaRif As Byte 'INDICE del sonda di riferimento 0-PT1 ,1-PT2 ,2-PT3, 3-NTC ,4 EXT 
        'PER OUT PORPORZIONALE E INGRESSI VARI
        Dim C_OutPropInAn As Byte            'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B AAAAAAAA_2 controllo sonda A e B
        Dim C_OutPropInAn_IndRif As Byte      'Indice di rifemento di valore da considerare da 0 a 5 rispettivamente 0_10V,4_20mA
        Dim C_OutPropInAn_SondaA As Byte      'sonda A da prendere da 0 a 5 rispettivamete  0_10V,4_20mA
        Dim C_OutPropInAn_SondaB As Byte      'sonda B  da prendere da 0 a 5 rispettivamete  0_10V,4_20mA
        Dim C_OutPropInAn_DeltaMin As Short    'delta 0I 0_10V,4_20mA valore assoluto
        Dim C_OutPropInAn_DeltaMax As Short    'delta 10-20 0_10V,4_20mA valore assoluto
        '------------------------------------------------------------------------------------------------
        'PER OUT PROPORZIONALE E INGRESSI BRIRIZO
        Dim C_OutPropBririzo As Byte          'AAAAAAAA_0 controllo sonda A AAAAAAAA_1 controllo sonda B
        Dim C_OutPropBririzo_IndMin As Byte        'Valore Inferiore della sonda in unita' rilevate(es. 270 corrisponde a 27.0°C)
        Dim C_OutPropBririzo_IndMax As Byte        'Valore Superiore della sonda in unita' rilevate
        Dim C_OutPropBririzo_OutMin As Byte      'Valore Minimo del segnale in uscita in %
        Dim C_OutPropBririzo_OutMax As Byte      'Valore massimo del segnale in uscita in %
    End Structure

    Structure TipoProgrammazioneOraria
        Dim ImpostazProgOraria As Byte      'Indica l'impostazione della by pass
        '       Valore:  Descrizione:
        '         0         disabilitata
        '         1         Abilitata (legge solo data-ora-prg oraria senza registrare)
        Dim DataOraProgOraria_PC As String     'Data e ora PC
        Dim DataOraProgOraria_Scheda As String 'Data e ora Scheda (Non modificabile dall'interfaccia grafica)
        Dim DataInizioInverno As String        'Data inizio programmazione oraria invernale (aaaammgghhmm)
        Dim DataFineInverno As String          'Data fine programmazione oraria invernale (aaaammgghhmm)
        Dim DataInizioEstate As String         'Data inizio programmazione oraria estiva (aaaammgghhmm)
        Dim DataFineEstate As String           'Data fine programmazione oraria estiva (aaaammgghhmm)
    End Structure

    ''' <summary>
    ''' Holds a full TipoCfgGen by value, so each TipoStato carries its own copy of the general
    ''' configuration.
    ''' </summary>
    Structure TipoStato
        Dim DatiConfGen As TipoCfgGen                 'Dati di configurazione generale
        Dim DataOra As String                'Data e ora del sistema
        Dim In_PT1_DGT1 As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_7    0 stato ingresso DGT1
        Dim In_PT2_DGT2 As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_6    0 stato ingresso DGT2
        Dim In_PT3_DGT3 As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_5    0 stato ingresso DGT3
        Dim In_NTC_DGT4 As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_4    0 stato ingresso DGT4
        Dim In_0_10V_DGT5 As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_3    0 stato ingresso DGT5
        Dim In_4_20mA As String 'analogica valore  in °C o on (es.,12.3)  IN on o off Bit_2    0 stato ingresso DGT6
        Dim Out_P1 As String 'Stato del relè P1 in menoria time on e imeoff per otteni
        Dim Out_P2 As String 'Stato del relè P2 in menoria time on e imeoff per ottenere il tempo effettivo da valutare sulla sollecitazione relè
        Dim Out_PM As String 'Stato del relè PM
        Dim Out_V1 As String 'Stato dell'uscita 0-10v V1 notazione esempio (00,00)( setting,% di accensione,funzione)
        Dim Out_V2 As String 'Stato dell'uscita 0-10v V2 notazione esempio (00,00)( setting,% di accensione,funzione)
        Dim Out_0_10V As String 'Stato dell'uscita 0-10v analogico (Es: da 0V a 10V) settig, signale 0-10
        Dim Out_4_20mA As String 'Stato dell'uscita  4_20mA analogico (Es: da 0V a 10V) settig, signale 0-10
        Dim Temperatura_Esterna As String 'Valore della temperatura esterna per funzione scorrevole unità °C
        Dim ContatoreTempoAttivazione_P1 As Integer 'contatore in secondi del uscita P1
        Dim ContatoreTempoAttivazione_P2 As Integer 'contatore in secondi del uscita P2
        Dim ContatoreTempoAttivazione_PM As Integer 'contatore in secondi del uscita PM
        Dim ContatoreTempoAttivazione_V1 As Integer 'contatore in secondi del uscita V1
        Dim ContatoreTempoAttivazione_V2 As Integer 'contatore in secondi del uscita V2
        Dim ForzatureAttive As Integer '0=forzatura inattiva 00000001 1= forzatua temperatura
        Dim SetPoint_V1 As String 'set point valvola V1
        Dim SetPoint_V2 As String 'set point valvola V2
        Dim SetPoint_0_10V As String 'set point  uscita 0-10V
        Dim SetPoint_4_20mA As String 'set point  uscita 4_20mA
        Dim TempAtt_V1 As String 'tempo attivazione uscita V1 (Mandata) 0-100% stato attivazione
        Dim TempAtt_V2 As String 'tempo attivazione uscita V2 (Bypass) 0-100% stato attivazione
        Dim TempAtt_0_10V As String 'tempo attivazione uscita 0-10V 0-100% stato attivazione
        Dim TempAtt_4_20mA As String 'tempo attivazione uscita 4_20mA 0-100% stato attivazione
        Dim Allarmi As Long           'Indica lo stato degli allarmi
        Dim TipoLettura As Byte        'Da 0 a 8 tipologia impianto
        Dim ProgrammaOrario As Byte    'Indica se il programma orario e' attivato o meno
        Dim ImpostazProgOraria As Byte 'Indica l'impostazione della by pass
    End Structure
End Class
