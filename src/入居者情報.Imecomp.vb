' Watches the native messages of one window handle and reports text the user enters, either as an
' IME-confirmed result or as a plain typed character. MsgListner attaches to the handle in its
' constructor, so every message passes through WndProc before normal processing. On a composition
' message it reads the result string and its reading from the input context, normalises the
' reading's width or kana form by the mode given at construction, and raises Converted. On a
' character message with the IME closed it raises Converted with that one character.
Imports System.Runtime.InteropServices
Imports System.Text

Partial Public Class 入居者情報
    Inherits System.Windows.Forms.Form

    Public Delegate Function fncDelegate(ByVal hWnd As Integer, ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Partial Public Class Imecomp

        Public Delegate Sub ConvertedEventHandler(ByVal txtSrc As Object, ByVal txtDest As Object, ByVal e As ConvertedEventArgs)

        Partial Private Class MsgListner
            Inherits NativeWindow
            ''' <summary>
            ''' Flags for ImmGetCompositionString: GCS_RESULTSTR selects the confirmed result text
            ''' and GCS_RESULTREADSTR selects the reading of that result.
            ''' </summary>
            Private Const GCS_RESULTREADSTR As Integer = &H200
            Private Const GCS_RESULTSTR As Integer = &H800
            ''' <summary>
            ''' While False, WndProc skips all handling and only forwards the message.
            ''' </summary>
            Private m_Enabled As Boolean = True
            Private convMode As Integer = 0
            ''' <summary>
            ''' Mode passed to StrConv on the reading; zero means vbNarrow is used instead.
            ''' </summary>
            Private ReadOnly pramStrConvMode As Integer = 0

            Public Event Converted As ConvertedEventHandler

            Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
                '変換のために取得した文字列はstrImeCompString変数に代入
                If m_Enabled = True Then
                    Dim WParam As Integer
                    Dim hIMC As Integer
                    Dim strImeCompString As String = ""
                    Dim strResultString As String = ""
                    Dim retLen As Integer
                    Dim retData() As Byte
                    '文字変換終了時MSG
                    If m.Msg = 271 Then
                        ' 271 is WM_IME_COMPOSITION; the context taken here is released after the
                        ' branch whether or not a result was found.
                        hIMC = ImmGetContext(Handle.ToInt32())
                        '変換文字列
                        retLen = ImmGetCompositionString(hIMC, GCS_RESULTSTR, Nothing, 0)
                        If retLen > 0 Then
                            ReDim retData(0 To retLen - 1)
                            ImmGetCompositionString(hIMC, GCS_RESULTSTR, retData(0), retLen)
                            strImeCompString = System.Text.Encoding.Default.GetString(retData)
                        End If
                        '読み
                        retLen = ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, Nothing, 0)
                        If retLen > 0 Then
                            ReDim retData(0 To retLen - 1)
                            ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, retData(0), retLen)
                            strResultString = System.Text.Encoding.Default.GetString(retData)
                            Me.convMode = IIf(pramStrConvMode = 0, vbNarrow, pramStrConvMode)
                            '半角カナへ変換するとＯＫ?
                            If ChrIsNarrow(StrConv(strImeCompString, vbNarrow, 0)) Then
                                strResultString = strImeCompString
                            End If
                            Select Case Me.convMode
                                Case vbNarrow
                                    strResultString = StrConv(strResultString, vbNarrow, 0)
                                Case vbWide
                                    strResultString = StrConv(strResultString, vbWide, 0)
                                ' Other modes are applied to text made wide first, so for example
                                ' vbHiragana (32) gives full-width hiragana.
                                Case Else
                                    strResultString = StrConv( _
                                                     StrConv(strResultString, vbWide, 0), _
                                                    Me.convMode, 0 _
                                                   )
                            End Select
                            '変換に成功
                            RaiseEvent Converted(strResultString, strImeCompString)
                        Else
                            'キャンセル
                        End If
                        ImmReleaseContext(Handle.ToInt32(), hIMC)
                    ElseIf m.Msg = 258 Then
                        ' 258 is WM_CHAR; it is reported only while the IME is closed, so composed
                        ' input is not sent twice.
                        hIMC = ImmGetContext(Handle.ToInt32())
                        If ImmGetOpenStatus(hIMC) = False Then
                            WParam = m.WParam.ToInt32()
                            ' Codes below 32 (backspace 8, enter 13) are control characters and
                            ' raise no event.
                            If WParam >= Asc(" ") Then
                                RaiseEvent Converted(ChrW(WParam), ChrW(WParam))
                            End If
                        End If
                        ImmReleaseContext(Handle.ToInt32(), hIMC)
                    End If
                End If

                ' Always called, so the window still receives every message.
                MyBase.WndProc(m)
            End Sub
            Public Sub New(ByVal target As IntPtr, ByRef strConvMode As Integer)
                pramStrConvMode = strConvMode
                ' Subclasses the target window so that its messages reach WndProc.
                AssignHandle(target)
            End Sub
            Public Function ChrIsNarrow(ByRef target As String) As Boolean
                Dim lenTarget As Integer
                Dim strCnt As Integer
                Dim strCode As Integer
                ' An empty string returns True because the loop never runs.
                ChrIsNarrow = True
                lenTarget = Len(target)
                For strCnt = 1 To lenTarget
                    strCode = Asc(Mid(target, strCnt, 1))
                    If strCode < 0 Or strCode > 255 Then
                        ChrIsNarrow = False
                        Exit For
                    End If
                Next
            End Function

            Public Delegate Sub ConvertedEventHandler(ByVal imeCompString As String, ByVal resultConvString As String)
        End Class
    End Class
End Class
