' Holds the form's event logic. It disposes the designer's components, refills three name lists
' whenever the auto-naming choice changes, and keeps the second consumption spinner of each Ave8
' to Ave12 pair handled here at least one above the first. Each pair handler writes its partner,
' and the partner's handler then finds a gap of exactly one and writes back an unchanged value, so
' the chain stops there.
Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created none, and the Finally makes base
            ' disposal run even if components.Dispose throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Clears before refilling, so choosing a style again does not stack duplicates, and all three
    ''' boxes receive identical entries in the same order.
    ''' </summary>
    Private Sub オート命名選択ComboBox_SelectedIndexChanged(
            sender As Object, e As EventArgs) Handles オート命名選択ComboBox.SelectedIndexChanged
        名前1ComboBox.Items.Clear()
        名前2ComboBox.Items.Clear()
        名前3ComboBox.Items.Clear()

        For count As Byte = 1 To 100 Step 1

            ' The Byte counter converts implicitly to the strings "1" through "100", and each is
            ' passed through オート命名 before being added.
            Dim 命名 As String = count
            命名 = オート命名(命名)
            名前1ComboBox.Items.Add(命名)
            名前2ComboBox.Items.Add(命名)
            名前3ComboBox.Items.Add(命名)
        Next

        名前1ComboBox.SelectedIndex = 0
        名前2ComboBox.SelectedIndex = 0
        名前3ComboBox.SelectedIndex = 0
    End Sub
    Private Sub Ave8消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave8消費2NumericUpDown.ValueChanged
        ' A gap of two or more is left alone, otherwise 消費1 is pulled to 消費2 - 1; with 消費1 at 5,
        ' lowering 消費2 to 4 sets 消費1 to 3.
        If Ave8消費2NumericUpDown.Value > Ave8消費1NumericUpDown.Value + 1 Then

        Else
            ' The NumericUpDown Value setter throws if 消費2 - 1 falls below 消費1's Minimum.
            Ave8消費1NumericUpDown.Value = Ave8消費2NumericUpDown.Value - 1
        End If
    End Sub
    Private Sub Ave9消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave9消費1NumericUpDown.ValueChanged
        ' Mirror rule: with 消費2 at 6, setting 消費1 to 7 fails 7 < 5, so 消費2 becomes 8.
        If Ave9消費1NumericUpDown.Value < Ave9消費2NumericUpDown.Value - 1 Then

        Else
            ' Writing 消費2 fires its handler, which sees a gap of exactly one and assigns 消費1 its
            ' own value, raising no further ValueChanged.
            Ave9消費2NumericUpDown.Value = Ave9消費1NumericUpDown.Value + 1
        End If
    End Sub

    Private Sub Ave9消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave9消費2NumericUpDown.ValueChanged
        If Ave9消費2NumericUpDown.Value > Ave9消費1NumericUpDown.Value + 1 Then

        Else
            Ave9消費1NumericUpDown.Value = Ave9消費2NumericUpDown.Value - 1
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the Ave9 pair, applied to Ave10.
    ''' </summary>
    Private Sub Ave10消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave10消費1NumericUpDown.ValueChanged
        If Ave10消費1NumericUpDown.Value < Ave10消費2NumericUpDown.Value - 1 Then

        Else
            Ave10消費2NumericUpDown.Value = Ave10消費1NumericUpDown.Value + 1
        End If
    End Sub

    Private Sub Ave10消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave10消費2NumericUpDown.ValueChanged
        If Ave10消費2NumericUpDown.Value > Ave10消費1NumericUpDown.Value + 1 Then

        Else
            Ave10消費1NumericUpDown.Value = Ave10消費2NumericUpDown.Value - 1
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the Ave9 pair, applied to Ave11.
    ''' </summary>
    Private Sub Ave11消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave11消費1NumericUpDown.ValueChanged
        If Ave11消費1NumericUpDown.Value < Ave11消費2NumericUpDown.Value - 1 Then

        Else
            Ave11消費2NumericUpDown.Value = Ave11消費1NumericUpDown.Value + 1
        End If
    End Sub

    Private Sub Ave11消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave11消費2NumericUpDown.ValueChanged
        If Ave11消費2NumericUpDown.Value > Ave11消費1NumericUpDown.Value + 1 Then

        Else
            Ave11消費1NumericUpDown.Value = Ave11消費2NumericUpDown.Value - 1
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the Ave9 pair, applied to Ave12.
    ''' </summary>
    Private Sub Ave12消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave12消費1NumericUpDown.ValueChanged
        If Ave12消費1NumericUpDown.Value < Ave12消費2NumericUpDown.Value - 1 Then

        Else
            Ave12消費2NumericUpDown.Value = Ave12消費1NumericUpDown.Value + 1
        End If
    End Sub

    Private Sub Ave12消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave12消費2NumericUpDown.ValueChanged
        If Ave12消費2NumericUpDown.Value > Ave12消費1NumericUpDown.Value + 1 Then

        Else
            Ave12消費1NumericUpDown.Value = Ave12消費2NumericUpDown.Value - 1
        End If
    End Sub
End Class
