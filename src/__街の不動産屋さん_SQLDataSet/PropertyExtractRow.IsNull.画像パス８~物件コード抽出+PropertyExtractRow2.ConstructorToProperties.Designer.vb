Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パス８Null()
            Me(Me.propertyExtractTable.画像パス８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is画像パス９Null() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.画像パス９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パス９Null()
            Me(Me.propertyExtractTable.画像パス９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is画像パス１０Null() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.画像パス１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パス１０Null()
            Me(Me.propertyExtractTable.画像パス１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is画像パス１１Null() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.画像パス１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パス１１Null()
            Me(Me.propertyExtractTable.画像パス１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is貸主コードNull() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.貸主コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set貸主コードNull()
            Me(Me.propertyExtractTable.貸主コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is持参先Null() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.持参先Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set持参先Null()
            Me(Me.propertyExtractTable.持参先Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is物件コード抽出Null() As Boolean
            Return Me.IsNull(Me.propertyExtractTable.物件コード抽出Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set物件コード抽出Null()
            Me(Me.propertyExtractTable.物件コード抽出Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PropertyExtractRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ物件２の２抽出 = CType(Me.Table,PropertyExtractTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 物件コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.物件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '物件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.物件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 物件名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.物件名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '物件名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.物件名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃料() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.賃料Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '賃料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.賃料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共益費の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.共益費の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '共益費の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.共益費の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.礼金の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '礼金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.礼金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.敷金の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '敷金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.敷金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.更新料の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '更新料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.更新料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.駐車場の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '駐車場の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.駐車場の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 火災保険の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.火災保険の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '火災保険の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.火災保険の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他項目() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.その他項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'その他項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.その他項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.その他の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'その他の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.その他の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を講ずるかどうか() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.保全措置を講ずるかどうかColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '保全措置を講ずるかどうか' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.保全措置を講ずるかどうかColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を行う機関() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.保全措置を行う機関Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '保全措置を行う機関' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.保全措置を行う機関Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭貸借のあっせんの有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.金銭貸借のあっせんの有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '金銭貸借のあっせんの有無' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.金銭貸借のあっせんの有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭の貸借が成立しないときの措置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.金銭の貸借が成立しないときの措置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '金銭の貸借が成立しないときの措置' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.金銭の貸借が成立しないときの措置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 当該建物の存する区域() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.当該建物の存する区域Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '当該建物の存する区域' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.当該建物の存する区域Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の記録の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の記録の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'アスベスト石綿使用調査の記録の有無' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の記録の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'アスベスト石綿使用調査の内容等' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.アスベスト石綿使用調査の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.耐震診断の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '耐震診断の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.耐震診断の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.耐震診断の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '耐震診断の内容等' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.耐震診断の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.用途制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '用途制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.用途制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.ペットの飼育Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'ペットの飼育' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.ペットの飼育Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.ピアノ楽器等の演奏Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'ピアノ楽器等の演奏' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.ピアノ楽器等の演奏Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.制限その他テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '制限その他テキスト' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.制限その他テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.制限その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '制限その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.制限その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.利用制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '利用制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.利用制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.用途制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 '用途制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.用途制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件２の２抽出.ペットの飼育２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２抽出' にある列 'ペットの飼育２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件２の２抽出.ペットの飼育２Column) = value
            End Set
        End Property
        
    End Class
    
End Class
