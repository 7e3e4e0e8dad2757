Imports System.Data.SqlClient
Public Class Form2

    ' The invoice whose detail rows are loaded.
    Private shownInvoice As Object

    Private Sub FattureBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattureBindingNavigatorSaveItem.Click
        ' Validate (ValidateChildren under Mono, whose Validate does nothing) and EndEdit push the
        ' pending text box edit into the current row first; otherwise UpdateAll would skip it.
        Me.Validate()
        Me.ValidateChildren()
        Me.FattureBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CaldaFen)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FattureTableAdapter.Fill(Me.CaldaFen.Fatture)
        ' ClearBeforeFill is True, so each FillByDettaglio replaces the grid rows instead of
        ' adding to them.
        Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, 0)

    End Sub

    Private Sub IDTextBox_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IDTextBox.BindingContextChanged
        If Val(Me.IDTextBox.Text) > 0 Then
            Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, Me.IDTextBox.Text)
        End If
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Val(Me.IDTextBox.Text) > 0 Then
            Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, Me.IDTextBox.Text)
        End If

    End Sub

    Private Sub FattureBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattureBindingSource.CurrentItemChanged
        ' Val gives 0 for empty or non-numeric text, so such a row, as a new invoice, has no detail
        ' rows.
        ' Mono raises this before it refreshes the bound text boxes: read the ID first.
        Me.IDTextBox.DataBindings("Text").ReadValue()
        ' This comes for an edit of the invoice too: only another invoice reloads the detail rows,
        ' so their unsaved edits stay.
        If Not Object.Equals(Me.FattureBindingSource.Current, shownInvoice) Then
            shownInvoice = Me.FattureBindingSource.Current
            If Val(Me.IDTextBox.Text) > 0 Then
                Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, Me.IDTextBox.Text)
            Else
                Me.CaldaFen.FatturaDettaglio.Clear()
            End If
        End If
        Me.Text = Me.IDTextBox.Text
    End Sub

    Private Sub FattureBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FattureBindingSource.ListChanged
        ' Mono's BindingSource.AddNew doesn't move to the added invoice, as .NET's does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.FattureBindingSource.Position = e.NewIndex
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator doesn't move to a typed position: Enter does it here, as on .NET.
        If e.KeyCode = Keys.Enter Then Me.FattureBindingSource.Position = Val(Me.BindingNavigatorPositionItem.Text) - 1
    End Sub

    Private Sub FatturaDettaglioBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FatturaDettaglioBindingSource.PositionChanged
        GiveGridItsRows(Me.FatturaDettaglioDataGridView)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.ShowDialog()
    End Sub
End Class
