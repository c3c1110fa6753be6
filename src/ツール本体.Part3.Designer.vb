Partial Class ツール本体
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ツール本体))
        Me.消費39下限NumericUpDown.Location = New System.Drawing.Point(223, 456)
        Me.消費39下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費39下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費39下限NumericUpDown.Name = "消費39下限NumericUpDown"
        Me.消費39下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費39下限NumericUpDown.TabIndex = 153
        Me.消費39下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費40上限NumericUpDown
        '
        Me.消費40上限NumericUpDown.DecimalPlaces = 4
        Me.消費40上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費40上限NumericUpDown.Location = New System.Drawing.Point(347, 481)
        Me.消費40上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費40上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費40上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費40上限NumericUpDown.Name = "消費40上限NumericUpDown"
        Me.消費40上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費40上限NumericUpDown.TabIndex = 159
        Me.消費40上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費40上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費40下限NumericUpDown
        '
        Me.消費40下限NumericUpDown.DecimalPlaces = 4
        Me.消費40下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費40下限NumericUpDown.Location = New System.Drawing.Point(223, 481)
        Me.消費40下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費40下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費40下限NumericUpDown.Name = "消費40下限NumericUpDown"
        Me.消費40下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費40下限NumericUpDown.TabIndex = 157
        Me.消費40下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費20上限NumericUpDown
        '
        Me.消費20上限NumericUpDown.DecimalPlaces = 4
        Me.消費20上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費20上限NumericUpDown.Location = New System.Drawing.Point(147, 481)
        Me.消費20上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費20上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費20上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費20上限NumericUpDown.Name = "消費20上限NumericUpDown"
        Me.消費20上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費20上限NumericUpDown.TabIndex = 79
        Me.消費20上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費20上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費20下限NumericUpDown
        '
        Me.消費20下限NumericUpDown.DecimalPlaces = 4
        Me.消費20下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費20下限NumericUpDown.Location = New System.Drawing.Point(23, 481)
        Me.消費20下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費20下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費20下限NumericUpDown.Name = "消費20下限NumericUpDown"
        Me.消費20下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費20下限NumericUpDown.TabIndex = 77
        Me.消費20下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費40Label
        '
        Me.消費40Label.Location = New System.Drawing.Point(278, 483)
        Me.消費40Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費40Label.Name = "消費40Label"
        Me.消費40Label.Size = New System.Drawing.Size(67, 12)
        Me.消費40Label.TabIndex = 158
        Me.消費40Label.Text = "<= 消費40 <"
        Me.消費40Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費20Label
        '
        Me.消費20Label.Location = New System.Drawing.Point(78, 483)
        Me.消費20Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費20Label.Name = "消費20Label"
        Me.消費20Label.Size = New System.Drawing.Size(67, 12)
        Me.消費20Label.TabIndex = 78
        Me.消費20Label.Text = "<= 消費20 <"
        Me.消費20Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費2CheckBox
        '
        Me.消費2CheckBox.AutoSize = True
        Me.消費2CheckBox.Location = New System.Drawing.Point(6, 33)
        Me.消費2CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費2CheckBox.Name = "消費2CheckBox"
        Me.消費2CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費2CheckBox.TabIndex = 4
        Me.消費2CheckBox.ThreeState = True
        Me.消費2CheckBox.UseVisualStyleBackColor = True
        '
        '消費3CheckBox
        '
        Me.消費3CheckBox.AutoSize = True
        Me.消費3CheckBox.Location = New System.Drawing.Point(6, 58)
        Me.消費3CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費3CheckBox.Name = "消費3CheckBox"
        Me.消費3CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費3CheckBox.TabIndex = 8
        Me.消費3CheckBox.ThreeState = True
        Me.消費3CheckBox.UseVisualStyleBackColor = True
        '
        '消費4CheckBox
        '
        Me.消費4CheckBox.AutoSize = True
        Me.消費4CheckBox.Location = New System.Drawing.Point(6, 83)
        Me.消費4CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費4CheckBox.Name = "消費4CheckBox"
        Me.消費4CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費4CheckBox.TabIndex = 12
        Me.消費4CheckBox.ThreeState = True
        Me.消費4CheckBox.UseVisualStyleBackColor = True
        '
        '消費5CheckBox
        '
        Me.消費5CheckBox.AutoSize = True
        Me.消費5CheckBox.Location = New System.Drawing.Point(6, 108)
        Me.消費5CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費5CheckBox.Name = "消費5CheckBox"
        Me.消費5CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費5CheckBox.TabIndex = 16
        Me.消費5CheckBox.ThreeState = True
        Me.消費5CheckBox.UseVisualStyleBackColor = True
        '
        '消費6CheckBox
        '
        Me.消費6CheckBox.AutoSize = True
        Me.消費6CheckBox.Location = New System.Drawing.Point(6, 133)
        Me.消費6CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費6CheckBox.Name = "消費6CheckBox"
        Me.消費6CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費6CheckBox.TabIndex = 20
        Me.消費6CheckBox.ThreeState = True
        Me.消費6CheckBox.UseVisualStyleBackColor = True
        '
        '消費7CheckBox
        '
        Me.消費7CheckBox.AutoSize = True
        Me.消費7CheckBox.Location = New System.Drawing.Point(6, 158)
        Me.消費7CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費7CheckBox.Name = "消費7CheckBox"
        Me.消費7CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費7CheckBox.TabIndex = 24
        Me.消費7CheckBox.ThreeState = True
        Me.消費7CheckBox.UseVisualStyleBackColor = True
        '
        '消費8CheckBox
        '
        Me.消費8CheckBox.AutoSize = True
        Me.消費8CheckBox.Location = New System.Drawing.Point(6, 183)
        Me.消費8CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費8CheckBox.Name = "消費8CheckBox"
        Me.消費8CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費8CheckBox.TabIndex = 28
        Me.消費8CheckBox.ThreeState = True
        Me.消費8CheckBox.UseVisualStyleBackColor = True
        '
        '消費9CheckBox
        '
        Me.消費9CheckBox.AutoSize = True
        Me.消費9CheckBox.Location = New System.Drawing.Point(6, 208)
        Me.消費9CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費9CheckBox.Name = "消費9CheckBox"
        Me.消費9CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費9CheckBox.TabIndex = 32
        Me.消費9CheckBox.ThreeState = True
        Me.消費9CheckBox.UseVisualStyleBackColor = True
        '
        '消費10CheckBox
        '
        Me.消費10CheckBox.AutoSize = True
        Me.消費10CheckBox.Location = New System.Drawing.Point(6, 233)
        Me.消費10CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費10CheckBox.Name = "消費10CheckBox"
        Me.消費10CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費10CheckBox.TabIndex = 36
        Me.消費10CheckBox.ThreeState = True
        Me.消費10CheckBox.UseVisualStyleBackColor = True
        '
        '消費11CheckBox
        '
        Me.消費11CheckBox.AutoSize = True
        Me.消費11CheckBox.Location = New System.Drawing.Point(6, 258)
        Me.消費11CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費11CheckBox.Name = "消費11CheckBox"
        Me.消費11CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費11CheckBox.TabIndex = 40
        Me.消費11CheckBox.ThreeState = True
        Me.消費11CheckBox.UseVisualStyleBackColor = True
        '
        '消費12CheckBox
        '
        Me.消費12CheckBox.AutoSize = True
        Me.消費12CheckBox.Location = New System.Drawing.Point(6, 283)
        Me.消費12CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費12CheckBox.Name = "消費12CheckBox"
        Me.消費12CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費12CheckBox.TabIndex = 44
        Me.消費12CheckBox.ThreeState = True
        Me.消費12CheckBox.UseVisualStyleBackColor = True
        '
        '消費13CheckBox
        '
        Me.消費13CheckBox.AutoSize = True
        Me.消費13CheckBox.Location = New System.Drawing.Point(6, 308)
        Me.消費13CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費13CheckBox.Name = "消費13CheckBox"
        Me.消費13CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費13CheckBox.TabIndex = 48
        Me.消費13CheckBox.ThreeState = True
        Me.消費13CheckBox.UseVisualStyleBackColor = True
        '
        '消費14CheckBox
        '
        Me.消費14CheckBox.AutoSize = True
        Me.消費14CheckBox.Location = New System.Drawing.Point(6, 333)
        Me.消費14CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費14CheckBox.Name = "消費14CheckBox"
        Me.消費14CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費14CheckBox.TabIndex = 52
        Me.消費14CheckBox.ThreeState = True
        Me.消費14CheckBox.UseVisualStyleBackColor = True
        '
        '消費15CheckBox
        '
        Me.消費15CheckBox.AutoSize = True
        Me.消費15CheckBox.Location = New System.Drawing.Point(6, 358)
        Me.消費15CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費15CheckBox.Name = "消費15CheckBox"
        Me.消費15CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費15CheckBox.TabIndex = 56
        Me.消費15CheckBox.ThreeState = True
        Me.消費15CheckBox.UseVisualStyleBackColor = True
        '
        '消費16CheckBox
        '
        Me.消費16CheckBox.AutoSize = True
        Me.消費16CheckBox.Location = New System.Drawing.Point(6, 383)
        Me.消費16CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費16CheckBox.Name = "消費16CheckBox"
        Me.消費16CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費16CheckBox.TabIndex = 60
        Me.消費16CheckBox.ThreeState = True
        Me.消費16CheckBox.UseVisualStyleBackColor = True
        '
        '消費17CheckBox
        '
        Me.消費17CheckBox.AutoSize = True
        Me.消費17CheckBox.Location = New System.Drawing.Point(6, 408)
        Me.消費17CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費17CheckBox.Name = "消費17CheckBox"
        Me.消費17CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費17CheckBox.TabIndex = 64
        Me.消費17CheckBox.ThreeState = True
        Me.消費17CheckBox.UseVisualStyleBackColor = True
        '
        '消費18CheckBox
        '
        Me.消費18CheckBox.AutoSize = True
        Me.消費18CheckBox.Location = New System.Drawing.Point(6, 433)
        Me.消費18CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費18CheckBox.Name = "消費18CheckBox"
        Me.消費18CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費18CheckBox.TabIndex = 68
        Me.消費18CheckBox.ThreeState = True
        Me.消費18CheckBox.UseVisualStyleBackColor = True
        '
        '消費19CheckBox
        '
        Me.消費19CheckBox.AutoSize = True
        Me.消費19CheckBox.Location = New System.Drawing.Point(6, 458)
        Me.消費19CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費19CheckBox.Name = "消費19CheckBox"
        Me.消費19CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費19CheckBox.TabIndex = 72
        Me.消費19CheckBox.ThreeState = True
        Me.消費19CheckBox.UseVisualStyleBackColor = True
        '
        '消費20CheckBox
        '
        Me.消費20CheckBox.AutoSize = True
        Me.消費20CheckBox.Location = New System.Drawing.Point(6, 483)
        Me.消費20CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費20CheckBox.Name = "消費20CheckBox"
        Me.消費20CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費20CheckBox.TabIndex = 76
        Me.消費20CheckBox.ThreeState = True
        Me.消費20CheckBox.UseVisualStyleBackColor = True
        '
        '消費21CheckBox
        '
        Me.消費21CheckBox.AutoSize = True
        Me.消費21CheckBox.Location = New System.Drawing.Point(206, 8)
        Me.消費21CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費21CheckBox.Name = "消費21CheckBox"
        Me.消費21CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費21CheckBox.TabIndex = 80
        Me.消費21CheckBox.ThreeState = True
        Me.消費21CheckBox.UseVisualStyleBackColor = True
        '
        '消費22CheckBox
        '
        Me.消費22CheckBox.AutoSize = True
        Me.消費22CheckBox.Location = New System.Drawing.Point(206, 33)
        Me.消費22CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費22CheckBox.Name = "消費22CheckBox"
        Me.消費22CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費22CheckBox.TabIndex = 84
        Me.消費22CheckBox.ThreeState = True
        Me.消費22CheckBox.UseVisualStyleBackColor = True
        '
        '消費23CheckBox
        '
        Me.消費23CheckBox.AutoSize = True
        Me.消費23CheckBox.Location = New System.Drawing.Point(206, 58)
        Me.消費23CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費23CheckBox.Name = "消費23CheckBox"
        Me.消費23CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費23CheckBox.TabIndex = 88
        Me.消費23CheckBox.ThreeState = True
        Me.消費23CheckBox.UseVisualStyleBackColor = True
        '
        '消費24CheckBox
        '
        Me.消費24CheckBox.AutoSize = True
        Me.消費24CheckBox.Location = New System.Drawing.Point(206, 83)
        Me.消費24CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費24CheckBox.Name = "消費24CheckBox"
        Me.消費24CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費24CheckBox.TabIndex = 92
        Me.消費24CheckBox.ThreeState = True
        Me.消費24CheckBox.UseVisualStyleBackColor = True
        '
        '消費25CheckBox
        '
        Me.消費25CheckBox.AutoSize = True
        Me.消費25CheckBox.Location = New System.Drawing.Point(206, 108)
        Me.消費25CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費25CheckBox.Name = "消費25CheckBox"
        Me.消費25CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費25CheckBox.TabIndex = 96
        Me.消費25CheckBox.ThreeState = True
        Me.消費25CheckBox.UseVisualStyleBackColor = True
        '
        '消費26CheckBox
        '
        Me.消費26CheckBox.AutoSize = True
        Me.消費26CheckBox.Location = New System.Drawing.Point(206, 133)
        Me.消費26CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費26CheckBox.Name = "消費26CheckBox"
        Me.消費26CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費26CheckBox.TabIndex = 100
        Me.消費26CheckBox.ThreeState = True
        Me.消費26CheckBox.UseVisualStyleBackColor = True
        '
        '消費27CheckBox
        '
        Me.消費27CheckBox.AutoSize = True
        Me.消費27CheckBox.Location = New System.Drawing.Point(206, 158)
        Me.消費27CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費27CheckBox.Name = "消費27CheckBox"
        Me.消費27CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費27CheckBox.TabIndex = 104
        Me.消費27CheckBox.ThreeState = True
        Me.消費27CheckBox.UseVisualStyleBackColor = True
        '
        '消費28CheckBox
        '
        Me.消費28CheckBox.AutoSize = True
        Me.消費28CheckBox.Location = New System.Drawing.Point(206, 183)
        Me.消費28CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費28CheckBox.Name = "消費28CheckBox"
        Me.消費28CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費28CheckBox.TabIndex = 108
        Me.消費28CheckBox.ThreeState = True
        Me.消費28CheckBox.UseVisualStyleBackColor = True
        '
        '消費29CheckBox
        '
        Me.消費29CheckBox.AutoSize = True
        Me.消費29CheckBox.Location = New System.Drawing.Point(206, 208)
        Me.消費29CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費29CheckBox.Name = "消費29CheckBox"
        Me.消費29CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費29CheckBox.TabIndex = 112
        Me.消費29CheckBox.ThreeState = True
        Me.消費29CheckBox.UseVisualStyleBackColor = True
        '
        '消費30CheckBox
        '
        Me.消費30CheckBox.AutoSize = True
        Me.消費30CheckBox.Location = New System.Drawing.Point(206, 233)
        Me.消費30CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費30CheckBox.Name = "消費30CheckBox"
        Me.消費30CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費30CheckBox.TabIndex = 116
        Me.消費30CheckBox.ThreeState = True
        Me.消費30CheckBox.UseVisualStyleBackColor = True
        '
        '消費31CheckBox
        '
        Me.消費31CheckBox.AutoSize = True
        Me.消費31CheckBox.Location = New System.Drawing.Point(206, 258)
        Me.消費31CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費31CheckBox.Name = "消費31CheckBox"
        Me.消費31CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費31CheckBox.TabIndex = 120
        Me.消費31CheckBox.ThreeState = True
        Me.消費31CheckBox.UseVisualStyleBackColor = True
        '
        '消費32CheckBox
        '
        Me.消費32CheckBox.AutoSize = True
        Me.消費32CheckBox.Location = New System.Drawing.Point(206, 283)
        Me.消費32CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費32CheckBox.Name = "消費32CheckBox"
        Me.消費32CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費32CheckBox.TabIndex = 124
        Me.消費32CheckBox.ThreeState = True
        Me.消費32CheckBox.UseVisualStyleBackColor = True
        '
        '消費33CheckBox
        '
        Me.消費33CheckBox.AutoSize = True
        Me.消費33CheckBox.Location = New System.Drawing.Point(206, 308)
        Me.消費33CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費33CheckBox.Name = "消費33CheckBox"
        Me.消費33CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費33CheckBox.TabIndex = 128
        Me.消費33CheckBox.ThreeState = True
        Me.消費33CheckBox.UseVisualStyleBackColor = True
        '
        '消費34CheckBox
        '
        Me.消費34CheckBox.AutoSize = True
        Me.消費34CheckBox.Location = New System.Drawing.Point(206, 333)
        Me.消費34CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費34CheckBox.Name = "消費34CheckBox"
        Me.消費34CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費34CheckBox.TabIndex = 132
        Me.消費34CheckBox.ThreeState = True
        Me.消費34CheckBox.UseVisualStyleBackColor = True
        '
        '消費35CheckBox
        '
        Me.消費35CheckBox.AutoSize = True
        Me.消費35CheckBox.Location = New System.Drawing.Point(206, 358)
        Me.消費35CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費35CheckBox.Name = "消費35CheckBox"
        Me.消費35CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費35CheckBox.TabIndex = 136
        Me.消費35CheckBox.ThreeState = True
        Me.消費35CheckBox.UseVisualStyleBackColor = True
        '
        '消費36CheckBox
        '
        Me.消費36CheckBox.AutoSize = True
        Me.消費36CheckBox.Location = New System.Drawing.Point(206, 383)
        Me.消費36CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費36CheckBox.Name = "消費36CheckBox"
        Me.消費36CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費36CheckBox.TabIndex = 140
        Me.消費36CheckBox.ThreeState = True
        Me.消費36CheckBox.UseVisualStyleBackColor = True
        '
        '消費37CheckBox
        '
        Me.消費37CheckBox.AutoSize = True
        Me.消費37CheckBox.Location = New System.Drawing.Point(206, 408)
        Me.消費37CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費37CheckBox.Name = "消費37CheckBox"
        Me.消費37CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費37CheckBox.TabIndex = 144
        Me.消費37CheckBox.ThreeState = True
        Me.消費37CheckBox.UseVisualStyleBackColor = True
        '
        '消費38CheckBox
        '
        Me.消費38CheckBox.AutoSize = True
        Me.消費38CheckBox.Location = New System.Drawing.Point(206, 433)
        Me.消費38CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費38CheckBox.Name = "消費38CheckBox"
        Me.消費38CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費38CheckBox.TabIndex = 148
        Me.消費38CheckBox.ThreeState = True
        Me.消費38CheckBox.UseVisualStyleBackColor = True
        '
        '消費39CheckBox
        '
        Me.消費39CheckBox.AutoSize = True
        Me.消費39CheckBox.Location = New System.Drawing.Point(206, 458)
        Me.消費39CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費39CheckBox.Name = "消費39CheckBox"
        Me.消費39CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費39CheckBox.TabIndex = 152
        Me.消費39CheckBox.ThreeState = True
        Me.消費39CheckBox.UseVisualStyleBackColor = True
        '
        '消費40CheckBox
        '
        Me.消費40CheckBox.AutoSize = True
        Me.消費40CheckBox.Location = New System.Drawing.Point(206, 483)
        Me.消費40CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費40CheckBox.Name = "消費40CheckBox"
        Me.消費40CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費40CheckBox.TabIndex = 156
        Me.消費40CheckBox.ThreeState = True
        Me.消費40CheckBox.UseVisualStyleBackColor = True
        '
        '設定保存Button
        '
        Me.設定保存Button.Location = New System.Drawing.Point(1004, 654)
        Me.設定保存Button.Name = "設定保存Button"
        Me.設定保存Button.Size = New System.Drawing.Size(84, 23)
        Me.設定保存Button.TabIndex = 50
        Me.設定保存Button.Text = "設定保存"
        Me.設定保存Button.UseVisualStyleBackColor = True
        '
        '設定読込Button
        '
        Me.設定読込Button.Location = New System.Drawing.Point(1094, 654)
        Me.設定読込Button.Name = "設定読込Button"
        Me.設定読込Button.Size = New System.Drawing.Size(84, 23)
        Me.設定読込Button.TabIndex = 51
        Me.設定読込Button.Text = "設定読込"
        Me.設定読込Button.UseVisualStyleBackColor = True
        '
        'リセットButton
        '
        Me.リセットButton.Location = New System.Drawing.Point(1184, 654)
        Me.リセットButton.Name = "リセットButton"
        Me.リセットButton.Size = New System.Drawing.Size(84, 23)
        Me.リセットButton.TabIndex = 52
        Me.リセットButton.Text = "リセット"
        Me.リセットButton.UseVisualStyleBackColor = True
        '
        '消費50CheckBox
        '
        Me.消費50CheckBox.AutoSize = True
        Me.消費50CheckBox.Location = New System.Drawing.Point(406, 233)
        Me.消費50CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費50CheckBox.Name = "消費50CheckBox"
        Me.消費50CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費50CheckBox.TabIndex = 196
        Me.消費50CheckBox.ThreeState = True
        Me.消費50CheckBox.UseVisualStyleBackColor = True
        '
        '消費49CheckBox
        '
        Me.消費49CheckBox.AutoSize = True
        Me.消費49CheckBox.Location = New System.Drawing.Point(406, 208)
        Me.消費49CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費49CheckBox.Name = "消費49CheckBox"
        Me.消費49CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費49CheckBox.TabIndex = 192
        Me.消費49CheckBox.ThreeState = True
        Me.消費49CheckBox.UseVisualStyleBackColor = True
        '
        '消費48CheckBox
        '
        Me.消費48CheckBox.AutoSize = True
        Me.消費48CheckBox.Location = New System.Drawing.Point(406, 183)
        Me.消費48CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費48CheckBox.Name = "消費48CheckBox"
        Me.消費48CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費48CheckBox.TabIndex = 188
        Me.消費48CheckBox.ThreeState = True
        Me.消費48CheckBox.UseVisualStyleBackColor = True
        '
        '消費47CheckBox
        '
        Me.消費47CheckBox.AutoSize = True
        Me.消費47CheckBox.Location = New System.Drawing.Point(406, 158)
        Me.消費47CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費47CheckBox.Name = "消費47CheckBox"
        Me.消費47CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費47CheckBox.TabIndex = 184
        Me.消費47CheckBox.ThreeState = True
        Me.消費47CheckBox.UseVisualStyleBackColor = True
        '
        '消費46CheckBox
        '
        Me.消費46CheckBox.AutoSize = True
        Me.消費46CheckBox.Location = New System.Drawing.Point(406, 133)
        Me.消費46CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費46CheckBox.Name = "消費46CheckBox"
        Me.消費46CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費46CheckBox.TabIndex = 180
        Me.消費46CheckBox.ThreeState = True
        Me.消費46CheckBox.UseVisualStyleBackColor = True
        '
        '消費45CheckBox
        '
        Me.消費45CheckBox.AutoSize = True
        Me.消費45CheckBox.Location = New System.Drawing.Point(406, 108)
        Me.消費45CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費45CheckBox.Name = "消費45CheckBox"
        Me.消費45CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費45CheckBox.TabIndex = 176
        Me.消費45CheckBox.ThreeState = True
        Me.消費45CheckBox.UseVisualStyleBackColor = True
        '
        '消費44CheckBox
        '
        Me.消費44CheckBox.AutoSize = True
        Me.消費44CheckBox.Location = New System.Drawing.Point(406, 83)
        Me.消費44CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費44CheckBox.Name = "消費44CheckBox"
        Me.消費44CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費44CheckBox.TabIndex = 172
        Me.消費44CheckBox.ThreeState = True
        Me.消費44CheckBox.UseVisualStyleBackColor = True
        '
        '消費43CheckBox
        '
        Me.消費43CheckBox.AutoSize = True
        Me.消費43CheckBox.Location = New System.Drawing.Point(406, 58)
        Me.消費43CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費43CheckBox.Name = "消費43CheckBox"
        Me.消費43CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費43CheckBox.TabIndex = 168
        Me.消費43CheckBox.ThreeState = True
        Me.消費43CheckBox.UseVisualStyleBackColor = True
        '
        '消費42CheckBox
        '
        Me.消費42CheckBox.AutoSize = True
        Me.消費42CheckBox.Location = New System.Drawing.Point(406, 33)
        Me.消費42CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費42CheckBox.Name = "消費42CheckBox"
        Me.消費42CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費42CheckBox.TabIndex = 164
        Me.消費42CheckBox.ThreeState = True
        Me.消費42CheckBox.UseVisualStyleBackColor = True
        '
        '消費41CheckBox
        '
        Me.消費41CheckBox.AutoSize = True
        Me.消費41CheckBox.Location = New System.Drawing.Point(406, 8)
        Me.消費41CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費41CheckBox.Name = "消費41CheckBox"
        Me.消費41CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費41CheckBox.TabIndex = 160
        Me.消費41CheckBox.ThreeState = True
        Me.消費41CheckBox.UseVisualStyleBackColor = True
        '
        '消費41Label
        '
        Me.消費41Label.Location = New System.Drawing.Point(478, 8)
        Me.消費41Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費41Label.Name = "消費41Label"
        Me.消費41Label.Size = New System.Drawing.Size(67, 12)
        Me.消費41Label.TabIndex = 162
        Me.消費41Label.Text = "<= 消費41 <"
        Me.消費41Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費42Label
        '
        Me.消費42Label.Location = New System.Drawing.Point(478, 33)
        Me.消費42Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費42Label.Name = "消費42Label"
        Me.消費42Label.Size = New System.Drawing.Size(67, 12)
        Me.消費42Label.TabIndex = 166
        Me.消費42Label.Text = "<= 消費42 <"
        Me.消費42Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費43Label
        '
        Me.消費43Label.Location = New System.Drawing.Point(478, 58)
        Me.消費43Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費43Label.Name = "消費43Label"
        Me.消費43Label.Size = New System.Drawing.Size(67, 12)
        Me.消費43Label.TabIndex = 170
        Me.消費43Label.Text = "<= 消費43 <"
        Me.消費43Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費44Label
        '
        Me.消費44Label.Location = New System.Drawing.Point(478, 83)
        Me.消費44Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費44Label.Name = "消費44Label"
        Me.消費44Label.Size = New System.Drawing.Size(67, 12)
        Me.消費44Label.TabIndex = 174
        Me.消費44Label.Text = "<= 消費44 <"
        Me.消費44Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費45Label
        '
        Me.消費45Label.Location = New System.Drawing.Point(478, 108)
        Me.消費45Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費45Label.Name = "消費45Label"
        Me.消費45Label.Size = New System.Drawing.Size(67, 12)
        Me.消費45Label.TabIndex = 178
        Me.消費45Label.Text = "<= 消費45 <"
        Me.消費45Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費46Label
        '
        Me.消費46Label.Location = New System.Drawing.Point(478, 133)
        Me.消費46Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費46Label.Name = "消費46Label"
        Me.消費46Label.Size = New System.Drawing.Size(67, 12)
        Me.消費46Label.TabIndex = 182
        Me.消費46Label.Text = "<= 消費46 <"
        Me.消費46Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費47Label
        '
        Me.消費47Label.Location = New System.Drawing.Point(478, 158)
        Me.消費47Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費47Label.Name = "消費47Label"
        Me.消費47Label.Size = New System.Drawing.Size(67, 12)
        Me.消費47Label.TabIndex = 186
        Me.消費47Label.Text = "<= 消費47 <"
        Me.消費47Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費48Label
        '
        Me.消費48Label.Location = New System.Drawing.Point(478, 183)
        Me.消費48Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費48Label.Name = "消費48Label"
        Me.消費48Label.Size = New System.Drawing.Size(67, 12)
        Me.消費48Label.TabIndex = 190
        Me.消費48Label.Text = "<= 消費48 <"
        Me.消費48Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費49Label
        '
        Me.消費49Label.Location = New System.Drawing.Point(478, 208)
        Me.消費49Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費49Label.Name = "消費49Label"
        Me.消費49Label.Size = New System.Drawing.Size(67, 12)
        Me.消費49Label.TabIndex = 194
        Me.消費49Label.Text = "<= 消費49 <"
        Me.消費49Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費50上限NumericUpDown
        '
        Me.消費50上限NumericUpDown.DecimalPlaces = 4
        Me.消費50上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費50上限NumericUpDown.Location = New System.Drawing.Point(547, 231)
        Me.消費50上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費50上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費50上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費50上限NumericUpDown.Name = "消費50上限NumericUpDown"
        Me.消費50上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費50上限NumericUpDown.TabIndex = 199
        Me.消費50上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費50上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費50下限NumericUpDown
        '
        Me.消費50下限NumericUpDown.DecimalPlaces = 4
        Me.消費50下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費50下限NumericUpDown.Location = New System.Drawing.Point(423, 231)
        Me.消費50下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費50下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費50下限NumericUpDown.Name = "消費50下限NumericUpDown"
        Me.消費50下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費50下限NumericUpDown.TabIndex = 197
        Me.消費50下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費50Label
        '
        Me.消費50Label.Location = New System.Drawing.Point(478, 233)
        Me.消費50Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.消費50Label.Name = "消費50Label"
        Me.消費50Label.Size = New System.Drawing.Size(67, 12)
        Me.消費50Label.TabIndex = 198
        Me.消費50Label.Text = "<= 消費50 <"
        Me.消費50Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '消費49上限NumericUpDown
        '
        Me.消費49上限NumericUpDown.DecimalPlaces = 4
        Me.消費49上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費49上限NumericUpDown.Location = New System.Drawing.Point(547, 206)
        Me.消費49上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費49上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費49上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費49上限NumericUpDown.Name = "消費49上限NumericUpDown"
        Me.消費49上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費49上限NumericUpDown.TabIndex = 195
        Me.消費49上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費49上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費49下限NumericUpDown
        '
        Me.消費49下限NumericUpDown.DecimalPlaces = 4
        Me.消費49下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費49下限NumericUpDown.Location = New System.Drawing.Point(423, 206)
        Me.消費49下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費49下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費49下限NumericUpDown.Name = "消費49下限NumericUpDown"
        Me.消費49下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費49下限NumericUpDown.TabIndex = 193
        Me.消費49下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費48上限NumericUpDown
        '
        Me.消費48上限NumericUpDown.DecimalPlaces = 4
        Me.消費48上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費48上限NumericUpDown.Location = New System.Drawing.Point(547, 181)
        Me.消費48上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費48上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費48上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費48上限NumericUpDown.Name = "消費48上限NumericUpDown"
        Me.消費48上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費48上限NumericUpDown.TabIndex = 191
        Me.消費48上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費48上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費48下限NumericUpDown
        '
        Me.消費48下限NumericUpDown.DecimalPlaces = 4
        Me.消費48下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費48下限NumericUpDown.Location = New System.Drawing.Point(423, 181)
        Me.消費48下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費48下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費48下限NumericUpDown.Name = "消費48下限NumericUpDown"
        Me.消費48下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費48下限NumericUpDown.TabIndex = 189
        Me.消費48下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費47上限NumericUpDown
        '
        Me.消費47上限NumericUpDown.DecimalPlaces = 4
        Me.消費47上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費47上限NumericUpDown.Location = New System.Drawing.Point(547, 156)
        Me.消費47上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費47上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費47上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費47上限NumericUpDown.Name = "消費47上限NumericUpDown"
        Me.消費47上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費47上限NumericUpDown.TabIndex = 187
        Me.消費47上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費47上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費47下限NumericUpDown
        '
        Me.消費47下限NumericUpDown.DecimalPlaces = 4
        Me.消費47下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費47下限NumericUpDown.Location = New System.Drawing.Point(423, 156)
        Me.消費47下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費47下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費47下限NumericUpDown.Name = "消費47下限NumericUpDown"
        Me.消費47下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費47下限NumericUpDown.TabIndex = 185
        Me.消費47下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費46上限NumericUpDown
        '
        Me.消費46上限NumericUpDown.DecimalPlaces = 4
        Me.消費46上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費46上限NumericUpDown.Location = New System.Drawing.Point(547, 131)
        Me.消費46上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費46上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費46上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費46上限NumericUpDown.Name = "消費46上限NumericUpDown"
        Me.消費46上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費46上限NumericUpDown.TabIndex = 183
        Me.消費46上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費46上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費46下限NumericUpDown
        '
        Me.消費46下限NumericUpDown.DecimalPlaces = 4
        Me.消費46下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費46下限NumericUpDown.Location = New System.Drawing.Point(423, 131)
        Me.消費46下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費46下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費46下限NumericUpDown.Name = "消費46下限NumericUpDown"
        Me.消費46下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費46下限NumericUpDown.TabIndex = 181
        Me.消費46下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費45上限NumericUpDown
        '
        Me.消費45上限NumericUpDown.DecimalPlaces = 4
        Me.消費45上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費45上限NumericUpDown.Location = New System.Drawing.Point(547, 106)
        Me.消費45上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費45上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費45上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費45上限NumericUpDown.Name = "消費45上限NumericUpDown"
        Me.消費45上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費45上限NumericUpDown.TabIndex = 179
        Me.消費45上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費45上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費45下限NumericUpDown
        '
        Me.消費45下限NumericUpDown.DecimalPlaces = 4
        Me.消費45下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費45下限NumericUpDown.Location = New System.Drawing.Point(423, 106)
        Me.消費45下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費45下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費45下限NumericUpDown.Name = "消費45下限NumericUpDown"
        Me.消費45下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費45下限NumericUpDown.TabIndex = 177
        Me.消費45下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費44上限NumericUpDown
        '
        Me.消費44上限NumericUpDown.DecimalPlaces = 4
        Me.消費44上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費44上限NumericUpDown.Location = New System.Drawing.Point(547, 81)
        Me.消費44上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費44上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費44上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費44上限NumericUpDown.Name = "消費44上限NumericUpDown"
        Me.消費44上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費44上限NumericUpDown.TabIndex = 175
        Me.消費44上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費44上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費44下限NumericUpDown
        '
        Me.消費44下限NumericUpDown.DecimalPlaces = 4
        Me.消費44下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費44下限NumericUpDown.Location = New System.Drawing.Point(423, 81)
        Me.消費44下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費44下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費44下限NumericUpDown.Name = "消費44下限NumericUpDown"
        Me.消費44下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費44下限NumericUpDown.TabIndex = 173
        Me.消費44下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費43上限NumericUpDown
        '
        Me.消費43上限NumericUpDown.DecimalPlaces = 4
        Me.消費43上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費43上限NumericUpDown.Location = New System.Drawing.Point(547, 56)
        Me.消費43上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費43上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費43上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費43上限NumericUpDown.Name = "消費43上限NumericUpDown"
        Me.消費43上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費43上限NumericUpDown.TabIndex = 171
        Me.消費43上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費43上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費43下限NumericUpDown
        '
        Me.消費43下限NumericUpDown.DecimalPlaces = 4
        Me.消費43下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費43下限NumericUpDown.Location = New System.Drawing.Point(423, 56)
        Me.消費43下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費43下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費43下限NumericUpDown.Name = "消費43下限NumericUpDown"
        Me.消費43下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費43下限NumericUpDown.TabIndex = 169
        Me.消費43下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費42上限NumericUpDown
        '
        Me.消費42上限NumericUpDown.DecimalPlaces = 4
        Me.消費42上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費42上限NumericUpDown.Location = New System.Drawing.Point(547, 31)
        Me.消費42上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費42上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費42上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費42上限NumericUpDown.Name = "消費42上限NumericUpDown"
        Me.消費42上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費42上限NumericUpDown.TabIndex = 167
        Me.消費42上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費42上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費42下限NumericUpDown
        '
        Me.消費42下限NumericUpDown.DecimalPlaces = 4
        Me.消費42下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費42下限NumericUpDown.Location = New System.Drawing.Point(423, 31)
        Me.消費42下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費42下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費42下限NumericUpDown.Name = "消費42下限NumericUpDown"
        Me.消費42下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費42下限NumericUpDown.TabIndex = 165
        Me.消費42下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費41上限NumericUpDown
        '
        Me.消費41上限NumericUpDown.DecimalPlaces = 4
        Me.消費41上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費41上限NumericUpDown.Location = New System.Drawing.Point(547, 6)
        Me.消費41上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.消費41上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.消費41上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費41上限NumericUpDown.Name = "消費41上限NumericUpDown"
        Me.消費41上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費41上限NumericUpDown.TabIndex = 163
        Me.消費41上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.消費41上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        '消費41下限NumericUpDown
        '
        Me.消費41下限NumericUpDown.DecimalPlaces = 4
        Me.消費41下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.消費41下限NumericUpDown.Location = New System.Drawing.Point(423, 6)
        Me.消費41下限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.消費41下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.消費41下限NumericUpDown.Name = "消費41下限NumericUpDown"
        Me.消費41下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.消費41下限NumericUpDown.TabIndex = 161
        Me.消費41下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '消費1CheckBox
        '
        Me.消費1CheckBox.AutoSize = True
        Me.消費1CheckBox.Checked = True
        Me.消費1CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.消費1CheckBox.Location = New System.Drawing.Point(6, 8)
        Me.消費1CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.消費1CheckBox.Name = "消費1CheckBox"
        Me.消費1CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.消費1CheckBox.TabIndex = 0
        Me.消費1CheckBox.ThreeState = True
        Me.消費1CheckBox.UseVisualStyleBackColor = True
        '
        '詳細表示終了時NumericUpDown
        '
        Me.詳細表示終了時NumericUpDown.Location = New System.Drawing.Point(334, 37)
        Me.詳細表示終了時NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.詳細表示終了時NumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.詳細表示終了時NumericUpDown.Name = "詳細表示終了時NumericUpDown"
        Me.詳細表示終了時NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示終了時NumericUpDown.TabIndex = 29
        Me.詳細表示終了時NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.詳細表示終了時NumericUpDown.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        '詳細表示終了秒NumericUpDown
        '
        Me.詳細表示終了秒NumericUpDown.Location = New System.Drawing.Point(442, 37)
        Me.詳細表示終了秒NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.詳細表示終了秒NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.詳細表示終了秒NumericUpDown.Name = "詳細表示終了秒NumericUpDown"
        Me.詳細表示終了秒NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示終了秒NumericUpDown.TabIndex = 33
        Me.詳細表示終了秒NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.詳細表示終了秒NumericUpDown.Value = New Decimal(New Integer() {59, 0, 0, 0})
        '
        '詳細表示終了分NumericUpDown
        '
        Me.詳細表示終了分NumericUpDown.Location = New System.Drawing.Point(388, 37)
        Me.詳細表示終了分NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.詳細表示終了分NumericUpDown.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.詳細表示終了分NumericUpDown.Name = "詳細表示終了分NumericUpDown"
        Me.詳細表示終了分NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.詳細表示終了分NumericUpDown.TabIndex = 31
        Me.詳細表示終了分NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.詳細表示終了分NumericUpDown.Value = New Decimal(New Integer() {59, 0, 0, 0})
        '
        '詳細表示終了時Label
        '
        Me.詳細表示終了時Label.AutoSize = True
        Me.詳細表示終了時Label.Location = New System.Drawing.Point(369, 39)
        Me.詳細表示終了時Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.詳細表示終了時Label.Name = "詳細表示終了時Label"
        Me.詳細表示終了時Label.Size = New System.Drawing.Size(17, 12)
        Me.詳細表示終了時Label.TabIndex = 30
        Me.詳細表示終了時Label.Text = "時"
        '
        '詳細表示終了分Label
        '
        Me.詳細表示終了分Label.AutoSize = True
        Me.詳細表示終了分Label.Location = New System.Drawing.Point(423, 39)
        Me.詳細表示終了分Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.詳細表示終了分Label.Name = "詳細表示終了分Label"
        Me.詳細表示終了分Label.Size = New System.Drawing.Size(17, 12)
        Me.詳細表示終了分Label.TabIndex = 32
        Me.詳細表示終了分Label.Text = "分"
        '
        '詳細表示終了秒Label
        '
        Me.詳細表示終了秒Label.AutoSize = True
        Me.詳細表示終了秒Label.Location = New System.Drawing.Point(477, 39)
        Me.詳細表示終了秒Label.Margin = New System.Windows.Forms.Padding(1, 0, 3, 0)
        Me.詳細表示終了秒Label.Name = "詳細表示終了秒Label"
        Me.詳細表示終了秒Label.Size = New System.Drawing.Size(17, 12)
        Me.詳細表示終了秒Label.TabIndex = 34
        Me.詳細表示終了秒Label.Text = "秒"
        '
        '乱数検索Button
        '
        Me.乱数検索Button.Location = New System.Drawing.Point(914, 654)
        Me.乱数検索Button.Name = "乱数検索Button"
        Me.乱数検索Button.Size = New System.Drawing.Size(84, 23)
        Me.乱数検索Button.TabIndex = 49
        Me.乱数検索Button.Text = "乱数検索"
        Me.乱数検索Button.UseVisualStyleBackColor = True
        '
        '検索結果表示TextBox
        '
        Me.検索結果表示TextBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.検索結果表示TextBox.Location = New System.Drawing.Point(708, 77)
        Me.検索結果表示TextBox.MaxLength = 2147483647
        Me.検索結果表示TextBox.Multiline = True
        Me.検索結果表示TextBox.Name = "検索結果表示TextBox"
        Me.検索結果表示TextBox.ReadOnly = True
        Me.検索結果表示TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.検索結果表示TextBox.Size = New System.Drawing.Size(560, 571)
        Me.検索結果表示TextBox.TabIndex = 48
        Me.検索結果表示TextBox.Text = resources.GetString("検索結果表示TextBox.Text")
        Me.検索結果表示TextBox.WordWrap = False
        '
        '詳細表示RadioButton
        '
        Me.詳細表示RadioButton.AutoSize = True
        Me.詳細表示RadioButton.Checked = True
        Me.詳細表示RadioButton.Location = New System.Drawing.Point(12, 37)
        Me.詳細表示RadioButton.Name = "詳細表示RadioButton"
        Me.詳細表示RadioButton.Size = New System.Drawing.Size(71, 16)
        Me.詳細表示RadioButton.TabIndex = 21
        Me.詳細表示RadioButton.TabStop = True
        Me.詳細表示RadioButton.Text = "詳細表示"
        Me.詳細表示RadioButton.UseVisualStyleBackColor = True
        '
        '乱数列表示RadioButton
        '
        Me.乱数列表示RadioButton.AutoSize = True
        Me.乱数列表示RadioButton.Location = New System.Drawing.Point(12, 12)
        Me.乱数列表示RadioButton.Name = "乱数列表示RadioButton"
        Me.乱数列表示RadioButton.Size = New System.Drawing.Size(83, 16)
        Me.乱数列表示RadioButton.TabIndex = 0
        Me.乱数列表示RadioButton.Text = "乱数列表示"
        Me.乱数列表示RadioButton.UseVisualStyleBackColor = True
        '
        'Ave1CheckBox
        '
        Me.Ave1CheckBox.AutoSize = True
        Me.Ave1CheckBox.Location = New System.Drawing.Point(6, 6)
        Me.Ave1CheckBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave1CheckBox.Name = "Ave1CheckBox"
        Me.Ave1CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Ave1CheckBox.TabIndex = 0
        Me.Ave1CheckBox.ThreeState = True
        Me.Ave1CheckBox.UseVisualStyleBackColor = True
        '
        'Ave1上限NumericUpDown
        '
        Me.Ave1上限NumericUpDown.DecimalPlaces = 4
        Me.Ave1上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave1上限NumericUpDown.Location = New System.Drawing.Point(219, 15)
        Me.Ave1上限NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave1上限NumericUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave1上限NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave1上限NumericUpDown.Name = "Ave1上限NumericUpDown"
        Me.Ave1上限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave1上限NumericUpDown.TabIndex = 7
        Me.Ave1上限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave1上限NumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 196608})
        '
        'Ave1下限NumericUpDown
        '
        Me.Ave1下限NumericUpDown.DecimalPlaces = 4
        Me.Ave1下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave1下限NumericUpDown.Location = New System.Drawing.Point(99, 15)
        Me.Ave1下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave1下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave1下限NumericUpDown.Name = "Ave1下限NumericUpDown"
        Me.Ave1下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave1下限NumericUpDown.TabIndex = 5
        Me.Ave1下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave12からLabel
        '
        Me.Ave12からLabel.AutoSize = True
        Me.Ave12からLabel.Location = New System.Drawing.Point(313, 282)
        Me.Ave12からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave12からLabel.Name = "Ave12からLabel"
        Me.Ave12からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave12からLabel.TabIndex = 91
        Me.Ave12からLabel.Text = "～"
        '
        'Ave11からLabel
        '
        Me.Ave11からLabel.AutoSize = True
        Me.Ave11からLabel.Location = New System.Drawing.Point(313, 232)
        Me.Ave11からLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave11からLabel.Name = "Ave11からLabel"
        Me.Ave11からLabel.Size = New System.Drawing.Size(17, 12)
        Me.Ave11からLabel.TabIndex = 83
        Me.Ave11からLabel.Text = "～"
        '
        'Ave11Label
        '
        Me.Ave11Label.Location = New System.Drawing.Point(426, 219)
        Me.Ave11Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave11Label.Name = "Ave11Label"
        Me.Ave11Label.Size = New System.Drawing.Size(63, 12)
        Me.Ave11Label.TabIndex = 86
        Me.Ave11Label.Text = "<= Ave11 <"
        Me.Ave11Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave11消費2NumericUpDown
        '
        Me.Ave11消費2NumericUpDown.Location = New System.Drawing.Point(332, 230)
        Me.Ave11消費2NumericUpDown.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Ave11消費2NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Ave11消費2NumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Ave11消費2NumericUpDown.Name = "Ave11消費2NumericUpDown"
        Me.Ave11消費2NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave11消費2NumericUpDown.TabIndex = 84
        Me.Ave11消費2NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave11消費2NumericUpDown.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Ave11消費範囲Label
        '
        Me.Ave11消費範囲Label.Location = New System.Drawing.Point(295, 207)
        Me.Ave11消費範囲Label.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Ave11消費範囲Label.Name = "Ave11消費範囲Label"
        Me.Ave11消費範囲Label.Size = New System.Drawing.Size(53, 12)
        Me.Ave11消費範囲Label.TabIndex = 81
        Me.Ave11消費範囲Label.Text = "消費範囲"
        Me.Ave11消費範囲Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ave11消費1NumericUpDown
        '
        Me.Ave11消費1NumericUpDown.Location = New System.Drawing.Point(278, 230)
        Me.Ave11消費1NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave11消費1NumericUpDown.Maximum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.Ave11消費1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ave11消費1NumericUpDown.Name = "Ave11消費1NumericUpDown"
        Me.Ave11消費1NumericUpDown.Size = New System.Drawing.Size(33, 19)
        Me.Ave11消費1NumericUpDown.TabIndex = 82
        Me.Ave11消費1NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ave11消費1NumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Ave11下限NumericUpDown
        '
        Me.Ave11下限NumericUpDown.DecimalPlaces = 4
        Me.Ave11下限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.Ave11下限NumericUpDown.Location = New System.Drawing.Point(371, 217)
        Me.Ave11下限NumericUpDown.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Ave11下限NumericUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 262144})
        Me.Ave11下限NumericUpDown.Name = "Ave11下限NumericUpDown"
        Me.Ave11下限NumericUpDown.Size = New System.Drawing.Size(53, 19)
        Me.Ave11下限NumericUpDown.TabIndex = 85
        Me.Ave11下限NumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ave11上限NumericUpDown
        '
        Me.Ave11上限NumericUpDown.DecimalPlaces = 4
        Me.Ave11上限NumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
    End Sub
End Class
