Imports System.IO
Imports パワポケ合成用乱数ツール

Public Class 設定Tests

    ''' <summary>
    ''' Round-trips each kind of input through a saved file: radio choice, number boxes, combo
    ''' indexes, tri-state checks and paired bounds.
    ''' </summary>
    <Fact>
    Sub 保存した設定を新しい窓に読み込むと同じ値に戻る()
        ' GetTempFileName creates an empty file. Its path reaches ファイル保存処理 through the dialog's
        ' FileName.
        Dim ファイル = Path.GetTempFileName()
        ' Each pair is set upper value first, for example 上限 40 before 下限 3. The later, lower
        ' value then sits below the one already set and triggers no push between the pair.
        Dim 元 = 開く()
        元.乱数列表示RadioButton.Checked = True
        元.乱数列表示時NumericUpDown.Value = 12
        元.乱数列表示分NumericUpDown.Value = 34
        元.乱数列表示秒NumericUpDown.Value = 56
        元.乱数列表示乱数範囲上限NumericUpDown.Value = 40
        元.乱数列表示乱数範囲下限NumericUpDown.Value = 3
        元.命名順検索CheckBox.Checked = True
        元.オート命名選択ComboBox.SelectedIndex = 2
        元.名前1ComboBox.SelectedIndex = 5
        元.名前2ComboBox.SelectedIndex = 6
        元.名前3ComboBox.SelectedIndex = 7
        元.詳細表示開始時NumericUpDown.Value = 1
        元.詳細表示開始分NumericUpDown.Value = 2
        元.詳細表示開始秒NumericUpDown.Value = 3
        元.詳細表示終了時NumericUpDown.Value = 4
        元.詳細表示終了分NumericUpDown.Value = 5
        元.詳細表示終了秒NumericUpDown.Value = 6
        元.詳細表示乱数消費NumericUpDown.Value = 300
        元.詳細表示オフセットNumericUpDown.Value = 200
        元.ポケ11裏用表示オプションCheckBox.Checked = True
        元.合成物選択ComboBox.SelectedIndex = 15
        元.合成レベルNumericUpDown.Value = 3
        元.消費7CheckBox.CheckState = CheckState.Indeterminate
        元.消費7上限NumericUpDown.Value = 0.75D
        元.消費7下限NumericUpDown.Value = 0.25D
        元.Ave3CheckBox.CheckState = CheckState.Checked
        元.Ave3消費2NumericUpDown.Value = 9
        元.Ave3消費1NumericUpDown.Value = 4
        元.Ave3上限NumericUpDown.Value = 0.6D
        元.Ave3下限NumericUpDown.Value = 0.3D
        元.乱数設定保存SaveFileDialog.FileName = ファイル
        元.ファイル保存処理()
        元.Close()

        ' The second window starts from its own defaults, so every value it shows after loading
        ' comes from the file.
        Dim 先 = 開く()
        先.ファイル読込処理(ファイル)
        ' The file is deleted before any assert runs, so a failing assert does not leave it
        ' behind.
        File.Delete(ファイル)
        Assert.True(先.乱数列表示RadioButton.Checked)
        ' The 詳細表示 radio reads false, so loading restores the choice between the two modes and not
        ' just one button.
        Assert.False(先.詳細表示RadioButton.Checked)
        Assert.Equal({12D, 34D, 56D, 3D, 40D}, {先.乱数列表示時NumericUpDown.Value, 先.乱数列表示分NumericUpDown.Value, 先.乱数列表示秒NumericUpDown.Value, 先.乱数列表示乱数範囲下限NumericUpDown.Value, 先.乱数列表示乱数範囲上限NumericUpDown.Value})
        Assert.True(先.命名順検索CheckBox.Checked)
        Assert.Equal({2, 5, 6, 7}, {先.オート命名選択ComboBox.SelectedIndex, 先.名前1ComboBox.SelectedIndex, 先.名前2ComboBox.SelectedIndex, 先.名前3ComboBox.SelectedIndex})
        ' Order: start time, end time, 乱数消費, オフセット, 合成レベル.
        Assert.Equal({1D, 2D, 3D, 4D, 5D, 6D, 300D, 200D, 3D}, {先.詳細表示開始時NumericUpDown.Value, 先.詳細表示開始分NumericUpDown.Value, 先.詳細表示開始秒NumericUpDown.Value, 先.詳細表示終了時NumericUpDown.Value, 先.詳細表示終了分NumericUpDown.Value, 先.詳細表示終了秒NumericUpDown.Value, 先.詳細表示乱数消費NumericUpDown.Value, 先.詳細表示オフセットNumericUpDown.Value, 先.合成レベルNumericUpDown.Value})
        Assert.True(先.ポケ11裏用表示オプションCheckBox.Checked)
        Assert.Equal(15, 先.合成物選択ComboBox.SelectedIndex)
        ' The middle state survives the round trip rather than collapsing to Checked.
        Assert.Equal(CheckState.Indeterminate, 先.消費7CheckBox.CheckState)
        Assert.Equal({0.25D, 0.75D}, {先.消費7下限NumericUpDown.Value, 先.消費7上限NumericUpDown.Value})
        Assert.Equal(CheckState.Checked, 先.Ave3CheckBox.CheckState)
        Assert.Equal({4D, 9D, 0.3D, 0.6D}, {先.Ave3消費1NumericUpDown.Value, 先.Ave3消費2NumericUpDown.Value, 先.Ave3下限NumericUpDown.Value, 先.Ave3上限NumericUpDown.Value})
        先.Close()
    End Sub

End Class
