''' <summary>
''' Lets the user browse, add, edit, delete and save the rows of LeavingDataSet.Table1, with every
''' control working through Table1BindingSource. Load fills the table from the database. Adding and
''' deleting change only the in-memory dataset until the save item or Button2 writes them back
''' through an adapter. Two handlers correct navigation under Mono, and Button5 hides this form and
''' shows Form2.
''' </summary>
Public Class Form4

    Private Sub Table1BindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Table1BindingNavigatorSaveItem.Click
        Me.ValidateChildren()
        ' The grid's edit is ended before the binding source's, so a half-typed cell reaches the
        ' row before UpdateAll sends it.
        Me.Table1DataGridView.EndEdit()
        Me.Table1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LeavingDataSet)

    End Sub

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Table1TableAdapter.Fill(Me.LeavingDataSet.Table1)

    End Sub
  
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The new blank row exists only in the dataset until a save writes it.
        Table1BindingSource.AddNew()
        MessageBox.Show("Your data is added")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Table1BindingSource.EndEdit()
            ' Only Table1 is written, and on failure the unsaved changes stay in the dataset.
            Table1TableAdapter.Update(LeavingDataSet.Table1)
        Catch ex As Exception
            MessageBox.Show("Error occured" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' The removal reaches the database only on a later save.
        Table1BindingSource.RemoveCurrent()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(sender As Object, e As KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's navigator does not read its position box; go to the record whose number is typed there.
        If e.KeyCode = Keys.Enter AndAlso IsNumeric(BindingNavigatorPositionItem.Text) Then
            ' The box counts from 1 and Position from 0, so typing 3 and pressing Enter selects
            ' index 2.
            Table1BindingSource.Position = CInt(BindingNavigatorPositionItem.Text) - 1
        End If
    End Sub

    Private Sub Table1BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles Table1BindingSource.ListChanged
        ' Mono stays on the current record when a row is added; go to the new blank one, as .NET does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Table1BindingSource(e.NewIndex), DataRowView).IsNew Then
            Table1BindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Hiding rather than closing keeps this form and its unsaved edits alive.
        Me.Hide()
        Form2.Show()
    End Sub
End Class
