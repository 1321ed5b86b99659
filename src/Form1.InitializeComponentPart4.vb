Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CheckedListBox115
        '
        Me.CheckedListBox115.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox115.Name = "CheckedListBox115"
        Me.CheckedListBox115.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox115.TabIndex = 347
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox228.TabIndex = 346
        Me.CheckBox228.Text = "CheckBox228"
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox229.TabIndex = 345
        Me.CheckBox229.Text = "CheckBox229"
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckedListBox116
        '
        Me.CheckedListBox116.FormattingEnabled = True
        Me.CheckedListBox116.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox116.Name = "CheckedListBox116"
        Me.CheckedListBox116.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox116.TabIndex = 350
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox230.TabIndex = 349
        Me.CheckBox230.Text = "CheckBox230"
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox231.TabIndex = 348
        Me.CheckBox231.Text = "CheckBox231"
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckedListBox117
        '
        Me.CheckedListBox117.FormattingEnabled = True
        Me.CheckedListBox117.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox117.Name = "CheckedListBox117"
        Me.CheckedListBox117.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox117.TabIndex = 353
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox232.TabIndex = 352
        Me.CheckBox232.Text = "CheckBox232"
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox233.TabIndex = 351
        Me.CheckBox233.Text = "CheckBox233"
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckedListBox118
        '
        Me.CheckedListBox118.FormattingEnabled = True
        Me.CheckedListBox118.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox118.Name = "CheckedListBox118"
        Me.CheckedListBox118.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox118.TabIndex = 356
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox234.TabIndex = 355
        Me.CheckBox234.Text = "CheckBox234"
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox235.TabIndex = 354
        Me.CheckBox235.Text = "CheckBox235"
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckedListBox119
        '
        Me.CheckedListBox119.FormattingEnabled = True
        Me.CheckedListBox119.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox119.Name = "CheckedListBox119"
        Me.CheckedListBox119.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox119.TabIndex = 359
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox236.TabIndex = 358
        Me.CheckBox236.Text = "CheckBox236"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox237.TabIndex = 357
        Me.CheckBox237.Text = "CheckBox237"
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckedListBox120
        '
        Me.CheckedListBox120.FormattingEnabled = True
        Me.CheckedListBox120.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox120.Name = "CheckedListBox120"
        Me.CheckedListBox120.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox120.TabIndex = 362
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox238.TabIndex = 361
        Me.CheckBox238.Text = "CheckBox238"
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox239.TabIndex = 360
        Me.CheckBox239.Text = "CheckBox239"
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'CheckedListBox121
        '
        Me.CheckedListBox121.FormattingEnabled = True
        Me.CheckedListBox121.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox121.Name = "CheckedListBox121"
        Me.CheckedListBox121.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox121.TabIndex = 365
        '
        'CheckBox240
        '
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox240.TabIndex = 364
        Me.CheckBox240.Text = "CheckBox240"
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox241.TabIndex = 363
        Me.CheckBox241.Text = "CheckBox241"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'CheckedListBox122
        '
        Me.CheckedListBox122.FormattingEnabled = True
        Me.CheckedListBox122.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox122.Name = "CheckedListBox122"
        Me.CheckedListBox122.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox122.TabIndex = 368
        '
        'CheckBox242
        '
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox242.TabIndex = 367
        Me.CheckBox242.Text = "CheckBox242"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox243.TabIndex = 366
        Me.CheckBox243.Text = "CheckBox243"
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'CheckedListBox123
        '
        Me.CheckedListBox123.FormattingEnabled = True
        Me.CheckedListBox123.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox123.Name = "CheckedListBox123"
        Me.CheckedListBox123.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox123.TabIndex = 371
        '
        'CheckBox244
        '
        Me.CheckBox244.AutoSize = True
        Me.CheckBox244.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox244.TabIndex = 370
        Me.CheckBox244.Text = "CheckBox244"
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        Me.CheckBox245.AutoSize = True
        Me.CheckBox245.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox245.TabIndex = 369
        Me.CheckBox245.Text = "CheckBox245"
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'CheckedListBox124
        '
        Me.CheckedListBox124.FormattingEnabled = True
        Me.CheckedListBox124.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox124.Name = "CheckedListBox124"
        Me.CheckedListBox124.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox124.TabIndex = 374
        '
        'CheckBox246
        '
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox246.TabIndex = 373
        Me.CheckBox246.Text = "CheckBox246"
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'CheckBox247
        '
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox247.TabIndex = 372
        Me.CheckBox247.Text = "CheckBox247"
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'CheckedListBox125
        '
        Me.CheckedListBox125.FormattingEnabled = True
        Me.CheckedListBox125.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox125.Name = "CheckedListBox125"
        Me.CheckedListBox125.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox125.TabIndex = 377
        '
        'CheckBox248
        '
        Me.CheckBox248.AutoSize = True
        Me.CheckBox248.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox248.TabIndex = 376
        Me.CheckBox248.Text = "CheckBox248"
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'CheckBox249
        '
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox249.TabIndex = 375
        Me.CheckBox249.Text = "CheckBox249"
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'CheckedListBox126
        '
        Me.CheckedListBox126.FormattingEnabled = True
        Me.CheckedListBox126.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox126.Name = "CheckedListBox126"
        Me.CheckedListBox126.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox126.TabIndex = 380
        '
        'CheckBox250
        '
        Me.CheckBox250.AutoSize = True
        Me.CheckBox250.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox250.TabIndex = 379
        Me.CheckBox250.Text = "CheckBox250"
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        Me.CheckBox251.AutoSize = True
        Me.CheckBox251.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox251.TabIndex = 378
        Me.CheckBox251.Text = "CheckBox251"
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'CheckedListBox127
        '
        Me.CheckedListBox127.FormattingEnabled = True
        Me.CheckedListBox127.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox127.Name = "CheckedListBox127"
        Me.CheckedListBox127.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox127.TabIndex = 383
        '
        'CheckBox252
        '
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox252.TabIndex = 382
        Me.CheckBox252.Text = "CheckBox252"
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'CheckBox253
        '
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox253.TabIndex = 381
        Me.CheckBox253.Text = "CheckBox253"
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'CheckedListBox128
        '
        Me.CheckedListBox128.FormattingEnabled = True
        Me.CheckedListBox128.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox128.Name = "CheckedListBox128"
        Me.CheckedListBox128.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox128.TabIndex = 386
        '
        'CheckBox254
        '
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox254.TabIndex = 385
        Me.CheckBox254.Text = "CheckBox254"
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'CheckBox255
        '
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox255.TabIndex = 384
        Me.CheckBox255.Text = "CheckBox255"
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckedListBox129
        '
        Me.CheckedListBox129.FormattingEnabled = True
        Me.CheckedListBox129.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox129.Name = "CheckedListBox129"
        Me.CheckedListBox129.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox129.TabIndex = 389
        '
        'CheckBox256
        '
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox256.TabIndex = 388
        Me.CheckBox256.Text = "CheckBox256"
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'CheckBox257
        '
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox257.TabIndex = 387
        Me.CheckBox257.Text = "CheckBox257"
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckedListBox130
        '
        Me.CheckedListBox130.FormattingEnabled = True
        Me.CheckedListBox130.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox130.Name = "CheckedListBox130"
        Me.CheckedListBox130.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox130.TabIndex = 392
        '
        'CheckBox258
        '
        Me.CheckBox258.AutoSize = True
        Me.CheckBox258.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox258.TabIndex = 391
        Me.CheckBox258.Text = "CheckBox258"
        Me.CheckBox258.UseVisualStyleBackColor = True
        '
        'CheckBox259
        '
        Me.CheckBox259.AutoSize = True
        Me.CheckBox259.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox259.TabIndex = 390
        Me.CheckBox259.Text = "CheckBox259"
        Me.CheckBox259.UseVisualStyleBackColor = True
        '
        'CheckedListBox131
        '
        Me.CheckedListBox131.FormattingEnabled = True
        Me.CheckedListBox131.Location = New System.Drawing.Point(85, 86)
        Me.CheckedListBox131.Name = "CheckedListBox131"
        Me.CheckedListBox131.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox131.TabIndex = 396
        '
        'CheckedListBox132
        '
        Me.CheckedListBox132.FormattingEnabled = True
        Me.CheckedListBox132.Location = New System.Drawing.Point(77, 78)
        Me.CheckedListBox132.Name = "CheckedListBox132"
        Me.CheckedListBox132.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox132.TabIndex = 395
        '
        'CheckedListBox133
        '
        Me.CheckedListBox133.FormattingEnabled = True
        Me.CheckedListBox133.Location = New System.Drawing.Point(87, 89)
        Me.CheckedListBox133.Name = "CheckedListBox133"
        Me.CheckedListBox133.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox133.TabIndex = 394
        '
        'CheckedListBox134
        '
        Me.CheckedListBox134.FormattingEnabled = True
        Me.CheckedListBox134.Location = New System.Drawing.Point(79, 81)
        Me.CheckedListBox134.Name = "CheckedListBox134"
        Me.CheckedListBox134.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox134.TabIndex = 393
        '
        'CheckedListBox135
        '
        Me.CheckedListBox135.FormattingEnabled = True
        Me.CheckedListBox135.Location = New System.Drawing.Point(93, 94)
        Me.CheckedListBox135.Name = "CheckedListBox135"
        Me.CheckedListBox135.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox135.TabIndex = 400
        '
        'CheckedListBox136
        '
        Me.CheckedListBox136.FormattingEnabled = True
        Me.CheckedListBox136.Location = New System.Drawing.Point(85, 86)
        Me.CheckedListBox136.Name = "CheckedListBox136"
        Me.CheckedListBox136.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox136.TabIndex = 399
        '
        'CheckedListBox137
        '
        Me.CheckedListBox137.FormattingEnabled = True
        Me.CheckedListBox137.Location = New System.Drawing.Point(95, 97)
        Me.CheckedListBox137.Name = "CheckedListBox137"
        Me.CheckedListBox137.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox137.TabIndex = 398
        '
        'CheckedListBox138
        '
        Me.CheckedListBox138.FormattingEnabled = True
        Me.CheckedListBox138.Location = New System.Drawing.Point(87, 89)
        Me.CheckedListBox138.Name = "CheckedListBox138"
        Me.CheckedListBox138.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox138.TabIndex = 397
        '
        'CheckedListBox139
        '
        Me.CheckedListBox139.FormattingEnabled = True
        Me.CheckedListBox139.Location = New System.Drawing.Point(101, 102)
        Me.CheckedListBox139.Name = "CheckedListBox139"
        Me.CheckedListBox139.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox139.TabIndex = 404
        '
        'CheckedListBox140
        '
        Me.CheckedListBox140.FormattingEnabled = True
        Me.CheckedListBox140.Location = New System.Drawing.Point(93, 94)
        Me.CheckedListBox140.Name = "CheckedListBox140"
        Me.CheckedListBox140.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox140.TabIndex = 403
        '
        'CheckedListBox141
        '
        Me.CheckedListBox141.FormattingEnabled = True
        Me.CheckedListBox141.Location = New System.Drawing.Point(103, 105)
        Me.CheckedListBox141.Name = "CheckedListBox141"
        Me.CheckedListBox141.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox141.TabIndex = 402
        '
        'CheckedListBox142
        '
        Me.CheckedListBox142.FormattingEnabled = True
        Me.CheckedListBox142.Location = New System.Drawing.Point(95, 97)
        Me.CheckedListBox142.Name = "CheckedListBox142"
        Me.CheckedListBox142.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox142.TabIndex = 401
        '
        'CheckedListBox143
        '
        Me.CheckedListBox143.FormattingEnabled = True
        Me.CheckedListBox143.Location = New System.Drawing.Point(109, 110)
        Me.CheckedListBox143.Name = "CheckedListBox143"
        Me.CheckedListBox143.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox143.TabIndex = 408
        '
        'CheckedListBox144
        '
        Me.CheckedListBox144.FormattingEnabled = True
        Me.CheckedListBox144.Location = New System.Drawing.Point(101, 102)
        Me.CheckedListBox144.Name = "CheckedListBox144"
        Me.CheckedListBox144.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox144.TabIndex = 407
        '
        'CheckedListBox145
        '
        Me.CheckedListBox145.FormattingEnabled = True
        Me.CheckedListBox145.Location = New System.Drawing.Point(111, 113)
        Me.CheckedListBox145.Name = "CheckedListBox145"
        Me.CheckedListBox145.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox145.TabIndex = 406
        '
        'CheckedListBox146
        '
        Me.CheckedListBox146.FormattingEnabled = True
        Me.CheckedListBox146.Location = New System.Drawing.Point(103, 105)
        Me.CheckedListBox146.Name = "CheckedListBox146"
        Me.CheckedListBox146.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox146.TabIndex = 405
        '
        'CheckedListBox147
        '
        Me.CheckedListBox147.FormattingEnabled = True
        Me.CheckedListBox147.Location = New System.Drawing.Point(117, 118)
        Me.CheckedListBox147.Name = "CheckedListBox147"
        Me.CheckedListBox147.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox147.TabIndex = 412
        '
        'CheckedListBox148
        '
        Me.CheckedListBox148.FormattingEnabled = True
        Me.CheckedListBox148.Location = New System.Drawing.Point(109, 110)
        Me.CheckedListBox148.Name = "CheckedListBox148"
        Me.CheckedListBox148.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox148.TabIndex = 411
        '
        'CheckedListBox149
        '
        Me.CheckedListBox149.FormattingEnabled = True
        Me.CheckedListBox149.Location = New System.Drawing.Point(119, 121)
        Me.CheckedListBox149.Name = "CheckedListBox149"
        Me.CheckedListBox149.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox149.TabIndex = 410
        '
        'CheckedListBox150
        '
        Me.CheckedListBox150.FormattingEnabled = True
        Me.CheckedListBox150.Location = New System.Drawing.Point(111, 113)
        Me.CheckedListBox150.Name = "CheckedListBox150"
        Me.CheckedListBox150.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox150.TabIndex = 409
        '
        'CheckedListBox151
        '
        Me.CheckedListBox151.FormattingEnabled = True
        Me.CheckedListBox151.Location = New System.Drawing.Point(125, 126)
        Me.CheckedListBox151.Name = "CheckedListBox151"
        Me.CheckedListBox151.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox151.TabIndex = 416
        '
        'CheckedListBox152
        '
        Me.CheckedListBox152.FormattingEnabled = True
        Me.CheckedListBox152.Location = New System.Drawing.Point(117, 118)
        Me.CheckedListBox152.Name = "CheckedListBox152"
        Me.CheckedListBox152.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox152.TabIndex = 415
        '
        'CheckedListBox153
        '
        Me.CheckedListBox153.FormattingEnabled = True
        Me.CheckedListBox153.Location = New System.Drawing.Point(127, 129)
        Me.CheckedListBox153.Name = "CheckedListBox153"
        Me.CheckedListBox153.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox153.TabIndex = 414
        '
        'CheckedListBox154
        '
        Me.CheckedListBox154.FormattingEnabled = True
        Me.CheckedListBox154.Location = New System.Drawing.Point(119, 121)
        Me.CheckedListBox154.Name = "CheckedListBox154"
        Me.CheckedListBox154.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox154.TabIndex = 413
        '
        'CheckedListBox155
        '
        Me.CheckedListBox155.FormattingEnabled = True
        Me.CheckedListBox155.Location = New System.Drawing.Point(133, 134)
        Me.CheckedListBox155.Name = "CheckedListBox155"
        Me.CheckedListBox155.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox155.TabIndex = 420
        '
        'CheckedListBox156
        '
        Me.CheckedListBox156.FormattingEnabled = True
        Me.CheckedListBox156.Location = New System.Drawing.Point(125, 126)
        Me.CheckedListBox156.Name = "CheckedListBox156"
        Me.CheckedListBox156.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox156.TabIndex = 419
        '
        'CheckedListBox157
        '
        Me.CheckedListBox157.FormattingEnabled = True
        Me.CheckedListBox157.Location = New System.Drawing.Point(135, 137)
        Me.CheckedListBox157.Name = "CheckedListBox157"
        Me.CheckedListBox157.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox157.TabIndex = 418
        '
        'CheckedListBox158
        '
        Me.CheckedListBox158.FormattingEnabled = True
        Me.CheckedListBox158.Location = New System.Drawing.Point(127, 129)
        Me.CheckedListBox158.Name = "CheckedListBox158"
        Me.CheckedListBox158.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox158.TabIndex = 417
        '
        'CheckedListBox159
        '
        Me.CheckedListBox159.FormattingEnabled = True
        Me.CheckedListBox159.Location = New System.Drawing.Point(141, 142)
        Me.CheckedListBox159.Name = "CheckedListBox159"
        Me.CheckedListBox159.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox159.TabIndex = 424
        '
        'CheckedListBox160
        '
        Me.CheckedListBox160.FormattingEnabled = True
        Me.CheckedListBox160.Location = New System.Drawing.Point(133, 134)
        Me.CheckedListBox160.Name = "CheckedListBox160"
        Me.CheckedListBox160.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox160.TabIndex = 423
        '
        'CheckedListBox161
        '
        Me.CheckedListBox161.FormattingEnabled = True
        Me.CheckedListBox161.Location = New System.Drawing.Point(143, 145)
        Me.CheckedListBox161.Name = "CheckedListBox161"
        Me.CheckedListBox161.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox161.TabIndex = 422
        '
        'CheckedListBox162
        '
        Me.CheckedListBox162.FormattingEnabled = True
        Me.CheckedListBox162.Location = New System.Drawing.Point(135, 137)
        Me.CheckedListBox162.Name = "CheckedListBox162"
        Me.CheckedListBox162.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox162.TabIndex = 421
        '
        'CheckedListBox163
        '
        Me.CheckedListBox163.FormattingEnabled = True
        Me.CheckedListBox163.Location = New System.Drawing.Point(149, 150)
        Me.CheckedListBox163.Name = "CheckedListBox163"
        Me.CheckedListBox163.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox163.TabIndex = 428
        '
        'CheckedListBox164
        '
        Me.CheckedListBox164.FormattingEnabled = True
        Me.CheckedListBox164.Location = New System.Drawing.Point(141, 142)
        Me.CheckedListBox164.Name = "CheckedListBox164"
        Me.CheckedListBox164.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox164.TabIndex = 427
        '
        'CheckedListBox165
        '
        Me.CheckedListBox165.FormattingEnabled = True
        Me.CheckedListBox165.Location = New System.Drawing.Point(151, 153)
        Me.CheckedListBox165.Name = "CheckedListBox165"
        Me.CheckedListBox165.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox165.TabIndex = 426
        '
        'CheckedListBox166
        '
        Me.CheckedListBox166.FormattingEnabled = True
        Me.CheckedListBox166.Location = New System.Drawing.Point(143, 145)
        Me.CheckedListBox166.Name = "CheckedListBox166"
        Me.CheckedListBox166.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox166.TabIndex = 425
        '
        'CheckedListBox167
        '
        Me.CheckedListBox167.FormattingEnabled = True
        Me.CheckedListBox167.Location = New System.Drawing.Point(157, 158)
        Me.CheckedListBox167.Name = "CheckedListBox167"
        Me.CheckedListBox167.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox167.TabIndex = 432
        '
        'CheckedListBox168
        '
        Me.CheckedListBox168.FormattingEnabled = True
        Me.CheckedListBox168.Location = New System.Drawing.Point(149, 150)
        Me.CheckedListBox168.Name = "CheckedListBox168"
        Me.CheckedListBox168.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox168.TabIndex = 431
        '
        'CheckedListBox169
        '
        Me.CheckedListBox169.FormattingEnabled = True
        Me.CheckedListBox169.Location = New System.Drawing.Point(159, 161)
        Me.CheckedListBox169.Name = "CheckedListBox169"
        Me.CheckedListBox169.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox169.TabIndex = 430
        '
        'CheckedListBox170
        '
        Me.CheckedListBox170.FormattingEnabled = True
        Me.CheckedListBox170.Location = New System.Drawing.Point(151, 153)
        Me.CheckedListBox170.Name = "CheckedListBox170"
        Me.CheckedListBox170.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox170.TabIndex = 429
        '
        'CheckedListBox171
        '
        Me.CheckedListBox171.FormattingEnabled = True
        Me.CheckedListBox171.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox171.Name = "CheckedListBox171"
        Me.CheckedListBox171.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox171.TabIndex = 436
        '
        'CheckedListBox172
        '
        Me.CheckedListBox172.FormattingEnabled = True
        Me.CheckedListBox172.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox172.Name = "CheckedListBox172"
        Me.CheckedListBox172.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox172.TabIndex = 435
        '
        'CheckedListBox173
        '
        Me.CheckedListBox173.FormattingEnabled = True
        Me.CheckedListBox173.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox173.Name = "CheckedListBox173"
        Me.CheckedListBox173.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox173.TabIndex = 434
        '
        'CheckedListBox174
        '
        Me.CheckedListBox174.FormattingEnabled = True
        Me.CheckedListBox174.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox174.Name = "CheckedListBox174"
        Me.CheckedListBox174.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox174.TabIndex = 433
        '
        'CheckedListBox175
        '
        Me.CheckedListBox175.FormattingEnabled = True
        Me.CheckedListBox175.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox175.Name = "CheckedListBox175"
        Me.CheckedListBox175.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox175.TabIndex = 440
        '
        'CheckedListBox176
        '
        Me.CheckedListBox176.FormattingEnabled = True
        Me.CheckedListBox176.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox176.Name = "CheckedListBox176"
        Me.CheckedListBox176.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox176.TabIndex = 439
        '
        'CheckedListBox177
        '
        Me.CheckedListBox177.FormattingEnabled = True
        Me.CheckedListBox177.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox177.Name = "CheckedListBox177"
        Me.CheckedListBox177.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox177.TabIndex = 438
        '
        'CheckedListBox178
        '
        Me.CheckedListBox178.FormattingEnabled = True
        Me.CheckedListBox178.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox178.Name = "CheckedListBox178"
        Me.CheckedListBox178.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox178.TabIndex = 437
        '
        'CheckedListBox179
        '
        Me.CheckedListBox179.FormattingEnabled = True
        Me.CheckedListBox179.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox179.Name = "CheckedListBox179"
        Me.CheckedListBox179.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox179.TabIndex = 444
        '
        'CheckedListBox180
        '
        Me.CheckedListBox180.FormattingEnabled = True
        Me.CheckedListBox180.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox180.Name = "CheckedListBox180"
        Me.CheckedListBox180.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox180.TabIndex = 443
        '
        'CheckedListBox181
        '
        Me.CheckedListBox181.FormattingEnabled = True
        Me.CheckedListBox181.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox181.Name = "CheckedListBox181"
        Me.CheckedListBox181.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox181.TabIndex = 442
        '
        'CheckedListBox182
        '
        Me.CheckedListBox182.FormattingEnabled = True
        Me.CheckedListBox182.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox182.Name = "CheckedListBox182"
        Me.CheckedListBox182.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox182.TabIndex = 441
        '
        'CheckedListBox183
        '
        Me.CheckedListBox183.FormattingEnabled = True
        Me.CheckedListBox183.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox183.Name = "CheckedListBox183"
        Me.CheckedListBox183.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox183.TabIndex = 448
        '
        'CheckedListBox184
        '
        Me.CheckedListBox184.FormattingEnabled = True
        Me.CheckedListBox184.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox184.Name = "CheckedListBox184"
        Me.CheckedListBox184.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox184.TabIndex = 447
        '
        'CheckedListBox185
        '
        Me.CheckedListBox185.FormattingEnabled = True
        Me.CheckedListBox185.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox185.Name = "CheckedListBox185"
        Me.CheckedListBox185.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox185.TabIndex = 446
        '
        'CheckedListBox186
        '
        Me.CheckedListBox186.FormattingEnabled = True
        Me.CheckedListBox186.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox186.Name = "CheckedListBox186"
        Me.CheckedListBox186.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox186.TabIndex = 445
        '
        'CheckedListBox187
        '
        Me.CheckedListBox187.FormattingEnabled = True
        Me.CheckedListBox187.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox187.Name = "CheckedListBox187"
        Me.CheckedListBox187.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox187.TabIndex = 452
        '
        'CheckedListBox188
        '
        Me.CheckedListBox188.FormattingEnabled = True
        Me.CheckedListBox188.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox188.Name = "CheckedListBox188"
        Me.CheckedListBox188.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox188.TabIndex = 451
        '
        'CheckedListBox189
        '
        Me.CheckedListBox189.FormattingEnabled = True
        Me.CheckedListBox189.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox189.Name = "CheckedListBox189"
        Me.CheckedListBox189.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox189.TabIndex = 450
        '
        'CheckedListBox190
        '
        Me.CheckedListBox190.FormattingEnabled = True
        Me.CheckedListBox190.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox190.Name = "CheckedListBox190"
        Me.CheckedListBox190.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox190.TabIndex = 449
        '
        'CheckedListBox191
        '
        Me.CheckedListBox191.FormattingEnabled = True
        Me.CheckedListBox191.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox191.Name = "CheckedListBox191"
        Me.CheckedListBox191.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox191.TabIndex = 456
        '
        'CheckedListBox192
        '
        Me.CheckedListBox192.FormattingEnabled = True
        Me.CheckedListBox192.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox192.Name = "CheckedListBox192"
        Me.CheckedListBox192.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox192.TabIndex = 455
        '
        'CheckedListBox193
        '
        Me.CheckedListBox193.FormattingEnabled = True
        Me.CheckedListBox193.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox193.Name = "CheckedListBox193"
        Me.CheckedListBox193.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox193.TabIndex = 454
        '
        'CheckedListBox194
        '
        Me.CheckedListBox194.FormattingEnabled = True
        Me.CheckedListBox194.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox194.Name = "CheckedListBox194"
        Me.CheckedListBox194.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox194.TabIndex = 453
        '
        'CheckedListBox195
        '
        Me.CheckedListBox195.FormattingEnabled = True
        Me.CheckedListBox195.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox195.Name = "CheckedListBox195"
        Me.CheckedListBox195.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox195.TabIndex = 460
        '
        'CheckedListBox196
        '
        Me.CheckedListBox196.FormattingEnabled = True
        Me.CheckedListBox196.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox196.Name = "CheckedListBox196"
        Me.CheckedListBox196.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox196.TabIndex = 459
        '
        'CheckedListBox197
        '
        Me.CheckedListBox197.FormattingEnabled = True
        Me.CheckedListBox197.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox197.Name = "CheckedListBox197"
        Me.CheckedListBox197.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox197.TabIndex = 458
        '
        'CheckedListBox198
        '
        Me.CheckedListBox198.FormattingEnabled = True
        Me.CheckedListBox198.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox198.Name = "CheckedListBox198"
        Me.CheckedListBox198.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox198.TabIndex = 457
        '
        'CheckedListBox199
        '
        Me.CheckedListBox199.FormattingEnabled = True
        Me.CheckedListBox199.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox199.Name = "CheckedListBox199"
        Me.CheckedListBox199.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox199.TabIndex = 464
        '
        'CheckedListBox200
        '
        Me.CheckedListBox200.FormattingEnabled = True
        Me.CheckedListBox200.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox200.Name = "CheckedListBox200"
        Me.CheckedListBox200.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox200.TabIndex = 463
        '
        'CheckedListBox201
        '
        Me.CheckedListBox201.FormattingEnabled = True
        Me.CheckedListBox201.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox201.Name = "CheckedListBox201"
        Me.CheckedListBox201.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox201.TabIndex = 462
        '
        'CheckedListBox202
        '
        Me.CheckedListBox202.FormattingEnabled = True
        Me.CheckedListBox202.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox202.Name = "CheckedListBox202"
        Me.CheckedListBox202.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox202.TabIndex = 461
        '
        'CheckedListBox203
        '
        Me.CheckedListBox203.FormattingEnabled = True
        Me.CheckedListBox203.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox203.Name = "CheckedListBox203"
        Me.CheckedListBox203.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox203.TabIndex = 468
        '
        'CheckedListBox204
        '
        Me.CheckedListBox204.FormattingEnabled = True
        Me.CheckedListBox204.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox204.Name = "CheckedListBox204"
        Me.CheckedListBox204.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox204.TabIndex = 467
        '
        'CheckedListBox205
        '
        Me.CheckedListBox205.FormattingEnabled = True
        Me.CheckedListBox205.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox205.Name = "CheckedListBox205"
        Me.CheckedListBox205.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox205.TabIndex = 466
        '
        'CheckedListBox206
        '
        Me.CheckedListBox206.FormattingEnabled = True
        Me.CheckedListBox206.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox206.Name = "CheckedListBox206"
        Me.CheckedListBox206.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox206.TabIndex = 465
        '
        'CheckedListBox207
        '
        Me.CheckedListBox207.FormattingEnabled = True
        Me.CheckedListBox207.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox207.Name = "CheckedListBox207"
        Me.CheckedListBox207.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox207.TabIndex = 472
        '
        'CheckedListBox208
        '
        Me.CheckedListBox208.FormattingEnabled = True
        Me.CheckedListBox208.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox208.Name = "CheckedListBox208"
        Me.CheckedListBox208.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox208.TabIndex = 471
        '
        'CheckedListBox209
        '
        Me.CheckedListBox209.FormattingEnabled = True
        Me.CheckedListBox209.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox209.Name = "CheckedListBox209"
        Me.CheckedListBox209.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox209.TabIndex = 470
        '
        'CheckedListBox210
        '
        Me.CheckedListBox210.FormattingEnabled = True
        Me.CheckedListBox210.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox210.Name = "CheckedListBox210"
        Me.CheckedListBox210.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox210.TabIndex = 469
        '
        'CheckedListBox211
        '
        Me.CheckedListBox211.FormattingEnabled = True
        Me.CheckedListBox211.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox211.Name = "CheckedListBox211"
        Me.CheckedListBox211.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox211.TabIndex = 476
        '
        'CheckedListBox212
        '
        Me.CheckedListBox212.FormattingEnabled = True
        Me.CheckedListBox212.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox212.Name = "CheckedListBox212"
        Me.CheckedListBox212.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox212.TabIndex = 475
        '
        'CheckedListBox213
        '
        Me.CheckedListBox213.FormattingEnabled = True
        Me.CheckedListBox213.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox213.Name = "CheckedListBox213"
        Me.CheckedListBox213.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox213.TabIndex = 474
        '
        'CheckedListBox214
        '
        Me.CheckedListBox214.FormattingEnabled = True
        Me.CheckedListBox214.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox214.Name = "CheckedListBox214"
        Me.CheckedListBox214.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox214.TabIndex = 473
        '
        'CheckedListBox215
        '
        Me.CheckedListBox215.FormattingEnabled = True
        Me.CheckedListBox215.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox215.Name = "CheckedListBox215"
        Me.CheckedListBox215.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox215.TabIndex = 480
        '
        'CheckedListBox216
        '
        Me.CheckedListBox216.FormattingEnabled = True
        Me.CheckedListBox216.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox216.Name = "CheckedListBox216"
        Me.CheckedListBox216.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox216.TabIndex = 479
        '
        'CheckedListBox217
        '
        Me.CheckedListBox217.FormattingEnabled = True
        Me.CheckedListBox217.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox217.Name = "CheckedListBox217"
        Me.CheckedListBox217.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox217.TabIndex = 478
        '
        'CheckedListBox218
        '
        Me.CheckedListBox218.FormattingEnabled = True
        Me.CheckedListBox218.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox218.Name = "CheckedListBox218"
        Me.CheckedListBox218.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox218.TabIndex = 477
        '
        'CheckedListBox219
        '
        Me.CheckedListBox219.FormattingEnabled = True
        Me.CheckedListBox219.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox219.Name = "CheckedListBox219"
        Me.CheckedListBox219.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox219.TabIndex = 484
        '
        'CheckedListBox220
        '
        Me.CheckedListBox220.FormattingEnabled = True
        Me.CheckedListBox220.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox220.Name = "CheckedListBox220"
        Me.CheckedListBox220.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox220.TabIndex = 483
        '
        'CheckedListBox221
        '
        Me.CheckedListBox221.FormattingEnabled = True
        Me.CheckedListBox221.Location = New System.Drawing.Point(10, 11)
        Me.CheckedListBox221.Name = "CheckedListBox221"
        Me.CheckedListBox221.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox221.TabIndex = 482
        '
        'CheckedListBox222
        '
        Me.CheckedListBox222.FormattingEnabled = True
        Me.CheckedListBox222.Location = New System.Drawing.Point(2, 3)
        Me.CheckedListBox222.Name = "CheckedListBox222"
        Me.CheckedListBox222.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox222.TabIndex = 481
        '
        'CheckedListBox223
        '
        Me.CheckedListBox223.FormattingEnabled = True
        Me.CheckedListBox223.Location = New System.Drawing.Point(8, 8)
        Me.CheckedListBox223.Name = "CheckedListBox223"
        Me.CheckedListBox223.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox223.TabIndex = 488
        '
        'CheckedListBox224
        '
        Me.CheckedListBox224.FormattingEnabled = True
        Me.CheckedListBox224.Location = New System.Drawing.Point(0, 0)
    End Sub
End Class
