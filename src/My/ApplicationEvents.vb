Namespace My

    ''' <summary>
    ''' An exception that an event handler leaves unhandled is shown in WinForms' error dialog, as .NET does by itself
    ''' (Mono would end the program): Abort ends the program, Ignore goes back to the screen.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf 例外表示
        End Sub

        Private Sub 例外表示(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
            If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then
                System.Windows.Forms.Application.Exit()
                ' Under Mono the loop of a dialog still open takes the end that Exit posts, and the program would go on unseen.
                End
            End If
        End Sub

    End Class

End Namespace
