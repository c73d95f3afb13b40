Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Schedule))
        Me.Label124.TabIndex = 314
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown428.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown428.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown428.Name = "NumericUpDown428"
        Me.NumericUpDown428.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown428.TabIndex = 310
        Me.NumericUpDown428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown429.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown429.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown429.Name = "NumericUpDown429"
        Me.NumericUpDown429.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown429.TabIndex = 309
        Me.NumericUpDown429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown430.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown430.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown430.Name = "NumericUpDown430"
        Me.NumericUpDown430.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown430.TabIndex = 308
        Me.NumericUpDown430.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown431.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown431.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown431.Name = "NumericUpDown431"
        Me.NumericUpDown431.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown431.TabIndex = 307
        Me.NumericUpDown431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown432.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown432.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown432.Name = "NumericUpDown432"
        Me.NumericUpDown432.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown432.TabIndex = 306
        Me.NumericUpDown432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown433.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown433.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown433.Name = "NumericUpDown433"
        Me.NumericUpDown433.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown433.TabIndex = 304
        Me.NumericUpDown433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown434.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown434.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown434.Name = "NumericUpDown434"
        Me.NumericUpDown434.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown434.TabIndex = 303
        Me.NumericUpDown434.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox94.TabIndex = 302
        Me.CheckBox94.UseVisualStyleBackColor = True
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Location = New System.Drawing.Point(8, 284)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(543, 33)
        Me.Label125.TabIndex = 305
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown435.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown435.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown435.Name = "NumericUpDown435"
        Me.NumericUpDown435.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown435.TabIndex = 301
        Me.NumericUpDown435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown436.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown436.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown436.Name = "NumericUpDown436"
        Me.NumericUpDown436.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown436.TabIndex = 300
        Me.NumericUpDown436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown437.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown437.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown437.Name = "NumericUpDown437"
        Me.NumericUpDown437.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown437.TabIndex = 299
        Me.NumericUpDown437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown438.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown438.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown438.Name = "NumericUpDown438"
        Me.NumericUpDown438.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown438.TabIndex = 298
        Me.NumericUpDown438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown439.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown439.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown439.Name = "NumericUpDown439"
        Me.NumericUpDown439.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown439.TabIndex = 297
        Me.NumericUpDown439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown440.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown440.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown440.Name = "NumericUpDown440"
        Me.NumericUpDown440.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown440.TabIndex = 295
        Me.NumericUpDown440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown441.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown441.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown441.Name = "NumericUpDown441"
        Me.NumericUpDown441.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown441.TabIndex = 294
        Me.NumericUpDown441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox95.TabIndex = 293
        Me.CheckBox95.UseVisualStyleBackColor = True
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Location = New System.Drawing.Point(8, 253)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(543, 33)
        Me.Label126.TabIndex = 296
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown442.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown442.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown442.Name = "NumericUpDown442"
        Me.NumericUpDown442.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown442.TabIndex = 292
        Me.NumericUpDown442.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown443.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown443.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown443.Name = "NumericUpDown443"
        Me.NumericUpDown443.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown443.TabIndex = 291
        Me.NumericUpDown443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown444.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown444.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown444.Name = "NumericUpDown444"
        Me.NumericUpDown444.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown444.TabIndex = 290
        Me.NumericUpDown444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown445.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown445.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown445.Name = "NumericUpDown445"
        Me.NumericUpDown445.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown445.TabIndex = 289
        Me.NumericUpDown445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown446.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown446.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown446.Name = "NumericUpDown446"
        Me.NumericUpDown446.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown446.TabIndex = 288
        Me.NumericUpDown446.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown447.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown447.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown447.Name = "NumericUpDown447"
        Me.NumericUpDown447.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown447.TabIndex = 286
        Me.NumericUpDown447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown448.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown448.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown448.Name = "NumericUpDown448"
        Me.NumericUpDown448.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown448.TabIndex = 285
        Me.NumericUpDown448.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox96.TabIndex = 284
        Me.CheckBox96.UseVisualStyleBackColor = True
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Location = New System.Drawing.Point(8, 221)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(543, 33)
        Me.Label127.TabIndex = 287
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown449.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown449.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown449.Name = "NumericUpDown449"
        Me.NumericUpDown449.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown449.TabIndex = 283
        Me.NumericUpDown449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown450.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown450.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown450.Name = "NumericUpDown450"
        Me.NumericUpDown450.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown450.TabIndex = 282
        Me.NumericUpDown450.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown451.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown451.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown451.Name = "NumericUpDown451"
        Me.NumericUpDown451.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown451.TabIndex = 281
        Me.NumericUpDown451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown452.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown452.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown452.Name = "NumericUpDown452"
        Me.NumericUpDown452.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown452.TabIndex = 280
        Me.NumericUpDown452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown453.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown453.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown453.Name = "NumericUpDown453"
        Me.NumericUpDown453.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown453.TabIndex = 279
        Me.NumericUpDown453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown454.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown454.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown454.Name = "NumericUpDown454"
        Me.NumericUpDown454.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown454.TabIndex = 277
        Me.NumericUpDown454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown455.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown455.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown455.Name = "NumericUpDown455"
        Me.NumericUpDown455.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown455.TabIndex = 276
        Me.NumericUpDown455.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox97.TabIndex = 275
        Me.CheckBox97.UseVisualStyleBackColor = True
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Location = New System.Drawing.Point(8, 189)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(543, 33)
        Me.Label128.TabIndex = 278
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown456.Location = New System.Drawing.Point(485, 163)
        Me.NumericUpDown456.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown456.Name = "NumericUpDown456"
        Me.NumericUpDown456.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown456.TabIndex = 274
        Me.NumericUpDown456.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown457.Location = New System.Drawing.Point(411, 163)
        Me.NumericUpDown457.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown457.Name = "NumericUpDown457"
        Me.NumericUpDown457.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown457.TabIndex = 273
        Me.NumericUpDown457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown458.Location = New System.Drawing.Point(342, 163)
        Me.NumericUpDown458.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown458.Name = "NumericUpDown458"
        Me.NumericUpDown458.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown458.TabIndex = 272
        Me.NumericUpDown458.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown459.Location = New System.Drawing.Point(271, 162)
        Me.NumericUpDown459.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown459.Name = "NumericUpDown459"
        Me.NumericUpDown459.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown459.TabIndex = 271
        Me.NumericUpDown459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown460.Location = New System.Drawing.Point(195, 163)
        Me.NumericUpDown460.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown460.Name = "NumericUpDown460"
        Me.NumericUpDown460.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown460.TabIndex = 270
        Me.NumericUpDown460.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown461.Location = New System.Drawing.Point(125, 163)
        Me.NumericUpDown461.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown461.Name = "NumericUpDown461"
        Me.NumericUpDown461.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown461.TabIndex = 268
        Me.NumericUpDown461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown462.Location = New System.Drawing.Point(54, 162)
        Me.NumericUpDown462.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown462.Name = "NumericUpDown462"
        Me.NumericUpDown462.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown462.TabIndex = 267
        Me.NumericUpDown462.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(19, 165)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox98.TabIndex = 266
        Me.CheckBox98.UseVisualStyleBackColor = True
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Location = New System.Drawing.Point(8, 157)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(543, 33)
        Me.Label129.TabIndex = 269
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown463.Location = New System.Drawing.Point(485, 132)
        Me.NumericUpDown463.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown463.Name = "NumericUpDown463"
        Me.NumericUpDown463.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown463.TabIndex = 265
        Me.NumericUpDown463.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown464.Location = New System.Drawing.Point(411, 132)
        Me.NumericUpDown464.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown464.Name = "NumericUpDown464"
        Me.NumericUpDown464.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown464.TabIndex = 264
        Me.NumericUpDown464.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown465.Location = New System.Drawing.Point(342, 132)
        Me.NumericUpDown465.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown465.Name = "NumericUpDown465"
        Me.NumericUpDown465.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown465.TabIndex = 263
        Me.NumericUpDown465.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown466.Location = New System.Drawing.Point(271, 131)
        Me.NumericUpDown466.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown466.Name = "NumericUpDown466"
        Me.NumericUpDown466.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown466.TabIndex = 262
        Me.NumericUpDown466.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown467.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDown467.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown467.Name = "NumericUpDown467"
        Me.NumericUpDown467.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown467.TabIndex = 261
        Me.NumericUpDown467.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown468.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDown468.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown468.Name = "NumericUpDown468"
        Me.NumericUpDown468.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown468.TabIndex = 259
        Me.NumericUpDown468.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown469.Location = New System.Drawing.Point(54, 131)
        Me.NumericUpDown469.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown469.Name = "NumericUpDown469"
        Me.NumericUpDown469.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown469.TabIndex = 258
        Me.NumericUpDown469.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(19, 134)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox99.TabIndex = 257
        Me.CheckBox99.UseVisualStyleBackColor = True
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(8, 126)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(543, 33)
        Me.Label130.TabIndex = 260
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown470.Location = New System.Drawing.Point(485, 100)
        Me.NumericUpDown470.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown470.Name = "NumericUpDown470"
        Me.NumericUpDown470.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown470.TabIndex = 256
        Me.NumericUpDown470.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown471.Location = New System.Drawing.Point(411, 100)
        Me.NumericUpDown471.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown471.Name = "NumericUpDown471"
        Me.NumericUpDown471.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown471.TabIndex = 255
        Me.NumericUpDown471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown472.Location = New System.Drawing.Point(342, 100)
        Me.NumericUpDown472.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown472.Name = "NumericUpDown472"
        Me.NumericUpDown472.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown472.TabIndex = 254
        Me.NumericUpDown472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown473.Location = New System.Drawing.Point(271, 99)
        Me.NumericUpDown473.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown473.Name = "NumericUpDown473"
        Me.NumericUpDown473.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown473.TabIndex = 253
        Me.NumericUpDown473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown474.Location = New System.Drawing.Point(195, 100)
        Me.NumericUpDown474.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown474.Name = "NumericUpDown474"
        Me.NumericUpDown474.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown474.TabIndex = 252
        Me.NumericUpDown474.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown475.Location = New System.Drawing.Point(125, 100)
        Me.NumericUpDown475.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown475.Name = "NumericUpDown475"
        Me.NumericUpDown475.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown475.TabIndex = 250
        Me.NumericUpDown475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown476.Location = New System.Drawing.Point(54, 99)
        Me.NumericUpDown476.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown476.Name = "NumericUpDown476"
        Me.NumericUpDown476.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown476.TabIndex = 249
        Me.NumericUpDown476.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(19, 102)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox100.TabIndex = 248
        Me.CheckBox100.UseVisualStyleBackColor = True
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(8, 94)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(543, 33)
        Me.Label131.TabIndex = 251
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown477.Location = New System.Drawing.Point(485, 68)
        Me.NumericUpDown477.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown477.Name = "NumericUpDown477"
        Me.NumericUpDown477.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown477.TabIndex = 247
        Me.NumericUpDown477.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown478.Location = New System.Drawing.Point(411, 68)
        Me.NumericUpDown478.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown478.Name = "NumericUpDown478"
        Me.NumericUpDown478.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown478.TabIndex = 246
        Me.NumericUpDown478.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown479.Location = New System.Drawing.Point(342, 68)
        Me.NumericUpDown479.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown479.Name = "NumericUpDown479"
        Me.NumericUpDown479.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown479.TabIndex = 245
        Me.NumericUpDown479.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown480.Location = New System.Drawing.Point(271, 67)
        Me.NumericUpDown480.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown480.Name = "NumericUpDown480"
        Me.NumericUpDown480.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown480.TabIndex = 244
        Me.NumericUpDown480.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Location = New System.Drawing.Point(195, 68)
        Me.NumericUpDown481.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown481.TabIndex = 243
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Location = New System.Drawing.Point(125, 68)
        Me.NumericUpDown482.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown482.TabIndex = 241
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Location = New System.Drawing.Point(54, 67)
        Me.NumericUpDown483.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown483.TabIndex = 240
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(19, 70)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox101.TabIndex = 239
        Me.CheckBox101.UseVisualStyleBackColor = True
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Location = New System.Drawing.Point(8, 62)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(543, 33)
        Me.Label132.TabIndex = 242
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown484.Location = New System.Drawing.Point(485, 36)
        Me.NumericUpDown484.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown484.TabIndex = 238
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown485.Location = New System.Drawing.Point(411, 36)
        Me.NumericUpDown485.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown485.TabIndex = 237
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown486.Location = New System.Drawing.Point(342, 36)
        Me.NumericUpDown486.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown486.TabIndex = 236
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.Location = New System.Drawing.Point(478, 11)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(73, 20)
        Me.Label133.TabIndex = 235
        Me.Label133.Text = "Relais 25-32"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Location = New System.Drawing.Point(406, 11)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(73, 20)
        Me.Label134.TabIndex = 234
        Me.Label134.Text = "Relais 17-24"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Location = New System.Drawing.Point(334, 11)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(73, 20)
        Me.Label135.TabIndex = 233
        Me.Label135.Text = "Relais 9-16"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown487.Location = New System.Drawing.Point(271, 35)
        Me.NumericUpDown487.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown487.Name = "NumericUpDown487"
        Me.NumericUpDown487.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown487.TabIndex = 232
        Me.NumericUpDown487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.Location = New System.Drawing.Point(262, 11)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(73, 20)
        Me.Label136.TabIndex = 231
        Me.Label136.Text = "Relais 1-8"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown488.Location = New System.Drawing.Point(195, 36)
        Me.NumericUpDown488.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown488.Name = "NumericUpDown488"
        Me.NumericUpDown488.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown488.TabIndex = 230
        Me.NumericUpDown488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Location = New System.Drawing.Point(190, 11)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(73, 20)
        Me.Label137.TabIndex = 229
        Me.Label137.Text = "Seconds"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericUpDown489.Location = New System.Drawing.Point(125, 36)
        Me.NumericUpDown489.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown489.Name = "NumericUpDown489"
        Me.NumericUpDown489.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown489.TabIndex = 227
        Me.NumericUpDown489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown490.Location = New System.Drawing.Point(54, 35)
        Me.NumericUpDown490.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown490.Name = "NumericUpDown490"
        Me.NumericUpDown490.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown490.TabIndex = 226
        Me.NumericUpDown490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(118, 11)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(73, 20)
        Me.Label138.TabIndex = 225
        Me.Label138.Text = "Minutes"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Location = New System.Drawing.Point(46, 11)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(73, 20)
        Me.Label139.TabIndex = 224
        Me.Label139.Text = "Hours"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(19, 38)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox102.TabIndex = 223
        Me.CheckBox102.UseVisualStyleBackColor = True
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Location = New System.Drawing.Point(8, 11)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(39, 20)
        Me.Label140.TabIndex = 222
        Me.Label140.Text = "Active"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label140.UseCompatibleTextRendering = True
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.Location = New System.Drawing.Point(8, 30)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(543, 33)
        Me.Label141.TabIndex = 228
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Schedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(599, 469)
        Me.Controls.Add(Me.GroupBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Schedule"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daltalin® Schedule"
        Me.GroupBox7.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown280, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericUpDown281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown284, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown300, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
