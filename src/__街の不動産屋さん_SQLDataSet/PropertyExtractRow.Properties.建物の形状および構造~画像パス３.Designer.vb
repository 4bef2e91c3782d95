Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 建物の形状および構造() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.建物の形状および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '建物の形状および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.建物の形状および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 主要構造部内外装の仕上げ() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.主要構造部内外装の仕上げColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '主要構造部内外装の仕上げ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.主要構造部内外装の仕上げColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備の設置および構造() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備の設置および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備の設置および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備の設置および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料３() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料４() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料５() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料６() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料７() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料８() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料９() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料１０() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 添付資料備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.添付資料備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '添付資料備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.添付資料備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸与品() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸与品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸与品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸与品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者県() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者県Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者県' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者県Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者知事大臣() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者知事大臣Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者知事大臣' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者知事大臣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者免許回数() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者免許回数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者免許回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者免許回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者免許番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者免許番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者免許番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者免許番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者免許年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者免許年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者免許年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者免許年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者主たる事務所所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者主たる事務所所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者主たる事務所所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者主たる事務所所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者商号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者商号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者商号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者商号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者代表者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者代表者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者代表者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者代表者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者宅建主任Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者宅建主任' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者宅建主任Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任県省庁() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者宅建主任県省庁Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者宅建主任県省庁' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者宅建主任県省庁Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任知事大臣() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者宅建主任知事大臣Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者宅建主任知事大臣' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者宅建主任知事大臣Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅地建物取引業保証協会の名称及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者宅地建物取引業保証協会の名称及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者宅地建物取引業保証協会の名称及び所在地'" & _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者宅地建物取引業保証協会の名称及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者宅建主任登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者宅建主任登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者宅建主任登録番号' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者宅建主任登録番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者所属地方本部の名前及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者所属地方本部の名前及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者所属地方本部の名前及び所在地' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者所属地方本部の名前及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共同仲介者弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.共同仲介者弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '共同仲介者弁済業務保証金の供託所及び所在地' の" & _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.共同仲介者弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.画像パス１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '画像パス１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.画像パス１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.画像パス２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '画像パス２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.画像パス２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 画像パス３() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.画像パス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '画像パス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.画像パス３Column) = value
            End Set
        End Property
        
    End Class
    
End Class
