' Watches an existing window's messages and reports the text entered into it through the Converted
' event. MsgListner attaches to the window handle in its constructor. WndProc reads result strings
' from the window's input context, or takes single typed characters, converts them with StrConv
' using the mode fixed at construction, and raises Converted before the window handles the
' message.
Partial Public Class PropertyInfoForm
	Inherits System.Windows.Forms.Form

	Partial Public Class Imecomp
		Partial Private Class MsgListner
			Inherits NativeWindow
			Private Const GCS_RESULTSTR As Integer = 2048
			Private Const GCS_RESULTREADSTR As Integer = 512

			Private m_Enabled As Boolean = True

			Private convMode As Integer = 0
			Private ReadOnly pramStrConvMode As Integer = 0

			Event Converted As ConvertedEventHandler

			Public Delegate Sub ConvertedEventHandler(ByVal imeCompString As String, ByVal resultConvString As String)

			Protected Overrides Sub WndProc(ByRef m As Message)
				If Me.m_Enabled Then
					Select Case m.Msg
						Case &H10F
							Dim b() As Byte
							Dim bufSize As Integer
							Dim compStr As String = ""
							Dim resultStr As String = ""
							Dim hIMC As Integer
							hIMC = ImmGetContext(Me.Handle.ToInt32)
							' Called first with an empty buffer to get the byte size; nothing is
							' read when the size is zero.
							bufSize = ImmGetCompositionString(hIMC, GCS_RESULTSTR, 0, 0)
							If bufSize > 0 Then
								ReDim b(bufSize - 1)
								ImmGetCompositionString(hIMC, GCS_RESULTSTR, b(0), bufSize)
								compStr = System.Text.Encoding.Default.GetString(b)
							End If
							bufSize = ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, 0, 0)
							If bufSize > 0 Then
								ReDim b(bufSize - 1)
								ImmGetCompositionString(hIMC, GCS_RESULTREADSTR, b(0), bufSize)
								resultStr = System.Text.Encoding.Default.GetString(b)
								' A mode of 0 means Narrow; any other value is used as a VbStrConv
								' value.
								convMode = CInt(IIf(pramStrConvMode = 0, VbStrConv.Narrow, CInt(pramStrConvMode)))
								'全角にもどった時点で採寸法の判断をし直す必要があるため
								If ChrIsNarrow(StrConv(compStr, VbStrConv.Narrow)) Then
									' When the narrowed result string holds only codes 0 to 255,
									' it replaces the reading.
									resultStr = compStr
								End If

								Select Case convMode
									Case vbNarrow
										resultStr = StrConv(resultStr, VbStrConv.Narrow)
									Case vbWide
										resultStr = StrConv(resultStr, VbStrConv.Wide)
									Case Else
										' Other modes widen the text first, then apply convMode.
										resultStr = StrConv(StrConv(resultStr, VbStrConv.Wide), CType(convMode, VbStrConv))
								End Select

								' Raised only when a reading exists: converted reading first, raw
								' result string second.
								RaiseEvent Converted(resultStr, compStr)
							End If
							ImmReleaseContext(Me.Handle.ToInt32, hIMC)
						Case &H102
							Dim hIMC As Integer = ImmGetContext(Me.Handle.ToInt32)
							If ImmGetOpenStatus(hIMC) = 0 Then
								' Only when the input context is closed; codes below 32 are
								' dropped.
								If m.WParam.ToInt32 >= 32 Then
									RaiseEvent Converted(CStr(ChrW(m.WParam.ToInt32)), CStr(ChrW(m.WParam.ToInt32)))
								End If
							End If
							ImmReleaseContext(Me.Handle.ToInt32, hIMC)
					End Select
				End If
				' Every message still reaches the window.
				MyBase.WndProc(m)
			End Sub

			Public Sub New(target As IntPtr, ByRef strConvMode As Integer)
				pramStrConvMode = strConvMode
				Me.AssignHandle(target)
			End Sub

			Public Function ChrIsNarrow(ByRef target As String) As Boolean
				Dim res As Boolean = True
				Dim length As Integer = Len(target)
				Dim i As Integer
				Dim bufVal As Integer

				For i = 1 To length
					bufVal = Asc(Mid(target, i, 1))
					' Asc codes outside 0 to 255, as double-byte characters give, make the result
					' False; empty text gives True.
					If bufVal < 0 Or 255 < bufVal Then
						res = False
						Exit For
					End If
				Next
				Return res
			End Function
		End Class

		Public Delegate Sub ConvertedEventHandler(ByVal txtSrc As Object, ByVal txtDest As Object, ByVal e As PropertyInfoForm.ConvertedEventArgs)
	End Class

	Public Delegate Function fncDelegate(ByVal hWnd As Integer, ByVal uMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
End Class
