Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ItemsMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOnlineCustID As Global.System.Data.DataColumn
        
        Private columnItemCode As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSubCategory As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnNormalPrice As Global.System.Data.DataColumn
        
        Private columnSalePrice As Global.System.Data.DataColumn
        
        Private columnSaleStartDate As Global.System.Data.DataColumn
        
        Private columnSaleEndDate As Global.System.Data.DataColumn
        
        Private columnDisplayOnline As Global.System.Data.DataColumn
        
        Private columnMinQty As Global.System.Data.DataColumn
        
        Private columnMarkUp1Price As Global.System.Data.DataColumn
        
        Private columnMarkUp2Price As Global.System.Data.DataColumn
        
        Private columnMarkUp3Price As Global.System.Data.DataColumn
        
        Private columnMarkUp4Price As Global.System.Data.DataColumn
        
        Private columnMarkUp5Price As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnStockLevel As Global.System.Data.DataColumn
        
        Private columnReorderQty As Global.System.Data.DataColumn
        
        Private columnVendorID As Global.System.Data.DataColumn
        
        Private columnSupplierID As Global.System.Data.DataColumn
        
        Private columnImageName As Global.System.Data.DataColumn
        
        Private columnAppliesToMake As Global.System.Data.DataColumn
        
        Private columnTax1 As Global.System.Data.DataColumn
        
        Private columnTax2 As Global.System.Data.DataColumn
        
        Private columnCoreCharge As Global.System.Data.DataColumn
        
        Private columnLoc1Shelf As Global.System.Data.DataColumn
        
        Private columnLoc1QtyOnHand As Global.System.Data.DataColumn
        
        Private columnLoc1QtyBackOrdered As Global.System.Data.DataColumn
        
        Private columnLoc2Shelf As Global.System.Data.DataColumn
        
        Private columnLoc2QtyOnHand As Global.System.Data.DataColumn
        
        Private columnLoc2QtyBackOrdered As Global.System.Data.DataColumn
        
        Private columnLoc3Shelf As Global.System.Data.DataColumn
        
        Private columnLoc3QtyOnHand As Global.System.Data.DataColumn
        
        Private columnLoc3QtyBackOrdered As Global.System.Data.DataColumn
        
        Private columnLoc4Shelf As Global.System.Data.DataColumn
        
        Private columnLoc4QtyOnHand As Global.System.Data.DataColumn
        
        Private columnLoc4QtyBackOrdered As Global.System.Data.DataColumn
        
        Private columnLoc5Shelf As Global.System.Data.DataColumn
        
        Private columnLoc5QtyOnHand As Global.System.Data.DataColumn
        
        Private columnLoc5QtyBackOrdered As Global.System.Data.DataColumn
        
        Private columnTotalQtyOh As Global.System.Data.DataColumn
        
        Private columnTotalQtyBo As Global.System.Data.DataColumn
        
        Private columnTotalBackOrdered As Global.System.Data.DataColumn
        
        Private columnLastPurchaseDate As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEstimatedLaborHours As Global.System.Data.DataColumn
        
        Private columnAppointmentsSsColor As Global.System.Data.DataColumn
        
        Private columnAppID As Global.System.Data.DataColumn
        
        Private columnOnlineDuration As Global.System.Data.DataColumn
        
        Private columnUpload As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItemsMain"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineCustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnlineCustID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NormalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaleStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaleEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkUp1PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkUp1Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkUp2PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkUp2Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkUp3PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkUp3Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkUp4PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkUp4Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkUp5PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkUp5Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StockLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReorderQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReorderQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppliesToMakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppliesToMake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoreChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoreCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc1ShelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc1Shelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc1QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc1QtyOnHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc1QtyBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc1QtyBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc2ShelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc2Shelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc2QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc2QtyOnHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc2QtyBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc2QtyBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc3ShelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc3Shelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc3QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc3QtyOnHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc3QtyBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc3QtyBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc4ShelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc4Shelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc4QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc4QtyOnHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc4QtyBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc4QtyBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc5ShelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc5Shelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc5QtyOnHandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc5QtyOnHand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loc5QtyBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoc5QtyBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalQtyOhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalQtyOh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalQtyBoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalQtyBo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalBackOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBackOrdered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstimatedLaborHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedLaborHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppointmentsSsColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppointmentsSsColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnlineDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        '''<summary>
        '''Occurs when the specified column value is changing.
        '''</summary>
        Public Event ItemsMainRowChanging As ItemsMainRowChangeEventHandler
        
        '''<summary>
        '''Occurs when the specified column value has been changed.
        '''</summary>
        Public Event ItemsMainRowChanged As ItemsMainRowChangeEventHandler
        
        '''<summary>
        '''Occurs when the row is being deleted.
        '''</summary>
        Public Event ItemsMainRowDeleting As ItemsMainRowChangeEventHandler
        
        '''<summary>
        '''Occurs when the row has been deleted.
        '''</summary>
        Public Event ItemsMainRowDeleted As ItemsMainRowChangeEventHandler
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ItemsMainRow
            Get
                Return CType(Me.Rows(index),ItemsMainRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddItemsMainRow(ByVal row As ItemsMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddItemsMainRow( _
                    ByVal OnlineCustID As Integer,  _
                    ByVal ItemCode As String,  _
                    ByVal ItemType As String,  _
                    ByVal ItemName As String,  _
                    ByVal Brand As String,  _
                    ByVal Category As String,  _
                    ByVal SubCategory As String,  _
                    ByVal Comments As String,  _
                    ByVal Price As Decimal,  _
                    ByVal NormalPrice As Decimal,  _
                    ByVal SalePrice As Decimal,  _
                    ByVal SaleStartDate As Date,  _
                    ByVal SaleEndDate As Date,  _
                    ByVal DisplayOnline As Boolean,  _
                    ByVal MinQty As Integer,  _
                    ByVal MarkUp1Price As Decimal,  _
                    ByVal MarkUp2Price As Decimal,  _
                    ByVal MarkUp3Price As Decimal,  _
                    ByVal MarkUp4Price As Decimal,  _
                    ByVal MarkUp5Price As Decimal,  _
                    ByVal Quantity As Short,  _
                    ByVal StockLevel As Integer,  _
                    ByVal ReorderQty As Short,  _
                    ByVal VendorID As String,  _
                    ByVal SupplierID As Integer,  _
                    ByVal ImageName As String,  _
                    ByVal AppliesToMake As String,  _
                    ByVal Tax1 As Short,  _
                    ByVal Tax2 As Short,  _
                    ByVal CoreCharge As Decimal,  _
                    ByVal Loc1Shelf As String,  _
                    ByVal Loc1QtyOnHand As Double,  _
                    ByVal Loc1QtyBackOrdered As Double,  _
                    ByVal Loc2Shelf As String,  _
                    ByVal Loc2QtyOnHand As Double,  _
                    ByVal Loc2QtyBackOrdered As Double,  _
                    ByVal Loc3Shelf As String,  _
                    ByVal Loc3QtyOnHand As Double,  _
                    ByVal Loc3QtyBackOrdered As Double,  _
                    ByVal Loc4Shelf As String,  _
                    ByVal Loc4QtyOnHand As Double,  _
                    ByVal Loc4QtyBackOrdered As Double,  _
                    ByVal Loc5Shelf As String,  _
                    ByVal Loc5QtyOnHand As Double,  _
                    ByVal Loc5QtyBackOrdered As Double,  _
                    ByVal TotalQtyOh As Double,  _
                    ByVal TotalQtyBo As Double,  _
                    ByVal TotalBackOrdered As Double,  _
                    ByVal LastPurchaseDate As Date,  _
                    ByVal Cost As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal EstimatedLaborHours As Decimal,  _
                    ByVal AppointmentsSsColor As Integer,  _
                    ByVal AppID As String,  _
                    ByVal OnlineDuration As String,  _
                    ByVal Upload As Boolean,  _
                    ByVal Uploaded As Boolean) As ItemsMainRow
            Dim rowItemsMainRow As ItemsMainRow = CType(Me.NewRow,ItemsMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OnlineCustID, ItemCode, ItemType, ItemName, Brand, Category, SubCategory, Comments, Price, NormalPrice, SalePrice, SaleStartDate, SaleEndDate, DisplayOnline, MinQty, MarkUp1Price, MarkUp2Price, MarkUp3Price, MarkUp4Price, MarkUp5Price, Quantity, StockLevel, ReorderQty, VendorID, SupplierID, ImageName, AppliesToMake, Tax1, Tax2, CoreCharge, Loc1Shelf, Loc1QtyOnHand, Loc1QtyBackOrdered, Loc2Shelf, Loc2QtyOnHand, Loc2QtyBackOrdered, Loc3Shelf, Loc3QtyOnHand, Loc3QtyBackOrdered, Loc4Shelf, Loc4QtyOnHand, Loc4QtyBackOrdered, Loc5Shelf, Loc5QtyOnHand, Loc5QtyBackOrdered, TotalQtyOh, TotalQtyBo, TotalBackOrdered, LastPurchaseDate, Cost, Notes, EstimatedLaborHours, AppointmentsSsColor, AppID, OnlineDuration, Upload, Uploaded}
            rowItemsMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemsMainRow)
            Return rowItemsMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemsMainDataTable = CType(MyBase.Clone,ItemsMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemsMainDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOnlineCustID = MyBase.Columns("OnlineCustID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSubCategory = MyBase.Columns("SubCategory")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnNormalPrice = MyBase.Columns("NormalPrice")
            Me.columnSalePrice = MyBase.Columns("SalePrice")
            Me.columnSaleStartDate = MyBase.Columns("SaleStartDate")
            Me.columnSaleEndDate = MyBase.Columns("SaleEndDate")
            Me.columnDisplayOnline = MyBase.Columns("DisplayOnline")
            Me.columnMinQty = MyBase.Columns("MinQty")
            Me.columnMarkUp1Price = MyBase.Columns("MarkUp1Price")
            Me.columnMarkUp2Price = MyBase.Columns("MarkUp2Price")
            Me.columnMarkUp3Price = MyBase.Columns("MarkUp3Price")
            Me.columnMarkUp4Price = MyBase.Columns("MarkUp4Price")
            Me.columnMarkUp5Price = MyBase.Columns("MarkUp5Price")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnStockLevel = MyBase.Columns("StockLevel")
            Me.columnReorderQty = MyBase.Columns("ReorderQty")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnSupplierID = MyBase.Columns("SupplierID")
            Me.columnImageName = MyBase.Columns("ImageName")
            Me.columnAppliesToMake = MyBase.Columns("AppliesToMake")
            Me.columnTax1 = MyBase.Columns("Tax1")
            Me.columnTax2 = MyBase.Columns("Tax2")
            Me.columnCoreCharge = MyBase.Columns("CoreCharge")
            Me.columnLoc1Shelf = MyBase.Columns("Loc1Shelf")
            Me.columnLoc1QtyOnHand = MyBase.Columns("Loc1QtyOnHand")
            Me.columnLoc1QtyBackOrdered = MyBase.Columns("Loc1QtyBackOrdered")
            Me.columnLoc2Shelf = MyBase.Columns("Loc2Shelf")
            Me.columnLoc2QtyOnHand = MyBase.Columns("Loc2QtyOnHand")
            Me.columnLoc2QtyBackOrdered = MyBase.Columns("Loc2QtyBackOrdered")
            Me.columnLoc3Shelf = MyBase.Columns("Loc3Shelf")
            Me.columnLoc3QtyOnHand = MyBase.Columns("Loc3QtyOnHand")
            Me.columnLoc3QtyBackOrdered = MyBase.Columns("Loc3QtyBackOrdered")
            Me.columnLoc4Shelf = MyBase.Columns("Loc4Shelf")
            Me.columnLoc4QtyOnHand = MyBase.Columns("Loc4QtyOnHand")
            Me.columnLoc4QtyBackOrdered = MyBase.Columns("Loc4QtyBackOrdered")
            Me.columnLoc5Shelf = MyBase.Columns("Loc5Shelf")
            Me.columnLoc5QtyOnHand = MyBase.Columns("Loc5QtyOnHand")
            Me.columnLoc5QtyBackOrdered = MyBase.Columns("Loc5QtyBackOrdered")
            Me.columnTotalQtyOh = MyBase.Columns("TotalQtyOh")
            Me.columnTotalQtyBo = MyBase.Columns("TotalQtyBo")
            Me.columnTotalBackOrdered = MyBase.Columns("TotalBackOrdered")
            Me.columnLastPurchaseDate = MyBase.Columns("LastPurchaseDate")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnEstimatedLaborHours = MyBase.Columns("EstimatedLaborHours")
            Me.columnAppointmentsSsColor = MyBase.Columns("AppointmentsSsColor")
            Me.columnAppID = MyBase.Columns("AppID")
            Me.columnOnlineDuration = MyBase.Columns("OnlineDuration")
            Me.columnUpload = MyBase.Columns("Upload")
            Me.columnUploaded = MyBase.Columns("Uploaded")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOnlineCustID = New Global.System.Data.DataColumn("OnlineCustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlineCustID)
            Me.columnItemCode = New Global.System.Data.DataColumn("ItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSubCategory = New Global.System.Data.DataColumn("SubCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategory)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnNormalPrice = New Global.System.Data.DataColumn("NormalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalPrice)
            Me.columnSalePrice = New Global.System.Data.DataColumn("SalePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalePrice)
            Me.columnSaleStartDate = New Global.System.Data.DataColumn("SaleStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleStartDate)
            Me.columnSaleEndDate = New Global.System.Data.DataColumn("SaleEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleEndDate)
            Me.columnDisplayOnline = New Global.System.Data.DataColumn("DisplayOnline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOnline)
            Me.columnMinQty = New Global.System.Data.DataColumn("MinQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinQty)
            Me.columnMarkUp1Price = New Global.System.Data.DataColumn("MarkUp1Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkUp1Price)
            Me.columnMarkUp2Price = New Global.System.Data.DataColumn("MarkUp2Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkUp2Price)
            Me.columnMarkUp3Price = New Global.System.Data.DataColumn("MarkUp3Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkUp3Price)
            Me.columnMarkUp4Price = New Global.System.Data.DataColumn("MarkUp4Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkUp4Price)
            Me.columnMarkUp5Price = New Global.System.Data.DataColumn("MarkUp5Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkUp5Price)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnStockLevel = New Global.System.Data.DataColumn("StockLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockLevel)
            Me.columnReorderQty = New Global.System.Data.DataColumn("ReorderQty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderQty)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnSupplierID = New Global.System.Data.DataColumn("SupplierID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierID)
            Me.columnImageName = New Global.System.Data.DataColumn("ImageName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageName)
            Me.columnAppliesToMake = New Global.System.Data.DataColumn("AppliesToMake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppliesToMake)
            Me.columnTax1 = New Global.System.Data.DataColumn("Tax1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax1)
            Me.columnTax2 = New Global.System.Data.DataColumn("Tax2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax2)
            Me.columnCoreCharge = New Global.System.Data.DataColumn("CoreCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoreCharge)
            Me.columnLoc1Shelf = New Global.System.Data.DataColumn("Loc1Shelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc1Shelf)
            Me.columnLoc1QtyOnHand = New Global.System.Data.DataColumn("Loc1QtyOnHand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc1QtyOnHand)
            Me.columnLoc1QtyBackOrdered = New Global.System.Data.DataColumn("Loc1QtyBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc1QtyBackOrdered)
            Me.columnLoc2Shelf = New Global.System.Data.DataColumn("Loc2Shelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc2Shelf)
            Me.columnLoc2QtyOnHand = New Global.System.Data.DataColumn("Loc2QtyOnHand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc2QtyOnHand)
            Me.columnLoc2QtyBackOrdered = New Global.System.Data.DataColumn("Loc2QtyBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc2QtyBackOrdered)
            Me.columnLoc3Shelf = New Global.System.Data.DataColumn("Loc3Shelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc3Shelf)
            Me.columnLoc3QtyOnHand = New Global.System.Data.DataColumn("Loc3QtyOnHand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc3QtyOnHand)
            Me.columnLoc3QtyBackOrdered = New Global.System.Data.DataColumn("Loc3QtyBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc3QtyBackOrdered)
            Me.columnLoc4Shelf = New Global.System.Data.DataColumn("Loc4Shelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc4Shelf)
            Me.columnLoc4QtyOnHand = New Global.System.Data.DataColumn("Loc4QtyOnHand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc4QtyOnHand)
            Me.columnLoc4QtyBackOrdered = New Global.System.Data.DataColumn("Loc4QtyBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc4QtyBackOrdered)
            Me.columnLoc5Shelf = New Global.System.Data.DataColumn("Loc5Shelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc5Shelf)
            Me.columnLoc5QtyOnHand = New Global.System.Data.DataColumn("Loc5QtyOnHand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc5QtyOnHand)
            Me.columnLoc5QtyBackOrdered = New Global.System.Data.DataColumn("Loc5QtyBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoc5QtyBackOrdered)
            Me.columnTotalQtyOh = New Global.System.Data.DataColumn("TotalQtyOh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalQtyOh)
            Me.columnTotalQtyBo = New Global.System.Data.DataColumn("TotalQtyBo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalQtyBo)
            Me.columnTotalBackOrdered = New Global.System.Data.DataColumn("TotalBackOrdered", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBackOrdered)
            Me.columnLastPurchaseDate = New Global.System.Data.DataColumn("LastPurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPurchaseDate)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnEstimatedLaborHours = New Global.System.Data.DataColumn("EstimatedLaborHours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedLaborHours)
            Me.columnAppointmentsSsColor = New Global.System.Data.DataColumn("AppointmentsSsColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppointmentsSsColor)
            Me.columnAppID = New Global.System.Data.DataColumn("AppID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppID)
            Me.columnOnlineDuration = New Global.System.Data.DataColumn("OnlineDuration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlineDuration)
            Me.columnUpload = New Global.System.Data.DataColumn("Upload", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpload)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnID.AutoIncrement = true
            Me.columnItemCode.MaxLength = 50
            Me.columnItemType.MaxLength = 50
            Me.columnItemName.MaxLength = 50
            Me.columnBrand.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            Me.columnSubCategory.MaxLength = 50
            Me.columnComments.MaxLength = 536870910
            Me.columnVendorID.MaxLength = 536870910
            Me.columnImageName.MaxLength = 536870910
            Me.columnAppliesToMake.MaxLength = 50
            Me.columnLoc1Shelf.MaxLength = 536870910
            Me.columnLoc2Shelf.MaxLength = 536870910
            Me.columnLoc3Shelf.MaxLength = 536870910
            Me.columnLoc4Shelf.MaxLength = 536870910
            Me.columnLoc5Shelf.MaxLength = 536870910
            Me.columnNotes.MaxLength = 536870910
            Me.columnAppID.MaxLength = 50
            Me.columnOnlineDuration.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewItemsMainRow() As ItemsMainRow
            Return CType(Me.NewRow,ItemsMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemsMainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemsMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ItemsMainRowChanged(Me, New ItemsMainRowChangeEvent(CType(e.Row,ItemsMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ItemsMainRowChanging(Me, New ItemsMainRowChangeEvent(CType(e.Row,ItemsMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ItemsMainRowDeleted(Me, New ItemsMainRowChangeEvent(CType(e.Row,ItemsMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ItemsMainRowDeleting(Me, New ItemsMainRowChangeEvent(CType(e.Row,ItemsMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveItemsMainRow(ByVal row As ItemsMainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CalvaTorDataSet = New CalvaTorDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ItemsMainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
