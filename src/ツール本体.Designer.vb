Partial Class ツール本体
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.詳細表示開始時Label = New System.Windows.Forms.Label()
        Me.詳細表示開始分Label = New System.Windows.Forms.Label()
        Me.詳細表示開始秒Label = New System.Windows.Forms.Label()
        Me.詳細表示開始時NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示開始秒NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示開始分NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示乱数消費NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示乱数消費Label = New System.Windows.Forms.Label()
        Me.詳細表示オフセットLabel = New System.Windows.Forms.Label()
        Me.詳細表示オフセットNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費1Label = New System.Windows.Forms.Label()
        Me.詳細表示検索時刻Label = New System.Windows.Forms.Label()
        Me.消費2Label = New System.Windows.Forms.Label()
        Me.消費3Label = New System.Windows.Forms.Label()
        Me.消費4Label = New System.Windows.Forms.Label()
        Me.消費5Label = New System.Windows.Forms.Label()
        Me.消費6Label = New System.Windows.Forms.Label()
        Me.消費7Label = New System.Windows.Forms.Label()
        Me.消費8Label = New System.Windows.Forms.Label()
        Me.消費9Label = New System.Windows.Forms.Label()
        Me.消費10Label = New System.Windows.Forms.Label()
        Me.消費11Label = New System.Windows.Forms.Label()
        Me.消費12Label = New System.Windows.Forms.Label()
        Me.消費13Label = New System.Windows.Forms.Label()
        Me.消費14Label = New System.Windows.Forms.Label()
        Me.消費15Label = New System.Windows.Forms.Label()
        Me.消費16Label = New System.Windows.Forms.Label()
        Me.消費17Label = New System.Windows.Forms.Label()
        Me.消費18Label = New System.Windows.Forms.Label()
        Me.消費19Label = New System.Windows.Forms.Label()
        Me.消費21Label = New System.Windows.Forms.Label()
        Me.消費22Label = New System.Windows.Forms.Label()
        Me.消費23Label = New System.Windows.Forms.Label()
        Me.消費24Label = New System.Windows.Forms.Label()
        Me.消費25Label = New System.Windows.Forms.Label()
        Me.消費26Label = New System.Windows.Forms.Label()
        Me.消費27Label = New System.Windows.Forms.Label()
        Me.消費28Label = New System.Windows.Forms.Label()
        Me.消費29Label = New System.Windows.Forms.Label()
        Me.消費30Label = New System.Windows.Forms.Label()
        Me.消費31Label = New System.Windows.Forms.Label()
        Me.消費32Label = New System.Windows.Forms.Label()
        Me.消費33Label = New System.Windows.Forms.Label()
        Me.消費34Label = New System.Windows.Forms.Label()
        Me.消費35Label = New System.Windows.Forms.Label()
        Me.消費36Label = New System.Windows.Forms.Label()
        Me.消費37Label = New System.Windows.Forms.Label()
        Me.消費38Label = New System.Windows.Forms.Label()
        Me.消費39Label = New System.Windows.Forms.Label()
        Me.消費1下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費1上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費2上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費2下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費3上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費3下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費4上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費4下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費5上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費5下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費6上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費6下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費7上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費7下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費8上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費8下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費9上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費9下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費10上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費10下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費11上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費11下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費12上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費12下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費13上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費13下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費14上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費14下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費15上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費15下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費16上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費16下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費17上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費17下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費18上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費18下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費19上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費19下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費21上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費21下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費22上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費22下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費23上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費23下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費24上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費24下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費25上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費25下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費26上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費26下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費27上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費27下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費28上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費28下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費29上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費29下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費30上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費30下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費31上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費31下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費32上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費32下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費33上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費33下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費34上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費34下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費35上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費35下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費36上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費36下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費37上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費37下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費38上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費38下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費39上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費39下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費40上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費40下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費20上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費20下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費40Label = New System.Windows.Forms.Label()
        Me.消費20Label = New System.Windows.Forms.Label()
        Me.消費2CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費3CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費4CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費5CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費6CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費7CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費8CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費9CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費10CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費11CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費12CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費13CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費14CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費15CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費16CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費17CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費18CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費19CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費20CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費21CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費22CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費23CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費24CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費25CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費26CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費27CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費28CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費29CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費30CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費31CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費32CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費33CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費34CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費35CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費36CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費37CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費38CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費39CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費40CheckBox = New System.Windows.Forms.CheckBox()
        Me.設定保存Button = New System.Windows.Forms.Button()
        Me.乱数設定保存SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.乱数設定読込OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.設定読込Button = New System.Windows.Forms.Button()
        Me.リセットButton = New System.Windows.Forms.Button()
        Me.消費50CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費49CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費48CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費47CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費46CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費45CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費44CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費43CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費42CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費41CheckBox = New System.Windows.Forms.CheckBox()
        Me.消費41Label = New System.Windows.Forms.Label()
        Me.消費42Label = New System.Windows.Forms.Label()
        Me.消費43Label = New System.Windows.Forms.Label()
        Me.消費44Label = New System.Windows.Forms.Label()
        Me.消費45Label = New System.Windows.Forms.Label()
        Me.消費46Label = New System.Windows.Forms.Label()
        Me.消費47Label = New System.Windows.Forms.Label()
        Me.消費48Label = New System.Windows.Forms.Label()
        Me.消費49Label = New System.Windows.Forms.Label()
        Me.消費50上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費50下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費50Label = New System.Windows.Forms.Label()
        Me.消費49上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費49下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費48上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費48下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費47上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費47下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費46上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費46下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費45上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費45下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費44上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費44下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費43上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費43下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費42上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費42下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費41上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費41下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.消費1CheckBox = New System.Windows.Forms.CheckBox()
        Me.詳細表示終了時NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示終了秒NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示終了分NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.詳細表示終了時Label = New System.Windows.Forms.Label()
        Me.詳細表示終了分Label = New System.Windows.Forms.Label()
        Me.詳細表示終了秒Label = New System.Windows.Forms.Label()
        Me.乱数検索Button = New System.Windows.Forms.Button()
        Me.検索結果表示TextBox = New System.Windows.Forms.TextBox()
        Me.詳細表示RadioButton = New System.Windows.Forms.RadioButton()
        Me.乱数列表示RadioButton = New System.Windows.Forms.RadioButton()
        Me.Ave1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave1上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave1下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave12からLabel = New System.Windows.Forms.Label()
        Me.Ave11からLabel = New System.Windows.Forms.Label()
        Me.Ave11Label = New System.Windows.Forms.Label()
        Me.Ave11消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave11消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave11消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave11下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave11上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave11CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave12Label = New System.Windows.Forms.Label()
        Me.Ave12消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave12消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave12消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave12下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave12上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave12CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave10からLabel = New System.Windows.Forms.Label()
        Me.Ave9からLabel = New System.Windows.Forms.Label()
        Me.Ave8からLabel = New System.Windows.Forms.Label()
        Me.Ave7からLabel = New System.Windows.Forms.Label()
        Me.Ave6からLabel = New System.Windows.Forms.Label()
        Me.Ave5からLabel = New System.Windows.Forms.Label()
        Me.Ave4からLabel = New System.Windows.Forms.Label()
        Me.Ave3からLabel = New System.Windows.Forms.Label()
        Me.Ave2からLabel = New System.Windows.Forms.Label()
        Me.Ave1からLabel = New System.Windows.Forms.Label()
        Me.Ave5Label = New System.Windows.Forms.Label()
        Me.Ave5消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave5消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave5消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave5下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave5上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave5CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave6Label = New System.Windows.Forms.Label()
        Me.Ave6消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave6消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave6消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave6下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave6上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave6CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave8Label = New System.Windows.Forms.Label()
        Me.Ave8消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave8消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave8消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave8下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave8上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave8CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave9Label = New System.Windows.Forms.Label()
        Me.Ave9消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave9消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave9消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave9下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave9上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave9CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave10Label = New System.Windows.Forms.Label()
        Me.Ave10消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave10消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave10消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave10下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave10上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave10CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave7Label = New System.Windows.Forms.Label()
        Me.Ave7消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave7消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave7消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave7下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave7上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave7CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave4Label = New System.Windows.Forms.Label()
        Me.Ave4消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave4消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave4消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave4下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave4上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave3Label = New System.Windows.Forms.Label()
        Me.Ave3消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave3消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave3消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave3下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave3上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave2Label = New System.Windows.Forms.Label()
        Me.Ave2消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave2消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave2消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave2下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave2上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ave1Label = New System.Windows.Forms.Label()
        Me.Ave1消費2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ave1消費範囲Label = New System.Windows.Forms.Label()
        Me.Ave1消費1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.オート命名表示Label = New System.Windows.Forms.Label()
        Me.オート命名選択ComboBox = New System.Windows.Forms.ComboBox()
        Me.乱数列表示検索時刻Label = New System.Windows.Forms.Label()
        Me.乱数列表示時NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.乱数列表示秒NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.乱数列表示分NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.乱数列表示時Label = New System.Windows.Forms.Label()
        Me.乱数列表示分Label = New System.Windows.Forms.Label()
        Me.乱数列表示秒Label = New System.Windows.Forms.Label()
        Me.乱数列表示乱数範囲Label = New System.Windows.Forms.Label()
        Me.乱数列表示乱数範囲下限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.乱数列表示からLabel = New System.Windows.Forms.Label()
        Me.乱数列表示乱数範囲上限NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.検索結果Label = New System.Windows.Forms.Label()
        Me.命名順検索CheckBox = New System.Windows.Forms.CheckBox()
        Me.名前1ComboBox = New System.Windows.Forms.ComboBox()
        Me.名前1Label = New System.Windows.Forms.Label()
        Me.名前2ComboBox = New System.Windows.Forms.ComboBox()
        Me.名前2Label = New System.Windows.Forms.Label()
        Me.名前3ComboBox = New System.Windows.Forms.ComboBox()
        Me.名前3Label = New System.Windows.Forms.Label()
        Me.処理状況Label = New System.Windows.Forms.Label()
        Me.処理状況表示Label = New System.Windows.Forms.Label()
        Me.合成物選択ComboBox = New System.Windows.Forms.ComboBox()
        Me.ポケ11裏用表示オプションCheckBox = New System.Windows.Forms.CheckBox()
        Me.合成物Label = New System.Windows.Forms.Label()
        Me.合成レベルLabel = New System.Windows.Forms.Label()
        Me.合成レベルNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.設定Tab = New System.Windows.Forms.TabControl()
        Me.乱数範囲設定Tab = New System.Windows.Forms.TabPage()
        Me.Average範囲設定Tab = New System.Windows.Forms.TabPage()
        CType(Me.詳細表示開始時NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示開始秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示開始分NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示乱数消費NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示オフセットNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費1下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費1上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費2上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費2下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費3上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費3下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費4上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費4下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費5上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費5下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費6上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費6下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費7上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費7下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費8上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費8下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費9上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費9下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費10上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費10下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費11上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費11下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費12上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費12下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費13上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費13下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費14上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費14下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費15上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費15下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費16上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費16下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費17上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費17下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費18上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費18下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費19上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費19下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費21上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費21下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費22上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費22下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費23上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費23下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費24上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費24下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費25上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費25下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費26上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費26下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費27上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費27下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費28上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費28下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費29上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費29下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費30上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費30下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費31上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費31下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費32上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費32下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費33上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費33下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費34上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費34下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費35上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費35下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費36上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費36下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費37上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費37下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費38上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費38下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費39上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費39下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費40上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費40下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費20上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費20下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費50上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費50下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費49上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費49下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費48上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費48下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費47上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費47下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費46上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費46下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費45上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費45下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費44上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費44下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費43上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費43下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費42上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費42下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費41上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.消費41下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示終了時NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示終了秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細表示終了分NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave1上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave1下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave11消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave11消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave11下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave11上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave12消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave12消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave12下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave12上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave5消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave5消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave5下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave5上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave6消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave6消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave6下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave6上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave8消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave8消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave8下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave8上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave9消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave9消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave9下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave9上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave10消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave10消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave10下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave10上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave7消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave7消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave7下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave7上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave4消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave4消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave4下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave4上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave3消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave3消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave3下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave3上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave2消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave2消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave2下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave2上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave1消費2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ave1消費1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.乱数列表示時NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.乱数列表示秒NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.乱数列表示分NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.乱数列表示乱数範囲下限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.乱数列表示乱数範囲上限NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.合成レベルNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設定Tab.SuspendLayout()
        Me.乱数範囲設定Tab.SuspendLayout()
        Me.Average範囲設定Tab.SuspendLayout()
        Me.SuspendLayout()
        '
        '詳細表示開始時Label
        '
        Me.詳細表示開始時Label.AutoSize = True
        Me.詳細表示開始時Label.Location = New System.Drawing.Point(195, 39)
        Me.詳細表示開始時Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.詳細表示開始時Label.Name = "詳細表示開始時Label"
        Me.詳細表示開始時Label.Size = New System.Drawing.Size(17, 12)
        Me.詳細表示開始時Label.TabIndex = 24
        Me.詳細表示開始時Label.Text = "時"
        '
        '詳細表示開始分Label
        '
        Me.詳細表示開始分Label.AutoSize = True
        Me.詳細表示開始分Label.Location = New System.Drawing.Point(249, 39)
        Me.詳細表示開始分Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.詳細表示開始分Label.Name = "詳細表示開始分Label"
        Me.詳細表示開始分Label.Size = New System.Drawing.Size(17, 12)
        Me.詳細表示開始分Label.TabIndex = 26
        Me.詳細表示開始分Label.Text = "分"
        '
        '詳細表示開始秒Label
        '
        Me.詳細表示開始秒Label.AutoSize = True
        Me.詳細表示開始秒Label.Location = New System.Drawing.Point(303, 39)
        Me.詳細表示開始秒Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.詳細表示開始秒Label.Name = "詳細表示開始秒Label"
        Me.詳細表示開始秒Label.Size = New System.Drawing.Size(29, 12)
        Me.詳細表示開始秒Label.TabIndex = 28
        Me.詳細表示開始秒Label.Text = "秒～"
        '
        '詳細表示開始時NumericUpDown
        '
        Me.詳細表示開始時NumericUpDown.Location = New System.Drawing.Point(160, 37)
        Me.詳細表示開始時NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.詳細表示開始時NumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.詳細表示開始時NumericUpDown.Name = "詳細表示開始時NumericUpDown"
        Me.詳細表示開始時NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示開始時NumericUpDown.TabIndex = 23
        Me.詳細表示開始時NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '詳細表示開始秒NumericUpDown
        '
        Me.詳細表示開始秒NumericUpDown.Location = New System.Drawing.Point(268, 37)
        Me.詳細表示開始秒NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.詳細表示開始秒NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.詳細表示開始秒NumericUpDown.Name = "詳細表示開始秒NumericUpDown"
        Me.詳細表示開始秒NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示開始秒NumericUpDown.TabIndex = 27
        Me.詳細表示開始秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '詳細表示開始分NumericUpDown
        '
        Me.詳細表示開始分NumericUpDown.Location = New System.Drawing.Point(214, 37)
        Me.詳細表示開始分NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.詳細表示開始分NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.詳細表示開始分NumericUpDown.Name = "詳細表示開始分NumericUpDown"
        Me.詳細表示開始分NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示開始分NumericUpDown.TabIndex = 25
        Me.詳細表示開始分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '詳細表示乱数消費NumericUpDown
        '
        Me.詳細表示乱数消費NumericUpDown.AutoSize = True
        Me.詳細表示乱数消費NumericUpDown.Location = New System.Drawing.Point(559, 37)
        Me.詳細表示乱数消費NumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.詳細表示乱数消費NumericUpDown.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.詳細表示乱数消費NumericUpDown.Name = "詳細表示乱数消費NumericUpDown"
        Me.詳細表示乱数消費NumericUpDown.Size = New System.Drawing.Size(69, 19)
        Me.詳細表示乱数消費NumericUpDown.TabIndex = 36
        Me.詳細表示乱数消費NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.詳細表示乱数消費NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        '詳細表示乱数消費Label
        '
        Me.詳細表示乱数消費Label.AutoSize = True
        Me.詳細表示乱数消費Label.Location = New System.Drawing.Point(500, 39)
        Me.詳細表示乱数消費Label.Name = "詳細表示乱数消費Label"
        Me.詳細表示乱数消費Label.Size = New System.Drawing.Size(53, 12)
        Me.詳細表示乱数消費Label.TabIndex = 35
        Me.詳細表示乱数消費Label.Text = "乱数消費"
        '
        '詳細表示オフセットLabel
        '
        Me.詳細表示オフセットLabel.AutoSize = True
        Me.詳細表示オフセットLabel.Location = New System.Drawing.Point(634, 39)
        Me.詳細表示オフセットLabel.Name = "詳細表示オフセットLabel"
        Me.詳細表示オフセットLabel.Size = New System.Drawing.Size(47, 12)
        Me.詳細表示オフセットLabel.TabIndex = 37
        Me.詳細表示オフセットLabel.Text = "オフセット"
        '
        '詳細表示オフセットNumericUpDown
        '
        Me.詳細表示オフセットNumericUpDown.Location = New System.Drawing.Point(687, 37)
        Me.詳細表示オフセットNumericUpDown.Maximum = New Decimal(New Integer() {99999984, 0, 0, 0})
        Me.詳細表示オフセットNumericUpDown.Name = "詳細表示オフセットNumericUpDown"
        Me.詳細表示オフセットNumericUpDown.Size = New System.Drawing.Size(69, 19)
        Me.詳細表示オフセットNumericUpDown.TabIndex = 38
        Me.詳細表示オフセットNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.詳細表示オフセットNumericUpDown.Value = New Decimal(New Integer() {170, 0, 0, 0})
        '
        '消費1Label
        '
        Me.消費1Label.Location = New System.Drawing.Point(78, 8)
        Me.消費1Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費1Label.Name = "消費1Label"
        Me.消費1Label.Size = New System.Drawing.Size(67, 12)
        Me.消費1Label.TabIndex = 2
        Me.消費1Label.Text = "<= 消費1 <"
        Me.消費1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '詳細表示検索時刻Label
        '
        Me.詳細表示検索時刻Label.AutoSize = True
        Me.詳細表示検索時刻Label.Location = New System.Drawing.Point(101, 39)
        Me.詳細表示検索時刻Label.Name = "詳細表示検索時刻Label"
        Me.詳細表示検索時刻Label.Size = New System.Drawing.Size(53, 12)
        Me.詳細表示検索時刻Label.TabIndex = 22
        Me.詳細表示検索時刻Label.Text = "検索時刻"
        '
        '消費2Label
        '
        Me.消費2Label.Location = New System.Drawing.Point(78, 33)
        Me.消費2Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費2Label.Name = "消費2Label"
        Me.消費2Label.Size = New System.Drawing.Size(67, 12)
        Me.消費2Label.TabIndex = 6
        Me.消費2Label.Text = "<= 消費2 <"
        Me.消費2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費3Label
        '
        Me.消費3Label.Location = New System.Drawing.Point(78, 58)
        Me.消費3Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費3Label.Name = "消費3Label"
        Me.消費3Label.Size = New System.Drawing.Size(67, 12)
        Me.消費3Label.TabIndex = 10
        Me.消費3Label.Text = "<= 消費3 <"
        Me.消費3Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費4Label
        '
        Me.消費4Label.Location = New System.Drawing.Point(78, 83)
        Me.消費4Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費4Label.Name = "消費4Label"
        Me.消費4Label.Size = New System.Drawing.Size(67, 12)
        Me.消費4Label.TabIndex = 14
        Me.消費4Label.Text = "<= 消費4 <"
        Me.消費4Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費5Label
        '
        Me.消費5Label.Location = New System.Drawing.Point(78, 108)
        Me.消費5Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費5Label.Name = "消費5Label"
        Me.消費5Label.Size = New System.Drawing.Size(67, 12)
        Me.消費5Label.TabIndex = 18
        Me.消費5Label.Text = "<= 消費5 <"
        Me.消費5Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費6Label
        '
        Me.消費6Label.Location = New System.Drawing.Point(78, 133)
        Me.消費6Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費6Label.Name = "消費6Label"
        Me.消費6Label.Size = New System.Drawing.Size(67, 12)
        Me.消費6Label.TabIndex = 22
        Me.消費6Label.Text = "<= 消費6 <"
        Me.消費6Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費7Label
        '
        Me.消費7Label.Location = New System.Drawing.Point(78, 158)
        Me.消費7Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費7Label.Name = "消費7Label"
        Me.消費7Label.Size = New System.Drawing.Size(67, 12)
        Me.消費7Label.TabIndex = 26
        Me.消費7Label.Text = "<= 消費7 <"
        Me.消費7Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費8Label
        '
        Me.消費8Label.Location = New System.Drawing.Point(78, 183)
        Me.消費8Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費8Label.Name = "消費8Label"
        Me.消費8Label.Size = New System.Drawing.Size(67, 12)
        Me.消費8Label.TabIndex = 30
        Me.消費8Label.Text = "<= 消費8 <"
        Me.消費8Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費9Label
        '
        Me.消費9Label.Location = New System.Drawing.Point(78, 208)
        Me.消費9Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費9Label.Name = "消費9Label"
        Me.消費9Label.Size = New System.Drawing.Size(67, 12)
        Me.消費9Label.TabIndex = 34
        Me.消費9Label.Text = "<= 消費9 <"
        Me.消費9Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費10Label
        '
        Me.消費10Label.Location = New System.Drawing.Point(78, 233)
        Me.消費10Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費10Label.Name = "消費10Label"
        Me.消費10Label.Size = New System.Drawing.Size(67, 12)
        Me.消費10Label.TabIndex = 38
        Me.消費10Label.Text = "<= 消費10 <"
        Me.消費10Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費11Label
        '
        Me.消費11Label.Location = New System.Drawing.Point(78, 258)
        Me.消費11Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費11Label.Name = "消費11Label"
        Me.消費11Label.Size = New System.Drawing.Size(67, 12)
        Me.消費11Label.TabIndex = 42
        Me.消費11Label.Text = "<= 消費11 <"
        Me.消費11Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費12Label
        '
        Me.消費12Label.Location = New System.Drawing.Point(78, 283)
        Me.消費12Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費12Label.Name = "消費12Label"
        Me.消費12Label.Size = New System.Drawing.Size(67, 12)
        Me.消費12Label.TabIndex = 46
        Me.消費12Label.Text = "<= 消費12 <"
        Me.消費12Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費13Label
        '
        Me.消費13Label.Location = New System.Drawing.Point(78, 308)
        Me.消費13Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費13Label.Name = "消費13Label"
        Me.消費13Label.Size = New System.Drawing.Size(67, 12)
        Me.消費13Label.TabIndex = 50
        Me.消費13Label.Text = "<= 消費13 <"
        Me.消費13Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費14Label
        '
        Me.消費14Label.Location = New System.Drawing.Point(78, 333)
        Me.消費14Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費14Label.Name = "消費14Label"
        Me.消費14Label.Size = New System.Drawing.Size(67, 12)
        Me.消費14Label.TabIndex = 54
        Me.消費14Label.Text = "<= 消費14 <"
        Me.消費14Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費15Label
        '
        Me.消費15Label.Location = New System.Drawing.Point(78, 358)
        Me.消費15Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費15Label.Name = "消費15Label"
        Me.消費15Label.Size = New System.Drawing.Size(67, 12)
        Me.消費15Label.TabIndex = 58
        Me.消費15Label.Text = "<= 消費15 <"
        Me.消費15Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費16Label
        '
        Me.消費16Label.Location = New System.Drawing.Point(78, 383)
        Me.消費16Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費16Label.Name = "消費16Label"
        Me.消費16Label.Size = New System.Drawing.Size(67, 12)
        Me.消費16Label.TabIndex = 62
        Me.消費16Label.Text = "<= 消費16 <"
        Me.消費16Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費17Label
        '
        Me.消費17Label.Location = New System.Drawing.Point(78, 408)
        Me.消費17Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費17Label.Name = "消費17Label"
        Me.消費17Label.Size = New System.Drawing.Size(67, 12)
        Me.消費17Label.TabIndex = 66
        Me.消費17Label.Text = "<= 消費17 <"
        Me.消費17Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費18Label
        '
        Me.消費18Label.Location = New System.Drawing.Point(78, 433)
        Me.消費18Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費18Label.Name = "消費18Label"
        Me.消費18Label.Size = New System.Drawing.Size(67, 12)
        Me.消費18Label.TabIndex = 70
        Me.消費18Label.Text = "<= 消費18 <"
        Me.消費18Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費19Label
        '
        Me.消費19Label.Location = New System.Drawing.Point(78, 458)
        Me.消費19Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費19Label.Name = "消費19Label"
        Me.消費19Label.Size = New System.Drawing.Size(67, 12)
        Me.消費19Label.TabIndex = 74
        Me.消費19Label.Text = "<= 消費19 <"
        Me.消費19Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費21Label
        '
        Me.消費21Label.Location = New System.Drawing.Point(278, 8)
        Me.消費21Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費21Label.Name = "消費21Label"
        Me.消費21Label.Size = New System.Drawing.Size(67, 12)
        Me.消費21Label.TabIndex = 82
        Me.消費21Label.Text = "<= 消費21 <"
        Me.消費21Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費22Label
        '
        Me.消費22Label.Location = New System.Drawing.Point(278, 33)
        Me.消費22Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費22Label.Name = "消費22Label"
        Me.消費22Label.Size = New System.Drawing.Size(67, 12)
        Me.消費22Label.TabIndex = 86
        Me.消費22Label.Text = "<= 消費22 <"
        Me.消費22Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費23Label
        '
        Me.消費23Label.Location = New System.Drawing.Point(278, 58)
        Me.消費23Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費23Label.Name = "消費23Label"
        Me.消費23Label.Size = New System.Drawing.Size(67, 12)
        Me.消費23Label.TabIndex = 90
        Me.消費23Label.Text = "<= 消費23 <"
        Me.消費23Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費24Label
        '
        Me.消費24Label.Location = New System.Drawing.Point(278, 83)
        Me.消費24Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費24Label.Name = "消費24Label"
        Me.消費24Label.Size = New System.Drawing.Size(67, 12)
        Me.消費24Label.TabIndex = 94
        Me.消費24Label.Text = "<= 消費24 <"
        Me.消費24Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費25Label
        '
        Me.消費25Label.Location = New System.Drawing.Point(278, 108)
        Me.消費25Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費25Label.Name = "消費25Label"
        Me.消費25Label.Size = New System.Drawing.Size(67, 12)
        Me.消費25Label.TabIndex = 98
        Me.消費25Label.Text = "<= 消費25 <"
        Me.消費25Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費26Label
        '
        Me.消費26Label.Location = New System.Drawing.Point(278, 133)
        Me.消費26Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費26Label.Name = "消費26Label"
        Me.消費26Label.Size = New System.Drawing.Size(67, 12)
        Me.消費26Label.TabIndex = 102
        Me.消費26Label.Text = "<= 消費26 <"
        Me.消費26Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費27Label
        '
        Me.消費27Label.Location = New System.Drawing.Point(278, 158)
        Me.消費27Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費27Label.Name = "消費27Label"
        Me.消費27Label.Size = New System.Drawing.Size(67, 12)
        Me.消費27Label.TabIndex = 106
        Me.消費27Label.Text = "<= 消費27 <"
        Me.消費27Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費28Label
        '
        Me.消費28Label.Location = New System.Drawing.Point(278, 183)
        Me.消費28Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費28Label.Name = "消費28Label"
        Me.消費28Label.Size = New System.Drawing.Size(67, 12)
        Me.消費28Label.TabIndex = 110
        Me.消費28Label.Text = "<= 消費28 <"
        Me.消費28Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費29Label
        '
        Me.消費29Label.Location = New System.Drawing.Point(278, 208)
        Me.消費29Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費29Label.Name = "消費29Label"
        Me.消費29Label.Size = New System.Drawing.Size(67, 12)
        Me.消費29Label.TabIndex = 114
        Me.消費29Label.Text = "<= 消費29 <"
        Me.消費29Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費30Label
        '
        Me.消費30Label.Location = New System.Drawing.Point(278, 233)
        Me.消費30Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費30Label.Name = "消費30Label"
        Me.消費30Label.Size = New System.Drawing.Size(67, 12)
        Me.消費30Label.TabIndex = 118
        Me.消費30Label.Text = "<= 消費30 <"
        Me.消費30Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費31Label
        '
        Me.消費31Label.Location = New System.Drawing.Point(278, 258)
        Me.消費31Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費31Label.Name = "消費31Label"
        Me.消費31Label.Size = New System.Drawing.Size(67, 12)
        Me.消費31Label.TabIndex = 122
        Me.消費31Label.Text = "<= 消費31 <"
        Me.消費31Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費32Label
        '
        Me.消費32Label.Location = New System.Drawing.Point(278, 283)
        Me.消費32Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費32Label.Name = "消費32Label"
        Me.消費32Label.Size = New System.Drawing.Size(67, 12)
        Me.消費32Label.TabIndex = 126
        Me.消費32Label.Text = "<= 消費32 <"
        Me.消費32Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費33Label
        '
        Me.消費33Label.Location = New System.Drawing.Point(278, 308)
        Me.消費33Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費33Label.Name = "消費33Label"
        Me.消費33Label.Size = New System.Drawing.Size(67, 12)
        Me.消費33Label.TabIndex = 130
        Me.消費33Label.Text = "<= 消費33 <"
        Me.消費33Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費34Label
        '
        Me.消費34Label.Location = New System.Drawing.Point(278, 333)
        Me.消費34Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費34Label.Name = "消費34Label"
        Me.消費34Label.Size = New System.Drawing.Size(67, 12)
        Me.消費34Label.TabIndex = 134
        Me.消費34Label.Text = "<= 消費34 <"
        Me.消費34Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費35Label
        '
        Me.消費35Label.Location = New System.Drawing.Point(278, 358)
        Me.消費35Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費35Label.Name = "消費35Label"
        Me.消費35Label.Size = New System.Drawing.Size(67, 12)
        Me.消費35Label.TabIndex = 138
        Me.消費35Label.Text = "<= 消費35 <"
        Me.消費35Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub

End Class
