Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件レポートRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '弁済業務保証金の供託所及び所在地' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [自]() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.自Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '自' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.自Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [至]() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.至Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '至' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.至Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先担当者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.管理の委託先担当者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '管理の委託先担当者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.管理の委託先担当者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸住宅管理業者登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.賃貸住宅管理業者登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '賃貸住宅管理業者登録番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.賃貸住宅管理業者登録番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸不動産管理士賃貸不動産経営管理士() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.賃貸不動産管理士賃貸不動産経営管理士Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '賃貸不動産管理士賃貸不動産経営管理士' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.賃貸不動産管理士賃貸不動産経営管理士Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 全国賃貸不動産管理業協会会員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.全国賃貸不動産管理業協会会員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '全国賃貸不動産管理業協会会員番号' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.全国賃貸不動産管理業協会会員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権にかかる権利に関する事項甲区() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.所有権にかかる権利に関する事項甲区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '所有権にかかる権利に関する事項甲区' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.所有権にかかる権利に関する事項甲区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮登記() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.仮登記Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '仮登記' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.仮登記Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仮差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.仮差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '仮差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.仮差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 差押() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.差押Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '差押' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.差押Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所有権以外の権利乙区() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.所有権以外の権利乙区Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '所有権以外の権利乙区' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.所有権以外の権利乙区Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 根抵当権() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.根抵当権Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '根抵当権' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.根抵当権Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新住宅市街地開発法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.新住宅市街地開発法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '新住宅市街地開発法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.新住宅市街地開発法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新都市基盤整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.新都市基盤整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '新都市基盤整備法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.新都市基盤整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流通業務市街地整備法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.流通業務市街地整備法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '流通業務市街地整備法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.流通業務市街地整備法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 農地法() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.農地法Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '農地法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.農地法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限の概要() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.制限の概要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '制限の概要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.制限の概要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.飲用水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '飲用水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.飲用水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電力会社() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電力会社Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電力会社' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電力会社Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.ガスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'ガス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.ガスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.排水Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '排水' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.排水Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 浄化槽() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.浄化槽Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '浄化槽' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.浄化槽Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.飲用水整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '飲用水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.飲用水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電気整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電気整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電気整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.ガス整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 'ガス整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.ガス整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.排水整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '排水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.排水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.飲用水整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '飲用水整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.飲用水整備予定備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 飲用水２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.飲用水２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '飲用水２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.飲用水２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気整備予定備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件レポート.電気整備予定備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件レポート' にある列 '電気整備予定備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件レポート.電気整備予定備考Column) = value
            End Set
        End Property
        
    End Class
    
End Class
