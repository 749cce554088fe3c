Option Compare Text

Public Class 銀行編集

    ''' <summary>
    ''' Loads the bank rows, applies the maximize setting and shows the count. The count is the text
    ''' after "/" in the navigator label, so " 1234" becomes "1,234", and zero rows leave the box
    ''' empty.
    ''' </summary>
    Private Sub 銀行編集_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.GINKOUTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.GINKOU)
        ' ClearBeforeFill is True, so this Fill replaces the rows rather than adding to them.
        Me.GINKOUTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.GINKOU)

        会社情報.Show()
        ' 会社情報 is opened only to read this checkbox, and is closed right after.
        If 会社情報.全面表示CheckBox.Checked Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text,
                InStr(BindingNavigatorCountItem.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))
        '---------------------------
        '  ヘルプファイル設定
        '---------------------------
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://rentevio.net/manual/visualbasic_hannyouuriage_manual/index.html"

    End Sub

    Private Sub 閉じるButton_Click(sender As System.Object, e As System.EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As System.Object, e As System.EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' EndEdit commits the pending row so that Update sends it.
        GINKOUBindingSource.EndEdit()
        ' Mono's DataView reports a committed new row as added twice (a blank extra grid line); redraw.
        GINKOUBindingSource.ResetBindings(False)
        GINKOUTableAdapter.Update(Me.__VisualBasic汎用売上帳_SQLDataSet.GINKOU)
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 新規登録Button_Click(sender As System.Object, e As System.EventArgs) Handles 新規登録Button.Click
        Me.BindingNavigatorAddNewItem.PerformClick()
        ' Mono's BindingSource.AddNew leaves Position where it was; the new row is the last one.
        Me.GINKOUBindingSource.MoveLast()
    End Sub

    Private Sub 削除Button_Click(sender As System.Object, e As System.EventArgs) Handles 削除Button.Click
        If MsgBox("      　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        Me.BindingNavigatorDeleteItem.PerformClick()
    End Sub

    Private Sub GINKOUBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles GINKOUBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Validate commits the grid cell being edited before EndEdit.
        Me.Validate()
        ' Mono's Validate does nothing, so the grid's cell being edited is committed here.
        Me.GINKOUDataGridView.EndEdit()
        Me.GINKOUBindingSource.EndEdit()
        ' Mono's DataView reports a committed new row as added twice (a blank extra grid line); redraw.
        Me.GINKOUBindingSource.ResetBindings(False)
        Me.GINKOUTableAdapter.Update(Me.__VisualBasic汎用売上帳_SQLDataSet)
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As System.Object, e As System.EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

End Class
