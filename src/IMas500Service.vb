''' <summary>
''' Declares the WCF service contract that Mas500Service serves: nine operations for item data,
''' stock, bulk checks and lead dates. GetItemInfo and GetItemOnHand return a MASDataSet, while the
''' lead-time operations return day counts or dates.
''' </summary>
<ServiceContract()>
Public Interface IMas500Service

    <OperationContract()>
    Function GetItemInfo(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer, ByVal Qty As Integer) As MASDataSet

    <OperationContract()>
    Function GetItemOnHand(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer) As MASDataSet

    <OperationContract()>
    Function GetLeadDate(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As Integer, ByVal OrderQty As Integer) As Date

    <OperationContract()>
    Function GetItemOnOrder(ByVal CompanyID As String, ByVal ItemID As String) As Date

    <OperationContract()>
    Function GetLeadDateFromProjectLeadTime(ByVal ItemID As String, ByVal WarehouseID As String) As Long

    <OperationContract()>
    Function GetLeadDateFromItemKIt(ByVal CompanyID As String, ByVal ItemID As String, ByVal WarehouseID As String) As Long

    <OperationContract()>
    Function GetLeadDateFromOrders(ByVal CompanyID As String, ByVal ItemID As String, ByVal OrderQty As Long) As Long

    ''' <summary>
    ''' The tests show -8 as the day count the GetLeadDateFrom operations give when they find
    ''' nothing, and CalcLeadDate turns -8 into Date.MinValue, while -7 still counts back from
    ''' today.
    ''' </summary>
    <OperationContract()>
    Function CalcLeadDate(ByVal LeadDays As Integer) As Date

    <OperationContract()>
    Function GetBulk(ByVal CompanyID As String, ByVal ItemID As String, ByVal OrderQty As Long, ByVal WarehouseID As String) As Boolean

End Interface
