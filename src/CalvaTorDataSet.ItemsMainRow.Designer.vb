Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ItemsMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableItemsMain As ItemsMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItemsMain = CType(Me.Table,ItemsMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnlineCustID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.OnlineCustIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineCustID' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.OnlineCustIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.ItemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.ItemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.SubCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCategory' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.SubCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NormalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.NormalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NormalPrice' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.NormalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.SalePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalePrice' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.SalePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.SaleStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleStartDate' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.SaleStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.SaleEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleEndDate' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.SaleEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayOnline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.DisplayOnlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayOnline' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.DisplayOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MinQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinQty' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MinQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkUp1Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MarkUp1PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp1Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MarkUp1PriceColumn) = value
            End Set
        End Property
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkUp2Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MarkUp2PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp2Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MarkUp2PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkUp3Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MarkUp3PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp3Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MarkUp3PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkUp4Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MarkUp4PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp4Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MarkUp4PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarkUp5Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.MarkUp5PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp5Price' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.MarkUp5PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.QuantityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.StockLevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockLevel' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.StockLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderQty() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.ReorderQtyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReorderQty' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.ReorderQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.VendorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorID' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.VendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.SupplierIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierID' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.SupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageName() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.ImageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageName' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.ImageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppliesToMake() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.AppliesToMakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppliesToMake' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.AppliesToMakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Tax1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Tax2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Tax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoreCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.CoreChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoreCharge' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.CoreChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc1Shelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc1ShelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc1Shelf' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc1ShelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc1QtyOnHand() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc1QtyOnHandColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc1QtyOnHand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc1QtyOnHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc1QtyBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc1QtyBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc1QtyBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc1QtyBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc2Shelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc2ShelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc2Shelf' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc2ShelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc2QtyOnHand() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc2QtyOnHandColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc2QtyOnHand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc2QtyOnHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc2QtyBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc2QtyBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc2QtyBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc2QtyBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc3Shelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc3ShelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc3Shelf' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc3ShelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc3QtyOnHand() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc3QtyOnHandColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc3QtyOnHand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc3QtyOnHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc3QtyBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc3QtyBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc3QtyBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc3QtyBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc4Shelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc4ShelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc4Shelf' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc4ShelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc4QtyOnHand() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc4QtyOnHandColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc4QtyOnHand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc4QtyOnHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc4QtyBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc4QtyBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc4QtyBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc4QtyBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc5Shelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc5ShelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc5Shelf' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc5ShelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc5QtyOnHand() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc5QtyOnHandColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc5QtyOnHand' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc5QtyOnHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc5QtyBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.Loc5QtyBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc5QtyBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.Loc5QtyBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalQtyOh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.TotalQtyOhColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalQtyOh' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.TotalQtyOhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalQtyBo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.TotalQtyBoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalQtyBo' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.TotalQtyBoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalBackOrdered() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.TotalBackOrderedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBackOrdered' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.TotalBackOrderedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPurchaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.LastPurchaseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPurchaseDate' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.LastPurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstimatedLaborHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.EstimatedLaborHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstimatedLaborHours' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.EstimatedLaborHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentsSsColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.AppointmentsSsColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppointmentsSsColor' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.AppointmentsSsColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnlineDuration() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.OnlineDurationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnlineDuration' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.OnlineDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.UploadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upload' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.UploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uploaded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableItemsMain.UploadedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'ItemsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemsMain.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableItemsMain.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineCustIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.OnlineCustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineCustIDNull()
            Me(Me.tableItemsMain.OnlineCustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tableItemsMain.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.ItemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemTypeNull()
            Me(Me.tableItemsMain.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tableItemsMain.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.BrandColumn)
        End Function
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrandNull()
            Me(Me.tableItemsMain.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableItemsMain.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubCategoryNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.SubCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubCategoryNull()
            Me(Me.tableItemsMain.SubCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableItemsMain.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableItemsMain.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNormalPriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.NormalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNormalPriceNull()
            Me(Me.tableItemsMain.NormalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalePriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.SalePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalePriceNull()
            Me(Me.tableItemsMain.SalePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaleStartDateNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.SaleStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaleStartDateNull()
            Me(Me.tableItemsMain.SaleStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaleEndDateNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.SaleEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaleEndDateNull()
            Me(Me.tableItemsMain.SaleEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayOnlineNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.DisplayOnlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayOnlineNull()
            Me(Me.tableItemsMain.DisplayOnlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinQtyNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MinQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinQtyNull()
            Me(Me.tableItemsMain.MinQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkUp1PriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MarkUp1PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkUp1PriceNull()
            Me(Me.tableItemsMain.MarkUp1PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkUp2PriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MarkUp2PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkUp2PriceNull()
            Me(Me.tableItemsMain.MarkUp2PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkUp3PriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MarkUp3PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkUp3PriceNull()
            Me(Me.tableItemsMain.MarkUp3PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkUp4PriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MarkUp4PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkUp4PriceNull()
            Me(Me.tableItemsMain.MarkUp4PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkUp5PriceNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.MarkUp5PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkUp5PriceNull()
            Me(Me.tableItemsMain.MarkUp5PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableItemsMain.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStockLevelNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.StockLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStockLevelNull()
            Me(Me.tableItemsMain.StockLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReorderQtyNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.ReorderQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReorderQtyNull()
            Me(Me.tableItemsMain.ReorderQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.VendorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorIDNull()
            Me(Me.tableItemsMain.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.SupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierIDNull()
            Me(Me.tableItemsMain.SupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.ImageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameNull()
            Me(Me.tableItemsMain.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppliesToMakeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.AppliesToMakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppliesToMakeNull()
            Me(Me.tableItemsMain.AppliesToMakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1Null() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Tax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1Null()
            Me(Me.tableItemsMain.Tax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2Null() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Tax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2Null()
            Me(Me.tableItemsMain.Tax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoreChargeNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.CoreChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoreChargeNull()
            Me(Me.tableItemsMain.CoreChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc1ShelfNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc1ShelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc1ShelfNull()
            Me(Me.tableItemsMain.Loc1ShelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc1QtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc1QtyOnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc1QtyOnHandNull()
            Me(Me.tableItemsMain.Loc1QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc1QtyBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc1QtyBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc1QtyBackOrderedNull()
            Me(Me.tableItemsMain.Loc1QtyBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc2ShelfNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc2ShelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc2ShelfNull()
            Me(Me.tableItemsMain.Loc2ShelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc2QtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc2QtyOnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc2QtyOnHandNull()
            Me(Me.tableItemsMain.Loc2QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc2QtyBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc2QtyBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc2QtyBackOrderedNull()
            Me(Me.tableItemsMain.Loc2QtyBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc3ShelfNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc3ShelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc3ShelfNull()
            Me(Me.tableItemsMain.Loc3ShelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc3QtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc3QtyOnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc3QtyOnHandNull()
            Me(Me.tableItemsMain.Loc3QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc3QtyBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc3QtyBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc3QtyBackOrderedNull()
            Me(Me.tableItemsMain.Loc3QtyBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc4ShelfNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc4ShelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc4ShelfNull()
            Me(Me.tableItemsMain.Loc4ShelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc4QtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc4QtyOnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc4QtyOnHandNull()
            Me(Me.tableItemsMain.Loc4QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc4QtyBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc4QtyBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc4QtyBackOrderedNull()
            Me(Me.tableItemsMain.Loc4QtyBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc5ShelfNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc5ShelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc5ShelfNull()
            Me(Me.tableItemsMain.Loc5ShelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc5QtyOnHandNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc5QtyOnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc5QtyOnHandNull()
            Me(Me.tableItemsMain.Loc5QtyOnHandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoc5QtyBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.Loc5QtyBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoc5QtyBackOrderedNull()
            Me(Me.tableItemsMain.Loc5QtyBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalQtyOhNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.TotalQtyOhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalQtyOhNull()
            Me(Me.tableItemsMain.TotalQtyOhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalQtyBoNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.TotalQtyBoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalQtyBoNull()
            Me(Me.tableItemsMain.TotalQtyBoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalBackOrderedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.TotalBackOrderedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalBackOrderedNull()
            Me(Me.tableItemsMain.TotalBackOrderedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPurchaseDateNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.LastPurchaseDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPurchaseDateNull()
            Me(Me.tableItemsMain.LastPurchaseDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableItemsMain.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableItemsMain.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstimatedLaborHoursNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.EstimatedLaborHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstimatedLaborHoursNull()
            Me(Me.tableItemsMain.EstimatedLaborHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppointmentsSsColorNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.AppointmentsSsColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppointmentsSsColorNull()
            Me(Me.tableItemsMain.AppointmentsSsColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.AppIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppIDNull()
            Me(Me.tableItemsMain.AppIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineDurationNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.OnlineDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineDurationNull()
            Me(Me.tableItemsMain.OnlineDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.UploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadNull()
            Me(Me.tableItemsMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableItemsMain.UploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadedNull()
            Me(Me.tableItemsMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
