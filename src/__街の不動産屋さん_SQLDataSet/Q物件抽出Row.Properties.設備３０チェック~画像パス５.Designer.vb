Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３０チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.設備３０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '設備３０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.設備３０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.更新年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '更新年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.更新年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 契約内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.契約内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '契約内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.契約内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 特約事項() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.特約事項Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '特約事項' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.特約事項Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居時費用４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.入居時費用４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '入居時費用４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.入居時費用４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去時費用４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.退去時費用４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '退去時費用４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.退去時費用４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行支店名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払銀行支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払銀行支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払銀行支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座種別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払口座種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払口座種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.支払口座名義フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '支払口座名義フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.支払口座名義フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 通常の入金者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.通常の入金者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '通常の入金者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.通常の入金者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 火災保険の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.火災保険の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '火災保険の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.火災保険の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保険者() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.保険者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '保険者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.保険者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.画像パス１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '画像パス１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.画像パス１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.画像パス２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '画像パス２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.画像パス２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.画像パス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '画像パス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.画像パス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.画像パス４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '画像パス４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.画像パス４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件抽出.画像パス５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件抽出' にある列 '画像パス５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件抽出.画像パス５Column) = value
            End Set
        End Property
        
    End Class
    
End Class
