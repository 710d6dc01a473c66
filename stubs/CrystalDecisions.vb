' Stand-in for Crystal Reports (CrystalDecisions.*), a renderer that can't be had here. A report is
' only the data it was given: the viewer shows each of its tables, and each subreport's, as a grid
' of rows with the table's name above it. Only the members that the program calls are here.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Friend ReadOnly Tables As New List(Of DataTable)
        Public ReadOnly Subreports As New List(Of ReportDocument)

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Tables.Clear()
            If dataSet IsNot Nothing Then Tables.AddRange(dataSet.Tables.Cast(Of DataTable))
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly pnlPage As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private objReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        ''' <summary>
        ''' The top strip stands where Crystal's toolbar is: the report forms put their Close button there.
        ''' </summary>
        Public Sub New()
            Padding = New Padding(0, 45, 0, 0)
            Controls.Add(pnlPage)
        End Sub

        Public Property ReportSource As Object
            Get
                Return objReportSource
            End Get
            Set(ByVal value As Object)
                objReportSource = value
                pnlPage.Controls.Clear()
                ShowReport(value)
            End Set
        End Property

        Private Sub ShowReport(ByVal report As CrystalReports.Engine.ReportDocument)
            For Each table In report.Tables
                pnlPage.Controls.Add(New Label With {.Text = table.TableName, .AutoSize = True})
                Dim grid As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .Width = pnlPage.ClientSize.Width - 25, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
                grid.Height = grid.ColumnHeadersHeight + (table.Rows.Count + 1) * grid.RowTemplate.Height
                pnlPage.Controls.Add(grid)
                grid.DataSource = table
            Next
            For Each subreport In report.Subreports
                ShowReport(subreport)
            Next
        End Sub
    End Class

End Namespace
