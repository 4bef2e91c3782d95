Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者代表者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者代表者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者代表者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者代表者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者宅建主任Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者宅建主任' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者宅建主任Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任県省庁() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者宅建主任県省庁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者宅建主任県省庁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者宅建主任県省庁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任知事大臣() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者宅建主任知事大臣Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者宅建主任知事大臣' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者宅建主任知事大臣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅地建物取引業保証協会の名称及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者宅地建物取引業保証協会の名称及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者宅地建物取引業保証協会の名称及び所在地' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者宅地建物取引業保証協会の名称及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者宅建主任登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者宅建主任登録番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者宅建主任登録番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者所属地方本部の名前及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者所属地方本部の名前及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者所属地方本部の名前及び所在地' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者所属地方本部の名前及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.共同仲介者弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '共同仲介者弁済業務保証金の供託所及び所在地' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.共同仲介者弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.txtImageNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'txtImageNote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.txtImageNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場床状態() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.駐車場床状態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '駐車場床状態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.駐車場床状態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 駐車場屋根の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.駐車場屋根の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '駐車場屋根の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.駐車場屋根の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車種() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.車種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '車種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.車種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 車両ナンバー() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.車両ナンバーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '車両ナンバー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.車両ナンバーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 指定場所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.指定場所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '指定場所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.指定場所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 持参振込別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.持参振込別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '持参振込別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.持参振込別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 持参先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.持参先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '持参先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.持参先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 前当翌() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.前当翌Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '前当翌' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.前当翌Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 住居表示上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.住居表示上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '住居表示上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.住居表示上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 号室() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.号室Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '号室' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.号室Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.登記簿上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '登記簿上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.登記簿上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.登記簿上の所有者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '登記簿上の所有者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.登記簿上の所有者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主との関係() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.貸主との関係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '貸主との関係' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.貸主との関係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.登記簿上の所有者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '登記簿上の所有者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.登記簿上の所有者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 宅地建物取引業保証協会の名称及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.宅地建物取引業保証協会の名称及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '宅地建物取引業保証協会の名称及び所在地' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.宅地建物取引業保証協会の名称及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属地方本部の名前及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.所属地方本部の名前及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '所属地方本部の名前及び所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.所属地方本部の名前及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '弁済業務保証金の供託所及び所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.自Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '自' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.自Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.至Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '至' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.至Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先担当者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.管理の委託先担当者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '管理の委託先担当者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.管理の委託先担当者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸住宅管理業者登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.賃貸住宅管理業者登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '賃貸住宅管理業者登録番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.賃貸住宅管理業者登録番号Column) = value
            End Set
        End Property
        
    End Class
    
End Class
