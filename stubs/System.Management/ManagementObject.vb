' Stand-in for the part of System.Management (WMI) that DISCo calls. Mono has no WMI, so
' ManagementObject("win32_logicaldisk.deviceid=""C:""") answers VolumeSerialNumber with a
' serial computed from this machine: the first eight hex digits of its machine id.
Imports System.IO

Namespace System.Management
    Public Class ManagementObject
        Private ReadOnly path As String
        Private ReadOnly props As New Collections.Generic.Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Public Sub [Get]()
            Dim id As String = ""
            For Each f As String In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                If File.Exists(f) Then id = File.ReadAllText(f).Trim() : Exit For
            Next
            If id.Length < 8 Then id = Environment.MachineName.GetHashCode().ToString("X8")
            props("VolumeSerialNumber") = id.Substring(0, 8).ToUpperInvariant()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return props(name)
            End Get
        End Property
    End Class
End Namespace
