Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示２９() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 設備表示３０() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.設備表示３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '設備表示３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.設備表示３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 借主名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.借主名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '借主名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.借主名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居者名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.入居者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '入居者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.入居者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 保証人名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.保証人名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '保証人名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.保証人名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 宅建主任者登録番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.宅建主任者登録番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '宅建主任者登録番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.宅建主任者登録番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 県() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.県Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '県' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.県Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 住居表示上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.住居表示上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '住居表示上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.住居表示上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 号室() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.号室Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '号室' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.号室Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.登記簿上の所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '登記簿上の所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.登記簿上の所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者氏名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.登記簿上の所有者氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '登記簿上の所有者氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.登記簿上の所有者氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主との関係() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主との関係Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主との関係' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主との関係Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 登記簿上の所有者住所() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.登記簿上の所有者住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '登記簿上の所有者住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.登記簿上の所有者住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 宅地建物取引業保証協会の名称及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.宅地建物取引業保証協会の名称及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '宅地建物取引業保証協会の名称及び所在地' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.宅地建物取引業保証協会の名称及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属地方本部の名前及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.所属地方本部の名前及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '所属地方本部の名前及び所在地' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.所属地方本部の名前及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 弁済業務保証金の供託所及び所在地() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.弁済業務保証金の供託所及び所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '弁済業務保証金の供託所及び所在地' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.弁済業務保証金の供託所及び所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.自Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '自' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.自Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 至() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.至Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '至' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.至Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 期間() As Integer
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.期間Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '期間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.期間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入居年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.入居年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '入居年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.入居年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 更新年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.更新年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '更新年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.更新年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退去年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.退去年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '退去年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.退去年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 特約事項() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.特約事項Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '特約事項' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.特約事項Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主住所２() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 貸主電話番号１() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.貸主電話番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '貸主電話番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.貸主電話番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払日() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払銀行支店名() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払銀行支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払銀行支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払銀行支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座種別() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払口座種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払口座種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支払口座名義フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.propertyExtractTable.支払口座名義フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q物件２の１抽出' にある列 '支払口座名義フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.propertyExtractTable.支払口座名義フリガナColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
