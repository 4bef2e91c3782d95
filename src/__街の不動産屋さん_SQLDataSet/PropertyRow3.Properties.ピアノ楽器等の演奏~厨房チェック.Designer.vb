Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyRow3
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ピアノ楽器等の演奏() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ピアノ楽器等の演奏Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ピアノ楽器等の演奏' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ピアノ楽器等の演奏Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他テキスト() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.制限その他テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '制限その他テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.制限その他テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 制限その他() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.制限その他Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '制限その他' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.制限その他Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 利用制限() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.利用制限Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '利用制限' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.利用制限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurposeRestriction2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.用途制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '用途制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.用途制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PetKeeping2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ペットの飼育２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ペットの飼育２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ペットの飼育２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PianoInstrumentUse2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ピアノ楽器等の演奏２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ピアノ楽器等の演奏２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ピアノ楽器等の演奏２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherRestrictions2Text() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.制限その他２テキストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '制限その他２テキスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.制限その他２テキストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherRestrictions2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.制限その他２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '制限その他２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.制限その他２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsageRestriction2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.利用制限２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '利用制限２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.利用制限２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Electricity3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.電気３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '電気３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.電気３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property アンペア() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.アンペアColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'アンペア' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.アンペアColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気メーター() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.電気メーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '電気メーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.電気メーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 動力() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.動力Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '動力' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.動力Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gas3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ガス３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ガス３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ガス３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスメーター() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ガスメーターColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ガスメーター' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ガスメーターColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stove3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.コンロ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'コンロ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.コンロ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ガスチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.ガスチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'ガスチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.ガスチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電気チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.電気チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '電気チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.電気チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kitchen3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.台所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '台所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.台所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 流しチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.流しチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '流しチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.流しチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 調理台チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.調理台チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '調理台チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.調理台チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property オープンチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.オープンチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'オープンチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.オープンチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 食器棚チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.食器棚チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '食器棚チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.食器棚チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 換気扇チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.換気扇チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '換気扇チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.換気扇チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property レンジフードチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.レンジフードチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'レンジフードチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.レンジフードチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toilet3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.トイレ３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'トイレ３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.トイレ３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toilet3Variant2() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.トイレ３の２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'トイレ３の２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.トイレ３の２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toilet3Variant3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.トイレ３の３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'トイレ３の３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.トイレ３の３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Toilet3Variant4() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.トイレ３の４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'トイレ３の４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.トイレ３の４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bathroom3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.浴室３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '浴室３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.浴室３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property シャワー() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.シャワーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 'シャワー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.シャワーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Washroom3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.洗面所３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '洗面所３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.洗面所３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 洗面器チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.洗面器チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '洗面器チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.洗面器チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 鏡チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.鏡チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '鏡チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.鏡チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WaterHeater3() As String
            Get
                Try 
                    Return CType(Me(Me.propertyTable.給湯３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '給湯３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.給湯３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厨房チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.propertyTable.厨房チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の２' にある列 '厨房チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyTable.厨房チェックColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
