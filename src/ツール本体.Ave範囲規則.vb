' Keeps this form's paired lower and upper NumericUpDown inputs in order, and lets a double-click
' on a label set a pair to fixed values. Each Ave pair has two ValueChanged handlers; when one
' side crosses its partner, the handler pushes the partner. Assigning Value fires the partner's
' own handler, so every adjustment is checked again from the other side. The chain ends once an
' assignment writes back a value the control already holds, because NumericUpDown raises
' ValueChanged only on a real change. The Ave1–Ave12 下限/上限 pairs keep a gap of at least 0.0001,
' the Ave消費1/消費2 pairs at least 1, and the 乱数列表示 range lets its bounds be equal.
Partial Public Class ツール本体
    Inherits Form

#Region "FormClosingイベントハンドラー"
    ''' <summary>
    ''' Runs when the form starts to close and sets 乱数検索Button's caption to 乱数検索, whatever text it
    ''' held before; nothing else is reset here and closing is not cancelled.
    ''' </summary>
    Private Sub ツール本体_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        乱数検索Button.Text = "乱数検索"
    End Sub
#End Region

#Region "乱数設定値表示部分"

    ''' <summary>
    ''' Raising Ave12下限 to within 0.0001 of Ave12上限, or past it, moves the upper bound to exactly
    ''' lower + 0.0001. Example: lower 0.5000, upper 0.5003, and lower is set to 0.5003. Since
    ''' 0.5003 &gt;= 0.5002, upper becomes 0.5004. That fires the upper handler, which sets lower to
    ''' 0.5004 - 0.0001 = 0.5003, the value it already has, so no event follows and the chain stops.
    ''' </summary>
    Private Sub Ave12下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave12下限NumericUpDown.ValueChanged
        ' The test uses >=, so a gap of exactly 0.0001 also matches; the assignment then writes
        ' back the same upper value and changes nothing. Lowering the bound only widens the gap
        ' and never matches.
        If Ave12下限NumericUpDown.Value >= Ave12上限NumericUpDown.Value - 0.0001 Then
            ' The upper control's Maximum must allow lower + 0.0001, because NumericUpDown throws
            ' ArgumentOutOfRangeException for a Value outside Minimum..Maximum.
            Ave12上限NumericUpDown.Value = Ave12下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same rule for Ave11: the upper bound is lifted so that it stays 0.0001 above the lower one.
    ''' </summary>
    Private Sub Ave11下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave11下限NumericUpDown.ValueChanged
        If Ave11下限NumericUpDown.Value >= Ave11上限NumericUpDown.Value - 0.0001 Then
            Ave11上限NumericUpDown.Value = Ave11下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same rule for Ave10. Example: upper 0.1 and lower raised from 0.05 to 0.2. Since 0.2 &gt;=
    ''' 0.0999, upper becomes 0.2001.
    ''' </summary>
    Private Sub Ave10下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave10下限NumericUpDown.ValueChanged
        If Ave10下限NumericUpDown.Value >= Ave10上限NumericUpDown.Value - 0.0001 Then
            Ave10上限NumericUpDown.Value = Ave10下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave9 pair.
    ''' </summary>
    Private Sub Ave9下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave9下限NumericUpDown.ValueChanged
        If Ave9下限NumericUpDown.Value >= Ave9上限NumericUpDown.Value - 0.0001 Then
            Ave9上限NumericUpDown.Value = Ave9下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave8 pair.
    ''' </summary>
    Private Sub Ave8下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave8下限NumericUpDown.ValueChanged
        If Ave8下限NumericUpDown.Value >= Ave8上限NumericUpDown.Value - 0.0001 Then
            Ave8上限NumericUpDown.Value = Ave8下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave7 pair.
    ''' </summary>
    Private Sub Ave7下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave7下限NumericUpDown.ValueChanged
        If Ave7下限NumericUpDown.Value >= Ave7上限NumericUpDown.Value - 0.0001 Then
            Ave7上限NumericUpDown.Value = Ave7下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave6 pair.
    ''' </summary>
    Private Sub Ave6下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave6下限NumericUpDown.ValueChanged
        If Ave6下限NumericUpDown.Value >= Ave6上限NumericUpDown.Value - 0.0001 Then
            Ave6上限NumericUpDown.Value = Ave6下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave5 pair.
    ''' </summary>
    Private Sub Ave5下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave5下限NumericUpDown.ValueChanged
        If Ave5下限NumericUpDown.Value >= Ave5上限NumericUpDown.Value - 0.0001 Then
            Ave5上限NumericUpDown.Value = Ave5下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave4 pair.
    ''' </summary>
    Private Sub Ave4下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave4下限NumericUpDown.ValueChanged
        If Ave4下限NumericUpDown.Value >= Ave4上限NumericUpDown.Value - 0.0001 Then
            Ave4上限NumericUpDown.Value = Ave4下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave3 pair.
    ''' </summary>
    Private Sub Ave3下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave3下限NumericUpDown.ValueChanged
        If Ave3下限NumericUpDown.Value >= Ave3上限NumericUpDown.Value - 0.0001 Then
            Ave3上限NumericUpDown.Value = Ave3下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave2 pair.
    ''' </summary>
    Private Sub Ave2下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave2下限NumericUpDown.ValueChanged
        If Ave2下限NumericUpDown.Value >= Ave2上限NumericUpDown.Value - 0.0001 Then
            Ave2上限NumericUpDown.Value = Ave2下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same 0.0001 upward push, applied to the Ave1 pair; the Ave1Label double-click below also
    ''' passes through here when it sets the lower bound to 0.
    ''' </summary>
    Private Sub Ave1下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave1下限NumericUpDown.ValueChanged
        If Ave1下限NumericUpDown.Value >= Ave1上限NumericUpDown.Value - 0.0001 Then
            Ave1上限NumericUpDown.Value = Ave1下限NumericUpDown.Value + 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the lower-bound handlers. Lowering Ave10上限 to within 0.0001 of Ave10下限, or below
    ''' it, drags the lower bound to upper - 0.0001. Example: lower 0.3, and upper is set to 0.25.
    ''' Since 0.25 &lt;= 0.3001, lower becomes 0.2499. The lower handler then sets upper to 0.2499 +
    ''' 0.0001 = 0.25, which is unchanged, so the chain stops.
    ''' </summary>
    Private Sub Ave10上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave10上限NumericUpDown.ValueChanged
        ' Using <= means an exact 0.0001 gap also matches, which only rewrites the current lower
        ' value; raising the upper bound never matches.
        If Ave10上限NumericUpDown.Value <= Ave10下限NumericUpDown.Value + 0.0001 Then
            ' The lower control's Minimum must allow upper - 0.0001. For example, if that Minimum
            ' were 0, an upper value under 0.0001 would ask for a negative lower value, which
            ' NumericUpDown rejects.
            Ave10下限NumericUpDown.Value = Ave10上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag for Ave9: the lower bound is kept at least 0.0001 under the upper bound.
    ''' </summary>
    Private Sub Ave9上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave9上限NumericUpDown.ValueChanged
        If Ave9上限NumericUpDown.Value <= Ave9下限NumericUpDown.Value + 0.0001 Then
            Ave9下限NumericUpDown.Value = Ave9上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave8 pair.
    ''' </summary>
    Private Sub Ave8上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave8上限NumericUpDown.ValueChanged
        If Ave8上限NumericUpDown.Value <= Ave8下限NumericUpDown.Value + 0.0001 Then
            Ave8下限NumericUpDown.Value = Ave8上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave7 pair.
    ''' </summary>
    Private Sub Ave7上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave7上限NumericUpDown.ValueChanged
        If Ave7上限NumericUpDown.Value <= Ave7下限NumericUpDown.Value + 0.0001 Then
            Ave7下限NumericUpDown.Value = Ave7上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave6 pair.
    ''' </summary>
    Private Sub Ave6上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave6上限NumericUpDown.ValueChanged
        If Ave6上限NumericUpDown.Value <= Ave6下限NumericUpDown.Value + 0.0001 Then
            Ave6下限NumericUpDown.Value = Ave6上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave5 pair.
    ''' </summary>
    Private Sub Ave5上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave5上限NumericUpDown.ValueChanged
        If Ave5上限NumericUpDown.Value <= Ave5下限NumericUpDown.Value + 0.0001 Then
            Ave5下限NumericUpDown.Value = Ave5上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave4 pair.
    ''' </summary>
    Private Sub Ave4上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave4上限NumericUpDown.ValueChanged
        If Ave4上限NumericUpDown.Value <= Ave4下限NumericUpDown.Value + 0.0001 Then
            Ave4下限NumericUpDown.Value = Ave4上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave3 pair.
    ''' </summary>
    Private Sub Ave3上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave3上限NumericUpDown.ValueChanged
        If Ave3上限NumericUpDown.Value <= Ave3下限NumericUpDown.Value + 0.0001 Then
            Ave3下限NumericUpDown.Value = Ave3上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave2 pair.
    ''' </summary>
    Private Sub Ave2上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave2上限NumericUpDown.ValueChanged
        If Ave2上限NumericUpDown.Value <= Ave2下限NumericUpDown.Value + 0.0001 Then
            Ave2下限NumericUpDown.Value = Ave2上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' Same downward drag, applied to the Ave1 pair; together with the handler above, it holds
    ''' Ave1下限 + 0.0001 &lt;= Ave1上限 after any edit to either control.
    ''' </summary>
    Private Sub Ave1上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave1上限NumericUpDown.ValueChanged
        If Ave1上限NumericUpDown.Value <= Ave1下限NumericUpDown.Value + 0.0001 Then
            Ave1下限NumericUpDown.Value = Ave1上限NumericUpDown.Value - 0.0001
        End If
    End Sub
    ''' <summary>
    ''' A double-click on the 消費1 label sets 消費1下限 to 0 and then 消費1上限 to 1. Both values must lie
    ''' within their controls' Minimum..Maximum, or the Value setter throws.
    ''' </summary>
    Private Sub 消費1Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費1Label.DoubleClick
        消費1下限NumericUpDown.Value = 0 : 消費1上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 and 1 reset for the 消費2 pair.
    ''' </summary>
    Private Sub 消費2Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費2Label.DoubleClick
        消費2下限NumericUpDown.Value = 0 : 消費2上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費3Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費3Label.DoubleClick
        消費3下限NumericUpDown.Value = 0 : 消費3上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費4Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費4Label.DoubleClick
        消費4下限NumericUpDown.Value = 0 : 消費4上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費5Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費5Label.DoubleClick
        消費5下限NumericUpDown.Value = 0 : 消費5上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費6Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費6Label.DoubleClick
        消費6下限NumericUpDown.Value = 0 : 消費6上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費7Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費7Label.DoubleClick
        消費7下限NumericUpDown.Value = 0 : 消費7上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費8Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費8Label.DoubleClick
        消費8下限NumericUpDown.Value = 0 : 消費8上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費9Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費9Label.DoubleClick
        消費9下限NumericUpDown.Value = 0 : 消費9上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 and 1 reset for the 消費10 pair; every 消費N label from 1 to 50 follows this pattern with
    ''' its own pair of controls.
    ''' </summary>
    Private Sub 消費10Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費10Label.DoubleClick
        消費10下限NumericUpDown.Value = 0 : 消費10上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費11Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費11Label.DoubleClick
        消費11下限NumericUpDown.Value = 0 : 消費11上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費12Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費12Label.DoubleClick
        消費12下限NumericUpDown.Value = 0 : 消費12上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費13Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費13Label.DoubleClick
        消費13下限NumericUpDown.Value = 0 : 消費13上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費14Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費14Label.DoubleClick
        消費14下限NumericUpDown.Value = 0 : 消費14上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費15Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費15Label.DoubleClick
        消費15下限NumericUpDown.Value = 0 : 消費15上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費16Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費16Label.DoubleClick
        消費16下限NumericUpDown.Value = 0 : 消費16上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費17Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費17Label.DoubleClick
        消費17下限NumericUpDown.Value = 0 : 消費17上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費18Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費18Label.DoubleClick
        消費18下限NumericUpDown.Value = 0 : 消費18上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費19Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費19Label.DoubleClick
        消費19下限NumericUpDown.Value = 0 : 消費19上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same reset for 消費20: lower 0 first, then upper 1.
    ''' </summary>
    Private Sub 消費20Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費20Label.DoubleClick
        消費20下限NumericUpDown.Value = 0 : 消費20上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費21Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費21Label.DoubleClick
        消費21下限NumericUpDown.Value = 0 : 消費21上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費22Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費22Label.DoubleClick
        消費22下限NumericUpDown.Value = 0 : 消費22上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費23Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費23Label.DoubleClick
        消費23下限NumericUpDown.Value = 0 : 消費23上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費24Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費24Label.DoubleClick
        消費24下限NumericUpDown.Value = 0 : 消費24上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費25Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費25Label.DoubleClick
        消費25下限NumericUpDown.Value = 0 : 消費25上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費26Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費26Label.DoubleClick
        消費26下限NumericUpDown.Value = 0 : 消費26上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費27Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費27Label.DoubleClick
        消費27下限NumericUpDown.Value = 0 : 消費27上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費28Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費28Label.DoubleClick
        消費28下限NumericUpDown.Value = 0 : 消費28上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費29Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費29Label.DoubleClick
        消費29下限NumericUpDown.Value = 0 : 消費29上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same reset for 消費30: lower 0 first, then upper 1.
    ''' </summary>
    Private Sub 消費30Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費30Label.DoubleClick
        消費30下限NumericUpDown.Value = 0 : 消費30上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費31Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費31Label.DoubleClick
        消費31下限NumericUpDown.Value = 0 : 消費31上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費32Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費32Label.DoubleClick
        消費32下限NumericUpDown.Value = 0 : 消費32上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費33Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費33Label.DoubleClick
        消費33下限NumericUpDown.Value = 0 : 消費33上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費34Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費34Label.DoubleClick
        消費34下限NumericUpDown.Value = 0 : 消費34上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費35Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費35Label.DoubleClick
        消費35下限NumericUpDown.Value = 0 : 消費35上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費36Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費36Label.DoubleClick
        消費36下限NumericUpDown.Value = 0 : 消費36上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費37Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費37Label.DoubleClick
        消費37下限NumericUpDown.Value = 0 : 消費37上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費38Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費38Label.DoubleClick
        消費38下限NumericUpDown.Value = 0 : 消費38上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費39Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費39Label.DoubleClick
        消費39下限NumericUpDown.Value = 0 : 消費39上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same reset for 消費40: lower 0 first, then upper 1.
    ''' </summary>
    Private Sub 消費40Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費40Label.DoubleClick
        消費40下限NumericUpDown.Value = 0 : 消費40上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費41Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費41Label.DoubleClick
        消費41下限NumericUpDown.Value = 0 : 消費41上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費42Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費42Label.DoubleClick
        消費42下限NumericUpDown.Value = 0 : 消費42上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費43Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費43Label.DoubleClick
        消費43下限NumericUpDown.Value = 0 : 消費43上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費44Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費44Label.DoubleClick
        消費44下限NumericUpDown.Value = 0 : 消費44上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費45Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費45Label.DoubleClick
        消費45下限NumericUpDown.Value = 0 : 消費45上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費46Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費46Label.DoubleClick
        消費46下限NumericUpDown.Value = 0 : 消費46上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費47Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費47Label.DoubleClick
        消費47下限NumericUpDown.Value = 0 : 消費47上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費48Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費48Label.DoubleClick
        消費48下限NumericUpDown.Value = 0 : 消費48上限NumericUpDown.Value = 1
    End Sub
    Private Sub 消費49Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費49Label.DoubleClick
        消費49下限NumericUpDown.Value = 0 : 消費49上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same reset for 消費50, the last of these label handlers.
    ''' </summary>
    Private Sub 消費50Label_DoubleClick(sender As Object, e As EventArgs) Handles 消費50Label.DoubleClick
        消費50下限NumericUpDown.Value = 0 : 消費50上限NumericUpDown.Value = 1
    End Sub

    ''' <summary>
    ''' A double-click sets the Ave1 consumption pair to 2 and 3. Setting 消費1 to 2 runs its handler,
    ''' which lifts 消費2 to 3 only if 消費2 is 3 or less. Setting 消費2 to 3 then runs its handler, which
    ''' sees 3 &lt;= 2 + 1 and writes 2 back into 消費1 with no change. Example: from 5 and 9, the
    ''' test 2 &gt;= 8 fails, then 消費2 becomes 3 and 消費1 stays 2.
    ''' </summary>
    Private Sub Ave1消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave1消費範囲Label.DoubleClick
        Ave1消費1NumericUpDown.Value = 2 : Ave1消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave2 consumption pair, going through its two handlers as traced
    ''' for Ave1.
    ''' </summary>
    Private Sub Ave2消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave2消費範囲Label.DoubleClick
        Ave2消費1NumericUpDown.Value = 2 : Ave2消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave3 consumption pair.
    ''' </summary>
    Private Sub Ave3消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave3消費範囲Label.DoubleClick
        Ave3消費1NumericUpDown.Value = 2 : Ave3消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave4 consumption pair.
    ''' </summary>
    Private Sub Ave4消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave4消費範囲Label.DoubleClick
        Ave4消費1NumericUpDown.Value = 2 : Ave4消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave5 consumption pair.
    ''' </summary>
    Private Sub Ave5消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave5消費範囲Label.DoubleClick
        Ave5消費1NumericUpDown.Value = 2 : Ave5消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave6 consumption pair.
    ''' </summary>
    Private Sub Ave6消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave6消費範囲Label.DoubleClick
        Ave6消費1NumericUpDown.Value = 2 : Ave6消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Same 2 and 3 reset for the Ave7 consumption pair.
    ''' </summary>
    Private Sub Ave7消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave7消費範囲Label.DoubleClick
        Ave7消費1NumericUpDown.Value = 2 : Ave7消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Sets Ave8消費1 to 2 and then Ave8消費2 to 3. Only 消費1's handler takes part here, lifting 消費2 to
    ''' 3 when 消費2 is 3 or less.
    ''' </summary>
    Private Sub Ave8消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave8消費範囲Label.DoubleClick
        Ave8消費1NumericUpDown.Value = 2 : Ave8消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Sets Ave9消費1 to 2, then Ave9消費2 to 3.
    ''' </summary>
    Private Sub Ave9消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave9消費範囲Label.DoubleClick
        Ave9消費1NumericUpDown.Value = 2 : Ave9消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Sets Ave10消費1 to 2, then Ave10消費2 to 3.
    ''' </summary>
    Private Sub Ave10消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave10消費範囲Label.DoubleClick
        Ave10消費1NumericUpDown.Value = 2 : Ave10消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Sets Ave11消費1 to 2, then Ave11消費2 to 3.
    ''' </summary>
    Private Sub Ave11消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave11消費範囲Label.DoubleClick
        Ave11消費1NumericUpDown.Value = 2 : Ave11消費2NumericUpDown.Value = 3
    End Sub
    ''' <summary>
    ''' Sets Ave12消費1 to 2, then Ave12消費2 to 3.
    ''' </summary>
    Private Sub Ave12消費範囲Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave12消費範囲Label.DoubleClick
        Ave12消費1NumericUpDown.Value = 2 : Ave12消費2NumericUpDown.Value = 3
    End Sub

    ''' <summary>
    ''' A double-click resets Ave1 to the range 0 to 1, lower bound first. Example from 0.4 and 0.6:
    ''' setting lower to 0 keeps the gap wide, so the lower handler does nothing. Setting upper to 1
    ''' fails 1 &lt;= 0.0001, so the upper handler does nothing either, and the result is 0 and 1.
    ''' </summary>
    Private Sub Ave1Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave1Label.DoubleClick
        Ave1下限NumericUpDown.Value = 0 : Ave1上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave2, passing through its lower and upper handlers as traced for Ave1.
    ''' </summary>
    Private Sub Ave2Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave2Label.DoubleClick
        Ave2下限NumericUpDown.Value = 0 : Ave2上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave3.
    ''' </summary>
    Private Sub Ave3Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave3Label.DoubleClick
        Ave3下限NumericUpDown.Value = 0 : Ave3上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave4.
    ''' </summary>
    Private Sub Ave4Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave4Label.DoubleClick
        Ave4下限NumericUpDown.Value = 0 : Ave4上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave5.
    ''' </summary>
    Private Sub Ave5Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave5Label.DoubleClick
        Ave5下限NumericUpDown.Value = 0 : Ave5上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave6.
    ''' </summary>
    Private Sub Ave6Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave6Label.DoubleClick
        Ave6下限NumericUpDown.Value = 0 : Ave6上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave7.
    ''' </summary>
    Private Sub Ave7Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave7Label.DoubleClick
        Ave7下限NumericUpDown.Value = 0 : Ave7上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave8.
    ''' </summary>
    Private Sub Ave8Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave8Label.DoubleClick
        Ave8下限NumericUpDown.Value = 0 : Ave8上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave9.
    ''' </summary>
    Private Sub Ave9Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave9Label.DoubleClick
        Ave9下限NumericUpDown.Value = 0 : Ave9上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave10.
    ''' </summary>
    Private Sub Ave10Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave10Label.DoubleClick
        Ave10下限NumericUpDown.Value = 0 : Ave10上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave11; here only the lower-bound handler reacts, when the upper value
    ''' is 0.0001 or less at the moment lower is set.
    ''' </summary>
    Private Sub Ave11Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave11Label.DoubleClick
        Ave11下限NumericUpDown.Value = 0 : Ave11上限NumericUpDown.Value = 1
    End Sub
    ''' <summary>
    ''' Same 0 to 1 reset for Ave12.
    ''' </summary>
    Private Sub Ave12Label_DoubleClick(sender As Object, e As EventArgs) Handles Ave12Label.DoubleClick
        Ave12下限NumericUpDown.Value = 0 : Ave12上限NumericUpDown.Value = 1
    End Sub
