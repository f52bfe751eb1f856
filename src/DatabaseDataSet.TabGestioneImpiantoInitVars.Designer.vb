Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabGestioneImpiantoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabGestioneImpiantoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabGestioneImpiantoRow(ByVal row As TabGestioneImpiantoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabGestioneImpiantoRow(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal Locazione As String, ByVal RevFW As String, ByVal ContatoreConfig As Integer, ByVal Lingua As Byte, ByVal SondaExt As Byte, ByVal ImpostazioneIngressi As Byte, ByVal Valore0V As Single, ByVal Valore10V As Single, ByVal Valore4mA As Single, ByVal Valore20mA As Single, ByVal Soglia_Alm_PT1_min As String, ByVal Soglia_Alm_PT1_max As String, ByVal Soglia_Alm_PT2_min As String, ByVal Soglia_Alm_PT2_max As String, ByVal Soglia_Alm_PT3_min As String, ByVal Soglia_Alm_PT3_max As String, ByVal Soglia_Alm_NTC_min As String, ByVal Soglia_Alm_NTC_max As String, ByVal Soglia_Alm_0_10V_min As String, ByVal Soglia_Alm_0_10V_max As String, ByVal Soglia_Alm_4_20mA_min As String, ByVal Soglia_Alm_4_20mA_max As String, ByVal AbilitazSMS_Alm As Integer, ByVal Descr_In_PT1 As String, ByVal Descr_In_PT2 As String, ByVal Descr_In_PT3 As String, ByVal Descr_In_NTC As String, ByVal Descr_In_0_10V As String, ByVal Descr_In_4_20mA As String, ByVal UnitaMisura_PT1 As String, ByVal UnitaMisura_PT2 As String, ByVal UnitaMisura_PT3 As String, ByVal UnitaMisura_NTC As String, ByVal UnitaMisura_0_10V As String, ByVal UnitaMisura_4_20mA As String, ByVal DescrOut_P1 As String, ByVal DescrOut_P2 As String, ByVal DescrOut_PM As String, ByVal DescrOut_V1 As String, ByVal DescrOut_V2 As String, ByVal DescrOut_0_10V As String, ByVal DescrOut_4_20mA As String, ByVal ImpostazProgOraria As Byte, ByVal DataInizioInverno As String, ByVal DataFineInverno As String, ByVal DataInizioEstate As String, ByVal DataFineEstate As String, ByVal TipoFunzionamento As Byte, ByVal OffsetNTC As Single, ByVal OffsetPT1 As Single, ByVal OffsetPT2 As Single, ByVal OffsetPT3 As Single, ByVal Registrazione As Byte, ByVal Int_Registrazione As Integer, ByVal Alm_FlagVari_PT1 As Byte, ByVal Alm_InDgt_PT1 As Byte, ByVal Alm_Ritardo_PT1 As Byte, ByVal Alm_FlagVari_PT2 As Byte, ByVal Alm_InDgt_PT2 As Byte, ByVal Alm_Ritardo_PT2 As Byte, ByVal Alm_FlagVari_PT3 As Byte, ByVal Alm_InDgt_PT3 As Byte, ByVal Alm_Ritardo_PT3 As Byte, ByVal Alm_FlagVari_NTC As Byte, ByVal Alm_InDgt_NTC As Byte, ByVal Alm_Ritardo_NTC As Byte, ByVal Alm_FlagVari_0_10V As Byte, ByVal Alm_InDgt_0_10V As Byte, ByVal Alm_Ritardo_0_10V As Byte, ByVal Alm_FlagVari_4_20mA As Byte, ByVal Alm_InDgt_4_20mA As Byte, ByVal Alm_Ritardo_4_20mA As Byte) As TabGestioneImpiantoRow
            Dim rowTabGestioneImpiantoRow As TabGestioneImpiantoRow = CType(Me.NewRow,TabGestioneImpiantoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, IndSlave2, Matricola, Locazione, RevFW, ContatoreConfig, Lingua, SondaExt, ImpostazioneIngressi, Valore0V, Valore10V, Valore4mA, Valore20mA, Soglia_Alm_PT1_min, Soglia_Alm_PT1_max, Soglia_Alm_PT2_min, Soglia_Alm_PT2_max, Soglia_Alm_PT3_min, Soglia_Alm_PT3_max, Soglia_Alm_NTC_min, Soglia_Alm_NTC_max, Soglia_Alm_0_10V_min, Soglia_Alm_0_10V_max, Soglia_Alm_4_20mA_min, Soglia_Alm_4_20mA_max, AbilitazSMS_Alm, Descr_In_PT1, Descr_In_PT2, Descr_In_PT3, Descr_In_NTC, Descr_In_0_10V, Descr_In_4_20mA, UnitaMisura_PT1, UnitaMisura_PT2, UnitaMisura_PT3, UnitaMisura_NTC, UnitaMisura_0_10V, UnitaMisura_4_20mA, DescrOut_P1, DescrOut_P2, DescrOut_PM, DescrOut_V1, DescrOut_V2, DescrOut_0_10V, DescrOut_4_20mA, ImpostazProgOraria, DataInizioInverno, DataFineInverno, DataInizioEstate, DataFineEstate, TipoFunzionamento, OffsetNTC, OffsetPT1, OffsetPT2, OffsetPT3, Registrazione, Int_Registrazione, Alm_FlagVari_PT1, Alm_InDgt_PT1, Alm_Ritardo_PT1, Alm_FlagVari_PT2, Alm_InDgt_PT2, Alm_Ritardo_PT2, Alm_FlagVari_PT3, Alm_InDgt_PT3, Alm_Ritardo_PT3, Alm_FlagVari_NTC, Alm_InDgt_NTC, Alm_Ritardo_NTC, Alm_FlagVari_0_10V, Alm_InDgt_0_10V, Alm_Ritardo_0_10V, Alm_FlagVari_4_20mA, Alm_InDgt_4_20mA, Alm_Ritardo_4_20mA}
            rowTabGestioneImpiantoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabGestioneImpiantoRow)
            Return rowTabGestioneImpiantoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1IndSlave2(ByVal IndSlave1 As Short, ByVal IndSlave2 As Short) As TabGestioneImpiantoRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1, IndSlave2}),TabGestioneImpiantoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabGestioneImpiantoDataTable = CType(MyBase.Clone,TabGestioneImpiantoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabGestioneImpiantoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnLocazione = MyBase.Columns("Locazione")
            Me.columnRevFW = MyBase.Columns("RevFW")
            Me.columnContatoreConfig = MyBase.Columns("ContatoreConfig")
            Me.columnLingua = MyBase.Columns("Lingua")
            Me.columnSondaExt = MyBase.Columns("SondaExt")
            Me.columnImpostazioneIngressi = MyBase.Columns("ImpostazioneIngressi")
            Me.columnValore0V = MyBase.Columns("Valore0V")
            Me.columnValore10V = MyBase.Columns("Valore10V")
            Me.columnValore4mA = MyBase.Columns("Valore4mA")
            Me.columnValore20mA = MyBase.Columns("Valore20mA")
            Me.columnSoglia_Alm_PT1_min = MyBase.Columns("Soglia_Alm_PT1_min")
            Me.columnSoglia_Alm_PT1_max = MyBase.Columns("Soglia_Alm_PT1_max")
            Me.columnSoglia_Alm_PT2_min = MyBase.Columns("Soglia_Alm_PT2_min")
            Me.columnSoglia_Alm_PT2_max = MyBase.Columns("Soglia_Alm_PT2_max")
            Me.columnSoglia_Alm_PT3_min = MyBase.Columns("Soglia_Alm_PT3_min")
            Me.columnSoglia_Alm_PT3_max = MyBase.Columns("Soglia_Alm_PT3_max")
            Me.columnSoglia_Alm_NTC_min = MyBase.Columns("Soglia_Alm_NTC_min")
            Me.columnSoglia_Alm_NTC_max = MyBase.Columns("Soglia_Alm_NTC_max")
            Me.columnSoglia_Alm_0_10V_min = MyBase.Columns("Soglia_Alm_0_10V_min")
            Me.columnSoglia_Alm_0_10V_max = MyBase.Columns("Soglia_Alm_0_10V_max")
            Me.columnSoglia_Alm_4_20mA_min = MyBase.Columns("Soglia_Alm_4_20mA_min")
            Me.columnSoglia_Alm_4_20mA_max = MyBase.Columns("Soglia_Alm_4_20mA_max")
            Me.columnAbilitazSMS_Alm = MyBase.Columns("AbilitazSMS_Alm")
            Me.columnDescr_In_PT1 = MyBase.Columns("Descr_In_PT1")
            Me.columnDescr_In_PT2 = MyBase.Columns("Descr_In_PT2")
            Me.columnDescr_In_PT3 = MyBase.Columns("Descr_In_PT3")
            Me.columnDescr_In_NTC = MyBase.Columns("Descr_In_NTC")
            Me.columnDescr_In_0_10V = MyBase.Columns("Descr_In_0_10V")
            Me.columnDescr_In_4_20mA = MyBase.Columns("Descr_In_4_20mA")
            Me.columnUnitaMisura_PT1 = MyBase.Columns("UnitaMisura_PT1")
            Me.columnUnitaMisura_PT2 = MyBase.Columns("UnitaMisura_PT2")
            Me.columnUnitaMisura_PT3 = MyBase.Columns("UnitaMisura_PT3")
            Me.columnUnitaMisura_NTC = MyBase.Columns("UnitaMisura_NTC")
            Me.columnUnitaMisura_0_10V = MyBase.Columns("UnitaMisura_0_10V")
            Me.columnUnitaMisura_4_20mA = MyBase.Columns("UnitaMisura_4_20mA")
            Me.columnDescrOut_P1 = MyBase.Columns("DescrOut_P1")
            Me.columnDescrOut_P2 = MyBase.Columns("DescrOut_P2")
            Me.columnDescrOut_PM = MyBase.Columns("DescrOut_PM")
            Me.columnDescrOut_V1 = MyBase.Columns("DescrOut_V1")
            Me.columnDescrOut_V2 = MyBase.Columns("DescrOut_V2")
            Me.columnDescrOut_0_10V = MyBase.Columns("DescrOut_0_10V")
            Me.columnDescrOut_4_20mA = MyBase.Columns("DescrOut_4_20mA")
            Me.columnImpostazProgOraria = MyBase.Columns("ImpostazProgOraria")
            Me.columnDataInizioInverno = MyBase.Columns("DataInizioInverno")
            Me.columnDataFineInverno = MyBase.Columns("DataFineInverno")
            Me.columnDataInizioEstate = MyBase.Columns("DataInizioEstate")
            Me.columnDataFineEstate = MyBase.Columns("DataFineEstate")
            Me.columnTipoFunzionamento = MyBase.Columns("TipoFunzionamento")
            Me.columnOffsetNTC = MyBase.Columns("OffsetNTC")
            Me.columnOffsetPT1 = MyBase.Columns("OffsetPT1")
            Me.columnOffsetPT2 = MyBase.Columns("OffsetPT2")
            Me.columnOffsetPT3 = MyBase.Columns("OffsetPT3")
            Me.columnRegistrazione = MyBase.Columns("Registrazione")
            Me.columnInt_Registrazione = MyBase.Columns("Int_Registrazione")
            Me.columnAlm_FlagVari_PT1 = MyBase.Columns("Alm_FlagVari_PT1")
            Me.columnAlm_InDgt_PT1 = MyBase.Columns("Alm_InDgt_PT1")
            Me.columnAlm_Ritardo_PT1 = MyBase.Columns("Alm_Ritardo_PT1")
            Me.columnAlm_FlagVari_PT2 = MyBase.Columns("Alm_FlagVari_PT2")
            Me.columnAlm_InDgt_PT2 = MyBase.Columns("Alm_InDgt_PT2")
            Me.columnAlm_Ritardo_PT2 = MyBase.Columns("Alm_Ritardo_PT2")
            Me.columnAlm_FlagVari_PT3 = MyBase.Columns("Alm_FlagVari_PT3")
            Me.columnAlm_InDgt_PT3 = MyBase.Columns("Alm_InDgt_PT3")
            Me.columnAlm_Ritardo_PT3 = MyBase.Columns("Alm_Ritardo_PT3")
            Me.columnAlm_FlagVari_NTC = MyBase.Columns("Alm_FlagVari_NTC")
            Me.columnAlm_InDgt_NTC = MyBase.Columns("Alm_InDgt_NTC")
            Me.columnAlm_Ritardo_NTC = MyBase.Columns("Alm_Ritardo_NTC")
            Me.columnAlm_FlagVari_0_10V = MyBase.Columns("Alm_FlagVari_0_10V")
            Me.columnAlm_InDgt_0_10V = MyBase.Columns("Alm_InDgt_0_10V")
            Me.columnAlm_Ritardo_0_10V = MyBase.Columns("Alm_Ritardo_0_10V")
            Me.columnAlm_FlagVari_4_20mA = MyBase.Columns("Alm_FlagVari_4_20mA")
            Me.columnAlm_InDgt_4_20mA = MyBase.Columns("Alm_InDgt_4_20mA")
            Me.columnAlm_Ritardo_4_20mA = MyBase.Columns("Alm_Ritardo_4_20mA")
        End Sub
        
    End Class
    
End Class
