Imports System.Runtime.Remoting

''' <summary>
''' The application server: creates the company databases of CompsDBs.xml that are missing (from
''' the company script in db\), then serves ZalnoTia.ZalnoTiaServer as the Singleton that its
''' config registers on the TCP channel, until the process is stopped.
''' </summary>
Module Program

    Sub Main()
        Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory
        ZalnoTia.ZalnoTiaServer.CreateMissingDatabases(IO.File.ReadAllText(IO.Path.Combine(Folder, "db", "AlviNorDB.sql")))
        RemotingConfiguration.Configure(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile, False)
        Console.WriteLine("ZalnoTia server ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