#End Region
#Region "乱数列取得モード表示部分"

#Region "乱数列取得モード"

    ''' <summary>
    ''' Keeps the display range in order but, unlike the Ave pairs, allows equal bounds. Raising the
    ''' lower bound to or past the upper bound drags the upper bound to the same value. Example:
    ''' lower goes from 3 to 8 while upper is 5. Since 5 &lt;= 8, upper becomes 8. The upper handler
    ''' then finds 8 &gt;= 8 and writes 8 back to the lower control, which is no change, so the
    ''' chain ends.
    ''' </summary>
    Private Sub 乱数列表示乱数範囲下限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 乱数列表示乱数範囲下限NumericUpDown.ValueChanged
        ' Equality is included, so equal bounds rewrite the upper control with its own value,
        ' which raises no further event.
        If 乱数列表示乱数範囲上限NumericUpDown.Value <= 乱数列表示乱数範囲下限NumericUpDown.Value Then
            乱数列表示乱数範囲上限NumericUpDown.Value = 乱数列表示乱数範囲下限NumericUpDown.Value
        End If
    End Sub
    ''' <summary>
    ''' Mirror for the upper bound: lowering it to or below the lower bound pulls the lower bound
    ''' down to match. Example: lower 6, and upper goes from 10 to 4. Since 6 &gt;= 4, lower becomes
    ''' 4. The lower handler sees 4 &lt;= 4 and writes 4 back to upper, which is no change.
    ''' </summary>
    Private Sub 乱数列表示乱数範囲上限NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles 乱数列表示乱数範囲上限NumericUpDown.ValueChanged
        ' Here too, equal values match and produce a write that changes nothing.
        If 乱数列表示乱数範囲下限NumericUpDown.Value >= 乱数列表示乱数範囲上限NumericUpDown.Value Then
            乱数列表示乱数範囲下限NumericUpDown.Value = 乱数列表示乱数範囲上限NumericUpDown.Value
        End If
    End Sub

