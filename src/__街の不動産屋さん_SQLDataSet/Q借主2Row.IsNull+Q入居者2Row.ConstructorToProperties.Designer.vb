Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q借主2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set借主ＦＡＸ番号Null()
            Me(Me.tableQ借主2.借主ＦＡＸ番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is借主ＭａｉｌNull() As Boolean
            Return Me.IsNull(Me.tableQ借主2.借主ＭａｉｌColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set借主ＭａｉｌNull()
            Me(Me.tableQ借主2.借主ＭａｉｌColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is法人個人の別Null() As Boolean
            Return Me.IsNull(Me.tableQ借主2.法人個人の別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set法人個人の別Null()
            Me(Me.tableQ借主2.法人個人の別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is借主摘要Null() As Boolean
            Return Me.IsNull(Me.tableQ借主2.借主摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set借主摘要Null()
            Me(Me.tableQ借主2.借主摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is車種Null() As Boolean
            Return Me.IsNull(Me.tableQ借主2.車種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set車種Null()
            Me(Me.tableQ借主2.車種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is車体色Null() As Boolean
            Return Me.IsNull(Me.tableQ借主2.車体色Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set車体色Null()
            Me(Me.tableQ借主2.車体色Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is車両ナンバーNull() As Boolean
            Return Me.IsNull(Me.tableQ借主2.車両ナンバーColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set車両ナンバーNull()
            Me(Me.tableQ借主2.車両ナンバーColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is画像パス１２Null() As Boolean
            Return Me.IsNull(Me.tableQ借主2.画像パス１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set画像パス１２Null()
            Me(Me.tableQ借主2.画像パス１２Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q入居者2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ入居者2 = CType(Me.Table,Q入居者2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者コード() As String
            Get
                Return CType(Me(Me.tableQ入居者2.入居者コードColumn),String)
            End Get
            Set
                Me(Me.tableQ入居者2.入居者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者敬称() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者敬称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者敬称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者敬称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第１桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第１桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第１桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第１桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第２桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第２桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第２桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第２桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第３桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第３桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第３桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第３桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第４桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第４桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第４桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第４桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第５桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第５桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第５桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第５桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第６桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第６桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第６桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第６桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者郵便番号第７桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者郵便番号第７桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者郵便番号第７桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者郵便番号第７桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者電話番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者電話番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者電話番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者電話番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第１桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第１桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第１桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第１桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第２桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第２桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第２桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第２桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第３桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第３桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第３桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第３桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第４桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第４桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第４桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第４桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第５桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第５桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第５桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第５桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第６桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第６桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第６桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第６桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者旧郵便番号第７桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者旧郵便番号第７桁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者旧郵便番号第７桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者旧郵便番号第７桁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者電話番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者電話番号２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者電話番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者電話番号２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者勤務先名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者勤務先名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者勤務先名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者勤務先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者勤務先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.入居者勤務先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者勤務先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.入居者勤務先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者勤務先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.EmployerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者勤務先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.EmployerAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者勤務先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ入居者2.EmployerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q入居者2' にある列 '入居者勤務先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ入居者2.EmployerAddress2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
