Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.ガス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'ガス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.ガス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスメーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.ガスメーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'ガスメーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.ガスメーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.コンロ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'コンロ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.コンロ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.ガスチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'ガスチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.ガスチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.電気チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '電気チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.電気チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.流しチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 調理台チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.調理台チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '調理台チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.調理台チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property オープンチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.オープンチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'オープンチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.オープンチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 食器棚チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.食器棚チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '食器棚チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.食器棚チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 換気扇チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.換気扇チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '換気扇チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.換気扇チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property レンジフードチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.レンジフードチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'レンジフードチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.レンジフードチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.トイレ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'トイレ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.トイレ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.トイレ３の２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'トイレ３の２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.トイレ３の２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.トイレ３の３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'トイレ３の３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.トイレ３の３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.トイレ３の４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'トイレ３の４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.トイレ３の４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.浴室３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '浴室３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.浴室３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property シャワー() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.シャワーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'シャワー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.シャワーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.洗面所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '洗面所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.洗面所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面器チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.洗面器チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '洗面器チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.洗面器チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 鏡チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.鏡チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '鏡チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.鏡チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 給湯３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.給湯３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '給湯３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.給湯３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厨房チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.厨房チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '厨房チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.厨房チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.浴室チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '浴室チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.浴室チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.洗面チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '洗面チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.洗面チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗濯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.洗濯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '洗濯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.洗濯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.その他給湯テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'その他給湯テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.その他給湯テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.その他給湯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'その他給湯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.その他給湯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.電気チェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '電気チェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.電気チェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.ガスチェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'ガスチェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.ガスチェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.冷暖房３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '冷暖房３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.冷暖房３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 配管スリーブ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.配管スリーブColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '配管スリーブ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.配管スリーブColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エアコン() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.エアコンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'エアコン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.エアコンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property セントラルヒーティング() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.セントラルヒーティングColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 'セントラルヒーティング' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.セントラルヒーティングColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.照明３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '照明３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.照明３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.備付家具３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '備付家具３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.備付家具３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 下駄箱チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.下駄箱チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '下駄箱チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.下駄箱チェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
