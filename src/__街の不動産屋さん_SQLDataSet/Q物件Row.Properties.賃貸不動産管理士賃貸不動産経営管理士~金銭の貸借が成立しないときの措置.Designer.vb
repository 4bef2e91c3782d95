Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸不動産管理士賃貸不動産経営管理士() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.賃貸不動産管理士賃貸不動産経営管理士Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '賃貸不動産管理士賃貸不動産経営管理士' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.賃貸不動産管理士賃貸不動産経営管理士Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 全国賃貸不動産管理業協会会員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.全国賃貸不動産管理業協会会員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '全国賃貸不動産管理業協会会員番号' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.全国賃貸不動産管理業協会会員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権にかかる権利に関する事項甲区() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.所有権にかかる権利に関する事項甲区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '所有権にかかる権利に関する事項甲区' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.所有権にかかる権利に関する事項甲区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮登記() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.仮登記Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '仮登記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.仮登記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.仮差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '仮差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.仮差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権以外の権利乙区() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.所有権以外の権利乙区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '所有権以外の権利乙区' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.所有権以外の権利乙区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 根抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.根抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '根抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.根抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新住宅市街地開発法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.新住宅市街地開発法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '新住宅市街地開発法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.新住宅市街地開発法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新都市基盤整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.新都市基盤整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '新都市基盤整備法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.新都市基盤整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流通業務市街地整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.流通業務市街地整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '流通業務市街地整備法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.流通業務市街地整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 農地法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.農地法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '農地法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.農地法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限の概要() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.制限の概要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '制限の概要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.制限の概要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.飲用水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '飲用水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.飲用水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電力会社() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電力会社Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電力会社' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電力会社Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.排水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '排水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.排水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浄化槽() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.浄化槽Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '浄化槽' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.浄化槽Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.飲用水整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '飲用水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.飲用水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電気整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電気整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電気整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガス整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガス整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガス整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.排水整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '排水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.排水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.飲用水整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '飲用水整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.飲用水整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.飲用水２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '飲用水２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.飲用水２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.電気整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '電気整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.電気整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.ガス整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 'ガス整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.ガス整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.排水整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '排水整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.排水整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 建物の形状および構造() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.建物の形状および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '建物の形状および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.建物の形状および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 主要構造部内外装の仕上げ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.主要構造部内外装の仕上げColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '主要構造部内外装の仕上げ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.主要構造部内外装の仕上げColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備の設置および構造() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備の設置および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備の設置および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備の設置および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.設備備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '設備備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.設備備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を講ずるかどうか() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.保全措置を講ずるかどうかColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '保全措置を講ずるかどうか' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.保全措置を講ずるかどうかColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を行う機関() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.保全措置を行う機関Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '保全措置を行う機関' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.保全措置を行う機関Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭貸借のあっせんの有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.金銭貸借のあっせんの有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '金銭貸借のあっせんの有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.金銭貸借のあっせんの有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭の貸借が成立しないときの措置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件.金銭の貸借が成立しないときの措置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件' にある列 '金銭の貸借が成立しないときの措置' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件.金銭の貸借が成立しないときの措置Column) = value
            End Set
        End Property
        
    End Class
    
End Class
