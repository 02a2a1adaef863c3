' The contract through WCF: a client channel on IMas500Service against a ServiceHost of
' Mas500Service, as the host program opens it.
<Collection("database")>
Public Class WcfHostTests

    <Fact>
    Public Sub ClientGetsADataSetAndADateBack()
        Dim address As New Uri("http://127.0.0.1:8081/Mas500Service.svc")
        Dim host As New ServiceHost(GetType(Mas500Service), address)
        host.AddServiceEndpoint(GetType(IMas500Service), New BasicHttpBinding(), "")
        host.Open()
        Try
            Dim factory As New ChannelFactory(Of IMas500Service)(New BasicHttpBinding(), New EndpointAddress(address))
            Dim client As IMas500Service = factory.CreateChannel()
            Dim row As DataRow = client.GetItemInfo("WPC", "PISTON-100", 4, 50).Tables("ItemInfo").Rows(0)
            Assert.Equal("101", row("ItemKey"))
            Assert.Equal(Today.AddDays(12), CDate(row("LeadDate")))
            Assert.Equal(Today.AddDays(3), client.CalcLeadDate(3))
            factory.Close()
        Finally
            host.Close()
        End Try
    End Sub

End Class
