Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q入居者2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q入居者2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者勤務先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者勤務先名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者勤務先郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者勤務先郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者勤務先住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者勤務先住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者勤務先電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者勤務先電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q入居者2Row
            Get
                Return CType(Me.Rows(index),Q入居者2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ入居者2Row(ByVal row As Q入居者2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ入居者2Row( _
                    ByVal 入居者コード As String,  _
                    ByVal 入居者名 As String,  _
                    ByVal 入居者フリガナ As String,  _
                    ByVal 入居者敬称 As String,  _
                    ByVal 入居者郵便番号 As String,  _
                    ByVal 入居者住所２ As String,  _
                    ByVal 入居者郵便番号第１桁 As String,  _
                    ByVal 入居者郵便番号第２桁 As String,  _
                    ByVal 入居者郵便番号第３桁 As String,  _
                    ByVal 入居者郵便番号第４桁 As String,  _
                    ByVal 入居者郵便番号第５桁 As String,  _
                    ByVal 入居者郵便番号第６桁 As String,  _
                    ByVal 入居者郵便番号第７桁 As String,  _
                    ByVal 入居者電話番号１ As String,  _
                    ByVal 入居者旧郵便番号 As String,  _
                    ByVal 入居者旧住所１ As String,  _
                    ByVal 入居者旧住所２ As String,  _
                    ByVal 入居者旧郵便番号第１桁 As String,  _
                    ByVal 入居者旧郵便番号第２桁 As String,  _
                    ByVal 入居者旧郵便番号第３桁 As String,  _
                    ByVal 入居者旧郵便番号第４桁 As String,  _
                    ByVal 入居者旧郵便番号第５桁 As String,  _
                    ByVal 入居者旧郵便番号第６桁 As String,  _
                    ByVal 入居者旧郵便番号第７桁 As String,  _
                    ByVal 入居者住所１ As String,  _
                    ByVal 入居者電話番号２ As String,  _
                    ByVal 入居者勤務先名 As String,  _
                    ByVal 入居者勤務先郵便番号 As String,  _
                    ByVal 入居者勤務先住所１ As String,  _
                    ByVal 入居者勤務先住所２ As String,  _
                    ByVal 入居者勤務先電話番号 As String,  _
                    ByVal 入居者摘要 As String) As Q入居者2Row
            Dim rowQ入居者2Row As Q入居者2Row = CType(Me.NewRow,Q入居者2Row)
            Dim columnValuesArray() As Object = New Object() {入居者コード, 入居者名, 入居者フリガナ, 入居者敬称, 入居者郵便番号, 入居者住所２, 入居者郵便番号第１桁, 入居者郵便番号第２桁, 入居者郵便番号第３桁, 入居者郵便番号第４桁, 入居者郵便番号第５桁, 入居者郵便番号第６桁, 入居者郵便番号第７桁, 入居者電話番号１, 入居者旧郵便番号, 入居者旧住所１, 入居者旧住所２, 入居者旧郵便番号第１桁, 入居者旧郵便番号第２桁, 入居者旧郵便番号第３桁, 入居者旧郵便番号第４桁, 入居者旧郵便番号第５桁, 入居者旧郵便番号第６桁, 入居者旧郵便番号第７桁, 入居者住所１, 入居者電話番号２, 入居者勤務先名, 入居者勤務先郵便番号, 入居者勤務先住所１, 入居者勤務先住所２, 入居者勤務先電話番号, 入居者摘要}
            rowQ入居者2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ入居者2Row)
            Return rowQ入居者2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy入居者コード(ByVal 入居者コード As String) As Q入居者2Row
            Return CType(Me.Rows.Find(New Object() {入居者コード}),Q入居者2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q入居者2DataTable = CType(MyBase.Clone,Q入居者2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q入居者2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column入居者コード = MyBase.Columns("入居者コード")
            Me.column入居者名 = MyBase.Columns("入居者名")
            Me.column入居者フリガナ = MyBase.Columns("入居者フリガナ")
            Me.column入居者敬称 = MyBase.Columns("入居者敬称")
            Me.column入居者郵便番号 = MyBase.Columns("入居者郵便番号")
            Me.column入居者住所２ = MyBase.Columns("入居者住所２")
            Me.column入居者郵便番号第１桁 = MyBase.Columns("入居者郵便番号第１桁")
            Me.column入居者郵便番号第２桁 = MyBase.Columns("入居者郵便番号第２桁")
            Me.column入居者郵便番号第３桁 = MyBase.Columns("入居者郵便番号第３桁")
            Me.column入居者郵便番号第４桁 = MyBase.Columns("入居者郵便番号第４桁")
            Me.column入居者郵便番号第５桁 = MyBase.Columns("入居者郵便番号第５桁")
            Me.column入居者郵便番号第６桁 = MyBase.Columns("入居者郵便番号第６桁")
            Me.column入居者郵便番号第７桁 = MyBase.Columns("入居者郵便番号第７桁")
            Me.column入居者電話番号１ = MyBase.Columns("入居者電話番号１")
            Me.column入居者旧郵便番号 = MyBase.Columns("入居者旧郵便番号")
            Me.column入居者旧住所１ = MyBase.Columns("入居者旧住所１")
            Me.column入居者旧住所２ = MyBase.Columns("入居者旧住所２")
            Me.column入居者旧郵便番号第１桁 = MyBase.Columns("入居者旧郵便番号第１桁")
            Me.column入居者旧郵便番号第２桁 = MyBase.Columns("入居者旧郵便番号第２桁")
            Me.column入居者旧郵便番号第３桁 = MyBase.Columns("入居者旧郵便番号第３桁")
            Me.column入居者旧郵便番号第４桁 = MyBase.Columns("入居者旧郵便番号第４桁")
            Me.column入居者旧郵便番号第５桁 = MyBase.Columns("入居者旧郵便番号第５桁")
            Me.column入居者旧郵便番号第６桁 = MyBase.Columns("入居者旧郵便番号第６桁")
            Me.column入居者旧郵便番号第７桁 = MyBase.Columns("入居者旧郵便番号第７桁")
            Me.column入居者住所１ = MyBase.Columns("入居者住所１")
            Me.column入居者電話番号２ = MyBase.Columns("入居者電話番号２")
            Me.column入居者勤務先名 = MyBase.Columns("入居者勤務先名")
            Me.column入居者勤務先郵便番号 = MyBase.Columns("入居者勤務先郵便番号")
            Me.column入居者勤務先住所１ = MyBase.Columns("入居者勤務先住所１")
            Me.column入居者勤務先住所２ = MyBase.Columns("入居者勤務先住所２")
            Me.column入居者勤務先電話番号 = MyBase.Columns("入居者勤務先電話番号")
            Me.column入居者摘要 = MyBase.Columns("入居者摘要")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column入居者コード = New Global.System.Data.DataColumn("入居者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者コード)
            Me.column入居者名 = New Global.System.Data.DataColumn("入居者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者名)
            Me.column入居者フリガナ = New Global.System.Data.DataColumn("入居者フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者フリガナ)
            Me.column入居者敬称 = New Global.System.Data.DataColumn("入居者敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者敬称)
            Me.column入居者郵便番号 = New Global.System.Data.DataColumn("入居者郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号)
            Me.column入居者住所２ = New Global.System.Data.DataColumn("入居者住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者住所２)
            Me.column入居者郵便番号第１桁 = New Global.System.Data.DataColumn("入居者郵便番号第１桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第１桁)
            Me.column入居者郵便番号第２桁 = New Global.System.Data.DataColumn("入居者郵便番号第２桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第２桁)
            Me.column入居者郵便番号第３桁 = New Global.System.Data.DataColumn("入居者郵便番号第３桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第３桁)
            Me.column入居者郵便番号第４桁 = New Global.System.Data.DataColumn("入居者郵便番号第４桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第４桁)
            Me.column入居者郵便番号第５桁 = New Global.System.Data.DataColumn("入居者郵便番号第５桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第５桁)
            Me.column入居者郵便番号第６桁 = New Global.System.Data.DataColumn("入居者郵便番号第６桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第６桁)
            Me.column入居者郵便番号第７桁 = New Global.System.Data.DataColumn("入居者郵便番号第７桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号第７桁)
            Me.column入居者電話番号１ = New Global.System.Data.DataColumn("入居者電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者電話番号１)
            Me.column入居者旧郵便番号 = New Global.System.Data.DataColumn("入居者旧郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号)
            Me.column入居者旧住所１ = New Global.System.Data.DataColumn("入居者旧住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧住所１)
            Me.column入居者旧住所２ = New Global.System.Data.DataColumn("入居者旧住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧住所２)
            Me.column入居者旧郵便番号第１桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第１桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第１桁)
            Me.column入居者旧郵便番号第２桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第２桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第２桁)
            Me.column入居者旧郵便番号第３桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第３桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第３桁)
            Me.column入居者旧郵便番号第４桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第４桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第４桁)
            Me.column入居者旧郵便番号第５桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第５桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第５桁)
            Me.column入居者旧郵便番号第６桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第６桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第６桁)
            Me.column入居者旧郵便番号第７桁 = New Global.System.Data.DataColumn("入居者旧郵便番号第７桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号第７桁)
            Me.column入居者住所１ = New Global.System.Data.DataColumn("入居者住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者住所１)
            Me.column入居者電話番号２ = New Global.System.Data.DataColumn("入居者電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者電話番号２)
            Me.column入居者勤務先名 = New Global.System.Data.DataColumn("入居者勤務先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先名)
            Me.column入居者勤務先郵便番号 = New Global.System.Data.DataColumn("入居者勤務先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先郵便番号)
            Me.column入居者勤務先住所１ = New Global.System.Data.DataColumn("入居者勤務先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先住所１)
            Me.column入居者勤務先住所２ = New Global.System.Data.DataColumn("入居者勤務先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先住所２)
            Me.column入居者勤務先電話番号 = New Global.System.Data.DataColumn("入居者勤務先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先電話番号)
            Me.column入居者摘要 = New Global.System.Data.DataColumn("入居者摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者摘要)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column入居者コード}, true))
            Me.column入居者コード.AllowDBNull = false
            Me.column入居者コード.Unique = true
            Me.column入居者コード.MaxLength = 5
            Me.column入居者名.MaxLength = 50
            Me.column入居者フリガナ.MaxLength = 50
            Me.column入居者敬称.MaxLength = 50
            Me.column入居者郵便番号.MaxLength = 8
            Me.column入居者住所２.MaxLength = 50
            Me.column入居者郵便番号第１桁.ReadOnly = true
            Me.column入居者郵便番号第１桁.MaxLength = 1
            Me.column入居者郵便番号第２桁.ReadOnly = true
            Me.column入居者郵便番号第２桁.MaxLength = 2
            Me.column入居者郵便番号第３桁.ReadOnly = true
            Me.column入居者郵便番号第３桁.MaxLength = 3
            Me.column入居者郵便番号第４桁.ReadOnly = true
            Me.column入居者郵便番号第４桁.MaxLength = 5
            Me.column入居者郵便番号第５桁.ReadOnly = true
            Me.column入居者郵便番号第５桁.MaxLength = 6
            Me.column入居者郵便番号第６桁.ReadOnly = true
            Me.column入居者郵便番号第６桁.MaxLength = 7
            Me.column入居者郵便番号第７桁.ReadOnly = true
            Me.column入居者郵便番号第７桁.MaxLength = 8
            Me.column入居者電話番号１.MaxLength = 12
            Me.column入居者旧郵便番号.MaxLength = 255
            Me.column入居者旧住所１.MaxLength = 50
            Me.column入居者旧住所２.MaxLength = 50
            Me.column入居者旧郵便番号第１桁.ReadOnly = true
            Me.column入居者旧郵便番号第１桁.MaxLength = 1
            Me.column入居者旧郵便番号第２桁.ReadOnly = true
            Me.column入居者旧郵便番号第２桁.MaxLength = 2
            Me.column入居者旧郵便番号第３桁.ReadOnly = true
            Me.column入居者旧郵便番号第３桁.MaxLength = 3
            Me.column入居者旧郵便番号第４桁.ReadOnly = true
            Me.column入居者旧郵便番号第４桁.MaxLength = 5
            Me.column入居者旧郵便番号第５桁.ReadOnly = true
            Me.column入居者旧郵便番号第５桁.MaxLength = 6
            Me.column入居者旧郵便番号第６桁.ReadOnly = true
            Me.column入居者旧郵便番号第６桁.MaxLength = 7
            Me.column入居者旧郵便番号第７桁.ReadOnly = true
            Me.column入居者旧郵便番号第７桁.MaxLength = 8
            Me.column入居者住所１.MaxLength = 50
            Me.column入居者電話番号２.MaxLength = 13
            Me.column入居者勤務先名.MaxLength = 50
            Me.column入居者勤務先郵便番号.MaxLength = 50
            Me.column入居者勤務先住所１.MaxLength = 50
            Me.column入居者勤務先住所２.MaxLength = 50
            Me.column入居者勤務先電話番号.MaxLength = 12
            Me.column入居者摘要.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ入居者2Row() As Q入居者2Row
            Return CType(Me.NewRow,Q入居者2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q入居者2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q入居者2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q入居者2RowChangedEvent) Is Nothing) Then
                RaiseEvent Q入居者2RowChanged(Me, New Q入居者2RowChangeEvent(CType(e.Row,Q入居者2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q入居者2RowChangingEvent) Is Nothing) Then
                RaiseEvent Q入居者2RowChanging(Me, New Q入居者2RowChangeEvent(CType(e.Row,Q入居者2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q入居者2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q入居者2RowDeleted(Me, New Q入居者2RowChangeEvent(CType(e.Row,Q入居者2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q入居者2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q入居者2RowDeleting(Me, New Q入居者2RowChangeEvent(CType(e.Row,Q入居者2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
