''' <summary>
''' Keeps a log of communication events and turns logged rows back into readable text. Chiamata
''' stamps each event with the link type (USB, GSM or Internet), a duration for the end-of-call
''' event, and the slave address/group pairs that callers queue in ListSlave beforehand. It then
''' appends the row to the TabChiamate table of the form that matches the master type and saves it
''' through Form1's adapter. The start and end events share DataInizioChiamata, so a start must be
''' logged before its end. SetMessageCall later fills a grid row's display columns from the stored
''' type and message code.
''' </summary>
Module Chiamate

    ''' <summary>
    ''' These are the same 0/1/2 values that Chiamata computes for the link type and that
    ''' SetMessageCall turns into a label.
    ''' </summary>
    Public Const TIPO_USB As Integer = 0                ' 0: USB
    Public Const TIPO_GSM As Integer = 1                ' 1: GSM/GPRS
    Public Const TIPO_INTERNET As Integer = 2           ' 2: Internet


    ''' <summary>
    ''' Message codes are logged as the event code by Chiamata and mapped to text by SetMessageCall.
    ''' They step by 10, and SetMessageCall also recognises literal codes in between, such as
    ''' 201-206 and 211-216.
    ''' </summary>
    Public Const MSG_INIZIO_CHIAMATA As Integer = 10
    Public Const MSG_FINE_CHIAMATA As Integer = 20

    ' Anagrafica
    Public Const MSG_LETTURA_ANAGRAFICA As Integer = 30
    Public Const MSG_SCRITTURA_ANAGRAFICA As Integer = 40
    Public Const MSG_SCRITTURA_ID As Integer = 50

    ' Indirizzamento
    Public Const MSG_LETTURA_INDIRIZZAMENTO As Integer = 60
    Public Const MSG_SCRITTURA_INDIRIZZAMENTO As Integer = 70

    ' Generale
    Public Const MSG_LETTURA_GENERALE As Integer = 80
    Public Const MSG_SCRITTURA_GENERALE As Integer = 90

    Public Const MSG_LETTURA_CONFIGURAZIONE_STATO As Integer = 100
    Public Const MSG_SCRITTURA_CONFIGURAZIONE As Integer = 110

    ' AllarmiConsumi
    Public Const MSG_LETTURA_STORICO_ALLARMI As Integer = 120
    Public Const MSG_LETTURA_ALLARMI_ISTANTANEI As Integer = 130
    Public Const MSG_LETTURA_STORICO_CONSUMI As Integer = 140
    Public Const MSG_LETTURA_CONSUMI_ISTANTANEI As Integer = 150

    Public Const MSG_INVIO_FW As Integer = 160

    Public Const MSG_LETTURA_CONFIGURAZIONE As Integer = 170
    Public Const MSG_LETTURA_STATO As Integer = 180

    ' I-Cronos
    Public Const MSG_SCRITTURA_CONFIGURAZIONE_ICIKRONOS As Integer = 190

    ' Uscite
    Public Const MSG_LETTURA_CONFIGURAZIONE_USCITA As Integer = 200
    Public Const MSG_SCRITTURA_CONFIGURAZIONE_USCITA As Integer = 210

    ' Orologio
    Public Const MSG_SCRITTURA_IMPOSTAZIONE_ORARIA As Integer = 220
    Public Const MSG_LETTURA_IMPOSTAZIONE_ORARIA As Integer = 221
    Public Const MSG_LETTURA_PROGRAMMAZIONE_ORARIA As Integer = 230
    Public Const MSG_SCRITTURA_PROGRAMMAZIONE_ORARIA As Integer = 240

    ' Impostazioni allarmi analogici
    Public Const MSG_SCRITTURA_IMPOSTAZIONI_ALLARMI As Integer = 250

    Public Const MSG_AGGIORNAMENTO_DATABASE As Integer = 260

    Public Const MSG_CAMBIO_DATAORA As Integer = 270

    ''' <summary>
    ''' Time of the last start event; the end event subtracts it to get the call duration.
    ''' </summary>
    Private DataInizioChiamata As Date
    ''' <summary>
    ''' Flat list read as address, group, address, group. Each pass of the loop in Chiamata reads
    ''' two items. Only events other than start and end consume and clear it.
    ''' </summary>
    Public ListSlave As New List(Of Byte)

    ''' <summary>
    ''' Code is one of the MSG_ constants and becomes the logged event code. Extra is stored as
    ''' given and is shown by SetMessageCall only for MSG_CAMBIO_DATAORA.
    ''' </summary>
    Public Sub Chiamata(ByVal Code As Short, Optional ByVal Extra As String = "")

        ' With a direct connection and no database there is nowhere to log. The queued slave pairs
        ' are discarded so that a later event does not pick them up.
        If VarGlobal.CONN_DIR AndAlso VarGlobal.DB_Exist = False Then
            Chiamate.ListSlave.Clear()
            Exit Sub
        End If

        Dim StringaDurata As String
        Dim LogGroupSlave As String
        Dim Tipo As Byte

        ' Taken once so that the start time and the duration use the same instant; the stored row
        ' itself is stamped with a fresh Now.
        Dim Dummy As Date = Now
        StringaDurata = ""
        LogGroupSlave = ""

        ' Any exception is swallowed by the empty Catch, including a missing first row in the
        ' master or installation table or a failed save. The event then goes unlogged without
        ' notice.
        Try

            Select Case Code
                Case MSG_INIZIO_CHIAMATA
                    DataInizioChiamata = Dummy
                    StringaDurata = ""
                    ' Start and end events are tagged only GSM or Internet, never USB.
                    If Internet.InternetSelected Then Tipo = 2 Else Tipo = 1

                Case MSG_FINE_CHIAMATA
                    Dim Durata As System.TimeSpan = Dummy - DataInizioChiamata
                    ' Only the Hours, Minutes and Seconds components are formatted, so whole days
                    ' are dropped. A call of 1 h 5 min 9 s gives "01 : 05 : 09".
                    StringaDurata = Format(Durata.Hours, "00") & " : " & Format(Durata.Minutes, "00") & " : " & Format(Durata.Seconds, "00")
                    If Internet.InternetSelected Then Tipo = 2 Else Tipo = 1

                Case Else
                    If Internet.InternetSelected Then
                        Tipo = 2
                    Else
                        ' Without Internet, the link counts as GSM when carrier detect is
                        ' reported, either by the DCD flag or by the serial port's CD line.
                        ' Otherwise it counts as USB.
                        If (VarGlobal.DCD) Or (Seriale.SP.CDHolding) Then Tipo = 1 Else Tipo = 0
                    End If
                    If (Chiamate.ListSlave.Count > 0) Then
                        Dim j As Integer
                        Dim Indirizzo As Byte
                        Dim Gruppo As Byte

                        ' Steps over the pairs. With entries {3, 1, 7, 2}, j takes 1 and 3,
                        ' reading items 0-1 and then 2-3. The comma test j + 1 < 4 is true only
                        ' for the first pair, giving "(3:1),(7:2)".
                        For j = 1 To Chiamate.ListSlave.Count Step 2
                            Indirizzo = Chiamate.ListSlave.Item(j - 1)
                            Gruppo = Chiamate.ListSlave.Item(j)
                            LogGroupSlave += "(" & CStr(Indirizzo) & ":" & CStr(Gruppo) & ")"
                            If j + 1 < Chiamate.ListSlave.Count Then LogGroupSlave += ","
                        Next
                        ' Cleared after use so the next event starts with an empty list.
                        Chiamate.ListSlave.Clear()
                    End If
            End Select

            ' TipoMaster picks which form's dataset gets the row. 1 and 3 share FrmBririzo, and any
            ' other value logs nothing.
            Select Case Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster

                Case 1, 3
                    ' Every branch keys the row on IDMaster from the first installation row and
                    ' saves through the same Form1 adapter; only the target dataset differs.
                    FrmBririzo.DatabaseDataSet.TabChiamate.AddTabChiamateRow(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, Now, Tipo, StringaDurata, Code, LogGroupSlave, Extra)
                    Form1.TabChiamateTableAdapter.Update(FrmBririzo.DatabaseDataSet.TabChiamate)

                Case 2
                    FrmCaldaiaL1.DatabaseDataSet.TabChiamate.AddTabChiamateRow(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, Now, Tipo, StringaDurata, Code, LogGroupSlave, Extra)
                    Form1.TabChiamateTableAdapter.Update(FrmCaldaiaL1.DatabaseDataSet.TabChiamate)

                Case 4
                    FrmVaporeL1.DatabaseDataSet.TabChiamate.AddTabChiamateRow(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, Now, Tipo, StringaDurata, Code, LogGroupSlave, Extra)
                    Form1.TabChiamateTableAdapter.Update(FrmVaporeL1.DatabaseDataSet.TabChiamate)

            End Select

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Translates the stored values of grid row Idx into display text: TipoDB into TipoChiamata and
    ''' DescrizioneDB into Descrizione. It uses localized strings from SetMenu.QWE, except for the
    ''' fixed GSM and INTERNET labels. A value that matches no case leaves the target cell
    ''' unchanged.
    ''' </summary>
    Public Sub SetMessageCall(ByVal DGV As DataGridView, ByVal Idx As Integer)

        Select Case DGV.Item("TipoDB", Idx).Value
            Case 0
                DGV.Item("TipoChiamata", Idx).Value = SetMenu.QWE(149)
            Case 1
                DGV.Item("TipoChiamata", Idx).Value = "GSM"
            Case 2
                DGV.Item("TipoChiamata", Idx).Value = "INTERNET"
        End Select

        ' The QWE indices run consecutively in case order, from 150 for the start event to 188 for
        ' the database update. Where a MSG_ constant is passed as the index, it is used only for
        ' its number, which fits that run: MSG_INVIO_FW is 160, between 159 and 161.
        Select Case DGV.Item("DescrizioneDB", Idx).Value
            Case MSG_INIZIO_CHIAMATA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(MSG_LETTURA_CONSUMI_ISTANTANEI)
            Case MSG_FINE_CHIAMATA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(151)
            Case MSG_LETTURA_ANAGRAFICA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(152)
            Case MSG_SCRITTURA_ANAGRAFICA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(153)
            Case MSG_SCRITTURA_ID
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(154)
            Case MSG_LETTURA_INDIRIZZAMENTO
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(155)
            Case MSG_SCRITTURA_INDIRIZZAMENTO
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(156)
            Case MSG_LETTURA_GENERALE
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(157)
            Case MSG_SCRITTURA_GENERALE
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(158)
            Case MSG_LETTURA_CONFIGURAZIONE_STATO
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(159)
            Case MSG_SCRITTURA_CONFIGURAZIONE
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(MSG_INVIO_FW)
            Case MSG_LETTURA_STORICO_ALLARMI
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(161)
            Case MSG_LETTURA_ALLARMI_ISTANTANEI
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(162)
            Case MSG_LETTURA_STORICO_CONSUMI
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(163)
            Case MSG_LETTURA_CONSUMI_ISTANTANEI
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(164)
            Case MSG_INVIO_FW
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(165)
            Case MSG_LETTURA_CONFIGURAZIONE
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(166)
            Case MSG_LETTURA_STATO
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(167)
            Case MSG_SCRITTURA_CONFIGURAZIONE_ICIKRONOS
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(168)
            Case MSG_LETTURA_CONFIGURAZIONE_USCITA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(169)
            ' Codes 201-206 and 211-216 have no constant in this module and are matched by their
            ' literal value.
            Case 201
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(MSG_LETTURA_CONFIGURAZIONE)
            Case 202
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(171)
            Case 203
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(172)
            Case 204
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(173)
            Case 205
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(174)
            Case 206
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(175)
            Case MSG_SCRITTURA_CONFIGURAZIONE_USCITA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(176)
            Case 211
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(177)
            Case 212
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(178)
            Case 213
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(179)
            Case 214
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(MSG_LETTURA_STATO)
            Case 215
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(181)
            Case 216
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(182)
            Case MSG_SCRITTURA_IMPOSTAZIONE_ORARIA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(183)
            Case MSG_LETTURA_IMPOSTAZIONE_ORARIA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(184)
            Case MSG_LETTURA_PROGRAMMAZIONE_ORARIA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(185)
            Case MSG_SCRITTURA_PROGRAMMAZIONE_ORARIA
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(186)
            Case MSG_SCRITTURA_IMPOSTAZIONI_ALLARMI
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(187)
            Case MSG_AGGIORNAMENTO_DATABASE
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(188)

            Case MSG_CAMBIO_DATAORA
                ' This is the only event that shows its Extra text, appended in parentheses after
                ' the message.
                DGV.Item("Descrizione", Idx).Value = SetMenu.QWE(480) & " (" & DGV.Item("Extra", Idx).Value & ")"

        End Select

    End Sub

End Module
