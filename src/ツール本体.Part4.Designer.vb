Partial Class ツール本体
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Ave11上限NumericUpDown.Location = New System.Drawing.Point(491, 217)
        Me.Ave11上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave11上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave11上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave11上限NumericUpDown.Name = "Ave11上限NumericUpDown"
        Me.Ave11上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave11上限NumericUpDown.TabIndex = 87
        Me.Ave11上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave11上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave11CheckBox
        '
        Me.Ave11CheckBox.AutoSize = True
        Me.Ave11CheckBox.Location = New System.Drawing.Point(278, 207)
        Me.Ave11CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave11CheckBox.Name = "Ave11CheckBox"
        Me.Ave11CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave11CheckBox.TabIndex = 80
        Me.Ave11CheckBox.ThreeState = True
        Me.Ave11CheckBox.UseVisualStyleBackColor = True
        '
        'Ave12Label
        '
        Me.Ave12Label.Location = New System.Drawing.Point(426, 269)
        Me.Ave12Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave12Label.Name = "Ave12Label"
        Me.Ave12Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave12Label.TabIndex = 94
        Me.Ave12Label.Text = "<= Ave12 <"
        Me.Ave12Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave12消費2NumericUpDown
        '
        Me.Ave12消費2NumericUpDown.Location = New System.Drawing.Point(332, 280)
        Me.Ave12消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave12消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave12消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave12消費2NumericUpDown.Name = "Ave12消費2NumericUpDown"
        Me.Ave12消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave12消費2NumericUpDown.TabIndex = 92
        Me.Ave12消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave12消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave12消費範囲Label
        '
        Me.Ave12消費範囲Label.Location = New System.Drawing.Point(295, 257)
        Me.Ave12消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave12消費範囲Label.Name = "Ave12消費範囲Label"
        Me.Ave12消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave12消費範囲Label.TabIndex = 89
        Me.Ave12消費範囲Label.Text = "消費範囲"
        Me.Ave12消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave12消費1NumericUpDown
        '
        Me.Ave12消費1NumericUpDown.Location = New System.Drawing.Point(278, 280)
        Me.Ave12消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave12消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave12消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave12消費1NumericUpDown.Name = "Ave12消費1NumericUpDown"
        Me.Ave12消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave12消費1NumericUpDown.TabIndex = 90
        Me.Ave12消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave12消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave12下限NumericUpDown
        '
        Me.Ave12下限NumericUpDown.DecimalPlaces = 4
        Me.Ave12下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave12下限NumericUpDown.Location = New System.Drawing.Point(371, 267)
        Me.Ave12下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave12下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave12下限NumericUpDown.Name = "Ave12下限NumericUpDown"
        Me.Ave12下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave12下限NumericUpDown.TabIndex = 93
        Me.Ave12下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave12上限NumericUpDown
        '
        Me.Ave12上限NumericUpDown.DecimalPlaces = 4
        Me.Ave12上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave12上限NumericUpDown.Location = New System.Drawing.Point(491, 267)
        Me.Ave12上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave12上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave12上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave12上限NumericUpDown.Name = "Ave12上限NumericUpDown"
        Me.Ave12上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave12上限NumericUpDown.TabIndex = 95
        Me.Ave12上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave12上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave12CheckBox
        '
        Me.Ave12CheckBox.AutoSize = True
        Me.Ave12CheckBox.Location = New System.Drawing.Point(278, 257)
        Me.Ave12CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave12CheckBox.Name = "Ave12CheckBox"
        Me.Ave12CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave12CheckBox.TabIndex = 88
        Me.Ave12CheckBox.ThreeState = True
        Me.Ave12CheckBox.UseVisualStyleBackColor = True
        '
        'Ave10からLabel
        '
        Me.Ave10からLabel.AutoSize = True
        Me.Ave10からLabel.Location = New System.Drawing.Point(313, 182)
        Me.Ave10からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave10からLabel.Name = "Ave10からLabel"
        Me.Ave10からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave10からLabel.TabIndex = 75
        Me.Ave10からLabel.Text = "～"
        '
        'Ave9からLabel
        '
        Me.Ave9からLabel.AutoSize = True
        Me.Ave9からLabel.Location = New System.Drawing.Point(313, 132)
        Me.Ave9からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave9からLabel.Name = "Ave9からLabel"
        Me.Ave9からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave9からLabel.TabIndex = 67
        Me.Ave9からLabel.Text = "～"
        '
        'Ave8からLabel
        '
        Me.Ave8からLabel.AutoSize = True
        Me.Ave8からLabel.Location = New System.Drawing.Point(313, 82)
        Me.Ave8からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave8からLabel.Name = "Ave8からLabel"
        Me.Ave8からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave8からLabel.TabIndex = 59
        Me.Ave8からLabel.Text = "～"
        '
        'Ave7からLabel
        '
        Me.Ave7からLabel.AutoSize = True
        Me.Ave7からLabel.Location = New System.Drawing.Point(313, 31)
        Me.Ave7からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave7からLabel.Name = "Ave7からLabel"
        Me.Ave7からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave7からLabel.TabIndex = 51
        Me.Ave7からLabel.Text = "～"
        '
        'Ave6からLabel
        '
        Me.Ave6からLabel.AutoSize = True
        Me.Ave6からLabel.Location = New System.Drawing.Point(41, 280)
        Me.Ave6からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave6からLabel.Name = "Ave6からLabel"
        Me.Ave6からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave6からLabel.TabIndex = 43
        Me.Ave6からLabel.Text = "～"
        '
        'Ave5からLabel
        '
        Me.Ave5からLabel.AutoSize = True
        Me.Ave5からLabel.Location = New System.Drawing.Point(41, 230)
        Me.Ave5からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave5からLabel.Name = "Ave5からLabel"
        Me.Ave5からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave5からLabel.TabIndex = 35
        Me.Ave5からLabel.Text = "～"
        '
        'Ave4からLabel
        '
        Me.Ave4からLabel.AutoSize = True
        Me.Ave4からLabel.Location = New System.Drawing.Point(41, 180)
        Me.Ave4からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave4からLabel.Name = "Ave4からLabel"
        Me.Ave4からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave4からLabel.TabIndex = 27
        Me.Ave4からLabel.Text = "～"
        '
        'Ave3からLabel
        '
        Me.Ave3からLabel.AutoSize = True
        Me.Ave3からLabel.Location = New System.Drawing.Point(41, 130)
        Me.Ave3からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave3からLabel.Name = "Ave3からLabel"
        Me.Ave3からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave3からLabel.TabIndex = 19
        Me.Ave3からLabel.Text = "～"
        '
        'Ave2からLabel
        '
        Me.Ave2からLabel.AutoSize = True
        Me.Ave2からLabel.Location = New System.Drawing.Point(41, 80)
        Me.Ave2からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave2からLabel.Name = "Ave2からLabel"
        Me.Ave2からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave2からLabel.TabIndex = 11
        Me.Ave2からLabel.Text = "～"
        '
        'Ave1からLabel
        '
        Me.Ave1からLabel.AutoSize = True
        Me.Ave1からLabel.Location = New System.Drawing.Point(41, 30)
        Me.Ave1からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave1からLabel.Name = "Ave1からLabel"
        Me.Ave1からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave1からLabel.TabIndex = 3
        Me.Ave1からLabel.Text = "～"
        '
        'Ave5Label
        '
        Me.Ave5Label.Location = New System.Drawing.Point(154, 217)
        Me.Ave5Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave5Label.Name = "Ave5Label"
        Me.Ave5Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave5Label.TabIndex = 38
        Me.Ave5Label.Text = "<= Ave5 <"
        Me.Ave5Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave5消費2NumericUpDown
        '
        Me.Ave5消費2NumericUpDown.Location = New System.Drawing.Point(60, 228)
        Me.Ave5消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave5消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave5消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave5消費2NumericUpDown.Name = "Ave5消費2NumericUpDown"
        Me.Ave5消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave5消費2NumericUpDown.TabIndex = 36
        Me.Ave5消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave5消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave5消費範囲Label
        '
        Me.Ave5消費範囲Label.Location = New System.Drawing.Point(23, 205)
        Me.Ave5消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave5消費範囲Label.Name = "Ave5消費範囲Label"
        Me.Ave5消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave5消費範囲Label.TabIndex = 33
        Me.Ave5消費範囲Label.Text = "消費範囲"
        Me.Ave5消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave5消費1NumericUpDown
        '
        Me.Ave5消費1NumericUpDown.Location = New System.Drawing.Point(6, 228)
        Me.Ave5消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave5消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave5消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave5消費1NumericUpDown.Name = "Ave5消費1NumericUpDown"
        Me.Ave5消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave5消費1NumericUpDown.TabIndex = 34
        Me.Ave5消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave5消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave5下限NumericUpDown
        '
        Me.Ave5下限NumericUpDown.DecimalPlaces = 4
        Me.Ave5下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave5下限NumericUpDown.Location = New System.Drawing.Point(99, 215)
        Me.Ave5下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave5下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave5下限NumericUpDown.Name = "Ave5下限NumericUpDown"
        Me.Ave5下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave5下限NumericUpDown.TabIndex = 37
        Me.Ave5下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave5上限NumericUpDown
        '
        Me.Ave5上限NumericUpDown.DecimalPlaces = 4
        Me.Ave5上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave5上限NumericUpDown.Location = New System.Drawing.Point(219, 215)
        Me.Ave5上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave5上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave5上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave5上限NumericUpDown.Name = "Ave5上限NumericUpDown"
        Me.Ave5上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave5上限NumericUpDown.TabIndex = 39
        Me.Ave5上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave5上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave5CheckBox
        '
        Me.Ave5CheckBox.AutoSize = True
        Me.Ave5CheckBox.Location = New System.Drawing.Point(6, 205)
        Me.Ave5CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave5CheckBox.Name = "Ave5CheckBox"
        Me.Ave5CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave5CheckBox.TabIndex = 32
        Me.Ave5CheckBox.ThreeState = True
        Me.Ave5CheckBox.UseVisualStyleBackColor = True
        '
        'Ave6Label
        '
        Me.Ave6Label.Location = New System.Drawing.Point(154, 267)
        Me.Ave6Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave6Label.Name = "Ave6Label"
        Me.Ave6Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave6Label.TabIndex = 46
        Me.Ave6Label.Text = "<= Ave6 <"
        Me.Ave6Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave6消費2NumericUpDown
        '
        Me.Ave6消費2NumericUpDown.Location = New System.Drawing.Point(60, 278)
        Me.Ave6消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave6消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave6消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave6消費2NumericUpDown.Name = "Ave6消費2NumericUpDown"
        Me.Ave6消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave6消費2NumericUpDown.TabIndex = 44
        Me.Ave6消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave6消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave6消費範囲Label
        '
        Me.Ave6消費範囲Label.Location = New System.Drawing.Point(23, 255)
        Me.Ave6消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave6消費範囲Label.Name = "Ave6消費範囲Label"
        Me.Ave6消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave6消費範囲Label.TabIndex = 41
        Me.Ave6消費範囲Label.Text = "消費範囲"
        Me.Ave6消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave6消費1NumericUpDown
        '
        Me.Ave6消費1NumericUpDown.Location = New System.Drawing.Point(6, 278)
        Me.Ave6消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave6消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave6消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave6消費1NumericUpDown.Name = "Ave6消費1NumericUpDown"
        Me.Ave6消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave6消費1NumericUpDown.TabIndex = 42
        Me.Ave6消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave6消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave6下限NumericUpDown
        '
        Me.Ave6下限NumericUpDown.DecimalPlaces = 4
        Me.Ave6下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave6下限NumericUpDown.Location = New System.Drawing.Point(99, 265)
        Me.Ave6下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave6下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave6下限NumericUpDown.Name = "Ave6下限NumericUpDown"
        Me.Ave6下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave6下限NumericUpDown.TabIndex = 45
        Me.Ave6下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave6上限NumericUpDown
        '
        Me.Ave6上限NumericUpDown.DecimalPlaces = 4
        Me.Ave6上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave6上限NumericUpDown.Location = New System.Drawing.Point(219, 265)
        Me.Ave6上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave6上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave6上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave6上限NumericUpDown.Name = "Ave6上限NumericUpDown"
        Me.Ave6上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave6上限NumericUpDown.TabIndex = 47
        Me.Ave6上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave6上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave6CheckBox
        '
        Me.Ave6CheckBox.AutoSize = True
        Me.Ave6CheckBox.Location = New System.Drawing.Point(6, 255)
        Me.Ave6CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave6CheckBox.Name = "Ave6CheckBox"
        Me.Ave6CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave6CheckBox.TabIndex = 40
        Me.Ave6CheckBox.ThreeState = True
        Me.Ave6CheckBox.UseVisualStyleBackColor = True
        '
        'Ave8Label
        '
        Me.Ave8Label.Location = New System.Drawing.Point(426, 69)
        Me.Ave8Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave8Label.Name = "Ave8Label"
        Me.Ave8Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave8Label.TabIndex = 62
        Me.Ave8Label.Text = "<= Ave8 <"
        Me.Ave8Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave8消費2NumericUpDown
        '
        Me.Ave8消費2NumericUpDown.Location = New System.Drawing.Point(332, 80)
        Me.Ave8消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave8消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave8消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave8消費2NumericUpDown.Name = "Ave8消費2NumericUpDown"
        Me.Ave8消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave8消費2NumericUpDown.TabIndex = 60
        Me.Ave8消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave8消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave8消費範囲Label
        '
        Me.Ave8消費範囲Label.Location = New System.Drawing.Point(295, 57)
        Me.Ave8消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave8消費範囲Label.Name = "Ave8消費範囲Label"
        Me.Ave8消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave8消費範囲Label.TabIndex = 57
        Me.Ave8消費範囲Label.Text = "消費範囲"
        Me.Ave8消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave8消費1NumericUpDown
        '
        Me.Ave8消費1NumericUpDown.Location = New System.Drawing.Point(278, 80)
        Me.Ave8消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave8消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave8消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave8消費1NumericUpDown.Name = "Ave8消費1NumericUpDown"
        Me.Ave8消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave8消費1NumericUpDown.TabIndex = 58
        Me.Ave8消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave8消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave8下限NumericUpDown
        '
        Me.Ave8下限NumericUpDown.DecimalPlaces = 4
        Me.Ave8下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave8下限NumericUpDown.Location = New System.Drawing.Point(371, 67)
        Me.Ave8下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave8下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave8下限NumericUpDown.Name = "Ave8下限NumericUpDown"
        Me.Ave8下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave8下限NumericUpDown.TabIndex = 61
        Me.Ave8下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave8上限NumericUpDown
        '
        Me.Ave8上限NumericUpDown.DecimalPlaces = 4
        Me.Ave8上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave8上限NumericUpDown.Location = New System.Drawing.Point(491, 67)
        Me.Ave8上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave8上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave8上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave8上限NumericUpDown.Name = "Ave8上限NumericUpDown"
        Me.Ave8上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave8上限NumericUpDown.TabIndex = 63
        Me.Ave8上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave8上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave8CheckBox
        '
        Me.Ave8CheckBox.AutoSize = True
        Me.Ave8CheckBox.Location = New System.Drawing.Point(278, 57)
        Me.Ave8CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave8CheckBox.Name = "Ave8CheckBox"
        Me.Ave8CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave8CheckBox.TabIndex = 56
        Me.Ave8CheckBox.ThreeState = True
        Me.Ave8CheckBox.UseVisualStyleBackColor = True
        '
        'Ave9Label
        '
        Me.Ave9Label.Location = New System.Drawing.Point(426, 119)
        Me.Ave9Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave9Label.Name = "Ave9Label"
        Me.Ave9Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave9Label.TabIndex = 70
        Me.Ave9Label.Text = "<= Ave9 <"
        Me.Ave9Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave9消費2NumericUpDown
        '
        Me.Ave9消費2NumericUpDown.Location = New System.Drawing.Point(332, 130)
        Me.Ave9消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave9消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave9消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave9消費2NumericUpDown.Name = "Ave9消費2NumericUpDown"
        Me.Ave9消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave9消費2NumericUpDown.TabIndex = 68
        Me.Ave9消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave9消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave9消費範囲Label
        '
        Me.Ave9消費範囲Label.Location = New System.Drawing.Point(295, 107)
        Me.Ave9消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave9消費範囲Label.Name = "Ave9消費範囲Label"
        Me.Ave9消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave9消費範囲Label.TabIndex = 65
        Me.Ave9消費範囲Label.Text = "消費範囲"
        Me.Ave9消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave9消費1NumericUpDown
        '
        Me.Ave9消費1NumericUpDown.Location = New System.Drawing.Point(278, 130)
        Me.Ave9消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave9消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave9消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave9消費1NumericUpDown.Name = "Ave9消費1NumericUpDown"
        Me.Ave9消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave9消費1NumericUpDown.TabIndex = 66
        Me.Ave9消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave9消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave9下限NumericUpDown
        '
        Me.Ave9下限NumericUpDown.DecimalPlaces = 4
        Me.Ave9下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave9下限NumericUpDown.Location = New System.Drawing.Point(371, 117)
        Me.Ave9下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave9下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave9下限NumericUpDown.Name = "Ave9下限NumericUpDown"
        Me.Ave9下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave9下限NumericUpDown.TabIndex = 69
        Me.Ave9下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave9上限NumericUpDown
        '
        Me.Ave9上限NumericUpDown.DecimalPlaces = 4
        Me.Ave9上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave9上限NumericUpDown.Location = New System.Drawing.Point(491, 117)
        Me.Ave9上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave9上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave9上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave9上限NumericUpDown.Name = "Ave9上限NumericUpDown"
        Me.Ave9上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave9上限NumericUpDown.TabIndex = 71
        Me.Ave9上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave9上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave9CheckBox
        '
        Me.Ave9CheckBox.AutoSize = True
        Me.Ave9CheckBox.Location = New System.Drawing.Point(278, 107)
        Me.Ave9CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave9CheckBox.Name = "Ave9CheckBox"
        Me.Ave9CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave9CheckBox.TabIndex = 64
        Me.Ave9CheckBox.ThreeState = True
        Me.Ave9CheckBox.UseVisualStyleBackColor = True
        '
        'Ave10Label
        '
        Me.Ave10Label.Location = New System.Drawing.Point(426, 169)
        Me.Ave10Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave10Label.Name = "Ave10Label"
        Me.Ave10Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave10Label.TabIndex = 78
        Me.Ave10Label.Text = "<= Ave10 <"
        Me.Ave10Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave10消費2NumericUpDown
        '
        Me.Ave10消費2NumericUpDown.Location = New System.Drawing.Point(332, 180)
        Me.Ave10消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave10消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave10消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave10消費2NumericUpDown.Name = "Ave10消費2NumericUpDown"
        Me.Ave10消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave10消費2NumericUpDown.TabIndex = 76
        Me.Ave10消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave10消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave10消費範囲Label
        '
        Me.Ave10消費範囲Label.Location = New System.Drawing.Point(295, 157)
        Me.Ave10消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave10消費範囲Label.Name = "Ave10消費範囲Label"
        Me.Ave10消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave10消費範囲Label.TabIndex = 73
        Me.Ave10消費範囲Label.Text = "消費範囲"
        Me.Ave10消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave10消費1NumericUpDown
        '
        Me.Ave10消費1NumericUpDown.Location = New System.Drawing.Point(278, 180)
        Me.Ave10消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave10消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave10消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave10消費1NumericUpDown.Name = "Ave10消費1NumericUpDown"
        Me.Ave10消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave10消費1NumericUpDown.TabIndex = 74
        Me.Ave10消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave10消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave10下限NumericUpDown
        '
        Me.Ave10下限NumericUpDown.DecimalPlaces = 4
        Me.Ave10下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave10下限NumericUpDown.Location = New System.Drawing.Point(371, 167)
        Me.Ave10下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave10下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave10下限NumericUpDown.Name = "Ave10下限NumericUpDown"
        Me.Ave10下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave10下限NumericUpDown.TabIndex = 77
        Me.Ave10下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave10上限NumericUpDown
        '
        Me.Ave10上限NumericUpDown.DecimalPlaces = 4
        Me.Ave10上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave10上限NumericUpDown.Location = New System.Drawing.Point(491, 167)
        Me.Ave10上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave10上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave10上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave10上限NumericUpDown.Name = "Ave10上限NumericUpDown"
        Me.Ave10上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave10上限NumericUpDown.TabIndex = 79
        Me.Ave10上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave10上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave10CheckBox
        '
        Me.Ave10CheckBox.AutoSize = True
        Me.Ave10CheckBox.Location = New System.Drawing.Point(278, 157)
        Me.Ave10CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave10CheckBox.Name = "Ave10CheckBox"
        Me.Ave10CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave10CheckBox.TabIndex = 72
        Me.Ave10CheckBox.ThreeState = True
        Me.Ave10CheckBox.UseVisualStyleBackColor = True
        '
        'Ave7Label
        '
        Me.Ave7Label.Location = New System.Drawing.Point(426, 18)
        Me.Ave7Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave7Label.Name = "Ave7Label"
        Me.Ave7Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave7Label.TabIndex = 54
        Me.Ave7Label.Text = "<= Ave7 <"
        Me.Ave7Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave7消費2NumericUpDown
        '
        Me.Ave7消費2NumericUpDown.Location = New System.Drawing.Point(332, 29)
        Me.Ave7消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave7消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave7消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave7消費2NumericUpDown.Name = "Ave7消費2NumericUpDown"
        Me.Ave7消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave7消費2NumericUpDown.TabIndex = 52
        Me.Ave7消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave7消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave7消費範囲Label
        '
        Me.Ave7消費範囲Label.Location = New System.Drawing.Point(295, 6)
        Me.Ave7消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave7消費範囲Label.Name = "Ave7消費範囲Label"
        Me.Ave7消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave7消費範囲Label.TabIndex = 49
        Me.Ave7消費範囲Label.Text = "消費範囲"
        Me.Ave7消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave7消費1NumericUpDown
        '
        Me.Ave7消費1NumericUpDown.Location = New System.Drawing.Point(278, 29)
        Me.Ave7消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave7消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave7消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave7消費1NumericUpDown.Name = "Ave7消費1NumericUpDown"
        Me.Ave7消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave7消費1NumericUpDown.TabIndex = 50
        Me.Ave7消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave7消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave7下限NumericUpDown
        '
        Me.Ave7下限NumericUpDown.DecimalPlaces = 4
        Me.Ave7下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave7下限NumericUpDown.Location = New System.Drawing.Point(371, 16)
        Me.Ave7下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave7下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave7下限NumericUpDown.Name = "Ave7下限NumericUpDown"
        Me.Ave7下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave7下限NumericUpDown.TabIndex = 53
        Me.Ave7下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave7上限NumericUpDown
        '
        Me.Ave7上限NumericUpDown.DecimalPlaces = 4
        Me.Ave7上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave7上限NumericUpDown.Location = New System.Drawing.Point(491, 16)
        Me.Ave7上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave7上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave7上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave7上限NumericUpDown.Name = "Ave7上限NumericUpDown"
        Me.Ave7上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave7上限NumericUpDown.TabIndex = 55
        Me.Ave7上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave7上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave7CheckBox
        '
        Me.Ave7CheckBox.AutoSize = True
        Me.Ave7CheckBox.Location = New System.Drawing.Point(278, 6)
        Me.Ave7CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave7CheckBox.Name = "Ave7CheckBox"
        Me.Ave7CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave7CheckBox.TabIndex = 48
        Me.Ave7CheckBox.ThreeState = True
        Me.Ave7CheckBox.UseVisualStyleBackColor = True
        '
        'Ave4Label
        '
        Me.Ave4Label.Location = New System.Drawing.Point(154, 167)
        Me.Ave4Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave4Label.Name = "Ave4Label"
        Me.Ave4Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave4Label.TabIndex = 30
        Me.Ave4Label.Text = "<= Ave4 <"
        Me.Ave4Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave4消費2NumericUpDown
        '
        Me.Ave4消費2NumericUpDown.Location = New System.Drawing.Point(60, 178)
        Me.Ave4消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave4消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave4消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave4消費2NumericUpDown.Name = "Ave4消費2NumericUpDown"
        Me.Ave4消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave4消費2NumericUpDown.TabIndex = 28
        Me.Ave4消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave4消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave4消費範囲Label
        '
        Me.Ave4消費範囲Label.Location = New System.Drawing.Point(23, 155)
        Me.Ave4消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave4消費範囲Label.Name = "Ave4消費範囲Label"
        Me.Ave4消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave4消費範囲Label.TabIndex = 25
        Me.Ave4消費範囲Label.Text = "消費範囲"
        Me.Ave4消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave4消費1NumericUpDown
        '
        Me.Ave4消費1NumericUpDown.Location = New System.Drawing.Point(6, 178)
        Me.Ave4消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave4消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave4消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave4消費1NumericUpDown.Name = "Ave4消費1NumericUpDown"
        Me.Ave4消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave4消費1NumericUpDown.TabIndex = 26
        Me.Ave4消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave4消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave4下限NumericUpDown
        '
        Me.Ave4下限NumericUpDown.DecimalPlaces = 4
        Me.Ave4下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave4下限NumericUpDown.Location = New System.Drawing.Point(99, 165)
        Me.Ave4下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave4下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave4下限NumericUpDown.Name = "Ave4下限NumericUpDown"
        Me.Ave4下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave4下限NumericUpDown.TabIndex = 29
        Me.Ave4下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave4上限NumericUpDown
        '
        Me.Ave4上限NumericUpDown.DecimalPlaces = 4
        Me.Ave4上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave4上限NumericUpDown.Location = New System.Drawing.Point(219, 165)
        Me.Ave4上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave4上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave4上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave4上限NumericUpDown.Name = "Ave4上限NumericUpDown"
        Me.Ave4上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave4上限NumericUpDown.TabIndex = 31
        Me.Ave4上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave4上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave4CheckBox
        '
        Me.Ave4CheckBox.AutoSize = True
        Me.Ave4CheckBox.Location = New System.Drawing.Point(6, 155)
        Me.Ave4CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave4CheckBox.Name = "Ave4CheckBox"
        Me.Ave4CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave4CheckBox.TabIndex = 24
        Me.Ave4CheckBox.ThreeState = True
        Me.Ave4CheckBox.UseVisualStyleBackColor = True
        '
        'Ave3Label
        '
        Me.Ave3Label.Location = New System.Drawing.Point(154, 117)
        Me.Ave3Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave3Label.Name = "Ave3Label"
        Me.Ave3Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave3Label.TabIndex = 22
        Me.Ave3Label.Text = "<= Ave3 <"
        Me.Ave3Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave3消費2NumericUpDown
        '
        Me.Ave3消費2NumericUpDown.Location = New System.Drawing.Point(60, 128)
        Me.Ave3消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave3消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave3消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave3消費2NumericUpDown.Name = "Ave3消費2NumericUpDown"
        Me.Ave3消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave3消費2NumericUpDown.TabIndex = 20
        Me.Ave3消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave3消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave3消費範囲Label
        '
        Me.Ave3消費範囲Label.Location = New System.Drawing.Point(23, 105)
        Me.Ave3消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave3消費範囲Label.Name = "Ave3消費範囲Label"
        Me.Ave3消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave3消費範囲Label.TabIndex = 17
        Me.Ave3消費範囲Label.Text = "消費範囲"
        Me.Ave3消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave3消費1NumericUpDown
        '
        Me.Ave3消費1NumericUpDown.Location = New System.Drawing.Point(6, 128)
        Me.Ave3消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave3消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave3消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave3消費1NumericUpDown.Name = "Ave3消費1NumericUpDown"
        Me.Ave3消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave3消費1NumericUpDown.TabIndex = 18
        Me.Ave3消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave3消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave3下限NumericUpDown
        '
        Me.Ave3下限NumericUpDown.DecimalPlaces = 4
        Me.Ave3下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave3下限NumericUpDown.Location = New System.Drawing.Point(99, 115)
        Me.Ave3下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave3下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave3下限NumericUpDown.Name = "Ave3下限NumericUpDown"
        Me.Ave3下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave3下限NumericUpDown.TabIndex = 21
        Me.Ave3下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave3上限NumericUpDown
        '
        Me.Ave3上限NumericUpDown.DecimalPlaces = 4
        Me.Ave3上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave3上限NumericUpDown.Location = New System.Drawing.Point(219, 115)
        Me.Ave3上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave3上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave3上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave3上限NumericUpDown.Name = "Ave3上限NumericUpDown"
        Me.Ave3上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave3上限NumericUpDown.TabIndex = 23
        Me.Ave3上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave3上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave3CheckBox
        '
        Me.Ave3CheckBox.AutoSize = True
        Me.Ave3CheckBox.Location = New System.Drawing.Point(6, 105)
        Me.Ave3CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave3CheckBox.Name = "Ave3CheckBox"
        Me.Ave3CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave3CheckBox.TabIndex = 16
        Me.Ave3CheckBox.ThreeState = True
        Me.Ave3CheckBox.UseVisualStyleBackColor = True
        '
        'Ave2Label
        '
        Me.Ave2Label.Location = New System.Drawing.Point(154, 67)
        Me.Ave2Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave2Label.Name = "Ave2Label"
        Me.Ave2Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave2Label.TabIndex = 14
        Me.Ave2Label.Text = "<= Ave2 <"
        Me.Ave2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave2消費2NumericUpDown
        '
        Me.Ave2消費2NumericUpDown.Location = New System.Drawing.Point(60, 78)
        Me.Ave2消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave2消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave2消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave2消費2NumericUpDown.Name = "Ave2消費2NumericUpDown"
        Me.Ave2消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave2消費2NumericUpDown.TabIndex = 12
        Me.Ave2消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave2消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave2消費範囲Label
        '
        Me.Ave2消費範囲Label.Location = New System.Drawing.Point(23, 57)
        Me.Ave2消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave2消費範囲Label.Name = "Ave2消費範囲Label"
        Me.Ave2消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave2消費範囲Label.TabIndex = 9
        Me.Ave2消費範囲Label.Text = "消費範囲"
        Me.Ave2消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave2消費1NumericUpDown
        '
        Me.Ave2消費1NumericUpDown.Location = New System.Drawing.Point(6, 78)
        Me.Ave2消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave2消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave2消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave2消費1NumericUpDown.Name = "Ave2消費1NumericUpDown"
        Me.Ave2消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave2消費1NumericUpDown.TabIndex = 10
        Me.Ave2消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave2消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave2下限NumericUpDown
        '
        Me.Ave2下限NumericUpDown.DecimalPlaces = 4
        Me.Ave2下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave2下限NumericUpDown.Location = New System.Drawing.Point(99, 65)
        Me.Ave2下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave2下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave2下限NumericUpDown.Name = "Ave2下限NumericUpDown"
        Me.Ave2下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave2下限NumericUpDown.TabIndex = 13
        Me.Ave2下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave2上限NumericUpDown
        '
        Me.Ave2上限NumericUpDown.DecimalPlaces = 4
        Me.Ave2上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave2上限NumericUpDown.Location = New System.Drawing.Point(219, 65)
        Me.Ave2上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave2上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave2上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave2上限NumericUpDown.Name = "Ave2上限NumericUpDown"
        Me.Ave2上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave2上限NumericUpDown.TabIndex = 15
        Me.Ave2上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave2上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave2CheckBox
        '
        Me.Ave2CheckBox.AutoSize = True
        Me.Ave2CheckBox.Location = New System.Drawing.Point(6, 55)
        Me.Ave2CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave2CheckBox.Name = "Ave2CheckBox"
        Me.Ave2CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave2CheckBox.TabIndex = 8
        Me.Ave2CheckBox.ThreeState = True
        Me.Ave2CheckBox.UseVisualStyleBackColor = True
        '
        'Ave1Label
        '
        Me.Ave1Label.Location = New System.Drawing.Point(154, 17)
        Me.Ave1Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave1Label.Name = "Ave1Label"
        Me.Ave1Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave1Label.TabIndex = 6
        Me.Ave1Label.Text = "<= Ave1 <"
        Me.Ave1Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave1消費2NumericUpDown
        '
        Me.Ave1消費2NumericUpDown.Location = New System.Drawing.Point(60, 28)
        Me.Ave1消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave1消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave1消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave1消費2NumericUpDown.Name = "Ave1消費2NumericUpDown"
        Me.Ave1消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave1消費2NumericUpDown.TabIndex = 4
        Me.Ave1消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave1消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave1消費範囲Label
        '
        Me.Ave1消費範囲Label.Location = New System.Drawing.Point(23, 8)
        Me.Ave1消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave1消費範囲Label.Name = "Ave1消費範囲Label"
        Me.Ave1消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave1消費範囲Label.TabIndex = 1
        Me.Ave1消費範囲Label.Text = "消費範囲"
        Me.Ave1消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave1消費1NumericUpDown
        '
        Me.Ave1消費1NumericUpDown.Location = New System.Drawing.Point(6, 28)
        Me.Ave1消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave1消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave1消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave1消費1NumericUpDown.Name = "Ave1消費1NumericUpDown"
        Me.Ave1消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave1消費1NumericUpDown.TabIndex = 2
        Me.Ave1消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave1消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'オート命名表示Label
        '
        Me.オート命名表示Label.AutoSize = True
        Me.オート命名表示Label.Location = New System.Drawing.Point(1067, 14)
        Me.オート命名表示Label.Name = "オート命名表示Label"
        Me.オート命名表示Label.Size = New System.Drawing.Size(80, 12)
        Me.オート命名表示Label.TabIndex = 19
        Me.オート命名表示Label.Text = "オート命名表示"
        '
        'オート命名選択ComboBox
        '
        Me.オート命名選択ComboBox.FormattingEnabled = True
        Me.オート命名選択ComboBox.Items.AddRange(New Object() {"デフォルト", "パワポケ9裏 10裏", "パワポケ12裏 13裏"})
        Me.オート命名選択ComboBox.Location = New System.Drawing.Point(1153, 11)
        Me.オート命名選択ComboBox.MaxLength = 11
        Me.オート命名選択ComboBox.Name = "オート命名選択ComboBox"
        Me.オート命名選択ComboBox.Size = New System.Drawing.Size(115, 20)
        Me.オート命名選択ComboBox.TabIndex = 20
        Me.オート命名選択ComboBox.Text = "デフォルト"
        '
        '乱数列表示検索時刻Label
        '
        Me.乱数列表示検索時刻Label.AutoSize = True
        Me.乱数列表示検索時刻Label.Location = New System.Drawing.Point(101, 14)
        Me.乱数列表示検索時刻Label.Name = "乱数列表示検索時刻Label"
        Me.乱数列表示検索時刻Label.Size = New System.Drawing.Size(53, 12)
        Me.乱数列表示検索時刻Label.TabIndex = 1
        Me.乱数列表示検索時刻Label.Text = "検索時刻"
        '
        '乱数列表示時NumericUpDown
        '
        Me.乱数列表示時NumericUpDown.Location = New System.Drawing.Point(160, 12)
        Me.乱数列表示時NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.乱数列表示時NumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.乱数列表示時NumericUpDown.Name = "乱数列表示時NumericUpDown"
        Me.乱数列表示時NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.乱数列表示時NumericUpDown.TabIndex = 2
        Me.乱数列表示時NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '乱数列表示秒NumericUpDown
        '
        Me.乱数列表示秒NumericUpDown.Location = New System.Drawing.Point(268, 12)
        Me.乱数列表示秒NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.乱数列表示秒NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.乱数列表示秒NumericUpDown.Name = "乱数列表示秒NumericUpDown"
        Me.乱数列表示秒NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.乱数列表示秒NumericUpDown.TabIndex = 6
        Me.乱数列表示秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '乱数列表示分NumericUpDown
        '
        Me.乱数列表示分NumericUpDown.Location = New System.Drawing.Point(214, 12)
        Me.乱数列表示分NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.乱数列表示分NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.乱数列表示分NumericUpDown.Name = "乱数列表示分NumericUpDown"
        Me.乱数列表示分NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.乱数列表示分NumericUpDown.TabIndex = 4
        Me.乱数列表示分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '乱数列表示時Label
        '
        Me.乱数列表示時Label.AutoSize = True
        Me.乱数列表示時Label.Location = New System.Drawing.Point(195, 14)
        Me.乱数列表示時Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.乱数列表示時Label.Name = "乱数列表示時Label"
        Me.乱数列表示時Label.Size = New System.Drawing.Size(17, 12)
        Me.乱数列表示時Label.TabIndex = 3
        Me.乱数列表示時Label.Text = "時"
        '
        '乱数列表示分Label
        '
        Me.乱数列表示分Label.AutoSize = True
        Me.乱数列表示分Label.Location = New System.Drawing.Point(249, 14)
        Me.乱数列表示分Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.乱数列表示分Label.Name = "乱数列表示分Label"
        Me.乱数列表示分Label.Size = New System.Drawing.Size(17, 12)
        Me.乱数列表示分Label.TabIndex = 5
        Me.乱数列表示分Label.Text = "分"
        '
        '乱数列表示秒Label
        '
        Me.乱数列表示秒Label.AutoSize = True
        Me.乱数列表示秒Label.Location = New System.Drawing.Point(303, 14)
        Me.乱数列表示秒Label.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.乱数列表示秒Label.Name = "乱数列表示秒Label"
        Me.乱数列表示秒Label.Size = New System.Drawing.Size(17, 12)
        Me.乱数列表示秒Label.TabIndex = 7
        Me.乱数列表示秒Label.Text = "秒"
        '
        '乱数列表示乱数範囲Label
        '
        Me.乱数列表示乱数範囲Label.AutoSize = True
        Me.乱数列表示乱数範囲Label.Location = New System.Drawing.Point(324, 14)
        Me.乱数列表示乱数範囲Label.Name = "乱数列表示乱数範囲Label"
        Me.乱数列表示乱数範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.乱数列表示乱数範囲Label.TabIndex = 8
        Me.乱数列表示乱数範囲Label.Text = "乱数範囲"
        '
        '乱数列表示乱数範囲下限NumericUpDown
        '
        Me.乱数列表示乱数範囲下限NumericUpDown.Location = New System.Drawing.Point(383, 12)
        Me.乱数列表示乱数範囲下限NumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.乱数列表示乱数範囲下限NumericUpDown.Name = "乱数列表示乱数範囲下限NumericUpDown"
        Me.乱数列表示乱数範囲下限NumericUpDown.Size = New System.Drawing.Size(69, 19)
        Me.乱数列表示乱数範囲下限NumericUpDown.TabIndex = 9
        Me.乱数列表示乱数範囲下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '乱数列表示からLabel
        '
        Me.乱数列表示からLabel.AutoSize = True
        Me.乱数列表示からLabel.Location = New System.Drawing.Point(456, 14)
        Me.乱数列表示からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.乱数列表示からLabel.Name = "乱数列表示からLabel"
        Me.乱数列表示からLabel.Size = New System.Drawing.Size(17, 12)
        Me.乱数列表示からLabel.TabIndex = 10
        Me.乱数列表示からLabel.Text = "～"
        '
        '乱数列表示乱数範囲上限NumericUpDown
        '
        Me.乱数列表示乱数範囲上限NumericUpDown.Location = New System.Drawing.Point(477, 12)
        Me.乱数列表示乱数範囲上限NumericUpDown.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.乱数列表示乱数範囲上限NumericUpDown.Name = "乱数列表示乱数範囲上限NumericUpDown"
        Me.乱数列表示乱数範囲上限NumericUpDown.Size = New System.Drawing.Size(69, 19)
        Me.乱数列表示乱数範囲上限NumericUpDown.TabIndex = 11
        Me.乱数列表示乱数範囲上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.乱数列表示乱数範囲上限NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        '検索結果Label
        '
        Me.検索結果Label.AutoSize = True
        Me.検索結果Label.Location = New System.Drawing.Point(708, 62)
        Me.検索結果Label.Name = "検索結果Label"
        Me.検索結果Label.Size = New System.Drawing.Size(53, 12)
        Me.検索結果Label.TabIndex = 45
        Me.検索結果Label.Text = "検索結果"
        '
        '命名順検索CheckBox
        '
        Me.命名順検索CheckBox.AutoSize = True
        Me.命名順検索CheckBox.Location = New System.Drawing.Point(552, 13)
        Me.命名順検索CheckBox.Name = "命名順検索CheckBox"
        Me.命名順検索CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.命名順検索CheckBox.TabIndex = 12
        Me.命名順検索CheckBox.Text = "命名順検索"
        Me.命名順検索CheckBox.UseVisualStyleBackColor = True
        '
        '名前1ComboBox
        '
        Me.名前1ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.名前1ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.名前1ComboBox.DropDownWidth = 60
        Me.名前1ComboBox.FormattingEnabled = True
        Me.名前1ComboBox.ItemHeight = 12
        Me.名前1ComboBox.Location = New System.Drawing.Point(681, 11)
        Me.名前1ComboBox.MaxDropDownItems = 45
        Me.名前1ComboBox.MaxLength = 3
        Me.名前1ComboBox.Name = "名前1ComboBox"
        Me.名前1ComboBox.Size = New System.Drawing.Size(75, 20)
        Me.名前1ComboBox.TabIndex = 14
        '
        '名前1Label
        '
        Me.名前1Label.AutoSize = True
        Me.名前1Label.Location = New System.Drawing.Point(642, 14)
        Me.名前1Label.Margin = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.名前1Label.Name = "名前1Label"
        Me.名前1Label.Size = New System.Drawing.Size(35, 12)
        Me.名前1Label.TabIndex = 13
        Me.名前1Label.Text = "名前1"
        '
        '名前2ComboBox
        '
        Me.名前2ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.名前2ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.名前2ComboBox.DropDownWidth = 60
        Me.名前2ComboBox.FormattingEnabled = True
        Me.名前2ComboBox.ItemHeight = 12
        Me.名前2ComboBox.Location = New System.Drawing.Point(799, 11)
        Me.名前2ComboBox.MaxDropDownItems = 45
        Me.名前2ComboBox.MaxLength = 3
        Me.名前2ComboBox.Name = "名前2ComboBox"
        Me.名前2ComboBox.Size = New System.Drawing.Size(75, 20)
        Me.名前2ComboBox.TabIndex = 16
        '
        '名前2Label
        '
        Me.名前2Label.AutoSize = True
        Me.名前2Label.Location = New System.Drawing.Point(760, 14)
        Me.名前2Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.名前2Label.Name = "名前2Label"
        Me.名前2Label.Size = New System.Drawing.Size(35, 12)
        Me.名前2Label.TabIndex = 15
        Me.名前2Label.Text = "名前2"
        '
        '名前3ComboBox
        '
        Me.名前3ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.名前3ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.名前3ComboBox.DropDownWidth = 60
        Me.名前3ComboBox.FormattingEnabled = True
        Me.名前3ComboBox.ItemHeight = 12
        Me.名前3ComboBox.Location = New System.Drawing.Point(917, 11)
        Me.名前3ComboBox.MaxDropDownItems = 45
        Me.名前3ComboBox.MaxLength = 3
        Me.名前3ComboBox.Name = "名前3ComboBox"
        Me.名前3ComboBox.Size = New System.Drawing.Size(75, 20)
        Me.名前3ComboBox.TabIndex = 18
    End Sub

End Class
