''' <summary>
''' Tests Form5's grid and binding navigator, each one inside Screens.Run on a fresh copy of
''' bonafied.db. OpenForm5 seeds rows through Rows first, then reaches Form5 by the same button path
''' a user takes, so the rows are in the file before Form5 is shown. Results are checked both in the
''' grid and by reading the file back with the All query.
''' </summary>
Public Class BonafideTests

    ''' <summary>
    ''' Rows come back as ID|Name|Branch|Semister|Enrollment in ID order, so an empty field shows as
    ''' two bars in a row, as in "2|Ravi|CS||".
    ''' </summary>
    Private Const All As String = "SELECT ID, Name, Branch, Semister, Enrollment FROM Table1 ORDER BY ID"

    ' Opens Form5 as the program does: Form2's "Bonafide Certificate", then Form3's button.
    Private Shared Function OpenForm5(ParamArray names() As String) As WindowsApplication6.Form5
        For Each name In names
            Rows("bonafied.db", "INSERT INTO Table1 (Name, Branch, Semister, Enrollment) VALUES (?, ?, ?, ?)", name, "IT", "5", "E-" & name)
        Next
        Forms.Form2.Show()
        Press(Forms.Form2.Button2)
        Press(Forms.Form3.Button1)
        Return Forms.Form5
    End Function

    ' Types into a grid cell as a user does: the cell goes into edit mode and takes the text.
    Private Shared Sub TypeInCell(grid As DataGridView, row As Integer, column As String, text As String)
        grid.Focus()
        ' BeginEdit works on the current cell, so the cell is made current first, and
        ' EditingControl exists only while the edit is open.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    <Fact>
    Public Sub OpeningLoadsEveryRecordAndTheNavigatorMovesBetweenThem()
        Screens.Run(Sub()
                        Dim form = OpenForm5("Asha", "Ravi")
                        Dim grid = form.Table1DataGridView
                        ' Each row joins its cells' FormattedValue in column order, so the first
                        ' row reads "1 Asha IT 5 E-Asha".
                        Assert.Equal({"1 Asha IT 5 E-Asha", "2 Ravi IT 5 E-Ravi"},
                                     grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))))
                        form.BindingNavigatorMoveNextItem.PerformClick()
                        Assert.Equal(1, grid.CurrentCell.RowIndex)
                        form.BindingNavigatorMovePreviousItem.PerformClick()
                        Assert.Equal(0, grid.CurrentCell.RowIndex)
                    End Sub)
    End Sub

    <Fact>
    Public Sub NavigatorAddNewGridEditsDeleteAndSaveDataWriteTheDatabase()
        Screens.Run(Sub()
                        Dim form = OpenForm5("Asha")
                        Dim grid = form.Table1DataGridView
                        form.BindingNavigatorAddNewItem.PerformClick()
                        ' Going by the expected row "2|Ravi|CS||", column 2 holds Name and column
                        ' 3 holds Branch.
                        TypeInCell(grid, 1, "DataGridViewTextBoxColumn2", "Ravi")
                        form.Table1BindingNavigatorSaveItem.PerformClick()
                        TypeInCell(grid, 1, "DataGridViewTextBoxColumn3", "CS")
                        form.Table1BindingNavigatorSaveItem.PerformClick()
                        Assert.Equal({"1|Asha|IT|5|E-Asha", "2|Ravi|CS||"}, Rows("bonafied.db", All))
                        form.BindingNavigatorMoveFirstItem.PerformClick()
                        ' MoveFirst selects Asha, so the delete and save remove ID 1 and leave
                        ' Ravi.
                        form.BindingNavigatorDeleteItem.PerformClick()
                        form.Table1BindingNavigatorSaveItem.PerformClick()
                        Assert.Equal({"2|Ravi|CS||"}, Rows("bonafied.db", All))
                    End Sub)
    End Sub
End Class
