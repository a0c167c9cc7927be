Public Class Form1
    Dim RN As Integer = -1

    Private Sub ValsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.EndGridEdit(sender, e)
        Me.ValsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TestDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ValsDataGridView.AllowUserToAddRows = False
        ' Items load first so the combo column can match every itm value.
        Me.ItemsTableAdapter.Fill(Me.TestDataSet.items)
        Me.ValsTableAdapter.Fill(Me.TestDataSet.vals)

    End Sub

    Private Sub ValsDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ValsDataGridView.CellBeginEdit
        RN = -1
        ' RN is -1 except while editing the itm column.
        If e.ColumnIndex = ItmDataGridViewComboBoxColumn.Index Then RN = e.RowIndex
    End Sub

    Private Sub ValsDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ValsDataGridView.EditingControlShowing
        If e.Control.GetType() Is GetType(DataGridViewComboBoxEditingControl) Then
            Dim ComboBox = TryCast(e.Control, ComboBox)
            If ComboBox IsNot Nothing Then
                ' DropDown style lets the user type an item that is not yet in the list.
                ComboBox.DropDownStyle = ComboBoxStyle.DropDown
                Me.BeginInvoke(New MethodInvoker(Sub() ComboBox.Focus()))
            End If
            AddHandler ComboBox.LostFocus, New EventHandler(AddressOf AddItem)
        End If
    End Sub

    Private Sub ValsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ValsBindingSource.ListChanged
        ' Under Mono the position follows neither an added row nor the row shown after a delete,
        ' and the grid shows a committed added row twice until it is rebuilt.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            If DirectCast(Me.ValsBindingSource(e.NewIndex), DataRowView).IsNew Then
                Me.ValsBindingSource.Position = e.NewIndex
            Else
                Me.BeginInvoke(New MethodInvoker(Sub() Me.ValsBindingSource.ResetBindings(False)))
            End If
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted AndAlso e.NewIndex < Me.ValsBindingSource.Count Then
            Me.ValsBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub EndGridEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorDeleteItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        ' Mono's Validate does nothing, and its grid neither gives up the focus nor ends a cell edit before
        ' the navigator acts: taking the focus lets an itm being typed lose it (AddItem), EndEdit commits the cell.
        Me.ValsDataGridView.Focus()
        Me.ValsDataGridView.EndEdit()
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator does not take a typed position.
        If e.KeyCode = Keys.Enter AndAlso IsNumeric(Me.BindingNavigatorPositionItem.Text) Then
            Me.ValsBindingSource.Position = CInt(Me.BindingNavigatorPositionItem.Text) - 1
        End If
    End Sub

    Sub AddItem(ByVal Sender As Object, ByVal e As System.EventArgs)
        Dim CB As ComboBox
        CB = DirectCast(Sender, ComboBox)
        ' The handler is detached after each use so that repeated edits do not stack handlers.
        RemoveHandler CB.LostFocus, New EventHandler(AddressOf AddItem)
        Dim S As String
        S = CB.Text
        Dim Q As String
        ' Doubling single quotes stops an apostrophe in a typed name from breaking the filter
        ' expression.
        Q = "itm='" & S.Replace("'", "''") & "'"
        If TestDataSet.items.Select(Q).Length = 0 Then
            If S.Trim = "" Then Exit Sub
            TestDataSet.items.AdditemsRow(S)
            ValsDataGridView.Rows(RN).Cells(ItmDataGridViewComboBoxColumn.Index).Value = S
        End If

    End Sub


End Class
