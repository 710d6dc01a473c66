Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsMainRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
