Partial Public Class Schedule
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        'NumericUpDown243
        '
        Me.NumericUpDown243.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown243.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown243.Name = "NumericUpDown243"
        Me.NumericUpDown243.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown243.TabIndex = 279
        Me.NumericUpDown243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown244
        '
        Me.NumericUpDown244.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown244.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown244.Name = "NumericUpDown244"
        Me.NumericUpDown244.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown244.TabIndex = 277
        Me.NumericUpDown244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown245
        '
        Me.NumericUpDown245.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown245.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown245.Name = "NumericUpDown245"
        Me.NumericUpDown245.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown245.TabIndex = 276
        Me.NumericUpDown245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 275
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(8, 189)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(543, 33)
        Me.Label74.TabIndex = 278
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown246
        '
        Me.NumericUpDown246.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown246.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown246.Name = "NumericUpDown246"
        Me.NumericUpDown246.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown246.TabIndex = 274
        Me.NumericUpDown246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown247
        '
        Me.NumericUpDown247.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown247.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown247.Name = "NumericUpDown247"
        Me.NumericUpDown247.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown247.TabIndex = 273
        Me.NumericUpDown247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown248
        '
        Me.NumericUpDown248.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown248.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown248.Name = "NumericUpDown248"
        Me.NumericUpDown248.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown248.TabIndex = 272
        Me.NumericUpDown248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown249
        '
        Me.NumericUpDown249.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown249.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown249.Name = "NumericUpDown249"
        Me.NumericUpDown249.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown249.TabIndex = 271
        Me.NumericUpDown249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown250
        '
        Me.NumericUpDown250.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown250.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown250.Name = "NumericUpDown250"
        Me.NumericUpDown250.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown250.TabIndex = 270
        Me.NumericUpDown250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown251
        '
        Me.NumericUpDown251.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown251.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown251.Name = "NumericUpDown251"
        Me.NumericUpDown251.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown251.TabIndex = 268
        Me.NumericUpDown251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown252
        '
        Me.NumericUpDown252.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown252.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown252.Name = "NumericUpDown252"
        Me.NumericUpDown252.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown252.TabIndex = 267
        Me.NumericUpDown252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 266
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(8, 157)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(543, 33)
        Me.Label75.TabIndex = 269
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown253
        '
        Me.NumericUpDown253.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown253.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown253.Name = "NumericUpDown253"
        Me.NumericUpDown253.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown253.TabIndex = 265
        Me.NumericUpDown253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown254
        '
        Me.NumericUpDown254.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown254.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown254.Name = "NumericUpDown254"
        Me.NumericUpDown254.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown254.TabIndex = 264
        Me.NumericUpDown254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown255
        '
        Me.NumericUpDown255.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown255.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown255.Name = "NumericUpDown255"
        Me.NumericUpDown255.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown255.TabIndex = 263
        Me.NumericUpDown255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown256
        '
        Me.NumericUpDown256.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown256.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown256.Name = "NumericUpDown256"
        Me.NumericUpDown256.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown256.TabIndex = 262
        Me.NumericUpDown256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown257
        '
        Me.NumericUpDown257.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown257.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown257.Name = "NumericUpDown257"
        Me.NumericUpDown257.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown257.TabIndex = 261
        Me.NumericUpDown257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown258
        '
        Me.NumericUpDown258.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown258.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown258.Name = "NumericUpDown258"
        Me.NumericUpDown258.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown258.TabIndex = 259
        Me.NumericUpDown258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown259
        '
        Me.NumericUpDown259.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown259.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown259.Name = "NumericUpDown259"
        Me.NumericUpDown259.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown259.TabIndex = 258
        Me.NumericUpDown259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 257
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(8, 126)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(543, 33)
        Me.Label76.TabIndex = 260
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown260
        '
        Me.NumericUpDown260.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown260.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown260.Name = "NumericUpDown260"
        Me.NumericUpDown260.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown260.TabIndex = 256
        Me.NumericUpDown260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown261
        '
        Me.NumericUpDown261.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown261.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown261.Name = "NumericUpDown261"
        Me.NumericUpDown261.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown261.TabIndex = 255
        Me.NumericUpDown261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown262
        '
        Me.NumericUpDown262.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown262.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown262.Name = "NumericUpDown262"
        Me.NumericUpDown262.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown262.TabIndex = 254
        Me.NumericUpDown262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown263
        '
        Me.NumericUpDown263.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown263.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown263.Name = "NumericUpDown263"
        Me.NumericUpDown263.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown263.TabIndex = 253
        Me.NumericUpDown263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown264
        '
        Me.NumericUpDown264.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown264.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown264.Name = "NumericUpDown264"
        Me.NumericUpDown264.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown264.TabIndex = 252
        Me.NumericUpDown264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown265
        '
        Me.NumericUpDown265.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown265.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown265.Name = "NumericUpDown265"
        Me.NumericUpDown265.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown265.TabIndex = 250
        Me.NumericUpDown265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown266
        '
        Me.NumericUpDown266.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown266.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown266.Name = "NumericUpDown266"
        Me.NumericUpDown266.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown266.TabIndex = 249
        Me.NumericUpDown266.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 248
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Location = New System.Drawing.Point(8, 94)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(543, 33)
        Me.Label77.TabIndex = 251
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown267
        '
        Me.NumericUpDown267.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown267.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown267.Name = "NumericUpDown267"
        Me.NumericUpDown267.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown267.TabIndex = 247
        Me.NumericUpDown267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown268
        '
        Me.NumericUpDown268.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown268.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown268.Name = "NumericUpDown268"
        Me.NumericUpDown268.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown268.TabIndex = 246
        Me.NumericUpDown268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown269
        '
        Me.NumericUpDown269.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown269.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown269.Name = "NumericUpDown269"
        Me.NumericUpDown269.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown269.TabIndex = 245
        Me.NumericUpDown269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown270
        '
        Me.NumericUpDown270.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown270.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown270.Name = "NumericUpDown270"
        Me.NumericUpDown270.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown270.TabIndex = 244
        Me.NumericUpDown270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown271
        '
        Me.NumericUpDown271.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown271.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown271.Name = "NumericUpDown271"
        Me.NumericUpDown271.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown271.TabIndex = 243
        Me.NumericUpDown271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown272
        '
        Me.NumericUpDown272.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown272.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown272.Name = "NumericUpDown272"
        Me.NumericUpDown272.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown272.TabIndex = 241
        Me.NumericUpDown272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown273
        '
        Me.NumericUpDown273.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown273.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown273.Name = "NumericUpDown273"
        Me.NumericUpDown273.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown273.TabIndex = 240
        Me.NumericUpDown273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 239
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Location = New System.Drawing.Point(8, 62)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(543, 33)
        Me.Label78.TabIndex = 242
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown274
        '
        Me.NumericUpDown274.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown274.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown274.Name = "NumericUpDown274"
        Me.NumericUpDown274.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown274.TabIndex = 238
        Me.NumericUpDown274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown275
        '
        Me.NumericUpDown275.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown275.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown275.Name = "NumericUpDown275"
        Me.NumericUpDown275.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown275.TabIndex = 237
        Me.NumericUpDown275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown276
        '
        Me.NumericUpDown276.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown276.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown276.Name = "NumericUpDown276"
        Me.NumericUpDown276.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown276.TabIndex = 236
        Me.NumericUpDown276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Location = New System.Drawing.Point(478, 11)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(73, 20)
        Me.Label79.TabIndex = 235
        Me.Label79.Text = "Relais 25-32"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Location = New System.Drawing.Point(406, 11)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(73, 20)
        Me.Label80.TabIndex = 234
        Me.Label80.Text = "Relais 17-24"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Location = New System.Drawing.Point(334, 11)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(73, 20)
        Me.Label81.TabIndex = 233
        Me.Label81.Text = "Relais 9-16"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown277
        '
        Me.NumericUpDown277.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown277.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown277.Name = "NumericUpDown277"
        Me.NumericUpDown277.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown277.TabIndex = 232
        Me.NumericUpDown277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Location = New System.Drawing.Point(262, 11)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(73, 20)
        Me.Label82.TabIndex = 231
        Me.Label82.Text = "Relais 1-8"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown278
        '
        Me.NumericUpDown278.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown278.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown278.Name = "NumericUpDown278"
        Me.NumericUpDown278.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown278.TabIndex = 230
        Me.NumericUpDown278.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(190, 11)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(73, 20)
        Me.Label83.TabIndex = 229
        Me.Label83.Text = "Seconds"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown279
        '
        Me.NumericUpDown279.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown279.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown279.Name = "NumericUpDown279"
        Me.NumericUpDown279.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown279.TabIndex = 227
        Me.NumericUpDown279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown280
        '
        Me.NumericUpDown280.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown280.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown280.Name = "NumericUpDown280"
        Me.NumericUpDown280.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown280.TabIndex = 226
        Me.NumericUpDown280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Location = New System.Drawing.Point(118, 11)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(73, 20)
        Me.Label84.TabIndex = 225
        Me.Label84.Text = "Minutes"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Location = New System.Drawing.Point(46, 11)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(73, 20)
        Me.Label85.TabIndex = 224
        Me.Label85.Text = "Hours"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 223
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Location = New System.Drawing.Point(8, 11)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 20)
        Me.Label86.TabIndex = 222
        Me.Label86.Text = "Active"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label86.UseCompatibleTextRendering = True
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Location = New System.Drawing.Point(8, 30)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(543, 33)
        Me.Label87.TabIndex = 228
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.NumericUpDown281)
        Me.TabPage5.Controls.Add(Me.NumericUpDown282)
        Me.TabPage5.Controls.Add(Me.NumericUpDown283)
        Me.TabPage5.Controls.Add(Me.NumericUpDown284)
        Me.TabPage5.Controls.Add(Me.NumericUpDown285)
        Me.TabPage5.Controls.Add(Me.NumericUpDown286)
        Me.TabPage5.Controls.Add(Me.NumericUpDown287)
        Me.TabPage5.Controls.Add(Me.CheckBox73)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Controls.Add(Me.NumericUpDown288)
        Me.TabPage5.Controls.Add(Me.NumericUpDown289)
        Me.TabPage5.Controls.Add(Me.NumericUpDown290)
        Me.TabPage5.Controls.Add(Me.NumericUpDown291)
        Me.TabPage5.Controls.Add(Me.NumericUpDown292)
        Me.TabPage5.Controls.Add(Me.NumericUpDown293)
        Me.TabPage5.Controls.Add(Me.NumericUpDown294)
        Me.TabPage5.Controls.Add(Me.CheckBox74)
        Me.TabPage5.Controls.Add(Me.Label89)
        Me.TabPage5.Controls.Add(Me.NumericUpDown295)
        Me.TabPage5.Controls.Add(Me.NumericUpDown296)
        Me.TabPage5.Controls.Add(Me.NumericUpDown297)
        Me.TabPage5.Controls.Add(Me.NumericUpDown298)
        Me.TabPage5.Controls.Add(Me.NumericUpDown299)
        Me.TabPage5.Controls.Add(Me.NumericUpDown300)
        Me.TabPage5.Controls.Add(Me.NumericUpDown301)
        Me.TabPage5.Controls.Add(Me.CheckBox75)
        Me.TabPage5.Controls.Add(Me.Label90)
        Me.TabPage5.Controls.Add(Me.NumericUpDown302)
        Me.TabPage5.Controls.Add(Me.NumericUpDown303)
        Me.TabPage5.Controls.Add(Me.NumericUpDown304)
        Me.TabPage5.Controls.Add(Me.NumericUpDown305)
        Me.TabPage5.Controls.Add(Me.NumericUpDown306)
        Me.TabPage5.Controls.Add(Me.NumericUpDown307)
        Me.TabPage5.Controls.Add(Me.NumericUpDown308)
        Me.TabPage5.Controls.Add(Me.CheckBox76)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.NumericUpDown309)
        Me.TabPage5.Controls.Add(Me.NumericUpDown310)
        Me.TabPage5.Controls.Add(Me.NumericUpDown311)
        Me.TabPage5.Controls.Add(Me.NumericUpDown312)
        Me.TabPage5.Controls.Add(Me.NumericUpDown313)
        Me.TabPage5.Controls.Add(Me.NumericUpDown314)
        Me.TabPage5.Controls.Add(Me.NumericUpDown315)
        Me.TabPage5.Controls.Add(Me.CheckBox77)
        Me.TabPage5.Controls.Add(Me.Label92)
        Me.TabPage5.Controls.Add(Me.NumericUpDown316)
        Me.TabPage5.Controls.Add(Me.NumericUpDown317)
        Me.TabPage5.Controls.Add(Me.NumericUpDown318)
        Me.TabPage5.Controls.Add(Me.NumericUpDown319)
        Me.TabPage5.Controls.Add(Me.NumericUpDown320)
        Me.TabPage5.Controls.Add(Me.NumericUpDown321)
        Me.TabPage5.Controls.Add(Me.NumericUpDown322)
        Me.TabPage5.Controls.Add(Me.CheckBox78)
        Me.TabPage5.Controls.Add(Me.Label93)
        Me.TabPage5.Controls.Add(Me.NumericUpDown323)
        Me.TabPage5.Controls.Add(Me.NumericUpDown324)
        Me.TabPage5.Controls.Add(Me.NumericUpDown325)
        Me.TabPage5.Controls.Add(Me.NumericUpDown326)
        Me.TabPage5.Controls.Add(Me.NumericUpDown327)
        Me.TabPage5.Controls.Add(Me.NumericUpDown328)
        Me.TabPage5.Controls.Add(Me.NumericUpDown329)
        Me.TabPage5.Controls.Add(Me.CheckBox79)
        Me.TabPage5.Controls.Add(Me.Label94)
        Me.TabPage5.Controls.Add(Me.NumericUpDown330)
        Me.TabPage5.Controls.Add(Me.NumericUpDown331)
        Me.TabPage5.Controls.Add(Me.NumericUpDown332)
        Me.TabPage5.Controls.Add(Me.NumericUpDown333)
        Me.TabPage5.Controls.Add(Me.NumericUpDown334)
        Me.TabPage5.Controls.Add(Me.NumericUpDown335)
        Me.TabPage5.Controls.Add(Me.NumericUpDown336)
        Me.TabPage5.Controls.Add(Me.CheckBox80)
        Me.TabPage5.Controls.Add(Me.Label95)
        Me.TabPage5.Controls.Add(Me.NumericUpDown337)
        Me.TabPage5.Controls.Add(Me.NumericUpDown338)
        Me.TabPage5.Controls.Add(Me.NumericUpDown339)
        Me.TabPage5.Controls.Add(Me.NumericUpDown340)
        Me.TabPage5.Controls.Add(Me.NumericUpDown341)
        Me.TabPage5.Controls.Add(Me.NumericUpDown342)
        Me.TabPage5.Controls.Add(Me.NumericUpDown343)
        Me.TabPage5.Controls.Add(Me.CheckBox81)
        Me.TabPage5.Controls.Add(Me.Label96)
        Me.TabPage5.Controls.Add(Me.NumericUpDown344)
        Me.TabPage5.Controls.Add(Me.NumericUpDown345)
        Me.TabPage5.Controls.Add(Me.NumericUpDown346)
        Me.TabPage5.Controls.Add(Me.Label97)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Label99)
        Me.TabPage5.Controls.Add(Me.NumericUpDown347)
        Me.TabPage5.Controls.Add(Me.Label100)
        Me.TabPage5.Controls.Add(Me.NumericUpDown348)
        Me.TabPage5.Controls.Add(Me.Label101)
        Me.TabPage5.Controls.Add(Me.NumericUpDown349)
        Me.TabPage5.Controls.Add(Me.NumericUpDown350)
        Me.TabPage5.Controls.Add(Me.Label102)
        Me.TabPage5.Controls.Add(Me.Label103)
        Me.TabPage5.Controls.Add(Me.CheckBox82)
        Me.TabPage5.Controls.Add(Me.Label104)
        Me.TabPage5.Controls.Add(Me.Label105)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(559, 357)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Friday"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NumericUpDown281
        '
        Me.NumericUpDown281.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown281.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown281.Name = "NumericUpDown281"
        Me.NumericUpDown281.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown281.TabIndex = 319
        Me.NumericUpDown281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown282
        '
        Me.NumericUpDown282.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown282.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown282.Name = "NumericUpDown282"
        Me.NumericUpDown282.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown282.TabIndex = 318
        Me.NumericUpDown282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown283
        '
        Me.NumericUpDown283.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown283.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown283.Name = "NumericUpDown283"
        Me.NumericUpDown283.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown283.TabIndex = 317
        Me.NumericUpDown283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown284
        '
        Me.NumericUpDown284.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown284.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown284.Name = "NumericUpDown284"
        Me.NumericUpDown284.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown284.TabIndex = 316
        Me.NumericUpDown284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown285
        '
        Me.NumericUpDown285.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown285.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown285.Name = "NumericUpDown285"
        Me.NumericUpDown285.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown285.TabIndex = 315
        Me.NumericUpDown285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown286
        '
        Me.NumericUpDown286.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown286.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown286.Name = "NumericUpDown286"
        Me.NumericUpDown286.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown286.TabIndex = 313
        Me.NumericUpDown286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown287
        '
        Me.NumericUpDown287.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown287.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown287.Name = "NumericUpDown287"
        Me.NumericUpDown287.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown287.TabIndex = 312
        Me.NumericUpDown287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 311
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(8, 316)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(543, 33)
        Me.Label88.TabIndex = 314
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown288
        '
        Me.NumericUpDown288.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown288.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown288.Name = "NumericUpDown288"
        Me.NumericUpDown288.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown288.TabIndex = 310
        Me.NumericUpDown288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown289
        '
        Me.NumericUpDown289.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown289.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown289.Name = "NumericUpDown289"
        Me.NumericUpDown289.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown289.TabIndex = 309
        Me.NumericUpDown289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown290
        '
        Me.NumericUpDown290.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown290.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown290.Name = "NumericUpDown290"
        Me.NumericUpDown290.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown290.TabIndex = 308
        Me.NumericUpDown290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown291
        '
        Me.NumericUpDown291.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown291.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown291.Name = "NumericUpDown291"
        Me.NumericUpDown291.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown291.TabIndex = 307
        Me.NumericUpDown291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown292
        '
        Me.NumericUpDown292.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown292.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown292.Name = "NumericUpDown292"
        Me.NumericUpDown292.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown292.TabIndex = 306
        Me.NumericUpDown292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown293
        '
        Me.NumericUpDown293.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown293.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown293.Name = "NumericUpDown293"
        Me.NumericUpDown293.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown293.TabIndex = 304
        Me.NumericUpDown293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown294
        '
        Me.NumericUpDown294.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown294.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown294.Name = "NumericUpDown294"
        Me.NumericUpDown294.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown294.TabIndex = 303
        Me.NumericUpDown294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox74.TabIndex = 302
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Location = New System.Drawing.Point(8, 284)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(543, 33)
        Me.Label89.TabIndex = 305
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown295
        '
        Me.NumericUpDown295.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown295.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown295.Name = "NumericUpDown295"
        Me.NumericUpDown295.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown295.TabIndex = 301
        Me.NumericUpDown295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown296
        '
        Me.NumericUpDown296.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown296.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown296.Name = "NumericUpDown296"
        Me.NumericUpDown296.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown296.TabIndex = 300
        Me.NumericUpDown296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown297
        '
        Me.NumericUpDown297.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown297.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown297.Name = "NumericUpDown297"
        Me.NumericUpDown297.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown297.TabIndex = 299
        Me.NumericUpDown297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown298
        '
        Me.NumericUpDown298.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown298.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown298.Name = "NumericUpDown298"
        Me.NumericUpDown298.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown298.TabIndex = 298
        Me.NumericUpDown298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown299
        '
        Me.NumericUpDown299.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown299.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown299.Name = "NumericUpDown299"
        Me.NumericUpDown299.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown299.TabIndex = 297
        Me.NumericUpDown299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown300
        '
        Me.NumericUpDown300.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown300.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown300.Name = "NumericUpDown300"
        Me.NumericUpDown300.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown300.TabIndex = 295
        Me.NumericUpDown300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown301
        '
        Me.NumericUpDown301.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown301.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown301.Name = "NumericUpDown301"
        Me.NumericUpDown301.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown301.TabIndex = 294
        Me.NumericUpDown301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox75.TabIndex = 293
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(8, 253)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(543, 33)
        Me.Label90.TabIndex = 296
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown302
        '
        Me.NumericUpDown302.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown302.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown302.Name = "NumericUpDown302"
        Me.NumericUpDown302.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown302.TabIndex = 292
        Me.NumericUpDown302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown303
        '
        Me.NumericUpDown303.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown303.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown303.Name = "NumericUpDown303"
        Me.NumericUpDown303.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown303.TabIndex = 291
        Me.NumericUpDown303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown304
        '
        Me.NumericUpDown304.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown304.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown304.Name = "NumericUpDown304"
        Me.NumericUpDown304.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown304.TabIndex = 290
        Me.NumericUpDown304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown305
        '
        Me.NumericUpDown305.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown305.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown305.Name = "NumericUpDown305"
        Me.NumericUpDown305.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown305.TabIndex = 289
        Me.NumericUpDown305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown306
        '
        Me.NumericUpDown306.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown306.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown306.Name = "NumericUpDown306"
        Me.NumericUpDown306.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown306.TabIndex = 288
        Me.NumericUpDown306.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown307
        '
        Me.NumericUpDown307.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown307.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown307.Name = "NumericUpDown307"
        Me.NumericUpDown307.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown307.TabIndex = 286
        Me.NumericUpDown307.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown308
        '
        Me.NumericUpDown308.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown308.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown308.Name = "NumericUpDown308"
        Me.NumericUpDown308.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown308.TabIndex = 285
        Me.NumericUpDown308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox76.TabIndex = 284
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(8, 221)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(543, 33)
        Me.Label91.TabIndex = 287
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown309
        '
        Me.NumericUpDown309.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown309.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown309.Name = "NumericUpDown309"
        Me.NumericUpDown309.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown309.TabIndex = 283
        Me.NumericUpDown309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown310
        '
        Me.NumericUpDown310.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown310.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown310.Name = "NumericUpDown310"
        Me.NumericUpDown310.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown310.TabIndex = 282
        Me.NumericUpDown310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown311
        '
        Me.NumericUpDown311.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown311.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown311.Name = "NumericUpDown311"
        Me.NumericUpDown311.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown311.TabIndex = 281
        Me.NumericUpDown311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown312
        '
        Me.NumericUpDown312.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown312.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown312.Name = "NumericUpDown312"
        Me.NumericUpDown312.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown312.TabIndex = 280
        Me.NumericUpDown312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown313
        '
        Me.NumericUpDown313.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown313.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown313.Name = "NumericUpDown313"
        Me.NumericUpDown313.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown313.TabIndex = 279
        Me.NumericUpDown313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown314
        '
        Me.NumericUpDown314.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown314.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown314.Name = "NumericUpDown314"
        Me.NumericUpDown314.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown314.TabIndex = 277
        Me.NumericUpDown314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown315
        '
        Me.NumericUpDown315.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown315.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown315.Name = "NumericUpDown315"
        Me.NumericUpDown315.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown315.TabIndex = 276
        Me.NumericUpDown315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox77.TabIndex = 275
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(8, 189)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(543, 33)
        Me.Label92.TabIndex = 278
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown316
        '
        Me.NumericUpDown316.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown316.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown316.Name = "NumericUpDown316"
        Me.NumericUpDown316.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown316.TabIndex = 274
        Me.NumericUpDown316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown317
        '
        Me.NumericUpDown317.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown317.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown317.Name = "NumericUpDown317"
        Me.NumericUpDown317.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown317.TabIndex = 273
        Me.NumericUpDown317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown318
        '
        Me.NumericUpDown318.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown318.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown318.Name = "NumericUpDown318"
        Me.NumericUpDown318.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown318.TabIndex = 272
        Me.NumericUpDown318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown319
        '
        Me.NumericUpDown319.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown319.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown319.Name = "NumericUpDown319"
        Me.NumericUpDown319.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown319.TabIndex = 271
        Me.NumericUpDown319.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown320
        '
        Me.NumericUpDown320.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown320.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown320.Name = "NumericUpDown320"
        Me.NumericUpDown320.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown320.TabIndex = 270
        Me.NumericUpDown320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown321
        '
        Me.NumericUpDown321.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown321.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown321.Name = "NumericUpDown321"
        Me.NumericUpDown321.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown321.TabIndex = 268
        Me.NumericUpDown321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown322
        '
        Me.NumericUpDown322.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown322.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown322.Name = "NumericUpDown322"
        Me.NumericUpDown322.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown322.TabIndex = 267
        Me.NumericUpDown322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox78.TabIndex = 266
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(8, 157)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(543, 33)
        Me.Label93.TabIndex = 269
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown323
        '
        Me.NumericUpDown323.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown323.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown323.Name = "NumericUpDown323"
        Me.NumericUpDown323.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown323.TabIndex = 265
        Me.NumericUpDown323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown324
        '
        Me.NumericUpDown324.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown324.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown324.Name = "NumericUpDown324"
        Me.NumericUpDown324.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown324.TabIndex = 264
        Me.NumericUpDown324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown325
        '
        Me.NumericUpDown325.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown325.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown325.Name = "NumericUpDown325"
        Me.NumericUpDown325.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown325.TabIndex = 263
        Me.NumericUpDown325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown326
        '
        Me.NumericUpDown326.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown326.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown326.Name = "NumericUpDown326"
        Me.NumericUpDown326.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown326.TabIndex = 262
        Me.NumericUpDown326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown327
        '
        Me.NumericUpDown327.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown327.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown327.Name = "NumericUpDown327"
        Me.NumericUpDown327.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown327.TabIndex = 261
        Me.NumericUpDown327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown328
        '
        Me.NumericUpDown328.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown328.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown328.Name = "NumericUpDown328"
        Me.NumericUpDown328.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown328.TabIndex = 259
        Me.NumericUpDown328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown329
        '
        Me.NumericUpDown329.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown329.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown329.Name = "NumericUpDown329"
        Me.NumericUpDown329.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown329.TabIndex = 258
        Me.NumericUpDown329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox79.TabIndex = 257
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Location = New System.Drawing.Point(8, 126)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(543, 33)
        Me.Label94.TabIndex = 260
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown330
        '
        Me.NumericUpDown330.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown330.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown330.Name = "NumericUpDown330"
        Me.NumericUpDown330.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown330.TabIndex = 256
        Me.NumericUpDown330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown331
        '
        Me.NumericUpDown331.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown331.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown331.Name = "NumericUpDown331"
        Me.NumericUpDown331.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown331.TabIndex = 255
        Me.NumericUpDown331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown332
        '
        Me.NumericUpDown332.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown332.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown332.Name = "NumericUpDown332"
        Me.NumericUpDown332.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown332.TabIndex = 254
        Me.NumericUpDown332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown333
        '
        Me.NumericUpDown333.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown333.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown333.Name = "NumericUpDown333"
        Me.NumericUpDown333.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown333.TabIndex = 253
        Me.NumericUpDown333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown334
        '
        Me.NumericUpDown334.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown334.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown334.Name = "NumericUpDown334"
        Me.NumericUpDown334.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown334.TabIndex = 252
        Me.NumericUpDown334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown335
        '
        Me.NumericUpDown335.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown335.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown335.Name = "NumericUpDown335"
        Me.NumericUpDown335.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown335.TabIndex = 250
        Me.NumericUpDown335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown336
        '
        Me.NumericUpDown336.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown336.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown336.Name = "NumericUpDown336"
        Me.NumericUpDown336.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown336.TabIndex = 249
        Me.NumericUpDown336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox80.TabIndex = 248
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Location = New System.Drawing.Point(8, 94)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(543, 33)
        Me.Label95.TabIndex = 251
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown337
        '
        Me.NumericUpDown337.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown337.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown337.Name = "NumericUpDown337"
        Me.NumericUpDown337.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown337.TabIndex = 247
        Me.NumericUpDown337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown338
        '
        Me.NumericUpDown338.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown338.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown338.Name = "NumericUpDown338"
        Me.NumericUpDown338.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown338.TabIndex = 246
        Me.NumericUpDown338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown339
        '
        Me.NumericUpDown339.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown339.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown339.Name = "NumericUpDown339"
        Me.NumericUpDown339.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown339.TabIndex = 245
        Me.NumericUpDown339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown340
        '
        Me.NumericUpDown340.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown340.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown340.Name = "NumericUpDown340"
        Me.NumericUpDown340.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown340.TabIndex = 244
        Me.NumericUpDown340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown341
        '
        Me.NumericUpDown341.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown341.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown341.Name = "NumericUpDown341"
        Me.NumericUpDown341.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown341.TabIndex = 243
        Me.NumericUpDown341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown342
        '
        Me.NumericUpDown342.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown342.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown342.Name = "NumericUpDown342"
        Me.NumericUpDown342.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown342.TabIndex = 241
        Me.NumericUpDown342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown343
        '
        Me.NumericUpDown343.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown343.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown343.Name = "NumericUpDown343"
        Me.NumericUpDown343.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown343.TabIndex = 240
        Me.NumericUpDown343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 239
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Location = New System.Drawing.Point(8, 62)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(543, 33)
        Me.Label96.TabIndex = 242
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown344
        '
        Me.NumericUpDown344.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown344.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown344.Name = "NumericUpDown344"
        Me.NumericUpDown344.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown344.TabIndex = 238
        Me.NumericUpDown344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown345
        '
        Me.NumericUpDown345.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown345.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown345.Name = "NumericUpDown345"
        Me.NumericUpDown345.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown345.TabIndex = 237
        Me.NumericUpDown345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown346
        '
        Me.NumericUpDown346.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown346.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown346.Name = "NumericUpDown346"
        Me.NumericUpDown346.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown346.TabIndex = 236
        Me.NumericUpDown346.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub


End Class
