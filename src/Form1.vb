Public Class Form1
    Dim RN As Integer = -1

    Private Sub ValsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ValsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TestDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items load first so the combo column can match every itm value.
        Me.ItemsTableAdapter.Fill(Me.TestDataSet.items)
        Me.ValsTableAdapter.Fill(Me.TestDataSet.vals)

    End Sub

    Private Sub ValsDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ValsDataGridView.CellBeginEdit
        RN = -1
        ' RN is -1 except while editing column 2.
        If e.ColumnIndex = 2 Then RN = e.RowIndex
    End Sub

    Private Sub ValsDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ValsDataGridView.EditingControlShowing
        If e.Control.GetType() Is GetType(DataGridViewComboBoxEditingControl) Then
            Dim ComboBox = TryCast(e.Control, ComboBox)
            If ComboBox IsNot Nothing Then
                ' DropDown style lets the user type an item that is not yet in the list.
                ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            End If
            AddHandler ComboBox.LostFocus, New EventHandler(AddressOf AddItem)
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
            ValsDataGridView.Rows(RN).Cells(2).Value = S
        End If

    End Sub


End Class
