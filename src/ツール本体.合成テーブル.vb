' Holds the form's lookup functions, which turn numeric text into the label strings shown for a
' synthesis result. Each function takes a String ByRef, overwrites the caller's variable with the
' label it finds and returns that same text. A value that matches no case is left as the original
' text. ステータステーブル, ステータス値テーブル, スキルテーブル and コマンドテーブル also branch on 合成物選択ComboBox.SelectedIndex, so
' the selection must be set before they are called. ステータス値テーブル differs from the rest: it converts
' a fraction into a signed rank that never comes out as zero.
Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a 0–99 roll to a stat label, using a band layout that depends on the selected item's
    ''' index group. For example, a roll of 55 gives "体力" when the index is 10 (group 0–75), but
    ''' "SP" when the index is 80 (group 76–97). Because there is no As clause, the function returns
    ''' Object.
    ''' </summary>
    Function ステータステーブル(ByRef stlist As String)

        Dim sttable As Byte
        ' CByte rounds numeric text and throws OverflowException for negative values or values
        ' above 255. Values from 100 to 255 fall through every band, so stlist comes back still
        ' holding the number.
        sttable = CByte(stlist)
        'SelectedIndexプロパティで項目を取得する
        Select Case 合成物選択ComboBox.SelectedIndex
            ' Each index group gives each label a different width. Here "HP" spans 30 of the 100
            ' possible rolls and each of the last five labels spans 10.
            Case 0 To 75
                Select Case sttable
                    Case 0 To 29
                        stlist = "HP"
                    Case 30 To 49
                        stlist = "SP"
                    Case 50 To 59
                        stlist = "体力"
                    Case 60 To 69
                        stlist = "力"
                    Case 70 To 79
                        stlist = "器用さ"
                    Case 80 To 89
                        stlist = "素早さ"
                    Case 90 To 99
                        stlist = "精神"
                End Select
            Case 76 To 97
                Select Case sttable
                    Case 0 To 29
                        stlist = "HP"
                    Case 30 To 59
                        stlist = "SP"
                    Case 60 To 79
                        stlist = "体力"
                    Case 80 To 89
                        stlist = "力"
                    Case 90 To 99
                        stlist = "器用さ"
                End Select
            Case 98 To 113
                Select Case sttable
                    Case 0 To 19
                        stlist = "HP"
                    Case 20 To 39
                        stlist = "SP"
                    Case 40 To 59
                        stlist = "体力"
                    Case 60 To 79
                        stlist = "精神"
                    Case 80 To 89
                        stlist = "力"
                    Case 90 To 99
                        stlist = "器用さ"
                End Select
            Case 114 To 122
                Select Case sttable
                    Case 0 To 19
                        stlist = "HP"
                    Case 20 To 39
                        stlist = "SP"
                    Case 40 To 49
                        stlist = "力"
                    Case 50 To 59
                        stlist = "器用さ"
                    Case 60 To 99
                        stlist = "素早さ"
                End Select
            ' This group has five labels, each appearing twice: 0–49 and 50–99 repeat the same
            ' sequence of 10-wide bands. Each label therefore covers 20 rolls, and "HP"/"SP" are
            ' never produced.
            Case 123 To 135
                Select Case sttable
                    Case 0 To 9
                        stlist = "体力"
                    Case 10 To 19
                        stlist = "力"
                    Case 20 To 29
                        stlist = "器用さ"
                    Case 30 To 39
                        stlist = "素早さ"
                    Case 40 To 49
                        stlist = "精神"
                    Case 50 To 59
                        stlist = "体力"
                    Case 60 To 69
                        stlist = "力"
                    Case 70 To 79
                        stlist = "器用さ"
                    Case 80 To 89
                        stlist = "素早さ"
                    Case 90 To 99
                        stlist = "精神"
                End Select
            ' This table is identical to the one for indices 0–75. Indices outside 0–141,
            ' including -1 when nothing is selected, match no group, and the roll text is returned
            ' unchanged.
            Case 136 To 141
                Select Case sttable
                    Case 0 To 29
                        stlist = "HP"
                    Case 30 To 49
                        stlist = "SP"
                    Case 50 To 59
                        stlist = "体力"
                    Case 60 To 69
                        stlist = "力"
                    Case 70 To 79
                        stlist = "器用さ"
                    Case 80 To 89
                        stlist = "素早さ"
                    Case 90 To 99
                        stlist = "精神"
                End Select
        End Select
        ' The returned value and the caller's ByRef variable hold the same text, so either one can
        ' be used by the caller.
        Return stlist

    End Function

    ''' <summary>
    ''' Maps a 0–99 roll to one of five labels in equal bands of 20, with no dependence on the combo
    ''' box. For example, 45 yields "器用さ". Values from 100 to 255 are left as the number, and values
    ''' outside the Byte range throw in CByte.
    ''' </summary>
    Function 確定ステータステーブル(ByRef kakustlist As String)

        Dim kakustatetable As Byte
        kakustatetable = CByte(kakustlist)
        Select Case kakustatetable
            Case 0 To 19
                kakustlist = "体力"
            Case 20 To 39
                kakustlist = "力"
            Case 40 To 59
                kakustlist = "器用さ"
            Case 60 To 79
                kakustlist = "素早さ"
            Case 80 To 99
                kakustlist = "精神"
        End Select
        Return kakustlist
    End Function

    ''' <summary>
    ''' Converts a fraction (normally 0 to 1) into a signed rank. Each index group fixes a divisor N
    ''' and a starting rank. The loop counts how many of the thresholds 1/N … (N−1)/N the value
    ''' reaches, adding one per threshold and stepping over zero. The result is written back as
    ''' text.
    ''' </summary>
    Function ステータス値テーブル(ByRef sttilist As String)

        Dim chitable As Double
        Dim chirank As Integer
        Dim chirankup As Integer
        Dim rankdearu As Integer
        ' CDbl parses the text using the current culture's number format.
        chitable = CDbl(sttilist)
        Select Case 合成物選択ComboBox.SelectedIndex
            ' With N = 4 and a start of −1, the thresholds are 0.25, 0.5 and 0.75. A value of 0.6
            ' passes two of them: −1 becomes 0, which is bumped to 1, and then 2. The possible
            ' results are −1, 1, 2 and 3.
            Case 0, 15, 30, 31, 46, 76, 77, 98, 99, 123, 124
                rankdearu = 4
                chirank = -1
                ' The thresholds rise with chirankup, so the loop simply counts how many of them
                ' the value reaches. A value below 1/N keeps the starting rank, and any value of 1
                ' or more reaches all of them.
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        ' The rank starts below zero, so it passes through zero exactly once as it
                        ' climbs. This check moves it straight on to 1, so positive ranks are one
                        ' higher than the count of thresholds reached would suggest.
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 6 and a start of −2, a value of 0.5 reaches 1/6, 2/6 and 3/6, giving −1,
            ' then 0 bumped to 1, then 2. The range is −2 to 4, with no 0.
            Case 1, 16, 32, 47, 48, 61, 62, 78, 79, 80, 100, 101, 102, 114
                rankdearu = 6
                chirank = -2
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' This group uses the same divisor and starting rank as the one above, so the two
            ' groups produce identical results for the same value.
            Case 2, 3, 17, 33, 49, 63, 81, 82, 83, 103, 104, 105, 106, 115, 116, 125, 126, 127, 136, 137, 138, 139, 140
                rankdearu = 6
                chirank = -2
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 8 and a start of −3, there are seven thresholds, so the range is −3 to 5,
            ' skipping 0.
            Case 4, 18, 19, 34, 35, 36, 50, 51, 52, 64, 65, 66, 84, 85, 86, 107, 108, 117, 118
                rankdearu = 8
                chirank = -3
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 10 and a start of −3, there are nine thresholds, giving a range of −3 to 7.
            ' The low end matches N = 8, but the top is two ranks higher.
            Case 5, 6, 7, 20, 37, 38, 53, 87, 88, 89, 109, 120
                rankdearu = 10
                chirank = -3
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 12 and a start of −4, there are eleven thresholds, giving a range of −4 to
            ' 8. The group that follows uses the same settings.
            Case 8, 21, 22, 39, 40, 54, 67, 68, 90, 91, 92, 110, 111, 141
                rankdearu = 12
                chirank = -4
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            Case 9, 10, 23, 41, 42, 55, 56, 57, 69, 70, 71, 93, 94, 128, 129, 130, 131, 132, 133
                rankdearu = 12
                chirank = -4
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 14 and a start of −5, the range is −5 to 9.
            Case 11, 24, 25, 43, 58, 72, 73, 74, 95, 96, 112, 121
                rankdearu = 14
                chirank = -5
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 16 and a start of −5, there are fifteen thresholds, giving a range of −5 to
            ' 11.
            Case 12, 13, 26, 27, 28, 44, 59, 134
                rankdearu = 16
                chirank = -5
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
            ' With N = 18 and a start of −6, the range is −6 to 12. This is the widest spread in
            ' the table.
            Case 14, 29, 45, 60, 75, 97, 113, 122, 135
                rankdearu = 18
                chirank = -6
                For chirankup = 1 To rankdearu - 1
                    If chitable >= chirankup / rankdearu Then
                        chirank += +1
                        If chirank = 0 Then
                            chirank += +1
                        End If
                    End If
                Next chirankup
        End Select
        ' chirank is an Integer that starts at 0. An index that appears in none of the lists
        ' above, such as 119 or −1, therefore writes "0". The assignment relies on an implicit
        ' Integer-to-String conversion.
        sttilist = chirank
        Return sttilist

    End Function

    ''' <summary>
    ''' Maps a skill number from 1 to 21 to its label. Numbers 1–17 are the same for every item,
    ''' while 18–21 depend on which index range is selected. Text outside 1–21 is returned
    ''' unchanged.
    ''' </summary>
    Function スキルテーブル(ByRef sukirulist As String)

        ' The text is compared against Integer case values, so it is compared as a number.
        ' Non-numeric text would fail the conversion rather than fall through the cases.
        Select Case sukirulist
            Case 1
                sukirulist = "回避"
            Case 2
                sukirulist = "頑丈"
            Case 3
                sukirulist = "根性"
            Case 4
                sukirulist = "逃走"
            Case 5
                sukirulist = "冷静"
            Case 6
                sukirulist = "バカ"
            Case 7
                sukirulist = "護衛"
            Case 8
                sukirulist = "応援"
            Case 9
                sukirulist = "急所狙い"
            Case 10
                sukirulist = "底力"
            Case 11
                sukirulist = "警戒"
            Case 12
                sukirulist = "治療"
            Case 13
                sukirulist = "愛"
            Case 14
                sukirulist = "解析"
            Case 15
                sukirulist = "回収"
            Case 16
                sukirulist = "暗視"
            Case 17
                sukirulist = "食料調達"
            Case 18
                ' For skills 18–21 the index ranges are 15–29, 30–45, 46–60, 61–75 and everything
                ' else. "Everything else" includes 0–14 and anything above 75.
                Select Case 合成物選択ComboBox.SelectedIndex
                    Case 15 To 29
                        sukirulist = "体捌き"
                    Case 30 To 45
                        sukirulist = "射撃"
                    Case 46 To 60
                        sukirulist = "射撃"
                    Case 61 To 75
                        sukirulist = "射撃"
                    Case Else
                        sukirulist = "体捌き"
                End Select
            Case 19
                Select Case 合成物選択ComboBox.SelectedIndex
                    Case 15 To 29
                        sukirulist = "逆手"
                    Case 30 To 45
                        sukirulist = "逆手"
                    Case 46 To 60
                        sukirulist = "狙撃"
                    Case 61 To 75
                        sukirulist = "狙撃"
                    Case Else
                        ' For example, skill 19 gives "狙撃" for index 50 and "連打" for index 5 or
                        ' 100.
                        sukirulist = "連打"
                End Select
            Case 20
                Select Case 合成物選択ComboBox.SelectedIndex
                    Case 15 To 29
                        sukirulist = "反撃"
                    Case 30 To 45
                        sukirulist = "曲撃ち"
                    Case 46 To 60
                        sukirulist = "速射"
                    Case 61 To 75
                        sukirulist = "速射"
                    Case Else
                        ' For example, skill 20 gives "曲撃ち" for index 32 but "先制" for index 0–14
                        ' or above 75.
                        sukirulist = "先制"
                End Select
            Case 21
                Select Case 合成物選択ComboBox.SelectedIndex
                    Case 15 To 29
                        sukirulist = "連携"
                    Case 30 To 45
                        sukirulist = "連携"
                    Case 46 To 60
                        sukirulist = "連携"
                    Case 61 To 75
                        sukirulist = "爆発物"
                    Case Else
                        sukirulist = "連携"
                End Select
        End Select
        ' As with the other tables, the label replaces the caller's variable as well as being
        ' returned.
        Return sukirulist

    End Function

    ''' <summary>
    ''' Maps a command number to its label, using a command list chosen by the selected index. For
    ''' example, command 6 gives "居合い斬り" for index 21 but "すね斬り" for index 22.
    ''' </summary>
    Function コマンドテーブル(ByRef komanndolist As String)

        Dim komando As Integer
        ' CInt rounds numeric text and throws for text that cannot be converted. A number outside
        ' the chosen list's range leaves the text as the number.
        komando = CInt(komanndolist)

        'SelectedIndexプロパティで項目を取得する
        Select Case 合成物選択ComboBox.SelectedIndex

            ' Indices 0–14 share one list of eleven commands.
            Case 0 To 14
                Select Case komando
                    Case 1
                        komanndolist = "強打"
                    Case 2
                        komanndolist = "足払い"
                    Case 3
                        komanndolist = "とびげり"
                    Case 4
                        komanndolist = "回しげり"
                    Case 5
                        komanndolist = "ふい打ち"
                    Case 6
                        komanndolist = "体当り"
                    Case 7
                        komanndolist = "ためる"
                    Case 8
                        komanndolist = "めいそう"
                    Case 9
                        komanndolist = "たんけい"
                    Case 10
                        komanndolist = "崩拳"
                    Case 11
                        komanndolist = "乱舞"
                End Select
            ' Index lists are matched by explicit membership rather than by range. An index that
            ' appears in no list, such as 30, 46, 55, 61 or anything from 76 upward, leaves the
            ' number unchanged.
            Case 16, 17, 19, 20, 24, 25
                Select Case komando
                    Case 1
                        komanndolist = "電光石火"
                    Case 2
                        komanndolist = "すね斬り"
                    Case 3
                        komanndolist = "柄打ち"
                End Select
            Case 18, 22, 26, 27, 28
                Select Case komando
                    Case 1
                        komanndolist = "構える"
                    Case 2
                        komanndolist = "電光石火"
                    Case 3
                        komanndolist = "かぶと割り"
                    Case 4
                        komanndolist = "ふみ込み斬り"
                    Case 5
                        komanndolist = "なぎ払い"
                    Case 6
                        komanndolist = "すね斬り"
                    Case 7
                        komanndolist = "なで斬り"
                    Case 8
                        komanndolist = "柄打ち"
                End Select
            ' Index 15 belongs to this ten-command list, not to the 16–29 lists above. Commands 6
            ' and 7 here push "すね斬り" and the later commands two places further along than in the
            ' eight-command list.
            Case 15, 21, 23, 29
                Select Case komando
                    Case 1
                        komanndolist = "構える"
                    Case 2
                        komanndolist = "電光石火"
                    Case 3
                        komanndolist = "かぶと割り"
                    Case 4
                        komanndolist = "ふみ込み斬り"
                    Case 5
                        komanndolist = "なぎ払い"
                    Case 6
                        komanndolist = "居合い斬り"
                    Case 7
                        komanndolist = "返し刃"
                    Case 8
                        komanndolist = "すね斬り"
                    Case 9
                        komanndolist = "なで斬り"
                    Case 10
                        komanndolist = "柄打ち"
                End Select
            Case 31, 34, 35, 37, 38, 42, 43, 44, 45
                Select Case komando
                    Case 1
                        komanndolist = "連射"
                    Case 2
                        komanndolist = "バースト"
                    Case 3
                        komanndolist = "散弾"
                    Case 4
                        komanndolist = "抜きうち"
                End Select
            Case 32, 36, 40
                Select Case komando
                    Case 1
                        komanndolist = "フルオート"
                    Case 2
                        komanndolist = "スラッグ"
                End Select
            ' This list has a single entry, so any command other than 1 for indices 49, 52 and 57
            ' stays numeric.
            Case 49, 52, 57
                Select Case komando
                    Case 1
                        komanndolist = "スラッグ"
                End Select
            Case 48, 50, 54
                Select Case komando
                    Case 1
                        komanndolist = "フルオート"
                    Case 2
                        komanndolist = "グレネード"
                    Case 3
                        komanndolist = "制圧射げき"
                    Case 4
                        komanndolist = "乱射"
                End Select
            Case 33, 39, 41
                Select Case komando
                    Case 1
                        komanndolist = "抜きうち"
                    Case 2
                        komanndolist = "ねらう"
                End Select
            ' Every index in this group offers only "ねらう" as command 1.
            Case 47, 51, 53, 56, 58, 59, 60, 63, 67, 68, 72, 73, 74, 75
                Select Case komando
                    Case 1
                        komanndolist = "ねらう"
                End Select
        End Select
        Return komanndolist

    End Function

    ''' <summary>
    ''' Maps a number from 1 to 8 to an attribute or effect label, with no dependence on the combo
    ''' box. Other text is returned unchanged.
    ''' </summary>
    Function 属性テーブル(ByRef zokuseilist As String)

        ' As in スキルテーブル, the string is compared against Integer cases, so it must be numeric text.
        Select Case zokuseilist
            Case 1
                zokuseilist = "火属性"
            Case 2
                zokuseilist = "電属性"
            Case 3
                zokuseilist = "光属性"
            Case 4
                zokuseilist = "転倒"
            Case 5
                zokuseilist = "気絶"
            Case 6
                zokuseilist = "恐怖"
            Case 7
                zokuseilist = "負傷"
            Case 8
                zokuseilist = "貫通"
        End Select
        Return zokuseilist

    End Function

End Class
