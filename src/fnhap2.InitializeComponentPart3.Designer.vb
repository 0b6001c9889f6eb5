Partial Class fnhap2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Label119.Size = New System.Drawing.Size(67, 17)
        Label119.TabIndex = 262
        Label119.Text = "Label119"
        TextBox120.Location = New System.Drawing.Point(507, 532)
        TextBox120.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox120.Name = "TextBox120"
        TextBox120.Size = New System.Drawing.Size(69, 22)
        TextBox120.TabIndex = 265
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(463, 534)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(67, 17)
        Label120.TabIndex = 264
        Label120.Text = "Label120"
        TextBox121.Location = New System.Drawing.Point(624, 34)
        TextBox121.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox121.Name = "TextBox121"
        TextBox121.Size = New System.Drawing.Size(69, 22)
        TextBox121.TabIndex = 267
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(580, 36)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(67, 17)
        Label121.TabIndex = 266
        Label121.Text = "Label121"
        TextBox122.Location = New System.Drawing.Point(624, 55)
        TextBox122.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New System.Drawing.Size(69, 22)
        TextBox122.TabIndex = 269
        Label122.AutoSize = True
        Label122.Location = New System.Drawing.Point(580, 58)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(67, 17)
        Label122.TabIndex = 268
        Label122.Text = "Label122"
        TextBox123.Location = New System.Drawing.Point(624, 78)
        TextBox123.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox123.Name = "TextBox123"
        TextBox123.Size = New System.Drawing.Size(69, 22)
        TextBox123.TabIndex = 271
        Label123.AutoSize = True
        Label123.Location = New System.Drawing.Point(580, 79)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(67, 17)
        Label123.TabIndex = 270
        Label123.Text = "Label123"
        TextBox124.Location = New System.Drawing.Point(624, 100)
        TextBox124.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox124.Name = "TextBox124"
        TextBox124.Size = New System.Drawing.Size(69, 22)
        TextBox124.TabIndex = 273
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(580, 101)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(67, 17)
        Label124.TabIndex = 272
        Label124.Text = "Label124"
        ' TextBox125
        TextBox125.Location = New System.Drawing.Point(624, 121)
        TextBox125.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox125.Name = "TextBox125"
        TextBox125.Size = New System.Drawing.Size(69, 22)
        TextBox125.TabIndex = 275
        ' Label125
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(580, 122)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(67, 17)
        Label125.TabIndex = 274
        Label125.Text = "Label125"
        ' TextBox126
        TextBox126.Location = New System.Drawing.Point(624, 143)
        TextBox126.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox126.Name = "TextBox126"
        TextBox126.Size = New System.Drawing.Size(69, 22)
        TextBox126.TabIndex = 277
        ' Label126
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(580, 144)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(67, 17)
        Label126.TabIndex = 276
        Label126.Text = "Label126"
        ' TextBox127
        TextBox127.Location = New System.Drawing.Point(624, 164)
        TextBox127.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox127.Name = "TextBox127"
        TextBox127.Size = New System.Drawing.Size(69, 22)
        TextBox127.TabIndex = 279
        ' Label127
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(580, 166)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(67, 17)
        Label127.TabIndex = 278
        Label127.Text = "Label127"
        ' TextBox128
        TextBox128.Location = New System.Drawing.Point(624, 186)
        TextBox128.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox128.Name = "TextBox128"
        TextBox128.Size = New System.Drawing.Size(69, 22)
        TextBox128.TabIndex = 281
        ' Label128
        Label128.AutoSize = True
        Label128.Location = New System.Drawing.Point(580, 187)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(67, 17)
        Label128.TabIndex = 280
        Label128.Text = "Label128"
        ' TextBox129
        TextBox129.Location = New System.Drawing.Point(624, 207)
        TextBox129.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox129.Name = "TextBox129"
        TextBox129.Size = New System.Drawing.Size(69, 22)
        TextBox129.TabIndex = 283
        ' Label129
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(580, 209)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(67, 17)
        Label129.TabIndex = 282
        Label129.Text = "Label129"
        ' TextBox130
        TextBox130.Location = New System.Drawing.Point(624, 229)
        TextBox130.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox130.Name = "TextBox130"
        TextBox130.Size = New System.Drawing.Size(69, 22)
        TextBox130.TabIndex = 285
        ' Label130
        Label130.AutoSize = True
        Label130.Location = New System.Drawing.Point(580, 230)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(67, 17)
        Label130.TabIndex = 284
        Label130.Text = "Label130"
        ' TextBox131
        TextBox131.Location = New System.Drawing.Point(624, 250)
        TextBox131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox131.Name = "TextBox131"
        TextBox131.Size = New System.Drawing.Size(69, 22)
        TextBox131.TabIndex = 287
        ' Label131
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(580, 252)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(67, 17)
        Label131.TabIndex = 286
        Label131.Text = "Label131"
        ' TextBox132
        TextBox132.Location = New System.Drawing.Point(624, 272)
        TextBox132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox132.Name = "TextBox132"
        TextBox132.Size = New System.Drawing.Size(69, 22)
        TextBox132.TabIndex = 289
        ' Label132
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(580, 273)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(67, 17)
        Label132.TabIndex = 288
        Label132.Text = "Label132"
        ' TextBox133
        TextBox133.Location = New System.Drawing.Point(624, 294)
        TextBox133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox133.Name = "TextBox133"
        TextBox133.Size = New System.Drawing.Size(69, 22)
        TextBox133.TabIndex = 291
        ' Label133
        Label133.AutoSize = True
        Label133.Location = New System.Drawing.Point(580, 295)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(67, 17)
        Label133.TabIndex = 290
        Label133.Text = "Label133"
        ' TextBox134
        TextBox134.Location = New System.Drawing.Point(624, 315)
        TextBox134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox134.Name = "TextBox134"
        TextBox134.Size = New System.Drawing.Size(69, 22)
        TextBox134.TabIndex = 293
        ' Label134
        Label134.AutoSize = True
        Label134.Location = New System.Drawing.Point(580, 316)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(67, 17)
        Label134.TabIndex = 292
        Label134.Text = "Label134"
        ' TextBox135
        TextBox135.Location = New System.Drawing.Point(624, 337)
        TextBox135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox135.Name = "TextBox135"
        TextBox135.Size = New System.Drawing.Size(69, 22)
        TextBox135.TabIndex = 295
        ' Label135
        Label135.AutoSize = True
        Label135.Location = New System.Drawing.Point(580, 338)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(67, 17)
        Label135.TabIndex = 294
        Label135.Text = "Label135"
        ' TextBox136
        TextBox136.Location = New System.Drawing.Point(624, 358)
        TextBox136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox136.Name = "TextBox136"
        TextBox136.Size = New System.Drawing.Size(69, 22)
        TextBox136.TabIndex = 297
        ' Label136
        Label136.AutoSize = True
        Label136.Location = New System.Drawing.Point(580, 359)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(67, 17)
        Label136.TabIndex = 296
        Label136.Text = "Label136"
        ' TextBox137
        TextBox137.Location = New System.Drawing.Point(624, 380)
        TextBox137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox137.Name = "TextBox137"
        TextBox137.Size = New System.Drawing.Size(69, 22)
        TextBox137.TabIndex = 299
        ' Label137
        Label137.AutoSize = True
        Label137.Location = New System.Drawing.Point(580, 382)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(67, 17)
        Label137.TabIndex = 298
        Label137.Text = "Label137"
        ' TextBox138
        TextBox138.Location = New System.Drawing.Point(624, 401)
        TextBox138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox138.Name = "TextBox138"
        TextBox138.Size = New System.Drawing.Size(69, 22)
        TextBox138.TabIndex = 301
        ' Label138
        Label138.AutoSize = True
        Label138.Location = New System.Drawing.Point(580, 404)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(67, 17)
        Label138.TabIndex = 300
        Label138.Text = "Label138"
        ' TextBox139
        TextBox139.Location = New System.Drawing.Point(624, 423)
        TextBox139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox139.Name = "TextBox139"
        TextBox139.Size = New System.Drawing.Size(69, 22)
        TextBox139.TabIndex = 303
        ' Label139
        Label139.AutoSize = True
        Label139.Location = New System.Drawing.Point(580, 425)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(67, 17)
        Label139.TabIndex = 302
        Label139.Text = "Label139"
        ' TextBox140
        TextBox140.Location = New System.Drawing.Point(624, 444)
        TextBox140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox140.Name = "TextBox140"
        TextBox140.Size = New System.Drawing.Size(69, 22)
        TextBox140.TabIndex = 305
        ' Label140
        Label140.AutoSize = True
        Label140.Location = New System.Drawing.Point(580, 447)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(67, 17)
        Label140.TabIndex = 304
        Label140.Text = "Label140"
        ' TextBox141
        TextBox141.Location = New System.Drawing.Point(624, 466)
        TextBox141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox141.Name = "TextBox141"
        TextBox141.Size = New System.Drawing.Size(69, 22)
        TextBox141.TabIndex = 307
        ' Label141
        Label141.AutoSize = True
        Label141.Location = New System.Drawing.Point(580, 468)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(67, 17)
        Label141.TabIndex = 306
        Label141.Text = "Label141"
        ' TextBox142
        TextBox142.Location = New System.Drawing.Point(624, 487)
        TextBox142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox142.Name = "TextBox142"
        TextBox142.Size = New System.Drawing.Size(69, 22)
        TextBox142.TabIndex = 309
        ' Label142
        Label142.AutoSize = True
        Label142.Location = New System.Drawing.Point(580, 490)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(67, 17)
        Label142.TabIndex = 308
        Label142.Text = "Label142"
        ' TextBox143
        TextBox143.Location = New System.Drawing.Point(624, 510)
        TextBox143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox143.Name = "TextBox143"
        TextBox143.Size = New System.Drawing.Size(69, 22)
        TextBox143.TabIndex = 311
        ' Label143
        Label143.AutoSize = True
        Label143.Location = New System.Drawing.Point(580, 511)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(67, 17)
        Label143.TabIndex = 310
        Label143.Text = "Label143"
        ' TextBox144
        TextBox144.Location = New System.Drawing.Point(624, 532)
        TextBox144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox144.Name = "TextBox144"
        TextBox144.Size = New System.Drawing.Size(69, 22)
        TextBox144.TabIndex = 313
        ' Label144
        Label144.AutoSize = True
        Label144.Location = New System.Drawing.Point(580, 533)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(67, 17)
        Label144.TabIndex = 312
        Label144.Text = "Label144"
        ' TextBox145
        TextBox145.Location = New System.Drawing.Point(741, 33)
        TextBox145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox145.Name = "TextBox145"
        TextBox145.Size = New System.Drawing.Size(69, 22)
        TextBox145.TabIndex = 315
        ' Label145
        Label145.AutoSize = True
        Label145.Location = New System.Drawing.Point(697, 34)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(67, 17)
        Label145.TabIndex = 314
        Label145.Text = "Label145"
        ' TextBox146
        TextBox146.Location = New System.Drawing.Point(741, 54)
        TextBox146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox146.Name = "TextBox146"
        TextBox146.Size = New System.Drawing.Size(69, 22)
        TextBox146.TabIndex = 317
        ' Label146
        Label146.AutoSize = True
        Label146.Location = New System.Drawing.Point(697, 55)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(67, 17)
        Label146.TabIndex = 316
        Label146.Text = "Label146"
        ' TextBox147
        TextBox147.Location = New System.Drawing.Point(741, 76)
        TextBox147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox147.Name = "TextBox147"
        TextBox147.Size = New System.Drawing.Size(69, 22)
        TextBox147.TabIndex = 319
        ' Label147
        Label147.AutoSize = True
        Label147.Location = New System.Drawing.Point(697, 78)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(67, 17)
        Label147.TabIndex = 318
        Label147.Text = "Label147"
        ' TextBox148
        TextBox148.Location = New System.Drawing.Point(741, 97)
        TextBox148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox148.Name = "TextBox148"
        TextBox148.Size = New System.Drawing.Size(69, 22)
        TextBox148.TabIndex = 321
        ' Label148
        Label148.AutoSize = True
        Label148.Location = New System.Drawing.Point(697, 100)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(67, 17)
        Label148.TabIndex = 320
        Label148.Text = "Label148"
        ' TextBox149
        TextBox149.Location = New System.Drawing.Point(741, 119)
        TextBox149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox149.Name = "TextBox149"
        TextBox149.Size = New System.Drawing.Size(69, 22)
        TextBox149.TabIndex = 323
        ' Label149
        Label149.AutoSize = True
        Label149.Location = New System.Drawing.Point(697, 121)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(67, 17)
        Label149.TabIndex = 322
        Label149.Text = "Label149"
        ' TextBox150
        TextBox150.Location = New System.Drawing.Point(741, 140)
        TextBox150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox150.Name = "TextBox150"
        TextBox150.Size = New System.Drawing.Size(69, 22)
        TextBox150.TabIndex = 325
        ' Label150
        Label150.AutoSize = True
        Label150.Location = New System.Drawing.Point(697, 143)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(67, 17)
        Label150.TabIndex = 324
        Label150.Text = "Label150"
        ' TextBox151
        TextBox151.Location = New System.Drawing.Point(741, 162)
        TextBox151.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox151.Name = "TextBox151"
        TextBox151.Size = New System.Drawing.Size(69, 22)
        TextBox151.TabIndex = 327
        ' Label151
        Label151.AutoSize = True
        Label151.Location = New System.Drawing.Point(697, 164)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(67, 17)
        Label151.TabIndex = 326
        Label151.Text = "Label151"
        ' TextBox152
        TextBox152.Location = New System.Drawing.Point(741, 183)
        TextBox152.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox152.Name = "TextBox152"
        TextBox152.Size = New System.Drawing.Size(69, 22)
        TextBox152.TabIndex = 329
        ' Label152
        Label152.AutoSize = True
        Label152.Location = New System.Drawing.Point(697, 186)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(67, 17)
        Label152.TabIndex = 328
        Label152.Text = "Label152"
        ' TextBox153
        TextBox153.Location = New System.Drawing.Point(741, 206)
        TextBox153.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox153.Name = "TextBox153"
        TextBox153.Size = New System.Drawing.Size(69, 22)
        TextBox153.TabIndex = 331
        ' Label153
        Label153.AutoSize = True
        Label153.Location = New System.Drawing.Point(697, 207)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(67, 17)
        Label153.TabIndex = 330
        Label153.Text = "Label153"
        ' TextBox154
        TextBox154.Location = New System.Drawing.Point(741, 228)
        TextBox154.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox154.Name = "TextBox154"
        TextBox154.Size = New System.Drawing.Size(69, 22)
        TextBox154.TabIndex = 333
        ' Label154
        Label154.AutoSize = True
        Label154.Location = New System.Drawing.Point(697, 229)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(67, 17)
        Label154.TabIndex = 332
        Label154.Text = "Label154"
        ' TextBox155
        TextBox155.Location = New System.Drawing.Point(741, 249)
        TextBox155.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox155.Name = "TextBox155"
        TextBox155.Size = New System.Drawing.Size(69, 22)
        TextBox155.TabIndex = 335
        ' Label155
        Label155.AutoSize = True
        Label155.Location = New System.Drawing.Point(697, 250)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(67, 17)
        Label155.TabIndex = 334
        Label155.Text = "Label155"
        ' TextBox156
        TextBox156.Location = New System.Drawing.Point(741, 271)
        TextBox156.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox156.Name = "TextBox156"
        TextBox156.Size = New System.Drawing.Size(69, 22)
        TextBox156.TabIndex = 337
        ' Label156
        Label156.AutoSize = True
        Label156.Location = New System.Drawing.Point(697, 272)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(67, 17)
        Label156.TabIndex = 336
        Label156.Text = "Label156"
        ' TextBox157
        TextBox157.Location = New System.Drawing.Point(741, 292)
        TextBox157.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox157.Name = "TextBox157"
        TextBox157.Size = New System.Drawing.Size(69, 22)
        TextBox157.TabIndex = 339
        ' Label157
        Label157.AutoSize = True
        Label157.Location = New System.Drawing.Point(697, 294)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(67, 17)
        Label157.TabIndex = 338
        Label157.Text = "Label157"
        ' TextBox158
        TextBox158.Location = New System.Drawing.Point(741, 314)
        TextBox158.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox158.Name = "TextBox158"
        TextBox158.Size = New System.Drawing.Size(69, 22)
        TextBox158.TabIndex = 341
        ' Label158
        Label158.AutoSize = True
        Label158.Location = New System.Drawing.Point(697, 315)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(67, 17)
        Label158.TabIndex = 340
        Label158.Text = "Label158"
        ' TextBox159
        TextBox159.Location = New System.Drawing.Point(741, 335)
        TextBox159.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox159.Name = "TextBox159"
        TextBox159.Size = New System.Drawing.Size(69, 22)
        TextBox159.TabIndex = 343
        ' Label159
        Label159.AutoSize = True
        Label159.Location = New System.Drawing.Point(697, 337)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(67, 17)
        Label159.TabIndex = 342
        Label159.Text = "Label159"
        ' TextBox160
        TextBox160.Location = New System.Drawing.Point(741, 357)
        TextBox160.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox160.Name = "TextBox160"
        TextBox160.Size = New System.Drawing.Size(69, 22)
        TextBox160.TabIndex = 345
        ' Label160
        Label160.AutoSize = True
        Label160.Location = New System.Drawing.Point(697, 358)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(67, 17)
        Label160.TabIndex = 344
        Label160.Text = "Label160"
        ' TextBox161
        TextBox161.Location = New System.Drawing.Point(741, 378)
        TextBox161.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox161.Name = "TextBox161"
        TextBox161.Size = New System.Drawing.Size(69, 22)
        TextBox161.TabIndex = 347
        ' Label161
        Label161.AutoSize = True
        Label161.Location = New System.Drawing.Point(697, 380)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(67, 17)
        Label161.TabIndex = 346
        Label161.Text = "Label161"
        ' TextBox162
        TextBox162.Location = New System.Drawing.Point(743, 400)
        TextBox162.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox162.Name = "TextBox162"
        TextBox162.Size = New System.Drawing.Size(69, 22)
        TextBox162.TabIndex = 349
        ' Label162
        Label162.AutoSize = True
        Label162.Location = New System.Drawing.Point(699, 401)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(67, 17)
        Label162.TabIndex = 348
        Label162.Text = "Label162"
        ' TextBox163
        TextBox163.Location = New System.Drawing.Point(743, 422)
        TextBox163.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox163.Name = "TextBox163"
        TextBox163.Size = New System.Drawing.Size(69, 22)
        TextBox163.TabIndex = 351
        ' Label163
        Label163.AutoSize = True
        Label163.Location = New System.Drawing.Point(699, 423)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(67, 17)
        Label163.TabIndex = 350
        Label163.Text = "Label163"
        ' TextBox164
        TextBox164.Location = New System.Drawing.Point(743, 443)
        TextBox164.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox164.Name = "TextBox164"
        TextBox164.Size = New System.Drawing.Size(69, 22)
        TextBox164.TabIndex = 353
        ' Label164
        Label164.AutoSize = True
        Label164.Location = New System.Drawing.Point(699, 444)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(67, 17)
        Label164.TabIndex = 352
        Label164.Text = "Label164"
        ' TextBox165
        TextBox165.Location = New System.Drawing.Point(743, 465)
        TextBox165.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox165.Name = "TextBox165"
        TextBox165.Size = New System.Drawing.Size(69, 22)
        TextBox165.TabIndex = 355
        ' Label165
        Label165.AutoSize = True
        Label165.Location = New System.Drawing.Point(699, 466)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(67, 17)
        Label165.TabIndex = 354
        Label165.Text = "Label165"
        ' TextBox166
        TextBox166.Location = New System.Drawing.Point(743, 486)
        TextBox166.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox166.Name = "TextBox166"
        TextBox166.Size = New System.Drawing.Size(69, 22)
        TextBox166.TabIndex = 357
        ' Label166
        Label166.AutoSize = True
        Label166.Location = New System.Drawing.Point(699, 487)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(67, 17)
        Label166.TabIndex = 356
        Label166.Text = "Label166"
        ' TextBox167
        TextBox167.Location = New System.Drawing.Point(743, 508)
        TextBox167.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox167.Name = "TextBox167"
        TextBox167.Size = New System.Drawing.Size(69, 22)
        TextBox167.TabIndex = 359
        ' Label167
        Label167.AutoSize = True
        Label167.Location = New System.Drawing.Point(699, 510)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(67, 17)
        Label167.TabIndex = 358
        Label167.Text = "Label167"
        ' TextBox168
        TextBox168.Location = New System.Drawing.Point(743, 529)
        TextBox168.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox168.Name = "TextBox168"
        TextBox168.Size = New System.Drawing.Size(69, 22)
        TextBox168.TabIndex = 361
        ' Label168
        Label168.AutoSize = True
        Label168.Location = New System.Drawing.Point(699, 532)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(67, 17)
        Label168.TabIndex = 360
        Label168.Text = "Label168"
        ' TextBox169
        TextBox169.Location = New System.Drawing.Point(857, 32)
        TextBox169.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox169.Name = "TextBox169"
        TextBox169.Size = New System.Drawing.Size(69, 22)
        TextBox169.TabIndex = 363
        ' Label169
        Label169.AutoSize = True
        Label169.Location = New System.Drawing.Point(815, 33)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(67, 17)
        Label169.TabIndex = 362
        Label169.Text = "Label169"
        ' TextBox170
        TextBox170.Location = New System.Drawing.Point(857, 54)
        TextBox170.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox170.Name = "TextBox170"
        TextBox170.Size = New System.Drawing.Size(69, 22)
        TextBox170.TabIndex = 365
        ' Label170
        Label170.AutoSize = True
        Label170.Location = New System.Drawing.Point(815, 55)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(67, 17)
        Label170.TabIndex = 364
        Label170.Text = "Label170"
        ' TextBox171
        TextBox171.Location = New System.Drawing.Point(857, 75)
        TextBox171.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox171.Name = "TextBox171"
        TextBox171.Size = New System.Drawing.Size(69, 22)
        TextBox171.TabIndex = 367
        ' Label171
        Label171.AutoSize = True
        Label171.Location = New System.Drawing.Point(815, 76)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(67, 17)
        Label171.TabIndex = 366
        Label171.Text = "Label171"
        ' TextBox172
        TextBox172.Location = New System.Drawing.Point(857, 97)
        TextBox172.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox172.Name = "TextBox172"
        TextBox172.Size = New System.Drawing.Size(69, 22)
        TextBox172.TabIndex = 369
        ' Label172
        Label172.AutoSize = True
        Label172.Location = New System.Drawing.Point(815, 98)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(67, 17)
        Label172.TabIndex = 368
        Label172.Text = "Label172"
        ' TextBox173
        TextBox173.Location = New System.Drawing.Point(857, 118)
        TextBox173.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox173.Name = "TextBox173"
        TextBox173.Size = New System.Drawing.Size(69, 22)
        TextBox173.TabIndex = 371
        ' Label173
        Label173.AutoSize = True
        Label173.Location = New System.Drawing.Point(815, 119)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(67, 17)
        Label173.TabIndex = 370
        Label173.Text = "Label173"
        ' TextBox174
        TextBox174.Location = New System.Drawing.Point(857, 140)
        TextBox174.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox174.Name = "TextBox174"
        TextBox174.Size = New System.Drawing.Size(69, 22)
        TextBox174.TabIndex = 373
        ' Label174
        Label174.AutoSize = True
        Label174.Location = New System.Drawing.Point(815, 142)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(67, 17)
        Label174.TabIndex = 372
        Label174.Text = "Label174"
        ' TextBox175
        TextBox175.Location = New System.Drawing.Point(857, 161)
        TextBox175.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox175.Name = "TextBox175"
        TextBox175.Size = New System.Drawing.Size(69, 22)
        TextBox175.TabIndex = 375
        ' Label175
        Label175.AutoSize = True
        Label175.Location = New System.Drawing.Point(815, 164)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(67, 17)
        Label175.TabIndex = 374
        Label175.Text = "Label175"
        ' TextBox176
        TextBox176.Location = New System.Drawing.Point(857, 183)
        TextBox176.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox176.Name = "TextBox176"
        TextBox176.Size = New System.Drawing.Size(69, 22)
        TextBox176.TabIndex = 377
        ' Label176
        Label176.AutoSize = True
        Label176.Location = New System.Drawing.Point(815, 185)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(67, 17)
        Label176.TabIndex = 376
        Label176.Text = "Label176"
        ' TextBox177
        TextBox177.Location = New System.Drawing.Point(857, 204)
        TextBox177.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox177.Name = "TextBox177"
        TextBox177.Size = New System.Drawing.Size(69, 22)
        TextBox177.TabIndex = 379
        ' Label177
        Label177.AutoSize = True
        Label177.Location = New System.Drawing.Point(815, 207)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(67, 17)
        Label177.TabIndex = 378
        Label177.Text = "Label177"
        ' TextBox178
        TextBox178.Location = New System.Drawing.Point(857, 226)
        TextBox178.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox178.Name = "TextBox178"
        TextBox178.Size = New System.Drawing.Size(69, 22)
        TextBox178.TabIndex = 381
        ' Label178
        Label178.AutoSize = True
        Label178.Location = New System.Drawing.Point(815, 228)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(67, 17)
        Label178.TabIndex = 380
        Label178.Text = "Label178"
        ' TextBox179
        TextBox179.Location = New System.Drawing.Point(857, 247)
        TextBox179.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox179.Name = "TextBox179"
        TextBox179.Size = New System.Drawing.Size(69, 22)
        TextBox179.TabIndex = 383
        ' Label179
        Label179.AutoSize = True
        Label179.Location = New System.Drawing.Point(815, 250)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(67, 17)
        Label179.TabIndex = 382
        Label179.Text = "Label179"
        ' TextBox180
        TextBox180.Location = New System.Drawing.Point(857, 270)
        TextBox180.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox180.Name = "TextBox180"
        TextBox180.Size = New System.Drawing.Size(69, 22)
        TextBox180.TabIndex = 385
        ' Label180
        Label180.AutoSize = True
        Label180.Location = New System.Drawing.Point(815, 271)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(67, 17)
        Label180.TabIndex = 384
        Label180.Text = "Label180"
        ' TextBox181
        TextBox181.Location = New System.Drawing.Point(857, 292)
        TextBox181.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox181.Name = "TextBox181"
        TextBox181.Size = New System.Drawing.Size(69, 22)
        TextBox181.TabIndex = 387
        ' Label181
        Label181.AutoSize = True
        Label181.Location = New System.Drawing.Point(815, 293)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(67, 17)
        Label181.TabIndex = 386
        Label181.Text = "Label181"
        ' TextBox182
        TextBox182.Location = New System.Drawing.Point(857, 313)
        TextBox182.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox182.Name = "TextBox182"
        TextBox182.Size = New System.Drawing.Size(69, 22)
        TextBox182.TabIndex = 389
        ' Label182
        Label182.AutoSize = True
        Label182.Location = New System.Drawing.Point(815, 314)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(67, 17)
        Label182.TabIndex = 388
        Label182.Text = "Label182"
        ' TextBox183
        TextBox183.Location = New System.Drawing.Point(857, 335)
        TextBox183.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox183.Name = "TextBox183"
        TextBox183.Size = New System.Drawing.Size(69, 22)
        TextBox183.TabIndex = 391
        ' Label183
        Label183.AutoSize = True
        Label183.Location = New System.Drawing.Point(815, 336)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(67, 17)
        Label183.TabIndex = 390
        Label183.Text = "Label183"
        ' TextBox184
        TextBox184.Location = New System.Drawing.Point(857, 356)
        TextBox184.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox184.Name = "TextBox184"
        TextBox184.Size = New System.Drawing.Size(69, 22)
        TextBox184.TabIndex = 393
        ' Label184
        Label184.AutoSize = True
        Label184.Location = New System.Drawing.Point(815, 358)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(67, 17)
        Label184.TabIndex = 392
        Label184.Text = "Label184"
        ' TextBox185
        TextBox185.Location = New System.Drawing.Point(857, 378)
        TextBox185.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox185.Name = "TextBox185"
        TextBox185.Size = New System.Drawing.Size(69, 22)
        TextBox185.TabIndex = 395
        ' Label185
        Label185.AutoSize = True
        Label185.Location = New System.Drawing.Point(815, 379)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(67, 17)
        Label185.TabIndex = 394
        Label185.Text = "Label185"
        ' TextBox186
        TextBox186.Location = New System.Drawing.Point(857, 399)
        TextBox186.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox186.Name = "TextBox186"
        TextBox186.Size = New System.Drawing.Size(69, 22)
        TextBox186.TabIndex = 397
        ' Label186
        Label186.AutoSize = True
        Label186.Location = New System.Drawing.Point(815, 401)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(67, 17)
        Label186.TabIndex = 396
        Label186.Text = "Label186"
        ' TextBox187
        TextBox187.Location = New System.Drawing.Point(857, 421)
        TextBox187.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox187.Name = "TextBox187"
        TextBox187.Size = New System.Drawing.Size(69, 22)
        TextBox187.TabIndex = 399
        ' Label187
        Label187.AutoSize = True
        Label187.Location = New System.Drawing.Point(815, 422)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(67, 17)
        Label187.TabIndex = 398
        Label187.Text = "Label187"
        ' TextBox188
        TextBox188.Location = New System.Drawing.Point(857, 442)
        TextBox188.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox188.Name = "TextBox188"
        TextBox188.Size = New System.Drawing.Size(69, 22)
        TextBox188.TabIndex = 401
        ' Label188
        Label188.AutoSize = True
        Label188.Location = New System.Drawing.Point(815, 444)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(67, 17)
        Label188.TabIndex = 400
        Label188.Text = "Label188"
        ' TextBox189
        TextBox189.Location = New System.Drawing.Point(857, 464)
        TextBox189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox189.Name = "TextBox189"
        TextBox189.Size = New System.Drawing.Size(69, 22)
        TextBox189.TabIndex = 403
        ' Label189
        Label189.AutoSize = True
        Label189.Location = New System.Drawing.Point(815, 465)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(67, 17)
        Label189.TabIndex = 402
        Label189.Text = "Label189"
        ' TextBox190
        TextBox190.Location = New System.Drawing.Point(857, 486)
        TextBox190.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox190.Name = "TextBox190"
        TextBox190.Size = New System.Drawing.Size(69, 22)
        TextBox190.TabIndex = 405
        ' Label190
        Label190.AutoSize = True
        Label190.Location = New System.Drawing.Point(815, 487)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(67, 17)
        Label190.TabIndex = 404
        Label190.Text = "Label190"
        ' TextBox191
        TextBox191.Location = New System.Drawing.Point(857, 507)
        TextBox191.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox191.Name = "TextBox191"
        TextBox191.Size = New System.Drawing.Size(69, 22)
        TextBox191.TabIndex = 407
        ' Label191
        Label191.AutoSize = True
        Label191.Location = New System.Drawing.Point(815, 508)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(67, 17)
        Label191.TabIndex = 406
        Label191.Text = "Label191"
        ' TextBox192
        TextBox192.Location = New System.Drawing.Point(857, 529)
        TextBox192.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox192.Name = "TextBox192"
        TextBox192.Size = New System.Drawing.Size(69, 22)
        TextBox192.TabIndex = 409
        ' Label192
        Label192.AutoSize = True
        Label192.Location = New System.Drawing.Point(815, 530)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(67, 17)
        Label192.TabIndex = 408
        Label192.Text = "Label192"
        ' TextBox193
        TextBox193.Location = New System.Drawing.Point(975, 31)
        TextBox193.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox193.Name = "TextBox193"
        TextBox193.Size = New System.Drawing.Size(69, 22)
        TextBox193.TabIndex = 411
        ' Label193
        Label193.AutoSize = True
        Label193.Location = New System.Drawing.Point(932, 33)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(67, 17)
        Label193.TabIndex = 410
        Label193.Text = "Label193"
        ' TextBox194
        TextBox194.Location = New System.Drawing.Point(975, 53)
        TextBox194.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        TextBox194.Name = "TextBox194"
        TextBox194.Size = New System.Drawing.Size(69, 22)
        TextBox194.TabIndex = 413
    End Sub
End Class
