<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' テストの共通部分: 新しいデータベース、SQL の実行、メッセージボックスへの応答、画面の既定のインスタンス
Public Module TestSupport

    ' run.sh が VB_SQLITE_DB で渡す SQL Server の代役のファイルを消すと、次の接続で schema.sql から作り直される
    Public Sub FreshDatabase()
        ' Every open form is disposed so each test starts with no screens left over; ToList takes
        ' a copy because disposing a form removes it from OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' Pooled connections are cleared before the file is deleted, so the next connection opens
        ' the file again instead of reusing a pooled one.
        SqlClient.SqlConnection.ClearAllPools()
        IO.File.Delete(Environment.GetEnvironmentVariable("VB_SQLITE_DB"))
    End Sub

    ' プログラムと同じ接続文字列で SQL を実行し、最初の列の値を返す (値は @p0, @p1 … で渡す)
    Public Function Sql(ByVal text As String, ParamArray values() As Object) As Object
        Using cn As New SqlClient.SqlConnection(VisualBasic汎用売上帳.My.MySettings.Default._VisualBasic汎用売上帳_SQLConnectionString),
              cmd As New SqlClient.SqlCommand(text, cn)
            ' Parameters are named by position: values(0) becomes @p0, values(1) becomes @p1, so a
            ' value used twice in the SQL, as @p2 in the detail insert, is passed only once.
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            ' ExecuteScalar gives the first column of the first row, or Nothing when no row comes
            ' back; a NULL column comes back as DBNull, which tests compare with DBNull.Value.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' action の間に開いたメッセージボックスに answer で答え、その本文を返す
    Public Function AnswerMessageBox(ByVal answer As DialogResult, ByVal action As Action) As String
        Dim shown As String = Nothing
        ' A WinForms timer ticks on the UI thread even while the modal box runs its own message
        ' loop, so the handler can reach the box that action opened.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       t.Stop()
                                       ' The box text is read from a private field by reflection;
                                       ' setting DialogResult then closes the modal box with the
                                       ' answer, and action returns.
                                       shown = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                       f.DialogResult = answer
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        ' If no box appeared, the timer is stopped here and Nothing is returned.
        t.Stop()
        Return shown
    End Function

    ' 人が入力して次の欄へ移ったときと同じく、入力した値を行に書き込む
    Public Sub 入力(ByVal c As Control, ByVal text As String)
        c.Text = text
        ' WriteValue pushes the text into the bound row at once, as leaving the field would; the
        ' control must have a Text binding.
        c.DataBindings("Text").WriteValue()
    End Sub

    ' 画面の既定のインスタンス (プログラムが My.Forms で開くもの)
    Public ReadOnly Property Forms As Object
        Get
            Return VisualBasic汎用売上帳.My.MyProject.Forms
        End Get
    End Property
End Module
