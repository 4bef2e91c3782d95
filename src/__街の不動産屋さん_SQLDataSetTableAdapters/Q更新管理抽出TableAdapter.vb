' Runs the stored procedure dbo.Q更新管理抽出 for one optional 物件コード and loads the rows it returns into
' the typed Q更新管理抽出DataTable. The adapter, connection and single stored-procedure command are each
' created lazily on first access, and the command is reused by every call. Fill and GetData both
' write the key into the command's input parameter before executing, then either fill a caller's
' table or return a new one. Connection and Transaction setters copy their value onto every
' command, so the procedure runs on whatever connection and transaction the caller supplies.
Namespace __街の不動産屋さん_SQLDataSetTableAdapters
''' <summary>
''' Read-only adapter component whose only query is a stored-procedure call. The parameter value set
''' by the last call stays on the shared command until the next call overwrites it.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class Q更新管理抽出TableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Created by InitAdapter on first use of Adapter. Its SelectCommand is reset to the procedure
    ''' command on every Fill and GetData.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Nothing until first read or assignment, then shared by the procedure command.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    ''' <summary>
    ''' One stored-procedure command at index 0. Parameter 0 receives the return value and parameter
    ''' 1 is the 物件コード input.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' Controls whether Fill empties the target table first. GetData always fills a new table and
    ''' never reads it.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' True by default, so each Fill replaces the previous result rather than accumulating
        ' results for several 物件コード values.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' The first read with nothing assigned creates a connection from the settings string,
            ' and later reads reuse it.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(value As Global.System.Data.SqlClient.SqlConnection)
            ' The field is set before CommandCollection is read. Lazy command creation inside the
            ' loop then picks up this connection through the Connection getter.
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType((Me.CommandCollection(i)), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(value As Global.System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = 0
            ' Applies the transaction to the procedure command, creating the command first if
            ' needed, so Fill runs inside the caller's transaction.
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        ' The procedure's first result set arrives as "Table" and is mapped to the typed table
        ' Q更新管理抽出.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Q更新管理抽出"
        ' Fifteen result columns each map to a same-named DataTable column. A column the procedure
        ' returns under another name would not land in these typed columns.
        tableMapping.ColumnMappings.Add("物件コード", "物件コード")
        tableMapping.ColumnMappings.Add("コメント", "コメント")
        tableMapping.ColumnMappings.Add("種類", "種類")
        tableMapping.ColumnMappings.Add("物件名称", "物件名称")
        tableMapping.ColumnMappings.Add("指定場所", "指定場所")
        tableMapping.ColumnMappings.Add("入居有無", "入居有無")
        tableMapping.ColumnMappings.Add("借主コード", "借主コード")
        tableMapping.ColumnMappings.Add("借主名", "借主名")
        tableMapping.ColumnMappings.Add("担当者名", "担当者名")
        tableMapping.ColumnMappings.Add("前々月初日", "前々月初日")
        tableMapping.ColumnMappings.Add("至", "至")
        tableMapping.ColumnMappings.Add("本日", "本日")
        tableMapping.ColumnMappings.Add("前々月初日2", "前々月初日2")
        tableMapping.ColumnMappings.Add("至2", "至2")
        tableMapping.ColumnMappings.Add("本日2", "本日2")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default._街の不動産屋さん_SQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitCommandCollection()
        ' Upper bound 0 gives a one-element array.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "dbo.Q更新管理抽出"
        ' StoredProcedure makes CommandText a procedure name, and the parameters below are passed
        ' by name rather than spliced into SQL text.
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
        ' Return-value slot at index 0, typed Int, size 4 bytes, precision 10. The inputs that
        ' follow therefore start at index 1.
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' Int input at index 1. Fill and GetData overwrite its Value before each execution.
        Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@物件コード", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q更新管理抽出DataTable, ByVal 物件コード As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' For example, 物件コード = 1203 sends 1203, while Nothing sends DBNull, so the procedure
        ' receives SQL NULL rather than 0.
        If (物件コード.HasValue = True) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(物件コード.Value, Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        ' Clearing happens after the parameter is set and before the fetch. With ClearBeforeFill
        ' False, rows for a new key are added to the rows already loaded.
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' Returns the row count reported by SqlDataAdapter.Fill, 0 when the procedure yields no
        ' rows for the key.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData(ByVal 物件コード As Global.System.Nullable(Of Integer)) As __街の不動産屋さん_SQLDataSet.Q更新管理抽出DataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' Same Nothing-to-DBNull rule as Fill, applied to the shared command, because the value
        ' left by a previous call would otherwise be reused.
        If (物件コード.HasValue = True) Then
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(物件コード.Value, Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        ' A new table each time, so ClearBeforeFill has no effect here and the rows come only from
        ' this call's 物件コード.
        Dim dataTable As __街の不動産屋さん_SQLDataSet.Q更新管理抽出DataTable = New __街の不動産屋さん_SQLDataSet.Q更新管理抽出DataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class

End Namespace
