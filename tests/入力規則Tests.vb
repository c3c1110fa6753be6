Imports パワポケ合成用乱数ツール

Public Class 入力規則Tests

    <Fact>
    Sub 対になった入力は互いを押し退けて離れたままになる()
        Dim 本体 = 開く()

        ' 乱数消費 stays at least 15 above オフセット, from either side.
        本体.詳細表示乱数消費NumericUpDown.Value = 250
        本体.詳細表示オフセットNumericUpDown.Value = 240
        Assert.Equal(255D, 本体.詳細表示乱数消費NumericUpDown.Value)
        本体.詳細表示乱数消費NumericUpDown.Value = 180
        Assert.Equal(165D, 本体.詳細表示オフセットNumericUpDown.Value)

        ' A 消費 row's 上限 stays 0.0001 above its 下限; rows 19 to 50 compare in Double.
        本体.消費3上限NumericUpDown.Value = 0.6D
        本体.消費3下限NumericUpDown.Value = 0.7D
        Assert.Equal(0.7001D, 本体.消費3上限NumericUpDown.Value)
        本体.消費3上限NumericUpDown.Value = 0.3D
        Assert.Equal(0.2999D, 本体.消費3下限NumericUpDown.Value)
        本体.消費50上限NumericUpDown.Value = 0.6D
        本体.消費50下限NumericUpDown.Value = 0.7D
        Assert.Equal(0.7001D, 本体.消費50上限NumericUpDown.Value)

        ' An Ave row's 消費2 stays at least one above its 消費1.
        本体.Ave1消費2NumericUpDown.Value = 3
        本体.Ave1消費1NumericUpDown.Value = 4
        Assert.Equal(5D, 本体.Ave1消費2NumericUpDown.Value)
        本体.Ave1消費2NumericUpDown.Value = 2
        Assert.Equal(1D, 本体.Ave1消費1NumericUpDown.Value)

        ' The 乱数範囲 bounds may meet but never cross.
        本体.乱数列表示乱数範囲上限NumericUpDown.Value = 250
        本体.乱数列表示乱数範囲下限NumericUpDown.Value = 300
        Assert.Equal(300D, 本体.乱数列表示乱数範囲上限NumericUpDown.Value)
        本体.乱数列表示乱数範囲上限NumericUpDown.Value = 100
        Assert.Equal(100D, 本体.乱数列表示乱数範囲下限NumericUpDown.Value)
        本体.Close()
    End Sub

End Class
