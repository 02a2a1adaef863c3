Option Strict Off
Option Explicit On

Partial Public Class MASDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spwcWSItemPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemPriceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls sets the column order, and that order is the
            ' order ItemArray uses.
            Me.columnItemKey = New Global.System.Data.DataColumn("ItemKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemKey)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnConfiguratorNo = New Global.System.Data.DataColumn("ConfiguratorNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfiguratorNo)
            Me.columnMinSaleQty = New Global.System.Data.DataColumn("MinSaleQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSaleQty)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnItemTypeDesc = New Global.System.Data.DataColumn("ItemTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTypeDesc)
            Me.columnBuildType = New Global.System.Data.DataColumn("BuildType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildType)
            Me.columnStockStatus = New Global.System.Data.DataColumn("StockStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockStatus)
            Me.columnReplacedBy = New Global.System.Data.DataColumn("ReplacedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplacedBy)
            Me.columnCalmeroGramWt = New Global.System.Data.DataColumn("CalmeroGramWt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalmeroGramWt)
            Me.columnParentPart = New Global.System.Data.DataColumn("ParentPart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentPart)
            Me.columnReplaces = New Global.System.Data.DataColumn("Replaces", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplaces)
            Me.columnSpecPartNum = New Global.System.Data.DataColumn("SpecPartNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecPartNum)
            Me.columnShortDesc = New Global.System.Data.DataColumn("ShortDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortDesc)
            Me.columnLongDesc = New Global.System.Data.DataColumn("LongDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongDesc)
            Me.columnStdPrice = New Global.System.Data.DataColumn("StdPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdPrice)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnSheet1Price = New Global.System.Data.DataColumn("Sheet1Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet1Price)
            Me.columnSheet2Price = New Global.System.Data.DataColumn("Sheet2Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet2Price)
            Me.columnSheet3Price = New Global.System.Data.DataColumn("Sheet3Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet3Price)
            Me.columnSheet4Price = New Global.System.Data.DataColumn("Sheet4Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheet4Price)
            Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnSalesProdLineID = New Global.System.Data.DataColumn("SalesProdLineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesProdLineID)
            Me.columnSalesUnitMeasKey = New Global.System.Data.DataColumn("SalesUnitMeasKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesUnitMeasKey)
            ' The True argument makes ItemKey the table's primary key. Adding a second row with an
            ' ItemKey already present throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemKey}, true))
            Me.columnItemKey.AllowDBNull = false
            Me.columnItemKey.Unique = true
            Me.columnItemID.AllowDBNull = false
            ' String columns with MaxLength reject longer values on assignment. For example, a
            ' 31-character ItemID throws ArgumentException instead of being cut to 30 characters.
            Me.columnItemID.MaxLength = 30
            Me.columnConfiguratorNo.MaxLength = 10
            ' Columns with AllowDBNull False reject a null or missing value when the row is added
            ' or its edit ends. Columns without this setting, such as ConfiguratorNo or
            ' StockStatus, may stay null.
            Me.columnMinSaleQty.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' StatusDesc, ItemTypeDesc and EffectiveDate are read-only. Assigning them on a row
            ' that is already in the table throws ReadOnlyException, so their values arrive
            ' through loading.
            Me.columnStatusDesc.ReadOnly = true
            Me.columnStatusDesc.MaxLength = 12
            Me.columnItemType.AllowDBNull = false
            Me.columnItemTypeDesc.ReadOnly = true
            Me.columnItemTypeDesc.MaxLength = 13
            Me.columnBuildType.AllowDBNull = false
            Me.columnBuildType.MaxLength = 3
            Me.columnStockStatus.MaxLength = 2
            ' ReplacedBy allows 30 characters while Replaces allows 15, so an ID that fits the
            ' first may not fit the second.
            Me.columnReplacedBy.MaxLength = 30
            Me.columnCalmeroGramWt.MaxLength = 15
            Me.columnParentPart.MaxLength = 15
            Me.columnReplaces.MaxLength = 15
            Me.columnSpecPartNum.MaxLength = 15
            Me.columnShortDesc.AllowDBNull = false
            Me.columnShortDesc.MaxLength = 40
            Me.columnLongDesc.AllowDBNull = false
            Me.columnLongDesc.MaxLength = 255
            Me.columnStdPrice.AllowDBNull = false
            Me.columnEffectiveDate.ReadOnly = true
            Me.columnSalesProdLineID.AllowDBNull = false
            Me.columnSalesProdLineID.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewspwcWSItemPriceRow() As spwcWSItemPriceRow
            ' NewRow returns a detached row with the table's schema. It is not part of the table
            ' until it is added.
            Return CType(Me.NewRow,spwcWSItemPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is built here, so the casts to the typed row in the
            ' event handlers succeed.
            Return New spwcWSItemPriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSItemPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event is raised before the
            ' typed one.
            MyBase.OnRowChanged(e)
            RaiseEvent spwcWSItemPriceRowChanged(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spwcWSItemPriceRowChanging(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spwcWSItemPriceRowDeleted(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spwcWSItemPriceRowDeleting(Me, New spwcWSItemPriceRowChangeEvent(CType(e.Row,spwcWSItemPriceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovespwcWSItemPriceRow(ByVal row As spwcWSItemPriceRow)
            ' Remove takes the row out immediately instead of marking it Deleted. No delete for it
            ' is left pending in the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MASDataSet = New MASDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard lets zero to any number of XML Schema elements precede the data,
            ' so an inline schema may appear or be absent. Decimal.MaxValue stands for unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard has MinOccurs 1, so the payload must carry exactly one
            ' diffgram element with the rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes tie the described type to this DataSet's namespace and to this
            ' table type's name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spwcWSItemPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An XmlSchemaSet may already hold a schema for this namespace, for example when
            ' several tables of the same DataSet are described into one set. The loop below looks
            ' for one that is byte-for-byte identical, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once. Each candidate is written into s2 and
                    ' compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so bytes from an earlier, longer
                        ' schema cannot remain at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be equal, so only
                        ' same-length pairs are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reading stops at the first differing byte. The stream position
                            ' therefore reaches the end only when every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the set had no schema for the namespace or none of them
            ' matched. A different schema with the same target namespace is still added beside the
            ' existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spwcWSItemBOMCompDataTable
        Inherits Global.System.Data.TypedTableBase(Of spwcWSItemBOMCompRow)
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnBOMItem As Global.System.Data.DataColumn
        
        Private columnBOMQTYREQ As Global.System.Data.DataColumn
        
        Private columnQTYHAND As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spwcWSItemBOMComp"
            ' Column setup runs between BeginInit and EndInit, so the table is only marked fully
            ' initialized once every column and rule exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning DataSet's value. A
            ' matching value is left unset, so this table keeps following the DataSet instead of
            ' being fixed to a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, so two equal
            ' cultures match even if they are different objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Columns come back from the serialized data here. InitVars only binds the fields to
            ' them by name; InitClass would add a second set of columns.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BOMItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BOMQTYREQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOMQTYREQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTYHANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTYHAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until the changes are accepted, so this
                ' count can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spwcWSItemBOMCompRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index),spwcWSItemBOMCompRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event spwcWSItemBOMCompRowChanging As spwcWSItemBOMCompRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event spwcWSItemBOMCompRowChanged As spwcWSItemBOMCompRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event spwcWSItemBOMCompRowDeleting As spwcWSItemBOMCompRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event spwcWSItemBOMCompRowDeleted As spwcWSItemBOMCompRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddspwcWSItemBOMCompRow(ByVal row As spwcWSItemBOMCompRow)
            ' Add throws if the row already belongs to a table, or if it breaks a null or length
            ' rule.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddspwcWSItemBOMCompRow(ByVal ItemID As String, ByVal BOMItem As String, ByVal BOMQTYREQ As Decimal, ByVal QTYHAND As Decimal) As spwcWSItemBOMCompRow
            Dim rowspwcWSItemBOMCompRow As spwcWSItemBOMCompRow = CType(Me.NewRow,spwcWSItemBOMCompRow)
            ' The array order must match the order of the Columns.Add calls in InitClass: ItemID,
            ' BOMItem, BOMQTYREQ, QTYHAND. A reordered array puts values into the wrong columns or
            ' fails on type conversion.
            Dim columnValuesArray() As Object = New Object() {ItemID, BOMItem, BOMQTYREQ, QTYHAND}
            rowspwcWSItemBOMCompRow.ItemArray = columnValuesArray
            ' Null and length rules are checked here. For example, a Nothing ItemID or a BOMItem
            ' longer than 30 characters throws, and the row is not added.
            Me.Rows.Add(rowspwcWSItemBOMCompRow)
            Return rowspwcWSItemBOMCompRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spwcWSItemBOMCompDataTable = CType(MyBase.Clone,spwcWSItemBOMCompDataTable)
            ' The clone holds its own column objects. Rebinding the fields ties the clone's typed
            ' accessors to those columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spwcWSItemBOMCompDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a name is absent, the field stays Nothing, and any
            ' later access through that column property fails.
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnBOMItem = MyBase.Columns("BOMItem")
            Me.columnBOMQTYREQ = MyBase.Columns("BOMQTYREQ")
            Me.columnQTYHAND = MyBase.Columns("QTYHAND")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnBOMItem = New Global.System.Data.DataColumn("BOMItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMItem)
            Me.columnBOMQTYREQ = New Global.System.Data.DataColumn("BOMQTYREQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOMQTYREQ)
            Me.columnQTYHAND = New Global.System.Data.DataColumn("QTYHAND", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTYHAND)
            Me.columnItemID.AllowDBNull = false
            ' ItemID and BOMItem allow 30 characters, the same limit as ItemID in the price table.
            Me.columnItemID.MaxLength = 30
            Me.columnBOMItem.AllowDBNull = false
            Me.columnBOMItem.MaxLength = 30
            Me.columnBOMQTYREQ.AllowDBNull = false
            ' QTYHAND is the only column here that may be null, and it is read-only once the row
            ' is in the table.
            Me.columnQTYHAND.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewspwcWSItemBOMCompRow() As spwcWSItemBOMCompRow
            Return CType(Me.NewRow,spwcWSItemBOMCompRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spwcWSItemBOMCompRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spwcWSItemBOMCompRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spwcWSItemBOMCompRowChanged(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spwcWSItemBOMCompRowChanging(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spwcWSItemBOMCompRowDeleted(Me, New spwcWSItemBOMCompRowChangeEvent(CType(e.Row,spwcWSItemBOMCompRow), e.Action))
        End Sub
        
    End Class
    
End Class
