' Stand-in for Microsoft Access as the program drives it: CreateObject("Access.Application"), then
' OpenCurrentDatabase, Visible, DoCmd.OpenReport and DoCmd.OpenForm; and for the interop name
' Microsoft.Office.Interop.Access.AcView. There is no COM here: Microsoft.VisualBasic's CreateObject
' makes the class whose ProgId fits from the assemblies beside the program. Each call is recorded
' in the host stand-ins' log and shown in a plain window, which also says when the database file
' is missing.

''' <summary>The views a form or report opens in.</summary>
Public Enum AcView
    acViewNormal = 0
    acViewDesign = 1
    acViewPreview = 2
    acViewPivotTable = 3
    acViewPivotChart = 4
    acViewReport = 5
    acViewLayout = 6
End Enum

''' <summary>An Access instance: records and shows what it was asked to open.</summary>
<System.Runtime.InteropServices.ProgId("Access.Application")>
Public Class Application
    Private ReadOnly Window As New Form With {.Text = "Access (stand-in)", .Width = 600, .Height = 200}
    Private ReadOnly Lines As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True}

    Public ReadOnly Property DoCmd As DoCmd

    Public Sub New()
        Window.Controls.Add(Lines)
        DoCmd = New DoCmd(Me)
    End Sub

    Public Property Visible As Boolean
        Get
            Return Window.Visible
        End Get
        Set(value As Boolean)
            Window.Visible = value
        End Set
    End Property

    Public Sub OpenCurrentDatabase(filepath As String, Optional Exclusive As Boolean = False, Optional bstrPassword As String = "")
        Record("OpenCurrentDatabase", filepath)
        If Not File.Exists(filepath) AndAlso Not File.Exists(filepath.Replace("\"c, "/"c)) Then
            Record("DatabaseMissing", filepath)
        End If
    End Sub

    ''' <summary>Appends one line to the log and to the window, and shows the window.</summary>
    Friend Sub Record(action As String, ParamArray values As String())
        Dim line = "Access" & vbTab & action & vbTab & String.Join(vbTab, values)
        HostLog.Append(line)
        Lines.AppendText(If(action = "DatabaseMissing", "The database file is missing: " & values(0), line) & Environment.NewLine)
        Window.Show()
    End Sub
End Class

''' <summary>Access's DoCmd: the form and report openers that callers use.</summary>
Public Class DoCmd
    Private ReadOnly Owner As Application

    Friend Sub New(owner As Application)
        Me.Owner = owner
    End Sub

    Public Sub OpenReport(ReportName As String, Optional View As AcView = AcView.acViewNormal, Optional FilterName As Object = Nothing, Optional WhereCondition As Object = Nothing)
        Owner.Record("OpenReport", ReportName, View.ToString())
    End Sub

    Public Sub OpenForm(FormName As String, Optional View As Object = Nothing, Optional FilterName As Object = Nothing, Optional WhereCondition As Object = Nothing)
        Owner.Record("OpenForm", FormName)
    End Sub
End Class

''' <summary>The host stand-ins' log: $HOST_STANDINS_LOG, else host-standins.log beside the program.</summary>
Friend Module HostLog
    Sub Append(line As String)
        Dim path = If(Environment.GetEnvironmentVariable("HOST_STANDINS_LOG"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "host-standins.log"))
        File.AppendAllText(path, Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & line & Environment.NewLine)
        Trace.WriteLine(line)
    End Sub
End Module
