Partial Public Class 売上出庫伝票
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: each step moves pending edits one layer closer to the database, so skipping
    ''' one can drop the last edit.
    ''' </summary>
    Private Sub T入庫出庫伝票データBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        ' Validates the focused control so a value still being typed is pushed into its bound
        ' field before the row is closed.
        Me.Validate()
        ' Commits the current voucher's and the current line's edits in the binding sources to the
        ' DataTables; a row still under edit is not seen by the update.
        Me.T入庫出庫伝票データBindingSource.EndEdit()
        Me.T入庫出庫明細データBindingSource.EndEdit()
        ' Writes inserts, updates and deletes for every table in this DataSet that has an adapter
        ' set on the manager. On an error it rolls back and rethrows, so nothing is saved.
        Me.TableAdapterManager.UpdateAll(Me.__VisualBasic汎用売上帳_SQLDataSet)
        ' The number list and the last number show the vouchers saved. Refilling the list puts its first number into
        ' the number box, which then reads its voucher's number again.
        Me.Q売上出庫伝票TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫伝票)
        Me.Q売上最終コードTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上最終コード)
        伝票番号ComboBox.DataBindings("Text").ReadValue()

        明細合計表示(伝票番号ComboBox.Text)
        MsgBox("  保存しました。  ", vbInformation)
    End Sub
End Class
