''' <summary>
''' Checks the category and product tree form. Categories and products are seeded, then the test
''' reads the node texts, collapses and expands the nodes with the two buttons, and double-clicks a
''' product node. The form must close itself and leave the product master form open on that product.
''' </summary>
Public Class 商品ツリーTests

    <Fact>
    Public Sub 分類ごとの商品を展開して出しダブルクリックした商品を商品マスターで開く()
        FreshDatabase()
        Sql("INSERT INTO T分類マスター (分類コード, 分類名) VALUES (1, N'文具'), (2, N'家具')")
        Sql("INSERT INTO T商品マスター (商品コード, 商品名, 標準価格, 評価価格, 分類コード, 税区分) VALUES " &
            "(101, N'ボールペン', 1000, 600, 1, 1), (201, N'机', 30000, 20000, 2, 1), (102, N'ノート', 500, 300, 1, 1)")
        Dim f As New 商品ツリー()
        f.Show()
        Dim 分類 = f.TreeView1.Nodes
        ' Node order isn't under test, so the texts are sorted before they are compared. Root
        ' texts are the category code and name joined by a space.
        Assert.Equal({"1 文具", "2 家具"}, 分類.Cast(Of TreeNode)().Select(Function(n) n.Text).OrderBy(Function(t) t))
        Dim 文具 = 分類.Cast(Of TreeNode)().Single(Function(n) n.Text = "1 文具")
        Assert.Equal({"101 ボールペン", "102 ノート"}, 文具.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).OrderBy(Function(t) t))
        ' The tree opens already expanded, so the collapse button's effect can be seen.
        Assert.True(文具.IsExpanded)
        f.たたむButton.PerformClick()
        Assert.False(文具.IsExpanded)
        f.Button1.PerformClick()
        Assert.True(文具.IsExpanded)

        Dim ノート = 文具.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "102 ノート")
        ' OnNodeMouseDoubleClick is protected, so reflection raises it as a real left double-click
        ' on the node would.
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            f.TreeView1, {New TreeNodeMouseClickEventArgs(ノート, MouseButtons.Left, 2, 0, 0)})
        Assert.True(f.IsDisposed)
        ' The product form is reached through the Forms default instance, so the tree form must
        ' open that same instance.
        Dim 商品 = CType(Forms.商品マスター, 商品マスター)
        Assert.True(商品.Visible)
        Assert.Equal("ノート", 商品.商品名TextBox.Text)
        商品.Close()
    End Sub
End Class
