Imports 乱数 = パワポケ合成用乱数ツール.乱数取得処理

Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a character number 1 to 19 to its name. The string argument is compared against
    ''' numbers, so "7" matches Case 7. Any other value is returned unchanged, and because the
    ''' argument is ByRef the caller's variable is overwritten with the result too.
    ''' </summary>
    Function キャラテーブル(ByRef charalist As String) 'キャラ数字変換キャラリストテーブル

        Select Case charalist
            Case 1
                charalist = "青野"
            Case 2
                charalist = "越後"
            Case 3
                charalist = "大神"
            Case 4
                charalist = "有田"
            Case 5
                charalist = "平山"
            Case 6
                charalist = "石田"
            Case 7
                charalist = "堤"
            Case 8
                charalist = "村山"
            Case 9
                charalist = "夏菜"
            Case 10
                charalist = "ユイ"
            Case 11
                charalist = "リコ"
            Case 12
                charalist = "白瀬"
            Case 13
                charalist = "委員長"
            Case 14
                charalist = "エリ"
            Case 15
                charalist = "るりか"
            Case 16
                charalist = "光山"
            Case 17
                charalist = "小野"
            Case 18
                charalist = "ドミオ"
            Case 19
                charalist = "椿"
        End Select

        Return charalist
    End Function 'キャラテーブル

    ''' <summary>
    ''' Turns a value in [0, 1) into a mark: below 1/3 gives ×, below 5/6 gives ○, the rest ◎.
    ''' Negative values and values of 1 or more give an empty string.
    ''' </summary>
    Function お気に入りテーブル(ByRef okiniirilist As Double) 'お気に入り数字変換キャラリストテーブル
        Dim hyoukiokiniiri As String = ""
        If okiniirilist >= 0 And okiniirilist < 1 / 3 Then hyoukiokiniiri = "×"
        If okiniirilist >= 1 / 3 And okiniirilist < 5 / 6 Then hyoukiokiniiri = "○"
        If okiniirilist >= 5 / 6 And okiniirilist < 1 Then hyoukiokiniiri = "◎"
        Return hyoukiokiniiri
    End Function 'お気に入りテーブル

    ''' <summary>
    ''' Maps 1 to 3 to a resistance name; other values come back unchanged, and the ByRef argument
    ''' is overwritten too.
    ''' </summary>
    Function 耐性テーブル(ByRef taiseilist As String) '耐性変換テーブル
        Select Case taiseilist
            Case 1
                taiseilist = "火耐性"
            Case 2
                taiseilist = "電耐性"
            Case 3
                taiseilist = "光耐性"
        End Select
        Return taiseilist
    End Function '耐性テーブル

    ''' <summary>
    ''' The search runs on this same thread and pumps events, so a second click arrives while the
    ''' first call is still inside the search and takes the second branch below.
    ''' </summary>
    Private Sub 乱数検索Button_Click(sender As Object, e As EventArgs) Handles 乱数検索Button.Click
        If 乱数検索Button.Text = "乱数検索" Then
            乱数検索Button.Text = "検索中止"
            ' Lets the button repaint with its new caption before the long search starts.
            Application.DoEvents()
            乱数検索処理()
        End If

        ' On a normal return the search has already reset the caption to "乱数検索", so this branch
        ' runs only for a click made during the search. Changing the caption is the stop signal
        ' the draw loop checks on every draw.
        If 乱数検索Button.Text = "検索中止" Then
            乱数検索Button.Text = "乱数検索"
            乱数検索Button.Enabled = False
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Runs one search with every input locked, then unlocks them and restores the button.
    ''' </summary>
    Sub 乱数検索処理()
        ' Falls back to the first entry so later index lookups never see -1.
        If オート命名選択ComboBox.SelectedIndex = -1 Then
            オート命名選択ComboBox.SelectedIndex = 0
        End If

        If 合成物選択ComboBox.SelectedIndex = -1 Then
            合成物選択ComboBox.SelectedIndex = 0
        End If

        乱数列表示RadioButton.Enabled = False
        乱数列表示検索時刻Label.Enabled = False
        乱数列表示時Label.Enabled = False
        乱数列表示分Label.Enabled = False
        乱数列表示秒Label.Enabled = False
        乱数列表示乱数範囲Label.Enabled = False
        乱数列表示からLabel.Enabled = False
        乱数列表示時NumericUpDown.Enabled = False
        乱数列表示分NumericUpDown.Enabled = False
        乱数列表示秒NumericUpDown.Enabled = False
        乱数列表示乱数範囲下限NumericUpDown.Enabled = False
        乱数列表示乱数範囲上限NumericUpDown.Enabled = False
        命名順検索CheckBox.Enabled = False
        名前1Label.Enabled = False
        名前1ComboBox.Enabled = False
        名前2Label.Enabled = False
        名前2ComboBox.Enabled = False
        名前3Label.Enabled = False
        名前3ComboBox.Enabled = False
        オート命名表示Label.Enabled = False
        オート命名選択ComboBox.Enabled = False
        詳細表示RadioButton.Enabled = False
        詳細表示検索時刻Label.Enabled = False
        詳細表示開始時Label.Enabled = False
        詳細表示開始分Label.Enabled = False
        詳細表示開始秒Label.Enabled = False
        詳細表示終了時Label.Enabled = False
        詳細表示終了分Label.Enabled = False
        詳細表示終了秒Label.Enabled = False
        詳細表示乱数消費Label.Enabled = False
        詳細表示オフセットLabel.Enabled = False
        詳細表示開始時NumericUpDown.Enabled = False
        詳細表示開始分NumericUpDown.Enabled = False
        詳細表示開始秒NumericUpDown.Enabled = False
        詳細表示終了時NumericUpDown.Enabled = False
        詳細表示終了分NumericUpDown.Enabled = False
        詳細表示終了秒NumericUpDown.Enabled = False
        詳細表示乱数消費NumericUpDown.Enabled = False
        詳細表示オフセットNumericUpDown.Enabled = False
        ポケ11裏用表示オプションCheckBox.Enabled = False
        合成物Label.Enabled = False
        合成物選択ComboBox.Enabled = False
        合成レベルLabel.Enabled = False
        合成レベルNumericUpDown.Enabled = False
        設定保存Button.Enabled = False
        設定読込Button.Enabled = False
        リセットButton.Enabled = False
        乱数範囲設定Tab.Enabled = False
        ' The loop reads the range and name inputs again on every draw and pumps events, so they
        ' stay locked until it finishes.
        Average範囲設定Tab.Enabled = False

        If 乱数列表示RadioButton.Checked = True Then
            乱数列表示処理()
        End If

        If 詳細表示RadioButton.Checked = True Then
            ' A time packs into one number as hour × 65536 + minute × 256 + second, e.g. 12:34:56
            ' gives 786432 + 8704 + 56 = 795192. Each part fits in a byte, so packed values order
            ' the same way as the times.
            Dim 詳細表示検索開始時刻秒換算 As UInt64 = Convert.ToByte(詳細表示開始時NumericUpDown.Value) * 65536 + Convert.ToByte(詳細表示開始分NumericUpDown.Value) * 256 + Convert.ToByte(詳細表示開始秒NumericUpDown.Value)
            Dim 詳細表示検索終了時刻秒換算 As UInt64 = Convert.ToByte(詳細表示終了時NumericUpDown.Value) * 65536 + Convert.ToByte(詳細表示終了分NumericUpDown.Value) * 256 + Convert.ToByte(詳細表示終了秒NumericUpDown.Value)

            ' Equal start and end times are accepted.
            If 詳細表示検索開始時刻秒換算 > 詳細表示検索終了時刻秒換算 Then
                MessageBox.Show(Me, "詳細表示で乱数検索する時は、検索終了時刻を検索開始時刻以降の時刻になるように設定してください。", "時刻設定範囲エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                詳細表示処理()
            End If

        End If

        乱数列表示RadioButton.Enabled = True
        乱数列表示検索時刻Label.Enabled = True
        乱数列表示時Label.Enabled = True
        乱数列表示分Label.Enabled = True
        乱数列表示秒Label.Enabled = True
        乱数列表示乱数範囲Label.Enabled = True
        乱数列表示からLabel.Enabled = True
        乱数列表示時NumericUpDown.Enabled = True
        乱数列表示分NumericUpDown.Enabled = True
        乱数列表示秒NumericUpDown.Enabled = True
        乱数列表示乱数範囲下限NumericUpDown.Enabled = True
        乱数列表示乱数範囲上限NumericUpDown.Enabled = True
        命名順検索CheckBox.Enabled = True
        名前1Label.Enabled = True
        名前1ComboBox.Enabled = True
        名前2Label.Enabled = True
        名前2ComboBox.Enabled = True
        名前3Label.Enabled = True
        名前3ComboBox.Enabled = True
        オート命名表示Label.Enabled = True
        オート命名選択ComboBox.Enabled = True
        詳細表示RadioButton.Enabled = True
        詳細表示検索時刻Label.Enabled = True
        詳細表示開始時Label.Enabled = True
        詳細表示開始分Label.Enabled = True
        詳細表示開始秒Label.Enabled = True
        詳細表示終了時Label.Enabled = True
        詳細表示終了分Label.Enabled = True
        詳細表示終了秒Label.Enabled = True
        詳細表示乱数消費Label.Enabled = True
        詳細表示オフセットLabel.Enabled = True
        詳細表示開始時NumericUpDown.Enabled = True
        詳細表示開始分NumericUpDown.Enabled = True
        詳細表示開始秒NumericUpDown.Enabled = True
        詳細表示終了時NumericUpDown.Enabled = True
        詳細表示終了分NumericUpDown.Enabled = True
        詳細表示終了秒NumericUpDown.Enabled = True
        詳細表示乱数消費NumericUpDown.Enabled = True
        詳細表示オフセットNumericUpDown.Enabled = True
        ポケ11裏用表示オプションCheckBox.Enabled = True
        合成物Label.Enabled = True
        合成物選択ComboBox.Enabled = True
        合成レベルLabel.Enabled = True
        合成レベルNumericUpDown.Enabled = True
        設定保存Button.Enabled = True
        設定読込Button.Enabled = True
        リセットButton.Enabled = True
        乱数範囲設定Tab.Enabled = True
        Average範囲設定Tab.Enabled = True
        乱数検索Button.Text = "乱数検索"
        乱数検索Button.Enabled = True
    End Sub '乱数検索処理

    ''' <summary>
    ''' Lists draws for one start time: the packed start time is the initial seed, and the state
    ''' advances one step per draw.
    ''' </summary>
    Sub 乱数列表示処理()
        Dim 検索時 As Byte
        Dim 検索分 As Byte
        Dim 検索秒 As Byte
        Dim 乱数消費処理回数 As UInt64
        Dim 乱数状態 As UInt64
        Dim 初期seed As UInt64
        Dim 乱数seed As Double

        Dim 乱数状態16進数 As String
        Dim 乱数状態16桁表示 As String
        Dim 乱数状態16桁揃補正 As Integer
        Dim 検索結果表示文字列 As String

        Dim 乱数乗数 As UInt64
        Dim 乱数加数 As UInt64

        Dim 直前乱数値 As UInt64
        Dim 直前一致値 As UInt64 = 0
        Dim 命名順一致回数表示 As UInt64 = 0
        Dim 検索中止 As Boolean = False

        If 命名順検索CheckBox.Checked = True Then
            Me.Text = "命名順一致" + Convert.ToString(命名順一致回数表示)
        Else
            Me.Text = "乱数列表示処理中です…"
        End If
        検索分 = Convert.ToByte(乱数列表示分NumericUpDown.Value)
        検索秒 = Convert.ToByte(乱数列表示秒NumericUpDown.Value)
        検索時 = Convert.ToByte(乱数列表示時NumericUpDown.Value)
        初期seed = 検索時 * 65536 + 検索分 * 256 + 検索秒
        乱数状態 = 初期seed
        ' Draw 0 never updates 直前乱数値, so draw 1 is compared against this starting 1.
        直前乱数値 = 1

        Dim 乱数範囲上限数値表示書式 As String = ""
        Dim スキップ表示 As String = ""

        Dim 命名順一致表示 As String = ""

        乱数乗数 = 6726279311198226789
        乱数加数 = 2531011
        検索結果表示TextBox.Text = ""

        検索結果表示文字列 = ""
        乱数状態16進数 = Hex(初期seed)
        乱数状態16桁表示 = ""
        ' Hex gives no leading zeros, so the state is padded to 16 digits and shown as two 8-digit
        ' halves.
        If 乱数状態16進数 = "0" Then
            乱数状態16桁表示 = "0000000000000000"
        Else
            乱数状態16桁揃補正 = 16 - Len(乱数状態16進数)
            For i = 1 To 乱数状態16桁揃補正
                乱数状態16桁表示 += "0"
            Next i
            乱数状態16桁表示 += Hex(初期seed)
        End If

        検索結果表示文字列 += "◆起動時刻 " + Convert.ToString(検索時) + ":" + Convert.ToString(検索分) + ":" + Convert.ToString(検索秒) + vbCrLf
        検索結果表示文字列 += "◆初期seed " + Mid(乱数状態16桁表示, 1, 8) + " " + Mid(乱数状態16桁表示, 9, 16) + vbCrLf


        ' Inclusive, so upper + 1 draws are made. Draws below the lower bound are still computed
        ' because each state depends on the one before it; the lower bound only filters output.
        For 乱数消費処理回数 = 0 To Convert.ToUInt64(乱数列表示乱数範囲上限NumericUpDown.Value) Step 1
            Application.DoEvents()
            If 乱数列表示乱数範囲上限NumericUpDown.Value < 10 Then
                処理状況表示Label.Text = "検索時刻" & Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒) & " 乱数消費" & Convert.ToString(乱数消費処理回数) & "回"
            Else
                乱数範囲上限数値表示書式 = Convert.ToString(乱数列表示乱数範囲上限NumericUpDown.Value)
                ' Progress is shown every 10^(digits − 2) draws, e.g. an upper bound of 12345 has
                ' 5 digits and updates every 1000 draws.
                If 乱数消費処理回数 Mod 10 ^ (Len(乱数範囲上限数値表示書式) - 2) = 0 Then
                    処理状況表示Label.Text = "検索時刻" & Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒) & " 乱数消費" & Convert.ToString(乱数消費処理回数) & "回"
                End If
            End If
            乱数seed = 乱数状態 / 18446744073709551616.0
            If 乱数消費処理回数 >= 1 Then
                ' A value equal to the previous draw is marked " ↓スキップ".
                If 直前乱数値 <> Int(乱数seed * 100) + 1 Then
                    直前乱数値 = Int(乱数seed * 100) + 1
                    スキップ表示 = ""
                Else
                    スキップ表示 = " ↓スキップ"
                End If
            End If

            If 命名順検索CheckBox.Checked = True Then
                命名順一致表示 = ""
                ' Three-step match: 0 waits for name 1, 1 for name 2, 2 for name 3. A mismatch
                ' goes back to 0 without testing the same draw as a fresh name 1. A name's number
                ' is its SelectedIndex + 1, so an unselected box (-1) never matches.
                If 直前一致値 = 0 Then
                    If ((名前1ComboBox.SelectedIndex + 1) = (Int(乱数seed * 100) + 1)) Then
                        直前一致値 = 1
                    Else
                        直前一致値 = 0
                    End If
                ElseIf 直前一致値 = 1 Then
                    If ((名前2ComboBox.SelectedIndex + 1) = (Int(乱数seed * 100) + 1)) Then
                        直前一致値 = 2
                    Else
                        直前一致値 = 0
                    End If
                ElseIf 直前一致値 = 2 Then
                    If ((名前3ComboBox.SelectedIndex + 1) = (Int(乱数seed * 100) + 1)) Then
                        命名順一致表示 = " ★命名順一致"
                        命名順一致回数表示 = 命名順一致回数表示 + 1
                        Me.Text = "命名順一致" + Convert.ToString(命名順一致回数表示)
                        処理状況表示Label.Text = "検索時刻" & Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒) & " 乱数消費" & Convert.ToString(乱数消費処理回数) & "回"
                        ' Lets the title and status show the new hit count while the run
                        ' continues.
                        Application.DoEvents()
                        直前一致値 = 0
                    Else
                        直前一致値 = 0
                    End If
                Else
                End If

            Else
            End If


            乱数状態16進数 = Hex(乱数状態)
            乱数状態16桁表示 = ""
            If 乱数状態16進数 = "0" Then
                乱数状態16桁表示 = "0000000000000000"
            Else
                乱数状態16桁揃補正 = 16 - Len(乱数状態16進数)
                For i = 1 To 乱数状態16桁揃補正
                    乱数状態16桁表示 += "0"
                Next i
                乱数状態16桁表示 += Hex(乱数状態)
            End If

            If 乱数消費処理回数 >= 乱数列表示乱数範囲下限NumericUpDown.Value Then
                検索結果表示文字列 &= "消費" + Convert.ToString(乱数消費処理回数) + " " + Mid(乱数状態16桁表示, 1, 8) + " " + Mid(乱数状態16桁表示, 9, 16) + " " + Format(乱数seed, "0.000000000000000") + " " & オート命名(Int(乱数seed * 100) + 1) & スキップ表示 & 命名順一致表示 & vbCrLf
            End If
            乱数状態 = (乱数状態 * 乱数乗数 + 乱数加数) Mod 18446744073709551616D
            ' Stops 100 characters short of the box's MaxLength; setting the caption reuses the
            ' stop path below.
            If Len(検索結果表示文字列) >= (検索結果表示TextBox.MaxLength - 100) Then
                MessageBox.Show(Me, "検索結果に表示できる文字数を超えてしまうため、検索を終了します。", "結果表示文字数限界", MessageBoxButtons.OK, MessageBoxIcon.Information)
                乱数検索Button.Text = "乱数検索"
            End If
            If 乱数検索Button.Text = "乱数検索" Then
                検索中止 = True
                Exit For
            Else
                Application.DoEvents()
            End If

        Next
        ' A loop that runs to the end leaves the counter one past the upper bound, so it is
        ' stepped back to the last draw made. After Exit For it already holds that draw.
        If Not 検索中止 Then
            乱数消費処理回数 -= 1
        End If

        Application.DoEvents()
        処理状況表示Label.Text = "検索時刻" & Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒) & " 乱数消費" & Convert.ToString(乱数消費処理回数) & "回"
        検索結果表示TextBox.Text = 検索結果表示文字列
        If 命名順検索CheckBox.Checked = False Then
            Me.Text = "乱数列表示処理終了"
        End If
    End Sub '乱数列表示処理

    ''' <summary>
    ''' Searches each boot time from the start time to the end time, second by second, for the
    ''' positions from the offset to the consumption whose draws pass every 消費 and Ave row, and
    ''' lists each hit with the synthesis read from its draws.
    ''' </summary>
    Sub 詳細表示処理()
        Dim 検索時 As Integer = Convert.ToInt32(詳細表示開始時NumericUpDown.Value)
        Dim 検索分 As Integer = Convert.ToInt32(詳細表示開始分NumericUpDown.Value)
        Dim 検索秒 As Integer = Convert.ToInt32(詳細表示開始秒NumericUpDown.Value)
        Dim 検索終了時刻秒換算 As Integer = Convert.ToInt32(詳細表示終了時NumericUpDown.Value) * 65536 + Convert.ToInt32(詳細表示終了分NumericUpDown.Value) * 256 + Convert.ToInt32(詳細表示終了秒NumericUpDown.Value)
        Dim 乱数消費 As Integer = Convert.ToInt32(詳細表示乱数消費NumericUpDown.Value)
        Dim オフセット As Integer = Convert.ToInt32(詳細表示オフセットNumericUpDown.Value)
        Dim 合成レベル As Integer = Convert.ToInt32(合成レベルNumericUpDown.Value)
        Dim 乱数列() As Double
        Dim 検索結果表示文字列 As String = ""

        ' Rows 1 to 50 are 消費1 to 消費50 and rows 51 to 62 are Ave1 to Ave12. A row covers the
        ' draws from 条件開始 to 条件終了 counted from the position (0 is the position's own draw),
        ' and its value is their mean. Unchecked rows set no condition and are left out.
        Dim 条件数 As Integer = 0
        Dim 条件状態(62) As CheckState
        Dim 条件開始(62) As Integer
        Dim 条件終了(62) As Integer
        Dim 条件下限(62) As Double
        Dim 条件上限(62) As Double
        Dim 行 As Integer
        For 行 = 1 To 62
            Dim 行名 As String = If(行 <= 50, "消費" & 行, "Ave" & (行 - 50))
            Dim 行CheckBox As CheckBox = Controls.Find(行名 & "CheckBox", True)(0)
            If 行CheckBox.CheckState <> CheckState.Unchecked Then
                条件状態(条件数) = 行CheckBox.CheckState
                If 行 <= 50 Then
                    条件開始(条件数) = 行 - 1
                    条件終了(条件数) = 行 - 1
                Else
                    条件開始(条件数) = CType(Controls.Find(行名 & "消費1NumericUpDown", True)(0), NumericUpDown).Value - 1
                    条件終了(条件数) = CType(Controls.Find(行名 & "消費2NumericUpDown", True)(0), NumericUpDown).Value - 1
                End If
                条件下限(条件数) = CType(Controls.Find(行名 & "下限NumericUpDown", True)(0), NumericUpDown).Value
                条件上限(条件数) = CType(Controls.Find(行名 & "上限NumericUpDown", True)(0), NumericUpDown).Value
                条件数 += 1
            End If
        Next 行

        Me.Text = "詳細表示処理中です…"
        検索結果表示TextBox.Text = ""

        Do
            Application.DoEvents()
            If 乱数検索Button.Text = "乱数検索" Then
                Exit Do
            End If
            処理状況表示Label.Text = "検索時刻" & Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒)
            ' Draw n is the value 乱数列表示 prints on its line 消費n, and a position reads up to 49
            ' draws past itself.
            乱数列 = 乱数.乱数列取得(検索時, 検索分, 検索秒, 乱数消費 + 49)

            For 位置 = オフセット To 乱数消費
                ' Checked passes inside 下限 <= value < 上限, Indeterminate passes outside it.
                Dim 一致 As Boolean = True
                For 条件 = 0 To 条件数 - 1
                    Dim 合計 As Double = 0
                    For 消費 = 条件開始(条件) To 条件終了(条件)
                        合計 += 乱数列(位置 + 消費)
                    Next
                    Dim 値 As Double = 合計 / (条件終了(条件) - 条件開始(条件) + 1)
                    If (値 >= 条件下限(条件) And 値 < 条件上限(条件)) <> (条件状態(条件) = CheckState.Checked) Then
                        一致 = False
                        Exit For
                    End If
                Next

                If 一致 Then
                    ' One draw per field from the position on: the fixed stat and its value,
                    ' 合成レベル stat and value pairs, then skill, command, attribute and
                    ' resistance, and with the 11裏 option the character and its mark.
                    Dim 読込位置 As Integer = 位置
                    Dim 合成結果 As String = ""
                    For 段階 = 0 To 合成レベル
                        Dim ステータス As String
                        If 段階 = 0 Then
                            ステータス = 確定ステータステーブル(Convert.ToString(Int(乱数列(読込位置) * 100)))
                        Else
                            ステータス = ステータステーブル(Convert.ToString(Int(乱数列(読込位置) * 100)))
                        End If
                        Dim ステータス値 As String = ステータス値テーブル(乱数列(読込位置 + 1).ToString("R"))
                        If Convert.ToInt32(ステータス値) > 0 Then
                            ステータス値 = "+" & ステータス値
                        End If
                        合成結果 &= " " & ステータス & ステータス値
                        読込位置 += 2
                    Next
                    合成結果 &= " " & スキルテーブル(Convert.ToString(Int(乱数列(読込位置) * 21) + 1))
                    合成結果 &= " " & コマンドテーブル(Convert.ToString(Int(乱数列(読込位置 + 1) * 11) + 1))
                    合成結果 &= " " & 属性テーブル(Convert.ToString(Int(乱数列(読込位置 + 2) * 8) + 1))
                    合成結果 &= " " & 耐性テーブル(Convert.ToString(Int(乱数列(読込位置 + 3) * 3) + 1))
                    If ポケ11裏用表示オプションCheckBox.Checked = True Then
                        合成結果 &= " " & キャラテーブル(Convert.ToString(Int(乱数列(読込位置 + 4) * 19) + 1)) & お気に入りテーブル(乱数列(読込位置 + 5))
                    End If
                    検索結果表示文字列 &= Convert.ToString(検索時) & ":" & Convert.ToString(検索分) & ":" & Convert.ToString(検索秒) & " 消費" & Convert.ToString(位置) & 合成結果 & vbCrLf
                End If
            Next

            If Len(検索結果表示文字列) >= (検索結果表示TextBox.MaxLength - 100) Then
                MessageBox.Show(Me, "検索結果に表示できる文字数を超えてしまうため、検索を終了します。", "結果表示文字数限界", MessageBoxButtons.OK, MessageBoxIcon.Information)
                乱数検索Button.Text = "乱数検索"
            End If
            If 検索時 * 65536 + 検索分 * 256 + 検索秒 >= 検索終了時刻秒換算 Then
                Exit Do
            End If
            ' Seconds and minutes roll over at 60.
            検索秒 += 1
            If 検索秒 = 60 Then
                検索秒 = 0
                検索分 += 1
                If 検索分 = 60 Then
                    検索分 = 0
                    検索時 += 1
                End If
            End If
        Loop

        検索結果表示TextBox.Text = 検索結果表示文字列
        Me.Text = "詳細表示処理終了"
    End Sub '詳細表示処理

    Private Sub ツール本体_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the assembly version in the title.
        Me.Text = "パワポケ合成用乱数ツール - Ver." + My.Application.Info.Version.ToString
    End Sub

    Private Sub リセットButton_Click(sender As Object, e As EventArgs) Handles リセットButton.Click
        リセット処理()
    End Sub
End Class
