Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyQueryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厨房チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.厨房チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '厨房チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.厨房チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.浴室チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '浴室チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.浴室チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.洗面チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '洗面チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.洗面チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗濯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.洗濯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '洗濯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.洗濯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他給湯テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他給湯テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他給湯テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他給湯チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他給湯チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他給湯チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他給湯チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電気チェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電気チェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電気チェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ガスチェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ガスチェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ガスチェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.冷暖房３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '冷暖房３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.冷暖房３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 配管スリーブ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.配管スリーブColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '配管スリーブ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.配管スリーブColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エアコン() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.エアコンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'エアコン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.エアコンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property セントラルヒーティング() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.セントラルヒーティングColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'セントラルヒーティング' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.セントラルヒーティングColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.照明３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '照明３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.照明３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.備付家具３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '備付家具３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.備付家具３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 下駄箱チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.下駄箱チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '下駄箱チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.下駄箱チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property クローゼットチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.クローゼットチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'クローゼットチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.クローゼットチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷蔵庫チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.冷蔵庫チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '冷蔵庫チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.冷蔵庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他備付家具テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他備付家具テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他備付家具テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他備付家具チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他備付家具チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他備付家具チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エレベータ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.エレベータ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'エレベータ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.エレベータ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 人乗り() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.人乗りColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '人乗り' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.人乗りColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.基Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '基' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.基Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話設置３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電話設置３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電話設置３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電話設置３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共聴設備３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.共聴設備３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '共聴設備３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.共聴設備３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場月額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場月額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐輪場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐輪場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐輪場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐輪場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐輪場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐輪場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場月額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐輪場月額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐輪場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐輪場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他１テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.設備その他１テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '設備その他１テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.設備その他１テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他２テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.設備その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '設備その他２テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.設備その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他３テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.設備その他３テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '設備その他３テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.設備その他３テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.電気備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '電気備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.電気備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ガス備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ガス備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ガス備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.コンロ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'コンロ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.コンロ備考Column) = value
            End Set
        End Property
        
    End Class
    
End Class
