' Handles the detail-entry controls of the sales shipment form. Choosing a category refills the
' product list. Choosing a product fills its name, category and list price. The rate and quantity
' then drive the selling price and the sales total through chained TextChanged and
' SelectedIndexChanged handlers. Visible price boxes are paired with dummy boxes, and the
' calculations read the dummy copies. Setting one box can fire another handler, so the order of
' assignments matters. Both code combos are owner-drawn as two columns, code then name.
Option Compare Text

Partial Public Class 売上出庫伝票
    Inherits System.Windows.Forms.Form

    Private Sub 掛け率ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 掛け率ComboBox.TextChanged
        ' The selling price is the list price times the rate, taken as a percentage. For example,
        ' a list price of 1000 at rate 80 gives 800. Nothing is recalculated until the rate and
        ' both list price boxes hold text.
        If 掛け率ComboBox.Text = "" Or 標準価格TextBoxダミー.Text = "" Or 標準価格TextBox.Text = "" Then
            Exit Sub
        End If

        '標準価格テキストのデータを取得し、掛け率ドロップダウンの値を掛けてダミーTextに入力
        販売価格TextBoxダミー.Text = Val(標準価格TextBoxダミー.Text * 掛け率ComboBox.Text) / 100
        販売価格TextBox.Text = Val(標準価格TextBox.Text * 掛け率ComboBox.Text) / 100

    End Sub


    ''' <summary>
    ''' An emptied dummy box writes 0 into the bound discount box rather than leaving it blank.
    ''' </summary>
    Private Sub 売上値引額TextBoxダミー_TextChanged(sender As Object, e As EventArgs) Handles 売上値引額TextBoxダミー.TextChanged
        '売上値引額ダミーテキストの空判定
        If 売上値引額TextBoxダミー.Text = "" Then
            売上値引額TextBox.Text = 0
        Else
            売上値引額TextBox.Text = 売上値引額TextBoxダミー.Text
        End If
    End Sub

    Private Sub フォルダを開くLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel.LinkClicked
        '指定フォルダを開く
        System.Diagnostics.Process.Start("C:\Photos\PDF")
    End Sub

    Private Sub 電卓LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 電卓LinkLabel.LinkClicked
        '電卓を開く
        Dim p As Process = Process.Start("calc.exe")

    End Sub


    Private Sub 商品抽出ComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 商品抽出ComboBox.DrawItem
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        ' Each item is drawn by looking up table row e.Index, so the drawn text follows the
        ' table's row order.
        Dim dt As DataTable = __VisualBasic汎用売上帳_SQLDataSet.Q商品抽出
        Dim split As Single
        Dim myPen As Pen = New Pen(Color.Gray)
        Dim myBrush As Brush = New SolidBrush(e.ForeColor)
        '文字列の区切り位置を取得する
        e.DrawBackground()
        ' The background is drawn before this check, so an item with no index still gets a cleared
        ' background.
        If e.Index < 0 Then
            Exit Sub
        End If
        '1列目
        '商品コード
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index)("商品コード")), e.Font, myBrush, e.Bounds.X, e.Bounds.Y)
        Dim zG As Graphics = cmb.CreateGraphics()
        ' The divider position is the width of a run of zeros as long as the first row's product
        ' code, measured in the combo's font; a five-character code measures "00000".
        Dim siz As SizeF = zG.MeasureString(New String("0"c, CInt(dt.Rows(0)("商品コード").ToString.Length)), cmb.Font)
        zG.Dispose()

        split = siz.Width
        '区切り線を描く
        e.Graphics.DrawLine(myPen, split, e.Bounds.Top, split, e.Bounds.Bottom)
        '商品名
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index)("商品名")), e.Font, myBrush, split, e.Bounds.Y)

    End Sub
    ''' <summary>
    ''' Draws the category combo the same way as the product combo: code, gray divider, then name.
    ''' </summary>
    Private Sub 分類コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 分類コードComboBox.DrawItem
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        Dim dt As DataTable = __VisualBasic汎用売上帳_SQLDataSet.Q分類マスターコンボ
        Dim split As Single
        Dim myPen As Pen = New Pen(Color.Gray)
        Dim myBrush As Brush = New SolidBrush(e.ForeColor)
        '文字列の区切り位置を取得する

        e.DrawBackground()
        If e.Index < 0 Then
            Exit Sub
        End If
        '1列目
        '分類コード
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index)("分類コード")), e.Font, myBrush, e.Bounds.X, e.Bounds.Y)
        Dim zG As Graphics = cmb.CreateGraphics()
        Dim siz As SizeF = zG.MeasureString(New String("0"c, CInt(dt.Rows(0)("分類コード").ToString.Length)), cmb.Font)
        zG.Dispose()

        split = siz.Width
        '区切り線を描く
        e.Graphics.DrawLine(myPen, split, e.Bounds.Top, split, e.Bounds.Bottom)
        '分類名 
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index)("分類名")), e.Font, myBrush, split, e.Bounds.Y)

        ' Only the selected item also gets a focus rectangle around its whole bounds.
        If (e.State And DrawItemState.Selected) <> 0 Then

            ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text skips the refill and leaves the previous product rows in place. Reassigning
    ''' the DataSource rebinds the product combo, which can raise its SelectionChanged handler and
    ''' refill the product fields.
    ''' </summary>
    Private Sub 分類コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 分類コードComboBox.TextChanged
        Cursor = Cursors.WaitCursor
        分類コードToolStripTextBox.Text = 分類コードComboBox.Text
        Dim strNum As String = 分類コードToolStripTextBox.Text
        Dim num As Integer
        If Integer.TryParse(strNum, num) Then
            Q商品抽出TableAdapter.Fill(__VisualBasic汎用売上帳_SQLDataSet.Q商品抽出, num)
        End If

        商品抽出ComboBox.DataSource = __VisualBasic汎用売上帳_SQLDataSet.Q商品抽出
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills the product fields from the chosen row. When the rate parses as a number, it also
    ''' proposes a selling price, such as list price 1200 at rate 75 giving 900.
    ''' </summary>
    Private Sub 商品抽出ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 商品抽出ComboBox.SelectedIndexChanged
        'ComboBoxで選択されている行のデータを取得
        Dim drv As DataRowView = DirectCast(商品抽出ComboBox.SelectedItem, DataRowView)
        If drv Is Nothing Then
            Exit Sub
        End If


        Dim col1 As String = Convert.ToString(drv("商品名"))
        Dim col2 As String = Convert.ToString(drv("分類名"))
        Dim col3 As String = Convert.ToString(drv("標準価格"))
        Dim newcol4 As String
        Dim col4 As Double
        If Double.TryParse(掛け率ComboBox.Text, col4) Then
            newcol4 = Convert.ToString(Double.Parse(drv("標準価格")) * col4 / 100)
            ' A line already holding this product keeps its own price.
            Dim 明細 As DataRowView = TryCast(T入庫出庫明細データBindingSource.Current, DataRowView)
            If 明細 IsNot Nothing AndAlso 明細("出庫商品コード").Equals(drv("商品コード")) Then newcol4 = Convert.ToString(明細("販売価格"))
            '販売価格ダミーに反映
            販売価格TextBoxダミー.Text = newcol4

        Else
        End If
        商品名TextBox.Text = col1
        分類名TextBox.Text = col2
        標準価格TextBoxダミー.Text = col3

    End Sub

    ''' <summary>
    ''' Recomputes the selling price from the selected product's list price when the rate changes.
    ''' </summary>
    Private Sub 掛け率ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 掛け率ComboBox.SelectedIndexChanged

        Dim drv As DataRowView = DirectCast(商品抽出ComboBox.SelectedItem, DataRowView)
        ' Any error in the rest of this handler, such as no product being selected, is skipped and
        ' execution continues at the next statement.
        On Error Resume Next
        Dim newcol4 As String
        Dim col4 As Double
        If Double.TryParse(掛け率ComboBox.Text, col4) Then
            newcol4 = Convert.ToString(Double.Parse(drv("標準価格")) * col4 / 100)
            ' A line shown at its own rate keeps its own price.
            Dim 明細 As DataRowView = TryCast(T入庫出庫明細データBindingSource.Current, DataRowView)
            If 明細 IsNot Nothing AndAlso Convert.ToString(明細("売上掛け率")) = 掛け率ComboBox.Text Then newcol4 = Convert.ToString(明細("販売価格"))
            '販売価格ダミーに反映
            販売価格TextBoxダミー.Text = newcol4
            販売価格TextBox.Text = Val(販売価格TextBoxダミー.Text)
        Else
        End If
    End Sub

    ''' <summary>
    ''' The sales total is the selling price dummy times the quantity, when either changes. For example,
    ''' 800 × 3 gives 2400. The guard checks the list price dummy, so no total is computed before a
    ''' product is chosen.
    ''' </summary>
    Private Sub 出庫数量ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 出庫数量ComboBox.SelectedIndexChanged, 販売価格TextBoxダミー.TextChanged

        '標準価格TextBoxダミーの空判定
        If 標準価格TextBoxダミー.Text = "" Then
            Exit Sub
        End If
        '販売価格 × 数量
        '売上合計に計上キャストしてデータを代入
        売上合計TextBox.Text = Val(販売価格TextBoxダミー.Text) * Val(出庫数量ComboBox.Text)

    End Sub

End Class
