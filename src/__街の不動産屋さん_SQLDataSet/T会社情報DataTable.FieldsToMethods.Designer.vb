Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T会社情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of T会社情報Row)
        
        Private column会社名 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column住所１ As Global.System.Data.DataColumn
        
        Private column住所２ As Global.System.Data.DataColumn
        
        Private column代表者氏名 As Global.System.Data.DataColumn
        
        Private column電話番号 As Global.System.Data.DataColumn
        
        Private columnＦＡＸ As Global.System.Data.DataColumn
        
        Private _columnＥ_Ｍａｉｌ As Global.System.Data.DataColumn
        
        Private column会社ロゴ As Global.System.Data.DataColumn
        
        Private column都道府県 As Global.System.Data.DataColumn
        
        Private column管轄 As Global.System.Data.DataColumn
        
        Private column登録番号 As Global.System.Data.DataColumn
        
        Private column更新回数 As Global.System.Data.DataColumn
        
        Private column登録年月日 As Global.System.Data.DataColumn
        
        Private column有効期限年月日 As Global.System.Data.DataColumn
        
        Private column主たる事務所の所在地 As Global.System.Data.DataColumn
        
        Private column銀行名 As Global.System.Data.DataColumn
        
        Private column銀行支店名 As Global.System.Data.DataColumn
        
        Private column口座種別 As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        Private column口座名義フリガナ As Global.System.Data.DataColumn
        
        Private columnメール署名 As Global.System.Data.DataColumn
        
        Private column画像フォルダパス As Global.System.Data.DataColumn
        
        Private column画像フォルダパス２ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス３ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス４ As Global.System.Data.DataColumn
        
        Private columnＰＤＦフォルダパス As Global.System.Data.DataColumn
        
        Private column宅地建物取引業保証協会の名称及び所在地 As Global.System.Data.DataColumn
        
        Private column所属地方本部の名前及び所在地 As Global.System.Data.DataColumn
        
        Private column弁済業務保証金の供託所及び所在地 As Global.System.Data.DataColumn
        
        Private columnブラウザコード As Global.System.Data.DataColumn
        
        Private column接続文字列 As Global.System.Data.DataColumn
        
        Private column全面表示 As Global.System.Data.DataColumn
        
        Private columnプロダクトキー As Global.System.Data.DataColumn
        
        Private columnSSMSパス As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T会社情報"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 会社名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会社名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ＦＡＸColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＦＡＸ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Ｅ_ＭａｉｌColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnＥ_Ｍａｉｌ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 会社ロゴColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column会社ロゴ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 都道府県Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管轄Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管轄
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 登録番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 更新回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column更新回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 登録年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 有効期限年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効期限年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 主たる事務所の所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column主たる事務所の所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property メール署名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメール署名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ＰＤＦフォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＰＤＦフォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 宅地建物取引業保証協会の名称及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column宅地建物取引業保証協会の名称及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 所属地方本部の名前及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所属地方本部の名前及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 弁済業務保証金の供託所及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column弁済業務保証金の供託所及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ブラウザコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 接続文字列Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接続文字列
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 全面表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column全面表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property プロダクトキーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロダクトキー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSMSパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMSパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T会社情報Row
            Get
                Return CType(Me.Rows(index),T会社情報Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowChanging As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowChanged As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowDeleting As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowDeleted As T会社情報RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT会社情報Row(ByVal row As T会社情報Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT会社情報Row( _
                    ByVal 会社名 As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 住所１ As String,  _
                    ByVal 住所２ As String,  _
                    ByVal 代表者氏名 As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal ＦＡＸ As String,  _
                    ByVal _Ｅ_Ｍａｉｌ As String,  _
                    ByVal 会社ロゴ() As Byte,  _
                    ByVal 都道府県 As String,  _
                    ByVal 管轄 As String,  _
                    ByVal 登録番号 As String,  _
                    ByVal 更新回数 As String,  _
                    ByVal 登録年月日 As Date,  _
                    ByVal 有効期限年月日 As Date,  _
                    ByVal 主たる事務所の所在地 As String,  _
                    ByVal 銀行名 As String,  _
                    ByVal 銀行支店名 As String,  _
                    ByVal 口座種別 As String,  _
                    ByVal 口座番号 As String,  _
                    ByVal 口座名義 As String,  _
                    ByVal 口座名義フリガナ As String,  _
                    ByVal メール署名 As String,  _
                    ByVal 画像フォルダパス As String,  _
                    ByVal 画像フォルダパス２ As String,  _
                    ByVal 画像フォルダパス３ As String,  _
                    ByVal 画像フォルダパス４ As String,  _
                    ByVal ＰＤＦフォルダパス As String,  _
                    ByVal 宅地建物取引業保証協会の名称及び所在地 As String,  _
                    ByVal 所属地方本部の名前及び所在地 As String,  _
                    ByVal 弁済業務保証金の供託所及び所在地 As String,  _
                    ByVal ブラウザコード As String,  _
                    ByVal 接続文字列 As String,  _
                    ByVal 全面表示 As Boolean,  _
                    ByVal プロダクトキー As String,  _
                    ByVal SSMSパス As String) As T会社情報Row
            Dim t会社情報RowWork As T会社情報Row = CType(Me.NewRow,T会社情報Row)
            Dim columnValuesArray() As Object = New Object() {会社名, 郵便番号, 住所１, 住所２, 代表者氏名, 電話番号, ＦＡＸ, _Ｅ_Ｍａｉｌ, 会社ロゴ, 都道府県, 管轄, 登録番号, 更新回数, 登録年月日, 有効期限年月日, 主たる事務所の所在地, 銀行名, 銀行支店名, 口座種別, 口座番号, 口座名義, 口座名義フリガナ, メール署名, 画像フォルダパス, 画像フォルダパス２, 画像フォルダパス３, 画像フォルダパス４, ＰＤＦフォルダパス, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, ブラウザコード, 接続文字列, 全面表示, プロダクトキー, SSMSパス}
            t会社情報RowWork.ItemArray = columnValuesArray
            Me.Rows.Add(t会社情報RowWork)
            Return t会社情報RowWork
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy会社名(ByVal 会社名 As String) As T会社情報Row
            Return CType(Me.Rows.Find(New Object() {会社名}),T会社情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T会社情報DataTable = CType(MyBase.Clone,T会社情報DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T会社情報DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column会社名 = MyBase.Columns("会社名")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所１ = MyBase.Columns("住所１")
            Me.column住所２ = MyBase.Columns("住所２")
            Me.column代表者氏名 = MyBase.Columns("代表者氏名")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.columnＦＡＸ = MyBase.Columns("ＦＡＸ")
            Me._columnＥ_Ｍａｉｌ = MyBase.Columns("Ｅ－Ｍａｉｌ")
            Me.column会社ロゴ = MyBase.Columns("会社ロゴ")
            Me.column都道府県 = MyBase.Columns("都道府県")
            Me.column管轄 = MyBase.Columns("管轄")
            Me.column登録番号 = MyBase.Columns("登録番号")
            Me.column更新回数 = MyBase.Columns("更新回数")
            Me.column登録年月日 = MyBase.Columns("登録年月日")
            Me.column有効期限年月日 = MyBase.Columns("有効期限年月日")
            Me.column主たる事務所の所在地 = MyBase.Columns("主たる事務所の所在地")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column銀行支店名 = MyBase.Columns("銀行支店名")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column口座名義フリガナ = MyBase.Columns("口座名義フリガナ")
            Me.columnメール署名 = MyBase.Columns("メール署名")
            Me.column画像フォルダパス = MyBase.Columns("画像フォルダパス")
            Me.column画像フォルダパス２ = MyBase.Columns("画像フォルダパス２")
            Me.column画像フォルダパス３ = MyBase.Columns("画像フォルダパス３")
            Me.column画像フォルダパス４ = MyBase.Columns("画像フォルダパス４")
            Me.columnＰＤＦフォルダパス = MyBase.Columns("ＰＤＦフォルダパス")
            Me.column宅地建物取引業保証協会の名称及び所在地 = MyBase.Columns("宅地建物取引業保証協会の名称及び所在地")
            Me.column所属地方本部の名前及び所在地 = MyBase.Columns("所属地方本部の名前及び所在地")
            Me.column弁済業務保証金の供託所及び所在地 = MyBase.Columns("弁済業務保証金の供託所及び所在地")
            Me.columnブラウザコード = MyBase.Columns("ブラウザコード")
            Me.column接続文字列 = MyBase.Columns("接続文字列")
            Me.column全面表示 = MyBase.Columns("全面表示")
            Me.columnプロダクトキー = MyBase.Columns("プロダクトキー")
            Me.columnSSMSパス = MyBase.Columns("SSMSパス")
        End Sub
        
    End Class
    
End Class
