Partial Public Class CalvaTorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.FirstVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstVisit' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.FirstVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Birthday() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BirthdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anniversary() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.AnniversaryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anniversary' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.AnniversaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.SpecialDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialDay' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.SpecialDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payments() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PaymentsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payments' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PaymentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityStateZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.CityStateZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityStateZip' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.CityStateZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferredBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ReferredByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferredBy' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ReferredByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsMarkup() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PartsMarkupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsMarkup' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PartsMarkupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LaborRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborRate' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LaborRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxExempt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxExemptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxExempt' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxExemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNumber' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.AccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillStreet' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCity' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillState() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillState' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillPostalCode' in table 'CustomersMain' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillChargeLimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillChargeLimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillChargeLimit' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillChargeLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillAttention() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillAttentionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillAttention' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillAttentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.BillTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTerms' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.BillTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxExemptID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TaxExemptIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxExemptID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TaxExemptIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.TermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terms' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableOnlineLogin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EnableOnlineLoginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnlineLogin' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EnableOnlineLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LastLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLogin' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LastLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreferredEmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PreferredEmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreferredEmployeeID' in table 'CustomersMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PreferredEmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.PartsDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.PartsDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaborDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LaborDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LaborDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.OtherDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDiscount' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.OtherDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ImageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageName' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ImageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableApptMessage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.EnableApptMessageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableApptMessage' in table 'CustomersMain' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.EnableApptMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApptMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.ApptMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApptMessage' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.ApptMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoyaltyPoints() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.LoyaltyPointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyPoints' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.LoyaltyPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.UploadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upload' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.UploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uploaded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomersMain.UploadedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'CustomersMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomersMain.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableCustomersMain.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineCustIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.OnlineCustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineCustIDNull()
            Me(Me.tableCustomersMain.OnlineCustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomersMain.CompanyNameColumn)
        End Function
        
    End Class
    
End Class
