Public Class 商品マスター

    ''' <summary>
    ''' Fills the product table shown by the bound boxes and the code list of 商品コードComboBox.
    ''' </summary>
    Private Sub 商品マスター_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Q商品マスターコンボTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.Q商品マスターコンボ)
        Me.T商品マスターTableAdapter.Fill(Me.__VisualBasic汎用売上帳_SQLDataSet.T商品マスター)
    End Sub

    ''' <summary>
    ''' Moves to the product whose 商品コード is the text of 商品コードComboBox (商品ツリー sets the
    ''' text and clicks this button). The combo's binding never writes back, so typing a code does
    ''' not change the current row's code. 商品コード is a number, so a text that is none (or a code
    ''' no product has) leaves the current row as it is.
    ''' </summary>
    Private Sub 検索Button_Click(sender As Object, e As EventArgs) Handles 検索Button.Click
        If Not IsNumeric(商品コードComboBox.Text) Then
            Exit Sub
        End If
        Dim 位置 As Integer = Me.T商品マスターBindingSource.Find("商品コード", 商品コードComboBox.Text)
        If 位置 >= 0 Then
            Me.T商品マスターBindingSource.Position = 位置
        End If
    End Sub

End Class
