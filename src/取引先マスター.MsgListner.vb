' Listens to the target window's messages and raises Converted with the text that was entered. The
' constructor attaches an instance to an existing window handle, and from then on WndProc sees
' every message before the control does. For IME input, it reads the committed string and its
' reading from the IME context, converts the reading to the width set at construction and raises
' the event. For plain characters typed while the IME is closed, it raises the event with that
' single character. Messages always pass on to the control, and Enabled turns the interception on
' or off.
Partial Public Class 取引先マスター
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' IMEの状態を保持
    ''' </summary>
    Partial Public Class Imecomp

        ''' <summary>
        ''' 日本語入力中の文字列が書き換わったイベントをコンストラクタで指定したコントロールに通知するクラス
        ''' </summary>
        ''' <remarks>
        ''' OS、辞書、IMEの仕様によって動作が異なるため、正常に動作しない場合がある。<br/>
        ''' 現状の方式で確認した範囲では以下のとおり。（変換方式、変換候補の表示、設定はすべてデフォルト、追記が無い場合は一括指定のみのバージョン指定）
        ''' <list type="bullet">
        ''' <item>Windows 7 Pro、Google 日本語入力：確認OK</item>
        ''' <item>Windows XP Pro SP3、Microsoft IME standard 2002 Ver.8.0.9926.2：CTRL + SHIFT + NUMLOCKを押した場合に云々の現象有、すぐに元に戻るので対応はしない</item>
        ''' </list>
        ''' </remarks>
        Partial Private Class MsgListner
            Inherits NativeWindow

            ''' <summary>
            ''' Flag for ImmGetCompositionString that asks for the reading of the committed result.
            ''' </summary>
            Private Const GCS_RESULTREADSTR As Integer = &H200 ' // reading string is available
            ''' <summary>
            ''' Flag for ImmGetCompositionString that asks for the committed result string itself.
            ''' </summary>
            Private Const GCS_RESULTSTR As Integer = &H800

            ''' <summary>
            ''' キーイベント制御用フラグ
            ''' </summary>
            ''' <remarks></remarks>
            Dim m_Enabled As Boolean = True
            ''' <summary>
            ''' Working width mode for each composition, recomputed from pramStrConvMode before it
            ''' is used.
            ''' </summary>
            Dim convMode As Integer = vbStrConv.None ' VbStrConv.Narrow(半角)、VbStrConv.Wide(全角)の Integer型

            ''' <summary>
            ''' StrConv mode fixed at construction; the value None (0) means default to half-width.
            ''' </summary>
            Private ReadOnly pramStrConvMode As Integer = vbStrConv.None

            ''' <summary>
            ''' Raised with the converted reading first and the committed string second.
            ''' </summary>
            Public Event Converted As ConvertedEventHandler

            Public Delegate Sub ConvertedEventHandler(ByVal imeCompString As String, ByVal resultConvString As String)

            ''' <summary>
            ''' クライアント領域のメッセージ待ちに挿入する独自のウィンドウメソッド
            ''' </summary>
            ''' <param name="m"></param>
            ''' <remarks></remarks>
            ''' <list type="Message">
            ''' <item>WM_CHAR:キャレット位置に文字を挿入する</item>
            ''' </list>
            Protected Overrides Sub WndProc(ByRef m As Message)
                ' NNを抑止する場合
                If m_Enabled Then

                    ' IMEのシンボル
                    Dim imeContext As Integer
                    ' 文字列サイズ
                    Dim imeCompStringSize As Integer
                    ' 読みがな（ひらがな）
                    Dim imeCompString As String
                    ' 補正前文字列
                    Dim convString As String

                    Select Case m.Msg
                        ' 変換した結果を取得するメッセージ
                        ' 入力確定を含む
                        Case &H10F ' WM_IME_COMPOSITION
                            Dim b() As Byte
                            imeCompString = "" : convString = ""

                            ' 現在入力中の文字列の長さと取得(1)
                            ' 確定した文字列を取得するメッセージ
                            imeContext = ImmGetContext(Me.Handle.ToInt32)
                            ' Called with a zero-length buffer, the API returns the byte size
                            ' needed, so nothing is copied yet.
                            imeCompStringSize = ImmGetCompositionString(imeContext, GCS_RESULTSTR, CByte(0), 0)
                            If imeCompStringSize > 0 Then
                                ' ReDim to size - 1 gives exactly size bytes, because VB arrays
                                ' are zero-based with an inclusive upper bound.
                                ReDim b(imeCompStringSize - 1)
                                ImmGetCompositionString(imeContext, GCS_RESULTSTR, b(0), imeCompStringSize)
                                ' Decoded with the system ANSI code page, since the API is read
                                ' here as bytes and not as UTF-16.
                                imeCompString = System.Text.Encoding.Default.GetString(b)
                            End If

                            ' 読み取り文字列を取得するメッセージ
                            imeCompStringSize = ImmGetCompositionString(imeContext, GCS_RESULTREADSTR, CByte(0), 0)
                            ' No event is raised when the IME reports no reading, even if a result
                            ' string was committed.
                            If imeCompStringSize > 0 Then
                                ReDim b(imeCompStringSize - 1)
                                ImmGetCompositionString(imeContext, GCS_RESULTREADSTR, b(0), imeCompStringSize)
                                ' 読み取り文字列を取得
                                convString = System.Text.Encoding.Default.GetString(b)
                                ' 読み取り文字列を半角に変換
                                convMode = CInt(IIf(pramStrConvMode = 0, vbStrConv.Narrow, pramStrConvMode))
                                ' For example, committed "ABC" narrows to codes 65 to 67, so the
                                ' committed text replaces the reading; a committed kanji stays
                                ' double-byte, so the reading is kept.
                                Dim NarrowString As String = StrConv(imeCompString, vbStrConv.Narrow)

                                If ChrIsNarrow(NarrowString) Then
                                    convString = imeCompString
                                End If

                                Select Case convMode
                                    Case vbStrConv.Narrow
                                        convString = StrConv(convString, vbStrConv.Narrow) ' 半角
                                    Case vbStrConv.Wide
                                        convString = StrConv(convString, vbStrConv.Wide) ' 全角
                                    Case Else
                                        ' For any other mode, such as Katakana or Hiragana, the
                                        ' reading is widened first and then converted with that
                                        ' mode.
                                        convString = StrConv(StrConv(convString, vbStrConv.Wide), convMode)
                                End Select

                                RaiseEvent Converted(convString, imeCompString)

                            End If
                            ' Releases the context obtained above; every path through this case
                            ' reaches it.
                            ImmReleaseContext(Me.Handle.ToInt32, imeContext)
                        Case &H102 ' WM_CHAR
                            imeContext = ImmGetContext(Me.Handle.ToInt32)
                            ' Only reports characters while the IME is closed, so IME input is not
                            ' reported a second time through WM_CHAR.
                            If ImmGetOpenStatus(imeContext) = 0 Then
                                ' Codes below 32 (Backspace is 8, Enter is 13) are control keys
                                ' and are skipped.
                                If m.WParam.ToInt32 >= 32 Then RaiseEvent Converted(ChrW(m.WParam.ToInt32), ChrW(m.WParam.ToInt32))
                            End If
                            ImmReleaseContext(Me.Handle.ToInt32, imeContext)
                    End Select
                End If
                ' Runs whether or not the listener is enabled, so the control still handles every
                ' message itself.
                MyBase.WndProc(m)
            End Sub


            ''' <summary>
            ''' AssignHandle hooks this instance into the target window's message stream;
            ''' strConvMode is only read.
            ''' </summary>
            Public Sub New(ByVal target As IntPtr, ByRef strConvMode As Integer)
                pramStrConvMode = strConvMode
                Me.AssignHandle(target)
            End Sub

            ''' <summary>
            ''' 半角チェック
            ''' </summary>
            ''' <param name="target">対象文字</param>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Function ChrIsNarrow(ByRef target As String) As Boolean
                Dim Length As Integer, i As Integer, ret As Integer
                ' Starts true, so an empty string counts as single-byte.
                ChrIsNarrow = True
                Length = Len(target)
                For i = 1 To Length
                    ret = Asc(Mid(target, i, 1))
                    ' A code outside 0 to 255 marks a character that is not single-byte, and the
                    ' scan stops at the first one.
                    If ret < 0 Or 255 < ret Then
                        ChrIsNarrow = False
                        Exit For
                    End If
                Next i
            End Function


            ''' <summary>
            ''' IME制御フラグ
            ''' </summary>
            ''' <value></value>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Property Enabled() As Boolean
                Get
                    Return m_Enabled
                End Get
                Set(ByVal value As Boolean)
                    ' Setting this to False stops the events but not the forwarding of messages.
                    m_Enabled = value
                End Set
            End Property

        End Class

        ''' <summary>
        ''' Handler signature with source and destination objects and a 取引先マスター.ConvertedEventArgs.
        ''' </summary>
        Public Delegate Sub ConvertedEventHandler(ByVal txtSrc As Object, ByVal txtDest As Object, ByVal e As 取引先マスター.ConvertedEventArgs)

    End Class

    ''' <summary>
    ''' Signature of a window procedure, with all four arguments and the result as Integer.
    ''' </summary>
    Public Delegate Function fncDelegate(ByVal hWnd As Integer, ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

End Class
