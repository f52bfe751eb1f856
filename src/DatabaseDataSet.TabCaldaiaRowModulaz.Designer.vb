Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsteresiModulazSup() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.IsteresiModulazSupColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IsteresiModulazSup' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.IsteresiModulazSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IsteresiModulazInf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.IsteresiModulazInfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IsteresiModulazInf' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.IsteresiModulazInfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempoStabilizzazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoStabilizzazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoStabilizzazione' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoStabilizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PeriodoCampionamento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PeriodoCampionamentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PeriodoCampionamento' nella tabella 'TabCaldaia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PeriodoCampionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PidProp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PidPropColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PidProp' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PidPropColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PidInt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PidIntColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PidInt' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PidIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PidDer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PidDerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PidDer' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PidDerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CorsaMinMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CorsaMinMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CorsaMinMax' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CorsaMinMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImpulsoMinModulaz() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ImpulsoMinModulazColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpulsoMinModulaz' nella tabella 'TabCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ImpulsoMinModulazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DifferenzialeAccensione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DifferenzialeAccensioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DifferenzialeAccensione' nella tabella 'TabCaldaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DifferenzialeAccensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PuntoFisso1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PuntoFisso1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PuntoFisso1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PuntoFisso1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaPuntoFisso1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaPuntoFisso1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaPuntoFisso1' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaPuntoFisso1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProgOrarioPuntoFisso1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgOrarioPuntoFisso1' nella tabella 'TabCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PuntoFisso2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PuntoFisso2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PuntoFisso2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PuntoFisso2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaPuntoFisso2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaPuntoFisso2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaPuntoFisso2' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaPuntoFisso2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProgOrarioPuntoFisso2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgOrarioPuntoFisso2' nella tabella 'TabCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ProgOrarioPuntoFisso2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FunzProgramma() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.FunzProgrammaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FunzProgramma' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.FunzProgrammaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FunzProgTempComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.FunzProgTempComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FunzProgTempComfort' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.FunzProgTempComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FunzProgTempRidotta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.FunzProgTempRidottaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FunzProgTempRidotta' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.FunzProgTempRidottaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FunzClimatico() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.FunzClimaticoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FunzClimatico' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.FunzClimaticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CurvaClimatica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.CurvaClimaticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CurvaClimatica' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.CurvaClimaticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProgOrarioClimatico() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ProgOrarioClimaticoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgOrarioClimatico' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ProgOrarioClimaticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Funz0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Funz0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funz0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Funz0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Temperatura10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Temperatura10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Temperatura10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Temperatura10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProgOrario0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ProgOrario0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgOrario0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ProgOrario0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Consenso0_10V() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Consenso0_10VColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consenso0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Consenso0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NomeInput0_10V() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.NomeInput0_10VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeInput0_10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.NomeInput0_10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UnitaMisura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.UnitaMisuraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnitaMisura' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.UnitaMisuraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Valore0V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Valore0VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore0V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Valore0VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Valore10V() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.Valore10VColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valore10V' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.Valore10VColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaMaxSetPoint() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaMaxSetPointColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaMaxSetPoint' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaMaxSetPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaMinSetPoint() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaMinSetPointColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaMinSetPoint' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaMinSetPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaMaxCaldaia() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaMaxCaldaiaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaMaxCaldaia' nella tabella 'TabCaldaia' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaMaxCaldaiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaAntigelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaAntigeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaAntigelo' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaAntigeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaMinPompa() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaMinPompaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaMinPompa' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaMinPompaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostCircolazione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PostCircolazioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PostCircolazione' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PostCircolazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaAmbComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaAmbComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaAmbComfort' nella tabella 'TabCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaAmbComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TemperaturaAmbRidotta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaAmbRidottaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaAmbRidotta' nella tabella 'TabCaldaia' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaAmbRidottaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RichiestaSanitario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.RichiestaSanitarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RichiestaSanitario' nella tabella 'TabCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.RichiestaSanitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SensoreBollitore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.SensoreBollitoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SensoreBollitore' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.SensoreBollitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SetPointBollitore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.SetPointBollitoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SetPointBollitore' nella tabella 'TabCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.SetPointBollitoreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
