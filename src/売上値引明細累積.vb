' A form that lists cumulative sales discount detail rows from a SQL Server query, shows how many
' rows there are and their total discount, and lets the user filter on one field. Load and the two
' filter buttons each refill the same dataset table, then re-read the row count from the binding
' navigator and re-sum the grid. Other buttons open the selected slip in the sales slip form,
' print through Access, or quit the application. Option Compare Text makes the string = and >
' tests below ignore case.
Option Compare Text
Public Class 売上値引明細累積
    Private Sub 売上値引明細累積_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The count and total steps below read the grid bound to this table, so the fill must come
        ' first. The count box keeps the navigator text after its first slash, so "/ 25" gives "
        ' 25"; if there is no slash, InStr returns 0 and the whole text is kept.
        Me.Q売上値引明細累積TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細累積)
        Dim 売上値引額 As Integer
        '通貨
        売上値引額DataGridViewTextBoxColumn.DefaultCellStyle.Format = "#,0"
        '右寄せ
        売上値引額DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/", CompareMethod.Text) + 1)
        キャプションLabel.Text = "累積"
        ' The discount cell of each grid row is added up, so rows of 1200 and 800 give 2000, shown
        ' as "2,000". Because the format pattern has only # placeholders, a zero total shows as an
        ' empty box.
        Dim 集計売上値引額 As Integer
        For Each 行 As DataGridViewRow In Q売上値引明細累積DataGridView.Rows
            売上値引額 = 行.Cells("売上値引額DataGridViewTextBoxColumn").Value
            集計売上値引額 += 売上値引額
        Next
        売上値引額計TextBox.Text = 集計売上値引額.ToString
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub
    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Like the back button, this only closes this form.
    ''' </summary>
    Private Sub 当期Button_Click(sender As Object, e As EventArgs) Handles 当期Button.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reloads every row with an ad hoc adapter, then clears the filter inputs and caption and
    ''' recomputes the count and total.
    ''' </summary>
    Private Sub 抽出解除Button_Click_1(sender As Object, e As EventArgs) Handles 抽出解除Button.Click
        Dim 抽出解除SQLステートメント As String
        抽出解除SQLステートメント = "SELECT * FROM Q売上値引明細累積"
        Dim 抽出解除コマンド = New SqlClient.SqlDataAdapter(抽出解除SQLステートメント, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        ' Fill adds to rows already in the table, so the table is cleared first to leave only the
        ' new result.
        __VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細累積.Clear()
        抽出解除コマンド.Fill(__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細累積)
        抽出ComboBox.Text = ""
        抽出ComboBox2.Text = ""
        キャプションLabel.Text = ""
        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/", CompareMethod.Text) + 1)
        Dim 売上値引額 As Integer
        Dim 集計売上値引額値 As Integer
        For Each 行 As DataGridViewRow In Q売上値引明細累積DataGridView.Rows
            売上値引額 = 行.Cells("売上値引額DataGridViewTextBoxColumn").Value
            集計売上値引額値 += 売上値引額
        Next
        売上値引額計TextBox.Text = 集計売上値引額値.ToString
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))

    End Sub
    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click
        Dim 抽出YT As String = ""
        Dim 抽出SQLステートメント As String
        Dim 抽出項目 As String = 抽出ComboBox.Text
        Dim 抽出値 As String = 抽出ComboBox2.Text
        If 抽出項目 = "取引先コード" Or 抽出項目 = "売上担当者コード" Then
            If 抽出項目 > "" Then
                If 抽出YT <> "" Then
                    抽出YT = 抽出YT & " And "
                End If
                抽出YT = "(" & 抽出項目 & " = " & "@抽出値" & ")"
            End If
        End If
        ' Name fields match on a substring, so 取引先名 with "山" builds (取引先名 Like N'%' + @抽出値 +
        ' N'%').
        If 抽出項目 = "取引先名" Or 抽出項目 = "担当者名" Then
            If 抽出項目 > "" Then
                If 抽出YT <> "" Then
                    抽出YT = 抽出YT & " And "
                End If
                抽出YT = "(" & 抽出項目 & " Like " & "N'%' + " & "@抽出値" & " + N'%'" & ")"
                抽出ComboBox2.ImeMode = ImeMode.Hiragana
            End If
        End If
        抽出SQLステートメント = "SELECT * FROM Q売上値引明細累積"
        If 抽出YT <> "" Then
            抽出SQLステートメント = 抽出SQLステートメント & " WHERE " & 抽出YT
        End If
        Dim 抽出コマンド = New SqlClient.SqlDataAdapter(抽出SQLステートメント, My.Settings._VisualBasic汎用売上帳_SQLConnectionString)
        抽出コマンド.SelectCommand.Parameters.AddWithValue("@抽出値", 抽出値)
        __VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細累積.Clear()
        抽出コマンド.Fill(__VisualBasic汎用売上帳_SQLDataSet.Q売上値引明細累積)
        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/", CompareMethod.Text) + 1)
        Dim 売上値引額 As Integer
        Dim 集計売上値引額 As Integer
        For Each 行 As DataGridViewRow In Q売上値引明細累積DataGridView.Rows
            売上値引額 = 行.Cells("売上値引額DataGridViewTextBoxColumn").Value
            集計売上値引額 += 売上値引額
        Next
        売上値引額計TextBox.Text = 集計売上値引額.ToString
        売上値引額計TextBox.Text = String.Format("{0:##,###,###}", CLng(売上値引額計TextBox.Text))
        キャプションLabel.Text = "[" & 抽出項目 & " = " & 抽出値 & "]　で抽出しました。"
        ' The caption is set before this blocking message and cleared after it, so it shows only
        ' while the box is open.
        MsgBox("      [" & 抽出項目 & " = " & 抽出値 & "]　で抽出しました。")
        キャプションLabel.Text = ""
    End Sub
    ''' <summary>
    ''' Takes the first cell of the current row as the slip number and puts it into the sales slip
    ''' form's number box. It then clicks that form's search button. Nothing happens when no row is
    ''' current.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        Dim 売上No As String
        If Q売上値引明細累積DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        売上No = Q売上値引明細累積DataGridView.CurrentRow.Cells(0).Value
        売上出庫伝票.Show()
        売上出庫伝票.Activate()
        売上出庫伝票.タブインデックス.SelectedIndex = 0
        売上出庫伝票.伝票番号ComboBox.Text = 売上No 'コンボボックスにDGVの値をセット
        売上出庫伝票.検索Button.PerformClick()
        売上出庫伝票.タブインデックス.SelectedIndex = 0
    End Sub
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Dim res As MsgBoxResult
        ' The second button (No) is the default, so pressing Enter cancels.
        res = MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2)
        If res = MsgBoxResult.No Then
            Exit Sub
        Else
            Cursor = Cursors.WaitCursor
            ' Steps backward because Close removes each form from OpenForms and shifts later
            ' indexes.
            For index = Application.OpenForms.Count - 1 To 0 Step -1
                Dim item As Form = Application.OpenForms(index)
                item.Close()
            Next
            Application.Exit()
            Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Starts Access through late-bound COM. It opens the print database stored next to the
    ''' executable and opens the form named for this report in it.
    ''' </summary>
    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Const テーブルPath As String = "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"
        Dim データベースPath As String = My.Application.Info.DirectoryPath & テーブルPath
        Dim Access As Object
        Access = CreateObject("Access.Application")
        Cursor = Cursors.WaitCursor
        Access.OpenCurrentDataBase(データベースPath)
        Access.DoCmd.OpenForm("F売上値引明細書累積")
        Access = Nothing
        Cursor = Cursors.Default
    End Sub
End Class
