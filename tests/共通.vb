Imports パワポケ合成用乱数ツール

' The window's controls belong to the thread that made them, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module 共通

    ''' <summary>Opens the window as the program's start does.</summary>
    Function 開く() As ツール本体
        Dim 本体 As New ツール本体()
        本体.Show()
        Return 本体
    End Function

    ''' <summary>Draw n's value for a boot time, worked out from the generator itself.</summary>
    Function 乱数値(時 As Integer, 分 As Integer, 秒 As Integer, 消費 As Integer) As Double
        Dim 状態 As UInt64 = Convert.ToUInt64(時 * 65536 + 分 * 256 + 秒)
        For n = 1 To 消費
            状態 = 状態 * 6726279311198226789UL + 2531011UL
        Next
        Return 状態 / 18446744073709551616.0
    End Function

    ''' <summary>Clicks 乱数検索 and returns the result lines.</summary>
    Function 検索(本体 As ツール本体) As String()
        本体.乱数検索Button.PerformClick()
        Return 本体.検索結果表示TextBox.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Module
