Imports パワポケ合成用乱数ツール

Public Class 乱数列表示Tests

    ''' <summary>
    ''' Sets up a 乱数列表示 search over draws 0 to 上限 for one boot time. 下限 is fixed at 0 first, so 上限
    ''' can be set to any value without the two bounds crossing.
    ''' </summary>
    Private Function 乱数列表示(時 As Integer, 分 As Integer, 秒 As Integer, 上限 As Integer) As ツール本体
        Dim 本体 = 開く()
        本体.乱数列表示RadioButton.Checked = True
        本体.乱数列表示時NumericUpDown.Value = 時
        本体.乱数列表示分NumericUpDown.Value = 分
        本体.乱数列表示秒NumericUpDown.Value = 秒
        本体.乱数列表示乱数範囲下限NumericUpDown.Value = 0
        本体.乱数列表示乱数範囲上限NumericUpDown.Value = 上限
        Return 本体
    End Function

    <Fact>
    Sub 起動すると題名に版が出る()
        Dim 本体 = 開く()
        Assert.StartsWith("パワポケ合成用乱数ツール - Ver.", 本体.Text)
        本体.Close()
    End Sub

    <Fact>
    Sub 起動時刻から消費0から上限までを並べる()
        Dim 本体 = 乱数列表示(12, 34, 56, 5)
        Dim 行 = 検索(本体)
        ' Two header lines plus one line for each of draws 0 to 5 make 8.
        Assert.Equal(8, 行.Length)
        Assert.Equal("◆起動時刻 12:34:56", 行(0))
        ' 12 × 65536 + 34 × 256 + 56 = 795192 = 0xC2238, printed as two 8-digit hex halves.
        ' Dividing 795192 by 2^64 gives draw 0's 0.000000000000043.
        Assert.Equal("◆初期seed 00000000 000C2238", 行(1))
        Assert.StartsWith("消費0 00000000 000C2238 0.000000000000043 ", 行(2))
        Assert.StartsWith("消費1 B6A306E3 12C816DB 0.713425093114694 ", 行(3))
        Assert.StartsWith("消費5 FFE7FC4D 2A0278BF 0.999633568610088 ", 行(7))
        Assert.Equal("乱数列表示処理終了", 本体.Text)
        本体.Close()
    End Sub

    <Fact>
    Sub 命名順検索は三つ続けて一致した消費に印を付ける()
        Dim 本体 = 乱数列表示(12, 34, 56, 5)
        本体.命名順検索CheckBox.Checked = True
        本体.オート命名選択ComboBox.SelectedIndex = 0
        本体.名前1ComboBox.SelectedIndex = Int(乱数値(12, 34, 56, 1) * 100)
        本体.名前2ComboBox.SelectedIndex = Int(乱数値(12, 34, 56, 2) * 100)
        本体.名前3ComboBox.SelectedIndex = Int(乱数値(12, 34, 56, 3) * 100)
        Dim 行 = 検索(本体)
        ' The three names equal draws 1 to 3 scaled by 100, so the mark falls on 行(5), which is
        ' 消費3, where the third match in a row completes. The title then counts one hit.
        Assert.EndsWith(" ★命名順一致", 行(5))
        Assert.Single(行, Function(l) l.Contains("★"))
        Assert.Equal("命名順一致1", 本体.Text)
        本体.Close()
    End Sub

    <Fact>
    Sub オート命名の一覧を替えると名前欄を百件で詰め直す()
        Dim 本体 = 開く()
        本体.オート命名選択ComboBox.SelectedIndex = 1
        For Each 名前 In {本体.名前1ComboBox, 本体.名前2ComboBox, 本体.名前3ComboBox}
            Assert.Equal(100, 名前.Items.Count)
            Assert.Equal(本体.オート命名("1"), 名前.Items(0))
            Assert.Equal(0, 名前.SelectedIndex)
        Next
        ' The first item is not the plain "1", so the boxes hold converted names rather than bare
        ' numbers.
        Assert.NotEqual("1", 本体.名前1ComboBox.Items(0))
        本体.Close()
    End Sub

End Class
