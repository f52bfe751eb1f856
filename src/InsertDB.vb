''' <summary>
''' Writes the default database rows of a unit that has just been found on the bus or added by
''' hand: the row of its own table (with its outputs, for plant management) or the register rows
''' of a Modbus unit. The rows are saved at once through Form1's adapters; callers refill the
''' tables they show afterwards.
''' </summary>
Module InsertDB

    ''' <summary>
    ''' Sets every column of a new row to 0, or to "" for text, so that the typed properties the
    ''' forms read from the database never meet a null. The callers then set the keys.
    ''' </summary>
    Private Sub SetDefaults(ByVal Row As DataRow)
        For Each C As DataColumn In Row.Table.Columns
            If C.DataType Is GetType(String) Then Row(C) = "" Else Row(C) = 0
        Next
    End Sub

    Public Sub InsertDB_NewCaldaia(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal Locazione As String)
        Dim DT As New DatabaseDataSet.TabCaldaiaDataTable
        Dim R As DatabaseDataSet.TabCaldaiaRow = DT.NewTabCaldaiaRow
        SetDefaults(R)
        R.IDMaster = IDMaster
        R.IndSlave1 = IndSlave1
        R.IndSlave2 = IndSlave2
        R.Matricola = Matricola
        R.Locazione = Locazione
        DT.AddTabCaldaiaRow(R)
        Form1.TabCaldaiaTableAdapter.Update(DT)
    End Sub

    ''' <summary>
    ''' Adds the plant management row and one TabUsciteGestioneImpianto row for each of its
    ''' outputs, the ones the forms load with GetDataOut.
    ''' </summary>
    Public Sub InsertDB_NewGestioneImpianto(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal Locazione As String)
        Dim DT As New DatabaseDataSet.TabGestioneImpiantoDataTable
        Dim R As DatabaseDataSet.TabGestioneImpiantoRow = DT.NewTabGestioneImpiantoRow
        SetDefaults(R)
        R.IDMaster = IDMaster
        R.IndSlave1 = IndSlave1
        R.IndSlave2 = IndSlave2
        R.Matricola = Matricola
        R.Locazione = Locazione
        DT.AddTabGestioneImpiantoRow(R)
        Form1.TabGestioneImpiantoTableAdapter.Update(DT)

        Dim DTU As New DatabaseDataSet.TabUsciteGestioneImpiantoDataTable
        For Each Uscita As String In New String() {"P1", "P2", "PM", "V1", "V2", "0_10V", "4_20mA"}
            Dim RU As DatabaseDataSet.TabUsciteGestioneImpiantoRow = DTU.NewTabUsciteGestioneImpiantoRow
            SetDefaults(RU)
            RU.IDMaster = IDMaster
            RU.IndSlave1 = IndSlave1
            RU.IndSlave2 = IndSlave2
            RU.Out = Uscita
            DTU.AddTabUsciteGestioneImpiantoRow(RU)
        Next
        Form1.TabUsciteGestioneImpiantoTableAdapter.Update(DTU)
    End Sub

    Public Sub InsertDB_NewVapore(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal Locazione As String)
        Dim DT As New DatabaseDataSet.TabVaporeDataTable
        Dim R As DatabaseDataSet.TabVaporeRow = DT.NewTabVaporeRow
        SetDefaults(R)
        R.IDMaster = IDMaster
        R.IndSlave1 = IndSlave1
        R.IndSlave2 = IndSlave2
        R.Matricola = Matricola
        R.Locazione = Locazione
        DT.AddTabVaporeRow(R)
        Form1.TabVaporeTableAdapter.Update(DT)
    End Sub

    Public Sub InsertDB_NewVaporeGestioneImpianto(ByVal IDMaster As String, ByVal IndSlave1 As Short, ByVal IndSlave2 As Short, ByVal Matricola As String, ByVal Locazione As String)
        Dim DT As New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
        Dim R As DatabaseDataSet.TabVaporeGestioneImpiantoRow = DT.NewTabVaporeGestioneImpiantoRow
        SetDefaults(R)
        R.IDMaster = IDMaster
        R.IndSlave1 = IndSlave1
        R.IndSlave2 = IndSlave2
        R.Matricola = Matricola
        R.Locazione = Locazione
        DT.AddTabVaporeGestioneImpiantoRow(R)
        Form1.TabVaporeGestioneImpiantoTableAdapter.Update(DT)
    End Sub

    ''' <summary>
    ''' Adds the TabSlaveBririzo row of a level-1 slave (Tipo 1, 2 or 5) under the installation's
    ''' IDMaster.
    ''' </summary>
    Public Sub InsertDB_NewSlaveBririzo(ByVal IndSlave1 As Short, ByVal Matricola As String, ByVal Tipo As Short, ByVal SMS As String, ByVal NumSerieCont As Long, ByVal Locazione As String, ByVal Inquilino As String)
        Dim DT As New DatabaseDataSet.TabSlaveBririzoDataTable
        Dim R As DatabaseDataSet.TabSlaveBririzoRow = DT.NewTabSlaveBririzoRow
        SetDefaults(R)
        R.IDMaster = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        R.IndSlave1 = IndSlave1
        R.Matricola = Matricola
        R.Tipo = Tipo
        R.SMS = SMS
        R.NumSerieCont = NumSerieCont
        R.Locazione = Locazione
        R.Inquilino = Inquilino
        DT.AddTabSlaveBririzoRow(R)
        Form1.TabSlaveBririzoTableAdapter.Update(DT)
    End Sub

    ''' <summary>
    ''' Adds the 270 register rows of a Modbus unit (Tipo 6 or 7) as FrmModbus' template and
    ''' upgrade build them: blocks 1, 2, 6 and 7 with twenty parameters, blocks 11 and 12 with
    ''' fifty and the others with ten, with the template's formats.
    ''' </summary>
    Public Sub InsertDB_NewSlaveModbus(ByVal IndSlave As Byte, ByVal Matricola As String, ByVal Tipo As Byte)
        Dim DT As New DatabaseDataSet.TabModbusDataTable
        Dim IDMaster As String = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        For I As Byte = 1 To 20
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 1, I, "", "", "", "", "", 1, 0, 0.01, 2, False)
        Next
        For I As Byte = 1 To 20
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 2, I, "", "", "", "", "", 1, 0, 0.1, 1, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 3, I, "", "", "", "", "", 1, 0, 1, 0, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 4, I, "", "", "", "", "", 1, 0, 1, 1, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 5, I, "", "", "", "", "", 1, 0, 1, 2, False)
        Next
        For I As Byte = 1 To 20
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 6, I, "", "", "", "", "", 2, 0, 0.01, 2, False)
        Next
        For I As Byte = 1 To 20
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 7, I, "", "", "", "", "", 2, 0, 0.1, 1, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 8, I, "", "", "", "", "", 2, 0, 1, 0, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 9, I, "", "", "", "", "", 2, 0, 1, 1, False)
        Next
        For I As Byte = 1 To 10
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 10, I, "", "", "", "", "", 2, 0, 1, 2, False)
        Next
        For I As Byte = 1 To 50
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 11, I, "", "", "", "", "", 0, 0, 0, 0, False)
        Next
        For I As Byte = 1 To 50
            DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, 12, I, "", "", "", "", "", 0, 1, 0, 0, False)
        Next
        For B As Byte = 13 To 15
            For I As Byte = 1 To 10
                DT.AddTabModbusRow(IDMaster, IndSlave, Matricola, Tipo, B, I, "", "", "", "", "", 3, 0, 1, B - 13, False)
            Next
        Next
        Form1.TabModbusTableAdapter.Update(DT)
    End Sub

End Module
