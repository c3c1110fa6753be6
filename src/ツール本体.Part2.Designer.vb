Partial Class ツール本体
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        '消費36Label
        '
        Me.消費36Label.Location = New System.Drawing.Point(278, 383)
        Me.消費36Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費36Label.Name = "消費36Label"
        Me.消費36Label.Size = New System.Drawing.Size(67, 12)
        Me.消費36Label.TabIndex = 142
        Me.消費36Label.Text = "<= 消費36 <"
        Me.消費36Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費37Label
        '
        Me.消費37Label.Location = New System.Drawing.Point(278, 408)
        Me.消費37Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費37Label.Name = "消費37Label"
        Me.消費37Label.Size = New System.Drawing.Size(67, 12)
        Me.消費37Label.TabIndex = 146
        Me.消費37Label.Text = "<= 消費37 <"
        Me.消費37Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費38Label
        '
        Me.消費38Label.Location = New System.Drawing.Point(278, 433)
        Me.消費38Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費38Label.Name = "消費38Label"
        Me.消費38Label.Size = New System.Drawing.Size(67, 12)
        Me.消費38Label.TabIndex = 150
        Me.消費38Label.Text = "<= 消費38 <"
        Me.消費38Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費39Label
        '
        Me.消費39Label.Location = New System.Drawing.Point(278, 458)
        Me.消費39Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費39Label.Name = "消費39Label"
        Me.消費39Label.Size = New System.Drawing.Size(67, 12)
        Me.消費39Label.TabIndex = 154
        Me.消費39Label.Text = "<= 消費39 <"
        Me.消費39Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費1下限NumericUpDown
        '
        Me.消費1下限NumericUpDown.DecimalPlaces = 4
        Me.消費1下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費1下限NumericUpDown.Location = New System.Drawing.Point(23, 6)
        Me.消費1下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費1下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費1下限NumericUpDown.Name = "消費1下限NumericUpDown"
        Me.消費1下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費1下限NumericUpDown.TabIndex = 1
        Me.消費1下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費1上限NumericUpDown
        '
        Me.消費1上限NumericUpDown.DecimalPlaces = 4
        Me.消費1上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費1上限NumericUpDown.Location = New System.Drawing.Point(147, 6)
        Me.消費1上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費1上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費1上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費1上限NumericUpDown.Name = "消費1上限NumericUpDown"
        Me.消費1上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費1上限NumericUpDown.TabIndex = 3
        Me.消費1上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費1上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費2上限NumericUpDown
        '
        Me.消費2上限NumericUpDown.DecimalPlaces = 4
        Me.消費2上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費2上限NumericUpDown.Location = New System.Drawing.Point(147, 31)
        Me.消費2上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費2上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費2上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費2上限NumericUpDown.Name = "消費2上限NumericUpDown"
        Me.消費2上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費2上限NumericUpDown.TabIndex = 7
        Me.消費2上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費2上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費2下限NumericUpDown
        '
        Me.消費2下限NumericUpDown.DecimalPlaces = 4
        Me.消費2下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費2下限NumericUpDown.Location = New System.Drawing.Point(23, 31)
        Me.消費2下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費2下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費2下限NumericUpDown.Name = "消費2下限NumericUpDown"
        Me.消費2下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費2下限NumericUpDown.TabIndex = 5
        Me.消費2下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費3上限NumericUpDown
        '
        Me.消費3上限NumericUpDown.DecimalPlaces = 4
        Me.消費3上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費3上限NumericUpDown.Location = New System.Drawing.Point(147, 56)
        Me.消費3上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費3上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費3上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費3上限NumericUpDown.Name = "消費3上限NumericUpDown"
        Me.消費3上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費3上限NumericUpDown.TabIndex = 11
        Me.消費3上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費3上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費3下限NumericUpDown
        '
        Me.消費3下限NumericUpDown.DecimalPlaces = 4
        Me.消費3下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費3下限NumericUpDown.Location = New System.Drawing.Point(23, 56)
        Me.消費3下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費3下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費3下限NumericUpDown.Name = "消費3下限NumericUpDown"
        Me.消費3下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費3下限NumericUpDown.TabIndex = 9
        Me.消費3下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費4上限NumericUpDown
        '
        Me.消費4上限NumericUpDown.DecimalPlaces = 4
        Me.消費4上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費4上限NumericUpDown.Location = New System.Drawing.Point(147, 81)
        Me.消費4上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費4上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費4上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費4上限NumericUpDown.Name = "消費4上限NumericUpDown"
        Me.消費4上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費4上限NumericUpDown.TabIndex = 15
        Me.消費4上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費4上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費4下限NumericUpDown
        '
        Me.消費4下限NumericUpDown.DecimalPlaces = 4
        Me.消費4下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費4下限NumericUpDown.Location = New System.Drawing.Point(23, 81)
        Me.消費4下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費4下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費4下限NumericUpDown.Name = "消費4下限NumericUpDown"
        Me.消費4下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費4下限NumericUpDown.TabIndex = 13
        Me.消費4下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費5上限NumericUpDown
        '
        Me.消費5上限NumericUpDown.DecimalPlaces = 4
        Me.消費5上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費5上限NumericUpDown.Location = New System.Drawing.Point(147, 106)
        Me.消費5上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費5上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費5上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費5上限NumericUpDown.Name = "消費5上限NumericUpDown"
        Me.消費5上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費5上限NumericUpDown.TabIndex = 19
        Me.消費5上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費5上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費5下限NumericUpDown
        '
        Me.消費5下限NumericUpDown.DecimalPlaces = 4
        Me.消費5下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費5下限NumericUpDown.Location = New System.Drawing.Point(23, 106)
        Me.消費5下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費5下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費5下限NumericUpDown.Name = "消費5下限NumericUpDown"
        Me.消費5下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費5下限NumericUpDown.TabIndex = 17
        Me.消費5下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費6上限NumericUpDown
        '
        Me.消費6上限NumericUpDown.DecimalPlaces = 4
        Me.消費6上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費6上限NumericUpDown.Location = New System.Drawing.Point(147, 131)
        Me.消費6上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費6上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費6上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費6上限NumericUpDown.Name = "消費6上限NumericUpDown"
        Me.消費6上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費6上限NumericUpDown.TabIndex = 23
        Me.消費6上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費6上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費6下限NumericUpDown
        '
        Me.消費6下限NumericUpDown.DecimalPlaces = 4
        Me.消費6下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費6下限NumericUpDown.Location = New System.Drawing.Point(23, 131)
        Me.消費6下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費6下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費6下限NumericUpDown.Name = "消費6下限NumericUpDown"
        Me.消費6下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費6下限NumericUpDown.TabIndex = 21
        Me.消費6下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費7上限NumericUpDown
        '
        Me.消費7上限NumericUpDown.DecimalPlaces = 4
        Me.消費7上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費7上限NumericUpDown.Location = New System.Drawing.Point(147, 156)
        Me.消費7上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費7上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費7上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費7上限NumericUpDown.Name = "消費7上限NumericUpDown"
        Me.消費7上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費7上限NumericUpDown.TabIndex = 27
        Me.消費7上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費7上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費7下限NumericUpDown
        '
        Me.消費7下限NumericUpDown.DecimalPlaces = 4
        Me.消費7下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費7下限NumericUpDown.Location = New System.Drawing.Point(23, 156)
        Me.消費7下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費7下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費7下限NumericUpDown.Name = "消費7下限NumericUpDown"
        Me.消費7下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費7下限NumericUpDown.TabIndex = 25
        Me.消費7下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費8上限NumericUpDown
        '
        Me.消費8上限NumericUpDown.DecimalPlaces = 4
        Me.消費8上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費8上限NumericUpDown.Location = New System.Drawing.Point(147, 181)
        Me.消費8上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費8上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費8上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費8上限NumericUpDown.Name = "消費8上限NumericUpDown"
        Me.消費8上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費8上限NumericUpDown.TabIndex = 31
        Me.消費8上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費8上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費8下限NumericUpDown
        '
        Me.消費8下限NumericUpDown.DecimalPlaces = 4
        Me.消費8下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費8下限NumericUpDown.Location = New System.Drawing.Point(23, 181)
        Me.消費8下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費8下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費8下限NumericUpDown.Name = "消費8下限NumericUpDown"
        Me.消費8下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費8下限NumericUpDown.TabIndex = 29
        Me.消費8下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費9上限NumericUpDown
        '
        Me.消費9上限NumericUpDown.DecimalPlaces = 4
        Me.消費9上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費9上限NumericUpDown.Location = New System.Drawing.Point(147, 206)
        Me.消費9上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費9上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費9上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費9上限NumericUpDown.Name = "消費9上限NumericUpDown"
        Me.消費9上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費9上限NumericUpDown.TabIndex = 35
        Me.消費9上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費9上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費9下限NumericUpDown
        '
        Me.消費9下限NumericUpDown.DecimalPlaces = 4
        Me.消費9下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費9下限NumericUpDown.Location = New System.Drawing.Point(23, 206)
        Me.消費9下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費9下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費9下限NumericUpDown.Name = "消費9下限NumericUpDown"
        Me.消費9下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費9下限NumericUpDown.TabIndex = 33
        Me.消費9下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費10上限NumericUpDown
        '
        Me.消費10上限NumericUpDown.DecimalPlaces = 4
        Me.消費10上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費10上限NumericUpDown.Location = New System.Drawing.Point(147, 231)
        Me.消費10上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費10上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費10上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費10上限NumericUpDown.Name = "消費10上限NumericUpDown"
        Me.消費10上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費10上限NumericUpDown.TabIndex = 39
        Me.消費10上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費10上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費10下限NumericUpDown
        '
        Me.消費10下限NumericUpDown.DecimalPlaces = 4
        Me.消費10下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費10下限NumericUpDown.Location = New System.Drawing.Point(23, 231)
        Me.消費10下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費10下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費10下限NumericUpDown.Name = "消費10下限NumericUpDown"
        Me.消費10下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費10下限NumericUpDown.TabIndex = 37
        Me.消費10下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費11上限NumericUpDown
        '
        Me.消費11上限NumericUpDown.DecimalPlaces = 4
        Me.消費11上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費11上限NumericUpDown.Location = New System.Drawing.Point(147, 256)
        Me.消費11上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費11上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費11上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費11上限NumericUpDown.Name = "消費11上限NumericUpDown"
        Me.消費11上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費11上限NumericUpDown.TabIndex = 43
        Me.消費11上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費11上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費11下限NumericUpDown
        '
        Me.消費11下限NumericUpDown.DecimalPlaces = 4
        Me.消費11下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費11下限NumericUpDown.Location = New System.Drawing.Point(23, 256)
        Me.消費11下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費11下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費11下限NumericUpDown.Name = "消費11下限NumericUpDown"
        Me.消費11下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費11下限NumericUpDown.TabIndex = 41
        Me.消費11下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費12上限NumericUpDown
        '
        Me.消費12上限NumericUpDown.DecimalPlaces = 4
        Me.消費12上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費12上限NumericUpDown.Location = New System.Drawing.Point(147, 281)
        Me.消費12上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費12上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費12上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費12上限NumericUpDown.Name = "消費12上限NumericUpDown"
        Me.消費12上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費12上限NumericUpDown.TabIndex = 47
        Me.消費12上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費12上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費12下限NumericUpDown
        '
        Me.消費12下限NumericUpDown.DecimalPlaces = 4
        Me.消費12下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費12下限NumericUpDown.Location = New System.Drawing.Point(23, 281)
        Me.消費12下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費12下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費12下限NumericUpDown.Name = "消費12下限NumericUpDown"
        Me.消費12下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費12下限NumericUpDown.TabIndex = 45
        Me.消費12下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費13上限NumericUpDown
        '
        Me.消費13上限NumericUpDown.DecimalPlaces = 4
        Me.消費13上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費13上限NumericUpDown.Location = New System.Drawing.Point(147, 306)
        Me.消費13上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費13上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費13上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費13上限NumericUpDown.Name = "消費13上限NumericUpDown"
        Me.消費13上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費13上限NumericUpDown.TabIndex = 51
        Me.消費13上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費13上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費13下限NumericUpDown
        '
        Me.消費13下限NumericUpDown.DecimalPlaces = 4
        Me.消費13下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費13下限NumericUpDown.Location = New System.Drawing.Point(23, 306)
        Me.消費13下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費13下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費13下限NumericUpDown.Name = "消費13下限NumericUpDown"
        Me.消費13下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費13下限NumericUpDown.TabIndex = 49
        Me.消費13下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費14上限NumericUpDown
        '
        Me.消費14上限NumericUpDown.DecimalPlaces = 4
        Me.消費14上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費14上限NumericUpDown.Location = New System.Drawing.Point(147, 331)
        Me.消費14上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費14上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費14上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費14上限NumericUpDown.Name = "消費14上限NumericUpDown"
        Me.消費14上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費14上限NumericUpDown.TabIndex = 55
        Me.消費14上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費14上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費14下限NumericUpDown
        '
        Me.消費14下限NumericUpDown.DecimalPlaces = 4
        Me.消費14下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費14下限NumericUpDown.Location = New System.Drawing.Point(23, 331)
        Me.消費14下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費14下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費14下限NumericUpDown.Name = "消費14下限NumericUpDown"
        Me.消費14下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費14下限NumericUpDown.TabIndex = 53
        Me.消費14下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費15上限NumericUpDown
        '
        Me.消費15上限NumericUpDown.DecimalPlaces = 4
        Me.消費15上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費15上限NumericUpDown.Location = New System.Drawing.Point(147, 356)
        Me.消費15上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費15上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費15上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費15上限NumericUpDown.Name = "消費15上限NumericUpDown"
        Me.消費15上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費15上限NumericUpDown.TabIndex = 59
        Me.消費15上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費15上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費15下限NumericUpDown
        '
        Me.消費15下限NumericUpDown.DecimalPlaces = 4
        Me.消費15下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費15下限NumericUpDown.Location = New System.Drawing.Point(23, 356)
        Me.消費15下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費15下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費15下限NumericUpDown.Name = "消費15下限NumericUpDown"
        Me.消費15下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費15下限NumericUpDown.TabIndex = 57
        Me.消費15下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費16上限NumericUpDown
        '
        Me.消費16上限NumericUpDown.DecimalPlaces = 4
        Me.消費16上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費16上限NumericUpDown.Location = New System.Drawing.Point(147, 381)
        Me.消費16上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費16上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費16上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費16上限NumericUpDown.Name = "消費16上限NumericUpDown"
        Me.消費16上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費16上限NumericUpDown.TabIndex = 63
        Me.消費16上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費16上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費16下限NumericUpDown
        '
        Me.消費16下限NumericUpDown.DecimalPlaces = 4
        Me.消費16下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費16下限NumericUpDown.Location = New System.Drawing.Point(23, 381)
        Me.消費16下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費16下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費16下限NumericUpDown.Name = "消費16下限NumericUpDown"
        Me.消費16下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費16下限NumericUpDown.TabIndex = 61
        Me.消費16下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費17上限NumericUpDown
        '
        Me.消費17上限NumericUpDown.DecimalPlaces = 4
        Me.消費17上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費17上限NumericUpDown.Location = New System.Drawing.Point(147, 406)
        Me.消費17上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費17上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費17上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費17上限NumericUpDown.Name = "消費17上限NumericUpDown"
        Me.消費17上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費17上限NumericUpDown.TabIndex = 67
        Me.消費17上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費17上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費17下限NumericUpDown
        '
        Me.消費17下限NumericUpDown.DecimalPlaces = 4
        Me.消費17下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費17下限NumericUpDown.Location = New System.Drawing.Point(23, 406)
        Me.消費17下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費17下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費17下限NumericUpDown.Name = "消費17下限NumericUpDown"
        Me.消費17下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費17下限NumericUpDown.TabIndex = 65
        Me.消費17下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費18上限NumericUpDown
        '
        Me.消費18上限NumericUpDown.DecimalPlaces = 4
        Me.消費18上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費18上限NumericUpDown.Location = New System.Drawing.Point(147, 431)
        Me.消費18上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費18上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費18上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費18上限NumericUpDown.Name = "消費18上限NumericUpDown"
        Me.消費18上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費18上限NumericUpDown.TabIndex = 71
        Me.消費18上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費18上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費18下限NumericUpDown
        '
        Me.消費18下限NumericUpDown.DecimalPlaces = 4
        Me.消費18下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費18下限NumericUpDown.Location = New System.Drawing.Point(23, 431)
        Me.消費18下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費18下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費18下限NumericUpDown.Name = "消費18下限NumericUpDown"
        Me.消費18下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費18下限NumericUpDown.TabIndex = 69
        Me.消費18下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費19上限NumericUpDown
        '
        Me.消費19上限NumericUpDown.DecimalPlaces = 4
        Me.消費19上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費19上限NumericUpDown.Location = New System.Drawing.Point(147, 456)
        Me.消費19上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費19上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費19上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費19上限NumericUpDown.Name = "消費19上限NumericUpDown"
        Me.消費19上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費19上限NumericUpDown.TabIndex = 75
        Me.消費19上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費19上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費19下限NumericUpDown
        '
        Me.消費19下限NumericUpDown.DecimalPlaces = 4
        Me.消費19下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費19下限NumericUpDown.Location = New System.Drawing.Point(23, 456)
        Me.消費19下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費19下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費19下限NumericUpDown.Name = "消費19下限NumericUpDown"
        Me.消費19下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費19下限NumericUpDown.TabIndex = 73
        Me.消費19下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費21上限NumericUpDown
        '
        Me.消費21上限NumericUpDown.DecimalPlaces = 4
        Me.消費21上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費21上限NumericUpDown.Location = New System.Drawing.Point(347, 6)
        Me.消費21上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費21上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費21上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費21上限NumericUpDown.Name = "消費21上限NumericUpDown"
        Me.消費21上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費21上限NumericUpDown.TabIndex = 83
        Me.消費21上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費21上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費21下限NumericUpDown
        '
        Me.消費21下限NumericUpDown.DecimalPlaces = 4
        Me.消費21下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費21下限NumericUpDown.Location = New System.Drawing.Point(223, 6)
        Me.消費21下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費21下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費21下限NumericUpDown.Name = "消費21下限NumericUpDown"
        Me.消費21下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費21下限NumericUpDown.TabIndex = 81
        Me.消費21下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費22上限NumericUpDown
        '
        Me.消費22上限NumericUpDown.DecimalPlaces = 4
        Me.消費22上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費22上限NumericUpDown.Location = New System.Drawing.Point(347, 31)
        Me.消費22上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費22上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費22上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費22上限NumericUpDown.Name = "消費22上限NumericUpDown"
        Me.消費22上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費22上限NumericUpDown.TabIndex = 87
        Me.消費22上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費22上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費22下限NumericUpDown
        '
        Me.消費22下限NumericUpDown.DecimalPlaces = 4
        Me.消費22下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費22下限NumericUpDown.Location = New System.Drawing.Point(223, 31)
        Me.消費22下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費22下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費22下限NumericUpDown.Name = "消費22下限NumericUpDown"
        Me.消費22下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費22下限NumericUpDown.TabIndex = 85
        Me.消費22下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費23上限NumericUpDown
        '
        Me.消費23上限NumericUpDown.DecimalPlaces = 4
        Me.消費23上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費23上限NumericUpDown.Location = New System.Drawing.Point(347, 56)
        Me.消費23上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費23上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費23上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費23上限NumericUpDown.Name = "消費23上限NumericUpDown"
        Me.消費23上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費23上限NumericUpDown.TabIndex = 91
        Me.消費23上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費23上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費23下限NumericUpDown
        '
        Me.消費23下限NumericUpDown.DecimalPlaces = 4
        Me.消費23下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費23下限NumericUpDown.Location = New System.Drawing.Point(223, 56)
        Me.消費23下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費23下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費23下限NumericUpDown.Name = "消費23下限NumericUpDown"
        Me.消費23下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費23下限NumericUpDown.TabIndex = 89
        Me.消費23下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費24上限NumericUpDown
        '
        Me.消費24上限NumericUpDown.DecimalPlaces = 4
        Me.消費24上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費24上限NumericUpDown.Location = New System.Drawing.Point(347, 81)
        Me.消費24上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費24上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費24上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費24上限NumericUpDown.Name = "消費24上限NumericUpDown"
        Me.消費24上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費24上限NumericUpDown.TabIndex = 95
        Me.消費24上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費24上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費24下限NumericUpDown
        '
        Me.消費24下限NumericUpDown.DecimalPlaces = 4
        Me.消費24下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費24下限NumericUpDown.Location = New System.Drawing.Point(223, 81)
        Me.消費24下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費24下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費24下限NumericUpDown.Name = "消費24下限NumericUpDown"
        Me.消費24下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費24下限NumericUpDown.TabIndex = 93
        Me.消費24下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費25上限NumericUpDown
        '
        Me.消費25上限NumericUpDown.DecimalPlaces = 4
        Me.消費25上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費25上限NumericUpDown.Location = New System.Drawing.Point(347, 106)
        Me.消費25上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費25上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費25上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費25上限NumericUpDown.Name = "消費25上限NumericUpDown"
        Me.消費25上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費25上限NumericUpDown.TabIndex = 99
        Me.消費25上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費25上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費25下限NumericUpDown
        '
        Me.消費25下限NumericUpDown.DecimalPlaces = 4
        Me.消費25下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費25下限NumericUpDown.Location = New System.Drawing.Point(223, 106)
        Me.消費25下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費25下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費25下限NumericUpDown.Name = "消費25下限NumericUpDown"
        Me.消費25下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費25下限NumericUpDown.TabIndex = 97
        Me.消費25下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費26上限NumericUpDown
        '
        Me.消費26上限NumericUpDown.DecimalPlaces = 4
        Me.消費26上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費26上限NumericUpDown.Location = New System.Drawing.Point(347, 131)
        Me.消費26上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費26上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費26上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費26上限NumericUpDown.Name = "消費26上限NumericUpDown"
        Me.消費26上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費26上限NumericUpDown.TabIndex = 103
        Me.消費26上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費26上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費26下限NumericUpDown
        '
        Me.消費26下限NumericUpDown.DecimalPlaces = 4
        Me.消費26下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費26下限NumericUpDown.Location = New System.Drawing.Point(223, 131)
        Me.消費26下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費26下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費26下限NumericUpDown.Name = "消費26下限NumericUpDown"
        Me.消費26下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費26下限NumericUpDown.TabIndex = 101
        Me.消費26下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費27上限NumericUpDown
        '
        Me.消費27上限NumericUpDown.DecimalPlaces = 4
        Me.消費27上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費27上限NumericUpDown.Location = New System.Drawing.Point(347, 156)
        Me.消費27上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費27上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費27上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費27上限NumericUpDown.Name = "消費27上限NumericUpDown"
        Me.消費27上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費27上限NumericUpDown.TabIndex = 107
        Me.消費27上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費27上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費27下限NumericUpDown
        '
        Me.消費27下限NumericUpDown.DecimalPlaces = 4
        Me.消費27下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費27下限NumericUpDown.Location = New System.Drawing.Point(223, 156)
        Me.消費27下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費27下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費27下限NumericUpDown.Name = "消費27下限NumericUpDown"
        Me.消費27下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費27下限NumericUpDown.TabIndex = 105
        Me.消費27下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費28上限NumericUpDown
        '
        Me.消費28上限NumericUpDown.DecimalPlaces = 4
        Me.消費28上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費28上限NumericUpDown.Location = New System.Drawing.Point(347, 181)
        Me.消費28上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費28上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費28上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費28上限NumericUpDown.Name = "消費28上限NumericUpDown"
        Me.消費28上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費28上限NumericUpDown.TabIndex = 111
        Me.消費28上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費28上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費28下限NumericUpDown
        '
        Me.消費28下限NumericUpDown.DecimalPlaces = 4
        Me.消費28下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費28下限NumericUpDown.Location = New System.Drawing.Point(223, 181)
        Me.消費28下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費28下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費28下限NumericUpDown.Name = "消費28下限NumericUpDown"
        Me.消費28下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費28下限NumericUpDown.TabIndex = 109
        Me.消費28下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費29上限NumericUpDown
        '
        Me.消費29上限NumericUpDown.DecimalPlaces = 4
        Me.消費29上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費29上限NumericUpDown.Location = New System.Drawing.Point(347, 206)
        Me.消費29上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費29上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費29上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費29上限NumericUpDown.Name = "消費29上限NumericUpDown"
        Me.消費29上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費29上限NumericUpDown.TabIndex = 115
        Me.消費29上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費29上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費29下限NumericUpDown
        '
        Me.消費29下限NumericUpDown.DecimalPlaces = 4
        Me.消費29下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費29下限NumericUpDown.Location = New System.Drawing.Point(223, 206)
        Me.消費29下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費29下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費29下限NumericUpDown.Name = "消費29下限NumericUpDown"
        Me.消費29下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費29下限NumericUpDown.TabIndex = 113
        Me.消費29下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費30上限NumericUpDown
        '
        Me.消費30上限NumericUpDown.DecimalPlaces = 4
        Me.消費30上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費30上限NumericUpDown.Location = New System.Drawing.Point(347, 231)
        Me.消費30上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費30上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費30上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費30上限NumericUpDown.Name = "消費30上限NumericUpDown"
        Me.消費30上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費30上限NumericUpDown.TabIndex = 119
        Me.消費30上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費30上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費30下限NumericUpDown
        '
        Me.消費30下限NumericUpDown.DecimalPlaces = 4
        Me.消費30下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費30下限NumericUpDown.Location = New System.Drawing.Point(223, 231)
        Me.消費30下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費30下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費30下限NumericUpDown.Name = "消費30下限NumericUpDown"
        Me.消費30下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費30下限NumericUpDown.TabIndex = 117
        Me.消費30下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費31上限NumericUpDown
        '
        Me.消費31上限NumericUpDown.DecimalPlaces = 4
        Me.消費31上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費31上限NumericUpDown.Location = New System.Drawing.Point(347, 256)
        Me.消費31上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費31上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費31上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費31上限NumericUpDown.Name = "消費31上限NumericUpDown"
        Me.消費31上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費31上限NumericUpDown.TabIndex = 123
        Me.消費31上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費31上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費31下限NumericUpDown
        '
        Me.消費31下限NumericUpDown.DecimalPlaces = 4
        Me.消費31下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費31下限NumericUpDown.Location = New System.Drawing.Point(223, 256)
        Me.消費31下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費31下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費31下限NumericUpDown.Name = "消費31下限NumericUpDown"
        Me.消費31下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費31下限NumericUpDown.TabIndex = 121
        Me.消費31下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費32上限NumericUpDown
        '
        Me.消費32上限NumericUpDown.DecimalPlaces = 4
        Me.消費32上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費32上限NumericUpDown.Location = New System.Drawing.Point(347, 281)
        Me.消費32上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費32上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費32上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費32上限NumericUpDown.Name = "消費32上限NumericUpDown"
        Me.消費32上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費32上限NumericUpDown.TabIndex = 127
        Me.消費32上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費32上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費32下限NumericUpDown
        '
        Me.消費32下限NumericUpDown.DecimalPlaces = 4
        Me.消費32下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費32下限NumericUpDown.Location = New System.Drawing.Point(223, 281)
        Me.消費32下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費32下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費32下限NumericUpDown.Name = "消費32下限NumericUpDown"
        Me.消費32下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費32下限NumericUpDown.TabIndex = 125
        Me.消費32下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費33上限NumericUpDown
        '
        Me.消費33上限NumericUpDown.DecimalPlaces = 4
        Me.消費33上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費33上限NumericUpDown.Location = New System.Drawing.Point(347, 306)
        Me.消費33上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費33上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費33上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費33上限NumericUpDown.Name = "消費33上限NumericUpDown"
        Me.消費33上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費33上限NumericUpDown.TabIndex = 131
        Me.消費33上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費33上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費33下限NumericUpDown
        '
        Me.消費33下限NumericUpDown.DecimalPlaces = 4
        Me.消費33下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費33下限NumericUpDown.Location = New System.Drawing.Point(223, 306)
        Me.消費33下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費33下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費33下限NumericUpDown.Name = "消費33下限NumericUpDown"
        Me.消費33下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費33下限NumericUpDown.TabIndex = 129
        Me.消費33下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費34上限NumericUpDown
        '
        Me.消費34上限NumericUpDown.DecimalPlaces = 4
        Me.消費34上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費34上限NumericUpDown.Location = New System.Drawing.Point(347, 331)
        Me.消費34上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費34上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費34上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費34上限NumericUpDown.Name = "消費34上限NumericUpDown"
        Me.消費34上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費34上限NumericUpDown.TabIndex = 135
        Me.消費34上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費34上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費34下限NumericUpDown
        '
        Me.消費34下限NumericUpDown.DecimalPlaces = 4
        Me.消費34下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費34下限NumericUpDown.Location = New System.Drawing.Point(223, 331)
        Me.消費34下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費34下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費34下限NumericUpDown.Name = "消費34下限NumericUpDown"
        Me.消費34下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費34下限NumericUpDown.TabIndex = 133
        Me.消費34下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費35上限NumericUpDown
        '
        Me.消費35上限NumericUpDown.DecimalPlaces = 4
        Me.消費35上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費35上限NumericUpDown.Location = New System.Drawing.Point(347, 356)
        Me.消費35上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費35上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費35上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費35上限NumericUpDown.Name = "消費35上限NumericUpDown"
        Me.消費35上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費35上限NumericUpDown.TabIndex = 139
        Me.消費35上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費35上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費35下限NumericUpDown
        '
        Me.消費35下限NumericUpDown.DecimalPlaces = 4
        Me.消費35下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費35下限NumericUpDown.Location = New System.Drawing.Point(223, 356)
        Me.消費35下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費35下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費35下限NumericUpDown.Name = "消費35下限NumericUpDown"
        Me.消費35下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費35下限NumericUpDown.TabIndex = 137
        Me.消費35下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費36上限NumericUpDown
        '
        Me.消費36上限NumericUpDown.DecimalPlaces = 4
        Me.消費36上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費36上限NumericUpDown.Location = New System.Drawing.Point(347, 381)
        Me.消費36上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費36上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費36上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費36上限NumericUpDown.Name = "消費36上限NumericUpDown"
        Me.消費36上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費36上限NumericUpDown.TabIndex = 143
        Me.消費36上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費36上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費36下限NumericUpDown
        '
        Me.消費36下限NumericUpDown.DecimalPlaces = 4
        Me.消費36下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費36下限NumericUpDown.Location = New System.Drawing.Point(223, 381)
        Me.消費36下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費36下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費36下限NumericUpDown.Name = "消費36下限NumericUpDown"
        Me.消費36下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費36下限NumericUpDown.TabIndex = 141
        Me.消費36下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費37上限NumericUpDown
        '
        Me.消費37上限NumericUpDown.DecimalPlaces = 4
        Me.消費37上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費37上限NumericUpDown.Location = New System.Drawing.Point(347, 406)
        Me.消費37上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費37上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費37上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費37上限NumericUpDown.Name = "消費37上限NumericUpDown"
        Me.消費37上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費37上限NumericUpDown.TabIndex = 147
        Me.消費37上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費37上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費37下限NumericUpDown
        '
        Me.消費37下限NumericUpDown.DecimalPlaces = 4
        Me.消費37下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費37下限NumericUpDown.Location = New System.Drawing.Point(223, 406)
        Me.消費37下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費37下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費37下限NumericUpDown.Name = "消費37下限NumericUpDown"
        Me.消費37下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費37下限NumericUpDown.TabIndex = 145
        Me.消費37下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費38上限NumericUpDown
        '
        Me.消費38上限NumericUpDown.DecimalPlaces = 4
        Me.消費38上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費38上限NumericUpDown.Location = New System.Drawing.Point(347, 431)
        Me.消費38上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費38上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費38上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費38上限NumericUpDown.Name = "消費38上限NumericUpDown"
        Me.消費38上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費38上限NumericUpDown.TabIndex = 151
        Me.消費38上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費38上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費38下限NumericUpDown
        '
        Me.消費38下限NumericUpDown.DecimalPlaces = 4
        Me.消費38下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費38下限NumericUpDown.Location = New System.Drawing.Point(223, 431)
        Me.消費38下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費38下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費38下限NumericUpDown.Name = "消費38下限NumericUpDown"
        Me.消費38下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費38下限NumericUpDown.TabIndex = 149
        Me.消費38下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費39上限NumericUpDown
        '
        Me.消費39上限NumericUpDown.DecimalPlaces = 4
        Me.消費39上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費39上限NumericUpDown.Location = New System.Drawing.Point(347, 456)
        Me.消費39上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費39上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費39上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費39上限NumericUpDown.Name = "消費39上限NumericUpDown"
        Me.消費39上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費39上限NumericUpDown.TabIndex = 155
        Me.消費39上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費39上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費39下限NumericUpDown
        '
        Me.消費39下限NumericUpDown.DecimalPlaces = 4
        Me.消費39下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
    End Sub

End Class
