<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設備登録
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
        Dim 設備１Label As System.Windows.Forms.Label
        Dim 設備２Label As System.Windows.Forms.Label
        Dim 設備３Label As System.Windows.Forms.Label
        Dim 設備４Label As System.Windows.Forms.Label
        Dim 設備５Label As System.Windows.Forms.Label
        Dim 設備６Label As System.Windows.Forms.Label
        Dim 設備７Label As System.Windows.Forms.Label
        Dim 設備８Label As System.Windows.Forms.Label
        Dim 設備９Label As System.Windows.Forms.Label
        Dim 設備１０Label As System.Windows.Forms.Label
        Dim 設備１１Label As System.Windows.Forms.Label
        Dim 設備１２Label As System.Windows.Forms.Label
        Dim 設備１３Label As System.Windows.Forms.Label
        Dim 設備１４Label As System.Windows.Forms.Label
        Dim 設備１５Label As System.Windows.Forms.Label
        Dim 設備１６Label As System.Windows.Forms.Label
        Dim 設備１７Label As System.Windows.Forms.Label
        Dim 設備１８Label As System.Windows.Forms.Label
        Dim 設備１９Label As System.Windows.Forms.Label
        Dim 設備２０Label As System.Windows.Forms.Label
        Dim 設備２１Label As System.Windows.Forms.Label
        Dim 設備２２Label As System.Windows.Forms.Label
        Dim 設備２３Label As System.Windows.Forms.Label
        Dim 設備２４Label As System.Windows.Forms.Label
        Dim 設備２５Label As System.Windows.Forms.Label
        Dim 設備２６Label As System.Windows.Forms.Label
        Dim 設備２７Label As System.Windows.Forms.Label
        Dim 設備２８Label As System.Windows.Forms.Label
        Dim 設備２９Label As System.Windows.Forms.Label
        Dim 設備３０Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設備登録))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.削除Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.注意事項LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T設備項目BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T設備項目TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T設備項目TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T設備項目BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.T設備項目BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Equipment1TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment2TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment3TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment4TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment5TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment6TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment7TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment8TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment9TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment10TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment11TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment12TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment13TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment14TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment15TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment16TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment17TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment18TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment19TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment20TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment21TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment22TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment23TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment24TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment25TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment26TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment27TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment28TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment29TextBox = New System.Windows.Forms.TextBox()
        Me.Equipment30TextBox = New System.Windows.Forms.TextBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.ロック = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        設備１Label = New System.Windows.Forms.Label()
        設備２Label = New System.Windows.Forms.Label()
        設備３Label = New System.Windows.Forms.Label()
        設備４Label = New System.Windows.Forms.Label()
        設備５Label = New System.Windows.Forms.Label()
        設備６Label = New System.Windows.Forms.Label()
        設備７Label = New System.Windows.Forms.Label()
        設備８Label = New System.Windows.Forms.Label()
        設備９Label = New System.Windows.Forms.Label()
        設備１０Label = New System.Windows.Forms.Label()
        設備１１Label = New System.Windows.Forms.Label()
        設備１２Label = New System.Windows.Forms.Label()
        設備１３Label = New System.Windows.Forms.Label()
        設備１４Label = New System.Windows.Forms.Label()
        設備１５Label = New System.Windows.Forms.Label()
        設備１６Label = New System.Windows.Forms.Label()
        設備１７Label = New System.Windows.Forms.Label()
        設備１８Label = New System.Windows.Forms.Label()
        設備１９Label = New System.Windows.Forms.Label()
        設備２０Label = New System.Windows.Forms.Label()
        設備２１Label = New System.Windows.Forms.Label()
        設備２２Label = New System.Windows.Forms.Label()
        設備２３Label = New System.Windows.Forms.Label()
        設備２４Label = New System.Windows.Forms.Label()
        設備２５Label = New System.Windows.Forms.Label()
        設備２６Label = New System.Windows.Forms.Label()
        設備２７Label = New System.Windows.Forms.Label()
        設備２８Label = New System.Windows.Forms.Label()
        設備２９Label = New System.Windows.Forms.Label()
        設備３０Label = New System.Windows.Forms.Label()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T設備項目BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T設備項目BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T設備項目BindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '設備１Label
        '
        設備１Label.AutoSize = True
        設備１Label.Location = New System.Drawing.Point(109, 198)
        設備１Label.Name = "設備１Label"
        設備１Label.Size = New System.Drawing.Size(50, 15)
        設備１Label.TabIndex = 1
        設備１Label.Text = "設備１:"
        '
        '設備２Label
        '
        設備２Label.AutoSize = True
        設備２Label.Location = New System.Drawing.Point(109, 226)
        設備２Label.Name = "設備２Label"
        設備２Label.Size = New System.Drawing.Size(50, 15)
        設備２Label.TabIndex = 3
        設備２Label.Text = "設備２:"
        '
        '設備３Label
        '
        設備３Label.AutoSize = True
        設備３Label.Location = New System.Drawing.Point(109, 254)
        設備３Label.Name = "設備３Label"
        設備３Label.Size = New System.Drawing.Size(50, 15)
        設備３Label.TabIndex = 5
        設備３Label.Text = "設備３:"
        '
        '設備４Label
        '
        設備４Label.AutoSize = True
        設備４Label.Location = New System.Drawing.Point(109, 282)
        設備４Label.Name = "設備４Label"
        設備４Label.Size = New System.Drawing.Size(50, 15)
        設備４Label.TabIndex = 7
        設備４Label.Text = "設備４:"
        '
        '設備５Label
        '
        設備５Label.AutoSize = True
        設備５Label.Location = New System.Drawing.Point(109, 310)
        設備５Label.Name = "設備５Label"
        設備５Label.Size = New System.Drawing.Size(50, 15)
        設備５Label.TabIndex = 9
        設備５Label.Text = "設備５:"
        '
        '設備６Label
        '
        設備６Label.AutoSize = True
        設備６Label.Location = New System.Drawing.Point(109, 338)
        設備６Label.Name = "設備６Label"
        設備６Label.Size = New System.Drawing.Size(50, 15)
        設備６Label.TabIndex = 11
        設備６Label.Text = "設備６:"
        '
        '設備７Label
        '
        設備７Label.AutoSize = True
        設備７Label.Location = New System.Drawing.Point(109, 366)
        設備７Label.Name = "設備７Label"
        設備７Label.Size = New System.Drawing.Size(50, 15)
        設備７Label.TabIndex = 13
        設備７Label.Text = "設備７:"
        '
        '設備８Label
        '
        設備８Label.AutoSize = True
        設備８Label.Location = New System.Drawing.Point(109, 394)
        設備８Label.Name = "設備８Label"
        設備８Label.Size = New System.Drawing.Size(50, 15)
        設備８Label.TabIndex = 15
        設備８Label.Text = "設備８:"
        '
        '設備９Label
        '
        設備９Label.AutoSize = True
        設備９Label.Location = New System.Drawing.Point(109, 422)
        設備９Label.Name = "設備９Label"
        設備９Label.Size = New System.Drawing.Size(50, 15)
        設備９Label.TabIndex = 17
        設備９Label.Text = "設備９:"
        '
        '設備１０Label
        '
        設備１０Label.AutoSize = True
        設備１０Label.Location = New System.Drawing.Point(109, 450)
        設備１０Label.Name = "設備１０Label"
        設備１０Label.Size = New System.Drawing.Size(60, 15)
        設備１０Label.TabIndex = 19
        設備１０Label.Text = "設備１０:"
        '
        '設備１１Label
        '
        設備１１Label.AutoSize = True
        設備１１Label.Location = New System.Drawing.Point(506, 198)
        設備１１Label.Name = "設備１１Label"
        設備１１Label.Size = New System.Drawing.Size(60, 15)
        設備１１Label.TabIndex = 21
        設備１１Label.Text = "設備１１:"
        '
        '設備１２Label
        '
        設備１２Label.AutoSize = True
        設備１２Label.Location = New System.Drawing.Point(506, 226)
        設備１２Label.Name = "設備１２Label"
        設備１２Label.Size = New System.Drawing.Size(60, 15)
        設備１２Label.TabIndex = 23
        設備１２Label.Text = "設備１２:"
        '
        '設備１３Label
        '
        設備１３Label.AutoSize = True
        設備１３Label.Location = New System.Drawing.Point(506, 254)
        設備１３Label.Name = "設備１３Label"
        設備１３Label.Size = New System.Drawing.Size(60, 15)
        設備１３Label.TabIndex = 25
        設備１３Label.Text = "設備１３:"
        '
        '設備１４Label
        '
        設備１４Label.AutoSize = True
        設備１４Label.Location = New System.Drawing.Point(506, 282)
        設備１４Label.Name = "設備１４Label"
        設備１４Label.Size = New System.Drawing.Size(60, 15)
        設備１４Label.TabIndex = 27
        設備１４Label.Text = "設備１４:"
        '
        '設備１５Label
        '
        設備１５Label.AutoSize = True
        設備１５Label.Location = New System.Drawing.Point(506, 310)
        設備１５Label.Name = "設備１５Label"
        設備１５Label.Size = New System.Drawing.Size(60, 15)
        設備１５Label.TabIndex = 29
        設備１５Label.Text = "設備１５:"
        '
        '設備１６Label
        '
        設備１６Label.AutoSize = True
        設備１６Label.Location = New System.Drawing.Point(506, 338)
        設備１６Label.Name = "設備１６Label"
        設備１６Label.Size = New System.Drawing.Size(60, 15)
        設備１６Label.TabIndex = 31
        設備１６Label.Text = "設備１６:"
        '
        '設備１７Label
        '
        設備１７Label.AutoSize = True
        設備１７Label.Location = New System.Drawing.Point(506, 366)
        設備１７Label.Name = "設備１７Label"
        設備１７Label.Size = New System.Drawing.Size(60, 15)
        設備１７Label.TabIndex = 33
        設備１７Label.Text = "設備１７:"
        '
        '設備１８Label
        '
        設備１８Label.AutoSize = True
        設備１８Label.Location = New System.Drawing.Point(506, 394)
        設備１８Label.Name = "設備１８Label"
        設備１８Label.Size = New System.Drawing.Size(60, 15)
        設備１８Label.TabIndex = 35
        設備１８Label.Text = "設備１８:"
        '
        '設備１９Label
        '
        設備１９Label.AutoSize = True
        設備１９Label.Location = New System.Drawing.Point(506, 422)
        設備１９Label.Name = "設備１９Label"
        設備１９Label.Size = New System.Drawing.Size(60, 15)
        設備１９Label.TabIndex = 37
        設備１９Label.Text = "設備１９:"
        '
        '設備２０Label
        '
        設備２０Label.AutoSize = True
        設備２０Label.Location = New System.Drawing.Point(506, 450)
        設備２０Label.Name = "設備２０Label"
        設備２０Label.Size = New System.Drawing.Size(60, 15)
        設備２０Label.TabIndex = 39
        設備２０Label.Text = "設備２０:"
        '
        '設備２１Label
        '
        設備２１Label.AutoSize = True
        設備２１Label.Location = New System.Drawing.Point(904, 198)
        設備２１Label.Name = "設備２１Label"
        設備２１Label.Size = New System.Drawing.Size(60, 15)
        設備２１Label.TabIndex = 41
        設備２１Label.Text = "設備２１:"
        '
        '設備２２Label
        '
        設備２２Label.AutoSize = True
        設備２２Label.Location = New System.Drawing.Point(904, 226)
        設備２２Label.Name = "設備２２Label"
        設備２２Label.Size = New System.Drawing.Size(60, 15)
        設備２２Label.TabIndex = 43
        設備２２Label.Text = "設備２２:"
        '
        '設備２３Label
        '
        設備２３Label.AutoSize = True
        設備２３Label.Location = New System.Drawing.Point(904, 254)
        設備２３Label.Name = "設備２３Label"
        設備２３Label.Size = New System.Drawing.Size(60, 15)
        設備２３Label.TabIndex = 45
        設備２３Label.Text = "設備２３:"
        '
        '設備２４Label
        '
        設備２４Label.AutoSize = True
        設備２４Label.Location = New System.Drawing.Point(904, 282)
        設備２４Label.Name = "設備２４Label"
        設備２４Label.Size = New System.Drawing.Size(60, 15)
        設備２４Label.TabIndex = 47
        設備２４Label.Text = "設備２４:"
        '
        '設備２５Label
        '
        設備２５Label.AutoSize = True
        設備２５Label.Location = New System.Drawing.Point(904, 310)
        設備２５Label.Name = "設備２５Label"
        設備２５Label.Size = New System.Drawing.Size(60, 15)
        設備２５Label.TabIndex = 49
        設備２５Label.Text = "設備２５:"
        '
        '設備２６Label
        '
        設備２６Label.AutoSize = True
        設備２６Label.Location = New System.Drawing.Point(904, 338)
        設備２６Label.Name = "設備２６Label"
        設備２６Label.Size = New System.Drawing.Size(60, 15)
        設備２６Label.TabIndex = 51
        設備２６Label.Text = "設備２６:"
        '
        '設備２７Label
        '
        設備２７Label.AutoSize = True
        設備２７Label.Location = New System.Drawing.Point(904, 366)
        設備２７Label.Name = "設備２７Label"
        設備２７Label.Size = New System.Drawing.Size(60, 15)
        設備２７Label.TabIndex = 53
        設備２７Label.Text = "設備２７:"
        '
        '設備２８Label
        '
        設備２８Label.AutoSize = True
        設備２８Label.Location = New System.Drawing.Point(904, 394)
        設備２８Label.Name = "設備２８Label"
        設備２８Label.Size = New System.Drawing.Size(60, 15)
        設備２８Label.TabIndex = 55
        設備２８Label.Text = "設備２８:"
        '
        '設備２９Label
        '
        設備２９Label.AutoSize = True
        設備２９Label.Location = New System.Drawing.Point(904, 422)
        設備２９Label.Name = "設備２９Label"
        設備２９Label.Size = New System.Drawing.Size(60, 15)
        設備２９Label.TabIndex = 57
        設備２９Label.Text = "設備２９:"
        '
        '設備３０Label
        '
        設備３０Label.AutoSize = True
        設備３０Label.Location = New System.Drawing.Point(904, 450)
        設備３０Label.Name = "設備３０Label"
        設備３０Label.Size = New System.Drawing.Size(60, 15)
        設備３０Label.TabIndex = 59
        設備３０Label.Text = "設備３０:"
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(1138, 686)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 803
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        Me.削除Button.Visible = False
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(118, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 802
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.Location = New System.Drawing.Point(22, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 804
        Me.保存Button.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '注意事項LinkLabel
        '
        Me.注意事項LinkLabel.AutoSize = True
        Me.注意事項LinkLabel.Location = New System.Drawing.Point(1119, 15)
        Me.注意事項LinkLabel.Name = "注意事項LinkLabel"
        Me.注意事項LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.注意事項LinkLabel.TabIndex = 608
        Me.注意事項LinkLabel.TabStop = True
        Me.注意事項LinkLabel.Text = "注意事項"
        Me.ToolTip1.SetToolTip(Me.注意事項LinkLabel, "注意事項")
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T設備項目BindingSource
        '
        Me.T設備項目BindingSource.DataMember = "T設備項目"
        Me.T設備項目BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T設備項目TableAdapter
        '
        Me.T設備項目TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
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
        Me.TableAdapterManager.T設備項目TableAdapter = Me.T設備項目TableAdapter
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
        'T設備項目BindingNavigator
        '
        Me.T設備項目BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T設備項目BindingNavigator.BindingSource = Me.T設備項目BindingSource
        Me.T設備項目BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T設備項目BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T設備項目BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T設備項目BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T設備項目BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T設備項目BindingNavigatorSaveItem})
        Me.T設備項目BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T設備項目BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T設備項目BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T設備項目BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T設備項目BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T設備項目BindingNavigator.Name = "T設備項目BindingNavigator"
        Me.T設備項目BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T設備項目BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T設備項目BindingNavigator.TabIndex = 0
        Me.T設備項目BindingNavigator.Text = "BindingNavigator1"
        Me.T設備項目BindingNavigator.Visible = False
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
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
        'T設備項目BindingNavigatorSaveItem
        '
        Me.T設備項目BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T設備項目BindingNavigatorSaveItem.Image = CType(resources.GetObject("T設備項目BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T設備項目BindingNavigatorSaveItem.Name = "T設備項目BindingNavigatorSaveItem"
        Me.T設備項目BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T設備項目BindingNavigatorSaveItem.Text = "データの保存"
        '
        'Equipment1TextBox
        '
        Me.Equipment1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１", True))
        Me.Equipment1TextBox.Location = New System.Drawing.Point(175, 195)
        Me.Equipment1TextBox.Name = "Equipment1TextBox"
        Me.Equipment1TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment1TextBox.TabIndex = 2
        '
        'Equipment2TextBox
        '
        Me.Equipment2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２", True))
        Me.Equipment2TextBox.Location = New System.Drawing.Point(175, 223)
        Me.Equipment2TextBox.Name = "Equipment2TextBox"
        Me.Equipment2TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment2TextBox.TabIndex = 4
        '
        'Equipment3TextBox
        '
        Me.Equipment3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備３", True))
        Me.Equipment3TextBox.Location = New System.Drawing.Point(175, 251)
        Me.Equipment3TextBox.Name = "Equipment3TextBox"
        Me.Equipment3TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment3TextBox.TabIndex = 6
        '
        'Equipment4TextBox
        '
        Me.Equipment4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備４", True))
        Me.Equipment4TextBox.Location = New System.Drawing.Point(175, 279)
        Me.Equipment4TextBox.Name = "Equipment4TextBox"
        Me.Equipment4TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment4TextBox.TabIndex = 8
        '
        'Equipment5TextBox
        '
        Me.Equipment5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備５", True))
        Me.Equipment5TextBox.Location = New System.Drawing.Point(175, 307)
        Me.Equipment5TextBox.Name = "Equipment5TextBox"
        Me.Equipment5TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment5TextBox.TabIndex = 10
        '
        'Equipment6TextBox
        '
        Me.Equipment6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備６", True))
        Me.Equipment6TextBox.Location = New System.Drawing.Point(175, 335)
        Me.Equipment6TextBox.Name = "Equipment6TextBox"
        Me.Equipment6TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment6TextBox.TabIndex = 12
        '
        'Equipment7TextBox
        '
        Me.Equipment7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備７", True))
        Me.Equipment7TextBox.Location = New System.Drawing.Point(175, 363)
        Me.Equipment7TextBox.Name = "Equipment7TextBox"
        Me.Equipment7TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment7TextBox.TabIndex = 14
        '
        'Equipment8TextBox
        '
        Me.Equipment8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備８", True))
        Me.Equipment8TextBox.Location = New System.Drawing.Point(175, 391)
        Me.Equipment8TextBox.Name = "Equipment8TextBox"
        Me.Equipment8TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment8TextBox.TabIndex = 16
        '
        'Equipment9TextBox
        '
        Me.Equipment9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備９", True))
        Me.Equipment9TextBox.Location = New System.Drawing.Point(175, 419)
        Me.Equipment9TextBox.Name = "Equipment9TextBox"
        Me.Equipment9TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment9TextBox.TabIndex = 18
        '
        'Equipment10TextBox
        '
        Me.Equipment10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１０", True))
        Me.Equipment10TextBox.Location = New System.Drawing.Point(175, 447)
        Me.Equipment10TextBox.Name = "Equipment10TextBox"
        Me.Equipment10TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment10TextBox.TabIndex = 20
        '
        'Equipment11TextBox
        '
        Me.Equipment11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１１", True))
        Me.Equipment11TextBox.Location = New System.Drawing.Point(572, 195)
        Me.Equipment11TextBox.Name = "Equipment11TextBox"
        Me.Equipment11TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment11TextBox.TabIndex = 22
        '
        'Equipment12TextBox
        '
        Me.Equipment12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１２", True))
        Me.Equipment12TextBox.Location = New System.Drawing.Point(572, 223)
        Me.Equipment12TextBox.Name = "Equipment12TextBox"
        Me.Equipment12TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment12TextBox.TabIndex = 24
        '
        'Equipment13TextBox
        '
        Me.Equipment13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１３", True))
        Me.Equipment13TextBox.Location = New System.Drawing.Point(572, 251)
        Me.Equipment13TextBox.Name = "Equipment13TextBox"
        Me.Equipment13TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment13TextBox.TabIndex = 26
        '
        'Equipment14TextBox
        '
        Me.Equipment14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１４", True))
        Me.Equipment14TextBox.Location = New System.Drawing.Point(572, 279)
        Me.Equipment14TextBox.Name = "Equipment14TextBox"
        Me.Equipment14TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment14TextBox.TabIndex = 28
        '
        'Equipment15TextBox
        '
        Me.Equipment15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１５", True))
        Me.Equipment15TextBox.Location = New System.Drawing.Point(572, 307)
        Me.Equipment15TextBox.Name = "Equipment15TextBox"
        Me.Equipment15TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment15TextBox.TabIndex = 30
        '
        'Equipment16TextBox
        '
        Me.Equipment16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１６", True))
        Me.Equipment16TextBox.Location = New System.Drawing.Point(572, 335)
        Me.Equipment16TextBox.Name = "Equipment16TextBox"
        Me.Equipment16TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment16TextBox.TabIndex = 32
        '
        'Equipment17TextBox
        '
        Me.Equipment17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１７", True))
        Me.Equipment17TextBox.Location = New System.Drawing.Point(572, 363)
        Me.Equipment17TextBox.Name = "Equipment17TextBox"
        Me.Equipment17TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment17TextBox.TabIndex = 34
        '
        'Equipment18TextBox
        '
        Me.Equipment18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１８", True))
        Me.Equipment18TextBox.Location = New System.Drawing.Point(572, 391)
        Me.Equipment18TextBox.Name = "Equipment18TextBox"
        Me.Equipment18TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment18TextBox.TabIndex = 36
        '
        'Equipment19TextBox
        '
        Me.Equipment19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備１９", True))
        Me.Equipment19TextBox.Location = New System.Drawing.Point(572, 419)
        Me.Equipment19TextBox.Name = "Equipment19TextBox"
        Me.Equipment19TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment19TextBox.TabIndex = 38
        '
        'Equipment20TextBox
        '
        Me.Equipment20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２０", True))
        Me.Equipment20TextBox.Location = New System.Drawing.Point(572, 447)
        Me.Equipment20TextBox.Name = "Equipment20TextBox"
        Me.Equipment20TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment20TextBox.TabIndex = 40
        '
        'Equipment21TextBox
        '
        Me.Equipment21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２１", True))
        Me.Equipment21TextBox.Location = New System.Drawing.Point(970, 195)
        Me.Equipment21TextBox.Name = "Equipment21TextBox"
        Me.Equipment21TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment21TextBox.TabIndex = 42
        '
        'Equipment22TextBox
        '
        Me.Equipment22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２２", True))
        Me.Equipment22TextBox.Location = New System.Drawing.Point(970, 223)
        Me.Equipment22TextBox.Name = "Equipment22TextBox"
        Me.Equipment22TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment22TextBox.TabIndex = 44
        '
        'Equipment23TextBox
        '
        Me.Equipment23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２３", True))
        Me.Equipment23TextBox.Location = New System.Drawing.Point(970, 251)
        Me.Equipment23TextBox.Name = "Equipment23TextBox"
        Me.Equipment23TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment23TextBox.TabIndex = 46
        '
        'Equipment24TextBox
        '
        Me.Equipment24TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２４", True))
        Me.Equipment24TextBox.Location = New System.Drawing.Point(970, 279)
        Me.Equipment24TextBox.Name = "Equipment24TextBox"
        Me.Equipment24TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment24TextBox.TabIndex = 48
        '
        'Equipment25TextBox
        '
        Me.Equipment25TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２５", True))
        Me.Equipment25TextBox.Location = New System.Drawing.Point(970, 307)
        Me.Equipment25TextBox.Name = "Equipment25TextBox"
        Me.Equipment25TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment25TextBox.TabIndex = 50
        '
        'Equipment26TextBox
        '
        Me.Equipment26TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２６", True))
        Me.Equipment26TextBox.Location = New System.Drawing.Point(970, 335)
        Me.Equipment26TextBox.Name = "Equipment26TextBox"
        Me.Equipment26TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment26TextBox.TabIndex = 52
        '
        'Equipment27TextBox
        '
        Me.Equipment27TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２７", True))
        Me.Equipment27TextBox.Location = New System.Drawing.Point(970, 363)
        Me.Equipment27TextBox.Name = "Equipment27TextBox"
        Me.Equipment27TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment27TextBox.TabIndex = 54
        '
        'Equipment28TextBox
        '
        Me.Equipment28TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２８", True))
        Me.Equipment28TextBox.Location = New System.Drawing.Point(970, 391)
        Me.Equipment28TextBox.Name = "Equipment28TextBox"
        Me.Equipment28TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment28TextBox.TabIndex = 56
        '
        'Equipment29TextBox
        '
        Me.Equipment29TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備２９", True))
        Me.Equipment29TextBox.Location = New System.Drawing.Point(970, 419)
        Me.Equipment29TextBox.Name = "Equipment29TextBox"
        Me.Equipment29TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment29TextBox.TabIndex = 58
        '
        'Equipment30TextBox
        '
        Me.Equipment30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T設備項目BindingSource, "設備３０", True))
        Me.Equipment30TextBox.Location = New System.Drawing.Point(970, 447)
        Me.Equipment30TextBox.Name = "Equipment30TextBox"
        Me.Equipment30TextBox.Size = New System.Drawing.Size(160, 22)
        Me.Equipment30TextBox.TabIndex = 60
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(440, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 805
        Me.キャプションLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ロック
        '
        Me.ロック.Appearance = System.Windows.Forms.Appearance.Button
        Me.ロック.Location = New System.Drawing.Point(214, 12)
        Me.ロック.Name = "ロック"
        Me.ロック.Size = New System.Drawing.Size(90, 30)
        Me.ロック.TabIndex = 806
        Me.ロック.Text = "ロック"
        Me.ロック.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ロック.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.注意事項LinkLabel)
        Me.Panel1.Controls.Add(Me.削除Button)
        Me.Panel1.Location = New System.Drawing.Point(22, 104)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1235, 723)
        Me.Panel1.TabIndex = 807
        '
        '設備登録
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.ロック)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(設備１Label)
        Me.Controls.Add(Me.Equipment1TextBox)
        Me.Controls.Add(設備２Label)
        Me.Controls.Add(Me.Equipment2TextBox)
        Me.Controls.Add(設備３Label)
        Me.Controls.Add(Me.Equipment3TextBox)
        Me.Controls.Add(設備４Label)
        Me.Controls.Add(Me.Equipment4TextBox)
        Me.Controls.Add(設備５Label)
        Me.Controls.Add(Me.Equipment5TextBox)
        Me.Controls.Add(設備６Label)
        Me.Controls.Add(Me.Equipment6TextBox)
        Me.Controls.Add(設備７Label)
        Me.Controls.Add(Me.Equipment7TextBox)
        Me.Controls.Add(設備８Label)
        Me.Controls.Add(Me.Equipment8TextBox)
        Me.Controls.Add(設備９Label)
        Me.Controls.Add(Me.Equipment9TextBox)
        Me.Controls.Add(設備１０Label)
        Me.Controls.Add(Me.Equipment10TextBox)
        Me.Controls.Add(設備１１Label)
        Me.Controls.Add(Me.Equipment11TextBox)
        Me.Controls.Add(設備１２Label)
        Me.Controls.Add(Me.Equipment12TextBox)
        Me.Controls.Add(設備１３Label)
        Me.Controls.Add(Me.Equipment13TextBox)
        Me.Controls.Add(設備１４Label)
        Me.Controls.Add(Me.Equipment14TextBox)
        Me.Controls.Add(設備１５Label)
        Me.Controls.Add(Me.Equipment15TextBox)
        Me.Controls.Add(設備１６Label)
        Me.Controls.Add(Me.Equipment16TextBox)
        Me.Controls.Add(設備１７Label)
        Me.Controls.Add(Me.Equipment17TextBox)
        Me.Controls.Add(設備１８Label)
        Me.Controls.Add(Me.Equipment18TextBox)
        Me.Controls.Add(設備１９Label)
        Me.Controls.Add(Me.Equipment19TextBox)
        Me.Controls.Add(設備２０Label)
        Me.Controls.Add(Me.Equipment20TextBox)
        Me.Controls.Add(設備２１Label)
        Me.Controls.Add(Me.Equipment21TextBox)
        Me.Controls.Add(設備２２Label)
        Me.Controls.Add(Me.Equipment22TextBox)
        Me.Controls.Add(設備２３Label)
        Me.Controls.Add(Me.Equipment23TextBox)
        Me.Controls.Add(設備２４Label)
        Me.Controls.Add(Me.Equipment24TextBox)
        Me.Controls.Add(設備２５Label)
        Me.Controls.Add(Me.Equipment25TextBox)
        Me.Controls.Add(設備２６Label)
        Me.Controls.Add(Me.Equipment26TextBox)
        Me.Controls.Add(設備２７Label)
        Me.Controls.Add(Me.Equipment27TextBox)
        Me.Controls.Add(設備２８Label)
        Me.Controls.Add(Me.Equipment28TextBox)
        Me.Controls.Add(設備２９Label)
        Me.Controls.Add(Me.Equipment29TextBox)
        Me.Controls.Add(設備３０Label)
        Me.Controls.Add(Me.Equipment30TextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T設備項目BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "設備登録"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設備登録"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T設備項目BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T設備項目BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T設備項目BindingNavigator.ResumeLayout(False)
        Me.T設備項目BindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T設備項目BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T設備項目TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T設備項目TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T設備項目BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T設備項目BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Equipment1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment16TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment18TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment19TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment20TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment21TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment22TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment23TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment24TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment25TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment26TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment27TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment28TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment29TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Equipment30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents ロック As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 注意事項LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
