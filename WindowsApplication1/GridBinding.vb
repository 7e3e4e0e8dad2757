' Under Mono, a BindingSource's CurrencyManager moves to the refilled list's first row before it
' tells its DataGridView of the new rows, so the grid goes onto its empty "new row" and adds a row
' there. Called from the BindingSource's PositionChanged, which comes before the grid's, this
' gives the grid the list first; a grid with a current cell is left alone, so a row the user adds
' stays his.
Friend Module GridBinding

    Friend Sub GiveGridItsRows(ByVal grid As DataGridView)
        Dim source As BindingSource = CType(grid.DataSource, BindingSource)
        If grid.CurrentCell Is Nothing AndAlso grid.Rows.Count = 1 AndAlso source.Count > 0 Then
            grid.DataSource = Nothing
            grid.DataSource = source
        End If
    End Sub

End Module
