' Stand-in for the third-party grouping grid, whose package no registry here serves (see README.md):
' only the members that Form1.Designer.vb calls, doing their work on Windows Forms' own DataGridView.
Namespace Syncfusion.Windows.Forms.Grid.Grouping

    ''' <summary>
    ''' Shows the rows of its DataSource table, one column for each descriptor in TableDescriptor.Columns,
    ''' sorted by TableDescriptor.SortedColumns, under a caption row that names the table.
    ''' </summary>
    Public Class GridGroupingControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly caption As New Label With {.Dock = DockStyle.Top}
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(caption)
        End Sub

        Public Property DataSource As Object
        Public Property VersionInfo As String
        Public ReadOnly Property TableDescriptor As New GridTableDescriptor

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Binds the grid once the designer code has set DataSource and TableDescriptor.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim table As DataTable = CType(DataSource, DataTable)
            caption.Text = table.TableName
            caption.Height = TableDescriptor.TableOptions.CaptionRowHeight
            For Each column As GridColumnDescriptor In TableDescriptor.Columns
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = column.MappingName, .DataPropertyName = column.MappingName,
                    .HeaderText = If(String.IsNullOrEmpty(column.HeaderText), column.MappingName, column.HeaderText)})
            Next
            Dim sort As String = String.Join(", ", TableDescriptor.SortedColumns.Select(Function(column) "[" & column.Name & "]" & If(column.SortDirection = ListSortDirection.Descending, " DESC", " ASC")))
            grid.DataSource = New DataView(table, "", sort, DataViewRowState.CurrentRows)
        End Sub
    End Class

    Public Class GridTableDescriptor
        Public ReadOnly Property Columns As New List(Of GridColumnDescriptor)
        Public ReadOnly Property SortedColumns As New List(Of Syncfusion.Grouping.SortColumnDescriptor)
        Public ReadOnly Property TableOptions As New GridTableOptions
    End Class

    Public Class GridTableOptions
        Public Property CaptionRowHeight As Integer = 20
    End Class

    Public Class GridColumnDescriptor
        Public Sub New()
        End Sub

        Public Sub New(ByVal mappingName As String)
            Me.MappingName = mappingName
        End Sub

        Public Property HeaderText As String
        Public Property MappingName As String
    End Class

End Namespace

Namespace Syncfusion.Grouping

    Public Class SortColumnDescriptor
        Public Sub New(ByVal name As String, ByVal sortDirection As ListSortDirection)
            Me.Name = name
            Me.SortDirection = sortDirection
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property SortDirection As ListSortDirection
    End Class

End Namespace
