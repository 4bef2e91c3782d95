Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備６チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１１チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１２チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１２チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１６チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck17() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck18() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck19() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備１９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備１９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備１９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２１チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２１チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２２チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２２チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２３チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２３チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２４チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２４チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck25() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２５チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２５チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck26() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２６チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２６チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck27() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２７チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２７チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck28() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２８チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２８チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck29() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備２９チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備２９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備２９チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentCheck30() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備３０チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備３０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備３０チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.更新年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '更新年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.更新年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.退去年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '退去年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.退去年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 契約内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.契約内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '契約内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.契約内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 特約事項() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.特約事項Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '特約事項' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.特約事項Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost3() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost4() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost1Amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用１金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost2Amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用２金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoveInCost3Amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.入居時費用３金額Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '入居時費用３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.入居時費用３金額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
