' A stand-in for Microsoft Access, the host program that the 印刷 buttons start through
' CreateObject("Access.Application"). Access can't be had here, so this class takes its ProgId
' and only records what it was asked: each DoCmd.OpenForm appends one line
'     <database path given to OpenCurrentDatabase><TAB><form name>
' (UTF-8) to the file named by the environment variable ACCESS_STUB_LOG, or to access-stub.log in
' the temp folder when that is not set. A person or a test reads that file.

<Global.System.Runtime.InteropServices.ComVisible(True)>
<Global.System.Runtime.InteropServices.ProgId("Access.Application")>
Public Class Application

    Private _データベース As String = ""
    Private ReadOnly _DoCmd As DoCmd

    Public Sub New()
        _DoCmd = New DoCmd(Me)
    End Sub

    Public Sub OpenCurrentDatabase(ByVal filepath As String)
        _データベース = filepath
    End Sub

    Public ReadOnly Property DoCmd As DoCmd
        Get
            Return _DoCmd
        End Get
    End Property

    Friend ReadOnly Property データベース As String
        Get
            Return _データベース
        End Get
    End Property

End Class

<Global.System.Runtime.InteropServices.ComVisible(True)>
Public Class DoCmd

    Private ReadOnly _Application As Application

    Friend Sub New(ByVal application As Application)
        _Application = application
    End Sub

    Public Sub OpenForm(ByVal FormName As String)
        Dim ログ As String = Global.System.Environment.GetEnvironmentVariable("ACCESS_STUB_LOG")
        If String.IsNullOrEmpty(ログ) Then
            ログ = Global.System.IO.Path.Combine(Global.System.IO.Path.GetTempPath(), "access-stub.log")
        End If
        Global.System.IO.File.AppendAllText(ログ, _Application.データベース & vbTab & FormName & vbLf, New Global.System.Text.UTF8Encoding(False))
    End Sub

End Class
