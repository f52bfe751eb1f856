Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabSlaveBririzoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabSlaveBririzo As TabSlaveBririzoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabSlaveBririzo = CType(Me.Table,TabSlaveBririzoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                If Me.IsIDMasterNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.IDMasterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave1() As Short
            Get
                Return CType(Me(Me.tableTabSlaveBririzo.IndSlave1Column),Short)
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.IndSlave1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                If Me.IsMatricolaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.MatricolaColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FWSlave() As String
            Get
                If Me.IsFWSlaveNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.FWSlaveColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.FWSlaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FWKronos() As String
            Get
                If Me.IsFWKronosNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.FWKronosColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.FWKronosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInstCont() As String
            Get
                If Me.IsDataInstContNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.DataInstContColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.DataInstContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.NumSerieContColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.NumSerieContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locazione() As String
            Get
                If Me.IsLocazioneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.LocazioneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.LocazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazKronos() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ImpostazKronosColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazKronos' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ImpostazKronosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS() As String
            Get
                If Me.IsSMSNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.SMSColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inquilino() As String
            Get
                If Me.IsInquilinoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.InquilinoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.InquilinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTabSlaveBririzo.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lingua() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.LinguaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lingua' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.LinguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.FlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Flag' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreConfig() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ContatoreConfigColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreConfig' nella tabella 'TabSlaveBririzo' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ContatoreConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TipoClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoClima' nella tabella 'TabSlaveBririzo' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TipoClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazioniClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ImpostazioniClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazioniClima' nella tabella 'TabSlaveBririzo' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ImpostazioniClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TminRisc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TminRiscColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TminRisc' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TminRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxRisc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TmaxRiscColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TmaxRisc' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TmaxRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetMandRisc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.SetMandRiscColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetMandRisc' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.SetMandRiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TminRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TminRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TminRaffr' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TminRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.TmaxRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TmaxRaffr' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.TmaxRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetMandRaffr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.SetMandRaffrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetMandRaffr' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.SetMandRaffrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetSanitario() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.SetSanitarioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetSanitario' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.SetSanitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurvaClima() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.CurvaClimaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CurvaClima' nella tabella 'TabSlaveBririzo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.CurvaClimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumSerieCont2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.NumSerieCont2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumSerieCont2' nella tabella 'TabSlaveBririzo' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.NumSerieCont2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndSlave2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.IndSlave2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndSlave2' nella tabella 'TabSlaveBririzo' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.IndSlave2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreImpulsi1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ContatoreImpulsi1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreImpulsi1' nella tabella 'TabSlaveBririzo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ContatoreImpulsi1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreImpulsi2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ContatoreImpulsi2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreImpulsi2' nella tabella 'TabSlaveBririzo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ContatoreImpulsi2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContatoreImpulsi3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.ContatoreImpulsi3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContatoreImpulsi3' nella tabella 'TabSlaveBririzo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.ContatoreImpulsi3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SogliaUmidita() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.SogliaUmiditaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SogliaUmidita' nella tabella 'TabSlaveBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.SogliaUmiditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetUmidita() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.OffsetUmiditaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OffsetUmidita' nella tabella 'TabSlaveBririzo' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.OffsetUmiditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola_eKronos() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.Matricola_eKronosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola_eKronos' nella tabella 'TabSlaveBririzo' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.Matricola_eKronosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpzioniSchemaImpianto() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.OpzioniSchemaImpiantoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioniSchemaImpianto' nella tabella 'TabSlaveBririzo' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.OpzioniSchemaImpiantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_TempAntigelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_TempAntigeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_TempAntigelo' nella tabella 'TabSlaveBririzo' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_TempAntigeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteComfort_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteComfort_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteComfort_Inv' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteComfort_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteComfort_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteComfort_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteComfort_Est' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteComfort_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteRidotto_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteRidotto_Inv' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteRidotto_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteRidotto_Est' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteRidotto_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteManuale_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteManuale_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteManuale_Inv' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteManuale_InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteManuale_Est() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteManuale_EstColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteManuale_Est' nella tabella 'TabSlaveBririzo' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteManuale_EstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_LimiteAntigelo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.K_LimiteAntigeloColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'K_LimiteAntigelo' nella tabella 'TabSlaveBririzo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.K_LimiteAntigeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_TempManuale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_TempManualeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_TempManuale' nella tabella 'TabSlaveBririzo' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_TempManualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KZ1_TempComfort_Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'KZ1_TempComfort_Inv' nella tabella 'TabSlaveBririzo' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabSlaveBririzo.KZ1_TempComfort_InvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
