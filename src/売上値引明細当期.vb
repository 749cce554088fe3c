' Shows the current-period sales discount details in a grid, lets the user filter them by one
' field, and opens, prints or leaves them. On load the grid is filled from the Q売上値引明細当期 view, the
' period and full-screen choice are read from the 会社情報 form, and a discount total is shown. The
' reset and filter handlers refill the same DataSet table with a direct SQL query and then redo
' the count and total the same way. Option Compare Text makes the field-name comparisons below
' ignore case.
Option Compare Text

Public Class 売上値引明細当期
    Private Sub 売上値引明細当期_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '☆データテーブルにデータを読み込む
        Me.Q売上値引明細当期TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細当期)

        '数値のフォーマット（3桁ごとのカンマの挿入）
        Me.売上値引額DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        '数値項目のセルを右詰めにする
        Me.売上値引額DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        '☆参照先企業の表示==============================================================================
        ' 参照企業を選択する
        会社情報.Show()

        ' 期間を取得する
        Dim Ｌ自 = 会社情報.自TextBox.Text
        ' 会社情報 is opened only long enough to read the period and the full-screen checkbox, and it
        ' is closed again further down once both have been read.
        Dim Ｌ至 = 会社情報.至TextBox.Text

        '======================================================================
        件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)
        キャプションLabel.Text = Ｌ自 + "～" + Ｌ至
        '画面表示をマックス表示にする
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        '売上値引額計の算出
        Dim 合計 As Integer
        ' The discount cell of each grid row is summed as Integer, so the total follows whatever
        ' rows the bound grid shows after the fill. The total is then re-parsed and formatted:
        ' 1234567 becomes 1,234,567, and a total of 0 shows as an empty box because every digit
        ' placeholder in the format is optional.
        For Each row As DataGridViewRow In Me.Q売上値引明細当期DataGridView.Rows
            ' セルの値をInteger型に変換
            Dim 加算金額 = CInt(row.Cells("売上値引額DataGridViewTextBoxColumn").Value)
            ' 加算処理
            合計 += 加算金額
        Next
        売上値引額計TextBox.Text = 合計.ToString

        ' 桁区切り(3桁ごと)でカンマを追加する形式
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))
        '=================================================================================================
        'ヘルプファイルを参照
        HelpProvider1.SetShowHelp(Me, True)
        ' With help enabled on the form, pressing F1 opens the help page set through
        ' HelpProvider1.
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        '☆フォームを閉じるだけ
        Me.Close()
    End Sub
    Private Sub 累積Button_Click(sender As Object, e As EventArgs) Handles 累積Button.Click
        売上値引明細累積.Show()
    End Sub

    ''' <summary>
    ''' Drops any filter by reloading the whole view into the same table, blanking both filter boxes
    ''' and the caption, and then recalculating the count and total.
    ''' </summary>
    Private Sub 抽出解除Button_Click_1(sender As Object, e As EventArgs) Handles 抽出解除Button.Click

        ' 通常のクエリを再実行してください　接続情報は通常通り使用
        Dim sql As String = "SELECT * FROM Q売上値引明細当期"
        Dim da As New SqlClient.SqlDataAdapter(sql, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        ' The table is cleared first so that the refill does not add to the rows already loaded.
        Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細当期.Clear()
        ' After the refill the navigator's count text, such as "/ 12", holds the new row count,
        ' and the text after the "/" goes to 件数TextBox.
        da.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細当期)
        抽出ComboBox.Text = ""   '空文字列を設定
        抽出ComboBox2.Text = ""  '空文字列を設定
        キャプションLabel.Text = "" '空白を設定

        件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)

        '売上値引額計の算出
        Dim 合計 As Integer
        For Each row As DataGridViewRow In Me.Q売上値引明細当期DataGridView.Rows
            ' セルの値をInteger型に変換
            Dim 加算金額 = CInt(row.Cells("売上値引額DataGridViewTextBoxColumn").Value)
            ' 加算処理
            合計 += 加算金額
        Next

        売上値引額計TextBox.Text = 合計.ToString

        ' 桁区切り(3桁ごと)でカンマを追加する形式
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))

    End Sub

    ''' <summary>
    ''' Builds a WHERE clause from the field chosen in 抽出ComboBox and the text in 抽出ComboBox2, where
    ''' code fields need an exact match and name fields a partial match.
    ''' </summary>
    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click
        ' 入力値取得
        Dim 処理 As String = Nothing
        Dim 検索条件 As String = ""
        Dim 抽出用フィールド名 As String = 抽出ComboBox.Text
        Dim 検索文字 As String = 抽出ComboBox2.Text

        ' SQL生成 
        If (抽出用フィールド名 = "取引先コード" Or 抽出用フィールド名 = "売上担当者コード") = True Then
            If (抽出用フィールド名 > "") = True Then
                ' 複数選択された場合、条件を追加
                If 検索条件 <> "" Then
                    検索条件 &= " And "
                End If
                検索条件 = "(" & 抽出用フィールド名 & " = @検索文字)"
            End If
        End If

        ' 文字列検索の場合
        If (抽出用フィールド名 = "取引先名" Or 抽出用フィールド名 = "担当者名") = True Then
            If (抽出用フィールド名 > "") = True Then
                ' 複数選択された場合、条件を追加
                If 検索条件 <> "" Then
                    検索条件 &= " And "
                End If
                検索条件 = "(" & 抽出用フィールド名 & " Like N'%' + @検索文字 + N'%')"
                抽出ComboBox2.ImeMode = ImeMode.Hiragana
            End If
        End If

        ' クエリの条件を更新してデータを取得
        処理 = "SELECT * FROM Q売上値引明細当期"
        If 検索条件 <> "" Then
            処理 &= " WHERE " & 検索条件
        End If

        Dim da As New SqlClient.SqlDataAdapter(処理, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        ' The parameter is added even when the query has no condition, and in that case it is
        ' simply unused.
        da.SelectCommand.Parameters.AddWithValue("@検索文字", 検索文字)
        Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細当期.Clear()
        da.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細当期)

        件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)

        '売上値引額計の算出
        Dim 合計 As Integer
        For Each row As DataGridViewRow In Me.Q売上値引明細当期DataGridView.Rows
            ' セルの値をInteger型に変換
            Dim 加算金額 = CInt(row.Cells("売上値引額DataGridViewTextBoxColumn").Value)
            ' 加算処理
            合計 += 加算金額
        Next
        売上値引額計TextBox.Text = 合計.ToString

        ' 桁区切り(3桁ごと)でカンマを追加する形式
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))

        キャプションLabel.Text = "[" & 抽出用フィールド名 & " = " & 検索文字 & "]　で抽出しました。"
        ' The caption shows the filter only while this message box is open and is cleared again
        ' once it is dismissed.
        MsgBox("      [" & 抽出用フィールド名 & " = " & 検索文字 & "]　で抽出しました。")
        キャプションLabel.Text = "" '空白を設定
    End Sub

    '開くボタンイベント
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        ' With no current row, such as in an empty grid, there is no slip number to open.
        If Q売上値引明細当期DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' The first column is taken as the slip number. It is typed into 売上出庫伝票's slip box and
        ' that form's search button is clicked to load it, with the first tab selected both before
        ' and after the search.
        Dim 伝票番号 As String = Q売上値引明細当期DataGridView.CurrentRow.Cells(0).Value

        ' 再度開く
        売上出庫伝票.Show()

        ' 前のフォームをアクティブにする
        '前のフォーム扱いだからAcyive()を使用
        売上出庫伝票.Activate()

        ' 伝票番号を設定する
        売上出庫伝票.タブインデックス.SelectedIndex = 0
        売上出庫伝票.伝票番号ComboBox.Text = 伝票番号
        売上出庫伝票.検索Button.PerformClick()
        売上出庫伝票.タブインデックス.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Asks for confirmation, with No as the default button, then closes every open form and ends
    ''' the application.
    ''' </summary>
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        ' メッセージボックス「処理を中止します。よろしいですか」で確認
        If MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
            ' 「いいえ」が選択された場合、処理をキャンセル
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        '開いているフォームをすべて閉じる
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            ' Forms are closed from the highest index down so the indices still to visit stay
            ' valid.
            Dim f As Form = Application.OpenForms.Item(i)
            f.Close()
        Next
        Application.Exit()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens a separate Access database in the program folder through COM automation and opens its
    ''' F売上値引明細書当期 form. This handler only opens that form, and any printing happens there.
    ''' </summary>
    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Dim AccessDB As String
        AccessDB = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"

        ' Access アプリケーションオブジェクト生成
        Dim ObjApp = CreateObject("Access.Application")
        Me.Cursor = Cursors.WaitCursor
        With ObjApp
            ' アクセスを開く
            .OpenCurrentDataBase(AccessDB)
            '印刷用フォームを開く
            .DoCmd.OpenForm("F売上値引明細書当期")
        End With

        ' オブジェクト変数を解放する
        ObjApp = Nothing

        Me.Cursor = Cursors.Default
    End Sub
End Class
