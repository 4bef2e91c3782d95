Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q担当者履歴DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q担当者履歴Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 部署名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部署名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 役職名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column役職名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 等級名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 明細コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column明細コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 部署コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column部署コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 役職コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column役職コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 等級コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column等級コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者電話番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者電話番号１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者電話番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者電話番号２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 県Column() As Global.System.Data.DataColumn
            Get
                Return Me.column県
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 知事大臣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column知事大臣
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 宅建主任者登録番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column宅建主任者登録番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 登録年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録年月日
            End Get
        End Property
        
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
        Public ReadOnly Property 年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年月日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q担当者履歴Row
            Get
                Return CType(Me.Rows(index),Q担当者履歴Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴RowChanging As Q担当者履歴RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴RowChanged As Q担当者履歴RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴RowDeleting As Q担当者履歴RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴RowDeleted As Q担当者履歴RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ担当者履歴Row(ByVal row As Q担当者履歴Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ担当者履歴Row( _
                    ByVal 担当者コード As String,  _
                    ByVal 担当者名 As String,  _
                    ByVal 担当者フリガナ As String,  _
                    ByVal 部署名 As String,  _
                    ByVal 役職名 As String,  _
                    ByVal 等級名 As String,  _
                    ByVal 明細コード As Integer,  _
                    ByVal 部署コード As String,  _
                    ByVal 役職コード As String,  _
                    ByVal 等級コード As String,  _
                    ByVal 摘要 As String,  _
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
                    ByVal 年月日 As Date) As Q担当者履歴Row
            Dim rowQ担当者履歴Row As Q担当者履歴Row = CType(Me.NewRow,Q担当者履歴Row)
            Dim columnValuesArray() As Object = New Object() {担当者コード, 担当者名, 担当者フリガナ, 部署名, 役職名, 等級名, 明細コード, 部署コード, 役職コード, 等級コード, 摘要, 担当者郵便番号, 担当者住所１, 担当者住所２, 担当者電話番号１, 担当者電話番号２, 県, 知事大臣, 宅建主任者登録番号, 登録年月日, 有効期限年月日, 担当者携帯電話番号, 担当者Mail, 担当者銀行コード, 担当者銀行支店コード, 担当者銀行支コード名代入用, 担当者銀行支店名代入用, 担当者口座種別, 担当者口座番号, 担当者口座名義, 担当者摘要, 年月日}
            rowQ担当者履歴Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ担当者履歴Row)
            Return rowQ担当者履歴Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q担当者履歴DataTable = CType(MyBase.Clone,Q担当者履歴DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q担当者履歴DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column担当者コード = MyBase.Columns("担当者コード")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column担当者フリガナ = MyBase.Columns("担当者フリガナ")
            Me.column部署名 = MyBase.Columns("部署名")
            Me.column役職名 = MyBase.Columns("役職名")
            Me.column等級名 = MyBase.Columns("等級名")
            Me.column明細コード = MyBase.Columns("明細コード")
            Me.column部署コード = MyBase.Columns("部署コード")
            Me.column役職コード = MyBase.Columns("役職コード")
            Me.column等級コード = MyBase.Columns("等級コード")
            Me.column摘要 = MyBase.Columns("摘要")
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
            Me.column年月日 = MyBase.Columns("年月日")
        End Sub
        
    End Class
    
End Class
