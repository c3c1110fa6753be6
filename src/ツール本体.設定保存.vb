' Collects the current state of the form's random-number setting controls and writes it as
' comma-separated text to the path held by 乱数設定保存SaveFileDialog. Every control value is first
' copied into a local String, then joined in a fixed order into 64 lines. The first line has 11
' fields for the sequence display and the second has 12 fields for the detail display. These are
' followed by 50 three-field lines for the 消費 rows and 12 five-field lines for the Ave rows. The
' dialog is never shown here, so the caller must set FileName beforehand, and any exception while
' reading or writing leads to a Yes/No prompt whose Yes runs the whole procedure again.
Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' <para>乱数設定をファイルに保存するファイル保存処理を行うプロシージャです。</para>
    ''' <para>選択されたファイルが他のプロセスで開かれている場合は、開けるまでリトライするか選択できます。</para>
    ''' </summary>
    Public Sub ファイル保存処理()

        ' Shared loop counter for the initialisation loops and for the row loops that build the
        ' text; both row loops start at 1, so element 0 of every array is never saved.
        Dim a As Integer
        ' Built up line by line inside the Try and handed to the file only once complete, so an
        ' exception raised before the write leaves an existing file unchanged.
        Dim 保存文字列 As String = ""
        ' Each value's place in the file is fixed only by the concatenation order in the Try
        ' block, so changing that order changes the saved layout.
        Dim 選択値_乱数列表示 As String = ""
        ' NumericUpDown.Value is a Decimal and is turned into text by implicit conversion when
        ' assigned here, so each time field holds the number in its string form.
        Dim 選択値_乱数列表示時 As String = ""
        Dim 選択値_乱数列表示分 As String = ""
        Dim 選択値_乱数列表示秒 As String = ""
        ' The lower and upper bounds are saved exactly as the controls hold them; nothing in this
        ' procedure enforces that lower is not above upper.
        Dim 選択値_乱数範囲下限 As String = ""
        Dim 選択値_乱数範囲上限 As String = ""
        ' A Boolean Checked state converts to the text "True" or "False", unlike the row check
        ' boxes below, whose CheckState is saved as a number.
        Dim 選択値_命名順検索 As String = ""
        ' SelectedIndex is saved as its number, so no selection is written as -1 and the first
        ' item as 0; the item text itself is not stored.
        Dim 選択値_名前1 As String = ""
        ' Bound 50 gives 51 elements, indices 0 to 50, so form row n maps to index n; each element
        ' later receives CInt of a CheckState, which is 0 for Unchecked, 1 for Checked and 2 for
        ' Indeterminate.
        Dim 選択値_消費チェック(50) As String
        Dim 選択値_消費下限(50) As String
        Dim 選択値_消費上限(50) As String
        Dim 選択値_名前2 As String = ""
        Dim 選択値_名前3 As String = ""
        Dim 選択値_オート命名選択 As String = ""
        ' Declaration order differs from output order: 詳細表示 is the first field of the second saved
        ' line, ahead of these start-time fields.
        Dim 選択値_詳細開始時 As String = ""
        Dim 選択値_詳細開始分 As String = ""
        Dim 選択値_詳細開始秒 As String = ""
        Dim 選択値_詳細表示 As String = ""
        Dim 選択値_詳細終了時 As String = ""
        Dim 選択値_詳細終了分 As String = ""
        Dim 選択値_詳細終了秒 As String = ""
        Dim 選択値_詳細乱数消費 As String = ""
        Dim 選択値_詳細オフセット As String = ""
        ' Although declared beside the detail values, 合成レベル is written as the last field of the
        ' second saved line, after 合成物選択.
        Dim 選択値_合成レベル As String = ""

        ' This Boolean is saved as "True" or "False" and sits tenth on the second saved line,
        ' between 詳細オフセット and 合成物選択.
        Dim 選択値_ポケ11裏用表示オプション As String = ""
        Dim 選択値_合成物選択 As String = ""
        ' The Ave arrays use bound 12, indices 0 to 12, with rows 1 to 12 filled from the Ave1 to
        ' Ave12 controls; each saved row carries five fields in the order check, 消費1, 消費2, lower,
        ' upper.
        Dim 選択値_Aveチェック(12) As String
        Dim 選択値_Ave消費1(12) As String
        Dim 選択値_Ave消費2(12) As String
        Dim 選択値_Ave下限(12) As String
        Dim 選択値_Ave上限(12) As String

        ' Sets every element, including the unused index 0, to an empty string, so no slot is left
        ' as Nothing before the control values are copied in.
        For a = 0 To 50
            選択値_消費チェック(a) = ""
            選択値_消費下限(a) = ""
            選択値_消費上限(a) = ""
        Next

        ' Same initialisation for the five Ave arrays over all 13 of their slots.
        For a = 0 To 12
            選択値_Aveチェック(a) = ""
            選択値_Ave消費1(a) = ""
            選択値_Ave消費2(a) = ""
            選択値_Ave下限(a) = ""
            選択値_Ave上限(a) = ""
        Next

        'ここから設定
        '表示形式
        選択値_乱数列表示 = 乱数列表示RadioButton.Checked
        '時
        選択値_乱数列表示時 = 乱数列表示時NumericUpDown.Value
        '分
        選択値_乱数列表示分 = 乱数列表示分NumericUpDown.Value
        '秒
        選択値_乱数列表示秒 = 乱数列表示秒NumericUpDown.Value
        '検索元下限
        選択値_乱数範囲下限 = 乱数列表示乱数範囲下限NumericUpDown.Value
        '検索元上限
        選択値_乱数範囲上限 = 乱数列表示乱数範囲上限NumericUpDown.Value
        選択値_命名順検索 = 命名順検索CheckBox.Checked

        選択値_名前1 = 名前1ComboBox.SelectedIndex
        選択値_名前2 = 名前2ComboBox.SelectedIndex
        選択値_名前3 = 名前3ComboBox.SelectedIndex
        選択値_オート命名選択 = オート命名選択ComboBox.SelectedIndex

        選択値_詳細表示 = 詳細表示RadioButton.Checked
        '検索開始時
        選択値_詳細開始時 = 詳細表示開始時NumericUpDown.Value
        '検索開始分
        選択値_詳細開始分 = 詳細表示開始分NumericUpDown.Value
        '検索開始秒
        選択値_詳細開始秒 = 詳細表示開始秒NumericUpDown.Value
        '検索終了時
        選択値_詳細終了時 = 詳細表示終了時NumericUpDown.Value
        '検索終了分
        選択値_詳細終了分 = 詳細表示終了分NumericUpDown.Value
        '検索終了秒
        選択値_詳細終了秒 = 詳細表示終了秒NumericUpDown.Value
        '詳細情報範囲
        選択値_詳細乱数消費 = 詳細表示乱数消費NumericUpDown.Value
        '詳細情報オフセット
        選択値_詳細オフセット = 詳細表示オフセットNumericUpDown.Value
        選択値_ポケ11裏用表示オプション = ポケ11裏用表示オプションCheckBox.Checked
        選択値_合成物選択 = 合成物選択ComboBox.SelectedIndex
        選択値_合成レベル = 合成レベルNumericUpDown.Value

        '平均消費
        選択値_消費チェック(1) = CInt(消費1CheckBox.CheckState)
        選択値_消費下限(1) = 消費1下限NumericUpDown.Value
        選択値_消費上限(1) = 消費1上限NumericUpDown.Value
        選択値_消費チェック(2) = CInt(消費2CheckBox.CheckState)
        選択値_消費下限(2) = 消費2下限NumericUpDown.Value
        選択値_消費上限(2) = 消費2上限NumericUpDown.Value
        選択値_消費チェック(3) = CInt(消費3CheckBox.CheckState)
        選択値_消費下限(3) = 消費3下限NumericUpDown.Value
        選択値_消費上限(3) = 消費3上限NumericUpDown.Value
        選択値_消費チェック(4) = CInt(消費4CheckBox.CheckState)
        選択値_消費下限(4) = 消費4下限NumericUpDown.Value
        選択値_消費上限(4) = 消費4上限NumericUpDown.Value
        選択値_消費チェック(5) = CInt(消費5CheckBox.CheckState)
        選択値_消費下限(5) = 消費5下限NumericUpDown.Value
        選択値_消費上限(5) = 消費5上限NumericUpDown.Value
        選択値_消費チェック(6) = CInt(消費6CheckBox.CheckState)
        選択値_消費下限(6) = 消費6下限NumericUpDown.Value
        選択値_消費上限(6) = 消費6上限NumericUpDown.Value
        選択値_消費チェック(7) = CInt(消費7CheckBox.CheckState)
        選択値_消費下限(7) = 消費7下限NumericUpDown.Value
        選択値_消費上限(7) = 消費7上限NumericUpDown.Value
        選択値_消費チェック(8) = CInt(消費8CheckBox.CheckState)
        選択値_消費下限(8) = 消費8下限NumericUpDown.Value
        選択値_消費上限(8) = 消費8上限NumericUpDown.Value
        選択値_消費チェック(9) = CInt(消費9CheckBox.CheckState)
        選択値_消費下限(9) = 消費9下限NumericUpDown.Value
        選択値_消費上限(9) = 消費9上限NumericUpDown.Value
        選択値_消費チェック(10) = CInt(消費10CheckBox.CheckState)
        選択値_消費下限(10) = 消費10下限NumericUpDown.Value
        選択値_消費上限(10) = 消費10上限NumericUpDown.Value
        選択値_消費チェック(11) = CInt(消費11CheckBox.CheckState)
        選択値_消費下限(11) = 消費11下限NumericUpDown.Value
        選択値_消費上限(11) = 消費11上限NumericUpDown.Value
        選択値_消費チェック(12) = CInt(消費12CheckBox.CheckState)
        選択値_消費下限(12) = 消費12下限NumericUpDown.Value
        選択値_消費上限(12) = 消費12上限NumericUpDown.Value
        選択値_消費チェック(13) = CInt(消費13CheckBox.CheckState)
        選択値_消費下限(13) = 消費13下限NumericUpDown.Value
        選択値_消費上限(13) = 消費13上限NumericUpDown.Value
        選択値_消費チェック(14) = CInt(消費14CheckBox.CheckState)
        選択値_消費下限(14) = 消費14下限NumericUpDown.Value
        選択値_消費上限(14) = 消費14上限NumericUpDown.Value
        選択値_消費チェック(15) = CInt(消費15CheckBox.CheckState)
        選択値_消費下限(15) = 消費15下限NumericUpDown.Value
        選択値_消費上限(15) = 消費15上限NumericUpDown.Value
        選択値_消費チェック(16) = CInt(消費16CheckBox.CheckState)
        選択値_消費下限(16) = 消費16下限NumericUpDown.Value
        選択値_消費上限(16) = 消費16上限NumericUpDown.Value
        選択値_消費チェック(17) = CInt(消費17CheckBox.CheckState)
        選択値_消費下限(17) = 消費17下限NumericUpDown.Value
        選択値_消費上限(17) = 消費17上限NumericUpDown.Value
        選択値_消費チェック(18) = CInt(消費18CheckBox.CheckState)
        選択値_消費下限(18) = 消費18下限NumericUpDown.Value
        選択値_消費上限(18) = 消費18上限NumericUpDown.Value
        選択値_消費チェック(19) = CInt(消費19CheckBox.CheckState)
        選択値_消費下限(19) = 消費19下限NumericUpDown.Value
        選択値_消費上限(19) = 消費19上限NumericUpDown.Value
        選択値_消費チェック(20) = CInt(消費20CheckBox.CheckState)
        選択値_消費下限(20) = 消費20下限NumericUpDown.Value
        選択値_消費上限(20) = 消費20上限NumericUpDown.Value
        選択値_消費チェック(21) = CInt(消費21CheckBox.CheckState)
        選択値_消費下限(21) = 消費21下限NumericUpDown.Value
        選択値_消費上限(21) = 消費21上限NumericUpDown.Value
        選択値_消費チェック(22) = CInt(消費22CheckBox.CheckState)
        選択値_消費下限(22) = 消費22下限NumericUpDown.Value
        選択値_消費上限(22) = 消費22上限NumericUpDown.Value
        選択値_消費チェック(23) = CInt(消費23CheckBox.CheckState)
        選択値_消費下限(23) = 消費23下限NumericUpDown.Value
        選択値_消費上限(23) = 消費23上限NumericUpDown.Value
        選択値_消費チェック(24) = CInt(消費24CheckBox.CheckState)
        選択値_消費下限(24) = 消費24下限NumericUpDown.Value
        選択値_消費上限(24) = 消費24上限NumericUpDown.Value
        選択値_消費チェック(25) = CInt(消費25CheckBox.CheckState)
        選択値_消費下限(25) = 消費25下限NumericUpDown.Value
        選択値_消費上限(25) = 消費25上限NumericUpDown.Value
        選択値_消費チェック(26) = CInt(消費26CheckBox.CheckState)
        選択値_消費下限(26) = 消費26下限NumericUpDown.Value
        選択値_消費上限(26) = 消費26上限NumericUpDown.Value
        選択値_消費チェック(27) = CInt(消費27CheckBox.CheckState)
        選択値_消費下限(27) = 消費27下限NumericUpDown.Value
        選択値_消費上限(27) = 消費27上限NumericUpDown.Value
        選択値_消費チェック(28) = CInt(消費28CheckBox.CheckState)
        選択値_消費下限(28) = 消費28下限NumericUpDown.Value
        選択値_消費上限(28) = 消費28上限NumericUpDown.Value
        選択値_消費チェック(29) = CInt(消費29CheckBox.CheckState)
        選択値_消費下限(29) = 消費29下限NumericUpDown.Value
        選択値_消費上限(29) = 消費29上限NumericUpDown.Value
        選択値_消費チェック(30) = CInt(消費30CheckBox.CheckState)
        選択値_消費下限(30) = 消費30下限NumericUpDown.Value
        選択値_消費上限(30) = 消費30上限NumericUpDown.Value
        選択値_消費チェック(31) = CInt(消費31CheckBox.CheckState)
        選択値_消費下限(31) = 消費31下限NumericUpDown.Value
        選択値_消費上限(31) = 消費31上限NumericUpDown.Value
        選択値_消費チェック(32) = CInt(消費32CheckBox.CheckState)
        選択値_消費下限(32) = 消費32下限NumericUpDown.Value
        選択値_消費上限(32) = 消費32上限NumericUpDown.Value
        選択値_消費チェック(33) = CInt(消費33CheckBox.CheckState)
        選択値_消費下限(33) = 消費33下限NumericUpDown.Value
        選択値_消費上限(33) = 消費33上限NumericUpDown.Value
        選択値_消費チェック(34) = CInt(消費34CheckBox.CheckState)
        選択値_消費下限(34) = 消費34下限NumericUpDown.Value
        選択値_消費上限(34) = 消費34上限NumericUpDown.Value
        選択値_消費チェック(35) = CInt(消費35CheckBox.CheckState)
        選択値_消費下限(35) = 消費35下限NumericUpDown.Value
        選択値_消費上限(35) = 消費35上限NumericUpDown.Value
        選択値_消費チェック(36) = CInt(消費36CheckBox.CheckState)
        選択値_消費下限(36) = 消費36下限NumericUpDown.Value
        選択値_消費上限(36) = 消費36上限NumericUpDown.Value
        選択値_消費チェック(37) = CInt(消費37CheckBox.CheckState)
        選択値_消費下限(37) = 消費37下限NumericUpDown.Value
        選択値_消費上限(37) = 消費37上限NumericUpDown.Value
        選択値_消費チェック(38) = CInt(消費38CheckBox.CheckState)
        選択値_消費下限(38) = 消費38下限NumericUpDown.Value
        選択値_消費上限(38) = 消費38上限NumericUpDown.Value
        選択値_消費チェック(39) = CInt(消費39CheckBox.CheckState)
        選択値_消費下限(39) = 消費39下限NumericUpDown.Value
        選択値_消費上限(39) = 消費39上限NumericUpDown.Value
        選択値_消費チェック(40) = CInt(消費40CheckBox.CheckState)
        選択値_消費下限(40) = 消費40下限NumericUpDown.Value
        選択値_消費上限(40) = 消費40上限NumericUpDown.Value
        選択値_消費チェック(41) = CInt(消費41CheckBox.CheckState)
        選択値_消費下限(41) = 消費41下限NumericUpDown.Value
        選択値_消費上限(41) = 消費41上限NumericUpDown.Value
        選択値_消費チェック(42) = CInt(消費42CheckBox.CheckState)
        選択値_消費下限(42) = 消費42下限NumericUpDown.Value
        選択値_消費上限(42) = 消費42上限NumericUpDown.Value
        選択値_消費チェック(43) = CInt(消費43CheckBox.CheckState)
        選択値_消費下限(43) = 消費43下限NumericUpDown.Value
        選択値_消費上限(43) = 消費43上限NumericUpDown.Value
        選択値_消費チェック(44) = CInt(消費44CheckBox.CheckState)
        選択値_消費下限(44) = 消費44下限NumericUpDown.Value
        選択値_消費上限(44) = 消費44上限NumericUpDown.Value
        選択値_消費チェック(45) = CInt(消費45CheckBox.CheckState)
        選択値_消費下限(45) = 消費45下限NumericUpDown.Value
        選択値_消費上限(45) = 消費45上限NumericUpDown.Value
        選択値_消費チェック(46) = CInt(消費46CheckBox.CheckState)
        選択値_消費下限(46) = 消費46下限NumericUpDown.Value
        選択値_消費上限(46) = 消費46上限NumericUpDown.Value
        選択値_消費チェック(47) = CInt(消費47CheckBox.CheckState)
        選択値_消費下限(47) = 消費47下限NumericUpDown.Value
        選択値_消費上限(47) = 消費47上限NumericUpDown.Value
        選択値_消費チェック(48) = CInt(消費48CheckBox.CheckState)
        選択値_消費下限(48) = 消費48下限NumericUpDown.Value
        選択値_消費上限(48) = 消費48上限NumericUpDown.Value
        選択値_消費チェック(49) = CInt(消費49CheckBox.CheckState)
        選択値_消費下限(49) = 消費49下限NumericUpDown.Value
        選択値_消費上限(49) = 消費49上限NumericUpDown.Value
        選択値_消費チェック(50) = CInt(消費50CheckBox.CheckState)
        選択値_消費下限(50) = 消費50下限NumericUpDown.Value
        選択値_消費上限(50) = 消費50上限NumericUpDown.Value

        選択値_Aveチェック(1) = CInt(Ave1CheckBox.CheckState)
        選択値_Ave消費1(1) = Ave1消費1NumericUpDown.Value
        選択値_Ave消費2(1) = Ave1消費2NumericUpDown.Value
        選択値_Ave下限(1) = Ave1下限NumericUpDown.Value
        選択値_Ave上限(1) = Ave1上限NumericUpDown.Value
        選択値_Aveチェック(2) = CInt(Ave2CheckBox.CheckState)
        選択値_Ave消費1(2) = Ave2消費1NumericUpDown.Value
        選択値_Ave消費2(2) = Ave2消費2NumericUpDown.Value
        選択値_Ave下限(2) = Ave2下限NumericUpDown.Value
        選択値_Ave上限(2) = Ave2上限NumericUpDown.Value
        選択値_Aveチェック(3) = CInt(Ave3CheckBox.CheckState)
        選択値_Ave消費1(3) = Ave3消費1NumericUpDown.Value
        選択値_Ave消費2(3) = Ave3消費2NumericUpDown.Value
        選択値_Ave下限(3) = Ave3下限NumericUpDown.Value
        選択値_Ave上限(3) = Ave3上限NumericUpDown.Value
        選択値_Aveチェック(4) = CInt(Ave4CheckBox.CheckState)
        選択値_Ave消費1(4) = Ave4消費1NumericUpDown.Value
        選択値_Ave消費2(4) = Ave4消費2NumericUpDown.Value
        選択値_Ave下限(4) = Ave4下限NumericUpDown.Value
        選択値_Ave上限(4) = Ave4上限NumericUpDown.Value
        選択値_Aveチェック(5) = CInt(Ave5CheckBox.CheckState)
        選択値_Ave消費1(5) = Ave5消費1NumericUpDown.Value
        選択値_Ave消費2(5) = Ave5消費2NumericUpDown.Value
        選択値_Ave下限(5) = Ave5下限NumericUpDown.Value
        選択値_Ave上限(5) = Ave5上限NumericUpDown.Value
        選択値_Aveチェック(6) = CInt(Ave6CheckBox.CheckState)
        選択値_Ave消費1(6) = Ave6消費1NumericUpDown.Value
        選択値_Ave消費2(6) = Ave6消費2NumericUpDown.Value
        選択値_Ave下限(6) = Ave6下限NumericUpDown.Value
        選択値_Ave上限(6) = Ave6上限NumericUpDown.Value
        選択値_Aveチェック(7) = CInt(Ave7CheckBox.CheckState)
        選択値_Ave消費1(7) = Ave7消費1NumericUpDown.Value
        選択値_Ave消費2(7) = Ave7消費2NumericUpDown.Value
        選択値_Ave下限(7) = Ave7下限NumericUpDown.Value
        選択値_Ave上限(7) = Ave7上限NumericUpDown.Value
        選択値_Aveチェック(8) = CInt(Ave8CheckBox.CheckState)
        選択値_Ave消費1(8) = Ave8消費1NumericUpDown.Value
        選択値_Ave消費2(8) = Ave8消費2NumericUpDown.Value
        選択値_Ave下限(8) = Ave8下限NumericUpDown.Value
        選択値_Ave上限(8) = Ave8上限NumericUpDown.Value
        選択値_Aveチェック(9) = CInt(Ave9CheckBox.CheckState)
        選択値_Ave消費1(9) = Ave9消費1NumericUpDown.Value
        選択値_Ave消費2(9) = Ave9消費2NumericUpDown.Value
        選択値_Ave下限(9) = Ave9下限NumericUpDown.Value
        選択値_Ave上限(9) = Ave9上限NumericUpDown.Value
        選択値_Aveチェック(10) = CInt(Ave10CheckBox.CheckState)
        選択値_Ave消費1(10) = Ave10消費1NumericUpDown.Value
        選択値_Ave消費2(10) = Ave10消費2NumericUpDown.Value
        選択値_Ave下限(10) = Ave10下限NumericUpDown.Value
        選択値_Ave上限(10) = Ave10上限NumericUpDown.Value
        選択値_Aveチェック(11) = CInt(Ave11CheckBox.CheckState)
        選択値_Ave消費1(11) = Ave11消費1NumericUpDown.Value
        選択値_Ave消費2(11) = Ave11消費2NumericUpDown.Value
        選択値_Ave下限(11) = Ave11下限NumericUpDown.Value
        選択値_Ave上限(11) = Ave11上限NumericUpDown.Value
        選択値_Aveチェック(12) = CInt(Ave12CheckBox.CheckState)
        選択値_Ave消費1(12) = Ave12消費1NumericUpDown.Value
        選択値_Ave消費2(12) = Ave12消費2NumericUpDown.Value
        選択値_Ave下限(12) = Ave12下限NumericUpDown.Value
        選択値_Ave上限(12) = Ave12上限NumericUpDown.Value

        ' Reading and writing the file both sit inside this Try, so an exception from either ends
        ' in the retry prompt below instead of reaching the caller.
        Try
            ' When a file already exists at the path it is read first, so a file that cannot be
            ' opened, such as one held by another process, raises an exception here and reaches
            ' the retry prompt before anything is written.
            If My.Computer.FileSystem.FileExists(乱数設定保存SaveFileDialog.FileName) Then
                My.Computer.FileSystem.ReadAllText(乱数設定保存SaveFileDialog.FileName)
            End If

            保存文字列 = 保存文字列 + 選択値_乱数列表示 + "," + 選択値_乱数列表示時 + "," + 選択値_乱数列表示分 + "," + 選択値_乱数列表示秒 + "," + 選択値_乱数範囲下限 + "," + 選択値_乱数範囲上限 + "," + 選択値_命名順検索 + "," + 選択値_名前1 + "," + 選択値_名前2 + "," + 選択値_名前3 + "," + 選択値_オート命名選択 + vbNewLine
            保存文字列 = 保存文字列 + 選択値_詳細表示 + "," + 選択値_詳細開始時 + "," + 選択値_詳細開始分 + "," + 選択値_詳細開始秒 + "," + 選択値_詳細終了時 + "," + 選択値_詳細終了分 + "," + 選択値_詳細終了秒 + "," + 選択値_詳細乱数消費 + "," + 選択値_詳細オフセット + "," + 選択値_ポケ11裏用表示オプション + "," + 選択値_合成物選択 + "," + 選択値_合成レベル + vbNewLine
            ' Fifty lines of three fields each, in the order check state, lower bound, upper
            ' bound; for instance a checked row with bounds 10 and 20 gives the line "1,10,20".
            For a = 1 To 50
                保存文字列 = 保存文字列 + 選択値_消費チェック(a) + "," + 選択値_消費下限(a) + "," + 選択値_消費上限(a) + vbNewLine
            Next

            ' Rows 1 to 11 each end with a line break and row 12 is appended separately without
            ' one, so the file ends on the last Ave line with no trailing newline, giving 2 + 50 +
            ' 12 = 64 lines.
            For a = 1 To 11
                保存文字列 = 保存文字列 + 選択値_Aveチェック(a) + "," + 選択値_Ave消費1(a) + "," + 選択値_Ave消費2(a) + "," + 選択値_Ave下限(a) + "," + 選択値_Ave上限(a) + vbNewLine
            Next
            保存文字列 = 保存文字列 + 選択値_Aveチェック(12) + "," + 選択値_Ave消費1(12) + "," + 選択値_Ave消費2(12) + "," + 選択値_Ave下限(12) + "," + 選択値_Ave上限(12)

            ' Application.DoEvents processes pending window messages before the write starts, so
            ' the form can repaint before the file call runs.
            Application.DoEvents()
            ' Passing False for append replaces any existing content, so the file afterwards holds
            ' only the text just built, not a mix with older settings.
            My.Computer.FileSystem.WriteAllText(
                乱数設定保存SaveFileDialog.FileName,
                保存文字列,
                False)
            'エラー発生時
        Catch ex As Exception
            ' The message joins the target path, the exception's own message and a retry question,
            ' and Me makes this form the owner of the message box.
            Dim 再試行 = MessageBox.Show(
                Me,
                乱数設定保存SaveFileDialog.FileName + "を保存できません。" + vbNewLine + ex.Message + vbNewLine + "再試行しますか？",
                "ファイル保存処理エラー",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Error)
            ' Yes re-enters this procedure from the top, re-reading every control and rebuilding
            ' the text, and each further failure nests one more call; No simply returns, and the
            ' caller gets no sign that the save failed.
            If 再試行 = DialogResult.Yes Then
                ファイル保存処理()
            End If
        End Try

    End Sub

End Class
