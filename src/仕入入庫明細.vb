''' <summary>
''' Shows a purchase-receipt query grid beside the stock in/out detail grid, filling both from the
''' same dataset when the form loads. Double-clicking a query row copies its detail number into a
''' text box and moves the detail grid to the record with that number. One button closes only this
''' form; the other asks for confirmation, then closes every open form and exits.
''' </summary>
Public Class 仕入入庫明細
    Private Sub 仕入入庫明細_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Q仕入入庫明細TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入入庫明細)
        Me.T入庫出庫明細データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫明細データ)

        ' フォーマットを設定
        仕入価格DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        仕入価格DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        仕入合計DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        仕入合計DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        入庫数量DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    Private Sub Q仕入入庫明細DataGridView_CellDoubleClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles Q仕入入庫明細DataGridView.CellDoubleClick
        'DataGridViewのカレントセルの値を取得し、指定列のセルの値を表示する
        'CurrentRowで、現在アクティブになっているセルのある行を取得する
        Dim dgvr As DataGridViewRow = Me.Q仕入入庫明細DataGridView.CurrentRow

        ' The new-row placeholder holds no detail number, so it is skipped before any value is
        ' read.
        If dgvr Is Nothing OrElse dgvr.IsNewRow Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        Me.選択行TextBox.Text = dgvr.Cells("明細番号DataGridViewTextBoxColumn").Value

        ' Find returns -1 when no detail has this number; CInt throws if the text is not numeric.
        Dim index As Integer = Me.T入庫出庫明細データBindingSource.Find("明細番号", CInt(Me.選択行TextBox.Text))

        If index >= 0 Then
            ' This treats the binding-source position as the grid row index, so both must share
            ' the same order.
            Me.T入庫出庫明細データDataGridView.CurrentCell = Me.T入庫出庫明細データDataGridView(0, index)
        End If

        Me.Cursor = Cursors.Default


    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Close()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        ' メッセージボックス「処理を中止します。よろしいですか」で確認
        If MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        '開いているフォームをすべて閉じる
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim f As Form = Application.OpenForms.Item(i)
            f.Close()
        Next
        Application.Exit()
        Me.Cursor = Cursors.Default
    End Sub
End Class
