' Customer and card jobs of Mas500Service on the seed rows of stubs/seed.xml.
<Collection("database")>
Public Class CustomerCardTests

    Private ReadOnly service As New Mas500Service()

    <Fact>
    Public Sub GetCustomerKeyByIDLooksInTheCompany()
        Assert.Equal(501, service.GetCustomerKeyByID("ACME", "WPC"))
        Assert.Equal(0, service.GetCustomerKeyByID("NOBODY", "WPC"))
    End Sub

    <Fact>
    Public Sub AddCustomerCCStoresACardThatFindCustomerCCFinds()
        Dim address As New Classes.CustomerCC.Address()
        address.AddressLine1 = "9 Anvil Road"
        address.AddrName = "Acme Accounts"
        address.City = "Willoughby"
        address.CountryID = "USA"
        address.PostalCode = "44094"
        address.StateID = "OH"
        address.Addrkey = 9101
        ' AddCustomerCC takes the year before the month (2029, 3), but FindCustomerCC takes the
        ' month before the year (3, 2029). Both describe the same card.
        Assert.True(service.AddCustomerCC("ACME", address, "5500000000000004", "tok-acme-1", 2029, 3, "MasterCard", 2))
        Assert.True(service.FindCustomerCC("ACME", "5500000000000004", 3, 2029))
        ' This number differs only in its last digit, so the find matches the whole card number.
        Assert.False(service.FindCustomerCC("ACME", "5500000000000005", 3, 2029))
    End Sub

    <Fact>
    Public Sub AddCustomerCCWithoutAddressKeyOrCustomerStoresNoCard()
        Dim address As New Classes.CustomerCC.Address()
        address.AddressLine1 = "9 Anvil Road"
        address.Addrkey = 0
        ' The find after the failed add shows that nothing was stored. The same holds below with a
        ' valid address key for the unknown customer NOBODY.
        Assert.False(service.AddCustomerCC("ACME", address, "6011000000000004", "tok-acme-2", 2029, 3, "Discover", 3))
        Assert.False(service.FindCustomerCC("ACME", "6011000000000004", 3, 2029))
        address.Addrkey = 9102
        Assert.False(service.AddCustomerCC("NOBODY", address, "6011000000000012", "tok-nobody-1", 2029, 4, "Discover", 3))
        Assert.False(service.FindCustomerCC("NOBODY", "6011000000000012", 4, 2029))
    End Sub

    <Fact>
    Public Sub FindCustomerCCLooksAtTheCustomersCards()
        Assert.True(service.FindCustomerCC("BOLTCO", "4111111111111111", 12, 2028))
        Assert.False(service.FindCustomerCC("NOBODY", "4111111111111111", 12, 2028))
    End Sub

End Class
