Module Program
    ' 第1引数で指定した画面を既定のインスタンスで開く (省略時は取引先マスター)。開いている画面がなくなると終わる
    Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Dim context As New ApplicationContext()
        AddHandler Application.Idle, Sub() If Application.OpenForms.Count = 0 Then context.ExitThread()
        CType(CallByName(My.Forms, If(args.Length > 0, args(0), "取引先マスター"), CallType.Get), Form).Show()
        Application.Run(context)
    End Sub

    ' URL (メールの mailto: を含む) をデスクトップで開く。Mono の Process.Start は URL を既定のアプリに渡さないので、
    ' Linux ではデスクトップの起動役 xdg-open に渡す
    Sub デスクトップで開く(ByVal target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & target & """")
        Else
            Process.Start(target)
        End If
    End Sub
End Module
