' Stand-in for WMI (System.Management), which does not exist under Mono.
' Only the members that the programs call: ManagementClass("Win32_NetworkAdapterConfiguration") (the one class they ask for).GetInstances(),
' and each instance's "IPEnabled" and "MacAddress" properties, read from this machine's network
' interfaces through System.Net.NetworkInformation.
Imports System.Collections
Imports System.Net.NetworkInformation

Namespace Global.System.Management

    Public Class ManagementClass
        Implements IDisposable

        Public Sub New(path As String)
        End Sub

        ' One instance per network adapter of this machine (the loopback adapter is not one).
        Public Function GetInstances() As ManagementObjectCollection
            Dim items As New List(Of ManagementObject)
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                If nic.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
                Dim props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                Dim bytes As Byte() = nic.GetPhysicalAddress().GetAddressBytes()
                props("MacAddress") = If(bytes.Length = 0, Nothing, String.Join(":", bytes.Select(Function(b) b.ToString("X2"))))
                props("IPEnabled") = nic.OperationalStatus = OperationalStatus.Up AndAlso nic.GetIPProperties().UnicastAddresses.Count > 0
                items.Add(New ManagementObject(props))
            Next
            Return New ManagementObjectCollection(items)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Implements IDisposable

        Private ReadOnly props As Dictionary(Of String, Object)

        Friend Sub New(properties As Dictionary(Of String, Object))
            props = properties
        End Sub

        ' As WMI: an unknown property name is an error; a property without a value is Nothing.
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return props(propertyName)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(objects As List(Of ManagementObject))
            items = objects
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class
End Namespace
