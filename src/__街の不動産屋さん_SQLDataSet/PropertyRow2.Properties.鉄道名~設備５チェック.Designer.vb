Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PropertyRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 鉄道名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.鉄道名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '鉄道名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.鉄道名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駅名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駅名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '駅名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駅名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property バス所要時間() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.バス所要時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 'バス所要時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.バス所要時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 徒歩所要時間() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.徒歩所要時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '徒歩所要時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.徒歩所要時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃料() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.賃料Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '賃料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.賃料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共益費の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.共益費の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '共益費の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.共益費の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共益費の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.共益費の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '共益費の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.共益費の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.礼金の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '礼金の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.礼金の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の月数() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.礼金の月数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '礼金の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.礼金の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.礼金の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '礼金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.礼金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.敷金の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '敷金の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.敷金の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の月数() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.敷金の月数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '敷金の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.敷金の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の金額() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.敷金の金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '敷金の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.敷金の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.更新料の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '更新料の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.更新料の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の月数() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.更新料の月数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '更新料の月数' の値は DBNull です。", e)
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
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '更新料の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.更新料の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.その他の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 'その他の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.その他の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他項目() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.その他項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 'その他項目' の値は DBNull です。", e)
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
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 'その他の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.その他の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駐車場の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '駐車場の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駐車場の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyTable.駐車場の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '駐車場の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.駐車場の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 業者管理の有無() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.業者管理の有無Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '業者管理の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.業者管理の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 即時入居() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.即時入居Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '即時入居' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.即時入居Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居可能年月日() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.入居可能年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '入居可能年月日' の値は DBNull です。", e)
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
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '入居可能年月日元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.入居可能年月日元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 法人個人() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.法人個人Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '法人個人' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.法人個人Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 摘要() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備１チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備２チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備２チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備４() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備４チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備５() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備５チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.設備５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１' にある列 '設備５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.設備５チェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
