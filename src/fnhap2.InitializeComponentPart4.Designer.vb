Partial Class fnhap2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(932, 54)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(67, 17)
        Me.Label194.TabIndex = 412
        Me.Label194.Text = "Label194"
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(975, 74)
        Me.TextBox195.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(69, 22)
        Me.TextBox195.TabIndex = 415
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(932, 76)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(67, 17)
        Me.Label195.TabIndex = 414
        Me.Label195.Text = "Label195"
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(975, 96)
        Me.TextBox196.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(69, 22)
        Me.TextBox196.TabIndex = 417
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(932, 97)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(67, 17)
        Me.Label196.TabIndex = 416
        Me.Label196.Text = "Label196"
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(975, 118)
        Me.TextBox197.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(69, 22)
        Me.TextBox197.TabIndex = 419
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(932, 119)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(67, 17)
        Me.Label197.TabIndex = 418
        Me.Label197.Text = "Label197"
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(975, 139)
        Me.TextBox198.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(69, 22)
        Me.TextBox198.TabIndex = 421
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(932, 140)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(67, 17)
        Me.Label198.TabIndex = 420
        Me.Label198.Text = "Label198"
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(975, 161)
        Me.TextBox199.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(69, 22)
        Me.TextBox199.TabIndex = 423
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(932, 162)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(67, 17)
        Me.Label199.TabIndex = 422
        Me.Label199.Text = "Label199"
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(975, 182)
        Me.TextBox200.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(69, 22)
        Me.TextBox200.TabIndex = 425
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(932, 183)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(67, 17)
        Me.Label200.TabIndex = 424
        Me.Label200.Text = "Label200"
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(975, 204)
        Me.TextBox201.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(69, 22)
        Me.TextBox201.TabIndex = 427
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(932, 206)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(67, 17)
        Me.Label201.TabIndex = 426
        Me.Label201.Text = "Label201"
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(975, 225)
        Me.TextBox202.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(69, 22)
        Me.TextBox202.TabIndex = 429
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(932, 228)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(67, 17)
        Me.Label202.TabIndex = 428
        Me.Label202.Text = "Label202"
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(975, 247)
        Me.TextBox203.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(69, 22)
        Me.TextBox203.TabIndex = 431
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(932, 249)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(67, 17)
        Me.Label203.TabIndex = 430
        Me.Label203.Text = "Label203"
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(975, 268)
        Me.TextBox204.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(69, 22)
        Me.TextBox204.TabIndex = 433
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(932, 271)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(67, 17)
        Me.Label204.TabIndex = 432
        Me.Label204.Text = "Label204"
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(975, 290)
        Me.TextBox205.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(69, 22)
        Me.TextBox205.TabIndex = 435
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(932, 292)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(67, 17)
        Me.Label205.TabIndex = 434
        Me.Label205.Text = "Label205"
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(975, 311)
        Me.TextBox206.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(69, 22)
        Me.TextBox206.TabIndex = 437
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(932, 314)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(67, 17)
        Me.Label206.TabIndex = 436
        Me.Label206.Text = "Label206"
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(975, 334)
        Me.TextBox207.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(69, 22)
        Me.TextBox207.TabIndex = 439
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(932, 335)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(67, 17)
        Me.Label207.TabIndex = 438
        Me.Label207.Text = "Label207"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(975, 356)
        Me.TextBox208.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(68, 22)
        Me.TextBox208.TabIndex = 441
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(935, 357)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(67, 17)
        Me.Label208.TabIndex = 440
        Me.Label208.Text = "Label208"
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(975, 377)
        Me.TextBox209.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(68, 22)
        Me.TextBox209.TabIndex = 443
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(935, 378)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(67, 17)
        Me.Label209.TabIndex = 442
        Me.Label209.Text = "Label209"
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(975, 399)
        Me.TextBox210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(68, 22)
        Me.TextBox210.TabIndex = 445
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(935, 400)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(67, 17)
        Me.Label210.TabIndex = 444
        Me.Label210.Text = "Label210"
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(975, 420)
        Me.TextBox211.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(68, 22)
        Me.TextBox211.TabIndex = 447
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(935, 422)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(67, 17)
        Me.Label211.TabIndex = 446
        Me.Label211.Text = "Label211"
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(975, 442)
        Me.TextBox212.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(68, 22)
        Me.TextBox212.TabIndex = 449
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(935, 444)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(67, 17)
        Me.Label212.TabIndex = 448
        Me.Label212.Text = "Label212"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(975, 464)
        Me.TextBox213.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(68, 22)
        Me.TextBox213.TabIndex = 451
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(935, 465)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(67, 17)
        Me.Label213.TabIndex = 450
        Me.Label213.Text = "Label213"
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(975, 486)
        Me.TextBox214.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(68, 22)
        Me.TextBox214.TabIndex = 453
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(935, 487)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(67, 17)
        Me.Label214.TabIndex = 452
        Me.Label214.Text = "Label214"
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(975, 507)
        Me.TextBox215.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(68, 22)
        Me.TextBox215.TabIndex = 455
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(935, 508)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(67, 17)
        Me.Label215.TabIndex = 454
        Me.Label215.Text = "Label215"
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(975, 529)
        Me.TextBox216.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(68, 22)
        Me.TextBox216.TabIndex = 457
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(935, 530)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(67, 17)
        Me.Label216.TabIndex = 456
        Me.Label216.Text = "Label216"
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(1089, 30)
        Me.TextBox217.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(68, 22)
        Me.TextBox217.TabIndex = 459
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(1049, 31)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(67, 17)
        Me.Label217.TabIndex = 458
        Me.Label217.Text = "Label217"
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(1089, 52)
        Me.TextBox218.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(68, 22)
        Me.TextBox218.TabIndex = 461
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(1049, 53)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(67, 17)
        Me.Label218.TabIndex = 460
        Me.Label218.Text = "Label218"
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(1089, 73)
        Me.TextBox219.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(68, 22)
        Me.TextBox219.TabIndex = 463
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(1049, 74)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(67, 17)
        Me.Label219.TabIndex = 462
        Me.Label219.Text = "Label219"
        '
        'TextBox220
        '
        Me.TextBox220.Location = New System.Drawing.Point(1089, 95)
        Me.TextBox220.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(68, 22)
        Me.TextBox220.TabIndex = 465
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(1049, 96)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(67, 17)
        Me.Label220.TabIndex = 464
        Me.Label220.Text = "Label220"
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(1089, 116)
        Me.TextBox221.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(68, 22)
        Me.TextBox221.TabIndex = 467
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(1049, 118)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(67, 17)
        Me.Label221.TabIndex = 466
        Me.Label221.Text = "Label221"
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(1089, 138)
        Me.TextBox222.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(68, 22)
        Me.TextBox222.TabIndex = 469
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(1049, 139)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(67, 17)
        Me.Label222.TabIndex = 468
        Me.Label222.Text = "Label222"
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(1089, 159)
        Me.TextBox223.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(68, 22)
        Me.TextBox223.TabIndex = 471
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(1049, 161)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(67, 17)
        Me.Label223.TabIndex = 470
        Me.Label223.Text = "Label223"
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(1089, 181)
        Me.TextBox224.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(68, 22)
        Me.TextBox224.TabIndex = 473
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(1049, 182)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(67, 17)
        Me.Label224.TabIndex = 472
        Me.Label224.Text = "Label224"
        '
        'TextBox225
        '
        Me.TextBox225.Location = New System.Drawing.Point(1089, 202)
        Me.TextBox225.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(68, 22)
        Me.TextBox225.TabIndex = 475
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(1049, 204)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(67, 17)
        Me.Label225.TabIndex = 474
        Me.Label225.Text = "Label225"
        '
        'TextBox226
        '
        Me.TextBox226.Location = New System.Drawing.Point(1089, 224)
        Me.TextBox226.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(68, 22)
        Me.TextBox226.TabIndex = 477
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(1049, 225)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(67, 17)
        Me.Label226.TabIndex = 476
        Me.Label226.Text = "Label226"
        '
        'TextBox227
        '
        Me.TextBox227.Location = New System.Drawing.Point(1089, 246)
        Me.TextBox227.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(68, 22)
        Me.TextBox227.TabIndex = 479
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(1049, 247)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(67, 17)
        Me.Label227.TabIndex = 478
        Me.Label227.Text = "Label227"
        '
        'TextBox228
        '
        Me.TextBox228.Location = New System.Drawing.Point(1089, 267)
        Me.TextBox228.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(68, 22)
        Me.TextBox228.TabIndex = 481
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(1049, 268)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(67, 17)
        Me.Label228.TabIndex = 480
        Me.Label228.Text = "Label228"
        '
        'TextBox229
        '
        Me.TextBox229.Location = New System.Drawing.Point(1089, 289)
        Me.TextBox229.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(68, 22)
        Me.TextBox229.TabIndex = 483
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(1049, 290)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(67, 17)
        Me.Label229.TabIndex = 482
        Me.Label229.Text = "Label229"
        '
        'TextBox230
        '
        Me.TextBox230.Location = New System.Drawing.Point(1089, 310)
        Me.TextBox230.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(68, 22)
        Me.TextBox230.TabIndex = 485
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(1049, 311)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(67, 17)
        Me.Label230.TabIndex = 484
        Me.Label230.Text = "Label230"
        '
        'TextBox231
        '
        Me.TextBox231.Location = New System.Drawing.Point(1088, 332)
        Me.TextBox231.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(69, 22)
        Me.TextBox231.TabIndex = 487
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(1047, 334)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(67, 17)
        Me.Label231.TabIndex = 486
        Me.Label231.Text = "Label231"
        '
        'TextBox232
        '
        Me.TextBox232.Location = New System.Drawing.Point(1088, 353)
        Me.TextBox232.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(69, 22)
        Me.TextBox232.TabIndex = 489
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(1047, 356)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(67, 17)
        Me.Label232.TabIndex = 488
        Me.Label232.Text = "Label232"
        '
        'TextBox233
        '
        Me.TextBox233.Location = New System.Drawing.Point(1088, 375)
        Me.TextBox233.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(69, 22)
        Me.TextBox233.TabIndex = 491
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(1047, 377)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(67, 17)
        Me.Label233.TabIndex = 490
        Me.Label233.Text = "Label233"
        '
        'TextBox234
        '
        Me.TextBox234.Location = New System.Drawing.Point(1088, 396)
        Me.TextBox234.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(69, 22)
        Me.TextBox234.TabIndex = 493
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(1047, 399)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(67, 17)
        Me.Label234.TabIndex = 492
        Me.Label234.Text = "Label234"
        '
        'TextBox235
        '
        Me.TextBox235.Location = New System.Drawing.Point(1088, 418)
        Me.TextBox235.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(69, 22)
        Me.TextBox235.TabIndex = 495
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(1047, 420)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(67, 17)
        Me.Label235.TabIndex = 494
        Me.Label235.Text = "Label235"
        '
        'TextBox236
        '
        Me.TextBox236.Location = New System.Drawing.Point(1088, 439)
        Me.TextBox236.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(69, 22)
        Me.TextBox236.TabIndex = 497
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(1047, 442)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(67, 17)
        Me.Label236.TabIndex = 496
        Me.Label236.Text = "Label236"
        '
        'TextBox237
        '
        Me.TextBox237.Location = New System.Drawing.Point(1088, 462)
        Me.TextBox237.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(69, 22)
        Me.TextBox237.TabIndex = 499
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(1047, 463)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(67, 17)
        Me.Label237.TabIndex = 498
        Me.Label237.Text = "Label237"
        '
        'TextBox238
        '
        Me.TextBox238.Location = New System.Drawing.Point(1088, 484)
        Me.TextBox238.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(69, 22)
        Me.TextBox238.TabIndex = 501
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(1047, 485)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(67, 17)
        Me.Label238.TabIndex = 500
        Me.Label238.Text = "Label238"
        '
        'TextBox239
        '
        Me.TextBox239.Location = New System.Drawing.Point(1088, 505)
        Me.TextBox239.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(69, 22)
        Me.TextBox239.TabIndex = 503
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(1047, 506)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(67, 17)
        Me.Label239.TabIndex = 502
        Me.Label239.Text = "Label239"
        '
        'TextBox240
        '
        Me.TextBox240.Location = New System.Drawing.Point(1088, 527)
        Me.TextBox240.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(69, 22)
        Me.TextBox240.TabIndex = 505
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(1047, 528)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(67, 17)
        Me.Label240.TabIndex = 504
        Me.Label240.Text = "Label240"
        '
        'TextBox241
        '
        Me.TextBox241.Location = New System.Drawing.Point(1207, 28)
        Me.TextBox241.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(69, 22)
        Me.TextBox241.TabIndex = 507
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(1165, 31)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(67, 17)
        Me.Label241.TabIndex = 506
        Me.Label241.Text = "Label241"
        '
        'Btim
        '
        Me.Btim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btim.Location = New System.Drawing.Point(653, 2)
        Me.Btim.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Btim.Name = "Btim"
        Me.Btim.Size = New System.Drawing.Size(60, 23)
        Me.Btim.TabIndex = 526
        Me.Btim.Text = "Tìm"
        Me.Btim.UseVisualStyleBackColor = True
        '
        'Bxoa
        '
        Me.Bxoa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bxoa.Location = New System.Drawing.Point(589, 2)
        Me.Bxoa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bxoa.Name = "Bxoa"
        Me.Bxoa.Size = New System.Drawing.Size(60, 23)
        Me.Bxoa.TabIndex = 525
        Me.Bxoa.Text = "Xóa"
        Me.Bxoa.UseVisualStyleBackColor = True
        '
        'exitnow
        '
        Me.exitnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitnow.Location = New System.Drawing.Point(1127, 2)
        Me.exitnow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.exitnow.Name = "exitnow"
        Me.exitnow.Size = New System.Drawing.Size(72, 23)
        Me.exitnow.TabIndex = 524
        Me.exitnow.Text = "Thoát"
        Me.exitnow.UseVisualStyleBackColor = True
        '
        'Bghi
        '
        Me.Bghi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bghi.Location = New System.Drawing.Point(521, 2)
        Me.Bghi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bghi.Name = "Bghi"
        Me.Bghi.Size = New System.Drawing.Size(60, 23)
        Me.Bghi.TabIndex = 523
        Me.Bghi.Text = "Ghi"
        Me.Bghi.UseVisualStyleBackColor = True
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(1061, 2)
        Me.Last.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(47, 23)
        Me.Last.TabIndex = 522
        Me.Last.Text = ">|"
        Me.Last.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forward.Location = New System.Drawing.Point(1008, 2)
        Me.Forward.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(47, 23)
        Me.Forward.TabIndex = 521
        Me.Forward.Text = ">"
        Me.Forward.UseVisualStyleBackColor = True
        '
        'Previous
        '
        Me.Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Previous.Location = New System.Drawing.Point(952, 2)
        Me.Previous.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(47, 23)
        Me.Previous.TabIndex = 520
        Me.Previous.Text = "<"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'First
        '
        Me.First.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.First.Location = New System.Drawing.Point(900, 2)
        Me.First.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.First.Name = "First"
        Me.First.Size = New System.Drawing.Size(47, 23)
        Me.First.TabIndex = 519
        Me.First.Text = "|<"
        Me.First.UseVisualStyleBackColor = True
        '
        'Bthem
        '
        Me.Bthem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bthem.Location = New System.Drawing.Point(431, 2)
        Me.Bthem.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bthem.Name = "Bthem"
        Me.Bthem.Size = New System.Drawing.Size(75, 23)
        Me.Bthem.TabIndex = 518
        Me.Bthem.Text = "Thêm"
        Me.Bthem.UseVisualStyleBackColor = True
        '
        'thung
        '
        Me.thung.Controls.Add(Me.bthungt)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Location = New System.Drawing.Point(3, 5)
        Me.thung.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(1333, 594)
        Me.thung.TabIndex = 528
        Me.thung.Visible = False
        '
        'bthungt
        '
        Me.bthungt.Location = New System.Drawing.Point(1170, 533)
        Me.bthungt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bthungt.Name = "bthungt"
        Me.bthungt.Size = New System.Drawing.Size(103, 38)
        Me.bthungt.TabIndex = 1
        Me.bthungt.Text = "Quay lại"
        Me.bthungt.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.Location = New System.Drawing.Point(20, 5)
        Me.dluoi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.ReadOnly = True
        Me.dluoi.RowTemplate.Height = 28
        Me.dluoi.Size = New System.Drawing.Size(1293, 494)
        Me.dluoi.TabIndex = 0
        '
        'Bshowdata
        '
        Me.Bshowdata.Location = New System.Drawing.Point(725, 2)
        Me.Bshowdata.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bshowdata.Name = "Bshowdata"
        Me.Bshowdata.Size = New System.Drawing.Size(141, 23)
        Me.Bshowdata.TabIndex = 529
        Me.Bshowdata.Text = "Danh sách"
        Me.Bshowdata.UseVisualStyleBackColor = True
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(1169, 215)
        Me.Tid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(89, 22)
        Me.Tid.TabIndex = 530
        Me.Tid.Visible = False
        '
        'fnhap2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1351, 613)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tid)
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.Btim)
        Me.Controls.Add(Me.Bxoa)
        Me.Controls.Add(Me.exitnow)
        Me.Controls.Add(Me.Bghi)
        Me.Controls.Add(Me.Last)
        Me.Controls.Add(Me.Forward)
        Me.Controls.Add(Me.Previous)
        Me.Controls.Add(Me.First)
        Me.Controls.Add(Me.Bthem)
        Me.Controls.Add(Me.TextBox241)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.TextBox240)
        Me.Controls.Add(Me.Label240)
        Me.Controls.Add(Me.TextBox239)
        Me.Controls.Add(Me.Label239)
        Me.Controls.Add(Me.TextBox238)
        Me.Controls.Add(Me.Label238)
        Me.Controls.Add(Me.TextBox237)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.TextBox236)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.TextBox235)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.TextBox234)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.TextBox233)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.TextBox232)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.TextBox231)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.TextBox230)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.TextBox229)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.TextBox228)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.TextBox227)
        Me.Controls.Add(Me.Label227)
        Me.Controls.Add(Me.TextBox226)
        Me.Controls.Add(Me.Label226)
        Me.Controls.Add(Me.TextBox225)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.TextBox224)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.TextBox223)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.TextBox222)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.TextBox221)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.TextBox220)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.TextBox219)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.TextBox218)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.TextBox217)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.TextBox216)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.TextBox215)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.TextBox214)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.TextBox213)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.TextBox212)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.TextBox211)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.TextBox210)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.TextBox205)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.TextBox204)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.TextBox203)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.Label142)
    End Sub
End Class