#End Region

#End Region


#Region "指定パワポケ値取得モード表示部分"
    ''' <summary>
    ''' Keeps Ave1消費2 at least 1 above Ave1消費1. Raising 消費1 to within 1 of 消費2, or past it, lifts
    ''' 消費2 to 消費1 + 1. Example: with 4 and 6, setting 消費1 to 5 gives 5 &gt;= 5, and 消費2 is
    ''' rewritten as 6, no change. Setting 消費1 to 7 instead makes 消費2 8, whose handler writes 7 back
    ''' into 消費1, also no change.
    ''' </summary>
    Private Sub Ave1消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave1消費1NumericUpDown.ValueChanged

        ' The margin here is 1 rather than the 0.0001 used by the 下限/上限 pairs; the 消費2 control's
        ' Maximum must allow 消費1 + 1.
        If Ave1消費1NumericUpDown.Value >= Ave1消費2NumericUpDown.Value - 1 Then
            Ave1消費2NumericUpDown.Value = Ave1消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Mirror: lowering 消費2 to within 1 of 消費1 pushes 消費1 down to 消費2 - 1. Example: 消費1 is 5 and
    ''' 消費2 goes from 8 to 4. Since 4 &lt;= 6, 消費1 becomes 3. 消費1's handler then finds 3 &gt;= 3 and
    ''' rewrites 消費2 with 4, which is no change.
    ''' </summary>
    Private Sub Ave1消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave1消費2NumericUpDown.ValueChanged
        If Ave1消費2NumericUpDown.Value <= Ave1消費1NumericUpDown.Value + 1 Then
            ' The 消費1 control's Minimum must allow 消費2 - 1; for example, 消費2 set to 1 asks 消費1 for
            ' 0.
            Ave1消費1NumericUpDown.Value = Ave1消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push for Ave2: 消費2 is kept at least 1 above 消費1.
    ''' </summary>
    Private Sub Ave2消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave2消費1NumericUpDown.ValueChanged
        If Ave2消費1NumericUpDown.Value >= Ave2消費2NumericUpDown.Value - 1 Then
            Ave2消費2NumericUpDown.Value = Ave2消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push for Ave2: 消費1 is kept at least 1 below 消費2.
    ''' </summary>
    Private Sub Ave2消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave2消費2NumericUpDown.ValueChanged
        If Ave2消費2NumericUpDown.Value <= Ave2消費1NumericUpDown.Value + 1 Then
            Ave2消費1NumericUpDown.Value = Ave2消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push, applied to the Ave3 consumption pair.
    ''' </summary>
    Private Sub Ave3消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave3消費1NumericUpDown.ValueChanged
        If Ave3消費1NumericUpDown.Value >= Ave3消費2NumericUpDown.Value - 1 Then
            Ave3消費2NumericUpDown.Value = Ave3消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push, applied to the Ave3 consumption pair.
    ''' </summary>
    Private Sub Ave3消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave3消費2NumericUpDown.ValueChanged
        If Ave3消費2NumericUpDown.Value <= Ave3消費1NumericUpDown.Value + 1 Then
            Ave3消費1NumericUpDown.Value = Ave3消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push, applied to the Ave4 consumption pair.
    ''' </summary>
    Private Sub Ave4消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave4消費1NumericUpDown.ValueChanged
        If Ave4消費1NumericUpDown.Value >= Ave4消費2NumericUpDown.Value - 1 Then
            Ave4消費2NumericUpDown.Value = Ave4消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push, applied to the Ave4 consumption pair.
    ''' </summary>
    Private Sub Ave4消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave4消費2NumericUpDown.ValueChanged
        If Ave4消費2NumericUpDown.Value <= Ave4消費1NumericUpDown.Value + 1 Then
            Ave4消費1NumericUpDown.Value = Ave4消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push, applied to the Ave5 consumption pair.
    ''' </summary>
    Private Sub Ave5消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave5消費1NumericUpDown.ValueChanged
        If Ave5消費1NumericUpDown.Value >= Ave5消費2NumericUpDown.Value - 1 Then
            Ave5消費2NumericUpDown.Value = Ave5消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push, applied to the Ave5 consumption pair.
    ''' </summary>
    Private Sub Ave5消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave5消費2NumericUpDown.ValueChanged
        If Ave5消費2NumericUpDown.Value <= Ave5消費1NumericUpDown.Value + 1 Then
            Ave5消費1NumericUpDown.Value = Ave5消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push, applied to the Ave6 consumption pair.
    ''' </summary>
    Private Sub Ave6消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave6消費1NumericUpDown.ValueChanged
        If Ave6消費1NumericUpDown.Value >= Ave6消費2NumericUpDown.Value - 1 Then
            Ave6消費2NumericUpDown.Value = Ave6消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push, applied to the Ave6 consumption pair.
    ''' </summary>
    Private Sub Ave6消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave6消費2NumericUpDown.ValueChanged
        If Ave6消費2NumericUpDown.Value <= Ave6消費1NumericUpDown.Value + 1 Then
            Ave6消費1NumericUpDown.Value = Ave6消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push, applied to the Ave7 consumption pair.
    ''' </summary>
    Private Sub Ave7消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave7消費1NumericUpDown.ValueChanged
        If Ave7消費1NumericUpDown.Value >= Ave7消費2NumericUpDown.Value - 1 Then
            Ave7消費2NumericUpDown.Value = Ave7消費1NumericUpDown.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Same downward push, applied to the Ave7 consumption pair.
    ''' </summary>
    Private Sub Ave7消費2NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave7消費2NumericUpDown.ValueChanged
        If Ave7消費2NumericUpDown.Value <= Ave7消費1NumericUpDown.Value + 1 Then
            Ave7消費1NumericUpDown.Value = Ave7消費2NumericUpDown.Value - 1
        End If

    End Sub
    ''' <summary>
    ''' Same upward push for Ave8. Raising 消費1 to within 1 of 消費2 lifts 消費2 to 消費1 + 1; for example,
    ''' 消費1 set to 9 while 消費2 is 9 gives 消費2 10.
    ''' </summary>
    Private Sub Ave8消費1NumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles Ave8消費1NumericUpDown.ValueChanged
        If Ave8消費1NumericUpDown.Value >= Ave8消費2NumericUpDown.Value - 1 Then
            Ave8消費2NumericUpDown.Value = Ave8消費1NumericUpDown.Value + 1
        End If
    End Sub
#End Region

End Class
