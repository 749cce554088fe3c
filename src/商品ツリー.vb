' Builds a two-level tree of product categories and their products from the Q商品マスター query, using
' the connection string taken from 会社情報, which is shown and closed around that read. Each category
' becomes one top-level node and each row adds a product child under it. Double-clicking a product
' opens 商品マスター, searches for that product's code, then closes this form. The buttons expand or
' collapse the tree, or close the form.
Imports System.Data.SqlClient

Public Class 商品ツリー
    Private Sub 商品ツリー_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim 接続文字列 As String : 接続文字列 = String.Empty
        会社情報.Show()
        ' 今開いているForm取得
        For Each form As Form In Application.OpenForms
            ' 自身(会社マスター)のForm
            Dim 会社Form = TryCast(form, 会社情報)
            ' Only 会社情報 forms are considered, and the loop keeps the first one whose 接続文字列TextBox
            ' is non-empty.
            If 会社Form IsNot Nothing Then
                接続文字列 = 会社Form.接続文字列TextBox.Text
                If Not String.IsNullOrEmpty(接続文字列) Then
                    Exit For
                End If
            End If
        Next
        会社情報.Close()

        Dim connectionString = 接続文字列
        Using connection = New SqlConnection(connectionString)

            connection.Open()

            Dim sql = "SELECT 分類コード,分類名,商品コード,商品名 FROM Q商品マスター "

            Dim command = New SqlCommand(sql, connection)

            Dim reader As SqlDataReader = command.ExecuteReader()

            While reader.Read()

                Dim 分類キー As String = reader("分類コード").ToString() + "_" + reader("分類名").ToString()
                ' Find matches only top-level node Names, so a category gets a single node even
                ' when its rows are not adjacent, e.g. every row keyed 01_文具 joins one node.
                Dim treeNode As TreeNode = TreeView1.Nodes.Find(分類キー, False).FirstOrDefault()
                If treeNode Is Nothing Then
                    treeNode = New TreeNode(reader("分類コード").ToString() + " " + reader("分類名").ToString)
                    treeNode.Name = 分類キー
                    TreeView1.Nodes.Add(treeNode)
                End If
                Dim childNode As TreeNode = New TreeNode(reader("商品コード").ToString() + " " + reader("商品名").ToString)
                treeNode.Nodes.Add(childNode)

            End While

        End Using
        ' ツリーすべての展開
        Me.TreeView1.ExpandAll()

    End Sub

    Private Sub TreeView1_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseDoubleClick

        Dim treeNode = e.Node
        ' Top-level nodes are categories; only product nodes open the master, searched by the
        ' code before the space in the node text (商品コード is a number of any length).
        If treeNode.Parent Is Nothing Then
            Dim 商品マスター = New 商品マスター
        Else
            Dim 耕品マスターForm = New 商品マスター
            商品マスター.Show()
            商品マスター.商品コードComboBox.Text = Strings.Left(treeNode.Text, InStr(treeNode.Text, " ") - 1)
            商品マスター.検索Button.PerformClick()
            Close()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The wait cursor is shown while the form closes.
        Me.Cursor = Cursors.WaitCursor
        Me.Close()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub たたむButton_Click(sender As Object, e As EventArgs) Handles たたむButton.Click
        Me.TreeView1.CollapseAll()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.TreeView1.ExpandAll()
    End Sub

End Class
