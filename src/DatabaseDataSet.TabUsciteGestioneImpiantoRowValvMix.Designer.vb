Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabUsciteGestioneImpiantoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAnColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn' nella tabella 'TabUsciteGestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn_IndRif' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn_Isteresi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IsteresiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn_Isteresi' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_IsteresiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn_In() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_InColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn_In' nella tabella 'TabUsciteGestioneImpianto' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_InColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn_Val() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_ValColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn_Val' nella tabella 'TabUsciteGestioneImpianto'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SogliaSgnAn_Val_Lim() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_Val_LimColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_SogliaSgnAn_Val_Lim' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_SogliaSgnAn_Val_LimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutBririzo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutBririzo' nella tabella 'TabUsciteGestioneImpianto' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutBririzo_Min() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutBririzo_Min' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutBririzo_Max() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutBririzo_Max' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutBririzo_MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutModColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod' nella tabella 'TabUsciteGestioneImpianto' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_IndRif() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_IndRifColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_IndRif' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_IndRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_SondaA() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaAColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_SondaA' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_SondaB() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaBColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_SondaB' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_SondaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_DeltaMin() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_DeltaMin' nella tabella 'TabUsciteGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_DeltaMax() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_DeltaMax' nella tabella 'TabUsciteGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_DeltaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OutMod_ModStart() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_ModStartColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_OutMod_ModStart' nella tabella 'TabUsciteGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_OutMod_ModStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMixColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix' nella tabella 'TabUsciteGestioneImpianto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_TipoFunz() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_TipoFunzColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_TipoFunz' nella tabella 'TabUsciteGestioneImpianto"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_TipoFunzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Delta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_DeltaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Delta' nella tabella 'TabUsciteGestioneImpianto' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_DeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_PuntoFissoRidotto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoRidottoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_PuntoFissoRidotto' nella tabella 'TabUsciteGe"& _ 
                            "stioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoRidottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_PuntoFissoComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_PuntoFissoComfort' nella tabella 'TabUsciteG"& _ 
                            "estioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_PuntoFissoComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_CurvaClimatica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_CurvaClimaticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_CurvaClimatica' nella tabella 'TabUsciteGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_CurvaClimaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_TempClimRidotto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimRidottoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_TempClimRidotto' nella tabella 'TabUsciteGes"& _ 
                            "tioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimRidottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_TempClimComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_TempClimComfort' nella tabella 'TabUsciteGes"& _ 
                            "tioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_TempClimComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_LimMaxCalc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMaxCalcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_LimMaxCalc' nella tabella 'TabUsciteGestione"& _ 
                            "Impianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMaxCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Caldo_LimMinCalc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMinCalcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Caldo_LimMinCalc' nella tabella 'TabUsciteGestione"& _ 
                            "Impianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Caldo_LimMinCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_PuntoFissoRidotto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoRidottoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_PuntoFissoRidotto' nella tabella 'TabUscite"& _ 
                            "GestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoRidottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_PuntoFissoComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_PuntoFissoComfort' nella tabella 'TabUscite"& _ 
                            "GestioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_PuntoFissoComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_CurvaClimatica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_CurvaClimaticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_CurvaClimatica' nella tabella 'TabUsciteGest"& _ 
                            "ioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_CurvaClimaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_TempClimRidotto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimRidottoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_TempClimRidotto' nella tabella 'TabUsciteGe"& _ 
                            "stioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimRidottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_TempClimComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_TempClimComfort' nella tabella 'TabUsciteGes"& _ 
                            "tioneImpianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_TempClimComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_LimMaxCalc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMaxCalcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_LimMaxCalc' nella tabella 'TabUsciteGestione"& _ 
                            "Impianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMaxCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_Freddo_LimMinCalc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMinCalcColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_Freddo_LimMinCalc' nella tabella 'TabUsciteGestione"& _ 
                            "Impianto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_Freddo_LimMinCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_PeriodoCamp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PeriodoCampColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_PeriodoCamp' nella tabella 'TabUsciteGestioneImpia"& _ 
                            "nto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PeriodoCampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_PidP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_PidP' nella tabella 'TabUsciteGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_ValvMix_PidI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValvMix_PidI' nella tabella 'TabUsciteGestioneImpianto' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabUsciteGestioneImpianto.C_ValvMix_PidIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
