Imports WindowsApplication141

''' <summary>The form's jobs, through Form1's own Load, handlers and toolbar buttons.</summary>
Public Class Form1Tests
    ''' <summary>
    ''' Show raises Load, which fills the grid, and DoEvents lets the form finish anything queued
    ''' during the first show before a test reads it; callers dispose the form through Using.
    ''' </summary>
    Private Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Clicks a toolbar button and lets the form handle what the click posted.</summary>
    Private Shared Sub Click(ByVal button As ToolStripItem)
        ' PerformClick runs the button's Click handlers as a real click would, so the toolbar's
        ' bound actions take effect.
        button.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function RowOf(ByVal form As Form1, ByVal ky As Integer) As DataGridViewRow
        ' Column 0 holds ky, and Single throws unless exactly one grid row carries the given ky.
        Return form.ValsDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = ky)
    End Function

    Private Shared Function CurrentKy(ByVal form As Form1) As Integer
        ' Throws if the grid has no current row, so callers must first have moved to or added a
        ' row.
        Return CInt(form.ValsDataGridView.CurrentRow.Cells(0).Value)
    End Function

    ''' <summary>Adds a row with the navigator and types its val, as a user would.</summary>
    Private Shared Function AddRow(ByVal form As Form1, ByVal val As String) As DataGridViewRow
        Click(form.BindingNavigatorAddNewItem)
        ' A new row is expected to be appended at the end and made current, so its grid index
        ' equals the position.
        Assert.Equal(form.ValsBindingSource.Count - 1, form.ValsBindingSource.Position)
        Dim row = form.ValsDataGridView.Rows(form.ValsBindingSource.Position)
        TypeVal(form, row, val)
        Return row
    End Function

    ''' <summary>Types a val into the row's val cell, leaving it in edit.</summary>
    Private Shared Sub TypeVal(ByVal form As Form1, ByVal row As DataGridViewRow, ByVal val As String)
        ' Column 1 is the val cell; making it current is required before BeginEdit, which edits
        ' only the current cell.
        form.ValsDataGridView.CurrentCell = row.Cells(1)
        form.ValsDataGridView.BeginEdit(True)
        ' Only the editing control gets the text; the DataGridView copies it into the cell's value
        ' when the edit ends.
        form.ValsDataGridView.EditingControl.Text = val
    End Sub

    ''' <summary>Opens the itm cell's drop-down editor of the row.</summary>
    Private Shared Function EditItm(ByVal form As Form1, ByVal row As DataGridViewRow) As ComboBox
        form.ValsDataGridView.CurrentCell = row.Cells(2)
        form.ValsDataGridView.BeginEdit(True)
        ' DoEvents lets the grid create and show the drop-down editor; DirectCast throws if column
        ' 2's editor is not a ComboBox.
        Application.DoEvents()
        Return DirectCast(form.ValsDataGridView.EditingControl, ComboBox)
    End Function

    ''' <summary>Types a name into the row's itm cell; the next click leaves the drop-down.</summary>
    Private Shared Sub TypeItm(ByVal form As Form1, ByVal row As DataGridViewRow, ByVal name As String)
        Dim combo = EditItm(form, row)
        ' Setting Text only behaves like typing when the editor has focus, so this checks that
        ' BeginEdit handed focus to the drop-down.
        Assert.True(combo.Focused)
        combo.Text = name
    End Sub

    <Fact>
    Public Sub OpenShowsEveryValsRowWithItsItemAndTheCount()
        Dim itm = NewName()
        Dim ky = AddVal("shown", itm)
        Using form = Open()
            ' Counted after Open so both sides see the same rows; tests run one at a time under
            ' the assembly attribute, so no other test changes vals meanwhile.
            Dim count = CInt(Scalar("SELECT count(*) FROM vals"))
            Assert.Equal(count, form.ValsDataGridView.Rows.Count)
            Assert.Equal("of " & count, form.BindingNavigatorCountItem.Text)
            Assert.Equal("shown", RowOf(form, ky).Cells(1).FormattedValue)
            Assert.Equal(itm, RowOf(form, ky).Cells(2).FormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub NavigateThenDeleteTwoRowsInARow()
        Dim itm = NewName()
        Dim first = AddVal("first", itm), second = AddVal("second", itm), third = AddVal("third", itm)
        Using form = Open()
            Dim grid = form.ValsDataGridView
            Click(form.BindingNavigatorMoveLastItem)
            Assert.Equal(grid.Rows.Count - 1, grid.CurrentRow.Index)
            Click(form.BindingNavigatorMovePreviousItem)
            Assert.Equal(grid.Rows.Count - 2, grid.CurrentRow.Index)
            Click(form.BindingNavigatorMoveFirstItem)
            Assert.Equal(0, grid.CurrentRow.Index)
            Click(form.BindingNavigatorMoveNextItem)
            Assert.Equal(1, grid.CurrentRow.Index)
            ' The position box is 1-based, so grid index 0 is typed as "1".
            form.BindingNavigatorPositionItem.Text = (RowOf(form, first).Index + 1).ToString()
            ' OnKeyDown is protected, so reflection is the only way to press Enter in the box and
            ' make the navigator jump to the typed position.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(form.BindingNavigatorPositionItem.TextBox, New Object() {New KeyEventArgs(Keys.Enter)})
            Assert.Equal(first, CurrentKy(form))

            ' The assertions expect the three rows to sit next to each other in ky order, so
            ' deleting one makes the next current.
            Click(form.BindingNavigatorDeleteItem)
            Assert.Equal(second, CurrentKy(form))
            Click(form.BindingNavigatorDeleteItem)
            Assert.Equal(third, CurrentKy(form))
            Click(form.ValsBindingNavigatorSaveItem)
        End Using
        ' Scalar returns Nothing when the query yields no row, so both deletions must have reached
        ' the database.
        Assert.Null(Scalar("SELECT ky FROM vals WHERE ky IN (@p0, @p1)", first, second))
        Assert.Equal(third, Scalar("SELECT ky FROM vals WHERE ky = @p0", third))
    End Sub

    <Fact>
    Public Sub PickAnItemAndSave()
        Dim itm = NewName()
        Scalar("INSERT INTO items (itm) VALUES (@p0)", itm)
        Using form = Open()
            ' The item name doubles as the row's val, which lets the final query find the row by
            ' val.
            Dim combo = EditItm(form, AddRow(form, itm))
            ' FindStringExact gives -1 when the drop-down lacks the name, which would leave
            ' nothing selected.
            combo.SelectedIndex = combo.FindStringExact(itm)
            Click(form.ValsBindingNavigatorSaveItem)
        End Using
        Assert.Equal(itm, Scalar("SELECT itm FROM vals WHERE val = @p0", itm))
    End Sub

    <Fact>
    Public Sub TypeANewItemAndSaveItWithItsVal()
        ' The apostrophe puts a quote character into a name the form has to store.
        Dim itm = NewName() & "'s", other = NewName()
        Using form = Open()
            Dim items = form.TestDataSet.items
            Dim count = items.Count
            Dim index = AddRow(form, itm).Index
            TypeItm(form, form.ValsDataGridView.Rows(index), itm)
            TypeItm(form, AddRow(form, "again"), itm)
            ' The first row must still hold the typed name after the same name was typed into a
            ' second row.
            Assert.Equal(itm, form.ValsDataGridView.Rows(index).Cells(2).Value)
            TypeItm(form, AddRow(form, "empty"), " ")
            Click(form.BindingNavigatorDeleteItem)
            ' Exactly one item must have been added: the name typed twice counts once, and the
            ' blank row, now deleted, leaves none behind.
            Assert.Equal(count + 1, items.Count)
            TypeItm(form, AddRow(form, other), other)
            Click(form.ValsBindingNavigatorSaveItem)
        End Using
        ' count(*) comes back from PostgreSQL as bigint, hence the Long literal; the two rows are
        ' the first one and "again".
        Assert.Equal(2L, Scalar("SELECT count(*) FROM vals WHERE itm = @p0", itm))
        Assert.Equal(other, Scalar("SELECT itm FROM vals WHERE val = @p0", other))
    End Sub

    <Fact>
    Public Sub SavedChangesShowAtTheNextStart()
        Dim name = NewName()
        Dim changed = AddVal("before", name)
        Using form = Open()
            TypeVal(form, RowOf(form, changed), name)
            AddRow(form, name & "+")
            Click(form.ValsBindingNavigatorSaveItem)
            ' After saving, the grid must show one row per bound row.
            Assert.Equal(form.ValsBindingSource.Count, form.ValsDataGridView.Rows.Count)
        End Using
        ' A second form reloads everything from the database, so only saved changes appear here.
        Using form = Open()
            Assert.Equal(name, RowOf(form, changed).Cells(1).Value)
            Assert.Single(form.ValsDataGridView.Rows.Cast(Of DataGridViewRow)(), Function(r) (name & "+").Equals(r.Cells(1).Value))
        End Using
    End Sub
End Class
