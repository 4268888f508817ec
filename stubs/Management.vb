' Stand-in for WMI (System.Management.ManagementObject), which Mono does not implement. The code
' reads only the disk's VolumeSerialNumber; this answers it from this machine's own id
' (/etc/machine-id), so the same machine always gives the same number.
Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly strPath As String
        Private ReadOnly dicProperties As New Dictionary(Of String, Object)

        Public Sub New(ByVal path As String)
            strPath = path
        End Sub

        Public Sub [Get]()
            Dim strMachineId As String = Environment.MachineName
            If IO.File.Exists("/etc/machine-id") Then strMachineId = IO.File.ReadAllText("/etc/machine-id").Trim()
            Dim lngHash As Long = 0
            For Each c As Char In strMachineId & strPath
                lngHash = (lngHash * 31 + AscW(c)) Mod &H7FFFFFFF
            Next
            dicProperties("VolumeSerialNumber") = lngHash.ToString("X8")
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return dicProperties(propertyName)
            End Get
        End Property
    End Class

End Namespace
