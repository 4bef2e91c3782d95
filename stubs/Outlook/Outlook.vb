' Stand-in for Outlook as the program drives it (Microsoft.Office.Interop.Outlook): New Application,
' CreateItem(OlItemType.olMailItem) as _MailItem, its To, Subject and Body, and Display. Display
' shows the draft in a plain window and records it in the host stand-ins' log; nothing is sent.

''' <summary>The kinds of item CreateItem makes.</summary>
Public Enum OlItemType
    olMailItem = 0
End Enum

''' <summary>An Outlook instance.</summary>
Public Class Application
    Public Function CreateItem(ItemType As OlItemType) As Object
        Return New _MailItem
    End Function
End Class

''' <summary>A mail draft.</summary>
Public Class _MailItem
    Public Property [To] As String
    Public Property Subject As String
    Public Property Body As String

    ''' <summary>Shows the draft in a plain window and records it.</summary>
    Public Sub Display(Optional Modal As Object = Nothing)
        Dim line = "Outlook" & vbTab & "Display" & vbTab & [To] & vbTab & Subject & vbTab & If(Body, "").Replace(vbCrLf, "\n").Replace(vbLf, "\n")
        Dim path = If(Environment.GetEnvironmentVariable("HOST_STANDINS_LOG"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "host-standins.log"))
        File.AppendAllText(path, Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & line & Environment.NewLine)
        Trace.WriteLine(line)
        Dim window As New Form With {.Text = "Outlook (stand-in): " & Subject, .Width = 600, .Height = 400}
        window.Controls.Add(New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
            .Text = "To: " & [To] & vbCrLf & "Subject: " & Subject & vbCrLf & vbCrLf & If(Body, "").Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)})
        window.Show()
    End Sub
End Class
