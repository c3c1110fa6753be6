Partial Public Class ツール本体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps step 18's upper bound at least 0.0001 above its lower bound whenever the lower bound
    ''' changes. Every 下限 handler that follows applies the same rule to its own step.
    ''' </summary>
    Private Sub 消費18下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費18下限NumericUpDown.ValueChanged
        ' Value is Decimal and 0.0001 is a Double literal, so this subtraction and comparison are
        ' done in Double, and the sum on the next line is converted back to Decimal when assigned.
        ' Because the test uses >=, a gap of exactly 0.0001 also triggers the assignment, which
        ' then writes the value the upper bound already holds. Example: lower 0.5 and upper 0.5
        ' give 0.5 >= 0.4999, so upper becomes 0.5001. Lower 0.42 and upper 0.9 leave both alone.
        ' Assigning a Value outside the upper control's Minimum..Maximum throws
        ' ArgumentOutOfRangeException, so that control's Maximum must sit at least 0.0001 above
        ' the lower control's Maximum.
        If 消費18下限NumericUpDown.Value >= 消費18上限NumericUpDown.Value - 0.0001 Then
            消費18上限NumericUpDown.Value = 消費18下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Step 17 also has an upper-bound handler, so the assignment below re-enters that handler
    ''' before this one returns.
    ''' </summary>
    Private Sub 消費17下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費17下限NumericUpDown.ValueChanged
        ' Example: lower raised to 0.25 while upper is 0.2 gives 0.25 >= 0.1999, so upper becomes
        ' 0.2501.
        If 消費17下限NumericUpDown.Value >= 消費17上限NumericUpDown.Value - 0.0001 Then
            消費17上限NumericUpDown.Value = 消費17下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Lowering the lower bound only widens the gap, so once step 16's pair is valid, moving this
    ''' control down never reaches the assignment.
    ''' </summary>
    Private Sub 消費16下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費16下限NumericUpDown.ValueChanged
        ' Example: lower 0.3 and upper 0.31 give 0.3 >= 0.3099, which is false, so the 0.01 gap is
        ' left alone.
        If 消費16下限NumericUpDown.Value >= 消費16上限NumericUpDown.Value - 0.0001 Then
            消費16上限NumericUpDown.Value = 消費16下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Only the partner is moved; step 15's lower value stays exactly as the user or caller set it.
    ''' </summary>
    Private Sub 消費15下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費15下限NumericUpDown.ValueChanged
        If 消費15下限NumericUpDown.Value >= 消費15上限NumericUpDown.Value - 0.0001 Then
            消費15上限NumericUpDown.Value = 消費15下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Assignments from code also land here. Setting step 14's lower to 0.8 and then its upper to
    ''' 0.5 ends with lower 0.4999, because the second assignment runs the upper handler.
    ''' </summary>
    Private Sub 消費14下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費14下限NumericUpDown.ValueChanged
        If 消費14下限NumericUpDown.Value >= 消費14上限NumericUpDown.Value - 0.0001 Then
            消費14上限NumericUpDown.Value = 消費14下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' The handler ignores sender and names step 13's controls directly, so adding another control
    ''' to its Handles clause would still adjust only step 13.
    ''' </summary>
    Private Sub 消費13下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費13下限NumericUpDown.ValueChanged
        If 消費13下限NumericUpDown.Value >= 消費13上限NumericUpDown.Value - 0.0001 Then
            消費13上限NumericUpDown.Value = 消費13下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Typed text reaches this handler only when the control commits it, for example when focus
    ''' leaves it, so step 12's upper bound updates then and not on each keystroke.
    ''' </summary>
    Private Sub 消費12下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費12下限NumericUpDown.ValueChanged
        If 消費12下限NumericUpDown.Value >= 消費12上限NumericUpDown.Value - 0.0001 Then
            消費12上限NumericUpDown.Value = 消費12下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example for step 11: lower 0.05 with upper 0.0502 gives 0.05 &gt;= 0.0501, which is false,
    ''' so a 0.0002 gap needs no change.
    ''' </summary>
    Private Sub 消費11下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費11下限NumericUpDown.ValueChanged
        If 消費11下限NumericUpDown.Value >= 消費11上限NumericUpDown.Value - 0.0001 Then
            消費11上限NumericUpDown.Value = 消費11下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Pushing step 10's upper value raises its ValueChanged. The upper handler then compares
    ''' against this lower value and changes nothing further.
    ''' </summary>
    Private Sub 消費10下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費10下限NumericUpDown.ValueChanged
        If 消費10下限NumericUpDown.Value >= 消費10上限NumericUpDown.Value - 0.0001 Then
            消費10上限NumericUpDown.Value = 消費10下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: lower stepped from 0.1 to 0.6 while upper is 0.4 gives 0.6 &gt;= 0.3999, so upper
    ''' jumps to 0.6001 in one assignment.
    ''' </summary>
    Private Sub 消費9下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費9下限NumericUpDown.ValueChanged
        If 消費9下限NumericUpDown.Value >= 消費9上限NumericUpDown.Value - 0.0001 Then
            消費9上限NumericUpDown.Value = 消費9下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' When the upper bound is pushed, it lands 0.0001 above step 8's lower value, whatever gap
    ''' there was before.
    ''' </summary>
    Private Sub 消費8下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費8下限NumericUpDown.ValueChanged
        If 消費8下限NumericUpDown.Value >= 消費8上限NumericUpDown.Value - 0.0001 Then
            消費8上限NumericUpDown.Value = 消費8下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Negative values follow the same arithmetic if the controls allow them. Lower -0.2 with upper
    ''' -0.3 gives -0.2 &gt;= -0.3001, so upper becomes -0.1999.
    ''' </summary>
    Private Sub 消費7下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費7下限NumericUpDown.ValueChanged
        If 消費7下限NumericUpDown.Value >= 消費7上限NumericUpDown.Value - 0.0001 Then
            消費7上限NumericUpDown.Value = 消費7下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: lower 0 and upper 0 give 0 &gt;= -0.0001, so upper becomes 0.0001.
    ''' </summary>
    Private Sub 消費6下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費6下限NumericUpDown.ValueChanged
        If 消費6下限NumericUpDown.Value >= 消費6上限NumericUpDown.Value - 0.0001 Then
            消費6上限NumericUpDown.Value = 消費6下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Code that sets both of step 5's bounds to a valid pair ends with those values whichever
    ''' bound it writes first. An inverted pair such as 0.8 and 0.5 is rewritten.
    ''' </summary>
    Private Sub 消費5下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費5下限NumericUpDown.ValueChanged
        If 消費5下限NumericUpDown.Value >= 消費5上限NumericUpDown.Value - 0.0001 Then
            消費5上限NumericUpDown.Value = 消費5下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: lower moved to 0.9999 while upper is 0.95 gives upper 1. The upper control's
    ''' Maximum must allow that value.
    ''' </summary>
    Private Sub 消費4下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費4下限NumericUpDown.ValueChanged
        If 消費4下限NumericUpDown.Value >= 消費4上限NumericUpDown.Value - 0.0001 Then
            消費4上限NumericUpDown.Value = 消費4下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Re-entering the number step 3's lower bound already holds raises no ValueChanged, so this
    ''' handler does not run at all.
    ''' </summary>
    Private Sub 消費3下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費3下限NumericUpDown.ValueChanged
        If 消費3下限NumericUpDown.Value >= 消費3上限NumericUpDown.Value - 0.0001 Then
            消費3上限NumericUpDown.Value = 消費3下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: lower 0.45 and upper 0.46 give 0.45 &gt;= 0.4599, which is false, so step 2 keeps
    ''' both values.
    ''' </summary>
    Private Sub 消費2下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費2下限NumericUpDown.ValueChanged
        If 消費2下限NumericUpDown.Value >= 消費2上限NumericUpDown.Value - 0.0001 Then
            消費2上限NumericUpDown.Value = 消費2下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Step 1 repeats the rule of the other seventeen lower handlers, so changing the rule means
    ''' editing all eighteen.
    ''' </summary>
    Private Sub 消費1下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費1下限NumericUpDown.ValueChanged
        ' Example: lower 0.0999 with upper 0.05 gives upper 0.1. The nested upper handler then
        ' leaves lower at 0.0999.
        If 消費1下限NumericUpDown.Value >= 消費1上限NumericUpDown.Value - 0.0001 Then
            消費1上限NumericUpDown.Value = 消費1下限NumericUpDown.Value + 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the 下限 handlers. When step 50's upper bound drops to within 0.0001 of its lower
    ''' bound, the lower bound is pushed down so the gap is kept. Every 上限 handler that follows
    ''' applies the same rule to its own step.
    ''' </summary>
    Private Sub 消費50上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費50上限NumericUpDown.ValueChanged
        ' As with the lower-bound test, the arithmetic is done in Double and converted back to
        ' Decimal on assignment. The test uses <=, so an exact 0.0001 gap also reassigns the lower
        ' bound. Example: upper 0.3 and lower 0.35 give 0.3 <= 0.3501, so lower becomes 0.2999.
        ' Assigning a lower bound below its control's Minimum throws ArgumentOutOfRangeException,
        ' so the lower control's Minimum must sit at least 0.0001 below the upper control's
        ' Minimum.
        If 消費50上限NumericUpDown.Value <= 消費50下限NumericUpDown.Value + 0.0001 Then
            消費50下限NumericUpDown.Value = 消費50上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' This check runs when step 49's upper value changes. Raising the lower value does not run it.
    ''' </summary>
    Private Sub 消費49上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費49上限NumericUpDown.ValueChanged
        ' Example: upper 0.7 with lower 0.8 gives 0.7 <= 0.8001, so lower becomes 0.6999.
        If 消費49上限NumericUpDown.Value <= 消費49下限NumericUpDown.Value + 0.0001 Then
            消費49下限NumericUpDown.Value = 消費49上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Raising the upper bound only widens the gap, so for step 48 an increase never reaches the
    ''' assignment once the pair is valid.
    ''' </summary>
    Private Sub 消費48上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費48上限NumericUpDown.ValueChanged
        ' Example: upper 0.6 with lower 0.2 gives 0.6 <= 0.2001, which is false, so lower is left
        ' alone.
        If 消費48上限NumericUpDown.Value <= 消費48下限NumericUpDown.Value + 0.0001 Then
            消費48下限NumericUpDown.Value = 消費48上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Only the lower control is written. Step 47's upper value stays as entered, and the lower one
    ''' sits 0.0001 beneath it when pulled down.
    ''' </summary>
    Private Sub 消費47上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費47上限NumericUpDown.ValueChanged
        If 消費47上限NumericUpDown.Value <= 消費47下限NumericUpDown.Value + 0.0001 Then
            消費47下限NumericUpDown.Value = 消費47上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Assigning the lower value raises that control's ValueChanged, so any handler attached to
    ''' step 46's lower bound runs before this one returns.
    ''' </summary>
    Private Sub 消費46上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費46上限NumericUpDown.ValueChanged
        If 消費46上限NumericUpDown.Value <= 消費46下限NumericUpDown.Value + 0.0001 Then
            消費46下限NumericUpDown.Value = 消費46上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0 with lower 0 gives 0 &lt;= 0.0001, so lower becomes -0.0001, which the
    ''' lower control's Minimum must allow.
    ''' </summary>
    Private Sub 消費45上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費45上限NumericUpDown.ValueChanged
        If 消費45上限NumericUpDown.Value <= 消費45下限NumericUpDown.Value + 0.0001 Then
            消費45下限NumericUpDown.Value = 消費45上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Code that writes step 44's upper bound lands here too. Loading upper 0.3 over an existing
    ''' lower of 0.5 leaves lower at 0.2999, not 0.5.
    ''' </summary>
    Private Sub 消費44上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費44上限NumericUpDown.ValueChanged
        If 消費44上限NumericUpDown.Value <= 消費44下限NumericUpDown.Value + 0.0001 Then
            消費44下限NumericUpDown.Value = 消費44上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper stepped from 0.9 down to 0.1 with lower 0.4 gives 0.1 &lt;= 0.4001, so lower
    ''' drops to 0.0999 in one assignment.
    ''' </summary>
    Private Sub 消費43上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費43上限NumericUpDown.ValueChanged
        If 消費43上限NumericUpDown.Value <= 消費43下限NumericUpDown.Value + 0.0001 Then
            消費43下限NumericUpDown.Value = 消費43上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Sender and e are unused. The handler names step 42's controls directly, so it cannot serve
    ''' another step through its Handles clause.
    ''' </summary>
    Private Sub 消費42上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費42上限NumericUpDown.ValueChanged
        If 消費42上限NumericUpDown.Value <= 消費42下限NumericUpDown.Value + 0.0001 Then
            消費42下限NumericUpDown.Value = 消費42上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.55 with lower 0.54 gives 0.55 &lt;= 0.5401, which is false, so the 0.01 gap
    ''' is kept.
    ''' </summary>
    Private Sub 消費41上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費41上限NumericUpDown.ValueChanged
        If 消費41上限NumericUpDown.Value <= 消費41下限NumericUpDown.Value + 0.0001 Then
            消費41下限NumericUpDown.Value = 消費41上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' If step 40's lower bound is later raised past the upper one, this handler does not run, so
    ''' the pair stays as set until the upper value changes again.
    ''' </summary>
    Private Sub 消費40上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費40上限NumericUpDown.ValueChanged
        If 消費40上限NumericUpDown.Value <= 消費40下限NumericUpDown.Value + 0.0001 Then
            消費40下限NumericUpDown.Value = 消費40上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 1 with lower 1 gives 1 &lt;= 1.0001, so lower becomes 0.9999.
    ''' </summary>
    Private Sub 消費39上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費39上限NumericUpDown.ValueChanged
        If 消費39上限NumericUpDown.Value <= 消費39下限NumericUpDown.Value + 0.0001 Then
            消費39下限NumericUpDown.Value = 消費39上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Typed text reaches this handler when step 38's control commits it, such as when focus leaves
    ''' it, not on each keystroke.
    ''' </summary>
    Private Sub 消費38上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費38上限NumericUpDown.ValueChanged
        If 消費38上限NumericUpDown.Value <= 消費38下限NumericUpDown.Value + 0.0001 Then
            消費38下限NumericUpDown.Value = 消費38上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.2 with lower 0.25 gives 0.2 &lt;= 0.2501, so lower becomes 0.1999.
    ''' </summary>
    Private Sub 消費37上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費37上限NumericUpDown.ValueChanged
        If 消費37上限NumericUpDown.Value <= 消費37下限NumericUpDown.Value + 0.0001 Then
            消費37下限NumericUpDown.Value = 消費37上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Negative bounds use the same arithmetic if the controls allow them. Upper -0.5 with lower
    ''' -0.4 gives lower -0.5001.
    ''' </summary>
    Private Sub 消費36上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費36上限NumericUpDown.ValueChanged
        If 消費36上限NumericUpDown.Value <= 消費36下限NumericUpDown.Value + 0.0001 Then
            消費36下限NumericUpDown.Value = 消費36上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.35 with lower 0.1 gives 0.35 &lt;= 0.1001, which is false, so nothing
    ''' changes.
    ''' </summary>
    Private Sub 消費35上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費35上限NumericUpDown.ValueChanged
        If 消費35上限NumericUpDown.Value <= 消費35下限NumericUpDown.Value + 0.0001 Then
            消費35下限NumericUpDown.Value = 消費35上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Only a change to the upper value runs this check, so for step 34 writing lower 0.8 and then
    ''' upper 0.5 ends with lower 0.4999.
    ''' </summary>
    Private Sub 消費34上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費34上限NumericUpDown.ValueChanged
        If 消費34上限NumericUpDown.Value <= 消費34下限NumericUpDown.Value + 0.0001 Then
            消費34下限NumericUpDown.Value = 消費34上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.15 with lower 0.16 gives 0.15 &lt;= 0.1601, so lower becomes 0.1499.
    ''' </summary>
    Private Sub 消費33上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費33上限NumericUpDown.ValueChanged
        If 消費33上限NumericUpDown.Value <= 消費33下限NumericUpDown.Value + 0.0001 Then
            消費33下限NumericUpDown.Value = 消費33上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' If the assignment throws, step 32's lower value is unchanged and the exception reaches
    ''' whatever code set the upper value.
    ''' </summary>
    Private Sub 消費32上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費32上限NumericUpDown.ValueChanged
        If 消費32上限NumericUpDown.Value <= 消費32下限NumericUpDown.Value + 0.0001 Then
            消費32下限NumericUpDown.Value = 消費32上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.48 with lower 0.3 gives 0.48 &lt;= 0.3001, which is false.
    ''' </summary>
    Private Sub 消費31上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費31上限NumericUpDown.ValueChanged
        If 消費31上限NumericUpDown.Value <= 消費31下限NumericUpDown.Value + 0.0001 Then
            消費31下限NumericUpDown.Value = 消費31上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Each arrow click on step 30's upper control changes it by the control's Increment and runs
    ''' this check once.
    ''' </summary>
    Private Sub 消費30上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費30上限NumericUpDown.ValueChanged
        If 消費30上限NumericUpDown.Value <= 消費30下限NumericUpDown.Value + 0.0001 Then
            消費30下限NumericUpDown.Value = 消費30上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.05 with lower 0.07 gives 0.05 &lt;= 0.0701, so lower becomes 0.0499.
    ''' </summary>
    Private Sub 消費29上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費29上限NumericUpDown.ValueChanged
        If 消費29上限NumericUpDown.Value <= 消費29下限NumericUpDown.Value + 0.0001 Then
            消費29下限NumericUpDown.Value = 消費29上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' After the assignment, step 28's lower value sits 0.0001 below upper, whatever it was before.
    ''' </summary>
    Private Sub 消費28上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費28上限NumericUpDown.ValueChanged
        If 消費28上限NumericUpDown.Value <= 消費28下限NumericUpDown.Value + 0.0001 Then
            消費28下限NumericUpDown.Value = 消費28上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.66 with lower 0.9 gives 0.66 &lt;= 0.9001, so lower becomes 0.6599.
    ''' </summary>
    Private Sub 消費27上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費27上限NumericUpDown.ValueChanged
        If 消費27上限NumericUpDown.Value <= 消費27下限NumericUpDown.Value + 0.0001 Then
            消費27下限NumericUpDown.Value = 消費27上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Dropping step 26's upper bound below its lower bound cannot leave the pair inverted, because
    ''' this assignment moves lower beneath it.
    ''' </summary>
    Private Sub 消費26上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費26上限NumericUpDown.ValueChanged
        If 消費26上限NumericUpDown.Value <= 消費26下限NumericUpDown.Value + 0.0001 Then
            消費26下限NumericUpDown.Value = 消費26上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.42 with lower 0.42 gives 0.42 &lt;= 0.4201, so lower becomes 0.4199.
    ''' </summary>
    Private Sub 消費25上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費25上限NumericUpDown.ValueChanged
        If 消費25上限NumericUpDown.Value <= 消費25下限NumericUpDown.Value + 0.0001 Then
            消費25下限NumericUpDown.Value = 消費25上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' The handler reads only the two controls, so calling it directly with any arguments applies
    ''' the same check to step 24.
    ''' </summary>
    Private Sub 消費24上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費24上限NumericUpDown.ValueChanged
        If 消費24上限NumericUpDown.Value <= 消費24下限NumericUpDown.Value + 0.0001 Then
            消費24下限NumericUpDown.Value = 消費24上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.8 with lower 0.1 gives 0.8 &lt;= 0.1001, which is false, so lower is left
    ''' alone.
    ''' </summary>
    Private Sub 消費23上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費23上限NumericUpDown.ValueChanged
        If 消費23上限NumericUpDown.Value <= 消費23下限NumericUpDown.Value + 0.0001 Then
            消費23下限NumericUpDown.Value = 消費23上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' The lower value is written inside the upper control's event, so step 22's lower control
    ''' already shows its new value when the click or commit finishes.
    ''' </summary>
    Private Sub 消費22上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費22上限NumericUpDown.ValueChanged
        If 消費22上限NumericUpDown.Value <= 消費22下限NumericUpDown.Value + 0.0001 Then
            消費22下限NumericUpDown.Value = 消費22上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.111 with lower 0.2 gives 0.111 &lt;= 0.2001, so lower becomes 0.1109.
    ''' </summary>
    Private Sub 消費21上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費21上限NumericUpDown.ValueChanged
        If 消費21上限NumericUpDown.Value <= 消費21下限NumericUpDown.Value + 0.0001 Then
            消費21下限NumericUpDown.Value = 消費21上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' A change that leaves a gap wider than 0.0001 ends the handler without touching either of
    ''' step 20's controls.
    ''' </summary>
    Private Sub 消費20上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費20上限NumericUpDown.ValueChanged
        If 消費20上限NumericUpDown.Value <= 消費20下限NumericUpDown.Value + 0.0001 Then
            消費20下限NumericUpDown.Value = 消費20上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Step 19 ends the run of upper-only checks in this file. From step 18 down, both bounds have
    ''' handlers, as the next summary describes.
    ''' </summary>
    Private Sub 消費19上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費19上限NumericUpDown.ValueChanged
        ' Example: upper 0.3333 with lower 0.4 gives 0.3333 <= 0.4001, so lower becomes 0.3332.
        If 消費19上限NumericUpDown.Value <= 消費19下限NumericUpDown.Value + 0.0001 Then
            消費19下限NumericUpDown.Value = 消費19上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' For steps 1 to 18 this handler and the matching 下限 handler feed each other. Each assignment
    ''' raises the other control's ValueChanged, so the partner handler runs inside this one before
    ''' it returns. A change to either bound can therefore rewrite both before control goes back to
    ''' the user.
    ''' </summary>
    Private Sub 消費18上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費18上限NumericUpDown.ValueChanged
        ' Example: upper lowered to 0.2 with lower 0.5 gives lower 0.1999. The nested lower
        ' handler then sees a gap of about 0.0001 and at most writes back the upper value already
        ' held.
        If 消費18上限NumericUpDown.Value <= 消費18下限NumericUpDown.Value + 0.0001 Then
            消費18下限NumericUpDown.Value = 消費18上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.6 with lower 0.65 gives 0.6 &lt;= 0.6501, so lower becomes 0.5999.
    ''' </summary>
    Private Sub 消費17上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費17上限NumericUpDown.ValueChanged
        If 消費17上限NumericUpDown.Value <= 消費17下限NumericUpDown.Value + 0.0001 Then
            消費17下限NumericUpDown.Value = 消費17上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' For step 16, moving lower runs the lower handler, which can move upper only to the value it
    ''' already holds, so one edit never bounces more than once.
    ''' </summary>
    Private Sub 消費16上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費16上限NumericUpDown.ValueChanged
        If 消費16上限NumericUpDown.Value <= 消費16下限NumericUpDown.Value + 0.0001 Then
            消費16下限NumericUpDown.Value = 消費16上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.9 with lower 0.3 gives 0.9 &lt;= 0.3001, which is false, so nothing
    ''' changes.
    ''' </summary>
    Private Sub 消費15上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費15上限NumericUpDown.ValueChanged
        If 消費15上限NumericUpDown.Value <= 消費15下限NumericUpDown.Value + 0.0001 Then
            消費15下限NumericUpDown.Value = 消費15上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Raising step 14's upper value never reaches the assignment once the pair is valid, so the
    ''' nested lower handler only runs on decreases.
    ''' </summary>
    Private Sub 消費14上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費14上限NumericUpDown.ValueChanged
        If 消費14上限NumericUpDown.Value <= 消費14下限NumericUpDown.Value + 0.0001 Then
            消費14下限NumericUpDown.Value = 消費14上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0 with lower 0 gives lower -0.0001. The nested lower handler then leaves
    ''' upper at 0.
    ''' </summary>
    Private Sub 消費13上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費13上限NumericUpDown.ValueChanged
        If 消費13上限NumericUpDown.Value <= 消費13下限NumericUpDown.Value + 0.0001 Then
            消費13下限NumericUpDown.Value = 消費13上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.75 with lower 0.7 gives 0.75 &lt;= 0.7001, which is false.
    ''' </summary>
    Private Sub 消費12上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費12上限NumericUpDown.ValueChanged
        If 消費12上限NumericUpDown.Value <= 消費12下限NumericUpDown.Value + 0.0001 Then
            消費12下限NumericUpDown.Value = 消費12上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Step 11's upper value survives the nested lower handler, because that handler's test
    ''' compares against this same upper value.
    ''' </summary>
    Private Sub 消費11上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費11上限NumericUpDown.ValueChanged
        If 消費11上限NumericUpDown.Value <= 消費11下限NumericUpDown.Value + 0.0001 Then
            消費11下限NumericUpDown.Value = 消費11上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.12 with lower 0.2 gives 0.12 &lt;= 0.2001, so lower becomes 0.1199.
    ''' </summary>
    Private Sub 消費10上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費10上限NumericUpDown.ValueChanged
        If 消費10上限NumericUpDown.Value <= 消費10下限NumericUpDown.Value + 0.0001 Then
            消費10下限NumericUpDown.Value = 消費10上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' If 0.0001 below step 9's upper value is under the lower control's Minimum, the assignment
    ''' throws and the lower value stays as it was.
    ''' </summary>
    Private Sub 消費9上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費9上限NumericUpDown.ValueChanged
        If 消費9上限NumericUpDown.Value <= 消費9下限NumericUpDown.Value + 0.0001 Then
            消費9下限NumericUpDown.Value = 消費9上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.5 with lower 0.45 gives 0.5 &lt;= 0.4501, which is false.
    ''' </summary>
    Private Sub 消費8上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費8上限NumericUpDown.ValueChanged
        If 消費8上限NumericUpDown.Value <= 消費8下限NumericUpDown.Value + 0.0001 Then
            消費8下限NumericUpDown.Value = 消費8上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Sender and e are unused. The handler names step 7's controls directly, so sharing it through
    ''' Handles would still change only step 7.
    ''' </summary>
    Private Sub 消費7上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費7上限NumericUpDown.ValueChanged
        If 消費7上限NumericUpDown.Value <= 消費7下限NumericUpDown.Value + 0.0001 Then
            消費7下限NumericUpDown.Value = 消費7上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.01 with lower 0.02 gives 0.01 &lt;= 0.0201, so lower becomes 0.0099.
    ''' </summary>
    Private Sub 消費6上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費6上限NumericUpDown.ValueChanged
        If 消費6上限NumericUpDown.Value <= 消費6下限NumericUpDown.Value + 0.0001 Then
            消費6下限NumericUpDown.Value = 消費6上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Lowering step 5's upper value to exactly its lower value still moves lower, so the two
    ''' bounds never end up equal.
    ''' </summary>
    Private Sub 消費5上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費5上限NumericUpDown.ValueChanged
        If 消費5上限NumericUpDown.Value <= 消費5下限NumericUpDown.Value + 0.0001 Then
            消費5下限NumericUpDown.Value = 消費5上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.95 with lower 0.2 gives 0.95 &lt;= 0.2001, which is false.
    ''' </summary>
    Private Sub 消費4上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費4上限NumericUpDown.ValueChanged
        If 消費4上限NumericUpDown.Value <= 消費4下限NumericUpDown.Value + 0.0001 Then
            消費4下限NumericUpDown.Value = 消費4上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Re-entering the number step 3's upper bound already holds raises no ValueChanged, so this
    ''' handler does not run.
    ''' </summary>
    Private Sub 消費3上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費3上限NumericUpDown.ValueChanged
        If 消費3上限NumericUpDown.Value <= 消費3下限NumericUpDown.Value + 0.0001 Then
            消費3下限NumericUpDown.Value = 消費3上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' Example: upper 0.64 with lower 0.7 gives 0.64 &lt;= 0.7001, so lower becomes 0.6399.
    ''' </summary>
    Private Sub 消費2上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費2上限NumericUpDown.ValueChanged
        If 消費2上限NumericUpDown.Value <= 消費2下限NumericUpDown.Value + 0.0001 Then
            消費2下限NumericUpDown.Value = 消費2上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' The same 0.0001 literal appears in every handler in this file, so changing the minimum gap
    ''' means editing all sixty-eight handlers.
    ''' </summary>
    Private Sub 消費1上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 消費1上限NumericUpDown.ValueChanged
        ' Example: upper 0.2 with lower 0.3 gives lower 0.1999. The nested lower handler then
        ' leaves upper at 0.2.
        If 消費1上限NumericUpDown.Value <= 消費1下限NumericUpDown.Value + 0.0001 Then
            消費1下限NumericUpDown.Value = 消費1上限NumericUpDown.Value - 0.0001
        End If
    End Sub

    ''' <summary>
    ''' FileOk is raised only after the user confirms a file name, and before the dialog closes.
    ''' Cancelling the dialog never raises it, so nothing is saved in that case. e.Cancel is left
    ''' False, so the dialog closes once ファイル保存処理 returns.
    ''' </summary>
    Private Sub 乱数設定保存SaveFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles 乱数設定保存SaveFileDialog.FileOk
        ファイル保存処理()
    End Sub

End Class
