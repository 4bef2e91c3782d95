Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q設備レポートTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q設備レポート"
            tableMapping.ColumnMappings.Add("物件コード", "物件コード")
            tableMapping.ColumnMappings.Add("設備１", "設備１")
            tableMapping.ColumnMappings.Add("設備２", "設備２")
            tableMapping.ColumnMappings.Add("設備３", "設備３")
            tableMapping.ColumnMappings.Add("設備４", "設備４")
            tableMapping.ColumnMappings.Add("設備５", "設備５")
            tableMapping.ColumnMappings.Add("設備６", "設備６")
            tableMapping.ColumnMappings.Add("設備７", "設備７")
            tableMapping.ColumnMappings.Add("設備８", "設備８")
            tableMapping.ColumnMappings.Add("設備９", "設備９")
            tableMapping.ColumnMappings.Add("設備１０", "設備１０")
            tableMapping.ColumnMappings.Add("設備１１", "設備１１")
            tableMapping.ColumnMappings.Add("設備１２", "設備１２")
            tableMapping.ColumnMappings.Add("設備１３", "設備１３")
            tableMapping.ColumnMappings.Add("設備１４", "設備１４")
            tableMapping.ColumnMappings.Add("設備１５", "設備１５")
            tableMapping.ColumnMappings.Add("設備１６", "設備１６")
            tableMapping.ColumnMappings.Add("設備１７", "設備１７")
            tableMapping.ColumnMappings.Add("設備１８", "設備１８")
            tableMapping.ColumnMappings.Add("設備１９", "設備１９")
            tableMapping.ColumnMappings.Add("設備２０", "設備２０")
            tableMapping.ColumnMappings.Add("設備２１", "設備２１")
            tableMapping.ColumnMappings.Add("設備２２", "設備２２")
            tableMapping.ColumnMappings.Add("設備２３", "設備２３")
            tableMapping.ColumnMappings.Add("設備２５", "設備２５")
            tableMapping.ColumnMappings.Add("設備２６", "設備２６")
            tableMapping.ColumnMappings.Add("設備２７", "設備２７")
            tableMapping.ColumnMappings.Add("設備２８", "設備２８")
            tableMapping.ColumnMappings.Add("設備２９", "設備２９")
            tableMapping.ColumnMappings.Add("設備３０", "設備３０")
            tableMapping.ColumnMappings.Add("設備１チェック", "設備１チェック")
            tableMapping.ColumnMappings.Add("設備２チェック", "設備２チェック")
            tableMapping.ColumnMappings.Add("設備３チェック", "設備３チェック")
            tableMapping.ColumnMappings.Add("設備４チェック", "設備４チェック")
            tableMapping.ColumnMappings.Add("設備５チェック", "設備５チェック")
            tableMapping.ColumnMappings.Add("設備６チェック", "設備６チェック")
            tableMapping.ColumnMappings.Add("設備７チェック", "設備７チェック")
            tableMapping.ColumnMappings.Add("設備８チェック", "設備８チェック")
            tableMapping.ColumnMappings.Add("設備９チェック", "設備９チェック")
            tableMapping.ColumnMappings.Add("設備１０チェック", "設備１０チェック")
            tableMapping.ColumnMappings.Add("設備１１チェック", "設備１１チェック")
            tableMapping.ColumnMappings.Add("設備１２チェック", "設備１２チェック")
            tableMapping.ColumnMappings.Add("設備１３チェック", "設備１３チェック")
            tableMapping.ColumnMappings.Add("設備１４チェック", "設備１４チェック")
            tableMapping.ColumnMappings.Add("設備１５チェック", "設備１５チェック")
            tableMapping.ColumnMappings.Add("設備１６チェック", "設備１６チェック")
            tableMapping.ColumnMappings.Add("設備１７チェック", "設備１７チェック")
            tableMapping.ColumnMappings.Add("設備１８チェック", "設備１８チェック")
            tableMapping.ColumnMappings.Add("設備１９チェック", "設備１９チェック")
            tableMapping.ColumnMappings.Add("設備２０チェック", "設備２０チェック")
            tableMapping.ColumnMappings.Add("設備２１チェック", "設備２１チェック")
            tableMapping.ColumnMappings.Add("設備２２チェック", "設備２２チェック")
            tableMapping.ColumnMappings.Add("設備２３チェック", "設備２３チェック")
            tableMapping.ColumnMappings.Add("設備２４チェック", "設備２４チェック")
            tableMapping.ColumnMappings.Add("設備２５チェック", "設備２５チェック")
            tableMapping.ColumnMappings.Add("設備２６チェック", "設備２６チェック")
            tableMapping.ColumnMappings.Add("設備２７チェック", "設備２７チェック")
            tableMapping.ColumnMappings.Add("設備２８チェック", "設備２８チェック")
            tableMapping.ColumnMappings.Add("設備２９チェック", "設備２９チェック")
            tableMapping.ColumnMappings.Add("設備３０チェック", "設備３０チェック")
            tableMapping.ColumnMappings.Add("設備表示１", "設備表示１")
            tableMapping.ColumnMappings.Add("設備表示２", "設備表示２")
            tableMapping.ColumnMappings.Add("設備表示３", "設備表示３")
            tableMapping.ColumnMappings.Add("設備表示４", "設備表示４")
            tableMapping.ColumnMappings.Add("設備表示５", "設備表示５")
            tableMapping.ColumnMappings.Add("設備表示６", "設備表示６")
            tableMapping.ColumnMappings.Add("設備表示７", "設備表示７")
            tableMapping.ColumnMappings.Add("設備表示８", "設備表示８")
            tableMapping.ColumnMappings.Add("設備表示９", "設備表示９")
            tableMapping.ColumnMappings.Add("設備表示１０", "設備表示１０")
            tableMapping.ColumnMappings.Add("設備表示１１", "設備表示１１")
            tableMapping.ColumnMappings.Add("設備表示１２", "設備表示１２")
            tableMapping.ColumnMappings.Add("設備表示１３", "設備表示１３")
            tableMapping.ColumnMappings.Add("設備表示１４", "設備表示１４")
            tableMapping.ColumnMappings.Add("設備表示１５", "設備表示１５")
            tableMapping.ColumnMappings.Add("設備表示１６", "設備表示１６")
            tableMapping.ColumnMappings.Add("設備表示１７", "設備表示１７")
            tableMapping.ColumnMappings.Add("設備表示１８", "設備表示１８")
            tableMapping.ColumnMappings.Add("設備表示１９", "設備表示１９")
            tableMapping.ColumnMappings.Add("設備表示２０", "設備表示２０")
            tableMapping.ColumnMappings.Add("設備表示２１", "設備表示２１")
            tableMapping.ColumnMappings.Add("設備表示２２", "設備表示２２")
            tableMapping.ColumnMappings.Add("設備表示２３", "設備表示２３")
            tableMapping.ColumnMappings.Add("設備表示２４", "設備表示２４")
            tableMapping.ColumnMappings.Add("設備表示２５", "設備表示２５")
            tableMapping.ColumnMappings.Add("設備表示２６", "設備表示２６")
            tableMapping.ColumnMappings.Add("設備表示２７", "設備表示２７")
            tableMapping.ColumnMappings.Add("設備表示２８", "設備表示２８")
            tableMapping.ColumnMappings.Add("設備表示２９", "設備表示２９")
            tableMapping.ColumnMappings.Add("設備表示３０", "設備表示３０")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 物件コード, 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備"& _ 
                "１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備１６, 設備１７, 設備１８, 設備１９, 設備２"& _ 
                "０, 設備２１, 設備２２, 設備２３, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０, "& _ 
                "設備１チェック, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェッ"& _ 
                "ク, 設備７チェック, 設備８チェック, 設備９チェック, 設備１０チェック, 設備１１チェック, 設備"& _ 
                "１２チェック, 設備１３チェック, 設備１４チェック, 設備１５チェック, 設備１６チェック, 設備１７"& _ 
                "チェック, 設備１８チェック, 設備１９チェック, 設備２０チェック, 設備２１チェック, 設備２２チェッ"& _ 
                "ク, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック,"& _ 
                " 設備２８チェック, 設備２９チェック, 設備３０チェック, 設備表示１, 設備表示２, 設備表示３, 設"& _ 
                "備表示４, 設備表示５, 設備表示６, 設備表示７, 設備表示８, 設備表示９, 設備表示１０, 設備表示１"& _ 
                "１, 設備表示１２, 設備表示１３, 設備表示１４, 設備表示１５, 設備表示１６, 設備表示１７, 設備表"& _ 
                "示１８, 設備表示１９, 設備表示２０, 設備表示２１, 設備表示２２, 設備表示２３, 設備表示２４, 設"& _ 
                "備表示２５, 設備表示２６, 設備表示２７, 設備表示２８, 設備表示２９, 設備表示３０ FROM dbo.Q設備"& _ 
                "レポート"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q設備レポートDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q設備レポートDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.Q設備レポートDataTable = New __街の不動産屋さん_SQLDataSet.Q設備レポートDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q設備レポート2TableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q設備レポート2"
            tableMapping.ColumnMappings.Add("物件コード", "物件コード")
            tableMapping.ColumnMappings.Add("設備表示１", "設備表示１")
            tableMapping.ColumnMappings.Add("設備表示２", "設備表示２")
            tableMapping.ColumnMappings.Add("設備表示３", "設備表示３")
            tableMapping.ColumnMappings.Add("設備表示４", "設備表示４")
            tableMapping.ColumnMappings.Add("設備表示５", "設備表示５")
            tableMapping.ColumnMappings.Add("設備表示６", "設備表示６")
            tableMapping.ColumnMappings.Add("設備表示７", "設備表示７")
            tableMapping.ColumnMappings.Add("設備表示８", "設備表示８")
            tableMapping.ColumnMappings.Add("設備表示９", "設備表示９")
            tableMapping.ColumnMappings.Add("設備表示１０", "設備表示１０")
            tableMapping.ColumnMappings.Add("設備表示１１", "設備表示１１")
            tableMapping.ColumnMappings.Add("設備表示１２", "設備表示１２")
            tableMapping.ColumnMappings.Add("設備表示１３", "設備表示１３")
            tableMapping.ColumnMappings.Add("設備表示１４", "設備表示１４")
            tableMapping.ColumnMappings.Add("設備表示１５", "設備表示１５")
            tableMapping.ColumnMappings.Add("設備表示１６", "設備表示１６")
            tableMapping.ColumnMappings.Add("設備表示１７", "設備表示１７")
            tableMapping.ColumnMappings.Add("設備表示１８", "設備表示１８")
            tableMapping.ColumnMappings.Add("設備表示１９", "設備表示１９")
            tableMapping.ColumnMappings.Add("設備表示２０", "設備表示２０")
            tableMapping.ColumnMappings.Add("設備表示２１", "設備表示２１")
            tableMapping.ColumnMappings.Add("設備表示２２", "設備表示２２")
            tableMapping.ColumnMappings.Add("設備表示２３", "設備表示２３")
            tableMapping.ColumnMappings.Add("設備表示２４", "設備表示２４")
            tableMapping.ColumnMappings.Add("設備表示２５", "設備表示２５")
            tableMapping.ColumnMappings.Add("設備表示２６", "設備表示２６")
            tableMapping.ColumnMappings.Add("設備表示２７", "設備表示２７")
            tableMapping.ColumnMappings.Add("設備表示２８", "設備表示２８")
            tableMapping.ColumnMappings.Add("設備表示２９", "設備表示２９")
            tableMapping.ColumnMappings.Add("設備表示３０", "設備表示３０")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 物件コード, 設備表示１, 設備表示２, 設備表示３, 設備表示４, 設備表示５, 設備表示６, 設備表"& _ 
                "示７, 設備表示８, 設備表示９, 設備表示１０, 設備表示１１, 設備表示１２, 設備表示１３, 設備表示１"& _ 
                "４, 設備表示１５, 設備表示１６, 設備表示１７, 設備表示１８, 設備表示１９, 設備表示２０, 設備表示２"& _ 
                "１, 設備表示２２, 設備表示２３, 設備表示２４, 設備表示２５, 設備表示２６, 設備表示２７, 設備表示"& _ 
                "２８, 設備表示２９, 設備表示３０ FROM dbo.Q設備レポート2"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q設備レポート2DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.Q設備レポート2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.Q設備レポート2DataTable = New __街の不動産屋さん_SQLDataSet.Q設備レポート2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
