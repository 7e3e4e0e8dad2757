Imports System.Windows.Forms
Imports Xunit

Public Class Form2Tests

    Private Function ShowForm2() As Form2
        Dim form As New Form2()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartLoadsEveryInvoiceAndShowsTheFirst()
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

End Class
