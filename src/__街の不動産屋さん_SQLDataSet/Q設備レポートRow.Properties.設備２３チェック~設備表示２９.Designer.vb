Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q設備レポートRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２３チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２４チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２５チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２６チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２６チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２７チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２８チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２９チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備２９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備２９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備２９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３０チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備３０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備３０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備３０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示１９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ設備レポート.設備表示２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q設備レポート' にある列 '設備表示２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ設備レポート.設備表示２９Column) = value
            End Set
        End Property
        
    End Class
    
End Class
