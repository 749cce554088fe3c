Module Program
    ' 第1引数で指定した画面を既定のインスタンスで開く (省略時は取引先マスター)
    Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Application.Run(CType(CallByName(My.Forms, If(args.Length > 0, args(0), "取引先マスター"), CallType.Get), Form))
    End Sub
End Module
