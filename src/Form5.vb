''' <summary>
''' Form that edits Table1 of BonafiedDataSet: loading fills the table through its adapter, the
''' navigator's save button writes pending changes back through the adapter manager, new rows get
''' focus, and Button1 hides it to show Form3.
''' </summary>
Public Class Form5

    Private Sub Table1BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Table1BindingNavigatorSaveItem.Click
        Me.Validate()
        ' The grid and then the binding source must end their edits before UpdateAll, or the row
        ' being edited would not reach the dataset and would go unsaved.
        Me.Table1DataGridView.EndEdit()
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BonafiedDataSet)

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Table1TableAdapter.Fill(Me.BonafiedDataSet.Table1)

    End Sub

    Private Sub Table1BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles Table1BindingSource.ListChanged
        ' Mono stays on the current record when a row is added; go to the new blank one, as .NET does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Table1BindingSource(e.NewIndex), DataRowView).IsNew Then
            Table1BindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form3.Show()
    End Sub
End Class
