' Loads the Q仕入割戻明細累積 rows into a grid and shows their count and the formatted total of 仕入割戻額.
' Loading, clearing the filter and filtering each refill the same dataset table, then repeat the
' same count-and-sum steps, which read the grid and so must run after the fill. Filtering builds a
' WHERE clause from one of four fixed item names and passes the search word as a parameter. Other
' buttons close the form, open the current row's slip in 仕入入庫伝票, quit the whole application, or
' open a print form through Access automation. Option Compare Text makes this file's string
' comparisons ignore case.
Option Compare Text

Public Class 仕入割戻明細累積
    Private Sub 仕入割戻明細累積_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Q仕入割戻明細累積TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細累積)

        仕入割戻額DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        仕入割戻額DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Keeps everything after the first slash of the navigator's count text, so "/ 25" gives "
        ' 25"; with no slash InStr returns 0 and the whole text is kept.
        Me.件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)

        Me.キャプションLabel.Text = "累積"

        Dim IntCountValue As Integer = Nothing
        Dim intCellValue As Integer = Nothing

        For Each row As DataGridViewRow In Me.Q仕入割戻明細累積DataGridView.Rows
            ' DirectCast only succeeds when the cell holds a boxed Integer, so the column's values
            ' must arrive as Integer.
            intCellValue = DirectCast(row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value, Integer)
            IntCountValue += intCellValue
        Next
        Me.仕入割戻額計TextBox.Text = IntCountValue.ToString

        ' Round-trips the sum through text and CLng to add group separators, so 1234567 shows as
        ' "1,234,567"; with only # placeholders, a total of 0 shows as an empty box.
        Me.仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(Me.仕入割戻額計TextBox.Text))

        'ヘルプファイル呼び出し
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 当期Button_Click(sender As Object, e As EventArgs) Handles 当期Button.Click
        ' Behaves exactly like 戻るButton.
        Me.Close()
    End Sub

    Private Sub 抽出解除Button_Click_1(sender As Object, e As EventArgs) Handles 抽出解除Button.Click
        ' Uses a new adapter with the settings connection string rather than the designer
        ' TableAdapter, giving the same unfiltered rows as at load.
        Dim SQLtext As String = "SELECT * FROM Q仕入割戻明細累積"
        Dim adapter As New SqlClient.SqlDataAdapter(SQLtext, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)

        ' Clearing first makes the fill replace the shown rows instead of adding to them.
        Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細累積.Clear()
        adapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細累積)

        抽出ComboBox.Text = ""
        抽出ComboBox2.Text = ""
        '   キャプション消去
        キャプションLabel.Text = ""

        Me.件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)
        Dim IntCountValue As Integer = Nothing
        Dim intCellValue As Integer = Nothing

        For Each row As DataGridViewRow In Me.Q仕入割戻明細累積DataGridView.Rows
            intCellValue = DirectCast(row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value, Integer)
            IntCountValue += intCellValue
        Next
        Me.仕入割戻額計TextBox.Text = IntCountValue.ToString

        Me.仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(Me.仕入割戻額計TextBox.Text))
    End Sub

    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click
        Dim SQL抽出Text As String = ""
        Dim sqlMain As String
        Dim Where項目 As String
        Dim Where検索語 As String

        Where項目 = Me.抽出ComboBox.Text
        Where検索語 = Me.抽出ComboBox2.Text

        ' Code items match exactly; name items below match as substrings, so 取引先名 with a word
        ' gives "(取引先名 Like N'%' + @SearchWord + N'%')". Any other item text adds no WHERE and
        ' returns every row.
        If (Where項目 = "仕入先コード" Or Where項目 = "仕入担当者コード") Then
            If Where項目 > "" Then
                If (SQL抽出Text <> "") Then
                    SQL抽出Text = SQL抽出Text & " And "
                End If
                SQL抽出Text = "(" & Where項目 & " = @SearchWord)"
            End If
        End If

        If (Where項目 = "取引先名" Or Where項目 = "担当者名") Then
            If Where項目 > "" Then
                If (SQL抽出Text <> "") Then
                    SQL抽出Text = SQL抽出Text & " And "
                End If
                SQL抽出Text = "(" & Where項目 & " Like N'%' + @SearchWord + N'%')"
                抽出ComboBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            End If
        End If

        sqlMain = "SELECT * FROM Q仕入割戻明細累積"
        If SQL抽出Text <> "" Then
            sqlMain = sqlMain & " WHERE " & SQL抽出Text
        End If
        Dim adapter As New SqlClient.SqlDataAdapter(sqlMain, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        ' Added even when no clause uses it; the search word reaches the server only as a value,
        ' never spliced into the SQL text.
        adapter.SelectCommand.Parameters.AddWithValue("@SearchWord", Where検索語)

        Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細累積.Clear()
        adapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q仕入割戻明細累積)

        Me.件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)
        Dim IntCountValue As Integer = Nothing
        Dim intCellValue As Integer = Nothing

        For Each row As DataGridViewRow In Me.Q仕入割戻明細累積DataGridView.Rows
            intCellValue = DirectCast(row.Cells("仕入割戻額DataGridViewTextBoxColumn").Value, Integer)
            IntCountValue += intCellValue
        Next
        Me.仕入割戻額計TextBox.Text = IntCountValue.ToString

        Me.仕入割戻額計TextBox.Text = String.Format("{0:##,###,###}", CLng(Me.仕入割戻額計TextBox.Text))

        ' MsgBox is modal, so this caption is visible only while the box is open and is cleared
        ' right after.
        Me.キャプションLabel.Text = "[" & Where項目 & " = " & Where検索語 & "]" & "　で抽出しました。"

        MsgBox("      [" & Where項目 & " = " & Where検索語 & "]" & "　で抽出しました。")

        Me.キャプションLabel.Text = ""

    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        Dim Get番号 As String

        ' With an empty grid there is no current row, so nothing opens.
        If Me.Q仕入割戻明細累積DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Cell 0 is taken as the slip number; it is typed into the other form's combo box and its
        ' search button is clicked, so the slip loads as if entered by hand.
        Get番号 = CStr(Me.Q仕入割戻明細累積DataGridView.CurrentRow.Cells(0).Value)
        仕入入庫伝票.Show()
        仕入入庫伝票.Activate()
        仕入入庫伝票.タブインデックス.SelectedIndex = 0
        仕入入庫伝票.伝票番号ComboBox.Text = Get番号
        仕入入庫伝票.検索Button.PerformClick()
        仕入入庫伝票.タブインデックス.SelectedIndex = 0
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Dim intRetVal As Integer
        Dim Ctr As Integer

        ' vbDefaultButton2 makes No the default, so pressing Enter cancels.
        intRetVal = MsgBox("　　処理を中止します。よろしいですか？", vbYesNo + vbDefaultButton2)
        If intRetVal = vbNo Then
            Exit Sub
        End If

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor  'カーソルを砂時計にする

        ' This counts down to 0, so index 0, the first opened form, is closed by this loop too.
        For Ctr = (Application.OpenForms.Count - 1) To 0 Step -1     '開いているフォームをすべて閉じる
            Dim frm As Form = Application.OpenForms(Ctr)
            frm.Close()
        Next
        Application.Exit()         '↑によりMainFormも閉じられるのでアプリケーションを完全終了。
        Me.Cursor = System.Windows.Forms.Cursors.Default   'カーソルを元に戻す
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Dim AcApp As Object
        Dim PrjPath As String

        ' The Access print project is expected beside the executable.
        PrjPath = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"

        ' Late-bound, so Access must be installed for this call to succeed; the form F仕入割戻明細書累積
        ' then opens inside that Access instance.
        AcApp = CreateObject("Access.Application")

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor '砂時計にする
        With AcApp
            .OpenCurrentDataBase(PrjPath)
            .DoCmd.OpenForm("F仕入割戻明細書累積")
        End With
        AcApp = Nothing
        Me.Cursor = System.Windows.Forms.Cursors.Default '元に戻す
    End Sub
End Class
