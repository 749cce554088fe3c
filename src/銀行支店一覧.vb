Public Class 銀行支店一覧
    ''' <summary>
    ''' Edit dialogs are cached here and recreated only when missing or disposed, so the same
    ''' instance and its state are reused across clicks.
    ''' </summary>
    Private frm_gin As 銀行編集
    Private frm_stn As 支店編集

    Private Sub 銀行支店一覧_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling first lets the navigator count below reflect the loaded rows.
        QSITENTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.QSITEN)

        会社情報.Show()
        If 会社情報.全面表示CheckBox.Checked Then Me.WindowState = FormWindowState.Maximized
        会社情報.Close()
        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/", CompareMethod.Text) + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))

        QSITENBindingSource.Sort = "銀行コード ASC"

        'ヘルプファイル呼出し
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://vendor.example/manual/visualbasic_hannyouuriage_manual/index.html"
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 銀行編集LinkLabel_Click(sender As Object, e As EventArgs) Handles 銀行編集LinkLabel.Click
        Me.Cursor = Cursors.WaitCursor
        ' A form closed after ShowDialog is hidden rather than disposed, so this check normally
        ' reuses it.
        If frm_gin Is Nothing OrElse frm_gin.IsDisposed Then
            frm_gin = New 銀行編集
        End If
        frm_gin.TopMost = True
        frm_gin.ShowDialog()
        ' ShowDialog blocks, so the cursor is reset only after the dialog closes.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 支店編集LinkLabel_Click(sender As Object, e As EventArgs) Handles 支店編集LinkLabel.Click
        Me.Cursor = Cursors.WaitCursor
        If frm_stn Is Nothing OrElse frm_stn.IsDisposed Then
            frm_stn = New 支店編集
        End If
        frm_stn.TopMost = True
        frm_stn.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 最新データLinkLabel_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 最新データLinkLabel.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        最新データLinkLabel.LinkVisited = True   '訪問済みにする
        System.Diagnostics.Process.Start("http://vendor.example/archive/4552")
        Me.Cursor = Cursors.Default
    End Sub
End Class
