Partial Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a roll from 1 to 100 into a name from the list picked in オート命名選択ComboBox, and returns
    ''' that name. Because the parameter is ByRef, the caller's variable is overwritten with the
    ''' name as well. A caller that still needs the number must copy it before the call. With no As
    ''' clause the function returns Object, which always holds the same String as namelist. That,
    ''' and the String-to-number matching below, compile only with Option Strict Off.
    ''' </summary>
    Public Function オート命名(ByRef namelist As String)
        ' Index 0 picks Japanese surnames, 1 foreign names and 2 German-style names. With nothing
        ' selected (SelectedIndex -1), or with any index above 2, none of the three blocks runs
        ' and the input is returned untouched.
        If オート命名選択ComboBox.SelectedIndex = 0 Then
            ' namelist is a String tested against Integer cases, so it is converted to a number
            ' before matching: "7", "07" and "7.0" all hit Case 7. Text that cannot be read as a
            ' number raises InvalidCastException here rather than falling through. A number
            ' outside 1 to 100, or one with a fraction such as "2.5", matches no case and comes
            ' back unchanged.
            Select Case namelist
                ' Each Case compares the roll with one fixed number, working from top to bottom,
                ' and the first equal value ends the Select. The values run from 1 to 100 with no
                ' gaps or repeats, so the order of the cases never changes which name comes out.
                ' The order only sets the cost: a roll of "1" is settled after one comparison, and
                ' "100" after a hundred.
                Case 1
                    ' Overwriting namelist inside a Case does not disturb the match. The test
                    ' value was read once at the Select Case line, and after this assignment
                    ' control jumps to End Select. No later Case ever compares the new surname
                    ' against a number.
                    namelist = "佐藤"
                Case 2
                    namelist = "鈴木"
                Case 3
                    namelist = "高橋"
                Case 4
                    namelist = "田中"
                Case 5
                    namelist = "渡辺"
                Case 6
                    namelist = "伊藤"
                Case 7
                    namelist = "山本"
                Case 8
                    namelist = "中村"
                Case 9
                    namelist = "小林"
                Case 10
                    namelist = "加藤"
                Case 11
                    namelist = "松尾"
                Case 12
                    namelist = "菊池"
                Case 13
                    namelist = "野村"
                Case 14
                    namelist = "新井"
                Case 15
                    namelist = "渡部"
                Case 16
                    namelist = "佐野"
                Case 17
                    namelist = "杉本"
                Case 18
                    namelist = "大西"
                Case 19
                    namelist = "桜井"
                Case 20
                    namelist = "古川"
                Case 21
                    namelist = "吉田"
                Case 22
                    namelist = "山田"
                Case 23
                    namelist = "佐々木"
                Case 24
                    ' 斉藤 is returned for roll 24 and again for roll 64, so this block yields 99
                    ' different surnames. If every roll from 1 to 100 is equally likely, 斉藤 comes
                    ' out 2 times in 100 and every other surname 1 time in 100.
                    namelist = "斉藤"
                Case 25
                    namelist = "山口"
                Case 26
                    namelist = "松本"
                Case 27
                    namelist = "井上"
                Case 28
                    namelist = "木村"
                Case 29
                    ' 林 is one of three single-character names here, with 森 at 35 and 原 at 71. 佐々木
                    ' at 23 and 長谷川 at 43 are the only three-character ones, and every other
                    ' surname in this block has two characters. The longest result of this block
                    ' is therefore three characters.
                    namelist = "林"
                Case 30
                    namelist = "清水"
                Case 31
                    namelist = "山崎"
                Case 32
                    namelist = "池田"
                Case 33
                    namelist = "阿部"
                Case 34
                    namelist = "橋本"
                Case 35
                    namelist = "森"
                Case 36
                    namelist = "石川"
                Case 37
                    namelist = "中嶋"
                Case 38
                    namelist = "前田"
                Case 39
                    namelist = "小川"
                Case 40
                    namelist = "藤田"
                Case 41
                    namelist = "岡田"
                Case 42
                    namelist = "後藤"
                Case 43
                    namelist = "長谷川"
                Case 44
                    namelist = "石井"
                Case 45
                    namelist = "村上"
                Case 46
                    namelist = "近藤"
                Case 47
                    namelist = "坂本"
                Case 48
                    namelist = "遠藤"
                Case 49
                    namelist = "青木"
                Case 50
                    namelist = "藤井"
                Case 51
                    namelist = "西村"
                Case 52
                    namelist = "福田"
                Case 53
                    namelist = "三浦"
                Case 54
                    namelist = "藤原"
                Case 55
                    namelist = "岡本"
                Case 56
                    namelist = "松田"
                Case 57
                    namelist = "中川"
                Case 58
                    namelist = "中野"
                Case 59
                    namelist = "原田"
                Case 60
                    namelist = "小野"
                Case 61
                    namelist = "田村"
                Case 62
                    namelist = "竹内"
                Case 63
                    namelist = "金子"
                Case 64
                    ' This repeats roll 24's name, so the mapping cannot be reversed for 斉藤: a
                    ' stored 斉藤 does not tell whether 24 or 64 was rolled. Every other surname in
                    ' this block points back to exactly one roll.
                    namelist = "斉藤"
                Case 65
                    namelist = "和田"
                Case 66
                    namelist = "中山"
                Case 67
                    namelist = "石田"
                Case 68
                    namelist = "上田"
                Case 69
                    namelist = "森田"
                Case 70
                    namelist = "柴田"
                Case 71
                    namelist = "原"
                Case 72
                    namelist = "酒井"
                Case 73
                    namelist = "工藤"
                Case 74
                    namelist = "宮崎"
                Case 75
                    namelist = "横山"
                Case 76
                    namelist = "宮本"
                Case 77
                    namelist = "内田"
                Case 78
                    namelist = "高木"
                Case 79
                    namelist = "谷口"
                Case 80
                    namelist = "高田"
                Case 81
                    namelist = "丸山"
                Case 82
                    namelist = "今井"
                Case 83
                    namelist = "河野"
                Case 84
                    namelist = "小島"
                Case 85
                    namelist = "藤本"
                Case 86
                    namelist = "村田"
                Case 87
                    namelist = "武田"
                Case 88
                    namelist = "上野"
                Case 89
                    namelist = "杉山"
                Case 90
                    namelist = "増田"
                Case 91
                    namelist = "小山"
                Case 92
                    namelist = "大塚"
                Case 93
                    namelist = "平野"
                Case 94
                    namelist = "菅原"
                Case 95
                    namelist = "久保"
                Case 96
                    namelist = "千葉"
                Case 97
                    namelist = "松井"
                Case 98
                    namelist = "岩崎"
                Case 99
                    namelist = "木下"
                Case 100
                    ' With index 0, control next reaches the If tests for 1 and 2. Both read
                    ' SelectedIndex again, find 0 and skip, so the surname set here is what Return
                    ' passes back. Example: "100" becomes 野口, the last name in this block.
                    namelist = "野口"
            End Select
        End If
        ' These are separate If blocks, not ElseIf, and only one runs because SelectedIndex can
        ' equal only one of 0, 1 and 2. Once a block has replaced namelist with a name, any later
        ' Select Case over it would try to turn that name into a number and throw. Two blocks must
        ' therefore never match the same index.
        If オート命名選択ComboBox.SelectedIndex = 1 Then
            ' This block serves SelectedIndex 1. Like the surname block, it covers 1 to 100 once
            ' each and in order, and no name in it appears twice, so each name here traces back to
            ' exactly one roll.
            Select Case namelist
                Case 1
                    namelist = "アニオス"
                Case 2
                    namelist = "アベル"
                Case 3
                    namelist = "アレック"
                Case 4
                    namelist = "アレン"
                Case 5
                    namelist = "アンデル"
                Case 6
                    namelist = "アンドレ"
                Case 7
                    namelist = "アンバー"
                Case 8
                    namelist = "イジネフ"
                Case 9
                    namelist = "イトカワ"
                Case 10
                    namelist = "イリアス"
                Case 11
                    namelist = "ウタン"
                Case 12
                    namelist = "オスカー"
                Case 13
                    namelist = "オニール"
                Case 14
                    namelist = "オミット"
                Case 15
                    namelist = "オリオン"
                Case 16
                    namelist = "オルスト"
                Case 17
                    namelist = "オルセイ"
                Case 18
                    namelist = "カイザー"
                Case 19
                    namelist = "カイン"
                Case 20
                    namelist = "ガルシア"
                Case 21
                    namelist = "キース"
                Case 22
                    namelist = "キール"
                Case 23
                    namelist = "キャル"
                Case 24
                    namelist = "クーゲル"
                Case 25
                    namelist = "クライヴ"
                Case 26
                    namelist = "クレメン"
                Case 27
                    ' ゲーリー is roll 27 here but roll 29 in the index 2 block. It is one of several
                    ' names that both lists share at different rolls.
                    namelist = "ゲーリー"
                Case 28
                    namelist = "ケイン"
                Case 29
                    namelist = "ケビン"
                Case 30
                    namelist = "ケリー"
                Case 31
                    namelist = "コージ"
                Case 32
                    ' サム is one of five two-character names in this block, with ゼロ, ヒロ, レツ and レン.
                    ' Every other name here has three or four characters.
                    namelist = "サム"
                Case 33
                    namelist = "サントス"
                Case 34
                    namelist = "ジェフ"
                Case 35
                    namelist = "シルカ"
                Case 36
                    namelist = "ジャガー"
                Case 37
                    namelist = "ジャック"
                Case 38
                    namelist = "ジュドー"
                Case 39
                    namelist = "ジョン"
                Case 40
                    namelist = "ジョージ"
                Case 41
                    namelist = "スコット"
                Case 42
                    namelist = "スミス"
                Case 43
                    namelist = "ゼロ"
                Case 44
                    namelist = "ソンメイ"
                Case 45
                    namelist = "タオシー"
                Case 46
                    namelist = "チェコフ"
                Case 47
                    namelist = "チェン"
                Case 48
                    namelist = "チャック"
                Case 49
                    namelist = "チャピー"
                Case 50
                    namelist = "ツァオ"
                Case 51
                    namelist = "デビット"
                Case 52
                    namelist = "テリー"
                Case 53
                    namelist = "ドリスコ"
                Case 54
                    namelist = "ドルフ"
                Case 55
                    namelist = "トマス"
                Case 56
                    namelist = "ナカトミ"
                Case 57
                    ' ニコラス is 57 here but 55 under index 2. Between rolls 44 and 81, names that
                    ' both lists share sit one or two rolls later here than in the index 2 block.
                    namelist = "ニコラス"
                Case 58
                    namelist = "ニック"
                Case 59
                    namelist = "ネルソン"
                Case 60
                    namelist = "パオロ"
                Case 61
                    namelist = "ハット"
                Case 62
                    namelist = "ハリー"
                Case 63
                    namelist = "ハリス"
                Case 64
                    namelist = "ハンス"
                Case 65
                    namelist = "ビッグ"
                Case 66
                    namelist = "ヒロ"
                Case 67
                    namelist = "ブーン"
                Case 68
                    namelist = "フィガロ"
                Case 69
                    namelist = "ブッチ"
                Case 70
                    namelist = "ブライス"
                Case 71
                    namelist = "ブラウン"
                Case 72
                    namelist = "フランツ"
                Case 73
                    namelist = "ブルース"
                Case 74
                    namelist = "ヘンリー"
                Case 75
                    namelist = "ポープ"
                Case 76
                    namelist = "ホアバウ"
                Case 77
                    namelist = "ポラン"
                Case 78
                    namelist = "マーカス"
                Case 79
                    namelist = "マイク"
                Case 80
                    namelist = "ミゲル"
                Case 81
                    namelist = "ミステル"
                Case 82
                    namelist = "ミッキー"
                Case 83
                    namelist = "ムジカ"
                Case 84
                    namelist = "モック"
                Case 85
                    namelist = "ライト"
                Case 86
                    namelist = "ライム"
                Case 87
                    ' Rolls 87 and 88 (ラックス, ラルフ) are the last rolls that give the same name here
                    ' and under index 2. From 89 to 100 the two lists differ at every roll.
                    namelist = "ラックス"
                Case 88
                    namelist = "ラルフ"
                Case 89
                    namelist = "リュウ"
                Case 90
                    namelist = "レイロン"
                Case 91
                    namelist = "レオン"
                Case 92
                    namelist = "レツ"
                Case 93
                    namelist = "レン"
                Case 94
                    namelist = "ロッキー"
                Case 95
                    namelist = "ロック"
                Case 96
                    namelist = "ロドネイ"
                Case 97
                    namelist = "ロバート"
                Case 98
                    namelist = "ワイズ"
                Case 99
                    namelist = "ヴォイド"
                Case 100
                    ' Roll 100 gives ヴィルフ. The next If reads SelectedIndex once more, finds 1
                    ' rather than 2 and skips, so this name reaches Return unchanged.
                    namelist = "ヴィルフ"
            End Select
        End If
        ' The same roll gives a different name in each list: 12 is 菊池 in list 0, オスカー in list 1
        ' and オリバー here. A saved roll reproduces its name only under the same selection.
        If オート命名選択ComboBox.SelectedIndex = 2 Then
            ' Rolls 3, 6, 8, 10, 13, 14, 16 to 22, 24, 25, 38, 87 and 88 give the same name here
            ' as under index 1. Every other roll gives a different name, even where that name
            ' exists in both lists at another roll.
            Select Case namelist
                Case 1
                    namelist = "アイオス"
                Case 2
                    namelist = "アーベル"
                Case 3
                    namelist = "アレック"
                Case 4
                    namelist = "アドルフ"
                Case 5
                    namelist = "アロイス"
                Case 6
                    namelist = "アンドレ"
                Case 7
                    namelist = "アクセル"
                Case 8
                    namelist = "イジネフ"
                Case 9
                    namelist = "イザーク"
                Case 10
                    namelist = "イリアス"
                Case 11
                    namelist = "ウルリヒ"
                Case 12
                    namelist = "オリバー"
                Case 13
                    namelist = "オニール"
                Case 14
                    namelist = "オミット"
                Case 15
                    namelist = "オットー"
                Case 16
                    namelist = "オルスト"
                Case 17
                    namelist = "オルセイ"
                Case 18
                    namelist = "カイザー"
                Case 19
                    namelist = "カイン"
                Case 20
                    namelist = "ガルシア"
                Case 21
                    namelist = "キース"
                Case 22
                    namelist = "キール"
                Case 23
                    namelist = "ギド"
                Case 24
                    namelist = "クーゲル"
                Case 25
                    namelist = "クライヴ"
                Case 26
                    namelist = "グスタフ"
                Case 27
                    namelist = "クラウス"
                Case 28
                    namelist = "クルト"
                Case 29
                    ' ゲーリー is 29 here against 27 under index 1, two rolls later. Between rolls 44
                    ' and 80, shared names sit earlier here instead, such as チェコフ at 44 against
                    ' 46. No single offset converts a roll from one list to the other.
                    namelist = "ゲーリー"
                Case 30
                    namelist = "ケンプフ"
                Case 31
                    namelist = "ゴッツ"
                Case 32
                    namelist = "ザール"
                Case 33
                    namelist = "ザントオ"
                Case 34
                    namelist = "シドウス"
                Case 35
                    ' Several names here differ from a list 1 name only by a long-vowel mark: シールカ
                    ' against シルカ, both at 35; アーベル against アベル, both at 2; and ムジーカ at 82 against
                    ' ムジカ at 83. These are different strings, so they do not count among the names
                    ' both lists share.
                    namelist = "シールカ"
                Case 36
                    namelist = "ジラルド"
                Case 37
                    namelist = "ジベルト"
                Case 38
                    namelist = "ジュドー"
                Case 39
                    namelist = "ジムソン"
                Case 40
                    namelist = "ステハン"
                Case 41
                    namelist = "スヴェン"
                Case 42
                    namelist = "ゼップ"
                Case 43
                    namelist = "セリム"
                Case 44
                    namelist = "チェコフ"
                Case 45
                    namelist = "ディエン"
                Case 46
                    namelist = "チャック"
                Case 47
                    namelist = "チャルズ"
                Case 48
                    namelist = "ディート"
                Case 49
                    namelist = "デビット"
                Case 50
                    namelist = "テリー"
                Case 51
                    namelist = "テオ"
                Case 52
                    namelist = "ドリスコ"
                Case 53
                    namelist = "ドルフ"
                Case 54
                    namelist = "トマス"
                Case 55
                    ' ニコラス is 55 here and 57 under index 1, and ミステル is 80 here and 81 there. A
                    ' stored name alone therefore does not say which list produced it. A stored
                    ' roll does not fix the name either unless the selection is known.
                    namelist = "ニコラス"
                Case 56
                    namelist = "ニコ"
                Case 57
                    namelist = "ハーゲン"
                Case 58
                    namelist = "ハインツ"
                Case 59
                    namelist = "ハラルド"
                Case 60
                    namelist = "ハルトム"
                Case 61
                    namelist = "ハリー"
                Case 62
                    namelist = "ハリス"
                Case 63
                    namelist = "ハイナー"
                Case 64
                    namelist = "ヒーゼル"
                Case 65
                    namelist = "ヒンツ"
                Case 66
                    namelist = "フーゴ"
                Case 67
                    namelist = "フィガロ"
                Case 68
                    namelist = "ブッチ"
                Case 69
                    namelist = "ブライス"
                Case 70
                    namelist = "ブラウン"
                Case 71
                    namelist = "フランツ"
                Case 72
                    namelist = "ブルース"
                Case 73
                    namelist = "ヘンリー"
                Case 74
                    namelist = "ホルガー"
                Case 75
                    namelist = "ホルスト"
                Case 76
                    namelist = "ポラン"
                Case 77
                    namelist = "マーカス"
                Case 78
                    namelist = "マイク"
                Case 79
                    namelist = "ミゲル"
                Case 80
                    namelist = "ミステル"
                Case 81
                    namelist = "ミーシャ"
                Case 82
                    namelist = "ムジーカ"
                Case 83
                    namelist = "モリッツ"
                Case 84
                    namelist = "ヨーゼフ"
                Case 85
                    namelist = "ライナー"
                Case 86
                    namelist = "ラニエル"
                Case 87
                    namelist = "ラックス"
                Case 88
                    namelist = "ラルフ"
                Case 89
                    namelist = "ルーカス"
                Case 90
                    namelist = "ルドルフ"
                Case 91
                    namelist = "ルディ"
                Case 92
                    namelist = "リオン"
                Case 93
                    namelist = "リハルト"
                Case 94
                    namelist = "ロラント"
                Case 95
                    namelist = "ロナルド"
                Case 96
                    namelist = "ロベルト"
                Case 97
                    namelist = "ロニー"
                Case 98
                    namelist = "ヴェルツ"
                Case 99
                    namelist = "ヴォルフ"
                Case 100
                    ' Roll 100 gives ヴィリー. This is the last Select that can replace namelist
                    ' before Return. A fourth entry in オート命名選択ComboBox produces a name only if a
                    ' block testing its own index is added, one that no existing block already
                    ' tests.
                    namelist = "ヴィリー"
            End Select
        End If
        ' The caller can use either the return value or its own updated variable. For unmatched
        ' input, both still hold the original text.
        Return namelist
    End Function
End Class
