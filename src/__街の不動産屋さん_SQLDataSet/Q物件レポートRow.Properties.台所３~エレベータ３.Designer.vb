Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件レポートRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.流しチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 調理台チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.調理台チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '調理台チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.調理台チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property オープンチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.オープンチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'オープンチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.オープンチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 食器棚チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.食器棚チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '食器棚チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.食器棚チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 換気扇チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.換気扇チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '換気扇チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.換気扇チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property レンジフードチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.レンジフードチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'レンジフードチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.レンジフードチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.トイレ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'トイレ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.トイレ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.トイレ３の２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'トイレ３の２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.トイレ３の２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.トイレ３の４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'トイレ３の４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.トイレ３の４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ３の３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.トイレ３の３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'トイレ３の３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.トイレ３の３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.浴室３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '浴室３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.浴室３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property シャワー() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.シャワーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'シャワー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.シャワーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.洗面所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '洗面所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.洗面所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面器チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.洗面器チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '洗面器チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.洗面器チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 鏡チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.鏡チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '鏡チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.鏡チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 給湯３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.給湯３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '給湯３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.給湯３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厨房チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.厨房チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '厨房チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.厨房チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.浴室チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '浴室チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.浴室チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.洗面チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '洗面チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.洗面チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗濯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.洗濯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '洗濯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.洗濯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.その他給湯テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'その他給湯テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.その他給湯テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.その他給湯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'その他給湯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.その他給湯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電気チェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電気チェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電気チェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.ガスチェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'ガスチェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.ガスチェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.冷暖房３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '冷暖房３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.冷暖房３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 配管スリーブ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.配管スリーブColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '配管スリーブ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.配管スリーブColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エアコン() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.エアコンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'エアコン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.エアコンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property セントラルヒーティング() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.セントラルヒーティングColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'セントラルヒーティング' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.セントラルヒーティングColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.照明３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '照明３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.照明３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.備付家具３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '備付家具３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.備付家具３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 下駄箱チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.下駄箱チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '下駄箱チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.下駄箱チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property クローゼットチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.クローゼットチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'クローゼットチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.クローゼットチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷蔵庫チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.冷蔵庫チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '冷蔵庫チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.冷蔵庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.その他備付家具テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'その他備付家具テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.その他備付家具テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.その他備付家具チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'その他備付家具チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.その他備付家具チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エレベータ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.エレベータ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'エレベータ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.エレベータ３Column) = value
            End Set
        End Property
        
    End Class
    
End Class
