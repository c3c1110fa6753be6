' Reads a comma-separated settings file of 64 rows into the window's input controls, or reports
' that it could not. ファイル読込処理 first parses every row with TextFieldParser into string variables
' and arrays. For each row it checks the field count and the length of every field, and any
' failure sets a single corruption flag. Rows 1 and 2 hold single settings, rows 3 to 52 fill
' fifty three-field groups, and rows 53 to 64 fill twelve five-field groups. It then records the
' current value of every NumericUpDown, ComboBox, CheckBox and RadioButton on the form, and
' assigns the strings to the controls only if no row failed; a conversion or range error puts the
' recorded values back. A corrupt file ends with one error message box, and a file that does not
' exist ends with another.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class ツール本体
    Inherits Form

    ''' <summary>
    ''' Nothing is returned and txtFile is only read here. The result is either the changed control
    ''' values or an error message box. The method runs on the form's thread and calls
    ''' Application.DoEvents while reading and while assigning, so pending window messages are
    ''' handled part way through the load.
    ''' </summary>
    Public Sub ファイル読込処理(ByRef txtFile As String)

        ' Holds the fields of the current row as ReadFields returns them; its length is the first
        ' thing each row's branch checks.
        Dim csvFields() As String

        ' Loop variable that walks csvFields in order, so the field at position k of a row lands
        ' in Select Case k.
        Dim FieldsTxt As String
        ' Raw text of the eleven row-1 fields, from 乱数列表示Check through オート命名選択Check. They stay
        ' strings until the assignment block converts each one to the type of its control
        ' property.
        Dim 乱数列表示Check As String
        Dim 乱数列表示時Check As String
        Dim 乱数列表示分Check As String
        Dim 乱数列表示秒Check As String
        Dim 乱数列表示下限Check As String
        Dim 乱数列表示上限Check As String
        Dim 命名順検索Check As String
        Dim 名前1Check As String
        Dim 名前2Check As String
        Dim 名前3Check As String
        Dim オート命名選択Check As String
        ' Raw text of the twelve row-2 fields, from 詳細表示Check through 合成レベルCheck, held the same
        ' way as the row-1 group.
        Dim 詳細表示Check As String
        Dim 詳細表示開始時Check As String
        Dim 詳細表示開始分Check As String
        Dim 詳細表示開始秒Check As String
        Dim 詳細表示終了時Check As String
        Dim 詳細表示終了分Check As String
        Dim 詳細表示終了秒Check As String
        Dim 乱数消費Check As String
        Dim 乱数オフセットCheck As String
        Dim ポケ11での裏表示オプションCheck As String
        Dim 合成物選択Check As String
        Dim 合成レベルCheck As String

        ' Corruption flag that is read after parsing and again after assignment, where 1 means at
        ' least one check failed. After it is set to 0 at the start, the code only ever sets it to
        ' 1, so one bad row is enough to block the whole load.
        Dim 破損数値 As Integer

        ' When the file does not exist, all parsing is skipped, every control keeps its value, and
        ' only the not-found message at the end is shown.
        If My.Computer.FileSystem.FileExists(txtFile) Then
            ' The Using block disposes the parser when the block ends, including when an exception
            ' that is not caught below leaves the method.
            Using Fields As New TextFieldParser(txtFile)
                Fields.TextFieldType = FieldType.Delimited
                Fields.SetDelimiters(",")

                ' Indexes 1 to 50 take rows 3 to 52 through 作業段階数 - 2, so row 3 goes to index 1
                ' and row 52 goes to index 50. The bound 50 gives 51 slots because Visual Basic
                ' arrays declare their upper index.
                Dim 消費Check(50) As String
                Dim 消費下限Check(50) As String
                Dim 消費上限Check(50) As String

                ' Indexes 1 to 12 take rows 53 to 64 through 作業段階数 - 52. For example, row 53 fills
                ' index 1 and row 64 fills index 12.
                Dim 消費AveCheck(12) As String
                Dim 消費Ave1Check(12) As String
                Dim 消費Ave2Check(12) As String
                Dim 消費Ave下限(12) As String
                Dim 消費Ave上限(12) As String

                '破損したデータがあった場合に破損数値を入れる(0:正常 1:異常)
                破損数値 = 0

                ' The counter of the two initialisation loops below and of the restore passes.
                Dim 作業回数 As Integer
                ' Position of the next field within the current row. It is reset to 0 for every
                ' row so that each branch's Select Case matches fields by position.
                Dim 読込段階 As Integer
                ' One-based number of the row being read, advanced after every row whichever
                ' branch took it. It decides which branch handles the row, and after the loop it
                ' shows whether the file was long enough: 64 rows leave it at 65, while 63 rows
                ' leave it at 64 and mark the file corrupt.
                Dim 作業段階数 As Integer = 1

                'データ読込用変数初期化
                乱数列表示Check = ""
                乱数列表示時Check = ""
                乱数列表示分Check = ""
                乱数列表示秒Check = ""
                乱数列表示下限Check = ""
                乱数列表示上限Check = ""
                命名順検索Check = ""
                名前1Check = ""
                名前2Check = ""
                名前3Check = ""
                オート命名選択Check = ""
                詳細表示Check = ""
                詳細表示開始時Check = ""
                詳細表示開始分Check = ""
                詳細表示開始秒Check = ""
                詳細表示終了時Check = ""
                詳細表示終了分Check = ""
                詳細表示終了秒Check = ""
                乱数消費Check = ""
                乱数オフセットCheck = ""
                ポケ11での裏表示オプションCheck = ""
                合成物選択Check = ""
                合成レベルCheck = ""

                '一般Check初期化
                For 作業回数 = 0 To 50
                    消費Check(作業回数) = False
                    消費下限Check(作業回数) = ""
                    消費上限Check(作業回数) = ""
                Next

                'AveCheck初期化
                For 作業回数 = 0 To 12
                    消費AveCheck(作業回数) = False
                    消費Ave1Check(作業回数) = ""
                    消費Ave2Check(作業回数) = ""
                    消費Ave下限(作業回数) = ""
                    消費Ave上限(作業回数) = ""
                Next

                ' Reads to the end of the file. A failed row does not stop the loop, so every
                ' remaining row is still parsed and checked.
                Do Until Fields.EndOfData

                    'csvFields配列にcsvの各行を入れる
                    csvFields = Fields.ReadFields

                    読込段階 = 0

                    ' Row 1 holds eleven single settings in a fixed order.
                    If 作業段階数 = 1 Then  '1行目の読込
                        ' A row with any other field count is rejected as a whole, and its
                        ' variables keep their empty initial text.
                        If csvFields.Length = 11 Then
                            'FieldsTxtにcsvFieldsの値を入れる
                            For Each FieldsTxt In csvFields
                                ' Because the count was checked to be exactly eleven, cases 0 to
                                ' 10 each run once, in field order.
                                Select Case 読込段階
                                    Case 0
                                        乱数列表示Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 1
                                        乱数列表示時Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 2
                                        乱数列表示分Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 3
                                        乱数列表示秒Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 4
                                        乱数列表示下限Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 5
                                        乱数列表示上限Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 6
                                        命名順検索Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 7
                                        名前1Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 8
                                        名前2Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 9
                                        名前3Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 10
                                        オート命名選択Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                End Select
                            Next
                            'エラーチェック
                            If Len(乱数列表示Check) > 5 Then
                                破損数値 = 1
                            End If
                            ' The length checks only cap the number of characters. Shorter or
                            ' empty text passes here and is tested only when it is converted
                            ' during assignment, where an empty field fails to become a number. A
                            ' two-character limit lets 59 through and rejects 100.
                            If Len(乱数列表示時Check) > 2 Then
                                破損数値 = 1
                            End If
                            If Len(乱数列表示分Check) > 2 Then
                                破損数値 = 1
                            End If
                            If Len(乱数列表示秒Check) > 2 Then
                                破損数値 = 1
                            End If
                            ' Seven characters allow values up to 9999999, or a six-digit value
                            ' with a leading minus sign.
                            If Len(乱数列表示下限Check) > 7 Then
                                破損数値 = 1
                            End If
                            If Len(乱数列表示上限Check) > 7 Then
                                破損数値 = 1
                            End If
                            ' Five characters is the length of the word False, so either Boolean
                            ' word passes; this value is later assigned to a Checked property.
                            If Len(命名順検索Check) > 5 Then
                                破損数値 = 1
                            End If
                            ' The name fields feed SelectedIndex, so the three-character limit
                            ' caps an index at 999: 120 passes and 1200 does not.
                            If Len(名前1Check) > 3 Then
                                破損数値 = 1
                            End If
                            If Len(名前2Check) > 3 Then
                                破損数値 = 1
                            End If
                            If Len(名前3Check) > 3 Then
                                破損数値 = 1
                            End If
                            ' Only one character is allowed, so an index for オート命名選択ComboBox from
                            ' 0 to 9 passes the length check.
                            If Len(オート命名選択Check) > 1 Then
                                破損数値 = 1
                            End If

                        Else
                            破損数値 = 1
                        End If
                    End If

                    ' Row 2 holds twelve settings and is handled like row 1. A row that was just
                    ' handled as row 1 does not reach this branch, because the counter only
                    ' advances after all four tests, so each row goes to at most one branch.
                    If 作業段階数 = 2 Then  '2行目の読込
                        ' Exactly twelve fields are required; any other count rejects the row in
                        ' the same way as row 1.
                        If csvFields.Length = 12 Then
                            For Each FieldsTxt In csvFields
                                ' Cases 0 to 11 cover the twelve fields in order.
                                Select Case 読込段階
                                    Case 0
                                        詳細表示Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 1
                                        詳細表示開始時Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 2
                                        詳細表示開始分Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 3
                                        詳細表示開始秒Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 4
                                        詳細表示終了時Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 5
                                        詳細表示終了分Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 6
                                        詳細表示終了秒Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 7
                                        乱数消費Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 8
                                        乱数オフセットCheck = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 9
                                        ポケ11での裏表示オプションCheck = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 10
                                        合成物選択Check = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 11
                                        合成レベルCheck = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                End Select
                            Next
                            'エラーチェック
                            If Len(詳細表示Check) > 5 Then
                                破損数値 = 1
                            End If
                            ' The start and end times use the same two-character limit as the
                            ' row-1 time fields.
                            If Len(詳細表示開始時Check) > 2 Then   '詳細表示開始時
                                破損数値 = 1
                            End If
                            If Len(詳細表示開始分Check) > 2 Then   '詳細表示開始分
                                破損数値 = 1
                            End If
                            If Len(詳細表示開始秒Check) > 2 Then   '詳細表示開始秒
                                破損数値 = 1
                            End If
                            If Len(詳細表示終了時Check) > 2 Then   '詳細表示終了時
                                破損数値 = 1
                            End If
                            If Len(詳細表示終了分Check) > 2 Then   '詳細表示終了分
                                破損数値 = 1
                            End If
                            If Len(詳細表示終了秒Check) > 2 Then   '詳細表示終了秒
                                破損数値 = 1
                            End If
                            ' 乱数消費 and 乱数オフセット share the seven-character limit of the row-1 range
                            ' fields.
                            If Len(乱数消費Check) > 7 Then  '乱数消費
                                破損数値 = 1
                            End If
                            If Len(乱数オフセットCheck) > 7 Then  '乱数オフセット
                                破損数値 = 1
                            End If
                            ' Like 詳細表示Check, this value goes to a Checked property, so five
                            ' characters fit either Boolean word.
                            If Len(ポケ11での裏表示オプションCheck) > 5 Then  'ポケ11での裏表示オプション
                                破損数値 = 1
                            End If
                            ' This uses the same three-character cap as the name indexes, since it
                            ' also becomes a SelectedIndex.
                            If Len(合成物選択Check) > 3 Then   '合成物選択
                                破損数値 = 1
                            End If
                            ' Two characters, so a level such as 99 passes this check.
                            If Len(合成レベルCheck) > 2 Then   '合成レベル
                                破損数値 = 1
                            End If

                        Else
                            破損数値 = 1
                        End If
                    End If

                    ' Rows 3 to 52 each describe one of fifty numbered groups, made of a check
                    ' state and two limits.
                    If 作業段階数 >= 3 And 作業段階数 <= 52 Then  '3行目から52行目の読込
                        ' Exactly three fields are required per row. A shorter or longer row marks
                        ' the file corrupt and leaves that index with its initial text.
                        If csvFields.Length = 3 Then
                            For Each FieldsTxt In csvFields
                                Select Case 読込段階
                                    ' For row 3, 作業段階数 - 2 is 1, so the fields land at index 1 and
                                    ' later reach 消費1CheckBox and its two NumericUpDowns.
                                    Case 0
                                        消費Check(作業段階数 - 2) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    ' Case 0 took the check state; cases 1 and 2 take the lower
                                    ' and upper limits.
                                    Case 1
                                        消費下限Check(作業段階数 - 2) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 2
                                        消費上限Check(作業段階数 - 2) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                End Select
                            Next
                            'エラーチェック
                            If Len(消費Check(作業段階数 - 2)) > 1 Then
                                破損数値 = 1
                            End If
                            ' The check-state field above may hold one character at most, such as
                            ' 1. The two limits allow six characters, one fewer than the row-1
                            ' range fields.
                            If Len(消費下限Check(作業段階数 - 2)) > 6 Then '下限
                                破損数値 = 1
                            End If
                            If Len(消費上限Check(作業段階数 - 2)) > 6 Then '上限
                                破損数値 = 1
                            End If
                        Else
                            破損数値 = 1
                        End If
                    End If

                    ' Rows 53 to 64 each describe one of twelve groups, made of a check state, two
                    ' values and two limits. Rows after row 64 match none of the four branches, so
                    ' they are read and skipped without marking the file corrupt.
                    If 作業段階数 >= 53 And 作業段階数 <= 64 Then  '53行目から64行目の読込
                        ' Exactly five fields are required per row; any other count marks the file
                        ' corrupt.
                        If csvFields.Length = 5 Then
                            For Each FieldsTxt In csvFields
                                Select Case 読込段階
                                    ' Row 53 minus 52 gives index 1, which later fills the Ave1
                                    ' controls.
                                    Case 0
                                        消費AveCheck(作業段階数 - 52) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    ' Cases 1 and 2 take the two values; cases 3 and 4 take the
                                    ' lower and upper limits.
                                    Case 1
                                        消費Ave1Check(作業段階数 - 52) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 2
                                        消費Ave2Check(作業段階数 - 52) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 3
                                        消費Ave下限(作業段階数 - 52) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                    Case 4
                                        消費Ave上限(作業段階数 - 52) = FieldsTxt
                                        読込段階 = 読込段階 + 1
                                End Select
                            Next
                            'エラーチェック
                            If Len(消費AveCheck(作業段階数 - 52)) > 1 Then
                                破損数値 = 1
                            End If
                            ' Both value fields allow two characters, and both limits allow six.
                            If Len(消費Ave1Check(作業段階数 - 52)) > 2 Then  '消費Ave1
                                破損数値 = 1
                            End If
                            If Len(消費Ave2Check(作業段階数 - 52)) > 2 Then  '消費Ave2
                                破損数値 = 1
                            End If
                            If Len(消費Ave下限(作業段階数 - 52)) > 6 Then  '消費Ave下限
                                破損数値 = 1
                            End If
                            If Len(消費Ave上限(作業段階数 - 52)) > 6 Then  '消費Ave上限
                                破損数値 = 1
                            End If
                        Else
                            破損数値 = 1
                        End If
                    End If

                    作業段階数 = 作業段階数 + 1
                    ' Lets the window handle pending messages after each row, so reading a long
                    ' file does not freeze it.
                    Application.DoEvents()
                Loop

                ' A file that ends before row 64 leaves the values of the missing rows empty, so it
                ' counts as corrupt too.
                If 作業段階数 <= 64 Then
                    破損数値 = 1
                End If

                ' The window's input controls, each with the property that holds its value and that
                ' value as it is before the file is applied.
                Dim 読込前の値 As New List(Of Object())
                ' Breadth-first walk of the control tree, starting from the form itself. The
                ' children of each dequeued control are queued, so controls nested inside panels
                ' or group boxes are reached too, and parents are recorded before their children.
                Dim 調べる部品 As New Queue(Of Control)({Me})
                Do While 調べる部品.Count > 0
                    ' The dequeue order is the order in which controls are recorded and later
                    ' restored.
                    Dim 部品 As Control = 調べる部品.Dequeue()
                    For Each 子部品 As Control In 部品.Controls
                        調べる部品.Enqueue(子部品)
                    Next
                    ' Picks the property that holds the control's input, chosen by the control's
                    ' type; TypeOf also matches classes derived from these four. Any other control
                    ' gets empty text and is not recorded.
                    Dim 項目名 As String = If(TypeOf 部品 Is NumericUpDown, "Value", If(TypeOf 部品 Is ComboBox, "SelectedIndex", If(TypeOf 部品 Is CheckBox, "CheckState", If(TypeOf 部品 Is RadioButton, "Checked", ""))))
                    ' Each record is an array of the control, the property name, and the value
                    ' read through CallByName. The Catch below replays these records to undo a
                    ' partial load.
                    If 項目名 <> "" Then
                        読込前の値.Add({部品, 項目名, CallByName(部品, 項目名, CallType.Get)})
                    End If
                Loop

                ' Each stored string is converted implicitly to the type of the property it is
                ' assigned to. A text that does not convert throws. So does a NumericUpDown value
                ' outside the control's Minimum and Maximum, and a SelectedIndex outside the combo
                ' box's item range. The Catch then puts every control back as it was and the file
                ' counts as corrupt. Nothing is assigned when any row was found corrupt.
                Try
                    ' Assignments run only when every row passed parsing. Each string converts
                    ' implicitly to the property's type, so the text 5 becomes a Decimal for a
                    ' NumericUpDown's Value and an Integer for a ComboBox's SelectedIndex. The
                    ' first assignment that throws stops the block, and the values set before it
                    ' stay applied until the Catch restores them.
                    If 破損数値 = 0 Then  'エラーが無ければ値を代入する
                        乱数列表示RadioButton.Checked = 乱数列表示Check
                        乱数列表示時NumericUpDown.Value = 乱数列表示時Check
                        乱数列表示分NumericUpDown.Value = 乱数列表示分Check
                        乱数列表示秒NumericUpDown.Value = 乱数列表示秒Check
                        乱数列表示乱数範囲上限NumericUpDown.Value = 乱数列表示上限Check
                        乱数列表示乱数範囲下限NumericUpDown.Value = 乱数列表示下限Check
                        命名順検索CheckBox.Checked = 命名順検索Check
                        オート命名選択ComboBox.SelectedIndex = オート命名選択Check

                        ' Lets pending messages run after オート命名選択 is set and before the three name
                        ' indexes. The names come after it because, as the rollback note says,
                        ' setting it refills the name lists.
                        Application.DoEvents()

                        名前1ComboBox.SelectedIndex = 名前1Check
                        名前2ComboBox.SelectedIndex = 名前2Check
                        名前3ComboBox.SelectedIndex = 名前3Check
                        詳細表示RadioButton.Checked = 詳細表示Check
                        詳細表示開始時NumericUpDown.Value = 詳細表示開始時Check
                        詳細表示開始分NumericUpDown.Value = 詳細表示開始分Check
                        詳細表示開始秒NumericUpDown.Value = 詳細表示開始秒Check
                        詳細表示終了時NumericUpDown.Value = 詳細表示終了時Check
                        詳細表示終了分NumericUpDown.Value = 詳細表示終了分Check
                        詳細表示終了秒NumericUpDown.Value = 詳細表示終了秒Check
                        詳細表示乱数消費NumericUpDown.Value = 乱数消費Check
                        詳細表示オフセットNumericUpDown.Value = 乱数オフセットCheck
                        ポケ11裏用表示オプションCheckBox.Checked = ポケ11での裏表示オプションCheck

                        合成物選択ComboBox.SelectedIndex = 合成物選択Check
                        合成レベルNumericUpDown.Value = 合成レベルCheck

                        消費1CheckBox.CheckState = 消費Check(1)
                        消費1下限NumericUpDown.Value = 消費下限Check(1)
                        消費1上限NumericUpDown.Value = 消費上限Check(1)
                        消費2CheckBox.CheckState = 消費Check(2)
                        消費2下限NumericUpDown.Value = 消費下限Check(2)
                        消費2上限NumericUpDown.Value = 消費上限Check(2)
                        消費3CheckBox.CheckState = 消費Check(3)
                        消費3下限NumericUpDown.Value = 消費下限Check(3)
                        消費3上限NumericUpDown.Value = 消費上限Check(3)
                        消費4CheckBox.CheckState = 消費Check(4)
                        消費4下限NumericUpDown.Value = 消費下限Check(4)
                        消費4上限NumericUpDown.Value = 消費上限Check(4)
                        消費5CheckBox.CheckState = 消費Check(5)
                        消費5下限NumericUpDown.Value = 消費下限Check(5)
                        消費5上限NumericUpDown.Value = 消費上限Check(5)
                        消費6CheckBox.CheckState = 消費Check(6)
                        消費6下限NumericUpDown.Value = 消費下限Check(6)
                        消費6上限NumericUpDown.Value = 消費上限Check(6)
                        消費7CheckBox.CheckState = 消費Check(7)
                        消費7下限NumericUpDown.Value = 消費下限Check(7)
                        消費7上限NumericUpDown.Value = 消費上限Check(7)
                        消費8CheckBox.CheckState = 消費Check(8)
                        消費8下限NumericUpDown.Value = 消費下限Check(8)
                        消費8上限NumericUpDown.Value = 消費上限Check(8)
                        消費9CheckBox.CheckState = 消費Check(9)
                        消費9下限NumericUpDown.Value = 消費下限Check(9)
                        消費9上限NumericUpDown.Value = 消費上限Check(9)
                        消費10CheckBox.CheckState = 消費Check(10)
                        消費10下限NumericUpDown.Value = 消費下限Check(10)
                        消費10上限NumericUpDown.Value = 消費上限Check(10)
                        消費11CheckBox.CheckState = 消費Check(11)
                        消費11下限NumericUpDown.Value = 消費下限Check(11)
                        消費11上限NumericUpDown.Value = 消費上限Check(11)
                        消費12CheckBox.CheckState = 消費Check(12)
                        消費12下限NumericUpDown.Value = 消費下限Check(12)
                        消費12上限NumericUpDown.Value = 消費上限Check(12)
                        消費13CheckBox.CheckState = 消費Check(13)
                        消費13下限NumericUpDown.Value = 消費下限Check(13)
                        消費13上限NumericUpDown.Value = 消費上限Check(13)
                        消費14CheckBox.CheckState = 消費Check(14)
                        消費14下限NumericUpDown.Value = 消費下限Check(14)
                        消費14上限NumericUpDown.Value = 消費上限Check(14)
                        消費15CheckBox.CheckState = 消費Check(15)
                        消費15下限NumericUpDown.Value = 消費下限Check(15)
                        消費15上限NumericUpDown.Value = 消費上限Check(15)
                        消費16CheckBox.CheckState = 消費Check(16)
                        消費16下限NumericUpDown.Value = 消費下限Check(16)
                        消費16上限NumericUpDown.Value = 消費上限Check(16)
                        消費17CheckBox.CheckState = 消費Check(17)
                        消費17下限NumericUpDown.Value = 消費下限Check(17)
                        消費17上限NumericUpDown.Value = 消費上限Check(17)
                        消費18CheckBox.CheckState = 消費Check(18)
                        消費18下限NumericUpDown.Value = 消費下限Check(18)
                        消費18上限NumericUpDown.Value = 消費上限Check(18)
                        消費19CheckBox.CheckState = 消費Check(19)
                        消費19下限NumericUpDown.Value = 消費下限Check(19)
                        消費19上限NumericUpDown.Value = 消費上限Check(19)
                        消費20CheckBox.CheckState = 消費Check(20)
                        消費20下限NumericUpDown.Value = 消費下限Check(20)
                        消費20上限NumericUpDown.Value = 消費上限Check(20)
                        消費21CheckBox.CheckState = 消費Check(21)
                        消費21下限NumericUpDown.Value = 消費下限Check(21)
                        消費21上限NumericUpDown.Value = 消費上限Check(21)
                        消費22CheckBox.CheckState = 消費Check(22)
                        消費22下限NumericUpDown.Value = 消費下限Check(22)
                        消費22上限NumericUpDown.Value = 消費上限Check(22)
                        消費23CheckBox.CheckState = 消費Check(23)
                        消費23下限NumericUpDown.Value = 消費下限Check(23)
                        消費23上限NumericUpDown.Value = 消費上限Check(23)
                        消費24CheckBox.CheckState = 消費Check(24)
                        消費24下限NumericUpDown.Value = 消費下限Check(24)
                        消費24上限NumericUpDown.Value = 消費上限Check(24)
                        消費25CheckBox.CheckState = 消費Check(25)
                        消費25下限NumericUpDown.Value = 消費下限Check(25)
                        消費25上限NumericUpDown.Value = 消費上限Check(25)
                        消費26CheckBox.CheckState = 消費Check(26)
                        消費26下限NumericUpDown.Value = 消費下限Check(26)
                        消費26上限NumericUpDown.Value = 消費上限Check(26)
                        消費27CheckBox.CheckState = 消費Check(27)
                        消費27下限NumericUpDown.Value = 消費下限Check(27)
                        消費27上限NumericUpDown.Value = 消費上限Check(27)
                        消費28CheckBox.CheckState = 消費Check(28)
                        消費28下限NumericUpDown.Value = 消費下限Check(28)
                        消費28上限NumericUpDown.Value = 消費上限Check(28)
                        消費29CheckBox.CheckState = 消費Check(29)
                        消費29下限NumericUpDown.Value = 消費下限Check(29)
                        消費29上限NumericUpDown.Value = 消費上限Check(29)
                        消費30CheckBox.CheckState = 消費Check(30)
                        消費30下限NumericUpDown.Value = 消費下限Check(30)
                        消費30上限NumericUpDown.Value = 消費上限Check(30)
                        消費31CheckBox.CheckState = 消費Check(31)
                        消費31下限NumericUpDown.Value = 消費下限Check(31)
                        消費31上限NumericUpDown.Value = 消費上限Check(31)
                        消費32CheckBox.CheckState = 消費Check(32)
                        消費32下限NumericUpDown.Value = 消費下限Check(32)
                        消費32上限NumericUpDown.Value = 消費上限Check(32)
                        消費33CheckBox.CheckState = 消費Check(33)
                        消費33下限NumericUpDown.Value = 消費下限Check(33)
                        消費33上限NumericUpDown.Value = 消費上限Check(33)
                        消費34CheckBox.CheckState = 消費Check(34)
                        消費34下限NumericUpDown.Value = 消費下限Check(34)
                        消費34上限NumericUpDown.Value = 消費上限Check(34)
                        消費35CheckBox.CheckState = 消費Check(35)
                        消費35下限NumericUpDown.Value = 消費下限Check(35)
                        消費35上限NumericUpDown.Value = 消費上限Check(35)
                        消費36CheckBox.CheckState = 消費Check(36)
                        消費36下限NumericUpDown.Value = 消費下限Check(36)
                        消費36上限NumericUpDown.Value = 消費上限Check(36)
                        消費37CheckBox.CheckState = 消費Check(37)
                        消費37下限NumericUpDown.Value = 消費下限Check(37)
                        消費37上限NumericUpDown.Value = 消費上限Check(37)
                        消費38CheckBox.CheckState = 消費Check(38)
                        消費38下限NumericUpDown.Value = 消費下限Check(38)
                        消費38上限NumericUpDown.Value = 消費上限Check(38)
                        消費39CheckBox.CheckState = 消費Check(39)
                        消費39下限NumericUpDown.Value = 消費下限Check(39)
                        消費39上限NumericUpDown.Value = 消費上限Check(39)
                        消費40CheckBox.CheckState = 消費Check(40)
                        消費40下限NumericUpDown.Value = 消費下限Check(40)
                        消費40上限NumericUpDown.Value = 消費上限Check(40)
                        消費41CheckBox.CheckState = 消費Check(41)
                        消費41下限NumericUpDown.Value = 消費下限Check(41)
                        消費41上限NumericUpDown.Value = 消費上限Check(41)
                        消費42CheckBox.CheckState = 消費Check(42)
                        消費42下限NumericUpDown.Value = 消費下限Check(42)
                        消費42上限NumericUpDown.Value = 消費上限Check(42)
                        消費43CheckBox.CheckState = 消費Check(43)
                        消費43下限NumericUpDown.Value = 消費下限Check(43)
                        消費43上限NumericUpDown.Value = 消費上限Check(43)
                        消費44CheckBox.CheckState = 消費Check(44)
                        消費44下限NumericUpDown.Value = 消費下限Check(44)
                        消費44上限NumericUpDown.Value = 消費上限Check(44)
                        消費45CheckBox.CheckState = 消費Check(45)
                        消費45下限NumericUpDown.Value = 消費下限Check(45)
                        消費45上限NumericUpDown.Value = 消費上限Check(45)
                        消費46CheckBox.CheckState = 消費Check(46)
                        消費46下限NumericUpDown.Value = 消費下限Check(46)
                        消費46上限NumericUpDown.Value = 消費上限Check(46)
                        消費47CheckBox.CheckState = 消費Check(47)
                        消費47下限NumericUpDown.Value = 消費下限Check(47)
                        消費47上限NumericUpDown.Value = 消費上限Check(47)
                        消費48CheckBox.CheckState = 消費Check(48)
                        消費48下限NumericUpDown.Value = 消費下限Check(48)
                        消費48上限NumericUpDown.Value = 消費上限Check(48)
                        消費49CheckBox.CheckState = 消費Check(49)
                        消費49下限NumericUpDown.Value = 消費下限Check(49)
                        消費49上限NumericUpDown.Value = 消費上限Check(49)
                        消費50CheckBox.CheckState = 消費Check(50)
                        消費50下限NumericUpDown.Value = 消費下限Check(50)
                        消費50上限NumericUpDown.Value = 消費上限Check(50)

                        ' Processes pending messages once the fifty groups are set, before the
                        ' twelve Ave groups.
                        Application.DoEvents()

                        ' Index 1 here comes from row 53. Each Ave group takes its check state,
                        ' its two values and its two limits from one row.
                        Ave1CheckBox.CheckState = 消費AveCheck(1)        '消費Ave
                        Ave1消費1NumericUpDown.Value = 消費Ave1Check(1)      '消費1
                        Ave1消費2NumericUpDown.Value = 消費Ave2Check(1)      '消費2
                        Ave1下限NumericUpDown.Value = 消費Ave下限(1)       '下限
                        Ave1上限NumericUpDown.Value = 消費Ave上限(1)       '上限

                        Ave2CheckBox.CheckState = 消費AveCheck(2)        '消費Ave
                        Ave2消費1NumericUpDown.Value = 消費Ave1Check(2)      '消費1
                        Ave2消費2NumericUpDown.Value = 消費Ave2Check(2)      '消費2
                        Ave2下限NumericUpDown.Value = 消費Ave下限(2)       '下限
                        Ave2上限NumericUpDown.Value = 消費Ave上限(2)       '上限

                        Ave3CheckBox.CheckState = 消費AveCheck(3)        '消費Ave
                        Ave3消費1NumericUpDown.Value = 消費Ave1Check(3)      '消費1
                        Ave3消費2NumericUpDown.Value = 消費Ave2Check(3)      '消費2
                        Ave3下限NumericUpDown.Value = 消費Ave下限(3)       '下限
                        Ave3上限NumericUpDown.Value = 消費Ave上限(3)       '上限

                        Ave4CheckBox.CheckState = 消費AveCheck(4)        '消費Ave
                        Ave4消費1NumericUpDown.Value = 消費Ave1Check(4)      '消費1
                        Ave4消費2NumericUpDown.Value = 消費Ave2Check(4)      '消費2
                        Ave4下限NumericUpDown.Value = 消費Ave下限(4)       '下限
                        Ave4上限NumericUpDown.Value = 消費Ave上限(4)       '上限

                        Ave5CheckBox.CheckState = 消費AveCheck(5)        '消費Ave
                        Ave5消費1NumericUpDown.Value = 消費Ave1Check(5)      '消費1
                        Ave5消費2NumericUpDown.Value = 消費Ave2Check(5)      '消費2
                        Ave5下限NumericUpDown.Value = 消費Ave下限(5)       '下限
                        Ave5上限NumericUpDown.Value = 消費Ave上限(5)       '上限

                        Ave6CheckBox.CheckState = 消費AveCheck(6)        '消費Ave
                        Ave6消費1NumericUpDown.Value = 消費Ave1Check(6)      '消費1
                        Ave6消費2NumericUpDown.Value = 消費Ave2Check(6)      '消費2
                        Ave6下限NumericUpDown.Value = 消費Ave下限(6)       '下限
                        Ave6上限NumericUpDown.Value = 消費Ave上限(6)       '上限

                        Ave7CheckBox.CheckState = 消費AveCheck(7)        '消費Ave
                        Ave7消費1NumericUpDown.Value = 消費Ave1Check(7)      '消費1
                        Ave7消費2NumericUpDown.Value = 消費Ave2Check(7)      '消費2
                        Ave7下限NumericUpDown.Value = 消費Ave下限(7)       '下限
                        Ave7上限NumericUpDown.Value = 消費Ave上限(7)       '上限

                        Ave8CheckBox.CheckState = 消費AveCheck(8)        '消費Ave
                        Ave8消費1NumericUpDown.Value = 消費Ave1Check(8)      '消費1
                        Ave8消費2NumericUpDown.Value = 消費Ave2Check(8)      '消費2
                        Ave8下限NumericUpDown.Value = 消費Ave下限(8)       '下限
                        Ave8上限NumericUpDown.Value = 消費Ave上限(8)       '上限

                        Ave9CheckBox.CheckState = 消費AveCheck(9)        '消費Ave
                        Ave9消費1NumericUpDown.Value = 消費Ave1Check(9)      '消費1
                        Ave9消費2NumericUpDown.Value = 消費Ave2Check(9)      '消費2
                        Ave9下限NumericUpDown.Value = 消費Ave下限(9)       '下限
                        Ave9上限NumericUpDown.Value = 消費Ave上限(9)       '上限

                        Ave10CheckBox.CheckState = 消費AveCheck(10)        '消費Ave
                        Ave10消費1NumericUpDown.Value = 消費Ave1Check(10)      '消費1
                        Ave10消費2NumericUpDown.Value = 消費Ave2Check(10)      '消費2
                        Ave10下限NumericUpDown.Value = 消費Ave下限(10)       '下限
                        Ave10上限NumericUpDown.Value = 消費Ave上限(10)       '上限

                        Ave11CheckBox.CheckState = 消費AveCheck(11)        '消費Ave
                        Ave11消費1NumericUpDown.Value = 消費Ave1Check(11)      '消費1
                        Ave11消費2NumericUpDown.Value = 消費Ave2Check(11)      '消費2
                        Ave11下限NumericUpDown.Value = 消費Ave下限(11)       '下限
                        Ave11上限NumericUpDown.Value = 消費Ave上限(11)       '上限

                        Ave12CheckBox.CheckState = 消費AveCheck(12)        '消費Ave
                        Ave12消費1NumericUpDown.Value = 消費Ave1Check(12)      '消費1
                        Ave12消費2NumericUpDown.Value = 消費Ave2Check(12)      '消費2
                        Ave12下限NumericUpDown.Value = 消費Ave下限(12)       '下限
                        Ave12上限NumericUpDown.Value = 消費Ave上限(12)       '上限

                        ' A last round of message handling after every value is applied.
                        Application.DoEvents()
                    End If
                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentException
                    ' Putting オート命名選択 back refills the three name lists and selects their
                    ' first names, so every value is put back twice to bring the names back after it.
                    For 作業回数 = 1 To 2
                        ' Replays the snapshot in the order it was taken, parents before children.
                        For Each 読込前 In 読込前の値
                            ' CallByName with CallType.Let sets the named property back to the
                            ' value it held before the load. The stored values were read from
                            ' these same properties, so their types already match.
                            CallByName(読込前(0), 読込前(1), CallType.Let, 読込前(2))
                        Next
                    Next
                    破損数値 = 1
                End Try

                ' Set by a wrong field count or an overlong field in any row, by a file shorter
                ' than 64 rows, or by a value that its control does not take. The controls were
                ' then left as they were.
                If 破損数値 = 1 Then
                    ' Shown once no matter how many checks failed. The parser is still open here
                    ' and is disposed when the Using block ends.
                    MessageBox.Show(Me, "txtファイル内のデータが破損しているため、破損したデータは読込できませんでした。", "ファイル読込エラー",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End Using
        Else

            ' Reached only when FileExists returns False; no control is changed.
            MessageBox.Show(Me, "指定したファイルが見つからなかったため、読込できませんでした。", "ファイル読込エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

End Class
