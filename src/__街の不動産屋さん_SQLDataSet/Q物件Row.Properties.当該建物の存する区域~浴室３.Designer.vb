Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 当該建物の存する区域() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.当該建物の存する区域Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '当該建物の存する区域' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.当該建物の存する区域Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の記録の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.アスベスト石綿使用調査の記録の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'アスベスト石綿使用調査の記録の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.アスベスト石綿使用調査の記録の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.アスベスト石綿使用調査の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'アスベスト石綿使用調査の内容等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.アスベスト石綿使用調査の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.耐震診断の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '耐震診断の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.耐震診断の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.耐震診断の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '耐震診断の内容等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.耐震診断の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.用途制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '用途制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.用途制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ペットの飼育Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ペットの飼育' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ペットの飼育Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ピアノ楽器等の演奏Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ピアノ楽器等の演奏' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ピアノ楽器等の演奏Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.制限その他テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '制限その他テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.制限その他テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.制限その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '制限その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.制限その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.利用制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '利用制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.利用制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.用途制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '用途制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.用途制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ペットの飼育２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ペットの飼育２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ペットの飼育２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ピアノ楽器等の演奏２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ピアノ楽器等の演奏２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ピアノ楽器等の演奏２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.制限その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '制限その他２テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.制限その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.制限その他２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '制限その他２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.制限その他２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.利用制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '利用制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.利用制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電気３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電気３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電気３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アンペア() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.アンペアColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'アンペア' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.アンペアColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気メーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電気メーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電気メーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電気メーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 動力() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.動力Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '動力' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.動力Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスメーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガスメーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガスメーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガスメーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.コンロ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'コンロ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.コンロ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガスチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガスチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガスチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電気チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電気チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電気チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.流しチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 調理台チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.調理台チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '調理台チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.調理台チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property オープンチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.オープンチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'オープンチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.オープンチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 食器棚チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.食器棚チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '食器棚チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.食器棚チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 換気扇チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.換気扇チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '換気扇チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.換気扇チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property レンジフードチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.レンジフードチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'レンジフードチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.レンジフードチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.トイレ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'トイレ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.トイレ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.トイレ３の２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'トイレ３の２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.トイレ３の２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.トイレ３の３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'トイレ３の３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.トイレ３の３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.トイレ３の４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'トイレ３の４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.トイレ３の４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.浴室３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '浴室３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.浴室３Column) = value
            End Set
        End Property
        
    End Class
    
End Class
