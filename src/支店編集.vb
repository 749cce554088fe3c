Option Compare Text

Public Class 支店編集
    Private Sub 支店編集_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SITENTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.SITEN)

        Me.SITENTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.SITEN)

        ' 会社情報画面を表示する。
        会社情報.Show()

        ' 全面表示チェックボックスにより分岐する。
        If 会社情報.全面表示CheckBox.Checked = True Then

            ' The company-info form is opened only to read this setting and is closed right after.
            Me.WindowState = FormWindowState.Maximized  '全面表示

        End If

        会社情報.Close()    ' 会社情報を閉じる。

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1)

        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))

        ' The sort applies to the view only. The table's row order is unchanged.
        SITENBindingSource.Sort = "銀行コード ASC"

        ' ヘルプのURL
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click

        Cursor = Cursors.WaitCursor

        ' EndEdit commits the cell being edited into the table. Without it, that row's change is
        ' not sent by Update.
        SITENBindingSource.EndEdit()
        ' Mono's DataView reports a committed new row as added twice (a blank extra grid line); redraw.
        SITENBindingSource.ResetBindings(False)
        SITENTableAdapter.Update(__VisualBasic汎用売上帳_SQLDataSet.SITEN)


        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", vbInformation)
        キャプションLabel.Text = ""

        Cursor = Cursors.Default

    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click

        BindingNavigatorAddNewItem.PerformClick()
        ' Mono's BindingSource.AddNew leaves Position where it was; the new row is the last one.
        SITENBindingSource.MoveLast()

    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

        If MsgBox("      　　このデータを削除しますか？", vbYesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' This only marks the current row deleted in the table. The database changes at the next
        ' save.
        BindingNavigatorDeleteItem.PerformClick()

    End Sub

    Private Sub SITENBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SITENBindingNavigatorSaveItem.Click
        Cursor = Cursors.WaitCursor
        ' Validate pushes the focused control's value into the binding before EndEdit.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's cell being edited is committed here.
        SITENDataGridView.EndEdit()
        SITENBindingSource.EndEdit()
        ' Mono's DataView reports a committed new row as added twice (a blank extra grid line); redraw.
        SITENBindingSource.ResetBindings(False)
        SITENTableAdapter.Update(__VisualBasic汎用売上帳_SQLDataSet)

        MsgBox("  保存しました。  ", vbInformation)
        Cursor = Cursors.Default
    End Sub

    ' Mono's grid commits a new branch as it leaves the row and rebuilds its rows when the branch
    ' moves under the bank order, while it still enters the row it picked before: the list stays
    ' quiet over the commit, and the grid is redrawn afterwards on the row that was picked.
    Private 新しい支店 As DataRowView

    Private Sub SITENDataGridView_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles SITENDataGridView.RowLeave
        新しい支店 = CType(SITENBindingSource.Current, DataRowView)
        SITENBindingSource.RaiseListChangedEvents = 新しい支店 Is Nothing OrElse Not 新しい支店.IsNew
    End Sub

    Private Sub SITENDataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SITENDataGridView.RowEnter
        If SITENBindingSource.RaiseListChangedEvents Then Exit Sub
        SITENBindingSource.RaiseListChangedEvents = True
        If 新しい支店.IsNew OrElse 新しい支店.Row.RowState = DataRowState.Detached Then Exit Sub
        Dim 入った行 = e.RowIndex + If(e.RowIndex >= SITENBindingSource.IndexOf(新しい支店), 1, 0)
        BeginInvoke(Sub()
                        SITENBindingSource.ResetBindings(False)
                        SITENDataGridView.CurrentCell = SITENDataGridView(e.ColumnIndex, 入った行)
                    End Sub)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub
End Class
