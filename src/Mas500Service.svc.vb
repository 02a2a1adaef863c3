' Answers item stock, price, lead-date and customer credit-card requests by running stored
' procedures through MASDataSet table adapters and reshaping their rows. GetItemInfo and
' GetInventoryLevelforItem merge the price row, the on-hand row, a computed lead date and a bulk
' flag into a one-row table, and GetInventoryLevelforMultipleItems repeats the second of these for
' each input row. Lead dates are built from day counts returned by the kit, open-order and project
' lookups. In those counts -8 means "no answer", which CalcLeadDate turns into Date.MinValue.
' Every method creates its own data set and adapters, so calls share no state.
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports MAS500wcf.Mas500wcf.Classes

Public Class Mas500Service
    Implements IMas500Service


    ''' <summary>
    ''' Errors from the price query are not caught here. On-hand errors, including a DBNull that
    ''' fails Convert.ToInt32, fall back to 100 for both quantities. The columns are added by name
    ''' only, so they hold strings. GetBulk runs the on-hand query a second time to set
    ''' BulkAvailable.
    ''' </summary>
    Function GetItemInfo(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer, ByVal Qty As Integer) As MASDataSet Implements IMas500Service.GetItemInfo
        Dim ds As New MASDataSet
        Dim dt As System.Data.DataTable
        Dim oItemRow As System.Data.DataRow
        Dim dtItemPriceData As New MASDataSet
        Dim ItemKey As New Integer
        Dim QtyOnHand As New Integer
        Dim QtyOnHandWithBulk As New Integer
        Dim MinBatchSize As New Integer
        Dim SalesUOM As New Integer
        Dim ProductLine As String = "None"

        ItemKey = 0
        SalesUOM = 0
        ProductLine = "None"
        QtyOnHand = 0
        QtyOnHandWithBulk = 0
        ' When no price row is returned, ItemKey and SalesUnitMeasKey stay 0, minBatchSize stays 0
        ' and SalesProductLine stays "None".
        dtItemPriceData = GetItemPrice(CompanyID, ItemID)
        If dtItemPriceData.spwcWSItemPrice.Rows.Count > 0 Then
            MinBatchSize = Convert.ToInt32(dtItemPriceData.spwcWSItemPrice.Rows(0)("MinSaleQty"))
            ProductLine = Convert.ToString(dtItemPriceData.spwcWSItemPrice.Rows(0)("SalesProdLineID"))
            ItemKey = Convert.ToInt32(dtItemPriceData.spwcWSItemPrice.Rows(0)("ItemKey"))
            SalesUOM = Convert.ToInt32(dtItemPriceData.spwcWSItemPrice.Rows(0)("SalesUnitMeasKey"))
        End If
        dtItemPriceData = Nothing

        Try
            dtItemPriceData = GetItemOnHand(CompanyID, ItemID, WarehouseID)
            If dtItemPriceData.spwcWSOnHand.Rows.Count > 0 Then
                QtyOnHand = Convert.ToInt32(dtItemPriceData.spwcWSOnHand.Rows(0)("QtyOnHand"))
                QtyOnHandWithBulk = Convert.ToInt32(dtItemPriceData.spwcWSOnHand.Rows(0)("QOHwb"))
            Else
                QtyOnHand = 100
                QtyOnHandWithBulk = 100
            End If
        Catch ex As Exception
            QtyOnHand = 100
            QtyOnHandWithBulk = 100
        End Try

        dt = New DataTable("ItemInfo")
        dt.Columns.Add("ItemKey")
        dt.Columns.Add("SalesUnitMeasKey")
        dt.Columns.Add("LeadDate")
        dt.Columns.Add("minBatchSize")
        dt.Columns.Add("BulkAvailable")
        dt.Columns.Add("SalesProductLine")
        dt.Columns.Add("QtyOnHand")
        dt.Columns.Add("QtyOnHandWithBulk")
        ds.Tables.Add(dt)
        oItemRow = dt.NewRow
        oItemRow("ItemKey") = ItemKey
        oItemRow("SalesUnitMeasKey") = SalesUOM
        oItemRow("LeadDate") = GetLeadDate(CompanyID, ItemID, WarehouseID, Qty)
        oItemRow("minBatchSize") = MinBatchSize
        oItemRow("SalesProductLine") = ProductLine
        oItemRow("BulkAvailable") = GetBulk(CompanyID, ItemID, Qty, WarehouseID)
        oItemRow("QtyOnHand") = QtyOnHand
        oItemRow("QtyOnHandWithBulk") = QtyOnHandWithBulk

        dt.Rows.Add(oItemRow)

        Return ds
    End Function

    ''' <summary>
    ''' This builds the same kind of row as GetItemInfo, with RetailPrice in place of the keys. Here
    ''' the on-hand values are converted outside any Try, so a DBNull in them throws to the caller.
    ''' An empty on-hand result, which is what GetItemOnHand returns after its own failure, still
    ''' gives 100.
    ''' </summary>
    Function GetInventoryLevelforItem(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer, ByVal Qty As Integer) As MASDataSet
        Dim ds As New MASDataSet
        Dim dt As System.Data.DataTable
        Dim oItemRow As System.Data.DataRow
        Dim dtItemPriceData As New MASDataSet
        Dim QtyOnHand As New Integer
        Dim QtyOnHandWithBulk As New Integer
        Dim MinBatchSize As New Integer
        Dim ProductLine As String = "None"
        Dim RetailPrice As Decimal

        QtyOnHand = 0
        QtyOnHandWithBulk = 0
        RetailPrice = 0
        dtItemPriceData = GetItemPrice(CompanyID, ItemID)
        If dtItemPriceData.spwcWSItemPrice.Rows.Count > 0 Then
            MinBatchSize = Convert.ToInt32(dtItemPriceData.spwcWSItemPrice.Rows(0)("MinSaleQty"))
            ProductLine = Convert.ToString(dtItemPriceData.spwcWSItemPrice.Rows(0)("SalesProdLineID"))
            If Not IsDBNull(dtItemPriceData.spwcWSItemPrice.Rows(0)("ListPrice")) Then
                ' ListPrice passes through a string before CDec. A DBNull price is stored as 0,
                ' not as an error.
                RetailPrice = CDec(Convert.ToString(dtItemPriceData.spwcWSItemPrice.Rows(0)("ListPrice")))
            Else
                RetailPrice = 0
            End If
        End If
        dtItemPriceData = Nothing
        dtItemPriceData = GetItemOnHand(CompanyID, ItemID, WarehouseID)
        If dtItemPriceData.spwcWSOnHand.Rows.Count > 0 Then
            QtyOnHand = Convert.ToInt32(dtItemPriceData.spwcWSOnHand.Rows(0)("QtyOnHand"))
            QtyOnHandWithBulk = Convert.ToInt32(dtItemPriceData.spwcWSOnHand.Rows(0)("QOHwb"))
        Else
            QtyOnHand = 100
            QtyOnHandWithBulk = 100
        End If

        dt = New DataTable("InventoryItem")
        dt.Columns.Add("LeadDate")
        dt.Columns.Add("minBatchSize")
        dt.Columns.Add("BulkAvailable")
        dt.Columns.Add("SalesProductLine")
        dt.Columns.Add("QtyOnHand")
        dt.Columns.Add("QtyOnHandWithBulk")
        dt.Columns.Add("RetailPrice")
        ds.Tables.Add(dt)
        oItemRow = dt.NewRow
        oItemRow("LeadDate") = GetLeadDate(CompanyID, ItemID, WarehouseID, Qty)
        ' DataTable column lookup by name ignores case when there is only one match, so this
        ' writes the minBatchSize column.
        oItemRow("MinBatchSize") = MinBatchSize
        oItemRow("SalesProductLine") = ProductLine
        oItemRow("BulkAvailable") = GetBulk(CompanyID, ItemID, Qty, WarehouseID)
        oItemRow("QtyOnHand") = QtyOnHand
        oItemRow("QtyOnHandWithBulk") = QtyOnHandWithBulk
        ' Decimal.Round uses banker's rounding by default, so 12.345 becomes 12.34 and 12.355
        ' becomes 12.36.
        oItemRow("RetailPrice") = Decimal.Round(RetailPrice, 2)
        dt.Rows.Add(oItemRow)

        Return ds
    End Function

    ''' <summary>
    ''' The input must contain a table named Items with columns Qty, WarehouseID, CompanyID and
    ''' ItemID. If that table has no rows, the returned set has no tables at all. Each input row
    ''' normally gives one output row, because GetInventoryLevelforItem always adds its single row.
    ''' </summary>
    Function GetInventoryLevelforMultipleItems(ByVal Items As DataSet) As MASDataSet
        Dim sCompanyID As String
        Dim sItemID As String
        ' Both starting values are overwritten from each row before they are used.
        Dim iQty As Integer = 1
        Dim iWarehouse As Integer = 4
        Dim dtr As Data.DataRow
        Dim oItemRow As System.Data.DataRow

        Dim ds As New MASDataSet
        Dim dt As System.Data.DataTable
        Dim dtItems As MASDataSet
        If Items.Tables("Items").Rows.Count > 0 Then
            dt = New DataTable("InventoryItems")
            dt.Columns.Add("ItemID")
            dt.Columns.Add("Qty")
            dt.Columns.Add("QtyOnHand")
            dt.Columns.Add("QtyOnHandWithBulk")
            dt.Columns.Add("LeadDate")
            dt.Columns.Add("minBatchSize")
            dt.Columns.Add("BulkAvailable")
            dt.Columns.Add("SalesProductLine")
            dt.Columns.Add("RetailPrice")
            ds.Tables.Add(dt)

            For Each dtr In Items.Tables("Items").Rows
                iQty = Convert.ToInt32(dtr("Qty"))
                iWarehouse = Convert.ToInt32(dtr("WarehouseID"))
                sCompanyID = Convert.ToString(dtr("CompanyID"))
                sItemID = Convert.ToString(dtr("ItemID"))
                dtItems = GetInventoryLevelforItem(sCompanyID, sItemID, iWarehouse, iQty)
                If dtItems.Tables("InventoryItem").Rows.Count > 0 Then
                    oItemRow = dt.NewRow
                    oItemRow("ItemID") = sItemID
                    oItemRow("Qty") = Convert.ToString(iQty)
                    ' The values come back from the one-item table as strings and are converted to
                    ' their types here. LeadDate and BulkAvailable are parsed back from their
                    ' string forms.
                    oItemRow("QtyOnHand") = Convert.ToInt32(dtItems.Tables("InventoryItem").Rows(0)("QtyOnHand"))
                    oItemRow("QtyOnHandWithBulk") = Convert.ToInt32(dtItems.Tables("InventoryItem").Rows(0)("QtyOnHandWithBulk"))
                    oItemRow("minBatchSize") = Convert.ToInt32(dtItems.Tables("InventoryItem").Rows(0)("MinBatchSize"))
                    oItemRow("SalesProductLine") = Convert.ToString(dtItems.Tables("InventoryItem").Rows(0)("SalesProductLine"))
                    oItemRow("LeadDate") = Convert.ToDateTime(dtItems.Tables("InventoryItem").Rows(0)("LeadDate"))
                    oItemRow("BulkAvailable") = Convert.ToBoolean(dtItems.Tables("InventoryItem").Rows(0)("BulkAvailable"))
                    oItemRow("RetailPrice") = Convert.ToDecimal(dtItems.Tables("InventoryItem").Rows(0)("RetailPrice"))
                    dt.Rows.Add(oItemRow)

                    oItemRow = Nothing
                End If
            Next
        End If
        Return ds
    End Function

    ''' <summary>
    ''' No Try is used, so a failed query reaches the caller. Both item-info builders rely on this.
    ''' </summary>
    Function GetItemPrice(ByVal CompanyID As String, ByVal ItemID As String) As MASDataSet
        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSItemPriceTableAdapter
        ta.Fill(ds.spwcWSItemPrice, CompanyID, ItemID)

        Return ds
    End Function

    ''' <summary>
    ''' Price and ReturnValue go to Fill in the argument positions that the pricing adapter defines.
    ''' Price is returned as it stands after Fill. The other arguments, such as "USD", the zeros and
    ''' the Nothing values, are fixed literals.
    ''' </summary>
    Function ReturnJEItemPricingCalcs(ByVal WhseKey As Integer, ByVal ItemKey As Integer, ByVal CustKey As Integer, ByVal ReqUOMKey As Integer, ByVal Quantity As Double, ByVal CompanyID As String, ByVal PricingDate As Date, ByRef ReturnValue As Integer) As Double

        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spimIMSItemGetItemPriceTableAdapter
        Dim Price As Double?
        ta.Fill(ds.spimIMSItemGetItemPrice, WhseKey, ItemKey, CustKey, 0, "USD", ReqUOMKey, Quantity, CompanyID, PricingDate, 0, 0, "0", Price, ReturnValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Return Price
    End Function

    ''' <summary>
    ''' "No customer row" comes back as 0. A failed query is thrown on to the caller.
    ''' </summary>
    Function GetCustomerKeyByID(ByVal CustomerID As String, ByVal CompanyID As String) As Integer


        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcGetCustKeyTableAdapter
        ' CustKey has no declared type, so it holds whatever the column gives. The Return converts
        ' that to Integer, and a DBNull would fail at that point.
        Dim CustKey

        Try
            ta.Fill(ds.spwcGetCustKey, CustomerID, CompanyID)
            If ds.spwcGetCustKey.Rows.Count > 0 Then
                CustKey = ds.spwcGetCustKey.Rows(0)("CustomerKey")
            Else
                CustKey = 0
            End If

            Return CustKey
        Catch ex As Exception
            ' Throw with no operand rethrows the same exception and keeps its stack trace.
            Throw
        End Try

    End Function


    ''' <summary>
    ''' The company is fixed rather than passed in. The key given to the card procedure is the
    ''' caller's Addrkey, not a value returned by the address procedure. When that key or the
    ''' customer key is 0 the address procedure has already run, but no card is stored. Any exception
    ''' gives False.
    ''' </summary>
    Function AddCustomerCC(ByVal MAS_ID As String, ByVal Address As Mas500wcf.Classes.CustomerCC.Address, ByVal CCNum As String, ByVal token As String, ByVal Exp_year As Integer, ByVal Exp_Month As Integer, ByVal CCType As String, ByVal MASCCTypeID As Integer) As Boolean

        Dim ds As New MASDataSet
        Dim taAddress As New MASDataSetTableAdapters.spwcAddCustAddress_ToMAS500TableAdapter
        Dim taCredit As New MASDataSetTableAdapters.spwcAddCredit_ToMAS500TableAdapter
        Dim AddrKey As Integer = 0
        Dim CompanyID As String = "WPC"
        Try

            ' Only these seven Address members are copied and sent to the address procedure.
            Dim Customeraddress As New Mas500wcf.Classes.CustomerCC.Address
            Customeraddress.AddressLine1 = Address.AddressLine1
            Customeraddress.AddrName = Address.AddrName
            Customeraddress.City = Address.City
            Customeraddress.CountryID = Address.CountryID
            Customeraddress.PostalCode = Address.PostalCode
            Customeraddress.StateID = Address.StateID
            Customeraddress.Addrkey = Address.Addrkey

            ' A customer that is not found yields 0 here, and then no card is stored.
            Dim CustKey = GetCustomerKeyByID(MAS_ID, CompanyID)
            ' The address is written before the key checks below. A later False therefore does not
            ' undo this insert.
            taAddress.Fill(ds.spwcAddCustAddress_ToMAS500, Customeraddress.AddressLine1, Customeraddress.AddrName, Customeraddress.City, Customeraddress.CountryID, Customeraddress.PostalCode, Customeraddress.StateID, Customeraddress.Addrkey)
            AddrKey = Customeraddress.Addrkey
            If AddrKey = 0 OrElse CustKey = 0 Then
                Return False
            Else
                taCredit.Fill(ds.spwcAddCredit_ToMAS500, CCType, AddrKey, CustKey, Exp_Month, Exp_year, CCNum, token, MASCCTypeID)
            End If
            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Returns True only when the procedure sets CCFound to 1. An unknown customer is still
    ''' searched with key 0. Any failure, including one rethrown by GetCustomerKeyByID, gives False.
    ''' </summary>
    Function FindCustomerCC(ByVal MAS_ID As String, ByVal CCNum As String, ByVal CCdate_Month As Integer, ByVal CCdate_Year As Integer) As Boolean

        Dim ds As New MASDataSet
        Dim taFindCC As New MASDataSetTableAdapters.spwcFindCustCrediCardsTableAdapter
        Dim CCFound As Integer
        Dim CompanyID As String = "WPC"
        Dim CustKey As Integer

        Try
            CustKey = GetCustomerKeyByID(MAS_ID, CompanyID)
            taFindCC.Fill(ds.spwcFindCustCrediCards, CustKey, CCdate_Month, CCdate_Year, CCNum, CCFound)
            If CCFound = 1 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Failures are swallowed, and the data set is returned with whatever rows were loaded,
    ''' possibly none. Callers read no rows as "assume 100 on hand".
    ''' </summary>
    Function GetItemOnHand(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer) As MASDataSet Implements IMas500Service.GetItemOnHand
        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSOnHandTableAdapter

        Try
            ta.Fill(ds.spwcWSOnHand, CompanyID, ItemID, WarehouseID)
            Return ds
        Catch ex As Exception
            Return ds
        End Try
    End Function

    ''' <summary>
    ''' Kit and order day counts become dates, and the later one wins. Date.MinValue sorts first, so
    ''' any real date beats an empty one. Example: kit 10 days and orders -8 gives today+10. Only
    ''' when both are empty is the project lead time used. Any exception, including one from the
    ''' project query or from narrowing a Long into CalcLeadDate's Integer, returns 1/1/1999.
    ''' </summary>
    Function GetLeadDate(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer, ByVal OrderQty As Integer) As Date Implements IMas500Service.GetLeadDate
        Dim ProjLeadDate As Long
        Dim KitLeadDate As Date
        Dim OrderLeadDate As Date
        Dim LeadDate As Date
        ' This equals Date.MinValue, the value CalcLeadDate returns for "no date", so the
        ' comparisons below detect empty results.
        Const EmptyDate As Date = #1/1/0001#
        Try

            KitLeadDate = CalcLeadDate(GetLeadDateFromItemKIt(CompanyID, ItemID, WarehouseID))

            OrderLeadDate = CalcLeadDate(GetLeadDateFromOrders(CompanyID, ItemID, OrderQty))

            If (KitLeadDate = EmptyDate) And (OrderLeadDate = EmptyDate) Then
                LeadDate = EmptyDate
            ElseIf (KitLeadDate > OrderLeadDate) Then
                LeadDate = KitLeadDate
            Else
                LeadDate = OrderLeadDate
            End If
            If LeadDate = EmptyDate Then
                ' This returns 0 when no row or a null lead time is found, which yields today.
                ' Only a stored negative value takes the Else branch.
                ProjLeadDate = GetLeadDateFromProjectLeadTime(ItemID, WarehouseID)
                If ProjLeadDate >= 0 Then
                    LeadDate = Today.AddDays(ProjLeadDate)
                Else
                    LeadDate = CalcLeadDate(GetLeadDateFromItemKIt(CompanyID, ItemID, WarehouseID))
                End If
            End If
        Catch ex As Exception
            LeadDate = #1/1/1999#

        End Try

        Return LeadDate

    End Function

    ''' <summary>
    ''' The first row's Date is converted to text, then implicitly back to Date on return. No row or
    ''' any error gives Date.MinValue.
    ''' </summary>
    Function GetItemOnOrder(ByVal CompanyID As String, ByVal ItemID As String) As Date Implements IMas500Service.GetItemOnOrder

        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSOnOrderTableAdapter
        Try
            ta.Fill(ds.spwcWSOnOrder, CompanyID, ItemID)
            If ds.spwcWSOnOrder.Rows.Count > 0 Then
                Return ds.spwcWSOnOrder.Rows(0)("Date").ToString
            Else
                Return Date.MinValue
            End If
        Catch ex As Exception
            Return Date.MinValue
        End Try

    End Function


    ''' <summary>
    ''' The warehouse arrives as a string and is converted with CInt. The lead time string is
    ''' implicitly converted to Long. No row or a null value gives 0.
    ''' </summary>
    Function GetLeadDateFromProjectLeadTime(ByVal ItemID As String, ByVal WarehouseID As String) As Long Implements IMas500Service.GetLeadDateFromProjectLeadTime

        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSLeadTimeTableAdapter
        Dim PlanLeadTime As Long
        ta.Fill(ds.spwcWSLeadTime, ItemID, CInt(WarehouseID))
        If ds.spwcWSLeadTime.Rows.Count > 0 Then
            If Not IsDBNull(ds.spwcWSLeadTime.Rows(0)("LeadTime")) Then

                PlanLeadTime = ds.spwcWSLeadTime.Rows(0)("LeadTime").ToString
            Else
                PlanLeadTime = 0
            End If
        End If
        Return PlanLeadTime


    End Function

    ''' <summary>
    ''' No row or an empty LeadTime (DBNull converts to "") returns -8, which CalcLeadDate treats as
    ''' empty. An exception instead returns 0, which CalcLeadDate turns into today.
    ''' </summary>
    Function GetLeadDateFromItemKIt(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As String) As Long Implements IMas500Service.GetLeadDateFromItemKIt

        Dim KitLeadTime As Long
        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSLeadTimeKitTableAdapter
        KitLeadTime = 0
        Try
            ta.Fill(ds.spwcWSLeadTimeKit, ItemID, CInt(WarehouseID), CompanyID)
            If ds.spwcWSLeadTimeKit.Rows.Count > 0 Then
                If Not String.IsNullOrEmpty(ds.spwcWSLeadTimeKit.Rows(0)("LeadTime").ToString) Then
                    KitLeadTime = ds.spwcWSLeadTimeKit.Rows(0)("LeadTime").ToString
                Else
                    KitLeadTime = -8
                End If
            Else
                KitLeadTime = -8
            End If

        Catch ex As Exception
            KitLeadTime = 0
        End Try

        Return KitLeadTime

    End Function


    ''' <summary>
    ''' On-order rows are walked in the order the procedure returns them, and each row too small to
    ''' cover the quantity is subtracted from it. Example: order 50, rows 20 and then 40. The first
    ''' leaves 30 to cover, and the second covers it, giving the days until its date. A covering row
    ''' due today or earlier does not stop the loop or reduce the quantity, so a later row may
    ''' replace its value.
    ''' </summary>
    Function GetLeadDateFromOrders(ByVal CompanyID As String, ByVal ItemID As String, ByVal OrderQty As Long) As Long Implements IMas500Service.GetLeadDateFromOrders

        Dim dtr As Data.DataRow
        Dim LeadTime As Long
        LeadTime = -8
        Dim ds As New MASDataSet
        Dim ta As New MASDataSetTableAdapters.spwcWSOnOrderTableAdapter
        Dim QtyOnOrder As Integer = 0
        Try
            ta.Fill(ds.spwcWSOnOrder, CompanyID, ItemID)
            If ds.spwcWSOnOrder.Rows.Count > 0 Then
                For Each dtr In ds.spwcWSOnOrder.Rows
                    QtyOnOrder = Convert.ToInt32(dtr("QtyOnOrder"))
                    If QtyOnOrder >= OrderQty Then
                        Dim DueDate As Date
                        DueDate = Convert.ToDateTime(dtr("Date"))
                        ' Days counts only whole days of the difference, so any time-of-day part
                        ' of DueDate beyond today's midnight is dropped.
                        LeadTime = (DueDate - Today.Date).Days
                        If LeadTime > 0 Then Exit For
                    Else
                        OrderQty = OrderQty - QtyOnOrder
                    End If
                Next
            Else
                LeadTime = -8
            End If
        Catch ex As Exception
            LeadTime = -8
        End Try

        Return LeadTime

    End Function


    ''' <summary>
    ''' Values of -7 or more give today plus that many days, for example -3 gives three days ago.
    ''' The -8 sentinel and anything lower give Date.MinValue.
    ''' </summary>
    Function CalcLeadDate(ByVal LeadDays As Integer) As Date Implements IMas500Service.CalcLeadDate

        If LeadDays >= -7 Then
            Return Today.AddDays(LeadDays)
        Else
            Return Date.MinValue 'empty date
        End If
    End Function


    ''' <summary>
    ''' True when the order fits either the plain on-hand quantity or the quantity with bulk.
    ''' Example: order 120, on hand 80, with bulk 150 gives True. No on-hand row means both are
    ''' taken as 100, and any exception returns True.
    ''' </summary>
    Function GetBulk(ByVal CompanyID As String, ByVal ItemID As String, ByVal OrderQty As Long, ByVal WarehouseID As String) As Boolean Implements IMas500Service.GetBulk
        Dim OHwb As Integer = 0
        Dim QOH As Integer = 0
        Dim dsOnHand As New MASDataSet
        Try
            dsOnHand = GetItemOnHand(CompanyID, ItemID, WarehouseID)
            If dsOnHand.spwcWSOnHand.Rows.Count > 0 Then

                QOH = Convert.ToInt32(dsOnHand.spwcWSOnHand.Rows(0)("QtyOnHand"))
                OHwb = Convert.ToInt32(dsOnHand.spwcWSOnHand.Rows(0)("QOHwb"))
            Else
                QOH = 100
                OHwb = 100
            End If

            ' Or evaluates both comparisons, which is harmless here because neither has side
            ' effects.
            If OrderQty <= QOH Or OrderQty <= OHwb Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return True
        End Try
    End Function


End Class
