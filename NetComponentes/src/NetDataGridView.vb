Imports DevComponents.DotNetBar
''' <summary>
''' Grid with content-sized, unsortable columns.
''' </summary>
<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\data-chooser-icon.png")> _
Public Class NetDataGridView

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (Not container Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub NetDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles MyBase.CellFormatting
        ' Runs for every formatted cell, so AllCells is reasserted on each repaint; set only when it
        ' differs, since under Mono setting it formats the cells again.
        If Me.AutoSizeColumnsMode <> DataGridViewAutoSizeColumnsMode.AllCells Then Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    Private Sub NetDataGridView_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles MyBase.ColumnAdded
        ' Applies to every added column, including those generated from a DataSource.
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
        ' Columns bound to a DataSource take the upper-case names the cse*.pdmColumnas helpers look up
        ' (Mono's Columns(name) matches the case exactly).
        If e.Column.DataPropertyName <> "" Then e.Column.Name = e.Column.Name.ToUpperInvariant()
    End Sub
End Class
