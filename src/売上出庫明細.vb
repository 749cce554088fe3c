''' <summary>
''' A form that fills two tables of one shared dataset and shows a sales-issue detail grid with
''' right-aligned, comma-formatted number columns. Double-clicking a sales row puts its 明細番号 in
''' 選択行TextBox. That number is then looked up in the stock-in/out detail binding source, and the
''' matching row becomes the current row of the second grid. The buttons either close this form or,
''' after a confirmation, close every open form and end the application.
''' </summary>
Public Class 売上出庫明細
    ' ●------●------●------
    ' ●登録日　2025/03/27
    ' 　仕入データテーブル、売上データテーブルと同じdgv、bnsでトライ。
    ' ●------●------●------
    Private Sub 仕入入庫明細_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.T入庫出庫明細データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫明細データ)
        Me.Q売上出庫明細TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫明細)

        Me.Q売上出庫明細TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上出庫明細)
        Me.T入庫出庫明細データTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T入庫出庫明細データ)

        '標準価格DataGridViewのcellStyleを指定
        標準価格DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        標準価格DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '販売価格DataGridViewのcellStyleを指定
        販売価格DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        販売価格DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '売上合計DataGridViewのcellStyleを指定
        売上合計DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        売上合計DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '売上掛け率DataGridViewのcellStyleを指定
        売上掛け率DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '出庫数量DataGridViewのcellStyleを指定
        出庫数量DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub
    Private Sub Q売上出庫明細DataGridView_CellDoubleClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles Q売上出庫明細DataGridView.CellDoubleClick

        ' The row is taken from the grid's current row, not from the event arguments.
        Dim vCrntRow0 As DataGridViewRow = Q売上出庫明細DataGridView.CurrentRow

        Me.Cursor = Cursors.WaitCursor
        '選択行テキストに書き込
        選択行TextBox.Text = vCrntRow0.Cells("明細番号DataGridViewTextBoxColumn").Value
        '売上出庫にリンクする仕入出庫データをここで検索している。
        '探した結果、見つかった明細番号が仕入明細番号。
        Dim index As Integer = T入庫出庫明細データBindingSource.Find("明細番号", CInt(選択行TextBox.Text))
        '仕入データグリッドビュー（入庫明細）で該当行をカレントセルにしている。
        If index >= 0 Then
            ' The index is the row's position in the binding source's list, and here it is used as
            ' the grid's row index.
            T入庫出庫明細データDataGridView.CurrentCell =
            T入庫出庫明細データDataGridView(0, index)
        End If

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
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
