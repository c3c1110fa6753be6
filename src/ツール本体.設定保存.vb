Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' <para>乱数設定をファイルに保存するファイル保存処理を行うプロシージャです。</para>
    ''' <para>選択されたファイルが他のプロセスで開かれている場合は、開けるまでリトライするか選択できます。</para>
    ''' </summary>
    Public Sub ファイル保存処理()

        ' Shared loop counter for the initialisation loops and the output loops.
        Dim a As Integer
        ' Collects the entire file text. It starts empty, and each field and line is appended in
        ' file order.
        Dim 保存シード As String = ""
        ' What each variable holds is fixed by its assignment below, not by its name. Its place in
        ' the file is fixed only by the concatenation order in the Try block, so changing that
        ' order changes the saved layout.
        Dim 選択値_少数 As String = ""
        Dim 選択値_数字 As String = ""
        Dim 選択値_名前1 As String = ""
        Dim 選択値_名前2 As String = ""
        Dim 選択値_名前3 As String = ""
        Dim 選択値_オート命名選択 As String = ""
        Dim 選択値_消費下限 As String = ""
        Dim 選択値_消費上限 As String = ""
        ' An upper bound of 50 gives 51 elements. Only indices 1 to 50 are filled, each matching
        ' control number i such as 消費iCheckBox. Index 0 stays "" and is never written.
        Dim 選択値_平均固定チェック(50) As String
        Dim 選択値_平均消費1(50) As String
        Dim 選択値_平均消費2(50) As String
        Dim 選択値_詳細開始時 As String = ""
        Dim 選択値_詳細開始分 As String = ""
        Dim 選択値_詳細開始秒 As String = ""
        Dim 選択値_詳細終了時 As String = ""
        Dim 選択値_詳細終了分 As String = ""
        Dim 選択値_詳細終了秒 As String = ""
        Dim 選択値_詳細消費 As String = ""
        Dim 選択値_詳細表示終了時 As String = ""
        Dim 選択値_詳細表示終了分 As String = ""
        Dim 選択値_詳細表示終了秒 As String = ""
        Dim 選択値_詳細範囲 As String = ""
        Dim 選択値_詳細オフセット As String = ""
        Dim 選択値_調べる卵 As String = ""

        ' Check box states assigned to these String variables are stored as "True" or "False".
        ' CInt of a CheckState gives 0 for unchecked, 1 for checked and 2 for indeterminate. A
        ' SelectedIndex of -1 is stored when nothing is selected.
        Dim 選択値_詳細オプション表示 As String = ""
        Dim 選択値_ポケ11オプション裏 As String = ""
        ' An upper bound of 12 gives 13 elements. Indices 1 to 12 match Ave1 to Ave12, and index 0
        ' is never written.
        Dim 選択値_平均固定チェック2(12) As String
        Dim 選択値_平均消費1_2(12) As String
        Dim 選択値_平均消費2_2(12) As String
        Dim 選択値_平均下限_2(12) As String
        Dim 選択値_平均上限_2(12) As String

        ' Every element, including index 0, starts as "" so that no slot is left unset.
        For a = 0 To 50
            選択値_平均固定チェック(a) = ""
            選択値_平均消費1(a) = ""
            選択値_平均消費2(a) = ""
        Next

        ' Same initial state for the 12 average rows.
        For a = 0 To 12
            選択値_平均固定チェック2(a) = ""
            選択値_平均消費1_2(a) = ""
            選択値_平均消費2_2(a) = ""
            選択値_平均下限_2(a) = ""
            選択値_平均上限_2(a) = ""
        Next

        'ここから設定
        '表示形式
        選択値_少数 = 乱数列表示RadioButton.Checked
        '時
        選択値_数字 = 乱数列表示時NumericUpDown.Value
        '分
        選択値_名前1 = 乱数列表示分NumericUpDown.Value
        '秒
        選択値_名前2 = 乱数列表示秒NumericUpDown.Value
        '検索元下限
        選択値_名前3 = 乱数列表示乱数範囲下限NumericUpDown.Value
        '検索元上限
        選択値_オート命名選択 = 乱数列表示乱数範囲上限NumericUpDown.Value
        選択値_消費下限 = 命名順検索CheckBox.Checked

        選択値_消費上限 = 名前1ComboBox.SelectedIndex
        選択値_詳細開始時 = 名前2ComboBox.SelectedIndex
        選択値_詳細開始分 = 名前3ComboBox.SelectedIndex
        選択値_詳細開始秒 = オート命名選択ComboBox.SelectedIndex

        選択値_詳細消費 = 詳細表示RadioButton.Checked
        '検索開始時
        選択値_詳細終了時 = 詳細表示開始時NumericUpDown.Value
        '検索開始分
        選択値_詳細終了分 = 詳細表示開始分NumericUpDown.Value
        '検索開始秒
        選択値_詳細終了秒 = 詳細表示開始秒NumericUpDown.Value
        '検索終了時
        選択値_詳細表示終了時 = 詳細表示終了時NumericUpDown.Value
        '検索終了分
        選択値_詳細表示終了分 = 詳細表示終了分NumericUpDown.Value
        '検索終了秒
        選択値_詳細表示終了秒 = 詳細表示終了秒NumericUpDown.Value
        '詳細情報範囲
        選択値_詳細範囲 = 詳細表示乱数消費NumericUpDown.Value
        '詳細情報オフセット
        選択値_詳細オフセット = 詳細表示オフセットNumericUpDown.Value
        選択値_詳細オプション表示 = ポケ11裏用表示オプションCheckBox.Checked
        選択値_ポケ11オプション裏 = 合成物選択ComboBox.SelectedIndex
        選択値_調べる卵 = 合成レベルNumericUpDown.Value

        '平均消費
        選択値_平均固定チェック(1) = CInt(消費1CheckBox.CheckState)
        選択値_平均消費1(1) = 消費1下限NumericUpDown.Value
        選択値_平均消費2(1) = 消費1上限NumericUpDown.Value
        選択値_平均固定チェック(2) = CInt(消費2CheckBox.CheckState)
        選択値_平均消費1(2) = 消費2下限NumericUpDown.Value
        選択値_平均消費2(2) = 消費2上限NumericUpDown.Value
        選択値_平均固定チェック(3) = CInt(消費3CheckBox.CheckState)
        選択値_平均消費1(3) = 消費3下限NumericUpDown.Value
        選択値_平均消費2(3) = 消費3上限NumericUpDown.Value
        選択値_平均固定チェック(4) = CInt(消費4CheckBox.CheckState)
        選択値_平均消費1(4) = 消費4下限NumericUpDown.Value
        選択値_平均消費2(4) = 消費4上限NumericUpDown.Value
        選択値_平均固定チェック(5) = CInt(消費5CheckBox.CheckState)
        選択値_平均消費1(5) = 消費5下限NumericUpDown.Value
        選択値_平均消費2(5) = 消費5上限NumericUpDown.Value
        選択値_平均固定チェック(6) = CInt(消費6CheckBox.CheckState)
        選択値_平均消費1(6) = 消費6下限NumericUpDown.Value
        選択値_平均消費2(6) = 消費6上限NumericUpDown.Value
        選択値_平均固定チェック(7) = CInt(消費7CheckBox.CheckState)
        選択値_平均消費1(7) = 消費7下限NumericUpDown.Value
        選択値_平均消費2(7) = 消費7上限NumericUpDown.Value
        選択値_平均固定チェック(8) = CInt(消費8CheckBox.CheckState)
        選択値_平均消費1(8) = 消費8下限NumericUpDown.Value
        選択値_平均消費2(8) = 消費8上限NumericUpDown.Value
        選択値_平均固定チェック(9) = CInt(消費9CheckBox.CheckState)
        選択値_平均消費1(9) = 消費9下限NumericUpDown.Value
        選択値_平均消費2(9) = 消費9上限NumericUpDown.Value
        選択値_平均固定チェック(10) = CInt(消費10CheckBox.CheckState)
        選択値_平均消費1(10) = 消費10下限NumericUpDown.Value
        選択値_平均消費2(10) = 消費10上限NumericUpDown.Value
        選択値_平均固定チェック(11) = CInt(消費11CheckBox.CheckState)
        選択値_平均消費1(11) = 消費11下限NumericUpDown.Value
        選択値_平均消費2(11) = 消費11上限NumericUpDown.Value
        選択値_平均固定チェック(12) = CInt(消費12CheckBox.CheckState)
        選択値_平均消費1(12) = 消費12下限NumericUpDown.Value
        選択値_平均消費2(12) = 消費12上限NumericUpDown.Value
        選択値_平均固定チェック(13) = CInt(消費13CheckBox.CheckState)
        選択値_平均消費1(13) = 消費13下限NumericUpDown.Value
        選択値_平均消費2(13) = 消費13上限NumericUpDown.Value
        選択値_平均固定チェック(14) = CInt(消費14CheckBox.CheckState)
        選択値_平均消費1(14) = 消費14下限NumericUpDown.Value
        選択値_平均消費2(14) = 消費14上限NumericUpDown.Value
        選択値_平均固定チェック(15) = CInt(消費15CheckBox.CheckState)
        選択値_平均消費1(15) = 消費15下限NumericUpDown.Value
        選択値_平均消費2(15) = 消費15上限NumericUpDown.Value
        選択値_平均固定チェック(16) = CInt(消費16CheckBox.CheckState)
        選択値_平均消費1(16) = 消費16下限NumericUpDown.Value
        選択値_平均消費2(16) = 消費16上限NumericUpDown.Value
        選択値_平均固定チェック(17) = CInt(消費17CheckBox.CheckState)
        選択値_平均消費1(17) = 消費17下限NumericUpDown.Value
        選択値_平均消費2(17) = 消費17上限NumericUpDown.Value
        選択値_平均固定チェック(18) = CInt(消費18CheckBox.CheckState)
        選択値_平均消費1(18) = 消費18下限NumericUpDown.Value
        選択値_平均消費2(18) = 消費18上限NumericUpDown.Value
        選択値_平均固定チェック(19) = CInt(消費19CheckBox.CheckState)
        選択値_平均消費1(19) = 消費19下限NumericUpDown.Value
        選択値_平均消費2(19) = 消費19上限NumericUpDown.Value
        選択値_平均固定チェック(20) = CInt(消費20CheckBox.CheckState)
        選択値_平均消費1(20) = 消費20下限NumericUpDown.Value
        選択値_平均消費2(20) = 消費20上限NumericUpDown.Value
        選択値_平均固定チェック(21) = CInt(消費21CheckBox.CheckState)
        選択値_平均消費1(21) = 消費21下限NumericUpDown.Value
        選択値_平均消費2(21) = 消費21上限NumericUpDown.Value
        選択値_平均固定チェック(22) = CInt(消費22CheckBox.CheckState)
        選択値_平均消費1(22) = 消費22下限NumericUpDown.Value
        選択値_平均消費2(22) = 消費22上限NumericUpDown.Value
        選択値_平均固定チェック(23) = CInt(消費23CheckBox.CheckState)
        選択値_平均消費1(23) = 消費23下限NumericUpDown.Value
        選択値_平均消費2(23) = 消費23上限NumericUpDown.Value
        選択値_平均固定チェック(24) = CInt(消費24CheckBox.CheckState)
        選択値_平均消費1(24) = 消費24下限NumericUpDown.Value
        選択値_平均消費2(24) = 消費24上限NumericUpDown.Value
        選択値_平均固定チェック(25) = CInt(消費25CheckBox.CheckState)
        選択値_平均消費1(25) = 消費25下限NumericUpDown.Value
        選択値_平均消費2(25) = 消費25上限NumericUpDown.Value
        選択値_平均固定チェック(26) = CInt(消費26CheckBox.CheckState)
        選択値_平均消費1(26) = 消費26下限NumericUpDown.Value
        選択値_平均消費2(26) = 消費26上限NumericUpDown.Value
        選択値_平均固定チェック(27) = CInt(消費27CheckBox.CheckState)
        選択値_平均消費1(27) = 消費27下限NumericUpDown.Value
        選択値_平均消費2(27) = 消費27上限NumericUpDown.Value
        選択値_平均固定チェック(28) = CInt(消費28CheckBox.CheckState)
        選択値_平均消費1(28) = 消費28下限NumericUpDown.Value
        選択値_平均消費2(28) = 消費28上限NumericUpDown.Value
        選択値_平均固定チェック(29) = CInt(消費29CheckBox.CheckState)
        選択値_平均消費1(29) = 消費29下限NumericUpDown.Value
        選択値_平均消費2(29) = 消費29上限NumericUpDown.Value
        選択値_平均固定チェック(30) = CInt(消費30CheckBox.CheckState)
        選択値_平均消費1(30) = 消費30下限NumericUpDown.Value
        選択値_平均消費2(30) = 消費30上限NumericUpDown.Value
        選択値_平均固定チェック(31) = CInt(消費31CheckBox.CheckState)
        選択値_平均消費1(31) = 消費31下限NumericUpDown.Value
        選択値_平均消費2(31) = 消費31上限NumericUpDown.Value
        選択値_平均固定チェック(32) = CInt(消費32CheckBox.CheckState)
        選択値_平均消費1(32) = 消費32下限NumericUpDown.Value
        選択値_平均消費2(32) = 消費32上限NumericUpDown.Value
        選択値_平均固定チェック(33) = CInt(消費33CheckBox.CheckState)
        選択値_平均消費1(33) = 消費33下限NumericUpDown.Value
        選択値_平均消費2(33) = 消費33上限NumericUpDown.Value
        選択値_平均固定チェック(34) = CInt(消費34CheckBox.CheckState)
        選択値_平均消費1(34) = 消費34下限NumericUpDown.Value
        選択値_平均消費2(34) = 消費34上限NumericUpDown.Value
        選択値_平均固定チェック(35) = CInt(消費35CheckBox.CheckState)
        選択値_平均消費1(35) = 消費35下限NumericUpDown.Value
        選択値_平均消費2(35) = 消費35上限NumericUpDown.Value
        選択値_平均固定チェック(36) = CInt(消費36CheckBox.CheckState)
        選択値_平均消費1(36) = 消費36下限NumericUpDown.Value
        選択値_平均消費2(36) = 消費36上限NumericUpDown.Value
        選択値_平均固定チェック(37) = CInt(消費37CheckBox.CheckState)
        選択値_平均消費1(37) = 消費37下限NumericUpDown.Value
        選択値_平均消費2(37) = 消費37上限NumericUpDown.Value
        選択値_平均固定チェック(38) = CInt(消費38CheckBox.CheckState)
        選択値_平均消費1(38) = 消費38下限NumericUpDown.Value
        選択値_平均消費2(38) = 消費38上限NumericUpDown.Value
        選択値_平均固定チェック(39) = CInt(消費39CheckBox.CheckState)
        選択値_平均消費1(39) = 消費39下限NumericUpDown.Value
        選択値_平均消費2(39) = 消費39上限NumericUpDown.Value
        選択値_平均固定チェック(40) = CInt(消費40CheckBox.CheckState)
        選択値_平均消費1(40) = 消費40下限NumericUpDown.Value
        選択値_平均消費2(40) = 消費40上限NumericUpDown.Value
        選択値_平均固定チェック(41) = CInt(消費41CheckBox.CheckState)
        選択値_平均消費1(41) = 消費41下限NumericUpDown.Value
        選択値_平均消費2(41) = 消費41上限NumericUpDown.Value
        選択値_平均固定チェック(42) = CInt(消費42CheckBox.CheckState)
        選択値_平均消費1(42) = 消費42下限NumericUpDown.Value
        選択値_平均消費2(42) = 消費42上限NumericUpDown.Value
        選択値_平均固定チェック(43) = CInt(消費43CheckBox.CheckState)
        選択値_平均消費1(43) = 消費43下限NumericUpDown.Value
        選択値_平均消費2(43) = 消費43上限NumericUpDown.Value
        選択値_平均固定チェック(44) = CInt(消費44CheckBox.CheckState)
        選択値_平均消費1(44) = 消費44下限NumericUpDown.Value
        選択値_平均消費2(44) = 消費44上限NumericUpDown.Value
        選択値_平均固定チェック(45) = CInt(消費45CheckBox.CheckState)
        選択値_平均消費1(45) = 消費45下限NumericUpDown.Value
        選択値_平均消費2(45) = 消費45上限NumericUpDown.Value
        選択値_平均固定チェック(46) = CInt(消費46CheckBox.CheckState)
        選択値_平均消費1(46) = 消費46下限NumericUpDown.Value
        選択値_平均消費2(46) = 消費46上限NumericUpDown.Value
        選択値_平均固定チェック(47) = CInt(消費47CheckBox.CheckState)
        選択値_平均消費1(47) = 消費47下限NumericUpDown.Value
        選択値_平均消費2(47) = 消費47上限NumericUpDown.Value
        選択値_平均固定チェック(48) = CInt(消費48CheckBox.CheckState)
        選択値_平均消費1(48) = 消費48下限NumericUpDown.Value
        選択値_平均消費2(48) = 消費48上限NumericUpDown.Value
        選択値_平均固定チェック(49) = CInt(消費49CheckBox.CheckState)
        選択値_平均消費1(49) = 消費49下限NumericUpDown.Value
        選択値_平均消費2(49) = 消費49上限NumericUpDown.Value
        選択値_平均固定チェック(50) = CInt(消費50CheckBox.CheckState)
        選択値_平均消費1(50) = 消費50下限NumericUpDown.Value
        選択値_平均消費2(50) = 消費50上限NumericUpDown.Value

        選択値_平均固定チェック2(1) = CInt(Ave1CheckBox.CheckState)
        選択値_平均消費1_2(1) = Ave1消費1NumericUpDown.Value
        選択値_平均消費2_2(1) = Ave1消費2NumericUpDown.Value
        選択値_平均下限_2(1) = Ave1下限NumericUpDown.Value
        選択値_平均上限_2(1) = Ave1上限NumericUpDown.Value
        選択値_平均固定チェック2(2) = CInt(Ave2CheckBox.CheckState)
        選択値_平均消費1_2(2) = Ave2消費1NumericUpDown.Value
        選択値_平均消費2_2(2) = Ave2消費2NumericUpDown.Value
        選択値_平均下限_2(2) = Ave2下限NumericUpDown.Value
        選択値_平均上限_2(2) = Ave2上限NumericUpDown.Value
        選択値_平均固定チェック2(3) = CInt(Ave3CheckBox.CheckState)
        選択値_平均消費1_2(3) = Ave3消費1NumericUpDown.Value
        選択値_平均消費2_2(3) = Ave3消費2NumericUpDown.Value
        選択値_平均下限_2(3) = Ave3下限NumericUpDown.Value
        選択値_平均上限_2(3) = Ave3上限NumericUpDown.Value
        選択値_平均固定チェック2(4) = CInt(Ave4CheckBox.CheckState)
        選択値_平均消費1_2(4) = Ave4消費1NumericUpDown.Value
        選択値_平均消費2_2(4) = Ave4消費2NumericUpDown.Value
        選択値_平均下限_2(4) = Ave4下限NumericUpDown.Value
        選択値_平均上限_2(4) = Ave4上限NumericUpDown.Value
        選択値_平均固定チェック2(5) = CInt(Ave5CheckBox.CheckState)
        選択値_平均消費1_2(5) = Ave5消費1NumericUpDown.Value
        選択値_平均消費2_2(5) = Ave5消費2NumericUpDown.Value
        選択値_平均下限_2(5) = Ave5下限NumericUpDown.Value
        選択値_平均上限_2(5) = Ave5上限NumericUpDown.Value
        選択値_平均固定チェック2(6) = CInt(Ave6CheckBox.CheckState)
        選択値_平均消費1_2(6) = Ave6消費1NumericUpDown.Value
        選択値_平均消費2_2(6) = Ave6消費2NumericUpDown.Value
        選択値_平均下限_2(6) = Ave6下限NumericUpDown.Value
        選択値_平均上限_2(6) = Ave6上限NumericUpDown.Value
        選択値_平均固定チェック2(7) = CInt(Ave7CheckBox.CheckState)
        選択値_平均消費1_2(7) = Ave7消費1NumericUpDown.Value
        選択値_平均消費2_2(7) = Ave7消費2NumericUpDown.Value
        選択値_平均下限_2(7) = Ave7下限NumericUpDown.Value
        選択値_平均上限_2(7) = Ave7上限NumericUpDown.Value
        選択値_平均固定チェック2(8) = CInt(Ave8CheckBox.CheckState)
        選択値_平均消費1_2(8) = Ave8消費1NumericUpDown.Value
        選択値_平均消費2_2(8) = Ave8消費2NumericUpDown.Value
        選択値_平均下限_2(8) = Ave8下限NumericUpDown.Value
        選択値_平均上限_2(8) = Ave8上限NumericUpDown.Value
        選択値_平均固定チェック2(9) = CInt(Ave9CheckBox.CheckState)
        選択値_平均消費1_2(9) = Ave9消費1NumericUpDown.Value
        選択値_平均消費2_2(9) = Ave9消費2NumericUpDown.Value
        選択値_平均下限_2(9) = Ave9下限NumericUpDown.Value
        選択値_平均上限_2(9) = Ave9上限NumericUpDown.Value
        選択値_平均固定チェック2(10) = CInt(Ave10CheckBox.CheckState)
        選択値_平均消費1_2(10) = Ave10消費1NumericUpDown.Value
        選択値_平均消費2_2(10) = Ave10消費2NumericUpDown.Value
        選択値_平均下限_2(10) = Ave10下限NumericUpDown.Value
        選択値_平均上限_2(10) = Ave10上限NumericUpDown.Value
        選択値_平均固定チェック2(11) = CInt(Ave11CheckBox.CheckState)
        選択値_平均消費1_2(11) = Ave11消費1NumericUpDown.Value
        選択値_平均消費2_2(11) = Ave11消費2NumericUpDown.Value
        選択値_平均下限_2(11) = Ave11下限NumericUpDown.Value
        選択値_平均上限_2(11) = Ave11上限NumericUpDown.Value
        選択値_平均固定チェック2(12) = CInt(Ave12CheckBox.CheckState)
        選択値_平均消費1_2(12) = Ave12消費1NumericUpDown.Value
        選択値_平均消費2_2(12) = Ave12消費2NumericUpDown.Value
        選択値_平均下限_2(12) = Ave12下限NumericUpDown.Value
        選択値_平均上限_2(12) = Ave12上限NumericUpDown.Value

        ' The Try covers building the text as well as the write. Any exception, whatever its
        ' cause, goes to the retry prompt below.
        Try
            If My.Computer.FileSystem.FileExists(乱数設定保存SaveFileDialog.FileName) Then
                ' The text read here is discarded. Reading an existing file first makes a lock
                ' held by another process raise an exception here, before the new text is built or
                ' anything is written.
                My.Computer.FileSystem.ReadAllText(乱数設定保存SaveFileDialog.FileName)
            End If

            保存シード = 保存シード + 選択値_少数 + "," + 選択値_数字 + "," + 選択値_名前1 + "," + 選択値_名前2 + "," + 選択値_名前3 + "," + 選択値_オート命名選択 + "," + 選択値_消費下限 + "," + 選択値_消費上限 + "," + 選択値_詳細開始時 + "," + 選択値_詳細開始分 + "," + 選択値_詳細開始秒 + vbNewLine
            保存シード = 保存シード + 選択値_詳細消費 + "," + 選択値_詳細終了時 + "," + 選択値_詳細終了分 + "," + 選択値_詳細終了秒 + "," + 選択値_詳細表示終了時 + "," + 選択値_詳細表示終了分 + "," + 選択値_詳細表示終了秒 + "," + 選択値_詳細範囲 + "," + 選択値_詳細オフセット + "," + 選択値_詳細オプション表示 + "," + 選択値_ポケ11オプション裏 + "," + 選択値_調べる卵 + vbNewLine
            ' Starts at 1 so that the unused index 0 is skipped. Each line holds the check state,
            ' lower value and upper value of one row. For example, a checked row with 3 and 7
            ' gives "1,3,7".
            For a = 1 To 50
                保存シード = 保存シード + 選択値_平均固定チェック(a) + "," + 選択値_平均消費1(a) + "," + 選択値_平均消費2(a) + vbNewLine
            Next

            ' Rows 1 to 11 end with a line break, but row 12 is appended separately without one,
            ' so the file has no trailing empty line. The layout is 2 header lines, then 50 lines
            ' of 3 fields, then 12 lines of 5 fields, which is 64 lines in all.
            For a = 1 To 11
                保存シード = 保存シード + 選択値_平均固定チェック2(a) + "," + 選択値_平均消費1_2(a) + "," + 選択値_平均消費2_2(a) + "," + 選択値_平均下限_2(a) + "," + 選択値_平均上限_2(a) + vbNewLine
            Next
            保存シード = 保存シード + 選択値_平均固定チェック2(12) + "," + 選択値_平均消費1_2(12) + "," + 選択値_平均消費2_2(12) + "," + 選択値_平均下限_2(12) + "," + 選択値_平均上限_2(12)

            ' Lets the form handle pending window messages, such as repainting after the save
            ' dialog closes, before the write runs on the UI thread.
            Application.DoEvents()
            ' Append is False, so any earlier content is replaced by the new text instead of added
            ' to.
            My.Computer.FileSystem.WriteAllText(
                乱数設定保存SaveFileDialog.FileName,
                保存シード,
                False)
            'エラー発生時
        Catch ex As Exception
            ' Passing Me makes the prompt modal to this form.
            Dim 再試行 = MessageBox.Show(
                Me,
                乱数設定保存SaveFileDialog.FileName + "を保存できません。" + vbNewLine + ex.Message + vbNewLine + "再試行しますか？",
                "ファイル保存処理エラー",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Error)
            ' Yes calls this procedure again, which rereads every control and rebuilds the text
            ' from scratch. Each retry adds one call level until a save succeeds or No is chosen.
            ' No ends the save with no further attempt.
            If 再試行 = DialogResult.Yes Then
                ファイル保存処理()
            End If
        End Try

    End Sub

End Class
