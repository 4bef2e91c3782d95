Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.入居有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '入居有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.入居有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.電気備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '電気備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.電気備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.ガス備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'ガス備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.ガス備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.コンロ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'コンロ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.コンロ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.台所備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '台所備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.台所備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property トイレ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.トイレ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'トイレ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.トイレ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浴室備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.浴室備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '浴室備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.浴室備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面所備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.洗面所備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '洗面所備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.洗面所備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 給湯備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.給湯備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '給湯備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.給湯備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 冷暖房備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.冷暖房備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '冷暖房備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.冷暖房備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 照明備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.照明備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '照明備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.照明備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備付家具備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.備付家具備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '備付家具備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.備付家具備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property エレベータ備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.エレベータ備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'エレベータ備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.エレベータ備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話設置備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.電話設置備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '電話設置備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.電話設置備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共聴設備備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.共聴設備備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '共聴設備備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.共聴設備備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐車場備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐車場備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐車場備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐輪場備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐輪場備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐輪場備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐輪場備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is物件コードNull() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.物件コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set物件コードNull()
            Me(Me.tableQ物件２の２抽出.物件コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is物件名称Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.物件名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set物件名称Null()
            Me(Me.tableQ物件２の２抽出.物件名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is賃料Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.賃料Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set賃料Null()
            Me(Me.tableQ物件２の２抽出.賃料Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is共益費の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.共益費の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set共益費の金額Null()
            Me(Me.tableQ物件２の２抽出.共益費の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is礼金の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.礼金の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set礼金の金額Null()
            Me(Me.tableQ物件２の２抽出.礼金の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is敷金の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.敷金の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set敷金の金額Null()
            Me(Me.tableQ物件２の２抽出.敷金の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is更新料の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.更新料の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set更新料の金額Null()
            Me(Me.tableQ物件２の２抽出.更新料の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is駐車場の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.駐車場の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set駐車場の金額Null()
            Me(Me.tableQ物件２の２抽出.駐車場の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is火災保険の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.火災保険の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set火災保険の金額Null()
            Me(Me.tableQ物件２の２抽出.火災保険の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isその他項目Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.その他項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setその他項目Null()
            Me(Me.tableQ物件２の２抽出.その他項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isその他の金額Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.その他の金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setその他の金額Null()
            Me(Me.tableQ物件２の２抽出.その他の金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保全措置を講ずるかどうかNull() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.保全措置を講ずるかどうかColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保全措置を講ずるかどうかNull()
            Me(Me.tableQ物件２の２抽出.保全措置を講ずるかどうかColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保全措置を行う機関Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.保全措置を行う機関Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保全措置を行う機関Null()
            Me(Me.tableQ物件２の２抽出.保全措置を行う機関Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is内容Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set内容Null()
            Me(Me.tableQ物件２の２抽出.内容Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is金銭貸借のあっせんの有無Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.金銭貸借のあっせんの有無Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set金銭貸借のあっせんの有無Null()
            Me(Me.tableQ物件２の２抽出.金銭貸借のあっせんの有無Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is金銭の貸借が成立しないときの措置Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.金銭の貸借が成立しないときの措置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set金銭の貸借が成立しないときの措置Null()
            Me(Me.tableQ物件２の２抽出.金銭の貸借が成立しないときの措置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is当該建物の存する区域Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.当該建物の存する区域Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set当該建物の存する区域Null()
            Me(Me.tableQ物件２の２抽出.当該建物の存する区域Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isアスベスト石綿使用調査の記録の有無Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の記録の有無Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setアスベスト石綿使用調査の記録の有無Null()
            Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の記録の有無Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isアスベスト石綿使用調査の内容等Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の内容等Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setアスベスト石綿使用調査の内容等Null()
            Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の内容等Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is耐震診断の有無Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.耐震診断の有無Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set耐震診断の有無Null()
            Me(Me.tableQ物件２の２抽出.耐震診断の有無Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is耐震診断の内容等Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.耐震診断の内容等Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set耐震診断の内容等Null()
            Me(Me.tableQ物件２の２抽出.耐震診断の内容等Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is用途制限Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.用途制限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set用途制限Null()
            Me(Me.tableQ物件２の２抽出.用途制限Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isペットの飼育Null() As Boolean
            Return Me.IsNull(Me.tableQ物件２の２抽出.ペットの飼育Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setペットの飼育Null()
            Me(Me.tableQ物件２の２抽出.ペットの飼育Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
