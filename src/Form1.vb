Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'CheckedListBox23
        '
        Me.CheckedListBox23.Name = "CheckedListBox23"
        Me.CheckedListBox23.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox23.TabIndex = 71
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(96, 96)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox44.TabIndex = 70
        Me.CheckBox44.Text = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(88, 88)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox45.TabIndex = 69
        Me.CheckBox45.Text = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckedListBox24
        '
        Me.CheckedListBox24.FormattingEnabled = True
        Me.CheckedListBox24.Location = New System.Drawing.Point(112, 112)
        Me.CheckedListBox24.Name = "CheckedListBox24"
        Me.CheckedListBox24.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox24.TabIndex = 74
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(104, 104)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox46.TabIndex = 73
        Me.CheckBox46.Text = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(96, 96)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox47.TabIndex = 72
        Me.CheckBox47.Text = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckedListBox25
        '
        Me.CheckedListBox25.FormattingEnabled = True
        Me.CheckedListBox25.Location = New System.Drawing.Point(120, 120)
        Me.CheckedListBox25.Name = "CheckedListBox25"
        Me.CheckedListBox25.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox25.TabIndex = 77
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(112, 112)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox48.TabIndex = 76
        Me.CheckBox48.Text = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(104, 104)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox49.TabIndex = 75
        Me.CheckBox49.Text = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckedListBox26
        '
        Me.CheckedListBox26.FormattingEnabled = True
        Me.CheckedListBox26.Location = New System.Drawing.Point(128, 128)
        Me.CheckedListBox26.Name = "CheckedListBox26"
        Me.CheckedListBox26.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox26.TabIndex = 80
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(120, 120)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox50.TabIndex = 79
        Me.CheckBox50.Text = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(112, 112)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox51.TabIndex = 78
        Me.CheckBox51.Text = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckedListBox27
        '
        Me.CheckedListBox27.FormattingEnabled = True
        Me.CheckedListBox27.Location = New System.Drawing.Point(136, 136)
        Me.CheckedListBox27.Name = "CheckedListBox27"
        Me.CheckedListBox27.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox27.TabIndex = 83
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(128, 128)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox52.TabIndex = 82
        Me.CheckBox52.Text = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(120, 120)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox53.TabIndex = 81
        Me.CheckBox53.Text = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckedListBox28
        '
        Me.CheckedListBox28.FormattingEnabled = True
        Me.CheckedListBox28.Location = New System.Drawing.Point(144, 144)
        Me.CheckedListBox28.Name = "CheckedListBox28"
        Me.CheckedListBox28.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox28.TabIndex = 86
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(136, 136)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox54.TabIndex = 85
        Me.CheckBox54.Text = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(128, 128)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox55.TabIndex = 84
        Me.CheckBox55.Text = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckedListBox29
        '
        Me.CheckedListBox29.FormattingEnabled = True
        Me.CheckedListBox29.Location = New System.Drawing.Point(152, 152)
        Me.CheckedListBox29.Name = "CheckedListBox29"
        Me.CheckedListBox29.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox29.TabIndex = 89
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(144, 144)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox56.TabIndex = 88
        Me.CheckBox56.Text = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(136, 136)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox57.TabIndex = 87
        Me.CheckBox57.Text = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckedListBox30
        '
        Me.CheckedListBox30.FormattingEnabled = True
        Me.CheckedListBox30.Location = New System.Drawing.Point(160, 160)
        Me.CheckedListBox30.Name = "CheckedListBox30"
        Me.CheckedListBox30.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox30.TabIndex = 92
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(152, 152)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox58.TabIndex = 91
        Me.CheckBox58.Text = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(144, 144)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox59.TabIndex = 90
        Me.CheckBox59.Text = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckedListBox31
        '
        Me.CheckedListBox31.FormattingEnabled = True
        Me.CheckedListBox31.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox31.Name = "CheckedListBox31"
        Me.CheckedListBox31.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox31.TabIndex = 95
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox60.TabIndex = 94
        Me.CheckBox60.Text = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox61.TabIndex = 93
        Me.CheckBox61.Text = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckedListBox32
        '
        Me.CheckedListBox32.FormattingEnabled = True
        Me.CheckedListBox32.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox32.Name = "CheckedListBox32"
        Me.CheckedListBox32.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox32.TabIndex = 98
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox62.TabIndex = 97
        Me.CheckBox62.Text = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox63.TabIndex = 96
        Me.CheckBox63.Text = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckedListBox33
        '
        Me.CheckedListBox33.FormattingEnabled = True
        Me.CheckedListBox33.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox33.Name = "CheckedListBox33"
        Me.CheckedListBox33.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox33.TabIndex = 101
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox64.TabIndex = 100
        Me.CheckBox64.Text = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox65.TabIndex = 99
        Me.CheckBox65.Text = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckedListBox34
        '
        Me.CheckedListBox34.FormattingEnabled = True
        Me.CheckedListBox34.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox34.Name = "CheckedListBox34"
        Me.CheckedListBox34.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox34.TabIndex = 104
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox66.TabIndex = 103
        Me.CheckBox66.Text = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox67.TabIndex = 102
        Me.CheckBox67.Text = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckedListBox35
        '
        Me.CheckedListBox35.FormattingEnabled = True
        Me.CheckedListBox35.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox35.Name = "CheckedListBox35"
        Me.CheckedListBox35.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox35.TabIndex = 107
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox68.TabIndex = 106
        Me.CheckBox68.Text = "CheckBox68"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox69.TabIndex = 105
        Me.CheckBox69.Text = "CheckBox69"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckedListBox36
        '
        Me.CheckedListBox36.FormattingEnabled = True
        Me.CheckedListBox36.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox36.Name = "CheckedListBox36"
        Me.CheckedListBox36.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox36.TabIndex = 110
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox70.TabIndex = 109
        Me.CheckBox70.Text = "CheckBox70"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox71.TabIndex = 108
        Me.CheckBox71.Text = "CheckBox71"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckedListBox37
        '
        Me.CheckedListBox37.FormattingEnabled = True
        Me.CheckedListBox37.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox37.Name = "CheckedListBox37"
        Me.CheckedListBox37.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox37.TabIndex = 113
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox72.TabIndex = 112
        Me.CheckBox72.Text = "CheckBox72"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox73.TabIndex = 111
        Me.CheckBox73.Text = "CheckBox73"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckedListBox38
        '
        Me.CheckedListBox38.FormattingEnabled = True
        Me.CheckedListBox38.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox38.Name = "CheckedListBox38"
        Me.CheckedListBox38.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox38.TabIndex = 116
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox74.TabIndex = 115
        Me.CheckBox74.Text = "CheckBox74"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox75.TabIndex = 114
        Me.CheckBox75.Text = "CheckBox75"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckedListBox39
        '
        Me.CheckedListBox39.FormattingEnabled = True
        Me.CheckedListBox39.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox39.Name = "CheckedListBox39"
        Me.CheckedListBox39.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox39.TabIndex = 119
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox76.TabIndex = 118
        Me.CheckBox76.Text = "CheckBox76"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox77.TabIndex = 117
        Me.CheckBox77.Text = "CheckBox77"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckedListBox40
        '
        Me.CheckedListBox40.FormattingEnabled = True
        Me.CheckedListBox40.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox40.Name = "CheckedListBox40"
        Me.CheckedListBox40.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox40.TabIndex = 122
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox78.TabIndex = 121
        Me.CheckBox78.Text = "CheckBox78"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox79.TabIndex = 120
        Me.CheckBox79.Text = "CheckBox79"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckedListBox41
        '
        Me.CheckedListBox41.FormattingEnabled = True
        Me.CheckedListBox41.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox41.Name = "CheckedListBox41"
        Me.CheckedListBox41.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox41.TabIndex = 125
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox80.TabIndex = 124
        Me.CheckBox80.Text = "CheckBox80"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox81.TabIndex = 123
        Me.CheckBox81.Text = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckedListBox42
        '
        Me.CheckedListBox42.FormattingEnabled = True
        Me.CheckedListBox42.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox42.Name = "CheckedListBox42"
        Me.CheckedListBox42.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox42.TabIndex = 128
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox82.TabIndex = 127
        Me.CheckBox82.Text = "CheckBox82"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox83.TabIndex = 126
        Me.CheckBox83.Text = "CheckBox83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckedListBox43
        '
        Me.CheckedListBox43.FormattingEnabled = True
        Me.CheckedListBox43.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox43.Name = "CheckedListBox43"
        Me.CheckedListBox43.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox43.TabIndex = 131
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox84.TabIndex = 130
        Me.CheckBox84.Text = "CheckBox84"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox85.TabIndex = 129
        Me.CheckBox85.Text = "CheckBox85"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckedListBox44
        '
        Me.CheckedListBox44.FormattingEnabled = True
        Me.CheckedListBox44.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox44.Name = "CheckedListBox44"
        Me.CheckedListBox44.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox44.TabIndex = 134
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox86.TabIndex = 133
        Me.CheckBox86.Text = "CheckBox86"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox87.TabIndex = 132
        Me.CheckBox87.Text = "CheckBox87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckedListBox45
        '
        Me.CheckedListBox45.FormattingEnabled = True
        Me.CheckedListBox45.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox45.Name = "CheckedListBox45"
        Me.CheckedListBox45.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox45.TabIndex = 137
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox88.TabIndex = 136
        Me.CheckBox88.Text = "CheckBox88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox89.TabIndex = 135
        Me.CheckBox89.Text = "CheckBox89"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckedListBox46
        '
        Me.CheckedListBox46.FormattingEnabled = True
        Me.CheckedListBox46.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox46.Name = "CheckedListBox46"
        Me.CheckedListBox46.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox46.TabIndex = 140
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox90.TabIndex = 139
        Me.CheckBox90.Text = "CheckBox90"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox91.TabIndex = 138
        Me.CheckBox91.Text = "CheckBox91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckedListBox47
        '
        Me.CheckedListBox47.FormattingEnabled = True
        Me.CheckedListBox47.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox47.Name = "CheckedListBox47"
        Me.CheckedListBox47.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox47.TabIndex = 143
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox92.TabIndex = 142
        Me.CheckBox92.Text = "CheckBox92"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox93.TabIndex = 141
        Me.CheckBox93.Text = "CheckBox93"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckedListBox48
        '
        Me.CheckedListBox48.FormattingEnabled = True
        Me.CheckedListBox48.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox48.Name = "CheckedListBox48"
        Me.CheckedListBox48.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox48.TabIndex = 146
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox94.TabIndex = 145
        Me.CheckBox94.Text = "CheckBox94"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox95.TabIndex = 144
        Me.CheckBox95.Text = "CheckBox95"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckedListBox49
        '
        Me.CheckedListBox49.FormattingEnabled = True
        Me.CheckedListBox49.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox49.Name = "CheckedListBox49"
        Me.CheckedListBox49.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox49.TabIndex = 149
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox96.TabIndex = 148
        Me.CheckBox96.Text = "CheckBox96"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox97.TabIndex = 147
        Me.CheckBox97.Text = "CheckBox97"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckedListBox50
        '
        Me.CheckedListBox50.FormattingEnabled = True
        Me.CheckedListBox50.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox50.Name = "CheckedListBox50"
        Me.CheckedListBox50.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox50.TabIndex = 152
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox98.TabIndex = 151
        Me.CheckBox98.Text = "CheckBox98"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox99.TabIndex = 150
        Me.CheckBox99.Text = "CheckBox99"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckedListBox51
        '
        Me.CheckedListBox51.FormattingEnabled = True
        Me.CheckedListBox51.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox51.Name = "CheckedListBox51"
        Me.CheckedListBox51.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox51.TabIndex = 155
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox100.TabIndex = 154
        Me.CheckBox100.Text = "CheckBox100"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox101.TabIndex = 153
        Me.CheckBox101.Text = "CheckBox101"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckedListBox52
        '
        Me.CheckedListBox52.FormattingEnabled = True
        Me.CheckedListBox52.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox52.Name = "CheckedListBox52"
        Me.CheckedListBox52.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox52.TabIndex = 158
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox102.TabIndex = 157
        Me.CheckBox102.Text = "CheckBox102"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox103.TabIndex = 156
        Me.CheckBox103.Text = "CheckBox103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckedListBox53
        '
        Me.CheckedListBox53.FormattingEnabled = True
        Me.CheckedListBox53.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox53.Name = "CheckedListBox53"
        Me.CheckedListBox53.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox53.TabIndex = 161
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox104.TabIndex = 160
        Me.CheckBox104.Text = "CheckBox104"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox105.TabIndex = 159
        Me.CheckBox105.Text = "CheckBox105"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckedListBox54
        '
        Me.CheckedListBox54.FormattingEnabled = True
        Me.CheckedListBox54.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox54.Name = "CheckedListBox54"
        Me.CheckedListBox54.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox54.TabIndex = 164
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox106.TabIndex = 163
        Me.CheckBox106.Text = "CheckBox106"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox107.TabIndex = 162
        Me.CheckBox107.Text = "CheckBox107"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckedListBox55
        '
        Me.CheckedListBox55.FormattingEnabled = True
        Me.CheckedListBox55.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox55.Name = "CheckedListBox55"
        Me.CheckedListBox55.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox55.TabIndex = 167
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox108.TabIndex = 166
        Me.CheckBox108.Text = "CheckBox108"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox109.TabIndex = 165
        Me.CheckBox109.Text = "CheckBox109"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckedListBox56
        '
        Me.CheckedListBox56.FormattingEnabled = True
        Me.CheckedListBox56.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox56.Name = "CheckedListBox56"
        Me.CheckedListBox56.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox56.TabIndex = 170
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox110.TabIndex = 169
        Me.CheckBox110.Text = "CheckBox110"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox111.TabIndex = 168
        Me.CheckBox111.Text = "CheckBox111"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckedListBox57
        '
        Me.CheckedListBox57.FormattingEnabled = True
        Me.CheckedListBox57.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox57.Name = "CheckedListBox57"
        Me.CheckedListBox57.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox57.TabIndex = 173
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox112.TabIndex = 172
        Me.CheckBox112.Text = "CheckBox112"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox113.TabIndex = 171
        Me.CheckBox113.Text = "CheckBox113"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckedListBox58
        '
        Me.CheckedListBox58.FormattingEnabled = True
        Me.CheckedListBox58.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox58.Name = "CheckedListBox58"
        Me.CheckedListBox58.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox58.TabIndex = 176
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox114.TabIndex = 175
        Me.CheckBox114.Text = "CheckBox114"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox115.TabIndex = 174
        Me.CheckBox115.Text = "CheckBox115"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckedListBox59
        '
        Me.CheckedListBox59.FormattingEnabled = True
        Me.CheckedListBox59.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox59.Name = "CheckedListBox59"
        Me.CheckedListBox59.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox59.TabIndex = 179
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox116.TabIndex = 178
        Me.CheckBox116.Text = "CheckBox116"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox117.TabIndex = 177
        Me.CheckBox117.Text = "CheckBox117"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckedListBox60
        '
        Me.CheckedListBox60.FormattingEnabled = True
        Me.CheckedListBox60.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox60.Name = "CheckedListBox60"
        Me.CheckedListBox60.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox60.TabIndex = 182
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox118.TabIndex = 181
        Me.CheckBox118.Text = "CheckBox118"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox119.TabIndex = 180
        Me.CheckBox119.Text = "CheckBox119"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckedListBox61
        '
        Me.CheckedListBox61.FormattingEnabled = True
        Me.CheckedListBox61.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox61.Name = "CheckedListBox61"
        Me.CheckedListBox61.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox61.TabIndex = 185
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox120.TabIndex = 184
        Me.CheckBox120.Text = "CheckBox120"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox121.TabIndex = 183
        Me.CheckBox121.Text = "CheckBox121"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckedListBox62
        '
        Me.CheckedListBox62.FormattingEnabled = True
        Me.CheckedListBox62.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox62.Name = "CheckedListBox62"
        Me.CheckedListBox62.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox62.TabIndex = 188
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox122.TabIndex = 187
        Me.CheckBox122.Text = "CheckBox122"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox123.TabIndex = 186
        Me.CheckBox123.Text = "CheckBox123"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckedListBox63
        '
        Me.CheckedListBox63.FormattingEnabled = True
        Me.CheckedListBox63.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox63.Name = "CheckedListBox63"
        Me.CheckedListBox63.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox63.TabIndex = 191
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox124.TabIndex = 190
        Me.CheckBox124.Text = "CheckBox124"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox125.TabIndex = 189
        Me.CheckBox125.Text = "CheckBox125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckedListBox64
        '
        Me.CheckedListBox64.FormattingEnabled = True
        Me.CheckedListBox64.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox64.Name = "CheckedListBox64"
        Me.CheckedListBox64.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox64.TabIndex = 194
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox126.TabIndex = 193
        Me.CheckBox126.Text = "CheckBox126"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox127.TabIndex = 192
        Me.CheckBox127.Text = "CheckBox127"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckedListBox65
        '
        Me.CheckedListBox65.FormattingEnabled = True
        Me.CheckedListBox65.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox65.Name = "CheckedListBox65"
        Me.CheckedListBox65.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox65.TabIndex = 197
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox128.TabIndex = 196
        Me.CheckBox128.Text = "CheckBox128"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox129.TabIndex = 195
        Me.CheckBox129.Text = "CheckBox129"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckedListBox66
        '
        Me.CheckedListBox66.FormattingEnabled = True
        Me.CheckedListBox66.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox66.Name = "CheckedListBox66"
        Me.CheckedListBox66.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox66.TabIndex = 200
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox130.TabIndex = 199
        Me.CheckBox130.Text = "CheckBox130"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox131.TabIndex = 198
        Me.CheckBox131.Text = "CheckBox131"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckedListBox67
        '
        Me.CheckedListBox67.FormattingEnabled = True
        Me.CheckedListBox67.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox67.Name = "CheckedListBox67"
        Me.CheckedListBox67.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox67.TabIndex = 203
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox132.TabIndex = 202
        Me.CheckBox132.Text = "CheckBox132"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox133.TabIndex = 201
        Me.CheckBox133.Text = "CheckBox133"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckedListBox68
        '
        Me.CheckedListBox68.FormattingEnabled = True
        Me.CheckedListBox68.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox68.Name = "CheckedListBox68"
        Me.CheckedListBox68.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox68.TabIndex = 206
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox134.TabIndex = 205
        Me.CheckBox134.Text = "CheckBox134"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox135.TabIndex = 204
        Me.CheckBox135.Text = "CheckBox135"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckedListBox69
        '
        Me.CheckedListBox69.FormattingEnabled = True
        Me.CheckedListBox69.Location = New System.Drawing.Point(16, 16)
        Me.CheckedListBox69.Name = "CheckedListBox69"
        Me.CheckedListBox69.Size = New System.Drawing.Size(120, 94)
        Me.CheckedListBox69.TabIndex = 209
    End Sub

End Class
