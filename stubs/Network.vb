' Stand-in for My.Computer.Network (the network state): under Mono, its IsAvailable, like
' NetworkInterface.GetIsNetworkAvailable, answers True even when only loopback is there. Compiled
' only off Windows, where superwinlock.vb binds to this property instead of the run-time's.
Imports System.Net.NetworkInformation

Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Network As New MyNetwork()
    End Class

    Friend Class MyNetwork
        ''' <summary>Read anew each time: True while an interface other than loopback is up.</summary>
        Public ReadOnly Property IsAvailable As Boolean
            Get
                Return NetworkInterface.GetAllNetworkInterfaces().Any(
                    Function(n) n.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso n.OperationalStatus = OperationalStatus.Up)
            End Get
        End Property
    End Class
End Namespace
