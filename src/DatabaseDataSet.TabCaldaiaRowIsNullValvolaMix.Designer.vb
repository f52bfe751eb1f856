Partial Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabCaldaiaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore0VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Valore0VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore0VNull()
            Me(Me.tableTabCaldaia.Valore0VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValore10VNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Valore10VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValore10VNull()
            Me(Me.tableTabCaldaia.Valore10VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaMaxSetPointNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaMaxSetPointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaMaxSetPointNull()
            Me(Me.tableTabCaldaia.TemperaturaMaxSetPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaMinSetPointNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaMinSetPointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaMinSetPointNull()
            Me(Me.tableTabCaldaia.TemperaturaMinSetPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaMaxCaldaiaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaMaxCaldaiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaMaxCaldaiaNull()
            Me(Me.tableTabCaldaia.TemperaturaMaxCaldaiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaAntigeloNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaAntigeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaAntigeloNull()
            Me(Me.tableTabCaldaia.TemperaturaAntigeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaMinPompaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaMinPompaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaMinPompaNull()
            Me(Me.tableTabCaldaia.TemperaturaMinPompaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCircolazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PostCircolazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCircolazioneNull()
            Me(Me.tableTabCaldaia.PostCircolazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaAmbComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaAmbComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaAmbComfortNull()
            Me(Me.tableTabCaldaia.TemperaturaAmbComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaAmbRidottaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaAmbRidottaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaAmbRidottaNull()
            Me(Me.tableTabCaldaia.TemperaturaAmbRidottaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRichiestaSanitarioNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.RichiestaSanitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRichiestaSanitarioNull()
            Me(Me.tableTabCaldaia.RichiestaSanitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSensoreBollitoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.SensoreBollitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSensoreBollitoreNull()
            Me(Me.tableTabCaldaia.SensoreBollitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetPointBollitoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.SetPointBollitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetPointBollitoreNull()
            Me(Me.tableTabCaldaia.SetPointBollitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperaturaMandSanitNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TemperaturaMandSanitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperaturaMandSanitNull()
            Me(Me.tableTabCaldaia.TemperaturaMandSanitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgOrarioBollitoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ProgOrarioBollitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgOrarioBollitoreNull()
            Me(Me.tableTabCaldaia.ProgOrarioBollitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecedenzaSanitarioNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.PrecedenzaSanitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecedenzaSanitarioNull()
            Me(Me.tableTabCaldaia.PrecedenzaSanitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmaltimentoInerziaBollitoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.SmaltimentoInerziaBollitoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmaltimentoInerziaBollitoreNull()
            Me(Me.tableTabCaldaia.SmaltimentoInerziaBollitoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntilegionellaGiornoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntilegionellaGiornoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntilegionellaGiornoNull()
            Me(Me.tableTabCaldaia.AntilegionellaGiornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntilegionellaTemperaturaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntilegionellaTemperaturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntilegionellaTemperaturaNull()
            Me(Me.tableTabCaldaia.AntilegionellaTemperaturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntilegionellaOraNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntilegionellaOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntilegionellaOraNull()
            Me(Me.tableTabCaldaia.AntilegionellaOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntilegionellaDurataNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntilegionellaDurataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntilegionellaDurataNull()
            Me(Me.tableTabCaldaia.AntilegionellaDurataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfigOutR1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ConfigOutR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfigOutR1Null()
            Me(Me.tableTabCaldaia.ConfigOutR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfigImpiantoR1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ConfigImpiantoR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfigImpiantoR1Null()
            Me(Me.tableTabCaldaia.ConfigImpiantoR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntibloccaggioPompaR1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntibloccaggioPompaR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntibloccaggioPompaR1Null()
            Me(Me.tableTabCaldaia.AntibloccaggioPompaR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfigOutR2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ConfigOutR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfigOutR2Null()
            Me(Me.tableTabCaldaia.ConfigOutR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfigImpiantoR2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ConfigImpiantoR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfigImpiantoR2Null()
            Me(Me.tableTabCaldaia.ConfigImpiantoR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntibloccaggioPompaR2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.AntibloccaggioPompaR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntibloccaggioPompaR2Null()
            Me(Me.tableTabCaldaia.AntibloccaggioPompaR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenzialePompaSolareNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DifferenzialePompaSolareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenzialePompaSolareNull()
            Me(Me.tableTabCaldaia.DifferenzialePompaSolareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimiteScaricoPufferNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.LimiteScaricoPufferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimiteScaricoPufferNull()
            Me(Me.tableTabCaldaia.LimiteScaricoPufferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimiteScaricoPannelloSolareNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.LimiteScaricoPannelloSolareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimiteScaricoPannelloSolareNull()
            Me(Me.tableTabCaldaia.LimiteScaricoPannelloSolareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTipoNull()
            Me(Me.tableTabCaldaia.ValvolaMixTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixFunzNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixFunzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixFunzNull()
            Me(Me.tableTabCaldaia.ValvolaMixFunzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempComfortNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempComfortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempComfortNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempComfortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempRidottoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempRidottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempRidottoNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempRidottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixCurvaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixCurvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixCurvaNull()
            Me(Me.tableTabCaldaia.ValvolaMixCurvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixProgOrarioNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixProgOrarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixProgOrarioNull()
            Me(Me.tableTabCaldaia.ValvolaMixProgOrarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempSetPointMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempSetPointMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempSetPointMaxNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempSetPointMinNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempSetPointMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempSetPointMinNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempSetPointMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixIngrSondaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixIngrSondaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixIngrSondaNull()
            Me(Me.tableTabCaldaia.ValvolaMixIngrSondaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixPeriodoCampionamNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixPeriodoCampionamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixPeriodoCampionamNull()
            Me(Me.tableTabCaldaia.ValvolaMixPeriodoCampionamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixPIDPropNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixPIDPropColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixPIDPropNull()
            Me(Me.tableTabCaldaia.ValvolaMixPIDPropColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixPIDIntNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixPIDIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixPIDIntNull()
            Me(Me.tableTabCaldaia.ValvolaMixPIDIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixPIDDerNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixPIDDerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixPIDDerNull()
            Me(Me.tableTabCaldaia.ValvolaMixPIDDerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempoAperturaMinMaxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempoAperturaMinMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempoAperturaMinMaxNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempoAperturaMinMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixTempoImpulsoMinNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixTempoImpulsoMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixTempoImpulsoMinNull()
            Me(Me.tableTabCaldaia.ValvolaMixTempoImpulsoMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValvolaMixDifferenzialeCMNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ValvolaMixDifferenzialeCMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValvolaMixDifferenzialeCMNull()
            Me(Me.tableTabCaldaia.ValvolaMixDifferenzialeCMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpostazProgrOrariaNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.ImpostazProgrOrariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpostazProgrOrariaNull()
            Me(Me.tableTabCaldaia.ImpostazProgrOrariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DataInizioInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioInvernoNull()
            Me(Me.tableTabCaldaia.DataInizioInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineInvernoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DataFineInvernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineInvernoNull()
            Me(Me.tableTabCaldaia.DataFineInvernoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInizioEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DataInizioEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInizioEstateNull()
            Me(Me.tableTabCaldaia.DataInizioEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataFineEstateNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.DataFineEstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataFineEstateNull()
            Me(Me.tableTabCaldaia.DataFineEstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRitardoOffSuccessivoNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.RitardoOffSuccessivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRitardoOffSuccessivoNull()
            Me(Me.tableTabCaldaia.RitardoOffSuccessivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoAggiustamentoCollettoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoAggiustamentoCollettoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoAggiustamentoCollettoreNull()
            Me(Me.tableTabCaldaia.TempoAggiustamentoCollettoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoeffAggiustamentoCollettoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.CoeffAggiustamentoCollettoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoeffAggiustamentoCollettoreNull()
            Me(Me.tableTabCaldaia.CoeffAggiustamentoCollettoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInizAggiustamentoCollettoreNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.InizAggiustamentoCollettoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInizAggiustamentoCollettoreNull()
            Me(Me.tableTabCaldaia.InizAggiustamentoCollettoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetNTCNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.OffsetNTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetNTCNull()
            Me(Me.tableTabCaldaia.OffsetNTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT1Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.OffsetPT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT1Null()
            Me(Me.tableTabCaldaia.OffsetPT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT2Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.OffsetPT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT2Null()
            Me(Me.tableTabCaldaia.OffsetPT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetPT3Null() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.OffsetPT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetPT3Null()
            Me(Me.tableTabCaldaia.OffsetPT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoIncCaricoBaseNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoIncCaricoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoIncCaricoBaseNull()
            Me(Me.tableTabCaldaia.TempoIncCaricoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempoDecCaricoBaseNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.TempoDecCaricoBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempoDecCaricoBaseNull()
            Me(Me.tableTabCaldaia.TempoDecCaricoBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_minNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_NTC_minColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_minNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_NTC_minColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_NTC_maxNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_NTC_maxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoglia_Alm_NTC_maxNull()
            Me(Me.tableTabCaldaia.Soglia_Alm_NTC_maxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoglia_Alm_PT1_minNull() As Boolean
            Return Me.IsNull(Me.tableTabCaldaia.Soglia_Alm_PT1_minColumn)
        End Function
        
    End Class
    
End Class
