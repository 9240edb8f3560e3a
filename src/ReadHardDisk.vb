Imports System.Runtime.InteropServices
''' <summary>
''' Reads the volume serial number of drive C: through the Win32 GetVolumeInformation call. It
''' returns the number as eight hex digits split "XXXX-XXXX", or an empty string when the serial
''' read back is zero.
''' </summary>
Module ReadHardDisk

    ''' <summary>
    ''' The Alias binds the ANSI entry point, so the String buffers are marshalled as single-byte
    ''' text.
    ''' </summary>
    Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" ( _
    ByVal lpRootPathName As String, _
    ByVal lpVolumeNameBuffer As String, _
    ByVal _nVolumeNameSize As Integer, _
    ByRef lpVolumeSerialNumber As Long, _
    ByVal lpMaximumComponentLength As Integer, _
    ByVal lpFileSystemFlags As Integer, _
    ByVal _lpFileSystemNameBuffer As String, _
    ByVal nFileSystemNameSize As Integer) As Integer

    Public Function GetDiskVolume() As String

        Dim ReturnValue As Long
        Dim MaximumComponentLength As Integer
        Dim FileSystemFlags As Integer
        Dim lpVolumeNameBuffer As String
        Dim lpFileSystemNameBuffer As String
        Dim lpRootPathName As String

        lpVolumeNameBuffer = New String(vbNullChar, 255)
        lpFileSystemNameBuffer = New String(vbNullChar, 255)
        lpRootPathName = "C:\"
        GetVolumeInformation(lpRootPathName, lpVolumeNameBuffer, 256, ReturnValue, MaximumComponentLength, FileSystemFlags, lpFileSystemNameBuffer, 256)

        ' A failed call that leaves ReturnValue at zero also ends here, giving "".
        If ReturnValue = 0 Then
            GetDiskVolume = ""
        Else
            GetDiskVolume = Hex(ReturnValue)
            ' Left-pads to eight digits, so Hex giving "1A2B3" becomes "0001A2B3", then
            ' "0001-A2B3" below.
            GetDiskVolume = StrDup(8 - Len(GetDiskVolume), "0") & GetDiskVolume
            GetDiskVolume = Left(GetDiskVolume, 4) & "-" & Right(GetDiskVolume, 4)
        End If

    End Function

End Module
