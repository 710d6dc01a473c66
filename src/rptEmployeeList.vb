Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The technician list: the EmployeesMain rows it is given.
''' </summary>
Public Class rptEmployeeList
    Inherits ReportClass
End Class
