Imports System.Runtime.Remoting

''' <summary>
''' Client side of the application server: the program's config registers a well-known client
''' entry per server type (RemotingConfiguration.Configure) and CreateProxy returns the proxy
''' for it. No connection is made until the first call on the proxy.
''' </summary>
Public Class CSProxy

    Public Function CreateProxy(ByVal InType As Type) As Object
        For Each Entry As WellKnownClientTypeEntry In RemotingConfiguration.GetRegisteredWellKnownClientTypes()
            If Entry.ObjectType Is InType Then Return Activator.GetObject(InType, Entry.ObjectUrl)
        Next
        Throw New RemotingException("No well-known client entry is registered for " & InType.FullName)
    End Function
End Class
