Imports パワポケ合成用乱数ツール

Public Class 詳細表示Tests

    ''' <summary>A 詳細表示 search over positions 185 to 200, with 消費1's row left unchecked.</summary>
    Private Function 詳細表示(開始 As Integer(), 終了 As Integer()) As ツール本体
        Dim 本体 = 開く()
        本体.詳細表示RadioButton.Checked = True
        本体.詳細表示開始時NumericUpDown.Value = 開始(0)
        本体.詳細表示開始分NumericUpDown.Value = 開始(1)
        本体.詳細表示開始秒NumericUpDown.Value = 開始(2)
        本体.詳細表示終了時NumericUpDown.Value = 終了(0)
        本体.詳細表示終了分NumericUpDown.Value = 終了(1)
        本体.詳細表示終了秒NumericUpDown.Value = 終了(2)
        本体.詳細表示乱数消費NumericUpDown.Value = 200
        本体.詳細表示オフセットNumericUpDown.Value = 185
        本体.消費1CheckBox.CheckState = CheckState.Unchecked
        本体.合成物選択ComboBox.SelectedIndex = 15
        本体.合成レベルNumericUpDown.Value = 3
        Return 本体
    End Function

    ''' <summary>
    ''' Reads each hit's position from its second space-separated field by dropping the
    ''' two-character 消費 prefix. For example, "消費190" gives 190.
    ''' </summary>
    Private Shared Function 位置(行 As String()) As Integer()
        Return 行.Select(Function(l) CInt(l.Split(" "c)(1).Substring(2))).ToArray()
    End Function

    Private Shared Function 該当位置(条件 As Func(Of Integer, Boolean)) As Integer()
        ' Range(185, 16) yields positions 185 to 200, the span that the helper sets through オフセット
        ' and 乱数消費.
        Return Enumerable.Range(185, 16).Where(条件).ToArray()
    End Function

    <Fact>
    Sub 各起動時刻の条件に合う位置を合成結果付きで並べる()
        ' The range crosses a minute and an hour boundary, so the search must visit 12:59:58,
        ' 12:59:59, 13:00:00 and 13:00:01 in that order.
        Dim 本体 = 詳細表示({12, 59, 58}, {13, 0, 1})
        本体.消費1CheckBox.CheckState = CheckState.Checked
        本体.消費1上限NumericUpDown.Value = 1
        本体.消費1下限NumericUpDown.Value = 0.5D
        Dim 行 = 検索(本体)

        ' Each hit reads draws p to p + 11. Two draws give the fixed status and its value, and two
        ' go to each of three stages, so stage 3 uses p + 6 and p + 7. Skill, command, attribute
        ' and resistance follow, scaled by 21, 11, 8 and 3 plus one. "+0;-0" writes 3 as +3 and 0
        ' as +0.
        Dim 期待 As New List(Of String)
        For Each 時刻 In {({12, 59, 58}), ({12, 59, 59}), ({13, 0, 0}), ({13, 0, 1})}
            Dim v = Function(n As Integer) 乱数値(時刻(0), 時刻(1), 時刻(2), n)
            For p = 185 To 200
                ' 消費1 is draw p, so only draws of at least 0.5 pass the 0.5 to 1 window.
                If v(p) < 0.5 Then Continue For
                Dim 合成 = $"{時刻(0)}:{時刻(1)}:{時刻(2)} 消費{p} " & 本体.確定ステータステーブル(CStr(Int(v(p) * 100)))
                合成 &= CInt(本体.ステータス値テーブル(v(p + 1).ToString("R"))).ToString("+0;-0")
                For 段階 = 1 To 3
                    合成 &= " " & 本体.ステータステーブル(CStr(Int(v(p + 2 * 段階) * 100)))
                    合成 &= CInt(本体.ステータス値テーブル(v(p + 2 * 段階 + 1).ToString("R"))).ToString("+0;-0")
                Next
                合成 &= " " & 本体.スキルテーブル(CStr(Int(v(p + 8) * 21) + 1)) & " " & 本体.コマンドテーブル(CStr(Int(v(p + 9) * 11) + 1))
                合成 &= " " & 本体.属性テーブル(CStr(Int(v(p + 10) * 8) + 1)) & " " & 本体.耐性テーブル(CStr(Int(v(p + 11) * 3) + 1))
                期待.Add(合成)
            Next
        Next
        ' Without this check, an empty result would equal an empty expectation and pass.
        Assert.NotEmpty(期待)
        Assert.Equal(期待, 行)
        Assert.Equal("検索時刻13:0:1", 本体.処理状況表示Label.Text)
        Assert.Equal("詳細表示処理終了", 本体.Text)
        本体.Close()
    End Sub

    <Fact>
    Sub 消費とAveの行は状態に応じて位置を絞る()
        Dim v = Function(n As Integer) 乱数値(12, 0, 0, n)

        ' Indeterminate passes outside 下限 to 上限.
        Dim 本体 = 詳細表示({12, 0, 0}, {12, 0, 0})
        本体.消費1CheckBox.CheckState = CheckState.Indeterminate
        本体.消費1上限NumericUpDown.Value = 1
        本体.消費1下限NumericUpDown.Value = 0.5D
        ' Indeterminate inverts the row: a position passes only when draw p is below 0.5.
        Assert.Equal(該当位置(Function(p) v(p) < 0.5), 位置(検索(本体)))
        本体.Close()

        ' With every row unchecked each position is a hit; 11裏 adds the character and its mark.
        本体 = 詳細表示({12, 0, 0}, {12, 0, 0})
        本体.ポケ11裏用表示オプションCheckBox.Checked = True
        Dim 行 = 検索(本体)
        Assert.Equal(該当位置(Function(p) True), 位置(行))
        ' The last field joins a character keyed by draw p + 12 × 19 + 1 with a mark looked up by
        ' draw p + 13. 行(0) is position 185.
        Assert.Equal(本体.キャラテーブル(CStr(Int(v(185 + 12) * 19) + 1)) & 本体.お気に入りテーブル(v(185 + 13)), 行(0).Split(" "c).Last())
        本体.Close()

        ' An Ave row takes the mean of its 消費1 to 消費2, and every checked row must pass.
        本体 = 詳細表示({12, 0, 0}, {12, 0, 0})
        本体.Ave1CheckBox.CheckState = CheckState.Checked
        本体.Ave1消費1NumericUpDown.Value = 2
        本体.Ave1消費2NumericUpDown.Value = 4
        本体.Ave1上限NumericUpDown.Value = 0.7D
        本体.Ave1下限NumericUpDown.Value = 0.3D
        本体.消費2CheckBox.CheckState = CheckState.Indeterminate
        本体.消費2上限NumericUpDown.Value = 0.8D
        本体.消費2下限NumericUpDown.Value = 0.2D
        ' A row's 消費n is draw p + n − 1. So 消費1 to 消費2 of 2 and 4 average draws p + 1 to p + 3,
        ' and the 消費2 row reads draw p + 1.
        Dim 平均 = Function(p As Integer) (v(p + 1) + v(p + 2) + v(p + 3)) / 3
        Assert.Equal(該当位置(Function(p) 平均(p) >= 0.3 And 平均(p) < 0.7 And (v(p + 1) < 0.2 Or v(p + 1) >= 0.8)), 位置(検索(本体)))
        本体.Close()
    End Sub

    <Fact>
    Sub 検索中止を押すと次の起動時刻へ進まずに止まる()
        Dim 本体 = 詳細表示({0, 0, 0}, {23, 59, 59})
        ' The tick can run only if the search lets the window handle messages while it works. The
        ' second click stops it.
        Dim 押下 As New Timer With {.Interval = 300}
        AddHandler 押下.Tick, Sub()
                                  押下.Stop()
                                  本体.乱数検索Button.PerformClick()
                              End Sub
        押下.Start()
        Dim 行 = 検索(本体)
        Assert.NotEqual("検索時刻23:59:59", 本体.処理状況表示Label.Text)
        ' Substring(4) drops the 検索時刻 prefix. The last hit must belong to the time shown, so no
        ' later time was searched.
        Assert.StartsWith(本体.処理状況表示Label.Text.Substring(4) & " ", 行.Last())
        Assert.Equal("乱数検索", 本体.乱数検索Button.Text)
        Assert.True(本体.乱数検索Button.Enabled)
        本体.Close()
    End Sub

End Class
