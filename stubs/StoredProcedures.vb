' Part of the SQL Server stand-in (see TdsServer.vb), not the MAS 500 database: the stored
' procedures that the service calls, each computed from the tables of the seed data file
' seed.xml. What the two Add procedures store is kept while the stand-in runs.
Public Class StoredProcedures

    Private ReadOnly data As New DataSet()

    Public Sub New(ByVal seedFile As String)
        data.ReadXml(seedFile)
    End Sub

    ' Runs the procedure with its arguments (by parameter name, with @), sets its output
    ' parameters in outputs and returns its result set, or Nothing for a procedure without one.
    Public Function Run(ByVal name As String, ByVal args As Dictionary(Of String, Object), ByVal outputs As Dictionary(Of String, Object)) As DataTable
        SyncLock data
            Select Case name
                Case "spwcWSItemPrice"
                    Dim result As DataTable = data.Tables("Item").Clone()
                    For Each item As DataRow In Items(args("@CompanyID"), args("@ItemID"))
                        result.ImportRow(item)
                    Next
                    result.Columns.Remove("CompanyID")
                    Return result
                Case "spwcWSOnHand"
                    Dim result As DataTable = NewTable("ItemKey", GetType(Integer), "ItemID", GetType(String), "WhseKey", GetType(Integer), "WhseID", GetType(String), "QtyOnHand", GetType(Decimal), "QOHwB", GetType(Decimal), "QtyOnHandBulk", GetType(Decimal), "SortOrder", GetType(Short))
                    For Each item As DataRow In Items(args("@CompanyID"), args("@ItemID"))
                        For Each stock As DataRow In Inventory(item("ItemKey"), args("@WhseKey"))
                            Dim warehouse As DataRow = Rows("Warehouse", "WhseKey", stock("WhseKey")).First()
                            result.Rows.Add(item("ItemKey"), item("ItemID"), stock("WhseKey"), warehouse("WhseID"), stock("QtyOnHand"), CDec(stock("QtyOnHand")) + CDec(stock("QtyOnHandBulk")), stock("QtyOnHandBulk"), stock("SortOrder"))
                        Next
                    Next
                    Return result
                Case "spwcWSOnOrder"
                    Dim result As DataTable = NewTable("ItemKey", GetType(Integer), "ItemID", GetType(String), "Date", GetType(Date), "Type", GetType(String), "Order No", GetType(String), "QtyOnOrder", GetType(Decimal), "Company", GetType(String), "Rcv Whse", GetType(String), "Ship Whse", GetType(String))
                    For Each item As DataRow In Items(args("@CompanyID"), args("@ItemID"))
                        For Each order As DataRow In Rows("OpenOrder", "ItemKey", item("ItemKey")).OrderBy(Function(o) CInt(o("DueInDays")))
                            result.Rows.Add(item("ItemKey"), item("ItemID"), Today.AddDays(CInt(order("DueInDays"))), order("Type"), order("OrderNo"), order("QtyOnOrder"), item("CompanyID"), order("RcvWhse"), order("ShipWhse"))
                        Next
                    Next
                    Return result
                Case "spwcWSLeadTime"
                    Dim result As DataTable = NewTable("LeadTime", GetType(Short))
                    For Each item As DataRow In Rows("Item", "ItemID", args("@ItemID"))
                        For Each stock As DataRow In Inventory(item("ItemKey"), args("@WhseKey"))
                            result.Rows.Add(stock("LeadTime"))
                        Next
                    Next
                    Return result
                Case "spwcWSLeadTimeKit"
                    Dim result As DataTable = NewTable("ItemID", GetType(String), "LeadTime", GetType(Short), "KitCount", GetType(Integer))
                    For Each kit As DataRow In Items(args("@CompanyID"), args("@ItemID"))
                        Dim components As List(Of DataRow) = Rows("KitComponent", "KitItemKey", kit("ItemKey")).ToList()
                        If components.Count > 0 Then
                            Dim leadTimes As List(Of Short) = components.SelectMany(Function(c) Inventory(c("CompItemKey"), args("@WhseKey"))).Where(Function(s) Not s.IsNull("LeadTime")).Select(Function(s) CShort(s("LeadTime"))).ToList()
                            result.Rows.Add(kit("ItemID"), If(leadTimes.Count > 0, CObj(leadTimes.Max()), DBNull.Value), components.Count)
                        End If
                    Next
                    Return result
                Case "spwcGetCustKey"
                    Dim result As DataTable = NewTable("CustomerKey", GetType(Integer))
                    For Each customer As DataRow In Rows("Customer", "CustID", args("@CustID"))
                        If Same(customer("CompanyID"), args("@CompanyID")) Then result.Rows.Add(customer("CustKey"))
                    Next
                    Return result
                Case "spwcAddCustAddress_ToMAS500"
                    Store("CustAddress", args)
                    Return Nothing
                Case "spwcAddCredit_ToMAS500"
                    Store("CreditCard", args)
                    Return Nothing
                Case "spwcFindCustCrediCards"
                    Dim found As Boolean = Rows("CreditCard", "CustKey", args("@CustKey")).Any(Function(c) Same(c("ExpMonth"), args("@ExpMonth")) AndAlso Same(c("ExpYear"), args("@ExpYear")) AndAlso Same(c("CCNum"), args("@CCNum")))
                    outputs("@CCFound") = If(found, 1, 0)
                    Return Nothing
                Case "spimIMSItemGetItemPrice"
                    ' A plain stand-in of the ERP's pricing: the item's list price.
                    Dim item As DataRow = Rows("Item", "ItemKey", args("@_iItemKey")).FirstOrDefault()
                    outputs("@_oUnitPrice") = If(item Is Nothing OrElse item.IsNull("ListPrice"), 0.0, CDbl(item("ListPrice")))
                    outputs("@_oReturnValue") = If(item Is Nothing, 0, 1)
                    Return Nothing
                Case Else
                    Throw New MissingMethodException("Could not find stored procedure '" & name & "'.")
            End Select
        End SyncLock
    End Function

    Private Function Items(ByVal companyID As Object, ByVal itemID As Object) As IEnumerable(Of DataRow)
        Return Rows("Item", "ItemID", itemID).Where(Function(i) Same(i("CompanyID"), companyID))
    End Function

    Private Function Inventory(ByVal itemKey As Object, ByVal whseKey As Object) As IEnumerable(Of DataRow)
        Return Rows("Inventory", "ItemKey", itemKey).Where(Function(s) Same(s("WhseKey"), whseKey))
    End Function

    Private Function Rows(ByVal table As String, ByVal column As String, ByVal value As Object) As IEnumerable(Of DataRow)
        Return data.Tables(table).AsEnumerable().Where(Function(r) Same(r(column), value))
    End Function

    ' Adds a row whose columns take the arguments of the same names.
    Private Sub Store(ByVal table As String, ByVal args As Dictionary(Of String, Object))
        Dim row As DataRow = data.Tables(table).NewRow()
        For Each column As DataColumn In row.Table.Columns
            row(column) = args("@" & column.ColumnName)
        Next
        row.Table.Rows.Add(row)
    End Sub

    ' Compares as SQL Server does under a case-insensitive collation; NULL matches nothing.
    Private Shared Function Same(ByVal value As Object, ByVal argument As Object) As Boolean
        If IsDBNull(value) OrElse IsDBNull(argument) Then Return False
        ' Unlike SQL Server, which compares numbers by value, this compares their text, so a
        ' Decimal 20.00 (text "20.00") does not match an Integer 20.
        Return String.Equals(Convert.ToString(value).TrimEnd(), Convert.ToString(argument).TrimEnd(), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function NewTable(ByVal ParamArray columns() As Object) As DataTable
        Dim table As New DataTable()
        For i As Integer = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        Return table
    End Function

End Class
