Imports Auto_Shop_Invoicer
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' Reports: the customer list and the technician list show this shop's rows in the report viewer
''' and close with their Close button.
''' </summary>
Public Class ReportsTests

    ''' <summary>
    ''' The column's values in the grid that the viewer shows for the report's one table.
    ''' </summary>
    Private Shared Function Shown(ByVal viewer As CrystalReportViewer, ByVal column As String) As String()
        ' The grid is taken from the viewer's first child control. Single fails if that control
        ' holds no grid or more than one.
        Dim grid = viewer.Controls(0).Controls.OfType(Of DataGridView)().Single()
        ' Cells are read by column name. A report with no rows gives an empty array, which the
        ' empty-list test expects.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    <Fact>
    Public Sub CustomerListShowsThisShopsCustomers()
        Run(Sub()
                ' The row with AppID 2 must not appear, so only this shop's two customers are
                ' expected.
                Start("insert into CustomersMain (FullName, AppID) values ('Ann Lee', '1'), ('Bob Ray', '1'), ('Other Shop', '2')")
                Dim report As Form = Nothing
                Dim names As String() = Nothing
                OnNext(Sub(f)
                           report = f
                           names = Shown(CType(f, frmRptCustomerList).CrystalReportViewer1, "FullName")
                           CType(f, frmRptCustomerList).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.CustomerListToolStripMenuItem.PerformClick()
                Assert.Equal({"Ann Lee", "Bob Ray"}, names)
                ' The form is kept so that its visibility can be checked after its Close button
                ' has run.
                Assert.False(report.Visible)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub TechnicianListShowsThisShopsEmployees()
        Run(Sub()
                ' Technicians come from EmployeesMain, and again the AppID 2 row must be left out.
                Start("insert into EmployeesMain (FullName, AppID) values ('Carl Diaz', '1'), ('Dana Fox', '1'), ('Other Shop', '2')")
                Dim report As Form = Nothing
                Dim names As String() = Nothing
                OnNext(Sub(f)
                           report = f
                           names = Shown(CType(f, frmRptEmployeeList).CrystalReportViewer1, "FullName")
                           CType(f, frmRptEmployeeList).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.TechnicianListToolStripMenuItem.PerformClick()
                Assert.Equal({"Carl Diaz", "Dana Fox"}, names)
                Assert.False(report.Visible)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ListsWithoutRowsAreEmptyWithoutAnError()
        Run(Sub()
                Start()
                ' Both arrays are assigned inside the two steps, which run in the order of the two
                ' menu clicks below.
                Dim customers, employees As String()
                OnNext(Sub(f)
                           customers = Shown(CType(f, frmRptCustomerList).CrystalReportViewer1, "FullName")
                           CType(f, frmRptCustomerList).btnClose.PerformClick()
                       End Sub,
                       Sub(f)
                           employees = Shown(CType(f, frmRptEmployeeList).CrystalReportViewer1, "FullName")
                           CType(f, frmRptEmployeeList).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.CustomerListToolStripMenuItem.PerformClick()
                Forms.frmMain.TechnicianListToolStripMenuItem.PerformClick()
                Assert.Empty(customers)
                Assert.Empty(employees)
                Assert.Empty(Messages)
            End Sub)
    End Sub
End Class
