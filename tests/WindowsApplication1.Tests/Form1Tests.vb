Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' The database with invoices 1 to 3 is made before the form is built, and DoEvents runs the
    ''' messages that Show queued so the grids are filled before the test reads them.
    ''' </summary>
    Private Function ShowForm1() As Form1
        TestDatabase.CreateWithInvoices()
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Function CellValues(ByVal grid As DataGridView, ByVal column As Integer) As Object()
        ' The grid's empty new-row placeholder is skipped, so the array holds only bound rows.
        Return (From row As DataGridViewRow In grid.Rows Where Not row.IsNewRow Select row.Cells(column).Value).ToArray()
    End Function

    <Fact>
    Public Sub ListsEveryInvoice()
        Using form As Form1 = ShowForm1()
            Assert.Equal(New Object() {1, 2, 3}, CellValues(form.DataGridView1, 0))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAnInvoiceShowsItsLines()
        Using form As Form1 = ShowForm1()
            form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(0)
            Assert.Equal(New Object() {20}, CellValues(form.DataGridView2, 0))
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal(New Object() {30, 31}, CellValues(form.DataGridView2, 0))
        End Using
    End Sub

End Class
