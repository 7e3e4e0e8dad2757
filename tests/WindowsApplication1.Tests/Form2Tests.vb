Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form2Tests

    ''' <summary>
    ''' No database is made here, so each test must call TestDatabase first.
    ''' </summary>
    Private Function ShowForm2() As Form2
        Dim form As New Form2()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartLoadsEveryInvoiceAndShowsTheFirst()
        ' The rows are inserted by hand because CreateWithInvoices sets no dataFattura, and this
        ' test checks the date box.
        TestDatabase.Create()
        TestDatabase.Execute("INSERT INTO Fatture (ID, Nominativo, dataFattura, NumeroXAB) VALUES (@p0, @p1, @p2, @p3)", 1, "Rossi", "01/02/2024", "X-100")
        TestDatabase.Execute("INSERT INTO Fatture (ID, Nominativo, dataFattura, NumeroXAB) VALUES (@p0, @p1, @p2, @p3)", 2, "Bianchi", "03/04/2024", "X-200")
        TestDatabase.Execute("INSERT INTO FatturaDettaglio (id, IdFattura, Articolo) VALUES (@p0, @p1, @p2)", 10, 1, "Camicia")
        Using form As Form2 = ShowForm2()
            Assert.Equal(2, form.CaldaFen.Fatture.Count)
            Assert.Equal("1", form.IDTextBox.Text)
            Assert.Equal("Rossi", form.NominativoTextBox.Text)
            Assert.Equal("01/02/2024", form.DataFatturaTextBox.Text)
            Assert.Equal("X-100", form.NumeroXABTextBox.Text)
            Assert.Equal(0, form.CaldaFen.FatturaDettaglio.Count)
        End Using
    End Sub

    ' The text boxes, the position box, the title and the detail grid all follow the invoice.
    Private Sub AssertShows(ByVal form As Form2, ByVal id As Integer, ByVal nominativo As String, ByVal position As Integer, ByVal lines As Integer)
        ' The position box is 1-based and the form title is the bare id, so invoice 2 at position
        ' 2 expects the texts "2" and "2".
        Assert.Equal(id.ToString(), form.IDTextBox.Text)
        Assert.Equal(nominativo, form.NominativoTextBox.Text)
        Assert.Equal(position.ToString(), form.BindingNavigatorPositionItem.Text)
        Assert.Equal(id.ToString(), form.Text)
        ' Column 1 of the detail grid is compared to the invoice id, so it holds each line's
        ' IdFattura. Assert.All then proves that no line of another invoice is shown.
        Dim idFatture = From row As DataGridViewRow In form.FatturaDettaglioDataGridView.Rows Where Not row.IsNewRow Select row.Cells(1).Value
        Assert.Equal(lines, idFatture.Count())
        Assert.All(idFatture, Sub(value) Assert.Equal(id, value))
    End Sub

    <Fact>
    Public Sub NavigatorBrowsesTheInvoicesWithTheirLines()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            ' Each move is checked against CreateWithInvoices: invoice 2 has one line, and
            ' invoices 3 and 1 have two lines each.
            form.BindingNavigatorMoveNextItem.PerformClick()
            AssertShows(form, 2, "Bianchi", 2, 1)
            form.BindingNavigatorMoveLastItem.PerformClick()
            AssertShows(form, 3, "Verdi", 3, 2)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            AssertShows(form, 2, "Bianchi", 2, 1)
            form.BindingNavigatorMoveFirstItem.PerformClick()
            AssertShows(form, 1, "Rossi", 1, 2)
            ' A typed position, taken with Enter.
            form.BindingNavigatorPositionItem.Text = "3"
            ' Setting Text alone moves nothing. The protected OnKeyDown of the hosted TextBox is
            ' called through reflection, as if Enter had been pressed, so the navigator takes the
            ' typed position.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem.TextBox, New Object() {New KeyEventArgs(Keys.Enter)})
            AssertShows(form, 3, "Verdi", 3, 2)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAnEditedInvoice()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            form.BindingNavigatorMoveNextItem.PerformClick()
            form.NominativoTextBox.Text = "Bianchi Anna"
            form.DataFatturaTextBox.Text = "03/04/2024"
            form.NumeroXABTextBox.Text = "X-201"
            form.FattureBindingNavigatorSaveItem.PerformClick()
        End Using
        ' These values are read after the form is disposed, through a new connection, so only what
        ' Save wrote to the file counts.
        Assert.Equal("Bianchi Anna", TestDatabase.Scalar("SELECT Nominativo FROM Fatture WHERE ID = 2"))
        Assert.Equal("03/04/2024", TestDatabase.Scalar("SELECT dataFattura FROM Fatture WHERE ID = 2"))
        Assert.Equal("X-201", TestDatabase.Scalar("SELECT NumeroXAB FROM Fatture WHERE ID = 2"))
    End Sub

    <Fact>
    Public Sub SaveInsertsAnAddedInvoice()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            form.BindingNavigatorMoveLastItem.PerformClick()
            ' The new invoice is added after moving to invoice 3, so an empty detail list proves
            ' that its lines are not carried over.
            form.BindingNavigatorAddNewItem.PerformClick()
            ' The new invoice shows none of invoice 3's lines, which stay in the database.
            Assert.Equal(0, form.CaldaFen.FatturaDettaglio.Count)
            ' An added invoice gets no ID unless one is typed, and the next test shows that saving
            ' without one fails.
            form.IDTextBox.Text = "4"
            form.NominativoTextBox.Text = "Neri"
            form.FattureBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal("Neri", TestDatabase.Scalar("SELECT Nominativo FROM Fatture WHERE ID = 4"))
        ' Invoice 3 still has its two lines and invoice 1 is unchanged, so Save touched only the
        ' new row.
        Assert.Equal(2L, TestDatabase.Scalar("SELECT COUNT(*) FROM FatturaDettaglio WHERE IdFattura = 3"))
        Assert.Equal("Rossi", TestDatabase.Scalar("SELECT Nominativo FROM Fatture WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub AnAddedInvoiceWithoutIDIsRefusedAndNothingIsWritten()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            form.BindingNavigatorAddNewItem.PerformClick()
            form.NominativoTextBox.Text = "Neri"
            ' The exception comes out of the save click. The count of 3 afterwards shows that no
            ' row reached the database.
            Assert.Throws(Of NoNullAllowedException)(Sub() form.FattureBindingNavigatorSaveItem.PerformClick())
        End Using
        Assert.Equal(3L, TestDatabase.Scalar("SELECT COUNT(*) FROM Fatture"))
    End Sub

    <Fact>
    Public Sub SaveDeletesADeletedInvoice()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            form.BindingNavigatorMoveNextItem.PerformClick()
            form.BindingNavigatorDeleteItem.PerformClick()
            form.FattureBindingNavigatorSaveItem.PerformClick()
        End Using
        ' Deleting invoice 2 leaves invoices 1 and 3, so the table holds 2 rows.
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Fatture WHERE ID = 2"))
        Assert.Equal(2L, TestDatabase.Scalar("SELECT COUNT(*) FROM Fatture"))
    End Sub

    <Fact>
    Public Sub SaveWritesADetailRowChangedInTheGrid()
        TestDatabase.CreateWithInvoices()
        Using form As Form2 = ShowForm2()
            form.BindingNavigatorMoveLastItem.PerformClick()
            Dim grid As DataGridView = form.FatturaDettaglioDataGridView
            grid.CurrentCell = grid.Rows(0).Cells(4)
            grid.CurrentCell.Value = "Cappotto lungo"
            grid.CurrentCell = grid.Rows(1).Cells(4)
            form.FattureBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal("Cappotto lungo", TestDatabase.Scalar("SELECT Articolo FROM FatturaDettaglio WHERE id = 30"))
    End Sub

    <Fact>
    Public Sub Form1ButtonOpensForm1AsADialog()
        TestDatabase.CreateWithInvoices()
        Dim modal As Boolean = False
        ' The handler goes on the default Form1 instance, so the test counts on Button1 showing
        ' that same instance.
        Dim dialog As Form1 = WindowsApplication1.My.MyProject.Forms.Form1
        ' Closing on Shown lets ShowDialog return, so PerformClick does not block. Modal is read
        ' first because it is true only while the form is a dialog.
        Dim closeOnShown As EventHandler = Sub(sender, e)
                                               modal = dialog.Modal
                                               dialog.Close()
                                           End Sub
        AddHandler dialog.Shown, closeOnShown
        Using form As Form2 = ShowForm2()
            form.Button1.PerformClick()
        End Using
        ' The handler is removed so that it does not stay on the shared default instance for later
        ' tests.
        RemoveHandler dialog.Shown, closeOnShown
        Assert.True(modal)
    End Sub

End Class
