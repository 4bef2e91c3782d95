Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件レポートRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 人乗り() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.人乗りColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '人乗り' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.人乗りColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.基Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '基' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.基Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話設置３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電話設置３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電話設置３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電話設置３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共聴設備３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.共聴設備３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '共聴設備３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.共聴設備３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐車場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐車場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐車場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐車場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐車場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐車場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場月額() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐車場月額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐車場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐車場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐輪場３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐輪場３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐輪場３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場利用() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐輪場利用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐輪場利用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐輪場利用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場月額() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐輪場月額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐輪場月額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐輪場月額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他３テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他３テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他３テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他３テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他４テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他４テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他４テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他４テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他５テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他５テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他５テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他５テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電気備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電気備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電気備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.ガス備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'ガス備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.ガス備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.コンロ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'コンロ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.コンロ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.台所備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '台所備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.台所備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.トイレ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'トイレ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.トイレ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.浴室備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '浴室備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.浴室備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面所備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.洗面所備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '洗面所備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.洗面所備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 給湯備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.給湯備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '給湯備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.給湯備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.冷暖房備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '冷暖房備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.冷暖房備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.照明備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '照明備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.照明備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.備付家具備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '備付家具備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.備付家具備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エレベータ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.エレベータ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'エレベータ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.エレベータ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話設置備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電話設置備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電話設置備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電話設置備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共聴設備備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.共聴設備備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '共聴設備備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.共聴設備備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐車場備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐車場備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐車場備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.駐輪場備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '駐輪場備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.駐輪場備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他３備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他３備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他３備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他３備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他４備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他４備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他４備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他４備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備その他５備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.設備その他５備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '設備その他５備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.設備その他５備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.添付資料５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '添付資料５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.添付資料５Column) = value
            End Set
        End Property
        
    End Class
    
End Class
