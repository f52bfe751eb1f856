' Holds process-wide state as public module members that other code reads and writes directly:
' configuration structures, firmware revision strings, folder paths, flags and lookup tables.
' SetTabFirmware and SetFolder fill the revision strings, the firmware/IC pair list and the folder
' paths, so they must run before anything reads those members. FormatNow and IsDateIT switch the
' current thread's culture to it-IT for one operation and then put back the culture they found.
' Because of this, day-first dates are read the same way whatever the user's regional settings
' are.
Option Strict On
Option Explicit On
Imports System.Globalization
Module VarGlobal
    ''' <summary>
    ''' Zone fields for KZ1 and KZ2 mirror each other one for one (manual, comfort and reduced
    ''' temperatures with _Inv and _Est variants, plus a probe offset). A change to one zone's
    ''' layout usually needs the same change in the other.
    ''' </summary>
    Public Structure TipoCfgKronos
        Public K_TempAntigelo As String
        Public K_LimiteComfort_Inv As Decimal
        Public K_LimiteComfort_Est As Decimal
        Public K_LimiteRidotto_Inv As Decimal
        Public K_LimiteRidotto_Est As Decimal
        Public K_LimiteManuale_Inv As Decimal
        Public K_LimiteManuale_Est As Decimal
        Public K_LimiteAntigelo As Decimal
        Public KZ1_TempManuale As Decimal
        Public KZ1_TempComfort_Inv As Decimal
        Public KZ1_TempComfort_Est As Decimal
        Public KZ1_TempRidotto_Inv As Decimal
        Public KZ1_TempRidotto_Est As Decimal
        Public KZ1_OffsetSonda As Decimal
        Public KZ2_TempManuale As Decimal
        Public KZ2_TempComfort_Inv As Decimal
        Public KZ2_TempComfort_Est As Decimal
        Public KZ2_TempRidotto_Inv As Decimal
        Public KZ2_TempRidotto_Est As Decimal
        Public KZ2_OffsetSonda As Decimal
        Public KZ1_Impostazioni As Byte
        Public KZ2_Impostazioni As Byte
        Public K_AbilGen As Byte
    End Structure

    Public AutoSdf As Boolean
    Public Const RevDB As Integer = 53
    Public Const DisableXML As Boolean = True
    Public Const NewDGVload As Boolean = False

#Region "eKronos"
    ''' <summary>
    ''' Tipo_eKronos is a structure, so each Tab_eKronos.Add stores a copy of TeK. Reassigning TeK's
    ''' fields afterwards leaves entries already in the list unchanged, which is why SetTabFirmware
    ''' can reuse this one variable.
    ''' </summary>
    Public TeK As Tipo_eKronos
    Public Tab_eKronos As New List(Of Tipo_eKronos)
    Public Structure Tipo_eKronos
        Public FW As String
        Public IC As String
    End Structure
#End Region

    Public TestN As Byte = 0

#Region "VERSIONI FIRMWARE"
    Public REVFW_534 As String
    Public REVFW_701 As String
    Public REVFW_544 As String
    Public REVFW_545 As String
    Public REVFW_546 As String
    Public REVFW_598 As String
    Public REVFW_600 As String
    Public REVFW_610 As String
    Public REVFW_623 As String
    Public REVFW_766 As String
    Public REVFW_769 As String
    ''' <summary>
    ''' Assigns the fixed revision strings and appends FW/IC pairs to Tab_eKronos in ascending FW
    ''' order, with several consecutive FW entries sharing one IC string. The list is not cleared
    ''' first, so a second call appends every pair again and lookups would then see duplicates.
    ''' </summary>
    Public Sub SetTabFirmware()
        REVFW_534 = "FW0534AB_00B32"
        REVFW_544 = "FW0544AA_02B31"
        REVFW_545 = "FW0545AA_01B15"
        REVFW_546 = "FW0546AA_02B40"
        REVFW_598 = "FW0598AB_00B63"
        REVFW_600 = "FW0600AB_00B28"
        REVFW_610 = "FW0610AA_00B08"
        REVFW_623 = "FW0623AA_00B19"
        REVFW_701 = "FW0701AA_00B27"
        REVFW_766 = "FW0766AA_00B28"
        REVFW_769 = "FW0769AA_00B07"

        TeK.FW = "FW0623AA_00B02"
        TeK.IC = "IC0623AA_00B02"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B03"
        TeK.IC = "IC0623AA_00B02"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B04"
        TeK.IC = "IC0623AA_00B02"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B05"
        TeK.IC = "IC0623AA_00B02"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B07"
        TeK.IC = "IC0623AA_00B07"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B08"
        TeK.IC = "IC0623AA_00B07"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B09"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B10"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B14"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B15"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B16"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B17"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B18"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
        TeK.FW = "FW0623AA_00B19"
        TeK.IC = "IC0623AA_00B09"
        Tab_eKronos.Add(TeK)
    End Sub
#End Region

    Public SerialHD As String
    Public CosmobileUnlocked As Boolean
    Public TrollUnlocked As Boolean
    Public KeyCosmobile As String
    Public VerifyKeyCosmobile As String

#Region "Data e cartelle"
    Public Const DataInf As String = "31/12/2999"
    Public FileDB As String
    Public FileDBn As String
    Public DirApp As String
    Public DirLNG As String
    Public DirFirmware As String
    Public DirLicense As String
    Public DirManual As String
    Public DirXls As String
    Public DirDocuments As String
    Public DirDB As String
    Public DirRegistrations As String
    Public DirConsumption As String
    Public DirSettings As String
    Public LogMonitor As String
    Public DirXml As String
    Public DirDataIDTable As String
    Public DirUser As String
    Public DirAllUsers As String
    Public DirTemp As String

    ''' <summary>
    ''' Application folders are built under the executable's folder, and data folders under
    ''' "&lt;Documents&gt;\&lt;application title&gt;". For example, DirDB becomes
    ''' "&lt;Documents&gt;\&lt;Title&gt;\DB Files". Paths are joined by string concatenation with a
    ''' backslash.
    ''' </summary>
    Public Sub SetFolder()
        DirApp = My.Application.Info.DirectoryPath
        DirLNG = DirApp & "\Languages"
        DirFirmware = DirApp & "\Firmware"
        DirLicense = DirApp & "\License"
        DirManual = DirApp & "\Manual"
        DirXls = DirApp & "\xls"

        DirDocuments = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        ' Falls back to the shared documents folder when the per-user lookup returns an empty
        ' string, so the data folders below still get a root.
        If DirDocuments = "" Then
            DirDocuments = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.CommonDocuments, True)
        End If

        DirDocuments = DirDocuments & "\" & My.Application.Info.Title
        DirDB = DirDocuments & "\DB Files"
        DirRegistrations = DirDocuments & "\Xls Files"
        DirConsumption = DirDocuments & "\Consumption Files"
        DirSettings = DirDocuments & "\Setting Files"
        LogMonitor = DirDocuments & "\Log Monitor"
        DirXml = DirDocuments & "\XML"
        DirDataIDTable = DirDocuments & "\DataID Table"
        DirUser = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.LocalApplicationData, False)
        DirAllUsers = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.CommonApplicationData, True)
        DirTemp = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Temp, True)
    End Sub


    ''' <summary>
    ''' Tipo goes to VB's Format, so it is a date format string such as "dd/MM/yyyy HH:mm". With
    ''' sDay=5, sMonth=3, sYear=2024, sHour=14, the text "5/3/2024 14:0" is parsed under it-IT as 5
    ''' March 2024 at 14:00.
    ''' </summary>
    Public Function FormatNow(ByVal Tipo As String, Optional ByVal sDay As Integer = 0, Optional ByVal sMonth As Integer = 0, Optional ByVal sYear As Integer = -1, Optional ByVal sHour As Integer = -1, Optional ByVal sMinute As Integer = -1) As String
        ' The culture is saved as its IETF tag and rebuilt from that tag on both the catch path
        ' and the normal exit.
        Dim cult As String = Threading.Thread.CurrentThread.CurrentCulture.IetfLanguageTag
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Dim now As Date
        ' If the day or month is 0 or the year is negative, the current moment is used instead, so
        ' a partly supplied date is ignored rather than rejected.
        If sDay = 0 Or sMonth = 0 Or sYear < 0 Then
            now = Date.Now
        Else
            ' An impossible date such as 31/2/2024 fails to parse and gives an empty string. A
            ' given sHour with the default sMinute is read as minute 0.
            Try
                If sHour < 0 Then
                    now = System.DateTime.Parse(sDay.ToString & "/" & sMonth.ToString & "/" & sYear.ToString)
                Else
                    now = System.DateTime.Parse(sDay.ToString & "/" & sMonth.ToString & "/" & sYear.ToString & " " & sHour.ToString & ":" & Math.Max(sMinute, 0).ToString)
                End If
            Catch
                Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(cult)
                Return ""
            End Try
        End If

        ' Formatting happens while it-IT is still the current culture, so month and day names and
        ' separators come out in Italian form.
        FormatNow = Format(now, Tipo)
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(cult)
    End Function

    ''' <summary>
    ''' IsDate runs under it-IT, so "13/01/2024" is accepted and "01/13/2024" is not, whatever the
    ''' machine's locale is.
    ''' </summary>
    Public Function IsDateIT(ByVal ckDate As String) As Boolean
        Dim cult As String = Threading.Thread.CurrentThread.CurrentCulture.IetfLanguageTag
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")

        IsDateIT = IsDate(ckDate)
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(cult)
    End Function

    'Var per Translate
    Public isITALY As Boolean
    Public FirstAccess As Boolean

    ''' <summary>
    ''' Starts at DataInf (31/12/2999), a date far in the future, and keeps that value until other
    ''' code assigns a different one.
    ''' </summary>
    Public DataScadTroll As String = DataInf

    Public Structure TipoOperatore
        Dim Nome As String
        Dim APN As String
        Dim UserName As String
        Dim Password As String
    End Structure

    Public TypeMaster As String
    Public MATRICOLA_MASTER As String
    ''' <summary>
    ''' Seven Chr(0) characters, so its Length is 7 and it differs from an empty string.
    ''' </summary>
    Public MATRICOLA_NULL As String = Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(0) & Chr(0)
#End Region

#Region "Var Globali USB"
    Public NoClose As Boolean
    Public TrollOpen As Boolean
    Public TURBO As Boolean
    Public Tx_Fw_InProgress As Boolean
    Public CONN_DIR As Boolean

    Public DB_Exist As Boolean
    Public DCD As Boolean

    Public CaldaiaLiv1 As Byte
    Public CaldaiaLiv2 As Byte
    Public IndV_L1 As Short
    Public IndV_L2 As Short
    Public RefreshConfCaldaia As Boolean

    ''' <summary>
    ''' Day/month strings with no year, in the same day-first order that FormatNow and IsDateIT use.
    ''' They fall on the 21st of June, September, December and March.
    ''' </summary>
    Public Const DATA_IE As String = "21/06"
    Public Const DATA_FE As String = "21/09"
    Public Const DATA_II As String = "21/12"
    Public Const DATA_FI As String = "21/03"
#End Region


#Region "Temp"
    Public LevelFake As Boolean
    Public FwMaster As String
    Public IDetermTemp As String
#End Region


#Region "Programmi Orari"
    ''' <summary>
    ''' VB array bounds are upper bounds, so this allocates 252 bytes at indices 0 through 251.
    ''' </summary>
    Public ProgrammiOrari(251) As Byte
#End Region

#Region "Connessione"
    Public Const DefaultURL As String = "www.heating-service.example"
    Public Const DefaultNumPort As String = "10051"
#End Region

    Public offline As Boolean

    Public STOP_FW As Boolean

#Region "Data Id Table"
    ''' <summary>
    ''' Elements are structures holding array fields. Copying an element out of the list copies the
    ''' array references, so changing an item of VariantiId through the copy also changes the list
    ''' entry, while reassigning a scalar field does not.
    ''' </summary>
    Public DataIDTable As New List(Of TipoDataIDTable)
    Public Structure TipoDataIDTable
        Dim TipoScheda As Byte
        Dim Blocco As Byte
        Dim Parametro As Byte
        Dim Formato As Byte
        Dim Dimensione As Byte
        Dim Visibile As Boolean
        Dim VisLivello As Integer
        Dim Sololettura As Boolean
        Dim Allarme As Boolean
        Dim BlocPar As String
        Dim Moltiplicatore As String
        Dim Offset As String
        Dim Risoluzione As String
        Dim Min As String
        Dim Max As String
        Dim ErrMin As String
        Dim ErrMax As String
        Dim Descrizione As String
        Dim UnitaMisura As String
        ''' <summary>
        ''' Both arrays stay Nothing until something assigns them, so code reading them must handle
        ''' a missing array.
        ''' </summary>
        Dim VariantiId() As String
        Dim VariantiTxt() As String
    End Structure
#End Region


    Public M701 As Boolean
    Public Structure TipoSlaveLiv2
        Dim Matricola As String
        Dim Ind As Byte
        Dim Tipo As Byte
    End Structure
    Public Structure TipoKeySlave
        Dim Data As DateTime
        Dim IndSlave As Byte
    End Structure

    Public WiFi2 As Boolean

    Public NumDataIDT As Integer
    ''' <summary>
    ''' Declared without bounds and left Nothing until a ReDim. Nothing in this module ties their
    ''' length to NumDataIDT.
    ''' </summary>
    Public DIDT_Idx() As String
    Public DIDT_pos() As Integer
End Module
