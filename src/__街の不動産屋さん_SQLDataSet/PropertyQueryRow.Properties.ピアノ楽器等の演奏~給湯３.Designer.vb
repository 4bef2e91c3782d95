Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyQueryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ピアノ楽器等の演奏Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ピアノ楽器等の演奏' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ピアノ楽器等の演奏Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.制限その他テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '制限その他テキスト' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.制限その他テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.制限その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '制限その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.制限その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.利用制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '利用制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.利用制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.用途制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '用途制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.用途制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ペットの飼育２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ペットの飼育２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ペットの飼育２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ピアノ楽器等の演奏２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ピアノ楽器等の演奏２' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ピアノ楽器等の演奏２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.制限その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '制限その他２テキスト' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.制限その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.制限その他２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '制限その他２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.制限その他２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.利用制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '利用制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.利用制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電気３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電気３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電気３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アンペア() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.アンペアColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'アンペア' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.アンペアColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気メーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電気メーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電気メーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電気メーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 動力() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.動力Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '動力' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.動力Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ガス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ガス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ガス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスメーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ガスメーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ガスメーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ガスメーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.コンロ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'コンロ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.コンロ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ガスチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ガスチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ガスチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電気チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電気チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電気チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.流しチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 調理台チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.調理台チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '調理台チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.調理台チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property オープンチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.オープンチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'オープンチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.オープンチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 食器棚チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.食器棚チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '食器棚チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.食器棚チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 換気扇チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.換気扇チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '換気扇チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.換気扇チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property レンジフードチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.レンジフードチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'レンジフードチェック' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.レンジフードチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.トイレ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'トイレ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.トイレ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.トイレ３の２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'トイレ３の２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.トイレ３の２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.トイレ３の３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'トイレ３の３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.トイレ３の３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.トイレ３の４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'トイレ３の４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.トイレ３の４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.浴室３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '浴室３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.浴室３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property シャワー() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.シャワーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'シャワー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.シャワーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.洗面所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '洗面所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.洗面所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面器チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.洗面器チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '洗面器チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.洗面器チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 鏡チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.鏡チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '鏡チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.鏡チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 給湯３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.給湯３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '給湯３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.給湯３Column) = value
            End Set
        End Property
        
    End Class
    
End Class
