' Stand-in for Windows' WMI (System.Management), which Mono does not have: only the members that
' mac, ypanh and cpuxlh call. It answers from this machine: its network adapters' addresses, and
' for the disk and processor numbers the machine id that Linux keeps in /etc/machine-id.
Imports System.Net.NetworkInformation

Namespace Global.System.Management
    Public Class ManagementObjectSearcher
        Private chaxun As String

        Public Sub New(ByVal query As String)
            chaxun = query
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim jieguo As New List(Of ManagementObject)
            If InStr(chaxun, "Win32_NetworkAdapterConfiguration") Then
                For Each wangka As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                    Dim dizhi() As Byte = wangka.GetPhysicalAddress().GetAddressBytes()
                    Dim xiang As New ManagementObject
                    xiang.shuxing("IPEnabled") = wangka.OperationalStatus = OperationalStatus.Up And dizhi.Length = 6
                    xiang.shuxing("MACAddress") = String.Join(":", Array.ConvertAll(dizhi, Function(b) b.ToString("X2")))
                    jieguo.Add(xiang)
                Next
            ElseIf InStr(chaxun, "Win32_Processor") Then
                Dim xiang As New ManagementObject
                xiang.shuxing("ProcessorId") = UCase(Mid(jiqima(), 9, 16))
                jieguo.Add(xiang)
            End If
            Return jieguo
        End Function

        Friend Shared Function jiqima() As String
            If IO.File.Exists("/etc/machine-id") Then Return Trim(IO.File.ReadAllText("/etc/machine-id"))
            Return Replace(Guid.Empty.ToString(), "-", "")
        End Function
    End Class

    Public Class ManagementObject
        Friend shuxing As New Dictionary(Of String, Object)

        Public Sub New()
        End Sub

        ' Only the one path that ypanh asks for: Win32_LogicalDisk="C:"
        Public Sub New(ByVal path As String)
            shuxing("VolumeSerialNumber") = UCase(Left(ManagementObjectSearcher.jiqima(), 8))
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return shuxing(name)
            End Get
        End Property

        Public ReadOnly Property Properties(ByVal name As String) As PropertyData
            Get
                Return New PropertyData With {.Value = shuxing(name)}
            End Get
        End Property
    End Class

    Public Class PropertyData
        Public Value As Object
    End Class
End Namespace
