' STAND-IN for WMI (System.Management), the Windows host's service, which Mono lacks (it throws
' NotImplementedException). Only what formSplash and formAttiva use: a Win32_LogicalDisk object
' built from its path, and its VolumeSerialNumber. On Linux there is no drive letter to follow,
' so the volume is the filesystem that the program runs from: its id (statvfs f_fsid, the first
' half of what `stat -f` shows) as 8 hex digits, the way Windows shows a volume serial.
Imports Mono.Unix.Native

Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly percorso As String

        Public Sub New(ByVal path As String)
            percorso = path
        End Sub

        Public ReadOnly Property Properties(ByVal propertyName As String) As PropertyData
            Get
                If propertyName <> "VolumeSerialNumber" Then
                    Throw New ArgumentException(propertyName & " of " & percorso & " is not known here")
                End If
                Dim volume As Statvfs
                If Syscall.statvfs(AppDomain.CurrentDomain.BaseDirectory, volume) <> 0 Then
                    Throw New IO.IOException("statvfs: " & Stdlib.GetLastError().ToString())
                End If
                Return New PropertyData((volume.f_fsid And &HFFFFFFFFUL).ToString("X8"))
            End Get
        End Property
    End Class

    Public Class PropertyData
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
    End Class
End Namespace
