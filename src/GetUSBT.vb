Imports Microsoft.Win32

Module GetUSBT

    ''' <summary>
    ''' Получает номер виртуального USB-ного порта
    ''' </summary>
    ''' <param name="device">Тип устройства (TROLL или ICI)</param>
    ''' <returns>Имя первого найденного порта либо пустая строка</returns>
    Function GetUSB(device As String) As String
        ' The device name picks the serial driver service; any other name leaves the driver unset.
        Dim Drivers As String() = New String(0) {}
        ' The single empty vendor ID turns off vendor filtering in GetUSBd.
        Dim Vids As String() = New String() {""}

        Select Case device
            Case "TROLL"
                Drivers(0) = "FTSER2K"
            Case "ICI"
                Drivers(0) = "silabser"
        End Select

        ' Собираем все доступные порты
        Dim Ll As New List(Of String)
        For k As Byte = 0 To Drivers.Length - 1
            If k + 1 > Vids.Length Then
                Ll.AddRange(GetUSBd(Drivers(k), "").ToArray)
            Else
                Ll.AddRange(GetUSBd(Drivers(k), Vids(k)).ToArray)
            End If
            ' The search stops at the first driver that yields ports, and only the first port is
            ' returned.
            If Ll.Count > 0 Then Exit For
        Next
        If Ll.Count = 0 Then Return "" ' портов нет

        Dim pn As String = Ll(0) ' первый найденный

        Return pn
    End Function

    ''' <summary>
    ''' Возвращает список номеров портов по V/PID
    ''' </summary>
    ''' <returns>Возвращает список номеров портов по V/PID (их может быть несколько)</returns>
    ''' <remarks>В текущей версии идентифицирует производителя через его Driver</remarks>
    Function GetUSBs(device As String) As String()
        Dim Drivers As String() = New String(0) {}
        Dim Vids As String() = New String() {""}

        Select Case device
            Case "TROLL"
                Drivers(0) = "FTSER2K"
            Case "ICI"
                Drivers(0) = "silabser"
        End Select

        Dim Ll As New List(Of String)
        ' Unlike GetUSB, every driver is queried and all ports are returned.
        For k As Byte = 0 To Drivers.Length - 1
            If k + 1 > Vids.Length Then
                Ll.AddRange(GetUSBd(Drivers(k), "").ToArray)
            Else
                Ll.AddRange(GetUSBd(Drivers(k), Vids(k)).ToArray)
            End If
        Next

        Return Ll.ToArray
    End Function

    ''' <summary>
    ''' Функция обращается в реестр и получает номер USB порта в соответствии с V/PID переданным
    ''' </summary>
    ''' <param name="Driver">Драйвер USB-порта</param>
    ''' <returns>LifeList - лист с номерами USB-портов</returns>
    ''' <remarks>HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\FTSER2K\Enum</remarks>
    Private Function GetUSBd(Driver As String, Optional Vid As String = "") As List(Of String)
        Dim Usb As Byte = 0
        Dim LifeList As New List(Of String)  ' Лист с номерами USB-портов
        Dim Verh As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\" & Driver & "\Enum" ' cтаршие ветки для поиска
        Dim Value1, Value2 As String
        ' Обращаемся в реестр чтобы забрать значения

        Try
            ' Registry.GetValue returns Nothing for a missing key, which converts to 0 and gives
            ' an empty list. A count above 255 throws OverflowException, which is caught below.
            Usb = CType(Registry.GetValue(Verh, "Count", 0), Byte) ' Количество найденных USB-портов
            Dim Index As Byte
            For K As Byte = 1 To Usb
                Index = K - 1
                ' Values named "0", "1" and so on hold device instance paths, and each one's
                ' Device Parameters key holds the port name.
                Value2 = CStr(Registry.GetValue(Verh, Index.ToString, ""))
                If Value2 = "" Then Continue For
                If Vid <> "" Then
                    ' The vendor filter is a case-insensitive substring match on "vid_" plus the
                    ' ID.
                    If Not Value2.ToLower.Contains("vid_" & Vid.ToLower) Then Continue For
                End If

                Value1 = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Enum\" & Value2 & "\Device Parameters"
                Value2 = CStr(Registry.GetValue(Value1, "PortName", ""))
                If Value2 = "" Then Continue For
                ' A port named by its device path is gone once the adapter is unplugged, even where
                ' the registry is read from a cache (Mono).
                If IO.Path.IsPathRooted(Value2) AndAlso Not IO.File.Exists(Value2) Then Continue For

                ' Новый порт
                LifeList.Add(Value2)
            Next
        Catch ex As Exception
        End Try

        ' Registry errors are swallowed, and ports found before the error are still returned.
        Return LifeList
    End Function

End Module
