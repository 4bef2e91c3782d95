' Watches IME composition and typed characters on a source control and raises an event that
' carries a reading and a committed string, so a caller can fill a destination control. Imecomp
' attaches a private NativeWindow subclass, MsgListner, to the source control's handle in its
' constructor. MsgListner reads the committed text and its reading from the IME context and
' converts the reading according to the conversion mode. It then raises its own Converted event,
' which Imecomp passes on with both controls in a ConvertedEventArgs. Enabled lives in the
' listener; when it is false, messages go straight to default handling.
Imports System.Runtime.InteropServices

Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Window procedure signature, used as the marshalled function-pointer type in the first
    ''' SetWindowLong declaration.
    ''' </summary>
    Public Delegate Function fncDelegate(ByVal hWnd As Integer, ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Event data: Furigana receives the converted reading and Result the committed text, and both
    ''' are set only in the constructor.
    ''' </summary>
    Public Class ConvertedEventArgs
        Inherits System.EventArgs
        Public Sub New(ByVal f As String, ByVal r As String)
            Furigana = f
            Result = r
        End Sub
        Public ReadOnly Property Furigana As String
        Public ReadOnly Property Result As String
    End Class

    Public Class Imecomp
        ''' <summary>
        ''' Raised for each committed IME result that has a reading, and for each printable
        ''' character typed while the IME is closed; txtSrc and txtDest are the controls given to
        ''' the constructor.
        ''' </summary>
        Public Event Converted(ByVal txtSrc As Object, ByVal txtDest As Object, ByVal e As ConvertedEventArgs)
        ReadOnly Property TxtSrcControl As Windows.Forms.Control
            Get
                Return m_TxtSrcControl
            End Get
        End Property
        ReadOnly Property TxtDestControl As Windows.Forms.Control
            Get
                Return m_TxtDestControl
            End Get
        End Property
        ''' <summary>
        ''' WithEvents lets M_MsgListner_Converted handle the listener's Converted event.
        ''' </summary>
        Dim WithEvents M_MsgListner As MsgListner
        ReadOnly m_TxtSrcControl As Windows.Forms.Control
        ReadOnly m_TxtDestControl As Windows.Forms.Control
        ReadOnly m_StrConvMode As Integer
        ''' <summary>
        ''' Reads and writes the listener's flag, so toggling it takes effect on the next window
        ''' message.
        ''' </summary>
        Public Property Enabled As Boolean
            Get
                Return M_MsgListner.Enabled
            End Get
            Set(ByVal vNewValue As Boolean)
                M_MsgListner.Enabled = vNewValue
            End Set
        End Property
        'ﾒﾝﾊﾞ変数初期化
        Public Sub New(ByVal txtSrc As Windows.Forms.Control, ByVal txtDest As Windows.Forms.Control, ByVal strConvMode As Integer)
            ' Reading txtSrc.Handle requires a window for the control and creates one if needed;
            ' strConvMode is a VbStrConv value, and 0 selects narrow readings.
            M_MsgListner = New MsgListner(txtSrc.Handle, strConvMode)
            m_TxtSrcControl = txtSrc
            m_TxtDestControl = txtDest
        End Sub

        ''' <summary>
        ''' The listener passes the reading first and the committed text second, so they map to
        ''' Furigana and Result in that order.
        ''' </summary>
        Private Sub M_MsgListner_Converted(ByVal imeCompString As String, ByVal resultConvString As String) Handles M_MsgListner.Converted
            RaiseEvent Converted(Me.TxtSrcControl, Me.TxtDestControl, New ConvertedEventArgs(imeCompString, resultConvString))
        End Sub

        ''' <summary>
        ''' Subclasses the source window through AssignHandle, so WndProc sees its messages before
        ''' the control does.
        ''' </summary>
        Private Class MsgListner
            Inherits System.Windows.Forms.NativeWindow

            Public Const WM_IME_COMPOSITION As Integer = 271
            Public Const WM_IME_ENDCOMPOSITION As Integer = 270
            Public Const WM_CHAR As Integer = 258
            Public Const WM_KEYDOWN As Integer = 256
            Public Const WM_KEYUP As Integer = 257

            ''' <summary>
            ''' Selectors for ImmGetCompositionString; WndProc reads only the two result selectors.
            ''' </summary>
            Private Const GCS_COMPREADSTR As Integer = &H1
            Private Const GCS_COMPSTR As Integer = &H8
            Private Const GCS_RESULTREADSTR As Integer = &H200
            Private Const GCS_RESULTSTR As Integer = &H800

            Private Const GWL_WNDPROC As Integer = (-4)

            Private m_Enabled As Boolean = True
            Private convMode As Integer = 0
            Private ReadOnly pramStrConvMode As Integer = 0

            Public Declare Ansi Function ImmGetCompositionString Lib "imm32.dll" Alias "ImmGetCompositionStringA" (ByVal hIMC As Integer, ByVal dw As Integer, ByRef lpv As Byte, ByVal dw2 As Integer) As Integer
            Public Declare Ansi Function ImmGetOpenStatus Lib "imm32.dll" (ByVal hIMC As Integer) As Integer
            Public Declare Ansi Function ImmSetOpenStatus Lib "imm32.dll" (ByVal hIMC As Integer, ByVal fOpen As Boolean) As Integer
            Public Declare Ansi Function ImmGetContext Lib "imm32.dll" (ByVal hWnd As Integer) As Integer
            Public Declare Ansi Function ImmReleaseContext Lib "imm32.dll" (ByVal hWnd As Integer, ByVal hIMC As Integer) As Integer
            Public Declare Ansi Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hWnd As Integer, ByVal nIndex As Integer, <MarshalAs(UnmanagedType.FunctionPtr)> ByVal dwNewLong As fncDelegate) As Integer
            Public Declare Ansi Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hWnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
            Public Declare Ansi Function CallWindowProc Lib "user32" Alias "CallWindowProcA" (ByVal lpPrevWndFunc As Integer, ByVal hWnd As Integer, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

            Public Event Converted(ByVal imeCompString As String, ByVal resultConvString As String)
            Public Property Enabled As Boolean
                Get
                    Return m_Enabled
                End Get
                Set(ByVal vNewValue As Boolean)
                    m_Enabled = vNewValue
                End Set
            End Property

            ''' <summary>
            ''' Every branch ends in MyBase.WndProc, so the control still handles each message after
            ''' any event is raised.
            ''' </summary>
            Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
                If Not m_Enabled Then
                    MyBase.WndProc(m)
                    Return
                End If

                Dim cls As Integer
                Dim himc As Integer
                Select Case m.Msg
                    Case WM_IME_COMPOSITION
                        Dim aryCharCode As Byte() 'ひらがな、カタカナ、半角カナは2Byteとしてカウントされている事に注意
                        Dim compString As String = ""
                        Dim readString As String = ""
                        ' The input context taken here is released at the end of this case on both
                        ' the event and no-event paths.
                        himc = ImmGetContext(Me.Handle.ToInt32)

                        ' A zero-size call returns the byte length, and a second call fills a
                        ' buffer of that size; the bytes are decoded with Encoding.Default to
                        ' match the ANSI variant of the API.
                        cls = ImmGetCompositionString(himc, GCS_RESULTSTR, 0, 0)
                        If cls > 0 Then
                            ReDim aryCharCode(cls - 1)
                            ImmGetCompositionString(himc, GCS_RESULTSTR, aryCharCode(0), cls)
                            compString = System.Text.Encoding.Default.GetString(aryCharCode)
                        End If

                        ' The reading is fetched the same way, and the event is raised only when a
                        ' reading exists, so a committed string without one raises nothing.
                        cls = ImmGetCompositionString(himc, GCS_RESULTREADSTR, 0, 0)
                        If cls > 0 Then
                            ReDim aryCharCode(cls - 1)
                            ImmGetCompositionString(himc, GCS_RESULTREADSTR, aryCharCode(0), cls)
                            readString = System.Text.Encoding.Default.GetString(aryCharCode)

                            ' A stored mode of 0 means Narrow; any other value is cast to
                            ' VbStrConv below.
                            convMode = CInt(IIf(pramStrConvMode = 0, VbStrConv.Narrow, pramStrConvMode))

                            ' When the committed text fits in single bytes once narrowed, the text
                            ' itself replaces the reading; for example, "abc" narrows to "abc",
                            ' its codes 97, 98 and 99 are all in range, and the reading becomes
                            ' "abc".
                            If ChrIsNarrow(StrConv(compString, VbStrConv.Narrow)) Then readString = compString ' true := compString is on narrow
                            ' Narrow yields half-width text and Katakana yields full-width text;
                            ' any other mode first widens and then applies that mode, so Hiragana
                            ' gives full-width hiragana.
                            Select Case convMode
                                Case VbStrConv.Narrow
                                    readString = StrConv(readString, VbStrConv.Narrow)
                                Case VbStrConv.Katakana
                                    readString = StrConv(readString, VbStrConv.Wide)
                                Case Else
                                    readString = StrConv(StrConv(readString, VbStrConv.Wide), CType(convMode, VbStrConv))
                            End Select
                            RaiseEvent Converted(readString, compString)
                        End If
                        ImmReleaseContext(Me.Handle.ToInt32, himc)

                    ' When the IME is closed, each typed character is reported as both reading and
                    ' result, while codes below &H20, such as backspace (8) or enter (13), are
                    ' skipped.
                    Case WM_CHAR
                        himc = ImmGetContext(Me.Handle.ToInt32)
                        cls = ImmGetOpenStatus(himc)

                        If cls = 0 Then
                            If m.WParam.ToInt32 >= &H20 Then
                                RaiseEvent Converted(ChrW(m.WParam.ToInt32), ChrW(m.WParam.ToInt32))
                            End If
                        End If
                        ImmReleaseContext(Me.Handle.ToInt32, himc)
                End Select

                MyBase.WndProc(m)
            End Sub

            Public Sub New(ByVal target As IntPtr, ByRef strConvMode As Integer)
                ' The mode is only copied, even though it is passed ByRef.
                pramStrConvMode = strConvMode
                AssignHandle(target)
            End Sub
            ''' <summary>
            ''' Returns True when the Asc code of each character is within 0 to 255; Asc goes
            ''' outside that range for a character that takes two bytes, which ends the loop early.
            ''' An empty string returns True.
            ''' </summary>
            Public Function ChrIsNarrow(ByRef target As String) As Boolean
                Dim frmtCt As Integer
                Dim chkCt As Integer
                Dim chrCode As Integer
                Dim retFunc As Boolean

                retFunc = True
                frmtCt = Len(target)

                For chkCt = 1 To frmtCt
                    chrCode = Asc(Mid(target, chkCt, 1))

                    If chrCode < 0 Or chrCode > 255 Then
                        retFunc = False
                        Exit For
                    End If
                Next
                Return retFunc
            End Function

        End Class
    End Class

End Class
