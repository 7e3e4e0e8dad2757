Imports System.Data.SqlClient
Public Class Form2


    Private Sub FattureBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattureBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the pending text box edit into the current row first;
        ' otherwise UpdateAll would skip it.
        Me.Validate()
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
        ' Val gives 0 for empty or non-numeric text, so such rows skip the refill and keep the
        ' previous detail rows.
        If Val(Me.IDTextBox.Text) > 0 Then
            Me.FatturaDettaglioTableAdapter.FillByDettaglio(Me.CaldaFen.FatturaDettaglio, Me.IDTextBox.Text)
        End If
        Me.Text = Me.IDTextBox.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.ShowDialog()
    End Sub
End Class
