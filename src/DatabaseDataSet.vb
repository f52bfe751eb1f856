' Extends the typed dataset's table with a ColumnChanging handler, raised before each proposed
' column value is stored, that picks out one column by name.
Partial Class DatabaseDataSet
    Partial Class TabUsciteGestioneImpiantoDataTable


        Private Sub TabUsciteGestioneImpiantoDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' The match compares column names as strings, not column objects.
            If (e.Column.ColumnName = Me.C_ValvMix_Freddo_CurvaClimaticaColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
