Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lingua() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.LinguaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Lingua' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.LinguaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SondaExt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.SondaExtColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SondaExt' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.SondaExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazioneIngressi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.ImpostazioneIngressiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazioneIngressi' nella tabella 'TabGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.ImpostazioneIngressiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore0V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Valore0VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore0V' nella tabella 'TabGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Valore0VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore10V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Valore10VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore10V' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Valore10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore4mA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Valore4mAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore4mA' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Valore4mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valore20mA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Valore20mAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore20mA' nella tabella 'TabGestioneImpianto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Valore20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_min' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT1_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT1_max' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT1_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_min' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT2_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT2_max' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT2_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_min' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_PT3_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_PT3_max' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_PT3_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_min' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_NTC_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_NTC_max' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_NTC_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_0_10V_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_0_10V_min' nella tabella 'TabGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_0_10V_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_0_10V_max' nella tabella 'TabGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_0_10V_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_4_20mA_min() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_minColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_4_20mA_min' nella tabella 'TabGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_minColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soglia_Alm_4_20mA_max() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_maxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Soglia_Alm_4_20mA_max' nella tabella 'TabGestioneImpian"& _ 
                            "to' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Soglia_Alm_4_20mA_maxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbilitazSMS_Alm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.AbilitazSMS_AlmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AbilitazSMS_Alm' nella tabella 'TabGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.AbilitazSMS_AlmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_PT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_PT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_PT1' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_PT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_PT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_PT2' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_PT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_PT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_PT3' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_NTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_NTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_NTC' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_0_10V' nella tabella 'TabGestioneImpianto' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr_In_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.Descr_In_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descr_In_4_20mA' nella tabella 'TabGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.Descr_In_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_PT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_PT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_PT1' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_PT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_PT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_PT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_PT2' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_PT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_PT3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_PT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_PT3' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_PT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_NTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_NTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_NTC' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_NTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_0_10V' nella tabella 'TabGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitaMisura_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.UnitaMisura_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura_4_20mA' nella tabella 'TabGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.UnitaMisura_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_P1' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_P2' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_PM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_PMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_PM' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_PMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_V1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_V1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_V1' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_V2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_V2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_V2' nella tabella 'TabGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_0_10V' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrOut_4_20mA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.DescrOut_4_20mAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOut_4_20mA' nella tabella 'TabGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.DescrOut_4_20mAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazProgOraria() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabGestioneImpianto.ImpostazProgOrariaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazProgOraria' nella tabella 'TabGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabGestioneImpianto.ImpostazProgOrariaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
