' Adds to the 貸主情報 form a button that starts Access through COM and opens its F支払 form, row-number
' painting for two grids, a branch-code search, and the Imecomp helper for IME input. Imecomp
' hooks a source control's window with MsgListner, a NativeWindow that reads each confirmed IME
' string and its reading from the window messages. It converts the reading by a VbStrConv mode and
' raises its own Converted event. Imecomp handles that event and raises Converted again with the
' source and destination controls and a ConvertedEventArgs. Both Enabled properties share
' MsgListner's single m_Enabled flag.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms.Control
Imports Microsoft.VisualBasic

Partial Public Class 貸主情報
    Inherits System.Windows.Forms.Form

    Private Sub 支払明細印刷Button_Click(sender As Object, e As EventArgs) Handles 支払明細印刷Button.Click

        'DLookUpのパス指定を取得する
        Dim DLookUpDir As String
        ' The database file is expected in the application's own folder, so the program and the
        ' print database must be deployed side by side.
        DLookUpDir = My.Application.Info.DirectoryPath & "\「街の不動産屋さん」印刷プロジェクト.accdb"

        'Access起動
        Dim Access As Object = CreateObject("Access.Application")

        'マウスカーソルを砂時計にする
        Cursor = Cursors.WaitCursor
        ' There is no Catch: if Access cannot start or open the file, the exception reaches the
        ' caller, but Finally still restores the cursor first.
        Try

            'パス指定でデータベースを開く
            Access.OpenCurrentDataBase(DLookUpDir)

            'F支払フォームを開く
            Access.DoCmd.OpenForm("F支払")
            ' Only the local reference is cleared; no Quit or close call is made here, so the
            ' opened F支払 form stays with the user.
            Access = Nothing

        Finally
            'マウスカーソルをデフォルトに戻す
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub 支店抽出DataGridView_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles 支店抽出DataGridView.CellPainting
        ' Only row header cells (column index -1) of real rows pass; for row index 0 the header
        ' shows "1".
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            ' The default background and borders are painted first so the number is drawn on top
            ' of them.
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            Dim indexRect As Rectangle = e.CellBounds
            ' Shrinking the bounds by 2 pixels on each side keeps the right-aligned number off the
            ' cell border.
            indexRect.Inflate(-2, -2)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), e.CellStyle.Font, indexRect, e.CellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            ' Marking the event handled stops the grid from repainting the header over the number.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same numbering as the 支店抽出 grid: row index n shows n + 1 in its header.
    ''' </summary>
    Private Sub GINKOUコンボボックスDataGridView_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles GINKOUコンボボックスDataGridView.CellPainting
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            Dim indexRect As Rectangle = e.CellBounds
            indexRect.Inflate(-2, -2)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), e.CellStyle.Font, indexRect, e.CellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            e.Handled = True
        End If
    End Sub


    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

        ' For-Nextでループ
        Dim i As Integer

        ' Linear scan from the top; the first row whose code equals the combo text becomes
        ' current, and if none matches the current cell is left unchanged.
        For i = 0 To 支店抽出DataGridView.RowCount - 1

            If 支店コードComboBox.Text = 支店抽出DataGridView.Rows(i).Cells("ShStnCodeDataGridViewTextBoxColumn").Value.ToString Then
                支店抽出DataGridView.CurrentCell = 支店抽出DataGridView("ShStnCodeDataGridViewTextBoxColumn", i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Furigana receives the converted reading and Result the confirmed text, in the order Imecomp
    ''' passes them.
    ''' </summary>
    Public Class ConvertedEventArgs
        Inherits EventArgs

        Public ReadOnly Property Furigana As String
        Public ReadOnly Property Result As String

        Public Sub New(ByVal f As String, ByVal r As String)
            Furigana = f
            Result = r
        End Sub
    End Class
    Public Class Imecomp


        Private ReadOnly m_TxtSrcControl As Control
        Private ReadOnly m_TxtDestControl As Control
        Private WithEvents M_MsgListner As MsgListner
        Private ReadOnly m_StrConvMode As Integer

        ''' <summary>
        ''' Reading Handle makes the source control create its window if needed; strConvMode 0 is
        ''' later treated as VbStrConv.Narrow.
        ''' </summary>
        Public Sub New(ByVal txtSrc As Control, ByVal txtDest As Control, ByVal strConvMode As Integer)

            ' IMEに関するメッセージの読み込み用クラス作成
            M_MsgListner = New MsgListner(txtSrc.Handle, strConvMode)

            m_TxtSrcControl = txtSrc
            m_TxtDestControl = txtDest

        End Sub
        Public ReadOnly Property TxtSrcControl() As Control
            Get
                Return Me.m_TxtSrcControl
            End Get
        End Property

        Public ReadOnly Property TxtDestControl() As Control
            Get
                Return Me.m_TxtDestControl
            End Get
        End Property

        ''' <summary>
        ''' Writes go straight to the listener; while False, messages still reach the control but no
        ''' Converted event is raised.
        ''' </summary>
        Public Property Enabled() As Boolean

            Get
                Return (M_MsgListner.Enabled)
            End Get

            Set(ByVal Value As Boolean)
                M_MsgListner.Enabled = Value
            End Set

        End Property

        ''' <summary>
        ''' Wraps the listener's two strings with the stored controls so subscribers know which
        ''' source and destination the text belongs to.
        ''' </summary>
        Private Sub M_MsgListner_Converted(ByVal imeCompString As String, ByVal resultConvString As String) Handles M_MsgListner.Converted
            RaiseEvent Converted(Me.TxtSrcControl, Me.TxtDestControl, New ConvertedEventArgs(imeCompString, resultConvString))
        End Sub
        Public Event Converted(ByVal txtSrc As Object, ByVal txtDest As Object, ByVal e As ConvertedEventArgs)

        ' IME制御クラス
        Private Class MsgListner
            Inherits NativeWindow

            ' メッセージコード
            Public Const WM_IME_COMPOSITION As Integer = &H10F
            Public Const WM_IME_ENDCOMPOSITION As Integer = &H10E

            Public Const WM_CHAR As Integer = &H102
            Public Const WM_KEYDOWN As Integer = &H100 '256
            Public Const WM_KEYUP As Integer = &H101   '257

            ''' <summary>
            ''' READSTR flags ask for the reading and the plain flags for the converted text; only
            ''' the RESULT pair is used, so text still being composed is ignored.
            ''' </summary>
            Private Const GCS_COMPREADSTR = &H1
            Private Const GCS_COMPSTR = &H8
            Private Const GCS_RESULTREADSTR = &H200
            Private Const GCS_RESULTSTR = &H800
            Private Const GWL_WNDPROC As Integer = (-4)

            Private m_Enabled As Boolean = True
            Private convMode As Integer = 0
            Private ReadOnly pramStrConvMode As Integer = 0


            ''' <summary>
            ''' The ANSI entry point returns byte counts in the system code page, which is why the
            ''' bytes are decoded with Encoding.Default.
            ''' </summary>
            Declare Function ImmGetCompositionString Lib "imm32.dll" Alias _
                   "ImmGetCompositionStringA" (ByVal hIMC As Integer, ByVal dw As Integer, ByRef lpv As Byte, ByVal dw2 As Integer) As Integer
            Declare Function ImmGetOpenStatus Lib "imm32.dll" Alias "ImmGetOpenStatus" (ByVal hIMC As Integer) As Integer
            Declare Function ImmSetOpenStatus Lib "imm32.dll" Alias "ImmSetOpenStatus" (ByVal hIMC As Integer, ByVal fOpen As Boolean) As Integer
            Declare Function ImmGetContext Lib "imm32.dll" Alias "ImmGetContext" (ByVal hWnd As Integer) As Integer
            Declare Function ImmReleaseContext Lib "imm32.dll" Alias "ImmReleaseContext" (ByVal hWnd As Integer, ByVal hIMC As Integer) As Integer

            Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hWnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As fncDelegate) As Integer
            Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hWnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
            Declare Function CallWindowProc Lib "user32" Alias "CallWindowProcA" (ByVal lpPrevWndFunc As Integer, ByVal hWnd As Integer, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

            Public Event Converted(ByVal imeCompString As String, ByVal resultConvString As String)

            Public Property Enabled() As Boolean
                Get
                    Return (Me.m_Enabled)
                End Get
                Set(ByVal Value As Boolean)
                    Me.m_Enabled = Value
                End Set
            End Property

            ' IMEメッセージを取得して確定、未確定文字列を取得する
            Protected Overrides Sub WndProc(ByRef m As Message)

                ' When disabled, nothing is inspected and the message falls through to the base
                ' handler unchanged.
                If Me.m_Enabled = True Then
                    Select Case m.Msg
                        Case WM_IME_COMPOSITION
                            Dim imeComp As Integer
                            Dim hIMC As Integer
                            Dim lpv As Byte()
                            Dim strResult As String = ""
                            Dim strResultYomi As String = ""

                            'Handleはバインドされたウィンドウのプロパティから取得
                            hIMC = ImmGetContext(Me.Handle.ToInt32)
                            ' Called with a zero-length buffer, it returns the byte size needed; 0
                            ' means no confirmed result in this message.
                            imeComp = ImmGetCompositionString(hIMC, GCS_RESULTSTR, 0, 0)

                            If imeComp > 0 Then
                                ' The upper bound is size - 1, so the array holds exactly imeComp
                                ' bytes.
                                ReDim lpv(imeComp - 1)
                                Call ImmGetCompositionString(hIMC, GCS_RESULTSTR, lpv(0), imeComp)
                                strResult = System.Text.Encoding.Default.GetString(lpv)
                            End If

                            imeComp = ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, 0, 0)

                            ' Converted is raised only when a reading exists; a confirmed result
                            ' without a reading raises nothing.
                            If imeComp > 0 Then
                                ReDim lpv(imeComp - 1)

                                Call ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, lpv(0), imeComp)
                                strResultYomi = System.Text.Encoding.Default.GetString(lpv)

                                convMode = CInt(IIf(pramStrConvMode = 0, VbStrConv.Narrow, pramStrConvMode))
                                ' If the narrowed result uses only codes 0–255, such as letters or
                                ' digits, the result itself becomes the reading.
                                If ChrIsNarrow(StrConv(strResult, VbStrConv.Narrow)) = True Then
                                    strResultYomi = strResult
                                End If

                                ' Other modes widen first: with VbStrConv.Hiragana, a reading "ｶﾅ"
                                ' becomes "カナ" and then "かな".
                                Select Case convMode
                                    Case VbStrConv.Narrow
                                        strResultYomi = StrConv(strResultYomi, VbStrConv.Narrow)
                                    Case VbStrConv.Wide
                                        strResultYomi = StrConv(strResultYomi, VbStrConv.Wide)
                                    Case Else
                                        strResultYomi = StrConv(StrConv(strResultYomi, VbStrConv.Wide), convMode)
                                End Select

                                RaiseEvent Converted(strResultYomi, strResult)
                            End If

                            ' The context taken above is released on every pass through this
                            ' message.
                            ImmReleaseContext(Me.Handle.ToInt32, hIMC)

                        ' With the IME closed, typed characters arrive here instead of as
                        ' compositions, and each one is sent out as both reading and result.
                        Case WM_CHAR
                            'IMEがOFFになっている時の処理
                            Dim hIMC As Integer = ImmGetContext(Me.Handle.ToInt32)
                            'IMEがOFFの場合は0が返る

                            If ImmGetOpenStatus(hIMC) = 0 Then
                                'IMEがOFFの時のみ、文字が決まる
                                If m.WParam.ToInt32 >= 32 Then RaiseEvent Converted(CStr(Microsoft.VisualBasic.ChrW(m.WParam.ToInt32)), CStr(Microsoft.VisualBasic.ChrW(m.WParam.ToInt32)))
                            End If

                            ImmReleaseContext(Me.Handle.ToInt32, hIMC)

                    End Select
                End If

                ' Every message, handled or not, is passed on so the control keeps its normal
                ' input behaviour.
                MyBase.WndProc(m)

            End Sub

            ' コンストラクタ
            Public Sub New(ByVal target As IntPtr, ByRef strConvMode As Integer)
                pramStrConvMode = strConvMode
                ' Attaching to the handle makes this WndProc see the control's messages before the
                ' control does.
                Me.AssignHandle(target)

            End Sub

            ''' <summary>
            ''' Asc gives the character's code in the system code page; a double-byte character
            ''' yields a value outside 0–255, which fails the test. An empty string returns True.
            ''' </summary>
            Public Function ChrIsNarrow(ByRef target As String) As Boolean

                Dim strLen As Integer
                Dim i As Integer
                Dim ascCode As Integer
                Dim bolResult As Boolean = True

                strLen = Len(target)

                For i = 1 To strLen
                    ascCode = Microsoft.VisualBasic.Asc(Mid(target, i, 1))
                    If ascCode < 0 Or ascCode > 255 Then
                        bolResult = False
                        Exit For

                    End If
                Next
                Return bolResult

            End Function


        End Class
    End Class


    ''' <summary>
    ''' Matches the window-procedure signature used by the delegate overload of SetWindowLong.
    ''' </summary>
    Public Delegate Function fncDelegate(ByVal hWnd As Integer, ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

End Class
