Namespace MASDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class spimIMSItemGetItemPriceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.wisecoproduction_appConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.spimIMSItemGetItemPrice"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iWhseKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iItemKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iCustKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iCustAddrKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iCurrID", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iReqUOMKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iQuantity", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iCompanyID", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iExchRate", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iPriceInquiry", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_iConfirmNo", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oUnitPrice", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.InputOutput, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oPriceMethod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oSchedPriceDeterm", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.InputOutput, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oSystemPriceDeterm", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.InputOutput, 5, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oUnitPriceFromSched", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.InputOutput, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oUnitPriceFromPromo", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.InputOutput, 53, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oSalesPromotionID", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.InputOutput, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_oSalesPromotionKey", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MAS500wcf.MASDataSet.spimIMSItemGetItemPriceDataTable,  _
                    ByVal _iWhseKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iItemKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCustKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCustAddrKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCurrID As String,  _
                    ByVal _iReqUOMKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iQuantity As Global.System.Nullable(Of Double),  _
                    ByVal _iCompanyID As String,  _
                    ByVal _iDate As Global.System.Nullable(Of Date),  _
                    ByVal _iExchRate As Global.System.Nullable(Of Double),  _
                    ByVal _iPriceInquiry As Global.System.Nullable(Of Short),  _
                    ByVal _iConfirmNo As String,  _
                    ByRef _oUnitPrice As Global.System.Nullable(Of Double),  _
                    ByRef _oReturnValue As Global.System.Nullable(Of Integer),  _
                    ByRef _oPriceMethod As Global.System.Nullable(Of Integer),  _
                    ByRef _oSchedPriceDeterm As Global.System.Nullable(Of Short),  _
                    ByRef _oSystemPriceDeterm As Global.System.Nullable(Of Short),  _
                    ByRef _oUnitPriceFromSched As Global.System.Nullable(Of Double),  _
                    ByRef _oUnitPriceFromPromo As Global.System.Nullable(Of Double),  _
                    ByRef _oSalesPromotionID As String,  _
                    ByRef _oSalesPromotionKey As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Not (_iWhseKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(_iWhseKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Not (_iItemKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(_iItemKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Not (_iCustKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(_iCustKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Not (_iCustAddrKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(_iCustAddrKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (_iCurrID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(_iCurrID,String)
            End If
            If (Not (_iReqUOMKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(_iReqUOMKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Not (_iQuantity) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(_iQuantity,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (_iCompanyID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(_iCompanyID,String)
            End If
            If (Not (_iDate) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(_iDate,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Not (_iExchRate) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(_iExchRate,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Not (_iPriceInquiry) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(_iPriceInquiry,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (_iConfirmNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(_iConfirmNo,String)
            End If
            If (Not (_oUnitPrice) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(_oUnitPrice,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Not (_oReturnValue) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(_oReturnValue,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Not (_oPriceMethod) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(_oPriceMethod,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Not (_oSchedPriceDeterm) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(_oSchedPriceDeterm,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Not (_oSystemPriceDeterm) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(_oSystemPriceDeterm,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Not (_oUnitPriceFromSched) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(_oUnitPriceFromSched,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Not (_oUnitPriceFromPromo) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(_oUnitPriceFromPromo,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (_oSalesPromotionID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(_oSalesPromotionID,String)
            End If
            If (Not (_oSalesPromotionKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(_oSalesPromotionKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            If ((Me.Adapter.SelectCommand.Parameters(13).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(13).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPrice = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPrice = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(13).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(14).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(14).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oReturnValue = New Global.System.Nullable(Of Integer)()
            Else
                _oReturnValue = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(14).Value,Integer))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(15).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(15).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oPriceMethod = New Global.System.Nullable(Of Integer)()
            Else
                _oPriceMethod = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(15).Value,Integer))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(16).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(16).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSchedPriceDeterm = New Global.System.Nullable(Of Short)()
            Else
                _oSchedPriceDeterm = New Global.System.Nullable(Of Short)(CType(Me.Adapter.SelectCommand.Parameters(16).Value,Short))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(17).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(17).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSystemPriceDeterm = New Global.System.Nullable(Of Short)()
            Else
                _oSystemPriceDeterm = New Global.System.Nullable(Of Short)(CType(Me.Adapter.SelectCommand.Parameters(17).Value,Short))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(18).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(18).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPriceFromSched = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPriceFromSched = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(18).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(19).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(19).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPriceFromPromo = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPriceFromPromo = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(19).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(20).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(20).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSalesPromotionID = Nothing
            Else
                _oSalesPromotionID = CType(Me.Adapter.SelectCommand.Parameters(20).Value,String)
            End If
            If ((Me.Adapter.SelectCommand.Parameters(21).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(21).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSalesPromotionKey = New Global.System.Nullable(Of Integer)()
            Else
                _oSalesPromotionKey = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(21).Value,Integer))
            End If
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal _iWhseKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iItemKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCustKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCustAddrKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iCurrID As String,  _
                    ByVal _iReqUOMKey As Global.System.Nullable(Of Integer),  _
                    ByVal _iQuantity As Global.System.Nullable(Of Double),  _
                    ByVal _iCompanyID As String,  _
                    ByVal _iDate As Global.System.Nullable(Of Date),  _
                    ByVal _iExchRate As Global.System.Nullable(Of Double),  _
                    ByVal _iPriceInquiry As Global.System.Nullable(Of Short),  _
                    ByVal _iConfirmNo As String,  _
                    ByRef _oUnitPrice As Global.System.Nullable(Of Double),  _
                    ByRef _oReturnValue As Global.System.Nullable(Of Integer),  _
                    ByRef _oPriceMethod As Global.System.Nullable(Of Integer),  _
                    ByRef _oSchedPriceDeterm As Global.System.Nullable(Of Short),  _
                    ByRef _oSystemPriceDeterm As Global.System.Nullable(Of Short),  _
                    ByRef _oUnitPriceFromSched As Global.System.Nullable(Of Double),  _
                    ByRef _oUnitPriceFromPromo As Global.System.Nullable(Of Double),  _
                    ByRef _oSalesPromotionID As String,  _
                    ByRef _oSalesPromotionKey As Global.System.Nullable(Of Integer)) As MAS500wcf.MASDataSet.spimIMSItemGetItemPriceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Not (_iWhseKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(_iWhseKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Not (_iItemKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(_iItemKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Not (_iCustKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(_iCustKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Not (_iCustAddrKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(_iCustAddrKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (_iCurrID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(_iCurrID,String)
            End If
            If (Not (_iReqUOMKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(_iReqUOMKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Not (_iQuantity) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(_iQuantity,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (_iCompanyID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(_iCompanyID,String)
            End If
            If (Not (_iDate) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(_iDate,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Not (_iExchRate) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(_iExchRate,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Not (_iPriceInquiry) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(_iPriceInquiry,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (_iConfirmNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(_iConfirmNo,String)
            End If
            If (Not (_oUnitPrice) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(_oUnitPrice,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Not (_oReturnValue) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(_oReturnValue,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Not (_oPriceMethod) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(_oPriceMethod,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Not (_oSchedPriceDeterm) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(_oSchedPriceDeterm,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Not (_oSystemPriceDeterm) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(_oSystemPriceDeterm,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Not (_oUnitPriceFromSched) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(_oUnitPriceFromSched,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Not (_oUnitPriceFromPromo) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(_oUnitPriceFromPromo,Double)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (_oSalesPromotionID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(_oSalesPromotionID,String)
            End If
            If (Not (_oSalesPromotionKey) Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(_oSalesPromotionKey,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As MAS500wcf.MASDataSet.spimIMSItemGetItemPriceDataTable = New MAS500wcf.MASDataSet.spimIMSItemGetItemPriceDataTable()
            Me.Adapter.Fill(dataTable)
            If ((Me.Adapter.SelectCommand.Parameters(13).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(13).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPrice = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPrice = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(13).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(14).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(14).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oReturnValue = New Global.System.Nullable(Of Integer)()
            Else
                _oReturnValue = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(14).Value,Integer))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(15).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(15).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oPriceMethod = New Global.System.Nullable(Of Integer)()
            Else
                _oPriceMethod = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(15).Value,Integer))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(16).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(16).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSchedPriceDeterm = New Global.System.Nullable(Of Short)()
            Else
                _oSchedPriceDeterm = New Global.System.Nullable(Of Short)(CType(Me.Adapter.SelectCommand.Parameters(16).Value,Short))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(17).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(17).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSystemPriceDeterm = New Global.System.Nullable(Of Short)()
            Else
                _oSystemPriceDeterm = New Global.System.Nullable(Of Short)(CType(Me.Adapter.SelectCommand.Parameters(17).Value,Short))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(18).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(18).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPriceFromSched = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPriceFromSched = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(18).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(19).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(19).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oUnitPriceFromPromo = New Global.System.Nullable(Of Double)()
            Else
                _oUnitPriceFromPromo = New Global.System.Nullable(Of Double)(CType(Me.Adapter.SelectCommand.Parameters(19).Value,Double))
            End If
            If ((Me.Adapter.SelectCommand.Parameters(20).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(20).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSalesPromotionID = Nothing
            Else
                _oSalesPromotionID = CType(Me.Adapter.SelectCommand.Parameters(20).Value,String)
            End If
            If ((Me.Adapter.SelectCommand.Parameters(21).Value Is Nothing)  _
                        OrElse (Me.Adapter.SelectCommand.Parameters(21).Value.GetType Is GetType(Global.System.DBNull))) Then
                _oSalesPromotionKey = New Global.System.Nullable(Of Integer)()
            Else
                _oSalesPromotionKey = New Global.System.Nullable(Of Integer)(CType(Me.Adapter.SelectCommand.Parameters(21).Value,Integer))
            End If
            Return dataTable
        End Function
    End Class
    
End Namespace
