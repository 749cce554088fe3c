' 伝票と取引先マスターの画面が共通に使う描画・入力の手続き
Module 画面共通

    ''' <summary>
    ''' 所有者描画のコンボの 1 行を描く: コード | 名前 (名前の列がなければコードだけ)。区切りは先頭の項目の
    ''' コードの桁数分の "0" の幅の位置で、どの行も同じ位置になる。
    ''' </summary>
    Sub コンボ描画(ByVal cmb As ComboBox, ByVal e As DrawItemEventArgs, ByVal 列1 As String, Optional ByVal 列2 As String = Nothing)
        ' 背景は項目がない (Index が負の) ときも先に消すので、空の一覧でも前に描いた文字が残らない。
        e.DrawBackground()
        If e.Index < 0 Then
            Exit Sub
        End If
        Dim myBrush As Brush = New SolidBrush(e.ForeColor)
        ' 項目を DataRowView として読むので、コンボは DataTable か DataView に結び付いている必要がある。そうでなければ DirectCast
        ' が例外を出す。
        Dim drv As DataRowView = DirectCast(cmb.Items(e.Index), DataRowView)
        e.Graphics.DrawString(Convert.ToString(drv(列1)), e.Font, myBrush, e.Bounds.X, e.Bounds.Y)
        If 列2 IsNot Nothing Then
            ' 桁数は先頭 (Items(0)) の項目のコードの長さだけで決まる。例: 先頭が "001" なら "000" の幅になり、コードの長さが違う行も同じ位置で区切られる。
            Dim 桁 As Integer = Convert.ToString(DirectCast(cmb.Items(0), DataRowView)(列1)).Length
            ' e.Bounds.X を足すので、区切りは項目の左端から数えた位置になる。
            Dim split As Single = e.Bounds.X + e.Graphics.MeasureString(New String("0"c, 桁), cmb.Font).Width
            '区切り線を描く
            e.Graphics.DrawLine(Pens.Gray, split, e.Bounds.Top, split, e.Bounds.Bottom)
            e.Graphics.DrawString(Convert.ToString(drv(列2)), e.Font, myBrush, split, e.Bounds.Y)
        End If
        myBrush.Dispose()
        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
        End If
    End Sub

    ''' <summary>
    ''' 空欄は数値・日付の列では Null にする (.NET の書式付きバインドと同じ)。Mono のバインドは書式を使わず、
    ''' 空の日付を 0001/01/01 (SQL Server は受け付けない) にし、空の数値は読めずに止まる。
    ''' </summary>
    Sub 空欄をNullにする(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Nothing も Convert.ToString で "" になるので Null になる。文字列の列では空文字のまま残る。
        If Convert.ToString(e.Value) = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' 欄の値を行に書く前にその行の編集を始める (.NET のバインドと同じ)。書いた値は CancelEdit (クリア・検索) で戻り、
    ''' 伝票番号の重なりは編集を終えるときに調べられる。Mono のバインドは最初に出した行でしか編集を始めない。
    ''' </summary>
    Sub 編集を始める(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' sender が Binding でなければ DirectCast が例外を出す。今の行が IEditableObject でない (行がないなど) ときは ?.
        ' により何もしない。
        TryCast(DirectCast(sender, Binding).BindingManagerBase.Current, ComponentModel.IEditableObject)?.BeginEdit()
    End Sub

    ''' <summary>
    ''' 元 (一覧) に結び付いた画面の欄を、空欄なら空に、そうでなければ一覧の今の行の値にする。Mono は行のない一覧の欄や、
    ''' コードが空になった一覧の欄 (一覧の位置は動かない) を書き換えないので、前の伝票の値が残る。
    ''' </summary>
    Sub 結び付いた欄を出す(ByVal 画面 As Control, ByVal 元 As Object, ByVal 空欄 As Boolean)
        ' 画面.Controls の直下の子だけを見るので、パネルなどの中にある欄は書き換わらない。
        For Each c As Control In 画面.Controls
            For Each b As Binding In c.DataBindings
                ' Is で比べるので、同じ表でも別の BindingSource に結び付いた欄は対象外になる。
                If b.DataSource Is 元 Then
                    If 空欄 Then c.Text = "" Else b.ReadValue()
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' カレンダーで選んだ日を日付の欄とその列に書き (同じ日が入っていればそのまま)、カレンダーを隠す。
    ''' </summary>
    Sub 日付選択(ByVal 日付TextBox As TextBox, ByVal cal As MonthCalendar, ByVal 日付 As Date)
        ' 欄が日付として読めない (空など) ときや別の日のときだけ書くので、同じ日を選んでも列には書き戻さない。書くときの書式は yyyy/MM/dd。
        If Not (IsDate(日付TextBox.Text) AndAlso CDate(日付TextBox.Text) = 日付) Then
            日付TextBox.Text = 日付.ToString("yyyy/MM/dd")
            日付TextBox.DataBindings("Text").WriteValue()
        End If
        ' 書いたかどうかに関係なく、カレンダーは必ず隠す。
        cal.Visible = False
    End Sub
End Module
