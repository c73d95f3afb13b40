Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 150
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(8, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(543, 33)
        Me.Label18.TabIndex = 153
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown8.TabIndex = 149
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown9.TabIndex = 148
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown10.TabIndex = 147
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown11.TabIndex = 143
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown12.TabIndex = 141
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown13.TabIndex = 138
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown14.TabIndex = 137
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 134
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(8, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(543, 33)
        Me.Label33.TabIndex = 139
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown7.TabIndex = 132
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown6.TabIndex = 131
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown5.TabIndex = 130
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(478, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 20)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Relais 25-32"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(406, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 20)
        Me.Label15.TabIndex = 128
        Me.Label15.Text = "Relais 17-24"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(334, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 20)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "Relais 9-16"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown4.TabIndex = 126
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(262, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 20)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "Relais 1-8"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown3.TabIndex = 124
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(190, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 20)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Seconds"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown2.TabIndex = 121
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 120
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(118, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 20)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "Minutes"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(46, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 20)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Hours"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 117
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(8, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 20)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Active"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(8, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(543, 33)
        Me.Label11.TabIndex = 122
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.NumericUpDown71)
        Me.TabPage2.Controls.Add(Me.NumericUpDown72)
        Me.TabPage2.Controls.Add(Me.NumericUpDown73)
        Me.TabPage2.Controls.Add(Me.NumericUpDown74)
        Me.TabPage2.Controls.Add(Me.NumericUpDown75)
        Me.TabPage2.Controls.Add(Me.NumericUpDown76)
        Me.TabPage2.Controls.Add(Me.NumericUpDown77)
        Me.TabPage2.Controls.Add(Me.CheckBox43)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.NumericUpDown78)
        Me.TabPage2.Controls.Add(Me.NumericUpDown79)
        Me.TabPage2.Controls.Add(Me.NumericUpDown80)
        Me.TabPage2.Controls.Add(Me.NumericUpDown81)
        Me.TabPage2.Controls.Add(Me.NumericUpDown82)
        Me.TabPage2.Controls.Add(Me.NumericUpDown83)
        Me.TabPage2.Controls.Add(Me.NumericUpDown84)
        Me.TabPage2.Controls.Add(Me.CheckBox44)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.NumericUpDown85)
        Me.TabPage2.Controls.Add(Me.NumericUpDown86)
        Me.TabPage2.Controls.Add(Me.NumericUpDown87)
        Me.TabPage2.Controls.Add(Me.NumericUpDown88)
        Me.TabPage2.Controls.Add(Me.NumericUpDown89)
        Me.TabPage2.Controls.Add(Me.NumericUpDown90)
        Me.TabPage2.Controls.Add(Me.NumericUpDown91)
        Me.TabPage2.Controls.Add(Me.CheckBox45)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.NumericUpDown92)
        Me.TabPage2.Controls.Add(Me.NumericUpDown93)
        Me.TabPage2.Controls.Add(Me.NumericUpDown94)
        Me.TabPage2.Controls.Add(Me.NumericUpDown95)
        Me.TabPage2.Controls.Add(Me.NumericUpDown96)
        Me.TabPage2.Controls.Add(Me.NumericUpDown97)
        Me.TabPage2.Controls.Add(Me.NumericUpDown98)
        Me.TabPage2.Controls.Add(Me.CheckBox46)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.NumericUpDown99)
        Me.TabPage2.Controls.Add(Me.NumericUpDown100)
        Me.TabPage2.Controls.Add(Me.NumericUpDown101)
        Me.TabPage2.Controls.Add(Me.NumericUpDown102)
        Me.TabPage2.Controls.Add(Me.NumericUpDown103)
        Me.TabPage2.Controls.Add(Me.NumericUpDown104)
        Me.TabPage2.Controls.Add(Me.NumericUpDown105)
        Me.TabPage2.Controls.Add(Me.CheckBox47)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.NumericUpDown106)
        Me.TabPage2.Controls.Add(Me.NumericUpDown107)
        Me.TabPage2.Controls.Add(Me.NumericUpDown108)
        Me.TabPage2.Controls.Add(Me.NumericUpDown109)
        Me.TabPage2.Controls.Add(Me.NumericUpDown110)
        Me.TabPage2.Controls.Add(Me.NumericUpDown111)
        Me.TabPage2.Controls.Add(Me.NumericUpDown112)
        Me.TabPage2.Controls.Add(Me.CheckBox48)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.NumericUpDown113)
        Me.TabPage2.Controls.Add(Me.NumericUpDown114)
        Me.TabPage2.Controls.Add(Me.NumericUpDown115)
        Me.TabPage2.Controls.Add(Me.NumericUpDown116)
        Me.TabPage2.Controls.Add(Me.NumericUpDown117)
        Me.TabPage2.Controls.Add(Me.NumericUpDown118)
        Me.TabPage2.Controls.Add(Me.NumericUpDown119)
        Me.TabPage2.Controls.Add(Me.CheckBox49)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.NumericUpDown120)
        Me.TabPage2.Controls.Add(Me.NumericUpDown121)
        Me.TabPage2.Controls.Add(Me.NumericUpDown122)
        Me.TabPage2.Controls.Add(Me.NumericUpDown123)
        Me.TabPage2.Controls.Add(Me.NumericUpDown124)
        Me.TabPage2.Controls.Add(Me.NumericUpDown125)
        Me.TabPage2.Controls.Add(Me.NumericUpDown126)
        Me.TabPage2.Controls.Add(Me.CheckBox50)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.NumericUpDown127)
        Me.TabPage2.Controls.Add(Me.NumericUpDown128)
        Me.TabPage2.Controls.Add(Me.NumericUpDown129)
        Me.TabPage2.Controls.Add(Me.NumericUpDown130)
        Me.TabPage2.Controls.Add(Me.NumericUpDown131)
        Me.TabPage2.Controls.Add(Me.NumericUpDown132)
        Me.TabPage2.Controls.Add(Me.NumericUpDown133)
        Me.TabPage2.Controls.Add(Me.CheckBox51)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.NumericUpDown134)
        Me.TabPage2.Controls.Add(Me.NumericUpDown135)
        Me.TabPage2.Controls.Add(Me.NumericUpDown136)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.NumericUpDown137)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.NumericUpDown138)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.NumericUpDown139)
        Me.TabPage2.Controls.Add(Me.NumericUpDown140)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.CheckBox52)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(559, 357)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Tuesday"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown71.TabIndex = 319
        Me.NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown72.TabIndex = 318
        Me.NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown73.TabIndex = 317
        Me.NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown74.TabIndex = 316
        Me.NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown75.TabIndex = 315
        Me.NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown76.TabIndex = 313
        Me.NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown77.TabIndex = 312
        Me.NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 311
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(8, 316)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(543, 33)
        Me.Label34.TabIndex = 314
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown78.TabIndex = 310
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown79.TabIndex = 309
        Me.NumericUpDown79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown80.TabIndex = 308
        Me.NumericUpDown80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown81.TabIndex = 307
        Me.NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown82.TabIndex = 306
        Me.NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown83.TabIndex = 304
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown84.TabIndex = 303
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 302
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(8, 284)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(543, 33)
        Me.Label35.TabIndex = 305
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown85.TabIndex = 301
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown86.TabIndex = 300
        Me.NumericUpDown86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown87.TabIndex = 299
        Me.NumericUpDown87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown88.TabIndex = 298
        Me.NumericUpDown88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        Me.NumericUpDown89.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown89.TabIndex = 297
        Me.NumericUpDown89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        Me.NumericUpDown90.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown90.TabIndex = 295
        Me.NumericUpDown90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        Me.NumericUpDown91.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown91.TabIndex = 294
        Me.NumericUpDown91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 293
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(8, 253)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(543, 33)
        Me.Label36.TabIndex = 296
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        Me.NumericUpDown92.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown92.TabIndex = 292
        Me.NumericUpDown92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        Me.NumericUpDown93.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown93.TabIndex = 291
        Me.NumericUpDown93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        Me.NumericUpDown94.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown94.TabIndex = 290
        Me.NumericUpDown94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown95
        '
        Me.NumericUpDown95.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        Me.NumericUpDown95.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown95.TabIndex = 289
        Me.NumericUpDown95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown96
        '
        Me.NumericUpDown96.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        Me.NumericUpDown96.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown96.TabIndex = 288
        Me.NumericUpDown96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown97.TabIndex = 286
        Me.NumericUpDown97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        Me.NumericUpDown98.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown98.TabIndex = 285
        Me.NumericUpDown98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 284
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(8, 221)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(543, 33)
        Me.Label37.TabIndex = 287
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        Me.NumericUpDown99.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown99.TabIndex = 283
        Me.NumericUpDown99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown100.TabIndex = 282
        Me.NumericUpDown100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown101.TabIndex = 281
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown102.TabIndex = 280
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown103.TabIndex = 279
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown104.TabIndex = 277
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown105.TabIndex = 276
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 275
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(8, 189)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(543, 33)
        Me.Label38.TabIndex = 278
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown106.TabIndex = 274
        Me.NumericUpDown106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown107
        '
        Me.NumericUpDown107.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown107.TabIndex = 273
        Me.NumericUpDown107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown108
        '
        Me.NumericUpDown108.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown108.TabIndex = 272
        Me.NumericUpDown108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown109
        '
        Me.NumericUpDown109.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown109.TabIndex = 271
        Me.NumericUpDown109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown110
        '
        Me.NumericUpDown110.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown110.TabIndex = 270
        Me.NumericUpDown110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown111.TabIndex = 268
        Me.NumericUpDown111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown112.TabIndex = 267
        Me.NumericUpDown112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 266
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(8, 157)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(543, 33)
        Me.Label39.TabIndex = 269
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown113
        '
        Me.NumericUpDown113.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown113.TabIndex = 265
        Me.NumericUpDown113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown114
        '
        Me.NumericUpDown114.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.NumericUpDown114.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown114.TabIndex = 264
        Me.NumericUpDown114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown115
        '
        Me.NumericUpDown115.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown115.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown115.TabIndex = 263
        Me.NumericUpDown115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown116
        '
        Me.NumericUpDown116.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.NumericUpDown116.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown116.TabIndex = 262
        Me.NumericUpDown116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown117
        '
        Me.NumericUpDown117.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.NumericUpDown117.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown117.TabIndex = 261
        Me.NumericUpDown117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown118
        '
        Me.NumericUpDown118.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown118.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown118.TabIndex = 259
        Me.NumericUpDown118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown119
        '
        Me.NumericUpDown119.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown119.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown119.TabIndex = 258
        Me.NumericUpDown119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 257
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(8, 126)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(543, 33)
        Me.Label40.TabIndex = 260
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown120
        '
        Me.NumericUpDown120.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        Me.NumericUpDown120.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown120.TabIndex = 256
        Me.NumericUpDown120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown121.TabIndex = 255
        Me.NumericUpDown121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown122.TabIndex = 254
        Me.NumericUpDown122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown123.TabIndex = 253
        Me.NumericUpDown123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown124.TabIndex = 252
        Me.NumericUpDown124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown125.TabIndex = 250
        Me.NumericUpDown125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown126.TabIndex = 249
        Me.NumericUpDown126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 248
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(8, 94)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(543, 33)
        Me.Label41.TabIndex = 251
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown127.Name = "NumericUpDown127"
        Me.NumericUpDown127.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown127.TabIndex = 247
        Me.NumericUpDown127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown128.Name = "NumericUpDown128"
        Me.NumericUpDown128.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown128.TabIndex = 246
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown129.TabIndex = 245
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown130.TabIndex = 244
        Me.NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown131.TabIndex = 243
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown132.TabIndex = 241
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown133.TabIndex = 240
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 239
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(8, 62)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(543, 33)
        Me.Label42.TabIndex = 242
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown134.TabIndex = 238
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown135.TabIndex = 237
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown136.TabIndex = 236
        Me.NumericUpDown136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(478, 11)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 20)
        Me.Label43.TabIndex = 235
        Me.Label43.Text = "Relais 25-32"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(406, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 20)
        Me.Label44.TabIndex = 234
        Me.Label44.Text = "Relais 17-24"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(334, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 20)
        Me.Label45.TabIndex = 233
        Me.Label45.Text = "Relais 9-16"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown137.TabIndex = 232
        Me.NumericUpDown137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(262, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(73, 20)
        Me.Label46.TabIndex = 231
        Me.Label46.Text = "Relais 1-8"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown138.TabIndex = 230
        Me.NumericUpDown138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(190, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 20)
        Me.Label47.TabIndex = 229
        Me.Label47.Text = "Seconds"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown139.TabIndex = 227
        Me.NumericUpDown139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown140
        '
        Me.NumericUpDown140.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown140.TabIndex = 226
        Me.NumericUpDown140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(118, 11)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(73, 20)
        Me.Label48.TabIndex = 225
        Me.Label48.Text = "Minutes"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(46, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(73, 20)
        Me.Label49.TabIndex = 224
        Me.Label49.Text = "Hours"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 223
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(8, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 20)
        Me.Label50.TabIndex = 222
        Me.Label50.Text = "Active"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(8, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(543, 33)
        Me.Label51.TabIndex = 228
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.NumericUpDown141)
        Me.TabPage3.Controls.Add(Me.NumericUpDown142)
        Me.TabPage3.Controls.Add(Me.NumericUpDown143)
        Me.TabPage3.Controls.Add(Me.NumericUpDown144)
        Me.TabPage3.Controls.Add(Me.NumericUpDown145)
        Me.TabPage3.Controls.Add(Me.NumericUpDown146)
        Me.TabPage3.Controls.Add(Me.NumericUpDown147)
        Me.TabPage3.Controls.Add(Me.CheckBox53)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.NumericUpDown148)
        Me.TabPage3.Controls.Add(Me.NumericUpDown149)
        Me.TabPage3.Controls.Add(Me.NumericUpDown150)
        Me.TabPage3.Controls.Add(Me.NumericUpDown151)
        Me.TabPage3.Controls.Add(Me.NumericUpDown152)
        Me.TabPage3.Controls.Add(Me.NumericUpDown153)
        Me.TabPage3.Controls.Add(Me.NumericUpDown154)
        Me.TabPage3.Controls.Add(Me.CheckBox54)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.NumericUpDown155)
        Me.TabPage3.Controls.Add(Me.NumericUpDown156)
        Me.TabPage3.Controls.Add(Me.NumericUpDown157)
        Me.TabPage3.Controls.Add(Me.NumericUpDown158)
        Me.TabPage3.Controls.Add(Me.NumericUpDown159)
        Me.TabPage3.Controls.Add(Me.NumericUpDown160)
        Me.TabPage3.Controls.Add(Me.NumericUpDown161)
        Me.TabPage3.Controls.Add(Me.CheckBox55)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.NumericUpDown162)
        Me.TabPage3.Controls.Add(Me.NumericUpDown163)
        Me.TabPage3.Controls.Add(Me.NumericUpDown164)
        Me.TabPage3.Controls.Add(Me.NumericUpDown165)
        Me.TabPage3.Controls.Add(Me.NumericUpDown166)
        Me.TabPage3.Controls.Add(Me.NumericUpDown167)
        Me.TabPage3.Controls.Add(Me.NumericUpDown168)
        Me.TabPage3.Controls.Add(Me.CheckBox56)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.NumericUpDown169)
        Me.TabPage3.Controls.Add(Me.NumericUpDown170)
        Me.TabPage3.Controls.Add(Me.NumericUpDown171)
        Me.TabPage3.Controls.Add(Me.NumericUpDown172)
        Me.TabPage3.Controls.Add(Me.NumericUpDown173)
        Me.TabPage3.Controls.Add(Me.NumericUpDown174)
        Me.TabPage3.Controls.Add(Me.NumericUpDown175)
        Me.TabPage3.Controls.Add(Me.CheckBox57)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.NumericUpDown176)
        Me.TabPage3.Controls.Add(Me.NumericUpDown177)
        Me.TabPage3.Controls.Add(Me.NumericUpDown178)
        Me.TabPage3.Controls.Add(Me.NumericUpDown179)
        Me.TabPage3.Controls.Add(Me.NumericUpDown180)
        Me.TabPage3.Controls.Add(Me.NumericUpDown181)
        Me.TabPage3.Controls.Add(Me.NumericUpDown182)
        Me.TabPage3.Controls.Add(Me.CheckBox58)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.NumericUpDown183)
        Me.TabPage3.Controls.Add(Me.NumericUpDown184)
        Me.TabPage3.Controls.Add(Me.NumericUpDown185)
        Me.TabPage3.Controls.Add(Me.NumericUpDown186)
        Me.TabPage3.Controls.Add(Me.NumericUpDown187)
        Me.TabPage3.Controls.Add(Me.NumericUpDown188)
        Me.TabPage3.Controls.Add(Me.NumericUpDown189)
        Me.TabPage3.Controls.Add(Me.CheckBox59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.NumericUpDown190)
        Me.TabPage3.Controls.Add(Me.NumericUpDown191)
        Me.TabPage3.Controls.Add(Me.NumericUpDown192)
        Me.TabPage3.Controls.Add(Me.NumericUpDown193)
        Me.TabPage3.Controls.Add(Me.NumericUpDown194)
        Me.TabPage3.Controls.Add(Me.NumericUpDown195)
        Me.TabPage3.Controls.Add(Me.NumericUpDown196)
        Me.TabPage3.Controls.Add(Me.CheckBox60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.NumericUpDown197)
        Me.TabPage3.Controls.Add(Me.NumericUpDown198)
        Me.TabPage3.Controls.Add(Me.NumericUpDown199)
        Me.TabPage3.Controls.Add(Me.NumericUpDown200)
        Me.TabPage3.Controls.Add(Me.NumericUpDown201)
        Me.TabPage3.Controls.Add(Me.NumericUpDown202)
        Me.TabPage3.Controls.Add(Me.NumericUpDown203)
        Me.TabPage3.Controls.Add(Me.CheckBox61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.NumericUpDown204)
        Me.TabPage3.Controls.Add(Me.NumericUpDown205)

    End Sub

End Class
