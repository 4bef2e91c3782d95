Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment9() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment9Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment10() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment10Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment11() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment11Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１１チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment12() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment12Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１２チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１２チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment13() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment13Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment14() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment14Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment15() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment15Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment16() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment16Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１６チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment17() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment17Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment18() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment18Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment19() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment19Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備１９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備１９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備１９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment20() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment20Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment21() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment21Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２１チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment22() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment22Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２２チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２２チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment23() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment23Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment24() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment24Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment25() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment25Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment26() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Equipment26Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備２６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備２６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備２６チェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
