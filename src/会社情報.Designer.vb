<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 会社情報
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 会社名Label As System.Windows.Forms.Label
        Dim 郵便番号Label As System.Windows.Forms.Label
        Dim 住所１Label As System.Windows.Forms.Label
        Dim 住所２Label As System.Windows.Forms.Label
        Dim 代表者氏名Label As System.Windows.Forms.Label
        Dim 電話番号Label As System.Windows.Forms.Label
        Dim ＦＡＸLabel As System.Windows.Forms.Label
        Dim Ｅ_ＭａｉｌLabel As System.Windows.Forms.Label
        Dim 都道府県Label As System.Windows.Forms.Label
        Dim 管轄Label As System.Windows.Forms.Label
        Dim 登録番号Label As System.Windows.Forms.Label
        Dim 更新回数Label As System.Windows.Forms.Label
        Dim 有効期限年月日Label As System.Windows.Forms.Label
        Dim 主たる事務所の所在地Label As System.Windows.Forms.Label
        Dim 銀行名Label As System.Windows.Forms.Label
        Dim 銀行支店名Label As System.Windows.Forms.Label
        Dim 口座種別Label As System.Windows.Forms.Label
        Dim 口座番号Label As System.Windows.Forms.Label
        Dim 口座名義Label As System.Windows.Forms.Label
        Dim 口座名義フリガナLabel As System.Windows.Forms.Label
        Dim メール署名Label As System.Windows.Forms.Label
        Dim 画像フォルダパスLabel As System.Windows.Forms.Label
        Dim 画像フォルダパス２Label As System.Windows.Forms.Label
        Dim 画像フォルダパス３Label As System.Windows.Forms.Label
        Dim 画像フォルダパス４Label As System.Windows.Forms.Label
        Dim ＰＤＦフォルダパスLabel As System.Windows.Forms.Label
        Dim 宅地建物取引業保証協会の名称及び所在地Label As System.Windows.Forms.Label
        Dim 所属地方本部の名前及び所在地Label As System.Windows.Forms.Label
        Dim 弁済業務保証金の供託所及び所在地Label As System.Windows.Forms.Label
        Dim ブラウザコードLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim 会社ロゴLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(会社情報))
        Me.T会社情報BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.T会社情報BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.会社名TextBox = New System.Windows.Forms.TextBox()
        Me.郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.住所１TextBox = New System.Windows.Forms.TextBox()
        Me.住所２TextBox = New System.Windows.Forms.TextBox()
        Me.代表者氏名TextBox = New System.Windows.Forms.TextBox()
        Me.電話番号TextBox = New System.Windows.Forms.TextBox()
        Me.ＦＡＸTextBox = New System.Windows.Forms.TextBox()
        Me.Ｅ_ＭａｉｌTextBox = New System.Windows.Forms.TextBox()
        Me.登録番号TextBox = New System.Windows.Forms.TextBox()
        Me.更新回数TextBox = New System.Windows.Forms.TextBox()
        Me.登録年月日DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.有効期限年月日DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.主たる事務所の所在地TextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店名TextBox = New System.Windows.Forms.TextBox()
        Me.口座種別TextBox = New System.Windows.Forms.TextBox()
        Me.口座番号TextBox = New System.Windows.Forms.TextBox()
        Me.口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.口座名義フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.画像フォルダパスTextBox = New System.Windows.Forms.TextBox()
        Me.画像フォルダパス２TextBox = New System.Windows.Forms.TextBox()
        Me.画像フォルダパス３TextBox = New System.Windows.Forms.TextBox()
        Me.画像フォルダパス４TextBox = New System.Windows.Forms.TextBox()
        Me.ＰＤＦフォルダパスTextBox = New System.Windows.Forms.TextBox()
        Me.宅地建物取引業保証協会の名称及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.所属地方本部の名前及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.弁済業務保証金の供託所及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.ブラウザコードTextBox = New System.Windows.Forms.TextBox()
        Me.会社ロゴPictureBox = New System.Windows.Forms.PictureBox()
        Me.都道府県ComboBox = New System.Windows.Forms.ComboBox()
        Me.管轄ComboBox = New System.Windows.Forms.ComboBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.保存Button = New System.Windows.Forms.Button()
        Me.全削除Button = New System.Windows.Forms.Button()
        Me.エクスポートButton = New System.Windows.Forms.Button()
        Me.インポートButton = New System.Windows.Forms.Button()
        Me.一括エクスポートButton = New System.Windows.Forms.Button()
        Me.一括インポートButton = New System.Windows.Forms.Button()
        Me.市区町村情報Button = New System.Windows.Forms.Button()
        Me.テーブル一括削除Button = New System.Windows.Forms.Button()
        Me.ユーザー管理Button = New System.Windows.Forms.Button()
        Me.接続文字列TextBox = New System.Windows.Forms.TextBox()
        Me.全面表示CheckBox = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.プロダクトキーTextBox = New System.Windows.Forms.TextBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.バックアップButton = New System.Windows.Forms.Button()
        Me.フォルダを開くLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.フォルダを開くLinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SSMSLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.SSMSパスTextBox = New System.Windows.Forms.TextBox()
        会社名Label = New System.Windows.Forms.Label()
        郵便番号Label = New System.Windows.Forms.Label()
        住所１Label = New System.Windows.Forms.Label()
        住所２Label = New System.Windows.Forms.Label()
        代表者氏名Label = New System.Windows.Forms.Label()
        電話番号Label = New System.Windows.Forms.Label()
        ＦＡＸLabel = New System.Windows.Forms.Label()
        Ｅ_ＭａｉｌLabel = New System.Windows.Forms.Label()
        都道府県Label = New System.Windows.Forms.Label()
        管轄Label = New System.Windows.Forms.Label()
        登録番号Label = New System.Windows.Forms.Label()
        更新回数Label = New System.Windows.Forms.Label()
        有効期限年月日Label = New System.Windows.Forms.Label()
        主たる事務所の所在地Label = New System.Windows.Forms.Label()
        銀行名Label = New System.Windows.Forms.Label()
        銀行支店名Label = New System.Windows.Forms.Label()
        口座種別Label = New System.Windows.Forms.Label()
        口座番号Label = New System.Windows.Forms.Label()
        口座名義Label = New System.Windows.Forms.Label()
        口座名義フリガナLabel = New System.Windows.Forms.Label()
        メール署名Label = New System.Windows.Forms.Label()
        画像フォルダパスLabel = New System.Windows.Forms.Label()
        画像フォルダパス２Label = New System.Windows.Forms.Label()
        画像フォルダパス３Label = New System.Windows.Forms.Label()
        画像フォルダパス４Label = New System.Windows.Forms.Label()
        ＰＤＦフォルダパスLabel = New System.Windows.Forms.Label()
        宅地建物取引業保証協会の名称及び所在地Label = New System.Windows.Forms.Label()
        所属地方本部の名前及び所在地Label = New System.Windows.Forms.Label()
        弁済業務保証金の供託所及び所在地Label = New System.Windows.Forms.Label()
        ブラウザコードLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        会社ロゴLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.T会社情報BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T会社情報BindingNavigator.SuspendLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.会社ロゴPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '会社名Label
        '
        会社名Label.AutoSize = True
        会社名Label.Location = New System.Drawing.Point(227, 108)
        会社名Label.Name = "会社名Label"
        会社名Label.Size = New System.Drawing.Size(55, 15)
        会社名Label.TabIndex = 1
        会社名Label.Text = "会社名:"
        '
        '郵便番号Label
        '
        郵便番号Label.AutoSize = True
        郵便番号Label.Location = New System.Drawing.Point(211, 162)
        郵便番号Label.Name = "郵便番号Label"
        郵便番号Label.Size = New System.Drawing.Size(70, 15)
        郵便番号Label.TabIndex = 3
        郵便番号Label.Text = "郵便番号:"
        '
        '住所１Label
        '
        住所１Label.AutoSize = True
        住所１Label.Location = New System.Drawing.Point(229, 188)
        住所１Label.Name = "住所１Label"
        住所１Label.Size = New System.Drawing.Size(50, 15)
        住所１Label.TabIndex = 5
        住所１Label.Text = "住所１:"
        '
        '住所２Label
        '
        住所２Label.AutoSize = True
        住所２Label.Location = New System.Drawing.Point(229, 212)
        住所２Label.Name = "住所２Label"
        住所２Label.Size = New System.Drawing.Size(50, 15)
        住所２Label.TabIndex = 7
        住所２Label.Text = "住所２:"
        '
        '代表者氏名Label
        '
        代表者氏名Label.AutoSize = True
        代表者氏名Label.Location = New System.Drawing.Point(195, 132)
        代表者氏名Label.Name = "代表者氏名Label"
        代表者氏名Label.Size = New System.Drawing.Size(85, 15)
        代表者氏名Label.TabIndex = 9
        代表者氏名Label.Text = "代表者氏名:"
        '
        '電話番号Label
        '
        電話番号Label.AutoSize = True
        電話番号Label.Location = New System.Drawing.Point(211, 248)
        電話番号Label.Name = "電話番号Label"
        電話番号Label.Size = New System.Drawing.Size(70, 15)
        電話番号Label.TabIndex = 11
        電話番号Label.Text = "電話番号:"
        '
        'ＦＡＸLabel
        '
        ＦＡＸLabel.AutoSize = True
        ＦＡＸLabel.Location = New System.Drawing.Point(240, 272)
        ＦＡＸLabel.Name = "ＦＡＸLabel"
        ＦＡＸLabel.Size = New System.Drawing.Size(40, 15)
        ＦＡＸLabel.TabIndex = 13
        ＦＡＸLabel.Text = "ＦＡＸ:"
        '
        'Ｅ_ＭａｉｌLabel
        '
        Ｅ_ＭａｉｌLabel.AutoSize = True
        Ｅ_ＭａｉｌLabel.Location = New System.Drawing.Point(213, 302)
        Ｅ_ＭａｉｌLabel.Name = "Ｅ_ＭａｉｌLabel"
        Ｅ_ＭａｉｌLabel.Size = New System.Drawing.Size(67, 15)
        Ｅ_ＭａｉｌLabel.TabIndex = 15
        Ｅ_ＭａｉｌLabel.Text = "Ｅ－Ｍａｉｌ:"
        '
        '都道府県Label
        '
        都道府県Label.AutoSize = True
        都道府県Label.Location = New System.Drawing.Point(195, 330)
        都道府県Label.Name = "都道府県Label"
        都道府県Label.Size = New System.Drawing.Size(85, 15)
        都道府県Label.TabIndex = 17
        都道府県Label.Text = "免許証番号:"
        '
        '管轄Label
        '
        管轄Label.AutoSize = True
        管轄Label.Location = New System.Drawing.Point(621, 330)
        管轄Label.Name = "管轄Label"
        管轄Label.Size = New System.Drawing.Size(22, 15)
        管轄Label.TabIndex = 19
        管轄Label.Text = "号"
        '
        '登録番号Label
        '
        登録番号Label.AutoSize = True
        登録番号Label.Location = New System.Drawing.Point(493, 330)
        登録番号Label.Name = "登録番号Label"
        登録番号Label.Size = New System.Drawing.Size(22, 15)
        登録番号Label.TabIndex = 21
        登録番号Label.Text = "第"
        '
        '更新回数Label
        '
        更新回数Label.AutoSize = True
        更新回数Label.Location = New System.Drawing.Point(211, 358)
        更新回数Label.Name = "更新回数Label"
        更新回数Label.Size = New System.Drawing.Size(70, 15)
        更新回数Label.TabIndex = 23
        更新回数Label.Text = "更新回数:"
        '
        '有効期限年月日Label
        '
        有効期限年月日Label.AutoSize = True
        有効期限年月日Label.Location = New System.Drawing.Point(165, 385)
        有効期限年月日Label.Name = "有効期限年月日Label"
        有効期限年月日Label.Size = New System.Drawing.Size(115, 15)
        有効期限年月日Label.TabIndex = 27
        有効期限年月日Label.Text = "免許有効入力日:"
        '
        '主たる事務所の所在地Label
        '
        主たる事務所の所在地Label.AutoSize = True
        主たる事務所の所在地Label.Location = New System.Drawing.Point(123, 420)
        主たる事務所の所在地Label.Name = "主たる事務所の所在地Label"
        主たる事務所の所在地Label.Size = New System.Drawing.Size(150, 15)
        主たる事務所の所在地Label.TabIndex = 29
        主たる事務所の所在地Label.Text = "主たる事務所の所在地:"
        '
        '銀行名Label
        '
        銀行名Label.AutoSize = True
        銀行名Label.Location = New System.Drawing.Point(732, 248)
        銀行名Label.Name = "銀行名Label"
        銀行名Label.Size = New System.Drawing.Size(55, 15)
        銀行名Label.TabIndex = 31
        銀行名Label.Text = "銀行名:"
        '
        '銀行支店名Label
        '
        銀行支店名Label.AutoSize = True
        銀行支店名Label.Location = New System.Drawing.Point(701, 272)
        銀行支店名Label.Name = "銀行支店名Label"
        銀行支店名Label.Size = New System.Drawing.Size(85, 15)
        銀行支店名Label.TabIndex = 33
        銀行支店名Label.Text = "銀行支店名:"
        '
        '口座種別Label
        '
        口座種別Label.AutoSize = True
        口座種別Label.Location = New System.Drawing.Point(717, 302)
        口座種別Label.Name = "口座種別Label"
        口座種別Label.Size = New System.Drawing.Size(70, 15)
        口座種別Label.TabIndex = 35
        口座種別Label.Text = "口座種別:"
        '
        '口座番号Label
        '
        口座番号Label.AutoSize = True
        口座番号Label.Location = New System.Drawing.Point(717, 330)
        口座番号Label.Name = "口座番号Label"
        口座番号Label.Size = New System.Drawing.Size(70, 15)
        口座番号Label.TabIndex = 37
        口座番号Label.Text = "口座番号:"
        '
        '口座名義Label
        '
        口座名義Label.AutoSize = True
        口座名義Label.Location = New System.Drawing.Point(716, 358)
        口座名義Label.Name = "口座名義Label"
        口座名義Label.Size = New System.Drawing.Size(70, 15)
        口座名義Label.TabIndex = 39
        口座名義Label.Text = "口座名義:"
        '
        '口座名義フリガナLabel
        '
        口座名義フリガナLabel.AutoSize = True
        口座名義フリガナLabel.Location = New System.Drawing.Point(675, 388)
        口座名義フリガナLabel.Name = "口座名義フリガナLabel"
        口座名義フリガナLabel.Size = New System.Drawing.Size(113, 15)
        口座名義フリガナLabel.TabIndex = 41
        口座名義フリガナLabel.Text = "口座名義フリガナ:"
        '
        'メール署名Label
        '
        メール署名Label.AutoSize = True
        メール署名Label.Location = New System.Drawing.Point(715, 412)
        メール署名Label.Name = "メール署名Label"
        メール署名Label.Size = New System.Drawing.Size(74, 15)
        メール署名Label.TabIndex = 43
        メール署名Label.Text = "メール署名:"
        '
        '画像フォルダパスLabel
        '
        画像フォルダパスLabel.AutoSize = True
        画像フォルダパスLabel.Location = New System.Drawing.Point(676, 542)
        画像フォルダパスLabel.Name = "画像フォルダパスLabel"
        画像フォルダパスLabel.Size = New System.Drawing.Size(106, 15)
        画像フォルダパスLabel.TabIndex = 45
        画像フォルダパスLabel.Text = "画像フォルダパス:"
        '
        '画像フォルダパス２Label
        '
        画像フォルダパス２Label.AutoSize = True
        画像フォルダパス２Label.Location = New System.Drawing.Point(667, 570)
        画像フォルダパス２Label.Name = "画像フォルダパス２Label"
        画像フォルダパス２Label.Size = New System.Drawing.Size(116, 15)
        画像フォルダパス２Label.TabIndex = 47
        画像フォルダパス２Label.Text = "画像フォルダパス２:"
        '
        '画像フォルダパス３Label
        '
        画像フォルダパス３Label.AutoSize = True
        画像フォルダパス３Label.Location = New System.Drawing.Point(667, 598)
        画像フォルダパス３Label.Name = "画像フォルダパス３Label"
        画像フォルダパス３Label.Size = New System.Drawing.Size(116, 15)
        画像フォルダパス３Label.TabIndex = 49
        画像フォルダパス３Label.Text = "画像フォルダパス３:"
        '
        '画像フォルダパス４Label
        '
        画像フォルダパス４Label.AutoSize = True
        画像フォルダパス４Label.Location = New System.Drawing.Point(667, 628)
        画像フォルダパス４Label.Name = "画像フォルダパス４Label"
        画像フォルダパス４Label.Size = New System.Drawing.Size(116, 15)
        画像フォルダパス４Label.TabIndex = 51
        画像フォルダパス４Label.Text = "画像フォルダパス４:"
        '
        'ＰＤＦフォルダパスLabel
        '
        ＰＤＦフォルダパスLabel.AutoSize = True
        ＰＤＦフォルダパスLabel.Location = New System.Drawing.Point(675, 655)
        ＰＤＦフォルダパスLabel.Name = "ＰＤＦフォルダパスLabel"
        ＰＤＦフォルダパスLabel.Size = New System.Drawing.Size(107, 15)
        ＰＤＦフォルダパスLabel.TabIndex = 53
        ＰＤＦフォルダパスLabel.Text = "ＰＤＦフォルダパス:"
        '
        '宅地建物取引業保証協会の名称及び所在地Label
        '
        宅地建物取引業保証協会の名称及び所在地Label.Location = New System.Drawing.Point(132, 488)
        宅地建物取引業保証協会の名称及び所在地Label.Name = "宅地建物取引業保証協会の名称及び所在地Label"
        宅地建物取引業保証協会の名称及び所在地Label.Size = New System.Drawing.Size(147, 58)
        宅地建物取引業保証協会の名称及び所在地Label.TabIndex = 55
        宅地建物取引業保証協会の名称及び所在地Label.Text = "宅地建物取引業保証協会の名称及び所在地:"
        '
        '所属地方本部の名前及び所在地Label
        '
        所属地方本部の名前及び所在地Label.Location = New System.Drawing.Point(136, 552)
        所属地方本部の名前及び所在地Label.Name = "所属地方本部の名前及び所在地Label"
        所属地方本部の名前及び所在地Label.Size = New System.Drawing.Size(139, 58)
        所属地方本部の名前及び所在地Label.TabIndex = 57
        所属地方本部の名前及び所在地Label.Text = "所属地方本部の名前及び所在地:"
        '
        '弁済業務保証金の供託所及び所在地Label
        '
        弁済業務保証金の供託所及び所在地Label.Location = New System.Drawing.Point(136, 618)
        弁済業務保証金の供託所及び所在地Label.Name = "弁済業務保証金の供託所及び所在地Label"
        弁済業務保証金の供託所及び所在地Label.Size = New System.Drawing.Size(139, 58)
        弁済業務保証金の供託所及び所在地Label.TabIndex = 59
        弁済業務保証金の供託所及び所在地Label.Text = "弁済業務保証金の供託所及び所在地:"
        '
        'ブラウザコードLabel
        '
        ブラウザコードLabel.AutoSize = True
        ブラウザコードLabel.Location = New System.Drawing.Point(188, 682)
        ブラウザコードLabel.Name = "ブラウザコードLabel"
        ブラウザコードLabel.Size = New System.Drawing.Size(87, 15)
        ブラウザコードLabel.TabIndex = 61
        ブラウザコードLabel.Text = "ブラウザコード:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(349, 358)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(22, 15)
        Label1.TabIndex = 63
        Label1.Text = "回"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(437, 382)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(22, 15)
        Label2.TabIndex = 64
        Label2.Text = "～"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(192, 722)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 15)
        Label3.TabIndex = 540
        Label3.Text = "接続文字列:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(819, 219)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(197, 15)
        Label4.TabIndex = 546
        Label4.Text = "全てのフォームを全面表示にする"
        '
        '会社ロゴLabel
        '
        会社ロゴLabel.AutoSize = True
        会社ロゴLabel.Location = New System.Drawing.Point(719, 72)
        会社ロゴLabel.Name = "会社ロゴLabel"
        会社ロゴLabel.Size = New System.Drawing.Size(63, 15)
        会社ロゴLabel.TabIndex = 548
        会社ロゴLabel.Text = "会社ロゴ:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(192, 758)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 15)
        Label5.TabIndex = 1106
        Label5.Text = "SSMSパス:"
        '
        'T会社情報BindingNavigator
        '
        Me.T会社情報BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T会社情報BindingNavigator.BindingSource = Me.T会社情報BindingSource
        Me.T会社情報BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T会社情報BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T会社情報BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T会社情報BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T会社情報BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T会社情報BindingNavigatorSaveItem})
        Me.T会社情報BindingNavigator.Location = New System.Drawing.Point(0, 825)
        Me.T会社情報BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T会社情報BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T会社情報BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T会社情報BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T会社情報BindingNavigator.Name = "T会社情報BindingNavigator"
        Me.T会社情報BindingNavigator.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.T会社情報BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T会社情報BindingNavigator.Size = New System.Drawing.Size(1283, 27)
        Me.T会社情報BindingNavigator.TabIndex = 0
        Me.T会社情報BindingNavigator.Text = "BindingNavigator1"
        Me.T会社情報BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(49, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'T会社情報BindingNavigatorSaveItem
        '
        Me.T会社情報BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T会社情報BindingNavigatorSaveItem.Image = CType(resources.GetObject("T会社情報BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T会社情報BindingNavigatorSaveItem.Name = "T会社情報BindingNavigatorSaveItem"
        Me.T会社情報BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T会社情報BindingNavigatorSaveItem.Text = "データの保存"
        '
        '会社名TextBox
        '
        Me.会社名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "会社名", True))
        Me.会社名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.会社名TextBox.Location = New System.Drawing.Point(285, 102)
        Me.会社名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.会社名TextBox.Name = "会社名TextBox"
        Me.会社名TextBox.Size = New System.Drawing.Size(352, 22)
        Me.会社名TextBox.TabIndex = 0
        '
        '郵便番号TextBox
        '
        Me.郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "郵便番号", True))
        Me.郵便番号TextBox.Location = New System.Drawing.Point(285, 158)
        Me.郵便番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.郵便番号TextBox.Name = "郵便番号TextBox"
        Me.郵便番号TextBox.Size = New System.Drawing.Size(200, 22)
        Me.郵便番号TextBox.TabIndex = 2
        '
        '住所１TextBox
        '
        Me.住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "住所１", True))
        Me.住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所１TextBox.Location = New System.Drawing.Point(285, 188)
        Me.住所１TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.住所１TextBox.Name = "住所１TextBox"
        Me.住所１TextBox.Size = New System.Drawing.Size(352, 22)
        Me.住所１TextBox.TabIndex = 3
        '
        '住所２TextBox
        '
        Me.住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "住所２", True))
        Me.住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所２TextBox.Location = New System.Drawing.Point(285, 212)
        Me.住所２TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.住所２TextBox.Name = "住所２TextBox"
        Me.住所２TextBox.Size = New System.Drawing.Size(352, 22)
        Me.住所２TextBox.TabIndex = 4
        '
        '代表者氏名TextBox
        '
        Me.代表者氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "代表者氏名", True))
        Me.代表者氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代表者氏名TextBox.Location = New System.Drawing.Point(285, 132)
        Me.代表者氏名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.代表者氏名TextBox.Name = "代表者氏名TextBox"
        Me.代表者氏名TextBox.Size = New System.Drawing.Size(352, 22)
        Me.代表者氏名TextBox.TabIndex = 1
        '
        '電話番号TextBox
        '
        Me.電話番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "電話番号", True))
        Me.電話番号TextBox.Location = New System.Drawing.Point(285, 242)
        Me.電話番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.電話番号TextBox.Name = "電話番号TextBox"
        Me.電話番号TextBox.Size = New System.Drawing.Size(113, 22)
        Me.電話番号TextBox.TabIndex = 5
        '
        'ＦＡＸTextBox
        '
        Me.ＦＡＸTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "ＦＡＸ", True))
        Me.ＦＡＸTextBox.Location = New System.Drawing.Point(285, 272)
        Me.ＦＡＸTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ＦＡＸTextBox.Name = "ＦＡＸTextBox"
        Me.ＦＡＸTextBox.Size = New System.Drawing.Size(113, 22)
        Me.ＦＡＸTextBox.TabIndex = 6
        '
        'Ｅ_ＭａｉｌTextBox
        '
        Me.Ｅ_ＭａｉｌTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "Ｅ－Ｍａｉｌ", True))
        Me.Ｅ_ＭａｉｌTextBox.Location = New System.Drawing.Point(285, 298)
        Me.Ｅ_ＭａｉｌTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Ｅ_ＭａｉｌTextBox.Name = "Ｅ_ＭａｉｌTextBox"
        Me.Ｅ_ＭａｉｌTextBox.Size = New System.Drawing.Size(352, 22)
        Me.Ｅ_ＭａｉｌTextBox.TabIndex = 7
        '
        '登録番号TextBox
        '
        Me.登録番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "登録番号", True))
        Me.登録番号TextBox.Location = New System.Drawing.Point(523, 328)
        Me.登録番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.登録番号TextBox.Name = "登録番号TextBox"
        Me.登録番号TextBox.Size = New System.Drawing.Size(95, 22)
        Me.登録番号TextBox.TabIndex = 10
        '
        '更新回数TextBox
        '
        Me.更新回数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "更新回数", True))
        Me.更新回数TextBox.Location = New System.Drawing.Point(285, 355)
        Me.更新回数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.更新回数TextBox.Name = "更新回数TextBox"
        Me.更新回数TextBox.Size = New System.Drawing.Size(57, 22)
        Me.更新回数TextBox.TabIndex = 11
        '
        '登録年月日DateTimePicker
        '
        Me.登録年月日DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.T会社情報BindingSource, "登録年月日", True))
        Me.登録年月日DateTimePicker.Location = New System.Drawing.Point(285, 382)
        Me.登録年月日DateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.登録年月日DateTimePicker.Name = "登録年月日DateTimePicker"
        Me.登録年月日DateTimePicker.Size = New System.Drawing.Size(146, 22)
        Me.登録年月日DateTimePicker.TabIndex = 12
        '
        '有効期限年月日DateTimePicker
        '
        Me.有効期限年月日DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.T会社情報BindingSource, "有効期限年月日", True))
        Me.有効期限年月日DateTimePicker.Location = New System.Drawing.Point(467, 382)
        Me.有効期限年月日DateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.有効期限年月日DateTimePicker.Name = "有効期限年月日DateTimePicker"
        Me.有効期限年月日DateTimePicker.Size = New System.Drawing.Size(146, 22)
        Me.有効期限年月日DateTimePicker.TabIndex = 13
        '
        '主たる事務所の所在地TextBox
        '
        Me.主たる事務所の所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "主たる事務所の所在地", True))
        Me.主たる事務所の所在地TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.主たる事務所の所在地TextBox.Location = New System.Drawing.Point(283, 414)
        Me.主たる事務所の所在地TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.主たる事務所の所在地TextBox.Multiline = True
        Me.主たる事務所の所在地TextBox.Name = "主たる事務所の所在地TextBox"
        Me.主たる事務所の所在地TextBox.Size = New System.Drawing.Size(352, 62)
        Me.主たる事務所の所在地TextBox.TabIndex = 14
        '
        '銀行名TextBox
        '
        Me.銀行名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "銀行名", True))
        Me.銀行名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.銀行名TextBox.Location = New System.Drawing.Point(795, 244)
        Me.銀行名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行名TextBox.Name = "銀行名TextBox"
        Me.銀行名TextBox.Size = New System.Drawing.Size(351, 22)
        Me.銀行名TextBox.TabIndex = 21
        '
        '銀行支店名TextBox
        '
        Me.銀行支店名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "銀行支店名", True))
        Me.銀行支店名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.銀行支店名TextBox.Location = New System.Drawing.Point(795, 272)
        Me.銀行支店名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行支店名TextBox.Name = "銀行支店名TextBox"
        Me.銀行支店名TextBox.Size = New System.Drawing.Size(351, 22)
        Me.銀行支店名TextBox.TabIndex = 22
        '
        '口座種別TextBox
        '
        Me.口座種別TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "口座種別", True))
        Me.口座種別TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.口座種別TextBox.Location = New System.Drawing.Point(795, 300)
        Me.口座種別TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.口座種別TextBox.Name = "口座種別TextBox"
        Me.口座種別TextBox.Size = New System.Drawing.Size(81, 22)
        Me.口座種別TextBox.TabIndex = 23
        '
        '口座番号TextBox
        '
        Me.口座番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "口座番号", True))
        Me.口座番号TextBox.Location = New System.Drawing.Point(795, 328)
        Me.口座番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.口座番号TextBox.Name = "口座番号TextBox"
        Me.口座番号TextBox.Size = New System.Drawing.Size(81, 22)
        Me.口座番号TextBox.TabIndex = 24
        '
        '口座名義TextBox
        '
        Me.口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "口座名義", True))
        Me.口座名義TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.口座名義TextBox.Location = New System.Drawing.Point(795, 356)
        Me.口座名義TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.口座名義TextBox.Name = "口座名義TextBox"
        Me.口座名義TextBox.Size = New System.Drawing.Size(351, 22)
        Me.口座名義TextBox.TabIndex = 25
        '
        '口座名義フリガナTextBox
        '
        Me.口座名義フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "口座名義フリガナ", True))
        Me.口座名義フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.口座名義フリガナTextBox.Location = New System.Drawing.Point(795, 385)
        Me.口座名義フリガナTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.口座名義フリガナTextBox.Name = "口座名義フリガナTextBox"
        Me.口座名義フリガナTextBox.Size = New System.Drawing.Size(351, 22)
        Me.口座名義フリガナTextBox.TabIndex = 26
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.メール署名TextBox.Location = New System.Drawing.Point(795, 414)
        Me.メール署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.メール署名TextBox.Size = New System.Drawing.Size(351, 120)
        Me.メール署名TextBox.TabIndex = 27
        '
        '画像フォルダパスTextBox
        '
        Me.画像フォルダパスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "画像フォルダパス", True))
        Me.画像フォルダパスTextBox.Location = New System.Drawing.Point(795, 541)
        Me.画像フォルダパスTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.画像フォルダパスTextBox.Name = "画像フォルダパスTextBox"
        Me.画像フォルダパスTextBox.Size = New System.Drawing.Size(351, 22)
        Me.画像フォルダパスTextBox.TabIndex = 28
        '
        '画像フォルダパス２TextBox
        '
        Me.画像フォルダパス２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "画像フォルダパス２", True))
        Me.画像フォルダパス２TextBox.Location = New System.Drawing.Point(795, 569)
        Me.画像フォルダパス２TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.画像フォルダパス２TextBox.Name = "画像フォルダパス２TextBox"
        Me.画像フォルダパス２TextBox.Size = New System.Drawing.Size(351, 22)
        Me.画像フォルダパス２TextBox.TabIndex = 29
        '
        '画像フォルダパス３TextBox
        '
        Me.画像フォルダパス３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "画像フォルダパス３", True))
        Me.画像フォルダパス３TextBox.Location = New System.Drawing.Point(795, 597)
        Me.画像フォルダパス３TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.画像フォルダパス３TextBox.Name = "画像フォルダパス３TextBox"
        Me.画像フォルダパス３TextBox.Size = New System.Drawing.Size(351, 22)
        Me.画像フォルダパス３TextBox.TabIndex = 30
        '
        '画像フォルダパス４TextBox
        '
        Me.画像フォルダパス４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "画像フォルダパス４", True))
        Me.画像フォルダパス４TextBox.Location = New System.Drawing.Point(795, 625)
        Me.画像フォルダパス４TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.画像フォルダパス４TextBox.Name = "画像フォルダパス４TextBox"
        Me.画像フォルダパス４TextBox.Size = New System.Drawing.Size(351, 22)
        Me.画像フォルダパス４TextBox.TabIndex = 31
        '
        'ＰＤＦフォルダパスTextBox
        '
        Me.ＰＤＦフォルダパスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "ＰＤＦフォルダパス", True))
        Me.ＰＤＦフォルダパスTextBox.Location = New System.Drawing.Point(795, 653)
        Me.ＰＤＦフォルダパスTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ＰＤＦフォルダパスTextBox.Name = "ＰＤＦフォルダパスTextBox"
        Me.ＰＤＦフォルダパスTextBox.Size = New System.Drawing.Size(351, 22)
        Me.ＰＤＦフォルダパスTextBox.TabIndex = 32
        '
        '宅地建物取引業保証協会の名称及び所在地TextBox
        '
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "宅地建物取引業保証協会の名称及び所在地", True))
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Location = New System.Drawing.Point(283, 481)
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Multiline = True
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Name = "宅地建物取引業保証協会の名称及び所在地TextBox"
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Size = New System.Drawing.Size(352, 62)
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.TabIndex = 15
        '
        '所属地方本部の名前及び所在地TextBox
        '
        Me.所属地方本部の名前及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "所属地方本部の名前及び所在地", True))
        Me.所属地方本部の名前及び所在地TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.所属地方本部の名前及び所在地TextBox.Location = New System.Drawing.Point(283, 548)
        Me.所属地方本部の名前及び所在地TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.所属地方本部の名前及び所在地TextBox.Multiline = True
        Me.所属地方本部の名前及び所在地TextBox.Name = "所属地方本部の名前及び所在地TextBox"
        Me.所属地方本部の名前及び所在地TextBox.Size = New System.Drawing.Size(352, 62)
        Me.所属地方本部の名前及び所在地TextBox.TabIndex = 16
        '
        '弁済業務保証金の供託所及び所在地TextBox
        '
        Me.弁済業務保証金の供託所及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "弁済業務保証金の供託所及び所在地", True))
        Me.弁済業務保証金の供託所及び所在地TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.弁済業務保証金の供託所及び所在地TextBox.Location = New System.Drawing.Point(283, 615)
        Me.弁済業務保証金の供託所及び所在地TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.弁済業務保証金の供託所及び所在地TextBox.Multiline = True
        Me.弁済業務保証金の供託所及び所在地TextBox.Name = "弁済業務保証金の供託所及び所在地TextBox"
        Me.弁済業務保証金の供託所及び所在地TextBox.Size = New System.Drawing.Size(352, 62)
        Me.弁済業務保証金の供託所及び所在地TextBox.TabIndex = 17
        '
        'ブラウザコードTextBox
        '
        Me.ブラウザコードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "ブラウザコード", True))
        Me.ブラウザコードTextBox.Location = New System.Drawing.Point(284, 682)
        Me.ブラウザコードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ブラウザコードTextBox.Multiline = True
        Me.ブラウザコードTextBox.Name = "ブラウザコードTextBox"
        Me.ブラウザコードTextBox.Size = New System.Drawing.Size(862, 32)
        Me.ブラウザコードTextBox.TabIndex = 18
        '
        '会社ロゴPictureBox
        '
        Me.会社ロゴPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.会社ロゴPictureBox.Location = New System.Drawing.Point(795, 72)
        Me.会社ロゴPictureBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.会社ロゴPictureBox.Name = "会社ロゴPictureBox"
        Me.会社ロゴPictureBox.Size = New System.Drawing.Size(112, 102)
        Me.会社ロゴPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.会社ロゴPictureBox.TabIndex = 490
        Me.会社ロゴPictureBox.TabStop = False
        Me.ToolTip.SetToolTip(Me.会社ロゴPictureBox, "「\Photos\Logos_Fudousan」フォルダに「Logo.bmp」のファイル名で保存して下さい。")
        '
        '都道府県ComboBox
        '
        Me.都道府県ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "都道府県", True))
        Me.都道府県ComboBox.FormattingEnabled = True
        Me.都道府県ComboBox.Items.AddRange(New Object() {"国土交通省", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県"})
        Me.都道府県ComboBox.Location = New System.Drawing.Point(285, 328)
        Me.都道府県ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.都道府県ComboBox.Name = "都道府県ComboBox"
        Me.都道府県ComboBox.Size = New System.Drawing.Size(121, 23)
        Me.都道府県ComboBox.TabIndex = 8
        '
        '管轄ComboBox
        '
        Me.管轄ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "管轄", True))
        Me.管轄ComboBox.FormattingEnabled = True
        Me.管轄ComboBox.Items.AddRange(New Object() {"大臣", "知事"})
        Me.管轄ComboBox.Location = New System.Drawing.Point(413, 328)
        Me.管轄ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.管轄ComboBox.Name = "管轄ComboBox"
        Me.管轄ComboBox.Size = New System.Drawing.Size(71, 23)
        Me.管轄ComboBox.TabIndex = 9
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(597, 35)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(200, 20)
        Me.キャプションLabel.TabIndex = 494
        '
        '閉じるButton
        '
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(91, 30)
        Me.閉じるButton.TabIndex = 530
        Me.閉じるButton.Text = "閉じる"
        Me.ToolTip.SetToolTip(Me.閉じるButton, "閉じる")
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.Location = New System.Drawing.Point(108, 12)
        Me.保存Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(91, 30)
        Me.保存Button.TabIndex = 531
        Me.保存Button.Text = "保存"
        Me.ToolTip.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '全削除Button
        '
        Me.全削除Button.ForeColor = System.Drawing.Color.Red
        Me.全削除Button.Location = New System.Drawing.Point(978, 72)
        Me.全削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.全削除Button.Name = "全削除Button"
        Me.全削除Button.Size = New System.Drawing.Size(168, 30)
        Me.全削除Button.TabIndex = 532
        Me.全削除Button.TabStop = False
        Me.全削除Button.Text = "会社情報削除"
        Me.ToolTip.SetToolTip(Me.全削除Button, "全削除")
        Me.全削除Button.UseVisualStyleBackColor = True
        '
        'エクスポートButton
        '
        Me.エクスポートButton.ForeColor = System.Drawing.Color.Blue
        Me.エクスポートButton.Location = New System.Drawing.Point(12, 198)
        Me.エクスポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.エクスポートButton.Name = "エクスポートButton"
        Me.エクスポートButton.Size = New System.Drawing.Size(136, 30)
        Me.エクスポートButton.TabIndex = 534
        Me.エクスポートButton.Text = "エクスポート"
        Me.ToolTip.SetToolTip(Me.エクスポートButton, "エクスポート")
        Me.エクスポートButton.UseVisualStyleBackColor = True
        Me.エクスポートButton.Visible = False
        '
        'インポートButton
        '
        Me.インポートButton.ForeColor = System.Drawing.Color.Blue
        Me.インポートButton.Location = New System.Drawing.Point(12, 232)
        Me.インポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.インポートButton.Name = "インポートButton"
        Me.インポートButton.Size = New System.Drawing.Size(136, 30)
        Me.インポートButton.TabIndex = 535
        Me.インポートButton.Text = "インポート"
        Me.ToolTip.SetToolTip(Me.インポートButton, "インポート")
        Me.インポートButton.UseVisualStyleBackColor = True
        Me.インポートButton.Visible = False
        '
        '一括エクスポートButton
        '
        Me.一括エクスポートButton.ForeColor = System.Drawing.Color.Red
        Me.一括エクスポートButton.Location = New System.Drawing.Point(978, 174)
        Me.一括エクスポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.一括エクスポートButton.Name = "一括エクスポートButton"
        Me.一括エクスポートButton.Size = New System.Drawing.Size(168, 30)
        Me.一括エクスポートButton.TabIndex = 536
        Me.一括エクスポートButton.Text = "一括エクスポート他"
        Me.ToolTip.SetToolTip(Me.一括エクスポートButton, "一括エクスポート")
        Me.一括エクスポートButton.UseVisualStyleBackColor = True
        '
        '一括インポートButton
        '
        Me.一括インポートButton.ForeColor = System.Drawing.Color.Red
        Me.一括インポートButton.Location = New System.Drawing.Point(12, 306)
        Me.一括インポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.一括インポートButton.Name = "一括インポートButton"
        Me.一括インポートButton.Size = New System.Drawing.Size(136, 30)
        Me.一括インポートButton.TabIndex = 537
        Me.一括インポートButton.Text = "一括インポート"
        Me.ToolTip.SetToolTip(Me.一括インポートButton, "一括インポート")
        Me.一括インポートButton.UseVisualStyleBackColor = True
        Me.一括インポートButton.Visible = False
        '
        '市区町村情報Button
        '
        Me.市区町村情報Button.Location = New System.Drawing.Point(1005, 302)
        Me.市区町村情報Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.市区町村情報Button.Name = "市区町村情報Button"
        Me.市区町村情報Button.Size = New System.Drawing.Size(136, 30)
        Me.市区町村情報Button.TabIndex = 538
        Me.市区町村情報Button.Text = "市区町村情報"
        Me.ToolTip.SetToolTip(Me.市区町村情報Button, "市区町村情報")
        Me.市区町村情報Button.UseVisualStyleBackColor = True
        Me.市区町村情報Button.Visible = False
        '
        'テーブル一括削除Button
        '
        Me.テーブル一括削除Button.ForeColor = System.Drawing.Color.Red
        Me.テーブル一括削除Button.Location = New System.Drawing.Point(978, 106)
        Me.テーブル一括削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.テーブル一括削除Button.Name = "テーブル一括削除Button"
        Me.テーブル一括削除Button.Size = New System.Drawing.Size(168, 30)
        Me.テーブル一括削除Button.TabIndex = 541
        Me.テーブル一括削除Button.Text = "テーブル一括削除"
        Me.ToolTip.SetToolTip(Me.テーブル一括削除Button, "テーブル一括削除")
        Me.テーブル一括削除Button.UseVisualStyleBackColor = True
        '
        'ユーザー管理Button
        '
        Me.ユーザー管理Button.ForeColor = System.Drawing.Color.Red
        Me.ユーザー管理Button.Location = New System.Drawing.Point(204, 12)
        Me.ユーザー管理Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ユーザー管理Button.Name = "ユーザー管理Button"
        Me.ユーザー管理Button.Size = New System.Drawing.Size(136, 30)
        Me.ユーザー管理Button.TabIndex = 542
        Me.ユーザー管理Button.Text = "ユーザー管理"
        Me.ToolTip.SetToolTip(Me.ユーザー管理Button, "テーブル一括削除")
        Me.ユーザー管理Button.UseVisualStyleBackColor = True
        Me.ユーザー管理Button.Visible = False
        '
        '接続文字列TextBox
        '
        Me.接続文字列TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "接続文字列", True))
        Me.接続文字列TextBox.Location = New System.Drawing.Point(284, 720)
        Me.接続文字列TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.接続文字列TextBox.Multiline = True
        Me.接続文字列TextBox.Name = "接続文字列TextBox"
        Me.接続文字列TextBox.Size = New System.Drawing.Size(862, 32)
        Me.接続文字列TextBox.TabIndex = 19
        '
        '全面表示CheckBox
        '
        Me.全面表示CheckBox.AutoSize = True
        Me.全面表示CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T会社情報BindingSource, "全面表示", True))
        Me.全面表示CheckBox.Location = New System.Drawing.Point(795, 219)
        Me.全面表示CheckBox.Name = "全面表示CheckBox"
        Me.全面表示CheckBox.Size = New System.Drawing.Size(18, 17)
        Me.全面表示CheckBox.TabIndex = 544
        Me.全面表示CheckBox.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'プロダクトキーTextBox
        '
        Me.プロダクトキーTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "プロダクトキー", True))
        Me.プロダクトキーTextBox.Location = New System.Drawing.Point(496, 730)
        Me.プロダクトキーTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.プロダクトキーTextBox.Name = "プロダクトキーTextBox"
        Me.プロダクトキーTextBox.Size = New System.Drawing.Size(351, 22)
        Me.プロダクトキーTextBox.TabIndex = 547
        '
        'バックアップButton
        '
        Me.バックアップButton.ForeColor = System.Drawing.Color.Red
        Me.バックアップButton.Location = New System.Drawing.Point(978, 140)
        Me.バックアップButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.バックアップButton.Name = "バックアップButton"
        Me.バックアップButton.Size = New System.Drawing.Size(168, 30)
        Me.バックアップButton.TabIndex = 1101
        Me.バックアップButton.Text = "バックアップ"
        Me.バックアップButton.UseVisualStyleBackColor = True
        '
        'フォルダを開くLinkLabel
        '
        Me.フォルダを開くLinkLabel.AutoSize = True
        Me.フォルダを開くLinkLabel.Location = New System.Drawing.Point(806, 188)
        Me.フォルダを開くLinkLabel.Name = "フォルダを開くLinkLabel"
        Me.フォルダを開くLinkLabel.Size = New System.Drawing.Size(84, 15)
        Me.フォルダを開くLinkLabel.TabIndex = 1102
        Me.フォルダを開くLinkLabel.TabStop = True
        Me.フォルダを開くLinkLabel.Text = "フォルダを開く"
        '
        'フォルダを開くLinkLabel2
        '
        Me.フォルダを開くLinkLabel2.AutoSize = True
        Me.フォルダを開くLinkLabel2.Location = New System.Drawing.Point(1062, 219)
        Me.フォルダを開くLinkLabel2.Name = "フォルダを開くLinkLabel2"
        Me.フォルダを開くLinkLabel2.Size = New System.Drawing.Size(84, 15)
        Me.フォルダを開くLinkLabel2.TabIndex = 1103
        Me.フォルダを開くLinkLabel2.TabStop = True
        Me.フォルダを開くLinkLabel2.Text = "フォルダを開く"
        '
        'SSMSLinkLabel
        '
        Me.SSMSLinkLabel.AutoSize = True
        Me.SSMSLinkLabel.Location = New System.Drawing.Point(1101, 804)
        Me.SSMSLinkLabel.Name = "SSMSLinkLabel"
        Me.SSMSLinkLabel.Size = New System.Drawing.Size(45, 15)
        Me.SSMSLinkLabel.TabIndex = 1104
        Me.SSMSLinkLabel.TabStop = True
        Me.SSMSLinkLabel.Text = "SSMS"
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.TセキュリティTableAdapter = Nothing
        Me.TableAdapterManager.Tその他コンボTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T予定表TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Me.T会社情報TableAdapter
        Me.TableAdapterManager.T保証人TableAdapter = Nothing
        Me.TableAdapterManager.T修理TableAdapter = Nothing
        Me.TableAdapterManager.T借主TableAdapter = Nothing
        Me.TableAdapterManager.T入居者TableAdapter = Nothing
        Me.TableAdapterManager.T市区町村TableAdapter = Nothing
        Me.TableAdapterManager.T役職TableAdapter = Nothing
        Me.TableAdapterManager.T手紙文TableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T担当者TableAdapter = Nothing
        Me.TableAdapterManager.T担当者履歴TableAdapter = Nothing
        Me.TableAdapterManager.T損害保険TableAdapter = Nothing
        Me.TableAdapterManager.T支払TableAdapter = Nothing
        Me.TableAdapterManager.T構造TableAdapter = Nothing
        Me.TableAdapterManager.T物件台帳TableAdapter = Nothing
        Me.TableAdapterManager.T物件情報TableAdapter = Nothing
        Me.TableAdapterManager.T等級TableAdapter = Nothing
        Me.TableAdapterManager.T管理TableAdapter = Nothing
        Me.TableAdapterManager.T設備項目TableAdapter = Nothing
        Me.TableAdapterManager.T貸主TableAdapter = Nothing
        Me.TableAdapterManager.T賃貸履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署TableAdapter = Nothing
        Me.TableAdapterManager.T都道府県TableAdapter = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T間取りTableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SSMSパスTextBox
        '
        Me.SSMSパスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "SSMSパス", True))
        Me.SSMSパスTextBox.Location = New System.Drawing.Point(283, 758)
        Me.SSMSパスTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SSMSパスTextBox.Multiline = True
        Me.SSMSパスTextBox.Name = "SSMSパスTextBox"
        Me.SSMSパスTextBox.Size = New System.Drawing.Size(862, 32)
        Me.SSMSパスTextBox.TabIndex = 20
        '
        '会社情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 852)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.SSMSパスTextBox)
        Me.Controls.Add(Me.SSMSLinkLabel)
        Me.Controls.Add(Me.フォルダを開くLinkLabel2)
        Me.Controls.Add(Me.フォルダを開くLinkLabel)
        Me.Controls.Add(Me.バックアップButton)
        Me.Controls.Add(会社ロゴLabel)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.全面表示CheckBox)
        Me.Controls.Add(Me.ユーザー管理Button)
        Me.Controls.Add(Me.テーブル一括削除Button)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.接続文字列TextBox)
        Me.Controls.Add(Me.市区町村情報Button)
        Me.Controls.Add(Me.一括インポートButton)
        Me.Controls.Add(Me.一括エクスポートButton)
        Me.Controls.Add(Me.インポートButton)
        Me.Controls.Add(Me.エクスポートButton)
        Me.Controls.Add(Me.全削除Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.管轄ComboBox)
        Me.Controls.Add(Me.都道府県ComboBox)
        Me.Controls.Add(Me.会社ロゴPictureBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(会社名Label)
        Me.Controls.Add(Me.会社名TextBox)
        Me.Controls.Add(郵便番号Label)
        Me.Controls.Add(Me.郵便番号TextBox)
        Me.Controls.Add(住所１Label)
        Me.Controls.Add(Me.住所１TextBox)
        Me.Controls.Add(住所２Label)
        Me.Controls.Add(Me.住所２TextBox)
        Me.Controls.Add(代表者氏名Label)
        Me.Controls.Add(Me.代表者氏名TextBox)
        Me.Controls.Add(電話番号Label)
        Me.Controls.Add(Me.電話番号TextBox)
        Me.Controls.Add(ＦＡＸLabel)
        Me.Controls.Add(Me.ＦＡＸTextBox)
        Me.Controls.Add(Ｅ_ＭａｉｌLabel)
        Me.Controls.Add(Me.Ｅ_ＭａｉｌTextBox)
        Me.Controls.Add(都道府県Label)
        Me.Controls.Add(管轄Label)
        Me.Controls.Add(登録番号Label)
        Me.Controls.Add(Me.登録番号TextBox)
        Me.Controls.Add(更新回数Label)
        Me.Controls.Add(Me.更新回数TextBox)
        Me.Controls.Add(Me.登録年月日DateTimePicker)
        Me.Controls.Add(有効期限年月日Label)
        Me.Controls.Add(Me.有効期限年月日DateTimePicker)
        Me.Controls.Add(主たる事務所の所在地Label)
        Me.Controls.Add(Me.主たる事務所の所在地TextBox)
        Me.Controls.Add(銀行名Label)
        Me.Controls.Add(Me.銀行名TextBox)
        Me.Controls.Add(銀行支店名Label)
        Me.Controls.Add(Me.銀行支店名TextBox)
        Me.Controls.Add(口座種別Label)
        Me.Controls.Add(Me.口座種別TextBox)
        Me.Controls.Add(口座番号Label)
        Me.Controls.Add(Me.口座番号TextBox)
        Me.Controls.Add(口座名義Label)
        Me.Controls.Add(Me.口座名義TextBox)
        Me.Controls.Add(口座名義フリガナLabel)
        Me.Controls.Add(Me.口座名義フリガナTextBox)
        Me.Controls.Add(メール署名Label)
        Me.Controls.Add(Me.メール署名TextBox)
        Me.Controls.Add(画像フォルダパスLabel)
        Me.Controls.Add(Me.画像フォルダパスTextBox)
        Me.Controls.Add(画像フォルダパス２Label)
        Me.Controls.Add(Me.画像フォルダパス２TextBox)
        Me.Controls.Add(画像フォルダパス３Label)
        Me.Controls.Add(Me.画像フォルダパス３TextBox)
        Me.Controls.Add(画像フォルダパス４Label)
        Me.Controls.Add(Me.画像フォルダパス４TextBox)
        Me.Controls.Add(ＰＤＦフォルダパスLabel)
        Me.Controls.Add(Me.ＰＤＦフォルダパスTextBox)
        Me.Controls.Add(宅地建物取引業保証協会の名称及び所在地Label)
        Me.Controls.Add(Me.宅地建物取引業保証協会の名称及び所在地TextBox)
        Me.Controls.Add(所属地方本部の名前及び所在地Label)
        Me.Controls.Add(Me.所属地方本部の名前及び所在地TextBox)
        Me.Controls.Add(弁済業務保証金の供託所及び所在地Label)
        Me.Controls.Add(Me.弁済業務保証金の供託所及び所在地TextBox)
        Me.Controls.Add(ブラウザコードLabel)
        Me.Controls.Add(Me.ブラウザコードTextBox)
        Me.Controls.Add(Me.プロダクトキーTextBox)
        Me.Controls.Add(Me.T会社情報BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "会社情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会社情報"
        CType(Me.T会社情報BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T会社情報BindingNavigator.ResumeLayout(False)
        Me.T会社情報BindingNavigator.PerformLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.会社ロゴPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T会社情報BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T会社情報TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T会社情報BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T会社情報BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 会社名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 住所２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 代表者氏名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 電話番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ＦＡＸTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ｅ_ＭａｉｌTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 登録番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 更新回数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 登録年月日DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents 有効期限年月日DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents 主たる事務所の所在地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 銀行名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 銀行支店名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 口座種別TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 口座番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 口座名義TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 口座名義フリガナTextBox As System.Windows.Forms.TextBox
    Friend WithEvents メール署名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 画像フォルダパスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 画像フォルダパス２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 画像フォルダパス３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 画像フォルダパス４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ＰＤＦフォルダパスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 宅地建物取引業保証協会の名称及び所在地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 所属地方本部の名前及び所在地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 弁済業務保証金の供託所及び所在地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ブラウザコードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 会社ロゴPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents 都道府県ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 管轄ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 全削除Button As System.Windows.Forms.Button
    Friend WithEvents エクスポートButton As System.Windows.Forms.Button
    Friend WithEvents インポートButton As System.Windows.Forms.Button
    Friend WithEvents 一括エクスポートButton As System.Windows.Forms.Button
    Friend WithEvents 一括インポートButton As System.Windows.Forms.Button
    Friend WithEvents 市区町村情報Button As System.Windows.Forms.Button
    Friend WithEvents 接続文字列TextBox As System.Windows.Forms.TextBox
    Friend WithEvents テーブル一括削除Button As System.Windows.Forms.Button
    Friend WithEvents ユーザー管理Button As System.Windows.Forms.Button
    Friend WithEvents 全面表示CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents プロダクトキーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents バックアップButton As System.Windows.Forms.Button
    Friend WithEvents フォルダを開くLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents フォルダを開くLinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents SSMSLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SSMSパスTextBox As TextBox
End Class
