Public Class 会社情報

    ''' <summary>
    ''' Fills T会社情報 so that the bound boxes show its first row. Other screens Show this form,
    ''' read 全面表示CheckBox, 自TextBox, 至TextBox or 接続文字列TextBox, and Close it.
    ''' </summary>
    Private Sub 会社情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T会社情報TableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T会社情報)
    End Sub

End Class
