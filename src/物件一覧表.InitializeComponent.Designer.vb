<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 物件一覧表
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

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.物件情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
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
        Me.Q物件BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EquipmentCheckLabel30 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel29 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel28 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel27 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel26 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel25 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel24 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel23 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel22 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel21 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel20 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel19 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel18 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel17 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel16 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel15 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel14 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel13 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel12 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel11 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel10 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel9 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel8 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel7 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel6 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel5 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel4 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel3 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel2 = New System.Windows.Forms.Label()
        Me.EquipmentCheckLabel1 = New System.Windows.Forms.Label()
        Me.EquipmentCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox3 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox4 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox5 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox6 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox7 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox8 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox9 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox10 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox11 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox12 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox13 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox14 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox15 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox16 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox17 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox18 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox19 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox20 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox21 = New System.Windows.Forms.CheckBox()
        Me.EquipmentCheckBox22 = New System.Windows.Forms.CheckBox()
        Me.設備２３チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２４チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２５チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２６チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２７チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２８チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備２９チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.設備３０チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備クリアButton = New System.Windows.Forms.Button()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tその他コンボTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        Me.件Label = New System.Windows.Forms.Label()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.Q物件一覧表BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件一覧表TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件一覧表TableAdapter()
        Me.Q物件一覧表DataGridView = New System.Windows.Forms.DataGridView()
        Me.Q物件一覧表BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Q物件一覧表BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.全てRadioButton = New System.Windows.Forms.RadioButton()
        Me.住居RadioButton = New System.Windows.Forms.RadioButton()
        Me.駐車場RadioButton = New System.Windows.Forms.RadioButton()
        Me.入居有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.金額クリアButton = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.種類DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.市区町村名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.丁目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.番地DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.間取り名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.構造名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.占有面積DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居有無DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.未定既定DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備１チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備２チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備３チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備３DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備４チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備４DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備５チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備５DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備６チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備６DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備７チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備７DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備８チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備８DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備９チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備９DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.設備１０チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.設備１０DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件一覧表BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件一覧表DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件一覧表BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Q物件一覧表BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tその他コンボBindingSource
        '
        Me.Tその他コンボBindingSource.DataMember = "Tその他コンボ"
        Me.Tその他コンボBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Tその他コンボTableAdapter
        '
        Me.Tその他コンボTableAdapter.ClearBeforeFill = True
        '
        'Q物件一覧表BindingSource
        '
        Me.Q物件一覧表BindingSource.DataMember = "Q物件一覧表"
        Me.Q物件一覧表BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q物件一覧表TableAdapter
        '
        Me.Q物件一覧表TableAdapter.ClearBeforeFill = True
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(100, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = "最後に移動"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "新規追加"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "削除"
        '
        'Q物件一覧表BindingNavigatorSaveItem
        '
        Me.Q物件一覧表BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Q物件一覧表BindingNavigatorSaveItem.Name = "Q物件一覧表BindingNavigatorSaveItem"
        Me.Q物件一覧表BindingNavigatorSaveItem.Text = "データの保存"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(6, 30)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(100, 28)
        Me.メニューButton.TabIndex = 0
        Me.メニューButton.Text = "メニュー"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '物件情報Button
        '
        Me.物件情報Button.Location = New System.Drawing.Point(112, 30)
        Me.物件情報Button.Name = "物件情報Button"
        Me.物件情報Button.Size = New System.Drawing.Size(100, 28)
        Me.物件情報Button.TabIndex = 1
        Me.物件情報Button.Text = "物件情報"
        Me.物件情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(218, 30)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(100, 28)
        Me.開くButton.TabIndex = 2
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(324, 30)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.印刷Button.TabIndex = 3
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(430, 30)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(100, 28)
        Me.戻るButton.TabIndex = 4
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox1)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel1)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox2)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel2)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox3)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel3)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox4)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel4)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox5)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel5)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox6)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel6)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox7)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel7)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox8)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel8)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox9)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel9)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox10)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel10)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox11)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel11)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox12)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel12)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox13)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel13)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox14)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel14)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox15)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel15)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox16)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel16)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox17)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel17)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox18)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel18)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox19)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel19)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox20)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel20)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox21)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel21)
        Me.Panel1.Controls.Add(Me.EquipmentCheckBox22)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel22)
        Me.Panel1.Controls.Add(Me.設備２３チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel23)
        Me.Panel1.Controls.Add(Me.設備２４チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel24)
        Me.Panel1.Controls.Add(Me.設備２５チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel25)
        Me.Panel1.Controls.Add(Me.設備２６チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel26)
        Me.Panel1.Controls.Add(Me.設備２７チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel27)
        Me.Panel1.Controls.Add(Me.設備２８チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel28)
        Me.Panel1.Controls.Add(Me.設備２９チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel29)
        Me.Panel1.Controls.Add(Me.設備３０チェックCheckBox)
        Me.Panel1.Controls.Add(Me.EquipmentCheckLabel30)
        Me.Panel1.Controls.Add(Me.全てRadioButton)
        Me.Panel1.Controls.Add(Me.住居RadioButton)
        Me.Panel1.Controls.Add(Me.駐車場RadioButton)
        Me.Panel1.Controls.Add(Me.入居有無ComboBox)
        Me.Panel1.Location = New System.Drawing.Point(6, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1250, 181)
        Me.Panel1.TabIndex = 5
        '
        'EquipmentCheckLabel30
        '
        Me.EquipmentCheckLabel30.AutoSize = True
        Me.EquipmentCheckLabel30.Location = New System.Drawing.Point(1038, 121)
        Me.EquipmentCheckLabel30.Name = "EquipmentCheckLabel30"
        Me.EquipmentCheckLabel30.TabIndex = 6
        Me.EquipmentCheckLabel30.Text = "設備３０"
        '
        'EquipmentCheckLabel29
        '
        Me.EquipmentCheckLabel29.AutoSize = True
        Me.EquipmentCheckLabel29.Location = New System.Drawing.Point(836, 121)
        Me.EquipmentCheckLabel29.Name = "EquipmentCheckLabel29"
        Me.EquipmentCheckLabel29.TabIndex = 7
        Me.EquipmentCheckLabel29.Text = "設備２９"
        '
        'EquipmentCheckLabel28
        '
        Me.EquipmentCheckLabel28.AutoSize = True
        Me.EquipmentCheckLabel28.Location = New System.Drawing.Point(634, 121)
        Me.EquipmentCheckLabel28.Name = "EquipmentCheckLabel28"
        Me.EquipmentCheckLabel28.TabIndex = 8
        Me.EquipmentCheckLabel28.Text = "設備２８"
        '
        'EquipmentCheckLabel27
        '
        Me.EquipmentCheckLabel27.AutoSize = True
        Me.EquipmentCheckLabel27.Location = New System.Drawing.Point(432, 121)
        Me.EquipmentCheckLabel27.Name = "EquipmentCheckLabel27"
        Me.EquipmentCheckLabel27.TabIndex = 9
        Me.EquipmentCheckLabel27.Text = "設備２７"
        '
        'EquipmentCheckLabel26
        '
        Me.EquipmentCheckLabel26.AutoSize = True
        Me.EquipmentCheckLabel26.Location = New System.Drawing.Point(230, 121)
        Me.EquipmentCheckLabel26.Name = "EquipmentCheckLabel26"
        Me.EquipmentCheckLabel26.TabIndex = 10
        Me.EquipmentCheckLabel26.Text = "設備２６"
        '
        'EquipmentCheckLabel25
        '
        Me.EquipmentCheckLabel25.AutoSize = True
        Me.EquipmentCheckLabel25.Location = New System.Drawing.Point(28, 121)
        Me.EquipmentCheckLabel25.Name = "EquipmentCheckLabel25"
        Me.EquipmentCheckLabel25.TabIndex = 11
        Me.EquipmentCheckLabel25.Text = "設備２５"
        '
        'EquipmentCheckLabel24
        '
        Me.EquipmentCheckLabel24.AutoSize = True
        Me.EquipmentCheckLabel24.Location = New System.Drawing.Point(1038, 93)
        Me.EquipmentCheckLabel24.Name = "EquipmentCheckLabel24"
        Me.EquipmentCheckLabel24.TabIndex = 12
        Me.EquipmentCheckLabel24.Text = "設備２４"
        '
        'EquipmentCheckLabel23
        '
        Me.EquipmentCheckLabel23.AutoSize = True
        Me.EquipmentCheckLabel23.Location = New System.Drawing.Point(836, 93)
        Me.EquipmentCheckLabel23.Name = "EquipmentCheckLabel23"
        Me.EquipmentCheckLabel23.TabIndex = 13
        Me.EquipmentCheckLabel23.Text = "設備２３"
        '
        'EquipmentCheckLabel22
        '
        Me.EquipmentCheckLabel22.AutoSize = True
        Me.EquipmentCheckLabel22.Location = New System.Drawing.Point(634, 93)
        Me.EquipmentCheckLabel22.Name = "EquipmentCheckLabel22"
        Me.EquipmentCheckLabel22.TabIndex = 14
        Me.EquipmentCheckLabel22.Text = "設備２２"
        '
        'EquipmentCheckLabel21
        '
        Me.EquipmentCheckLabel21.AutoSize = True
        Me.EquipmentCheckLabel21.Location = New System.Drawing.Point(432, 93)
        Me.EquipmentCheckLabel21.Name = "EquipmentCheckLabel21"
        Me.EquipmentCheckLabel21.TabIndex = 15
        Me.EquipmentCheckLabel21.Text = "設備２１"
        '
        'EquipmentCheckLabel20
        '
        Me.EquipmentCheckLabel20.AutoSize = True
        Me.EquipmentCheckLabel20.Location = New System.Drawing.Point(230, 93)
        Me.EquipmentCheckLabel20.Name = "EquipmentCheckLabel20"
        Me.EquipmentCheckLabel20.TabIndex = 16
        Me.EquipmentCheckLabel20.Text = "設備２０"
        '
        'EquipmentCheckLabel19
        '
        Me.EquipmentCheckLabel19.AutoSize = True
        Me.EquipmentCheckLabel19.Location = New System.Drawing.Point(28, 93)
        Me.EquipmentCheckLabel19.Name = "EquipmentCheckLabel19"
        Me.EquipmentCheckLabel19.TabIndex = 17
        Me.EquipmentCheckLabel19.Text = "設備１９"
        '
        'EquipmentCheckLabel18
        '
        Me.EquipmentCheckLabel18.AutoSize = True
        Me.EquipmentCheckLabel18.Location = New System.Drawing.Point(1038, 65)
        Me.EquipmentCheckLabel18.Name = "EquipmentCheckLabel18"
        Me.EquipmentCheckLabel18.TabIndex = 18
        Me.EquipmentCheckLabel18.Text = "設備１８"
        '
        'EquipmentCheckLabel17
        '
        Me.EquipmentCheckLabel17.AutoSize = True
        Me.EquipmentCheckLabel17.Location = New System.Drawing.Point(836, 65)
        Me.EquipmentCheckLabel17.Name = "EquipmentCheckLabel17"
        Me.EquipmentCheckLabel17.TabIndex = 19
        Me.EquipmentCheckLabel17.Text = "設備１７"
        '
        'EquipmentCheckLabel16
        '
        Me.EquipmentCheckLabel16.AutoSize = True
        Me.EquipmentCheckLabel16.Location = New System.Drawing.Point(634, 65)
        Me.EquipmentCheckLabel16.Name = "EquipmentCheckLabel16"
        Me.EquipmentCheckLabel16.TabIndex = 20
        Me.EquipmentCheckLabel16.Text = "設備１６"
        '
        'EquipmentCheckLabel15
        '
        Me.EquipmentCheckLabel15.AutoSize = True
        Me.EquipmentCheckLabel15.Location = New System.Drawing.Point(432, 65)
        Me.EquipmentCheckLabel15.Name = "EquipmentCheckLabel15"
        Me.EquipmentCheckLabel15.TabIndex = 21
        Me.EquipmentCheckLabel15.Text = "設備１５"
        '
        'EquipmentCheckLabel14
        '
        Me.EquipmentCheckLabel14.AutoSize = True
        Me.EquipmentCheckLabel14.Location = New System.Drawing.Point(230, 65)
        Me.EquipmentCheckLabel14.Name = "EquipmentCheckLabel14"
        Me.EquipmentCheckLabel14.TabIndex = 22
        Me.EquipmentCheckLabel14.Text = "設備１４"
        '
        'EquipmentCheckLabel13
        '
        Me.EquipmentCheckLabel13.AutoSize = True
        Me.EquipmentCheckLabel13.Location = New System.Drawing.Point(28, 65)
        Me.EquipmentCheckLabel13.Name = "EquipmentCheckLabel13"
        Me.EquipmentCheckLabel13.TabIndex = 23
        Me.EquipmentCheckLabel13.Text = "設備１３"
        '
        'EquipmentCheckLabel12
        '
        Me.EquipmentCheckLabel12.AutoSize = True
        Me.EquipmentCheckLabel12.Location = New System.Drawing.Point(1038, 37)
        Me.EquipmentCheckLabel12.Name = "EquipmentCheckLabel12"
        Me.EquipmentCheckLabel12.TabIndex = 24
        Me.EquipmentCheckLabel12.Text = "設備１２"
        '
        'EquipmentCheckLabel11
        '
        Me.EquipmentCheckLabel11.AutoSize = True
        Me.EquipmentCheckLabel11.Location = New System.Drawing.Point(836, 37)
        Me.EquipmentCheckLabel11.Name = "EquipmentCheckLabel11"
        Me.EquipmentCheckLabel11.TabIndex = 25
        Me.EquipmentCheckLabel11.Text = "設備１１"
        '
        'EquipmentCheckLabel10
        '
        Me.EquipmentCheckLabel10.AutoSize = True
        Me.EquipmentCheckLabel10.Location = New System.Drawing.Point(634, 37)
        Me.EquipmentCheckLabel10.Name = "EquipmentCheckLabel10"
        Me.EquipmentCheckLabel10.TabIndex = 26
        Me.EquipmentCheckLabel10.Text = "設備１０"
        '
        'EquipmentCheckLabel9
        '
        Me.EquipmentCheckLabel9.AutoSize = True
        Me.EquipmentCheckLabel9.Location = New System.Drawing.Point(432, 37)
        Me.EquipmentCheckLabel9.Name = "EquipmentCheckLabel9"
        Me.EquipmentCheckLabel9.TabIndex = 27
        Me.EquipmentCheckLabel9.Text = "設備９"
        '
        'EquipmentCheckLabel8
        '
        Me.EquipmentCheckLabel8.AutoSize = True
        Me.EquipmentCheckLabel8.Location = New System.Drawing.Point(230, 37)
        Me.EquipmentCheckLabel8.Name = "EquipmentCheckLabel8"
        Me.EquipmentCheckLabel8.TabIndex = 28
        Me.EquipmentCheckLabel8.Text = "設備８"
        '
        'EquipmentCheckLabel7
        '
        Me.EquipmentCheckLabel7.AutoSize = True
        Me.EquipmentCheckLabel7.Location = New System.Drawing.Point(28, 37)
        Me.EquipmentCheckLabel7.Name = "EquipmentCheckLabel7"
        Me.EquipmentCheckLabel7.TabIndex = 29
        Me.EquipmentCheckLabel7.Text = "設備７"
        '
        'EquipmentCheckLabel6
        '
        Me.EquipmentCheckLabel6.AutoSize = True
        Me.EquipmentCheckLabel6.Location = New System.Drawing.Point(1038, 9)
        Me.EquipmentCheckLabel6.Name = "EquipmentCheckLabel6"
        Me.EquipmentCheckLabel6.TabIndex = 30
        Me.EquipmentCheckLabel6.Text = "設備６"
        '
        'EquipmentCheckLabel5
        '
        Me.EquipmentCheckLabel5.AutoSize = True
        Me.EquipmentCheckLabel5.Location = New System.Drawing.Point(836, 9)
        Me.EquipmentCheckLabel5.Name = "EquipmentCheckLabel5"
        Me.EquipmentCheckLabel5.TabIndex = 31
        Me.EquipmentCheckLabel5.Text = "設備５"
        '
        'EquipmentCheckLabel4
        '
        Me.EquipmentCheckLabel4.AutoSize = True
        Me.EquipmentCheckLabel4.Location = New System.Drawing.Point(634, 9)
        Me.EquipmentCheckLabel4.Name = "EquipmentCheckLabel4"
        Me.EquipmentCheckLabel4.TabIndex = 32
        Me.EquipmentCheckLabel4.Text = "設備４"
        '
        'EquipmentCheckLabel3
        '
        Me.EquipmentCheckLabel3.AutoSize = True
        Me.EquipmentCheckLabel3.Location = New System.Drawing.Point(432, 9)
        Me.EquipmentCheckLabel3.Name = "EquipmentCheckLabel3"
        Me.EquipmentCheckLabel3.TabIndex = 33
        Me.EquipmentCheckLabel3.Text = "設備３"
        '
        'EquipmentCheckLabel2
        '
        Me.EquipmentCheckLabel2.AutoSize = True
        Me.EquipmentCheckLabel2.Location = New System.Drawing.Point(230, 9)
        Me.EquipmentCheckLabel2.Name = "EquipmentCheckLabel2"
        Me.EquipmentCheckLabel2.TabIndex = 34
        Me.EquipmentCheckLabel2.Text = "設備２"
        '
        'EquipmentCheckLabel1
        '
        Me.EquipmentCheckLabel1.AutoSize = True
        Me.EquipmentCheckLabel1.Location = New System.Drawing.Point(28, 9)
        Me.EquipmentCheckLabel1.Name = "EquipmentCheckLabel1"
        Me.EquipmentCheckLabel1.TabIndex = 35
        Me.EquipmentCheckLabel1.Text = "設備１"
        '
        'EquipmentCheckBox1
        '
        Me.EquipmentCheckBox1.AutoSize = True
        Me.EquipmentCheckBox1.Location = New System.Drawing.Point(6, 6)
        Me.EquipmentCheckBox1.Name = "EquipmentCheckBox1"
        Me.EquipmentCheckBox1.TabIndex = 36
        Me.EquipmentCheckBox1.Text = ""
        Me.EquipmentCheckBox1.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox2
        '
        Me.EquipmentCheckBox2.AutoSize = True
        Me.EquipmentCheckBox2.Location = New System.Drawing.Point(208, 6)
        Me.EquipmentCheckBox2.Name = "EquipmentCheckBox2"
        Me.EquipmentCheckBox2.TabIndex = 37
        Me.EquipmentCheckBox2.Text = ""
        Me.EquipmentCheckBox2.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox3
        '
        Me.EquipmentCheckBox3.AutoSize = True
        Me.EquipmentCheckBox3.Location = New System.Drawing.Point(410, 6)
        Me.EquipmentCheckBox3.Name = "EquipmentCheckBox3"
        Me.EquipmentCheckBox3.TabIndex = 38
        Me.EquipmentCheckBox3.Text = ""
        Me.EquipmentCheckBox3.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox4
        '
        Me.EquipmentCheckBox4.AutoSize = True
        Me.EquipmentCheckBox4.Location = New System.Drawing.Point(612, 6)
        Me.EquipmentCheckBox4.Name = "EquipmentCheckBox4"
        Me.EquipmentCheckBox4.TabIndex = 39
        Me.EquipmentCheckBox4.Text = ""
        Me.EquipmentCheckBox4.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox5
        '
        Me.EquipmentCheckBox5.AutoSize = True
        Me.EquipmentCheckBox5.Location = New System.Drawing.Point(814, 6)
        Me.EquipmentCheckBox5.Name = "EquipmentCheckBox5"
        Me.EquipmentCheckBox5.TabIndex = 40
        Me.EquipmentCheckBox5.Text = ""
        Me.EquipmentCheckBox5.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox6
        '
        Me.EquipmentCheckBox6.AutoSize = True
        Me.EquipmentCheckBox6.Location = New System.Drawing.Point(1016, 6)
        Me.EquipmentCheckBox6.Name = "EquipmentCheckBox6"
        Me.EquipmentCheckBox6.TabIndex = 41
        Me.EquipmentCheckBox6.Text = ""
        Me.EquipmentCheckBox6.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox7
        '
        Me.EquipmentCheckBox7.AutoSize = True
        Me.EquipmentCheckBox7.Location = New System.Drawing.Point(6, 34)
        Me.EquipmentCheckBox7.Name = "EquipmentCheckBox7"
        Me.EquipmentCheckBox7.TabIndex = 42
        Me.EquipmentCheckBox7.Text = ""
        Me.EquipmentCheckBox7.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox8
        '
        Me.EquipmentCheckBox8.AutoSize = True
        Me.EquipmentCheckBox8.Location = New System.Drawing.Point(208, 34)
        Me.EquipmentCheckBox8.Name = "EquipmentCheckBox8"
        Me.EquipmentCheckBox8.TabIndex = 43
        Me.EquipmentCheckBox8.Text = ""
        Me.EquipmentCheckBox8.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox9
        '
        Me.EquipmentCheckBox9.AutoSize = True
        Me.EquipmentCheckBox9.Location = New System.Drawing.Point(410, 34)
        Me.EquipmentCheckBox9.Name = "EquipmentCheckBox9"
        Me.EquipmentCheckBox9.TabIndex = 44
        Me.EquipmentCheckBox9.Text = ""
        Me.EquipmentCheckBox9.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox10
        '
        Me.EquipmentCheckBox10.AutoSize = True
        Me.EquipmentCheckBox10.Location = New System.Drawing.Point(612, 34)
        Me.EquipmentCheckBox10.Name = "EquipmentCheckBox10"
        Me.EquipmentCheckBox10.TabIndex = 45
        Me.EquipmentCheckBox10.Text = ""
        Me.EquipmentCheckBox10.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox11
        '
        Me.EquipmentCheckBox11.AutoSize = True
        Me.EquipmentCheckBox11.Location = New System.Drawing.Point(814, 34)
        Me.EquipmentCheckBox11.Name = "EquipmentCheckBox11"
        Me.EquipmentCheckBox11.TabIndex = 46
        Me.EquipmentCheckBox11.Text = ""
        Me.EquipmentCheckBox11.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox12
        '
        Me.EquipmentCheckBox12.AutoSize = True
        Me.EquipmentCheckBox12.Location = New System.Drawing.Point(1016, 34)
        Me.EquipmentCheckBox12.Name = "EquipmentCheckBox12"
        Me.EquipmentCheckBox12.TabIndex = 47
        Me.EquipmentCheckBox12.Text = ""
        Me.EquipmentCheckBox12.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox13
        '
        Me.EquipmentCheckBox13.AutoSize = True
        Me.EquipmentCheckBox13.Location = New System.Drawing.Point(6, 62)
        Me.EquipmentCheckBox13.Name = "EquipmentCheckBox13"
        Me.EquipmentCheckBox13.TabIndex = 48
        Me.EquipmentCheckBox13.Text = ""
        Me.EquipmentCheckBox13.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox14
        '
        Me.EquipmentCheckBox14.AutoSize = True
        Me.EquipmentCheckBox14.Location = New System.Drawing.Point(208, 62)
        Me.EquipmentCheckBox14.Name = "EquipmentCheckBox14"
        Me.EquipmentCheckBox14.TabIndex = 49
        Me.EquipmentCheckBox14.Text = ""
        Me.EquipmentCheckBox14.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox15
        '
        Me.EquipmentCheckBox15.AutoSize = True
        Me.EquipmentCheckBox15.Location = New System.Drawing.Point(410, 62)
        Me.EquipmentCheckBox15.Name = "EquipmentCheckBox15"
        Me.EquipmentCheckBox15.TabIndex = 50
        Me.EquipmentCheckBox15.Text = ""
        Me.EquipmentCheckBox15.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox16
        '
        Me.EquipmentCheckBox16.AutoSize = True
        Me.EquipmentCheckBox16.Location = New System.Drawing.Point(612, 62)
        Me.EquipmentCheckBox16.Name = "EquipmentCheckBox16"
        Me.EquipmentCheckBox16.TabIndex = 51
        Me.EquipmentCheckBox16.Text = ""
        Me.EquipmentCheckBox16.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox17
        '
        Me.EquipmentCheckBox17.AutoSize = True
        Me.EquipmentCheckBox17.Location = New System.Drawing.Point(814, 62)
        Me.EquipmentCheckBox17.Name = "EquipmentCheckBox17"
        Me.EquipmentCheckBox17.TabIndex = 52
        Me.EquipmentCheckBox17.Text = ""
        Me.EquipmentCheckBox17.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox18
        '
        Me.EquipmentCheckBox18.AutoSize = True
        Me.EquipmentCheckBox18.Location = New System.Drawing.Point(1016, 62)
        Me.EquipmentCheckBox18.Name = "EquipmentCheckBox18"
        Me.EquipmentCheckBox18.TabIndex = 53
        Me.EquipmentCheckBox18.Text = ""
        Me.EquipmentCheckBox18.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox19
        '
        Me.EquipmentCheckBox19.AutoSize = True
        Me.EquipmentCheckBox19.Location = New System.Drawing.Point(6, 90)
        Me.EquipmentCheckBox19.Name = "EquipmentCheckBox19"
        Me.EquipmentCheckBox19.TabIndex = 54
        Me.EquipmentCheckBox19.Text = ""
        Me.EquipmentCheckBox19.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox20
        '
        Me.EquipmentCheckBox20.AutoSize = True
        Me.EquipmentCheckBox20.Location = New System.Drawing.Point(208, 90)
        Me.EquipmentCheckBox20.Name = "EquipmentCheckBox20"
        Me.EquipmentCheckBox20.TabIndex = 55
        Me.EquipmentCheckBox20.Text = ""
        Me.EquipmentCheckBox20.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox21
        '
        Me.EquipmentCheckBox21.AutoSize = True
        Me.EquipmentCheckBox21.Location = New System.Drawing.Point(410, 90)
        Me.EquipmentCheckBox21.Name = "EquipmentCheckBox21"
        Me.EquipmentCheckBox21.TabIndex = 56
        Me.EquipmentCheckBox21.Text = ""
        Me.EquipmentCheckBox21.UseVisualStyleBackColor = True
        '
        'EquipmentCheckBox22
        '
        Me.EquipmentCheckBox22.AutoSize = True
        Me.EquipmentCheckBox22.Location = New System.Drawing.Point(612, 90)
        Me.EquipmentCheckBox22.Name = "EquipmentCheckBox22"
        Me.EquipmentCheckBox22.TabIndex = 57
        Me.EquipmentCheckBox22.Text = ""
        Me.EquipmentCheckBox22.UseVisualStyleBackColor = True
        '
        '設備２３チェックCheckBox
        '
        Me.設備２３チェックCheckBox.AutoSize = True
        Me.設備２３チェックCheckBox.Location = New System.Drawing.Point(814, 90)
        Me.設備２３チェックCheckBox.Name = "設備２３チェックCheckBox"
        Me.設備２３チェックCheckBox.TabIndex = 58
        Me.設備２３チェックCheckBox.Text = ""
        Me.設備２３チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２４チェックCheckBox
        '
        Me.設備２４チェックCheckBox.AutoSize = True
        Me.設備２４チェックCheckBox.Location = New System.Drawing.Point(1016, 90)
        Me.設備２４チェックCheckBox.Name = "設備２４チェックCheckBox"
        Me.設備２４チェックCheckBox.TabIndex = 59
        Me.設備２４チェックCheckBox.Text = ""
        Me.設備２４チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２５チェックCheckBox
        '
        Me.設備２５チェックCheckBox.AutoSize = True
        Me.設備２５チェックCheckBox.Location = New System.Drawing.Point(6, 118)
        Me.設備２５チェックCheckBox.Name = "設備２５チェックCheckBox"
        Me.設備２５チェックCheckBox.TabIndex = 60
        Me.設備２５チェックCheckBox.Text = ""
        Me.設備２５チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２６チェックCheckBox
        '
        Me.設備２６チェックCheckBox.AutoSize = True
        Me.設備２６チェックCheckBox.Location = New System.Drawing.Point(208, 118)
        Me.設備２６チェックCheckBox.Name = "設備２６チェックCheckBox"
        Me.設備２６チェックCheckBox.TabIndex = 61
        Me.設備２６チェックCheckBox.Text = ""
        Me.設備２６チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２７チェックCheckBox
        '
        Me.設備２７チェックCheckBox.AutoSize = True
        Me.設備２７チェックCheckBox.Location = New System.Drawing.Point(410, 118)
        Me.設備２７チェックCheckBox.Name = "設備２７チェックCheckBox"
        Me.設備２７チェックCheckBox.TabIndex = 62
        Me.設備２７チェックCheckBox.Text = ""
        Me.設備２７チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２８チェックCheckBox
        '
        Me.設備２８チェックCheckBox.AutoSize = True
        Me.設備２８チェックCheckBox.Location = New System.Drawing.Point(612, 118)
        Me.設備２８チェックCheckBox.Name = "設備２８チェックCheckBox"
        Me.設備２８チェックCheckBox.TabIndex = 63
        Me.設備２８チェックCheckBox.Text = ""
        Me.設備２８チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備２９チェックCheckBox
        '
        Me.設備２９チェックCheckBox.AutoSize = True
        Me.設備２９チェックCheckBox.Location = New System.Drawing.Point(814, 118)
        Me.設備２９チェックCheckBox.Name = "設備２９チェックCheckBox"
        Me.設備２９チェックCheckBox.TabIndex = 64
        Me.設備２９チェックCheckBox.Text = ""
        Me.設備２９チェックCheckBox.UseVisualStyleBackColor = True
        '
        '設備３０チェックCheckBox
        '
        Me.設備３０チェックCheckBox.AutoSize = True
        Me.設備３０チェックCheckBox.Location = New System.Drawing.Point(1016, 118)
        Me.設備３０チェックCheckBox.Name = "設備３０チェックCheckBox"
        Me.設備３０チェックCheckBox.TabIndex = 65
        Me.設備３０チェックCheckBox.Text = ""
        Me.設備３０チェックCheckBox.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "担当者名"
        Me.DataGridViewTextBoxColumn1.HeaderText = "担当者名"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "設備１１"
        Me.DataGridViewTextBoxColumn4.HeaderText = "設備１１"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "設備１２"
        Me.DataGridViewTextBoxColumn2.HeaderText = "設備１２"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "設備１３"
        Me.DataGridViewTextBoxColumn3.HeaderText = "設備１３"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "設備１４"
        Me.DataGridViewTextBoxColumn5.HeaderText = "設備１４"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "設備１５"
        Me.DataGridViewTextBoxColumn6.HeaderText = "設備１５"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "設備１６"
        Me.DataGridViewTextBoxColumn7.HeaderText = "設備１６"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "設備１７"
        Me.DataGridViewTextBoxColumn8.HeaderText = "設備１７"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "設備１８"
        Me.DataGridViewTextBoxColumn9.HeaderText = "設備１８"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "設備１９"
        Me.DataGridViewTextBoxColumn10.HeaderText = "設備１９"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "設備２０"
        Me.DataGridViewTextBoxColumn11.HeaderText = "設備２０"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "設備２１"
        Me.DataGridViewTextBoxColumn12.HeaderText = "設備２１"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "設備２２"
        Me.DataGridViewTextBoxColumn13.HeaderText = "設備２２"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "設備２３"
        Me.DataGridViewTextBoxColumn14.HeaderText = "設備２３"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "設備２４"
        Me.DataGridViewTextBoxColumn15.HeaderText = "設備２４"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "設備２５"
        Me.DataGridViewTextBoxColumn16.HeaderText = "設備２５"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "設備２６"
        Me.DataGridViewTextBoxColumn17.HeaderText = "設備２６"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "設備２７"
        Me.DataGridViewTextBoxColumn18.HeaderText = "設備２７"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "設備２８"
        Me.DataGridViewTextBoxColumn19.HeaderText = "設備２８"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "設備２９"
        Me.DataGridViewTextBoxColumn20.HeaderText = "設備２９"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "設備３０"
        Me.DataGridViewTextBoxColumn21.HeaderText = "設備３０"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "設備１１チェック"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "設備１１チェック"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "設備１２チェック"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "設備１２チェック"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "設備１３チェック"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "設備１３チェック"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "設備１４チェック"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "設備１４チェック"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        '設備クリアButton
        '
        Me.設備クリアButton.Location = New System.Drawing.Point(536, 30)
        Me.設備クリアButton.Name = "設備クリアButton"
        Me.設備クリアButton.Size = New System.Drawing.Size(100, 28)
        Me.設備クリアButton.TabIndex = 66
        Me.設備クリアButton.Text = "設備クリア"
        Me.設備クリアButton.UseVisualStyleBackColor = True
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.Location = New System.Drawing.Point(814, 33)
        Me.件Label.Name = "件Label"
        Me.件Label.TabIndex = 67
        Me.件Label.Text = "件"
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(748, 30)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(60, 22)
        Me.件数TextBox.TabIndex = 68
        '
        'キャプションLabel
        '
        Me.キャプションLabel.AutoSize = True
        Me.キャプションLabel.Location = New System.Drawing.Point(840, 33)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.TabIndex = 69
        Me.キャプションLabel.Text = "キャプション"
        '
        'Q物件一覧表DataGridView
        '
        Me.Q物件一覧表DataGridView.AutoGenerateColumns = False
        Me.Q物件一覧表DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q物件一覧表DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.物件名称DataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn, Me.種類DataGridViewTextBoxColumn, Me.賃料DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.市区町村名DataGridViewTextBoxColumn, Me.丁目DataGridViewTextBoxColumn, Me.番地DataGridViewTextBoxColumn, Me.間取り名DataGridViewTextBoxColumn, Me.構造名DataGridViewTextBoxColumn, Me.鉄道名DataGridViewTextBoxColumn, Me.占有面積DataGridViewTextBoxColumn, Me.未定既定DataGridViewCheckBoxColumn, Me.入居有無DataGridViewTextBoxColumn, Me.駅名DataGridViewTextBoxColumn, Me.設備１DataGridViewTextBoxColumn, Me.設備２DataGridViewTextBoxColumn, Me.設備３DataGridViewTextBoxColumn, Me.設備４DataGridViewTextBoxColumn, Me.設備５DataGridViewTextBoxColumn, Me.設備６DataGridViewTextBoxColumn, Me.設備７DataGridViewTextBoxColumn, Me.設備８DataGridViewTextBoxColumn, Me.設備９DataGridViewTextBoxColumn, Me.設備１０DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.設備１チェックDataGridViewCheckBoxColumn, Me.設備２チェックDataGridViewCheckBoxColumn, Me.設備３チェックDataGridViewCheckBoxColumn, Me.設備４チェックDataGridViewCheckBoxColumn, Me.設備５チェックDataGridViewCheckBoxColumn, Me.設備６チェックDataGridViewCheckBoxColumn, Me.設備７チェックDataGridViewCheckBoxColumn, Me.設備８チェックDataGridViewCheckBoxColumn, Me.設備９チェックDataGridViewCheckBoxColumn, Me.設備１０チェックDataGridViewCheckBoxColumn, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20})
        Me.Q物件一覧表DataGridView.DataSource = Me.Q物件一覧表BindingSource
        Me.Q物件一覧表DataGridView.AllowUserToAddRows = False
        Me.Q物件一覧表DataGridView.Location = New System.Drawing.Point(6, 255)
        Me.Q物件一覧表DataGridView.Name = "Q物件一覧表DataGridView"
        Me.Q物件一覧表DataGridView.Size = New System.Drawing.Size(1250, 645)
        Me.Q物件一覧表DataGridView.TabIndex = 70
        '
        'Q物件一覧表BindingNavigator
        '
        Me.Q物件一覧表BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.Q物件一覧表BindingNavigator.BindingSource = Me.Q物件一覧表BindingSource
        Me.Q物件一覧表BindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Q物件一覧表BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Q物件一覧表BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.Q物件一覧表BindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.Q物件一覧表BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Q物件一覧表BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Q物件一覧表BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Q物件一覧表BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Q物件一覧表BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Q物件一覧表BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Q物件一覧表BindingNavigator.Name = "Q物件一覧表BindingNavigator"
        Me.Q物件一覧表BindingNavigator.Size = New System.Drawing.Size(1264, 25)
        Me.Q物件一覧表BindingNavigator.TabIndex = 71
        Me.Q物件一覧表BindingNavigator.Text = "Q物件一覧表BindingNavigator"
        '
        '全てRadioButton
        '
        Me.全てRadioButton.AutoSize = True
        Me.全てRadioButton.Checked = True
        Me.全てRadioButton.Location = New System.Drawing.Point(6, 146)
        Me.全てRadioButton.Name = "全てRadioButton"
        Me.全てRadioButton.TabIndex = 72
        Me.全てRadioButton.Text = "全て"
        Me.全てRadioButton.UseVisualStyleBackColor = True
        '
        '住居RadioButton
        '
        Me.住居RadioButton.AutoSize = True
        Me.住居RadioButton.Location = New System.Drawing.Point(102, 146)
        Me.住居RadioButton.Name = "住居RadioButton"
        Me.住居RadioButton.TabIndex = 73
        Me.住居RadioButton.Text = "住居"
        Me.住居RadioButton.UseVisualStyleBackColor = True
        '
        '駐車場RadioButton
        '
        Me.駐車場RadioButton.AutoSize = True
        Me.駐車場RadioButton.Location = New System.Drawing.Point(198, 146)
        Me.駐車場RadioButton.Name = "駐車場RadioButton"
        Me.駐車場RadioButton.TabIndex = 74
        Me.駐車場RadioButton.Text = "駐車場"
        Me.駐車場RadioButton.UseVisualStyleBackColor = True
        '
        '入居有無ComboBox
        '
        Me.入居有無ComboBox.FormattingEnabled = True
        Me.入居有無ComboBox.Items.AddRange(New Object() {"有", "無"})
        Me.入居有無ComboBox.Location = New System.Drawing.Point(294, 146)
        Me.入居有無ComboBox.Name = "入居有無ComboBox"
        Me.入居有無ComboBox.Size = New System.Drawing.Size(80, 23)
        Me.入居有無ComboBox.TabIndex = 75
        '
        '金額クリアButton
        '
        Me.金額クリアButton.Location = New System.Drawing.Point(642, 30)
        Me.金額クリアButton.Name = "金額クリアButton"
        Me.金額クリアButton.Size = New System.Drawing.Size(100, 28)
        Me.金額クリアButton.TabIndex = 76
        Me.金額クリアButton.Text = "金額クリア"
        Me.金額クリアButton.UseVisualStyleBackColor = True
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        '
        '物件名称DataGridViewTextBoxColumn
        '
        Me.物件名称DataGridViewTextBoxColumn.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.Name = "物件名称DataGridViewTextBoxColumn"
        '
        '指定場所DataGridViewTextBoxColumn
        '
        Me.指定場所DataGridViewTextBoxColumn.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.Name = "指定場所DataGridViewTextBoxColumn"
        '
        '種類DataGridViewTextBoxColumn
        '
        Me.種類DataGridViewTextBoxColumn.DataPropertyName = "種類"
        Me.種類DataGridViewTextBoxColumn.HeaderText = "種類"
        Me.種類DataGridViewTextBoxColumn.Name = "種類DataGridViewTextBoxColumn"
        '
        '市区町村名DataGridViewTextBoxColumn
        '
        Me.市区町村名DataGridViewTextBoxColumn.DataPropertyName = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.HeaderText = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.Name = "市区町村名DataGridViewTextBoxColumn"
        '
        '丁目DataGridViewTextBoxColumn
        '
        Me.丁目DataGridViewTextBoxColumn.DataPropertyName = "丁目"
        Me.丁目DataGridViewTextBoxColumn.HeaderText = "丁目"
        Me.丁目DataGridViewTextBoxColumn.Name = "丁目DataGridViewTextBoxColumn"
        '
        '番地DataGridViewTextBoxColumn
        '
        Me.番地DataGridViewTextBoxColumn.DataPropertyName = "番地"
        Me.番地DataGridViewTextBoxColumn.HeaderText = "番地"
        Me.番地DataGridViewTextBoxColumn.Name = "番地DataGridViewTextBoxColumn"
        '
        '間取り名DataGridViewTextBoxColumn
        '
        Me.間取り名DataGridViewTextBoxColumn.DataPropertyName = "間取り名"
        Me.間取り名DataGridViewTextBoxColumn.HeaderText = "間取り名"
        Me.間取り名DataGridViewTextBoxColumn.Name = "間取り名DataGridViewTextBoxColumn"
        '
        '構造名DataGridViewTextBoxColumn
        '
        Me.構造名DataGridViewTextBoxColumn.DataPropertyName = "構造名"
        Me.構造名DataGridViewTextBoxColumn.HeaderText = "構造名"
        Me.構造名DataGridViewTextBoxColumn.Name = "構造名DataGridViewTextBoxColumn"
        '
        '賃料DataGridViewTextBoxColumn
        '
        Me.賃料DataGridViewTextBoxColumn.DataPropertyName = "賃料"
        Me.賃料DataGridViewTextBoxColumn.HeaderText = "賃料"
        Me.賃料DataGridViewTextBoxColumn.Name = "賃料DataGridViewTextBoxColumn"
        '
        '鉄道名DataGridViewTextBoxColumn
        '
        Me.鉄道名DataGridViewTextBoxColumn.DataPropertyName = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn.HeaderText = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn.Name = "鉄道名DataGridViewTextBoxColumn"
        '
        '駅名DataGridViewTextBoxColumn
        '
        Me.駅名DataGridViewTextBoxColumn.DataPropertyName = "駅名"
        Me.駅名DataGridViewTextBoxColumn.HeaderText = "駅名"
        Me.駅名DataGridViewTextBoxColumn.Name = "駅名DataGridViewTextBoxColumn"
        '
        '占有面積DataGridViewTextBoxColumn
        '
        Me.占有面積DataGridViewTextBoxColumn.DataPropertyName = "占有面積"
        Me.占有面積DataGridViewTextBoxColumn.HeaderText = "占有面積"
        Me.占有面積DataGridViewTextBoxColumn.Name = "占有面積DataGridViewTextBoxColumn"
        '
        '入居有無DataGridViewTextBoxColumn
        '
        Me.入居有無DataGridViewTextBoxColumn.DataPropertyName = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.HeaderText = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.Name = "入居有無DataGridViewTextBoxColumn"
        '
        '未定既定DataGridViewCheckBoxColumn
        '
        Me.未定既定DataGridViewCheckBoxColumn.DataPropertyName = "未定既定"
        Me.未定既定DataGridViewCheckBoxColumn.HeaderText = "未定既定"
        Me.未定既定DataGridViewCheckBoxColumn.Name = "未定既定DataGridViewCheckBoxColumn"
        '
        '設備１チェックDataGridViewCheckBoxColumn
        '
        Me.設備１チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備１チェック"
        Me.設備１チェックDataGridViewCheckBoxColumn.HeaderText = "設備１チェック"
        Me.設備１チェックDataGridViewCheckBoxColumn.Name = "設備１チェックDataGridViewCheckBoxColumn"
        '
        '設備１DataGridViewTextBoxColumn
        '
        Me.設備１DataGridViewTextBoxColumn.DataPropertyName = "設備１"
        Me.設備１DataGridViewTextBoxColumn.HeaderText = "設備１"
        Me.設備１DataGridViewTextBoxColumn.Name = "設備１DataGridViewTextBoxColumn"
        '
        '設備２チェックDataGridViewCheckBoxColumn
        '
        Me.設備２チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備２チェック"
        Me.設備２チェックDataGridViewCheckBoxColumn.HeaderText = "設備２チェック"
        Me.設備２チェックDataGridViewCheckBoxColumn.Name = "設備２チェックDataGridViewCheckBoxColumn"
        '
        '設備２DataGridViewTextBoxColumn
        '
        Me.設備２DataGridViewTextBoxColumn.DataPropertyName = "設備２"
        Me.設備２DataGridViewTextBoxColumn.HeaderText = "設備２"
        Me.設備２DataGridViewTextBoxColumn.Name = "設備２DataGridViewTextBoxColumn"
        '
        '設備３チェックDataGridViewCheckBoxColumn
        '
        Me.設備３チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備３チェック"
        Me.設備３チェックDataGridViewCheckBoxColumn.HeaderText = "設備３チェック"
        Me.設備３チェックDataGridViewCheckBoxColumn.Name = "設備３チェックDataGridViewCheckBoxColumn"
        '
        '設備３DataGridViewTextBoxColumn
        '
        Me.設備３DataGridViewTextBoxColumn.DataPropertyName = "設備３"
        Me.設備３DataGridViewTextBoxColumn.HeaderText = "設備３"
        Me.設備３DataGridViewTextBoxColumn.Name = "設備３DataGridViewTextBoxColumn"
        '
        '設備４チェックDataGridViewCheckBoxColumn
        '
        Me.設備４チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備４チェック"
        Me.設備４チェックDataGridViewCheckBoxColumn.HeaderText = "設備４チェック"
        Me.設備４チェックDataGridViewCheckBoxColumn.Name = "設備４チェックDataGridViewCheckBoxColumn"
        '
        '設備４DataGridViewTextBoxColumn
        '
        Me.設備４DataGridViewTextBoxColumn.DataPropertyName = "設備４"
        Me.設備４DataGridViewTextBoxColumn.HeaderText = "設備４"
        Me.設備４DataGridViewTextBoxColumn.Name = "設備４DataGridViewTextBoxColumn"
        '
        '設備５チェックDataGridViewCheckBoxColumn
        '
        Me.設備５チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備５チェック"
        Me.設備５チェックDataGridViewCheckBoxColumn.HeaderText = "設備５チェック"
        Me.設備５チェックDataGridViewCheckBoxColumn.Name = "設備５チェックDataGridViewCheckBoxColumn"
        '
        '設備５DataGridViewTextBoxColumn
        '
        Me.設備５DataGridViewTextBoxColumn.DataPropertyName = "設備５"
        Me.設備５DataGridViewTextBoxColumn.HeaderText = "設備５"
        Me.設備５DataGridViewTextBoxColumn.Name = "設備５DataGridViewTextBoxColumn"
        '
        '設備６チェックDataGridViewCheckBoxColumn
        '
        Me.設備６チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備６チェック"
        Me.設備６チェックDataGridViewCheckBoxColumn.HeaderText = "設備６チェック"
        Me.設備６チェックDataGridViewCheckBoxColumn.Name = "設備６チェックDataGridViewCheckBoxColumn"
        '
        '設備６DataGridViewTextBoxColumn
        '
        Me.設備６DataGridViewTextBoxColumn.DataPropertyName = "設備６"
        Me.設備６DataGridViewTextBoxColumn.HeaderText = "設備６"
        Me.設備６DataGridViewTextBoxColumn.Name = "設備６DataGridViewTextBoxColumn"
        '
        '設備７チェックDataGridViewCheckBoxColumn
        '
        Me.設備７チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備７チェック"
        Me.設備７チェックDataGridViewCheckBoxColumn.HeaderText = "設備７チェック"
        Me.設備７チェックDataGridViewCheckBoxColumn.Name = "設備７チェックDataGridViewCheckBoxColumn"
        '
        '設備７DataGridViewTextBoxColumn
        '
        Me.設備７DataGridViewTextBoxColumn.DataPropertyName = "設備７"
        Me.設備７DataGridViewTextBoxColumn.HeaderText = "設備７"
        Me.設備７DataGridViewTextBoxColumn.Name = "設備７DataGridViewTextBoxColumn"
        '
        '設備８チェックDataGridViewCheckBoxColumn
        '
        Me.設備８チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備８チェック"
        Me.設備８チェックDataGridViewCheckBoxColumn.HeaderText = "設備８チェック"
        Me.設備８チェックDataGridViewCheckBoxColumn.Name = "設備８チェックDataGridViewCheckBoxColumn"
        '
        '設備８DataGridViewTextBoxColumn
        '
        Me.設備８DataGridViewTextBoxColumn.DataPropertyName = "設備８"
        Me.設備８DataGridViewTextBoxColumn.HeaderText = "設備８"
        Me.設備８DataGridViewTextBoxColumn.Name = "設備８DataGridViewTextBoxColumn"
        '
        '設備９チェックDataGridViewCheckBoxColumn
        '
        Me.設備９チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備９チェック"
        Me.設備９チェックDataGridViewCheckBoxColumn.HeaderText = "設備９チェック"
        Me.設備９チェックDataGridViewCheckBoxColumn.Name = "設備９チェックDataGridViewCheckBoxColumn"
        '
        '設備９DataGridViewTextBoxColumn
        '
        Me.設備９DataGridViewTextBoxColumn.DataPropertyName = "設備９"
        Me.設備９DataGridViewTextBoxColumn.HeaderText = "設備９"
        Me.設備９DataGridViewTextBoxColumn.Name = "設備９DataGridViewTextBoxColumn"
        '
        '設備１０チェックDataGridViewCheckBoxColumn
        '
        Me.設備１０チェックDataGridViewCheckBoxColumn.DataPropertyName = "設備１０チェック"
        Me.設備１０チェックDataGridViewCheckBoxColumn.HeaderText = "設備１０チェック"
        Me.設備１０チェックDataGridViewCheckBoxColumn.Name = "設備１０チェックDataGridViewCheckBoxColumn"
        '
        '設備１０DataGridViewTextBoxColumn
        '
        Me.設備１０DataGridViewTextBoxColumn.DataPropertyName = "設備１０"
        Me.設備１０DataGridViewTextBoxColumn.HeaderText = "設備１０"
        Me.設備１０DataGridViewTextBoxColumn.Name = "設備１０DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "設備１５チェック"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "設備１５チェック"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.HeaderText = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "設備１６チェック"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "設備１６チェック"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.HeaderText = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "設備１７チェック"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "設備１７チェック"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "設備１８チェック"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "設備１８チェック"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "設備１９チェック"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "設備１９チェック"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.HeaderText = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "設備２０チェック"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "設備２０チェック"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "設備２１チェック"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "設備２１チェック"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "設備２２チェック"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "設備２２チェック"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "設備２３チェック"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "設備２３チェック"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "設備２４チェック"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "設備２４チェック"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "設備２５チェック"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "設備２５チェック"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.HeaderText = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "設備２６チェック"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "設備２６チェック"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.HeaderText = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "設備２７チェック"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "設備２７チェック"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.HeaderText = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "設備２８チェック"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "設備２８チェック"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.HeaderText = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "設備２９チェック"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "設備２９チェック"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.HeaderText = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "設備３０チェック"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "設備３０チェック"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.HeaderText = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.HeaderText = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.HeaderText = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.HeaderText = "DataGridViewCheckBoxColumn22"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.HeaderText = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.HeaderText = "DataGridViewCheckBoxColumn23"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.HeaderText = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.HeaderText = "DataGridViewCheckBoxColumn24"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.HeaderText = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.HeaderText = "DataGridViewCheckBoxColumn25"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.HeaderText = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.HeaderText = "DataGridViewCheckBoxColumn26"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.HeaderText = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.HeaderText = "DataGridViewCheckBoxColumn27"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.HeaderText = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.HeaderText = "DataGridViewCheckBoxColumn28"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.HeaderText = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.HeaderText = "DataGridViewCheckBoxColumn29"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.HeaderText = "DataGridViewCheckBoxColumn30"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.HeaderText = "DataGridViewCheckBoxColumn31"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.HeaderText = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        '物件一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 906)
        Me.Controls.Add(Me.Q物件一覧表DataGridView)
        Me.Controls.Add(Me.Q物件一覧表BindingNavigator)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.物件情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.設備クリアButton)
        Me.Controls.Add(Me.金額クリアButton)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "物件一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "物件一覧表"
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件一覧表BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件一覧表DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件一覧表BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q物件一覧表BindingNavigator.ResumeLayout(False)
        Me.Q物件一覧表BindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
