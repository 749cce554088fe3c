Option Compare Text

Partial Public Class 取引先マスター

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only when disposing is true, and the Finally block makes the base
        ' form dispose even if that call throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Fills every table the screen binds to, reads the full-screen setting, sets up furigana
    ''' conversion, and hooks the empty-to-null parse handler.
    ''' </summary>
    Private Sub 取引先マスター_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 一覧を先に読み、取引先を最後に読むので、コンボには現在の取引先の値が表示される
        With Me.__VisualBasic汎用売上帳_SQLDataSet
            Me.T会社情報TableAdapter.Fill(.T会社情報)
            Me.Q取引先マスターコンボTableAdapter.Fill(.Q取引先マスターコンボ)
            Me.Q担当者マスターコンボTableAdapter.Fill(.Q担当者マスターコンボ)
            Me.QGINKOUTableAdapter.Fill(.QGINKOU)
            Me.QSITENTableAdapter.Fill(.QSITEN)
            Me.Q支店抽出TableAdapter.Fill(.Q支店抽出)
            Me.T締日TableAdapter.Fill(.T締日)
            Me.T入金日TableAdapter.Fill(.T入金日)
            Me.Q取引先コード件数TableAdapter.Fill(.Q取引先コード件数)
            Me.Q取引先コード最終TableAdapter.Fill(.Q取引先コード最終)
            Me.T取引先マスターTableAdapter.Fill(.T取引先マスター)
        End With

        会社情報.Show()
        ' The full-screen setting comes from the 会社情報 form's check box, so that form is shown, its
        ' box is read, and it is closed again at once.
        If 会社情報.全面表示CheckBox.Checked Then
            Me.WindowState = FormWindowState.Maximized      '全面表示
        End If
        会社情報.Close()

        ' 取引先名の入力からフリガナを作る
        IME変換 = New Imecomp(取引先名TextBox, フリガナTextBox, VbStrConv.Katakana)

        ' 空にした数値・日付の欄は Null にする (空欄をNullにする)
        For Each c As Control In 取引先TabPage.Controls
            ' Only controls placed directly on 取引先TabPage are visited; a bound control inside a
            ' container on the page does not get the handler.
            For Each b As Binding In c.DataBindings
                AddHandler b.Parse, AddressOf 空欄をNullにする
            Next
        Next
    End Sub

    ''' <summary>
    ''' Each conversion appends its reading to the destination box, so the furigana grows conversion
    ''' by conversion rather than being replaced.
    ''' </summary>
    Private Sub IME変換_Converted(txtSrc As Object, txtDest As Object, e As ConvertedEventArgs) Handles IME変換.Converted
        DirectCast(txtDest, TextBox).Text &= e.読みがな
    End Sub

    ''' <summary>
    ''' Each DrawItem handler passes its combo and the names of the columns to show to コンボ描画.
    ''' </summary>
    Private Sub 取引先コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 取引先コードComboBox.DrawItem
        コンボ描画(取引先コードComboBox, e, "取引先コード", "取引先名")
    End Sub

    Private Sub 担当者コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 担当者コードComboBox.DrawItem
        コンボ描画(担当者コードComboBox, e, "担当者コード", "担当者名")
    End Sub

    Private Sub 銀行コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 銀行コードComboBox.DrawItem
        コンボ描画(銀行コードComboBox, e, "銀行コード", "銀行名")
    End Sub

    Private Sub 支店コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 支店コードComboBox.DrawItem
        コンボ描画(支店コードComboBox, e, "支店コード", "支店名")
    End Sub

    ''' <summary>
    ''' The 締日 and 入金日 lists pass a single column name, unlike the code-and-name combos above.
    ''' </summary>
    Private Sub 締日ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 締日ComboBox.DrawItem
        コンボ描画(締日ComboBox, e, "締日")
    End Sub

    Private Sub 入金日ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 入金日ComboBox.DrawItem
        コンボ描画(入金日ComboBox, e, "入金日")
    End Sub

    ''' <summary>
    ''' 支店の一覧を選ばれている銀行の支店だけにする。取引先の支店コードはそのまま残す。
    ''' </summary>
    Private Sub 支店コードComboBox_Enter(sender As Object, e As EventArgs) Handles 支店コードComboBox.Enter
        ' The current branch code is kept because changing the list's filter can change the
        ' combo's text; the code is written back after filtering.
        Dim 支店コード As String = 支店コードComboBox.Text
        ' 先頭に戻してから絞り込む (Mono では位置が絞り込んだ一覧の外に残ると例外になり、一覧も変わらない)
        QSITENBindingSource.MoveFirst()
        ' Quotes in the bank code are doubled so the filter stays a valid string literal; bank
        ' text 01'2 gives 銀行コード = '01''2'.
        QSITENBindingSource.Filter = "銀行コード = '" & 銀行コードComboBox.Text.Replace("'", "''") & "'"
        支店コードComboBox.Text = 支店コード
    End Sub

    ''' <summary>
    ''' 選んだ支店の支店名と銀行支店コードを取引先の 支店名代入用・銀行支店コード代入用 に入れる。支店名代入用TextBox は
    ''' 支店名TextBox の上にあるので、支店名は支店コードの横に出る。
    ''' </summary>
    Private Sub 支店コードComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles 支店コードComboBox.SelectionChangeCommitted
        ' SelectedItem is a row of the filtered QSITEN list. Each WriteValue pushes a box's text
        ' into its bound column at once, not only when the box is left.
        Dim 支店 As DataRowView = DirectCast(支店コードComboBox.SelectedItem, DataRowView)
        支店名代入用TextBox.Text = Convert.ToString(支店("支店名"))
        支店名代入用TextBox.DataBindings("Text").WriteValue()
        銀行支店コード代入用TextBox.Text = Convert.ToString(支店("銀行コード_支店コード"))
        銀行支店コード代入用TextBox.DataBindings("Text").WriteValue()
    End Sub

    ' Mono raises SelectionChangeCommitted only for a click in the list: a branch chosen with the keys is taken the same way.
    Private Sub 支店コードComboBox_KeyDown(sender As Object, e As KeyEventArgs) Handles 支店コードComboBox.KeyDown
        ' SelectedIndex must be 0 or more so that there is a selected row to read. Alt is excluded
        ' because Alt+Down or Alt+Up opens or closes the list and does not choose a branch.
        If 支店コードComboBox.SelectedIndex >= 0 AndAlso Not e.Alt AndAlso {Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown}.Contains(e.KeyCode) Then
            支店コードComboBox_SelectionChangeCommitted(sender, e)
        End If
    End Sub

    '---------------------------
    '  残高: 今回売掛額 = 前回締日残高 + 今回売上額 + 消費税額、次月繰越 = 今回売掛額 + 調整額 - 今回入金額
    '---------------------------
    Private Sub 残高_TextChanged(sender As Object, e As EventArgs) Handles 前回締日残高TextBox.TextChanged, 今回売上額TextBox.TextChanged, 消費税TextBox.TextChanged,
            今回売掛額TextBox.TextChanged, 調整額TextBox.TextChanged, 今回入金額TextBox.TextChanged, 次月繰越TextBox.TextChanged
        今回売掛額TextBox.Text = Val(前回締日残高TextBox.Text) + Val(今回売上額TextBox.Text) + Val(消費税TextBox.Text)
        次月繰越TextBox.Text = Val(今回売掛額TextBox.Text) + Val(調整額TextBox.Text) - Val(今回入金額TextBox.Text)
    End Sub

    '---------------------------
    '  日付: 入力中はカレンダーを出し、選んだ日を入れる
    '---------------------------
    Private Sub 前回締日TextBox_Enter(sender As Object, e As EventArgs) Handles 前回締日TextBox.Enter
        ' The calendar stays visible while the date box has focus. A picked date reaches the box
        ' through MonthCalendar_DateSelected and 日付選択.
        MonthCalendar1.Visible = True
    End Sub

    Private Sub 前回締日TextBox_Leave(sender As Object, e As EventArgs) Handles 前回締日TextBox.Leave
        ' 離れた先がカレンダーなら出したままにする
        If ActiveControl IsNot MonthCalendar1 Then MonthCalendar1.Visible = False
    End Sub

    Private Sub 今回入金日TextBox_Enter(sender As Object, e As EventArgs) Handles 今回入金日TextBox.Enter
        MonthCalendar2.Visible = True
    End Sub

    Private Sub 今回入金日TextBox_Leave(sender As Object, e As EventArgs) Handles 今回入金日TextBox.Leave
        If ActiveControl IsNot MonthCalendar2 Then MonthCalendar2.Visible = False
    End Sub

    ''' <summary>
    ''' One handler serves both calendars: MonthCalendar1 goes with 前回締日TextBox and any other sender
    ''' with 今回入金日TextBox. e.Start is the first day of the selected range.
    ''' </summary>
    Private Sub MonthCalendar_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected, MonthCalendar2.DateSelected
        日付選択(If(sender Is MonthCalendar1, 前回締日TextBox, 今回入金日TextBox), DirectCast(sender, MonthCalendar), e.Start)
    End Sub

    '---------------------------
    '  ブラウザ・メール・一覧表
    '---------------------------
    Private Sub URLButton_Click(sender As Object, e As EventArgs) Handles URLButton.Click
        デスクトップで開く(ＵＲＬTextBox.Text)
    End Sub

    ''' <summary>
    ''' The two address lines are joined without a separator and escaped as a single search term, so
    ''' a space becomes %20.
    ''' </summary>
    Private Sub MAPButton_Click(sender As Object, e As EventArgs) Handles MAPButton.Click
        デスクトップで開く("https://www.google.com/maps/search/" & Uri.EscapeDataString(住所１TextBox.Text & 住所２TextBox.Text))
    End Sub

    ''' <summary>
    ''' The client name is escaped the same way, so characters such as &amp; or # stay part of the
    ''' query.
    ''' </summary>
    Private Sub GoogleButton_Click(sender As Object, e As EventArgs) Handles GoogleButton.Click
        デスクトップで開く("https://www.google.com/search?q=" & Uri.EscapeDataString(取引先名TextBox.Text))
    End Sub

    ''' <summary>
    ''' Only the body is escaped; the address from ＥメールTextBox goes into the mailto link as typed.
    ''' </summary>
    Private Sub メール送信Button_Click(sender As Object, e As EventArgs) Handles メール送信Button.Click
        '本文は会社情報のメール署名
        デスクトップで開く("mailto:" & ＥメールTextBox.Text & "?body=" & Uri.EscapeDataString(メール署名TextBox.Text))
    End Sub

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        'アクセス・アプリケーションのオブジェクトを取得
        Dim strPath As String = My.Application.Info.DirectoryPath & "\「VisualBasic汎用売上帳」印刷プロジェクト.accdb"
        ' CreateObject late-binds to Access through COM, so OpenCurrentDataBase and DoCmd are
        ' resolved at run time. The print database is looked for beside the executable.
        Dim objApp = CreateObject("Access.Application")

        Me.Cursor = Cursors.WaitCursor

        With objApp
            .OpenCurrentDataBase(strPath)
            .DoCmd.OpenForm("F取引先一覧表")
        End With

        ' Setting objApp to Nothing only drops this reference; Quit is never called, so the Access
        ' instance is left running with its form.
        objApp = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    '---------------------------
    '  銀行・支店 (GINKOU / SITEN)
    '---------------------------
    ''' <summary>
    ''' 銀行と支店をすべて削除する。Button1 は同じ位置にある同じボタン。
    ''' </summary>
    Private Sub 一括削除Button_Click(sender As Object, e As EventArgs) Handles 一括削除Button.Click, Button1.Click
        ' Answering No leaves both tables untouched; the only other answer offered is Yes.
        If MsgBox("      　　銀行・支店のデータをすべて削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Fresh adapters load the raw GINKOU and SITEN tables, not the Q tables the combos use.
        ' Those Q tables are refilled at the end by 銀行支店再読込.
        Dim 銀行TableAdapter As New __VisualBasic汎用売上帳_SQLDataSetTableAdapters.GINKOUTableAdapter()
        Dim 支店TableAdapter As New __VisualBasic汎用売上帳_SQLDataSetTableAdapters.SITENTableAdapter()
        With Me.__VisualBasic汎用売上帳_SQLDataSet
            支店TableAdapter.Fill(.SITEN)
            銀行TableAdapter.Fill(.GINKOU)
            ' Select() gives an array of the rows, so marking each one Deleted does not disturb
            ' the loop. Nothing leaves the database until the Update calls below.
            For Each row As DataRow In .SITEN.Select()
                row.Delete()
            Next
            For Each row As DataRow In .GINKOU.Select()
                row.Delete()
            Next
            '支店は銀行を参照するので先に消す
            支店TableAdapter.Update(.SITEN)
            銀行TableAdapter.Update(.GINKOU)
        End With
        銀行支店再読込()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' CSV (銀行コード,銀行名カナ,銀行名[,支店コード,支店名カナ,支店名]) の行を銀行・支店に追加する。
    ''' まだない銀行と、支店の列がある行のまだない支店だけを追加する。
    ''' </summary>
    Private Sub インポートButton_Click(sender As Object, e As EventArgs) Handles インポートButton.Click
        ' Cancelling the dialog returns before any table is loaded or changed.
        Dim dlg As New OpenFileDialog With {.Filter = "CSV ファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"}
        If dlg.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim 銀行TableAdapter As New __VisualBasic汎用売上帳_SQLDataSetTableAdapters.GINKOUTableAdapter()
        Dim 支店TableAdapter As New __VisualBasic汎用売上帳_SQLDataSetTableAdapters.SITENTableAdapter()
        With Me.__VisualBasic汎用売上帳_SQLDataSet
            銀行TableAdapter.Fill(.GINKOU)
            支店TableAdapter.Fill(.SITEN)
            ' The file is read in the system default encoding. Each line is split at every comma,
            ' and quotes get no special treatment.
            For Each 行 As String In IO.File.ReadAllLines(dlg.FileName, System.Text.Encoding.Default)
                Dim f() As String = 行.Split(","c)
                ' Lines with fewer than three fields are skipped, and so is a header whose first
                ' field is 銀行コード. For example, 0001,カナ,名 adds bank 0001, and 0001,カナ,名,001,カナ,支店
                ' also adds its branch 001.
                If f.Length < 3 OrElse f(0) = "銀行コード" Then
                    Continue For
                End If
                ' The bank is looked up by primary key, so a bank already in the table, or added
                ' by an earlier line of the same file, is reused. Its names are not updated.
                Dim 銀行 As __VisualBasic汎用売上帳_SQLDataSet.GINKOURow = .GINKOU.FindBy銀行コード(f(0))
                If 銀行 Is Nothing Then
                    銀行 = .GINKOU.AddGINKOURow(f(0), f(1), f(2))
                End If
                ' The branch check scans every SITEN row for the same bank and branch code pair.
                ' Fields after the sixth are ignored.
                If f.Length >= 6 AndAlso Not .SITEN.Any(Function(支店) 支店.銀行コード = f(0) AndAlso 支店.支店コード = f(3)) Then
                    ' Passing the bank row links the new branch to that bank, whether the bank was
                    ' found or just added.
                    .SITEN.AddSITENRow(銀行, f(3), f(4), f(5))
                End If
            Next
            '支店は銀行を参照するので銀行を先に追加する
            銀行TableAdapter.Update(.GINKOU)
            支店TableAdapter.Update(.SITEN)
        End With
        銀行支店再読込()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refills the three query tables behind the bank and branch combos after the raw tables have
    ''' changed in the database.
    ''' </summary>
    Private Sub 銀行支店再読込()
        With Me.__VisualBasic汎用売上帳_SQLDataSet
            Me.QGINKOUTableAdapter.Fill(.QGINKOU)
            Me.QSITENTableAdapter.Fill(.QSITEN)
            Me.Q支店抽出TableAdapter.Fill(.Q支店抽出)
        End With
    End Sub

End Class
