''' <summary>
''' Shows invoices in one grid and reloads the detail table with the lines of the current invoice
''' row. Loading fills both tables, then clicks, current-cell changes, row state changes, row
''' validation and move-next availability changes all run one handler that reads the current row's
''' ID and calls FillByDettaglio. Position changes on either binding source pass the matching grid
''' to GiveGridItsRows.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Details are loaded in full here, and the grid handlers below replace them with one
        ' invoice's lines.
        Me.FatturaDettaglioTableAdapter.Fill(Me.CaldaFen.FatturaDettaglio)
        Me.FattureTableAdapter.Fill(Me.CaldaFen.Fatture)

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click, DataGridView1.CurrentCellChanged
        Try
            Dim row As Integer = CType(sender, DataGridView).CurrentCell.RowIndex
            ' Cell 0 is bound to "ID", so reordering the columns changes which value filters the
            ' details.
            ' Val reads leading digits only: "12" gives 12, and an empty cell gives 0.
            Dim invoiceID As Integer = Val(Convert.ToString(DataGridView1.Rows(row).Cells(0).Value))
            Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, invoiceID)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BindingNavigatorMoveNextItem_AvailableChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.AvailableChanged
        Try
            ' The grid is passed as sender because the handler casts sender to DataGridView, which
            ' the navigator item would fail.
            DataGridView1_Click(DataGridView1, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_RowStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles DataGridView1.RowStateChanged
        DataGridView1_Click(sender, e)
    End Sub

    Private Sub FattureBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FattureBindingSource.PositionChanged
        GiveGridItsRows(DataGridView1)
    End Sub

    Private Sub FatturaDettaglioBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FatturaDettaglioBindingSource.PositionChanged
        GiveGridItsRows(DataGridView2)
    End Sub

    Private Sub DataGridView1_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        DataGridView1_Click(sender, e)
    End Sub

End Class
