' Stand-in for WMI's scripting library (WbemScripting, a Windows COM component), written for this
' project. Only the query the program makes is answered: Win32_NetworkAdapterConfiguration, from
' this machine's real network adapters (System.Net.NetworkInformation).
Imports System.Net.NetworkInformation

Namespace Global.WbemScripting

    Public Class SWbemLocator
        Public Function ConnectServer() As SWbemServices
            Return New SWbemServices()
        End Function
    End Class

    Public Class SWbemServices
        Public Function ExecQuery(ByVal query As String) As SWbemObjectSet
            Dim items As New List(Of SWbemObject)
            ' Any other query returns an empty set, and the WQL is never parsed, so a WHERE clause
            ' such as IPEnabled = True filters nothing here, unlike WMI.
            If query.IndexOf("Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) >= 0 Then
                For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                    Dim mac As Byte() = nic.GetPhysicalAddress().GetAddressBytes()
                    Dim item As New SWbemObject
                    item.Description = nic.Description
                    item.MACAddress = If(mac.Length = 0, Nothing, String.Join(":", mac.Select(Function(b) b.ToString("X2"))))
                    item.IPEnabled = nic.OperationalStatus = OperationalStatus.Up AndAlso nic.GetIPProperties().UnicastAddresses.Count > 0
                    items.Add(item)
                Next
            End If
            Return New SWbemObjectSet(items)
        End Function
    End Class

    Public Class SWbemObjectSet
        Implements IEnumerable

        Private ReadOnly Items As List(Of SWbemObject)

        Friend Sub New(ByVal items As List(Of SWbemObject))
            Me.Items = items
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    Public Class SWbemObject
        Public Property MACAddress As String
        Public Property IPEnabled As Boolean
        Public Property Description As String
    End Class

End Namespace
