Partial Public Class 取引先マスター

    ''' <summary>
    ''' Imecomp.Converted の引数: 読みがなと確定した文字列
    ''' </summary>
    Public Class ConvertedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' For a character typed while the IME is closed, this and 確定文字列 hold the same character.
        ''' </summary>
        Public ReadOnly Property 読みがな As String
        Public ReadOnly Property 確定文字列 As String

        Public Sub New(ByVal 読みがな As String, ByVal 確定文字列 As String)
            Me.読みがな = 読みがな
            Me.確定文字列 = 確定文字列
        End Sub
    End Class

    Partial Public Class Imecomp

        Private ReadOnly txtSrc As Control
        Private ReadOnly txtDest As Control
        ''' <summary>
        ''' WithEvents lets the Handles clause on listner_Converted attach to the listener created
        ''' in the constructor.
        ''' </summary>
        Private WithEvents listner As MsgListner

        Public Event Converted As ConvertedEventHandler

        ''' <summary>
        ''' txtSrc への入力を監視し、確定のたびに Converted を txtSrc, txtDest とともに通知する。
        ''' txtSrc のハンドルはこの時点で作られている必要がある。
        ''' </summary>
        Public Sub New(ByVal txtSrc As Control, ByVal txtDest As Control, ByVal convMode As Integer)
            Me.txtSrc = txtSrc
            Me.txtDest = txtDest
            ' The listener takes over the window of txtSrc, so its messages pass through the
            ' listener's WndProc before the control handles them.
            listner = New MsgListner(txtSrc.Handle, convMode)
        End Sub

        Private Sub listner_Converted(ByVal 読みがな As String, ByVal 確定文字列 As String) Handles listner.Converted
            ' The handler receives both boxes along with the converted reading and the confirmed
            ' text.
            RaiseEvent Converted(txtSrc, txtDest, New ConvertedEventArgs(読みがな, 確定文字列))
        End Sub

        Partial Private Class MsgListner
            ' Declare は名前のとおりに結び付く。imm32.dll にあるのは ImmGetCompositionStringA/W なので、バイト列で受け取る A を名指しする
            Private Declare Function ImmGetContext Lib "imm32.dll" (ByVal hWnd As Integer) As Integer
            ''' <summary>
            ''' lpBuf receives the address of the byte passed: WndProc passes the first element of
            ''' its buffer to read, or a zero with length 0 to get the size in bytes.
            ''' </summary>
            Private Declare Function ImmGetCompositionString Lib "imm32.dll" Alias "ImmGetCompositionStringA" (ByVal hIMC As Integer, ByVal dw As Integer, ByRef lpBuf As Byte, ByVal dwLen As Integer) As Integer
            Private Declare Function ImmReleaseContext Lib "imm32.dll" (ByVal hWnd As Integer, ByVal hIMC As Integer) As Integer
            Private Declare Function ImmGetOpenStatus Lib "imm32.dll" (ByVal hIMC As Integer) As Integer
        End Class

    End Class

End Class
