' Fills the form's visible texts from numbered message texts returned by QWE and by
' SetMenu.LoadMessages. The order is: column Tag numbers first, then LoadMessages and SetTitles,
' then the per-row grid texts, then the value-to-text lists of the many NumericUpDownT controls,
' then tooltips, LAN panel labels and alarm summaries, and finally the unit setup calls. Most
' ItemsCP lists are rebuilt by joining "value=text" lines with vbCrLf and splitting them back into
' an array. These rebuilds keep the control's existing first entry, and a few keep more.
' Everything runs on the form's own controls.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces display texts in place. A second run rebuilds the same lists from their kept
    ''' entries, but Label502 is appended to each time.
    ''' </summary>
    Public Sub InitMessaggi()
        ' Each Tag is a message number stored as a string. These come first, so they are in place
        ' before SetMenu.LoadMessages(Me) walks the form.
        IndSlave2.Tag = "1"
        Matricola.Tag = "2"
        Locazione.Tag = "3"
        TipoSlave.Tag = "4"
        FW.Tag = "5"
        Stato.Tag = "6"
        PressioneSet.Tag = "7"
        PressioneAttuale.Tag = "8"
        StatoBruciatore.Tag = "9"
        PotenzaBruciatore.Tag = "10"
        Allarmi.Tag = "11"
        ' Column1 to Column5 take the consecutive numbers 334 to 338. 334 is reused below for the
        ' date column of both data-logger grids.
        Column1.Tag = "334"
        Column2.Tag = "335"
        Column3.Tag = "336"
        Column4.Tag = "337"
        Column5.Tag = "338"
        ' colonne Data logger
        Column_DataOra_board.Tag = "334"
        ' Board data-logger columns take 711 to 713. The alarm column shares 711 with the database
        ' grid's alarm column.
        Column_AllarmeS.Tag = "711"
        Column_Download.Tag = "712"
        Column_Save.Tag = "713"
        ' colonne Data logger su dB
        Column_DataOra_db.Tag = "334"
        ' Database data-logger columns: the alarm column reuses 711, and the view and delete
        ' buttons take 714 and 715.
        Column_AllarmeS_db.Tag = "711"
        Column_View.Tag = "714"
        Column_Delete.Tag = "715"

        ' Runs after every Tag above is set. SetTitles follows it directly.
        SetMenu.LoadMessages(Me)
        ' i walks DGV_Ind and DGVF, and j walks DGVFdb. Both are 1-based, so every cell index
        ' subtracts one.
        Dim i As Integer, j As Integer
        SetTitles()

        ' Row i is addressed as i - 1. For 3 rows the loop visits rows 0, 1 and 2.
        For i = 1 To DGV_Ind.Rows.Count

            ' The stored numeric type code picks the shown type text. Codes other than 0 and 6 to
            ' 10 leave the TipoSlave cell as it was.
            Select Case DGV_Ind("TipoSlaveDB", i - 1).Value
                Case 0
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(45)
                Case 6
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(582)
                Case 7
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(583)   '"vapore"
                Case 8
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(551)   '"Acqua"
                Case 9
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(584)   '"Slave Virtual"
                Case 10
                    DGV_Ind("TipoSlave", i - 1).Value = QWE(623)   '"Electric"
            End Select
            ' The first row gets no delete-button text. Every later row gets the text for 21.
            If i = 1 Then
            Else
                DGV_Ind("C_Delete", i - 1).Value = QWE(21)
            End If
        Next i
        ' The first three DomainUpDown items are overwritten by position, so the control must
        ' already hold at least three items.
        DUD_MODBUS.Items(0) = QWE(585)
        DUD_MODBUS.Items(1) = QWE(586)
        DUD_MODBUS.Items(2) = QWE(587)

        ' Puts the shown text back in step with the selected item after the items were replaced.
        ' SelectedIndex must be a real position, because Items(-1) throws.
        DUD_MODBUS.Text = DUD_MODBUS.Items(DUD_MODBUS.SelectedIndex)
        'NumericUpDownT132
        NumericUpDownT132.ItemsCP = Split("0=" & QWE(717) & vbCrLf & "255=" & QWE(718), vbCrLf)
        ' These lists are built from scratch with only the values 0 and 255. For example, "0=A" &
        ' vbCrLf & "255=B" splits into {"0=A", "255=B"}, and any previous entries are discarded.
        NumericUpDownT133.ItemsCP = Split("0=" & QWE(719) & vbCrLf & "255=" & QWE(720), vbCrLf)

        ' Keeps entry 0 and replaces everything after it. If ItemsCP(0) is "0=Off", the result is
        ' {"0=Off", "1=…", "2=…"}, and any entry past index 2 is dropped. An empty ItemsCP would
        ' make ItemsCP(0) throw.
        NumericUpDownT212.ItemsCP = Split(NumericUpDownT212.ItemsCP(0) & vbCrLf & "1=" & QWE(588) & vbCrLf & "2=" & QWE(589), vbCrLf)

        ' digitale esterno
        NumericUpDownT241.ItemsCP = Split("0=" & QWE(715) & vbCrLf & "255=" & QWE(716), vbCrLf)

        ' The three data-logger buttons get tooltip texts 604 to 606.
        ToolTip1.SetToolTip(ButtonDLSave, QWE(604))
        ToolTip1.SetToolTip(ButtonDLDelete, QWE(605))
        ToolTip1.SetToolTip(ButtonDLClear, QWE(606))

        ' ButtonIdt gets the tooltip for text 97.
        ToolTip1.SetToolTip(ButtonIdt, QWE(97))
        ' livello ACQUA
        '   allarme livello acqua set_point
        NumericUpDownT32.ItemsCP = Split(NumericUpDownT32.ItemsCP(0) & vbCrLf & "1=" & QWE(633) & vbCrLf & "2=" & QWE(722), vbCrLf)
        ' controllo Potenza
        NumericUpDownT77.ItemsCP = Split(NumericUpDownT77.ItemsCP(0) & vbCrLf & "1=" & QWE(634) & vbCrLf & "2=" & QWE(723), vbCrLf)
        ' tipo lettura livello acqua
        NumericUpDownT78.ItemsCP = Split(NumericUpDownT78.ItemsCP(0) & vbCrLf & "1=" & QWE(635) & vbCrLf & "2=" & QWE(724), vbCrLf)
        ' Sicurezza Probe
        NumericUpDownT79.ItemsCP = Split(NumericUpDownT79.ItemsCP(0) & vbCrLf & "1=" & QWE(636) & vbCrLf & "2=" & QWE(637) & vbCrLf & "3=" & QWE(710) & vbCrLf & "4=" & QWE(725), vbCrLf)

        ' The same text number can be mapped to different values in different controls. 643 is
        ' value 3 here and value 1 in NumericUpDownT88.
        NumericUpDownT80.ItemsCP = Split(NumericUpDownT80.ItemsCP(0) & vbCrLf & "1=" & QWE(638) & vbCrLf & "2=" & QWE(726) & vbCrLf & "3=" & QWE(643), vbCrLf)

        ' analogica altro
        NumericUpDownT72.ItemsCP = Split(NumericUpDownT72.ItemsCP(0) & vbCrLf & "1=" & QWE(639), vbCrLf)
        ' LAN
        ' ingresso analogico galleggianti     T120
        NumericUpDownT145.ItemsCP = Split(NumericUpDownT145.ItemsCP(0) & vbCrLf & NumericUpDownT145.ItemsCP(1) & vbCrLf & NumericUpDownT145.ItemsCP(2) & vbCrLf & NumericUpDownT145.ItemsCP(3) & vbCrLf & NumericUpDownT145.ItemsCP(4) & vbCrLf & NumericUpDownT145.ItemsCP(5) & vbCrLf & NumericUpDownT145.ItemsCP(6) & vbCrLf & "7=" & QWE(757), vbCrLf)
        ' 4.1  Coperchio
        NumericUpDownT137.ItemsCP = Split(NumericUpDownT137.ItemsCP(0) & vbCrLf & NumericUpDownT137.ItemsCP(1) & vbCrLf & NumericUpDownT137.ItemsCP(2) & vbCrLf & NumericUpDownT137.ItemsCP(3) & vbCrLf & NumericUpDownT137.ItemsCP(4) & vbCrLf & NumericUpDownT137.ItemsCP(5) & vbCrLf & NumericUpDownT137.ItemsCP(6) & vbCrLf & "7=" & QWE(757), vbCrLf)
        ' 4.2  Desuperriscaldatore
        NumericUpDownT146.ItemsCP = Split(NumericUpDownT146.ItemsCP(0) & vbCrLf & NumericUpDownT146.ItemsCP(1) & vbCrLf & NumericUpDownT146.ItemsCP(2) & vbCrLf & NumericUpDownT146.ItemsCP(3) & vbCrLf & NumericUpDownT146.ItemsCP(4) & vbCrLf & NumericUpDownT146.ItemsCP(5) & vbCrLf & NumericUpDownT146.ItemsCP(6) & vbCrLf & "7=" & QWE(757), vbCrLf)
        ' These three lists take their first entry from NumericUpDownT146, not from their own
        ' list. T146 was rebuilt just above with its first seven entries kept, so its entry 0 is
        ' the same as before.
        NumericUpDownT470.ItemsCP = Split(NumericUpDownT146.ItemsCP(0) & vbCrLf & "1=" & QWE(733), vbCrLf)
        NumericUpDownT471.ItemsCP = Split(NumericUpDownT146.ItemsCP(0) & vbCrLf & "1=" & QWE(734), vbCrLf)
        NumericUpDownT472.ItemsCP = Split(NumericUpDownT146.ItemsCP(0) & vbCrLf & "1=" & QWE(735) & vbCrLf & "2=" & QWE(736), vbCrLf)

        ' discripetion word       T82
        NumericUpDownT82.ItemsCP = Split(NumericUpDownT82.ItemsCP(0) & vbCrLf & "1=" & QWE(640) & vbCrLf & "2=" & QWE(641) & vbCrLf & "3=" & QWE(642) & vbCrLf & "4=" & QWE(666) & vbCrLf & "5=" & QWE(671) & vbCrLf & "6=" & QWE(801) & vbCrLf & "7=" & QWE(799) & vbCrLf & "8=" & QWE(800) & vbCrLf & "9=" & QWE(797) & vbCrLf & "10=" & QWE(798) & vbCrLf & "11=" & QWE(796), vbCrLf)

        ' tipo controllo temperatura ACQUA   T88
        NumericUpDownT88.ItemsCP = Split(NumericUpDownT88.ItemsCP(0) & vbCrLf & "1=" & QWE(643) & vbCrLf & "2=" & QWE(799) & vbCrLf & "3=" & QWE(800) & vbCrLf & "4=" & QWE(797) & vbCrLf & "5=" & QWE(798), vbCrLf)
        ' Keys count up from 1 after the kept entry 0. The shared texts 799, 800, 797 and 798
        ' therefore land on values 3 to 6 here but 2 to 5 in NumericUpDownT88.
        NumericUpDownT86.ItemsCP = Split(NumericUpDownT86.ItemsCP(0) & vbCrLf & "1=" & QWE(644) & vbCrLf & "2=" & QWE(645) & vbCrLf & "3=" & QWE(799) & vbCrLf & "4=" & QWE(800) & vbCrLf & "5=" & QWE(797) & vbCrLf & "6=" & QWE(798), vbCrLf)
        ' tipo controllo Velocita' POMPA circuito ACQUA
        NumericUpDownT85.ItemsCP = Split(NumericUpDownT85.ItemsCP(0) & vbCrLf & "1=" & QWE(726) & vbCrLf & "2=" & QWE(647) & vbCrLf & "3=" & QWE(648) & vbCrLf & "4=" & QWE(649) & vbCrLf & "5=" & QWE(650) & vbCrLf & "6=" & QWE(651) & vbCrLf & "7=" & QWE(760) & vbCrLf & "8=" & QWE(710) & vbCrLf & "9=" & QWE(781) & vbCrLf & "10=" & QWE(774), vbCrLf)
        ' stato RISCALDAMENTO acqua
        NumericUpDownT83.ItemsCP = Split(NumericUpDownT83.ItemsCP(0) & vbCrLf & "1=" & QWE(653) & vbCrLf & "2=" & QWE(654), vbCrLf)

        ' stato Pompa circuito Acqua
        NumericUpDownT87.ItemsCP = Split(NumericUpDownT87.ItemsCP(0) & vbCrLf & "1=" & QWE(655) & vbCrLf & "2=" & QWE(656), vbCrLf)
        ' Tipo Lettura Pressione
        NumericUpDownT92.ItemsCP = Split(NumericUpDownT92.ItemsCP(0) & vbCrLf & "1=" & QWE(657), vbCrLf)
        ' Tipo Lettura Temperatura ACQUA
        NumericUpDownT91.ItemsCP = Split(NumericUpDownT91.ItemsCP(0) & vbCrLf & "1=" & QWE(658), vbCrLf)
        ' conducibilita del vapore  T99
        NumericUpDownT90.ItemsCP = Split(NumericUpDownT90.ItemsCP(0) & vbCrLf & "1=" & QWE(659) & vbCrLf & "2=" & QWE(660), vbCrLf)
        ' Tipo Lettura Richiesta TMD ACQUA
        NumericUpDownT89.ItemsCP = Split(NumericUpDownT89.ItemsCP(0) & vbCrLf & "1=" & QWE(661), vbCrLf)
        ' Tipo Lettura Richiesta TMD ACQUA
        NumericUpDownT81.ItemsCP = Split(NumericUpDownT81.ItemsCP(0) & vbCrLf & "1=" & QWE(663), vbCrLf)
        ' allarme max e minimo  temperatura
        NumericUpDownT105.ItemsCP = Split(NumericUpDownT105.ItemsCP(0) & vbCrLf & "1=" & QWE(664) & vbCrLf & "2=" & QWE(764) & vbCrLf & "3=" & QWE(801) & vbCrLf & "4=" & QWE(799) & vbCrLf & "5=" & QWE(800) & vbCrLf & "6=" & QWE(797) & vbCrLf & "7=" & QWE(798) & vbCrLf & "8=" & QWE(796) & vbCrLf & "9=" & QWE(728) & vbCrLf & "10=" & QWE(671), vbCrLf)
        ' allarme max e minimo  pressione
        NumericUpDownT104.ItemsCP = Split(NumericUpDownT104.ItemsCP(0) & vbCrLf & "1=" & QWE(665) & vbCrLf & "2=" & QWE(764) & vbCrLf & "3=" & QWE(711) & vbCrLf & "4=" & QWE(799) & vbCrLf & "5=" & QWE(800) & vbCrLf & "6=" & QWE(797) & vbCrLf & "7=" & QWE(798) & vbCrLf & "8=" & QWE(796) & vbCrLf & "9=" & QWE(728) & vbCrLf & "10=" & QWE(647), vbCrLf)
        ' allarme max e minimo  conducibilita'
        NumericUpDownT102.ItemsCP = Split(NumericUpDownT102.ItemsCP(0) & vbCrLf & "1=" & QWE(666) & vbCrLf & "2=" & QWE(708) & vbCrLf & "3=" & QWE(799) & vbCrLf & "4=" & QWE(800) & vbCrLf & "5=" & QWE(797) & vbCrLf & "6=" & QWE(798) & vbCrLf & "7=" & QWE(670), vbCrLf)
        ' allarme max e minimo  LIVELLO ACQUA
        NumericUpDownT101.ItemsCP = Split(NumericUpDownT101.ItemsCP(0) & vbCrLf & "1=" & QWE(667) & vbCrLf & "2=" & QWE(776) & vbCrLf & "3=" & QWE(712) & vbCrLf & "4=" & QWE(710) & vbCrLf & "5=" & QWE(636) & vbCrLf & "6=" & QWE(760) & vbCrLf & "7=" & QWE(729) & vbCrLf & "8=" & QWE(730), vbCrLf)
        ' allarme max e minimo  n_volte_INIETTORE
        NumericUpDownT100.ItemsCP = Split(NumericUpDownT100.ItemsCP(0) & vbCrLf & "1=" & QWE(668) & vbCrLf & "2=" & QWE(777) & vbCrLf & "3=" & QWE(713) & vbCrLf & "4=" & QWE(729) & vbCrLf & "5=" & QWE(730) & vbCrLf & "6=" & QWE(673), vbCrLf)
        ' allarme max e minimo  portata acqua
        NumericUpDownT99.ItemsCP = Split(NumericUpDownT99.ItemsCP(0) & vbCrLf & "1=" & QWE(669) & vbCrLf & "2=" & QWE(714) & vbCrLf & "3=" & QWE(670) & vbCrLf & "4=" & QWE(729) & vbCrLf & "5=" & QWE(730), vbCrLf)
        ' allarme Pompa circuito Acqua
        NumericUpDownT103.ItemsCP = Split(NumericUpDownT103.ItemsCP(0) & vbCrLf & NumericUpDownT103.ItemsCP(1) & vbCrLf & "2=" & QWE(656) & vbCrLf & "3=" & QWE(778) & vbCrLf & "4=" & QWE(729) & vbCrLf & "5=" & QWE(730) & vbCrLf & "6=" & QWE(675), vbCrLf)
        ' allarme Pompa Portata Acqua
        NumericUpDownT97.ItemsCP = Split(NumericUpDownT97.ItemsCP(0) & vbCrLf & "1=" & QWE(760) & vbCrLf & "2=" & QWE(779) & vbCrLf & "3=" & QWE(729) & vbCrLf & "4=" & QWE(730) & vbCrLf & "5=" & QWE(676), vbCrLf)
        ' allarme max e minimo  Sonda Volume scorte acqua
        NumericUpDownT96.ItemsCP = Split(NumericUpDownT96.ItemsCP(0) & vbCrLf & "1=" & QWE(766) & vbCrLf & "2=" & QWE(780) & vbCrLf & "3=" & QWE(677) & vbCrLf & "4=" & QWE(670) & vbCrLf & "5=" & QWE(729) & vbCrLf & "6=" & QWE(730), vbCrLf)
        ' allarme max e minimo  conducibilita' uV
        NumericUpDownT95.ItemsCP = Split(NumericUpDownT95.ItemsCP(0) & vbCrLf & "1=" & QWE(781) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730) & vbCrLf & "4=" & QWE(731), vbCrLf)
        ' allarme max e minimo  SONDA TEMPERATURA PRESSIONE_CONDENSATORE_in bar
        NumericUpDownT94.ItemsCP = Split(NumericUpDownT94.ItemsCP(0) & vbCrLf & "1=" & QWE(782) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730) & vbCrLf & "4=" & QWE(774), vbCrLf)
        ' Same pattern as the other alarm lists: kept entry 0 followed by seven numbered texts.
        ' The 729/730 pair appears here as values 5 and 6.
        NumericUpDownT98.ItemsCP = Split(NumericUpDownT98.ItemsCP(0) & vbCrLf & "1=" & QWE(670) & vbCrLf & "2=" & QWE(783) & vbCrLf & "3=" & QWE(710) & vbCrLf & "4=" & QWE(671) & vbCrLf & "5=" & QWE(729) & vbCrLf & "6=" & QWE(730) & vbCrLf & "7=" & QWE(787), vbCrLf)
        ' Modello LIVELLOSTATO_CORPO_DI_FIAMMA
        NumericUpDownT106.ItemsCP = Split(NumericUpDownT106.ItemsCP(0) & vbCrLf & "1=" & QWE(647) & vbCrLf & "2=" & QWE(784) & vbCrLf & "3=" & QWE(729) & vbCrLf & "4=" & QWE(730) & vbCrLf & "5=" & QWE(788), vbCrLf)

        ' Effetto riscaldamento compressore     T117
        NumericUpDownT118.ItemsCP = Split(NumericUpDownT107.ItemsCP(0) & vbCrLf & "1=" & QWE(708) & vbCrLf & "2=" & QWE(764) & vbCrLf & "3=" & QWE(671) & vbCrLf & "4=" & QWE(801) & vbCrLf & "5=" & QWE(800) & vbCrLf & "6=" & QWE(797) & vbCrLf & "7=" & QWE(798), vbCrLf)
        ' Modo di funzionamento compressore    T118
        NumericUpDownT117.ItemsCP = Split(NumericUpDownT107.ItemsCP(0) & vbCrLf & "1=" & QWE(708) & vbCrLf & "2=" & QWE(647) & vbCrLf & "3=" & QWE(800) & vbCrLf & "4=" & QWE(797) & vbCrLf & "5=" & QWE(798), vbCrLf)
        ' stelle compressore    T480
        NumericUpDownT115.ItemsCP = Split(NumericUpDownT115.ItemsCP(0) & vbCrLf & "1=" & QWE(708) & vbCrLf & "2=" & QWE(670) & vbCrLf & "3=" & QWE(800) & vbCrLf & "4=" & QWE(797) & vbCrLf & "5=" & QWE(798), vbCrLf)
        ' stato portata scorta acqua       T522
        NumericUpDownT114.ItemsCP = Split(NumericUpDownT114.ItemsCP(0) & vbCrLf & "1=" & QWE(672) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato elctrovalvola acqua       T528
        NumericUpDownT113.ItemsCP = Split(NumericUpDownT113.ItemsCP(0) & vbCrLf & "1=" & QWE(673) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato POMPA          T622.
        NumericUpDownT112.ItemsCP = Split(NumericUpDownT112.ItemsCP(0) & vbCrLf & "1=" & QWE(670) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato riscaldatore acqua            T1034.
        NumericUpDownT116.ItemsCP = Split(NumericUpDownT116.ItemsCP(0) & vbCrLf & "1=" & QWE(675) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)

        ' stato riscaldatore ACQUA            T1103.
        NumericUpDownT110.ItemsCP = Split(NumericUpDownT110.ItemsCP(0) & vbCrLf & "1=" & QWE(676) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato POMPA tabia e doccia    T127.
        NumericUpDownT109.ItemsCP = Split(NumericUpDownT109.ItemsCP(0) & vbCrLf & "1=" & QWE(677) & vbCrLf & "2=" & QWE(670) & vbCrLf & "3=" & QWE(729) & vbCrLf & "4=" & QWE(730), vbCrLf)
        ' stato Evacuzione                  T1161
        NumericUpDownT108.ItemsCP = Split(NumericUpDownT108.ItemsCP(0) & vbCrLf & "1=" & QWE(678) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato Pressostato alta carico acqua  T1162
        NumericUpDownT107.ItemsCP = Split(NumericUpDownT107.ItemsCP(0) & vbCrLf & "1=" & QWE(679) & vbCrLf & "2=" & QWE(729) & vbCrLf & "3=" & QWE(730), vbCrLf)
        ' stato Allarme Perdita acqua        T1163
        NumericUpDownT111.ItemsCP = Split(NumericUpDownT107.ItemsCP(0) & vbCrLf & "1=" & QWE(671) & vbCrLf & "2=" & QWE(787) & vbCrLf & "3=" & QWE(729) & vbCrLf & "4=" & QWE(730), vbCrLf)
        ' stato Allarme stato_VALVOLA sicurezza vapore intercetazione vapore
        NumericUpDownT119.ItemsCP = Split(NumericUpDownT107.ItemsCP(0) & vbCrLf & "1=" & QWE(647) & vbCrLf & "2=" & QWE(788) & vbCrLf & "3=" & QWE(729) & vbCrLf & "4=" & QWE(730), vbCrLf)

        ' Test per Analogiche DIGITALI ESTERNE

        ' 17 innesco     T201
        NumericUpDownT164.ItemsCP = Split(NumericUpDownT164.ItemsCP(0) & vbCrLf & "1=" & QWE(680) & vbCrLf & "2=" & QWE(770), vbCrLf)
        ' mancanza simmer        NumericUpDownT202
        NumericUpDownT162.ItemsCP = Split(NumericUpDownT162.ItemsCP(0) & vbCrLf & "1=" & QWE(681), vbCrLf)
        'NumericUpDownT161
        NumericUpDownT161.ItemsCP = Split(NumericUpDownT161.ItemsCP(0) & vbCrLf & "1=" & QWE(682) & vbCrLf & "2=" & QWE(683), vbCrLf)
        'NumericUpDownT160
        NumericUpDownT160.ItemsCP = Split(NumericUpDownT160.ItemsCP(0) & vbCrLf & "1=" & QWE(684), vbCrLf)
        '24 Allarme bruc
        NumericUpDownT159.ItemsCP = Split(NumericUpDownT159.ItemsCP(0) & vbCrLf & "1=" & QWE(685) & vbCrLf & "2=" & QWE(686) & vbCrLf & "3=" & QWE(687) & vbCrLf & "4=" & QWE(761) & vbCrLf & "5=" & QWE(802) & vbCrLf & "6=" & QWE(732) & vbCrLf & "7=" & QWE(702), vbCrLf)
        ' 25 riscaldatore acqua    T213
        NumericUpDownT163.ItemsCP = Split(NumericUpDownT163.ItemsCP(0) & vbCrLf & "1=" & QWE(688) & vbCrLf & "2=" & QWE(737), vbCrLf)
        'NumericUpDownT165
        NumericUpDownT165.ItemsCP = Split(NumericUpDownT165.ItemsCP(0) & vbCrLf & "1=" & QWE(689), vbCrLf)
        ' 28 pressost alte  riscaldamento secondario   T215
        NumericUpDownT157.ItemsCP = Split(NumericUpDownT157.ItemsCP(0) & vbCrLf & "1=" & QWE(690) & vbCrLf & "2=" & QWE(691) & vbCrLf & "3=" & QWE(761) & vbCrLf & "4=" & QWE(789), vbCrLf)
        ' 29 pressost basse riscaldamento secondario  T216
        NumericUpDownT156.ItemsCP = Split(NumericUpDownT156.ItemsCP(0) & vbCrLf & "1=" & QWE(692) & vbCrLf & "2=" & QWE(693), vbCrLf)
        ' 30 ALLARME riscal secondario     T217
        NumericUpDownT154.ItemsCP = Split(NumericUpDownT154.ItemsCP(0) & vbCrLf & "1=" & QWE(694) & vbCrLf & "2=" & QWE(761) & vbCrLf & "3=" & QWE(789), vbCrLf)
        'NumericUpDownT153
        NumericUpDownT153.ItemsCP = Split(NumericUpDownT153.ItemsCP(0) & vbCrLf & "1=" & QWE(695), vbCrLf)
        'NumericUpDownT152
        NumericUpDownT152.ItemsCP = Split(NumericUpDownT152.ItemsCP(0) & vbCrLf & "1=" & QWE(696), vbCrLf)
        'NumericUpDownT151
        NumericUpDownT151.ItemsCP = Split(NumericUpDownT151.ItemsCP(0) & vbCrLf & "1=" & QWE(697), vbCrLf)
        'NumericUpDownT155
        NumericUpDownT155.ItemsCP = Split(NumericUpDownT155.ItemsCP(0) & vbCrLf & "1=" & QWE(698), vbCrLf)

        '35 termostato bruciatore
        NumericUpDownT149.ItemsCP = Split(NumericUpDownT149.ItemsCP(0) & vbCrLf & "1=" & QWE(699) & vbCrLf & "2=" & QWE(700) & vbCrLf & "3=Reset HMI" & vbCrLf & "4=" & QWE(738), vbCrLf)
        '36 gas minimo
        NumericUpDownT148.ItemsCP = Split(NumericUpDownT148.ItemsCP(0) & vbCrLf & "1=" & QWE(701) & vbCrLf & "2=Reset HMI" & vbCrLf & "3=" & QWE(738), vbCrLf)
        '33 cad 
        NumericUpDownT144.ItemsCP = Split(NumericUpDownT144.ItemsCP(0) & vbCrLf & "1=" & QWE(802) & vbCrLf & "2=" & QWE(761) & vbCrLf & "3=" & QWE(789) & vbCrLf & "4=" & QWE(790) & vbCrLf & "5=" & QWE(791), vbCrLf)
        '32 cad 
        NumericUpDownT143.ItemsCP = Split(NumericUpDownT143.ItemsCP(0) & vbCrLf & "1=" & QWE(803) & vbCrLf & "2=" & QWE(804) & vbCrLf & "3=" & QWE(790) & vbCrLf & "4=" & QWE(791) & vbCrLf & "5=" & QWE(789) & vbCrLf & "6=" & QWE(761) & vbCrLf & "7=" & QWE(802), vbCrLf)

        ' Alimentazioni bollitore Acqua
        NumericUpDownT141.ItemsCP = Split(NumericUpDownT141.ItemsCP(0) & vbCrLf & "1=" & QWE(761) & vbCrLf & "2=" & QWE(789) & vbCrLf & "3=" & QWE(802), vbCrLf)

        ' bruciatore ATTIVITA'                   T173
        NumericUpDownT140.ItemsCP = Split(NumericUpDownT140.ItemsCP(0) & vbCrLf & "1=" & QWE(703) & vbCrLf & "2=" & QWE(767), vbCrLf)
        'NumericUpDownT139
        NumericUpDownT139.ItemsCP = Split(NumericUpDownT139.ItemsCP(0) & vbCrLf & "1=" & QWE(768), vbCrLf)
        'NumericUpDownT138
        NumericUpDownT138.ItemsCP = Split(NumericUpDownT138.ItemsCP(0) & vbCrLf & "1=" & QWE(767), vbCrLf)
        ' bruciatore ON/OFF
        NumericUpDownT142.ItemsCP = Split(NumericUpDownT142.ItemsCP(0) & vbCrLf & "1=" & QWE(768), vbCrLf)
        ' bruciatore ON/OFF con/senza Peristaltica
        NumericUpDownT136.ItemsCP = Split(NumericUpDownT136.ItemsCP(0) & vbCrLf & "1=" & QWE(699) & vbCrLf & "2=" & QWE(738), vbCrLf)
        ' bruciatore ALLARME
        NumericUpDownT135.ItemsCP = Split(NumericUpDownT135.ItemsCP(0) & vbCrLf & "1=Reset HMI" & vbCrLf & "2=" & QWE(738), vbCrLf)
        'NumericUpDownT131
        NumericUpDownT131.ItemsCP = Split(NumericUpDownT131.ItemsCP(0) & vbCrLf & "1=" & QWE(802) & vbCrLf & "2=" & QWE(790) & vbCrLf & "3=" & QWE(791), vbCrLf)
        'NumericUpDownT130
        NumericUpDownT130.ItemsCP = Split(NumericUpDownT130.ItemsCP(0) & vbCrLf & "1=" & QWE(789) & vbCrLf & "2=" & QWE(790) & vbCrLf & "3=" & QWE(791), vbCrLf)
        'Risc sec Alire PID
        NumericUpDownT123.ItemsCP = Split(NumericUpDownT122.ItemsCP(0) & vbCrLf & "1=" & QWE(738), vbCrLf)
        'Risc sec Alire Enable
        NumericUpDownT122.ItemsCP = Split(NumericUpDownT122.ItemsCP(0) & vbCrLf & "1=Reset HMI" & vbCrLf & "2=" & QWE(738), vbCrLf)
        ' Built from scratch, with value 0 also taking its text from QWE. Whatever entry 0 held
        ' before is lost.
        NumericUpDownT74.ItemsCP = Split("0=" & QWE(596) & vbCrLf & "1=" & QWE(597) & vbCrLf & "2=" & QWE(598) & vbCrLf & "3=" & QWE(599) & vbCrLf & "4=" & QWE(721), vbCrLf)
        ' Keeps entry 0 and sets values 1 to 3.
        NumericUpDownT171.ItemsCP = Split(NumericUpDownT171.ItemsCP(0) & vbCrLf & "1=" & QWE(704) & vbCrLf & "2=" & QWE(705) & vbCrLf & "3=" & QWE(706), vbCrLf)
        ' Built from scratch with values 0 to 3. NumericUpDownT297 gets the identical list below.
        NumericUpDownT172.ItemsCP = Split("0=" & QWE(590) & vbCrLf & "1=" & QWE(591) & vbCrLf & "2=" & QWE(592) & vbCrLf & "3=" & QWE(707), vbCrLf)

        ' Only two values, both built from scratch.
        NumericUpDownT168.ItemsCP = Split("0=" & QWE(755) & vbCrLf & "1=" & QWE(756), vbCrLf)
        ' Same four texts and values as NumericUpDownT172.
        NumericUpDownT297.ItemsCP = Split("0=" & QWE(590) & vbCrLf & "1=" & QWE(591) & vbCrLf & "2=" & QWE(592) & vbCrLf & "3=" & QWE(707), vbCrLf)

        ' Keeps entry 0 and sets values 1 and 2.
        NumericUpDownT298.ItemsCP = Split(NumericUpDownT298.ItemsCP(0) & vbCrLf & "1=" & QWE(753) & vbCrLf & "2=" & QWE(754), vbCrLf)
        ' Reuses texts 596 and 597, which are values 0 and 1 in NumericUpDownT74, as values 1 and
        ' 2 here.
        NumericUpDownT411.ItemsCP = Split(NumericUpDownT411.ItemsCP(0) & vbCrLf & "1=" & QWE(596) & vbCrLf & "2=" & QWE(597), vbCrLf)

        ' Keeps entries 0 and 3 and rewrites only 1 and 2. The list must already hold at least
        ' four entries, or ItemsCP(3) throws. Any entry past index 3 is dropped.
        NumericUpDownT301.ItemsCP = Split(NumericUpDownT301.ItemsCP(0) & vbCrLf & "1=" & QWE(600) & vbCrLf & "2=" & QWE(601) & vbCrLf & NumericUpDownT301.ItemsCP(3), vbCrLf)
        ' Keeps entry 0 and sets values 1 and 2.
        NumericUpDownT180.ItemsCP = Split(NumericUpDownT180.ItemsCP(0) & vbCrLf & "1=" & QWE(758) & vbCrLf & "2=" & QWE(759), vbCrLf)
        ' Same shape as the line above, with texts 762 and 763.
        NumericUpDownT319.ItemsCP = Split(NumericUpDownT319.ItemsCP(0) & vbCrLf & "1=" & QWE(762) & vbCrLf & "2=" & QWE(763), vbCrLf)

        ' The first child of the LAN tab page is cast to UserControl_LAN. Any other control there
        ' makes CType throw an InvalidCastException.
        With CType(TP_LAN.Controls(0), UserControl_LAN)
            ' The first three grid column headers take texts 565 to 567 by position.
            .DGVLAN.Columns(0).HeaderText = QWE(565)
            .DGVLAN.Columns(1).HeaderText = QWE(566)
            .DGVLAN.Columns(2).HeaderText = QWE(567)
            .Label58.Text = QWE(568)
            .Label60.Text = QWE(569)
            ' The two addressing-mode radio buttons take texts 570 and 571.
            .RB_DHCP.Text = QWE(570)
            .RB_Static.Text = QWE(571)
            .Label313.Text = QWE(572)
            .Label312.Text = QWE(573)
            .Label311.Text = QWE(574)
            .Label8.Text = QWE(575)
            .Label7.Text = QWE(576)
            ' The five LAN buttons take the consecutive texts 577 to 581.
            .BLAN_M.Text = QWE(577)
            .BLAN_A.Text = QWE(578)
            .BLAN_S.Text = QWE(579)
            .BLAN_L.Text = QWE(580)
            .BLAN_I.Text = QWE(581)
        End With

        ' The two combo items are replaced by index, so both must already exist.
        ComboBox1.Items(0) = QWE(624)
        ComboBox1.Items(1) = QWE(625)

        ' Appends rather than assigns. The label keeps whatever text it already had at this point
        ' and adds its AccessibleDescription after it.
        Label502.Text &= Label502.AccessibleDescription

        ' Text 951.
        Label899.Text = QWE(951)     ' SET PRESSURE
        ' Each board data-logger row gets its alarm summary built by GetAllAlmS from the row's
        ' AllarmeL and AllarmeM cells.
        For i = 1 To DGVF.RowCount
            DGVF.Item("Column_AllarmeS", i - 1).Value = GetAllAlmS(DGVF.Item("Column_AllarmeL", i - 1).Value, DGVF.Item("Column_AllarmeM", i - 1).Value)
            ' The tooltip shows the same summary one sentence per line. "A. B. C" becomes "A"
            ' vbCrLf "B" vbCrLf "C".
            DGVF.Item("Column_AllarmeS", i - 1).ToolTipText = DGVF.Item("Column_AllarmeS", i - 1).Value.ToString.Replace(". ", vbCrLf)
        Next
        ' Same summary and tooltip for the database grid, using its _db column names.
        For j = 1 To DGVFdb.RowCount
            DGVFdb.Item("Column_AllarmeS_db", j - 1).Value = GetAllAlmS(DGVFdb.Item("Column_AllarmeL_db", j - 1).Value, DGVFdb.Item("Column_AllarmeM_db", j - 1).Value)
            DGVFdb.Item("Column_AllarmeS_db", j - 1).ToolTipText = DGVFdb.Item("Column_AllarmeS_db", j - 1).Value.ToString.Replace(". ", vbCrLf)
        Next
        ' The label keeps two texts in its accessibility properties. The Italian one is in
        ' AccessibleDescription and the other in AccessibleName, chosen by the exact string
        ' "Italiano".
        If SetMenu.Language = "Italiano" Then
            LabelNfoto.Text = LabelNfoto.AccessibleDescription
        Else
            LabelNfoto.Text = LabelNfoto.AccessibleName
        End If


        ' Runs after all texts above are set.
        InitToolTipLabel()
        ' The pressure-unit setup reads the current value of the spin control at MatPar(1, 13).
        Set_bar_PSI(Cfg.MatPar(1, 13).NUDT.Value)
        ' The conductivity-unit setup reads the current value of the spin control at MatPar(7,
        ' 11).
        Set_uS_PPM(Cfg.MatPar(7, 11).NUDT.Value)
    End Sub
End Class
