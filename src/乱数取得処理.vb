''' <summary>
''' The generator 乱数列表示処理 steps through: the boot time packed as hour × 65536 + minute × 256 +
''' second is the first state, each draw's value is state / 2^64, and the next state is state ×
''' 6726279311198226789 + 2531011, wrapping mod 2^64 (the project removes integer overflow checks).
''' </summary>
Module 乱数取得処理

    ''' <summary>
    ''' Returns the values of draws 0 to 最終消費 for the given boot time; element n is the value that
    ''' 乱数列表示 prints on its line 消費n.
    ''' </summary>
    Function 乱数列取得(時 As Integer, 分 As Integer, 秒 As Integer, 最終消費 As Integer) As Double()
        Dim 乱数列(最終消費) As Double
        Dim 乱数状態 As UInt64 = Convert.ToUInt64(時 * 65536 + 分 * 256 + 秒)
        For 消費 = 0 To 最終消費
            乱数列(消費) = 乱数状態 / 18446744073709551616.0
            乱数状態 = 乱数状態 * 6726279311198226789UL + 2531011UL
        Next
        Return 乱数列
    End Function

End Module
