' Stand-in for Microsoft's ReportViewer control (Microsoft.Reporting.WinForms), which no registry here
' serves and which doesn't run under Mono. It renders no report definition: RefreshReport shows,
' read-only, the columns and rows of the data source given to it, as they are when it is called.

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _grid As New DataGridView()

        Public Sub New()
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            Controls.Add(_grid)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ' Copies the first data source's columns and rows into the grid, leaving out the list-valued
        ' properties that a row's child relations add.
        Public Sub RefreshReport()
            Dim table As New DataTable()
            If _localReport.DataSources.Count > 0 Then
                Dim list As IList = ListBindingHelper.GetList(_localReport.DataSources(0).Value)
                Dim columns As PropertyDescriptor() = (From column As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                                                       Where Not GetType(IBindingList).IsAssignableFrom(column.PropertyType)).ToArray()
                For Each column As PropertyDescriptor In columns
                    table.Columns.Add(column.Name)
                Next
                For Each item As Object In list
                    table.Rows.Add((From column As PropertyDescriptor In columns Select column.GetValue(item)).ToArray())
                Next
            End If
            _grid.DataSource = table
        End Sub
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New Collection(Of ReportDataSource)()

        Public ReadOnly Property DataSources As Collection(Of ReportDataSource)
            Get
                Return _dataSources
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
