' Shows this period's purchase rebate details in a grid. The grid is bound to the dataset table
' Q仕入割戻明細当期, and every path that refills that table (loading the form, clearing the filter,
' filtering) then reads the row count from the binding navigator and sums the rebate column from
' the grid rows, so the grid must already reflect the table before the totals are read. Other
' buttons open the slip for the selected row, print through Access, or close every open form and
' exit. Option Compare Text makes the string comparisons here, such as the 条件 checks,
' case-insensitive.
Option Compare Text

Public Class 仕入割戻明細当期
    Private Sub 仕入割戻明細当期_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Q仕入割戻明細当期TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細当期)

        仕入割戻額DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        仕入割戻額DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        会社情報.Show()
        ' The period and the full-screen flag are read from 会社情報 before it is closed below, so
        ' these reads must come first.
        Dim 自 As String = 会社情報.自TextBox.Text
        Dim 至 As String = 会社情報.至TextBox.Text

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text,
                                    InStr(BindingNavigatorCountItem.Text, "/") + 1)
        キャプションLabel.Text = 自 + "～" + 至

        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized      '全面表示
        End If
        会社情報.Close()

        '仕入割戻額合計
        Dim 集計 As Integer
        ' Each cell value is converted implicitly to Integer and added to a running total that
        ' starts at 0.
        For Each row As DataGridViewRow In Q仕入割戻明細当期DataGridView.Rows
            Dim 数値 As Integer = row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value
            集計 += 数値
        Next

        仕入割戻額計TextBox.Text = 集計.ToString

        '３桁ごとに","を表示する。
        仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(仕入割戻額計TextBox.Text))

        'ヘルプファイル設定
        HelpProvider1.SetShowHelp(Me, True)
        ' F1 on this form opens the page set here.
        HelpProvider1.HelpNamespace = "http://help.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 累積Button_Click(sender As Object, e As EventArgs) Handles 累積Button.Click
        '仕入割戻明細累積を表示する
        仕入割戻明細累積.Show()
    End Sub

    Private Sub 抽出解除Button_Click_1(sender As Object, e As EventArgs) Handles 抽出解除Button.Click
        ' Reloads every row through an ad hoc adapter built from the settings connection string,
        ' with no WHERE clause.
        Dim sSQL As String = "SELECT * FROM Q仕入割戻明細当期"
        Dim table_adapter As New SqlClient.SqlDataAdapter(
            sSQL, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細当期.Clear()
        table_adapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細当期)

        抽出ComboBox.Text = ""
        抽出ComboBox2.Text = ""
        キャプションLabel.Text = ""

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text,
                                    InStr(BindingNavigatorCountItem.Text, "/") + 1)

        '仕入割戻額合計
        Dim 集計 As Integer
        For Each row As DataGridViewRow In Q仕入割戻明細当期DataGridView.Rows
            Dim 数値 As Integer = row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value
            集計 += 数値
        Next

        仕入割戻額計TextBox.Text = 集計.ToString

        '３桁ごとに","を表示する。
        仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(仕入割戻額計TextBox.Text))
    End Sub

    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click
        Dim sSQL As String
        Dim sWHERE As String = ""

        Dim 抽出条件 As String                         '見出し用（一部変換が必要）
        Dim 条件 As String

        条件 = 抽出ComboBox.Text                        '比較条件
        抽出条件 = 抽出ComboBox2.Text               '比較する文字列

        '仕入先コード，仕入担当者コードの場合
        If (条件 = "仕入先コード" Or 条件 = "仕入担当者コード") Then
            If 条件 > "" Then
                If sWHERE <> "" Then
                    sWHERE = sWHERE + " And "
                End If
                sWHERE = "(" + 条件 + " = @抽出条件)"
            End If
        End If

        '取引先名',担当者名の場合
        If 条件 = "取引先名" Or 条件 = "担当者名" Then
            If 条件 > "" Then
                If sWHERE <> "" Then
                    sWHERE = sWHERE + " And "
                End If
                ' Substring match, so 抽出条件 "山" matches every name containing 山.
                sWHERE = "(" + 条件 + " Like N'%' + @抽出条件 + N'%')"
                抽出ComboBox2.ImeMode = ImeMode.Hiragana
            End If
        End If

        sSQL = "SELECT * FROM Q仕入割戻明細当期"

        If sWHERE <> "" Then
            sSQL = sSQL + " WHERE " + sWHERE
        End If

        Dim table_adapter As New SqlClient.SqlDataAdapter(
            sSQL, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        ' The parameter is added even when sWHERE is empty and no clause uses it.
        table_adapter.SelectCommand.Parameters.AddWithValue("@抽出条件", 抽出条件)
        Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細当期.Clear()
        table_adapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細当期)

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text,
                                    InStr(BindingNavigatorCountItem.Text, "/") + 1)

        '仕入割戻額合計

        Dim 集計 As Integer
        ' A total of 0 is formatted by "##,###,###" as an empty string, while 1234567 becomes
        ' "1,234,567".
        For Each row As DataGridViewRow In Q仕入割戻明細当期DataGridView.Rows
            Dim 数値 As Integer = row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value
            集計 += 数値
        Next

        仕入割戻額計TextBox.Text = 集計.ToString

        '３桁ごとに","を表示する。
        仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(仕入割戻額計TextBox.Text))
        キャプションLabel.Text = "[" + 条件 + " = " + 抽出条件 + "]" + "　で抽出しました。"
        ' The caption shows the filter only while this modal box is open, and it is cleared after
        ' the box is dismissed.
        MsgBox("      [" + 条件 + " = " + 抽出条件 + "]" + "　で抽出しました。")
        キャプションLabel.Text = ""

    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        Dim 伝票番号 As String
        ' Without a current row there is no slip number to open.
        If Q仕入割戻明細当期DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        伝票番号 = Q仕入割戻明細当期DataGridView.CurrentRow.Cells(0).Value
        '仕入入庫伝票を開く
        仕入入庫伝票.Show()
        仕入入庫伝票.Activate()
        仕入入庫伝票.タブインデックス.SelectedIndex = 0     'タブコントロールの先頭に移動
        仕入入庫伝票.伝票番号ComboBox.Text = 伝票番号


        仕入入庫伝票.検索Button.PerformClick()
        仕入入庫伝票.タブインデックス.SelectedIndex = 0
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        ' vbDefaultButton2 makes No the default, so pressing Enter cancels.
        If MsgBox("　　処理を中止します。よろしいですか？", vbYesNo + vbDefaultButton2) = vbNo Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor		'カーソルをビジー状態にする

        Dim i As Integer

        '開いているフォームの数
        For i = Application.OpenForms.Count - 1 To 0 Step -1
            ' Closing runs backwards because closed forms leave OpenForms.
            Dim f As Form = Application.OpenForms(i)
            f.Close()
        Next i
        ' Ends the message loop after every form has been asked to close.
        Application.Exit()

        Me.Cursor = Cursors.Default		'カーソルを元に戻す
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        'アクセス・アプリケーションのオブジェクトを取得
        Dim strPath As String = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"
        ' Late-bound COM automation. It opens the print database in the application folder and
        ' then opens the form F仕入割戻明細書当期 there. Setting objApp to Nothing afterwards only drops
        ' this reference.
        Dim objApp = CreateObject("Access.Application")

        Me.Cursor = Cursors.WaitCursor		 'カーソルをビジー状態にする

        'アクセス・アプリケーションを開く
        With objApp
            .OpenCurrentDataBase(strPath)
            .DoCmd.OpenForm("F仕入割戻明細書当期")
        End With

        'オブジェクト参照の開放
        objApp = Nothing
        Me.Cursor = Cursors.Default		 'カーソルを元に戻す
    End Sub
End Class
