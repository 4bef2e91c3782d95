Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T担当者DataTable
        Inherits Global.System.Data.TypedTableBase(Of T担当者Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 有効期限年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効期限年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者携帯電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者携帯電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者Mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者銀行支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者銀行支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者銀行支コード名代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者銀行支コード名代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者銀行支店名代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者銀行支店名代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入力日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ユーザーIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnユーザーID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property パスワードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnパスワード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理者権限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理者権限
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T担当者Row
            Get
                Return CType(Me.Rows(index),T担当者Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T担当者RowChanging As T担当者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T担当者RowChanged As T担当者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T担当者RowDeleting As T担当者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T担当者RowDeleted As T担当者RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT担当者Row(ByVal row As T担当者Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT担当者Row( _
                    ByVal parentT物件情報RowByT物件情報_T担当者 As T物件情報Row,  _
                    ByVal 担当者名 As String,  _
                    ByVal 担当者フリガナ As String,  _
                    ByVal 担当者郵便番号 As String,  _
                    ByVal 担当者住所１ As String,  _
                    ByVal 担当者住所２ As String,  _
                    ByVal 担当者電話番号１ As String,  _
                    ByVal 担当者電話番号２ As String,  _
                    ByVal 県 As String,  _
                    ByVal 知事大臣 As String,  _
                    ByVal 宅建主任者登録番号 As String,  _
                    ByVal 登録年月日 As Date,  _
                    ByVal 有効期限年月日 As Date,  _
                    ByVal 担当者携帯電話番号 As String,  _
                    ByVal 担当者Mail As String,  _
                    ByVal 担当者銀行コード As String,  _
                    ByVal 担当者銀行支店コード As String,  _
                    ByVal 担当者銀行支コード名代入用 As String,  _
                    ByVal 担当者銀行支店名代入用 As String,  _
                    ByVal 担当者口座種別 As String,  _
                    ByVal 担当者口座番号 As String,  _
                    ByVal 担当者口座名義 As String,  _
                    ByVal 担当者摘要 As String,  _
                    ByVal 入力日 As Date,  _
                    ByVal ユーザーID As String,  _
                    ByVal パスワード As String,  _
                    ByVal 管理者権限 As Boolean) As T担当者Row
            Dim row0 As T担当者Row = CType(Me.NewRow,T担当者Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 担当者名, 担当者フリガナ, 担当者郵便番号, 担当者住所１, 担当者住所２, 担当者電話番号１, 担当者電話番号２, 県, 知事大臣, 宅建主任者登録番号, 登録年月日, 有効期限年月日, 担当者携帯電話番号, 担当者Mail, 担当者銀行コード, 担当者銀行支店コード, 担当者銀行支コード名代入用, 担当者銀行支店名代入用, 担当者口座種別, 担当者口座番号, 担当者口座名義, 担当者摘要, 入力日, ユーザーID, パスワード, 管理者権限}
            If (Not (parentT物件情報RowByT物件情報_T担当者) Is Nothing) Then
                columnValuesArray(0) = parentT物件情報RowByT物件情報_T担当者(9)
            End If
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy担当者コード(ByVal 担当者コード As String) As T担当者Row
            Return CType(Me.Rows.Find(New Object() {担当者コード}),T担当者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T担当者DataTable = CType(MyBase.Clone,T担当者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T担当者DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column担当者コード = MyBase.Columns("担当者コード")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column担当者フリガナ = MyBase.Columns("担当者フリガナ")
            Me.column担当者郵便番号 = MyBase.Columns("担当者郵便番号")
            Me.column担当者住所１ = MyBase.Columns("担当者住所１")
            Me.column担当者住所２ = MyBase.Columns("担当者住所２")
            Me.column担当者電話番号１ = MyBase.Columns("担当者電話番号１")
            Me.column担当者電話番号２ = MyBase.Columns("担当者電話番号２")
            Me.column県 = MyBase.Columns("県")
            Me.column知事大臣 = MyBase.Columns("知事大臣")
            Me.column宅建主任者登録番号 = MyBase.Columns("宅建主任者登録番号")
            Me.column登録年月日 = MyBase.Columns("登録年月日")
            Me.column有効期限年月日 = MyBase.Columns("有効期限年月日")
            Me.column担当者携帯電話番号 = MyBase.Columns("担当者携帯電話番号")
            Me.column担当者Mail = MyBase.Columns("担当者Mail")
            Me.column担当者銀行コード = MyBase.Columns("担当者銀行コード")
            Me.column担当者銀行支店コード = MyBase.Columns("担当者銀行支店コード")
            Me.column担当者銀行支コード名代入用 = MyBase.Columns("担当者銀行支コード名代入用")
            Me.column担当者銀行支店名代入用 = MyBase.Columns("担当者銀行支店名代入用")
            Me.column担当者口座種別 = MyBase.Columns("担当者口座種別")
            Me.column担当者口座番号 = MyBase.Columns("担当者口座番号")
            Me.column担当者口座名義 = MyBase.Columns("担当者口座名義")
            Me.column担当者摘要 = MyBase.Columns("担当者摘要")
            Me.column入力日 = MyBase.Columns("入力日")
            Me.columnユーザーID = MyBase.Columns("ユーザーID")
            Me.columnパスワード = MyBase.Columns("パスワード")
            Me.column管理者権限 = MyBase.Columns("管理者権限")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column担当者コード = New Global.System.Data.DataColumn("担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者コード)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column担当者フリガナ = New Global.System.Data.DataColumn("担当者フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者フリガナ)
            Me.column担当者郵便番号 = New Global.System.Data.DataColumn("担当者郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者郵便番号)
            Me.column担当者住所１ = New Global.System.Data.DataColumn("担当者住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者住所１)
            Me.column担当者住所２ = New Global.System.Data.DataColumn("担当者住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者住所２)
            Me.column担当者電話番号１ = New Global.System.Data.DataColumn("担当者電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者電話番号１)
            Me.column担当者電話番号２ = New Global.System.Data.DataColumn("担当者電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者電話番号２)
            Me.column県 = New Global.System.Data.DataColumn("県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県)
            Me.column知事大臣 = New Global.System.Data.DataColumn("知事大臣", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知事大臣)
            Me.column宅建主任者登録番号 = New Global.System.Data.DataColumn("宅建主任者登録番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宅建主任者登録番号)
            Me.column登録年月日 = New Global.System.Data.DataColumn("登録年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録年月日)
            Me.column有効期限年月日 = New Global.System.Data.DataColumn("有効期限年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効期限年月日)
            Me.column担当者携帯電話番号 = New Global.System.Data.DataColumn("担当者携帯電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者携帯電話番号)
            Me.column担当者Mail = New Global.System.Data.DataColumn("担当者Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者Mail)
            Me.column担当者銀行コード = New Global.System.Data.DataColumn("担当者銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者銀行コード)
            Me.column担当者銀行支店コード = New Global.System.Data.DataColumn("担当者銀行支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者銀行支店コード)
            Me.column担当者銀行支コード名代入用 = New Global.System.Data.DataColumn("担当者銀行支コード名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者銀行支コード名代入用)
            Me.column担当者銀行支店名代入用 = New Global.System.Data.DataColumn("担当者銀行支店名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者銀行支店名代入用)
            Me.column担当者口座種別 = New Global.System.Data.DataColumn("担当者口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者口座種別)
            Me.column担当者口座番号 = New Global.System.Data.DataColumn("担当者口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者口座番号)
            Me.column担当者口座名義 = New Global.System.Data.DataColumn("担当者口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者口座名義)
            Me.column担当者摘要 = New Global.System.Data.DataColumn("担当者摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者摘要)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.columnユーザーID = New Global.System.Data.DataColumn("ユーザーID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnユーザーID)
            Me.columnパスワード = New Global.System.Data.DataColumn("パスワード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnパスワード)
            Me.column管理者権限 = New Global.System.Data.DataColumn("管理者権限", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理者権限)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column担当者コード}, true))
            Me.column担当者コード.AllowDBNull = false
            Me.column担当者コード.Unique = true
            Me.column担当者コード.MaxLength = 4
            Me.column担当者名.MaxLength = 50
            Me.column担当者フリガナ.MaxLength = 50
            Me.column担当者郵便番号.MaxLength = 10
            Me.column担当者住所１.MaxLength = 50
            Me.column担当者住所２.MaxLength = 50
            Me.column担当者電話番号１.MaxLength = 12
            Me.column担当者電話番号２.MaxLength = 13
            Me.column県.MaxLength = 255
            Me.column知事大臣.MaxLength = 10
            Me.column宅建主任者登録番号.MaxLength = 255
            Me.column担当者携帯電話番号.MaxLength = 13
            Me.column担当者Mail.MaxLength = 50
            Me.column担当者銀行コード.MaxLength = 4
            Me.column担当者銀行支店コード.MaxLength = 3
            Me.column担当者銀行支コード名代入用.MaxLength = 7
            Me.column担当者銀行支店名代入用.MaxLength = 50
            Me.column担当者口座種別.MaxLength = 50
            Me.column担当者口座番号.MaxLength = 7
            Me.column担当者口座名義.MaxLength = 50
            Me.column担当者摘要.MaxLength = 1073741823
            Me.columnユーザーID.MaxLength = 6
            Me.columnパスワード.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT担当者Row() As T担当者Row
            Return CType(Me.NewRow,T担当者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T担当者Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T担当者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T担当者RowChanged(Me, New T担当者RowChangeEvent(CType(e.Row,T担当者Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T担当者RowChanging(Me, New T担当者RowChangeEvent(CType(e.Row,T担当者Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T担当者RowDeleted(Me, New T担当者RowChangeEvent(CType(e.Row,T担当者Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T担当者RowDeleting(Me, New T担当者RowChangeEvent(CType(e.Row,T担当者Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT担当者Row(ByVal row As T担当者Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
