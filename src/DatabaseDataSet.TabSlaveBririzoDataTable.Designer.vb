Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabSlaveBririzoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabSlaveBririzoRow)
        
        Public Event TabSlaveBririzoRowChanging As TabSlaveBririzoRowChangeEventHandler
        
        Public Event TabSlaveBririzoRowChanged As TabSlaveBririzoRowChangeEventHandler
        
        Public Event TabSlaveBririzoRowDeleting As TabSlaveBririzoRowChangeEventHandler
        
        Public Event TabSlaveBririzoRowDeleted As TabSlaveBririzoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetMandRiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetMandRisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TminRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTminRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetMandRaffrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetMandRaffr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetSanitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetSanitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurvaClimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurvaClima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumSerieCont2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieCont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndSlave2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndSlave2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreImpulsi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreImpulsi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreImpulsi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreImpulsi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContatoreImpulsi3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoreImpulsi3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SogliaUmiditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSogliaUmidita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetUmiditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetUmidita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Matricola_eKronosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola_eKronos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpzioniSchemaImpiantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioniSchemaImpianto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_TempAntigeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_TempAntigelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteComfort_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteComfort_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteComfort_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteComfort_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteRidotto_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteRidotto_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteRidotto_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteRidotto_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteManuale_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteManuale_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteManuale_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteManuale_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_LimiteAntigeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_LimiteAntigelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_TempManualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_TempManuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_TempComfort_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_TempComfort_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_TempComfort_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_TempComfort_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_TempRidotto_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_TempRidotto_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_TempRidotto_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_TempRidotto_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_OffsetSondaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_OffsetSonda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_TempManualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_TempManuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_TempComfort_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_TempComfort_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_TempComfort_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_TempComfort_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_TempRidotto_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_TempRidotto_Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_TempRidotto_EstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_TempRidotto_Est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_OffsetSondaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_OffsetSonda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ1_ImpostazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ1_Impostazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KZ2_ImpostazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ2_Impostazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_AbilGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_AbilGen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TollerAllTrafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTollerAllTraf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpzEmbeddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzEmbedded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TabSlaveBririzoRow
            Get
                Return CType(Me.Rows(index),TabSlaveBririzoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTabSlaveBririzoRow(ByVal row As TabSlaveBririzoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTabSlaveBririzoRow( _
                    ByVal IDMaster As String,  _
                    ByVal IndSlave1 As Short,  _
                    ByVal Matricola As String,  _
                    ByVal Tipo As Short,  _
                    ByVal FWSlave As String,  _
                    ByVal FWKronos As String,  _
                    ByVal DataInstCont As String,  _
                    ByVal NumSerieCont As Long,  _
                    ByVal Locazione As String,  _
                    ByVal ImpostazKronos As Short,  _
                    ByVal SMS As String,  _
                    ByVal Inquilino As String,  _
                    ByVal Note As String,  _
                    ByVal Lingua As Short,  _
                    ByVal Flag As Integer,  _
                    ByVal ContatoreConfig As Long,  _
                    ByVal TipoClima As Short,  _
                    ByVal ImpostazioniClima As Short,  _
                    ByVal TminRisc As Short,  _
                    ByVal TmaxRisc As Short,  _
                    ByVal SetMandRisc As Short,  _
                    ByVal TminRaffr As Short,  _
                    ByVal TmaxRaffr As Short,  _
                    ByVal SetMandRaffr As Short,  _
                    ByVal SetSanitario As Short,  _
                    ByVal CurvaClima As Short,  _
                    ByVal NumSerieCont2 As Long,  _
                    ByVal IndSlave2 As Short,  _
                    ByVal ContatoreImpulsi1 As Byte,  _
                    ByVal ContatoreImpulsi2 As Byte,  _
                    ByVal ContatoreImpulsi3 As Byte,  _
                    ByVal SogliaUmidita As Byte,  _
                    ByVal OffsetUmidita As Single,  _
                    ByVal Matricola_eKronos As String,  _
                    ByVal OpzioniSchemaImpianto As Long,  _
                    ByVal K_TempAntigelo As String,  _
                    ByVal K_LimiteComfort_Inv As Single,  _
                    ByVal K_LimiteComfort_Est As Single,  _
                    ByVal K_LimiteRidotto_Inv As Single,  _
                    ByVal K_LimiteRidotto_Est As Single,  _
                    ByVal K_LimiteManuale_Inv As Single,  _
                    ByVal K_LimiteManuale_Est As Single,  _
                    ByVal K_LimiteAntigelo As Single,  _
                    ByVal KZ1_TempManuale As Single,  _
                    ByVal KZ1_TempComfort_Inv As Single,  _
                    ByVal KZ1_TempComfort_Est As Single,  _
                    ByVal KZ1_TempRidotto_Inv As Single,  _
                    ByVal KZ1_TempRidotto_Est As Single,  _
                    ByVal KZ1_OffsetSonda As Single,  _
                    ByVal KZ2_TempManuale As Single,  _
                    ByVal KZ2_TempComfort_Inv As Single,  _
                    ByVal KZ2_TempComfort_Est As Single,  _
                    ByVal KZ2_TempRidotto_Inv As Single,  _
                    ByVal KZ2_TempRidotto_Est As Single,  _
                    ByVal KZ2_OffsetSonda As Single,  _
                    ByVal KZ1_Impostazioni As Byte,  _
                    ByVal KZ2_Impostazioni As Byte,  _
                    ByVal K_AbilGen As Byte,  _
                    ByVal TollerAllTraf As String,  _
                    ByVal OpzEmbedded As Integer) As TabSlaveBririzoRow
            Dim rowTabSlaveBririzoRow As TabSlaveBririzoRow = CType(Me.NewRow,TabSlaveBririzoRow)
            Dim columnValuesArray() As Object = New Object() {IDMaster, IndSlave1, Matricola, Tipo, FWSlave, FWKronos, DataInstCont, NumSerieCont, Locazione, ImpostazKronos, SMS, Inquilino, Note, Lingua, Flag, ContatoreConfig, TipoClima, ImpostazioniClima, TminRisc, TmaxRisc, SetMandRisc, TminRaffr, TmaxRaffr, SetMandRaffr, SetSanitario, CurvaClima, NumSerieCont2, IndSlave2, ContatoreImpulsi1, ContatoreImpulsi2, ContatoreImpulsi3, SogliaUmidita, OffsetUmidita, Matricola_eKronos, OpzioniSchemaImpianto, K_TempAntigelo, K_LimiteComfort_Inv, K_LimiteComfort_Est, K_LimiteRidotto_Inv, K_LimiteRidotto_Est, K_LimiteManuale_Inv, K_LimiteManuale_Est, K_LimiteAntigelo, KZ1_TempManuale, KZ1_TempComfort_Inv, KZ1_TempComfort_Est, KZ1_TempRidotto_Inv, KZ1_TempRidotto_Est, KZ1_OffsetSonda, KZ2_TempManuale, KZ2_TempComfort_Inv, KZ2_TempComfort_Est, KZ2_TempRidotto_Inv, KZ2_TempRidotto_Est, KZ2_OffsetSonda, KZ1_Impostazioni, KZ2_Impostazioni, K_AbilGen, TollerAllTraf, OpzEmbedded}
            rowTabSlaveBririzoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabSlaveBririzoRow)
            Return rowTabSlaveBririzoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndSlave1(ByVal IndSlave1 As Short) As TabSlaveBririzoRow
            Return CType(Me.Rows.Find(New Object() {IndSlave1}),TabSlaveBririzoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabSlaveBririzoDataTable = CType(MyBase.Clone,TabSlaveBririzoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabSlaveBririzoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDMaster = MyBase.Columns("IDMaster")
            Me.columnIndSlave1 = MyBase.Columns("IndSlave1")
            Me.columnMatricola = MyBase.Columns("Matricola")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnFWSlave = MyBase.Columns("FWSlave")
            Me.columnFWKronos = MyBase.Columns("FWKronos")
            Me.columnDataInstCont = MyBase.Columns("DataInstCont")
            Me.columnNumSerieCont = MyBase.Columns("NumSerieCont")
            Me.columnLocazione = MyBase.Columns("Locazione")
            Me.columnImpostazKronos = MyBase.Columns("ImpostazKronos")
            Me.columnSMS = MyBase.Columns("SMS")
            Me.columnInquilino = MyBase.Columns("Inquilino")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnLingua = MyBase.Columns("Lingua")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnContatoreConfig = MyBase.Columns("ContatoreConfig")
            Me.columnTipoClima = MyBase.Columns("TipoClima")
            Me.columnImpostazioniClima = MyBase.Columns("ImpostazioniClima")
            Me.columnTminRisc = MyBase.Columns("TminRisc")
            Me.columnTmaxRisc = MyBase.Columns("TmaxRisc")
            Me.columnSetMandRisc = MyBase.Columns("SetMandRisc")
            Me.columnTminRaffr = MyBase.Columns("TminRaffr")
            Me.columnTmaxRaffr = MyBase.Columns("TmaxRaffr")
            Me.columnSetMandRaffr = MyBase.Columns("SetMandRaffr")
            Me.columnSetSanitario = MyBase.Columns("SetSanitario")
            Me.columnCurvaClima = MyBase.Columns("CurvaClima")
            Me.columnNumSerieCont2 = MyBase.Columns("NumSerieCont2")
            Me.columnIndSlave2 = MyBase.Columns("IndSlave2")
            Me.columnContatoreImpulsi1 = MyBase.Columns("ContatoreImpulsi1")
            Me.columnContatoreImpulsi2 = MyBase.Columns("ContatoreImpulsi2")
            Me.columnContatoreImpulsi3 = MyBase.Columns("ContatoreImpulsi3")
            Me.columnSogliaUmidita = MyBase.Columns("SogliaUmidita")
            Me.columnOffsetUmidita = MyBase.Columns("OffsetUmidita")
            Me.columnMatricola_eKronos = MyBase.Columns("Matricola_eKronos")
            Me.columnOpzioniSchemaImpianto = MyBase.Columns("OpzioniSchemaImpianto")
            Me.columnK_TempAntigelo = MyBase.Columns("K_TempAntigelo")
            Me.columnK_LimiteComfort_Inv = MyBase.Columns("K_LimiteComfort_Inv")
            Me.columnK_LimiteComfort_Est = MyBase.Columns("K_LimiteComfort_Est")
            Me.columnK_LimiteRidotto_Inv = MyBase.Columns("K_LimiteRidotto_Inv")
            Me.columnK_LimiteRidotto_Est = MyBase.Columns("K_LimiteRidotto_Est")
            Me.columnK_LimiteManuale_Inv = MyBase.Columns("K_LimiteManuale_Inv")
            Me.columnK_LimiteManuale_Est = MyBase.Columns("K_LimiteManuale_Est")
            Me.columnK_LimiteAntigelo = MyBase.Columns("K_LimiteAntigelo")
            Me.columnKZ1_TempManuale = MyBase.Columns("KZ1_TempManuale")
            Me.columnKZ1_TempComfort_Inv = MyBase.Columns("KZ1_TempComfort_Inv")
            Me.columnKZ1_TempComfort_Est = MyBase.Columns("KZ1_TempComfort_Est")
            Me.columnKZ1_TempRidotto_Inv = MyBase.Columns("KZ1_TempRidotto_Inv")
            Me.columnKZ1_TempRidotto_Est = MyBase.Columns("KZ1_TempRidotto_Est")
            Me.columnKZ1_OffsetSonda = MyBase.Columns("KZ1_OffsetSonda")
            Me.columnKZ2_TempManuale = MyBase.Columns("KZ2_TempManuale")
            Me.columnKZ2_TempComfort_Inv = MyBase.Columns("KZ2_TempComfort_Inv")
            Me.columnKZ2_TempComfort_Est = MyBase.Columns("KZ2_TempComfort_Est")
            Me.columnKZ2_TempRidotto_Inv = MyBase.Columns("KZ2_TempRidotto_Inv")
            Me.columnKZ2_TempRidotto_Est = MyBase.Columns("KZ2_TempRidotto_Est")
            Me.columnKZ2_OffsetSonda = MyBase.Columns("KZ2_OffsetSonda")
            Me.columnKZ1_Impostazioni = MyBase.Columns("KZ1_Impostazioni")
            Me.columnKZ2_Impostazioni = MyBase.Columns("KZ2_Impostazioni")
            Me.columnK_AbilGen = MyBase.Columns("K_AbilGen")
            Me.columnTollerAllTraf = MyBase.Columns("TollerAllTraf")
            Me.columnOpzEmbedded = MyBase.Columns("OpzEmbedded")
        End Sub
        
    End Class
    
End Class
