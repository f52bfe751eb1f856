Option Strict Off
Option Explicit On

Partial Public Class DataSetDrarador
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabConsumiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetRiscNull()
            Me(Me.tableTabConsumi.SetRiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAperturaMiscNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.AperturaMiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAperturaMiscNull()
            Me(Me.tableTabConsumi.AperturaMiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumSerieContatore2Null() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.NumSerieContatore2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumSerieContatore2Null()
            Me(Me.tableTabConsumi.NumSerieContatore2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatoTANull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.StatoTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatoTANull()
            Me(Me.tableTabConsumi.StatoTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosizioneNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.PosizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosizioneNull()
            Me(Me.tableTabConsumi.PosizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempEstNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempEstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempEstNull()
            Me(Me.tableTabConsumi.TempEstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortTotNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.PortTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortTotNull()
            Me(Me.tableTabConsumi.PortTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotIstNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.PotIstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotIstNull()
            Me(Me.tableTabConsumi.PotIstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAmbEffNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.TempAmbEffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAmbEffNull()
            Me(Me.tableTabConsumi.TempAmbEffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatrSlNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.MatrSlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatrSlNull()
            Me(Me.tableTabConsumi.MatrSlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodSMSNull() As Boolean
            Return Me.IsNull(Me.tableTabConsumi.CodSMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodSMSNull()
            Me(Me.tableTabConsumi.CodSMSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabInstallazioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabInstallazione As TabInstallazioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabInstallazione = CType(Me.Table,TabInstallazioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableTabInstallazione.IDColumn),String)
            End Get
            Set
                Me(Me.tableTabInstallazione.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabInstallazione.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabInstallazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabInstallazione.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMasterNull() As Boolean
            Return Me.IsNull(Me.tableTabInstallazione.IDMasterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMasterNull()
            Me(Me.tableTabInstallazione.IDMasterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TabMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabMaster As TabMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabMaster = CType(Me.Table,TabMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero() As Short
            Get
                Return CType(Me(Me.tableTabMaster.NumeroColumn),Short)
            End Get
            Set
                Me(Me.tableTabMaster.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.MatricolaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.MatricolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FW() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.FWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FW' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.FWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ora() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.OraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ora' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.OraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Citta' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaExt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SondaExtColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaExt' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SondaExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusRadio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.BusRadioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BusRadio' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.BusRadioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IO() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.IOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IO' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.IOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTelPC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumTelPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumTelPC' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumTelPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTelMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumTelMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumTelMaster' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumTelMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTelSMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumTelSMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumTelSMS' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumTelSMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbilChiamate() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.AbilChiamateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AbilChiamate' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.AbilChiamateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumLitri1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri1' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumLitri1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumLitri2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri2' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumLitri2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumLitri3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri3' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumLitri3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumLitri4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NumLitri4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumLitri4' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NumLitri4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NomeIn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn1' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NomeIn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NomeIn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn2' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NomeIn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NomeIn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn3' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NomeIn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeIn4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.NomeIn4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeIn4' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.NomeIn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMaster() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.IDMasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDMaster' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.IDMasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.StatoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatricolaOLD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.MatricolaOLDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MatricolaOLD' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.MatricolaOLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SMS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS1' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SMS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SMS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS2' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SMS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SMS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS3' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SMS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SMS4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS4' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SMS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMS5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.SMS5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMS5' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.SMS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contatore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabMaster.ContatoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contatore' nella tabella 'TabMaster' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMaster.ContatoreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
