Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The customer list: the CustomersMain rows it is given.
''' </summary>
Public Class rptCustomerList
    Inherits ReportClass
End Class
