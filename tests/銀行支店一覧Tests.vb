''' <summary>
''' Tests the bank and branch list form. It checks the joined list and its count, and opens the bank
''' and branch edit forms from links as modal dialogs. A timer closes each dialog and captures the
''' form for inspection. It also checks that the latest-data link hands its target to the desktop
''' shell.
''' </summary>
Public Class 銀行支店一覧Tests

    Private Sub 銀行と支店を用意する()
        FreshDatabase()
        Sql("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (@p0, @p1), (@p2, @p3)", "0005", "三菱UFJ銀行", "0001", "みずほ銀行")
        Sql("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (@p0, @p1, @p2), (@p3, @p4, @p5), (@p3, @p6, @p7)",
            "0005", "001", "本店", "0001", "100", "東京営業部", "200", "大阪支店")
    End Sub

    ' 人がリンクをクリックしたときと同じく、その Click イベントを起こす
    Private Sub クリック(ByVal c As Control)
        ' Control.OnClick is protected, so reflection raises Click on a LinkLabel that has no
        ' PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' action の間にダイアログとして開いた画面を閉じて返す
    Private Function 開いたダイアログ(ByVal action As Action) As Form
        Dim shown As Form = Nothing
        ' The timer ticks on the UI thread inside ShowDialog's message loop. It finds the first
        ' modal form, records it and closes it, and that lets action return. If no dialog opened,
        ' shown stays Nothing.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       shown = f
                                       f.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return shown
    End Function

    <Fact>
    Public Sub 銀行と支店を銀行コード順に件数とともに一覧する()
        銀行と支店を用意する()
        Dim f As New 銀行支店一覧()
        f.Show()
        Assert.Equal("3", f.件数TextBox.Text)
        Dim 行 = f.QSITENコンボボックスDataGridView.Rows
        ' Rows are sorted by bank code. Column 3 is the bank code, 4 the bank name and 1 the
        ' branch name, so 0005's single branch comes last.
        Assert.Equal("0001", 行(0).Cells(3).Value)
        Assert.Equal("みずほ銀行", 行(0).Cells(4).Value)
        Assert.Equal("0005", 行(2).Cells(3).Value)
        Assert.Equal("本店", 行(2).Cells(1).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub リンクで銀行編集と支店編集がダイアログで開き閉じても同じ画面が使われる()
        銀行と支店を用意する()
        Dim f As New 銀行支店一覧()
        f.Show()
        Dim 銀行 = 開いたダイアログ(Sub() クリック(f.銀行編集LinkLabel))
        Assert.IsType(Of 銀行編集)(銀行)
        Assert.Equal("2", CType(銀行, 銀行編集).件数TextBox.Text)
        ' A second click must show the same form instance again after it was closed.
        Assert.Same(銀行, 開いたダイアログ(Sub() クリック(f.銀行編集LinkLabel)))
        Dim 支店 = 開いたダイアログ(Sub() クリック(f.支店編集LinkLabel))
        Assert.IsType(Of 支店編集)(支店)
        Assert.Equal("3", CType(支店, 支店編集).件数TextBox.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub 最新データのリンクはそのURLをデスクトップに渡す()
        FreshDatabase()
        Dim ログ = Environment.GetEnvironmentVariable("DESKTOP_STUB_LOG")
        ' The log is deleted first, so a file found later can only come from this click.
        IO.File.Delete(ログ)
        Dim f As New 銀行支店一覧()
        f.Show()
        ' With no rows the count is blank, not "0".
        Assert.Equal("", f.件数TextBox.Text)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            f.最新データLinkLabel, {New LinkLabelLinkClickedEventArgs(f.最新データLinkLabel.Links(0))})
        ' The log is written by another process, so the test waits up to 50 × 100 ms = 5 seconds
        ' for it to appear.
        For i = 1 To 50
            If IO.File.Exists(ログ) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("http://vendor.example/archive/4552", IO.File.ReadAllText(ログ).Trim())
        f.Close()
    End Sub
End Class
