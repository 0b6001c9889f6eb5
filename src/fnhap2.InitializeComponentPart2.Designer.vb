Partial Public Class fnhap2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(112, 426)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(59, 17)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "Label43"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(155, 448)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(69, 22)
        Me.TextBox44.TabIndex = 113
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(112, 448)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(59, 17)
        Me.Label44.TabIndex = 112
        Me.Label44.Text = "Label44"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(155, 470)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(69, 22)
        Me.TextBox45.TabIndex = 115
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(112, 470)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(59, 17)
        Me.Label45.TabIndex = 114
        Me.Label45.Text = "Label45"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(156, 491)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(69, 22)
        Me.TextBox46.TabIndex = 117
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(111, 491)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 17)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Label46"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(156, 513)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(69, 22)
        Me.TextBox47.TabIndex = 119
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(113, 513)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(59, 17)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "Label47"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(156, 535)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(69, 22)
        Me.TextBox48.TabIndex = 121
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(113, 535)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(59, 17)
        Me.Label48.TabIndex = 120
        Me.Label48.Text = "Label48"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(273, 38)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(69, 22)
        Me.TextBox49.TabIndex = 123
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(231, 38)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(59, 17)
        Me.Label49.TabIndex = 122
        Me.Label49.Text = "Label49"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(273, 59)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(69, 22)
        Me.TextBox50.TabIndex = 125
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(231, 59)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 17)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "Label50"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(273, 81)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(69, 22)
        Me.TextBox51.TabIndex = 127
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(231, 81)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 17)
        Me.Label51.TabIndex = 126
        Me.Label51.Text = "Label51"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(273, 102)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(69, 22)
        Me.TextBox52.TabIndex = 129
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(231, 102)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(59, 17)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Label52"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(273, 124)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(69, 22)
        Me.TextBox53.TabIndex = 131
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(231, 124)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(59, 17)
        Me.Label53.TabIndex = 130
        Me.Label53.Text = "Label53"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(273, 145)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(69, 22)
        Me.TextBox54.TabIndex = 133
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(231, 148)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 17)
        Me.Label54.TabIndex = 132
        Me.Label54.Text = "Label54"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(273, 167)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(69, 22)
        Me.TextBox55.TabIndex = 135
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(231, 167)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(59, 17)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Label55"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(273, 188)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(69, 22)
        Me.TextBox56.TabIndex = 137
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(231, 188)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(59, 17)
        Me.Label56.TabIndex = 136
        Me.Label56.Text = "Label56"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(273, 210)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(69, 22)
        Me.TextBox57.TabIndex = 139
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(231, 210)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(59, 17)
        Me.Label57.TabIndex = 138
        Me.Label57.Text = "Label57"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(273, 231)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(69, 22)
        Me.TextBox58.TabIndex = 141
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(231, 231)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 17)
        Me.Label58.TabIndex = 140
        Me.Label58.Text = "Label58"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(273, 254)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(69, 22)
        Me.TextBox59.TabIndex = 143
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(231, 254)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(59, 17)
        Me.Label59.TabIndex = 142
        Me.Label59.Text = "Label59"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(273, 276)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(69, 22)
        Me.TextBox60.TabIndex = 145
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(231, 276)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(59, 17)
        Me.Label60.TabIndex = 144
        Me.Label60.Text = "Label60"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(273, 297)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(69, 22)
        Me.TextBox61.TabIndex = 147
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(231, 297)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(59, 17)
        Me.Label61.TabIndex = 146
        Me.Label61.Text = "Label61"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(273, 319)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(69, 22)
        Me.TextBox62.TabIndex = 149
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(231, 319)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(59, 17)
        Me.Label62.TabIndex = 148
        Me.Label62.Text = "Label62"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(273, 340)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(69, 22)
        Me.TextBox63.TabIndex = 151
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(231, 340)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(59, 17)
        Me.Label63.TabIndex = 150
        Me.Label63.Text = "Label63"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(273, 362)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(69, 22)
        Me.TextBox64.TabIndex = 153
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(231, 362)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(59, 17)
        Me.Label64.TabIndex = 152
        Me.Label64.Text = "Label64"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(273, 383)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(69, 22)
        Me.TextBox65.TabIndex = 155
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(231, 383)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(59, 17)
        Me.Label65.TabIndex = 154
        Me.Label65.Text = "Label65"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(273, 405)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(69, 22)
        Me.TextBox66.TabIndex = 157
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(231, 405)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 17)
        Me.Label66.TabIndex = 156
        Me.Label66.Text = "Label66"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(273, 426)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(69, 22)
        Me.TextBox67.TabIndex = 159
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(231, 426)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(59, 17)
        Me.Label67.TabIndex = 158
        Me.Label67.Text = "Label67"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(273, 448)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(69, 22)
        Me.TextBox68.TabIndex = 161
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(231, 448)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(59, 17)
        Me.Label68.TabIndex = 160
        Me.Label68.Text = "Label68"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(273, 470)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(69, 22)
        Me.TextBox69.TabIndex = 163
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(231, 470)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(59, 17)
        Me.Label69.TabIndex = 162
        Me.Label69.Text = "Label69"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(273, 492)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(69, 22)
        Me.TextBox70.TabIndex = 165
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(231, 492)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 17)
        Me.Label70.TabIndex = 164
        Me.Label70.Text = "Label70"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(273, 513)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(69, 22)
        Me.TextBox71.TabIndex = 167
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(231, 513)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(59, 17)
        Me.Label71.TabIndex = 166
        Me.Label71.Text = "Label71"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(273, 535)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(69, 22)
        Me.TextBox72.TabIndex = 169
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(231, 538)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(59, 17)
        Me.Label72.TabIndex = 168
        Me.Label72.Text = "Label72"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(391, 37)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(69, 22)
        Me.TextBox73.TabIndex = 171
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(348, 38)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(59, 17)
        Me.Label73.TabIndex = 170
        Me.Label73.Text = "Label73"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(391, 58)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(69, 22)
        Me.TextBox74.TabIndex = 173
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(348, 60)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(59, 17)
        Me.Label74.TabIndex = 172
        Me.Label74.Text = "Label74"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(391, 80)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(69, 22)
        Me.TextBox75.TabIndex = 175
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(348, 81)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(59, 17)
        Me.Label75.TabIndex = 174
        Me.Label75.Text = "Label75"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(391, 102)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(69, 22)
        Me.TextBox76.TabIndex = 177
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(348, 103)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(59, 17)
        Me.Label76.TabIndex = 176
        Me.Label76.Text = "Label76"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(391, 123)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(69, 22)
        Me.TextBox77.TabIndex = 179
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(348, 124)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(59, 17)
        Me.Label77.TabIndex = 178
        Me.Label77.Text = "Label77"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(391, 145)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(69, 22)
        Me.TextBox78.TabIndex = 181
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(348, 146)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(59, 17)
        Me.Label78.TabIndex = 180
        Me.Label78.Text = "Label78"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(391, 166)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(69, 22)
        Me.TextBox79.TabIndex = 183
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(348, 167)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(59, 17)
        Me.Label79.TabIndex = 182
        Me.Label79.Text = "Label79"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(391, 188)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(69, 22)
        Me.TextBox80.TabIndex = 185
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(348, 190)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(59, 17)
        Me.Label80.TabIndex = 184
        Me.Label80.Text = "Label80"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(391, 209)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(69, 22)
        Me.TextBox81.TabIndex = 187
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(348, 212)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(59, 17)
        Me.Label81.TabIndex = 186
        Me.Label81.Text = "Label81"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(391, 231)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(69, 22)
        Me.TextBox82.TabIndex = 189
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(348, 233)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(59, 17)
        Me.Label82.TabIndex = 188
        Me.Label82.Text = "Label82"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(391, 252)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(69, 22)
        Me.TextBox83.TabIndex = 191
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(348, 255)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(59, 17)
        Me.Label83.TabIndex = 190
        Me.Label83.Text = "Label83"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(391, 274)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(69, 22)
        Me.TextBox84.TabIndex = 193
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(348, 276)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(59, 17)
        Me.Label84.TabIndex = 192
        Me.Label84.Text = "Label84"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(391, 295)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(69, 22)
        Me.TextBox85.TabIndex = 195
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(348, 298)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 17)
        Me.Label85.TabIndex = 194
        Me.Label85.Text = "Label85"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(391, 318)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(69, 22)
        Me.TextBox86.TabIndex = 197
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(348, 319)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(59, 17)
        Me.Label86.TabIndex = 196
        Me.Label86.Text = "Label86"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(391, 340)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(69, 22)
        Me.TextBox87.TabIndex = 199
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(348, 341)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 17)
        Me.Label87.TabIndex = 198
        Me.Label87.Text = "Label87"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(391, 361)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(69, 22)
        Me.TextBox88.TabIndex = 201
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(348, 362)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(59, 17)
        Me.Label88.TabIndex = 200
        Me.Label88.Text = "Label88"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(391, 383)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(69, 22)
        Me.TextBox89.TabIndex = 203
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(348, 384)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 17)
        Me.Label89.TabIndex = 202
        Me.Label89.Text = "Label89"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(391, 404)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(69, 22)
        Me.TextBox90.TabIndex = 205
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(348, 406)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(59, 17)
        Me.Label90.TabIndex = 204
        Me.Label90.Text = "Label90"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(391, 426)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(69, 22)
        Me.TextBox91.TabIndex = 207
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(348, 427)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(59, 17)
        Me.Label91.TabIndex = 206
        Me.Label91.Text = "Label91"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(391, 447)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(69, 22)
        Me.TextBox92.TabIndex = 209
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(348, 449)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(59, 17)
        Me.Label92.TabIndex = 208
        Me.Label92.Text = "Label92"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(391, 469)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(69, 22)
        Me.TextBox93.TabIndex = 211
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(348, 470)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(59, 17)
        Me.Label93.TabIndex = 210
        Me.Label93.Text = "Label93"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(391, 490)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(69, 22)
        Me.TextBox94.TabIndex = 213
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(348, 492)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(59, 17)
        Me.Label94.TabIndex = 212
        Me.Label94.Text = "Label94"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(391, 512)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(69, 22)
        Me.TextBox95.TabIndex = 215
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(348, 513)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(59, 17)
        Me.Label95.TabIndex = 214
        Me.Label95.Text = "Label95"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(391, 534)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(69, 22)
        Me.TextBox96.TabIndex = 217
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(348, 535)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(59, 17)
        Me.Label96.TabIndex = 216
        Me.Label96.Text = "Label96"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(507, 36)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(69, 22)
        Me.TextBox97.TabIndex = 219
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(464, 37)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(59, 17)
        Me.Label97.TabIndex = 218
        Me.Label97.Text = "Label97"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(507, 57)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(69, 22)
        Me.TextBox98.TabIndex = 221
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(464, 58)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 17)
        Me.Label98.TabIndex = 220
        Me.Label98.Text = "Label98"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(507, 79)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(69, 22)
        Me.TextBox99.TabIndex = 223
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(464, 80)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(59, 17)
        Me.Label99.TabIndex = 222
        Me.Label99.Text = "Label99"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(507, 100)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(69, 22)
        Me.TextBox100.TabIndex = 225
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(464, 102)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(67, 17)
        Me.Label100.TabIndex = 224
        Me.Label100.Text = "Label100"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(507, 122)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(69, 22)
        Me.TextBox101.TabIndex = 227
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(464, 123)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(67, 17)
        Me.Label101.TabIndex = 226
        Me.Label101.Text = "Label101"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(507, 143)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(69, 22)
        Me.TextBox102.TabIndex = 229
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(464, 145)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(67, 17)
        Me.Label102.TabIndex = 228
        Me.Label102.Text = "Label102"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(507, 165)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(69, 22)
        Me.TextBox103.TabIndex = 231
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(464, 166)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(67, 17)
        Me.Label103.TabIndex = 230
        Me.Label103.Text = "Label103"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(507, 186)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(69, 22)
        Me.TextBox104.TabIndex = 233
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(464, 188)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 17)
        Me.Label104.TabIndex = 232
        Me.Label104.Text = "Label104"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(507, 208)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(69, 22)
        Me.TextBox105.TabIndex = 235
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(464, 209)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(67, 17)
        Me.Label105.TabIndex = 234
        Me.Label105.Text = "Label105"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(507, 230)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(69, 22)
        Me.TextBox106.TabIndex = 237
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(464, 231)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(67, 17)
        Me.Label106.TabIndex = 236
        Me.Label106.Text = "Label106"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(507, 251)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(69, 22)
        Me.TextBox107.TabIndex = 239
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(464, 252)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(67, 17)
        Me.Label107.TabIndex = 238
        Me.Label107.Text = "Label107"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(507, 273)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(69, 22)
        Me.TextBox108.TabIndex = 241
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(464, 274)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(67, 17)
        Me.Label108.TabIndex = 240
        Me.Label108.Text = "Label108"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(507, 294)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(69, 22)
        Me.TextBox109.TabIndex = 243
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(464, 295)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(67, 17)
        Me.Label109.TabIndex = 242
        Me.Label109.Text = "Label109"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(507, 316)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(69, 22)
        Me.TextBox110.TabIndex = 245
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(464, 318)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(67, 17)
        Me.Label110.TabIndex = 244
        Me.Label110.Text = "Label110"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(507, 337)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(69, 22)
        Me.TextBox111.TabIndex = 247
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(464, 340)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(67, 17)
        Me.Label111.TabIndex = 246
        Me.Label111.Text = "Label111"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(507, 359)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(69, 22)
        Me.TextBox112.TabIndex = 249
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(464, 361)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(67, 17)
        Me.Label112.TabIndex = 248
        Me.Label112.Text = "Label112"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(507, 380)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(69, 22)
        Me.TextBox113.TabIndex = 251
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(464, 383)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(67, 17)
        Me.Label113.TabIndex = 250
        Me.Label113.Text = "Label113"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(507, 402)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(69, 22)
        Me.TextBox114.TabIndex = 253
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(464, 404)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(67, 17)
        Me.Label114.TabIndex = 252
        Me.Label114.Text = "Label114"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(507, 423)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(69, 22)
        Me.TextBox115.TabIndex = 255
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(464, 426)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(67, 17)
        Me.Label115.TabIndex = 254
        Me.Label115.Text = "Label115"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(507, 446)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(69, 22)
        Me.TextBox116.TabIndex = 257
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(463, 447)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(67, 17)
        Me.Label116.TabIndex = 256
        Me.Label116.Text = "Label116"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(507, 468)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(69, 22)
        Me.TextBox117.TabIndex = 259
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(463, 469)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(67, 17)
        Me.Label117.TabIndex = 258
        Me.Label117.Text = "Label117"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(507, 489)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(69, 22)
        Me.TextBox118.TabIndex = 261
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(463, 490)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(67, 17)
        Me.Label118.TabIndex = 260
        Me.Label118.Text = "Label118"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(507, 511)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(69, 22)
        Me.TextBox119.TabIndex = 263
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(463, 512)
        Me.Label119.Name = "Label119"
    End Sub

End Class
