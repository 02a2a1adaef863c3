' Lead-time jobs of Mas500Service on the seed rows of stubs/seed.xml, whose open orders are due
' a number of days from today.
<Collection("database")>
Public Class LeadTimeTests

    Private ReadOnly service As New Mas500Service()

    <Fact>
    Public Sub CalcLeadDateCountsDaysFromToday()
        Assert.Equal(Today.AddDays(3), service.CalcLeadDate(3))
        Assert.Equal(Today.AddDays(-7), service.CalcLeadDate(-7))
        Assert.Equal(Date.MinValue, service.CalcLeadDate(-8))
    End Sub

    <Fact>
    Public Sub GetLeadDateTakesOrdersThenKitThenPlannedLeadTime()
        ' Open orders of 30 in 5 days and 40 in 12 days.
        Assert.Equal(Today.AddDays(5), service.GetLeadDate("WPC", "PISTON-100", 4, 30))
        ' Orders that never cover the quantity leave the planned lead time of 14 days.
        Assert.Equal(Today.AddDays(14), service.GetLeadDate("WPC", "PISTON-100", 4, 71))
        ' A kit with components of 14 and 28 days.
        Assert.Equal(Today.AddDays(28), service.GetLeadDate("WPC", "KIT-300", 4, 1))
        ' An order that was due 3 days ago.
        Assert.Equal(Today.AddDays(-3), service.GetLeadDate("WPC", "RING-200", 4, 5))
        ' No row anywhere: today.
        Assert.Equal(Today, service.GetLeadDate("WPC", "NO-SUCH-ITEM", 4, 1))
    End Sub

    <Fact>
    Public Sub GetItemOnOrderGivesTheFirstDueDate()
        Assert.Equal(Today.AddDays(5), service.GetItemOnOrder("WPC", "PISTON-100"))
        Assert.Equal(Date.MinValue, service.GetItemOnOrder("WPC", "KIT-300"))
    End Sub

    <Fact>
    Public Sub GetLeadDateFromProjectLeadTimeGivesThePlannedDays()
        Assert.Equal(28L, service.GetLeadDateFromProjectLeadTime("RING-200", "4"))
        Assert.Equal(0L, service.GetLeadDateFromProjectLeadTime("KIT-300", "4"))
    End Sub

    <Fact>
    Public Sub GetLeadDateFromItemKItGivesTheLongestComponent()
        Assert.Equal(28L, service.GetLeadDateFromItemKIt("WPC", "KIT-300", "4"))
        Assert.Equal(-8L, service.GetLeadDateFromItemKIt("WPC", "PISTON-100", "4"))
    End Sub

    <Fact>
    Public Sub GetLeadDateFromOrdersWalksTheOpenOrders()
        Assert.Equal(5L, service.GetLeadDateFromOrders("WPC", "PISTON-100", 30))
        Assert.Equal(12L, service.GetLeadDateFromOrders("WPC", "PISTON-100", 70))
        Assert.Equal(-8L, service.GetLeadDateFromOrders("WPC", "PISTON-100", 71))
        Assert.Equal(-3L, service.GetLeadDateFromOrders("WPC", "RING-200", 5))
        Assert.Equal(-8L, service.GetLeadDateFromOrders("WPC", "KIT-300", 1))
    End Sub

End Class
