' Starts the SQL Server stand-in of stubs/ once for the tests, at the port of the connection
' string in App.config.
<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

Public Class StandInFixture

    Public Sub New()
        Dim connection As New SqlConnectionStringBuilder(Configuration.ConfigurationManager.ConnectionStrings("MAS500wcf.My.MySettings.wisecoproduction_appConnectionString").ConnectionString)
        Dim port As Integer = CInt(connection.DataSource.Split(","c)(1))
        Dim seed As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml")
        Dim server As New MasSqlStandIn.TdsServer(port, New MasSqlStandIn.StoredProcedures(seed))
        server.Start()
    End Sub

End Class
