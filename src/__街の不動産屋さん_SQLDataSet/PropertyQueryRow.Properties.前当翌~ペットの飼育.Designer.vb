Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyQueryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 前当翌() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.前当翌Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '前当翌' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.前当翌Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 住居表示上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.住居表示上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '住居表示上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.住居表示上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.自Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '自' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.自Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自元号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.自元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '自元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.自元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.至Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '至' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.至Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至元号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.至元号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '至元号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.至元号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年間() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.年間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '年間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.年間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先住所１および２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先住所１および２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先住所１および２' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先住所１および２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 管理の委託先担当者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.管理の委託先担当者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '管理の委託先担当者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.管理の委託先担当者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸住宅管理業者登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.賃貸住宅管理業者登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '賃貸住宅管理業者登録番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.賃貸住宅管理業者登録番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 賃貸不動産管理士賃貸不動産経営管理士() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.賃貸不動産管理士賃貸不動産経営管理士Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '賃貸不動産管理士賃貸不動産経営管理士' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.賃貸不動産管理士賃貸不動産経営管理士Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 全国賃貸不動産管理業協会会員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.全国賃貸不動産管理業協会会員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '全国賃貸不動産管理業協会会員番号' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.全国賃貸不動産管理業協会会員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.登記簿上の所有者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '登記簿上の所有者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.登記簿上の所有者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.登記簿上の所有者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '登記簿上の所有者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.登記簿上の所有者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主との関係() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.貸主との関係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '貸主との関係' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.貸主との関係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 摘要() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 特約事項() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.特約事項Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '特約事項' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.特約事項Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を講ずるかどうか() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.保全措置を講ずるかどうかColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '保全措置を講ずるかどうか' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.保全措置を講ずるかどうかColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を行う機関() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.保全措置を行う機関Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '保全措置を行う機関' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.保全措置を行う機関Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭貸借のあっせんの有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.金銭貸借のあっせんの有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '金銭貸借のあっせんの有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.金銭貸借のあっせんの有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内容() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭の貸借が成立しないときの措置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.金銭の貸借が成立しないときの措置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '金銭の貸借が成立しないときの措置' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.金銭の貸借が成立しないときの措置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 当該建物の存する区域() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.当該建物の存する区域Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '当該建物の存する区域' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.当該建物の存する区域Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の記録の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.アスベスト石綿使用調査の記録の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'アスベスト石綿使用調査の記録の有無' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.アスベスト石綿使用調査の記録の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.アスベスト石綿使用調査の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'アスベスト石綿使用調査の内容等' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.アスベスト石綿使用調査の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.耐震診断の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '耐震診断の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.耐震診断の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.耐震診断の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '耐震診断の内容等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.耐震診断の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.用途制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 '用途制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.用途制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件１の３抽出.ペットの飼育Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件１の３抽出' にある列 'ペットの飼育' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件１の３抽出.ペットの飼育Column) = value
            End Set
        End Property
        
    End Class
    
End Class
