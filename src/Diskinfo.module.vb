''' <summary>
''' Reads volume information for the fixed root "C:\" through the kernel32 GetVolumeInformationA
''' call and returns a DriveInformation with a success flag and the volume serial number. Two
''' 256-space buffers receive the volume and file-system names, but the function does not use either
''' name. A zero return sets DriveOK to False and leaves SerialNumber at its default of zero.
''' Otherwise a negative serial is sign-flipped before it is stored, so -5 becomes 5.
''' </summary>
Module Diskinfo
    Structure DriveInformation
        Dim DriveOK As Boolean
        Dim SerialNumber As Integer
    End Structure

    Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

    Public Function DriveSNumber() As DriveInformation
        Dim SerialNumber As Integer
        Dim sVolumeName As String
        Dim sFSName As String
        Dim thisdrive As DriveInformation
        Const MAX_FILENAME_LEN = 256
        Dim x As Integer
        Dim sdrv As String


        sdrv = "C:\"

        sVolumeName = Space$(MAX_FILENAME_LEN)
        Dim nVolNameSize As Integer = MAX_FILENAME_LEN
        Dim MVL As Integer = 0
        Dim FSFlags As Integer = 0
        sFSName = Space$(MAX_FILENAME_LEN)

        x = GetVolumeInformation(sdrv, sVolumeName, nVolNameSize, SerialNumber, MVL, FSFlags, sFSName, MAX_FILENAME_LEN)
        If x = 0 Then
            thisdrive.DriveOK = False
        Else
            thisdrive.DriveOK = True
            If SerialNumber < 0 Then
                SerialNumber = SerialNumber * -1
            End If
            thisdrive.SerialNumber = SerialNumber
        End If
        Return thisdrive
    End Function
End Module
