Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件台帳抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１５チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment15CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備１５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment15CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１６チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment16CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備１６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment16CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１７チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment17CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備１７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment17CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１８チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment18CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備１８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment18CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備１９チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment19CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備１９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment19CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２０チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment20CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment20CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２１チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment21CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２１チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment21CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２２チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment22CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２２チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment22CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２３チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment23CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２３チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment23CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２４チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment24CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２４チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment24CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２５チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment25CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２５チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment25CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２６チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment26CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２６チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment26CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２７チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment27CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２７チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment27CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２８チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment28CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２８チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment28CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備２９チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment29CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備２９チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment29CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備３０チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.Equipment30CheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備３０チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.Equipment30CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.入居者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '入居者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.入居者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.保証人コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '保証人コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.保証人コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 礼金の月数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.礼金の月数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '礼金の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.礼金の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 敷金の月数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.敷金の月数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '敷金の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.敷金の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新料の月数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.更新料の月数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '更新料の月数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.更新料の月数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 住居表示上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.住居表示上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '住居表示上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.住居表示上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 号室() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.号室Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '号室' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.号室Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.登記簿上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '登記簿上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.登記簿上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.登記簿上の所有者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '登記簿上の所有者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.登記簿上の所有者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主との関係() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.貸主との関係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '貸主との関係' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.貸主との関係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.登記簿上の所有者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '登記簿上の所有者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.登記簿上の所有者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 宅地建物取引業保証協会の名称及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.宅地建物取引業保証協会の名称及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '宅地建物取引業保証協会の名称及び所在地' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.宅地建物取引業保証協会の名称及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属地方本部の名前及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.所属地方本部の名前及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '所属地方本部の名前及び所在地' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.所属地方本部の名前及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '弁済業務保証金の供託所及び所在地' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.自Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '自' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.自Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.至Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '至' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.至Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.入居年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '入居年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.入居年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.更新年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '更新年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.更新年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.退去年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '退去年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.退去年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払日() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.支払日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.支払日Column) = value
            End Set
        End Property
        
    End Class
    
End Class
