Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow2
        Inherits Global.System.Data.DataRow
        
        Private tableQ物件２の２抽出 As PropertyExtractTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.電気チェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '電気チェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.電気チェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック２() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.ガスチェック２Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'ガスチェック２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.ガスチェック２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.冷暖房３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '冷暖房３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.冷暖房３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 配管スリーブ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.配管スリーブColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '配管スリーブ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.配管スリーブColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エアコン() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.エアコンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'エアコン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.エアコンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property セントラルヒーティング() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.セントラルヒーティングColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'セントラルヒーティング' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.セントラルヒーティングColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.照明３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '照明３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.照明３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.備付家具３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '備付家具３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.備付家具３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 下駄箱チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.下駄箱チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '下駄箱チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.下駄箱チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property クローゼットチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.クローゼットチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'クローゼットチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.クローゼットチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.その他備付家具テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'その他備付家具テキスト' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.その他備付家具テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他備付家具チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.その他備付家具チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'その他備付家具チェック' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.その他備付家具チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷蔵庫チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.冷蔵庫チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '冷蔵庫チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.冷蔵庫チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エレベータ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.エレベータ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'エレベータ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.エレベータ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 人乗り() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.人乗りColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '人乗り' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.人乗りColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.基Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '基' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.基Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話設置３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.電話設置３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '電話設置３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.電話設置３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共聴設備３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.共聴設備３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '共聴設備３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.共聴設備３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐車場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐車場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐車場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐車場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐車場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐車場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場月額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐車場月額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐車場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐車場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐輪場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐輪場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐輪場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐輪場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐輪場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐輪場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場月額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐輪場月額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐輪場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐輪場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他１テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他１テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他１テキスト' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他１テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他２テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他２テキスト' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他３テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他３テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他３テキスト' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他３テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 担当者知事大臣() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.担当者知事大臣Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '担当者知事大臣' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.担当者知事大臣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他１備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他１備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他１備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他１備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他２備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他２備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他２備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他２備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他３備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.設備その他３備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '設備その他３備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.設備その他３備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 契約内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.契約内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '契約内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.契約内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自元号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.自元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '自元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.自元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至元号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.至元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '至元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.至元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.期間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 種類() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.種類Column) = value
            End Set
        End Property
        
    End Class
    
End Class
