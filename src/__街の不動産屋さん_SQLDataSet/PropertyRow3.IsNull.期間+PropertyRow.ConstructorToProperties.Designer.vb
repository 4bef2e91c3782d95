Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyRow3
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is期間Null() As Boolean
            Return Me.IsNull(Me.propertyTable.期間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set期間Null()
            Me(Me.propertyTable.期間Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PropertyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.propertyTable = CType(Me.Table,PropertyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 物件コード() As String
            Get
                Return CType(Me(Me.propertyTable.物件コードColumn),String)
            End Get
            Set
                Me(Me.propertyTable.物件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 種類() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 物件名称() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.物件名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '物件名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.物件名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃料() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.賃料Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '賃料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.賃料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共益費の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.共益費の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '共益費の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.共益費の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.礼金の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '礼金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.礼金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.敷金の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '敷金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.敷金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の月数() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.更新料の月数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '更新料の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.更新料の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.更新料の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '更新料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.更新料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 火災保険の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.火災保険の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '火災保険の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.火災保険の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駐車場の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '駐車場の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駐車場の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他項目() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.その他項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 'その他項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.その他項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.その他の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 'その他の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.その他の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居可能年月日() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.入居可能年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '入居可能年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.入居可能年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居可能年月日元号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.入居可能年月日元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '入居可能年月日元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.入居可能年月日元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主電話番号１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主電話番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主電話番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主電話番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所１および２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.貸主住所１および２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '貸主住所１および２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.貸主住所１および２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 借主名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.借主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '借主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.借主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 指定場所() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.指定場所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '指定場所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.指定場所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払日() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行支店名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払銀行支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払銀行支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払銀行支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座種別() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払口座種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払口座種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.支払口座名義フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '支払口座名義フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.支払口座名義フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場床状態() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駐車場床状態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '駐車場床状態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駐車場床状態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場屋根の有無() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駐車場屋根の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '駐車場屋根の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駐車場屋根の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車種() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.車種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '車種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.車種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車両ナンバー() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.車両ナンバーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '車両ナンバー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.車両ナンバーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 持参振込別() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.持参振込別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３' にある列 '持参振込別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.持参振込別Column) = value
            End Set
        End Property
        
    End Class
    
End Class
