Option Strict Off
Option Explicit On

Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemperaturaMandSanit() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TemperaturaMandSanitColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TemperaturaMandSanit' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TemperaturaMandSanitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgOrarioBollitore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ProgOrarioBollitoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProgOrarioBollitore' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ProgOrarioBollitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecedenzaSanitario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.PrecedenzaSanitarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrecedenzaSanitario' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.PrecedenzaSanitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SmaltimentoInerziaBollitore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.SmaltimentoInerziaBollitoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SmaltimentoInerziaBollitore' nella tabella 'TabCaldaia' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.SmaltimentoInerziaBollitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntilegionellaGiorno() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntilegionellaGiornoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntilegionellaGiorno' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntilegionellaGiornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntilegionellaTemperatura() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntilegionellaTemperaturaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntilegionellaTemperatura' nella tabella 'TabCaldaia' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntilegionellaTemperaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntilegionellaOra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntilegionellaOraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntilegionellaOra' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntilegionellaOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntilegionellaDurata() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntilegionellaDurataColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntilegionellaDurata' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntilegionellaDurataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfigOutR1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ConfigOutR1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfigOutR1' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ConfigOutR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfigImpiantoR1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ConfigImpiantoR1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfigImpiantoR1' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ConfigImpiantoR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntibloccaggioPompaR1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntibloccaggioPompaR1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntibloccaggioPompaR1' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntibloccaggioPompaR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfigOutR2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ConfigOutR2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfigOutR2' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ConfigOutR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConfigImpiantoR2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ConfigImpiantoR2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConfigImpiantoR2' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ConfigImpiantoR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AntibloccaggioPompaR2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.AntibloccaggioPompaR2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AntibloccaggioPompaR2' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.AntibloccaggioPompaR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DifferenzialePompaSolare() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DifferenzialePompaSolareColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DifferenzialePompaSolare' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DifferenzialePompaSolareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LimiteScaricoPuffer() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.LimiteScaricoPufferColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LimiteScaricoPuffer' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.LimiteScaricoPufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LimiteScaricoPannelloSolare() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.LimiteScaricoPannelloSolareColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LimiteScaricoPannelloSolare' nella tabella 'TabCaldaia' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.LimiteScaricoPannelloSolareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixTipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTipo' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixFunz() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixFunzColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixFunz' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixFunzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixTempComfort() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempComfortColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempComfort' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempComfortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixTempRidotto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempRidottoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempRidotto' nella tabella 'TabCaldaia' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempRidottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixCurva() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixCurvaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixCurva' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixCurvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixProgOrario() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixProgOrarioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixProgOrario' nella tabella 'TabCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixProgOrarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixTempSetPointMax() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMaxColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempSetPointMax' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixTempSetPointMin() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempSetPointMin' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixIngrSonda() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixIngrSondaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixIngrSonda' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixIngrSondaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixPeriodoCampionam() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixPeriodoCampionamColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixPeriodoCampionam' nella tabella 'TabCaldaia' è "& _
                        "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixPeriodoCampionamColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixPIDProp() As Single
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixPIDPropColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixPIDProp' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixPIDPropColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixPIDInt() As Single
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixPIDIntColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixPIDInt' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixPIDIntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixPIDDer() As Single
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixPIDDerColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixPIDDer' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixPIDDerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixTempoAperturaMinMax() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempoAperturaMinMaxColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempoAperturaMinMax' nella tabella 'TabCaldaia' "& _
                        "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempoAperturaMinMaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValvolaMixTempoImpulsoMin() As Single
            Get
                Try
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixTempoImpulsoMinColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixTempoImpulsoMin' nella tabella 'TabCaldaia' è DBN"& _
                        "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixTempoImpulsoMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValvolaMixDifferenzialeCM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ValvolaMixDifferenzialeCMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValvolaMixDifferenzialeCM' nella tabella 'TabCaldaia' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ValvolaMixDifferenzialeCMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpostazProgrOraria() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.ImpostazProgrOrariaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpostazProgrOraria' nella tabella 'TabCaldaia' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.ImpostazProgrOrariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioInverno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DataInizioInvernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioInverno' nella tabella 'TabCaldaia' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DataInizioInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineInverno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DataFineInvernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineInverno' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DataFineInvernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInizioEstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DataInizioEstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioEstate' nella tabella 'TabCaldaia' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DataInizioEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataFineEstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.DataFineEstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineEstate' nella tabella 'TabCaldaia' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.DataFineEstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RitardoOffSuccessivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.RitardoOffSuccessivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RitardoOffSuccessivo' nella tabella 'TabCaldaia' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.RitardoOffSuccessivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempoAggiustamentoCollettore() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTabCaldaia.TempoAggiustamentoCollettoreColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoAggiustamentoCollettore' nella tabella 'TabCaldaia'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabCaldaia.TempoAggiustamentoCollettoreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
