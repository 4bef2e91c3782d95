' Reads the full contents of the database view or table dbo.Q担当者履歴 into the typed Q担当者履歴DataTable.
' Everything is created lazily on first use: the connection, built from the application's
' connection-string setting; a single SELECT command; and a data adapter whose table mapping
' routes the result into the typed table. Fill loads into a table the caller passes in and GetData
' returns a new one. Both reuse the same command, so connection and transaction changes made
' through the Friend properties reach every query.
Namespace __街の不動産屋さん_SQLDataSetTableAdapters
''' <summary>
''' Read-only adapter component: it has no insert, update or delete commands of its own, and all of
''' its state lives in the lazily created fields below.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class Q担当者履歴TableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Built on first access to Adapter. Fill and GetData set its SelectCommand each time they run.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Stays Nothing until Connection is read or assigned. After that, the commands in
    ''' _commandCollection share this one instance.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Held so the Transaction setter can push it onto every command. The getter only returns this
    ''' field and creates nothing.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    ''' <summary>
    ''' Holds one SELECT command, at index 0, once InitCommandCollection has run.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' Decides whether Fill empties the target table first. GetData ignores it, because it always
    ''' fills a fresh table.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' Defaults to clearing, so repeated Fill calls replace the rows instead of appending to
        ' them.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Lazy creation, so a caller can never receive Nothing from this property.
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
            ' With no connection assigned, the first read builds one from My.MySettings, and later
            ' reads return that same object.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(value As Global.System.Data.SqlClient.SqlConnection)
            ' The field is stored before CommandCollection is touched. If the loop below first
            ' triggers InitCommandCollection, that method reads Connection and already picks up
            ' the new value.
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
            ' Assigns the connection to every existing query command so Fill and GetData run
            ' against it.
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
            ' Reading CommandCollection here can build the commands, and through them a default
            ' connection, if neither exists yet.
            Me._transaction = value
            Dim i As Integer = 0
            ' Each command must carry the transaction explicitly; SqlClient does not inherit it
            ' from the connection.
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
        ' Built once and then reused, so the mapping is not re-added on later calls.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        ' "Table" is the default name SqlDataAdapter gives the first result set. Mapping it to
        ' Q担当者履歴 lets Fill locate the typed table by name.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Q担当者履歴"
        ' Each of the 32 columns in the SELECT list maps to a DataTable column of the same name,
        ' in the same order as the query.
        tableMapping.ColumnMappings.Add("担当者コード", "担当者コード")
        tableMapping.ColumnMappings.Add("担当者名", "担当者名")
        tableMapping.ColumnMappings.Add("担当者フリガナ", "担当者フリガナ")
        tableMapping.ColumnMappings.Add("部署名", "部署名")
        tableMapping.ColumnMappings.Add("役職名", "役職名")
        tableMapping.ColumnMappings.Add("等級名", "等級名")
        tableMapping.ColumnMappings.Add("明細コード", "明細コード")
        tableMapping.ColumnMappings.Add("部署コード", "部署コード")
        tableMapping.ColumnMappings.Add("役職コード", "役職コード")
        tableMapping.ColumnMappings.Add("等級コード", "等級コード")
        tableMapping.ColumnMappings.Add("摘要", "摘要")
        tableMapping.ColumnMappings.Add("担当者郵便番号", "担当者郵便番号")
        tableMapping.ColumnMappings.Add("担当者住所１", "担当者住所１")
        tableMapping.ColumnMappings.Add("担当者住所２", "担当者住所２")
        tableMapping.ColumnMappings.Add("担当者電話番号１", "担当者電話番号１")
        tableMapping.ColumnMappings.Add("担当者電話番号２", "担当者電話番号２")
        tableMapping.ColumnMappings.Add("県", "県")
        tableMapping.ColumnMappings.Add("知事大臣", "知事大臣")
        tableMapping.ColumnMappings.Add("宅建主任者登録番号", "宅建主任者登録番号")
        tableMapping.ColumnMappings.Add("登録年月日", "登録年月日")
        tableMapping.ColumnMappings.Add("有効期限年月日", "有効期限年月日")
        tableMapping.ColumnMappings.Add("担当者携帯電話番号", "担当者携帯電話番号")
        tableMapping.ColumnMappings.Add("担当者Mail", "担当者Mail")
        tableMapping.ColumnMappings.Add("担当者銀行コード", "担当者銀行コード")
        tableMapping.ColumnMappings.Add("担当者銀行支店コード", "担当者銀行支店コード")
        tableMapping.ColumnMappings.Add("担当者銀行支コード名代入用", "担当者銀行支コード名代入用")
        tableMapping.ColumnMappings.Add("担当者銀行支店名代入用", "担当者銀行支店名代入用")
        tableMapping.ColumnMappings.Add("担当者口座種別", "担当者口座種別")
        tableMapping.ColumnMappings.Add("担当者口座番号", "担当者口座番号")
        tableMapping.ColumnMappings.Add("担当者口座名義", "担当者口座名義")
        tableMapping.ColumnMappings.Add("担当者摘要", "担当者摘要")
        tableMapping.ColumnMappings.Add("年月日", "年月日")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The connection string comes from the application settings. The connection is only
        ' configured here; SqlDataAdapter.Fill opens and closes it as needed.
        Me._connection.ConnectionString = My.MySettings.Default._街の不動産屋さん_SQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitCommandCollection()
        ' In VB, (0) is the upper bound, so this array has Length 1 and holds exactly one command.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        ' Reading Connection here, not _connection, ensures a connection exists, creating it from
        ' settings if none was assigned.
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT 担当者コード, 担当者名, 担当者フリガナ, 部署名, 役職名, 等級名, 明細コード, 部署コード, 役職コード, 等級コード, 摘要, 担当者郵便番号, 担当者住所１, 担当者住所２, 担当者電話番号１, 担当者電話番号２, 県, 知事大臣, 宅建主任者登録番号, 登録年月日, 有効期限年月" & _
            "日, 担当者携帯電話番号, 担当者Mail, 担当者銀行コード, 担当者銀行支店コード, 担当者銀行支コード名代入用, 担当者銀行支店名代入用, 担当者口座種別, 担当者口座番号, 担" & _
            "当者口座名義, 担当者摘要, 年月日 FROM dbo.Q担当者履歴"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q担当者履歴DataTable) As Integer
        ' The select command is set on every call so the shared adapter always runs this query.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' When ClearBeforeFill is False, the new rows are added alongside whatever the table
        ' already holds.
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' Returns the count SqlDataAdapter.Fill reports for rows added or refreshed, for example 0
        ' when the source has no rows.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q担当者履歴DataTable
        ' Same query as Fill, but it fills a newly created table, so the caller's data is never
        ' touched and no clearing is needed.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As __街の不動産屋さん_SQLDataSet.Q担当者履歴DataTable = New __街の不動産屋さん_SQLDataSet.Q担当者履歴DataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
End Namespace
