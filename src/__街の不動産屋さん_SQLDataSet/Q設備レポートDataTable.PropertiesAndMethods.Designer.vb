Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q設備レポートDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q設備レポートRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示２９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備表示３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備表示３０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q設備レポートRow
            Get
                Return CType(Me.Rows(index),Q設備レポートRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ設備レポートRow(ByVal row As Q設備レポートRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ設備レポートRow( _
                    ByVal 物件コード As String,  _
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
                    ByVal 設備３０チェック As Boolean,  _
                    ByVal 設備表示１ As String,  _
                    ByVal 設備表示２ As String,  _
                    ByVal 設備表示３ As String,  _
                    ByVal 設備表示４ As String,  _
                    ByVal 設備表示５ As String,  _
                    ByVal 設備表示６ As String,  _
                    ByVal 設備表示７ As String,  _
                    ByVal 設備表示８ As String,  _
                    ByVal 設備表示９ As String,  _
                    ByVal 設備表示１０ As String,  _
                    ByVal 設備表示１１ As String,  _
                    ByVal 設備表示１２ As String,  _
                    ByVal 設備表示１３ As String,  _
                    ByVal 設備表示１４ As String,  _
                    ByVal 設備表示１５ As String,  _
                    ByVal 設備表示１６ As String,  _
                    ByVal 設備表示１７ As String,  _
                    ByVal 設備表示１８ As String,  _
                    ByVal 設備表示１９ As String,  _
                    ByVal 設備表示２０ As String,  _
                    ByVal 設備表示２１ As String,  _
                    ByVal 設備表示２２ As String,  _
                    ByVal 設備表示２３ As String,  _
                    ByVal 設備表示２４ As String,  _
                    ByVal 設備表示２５ As String,  _
                    ByVal 設備表示２６ As String,  _
                    ByVal 設備表示２７ As String,  _
                    ByVal 設備表示２８ As String,  _
                    ByVal 設備表示２９ As String,  _
                    ByVal 設備表示３０ As String) As Q設備レポートRow
            Dim rowQ設備レポートRow As Q設備レポートRow = CType(Me.NewRow,Q設備レポートRow)
            Dim columnValuesArray() As Object = New Object() {物件コード, 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０, 設備１チェック, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェック, 設備７チェック, 設備８チェック, 設備９チェック, 設備１０チェック, 設備１１チェック, 設備１２チェック, 設備１３チェック, 設備１４チェック, 設備１５チェック, 設備１６チェック, 設備１７チェック, 設備１８チェック, 設備１９チェック, 設備２０チェック, 設備２１チェック, 設備２２チェック, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック, 設備２８チェック, 設備２９チェック, 設備３０チェック, 設備表示１, 設備表示２, 設備表示３, 設備表示４, 設備表示５, 設備表示６, 設備表示７, 設備表示８, 設備表示９, 設備表示１０, 設備表示１１, 設備表示１２, 設備表示１３, 設備表示１４, 設備表示１５, 設備表示１６, 設備表示１７, 設備表示１８, 設備表示１９, 設備表示２０, 設備表示２１, 設備表示２２, 設備表示２３, 設備表示２４, 設備表示２５, 設備表示２６, 設備表示２７, 設備表示２８, 設備表示２９, 設備表示３０}
            rowQ設備レポートRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ設備レポートRow)
            Return rowQ設備レポートRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy物件コード(ByVal 物件コード As String) As Q設備レポートRow
            Return CType(Me.Rows.Find(New Object() {物件コード}),Q設備レポートRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q設備レポートDataTable = CType(MyBase.Clone,Q設備レポートDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q設備レポートDataTable()
        End Function
        
    End Class
    
End Class
