' Reformats date and time strings for display and copies readings from a master row and a slave
' row into a target consumption row, turning decimal readings into scaled integers or strings.
' Each field copy sits in its own Try with an empty Catch. A failing read or conversion therefore
' leaves only that target field unchanged, and the remaining fields are still copied.
Option Explicit On
Option Strict On
Module Drarador
    ''' <summary>
    ''' Parses the text as a Date using the current culture and rewrites it as two-digit hours and
    ''' minutes separated by " : ", so "9:05" gives "09 : 05". Because the parameter is ByRef, the
    ''' caller's variable is replaced too. Empty or unparsable text comes back unchanged.
    ''' </summary>
    Private Function FormatOra(ByRef Ora As String) As String
        If Ora <> "" Then
            Try
                Dim x As Date = CType(Ora, Date)
                Ora = Format(x, "HH : mm")
            Catch
            End Try
        End If
        Return (Ora)
    End Function
    ''' <summary>
    ''' Same pattern as FormatOra, producing a two-digit day, month and year.
    ''' </summary>
    Private Function FormatData(ByRef Data As String) As String
        If Data <> "" Then
            Try
                Dim x As Date = CType(Data, Date)
                Data = Format(x, "dd/MM/yy")
            Catch
            End Try
        End If
        Return (Data)
    End Function
    Public Function FullXmlCreate() As Boolean


        Return (True)
    End Function
    Public Sub UpdateXML(ByVal TipoDati As Object, Optional ByVal Par1 As Object = Nothing, Optional ByVal Par2 As Object = Nothing, Optional ByVal Par3 As Object = Nothing)


    End Sub
    Private Sub CheckConsM(ByRef RowConsDrarador As DataSetDrarador.TabConsumiRow, ByRef RowConsMasterJalnelor As DatabaseDataSet.TabConsumiMasterRow)
        Try
            RowConsDrarador.In1 = RowConsMasterJalnelor.In1
        Catch
        End Try
        Try
            RowConsDrarador.In2 = RowConsMasterJalnelor.In2
        Catch
        End Try
        Try
            RowConsDrarador.In3 = RowConsMasterJalnelor.In3
        Catch
        End Try
        Try
            RowConsDrarador.In4 = RowConsMasterJalnelor.In4
        Catch
        End Try
        Try
            ' Temperatures are carried as tenths, so 21.5 is stored as "215".
            RowConsDrarador.TempEst = CStr(CSng(RowConsMasterJalnelor.TempEst * 10))
        Catch
        End Try
    End Sub
    Private Sub CheckConsS(ByRef RowConsDrarador As DataSetDrarador.TabConsumiRow, ByRef RowConsSlaveJalnelor As DatabaseDataSet.TabConsumiSlaveRow)
        Try
            RowConsDrarador.NumSerieContatore2 = CLng(RowConsSlaveJalnelor.NumSerieCont2)
        Catch
        End Try
        Try
            RowConsDrarador.TempEffettiva = CInt(CSng(RowConsSlaveJalnelor.TempRiscEff * 10))
        Catch
        End Try
        Try
            RowConsDrarador.TempAmbEff = CStr(CSng(RowConsSlaveJalnelor.TempAmbEff * 10))
        Catch
        End Try
        Try
            RowConsDrarador.TempEst = CStr(CSng(RowConsSlaveJalnelor.TempEst * 10))
        Catch
        End Try
        Try
            RowConsDrarador.AperturaMisc = CStr(RowConsSlaveJalnelor.AperturaMix)
        Catch
        End Try
        Try
            RowConsDrarador.TempMandata = CInt(CSng(RowConsSlaveJalnelor.TempMandata * 10))
        Catch
        End Try
        Try
            RowConsDrarador.TempRitorno = CInt(CSng(RowConsSlaveJalnelor.TempRitorno * 10))
        Catch
        End Try
        Try
            ' Instantaneous flow is kept in thousandths, so 1.25 becomes 1250.
            RowConsDrarador.Portata = CLng(RowConsSlaveJalnelor.PortataIst * 1000)
        Catch
        End Try

    End Sub
    Private Function StringNow() As String
        Dim myRetString As String = "_" & FormatNow("yyMMddHHmmss", 0, 0, -1, -1, -1)
        Return (myRetString)
    End Function

End Module
