Imports WindowsApplication6.leavingDataSetTableAdapters

Public Class LeavingTests

    ''' <summary>
    ''' Mother's Name holds an apostrophe and Cast is an SQL word, so these columns are bracketed;
    ''' the seven ? parameters take the values in this order.
    ''' </summary>
    Private Const Insert As String = "INSERT INTO Table1 (Name, [Mother's Name], [Cast], Address, Branch, [Admission Date], [Leaving Date]) VALUES (?, ?, ?, ?, ?, ?, ?)"
    ''' <summary>
    ''' Reads only the first four columns, so rows compare as ID|Name|Mother's Name|Cast, as in
    ''' "2|Ravi||Open" when Mother's Name was left blank.
    ''' </summary>
    Private Const All As String = "SELECT ID, Name, [Mother's Name], [Cast] FROM Table1 ORDER BY ID"

    ' Opens Form4 as the program does: Form2's "Leaving Certificate" button.
    Private Shared Function OpenForm4(ParamArray names() As String) As WindowsApplication6.Form4
        For Each name In names
            Rows("leaving.db", Insert, name, "Mother of " & name, "Cast " & name, "Pune", "IT", "2010-06-01", "2016-05-01")
        Next
        Forms.Form2.Show()
        Press(Forms.Form2.Button1)
        Return Forms.Form4
    End Function

    <Fact>
    Public Sub OpeningLoadsEveryRecordAndTheNavigatorMovesBetweenThem()
        Screens.Run(Sub()
                        Dim form = OpenForm4("Asha", "Ravi", "Neha")
                        Assert.Equal(3, form.Table1DataGridView.Rows.Count)
                        ' Right after opening, the text boxes show the first bound record, Asha.
                        Assert.Equal({"Asha", "Mother of Asha", "Cast Asha", "Pune", "IT", "2010-06-01", "2016-05-01"},
                                     {form.NameTextBox.Text, form.Mother_s_NameTextBox.Text, form.CastTextBox.Text, form.AddressTextBox.Text, form.BranchTextBox.Text, form.Admission_DateTextBox.Text, form.Leaving_DateTextBox.Text})
                        Dim seen As New List(Of String)
                        ' Starting at position 1 of 3, the clicks go Next, Last, Previous, First,
                        ' so the positions reached are 2, 3, 2, 1.
                        For Each item In {form.BindingNavigatorMoveNextItem, form.BindingNavigatorMoveLastItem, form.BindingNavigatorMovePreviousItem, form.BindingNavigatorMoveFirstItem}
                            item.PerformClick()
                            seen.Add(form.NameTextBox.Text & " " & form.BindingNavigatorPositionItem.Text & " " & form.BindingNavigatorCountItem.Text)
                        Next
                        Assert.Equal({"Ravi 2 of 3", "Neha 3 of 3", "Ravi 2 of 3", "Asha 1 of 3"}, seen)
                        form.BindingNavigatorPositionItem.Text = "3"
                        ' OnKeyDown is protected, so it is invoked by reflection to send Enter,
                        ' which makes the navigator jump to the typed position.
                        form.BindingNavigatorPositionItem.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem, {New KeyEventArgs(Keys.Enter)})
                        Assert.Equal("Neha", form.NameTextBox.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AddThenSaveStoresTheRecordAndASecondSaveChangesIt()
        Screens.Run(Sub()
                        Dim form = OpenForm4("Asha")
                        ' Button1 shows one message and leaves NameTextBox empty for a new record.
                        Assert.Equal({"Your data is added"}, Press(form.Button1))
                        Assert.Equal("", form.NameTextBox.Text)
                        Type(form.NameTextBox, "Ravi")
                        Type(form.CastTextBox, "Open")
                        ' An empty array means Button2 saved without opening any message box.
                        Assert.Empty(Press(form.Button2))
                        ' The new row gets ID 2 after the seeded Asha, and Mother's Name, never
                        ' typed, reads back empty.
                        Assert.Equal({"1|Asha|Mother of Asha|Cast Asha", "2|Ravi||Open"}, Rows("leaving.db", All))
                        Type(form.NameTextBox, "Ravi Kumar")
                        ' The second save of the same record changes it in place rather than
                        ' adding a third row.
                        Assert.Empty(Press(form.Button2))
                        Assert.Equal({"1|Asha|Mother of Asha|Cast Asha", "2|Ravi Kumar||Open"}, Rows("leaving.db", All))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ASaveThatFailsShowsErrorOccuredAndTheFormGoesOn()
        Screens.Run(Sub()
                        Dim form = OpenForm4("Asha")
                        Press(form.Button1)
                        ' ID 1 is already held by Asha, so the in-memory table rejects the row and
                        ' nothing reaches the file.
                        Type(form.IDTextBox, "1")
                        Type(form.NameTextBox, "Ravi")
                        ' The message is "Error occured", a line break, then the exception's own
                        ' text.
                        Assert.Equal({"Error occured" & vbCrLf & "Column 'ID' is constrained to be unique.  Value '1' is already present."}, Press(form.Button2))
                        Assert.Equal({"1|Asha|Mother of Asha|Cast Asha"}, Rows("leaving.db", All))
                        Assert.True(form.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DeleteThenSaveRemovesTheRecord()
        Screens.Run(Sub()
                        Dim form = OpenForm4("Asha", "Ravi")
                        ' Button3 removes Asha only from the form's data, and the file keeps both
                        ' rows until Button2 saves.
                        Press(form.Button3)
                        Assert.Equal(2, Rows("leaving.db", All).Length)
                        Press(form.Button2)
                        Assert.Equal({"2|Ravi|Mother of Ravi|Cast Ravi"}, Rows("leaving.db", All))
                    End Sub)
    End Sub

    <Fact>
    Public Sub NavigatorAddNewDeleteAndSaveDataWriteThroughUpdateAll()
        Screens.Run(Sub()
                        Dim form = OpenForm4("Asha", "Ravi")
                        ' After the two seeded rows, Neha gets ID 3, and only her Name is filled.
                        form.BindingNavigatorAddNewItem.PerformClick()
                        Type(form.NameTextBox, "Neha")
                        form.Table1BindingNavigatorSaveItem.PerformClick()
                        Assert.Equal({"1|Asha|Mother of Asha|Cast Asha", "2|Ravi|Mother of Ravi|Cast Ravi", "3|Neha||"}, Rows("leaving.db", All))
                        form.BindingNavigatorMoveFirstItem.PerformClick()
                        ' MoveFirst picks Asha, so the delete and save drop ID 1.
                        form.BindingNavigatorDeleteItem.PerformClick()
                        form.Table1BindingNavigatorSaveItem.PerformClick()
                        Assert.Equal({"2|Ravi|Mother of Ravi|Cast Ravi", "3|Neha||"}, Rows("leaving.db", All))
                    End Sub)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesInOneTransactionAndRollsBackWhenAWriteFails()
        Screens.Run(Sub()
                        ' Only Name is set, so every other column is NULL and reads back as empty
                        ' text.
                        Rows("leaving.db", Insert, "Asha", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        Rows("leaving.db", Insert, "Ravi", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        Dim data As New WindowsApplication6.leavingDataSet()
                        Dim adapter As New Table1TableAdapter()
                        ' UpdateInsertDelete sends updates first, then inserts, then deletes, all
                        ' within one UpdateAll call.
                        Dim manager As New TableAdapterManager() With {.Table1TableAdapter = adapter, .UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete}
                        adapter.Fill(data.Table1)
                        data.Table1.FindByID(1).Name = "Asha K"
                        data.Table1.FindByID(2).Delete()
                        Dim added = data.Table1.AddTable1Row("Neha", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        ' One update, one insert and one delete give three affected rows.
                        Assert.Equal(3, manager.UpdateAll(data))
                        ' The added row now carries the ID the database gave it: 3, after IDs 1
                        ' and 2.
                        Assert.Equal(3, added.ID)
                        ' Nothing is pending after the call, so the next part sees only its own
                        ' changes.
                        Assert.False(data.HasChanges())

                        Dim second = data.Table1.AddTable1Row("Meena", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        data.Table1.FindByID(3).Name = "Neha S"
                        ' Deleting ID 3 directly in the file makes the update of Neha affect no
                        ' rows, which the adapter reports as a concurrency failure.
                        Rows("leaving.db", "DELETE FROM Table1 WHERE ID = ?", 3)
                        Assert.Throws(Of DBConcurrencyException)(Function() manager.UpdateAll(data))
                        ' The failed call leaves the file as it was, and Meena is not inserted.
                        Assert.Equal({"1|Asha K||"}, Rows("leaving.db", All))
                        ' Meena stays Added and Neha stays Modified after the failure, so a later
                        ' UpdateAll still holds both changes.
                        Assert.Equal(DataRowState.Added, second.RowState)
                        Assert.Equal(DataRowState.Modified, data.Table1.FindByID(3).RowState)
                    End Sub)
    End Sub
End Class
