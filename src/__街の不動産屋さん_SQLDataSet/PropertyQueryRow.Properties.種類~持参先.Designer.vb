Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyQueryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 種類() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 物件名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.物件名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '物件名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.物件名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃料() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.賃料Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '賃料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.賃料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共益費の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.共益費の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '共益費の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.共益費の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.礼金の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '礼金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.礼金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.敷金の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '敷金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.敷金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の月数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.更新料の月数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '更新料の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.更新料の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.更新料の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '更新料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.更新料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 火災保険の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.火災保険の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '火災保険の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.火災保険の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.その他の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'その他の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.その他の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居可能年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.入居可能年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '入居可能年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.入居可能年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居可能年月日元号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.入居可能年月日元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '入居可能年月日元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.入居可能年月日元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主電話番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主電話番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主電話番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主電話番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所１および２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主住所１および２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主住所１および２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主住所１および２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 借主名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.借主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '借主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.借主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 指定場所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.指定場所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '指定場所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.指定場所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行支店名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払銀行支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払銀行支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払銀行支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座種別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払口座種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払口座種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.支払口座名義フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '支払口座名義フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.支払口座名義フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場床状態() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場床状態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場床状態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場床状態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場屋根の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.駐車場屋根の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '駐車場屋根の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.駐車場屋根の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車種() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.車種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '車種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.車種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車両ナンバー() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.車両ナンバーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '車両ナンバー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.車両ナンバーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 持参振込別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.持参振込別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '持参振込別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.持参振込別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 持参先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.持参先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '持参先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.持参先Column) = value
            End Set
        End Property
        
    End Class
    
End Class
