Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''Q借主2TableAdapter のリプレゼンテーション
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q借主2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q借主2"
            tableMapping.ColumnMappings.Add("借主コード", "借主コード")
            tableMapping.ColumnMappings.Add("借主名", "借主名")
            tableMapping.ColumnMappings.Add("借主フリガナ", "借主フリガナ")
            tableMapping.ColumnMappings.Add("借主敬称", "借主敬称")
            tableMapping.ColumnMappings.Add("借主郵便番号", "借主郵便番号")
            tableMapping.ColumnMappings.Add("借主住所１", "借主住所１")
            tableMapping.ColumnMappings.Add("借主住所２", "借主住所２")
            tableMapping.ColumnMappings.Add("借主電話番号１", "借主電話番号１")
            tableMapping.ColumnMappings.Add("借主担当者", "借主担当者")
            tableMapping.ColumnMappings.Add("担当者名", "担当者名")
            tableMapping.ColumnMappings.Add("借主郵便番号第１桁", "借主郵便番号第１桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第２桁", "借主郵便番号第２桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第３桁", "借主郵便番号第３桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第４桁", "借主郵便番号第４桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第５桁", "借主郵便番号第５桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第６桁", "借主郵便番号第６桁")
            tableMapping.ColumnMappings.Add("借主郵便番号第７桁", "借主郵便番号第７桁")
            tableMapping.ColumnMappings.Add("借主代表者名", "借主代表者名")
            tableMapping.ColumnMappings.Add("借主電話番号２", "借主電話番号２")
            tableMapping.ColumnMappings.Add("借主ＦＡＸ番号", "借主ＦＡＸ番号")
            tableMapping.ColumnMappings.Add("借主Ｍａｉｌ", "借主Ｍａｉｌ")
            tableMapping.ColumnMappings.Add("法人個人の別", "法人個人の別")
            tableMapping.ColumnMappings.Add("借主摘要", "借主摘要")
            tableMapping.ColumnMappings.Add("車種", "車種")
            tableMapping.ColumnMappings.Add("車体色", "車体色")
            tableMapping.ColumnMappings.Add("車両ナンバー", "車両ナンバー")
            tableMapping.ColumnMappings.Add("画像パス１２", "画像パス１２")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 借主コード, 借主名, 借主フリガナ, 借主敬称, 借主郵便番号, 借主住所１, 借主住所２, 借主"& _ 
                "電話番号１, 借主担当者, 担当者名, 借主郵便番号第１桁, 借主郵便番号第２桁, 借主郵便番号第３桁, 借主郵便番号第４桁, 借主郵便番号第"& _ 
                "５桁, 借主郵便番号第６桁, 借主郵便番号第７桁, 借主代表者名, 借主電話番号２, 借主ＦＡＸ番号, 借主Ｍａｉｌ, 法人個人の別, 借主摘要, "& _ 
                "車種, 車体色, 車両ナンバー, 画像パス１２ FROM dbo.Q借主2"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q借主2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q借主2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.Q借主2DataTable = New __街の不動産屋さん_SQLDataSet.Q借主2DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Q入居者2TableAdapter のリプレゼンテーション
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q入居者2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q入居者2"
            tableMapping.ColumnMappings.Add("入居者コード", "入居者コード")
            tableMapping.ColumnMappings.Add("入居者名", "入居者名")
            tableMapping.ColumnMappings.Add("入居者フリガナ", "入居者フリガナ")
            tableMapping.ColumnMappings.Add("入居者敬称", "入居者敬称")
            tableMapping.ColumnMappings.Add("入居者郵便番号", "入居者郵便番号")
            tableMapping.ColumnMappings.Add("入居者住所２", "入居者住所２")
            tableMapping.ColumnMappings.Add("入居者郵便番号第１桁", "入居者郵便番号第１桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第２桁", "入居者郵便番号第２桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第３桁", "入居者郵便番号第３桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第４桁", "入居者郵便番号第４桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第５桁", "入居者郵便番号第５桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第６桁", "入居者郵便番号第６桁")
            tableMapping.ColumnMappings.Add("入居者郵便番号第７桁", "入居者郵便番号第７桁")
            tableMapping.ColumnMappings.Add("入居者電話番号１", "入居者電話番号１")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号", "入居者旧郵便番号")
            tableMapping.ColumnMappings.Add("入居者旧住所１", "入居者旧住所１")
            tableMapping.ColumnMappings.Add("入居者旧住所２", "入居者旧住所２")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第１桁", "入居者旧郵便番号第１桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第２桁", "入居者旧郵便番号第２桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第３桁", "入居者旧郵便番号第３桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第４桁", "入居者旧郵便番号第４桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第５桁", "入居者旧郵便番号第５桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第６桁", "入居者旧郵便番号第６桁")
            tableMapping.ColumnMappings.Add("入居者旧郵便番号第７桁", "入居者旧郵便番号第７桁")
            tableMapping.ColumnMappings.Add("入居者住所１", "入居者住所１")
            tableMapping.ColumnMappings.Add("入居者電話番号２", "入居者電話番号２")
            tableMapping.ColumnMappings.Add("入居者勤務先名", "入居者勤務先名")
            tableMapping.ColumnMappings.Add("入居者勤務先郵便番号", "入居者勤務先郵便番号")
            tableMapping.ColumnMappings.Add("入居者勤務先住所１", "入居者勤務先住所１")
            tableMapping.ColumnMappings.Add("入居者勤務先住所２", "入居者勤務先住所２")
            tableMapping.ColumnMappings.Add("入居者勤務先電話番号", "入居者勤務先電話番号")
            tableMapping.ColumnMappings.Add("入居者摘要", "入居者摘要")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 入居者コード, 入居者名, 入居者フリガナ, 入居者敬称, 入居者郵便番号, 入居者住所２, 入"& _ 
                "居者郵便番号第１桁, 入居者郵便番号第２桁, 入居者郵便番号第３桁, 入居者郵便番号第４桁, 入居者郵便番号第５桁, 入居者郵便番号第６桁, "& _ 
                "入居者郵便番号第７桁, 入居者電話番号１, 入居者旧郵便番号, 入居者旧住所１, 入居者旧住所２, 入居者旧郵便番号第１桁, 入居者旧郵便番"& _ 
                "号第２桁, 入居者旧郵便番号第３桁, 入居者旧郵便番号第４桁, 入居者旧郵便番号第５桁, 入居者旧郵便番号第６桁, 入居者旧郵便番号第７桁, "& _ 
                "入居者住所１, 入居者電話番号２, 入居者勤務先名, 入居者勤務先郵便番号, 入居者勤務先住所１, 入居者勤務先住所２, 入居者勤務先電話番号"& _ 
                ", 入居者摘要 FROM dbo.Q入居者2"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q入居者2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q入居者2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.Q入居者2DataTable = New __街の不動産屋さん_SQLDataSet.Q入居者2DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Q保証人2TableAdapter のリプレゼンテーション
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q保証人2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q保証人2"
            tableMapping.ColumnMappings.Add("保証人コード", "保証人コード")
            tableMapping.ColumnMappings.Add("保証人名", "保証人名")
            tableMapping.ColumnMappings.Add("保証人フリガナ", "保証人フリガナ")
            tableMapping.ColumnMappings.Add("保証人敬称", "保証人敬称")
            tableMapping.ColumnMappings.Add("保証人郵便番号", "保証人郵便番号")
            tableMapping.ColumnMappings.Add("保証人住所１", "保証人住所１")
            tableMapping.ColumnMappings.Add("保証人住所２", "保証人住所２")
            tableMapping.ColumnMappings.Add("保証人電話番号１", "保証人電話番号１")
            tableMapping.ColumnMappings.Add("保証人郵便番号第１桁", "保証人郵便番号第１桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第２桁", "保証人郵便番号第２桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第３桁", "保証人郵便番号第３桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第４桁", "保証人郵便番号第４桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第５桁", "保証人郵便番号第５桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第６桁", "保証人郵便番号第６桁")
            tableMapping.ColumnMappings.Add("保証人郵便番号第７桁", "保証人郵便番号第７桁")
            tableMapping.ColumnMappings.Add("保証人電話番号２", "保証人電話番号２")
            tableMapping.ColumnMappings.Add("保証人勤務先名", "保証人勤務先名")
            tableMapping.ColumnMappings.Add("保証人勤務先郵便番号", "保証人勤務先郵便番号")
            tableMapping.ColumnMappings.Add("保証人勤務先住所１", "保証人勤務先住所１")
            tableMapping.ColumnMappings.Add("保証人勤務先住所２", "保証人勤務先住所２")
            tableMapping.ColumnMappings.Add("保証人勤務先電話番号", "保証人勤務先電話番号")
            tableMapping.ColumnMappings.Add("保証人摘要", "保証人摘要")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 保証人コード, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保"& _ 
                "証人住所２, 保証人電話番号１, 保証人郵便番号第１桁, 保証人郵便番号第２桁, 保証人郵便番号第３桁, 保証人郵便番号第４桁, 保証人郵便番号"& _ 
                "第５桁, 保証人郵便番号第６桁, 保証人郵便番号第７桁, 保証人電話番号２, 保証人勤務先名, 保証人勤務先郵便番号, 保証人勤務先住所１, 保"& _ 
                "証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要 FROM dbo.Q保証人2"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q保証人2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q保証人2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.Q保証人2DataTable = New __街の不動産屋さん_SQLDataSet.Q保証人2DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
