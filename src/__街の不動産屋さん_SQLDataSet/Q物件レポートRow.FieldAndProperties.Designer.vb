Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件レポートRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ物件レポート As Q物件レポートDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸与品() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.貸与品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '貸与品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.貸与品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備１チェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
