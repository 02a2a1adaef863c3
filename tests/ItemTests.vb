' Stock, price and bulk jobs of Mas500Service on the seed rows of stubs/seed.xml.
<Collection("database")>
Public Class ItemTests

    Private ReadOnly service As New Mas500Service()

    <Fact>
    Public Sub GetItemInfoGivesTheItemsValues()
        ' GetItemInfo's ItemInfo table has one row whose values the test compares as strings. The
        ' arguments are company, item, warehouse 4 and quantity 10.
        Dim row As DataRow = service.GetItemInfo("WPC", "PISTON-100", 4, 10).Tables("ItemInfo").Rows(0)
        Assert.Equal("101", row("ItemKey"))
        Assert.Equal("7", row("SalesUnitMeasKey"))
        Assert.Equal("1", row("minBatchSize"))
        Assert.Equal("PISTONS", row("SalesProductLine"))
        Assert.Equal("20", row("QtyOnHand"))
        ' 20 on hand and 50 with bulk leave 30 bulk units. The GetBulk test below accepts 40 and
        ' refuses 60 against these 50.
        Assert.Equal("50", row("QtyOnHandWithBulk"))
        Assert.Equal("True", row("BulkAvailable"))
        ' LeadTimeTests expects the same date for PISTON-100: an open order of 30 due in 5 days
        ' covers the 10 ordered.
        Assert.Equal(Today.AddDays(5), CDate(row("LeadDate")))
    End Sub

    <Fact>
    Public Sub GetItemInfoOfAnItemWithoutPriceOrStockRow()
        ' An unknown item still gets a row of defaults rather than an empty table: keys 0, product
        ' line None and 100 on hand.
        Dim row As DataRow = service.GetItemInfo("WPC", "NO-SUCH-ITEM", 4, 10).Tables("ItemInfo").Rows(0)
        Assert.Equal("0", row("ItemKey"))
        Assert.Equal("0", row("SalesUnitMeasKey"))
        Assert.Equal("0", row("minBatchSize"))
        Assert.Equal("None", row("SalesProductLine"))
        Assert.Equal("100", row("QtyOnHand"))
        Assert.Equal("100", row("QtyOnHandWithBulk"))
    End Sub

    <Fact>
    Public Sub GetItemOnHandGivesTheWarehouseStock()
        ' Unlike GetItemInfo, this returns the typed spwcWSOnHand table, so quantities are
        ' Decimal, not text. RING-200 has one row in warehouse 4, with nothing on hand but 10 with
        ' bulk.
        Dim onHand As MASDataSet.spwcWSOnHandDataTable = service.GetItemOnHand("WPC", "RING-200", 4).spwcWSOnHand
        Assert.Equal(1, onHand.Rows.Count)
        Assert.Equal("MAIN", onHand.Rows(0)("WhseID"))
        Assert.Equal(0D, CDec(onHand.Rows(0)("QtyOnHand")))
        Assert.Equal(10D, CDec(onHand.Rows(0)("QOHwB")))
    End Sub

    <Fact>
    Public Sub GetBulkComparesTheOrderWithStock()
        ' The order is compared with stock including bulk, which is 50 for this item, so 40 fits
        ' and 60 does not.
        Assert.True(service.GetBulk("WPC", "PISTON-100", 40, "4"))
        Assert.False(service.GetBulk("WPC", "PISTON-100", 60, "4"))
        ' No stock row counts as 100 on hand.
        Assert.True(service.GetBulk("WPC", "KIT-300", 100, "4"))
        ' The limit is inclusive: 100 against 100 passes, and 101 fails.
        Assert.False(service.GetBulk("WPC", "KIT-300", 101, "4"))
    End Sub

    <Fact>
    Public Sub GetItemPriceGivesTheCompanysItemRow()
        ' PISTON-100 exists in both companies. Asking for CAN gives its own row, key 201 and price
        ' 140, not WPC's key 101.
        Dim price As MASDataSet.spwcWSItemPriceDataTable = service.GetItemPrice("CAN", "PISTON-100").spwcWSItemPrice
        Assert.Equal(201, CInt(price.Rows(0)("ItemKey")))
        Assert.Equal(140D, CDec(price.Rows(0)("ListPrice")))
        Assert.Equal("PISTONS-CA", price.Rows(0)("SalesProdLineID"))
    End Sub

    <Fact>
    Public Sub GetInventoryLevelforItemAddsTheRetailPrice()
        ' RetailPrice comes back as text with two decimals. BulkAvailable is True although nothing
        ' is on hand, since the order of 5 is within the 10 counted with bulk.
        Dim row As DataRow = service.GetInventoryLevelforItem("WPC", "RING-200", 4, 5).Tables("InventoryItem").Rows(0)
        Assert.Equal("19.99", row("RetailPrice"))
        Assert.Equal("4", row("minBatchSize"))
        Assert.Equal("RINGS", row("SalesProductLine"))
        Assert.Equal("0", row("QtyOnHand"))
        Assert.Equal("10", row("QtyOnHandWithBulk"))
        Assert.Equal("True", row("BulkAvailable"))
    End Sub

    <Fact>
    Public Sub GetInventoryLevelforMultipleItemsGivesARowForEachItem()
        Dim items As New DataSet()
        Dim table As DataTable = items.Tables.Add("Items")
        table.Columns.Add("Qty")
        table.Columns.Add("WarehouseID")
        table.Columns.Add("CompanyID")
        table.Columns.Add("ItemID")
        table.Rows.Add("10", "4", "WPC", "PISTON-100")
        table.Rows.Add("3", "7", "CAN", "PISTON-100")
        ' Each input row gives one output row, in input order. The second row, for CAN in
        ' warehouse 7, gets CAN's price 140.00, 5 on hand and a 9-day lead date.
        Dim rows As DataRowCollection = service.GetInventoryLevelforMultipleItems(items).Tables("InventoryItems").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal("125.50", rows(0)("RetailPrice"))
        Assert.Equal("20", rows(0)("QtyOnHand"))
        Assert.Equal(Today.AddDays(5), CDate(rows(0)("LeadDate")))
        Assert.Equal("140.00", rows(1)("RetailPrice"))
        Assert.Equal("5", rows(1)("QtyOnHand"))
        Assert.Equal(Today.AddDays(9), CDate(rows(1)("LeadDate")))

        table.Rows.Clear()
        ' With no input rows, the result has no InventoryItems table at all rather than an empty
        ' one.
        Assert.Null(service.GetInventoryLevelforMultipleItems(items).Tables("InventoryItems"))
    End Sub

    <Fact>
    Public Sub ReturnJEItemPricingCalcsGivesTheListPrice()
        Dim returnValue As Integer
        ' Item key 101 is WPC's PISTON-100, whose 125.50 list price comes back as a Double.
        ' returnValue is set through the ByRef argument and comes back as 1.
        Assert.Equal(125.5, service.ReturnJEItemPricingCalcs(4, 101, 501, 7, 2, "WPC", Today, returnValue))
        Assert.Equal(1, returnValue)
    End Sub

End Class
