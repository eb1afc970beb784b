''' <summary>
''' The application server's object: the IZalnoTia that every screen and the POS reach through
''' remoting as their SystemManager. One Singleton serves all clients and holds the datasets
''' between a LoadX and its GetX. Its members are split by area over the ZalnoTiaServer.*.vb files.
''' </summary>
Partial Public Class ZalnoTiaServer
    Inherits MarshalByRefObject
    Implements IZalnoTia

    ''' <summary>No lease: the Singleton and the datasets it holds live as long as the server.</summary>
    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function
End Class
