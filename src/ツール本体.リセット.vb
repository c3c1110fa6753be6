' Holds the reset, load, save and linked-limit logic of the ツール本体 form, working directly on its
' controls rather than on separate fields. リセット処理 writes default values into the setting controls
' after the user confirms. Assigning a NumericUpDown Value raises its ValueChanged event, so those
' writes pass through the linked handlers lower down, and the order within each pair of
' assignments matters. The two button handlers only configure and open the file dialogs. The
' ValueChanged handlers keep pairs of numbers ordered: the 乱数消費 count stays at least 15 above the
' オフセット, and each 消費N上限 stays above its 下限.
Partial Public Class ツール本体
    Inherits Form

    'リセット
    Sub リセット処理()
        ' Nothing is reset unless OK is pressed; Cancel, or closing the box, leaves every control
        ' as it was. Inside the block, 詳細表示乱数消費 is set to 250 before 詳細表示オフセット is set to 170. With
        ' an old offset of 240, the 消費 handler sees 250 <= 255 and pulls the offset to 235. The
        ' next write then sets 170, and its handler finds 170 >= 235 false, so the pair ends at
        ' 250 and 170. Each 消費N group likewise gets 下限 0 before 上限 1.
        If MessageBox.Show(Me, "設定をリセットします。", "リセット確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
            乱数列表示時NumericUpDown.Value = 0
            乱数列表示分NumericUpDown.Value = 0
            乱数列表示秒NumericUpDown.Value = 0
            乱数列表示乱数範囲下限NumericUpDown.Value = 0
            乱数列表示乱数範囲上限NumericUpDown.Value = 250
            命名順検索CheckBox.Checked = False
            オート命名選択ComboBox.SelectedIndex = 0
            名前1ComboBox.SelectedIndex = 0
            名前2ComboBox.SelectedIndex = 0
            名前3ComboBox.SelectedIndex = 0
            詳細表示開始時NumericUpDown.Value = 0
            詳細表示開始分NumericUpDown.Value = 0
            詳細表示開始秒NumericUpDown.Value = 0
            詳細表示終了時NumericUpDown.Value = 23
            詳細表示終了分NumericUpDown.Value = 59
            詳細表示終了秒NumericUpDown.Value = 59
            詳細表示乱数消費NumericUpDown.Value = 250
            詳細表示オフセットNumericUpDown.Value = 170
            ポケ11裏用表示オプションCheckBox.Checked = False
            合成物選択ComboBox.SelectedIndex = 0
            合成レベルNumericUpDown.Value = 10
            消費1CheckBox.CheckState = CheckState.Checked
            消費1下限NumericUpDown.Value = 0
            消費1上限NumericUpDown.Value = 1
            消費2CheckBox.CheckState = CheckState.Unchecked
            消費2下限NumericUpDown.Value = 0
            消費2上限NumericUpDown.Value = 1
            消費3CheckBox.CheckState = CheckState.Unchecked
            消費3下限NumericUpDown.Value = 0
            消費3上限NumericUpDown.Value = 1
            消費4CheckBox.CheckState = CheckState.Unchecked
            消費4下限NumericUpDown.Value = 0
            消費4上限NumericUpDown.Value = 1
            消費5CheckBox.CheckState = CheckState.Unchecked
            消費5下限NumericUpDown.Value = 0
            消費5上限NumericUpDown.Value = 1
            消費6CheckBox.CheckState = CheckState.Unchecked
            消費6下限NumericUpDown.Value = 0
            消費6上限NumericUpDown.Value = 1
            消費7CheckBox.CheckState = CheckState.Unchecked
            消費7下限NumericUpDown.Value = 0
            消費7上限NumericUpDown.Value = 1
            消費8CheckBox.CheckState = CheckState.Unchecked
            消費8下限NumericUpDown.Value = 0
            消費8上限NumericUpDown.Value = 1
            消費9CheckBox.CheckState = CheckState.Unchecked
            消費9下限NumericUpDown.Value = 0
            消費9上限NumericUpDown.Value = 1
            消費10CheckBox.CheckState = CheckState.Unchecked
            消費10下限NumericUpDown.Value = 0
            消費10上限NumericUpDown.Value = 1
            消費11CheckBox.CheckState = CheckState.Unchecked
            消費11下限NumericUpDown.Value = 0
            消費11上限NumericUpDown.Value = 1
            消費12CheckBox.CheckState = CheckState.Unchecked
            消費12下限NumericUpDown.Value = 0
            消費12上限NumericUpDown.Value = 1
            消費13CheckBox.CheckState = CheckState.Unchecked
            消費13下限NumericUpDown.Value = 0
            消費13上限NumericUpDown.Value = 1
            消費14CheckBox.CheckState = CheckState.Unchecked
            消費14下限NumericUpDown.Value = 0
            消費14上限NumericUpDown.Value = 1
            消費15CheckBox.CheckState = CheckState.Unchecked
            消費15下限NumericUpDown.Value = 0
            消費15上限NumericUpDown.Value = 1
            消費16CheckBox.CheckState = CheckState.Unchecked
            消費16下限NumericUpDown.Value = 0
            消費16上限NumericUpDown.Value = 1
            消費17CheckBox.CheckState = CheckState.Unchecked
            消費17下限NumericUpDown.Value = 0
            消費17上限NumericUpDown.Value = 1
            消費18CheckBox.CheckState = CheckState.Unchecked
            消費18下限NumericUpDown.Value = 0
            消費18上限NumericUpDown.Value = 1
            消費19CheckBox.CheckState = CheckState.Unchecked
            消費19下限NumericUpDown.Value = 0
            消費19上限NumericUpDown.Value = 1
            消費20CheckBox.CheckState = CheckState.Unchecked
            消費20下限NumericUpDown.Value = 0
            消費20上限NumericUpDown.Value = 1
            消費21CheckBox.CheckState = CheckState.Unchecked
            消費21下限NumericUpDown.Value = 0
            消費21上限NumericUpDown.Value = 1
            消費22CheckBox.CheckState = CheckState.Unchecked
            消費22下限NumericUpDown.Value = 0
            消費22上限NumericUpDown.Value = 1
            消費23CheckBox.CheckState = CheckState.Unchecked
            消費23下限NumericUpDown.Value = 0
            消費23上限NumericUpDown.Value = 1
            消費24CheckBox.CheckState = CheckState.Unchecked
            消費24下限NumericUpDown.Value = 0
            消費24上限NumericUpDown.Value = 1
            消費25CheckBox.CheckState = CheckState.Unchecked
            消費25下限NumericUpDown.Value = 0
            消費25上限NumericUpDown.Value = 1
            消費26CheckBox.CheckState = CheckState.Unchecked
            消費26下限NumericUpDown.Value = 0
            消費26上限NumericUpDown.Value = 1
            消費27CheckBox.CheckState = CheckState.Unchecked
            消費27下限NumericUpDown.Value = 0
            消費27上限NumericUpDown.Value = 1
            消費28CheckBox.CheckState = CheckState.Unchecked
            消費28下限NumericUpDown.Value = 0
            消費28上限NumericUpDown.Value = 1
            消費29CheckBox.CheckState = CheckState.Unchecked
            消費29下限NumericUpDown.Value = 0
            消費29上限NumericUpDown.Value = 1
            消費30CheckBox.CheckState = CheckState.Unchecked
            消費30下限NumericUpDown.Value = 0
            消費30上限NumericUpDown.Value = 1
            消費31CheckBox.CheckState = CheckState.Unchecked
            消費31下限NumericUpDown.Value = 0
            消費31上限NumericUpDown.Value = 1
            消費32CheckBox.CheckState = CheckState.Unchecked
            消費32下限NumericUpDown.Value = 0
            消費32上限NumericUpDown.Value = 1
            消費33CheckBox.CheckState = CheckState.Unchecked
            消費33下限NumericUpDown.Value = 0
            消費33上限NumericUpDown.Value = 1
            消費34CheckBox.CheckState = CheckState.Unchecked
            消費34下限NumericUpDown.Value = 0
            消費34上限NumericUpDown.Value = 1
            消費35CheckBox.CheckState = CheckState.Unchecked
            消費35下限NumericUpDown.Value = 0
            消費35上限NumericUpDown.Value = 1
            消費36CheckBox.CheckState = CheckState.Unchecked
            消費36下限NumericUpDown.Value = 0
            消費36上限NumericUpDown.Value = 1
            消費37CheckBox.CheckState = CheckState.Unchecked
            消費37下限NumericUpDown.Value = 0
            消費37上限NumericUpDown.Value = 1
            消費38CheckBox.CheckState = CheckState.Unchecked
            消費38下限NumericUpDown.Value = 0
            消費38上限NumericUpDown.Value = 1
            消費39CheckBox.CheckState = CheckState.Unchecked
            消費39下限NumericUpDown.Value = 0
            消費39上限NumericUpDown.Value = 1
            消費40CheckBox.CheckState = CheckState.Unchecked
            消費40下限NumericUpDown.Value = 0
            消費40上限NumericUpDown.Value = 1
            消費41CheckBox.CheckState = CheckState.Unchecked
            消費41下限NumericUpDown.Value = 0
            消費41上限NumericUpDown.Value = 1
            消費42CheckBox.CheckState = CheckState.Unchecked
            消費42下限NumericUpDown.Value = 0
            消費42上限NumericUpDown.Value = 1
            消費43CheckBox.CheckState = CheckState.Unchecked
            消費43下限NumericUpDown.Value = 0
            消費43上限NumericUpDown.Value = 1
            消費44CheckBox.CheckState = CheckState.Unchecked
            消費44下限NumericUpDown.Value = 0
            消費44上限NumericUpDown.Value = 1
            消費45CheckBox.CheckState = CheckState.Unchecked
            消費45下限NumericUpDown.Value = 0
            消費45上限NumericUpDown.Value = 1
            消費46CheckBox.CheckState = CheckState.Unchecked
            消費46下限NumericUpDown.Value = 0
            消費46上限NumericUpDown.Value = 1
            消費47CheckBox.CheckState = CheckState.Unchecked
            消費47下限NumericUpDown.Value = 0
            消費47上限NumericUpDown.Value = 1
            消費48CheckBox.CheckState = CheckState.Unchecked
            消費48下限NumericUpDown.Value = 0
            消費48上限NumericUpDown.Value = 1
            消費49CheckBox.CheckState = CheckState.Unchecked
            消費49下限NumericUpDown.Value = 0
            消費49上限NumericUpDown.Value = 1
            消費50CheckBox.CheckState = CheckState.Unchecked
            消費50下限NumericUpDown.Value = 0
            消費50上限NumericUpDown.Value = 1
            ' Each of the twelve Ave groups is unchecked and given 消費1 = 2, 消費2 = 3 and a 0 to 1
            ' range. That range matches the 消費 groups above, where only 消費1 is left checked.
            Ave1CheckBox.CheckState = CheckState.Unchecked
            ' 消費1 and 消費2 start at different values, 2 and 3, so a freshly reset Ave group never
            ' has both counts equal.
            Ave1消費1NumericUpDown.Value = 2
            Ave1消費2NumericUpDown.Value = 3
            ' 下限 is written before 上限 here as in the 消費 groups, keeping the same order in every
            ' block of the reset.
            Ave1下限NumericUpDown.Value = 0
            Ave1上限NumericUpDown.Value = 1
            Ave2CheckBox.CheckState = CheckState.Unchecked
            Ave2消費1NumericUpDown.Value = 2
            Ave2消費2NumericUpDown.Value = 3
            Ave2下限NumericUpDown.Value = 0
            Ave2上限NumericUpDown.Value = 1
            Ave3CheckBox.CheckState = CheckState.Unchecked
            Ave3消費1NumericUpDown.Value = 2
            Ave3消費2NumericUpDown.Value = 3
            Ave3下限NumericUpDown.Value = 0
            Ave3上限NumericUpDown.Value = 1
            Ave4CheckBox.CheckState = CheckState.Unchecked
            Ave4消費1NumericUpDown.Value = 2
            Ave4消費2NumericUpDown.Value = 3
            Ave4下限NumericUpDown.Value = 0
            Ave4上限NumericUpDown.Value = 1
            Ave5CheckBox.CheckState = CheckState.Unchecked
            Ave5消費1NumericUpDown.Value = 2
            Ave5消費2NumericUpDown.Value = 3
            Ave5下限NumericUpDown.Value = 0
            Ave5上限NumericUpDown.Value = 1
            Ave6CheckBox.CheckState = CheckState.Unchecked
            Ave6消費1NumericUpDown.Value = 2
            Ave6消費2NumericUpDown.Value = 3
            Ave6下限NumericUpDown.Value = 0
            Ave6上限NumericUpDown.Value = 1
            Ave7CheckBox.CheckState = CheckState.Unchecked
            Ave7消費1NumericUpDown.Value = 2
            Ave7消費2NumericUpDown.Value = 3
            Ave7下限NumericUpDown.Value = 0
            Ave7上限NumericUpDown.Value = 1
            Ave8CheckBox.CheckState = CheckState.Unchecked
            Ave8消費1NumericUpDown.Value = 2
            Ave8消費2NumericUpDown.Value = 3
            Ave8下限NumericUpDown.Value = 0
            Ave8上限NumericUpDown.Value = 1
            Ave9CheckBox.CheckState = CheckState.Unchecked
            Ave9消費1NumericUpDown.Value = 2
            Ave9消費2NumericUpDown.Value = 3
            Ave9下限NumericUpDown.Value = 0
            Ave9上限NumericUpDown.Value = 1
            Ave10CheckBox.CheckState = CheckState.Unchecked
            Ave10消費1NumericUpDown.Value = 2
            Ave10消費2NumericUpDown.Value = 3
            Ave10下限NumericUpDown.Value = 0
            Ave10上限NumericUpDown.Value = 1
            Ave11CheckBox.CheckState = CheckState.Unchecked
            Ave11消費1NumericUpDown.Value = 2
            Ave11消費2NumericUpDown.Value = 3
            Ave11下限NumericUpDown.Value = 0
            Ave11上限NumericUpDown.Value = 1
            Ave12CheckBox.CheckState = CheckState.Unchecked
            Ave12消費1NumericUpDown.Value = 2
            Ave12消費2NumericUpDown.Value = 3
            Ave12下限NumericUpDown.Value = 0
            ' Ave12 is the last control written; after it the If block ends, so the reset has no
            ' step beyond setting control values.
            Ave12上限NumericUpDown.Value = 1
        End If
    End Sub

    '設定読み込み
    Private Sub 設定読込Button_Click(sender As Object, e As EventArgs) Handles 設定読込Button.Click
        乱数設定読込OpenFileDialog.Filter = "txtファイル|*.txt"
        乱数設定読込OpenFileDialog.FileName = ""
        乱数設定読込OpenFileDialog.ShowDialog()
    End Sub

    '設定保存
    Private Sub 設定保存Button_Click(sender As Object, e As EventArgs) Handles 設定保存Button.Click
        乱数設定保存SaveFileDialog.Filter = "txtファイル|*.txt"
        ' The suggested file name is built from the start time of the selected mode by joining the
        ' three Values with 時, 分 and 秒. For 1, 2 and 3 this gives 1時2分3秒, and the filter offers
        ' only *.txt.
        If 乱数列表示RadioButton.Checked = True Then
            乱数設定保存SaveFileDialog.FileName = 乱数列表示時NumericUpDown.Value & "時" & 乱数列表示分NumericUpDown.Value & "分" & 乱数列表示秒NumericUpDown.Value & "秒"
        End If
        ' This test runs after the 乱数列表示 one, so if both were checked its name would replace the
        ' first. If neither is checked, FileName keeps whatever the dialog last held.
        If 詳細表示RadioButton.Checked = True Then
            乱数設定保存SaveFileDialog.FileName = 詳細表示開始時NumericUpDown.Value & "時" & 詳細表示開始分NumericUpDown.Value & "分" & 詳細表示開始秒NumericUpDown.Value & "秒"
        End If
        乱数設定保存SaveFileDialog.ShowDialog()
    End Sub

    '乱数消費が小さい場合、オフセットを小さくする
    Private Sub 乱数消費NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 詳細表示乱数消費NumericUpDown.ValueChanged
        ' Keeps the consumption count at least 15 above the offset by moving the offset down. With
        ' offset 170, lowering 消費 to 180 gives 180 <= 185, so the offset becomes 165. That change
        ' raises the offset handler, which sees 165 >= 165 and assigns 消費 180, its current value,
        ' so the chain ends there. The new offset must lie within that control's Minimum and
        ' Maximum, or NumericUpDown throws ArgumentOutOfRangeException.
        If 詳細表示乱数消費NumericUpDown.Value <= 詳細表示オフセットNumericUpDown.Value + 15 Then
            詳細表示オフセットNumericUpDown.Value = 詳細表示乱数消費NumericUpDown.Value - 15
        End If
    End Sub

    'オフセットが大きい場合、消費数を大きくする
    Private Sub オフセットNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 詳細表示オフセットNumericUpDown.ValueChanged
        ' The mirror rule moves 消費 up instead. With 消費 250, raising the offset to 240 gives 240 >=
        ' 235, so 消費 becomes 255. The 消費 handler then sees 255 <= 255 and assigns the offset 240,
        ' which it already holds. At exactly a 15 gap both conditions are true, but each
        ' reassignment reproduces the same values, so the stable state is a gap of 15 or more.
        If 詳細表示オフセットNumericUpDown.Value >= 詳細表示乱数消費NumericUpDown.Value - 15 Then
            詳細表示乱数消費NumericUpDown.Value = 詳細表示オフセットNumericUpDown.Value + 15
        End If
    End Sub

    '消費数設定
    Private Sub 消費50下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費50下限NumericUpDown.ValueChanged
        ' Keeps 消費50上限 at least 0.0001 above 消費50下限 by moving 上限 and never 下限. With 上限 1 and 下限
        ' raised to 1, 1 >= 0.9999 holds and 上限 becomes 1.0001. With 下限 0.5 the condition is false
        ' and nothing changes.
        If 消費50下限NumericUpDown.Value >= 消費50上限NumericUpDown.Value - 0.0001 Then
            消費50上限NumericUpDown.Value = 消費50下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Group 49 has its own handler, bound by Handles to its own 下限 control, so each added group
    ''' needs a matching method.
    ''' </summary>
    Private Sub 消費49下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費49下限NumericUpDown.ValueChanged
        ' Equality counts: 下限 0.9999 against 上限 1 gives 0.9999 >= 0.9999, so 上限 is assigned 0.9999
        ' + 0.0001, which is 1, its current value.
        If 消費49下限NumericUpDown.Value >= 消費49上限NumericUpDown.Value - 0.0001 Then
            消費49上限NumericUpDown.Value = 消費49下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費48下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費48下限NumericUpDown.ValueChanged
        ' During リセット処理 this fires when 下限 is set to 0 while 上限 still holds its old value. With an
        ' old 上限 of 0, 上限 is first lifted to 0.0001, then overwritten with 1 by the next reset
        ' line.
        If 消費48下限NumericUpDown.Value >= 消費48上限NumericUpDown.Value - 0.0001 Then
            消費48上限NumericUpDown.Value = 消費48下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費47下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費47下限NumericUpDown.ValueChanged
        ' Raising 下限 well past 上限 keeps the range's direction. With 上限 1 and 下限 set to 3, the test
        ' 3 >= 0.9999 holds and 上限 becomes 3.0001.
        If 消費47下限NumericUpDown.Value >= 消費47上限NumericUpDown.Value - 0.0001 Then
            消費47上限NumericUpDown.Value = 消費47下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費46下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費46下限NumericUpDown.ValueChanged
        ' 下限 + 0.0001 must lie within 上限's Minimum and Maximum, or assigning it throws
        ' ArgumentOutOfRangeException.
        If 消費46下限NumericUpDown.Value >= 消費46上限NumericUpDown.Value - 0.0001 Then
            消費46上限NumericUpDown.Value = 消費46下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費45下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費45下限NumericUpDown.ValueChanged
        ' Lowering 下限 never touches 上限: with 上限 1 and 下限 dropped from 0.5 to 0, 0 >= 0.9999 is
        ' false, so the range simply widens.
        If 消費45下限NumericUpDown.Value >= 消費45上限NumericUpDown.Value - 0.0001 Then
            消費45上限NumericUpDown.Value = 消費45下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費44下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費44下限NumericUpDown.ValueChanged
        If 消費44下限NumericUpDown.Value >= 消費44上限NumericUpDown.Value - 0.0001 Then
            消費44上限NumericUpDown.Value = 消費44下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費43下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費43下限NumericUpDown.ValueChanged
        If 消費43下限NumericUpDown.Value >= 消費43上限NumericUpDown.Value - 0.0001 Then
            消費43上限NumericUpDown.Value = 消費43下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費42下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費42下限NumericUpDown.ValueChanged
        ' Both Values are read when the event fires, so the test always compares the user's new 下限
        ' with whatever 上限 holds at that moment.
        If 消費42下限NumericUpDown.Value >= 消費42上限NumericUpDown.Value - 0.0001 Then
            消費42上限NumericUpDown.Value = 消費42下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費41下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費41下限NumericUpDown.ValueChanged
        If 消費41下限NumericUpDown.Value >= 消費41上限NumericUpDown.Value - 0.0001 Then
            消費41上限NumericUpDown.Value = 消費41下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費40下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費40下限NumericUpDown.ValueChanged
        If 消費40下限NumericUpDown.Value >= 消費40上限NumericUpDown.Value - 0.0001 Then
            消費40上限NumericUpDown.Value = 消費40下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費39下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費39下限NumericUpDown.ValueChanged
        ' sender and e are unused; the body names its controls directly. Pointing another group's
        ' Handles clause here would still adjust group 39.
        If 消費39下限NumericUpDown.Value >= 消費39上限NumericUpDown.Value - 0.0001 Then
            消費39上限NumericUpDown.Value = 消費39下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費38下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費38下限NumericUpDown.ValueChanged
        If 消費38下限NumericUpDown.Value >= 消費38上限NumericUpDown.Value - 0.0001 Then
            消費38上限NumericUpDown.Value = 消費38下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費37下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費37下限NumericUpDown.ValueChanged
        If 消費37下限NumericUpDown.Value >= 消費37上限NumericUpDown.Value - 0.0001 Then
            消費37上限NumericUpDown.Value = 消費37下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費36下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費36下限NumericUpDown.ValueChanged
        ' The 0.0001 margin is the smallest gap this rule enforces. 下限 2.5 with 上限 2.50005 gives
        ' 2.5 >= 2.49995, so 上限 moves to 2.5001.
        If 消費36下限NumericUpDown.Value >= 消費36上限NumericUpDown.Value - 0.0001 Then
            消費36上限NumericUpDown.Value = 消費36下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費35下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費35下限NumericUpDown.ValueChanged
        If 消費35下限NumericUpDown.Value >= 消費35上限NumericUpDown.Value - 0.0001 Then
            消費35上限NumericUpDown.Value = 消費35下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費34下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費34下限NumericUpDown.ValueChanged
        If 消費34下限NumericUpDown.Value >= 消費34上限NumericUpDown.Value - 0.0001 Then
            消費34上限NumericUpDown.Value = 消費34下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費33下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費33下限NumericUpDown.ValueChanged
        ' The event chain stops after one step here: the change to 上限 raises only that control's
        ' own ValueChanged event, which is not handled by this method.
        If 消費33下限NumericUpDown.Value >= 消費33上限NumericUpDown.Value - 0.0001 Then
            消費33上限NumericUpDown.Value = 消費33下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費32下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費32下限NumericUpDown.ValueChanged
        If 消費32下限NumericUpDown.Value >= 消費32上限NumericUpDown.Value - 0.0001 Then
            消費32上限NumericUpDown.Value = 消費32下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費31下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費31下限NumericUpDown.ValueChanged
        If 消費31下限NumericUpDown.Value >= 消費31上限NumericUpDown.Value - 0.0001 Then
            消費31上限NumericUpDown.Value = 消費31下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費30下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費30下限NumericUpDown.ValueChanged
        ' The user's 下限 entry always stands. If 上限 is at 4 and 下限 is typed as 4, 上限 becomes 4.0001
        ' and 下限 stays 4.
        If 消費30下限NumericUpDown.Value >= 消費30上限NumericUpDown.Value - 0.0001 Then
            消費30上限NumericUpDown.Value = 消費30下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費29下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費29下限NumericUpDown.ValueChanged
        If 消費29下限NumericUpDown.Value >= 消費29上限NumericUpDown.Value - 0.0001 Then
            消費29上限NumericUpDown.Value = 消費29下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費28下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費28下限NumericUpDown.ValueChanged
        If 消費28下限NumericUpDown.Value >= 消費28上限NumericUpDown.Value - 0.0001 Then
            消費28上限NumericUpDown.Value = 消費28下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費27下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費27下限NumericUpDown.ValueChanged
        ' A 下限 of 0.00005 with 上限 0.0001 gives 0.00005 >= 0, so 上限 is reassigned 0.00015.
        If 消費27下限NumericUpDown.Value >= 消費27上限NumericUpDown.Value - 0.0001 Then
            消費27上限NumericUpDown.Value = 消費27下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費26下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費26下限NumericUpDown.ValueChanged
        If 消費26下限NumericUpDown.Value >= 消費26上限NumericUpDown.Value - 0.0001 Then
            消費26上限NumericUpDown.Value = 消費26下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費25下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費25下限NumericUpDown.ValueChanged
        If 消費25下限NumericUpDown.Value >= 消費25上限NumericUpDown.Value - 0.0001 Then
            消費25上限NumericUpDown.Value = 消費25下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費24下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費24下限NumericUpDown.ValueChanged
        ' Resetting to 下限 0 and 上限 1 satisfies this rule at once, since 0 >= 0.9999 is false and
        ' no adjustment follows.
        If 消費24下限NumericUpDown.Value >= 消費24上限NumericUpDown.Value - 0.0001 Then
            消費24上限NumericUpDown.Value = 消費24下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費23下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費23下限NumericUpDown.ValueChanged
        If 消費23下限NumericUpDown.Value >= 消費23上限NumericUpDown.Value - 0.0001 Then
            消費23上限NumericUpDown.Value = 消費23下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費22下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費22下限NumericUpDown.ValueChanged
        If 消費22下限NumericUpDown.Value >= 消費22上限NumericUpDown.Value - 0.0001 Then
            消費22上限NumericUpDown.Value = 消費22下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費21下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費21下限NumericUpDown.ValueChanged
        ' A 下限 of 10 with 上限 10.0002 leaves 10 >= 10.0001 false. Any gap larger than 0.0001 is
        ' left alone.
        If 消費21下限NumericUpDown.Value >= 消費21上限NumericUpDown.Value - 0.0001 Then
            消費21上限NumericUpDown.Value = 消費21下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費20下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費20下限NumericUpDown.ValueChanged
        If 消費20下限NumericUpDown.Value >= 消費20上限NumericUpDown.Value - 0.0001 Then
            消費20上限NumericUpDown.Value = 消費20下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    Private Sub 消費19下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費19下限NumericUpDown.ValueChanged
        ' Group 19 follows the same rule as every other 下限 handler: only a 下限 within 0.0001 of 上限,
        ' or above it, moves 上限.
        If 消費19下限NumericUpDown.Value >= 消費19上限NumericUpDown.Value - 0.0001 Then
            消費19上限NumericUpDown.Value = 消費19下限NumericUpDown.Value + 0.0001
        End If
    End Sub
End Class
