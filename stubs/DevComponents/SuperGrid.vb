' Stand-in for DevComponents DotNetBar: namespaces DevComponents.DotNetBar.SuperGrid and .SuperGrid.Style
' (SuperGridControl with its columns, rows and cells), written from what WELDETOR calls, on top of DataGridView.
Namespace DevComponents.DotNetBar.SuperGrid

    Public Enum ColumnAutoSizeMode
        NotSet
        Fill
    End Enum

    Public Enum ColumnSortMode
        [Single]
        None
    End Enum

    Public Enum SortIndicator
        Auto
        None
    End Enum

    Public Enum SelectionGranularity
        Cell
        Row
    End Enum

    ''' <summary>Editores de celda que una columna puede nombrar en EditorType.</summary>
    Public Class GridLabelXEditControl
        Inherits LabelX
    End Class

    Public Class GridComboBoxExEditControl
        Inherits Controls.ComboBoxEx
    End Class

    Public Class GridCell
        Public Property Value As Object
    End Class

    Public Class GridRow
        Public ReadOnly Property Cells As New List(Of GridCell)
        Public Property Expanded As Boolean
    End Class

    Public Class GridColumn
        Public Property Name As String = ""
        Public Property HeaderText As String = ""
        Public Property Width As Integer = 100
        Public Property AutoSizeMode As ColumnAutoSizeMode
        Public Property AllowEdit As Boolean = True
        Public Property AllowNullCellMerge As Style.Tbool
        Public Property ColumnSortMode As ColumnSortMode
        Public Property EditorType As Type
        Public Property EnableFiltering As Style.Tbool
        Public Property NullString As String = ""
        Public Property ShowPanelFilterExpr As Style.Tbool
        Public Property SortIndicator As SortIndicator
        Public ReadOnly Property CellStyles As New Style.CellVisualStyles
        Public ReadOnly Property HeaderStyles As New Style.CellVisualStyles
    End Class

    ''' <summary>Cabecera o pie de una rejilla.</summary>
    Public Class GridTitle
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>La rejilla principal: columnas, filas y cómo se seleccionan.</summary>
    Public Class GridPanel
        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public ReadOnly Property Rows As New List(Of GridRow)
        Public ReadOnly Property Header As New GridTitle
        Public ReadOnly Property Footer As New GridTitle
        Public Property MultiSelect As Boolean = True
        Public Property SelectionGranularity As SelectionGranularity
        Public Property ShowRowHeaders As Boolean = True
        Public Property UseAlternateRowStyle As Boolean
    End Class

    Public Class FilterExprColors
        Public Property SysFunction As Color
    End Class

    ''' <summary>
    ''' Rejilla que, al crearse, muestra las columnas y filas de PrimaryGrid; lo que edita el usuario vuelve
    ''' a las celdas de PrimaryGrid.
    ''' </summary>
    Public Class SuperGridControl
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
        End Sub

        Public ReadOnly Property PrimaryGrid As New GridPanel
        Public ReadOnly Property FilterExprColors As New FilterExprColors
        Public Property TouchEnabled As Boolean

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            MostrarRejilla()
        End Sub

        ''' <summary>
        ''' This runs only once, when the control is created, so columns and rows added to
        ''' PrimaryGrid afterwards never appear in this stub. In SuperGrid, the display follows its
        ''' PrimaryGrid as rows change.
        ''' </summary>
        Private Sub MostrarRejilla()
            Columns.Clear()
            For Each columna As GridColumn In PrimaryGrid.Columns
                ' Every column becomes a plain text column here, whatever EditorType names, and
                ' the filtering settings are ignored. SuperGrid, by contrast, edits cells with the
                ' editor type the column names.
                Dim nueva As New DataGridViewTextBoxColumn
                nueva.Name = columna.Name
                nueva.HeaderText = columna.HeaderText
                nueva.Width = columna.Width
                nueva.ReadOnly = Not columna.AllowEdit
                If columna.AutoSizeMode = ColumnAutoSizeMode.Fill Then nueva.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                If columna.ColumnSortMode = ColumnSortMode.None Then nueva.SortMode = DataGridViewColumnSortMode.NotSortable
                nueva.DefaultCellStyle.NullValue = columna.NullString
                If columna.CellStyles.Default.Font IsNot Nothing Then nueva.DefaultCellStyle.Font = columna.CellStyles.Default.Font
                If columna.HeaderStyles.Default.Font IsNot Nothing Then nueva.HeaderCell.Style.Font = columna.HeaderStyles.Default.Font
                Columns.Add(nueva)
            Next
            For Each fila As GridRow In PrimaryGrid.Rows
                Dim indice As Integer = Rows.Add()
                For i As Integer = 0 To Math.Min(fila.Cells.Count, ColumnCount) - 1
                    Rows(indice).Cells(i).Value = fila.Cells(i).Value
                Next
            Next
            MultiSelect = PrimaryGrid.MultiSelect
            SelectionMode = If(PrimaryGrid.SelectionGranularity = SelectionGranularity.Row, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
            RowHeadersVisible = PrimaryGrid.ShowRowHeaders
            If PrimaryGrid.UseAlternateRowStyle Then AlternatingRowsDefaultCellStyle.BackColor = SystemColors.ControlLight
        End Sub

        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If e.RowIndex < 0 OrElse e.RowIndex >= PrimaryGrid.Rows.Count OrElse e.ColumnIndex < 0 Then Exit Sub
            Dim fila As GridRow = PrimaryGrid.Rows(e.RowIndex)
            If e.ColumnIndex < fila.Cells.Count Then fila.Cells(e.ColumnIndex).Value = Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.SuperGrid.Style

    Public Enum Tbool
        NotSet
        [True]
        [False]
    End Enum

    Public Class CellVisualStyles
        Public ReadOnly Property [Default] As New CellVisualStyle
    End Class

    Public Class CellVisualStyle
        Public Property Font As Font
    End Class

End Namespace
