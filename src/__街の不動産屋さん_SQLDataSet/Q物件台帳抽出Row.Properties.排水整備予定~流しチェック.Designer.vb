Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件台帳抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 排水整備予定() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.排水整備予定Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '排水整備予定' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.排水整備予定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 建物の形状および構造() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.建物の形状および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '建物の形状および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.建物の形状および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 主要構造部内外装の仕上げ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.主要構造部内外装の仕上げColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '主要構造部内外装の仕上げ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.主要構造部内外装の仕上げColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備の設置および構造() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.設備の設置および構造Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備の設置および構造' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.設備の設置および構造Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.設備備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '設備備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.設備備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を講ずるかどうか() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.保全措置を講ずるかどうかColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '保全措置を講ずるかどうか' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.保全措置を講ずるかどうかColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保全措置を行う機関() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.保全措置を行う機関Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '保全措置を行う機関' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.保全措置を行う機関Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭貸借のあっせんの有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.金銭貸借のあっせんの有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '金銭貸借のあっせんの有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.金銭貸借のあっせんの有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 金銭の貸借が成立しないときの措置() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.金銭の貸借が成立しないときの措置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '金銭の貸借が成立しないときの措置' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.金銭の貸借が成立しないときの措置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 当該建物の存する区域() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.当該建物の存する区域Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '当該建物の存する区域' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.当該建物の存する区域Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の記録の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.アスベスト石綿使用調査の記録の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'アスベスト石綿使用調査の記録の有無' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.アスベスト石綿使用調査の記録の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アスベスト石綿使用調査の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.アスベスト石綿使用調査の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'アスベスト石綿使用調査の内容等' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.アスベスト石綿使用調査の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の有無() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.耐震診断の有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '耐震診断の有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.耐震診断の有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 耐震診断の内容等() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.耐震診断の内容等Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '耐震診断の内容等' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.耐震診断の内容等Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.用途制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '用途制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.用途制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ペットの飼育Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ペットの飼育' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ペットの飼育Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ピアノ楽器等の演奏Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ピアノ楽器等の演奏' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ピアノ楽器等の演奏Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.制限その他テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '制限その他テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.制限その他テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.制限その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '制限その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.制限その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.利用制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '利用制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.利用制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 用途制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.用途制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '用途制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.用途制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ペットの飼育２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ペットの飼育２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ペットの飼育２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ペットの飼育２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ピアノ楽器等の演奏２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ピアノ楽器等の演奏２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ピアノ楽器等の演奏２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.制限その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '制限その他２テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.制限その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.制限その他２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '制限その他２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.制限その他２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.利用制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '利用制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.利用制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.電気３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '電気３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.電気３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アンペア() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.アンペアColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'アンペア' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.アンペアColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気メーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.電気メーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '電気メーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.電気メーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガス３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ガス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ガス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ガス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスメーター() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ガスメーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ガスメーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ガスメーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property コンロ３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.コンロ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'コンロ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.コンロ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.ガスチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 'ガスチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.ガスチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.電気チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '電気チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.電気チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 台所３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ物件台帳抽出.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件台帳抽出' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ物件台帳抽出.流しチェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
