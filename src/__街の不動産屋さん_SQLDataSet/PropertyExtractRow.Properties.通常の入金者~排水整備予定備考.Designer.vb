Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 通常の入金者() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.通常の入金者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '通常の入金者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.通常の入金者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 火災保険の金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.火災保険の金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '火災保険の金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.火災保険の金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保険者() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.保険者Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '保険者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.保険者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先担当者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.管理の委託先担当者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '管理の委託先担当者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.管理の委託先担当者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 住居種類() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.住居種類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '住居種類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.住居種類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権にかかる権利に関する事項甲区() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.所有権にかかる権利に関する事項甲区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '所有権にかかる権利に関する事項甲区' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.所有権にかかる権利に関する事項甲区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮登記() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.仮登記Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '仮登記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.仮登記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.仮差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '仮差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.仮差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権以外の権利乙区() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.所有権以外の権利乙区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '所有権以外の権利乙区' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.所有権以外の権利乙区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 根抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.根抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '根抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.根抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新住宅市街地開発法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.新住宅市街地開発法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '新住宅市街地開発法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.新住宅市街地開発法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新都市基盤整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.新都市基盤整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '新都市基盤整備法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.新都市基盤整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流通業務市街地整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.流通業務市街地整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '流通業務市街地整備法' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.流通業務市街地整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 農地法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.農地法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '農地法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.農地法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限の概要() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.制限の概要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '制限の概要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.制限の概要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.飲用水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '飲用水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.飲用水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電力会社() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.電力会社Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '電力会社' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.電力会社Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.ガスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 'ガス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.ガスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.排水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '排水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.排水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浄化槽() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.浄化槽Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '浄化槽' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.浄化槽Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.飲用水整備予定Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '飲用水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.飲用水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.飲用水２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '飲用水２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.飲用水２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.電気整備予定Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '電気整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.電気整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス整備予定() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.ガス整備予定Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 'ガス整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.ガス整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.排水整備予定Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '排水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.排水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.飲用水整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '飲用水整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.飲用水整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.電気整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '電気整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.電気整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.ガス整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 'ガス整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.ガス整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.排水整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '排水整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.排水整備予定備考Column) = value
            End Set
        End Property
        
    End Class
    
End Class
