Partial Class 物件台帳
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 入力日Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(物件台帳))
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T物件台帳BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T物件台帳TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T物件台帳TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T物件台帳BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T物件台帳BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.物件情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.T物件台帳DataGridView = New System.Windows.Forms.DataGridView()
        Me.連番DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.グループコード = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.賃料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.共益費の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.礼金の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敷金の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.更新料の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.その他の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.駐車場の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn34 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn35 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn36 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn37 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn38 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.火災保険の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn39 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn40 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn41 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn42 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn43 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn44 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn45 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn46 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn47 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn48 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn49 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn50 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn51 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn52 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn53 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn54 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn55 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn56 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn57 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn58 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn59 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn60 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn61 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn62 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn63 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn64 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn65 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn66 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn67 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn68 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駐車場月額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駐輪場月額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居時費用１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居時費用２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居時費用３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居時費用４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.退去時費用１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.退去時費用２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.退去時費用３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.退去時費用４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入力日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        入力日Label = New System.Windows.Forms.Label()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T物件台帳BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T物件台帳BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T物件台帳BindingNavigator.SuspendLayout()
        CType(Me.T物件台帳DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(954, 791)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 687
        入力日Label.Text = "入力日:"
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T物件台帳BindingSource
        '
        Me.T物件台帳BindingSource.DataMember = "T物件台帳"
        Me.T物件台帳BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T物件台帳TableAdapter
        '
        Me.T物件台帳TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T担当者TableAdapter = Nothing
        Me.TableAdapterManager.T担当者履歴TableAdapter = Nothing
        Me.TableAdapterManager.T損害保険TableAdapter = Nothing
        Me.TableAdapterManager.T支払TableAdapter = Nothing
        Me.TableAdapterManager.T構造TableAdapter = Nothing
        Me.TableAdapterManager.T物件台帳TableAdapter = Me.T物件台帳TableAdapter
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
        'T物件台帳BindingNavigator
        '
        Me.T物件台帳BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T物件台帳BindingNavigator.BindingSource = Me.T物件台帳BindingSource
        Me.T物件台帳BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T物件台帳BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T物件台帳BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T物件台帳BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T物件台帳BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T物件台帳BindingNavigatorSaveItem})
        Me.T物件台帳BindingNavigator.Location = New System.Drawing.Point(0, 825)
        Me.T物件台帳BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T物件台帳BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T物件台帳BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T物件台帳BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T物件台帳BindingNavigator.Name = "T物件台帳BindingNavigator"
        Me.T物件台帳BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T物件台帳BindingNavigator.Size = New System.Drawing.Size(1284, 27)
        Me.T物件台帳BindingNavigator.TabIndex = 674
        Me.T物件台帳BindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(65, 27)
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
        'T物件台帳BindingNavigatorSaveItem
        '
        Me.T物件台帳BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T物件台帳BindingNavigatorSaveItem.Image = CType(resources.GetObject("T物件台帳BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T物件台帳BindingNavigatorSaveItem.Name = "T物件台帳BindingNavigatorSaveItem"
        Me.T物件台帳BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T物件台帳BindingNavigatorSaveItem.Text = "データの保存"
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(508, 53)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(540, 22)
        Me.キャプションLabel.TabIndex = 680
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(689, 14)
        Me.戻るButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton.TabIndex = 679
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '物件情報Button
        '
        Me.物件情報Button.Location = New System.Drawing.Point(593, 14)
        Me.物件情報Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.物件情報Button.Name = "物件情報Button"
        Me.物件情報Button.Size = New System.Drawing.Size(91, 30)
        Me.物件情報Button.TabIndex = 678
        Me.物件情報Button.Text = "物件情報"
        Me.物件情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(111, 14)
        Me.開くButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(91, 30)
        Me.開くButton.TabIndex = 677
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(497, 14)
        Me.印刷Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(91, 30)
        Me.印刷Button.TabIndex = 676
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(15, 14)
        Me.メニューButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(91, 30)
        Me.メニューButton.TabIndex = 675
        Me.メニューButton.Text = "メニュー"
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(304, 14)
        Me.削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(91, 30)
        Me.削除Button.TabIndex = 681
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        'T物件台帳DataGridView
        '
        Me.T物件台帳DataGridView.AllowUserToAddRows = False
        Me.T物件台帳DataGridView.AutoGenerateColumns = False
        Me.T物件台帳DataGridView.ColumnHeadersHeight = 29
        Me.T物件台帳DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.連番DataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.指定場所, Me.グループコード, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.賃料DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn1, Me.共益費の金額DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn28, Me.礼金の金額DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn29, Me.敷金の金額DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn30, Me.更新料の金額DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn5, Me.その他の金額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn6, Me.駐車場の金額DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.火災保険の金額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn63, Me.DataGridViewCheckBoxColumn39, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewTextBoxColumn64, Me.DataGridViewCheckBoxColumn42, Me.DataGridViewCheckBoxColumn43, Me.DataGridViewCheckBoxColumn44, Me.DataGridViewCheckBoxColumn45, Me.DataGridViewCheckBoxColumn46, Me.DataGridViewCheckBoxColumn47, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewCheckBoxColumn48, Me.DataGridViewCheckBoxColumn49, Me.DataGridViewTextBoxColumn106, Me.DataGridViewCheckBoxColumn50, Me.DataGridViewCheckBoxColumn51, Me.DataGridViewCheckBoxColumn52, Me.DataGridViewCheckBoxColumn53, Me.DataGridViewCheckBoxColumn54, Me.DataGridViewCheckBoxColumn55, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewCheckBoxColumn56, Me.DataGridViewCheckBoxColumn57, Me.DataGridViewTextBoxColumn114, Me.DataGridViewCheckBoxColumn58, Me.DataGridViewCheckBoxColumn59, Me.DataGridViewCheckBoxColumn60, Me.DataGridViewCheckBoxColumn61, Me.DataGridViewTextBoxColumn115, Me.DataGridViewCheckBoxColumn62, Me.DataGridViewCheckBoxColumn63, Me.DataGridViewCheckBoxColumn64, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewCheckBoxColumn65, Me.DataGridViewCheckBoxColumn66, Me.DataGridViewCheckBoxColumn67, Me.DataGridViewCheckBoxColumn68, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.駐車場月額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.駐輪場月額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.入居時費用１金額DataGridViewTextBoxColumn, Me.入居時費用２金額DataGridViewTextBoxColumn, Me.入居時費用３金額DataGridViewTextBoxColumn, Me.入居時費用４金額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.退去時費用１金額DataGridViewTextBoxColumn, Me.退去時費用２金額DataGridViewTextBoxColumn, Me.退去時費用３金額DataGridViewTextBoxColumn, Me.退去時費用４金額DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.入力日DataGridViewTextBoxColumn})
        Me.T物件台帳DataGridView.DataSource = Me.T物件台帳BindingSource
        Me.T物件台帳DataGridView.Location = New System.Drawing.Point(91, 100)
        Me.T物件台帳DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.T物件台帳DataGridView.Name = "T物件台帳DataGridView"
        Me.T物件台帳DataGridView.RowHeadersWidth = 51
        Me.T物件台帳DataGridView.RowTemplate.Height = 21
        Me.T物件台帳DataGridView.Size = New System.Drawing.Size(1095, 682)
        Me.T物件台帳DataGridView.TabIndex = 681
        '
        '連番DataGridViewTextBoxColumn
        '
        Me.連番DataGridViewTextBoxColumn.DataPropertyName = "連番"
        Me.連番DataGridViewTextBoxColumn.HeaderText = "連番"
        Me.連番DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.連番DataGridViewTextBoxColumn.Name = "連番DataGridViewTextBoxColumn"
        Me.連番DataGridViewTextBoxColumn.ReadOnly = True
        Me.連番DataGridViewTextBoxColumn.Visible = False
        Me.連番DataGridViewTextBoxColumn.Width = 40
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        Me.物件コードDataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "物件名称"
        Me.DataGridViewTextBoxColumn3.HeaderText = "物件名称"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "物件名称フリガナ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "物件名称フリガナ"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        '指定場所
        '
        Me.指定場所.DataPropertyName = "指定場所"
        Me.指定場所.HeaderText = "指定場所"
        Me.指定場所.MinimumWidth = 6
        Me.指定場所.Name = "指定場所"
        Me.指定場所.Width = 60
        '
        'グループコード
        '
        Me.グループコード.DataPropertyName = "グループコード"
        Me.グループコード.HeaderText = "グループコード"
        Me.グループコード.MinimumWidth = 6
        Me.グループコード.Name = "グループコード"
        Me.グループコード.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "貸主コード"
        Me.DataGridViewTextBoxColumn5.HeaderText = "貸主コード"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "借主コード"
        Me.DataGridViewTextBoxColumn6.HeaderText = "借主コード"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "担当者コード"
        Me.DataGridViewTextBoxColumn7.HeaderText = "担当者コード"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "間取りコード"
        Me.DataGridViewTextBoxColumn8.HeaderText = "間取りコード"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "構造コード"
        Me.DataGridViewTextBoxColumn9.HeaderText = "構造コード"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "占有面積"
        Me.DataGridViewTextBoxColumn10.HeaderText = "占有面積"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "方角"
        Me.DataGridViewTextBoxColumn11.HeaderText = "方角"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 60
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "建築年"
        Me.DataGridViewTextBoxColumn12.HeaderText = "建築年"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "階建て"
        Me.DataGridViewTextBoxColumn13.HeaderText = "階建て"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 60
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "階"
        Me.DataGridViewTextBoxColumn14.HeaderText = "階"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        '賃料DataGridViewTextBoxColumn
        '
        Me.賃料DataGridViewTextBoxColumn.DataPropertyName = "賃料"
        Me.賃料DataGridViewTextBoxColumn.HeaderText = "賃料"
        Me.賃料DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.賃料DataGridViewTextBoxColumn.Name = "賃料DataGridViewTextBoxColumn"
        Me.賃料DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "共益費の有無"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "共益費の有無"
        Me.DataGridViewCheckBoxColumn1.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        '共益費の金額DataGridViewTextBoxColumn
        '
        Me.共益費の金額DataGridViewTextBoxColumn.DataPropertyName = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn.HeaderText = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.共益費の金額DataGridViewTextBoxColumn.Name = "共益費の金額DataGridViewTextBoxColumn"
        Me.共益費の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "礼金の有無"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "礼金の有無"
        Me.DataGridViewCheckBoxColumn2.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "礼金の月数"
        Me.DataGridViewTextBoxColumn28.HeaderText = "礼金の月数"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 60
        '
        '礼金の金額DataGridViewTextBoxColumn
        '
        Me.礼金の金額DataGridViewTextBoxColumn.DataPropertyName = "礼金の金額"
        Me.礼金の金額DataGridViewTextBoxColumn.HeaderText = "礼金の金額"
        Me.礼金の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.礼金の金額DataGridViewTextBoxColumn.Name = "礼金の金額DataGridViewTextBoxColumn"
        Me.礼金の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "敷金の有無"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "敷金の有無"
        Me.DataGridViewCheckBoxColumn3.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "敷金の月数"
        Me.DataGridViewTextBoxColumn29.HeaderText = "敷金の月数"
        Me.DataGridViewTextBoxColumn29.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 60
        '
        '敷金の金額DataGridViewTextBoxColumn
        '
        Me.敷金の金額DataGridViewTextBoxColumn.DataPropertyName = "敷金の金額"
        Me.敷金の金額DataGridViewTextBoxColumn.HeaderText = "敷金の金額"
        Me.敷金の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.敷金の金額DataGridViewTextBoxColumn.Name = "敷金の金額DataGridViewTextBoxColumn"
        Me.敷金の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "更新料の有無"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "更新料の有無"
        Me.DataGridViewCheckBoxColumn4.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "更新料の月数"
        Me.DataGridViewTextBoxColumn30.HeaderText = "更新料の月数"
        Me.DataGridViewTextBoxColumn30.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 60
        '
        '更新料の金額DataGridViewTextBoxColumn
        '
        Me.更新料の金額DataGridViewTextBoxColumn.DataPropertyName = "更新料の金額"
        Me.更新料の金額DataGridViewTextBoxColumn.HeaderText = "更新料の金額"
        Me.更新料の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.更新料の金額DataGridViewTextBoxColumn.Name = "更新料の金額DataGridViewTextBoxColumn"
        Me.更新料の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "その他の有無"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "その他の有無"
        Me.DataGridViewCheckBoxColumn5.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Width = 60
        '
        'その他の金額DataGridViewTextBoxColumn
        '
        Me.その他の金額DataGridViewTextBoxColumn.DataPropertyName = "その他の金額"
        Me.その他の金額DataGridViewTextBoxColumn.HeaderText = "その他の金額"
        Me.その他の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.その他の金額DataGridViewTextBoxColumn.Name = "その他の金額DataGridViewTextBoxColumn"
        Me.その他の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "その他項目"
        Me.DataGridViewTextBoxColumn21.HeaderText = "その他項目"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 125
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "駐車場の有無"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "駐車場の有無"
        Me.DataGridViewCheckBoxColumn6.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Width = 60
        '
        '駐車場の金額DataGridViewTextBoxColumn
        '
        Me.駐車場の金額DataGridViewTextBoxColumn.DataPropertyName = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn.HeaderText = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駐車場の金額DataGridViewTextBoxColumn.Name = "駐車場の金額DataGridViewTextBoxColumn"
        Me.駐車場の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "業者管理の有無"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "業者管理の有無"
        Me.DataGridViewCheckBoxColumn7.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Width = 60
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "即時入居"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "即時入居"
        Me.DataGridViewCheckBoxColumn8.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "入居可能年月日"
        Me.DataGridViewTextBoxColumn23.HeaderText = "入居可能年月日"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "法人個人"
        Me.DataGridViewTextBoxColumn24.HeaderText = "法人個人"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 60
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "摘要"
        Me.DataGridViewTextBoxColumn25.HeaderText = "摘要"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 125
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "設備１チェック"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "設備１チェック"
        Me.DataGridViewCheckBoxColumn9.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Width = 60
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "設備２チェック"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "設備２チェック"
        Me.DataGridViewCheckBoxColumn10.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.Width = 60
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "設備３チェック"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "設備３チェック"
        Me.DataGridViewCheckBoxColumn11.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Width = 60
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "設備４チェック"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "設備４チェック"
        Me.DataGridViewCheckBoxColumn12.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Width = 60
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "設備５チェック"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "設備５チェック"
        Me.DataGridViewCheckBoxColumn13.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Width = 60
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "設備６チェック"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "設備６チェック"
        Me.DataGridViewCheckBoxColumn14.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Width = 60
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "設備７チェック"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "設備７チェック"
        Me.DataGridViewCheckBoxColumn15.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.Width = 60
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "設備８チェック"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "設備８チェック"
        Me.DataGridViewCheckBoxColumn16.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.Width = 60
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "設備９チェック"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "設備９チェック"
        Me.DataGridViewCheckBoxColumn17.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        Me.DataGridViewCheckBoxColumn17.Width = 60
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "設備１０チェック"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "設備１０チェック"
        Me.DataGridViewCheckBoxColumn18.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        Me.DataGridViewCheckBoxColumn18.Width = 60
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "設備１１チェック"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "設備１１チェック"
        Me.DataGridViewCheckBoxColumn19.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.Width = 60
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "設備１２チェック"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "設備１２チェック"
        Me.DataGridViewCheckBoxColumn20.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        Me.DataGridViewCheckBoxColumn20.Width = 60
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "設備１３チェック"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "設備１３チェック"
        Me.DataGridViewCheckBoxColumn21.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.Width = 60
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "設備１４チェック"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "設備１４チェック"
        Me.DataGridViewCheckBoxColumn22.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        Me.DataGridViewCheckBoxColumn22.Width = 60
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "設備１５チェック"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "設備１５チェック"
        Me.DataGridViewCheckBoxColumn23.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        Me.DataGridViewCheckBoxColumn23.Width = 60
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "設備１６チェック"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "設備１６チェック"
        Me.DataGridViewCheckBoxColumn24.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        Me.DataGridViewCheckBoxColumn24.Width = 60
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "設備１７チェック"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "設備１７チェック"
        Me.DataGridViewCheckBoxColumn25.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        Me.DataGridViewCheckBoxColumn25.Width = 60
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "設備１８チェック"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "設備１８チェック"
        Me.DataGridViewCheckBoxColumn26.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        Me.DataGridViewCheckBoxColumn26.Width = 60
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "設備１９チェック"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "設備１９チェック"
        Me.DataGridViewCheckBoxColumn27.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        Me.DataGridViewCheckBoxColumn27.Width = 60
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "設備２０チェック"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "設備２０チェック"
        Me.DataGridViewCheckBoxColumn28.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        Me.DataGridViewCheckBoxColumn28.Width = 60
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "設備２１チェック"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "設備２１チェック"
        Me.DataGridViewCheckBoxColumn29.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        Me.DataGridViewCheckBoxColumn29.Width = 60
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "設備２２チェック"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "設備２２チェック"
        Me.DataGridViewCheckBoxColumn30.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        Me.DataGridViewCheckBoxColumn30.Width = 60
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "設備２３チェック"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "設備２３チェック"
        Me.DataGridViewCheckBoxColumn31.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        Me.DataGridViewCheckBoxColumn31.Width = 60
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "設備２４チェック"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "設備２４チェック"
        Me.DataGridViewCheckBoxColumn32.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        Me.DataGridViewCheckBoxColumn32.Width = 60
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "設備２５チェック"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "設備２５チェック"
        Me.DataGridViewCheckBoxColumn33.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        Me.DataGridViewCheckBoxColumn33.Width = 60
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "設備２６チェック"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "設備２６チェック"
        Me.DataGridViewCheckBoxColumn34.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        Me.DataGridViewCheckBoxColumn34.Width = 60
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "設備２７チェック"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "設備２７チェック"
        Me.DataGridViewCheckBoxColumn35.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        Me.DataGridViewCheckBoxColumn35.Width = 60
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "設備２８チェック"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "設備２８チェック"
        Me.DataGridViewCheckBoxColumn36.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        Me.DataGridViewCheckBoxColumn36.Width = 60
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "設備２９チェック"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "設備２９チェック"
        Me.DataGridViewCheckBoxColumn37.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        Me.DataGridViewCheckBoxColumn37.Width = 60
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "設備３０チェック"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "設備３０チェック"
        Me.DataGridViewCheckBoxColumn38.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        Me.DataGridViewCheckBoxColumn38.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "入居者コード"
        Me.DataGridViewTextBoxColumn26.HeaderText = "入居者コード"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "保証人コード"
        Me.DataGridViewTextBoxColumn27.HeaderText = "保証人コード"
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 60
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "住居表示上の所在地"
        Me.DataGridViewTextBoxColumn31.HeaderText = "住居表示上の所在地"
        Me.DataGridViewTextBoxColumn31.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 125
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "号室"
        Me.DataGridViewTextBoxColumn32.HeaderText = "号室"
        Me.DataGridViewTextBoxColumn32.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "登記簿上の所在地"
        Me.DataGridViewTextBoxColumn33.HeaderText = "登記簿上の所在地"
        Me.DataGridViewTextBoxColumn33.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 125
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "登記簿上の所有者氏名"
        Me.DataGridViewTextBoxColumn34.HeaderText = "登記簿上の所有者氏名"
        Me.DataGridViewTextBoxColumn34.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 125
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "貸主との関係"
        Me.DataGridViewTextBoxColumn35.HeaderText = "貸主との関係"
        Me.DataGridViewTextBoxColumn35.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 60
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "登記簿上の所有者住所"
        Me.DataGridViewTextBoxColumn36.HeaderText = "登記簿上の所有者住所"
        Me.DataGridViewTextBoxColumn36.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 125
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "宅地建物取引業保証協会の名称及び所在地"
        Me.DataGridViewTextBoxColumn37.HeaderText = "宅地建物取引業保証協会の名称及び所在地"
        Me.DataGridViewTextBoxColumn37.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 125
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "所属地方本部の名前及び所在地"
        Me.DataGridViewTextBoxColumn38.HeaderText = "所属地方本部の名前及び所在地"
        Me.DataGridViewTextBoxColumn38.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 125
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "弁済業務保証金の供託所及び所在地"
        Me.DataGridViewTextBoxColumn39.HeaderText = "弁済業務保証金の供託所及び所在地"
        Me.DataGridViewTextBoxColumn39.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 125
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "自"
        Me.DataGridViewTextBoxColumn40.HeaderText = "自"
        Me.DataGridViewTextBoxColumn40.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 80
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "至"
        Me.DataGridViewTextBoxColumn41.HeaderText = "至"
        Me.DataGridViewTextBoxColumn41.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 80
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "入居年月日"
        Me.DataGridViewTextBoxColumn42.HeaderText = "入居年月日"
        Me.DataGridViewTextBoxColumn42.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 80
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "更新年月日"
        Me.DataGridViewTextBoxColumn43.HeaderText = "更新年月日"
        Me.DataGridViewTextBoxColumn43.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 80
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "退去年月日"
        Me.DataGridViewTextBoxColumn44.HeaderText = "退去年月日"
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "支払日"
        Me.DataGridViewTextBoxColumn45.HeaderText = "支払日"
        Me.DataGridViewTextBoxColumn45.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 60
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "支払銀行名"
        Me.DataGridViewTextBoxColumn46.HeaderText = "支払銀行名"
        Me.DataGridViewTextBoxColumn46.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 125
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "支払銀行支店名"
        Me.DataGridViewTextBoxColumn47.HeaderText = "支払銀行支店名"
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 125
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "支払口座種別"
        Me.DataGridViewTextBoxColumn48.HeaderText = "支払口座種別"
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 60
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "支払口座番号"
        Me.DataGridViewTextBoxColumn49.HeaderText = "支払口座番号"
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 80
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "支払口座名義"
        Me.DataGridViewTextBoxColumn50.HeaderText = "支払口座名義"
        Me.DataGridViewTextBoxColumn50.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 125
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "支払口座名義フリガナ"
        Me.DataGridViewTextBoxColumn51.HeaderText = "支払口座名義フリガナ"
        Me.DataGridViewTextBoxColumn51.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 125
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "通常の入金者"
        Me.DataGridViewTextBoxColumn52.HeaderText = "通常の入金者"
        Me.DataGridViewTextBoxColumn52.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 125
        '
        '火災保険の金額DataGridViewTextBoxColumn
        '
        Me.火災保険の金額DataGridViewTextBoxColumn.DataPropertyName = "火災保険の金額"
        Me.火災保険の金額DataGridViewTextBoxColumn.HeaderText = "火災保険の金額"
        Me.火災保険の金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.火災保険の金額DataGridViewTextBoxColumn.Name = "火災保険の金額DataGridViewTextBoxColumn"
        Me.火災保険の金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "保険者"
        Me.DataGridViewTextBoxColumn54.HeaderText = "保険者"
        Me.DataGridViewTextBoxColumn54.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 125
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "管理の委託先"
        Me.DataGridViewTextBoxColumn55.HeaderText = "管理の委託先"
        Me.DataGridViewTextBoxColumn55.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 125
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "管理の委託先郵便番号"
        Me.DataGridViewTextBoxColumn56.HeaderText = "管理の委託先郵便番号"
        Me.DataGridViewTextBoxColumn56.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 60
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "管理の委託先住所１"
        Me.DataGridViewTextBoxColumn57.HeaderText = "管理の委託先住所１"
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 125
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "管理の委託先住所２"
        Me.DataGridViewTextBoxColumn58.HeaderText = "管理の委託先住所２"
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 125
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "管理の委託先電話番号"
        Me.DataGridViewTextBoxColumn59.HeaderText = "管理の委託先電話番号"
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 80
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "管理の委託先担当者氏名"
        Me.DataGridViewTextBoxColumn60.HeaderText = "管理の委託先担当者氏名"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 125
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "住居種類"
        Me.DataGridViewTextBoxColumn61.HeaderText = "住居種類"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 60
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "所有権にかかる権利に関する事項甲区"
        Me.DataGridViewTextBoxColumn63.HeaderText = "所有権にかかる権利に関する事項甲区"
        Me.DataGridViewTextBoxColumn63.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 60
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "仮登記"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "仮登記"
        Me.DataGridViewCheckBoxColumn39.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        Me.DataGridViewCheckBoxColumn39.Width = 60
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "仮差押"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "仮差押"
        Me.DataGridViewCheckBoxColumn40.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        Me.DataGridViewCheckBoxColumn40.Width = 60
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "差押"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "差押"
        Me.DataGridViewCheckBoxColumn41.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        Me.DataGridViewCheckBoxColumn41.Width = 60
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "所有権以外の権利乙区"
        Me.DataGridViewTextBoxColumn64.HeaderText = "所有権以外の権利乙区"
        Me.DataGridViewTextBoxColumn64.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 60
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.DataPropertyName = "抵当権"
        Me.DataGridViewCheckBoxColumn42.HeaderText = "抵当権"
        Me.DataGridViewCheckBoxColumn42.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        Me.DataGridViewCheckBoxColumn42.Width = 60
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.DataPropertyName = "根抵当権"
        Me.DataGridViewCheckBoxColumn43.HeaderText = "根抵当権"
        Me.DataGridViewCheckBoxColumn43.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn43.Name = "DataGridViewCheckBoxColumn43"
        Me.DataGridViewCheckBoxColumn43.Width = 60
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.DataPropertyName = "新住宅市街地開発法"
        Me.DataGridViewCheckBoxColumn44.HeaderText = "新住宅市街地開発法"
        Me.DataGridViewCheckBoxColumn44.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn44.Name = "DataGridViewCheckBoxColumn44"
        Me.DataGridViewCheckBoxColumn44.Width = 60
        '
        'DataGridViewCheckBoxColumn45
        '
        Me.DataGridViewCheckBoxColumn45.DataPropertyName = "新都市基盤整備法"
        Me.DataGridViewCheckBoxColumn45.HeaderText = "新都市基盤整備法"
        Me.DataGridViewCheckBoxColumn45.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn45.Name = "DataGridViewCheckBoxColumn45"
        Me.DataGridViewCheckBoxColumn45.Width = 60
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.DataPropertyName = "流通業務市街地整備法"
        Me.DataGridViewCheckBoxColumn46.HeaderText = "流通業務市街地整備法"
        Me.DataGridViewCheckBoxColumn46.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn46.Name = "DataGridViewCheckBoxColumn46"
        Me.DataGridViewCheckBoxColumn46.Width = 60
        '
        'DataGridViewCheckBoxColumn47
        '
        Me.DataGridViewCheckBoxColumn47.DataPropertyName = "農地法"
        Me.DataGridViewCheckBoxColumn47.HeaderText = "農地法"
        Me.DataGridViewCheckBoxColumn47.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn47.Name = "DataGridViewCheckBoxColumn47"
        Me.DataGridViewCheckBoxColumn47.Width = 60
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "制限の概要"
        Me.DataGridViewTextBoxColumn65.HeaderText = "制限の概要"
        Me.DataGridViewTextBoxColumn65.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 125
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "飲用水"
        Me.DataGridViewTextBoxColumn66.HeaderText = "飲用水"
        Me.DataGridViewTextBoxColumn66.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 60
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "電力会社"
        Me.DataGridViewTextBoxColumn67.HeaderText = "電力会社"
        Me.DataGridViewTextBoxColumn67.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 60
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "ガス"
        Me.DataGridViewTextBoxColumn68.HeaderText = "ガス"
        Me.DataGridViewTextBoxColumn68.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 60
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "排水"
        Me.DataGridViewTextBoxColumn69.HeaderText = "排水"
        Me.DataGridViewTextBoxColumn69.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 60
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "浄化槽"
        Me.DataGridViewTextBoxColumn70.HeaderText = "浄化槽"
        Me.DataGridViewTextBoxColumn70.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 60
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "飲用水整備予定"
        Me.DataGridViewTextBoxColumn71.HeaderText = "飲用水整備予定"
        Me.DataGridViewTextBoxColumn71.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 80
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "電気整備予定"
        Me.DataGridViewTextBoxColumn72.HeaderText = "電気整備予定"
        Me.DataGridViewTextBoxColumn72.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 80
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "ガス整備予定"
        Me.DataGridViewTextBoxColumn73.HeaderText = "ガス整備予定"
        Me.DataGridViewTextBoxColumn73.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 80
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "排水整備予定"
        Me.DataGridViewTextBoxColumn74.HeaderText = "排水整備予定"
        Me.DataGridViewTextBoxColumn74.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 80
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "建物の形状および構造"
        Me.DataGridViewTextBoxColumn75.HeaderText = "建物の形状および構造"
        Me.DataGridViewTextBoxColumn75.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 125
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "主要構造部内外装の仕上げ"
        Me.DataGridViewTextBoxColumn76.HeaderText = "主要構造部内外装の仕上げ"
        Me.DataGridViewTextBoxColumn76.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 125
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "設備の設置および構造"
        Me.DataGridViewTextBoxColumn77.HeaderText = "設備の設置および構造"
        Me.DataGridViewTextBoxColumn77.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 125
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "設備備考"
        Me.DataGridViewTextBoxColumn78.HeaderText = "設備備考"
        Me.DataGridViewTextBoxColumn78.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 125
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "保全措置を講ずるかどうか"
        Me.DataGridViewTextBoxColumn79.HeaderText = "保全措置を講ずるかどうか"
        Me.DataGridViewTextBoxColumn79.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 60
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "保全措置を行う機関"
        Me.DataGridViewTextBoxColumn80.HeaderText = "保全措置を行う機関"
        Me.DataGridViewTextBoxColumn80.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Width = 125
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "金銭貸借のあっせんの有無"
        Me.DataGridViewTextBoxColumn81.HeaderText = "金銭貸借のあっせんの有無"
        Me.DataGridViewTextBoxColumn81.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 60
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "金銭の貸借が成立しないときの措置"
        Me.DataGridViewTextBoxColumn82.HeaderText = "金銭の貸借が成立しないときの措置"
        Me.DataGridViewTextBoxColumn82.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 125
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "当該建物の存する区域"
        Me.DataGridViewTextBoxColumn83.HeaderText = "当該建物の存する区域"
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 125
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "アスベスト石綿使用調査の記録の有無"
        Me.DataGridViewTextBoxColumn84.HeaderText = "アスベスト石綿使用調査の記録の有無"
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 60
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "アスベスト石綿使用調査の内容等"
        Me.DataGridViewTextBoxColumn85.HeaderText = "アスベスト石綿使用調査の内容等"
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 125
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "耐震診断の有無"
        Me.DataGridViewTextBoxColumn86.HeaderText = "耐震診断の有無"
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 60
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "耐震診断の内容等"
        Me.DataGridViewTextBoxColumn87.HeaderText = "耐震診断の内容等"
        Me.DataGridViewTextBoxColumn87.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Width = 125
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "用途制限"
        Me.DataGridViewTextBoxColumn88.HeaderText = "用途制限"
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Width = 125
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "ペットの飼育"
        Me.DataGridViewTextBoxColumn89.HeaderText = "ペットの飼育"
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Width = 60
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "ピアノ楽器等の演奏"
        Me.DataGridViewTextBoxColumn90.HeaderText = "ピアノ楽器等の演奏"
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 60
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "制限その他テキスト"
        Me.DataGridViewTextBoxColumn91.HeaderText = "制限その他テキスト"
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Width = 125
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "制限その他"
        Me.DataGridViewTextBoxColumn92.HeaderText = "制限その他"
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Width = 60
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "利用制限"
        Me.DataGridViewTextBoxColumn93.HeaderText = "利用制限"
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 125
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "用途制限２"
        Me.DataGridViewTextBoxColumn94.HeaderText = "用途制限２"
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Width = 125
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "ペットの飼育２"
        Me.DataGridViewTextBoxColumn95.HeaderText = "ペットの飼育２"
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 60
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "ピアノ楽器等の演奏２"
        Me.DataGridViewTextBoxColumn96.HeaderText = "ピアノ楽器等の演奏２"
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 60
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "制限その他２テキスト"
        Me.DataGridViewTextBoxColumn97.HeaderText = "制限その他２テキスト"
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 125
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "制限その他２"
        Me.DataGridViewTextBoxColumn98.HeaderText = "制限その他２"
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 60
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "利用制限２"
        Me.DataGridViewTextBoxColumn99.HeaderText = "利用制限２"
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 125
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "電気３"
        Me.DataGridViewTextBoxColumn100.HeaderText = "電気３"
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 60
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "アンペア"
        Me.DataGridViewTextBoxColumn101.HeaderText = "アンペア"
        Me.DataGridViewTextBoxColumn101.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 60
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "電気メーター"
        Me.DataGridViewTextBoxColumn102.HeaderText = "電気メーター"
        Me.DataGridViewTextBoxColumn102.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 60
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "ガス３"
        Me.DataGridViewTextBoxColumn103.HeaderText = "ガス３"
        Me.DataGridViewTextBoxColumn103.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Width = 60
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "ガスメーター"
        Me.DataGridViewTextBoxColumn104.HeaderText = "ガスメーター"
        Me.DataGridViewTextBoxColumn104.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Width = 60
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "コンロ３"
        Me.DataGridViewTextBoxColumn105.HeaderText = "コンロ３"
        Me.DataGridViewTextBoxColumn105.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 60
        '
        'DataGridViewCheckBoxColumn48
        '
        Me.DataGridViewCheckBoxColumn48.DataPropertyName = "ガスチェック"
        Me.DataGridViewCheckBoxColumn48.HeaderText = "ガスチェック"
        Me.DataGridViewCheckBoxColumn48.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn48.Name = "DataGridViewCheckBoxColumn48"
        Me.DataGridViewCheckBoxColumn48.Width = 60
        '
        'DataGridViewCheckBoxColumn49
        '
        Me.DataGridViewCheckBoxColumn49.DataPropertyName = "電気チェック"
        Me.DataGridViewCheckBoxColumn49.HeaderText = "電気チェック"
        Me.DataGridViewCheckBoxColumn49.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn49.Name = "DataGridViewCheckBoxColumn49"
        Me.DataGridViewCheckBoxColumn49.Width = 60
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "台所３"
        Me.DataGridViewTextBoxColumn106.HeaderText = "台所３"
        Me.DataGridViewTextBoxColumn106.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.Width = 60
        '
        'DataGridViewCheckBoxColumn50
        '
        Me.DataGridViewCheckBoxColumn50.DataPropertyName = "流しチェック"
        Me.DataGridViewCheckBoxColumn50.HeaderText = "流しチェック"
        Me.DataGridViewCheckBoxColumn50.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn50.Name = "DataGridViewCheckBoxColumn50"
        Me.DataGridViewCheckBoxColumn50.Width = 60
        '
        'DataGridViewCheckBoxColumn51
        '
        Me.DataGridViewCheckBoxColumn51.DataPropertyName = "調理台チェック"
        Me.DataGridViewCheckBoxColumn51.HeaderText = "調理台チェック"
        Me.DataGridViewCheckBoxColumn51.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn51.Name = "DataGridViewCheckBoxColumn51"
        Me.DataGridViewCheckBoxColumn51.Width = 60
        '
        'DataGridViewCheckBoxColumn52
        '
        Me.DataGridViewCheckBoxColumn52.DataPropertyName = "オープンチェック"
        Me.DataGridViewCheckBoxColumn52.HeaderText = "オープンチェック"
        Me.DataGridViewCheckBoxColumn52.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn52.Name = "DataGridViewCheckBoxColumn52"
        Me.DataGridViewCheckBoxColumn52.Width = 60
        '
        'DataGridViewCheckBoxColumn53
        '
        Me.DataGridViewCheckBoxColumn53.DataPropertyName = "食器棚チェック"
        Me.DataGridViewCheckBoxColumn53.HeaderText = "食器棚チェック"
        Me.DataGridViewCheckBoxColumn53.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn53.Name = "DataGridViewCheckBoxColumn53"
        Me.DataGridViewCheckBoxColumn53.Width = 60
        '
        'DataGridViewCheckBoxColumn54
        '
        Me.DataGridViewCheckBoxColumn54.DataPropertyName = "換気扇チェック"
        Me.DataGridViewCheckBoxColumn54.HeaderText = "換気扇チェック"
        Me.DataGridViewCheckBoxColumn54.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn54.Name = "DataGridViewCheckBoxColumn54"
        Me.DataGridViewCheckBoxColumn54.Width = 60
        '
        'DataGridViewCheckBoxColumn55
        '
        Me.DataGridViewCheckBoxColumn55.DataPropertyName = "レンジフードチェック"
        Me.DataGridViewCheckBoxColumn55.HeaderText = "レンジフードチェック"
        Me.DataGridViewCheckBoxColumn55.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn55.Name = "DataGridViewCheckBoxColumn55"
        Me.DataGridViewCheckBoxColumn55.Width = 60
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "トイレ３"
        Me.DataGridViewTextBoxColumn107.HeaderText = "トイレ３"
        Me.DataGridViewTextBoxColumn107.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Width = 60
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "トイレ３の２"
        Me.DataGridViewTextBoxColumn108.HeaderText = "トイレ３の２"
        Me.DataGridViewTextBoxColumn108.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 60
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "トイレ３の３"
        Me.DataGridViewTextBoxColumn109.HeaderText = "トイレ３の３"
        Me.DataGridViewTextBoxColumn109.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 60
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "トイレ３の４"
        Me.DataGridViewTextBoxColumn110.HeaderText = "トイレ３の４"
        Me.DataGridViewTextBoxColumn110.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 60
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "浴室３"
        Me.DataGridViewTextBoxColumn111.HeaderText = "浴室３"
        Me.DataGridViewTextBoxColumn111.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 60
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "シャワー"
        Me.DataGridViewTextBoxColumn112.HeaderText = "シャワー"
        Me.DataGridViewTextBoxColumn112.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 60
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "洗面所３"
        Me.DataGridViewTextBoxColumn113.HeaderText = "洗面所３"
        Me.DataGridViewTextBoxColumn113.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 60
        '
        'DataGridViewCheckBoxColumn56
        '
        Me.DataGridViewCheckBoxColumn56.DataPropertyName = "洗面器チェック"
        Me.DataGridViewCheckBoxColumn56.HeaderText = "洗面器チェック"
        Me.DataGridViewCheckBoxColumn56.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn56.Name = "DataGridViewCheckBoxColumn56"
        Me.DataGridViewCheckBoxColumn56.Width = 60
        '
        'DataGridViewCheckBoxColumn57
        '
        Me.DataGridViewCheckBoxColumn57.DataPropertyName = "鏡チェック"
        Me.DataGridViewCheckBoxColumn57.HeaderText = "鏡チェック"
        Me.DataGridViewCheckBoxColumn57.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn57.Name = "DataGridViewCheckBoxColumn57"
        Me.DataGridViewCheckBoxColumn57.Width = 60
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "給湯３"
        Me.DataGridViewTextBoxColumn114.HeaderText = "給湯３"
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 60
        '
        'DataGridViewCheckBoxColumn58
        '
        Me.DataGridViewCheckBoxColumn58.DataPropertyName = "厨房チェック"
        Me.DataGridViewCheckBoxColumn58.HeaderText = "厨房チェック"
        Me.DataGridViewCheckBoxColumn58.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn58.Name = "DataGridViewCheckBoxColumn58"
        Me.DataGridViewCheckBoxColumn58.Width = 60
        '
        'DataGridViewCheckBoxColumn59
        '
        Me.DataGridViewCheckBoxColumn59.DataPropertyName = "浴室チェック"
        Me.DataGridViewCheckBoxColumn59.HeaderText = "浴室チェック"
        Me.DataGridViewCheckBoxColumn59.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn59.Name = "DataGridViewCheckBoxColumn59"
        Me.DataGridViewCheckBoxColumn59.Width = 60
        '
        'DataGridViewCheckBoxColumn60
        '
        Me.DataGridViewCheckBoxColumn60.DataPropertyName = "洗面チェック"
        Me.DataGridViewCheckBoxColumn60.HeaderText = "洗面チェック"
        Me.DataGridViewCheckBoxColumn60.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn60.Name = "DataGridViewCheckBoxColumn60"
        Me.DataGridViewCheckBoxColumn60.Width = 60
        '
        'DataGridViewCheckBoxColumn61
        '
        Me.DataGridViewCheckBoxColumn61.DataPropertyName = "洗濯チェック"
        Me.DataGridViewCheckBoxColumn61.HeaderText = "洗濯チェック"
        Me.DataGridViewCheckBoxColumn61.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn61.Name = "DataGridViewCheckBoxColumn61"
        Me.DataGridViewCheckBoxColumn61.Width = 60
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "その他給湯テキスト"
        Me.DataGridViewTextBoxColumn115.HeaderText = "その他給湯テキスト"
        Me.DataGridViewTextBoxColumn115.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 125
        '
        'DataGridViewCheckBoxColumn62
        '
        Me.DataGridViewCheckBoxColumn62.DataPropertyName = "その他給湯チェック"
        Me.DataGridViewCheckBoxColumn62.HeaderText = "その他給湯チェック"
        Me.DataGridViewCheckBoxColumn62.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn62.Name = "DataGridViewCheckBoxColumn62"
        Me.DataGridViewCheckBoxColumn62.Width = 60
        '
        'DataGridViewCheckBoxColumn63
        '
        Me.DataGridViewCheckBoxColumn63.DataPropertyName = "電気チェック２"
        Me.DataGridViewCheckBoxColumn63.HeaderText = "電気チェック２"
        Me.DataGridViewCheckBoxColumn63.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn63.Name = "DataGridViewCheckBoxColumn63"
        Me.DataGridViewCheckBoxColumn63.Width = 60
        '
        'DataGridViewCheckBoxColumn64
        '
        Me.DataGridViewCheckBoxColumn64.DataPropertyName = "ガスチェック２"
        Me.DataGridViewCheckBoxColumn64.HeaderText = "ガスチェック２"
        Me.DataGridViewCheckBoxColumn64.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn64.Name = "DataGridViewCheckBoxColumn64"
        Me.DataGridViewCheckBoxColumn64.Width = 60
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "冷暖房３"
        Me.DataGridViewTextBoxColumn116.HeaderText = "冷暖房３"
        Me.DataGridViewTextBoxColumn116.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 60
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "配管スリーブ"
        Me.DataGridViewTextBoxColumn117.HeaderText = "配管スリーブ"
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Width = 60
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "エアコン"
        Me.DataGridViewTextBoxColumn118.HeaderText = "エアコン"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 60
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "セントラルヒーティング"
        Me.DataGridViewTextBoxColumn119.HeaderText = "セントラルヒーティング"
        Me.DataGridViewTextBoxColumn119.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Width = 60
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "照明３"
        Me.DataGridViewTextBoxColumn120.HeaderText = "照明３"
        Me.DataGridViewTextBoxColumn120.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Width = 60
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "備付家具３"
        Me.DataGridViewTextBoxColumn121.HeaderText = "備付家具３"
        Me.DataGridViewTextBoxColumn121.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 60
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "その他備付家具テキスト"
        Me.DataGridViewTextBoxColumn122.HeaderText = "その他備付家具テキスト"
        Me.DataGridViewTextBoxColumn122.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Width = 125
        '
        'DataGridViewCheckBoxColumn65
        '
        Me.DataGridViewCheckBoxColumn65.DataPropertyName = "その他備付家具チェック"
        Me.DataGridViewCheckBoxColumn65.HeaderText = "その他備付家具チェック"
        Me.DataGridViewCheckBoxColumn65.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn65.Name = "DataGridViewCheckBoxColumn65"
        Me.DataGridViewCheckBoxColumn65.Width = 60
        '
        'DataGridViewCheckBoxColumn66
        '
        Me.DataGridViewCheckBoxColumn66.DataPropertyName = "下駄箱チェック"
        Me.DataGridViewCheckBoxColumn66.HeaderText = "下駄箱チェック"
        Me.DataGridViewCheckBoxColumn66.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn66.Name = "DataGridViewCheckBoxColumn66"
        Me.DataGridViewCheckBoxColumn66.Width = 60
        '
        'DataGridViewCheckBoxColumn67
        '
        Me.DataGridViewCheckBoxColumn67.DataPropertyName = "クローゼットチェック"
        Me.DataGridViewCheckBoxColumn67.HeaderText = "クローゼットチェック"
        Me.DataGridViewCheckBoxColumn67.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn67.Name = "DataGridViewCheckBoxColumn67"
        Me.DataGridViewCheckBoxColumn67.Width = 60
        '
        'DataGridViewCheckBoxColumn68
        '
        Me.DataGridViewCheckBoxColumn68.DataPropertyName = "冷蔵庫チェック"
        Me.DataGridViewCheckBoxColumn68.HeaderText = "冷蔵庫チェック"
        Me.DataGridViewCheckBoxColumn68.MinimumWidth = 6
        Me.DataGridViewCheckBoxColumn68.Name = "DataGridViewCheckBoxColumn68"
        Me.DataGridViewCheckBoxColumn68.Width = 60
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "エレベータ３"
        Me.DataGridViewTextBoxColumn123.HeaderText = "エレベータ３"
        Me.DataGridViewTextBoxColumn123.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 60
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "人乗り"
        Me.DataGridViewTextBoxColumn124.HeaderText = "人乗り"
        Me.DataGridViewTextBoxColumn124.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 60
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "基"
        Me.DataGridViewTextBoxColumn125.HeaderText = "基"
        Me.DataGridViewTextBoxColumn125.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 60
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "電話設置３"
        Me.DataGridViewTextBoxColumn126.HeaderText = "電話設置３"
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Width = 60
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "共聴設備３"
        Me.DataGridViewTextBoxColumn127.HeaderText = "共聴設備３"
        Me.DataGridViewTextBoxColumn127.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Width = 60
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "駐車場３"
        Me.DataGridViewTextBoxColumn128.HeaderText = "駐車場３"
        Me.DataGridViewTextBoxColumn128.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Width = 60
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "駐車場利用"
        Me.DataGridViewTextBoxColumn129.HeaderText = "駐車場利用"
        Me.DataGridViewTextBoxColumn129.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Width = 60
        '
        '駐車場月額DataGridViewTextBoxColumn
        '
        Me.駐車場月額DataGridViewTextBoxColumn.DataPropertyName = "駐車場月額"
        Me.駐車場月額DataGridViewTextBoxColumn.HeaderText = "駐車場月額"
        Me.駐車場月額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駐車場月額DataGridViewTextBoxColumn.Name = "駐車場月額DataGridViewTextBoxColumn"
        Me.駐車場月額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "駐輪場３"
        Me.DataGridViewTextBoxColumn131.HeaderText = "駐輪場３"
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 60
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "駐輪場利用"
        Me.DataGridViewTextBoxColumn132.HeaderText = "駐輪場利用"
        Me.DataGridViewTextBoxColumn132.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 60
        '
        '駐輪場月額DataGridViewTextBoxColumn
        '
        Me.駐輪場月額DataGridViewTextBoxColumn.DataPropertyName = "駐輪場月額"
        Me.駐輪場月額DataGridViewTextBoxColumn.HeaderText = "駐輪場月額"
        Me.駐輪場月額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駐輪場月額DataGridViewTextBoxColumn.Name = "駐輪場月額DataGridViewTextBoxColumn"
        Me.駐輪場月額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "設備その他１テキスト"
        Me.DataGridViewTextBoxColumn134.HeaderText = "設備その他１テキスト"
        Me.DataGridViewTextBoxColumn134.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Width = 125
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "設備その他２テキスト"
        Me.DataGridViewTextBoxColumn140.HeaderText = "設備その他２テキスト"
        Me.DataGridViewTextBoxColumn140.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 125
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "設備その他３テキスト"
        Me.DataGridViewTextBoxColumn141.HeaderText = "設備その他３テキスト"
        Me.DataGridViewTextBoxColumn141.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 125
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "電気備考"
        Me.DataGridViewTextBoxColumn142.HeaderText = "電気備考"
        Me.DataGridViewTextBoxColumn142.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 125
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "ガス備考"
        Me.DataGridViewTextBoxColumn143.HeaderText = "ガス備考"
        Me.DataGridViewTextBoxColumn143.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 125
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "コンロ備考"
        Me.DataGridViewTextBoxColumn144.HeaderText = "コンロ備考"
        Me.DataGridViewTextBoxColumn144.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 125
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "台所備考"
        Me.DataGridViewTextBoxColumn145.HeaderText = "台所備考"
        Me.DataGridViewTextBoxColumn145.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.Width = 125
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "トイレ備考"
        Me.DataGridViewTextBoxColumn146.HeaderText = "トイレ備考"
        Me.DataGridViewTextBoxColumn146.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.Width = 125
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "浴室備考"
        Me.DataGridViewTextBoxColumn147.HeaderText = "浴室備考"
        Me.DataGridViewTextBoxColumn147.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.Width = 125
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "洗面所備考"
        Me.DataGridViewTextBoxColumn148.HeaderText = "洗面所備考"
        Me.DataGridViewTextBoxColumn148.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.Width = 125
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "給湯備考"
        Me.DataGridViewTextBoxColumn149.HeaderText = "給湯備考"
        Me.DataGridViewTextBoxColumn149.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.Width = 125
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "冷暖房備考"
        Me.DataGridViewTextBoxColumn150.HeaderText = "冷暖房備考"
        Me.DataGridViewTextBoxColumn150.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.Width = 125
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "照明備考"
        Me.DataGridViewTextBoxColumn151.HeaderText = "照明備考"
        Me.DataGridViewTextBoxColumn151.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.Width = 125
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "備付家具備考"
        Me.DataGridViewTextBoxColumn152.HeaderText = "備付家具備考"
        Me.DataGridViewTextBoxColumn152.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.Width = 125
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "エレベータ備考"
        Me.DataGridViewTextBoxColumn153.HeaderText = "エレベータ備考"
        Me.DataGridViewTextBoxColumn153.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.Width = 125
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "電話設置備考"
        Me.DataGridViewTextBoxColumn154.HeaderText = "電話設置備考"
        Me.DataGridViewTextBoxColumn154.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.Width = 125
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "共聴設備備考"
        Me.DataGridViewTextBoxColumn155.HeaderText = "共聴設備備考"
        Me.DataGridViewTextBoxColumn155.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.Width = 125
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "駐車場備考"
        Me.DataGridViewTextBoxColumn156.HeaderText = "駐車場備考"
        Me.DataGridViewTextBoxColumn156.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Width = 125
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "駐輪場備考"
        Me.DataGridViewTextBoxColumn159.HeaderText = "駐輪場備考"
        Me.DataGridViewTextBoxColumn159.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.Width = 125
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "設備その他１備考"
        Me.DataGridViewTextBoxColumn160.HeaderText = "設備その他１備考"
        Me.DataGridViewTextBoxColumn160.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Width = 125
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "設備その他２備考"
        Me.DataGridViewTextBoxColumn161.HeaderText = "設備その他２備考"
        Me.DataGridViewTextBoxColumn161.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.Width = 125
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "設備その他３備考"
        Me.DataGridViewTextBoxColumn162.HeaderText = "設備その他３備考"
        Me.DataGridViewTextBoxColumn162.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Width = 125
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "入居時費用１"
        Me.DataGridViewTextBoxColumn163.HeaderText = "入居時費用１"
        Me.DataGridViewTextBoxColumn163.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.Width = 125
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "入居時費用２"
        Me.DataGridViewTextBoxColumn164.HeaderText = "入居時費用２"
        Me.DataGridViewTextBoxColumn164.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.Width = 125
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "入居時費用３"
        Me.DataGridViewTextBoxColumn165.HeaderText = "入居時費用３"
        Me.DataGridViewTextBoxColumn165.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Width = 125
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "入居時費用４"
        Me.DataGridViewTextBoxColumn166.HeaderText = "入居時費用４"
        Me.DataGridViewTextBoxColumn166.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Width = 125
        '
        '入居時費用１金額DataGridViewTextBoxColumn
        '
        Me.入居時費用１金額DataGridViewTextBoxColumn.DataPropertyName = "入居時費用１金額"
        Me.入居時費用１金額DataGridViewTextBoxColumn.HeaderText = "入居時費用１金額"
        Me.入居時費用１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居時費用１金額DataGridViewTextBoxColumn.Name = "入居時費用１金額DataGridViewTextBoxColumn"
        Me.入居時費用１金額DataGridViewTextBoxColumn.Width = 60
        '
        '入居時費用２金額DataGridViewTextBoxColumn
        '
        Me.入居時費用２金額DataGridViewTextBoxColumn.DataPropertyName = "入居時費用２金額"
        Me.入居時費用２金額DataGridViewTextBoxColumn.HeaderText = "入居時費用２金額"
        Me.入居時費用２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居時費用２金額DataGridViewTextBoxColumn.Name = "入居時費用２金額DataGridViewTextBoxColumn"
        Me.入居時費用２金額DataGridViewTextBoxColumn.Width = 60
        '
        '入居時費用３金額DataGridViewTextBoxColumn
        '
        Me.入居時費用３金額DataGridViewTextBoxColumn.DataPropertyName = "入居時費用３金額"
        Me.入居時費用３金額DataGridViewTextBoxColumn.HeaderText = "入居時費用３金額"
        Me.入居時費用３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居時費用３金額DataGridViewTextBoxColumn.Name = "入居時費用３金額DataGridViewTextBoxColumn"
        Me.入居時費用３金額DataGridViewTextBoxColumn.Width = 60
        '
        '入居時費用４金額DataGridViewTextBoxColumn
        '
        Me.入居時費用４金額DataGridViewTextBoxColumn.DataPropertyName = "入居時費用４金額"
        Me.入居時費用４金額DataGridViewTextBoxColumn.HeaderText = "入居時費用４金額"
        Me.入居時費用４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居時費用４金額DataGridViewTextBoxColumn.Name = "入居時費用４金額DataGridViewTextBoxColumn"
        Me.入居時費用４金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "退去時費用１"
        Me.DataGridViewTextBoxColumn171.HeaderText = "退去時費用１"
        Me.DataGridViewTextBoxColumn171.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Width = 125
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "退去時費用２"
        Me.DataGridViewTextBoxColumn172.HeaderText = "退去時費用２"
        Me.DataGridViewTextBoxColumn172.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.Width = 125
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "退去時費用３"
        Me.DataGridViewTextBoxColumn173.HeaderText = "退去時費用３"
        Me.DataGridViewTextBoxColumn173.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.Width = 125
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "退去時費用４"
        Me.DataGridViewTextBoxColumn174.HeaderText = "退去時費用４"
        Me.DataGridViewTextBoxColumn174.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.Width = 125
        '
        '退去時費用１金額DataGridViewTextBoxColumn
        '
        Me.退去時費用１金額DataGridViewTextBoxColumn.DataPropertyName = "退去時費用１金額"
        Me.退去時費用１金額DataGridViewTextBoxColumn.HeaderText = "退去時費用１金額"
        Me.退去時費用１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.退去時費用１金額DataGridViewTextBoxColumn.Name = "退去時費用１金額DataGridViewTextBoxColumn"
        Me.退去時費用１金額DataGridViewTextBoxColumn.Width = 60
        '
        '退去時費用２金額DataGridViewTextBoxColumn
        '
        Me.退去時費用２金額DataGridViewTextBoxColumn.DataPropertyName = "退去時費用２金額"
        Me.退去時費用２金額DataGridViewTextBoxColumn.HeaderText = "退去時費用２金額"
        Me.退去時費用２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.退去時費用２金額DataGridViewTextBoxColumn.Name = "退去時費用２金額DataGridViewTextBoxColumn"
        Me.退去時費用２金額DataGridViewTextBoxColumn.Width = 60
        '
        '退去時費用３金額DataGridViewTextBoxColumn
        '
        Me.退去時費用３金額DataGridViewTextBoxColumn.DataPropertyName = "退去時費用３金額"
        Me.退去時費用３金額DataGridViewTextBoxColumn.HeaderText = "退去時費用３金額"
        Me.退去時費用３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.退去時費用３金額DataGridViewTextBoxColumn.Name = "退去時費用３金額DataGridViewTextBoxColumn"
        Me.退去時費用３金額DataGridViewTextBoxColumn.Width = 60
        '
        '退去時費用４金額DataGridViewTextBoxColumn
        '
        Me.退去時費用４金額DataGridViewTextBoxColumn.DataPropertyName = "退去時費用４金額"
        Me.退去時費用４金額DataGridViewTextBoxColumn.HeaderText = "退去時費用４金額"
        Me.退去時費用４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.退去時費用４金額DataGridViewTextBoxColumn.Name = "退去時費用４金額DataGridViewTextBoxColumn"
        Me.退去時費用４金額DataGridViewTextBoxColumn.Width = 60
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "契約内容"
        Me.DataGridViewTextBoxColumn179.HeaderText = "契約内容"
        Me.DataGridViewTextBoxColumn179.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        Me.DataGridViewTextBoxColumn179.Width = 125
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "特約事項"
        Me.DataGridViewTextBoxColumn180.HeaderText = "特約事項"
        Me.DataGridViewTextBoxColumn180.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        Me.DataGridViewTextBoxColumn180.Width = 125
        '
        '入力日DataGridViewTextBoxColumn
        '
        Me.入力日DataGridViewTextBoxColumn.DataPropertyName = "入力日"
        Me.入力日DataGridViewTextBoxColumn.HeaderText = "入力日"
        Me.入力日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入力日DataGridViewTextBoxColumn.Name = "入力日DataGridViewTextBoxColumn"
        Me.入力日DataGridViewTextBoxColumn.Width = 125
        '
        '保存Button
        '
        Me.保存Button.Location = New System.Drawing.Point(401, 14)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 683
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(208, 14)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 682
        Me.変更Button.Text = "変更"
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(91, 71)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 685
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.Location = New System.Drawing.Point(158, 74)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 684
        Me.件Label.Text = "件"
        '
        '入力日TextBox
        '
        Me.入力日TextBox.Location = New System.Drawing.Point(1014, 788)
        Me.入力日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 686
        '
        '物件台帳
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 852)
        Me.Controls.Add(入力日Label)
        Me.Controls.Add(Me.入力日TextBox)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.T物件台帳DataGridView)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.物件情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.T物件台帳BindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "物件台帳"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "物件台帳"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T物件台帳BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T物件台帳BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T物件台帳BindingNavigator.ResumeLayout(False)
        Me.T物件台帳BindingNavigator.PerformLayout()
        CType(Me.T物件台帳DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
