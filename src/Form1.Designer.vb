Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox136.TabIndex = 208
        Me.CheckBox136.Text = "CheckBox136"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox137.TabIndex = 207
        Me.CheckBox137.Text = "CheckBox137"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckedListBox70
        '
        Me.CheckedListBox70.FormattingEnabled = True
        Me.CheckedListBox70.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox70.Name = "CheckedListBox70"
        Me.CheckedListBox70.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox70.TabIndex = 212
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox138.TabIndex = 211
        Me.CheckBox138.Text = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox139.TabIndex = 210
        Me.CheckBox139.Text = "CheckBox139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckedListBox71
        '
        Me.CheckedListBox71.FormattingEnabled = True
        Me.CheckedListBox71.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox71.Name = "CheckedListBox71"
        Me.CheckedListBox71.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox71.TabIndex = 215
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox140.TabIndex = 214
        Me.CheckBox140.Text = "CheckBox140"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox141.TabIndex = 213
        Me.CheckBox141.Text = "CheckBox141"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckedListBox72
        '
        Me.CheckedListBox72.FormattingEnabled = True
        Me.CheckedListBox72.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox72.Name = "CheckedListBox72"
        Me.CheckedListBox72.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox72.TabIndex = 218
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox142.TabIndex = 217
        Me.CheckBox142.Text = "CheckBox142"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox143.TabIndex = 216
        Me.CheckBox143.Text = "CheckBox143"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckedListBox73
        '
        Me.CheckedListBox73.FormattingEnabled = True
        Me.CheckedListBox73.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox73.Name = "CheckedListBox73"
        Me.CheckedListBox73.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox73.TabIndex = 221
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox144.TabIndex = 220
        Me.CheckBox144.Text = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox145.TabIndex = 219
        Me.CheckBox145.Text = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckedListBox74
        '
        Me.CheckedListBox74.FormattingEnabled = True
        Me.CheckedListBox74.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox74.Name = "CheckedListBox74"
        Me.CheckedListBox74.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox74.TabIndex = 224
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox146.TabIndex = 223
        Me.CheckBox146.Text = "CheckBox146"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox147.TabIndex = 222
        Me.CheckBox147.Text = "CheckBox147"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckedListBox75
        '
        Me.CheckedListBox75.FormattingEnabled = True
        Me.CheckedListBox75.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox75.Name = "CheckedListBox75"
        Me.CheckedListBox75.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox75.TabIndex = 227
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox148.TabIndex = 226
        Me.CheckBox148.Text = "CheckBox148"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox149.TabIndex = 225
        Me.CheckBox149.Text = "CheckBox149"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckedListBox76
        '
        Me.CheckedListBox76.FormattingEnabled = True
        Me.CheckedListBox76.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox76.Name = "CheckedListBox76"
        Me.CheckedListBox76.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox76.TabIndex = 230
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox150.TabIndex = 229
        Me.CheckBox150.Text = "CheckBox150"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox151.TabIndex = 228
        Me.CheckBox151.Text = "CheckBox151"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckedListBox77
        '
        Me.CheckedListBox77.FormattingEnabled = True
        Me.CheckedListBox77.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox77.Name = "CheckedListBox77"
        Me.CheckedListBox77.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox77.TabIndex = 233
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox152.TabIndex = 232
        Me.CheckBox152.Text = "CheckBox152"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox153.TabIndex = 231
        Me.CheckBox153.Text = "CheckBox153"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckedListBox78
        '
        Me.CheckedListBox78.FormattingEnabled = True
        Me.CheckedListBox78.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox78.Name = "CheckedListBox78"
        Me.CheckedListBox78.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox78.TabIndex = 236
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox154.TabIndex = 235
        Me.CheckBox154.Text = "CheckBox154"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox155.TabIndex = 234
        Me.CheckBox155.Text = "CheckBox155"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckedListBox79
        '
        Me.CheckedListBox79.FormattingEnabled = True
        Me.CheckedListBox79.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox79.Name = "CheckedListBox79"
        Me.CheckedListBox79.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox79.TabIndex = 239
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox156.TabIndex = 238
        Me.CheckBox156.Text = "CheckBox156"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox157.TabIndex = 237
        Me.CheckBox157.Text = "CheckBox157"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckedListBox80
        '
        Me.CheckedListBox80.FormattingEnabled = True
        Me.CheckedListBox80.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox80.Name = "CheckedListBox80"
        Me.CheckedListBox80.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox80.TabIndex = 242
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox158.TabIndex = 241
        Me.CheckBox158.Text = "CheckBox158"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox159.TabIndex = 240
        Me.CheckBox159.Text = "CheckBox159"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckedListBox81
        '
        Me.CheckedListBox81.FormattingEnabled = True
        Me.CheckedListBox81.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox81.Name = "CheckedListBox81"
        Me.CheckedListBox81.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox81.TabIndex = 245
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox160.TabIndex = 244
        Me.CheckBox160.Text = "CheckBox160"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox161.TabIndex = 243
        Me.CheckBox161.Text = "CheckBox161"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckedListBox82
        '
        Me.CheckedListBox82.FormattingEnabled = True
        Me.CheckedListBox82.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox82.Name = "CheckedListBox82"
        Me.CheckedListBox82.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox82.TabIndex = 248
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox162.TabIndex = 247
        Me.CheckBox162.Text = "CheckBox162"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox163.TabIndex = 246
        Me.CheckBox163.Text = "CheckBox163"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckedListBox83
        '
        Me.CheckedListBox83.FormattingEnabled = True
        Me.CheckedListBox83.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox83.Name = "CheckedListBox83"
        Me.CheckedListBox83.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox83.TabIndex = 251
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox164.TabIndex = 250
        Me.CheckBox164.Text = "CheckBox164"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox165.TabIndex = 249
        Me.CheckBox165.Text = "CheckBox165"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckedListBox84
        '
        Me.CheckedListBox84.FormattingEnabled = True
        Me.CheckedListBox84.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox84.Name = "CheckedListBox84"
        Me.CheckedListBox84.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox84.TabIndex = 254
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox166.TabIndex = 253
        Me.CheckBox166.Text = "CheckBox166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox167.TabIndex = 252
        Me.CheckBox167.Text = "CheckBox167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckedListBox85
        '
        Me.CheckedListBox85.FormattingEnabled = True
        Me.CheckedListBox85.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox85.Name = "CheckedListBox85"
        Me.CheckedListBox85.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox85.TabIndex = 257
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox168.TabIndex = 256
        Me.CheckBox168.Text = "CheckBox168"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox169.TabIndex = 255
        Me.CheckBox169.Text = "CheckBox169"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckedListBox86
        '
        Me.CheckedListBox86.FormattingEnabled = True
        Me.CheckedListBox86.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox86.Name = "CheckedListBox86"
        Me.CheckedListBox86.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox86.TabIndex = 260
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox170.TabIndex = 259
        Me.CheckBox170.Text = "CheckBox170"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox171.TabIndex = 258
        Me.CheckBox171.Text = "CheckBox171"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckedListBox87
        '
        Me.CheckedListBox87.FormattingEnabled = True
        Me.CheckedListBox87.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox87.Name = "CheckedListBox87"
        Me.CheckedListBox87.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox87.TabIndex = 263
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox172.TabIndex = 262
        Me.CheckBox172.Text = "CheckBox172"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox173.TabIndex = 261
        Me.CheckBox173.Text = "CheckBox173"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckedListBox88
        '
        Me.CheckedListBox88.FormattingEnabled = True
        Me.CheckedListBox88.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox88.Name = "CheckedListBox88"
        Me.CheckedListBox88.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox88.TabIndex = 266
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox174.TabIndex = 265
        Me.CheckBox174.Text = "CheckBox174"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox175.TabIndex = 264
        Me.CheckBox175.Text = "CheckBox175"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckedListBox89
        '
        Me.CheckedListBox89.FormattingEnabled = True
        Me.CheckedListBox89.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox89.Name = "CheckedListBox89"
        Me.CheckedListBox89.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox89.TabIndex = 269
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox176.TabIndex = 268
        Me.CheckBox176.Text = "CheckBox176"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox177.TabIndex = 267
        Me.CheckBox177.Text = "CheckBox177"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckedListBox90
        '
        Me.CheckedListBox90.FormattingEnabled = True
        Me.CheckedListBox90.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox90.Name = "CheckedListBox90"
        Me.CheckedListBox90.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox90.TabIndex = 272
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox178.TabIndex = 271
        Me.CheckBox178.Text = "CheckBox178"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox179.TabIndex = 270
        Me.CheckBox179.Text = "CheckBox179"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckedListBox91
        '
        Me.CheckedListBox91.FormattingEnabled = True
        Me.CheckedListBox91.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox91.Name = "CheckedListBox91"
        Me.CheckedListBox91.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox91.TabIndex = 275
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox180.TabIndex = 274
        Me.CheckBox180.Text = "CheckBox180"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox181.TabIndex = 273
        Me.CheckBox181.Text = "CheckBox181"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckedListBox92
        '
        Me.CheckedListBox92.FormattingEnabled = True
        Me.CheckedListBox92.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox92.Name = "CheckedListBox92"
        Me.CheckedListBox92.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox92.TabIndex = 278
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox182.TabIndex = 277
        Me.CheckBox182.Text = "CheckBox182"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox183.TabIndex = 276
        Me.CheckBox183.Text = "CheckBox183"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckedListBox93
        '
        Me.CheckedListBox93.FormattingEnabled = True
        Me.CheckedListBox93.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox93.Name = "CheckedListBox93"
        Me.CheckedListBox93.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox93.TabIndex = 281
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox184.TabIndex = 280
        Me.CheckBox184.Text = "CheckBox184"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox185.TabIndex = 279
        Me.CheckBox185.Text = "CheckBox185"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckedListBox94
        '
        Me.CheckedListBox94.FormattingEnabled = True
        Me.CheckedListBox94.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox94.Name = "CheckedListBox94"
        Me.CheckedListBox94.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox94.TabIndex = 284
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox186.TabIndex = 283
        Me.CheckBox186.Text = "CheckBox186"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox187.TabIndex = 282
        Me.CheckBox187.Text = "CheckBox187"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckedListBox95
        '
        Me.CheckedListBox95.FormattingEnabled = True
        Me.CheckedListBox95.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox95.Name = "CheckedListBox95"
        Me.CheckedListBox95.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox95.TabIndex = 287
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox188.TabIndex = 286
        Me.CheckBox188.Text = "CheckBox188"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox189.TabIndex = 285
        Me.CheckBox189.Text = "CheckBox189"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckedListBox96
        '
        Me.CheckedListBox96.FormattingEnabled = True
        Me.CheckedListBox96.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox96.Name = "CheckedListBox96"
        Me.CheckedListBox96.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox96.TabIndex = 290
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox190.TabIndex = 289
        Me.CheckBox190.Text = "CheckBox190"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox191.TabIndex = 288
        Me.CheckBox191.Text = "CheckBox191"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckedListBox97
        '
        Me.CheckedListBox97.FormattingEnabled = True
        Me.CheckedListBox97.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox97.Name = "CheckedListBox97"
        Me.CheckedListBox97.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox97.TabIndex = 293
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox192.TabIndex = 292
        Me.CheckBox192.Text = "CheckBox192"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox193.TabIndex = 291
        Me.CheckBox193.Text = "CheckBox193"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckedListBox98
        '
        Me.CheckedListBox98.FormattingEnabled = True
        Me.CheckedListBox98.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox98.Name = "CheckedListBox98"
        Me.CheckedListBox98.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox98.TabIndex = 296
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox194.TabIndex = 295
        Me.CheckBox194.Text = "CheckBox194"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox195.TabIndex = 294
        Me.CheckBox195.Text = "CheckBox195"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckedListBox99
        '
        Me.CheckedListBox99.FormattingEnabled = True
        Me.CheckedListBox99.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox99.Name = "CheckedListBox99"
        Me.CheckedListBox99.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox99.TabIndex = 299
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox196.TabIndex = 298
        Me.CheckBox196.Text = "CheckBox196"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox197.TabIndex = 297
        Me.CheckBox197.Text = "CheckBox197"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckedListBox100
        '
        Me.CheckedListBox100.FormattingEnabled = True
        Me.CheckedListBox100.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox100.Name = "CheckedListBox100"
        Me.CheckedListBox100.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox100.TabIndex = 302
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox198.TabIndex = 301
        Me.CheckBox198.Text = "CheckBox198"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox199.TabIndex = 300
        Me.CheckBox199.Text = "CheckBox199"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckedListBox101
        '
        Me.CheckedListBox101.FormattingEnabled = True
        Me.CheckedListBox101.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox101.Name = "CheckedListBox101"
        Me.CheckedListBox101.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox101.TabIndex = 305
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox200.TabIndex = 304
        Me.CheckBox200.Text = "CheckBox200"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox201.TabIndex = 303
        Me.CheckBox201.Text = "CheckBox201"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckedListBox102
        '
        Me.CheckedListBox102.FormattingEnabled = True
        Me.CheckedListBox102.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox102.Name = "CheckedListBox102"
        Me.CheckedListBox102.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox102.TabIndex = 308
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox202.TabIndex = 307
        Me.CheckBox202.Text = "CheckBox202"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox203.TabIndex = 306
        Me.CheckBox203.Text = "CheckBox203"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckedListBox103
        '
        Me.CheckedListBox103.FormattingEnabled = True
        Me.CheckedListBox103.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox103.Name = "CheckedListBox103"
        Me.CheckedListBox103.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox103.TabIndex = 311
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox204.TabIndex = 310
        Me.CheckBox204.Text = "CheckBox204"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox205.TabIndex = 309
        Me.CheckBox205.Text = "CheckBox205"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckedListBox104
        '
        Me.CheckedListBox104.FormattingEnabled = True
        Me.CheckedListBox104.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox104.Name = "CheckedListBox104"
        Me.CheckedListBox104.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox104.TabIndex = 314
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox206.TabIndex = 313
        Me.CheckBox206.Text = "CheckBox206"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox207.TabIndex = 312
        Me.CheckBox207.Text = "CheckBox207"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckedListBox105
        '
        Me.CheckedListBox105.FormattingEnabled = True
        Me.CheckedListBox105.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox105.Name = "CheckedListBox105"
        Me.CheckedListBox105.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox105.TabIndex = 317
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox208.TabIndex = 316
        Me.CheckBox208.Text = "CheckBox208"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox209.TabIndex = 315
        Me.CheckBox209.Text = "CheckBox209"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckedListBox106
        '
        Me.CheckedListBox106.FormattingEnabled = True
        Me.CheckedListBox106.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox106.Name = "CheckedListBox106"
        Me.CheckedListBox106.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox106.TabIndex = 320
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox210.TabIndex = 319
        Me.CheckBox210.Text = "CheckBox210"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox211.TabIndex = 318
        Me.CheckBox211.Text = "CheckBox211"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckedListBox107
        '
        Me.CheckedListBox107.FormattingEnabled = True
        Me.CheckedListBox107.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox107.Name = "CheckedListBox107"
        Me.CheckedListBox107.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox107.TabIndex = 323
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox212.TabIndex = 322
        Me.CheckBox212.Text = "CheckBox212"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox213.TabIndex = 321
        Me.CheckBox213.Text = "CheckBox213"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckedListBox108
        '
        Me.CheckedListBox108.FormattingEnabled = True
        Me.CheckedListBox108.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox108.Name = "CheckedListBox108"
        Me.CheckedListBox108.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox108.TabIndex = 326
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox214.TabIndex = 325
        Me.CheckBox214.Text = "CheckBox214"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox215.TabIndex = 324
        Me.CheckBox215.Text = "CheckBox215"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckedListBox109
        '
        Me.CheckedListBox109.FormattingEnabled = True
        Me.CheckedListBox109.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox109.Name = "CheckedListBox109"
        Me.CheckedListBox109.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox109.TabIndex = 329
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox216.TabIndex = 328
        Me.CheckBox216.Text = "CheckBox216"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox217.TabIndex = 327
        Me.CheckBox217.Text = "CheckBox217"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckedListBox110
        '
        Me.CheckedListBox110.FormattingEnabled = True
        Me.CheckedListBox110.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox110.Name = "CheckedListBox110"
        Me.CheckedListBox110.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox110.TabIndex = 332
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox218.TabIndex = 331
        Me.CheckBox218.Text = "CheckBox218"
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox219.TabIndex = 330
        Me.CheckBox219.Text = "CheckBox219"
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckedListBox111
        '
        Me.CheckedListBox111.FormattingEnabled = True
        Me.CheckedListBox111.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox111.Name = "CheckedListBox111"
        Me.CheckedListBox111.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox111.TabIndex = 335
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox220.TabIndex = 334
        Me.CheckBox220.Text = "CheckBox220"
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox221.TabIndex = 333
        Me.CheckBox221.Text = "CheckBox221"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckedListBox112
        '
        Me.CheckedListBox112.FormattingEnabled = True
        Me.CheckedListBox112.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox112.Name = "CheckedListBox112"
        Me.CheckedListBox112.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox112.TabIndex = 338
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox222.TabIndex = 337
        Me.CheckBox222.Text = "CheckBox222"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox223.TabIndex = 336
        Me.CheckBox223.Text = "CheckBox223"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckedListBox113
        '
        Me.CheckedListBox113.FormattingEnabled = True
        Me.CheckedListBox113.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox113.Name = "CheckedListBox113"
        Me.CheckedListBox113.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox113.TabIndex = 341
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox224.TabIndex = 340
        Me.CheckBox224.Text = "CheckBox224"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox225.TabIndex = 339
        Me.CheckBox225.Text = "CheckBox225"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckedListBox114
        '
        Me.CheckedListBox114.FormattingEnabled = True
        Me.CheckedListBox114.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox114.Name = "CheckedListBox114"
        Me.CheckedListBox114.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox114.TabIndex = 344
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox226.TabIndex = 343
        Me.CheckBox226.Text = "CheckBox226"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox227.TabIndex = 342
        Me.CheckBox227.Text = "CheckBox227"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckedListBox115
        '
        Me.CheckedListBox115.FormattingEnabled = True
    End Sub
End Class
