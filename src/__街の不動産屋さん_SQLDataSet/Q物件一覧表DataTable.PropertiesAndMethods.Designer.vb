Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件一覧表DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件一覧表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１８チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１８チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１９チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１９チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２０チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２０チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２１チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２１チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２２チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２２チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２３チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２３チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２４チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２４チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２５チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２５チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２６チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２６チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２７チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２７チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２８チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２８チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２９チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２９チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備３０チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備３０チェック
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q物件一覧表Row
            Get
                Return CType(Me.Rows(index),Q物件一覧表Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件一覧表Row(ByVal row As Q物件一覧表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件一覧表Row( _
                    ByVal 物件コード As String,  _
                    ByVal 物件名称 As String,  _
                    ByVal 指定場所 As String,  _
                    ByVal 種類 As String,  _
                    ByVal 賃料 As Integer,  _
                    ByVal 担当者名 As String,  _
                    ByVal 市区町村名 As String,  _
                    ByVal 丁目 As String,  _
                    ByVal 番地 As String,  _
                    ByVal 間取り名 As String,  _
                    ByVal 構造名 As String,  _
                    ByVal 鉄道名 As String,  _
                    ByVal 占有面積 As Double,  _
                    ByVal 未定既定 As Boolean,  _
                    ByVal 入居有無 As String,  _
                    ByVal 駅名 As String,  _
                    ByVal 設備１ As String,  _
                    ByVal 設備２ As String,  _
                    ByVal 設備３ As String,  _
                    ByVal 設備４ As String,  _
                    ByVal 設備５ As String,  _
                    ByVal 設備６ As String,  _
                    ByVal 設備７ As String,  _
                    ByVal 設備８ As String,  _
                    ByVal 設備９ As String,  _
                    ByVal 設備１０ As String,  _
                    ByVal 設備１１ As String,  _
                    ByVal 設備１２ As String,  _
                    ByVal 設備１３ As String,  _
                    ByVal 設備１４ As String,  _
                    ByVal 設備１５ As String,  _
                    ByVal 設備１６ As String,  _
                    ByVal 設備１７ As String,  _
                    ByVal 設備１８ As String,  _
                    ByVal 設備１９ As String,  _
                    ByVal 設備２０ As String,  _
                    ByVal 設備２１ As String,  _
                    ByVal 設備２２ As String,  _
                    ByVal 設備２３ As String,  _
                    ByVal 設備２４ As String,  _
                    ByVal 設備２５ As String,  _
                    ByVal 設備２６ As String,  _
                    ByVal 設備２７ As String,  _
                    ByVal 設備２８ As String,  _
                    ByVal 設備２９ As String,  _
                    ByVal 設備３０ As String,  _
                    ByVal 設備１チェック As Boolean,  _
                    ByVal 設備２チェック As Boolean,  _
                    ByVal 設備３チェック As Boolean,  _
                    ByVal 設備４チェック As Boolean,  _
                    ByVal 設備５チェック As Boolean,  _
                    ByVal 設備６チェック As Boolean,  _
                    ByVal 設備７チェック As Boolean,  _
                    ByVal 設備８チェック As Boolean,  _
                    ByVal 設備９チェック As Boolean,  _
                    ByVal 設備１０チェック As Boolean,  _
                    ByVal 設備１１チェック As Boolean,  _
                    ByVal 設備１２チェック As Boolean,  _
                    ByVal 設備１３チェック As Boolean,  _
                    ByVal 設備１４チェック As Boolean,  _
                    ByVal 設備１５チェック As Boolean,  _
                    ByVal 設備１６チェック As Boolean,  _
                    ByVal 設備１７チェック As Boolean,  _
                    ByVal 設備１８チェック As Boolean,  _
                    ByVal 設備１９チェック As Boolean,  _
                    ByVal 設備２０チェック As Boolean,  _
                    ByVal 設備２１チェック As Boolean,  _
                    ByVal 設備２２チェック As Boolean,  _
                    ByVal 設備２３チェック As Boolean,  _
                    ByVal 設備２４チェック As Boolean,  _
                    ByVal 設備２５チェック As Boolean,  _
                    ByVal 設備２６チェック As Boolean,  _
                    ByVal 設備２７チェック As Boolean,  _
                    ByVal 設備２８チェック As Boolean,  _
                    ByVal 設備２９チェック As Boolean,  _
                    ByVal 設備３０チェック As Boolean) As Q物件一覧表Row
            Dim rowQ物件一覧表Row As Q物件一覧表Row = CType(Me.NewRow,Q物件一覧表Row)
            Dim columnValuesArray() As Object = New Object() {物件コード, 物件名称, 指定場所, 種類, 賃料, 担当者名, 市区町村名, 丁目, 番地, 間取り名, 構造名, 鉄道名, 占有面積, 未定既定, 入居有無, 駅名, 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２４, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０, 設備１チェック, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェック, 設備７チェック, 設備８チェック, 設備９チェック, 設備１０チェック, 設備１１チェック, 設備１２チェック, 設備１３チェック, 設備１４チェック, 設備１５チェック, 設備１６チェック, 設備１７チェック, 設備１８チェック, 設備１９チェック, 設備２０チェック, 設備２１チェック, 設備２２チェック, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック, 設備２８チェック, 設備２９チェック, 設備３０チェック}
            rowQ物件一覧表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ物件一覧表Row)
            Return rowQ物件一覧表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy物件コード(ByVal 物件コード As String) As Q物件一覧表Row
            Return CType(Me.Rows.Find(New Object() {物件コード}),Q物件一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q物件一覧表DataTable = CType(MyBase.Clone,Q物件一覧表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q物件一覧表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column指定場所 = MyBase.Columns("指定場所")
            Me.column種類 = MyBase.Columns("種類")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column市区町村名 = MyBase.Columns("市区町村名")
            Me.column丁目 = MyBase.Columns("丁目")
            Me.column番地 = MyBase.Columns("番地")
            Me.column間取り名 = MyBase.Columns("間取り名")
            Me.column構造名 = MyBase.Columns("構造名")
            Me.column鉄道名 = MyBase.Columns("鉄道名")
            Me.column占有面積 = MyBase.Columns("占有面積")
            Me.column未定既定 = MyBase.Columns("未定既定")
            Me.column入居有無 = MyBase.Columns("入居有無")
            Me.column駅名 = MyBase.Columns("駅名")
            Me.column設備１ = MyBase.Columns("設備１")
            Me.column設備２ = MyBase.Columns("設備２")
            Me.column設備３ = MyBase.Columns("設備３")
            Me.column設備４ = MyBase.Columns("設備４")
            Me.column設備５ = MyBase.Columns("設備５")
            Me.column設備６ = MyBase.Columns("設備６")
            Me.column設備７ = MyBase.Columns("設備７")
            Me.column設備８ = MyBase.Columns("設備８")
            Me.column設備９ = MyBase.Columns("設備９")
            Me.column設備１０ = MyBase.Columns("設備１０")
            Me.column設備１１ = MyBase.Columns("設備１１")
            Me.column設備１２ = MyBase.Columns("設備１２")
            Me.column設備１３ = MyBase.Columns("設備１３")
            Me.column設備１４ = MyBase.Columns("設備１４")
            Me.column設備１５ = MyBase.Columns("設備１５")
            Me.column設備１６ = MyBase.Columns("設備１６")
            Me.column設備１７ = MyBase.Columns("設備１７")
            Me.column設備１８ = MyBase.Columns("設備１８")
            Me.column設備１９ = MyBase.Columns("設備１９")
            Me.column設備２０ = MyBase.Columns("設備２０")
            Me.column設備２１ = MyBase.Columns("設備２１")
            Me.column設備２２ = MyBase.Columns("設備２２")
            Me.column設備２３ = MyBase.Columns("設備２３")
            Me.column設備２４ = MyBase.Columns("設備２４")
            Me.column設備２５ = MyBase.Columns("設備２５")
            Me.column設備２６ = MyBase.Columns("設備２６")
            Me.column設備２７ = MyBase.Columns("設備２７")
            Me.column設備２８ = MyBase.Columns("設備２８")
            Me.column設備２９ = MyBase.Columns("設備２９")
            Me.column設備３０ = MyBase.Columns("設備３０")
            Me.column設備１チェック = MyBase.Columns("設備１チェック")
            Me.column設備２チェック = MyBase.Columns("設備２チェック")
            Me.column設備３チェック = MyBase.Columns("設備３チェック")
            Me.column設備４チェック = MyBase.Columns("設備４チェック")
            Me.column設備５チェック = MyBase.Columns("設備５チェック")
            Me.column設備６チェック = MyBase.Columns("設備６チェック")
            Me.column設備７チェック = MyBase.Columns("設備７チェック")
            Me.column設備８チェック = MyBase.Columns("設備８チェック")
            Me.column設備９チェック = MyBase.Columns("設備９チェック")
            Me.column設備１０チェック = MyBase.Columns("設備１０チェック")
            Me.column設備１１チェック = MyBase.Columns("設備１１チェック")
            Me.column設備１２チェック = MyBase.Columns("設備１２チェック")
            Me.column設備１３チェック = MyBase.Columns("設備１３チェック")
            Me.column設備１４チェック = MyBase.Columns("設備１４チェック")
            Me.column設備１５チェック = MyBase.Columns("設備１５チェック")
            Me.column設備１６チェック = MyBase.Columns("設備１６チェック")
            Me.column設備１７チェック = MyBase.Columns("設備１７チェック")
            Me.column設備１８チェック = MyBase.Columns("設備１８チェック")
            Me.column設備１９チェック = MyBase.Columns("設備１９チェック")
            Me.column設備２０チェック = MyBase.Columns("設備２０チェック")
            Me.column設備２１チェック = MyBase.Columns("設備２１チェック")
            Me.column設備２２チェック = MyBase.Columns("設備２２チェック")
            Me.column設備２３チェック = MyBase.Columns("設備２３チェック")
            Me.column設備２４チェック = MyBase.Columns("設備２４チェック")
            Me.column設備２５チェック = MyBase.Columns("設備２５チェック")
            Me.column設備２６チェック = MyBase.Columns("設備２６チェック")
            Me.column設備２７チェック = MyBase.Columns("設備２７チェック")
            Me.column設備２８チェック = MyBase.Columns("設備２８チェック")
            Me.column設備２９チェック = MyBase.Columns("設備２９チェック")
            Me.column設備３０チェック = MyBase.Columns("設備３０チェック")
        End Sub
        
    End Class
    
End Class
