Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q保証人2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第１桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第１桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第２桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第２桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第３桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第３桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第４桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第４桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第５桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第５桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第６桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第６桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人郵便番号第７桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPostalCodeDigit7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人郵便番号第７桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPostalCodeDigit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人電話番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人電話番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人勤務先名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.保証人勤務先名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人勤務先名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.保証人勤務先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人勤務先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.保証人勤務先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人勤務先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.保証人勤務先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人勤務先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorEmployerAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人勤務先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorEmployerAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人勤務先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.GuarantorEmployerAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人勤務先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.GuarantorEmployerAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人勤務先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.保証人勤務先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人勤務先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.保証人勤務先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ保証人2.保証人摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q保証人2' にある列 '保証人摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ保証人2.保証人摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人名Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人名Null()
            Me(Me.tableQ保証人2.保証人名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人フリガナNull() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人フリガナNull()
            Me(Me.tableQ保証人2.保証人フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人敬称Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人敬称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人敬称Null()
            Me(Me.tableQ保証人2.保証人敬称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号Null()
            Me(Me.tableQ保証人2.保証人郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人住所１Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人住所１Null()
            Me(Me.tableQ保証人2.GuarantorAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人住所２Null()
            Me(Me.tableQ保証人2.GuarantorAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人電話番号１Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人電話番号１Null()
            Me(Me.tableQ保証人2.GuarantorPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第１桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第１桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第２桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第２桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第３桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第３桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第４桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第４桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第５桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第５桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第６桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第６桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人郵便番号第７桁Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPostalCodeDigit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人郵便番号第７桁Null()
            Me(Me.tableQ保証人2.GuarantorPostalCodeDigit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人電話番号２Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人電話番号２Null()
            Me(Me.tableQ保証人2.GuarantorPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人勤務先名Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人勤務先名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人勤務先名Null()
            Me(Me.tableQ保証人2.保証人勤務先名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人勤務先郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人勤務先郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人勤務先郵便番号Null()
            Me(Me.tableQ保証人2.保証人勤務先郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人勤務先住所１Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorEmployerAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人勤務先住所１Null()
            Me(Me.tableQ保証人2.GuarantorEmployerAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人勤務先住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.GuarantorEmployerAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人勤務先住所２Null()
            Me(Me.tableQ保証人2.GuarantorEmployerAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人勤務先電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人勤務先電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人勤務先電話番号Null()
            Me(Me.tableQ保証人2.保証人勤務先電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is保証人摘要Null() As Boolean
            Return Me.IsNull(Me.tableQ保証人2.保証人摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set保証人摘要Null()
            Me(Me.tableQ保証人2.保証人摘要Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q貸主2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ貸主2 = CType(Me.Table,Q貸主2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号第１桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ貸主2.LandlordPostalDigit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q貸主2' にある列 '貸主郵便番号第１桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ貸主2.LandlordPostalDigit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号第２桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ貸主2.LandlordPostalDigit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q貸主2' にある列 '貸主郵便番号第２桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ貸主2.LandlordPostalDigit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号第３桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ貸主2.LandlordPostalDigit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q貸主2' にある列 '貸主郵便番号第３桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ貸主2.LandlordPostalDigit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号第４桁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ貸主2.LandlordPostalDigit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q貸主2' にある列 '貸主郵便番号第４桁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ貸主2.LandlordPostalDigit4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
