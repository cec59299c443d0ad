Partial Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'lblM108
        '
        Me.lblM108.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM108.Location = New System.Drawing.Point(660, 480)
        Me.lblM108.Name = "lblM108"
        Me.lblM108.Size = New System.Drawing.Size(90, 16)
        Me.lblM108.TabIndex = 474
        Me.lblM108.Tag = "0"
        Me.lblM108.Text = "名称 :"
        Me.lblM108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC109
        '
        Me.txtC109.Location = New System.Drawing.Point(775, 497)
        Me.txtC109.MaxLength = 3
        Me.txtC109.Name = "txtC109"
        Me.txtC109.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC109.NnsDecimal = 0
        Me.txtC109.NnsDefault = ""
        Me.txtC109.NnsErrValue = False
        Me.txtC109.NnsExitCheck = True
        Me.txtC109.NnsFormat = ""
        Me.txtC109.NnsMaxByte = 3
        Me.txtC109.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC109.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC109.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC109.NnsMsg = ""
        Me.txtC109.NnsNextFocus = True
        Me.txtC109.NnsOnlyChar = ""
        Me.txtC109.NnsSelAll = True
        Me.txtC109.Nnsﾏｲﾅｽ = False
        Me.txtC109.Size = New System.Drawing.Size(26, 19)
        Me.txtC109.TabIndex = 476
        Me.txtC109.Tag = "0"
        Me.txtC109.Text = "123"
        Me.txtC109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM109
        '
        Me.ChkM109.AutoSize = True
        Me.ChkM109.Location = New System.Drawing.Point(806, 502)
        Me.ChkM109.Name = "ChkM109"
        Me.ChkM109.Size = New System.Drawing.Size(15, 14)
        Me.ChkM109.TabIndex = 477
        Me.ChkM109.Tag = "0"
        Me.ChkM109.UseVisualStyleBackColor = True
        Me.ChkM109.Visible = False
        '
        'ChkT109
        '
        Me.ChkT109.AutoSize = True
        Me.ChkT109.Location = New System.Drawing.Point(755, 502)
        Me.ChkT109.Name = "ChkT109"
        Me.ChkT109.Size = New System.Drawing.Size(15, 14)
        Me.ChkT109.TabIndex = 475
        Me.ChkT109.Tag = "0"
        Me.ChkT109.UseVisualStyleBackColor = True
        '
        'lblM109
        '
        Me.lblM109.AutoEllipsis = True
        Me.lblM109.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM109.Location = New System.Drawing.Point(660, 500)
        Me.lblM109.Name = "lblM109"
        Me.lblM109.Size = New System.Drawing.Size(90, 16)
        Me.lblM109.TabIndex = 478
        Me.lblM109.Tag = "0"
        Me.lblM109.Text = "名称 :"
        Me.lblM109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC110
        '
        Me.txtC110.Location = New System.Drawing.Point(775, 517)
        Me.txtC110.MaxLength = 3
        Me.txtC110.Name = "txtC110"
        Me.txtC110.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC110.NnsDecimal = 0
        Me.txtC110.NnsDefault = ""
        Me.txtC110.NnsErrValue = False
        Me.txtC110.NnsExitCheck = True
        Me.txtC110.NnsFormat = ""
        Me.txtC110.NnsMaxByte = 3
        Me.txtC110.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC110.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC110.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC110.NnsMsg = ""
        Me.txtC110.NnsNextFocus = True
        Me.txtC110.NnsOnlyChar = ""
        Me.txtC110.NnsSelAll = True
        Me.txtC110.Nnsﾏｲﾅｽ = False
        Me.txtC110.Size = New System.Drawing.Size(26, 19)
        Me.txtC110.TabIndex = 480
        Me.txtC110.Tag = "0"
        Me.txtC110.Text = "123"
        Me.txtC110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM110
        '
        Me.ChkM110.AutoSize = True
        Me.ChkM110.Location = New System.Drawing.Point(806, 522)
        Me.ChkM110.Name = "ChkM110"
        Me.ChkM110.Size = New System.Drawing.Size(15, 14)
        Me.ChkM110.TabIndex = 481
        Me.ChkM110.Tag = "0"
        Me.ChkM110.UseVisualStyleBackColor = True
        Me.ChkM110.Visible = False
        '
        'ChkT110
        '
        Me.ChkT110.AutoSize = True
        Me.ChkT110.Location = New System.Drawing.Point(755, 522)
        Me.ChkT110.Name = "ChkT110"
        Me.ChkT110.Size = New System.Drawing.Size(15, 14)
        Me.ChkT110.TabIndex = 479
        Me.ChkT110.Tag = "0"
        Me.ChkT110.UseVisualStyleBackColor = True
        '
        'lblM110
        '
        Me.lblM110.AutoEllipsis = True
        Me.lblM110.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM110.Location = New System.Drawing.Point(660, 520)
        Me.lblM110.Name = "lblM110"
        Me.lblM110.Size = New System.Drawing.Size(90, 16)
        Me.lblM110.TabIndex = 482
        Me.lblM110.Tag = "0"
        Me.lblM110.Text = "名称 :"
        Me.lblM110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC111
        '
        Me.txtC111.Location = New System.Drawing.Point(775, 537)
        Me.txtC111.MaxLength = 3
        Me.txtC111.Name = "txtC111"
        Me.txtC111.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC111.NnsDecimal = 0
        Me.txtC111.NnsDefault = ""
        Me.txtC111.NnsErrValue = False
        Me.txtC111.NnsExitCheck = True
        Me.txtC111.NnsFormat = ""
        Me.txtC111.NnsMaxByte = 3
        Me.txtC111.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC111.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC111.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC111.NnsMsg = ""
        Me.txtC111.NnsNextFocus = True
        Me.txtC111.NnsOnlyChar = ""
        Me.txtC111.NnsSelAll = True
        Me.txtC111.Nnsﾏｲﾅｽ = False
        Me.txtC111.Size = New System.Drawing.Size(26, 19)
        Me.txtC111.TabIndex = 484
        Me.txtC111.Tag = "0"
        Me.txtC111.Text = "123"
        Me.txtC111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM111
        '
        Me.ChkM111.AutoSize = True
        Me.ChkM111.Location = New System.Drawing.Point(806, 542)
        Me.ChkM111.Name = "ChkM111"
        Me.ChkM111.Size = New System.Drawing.Size(15, 14)
        Me.ChkM111.TabIndex = 485
        Me.ChkM111.Tag = "0"
        Me.ChkM111.UseVisualStyleBackColor = True
        Me.ChkM111.Visible = False
        '
        'ChkT111
        '
        Me.ChkT111.AutoSize = True
        Me.ChkT111.Location = New System.Drawing.Point(755, 542)
        Me.ChkT111.Name = "ChkT111"
        Me.ChkT111.Size = New System.Drawing.Size(15, 14)
        Me.ChkT111.TabIndex = 483
        Me.ChkT111.Tag = "0"
        Me.ChkT111.UseVisualStyleBackColor = True
        '
        'lblM111
        '
        Me.lblM111.AutoEllipsis = True
        Me.lblM111.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM111.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM111.Location = New System.Drawing.Point(660, 540)
        Me.lblM111.Name = "lblM111"
        Me.lblM111.Size = New System.Drawing.Size(90, 16)
        Me.lblM111.TabIndex = 486
        Me.lblM111.Tag = "0"
        Me.lblM111.Text = "名称 :"
        Me.lblM111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(967, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 12)
        Me.Label8.TabIndex = 489
        Me.Label8.Text = "ＭＦﾁｪｯｸ"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(929, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 12)
        Me.Label9.TabIndex = 488
        Me.Label9.Text = "列"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(876, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 12)
        Me.Label10.TabIndex = 487
        Me.Label10.Text = "対象"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC112
        '
        Me.txtC112.Location = New System.Drawing.Point(775, 557)
        Me.txtC112.MaxLength = 3
        Me.txtC112.Name = "txtC112"
        Me.txtC112.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC112.NnsDecimal = 0
        Me.txtC112.NnsDefault = ""
        Me.txtC112.NnsErrValue = False
        Me.txtC112.NnsExitCheck = True
        Me.txtC112.NnsFormat = ""
        Me.txtC112.NnsMaxByte = 3
        Me.txtC112.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC112.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC112.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC112.NnsMsg = ""
        Me.txtC112.NnsNextFocus = True
        Me.txtC112.NnsOnlyChar = ""
        Me.txtC112.NnsSelAll = True
        Me.txtC112.Nnsﾏｲﾅｽ = False
        Me.txtC112.Size = New System.Drawing.Size(26, 19)
        Me.txtC112.TabIndex = 491
        Me.txtC112.Tag = "0"
        Me.txtC112.Text = "123"
        Me.txtC112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM112
        '
        Me.ChkM112.AutoSize = True
        Me.ChkM112.Location = New System.Drawing.Point(806, 562)
        Me.ChkM112.Name = "ChkM112"
        Me.ChkM112.Size = New System.Drawing.Size(15, 14)
        Me.ChkM112.TabIndex = 492
        Me.ChkM112.Tag = "0"
        Me.ChkM112.UseVisualStyleBackColor = True
        Me.ChkM112.Visible = False
        '
        'ChkT112
        '
        Me.ChkT112.AutoSize = True
        Me.ChkT112.Location = New System.Drawing.Point(755, 562)
        Me.ChkT112.Name = "ChkT112"
        Me.ChkT112.Size = New System.Drawing.Size(15, 14)
        Me.ChkT112.TabIndex = 490
        Me.ChkT112.Tag = "0"
        Me.ChkT112.UseVisualStyleBackColor = True
        '
        'lblM112
        '
        Me.lblM112.AutoEllipsis = True
        Me.lblM112.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM112.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM112.Location = New System.Drawing.Point(660, 560)
        Me.lblM112.Name = "lblM112"
        Me.lblM112.Size = New System.Drawing.Size(90, 16)
        Me.lblM112.TabIndex = 493
        Me.lblM112.Tag = "0"
        Me.lblM112.Text = "名称 :"
        Me.lblM112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC114
        '
        Me.txtC114.Location = New System.Drawing.Point(775, 597)
        Me.txtC114.MaxLength = 3
        Me.txtC114.Name = "txtC114"
        Me.txtC114.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC114.NnsDecimal = 0
        Me.txtC114.NnsDefault = ""
        Me.txtC114.NnsErrValue = False
        Me.txtC114.NnsExitCheck = True
        Me.txtC114.NnsFormat = ""
        Me.txtC114.NnsMaxByte = 3
        Me.txtC114.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC114.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC114.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC114.NnsMsg = ""
        Me.txtC114.NnsNextFocus = True
        Me.txtC114.NnsOnlyChar = ""
        Me.txtC114.NnsSelAll = True
        Me.txtC114.Nnsﾏｲﾅｽ = False
        Me.txtC114.Size = New System.Drawing.Size(26, 19)
        Me.txtC114.TabIndex = 499
        Me.txtC114.Tag = "0"
        Me.txtC114.Text = "123"
        Me.txtC114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM114
        '
        Me.ChkM114.AutoSize = True
        Me.ChkM114.Location = New System.Drawing.Point(806, 602)
        Me.ChkM114.Name = "ChkM114"
        Me.ChkM114.Size = New System.Drawing.Size(15, 14)
        Me.ChkM114.TabIndex = 500
        Me.ChkM114.Tag = "0"
        Me.ChkM114.UseVisualStyleBackColor = True
        '
        'ChkT114
        '
        Me.ChkT114.AutoSize = True
        Me.ChkT114.Location = New System.Drawing.Point(755, 602)
        Me.ChkT114.Name = "ChkT114"
        Me.ChkT114.Size = New System.Drawing.Size(15, 14)
        Me.ChkT114.TabIndex = 498
        Me.ChkT114.Tag = "0"
        Me.ChkT114.UseVisualStyleBackColor = True
        '
        'lblM114
        '
        Me.lblM114.AutoEllipsis = True
        Me.lblM114.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM114.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM114.Location = New System.Drawing.Point(660, 600)
        Me.lblM114.Name = "lblM114"
        Me.lblM114.Size = New System.Drawing.Size(90, 16)
        Me.lblM114.TabIndex = 501
        Me.lblM114.Tag = "0"
        Me.lblM114.Text = "名称 :"
        Me.lblM114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC113
        '
        Me.txtC113.Location = New System.Drawing.Point(775, 577)
        Me.txtC113.MaxLength = 3
        Me.txtC113.Name = "txtC113"
        Me.txtC113.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC113.NnsDecimal = 0
        Me.txtC113.NnsDefault = ""
        Me.txtC113.NnsErrValue = False
        Me.txtC113.NnsExitCheck = True
        Me.txtC113.NnsFormat = ""
        Me.txtC113.NnsMaxByte = 3
        Me.txtC113.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC113.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC113.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC113.NnsMsg = ""
        Me.txtC113.NnsNextFocus = True
        Me.txtC113.NnsOnlyChar = ""
        Me.txtC113.NnsSelAll = True
        Me.txtC113.Nnsﾏｲﾅｽ = False
        Me.txtC113.Size = New System.Drawing.Size(26, 19)
        Me.txtC113.TabIndex = 495
        Me.txtC113.Tag = "0"
        Me.txtC113.Text = "123"
        Me.txtC113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM113
        '
        Me.ChkM113.AutoSize = True
        Me.ChkM113.Location = New System.Drawing.Point(806, 582)
        Me.ChkM113.Name = "ChkM113"
        Me.ChkM113.Size = New System.Drawing.Size(15, 14)
        Me.ChkM113.TabIndex = 496
        Me.ChkM113.Tag = "0"
        Me.ChkM113.UseVisualStyleBackColor = True
        '
        'ChkT113
        '
        Me.ChkT113.AutoSize = True
        Me.ChkT113.Location = New System.Drawing.Point(755, 582)
        Me.ChkT113.Name = "ChkT113"
        Me.ChkT113.Size = New System.Drawing.Size(15, 14)
        Me.ChkT113.TabIndex = 494
        Me.ChkT113.Tag = "0"
        Me.ChkT113.UseVisualStyleBackColor = True
        '
        'lblM113
        '
        Me.lblM113.AutoEllipsis = True
        Me.lblM113.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM113.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM113.Location = New System.Drawing.Point(660, 580)
        Me.lblM113.Name = "lblM113"
        Me.lblM113.Size = New System.Drawing.Size(90, 16)
        Me.lblM113.TabIndex = 497
        Me.lblM113.Tag = "0"
        Me.lblM113.Text = "名称 :"
        Me.lblM113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC118
        '
        Me.txtC118.Location = New System.Drawing.Point(941, 218)
        Me.txtC118.MaxLength = 3
        Me.txtC118.Name = "txtC118"
        Me.txtC118.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC118.NnsDecimal = 0
        Me.txtC118.NnsDefault = ""
        Me.txtC118.NnsErrValue = False
        Me.txtC118.NnsExitCheck = True
        Me.txtC118.NnsFormat = ""
        Me.txtC118.NnsMaxByte = 3
        Me.txtC118.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC118.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC118.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC118.NnsMsg = ""
        Me.txtC118.NnsNextFocus = True
        Me.txtC118.NnsOnlyChar = ""
        Me.txtC118.NnsSelAll = True
        Me.txtC118.Nnsﾏｲﾅｽ = False
        Me.txtC118.Size = New System.Drawing.Size(26, 19)
        Me.txtC118.TabIndex = 515
        Me.txtC118.Tag = "0"
        Me.txtC118.Text = "123"
        Me.txtC118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM118
        '
        Me.ChkM118.AutoSize = True
        Me.ChkM118.Location = New System.Drawing.Point(973, 223)
        Me.ChkM118.Name = "ChkM118"
        Me.ChkM118.Size = New System.Drawing.Size(15, 14)
        Me.ChkM118.TabIndex = 516
        Me.ChkM118.Tag = "0"
        Me.ChkM118.UseVisualStyleBackColor = True
        Me.ChkM118.Visible = False
        '
        'ChkT118
        '
        Me.ChkT118.AutoSize = True
        Me.ChkT118.Location = New System.Drawing.Point(921, 223)
        Me.ChkT118.Name = "ChkT118"
        Me.ChkT118.Size = New System.Drawing.Size(15, 14)
        Me.ChkT118.TabIndex = 514
        Me.ChkT118.Tag = "0"
        Me.ChkT118.UseVisualStyleBackColor = True
        '
        'lblM118
        '
        Me.lblM118.AutoEllipsis = True
        Me.lblM118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM118.Location = New System.Drawing.Point(823, 221)
        Me.lblM118.Name = "lblM118"
        Me.lblM118.Size = New System.Drawing.Size(90, 16)
        Me.lblM118.TabIndex = 517
        Me.lblM118.Tag = "0"
        Me.lblM118.Text = "名称 :"
        Me.lblM118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC117
        '
        Me.txtC117.Location = New System.Drawing.Point(941, 198)
        Me.txtC117.MaxLength = 3
        Me.txtC117.Name = "txtC117"
        Me.txtC117.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC117.NnsDecimal = 0
        Me.txtC117.NnsDefault = ""
        Me.txtC117.NnsErrValue = False
        Me.txtC117.NnsExitCheck = True
        Me.txtC117.NnsFormat = ""
        Me.txtC117.NnsMaxByte = 3
        Me.txtC117.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC117.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC117.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC117.NnsMsg = ""
        Me.txtC117.NnsNextFocus = True
        Me.txtC117.NnsOnlyChar = ""
        Me.txtC117.NnsSelAll = True
        Me.txtC117.Nnsﾏｲﾅｽ = False
        Me.txtC117.Size = New System.Drawing.Size(26, 19)
        Me.txtC117.TabIndex = 511
        Me.txtC117.Tag = "0"
        Me.txtC117.Text = "123"
        Me.txtC117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM117
        '
        Me.ChkM117.AutoSize = True
        Me.ChkM117.Location = New System.Drawing.Point(973, 203)
        Me.ChkM117.Name = "ChkM117"
        Me.ChkM117.Size = New System.Drawing.Size(15, 14)
        Me.ChkM117.TabIndex = 512
        Me.ChkM117.Tag = "0"
        Me.ChkM117.UseVisualStyleBackColor = True
        Me.ChkM117.Visible = False
        '
        'ChkT117
        '
        Me.ChkT117.AutoSize = True
        Me.ChkT117.Location = New System.Drawing.Point(921, 203)
        Me.ChkT117.Name = "ChkT117"
        Me.ChkT117.Size = New System.Drawing.Size(15, 14)
        Me.ChkT117.TabIndex = 510
        Me.ChkT117.Tag = "0"
        Me.ChkT117.UseVisualStyleBackColor = True
        '
        'lblM117
        '
        Me.lblM117.AutoEllipsis = True
        Me.lblM117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM117.Location = New System.Drawing.Point(823, 201)
        Me.lblM117.Name = "lblM117"
        Me.lblM117.Size = New System.Drawing.Size(90, 16)
        Me.lblM117.TabIndex = 513
        Me.lblM117.Tag = "0"
        Me.lblM117.Text = "名称 :"
        Me.lblM117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC116
        '
        Me.txtC116.Location = New System.Drawing.Point(941, 178)
        Me.txtC116.MaxLength = 3
        Me.txtC116.Name = "txtC116"
        Me.txtC116.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC116.NnsDecimal = 0
        Me.txtC116.NnsDefault = ""
        Me.txtC116.NnsErrValue = False
        Me.txtC116.NnsExitCheck = True
        Me.txtC116.NnsFormat = ""
        Me.txtC116.NnsMaxByte = 3
        Me.txtC116.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC116.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC116.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC116.NnsMsg = ""
        Me.txtC116.NnsNextFocus = True
        Me.txtC116.NnsOnlyChar = ""
        Me.txtC116.NnsSelAll = True
        Me.txtC116.Nnsﾏｲﾅｽ = False
        Me.txtC116.Size = New System.Drawing.Size(26, 19)
        Me.txtC116.TabIndex = 507
        Me.txtC116.Tag = "0"
        Me.txtC116.Text = "123"
        Me.txtC116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM116
        '
        Me.ChkM116.AutoSize = True
        Me.ChkM116.Location = New System.Drawing.Point(973, 183)
        Me.ChkM116.Name = "ChkM116"
        Me.ChkM116.Size = New System.Drawing.Size(15, 14)
        Me.ChkM116.TabIndex = 508
        Me.ChkM116.Tag = "0"
        Me.ChkM116.UseVisualStyleBackColor = True
        Me.ChkM116.Visible = False
        '
        'ChkT116
        '
        Me.ChkT116.AutoSize = True
        Me.ChkT116.Location = New System.Drawing.Point(921, 183)
        Me.ChkT116.Name = "ChkT116"
        Me.ChkT116.Size = New System.Drawing.Size(15, 14)
        Me.ChkT116.TabIndex = 506
        Me.ChkT116.Tag = "0"
        Me.ChkT116.UseVisualStyleBackColor = True
        '
        'lblM116
        '
        Me.lblM116.AutoEllipsis = True
        Me.lblM116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM116.Location = New System.Drawing.Point(823, 181)
        Me.lblM116.Name = "lblM116"
        Me.lblM116.Size = New System.Drawing.Size(90, 16)
        Me.lblM116.TabIndex = 509
        Me.lblM116.Tag = "0"
        Me.lblM116.Text = "名称 :"
        Me.lblM116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC115
        '
        Me.txtC115.Location = New System.Drawing.Point(775, 617)
        Me.txtC115.MaxLength = 3
        Me.txtC115.Name = "txtC115"
        Me.txtC115.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC115.NnsDecimal = 0
        Me.txtC115.NnsDefault = ""
        Me.txtC115.NnsErrValue = False
        Me.txtC115.NnsExitCheck = True
        Me.txtC115.NnsFormat = ""
        Me.txtC115.NnsMaxByte = 3
        Me.txtC115.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC115.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC115.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC115.NnsMsg = ""
        Me.txtC115.NnsNextFocus = True
        Me.txtC115.NnsOnlyChar = ""
        Me.txtC115.NnsSelAll = True
        Me.txtC115.Nnsﾏｲﾅｽ = False
        Me.txtC115.Size = New System.Drawing.Size(26, 19)
        Me.txtC115.TabIndex = 503
        Me.txtC115.Tag = "0"
        Me.txtC115.Text = "123"
        Me.txtC115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM115
        '
        Me.ChkM115.AutoSize = True
        Me.ChkM115.Location = New System.Drawing.Point(806, 622)
        Me.ChkM115.Name = "ChkM115"
        Me.ChkM115.Size = New System.Drawing.Size(15, 14)
        Me.ChkM115.TabIndex = 504
        Me.ChkM115.Tag = "0"
        Me.ChkM115.UseVisualStyleBackColor = True
        '
        'ChkT115
        '
        Me.ChkT115.AutoSize = True
        Me.ChkT115.Location = New System.Drawing.Point(755, 622)
        Me.ChkT115.Name = "ChkT115"
        Me.ChkT115.Size = New System.Drawing.Size(15, 14)
        Me.ChkT115.TabIndex = 502
        Me.ChkT115.Tag = "0"
        Me.ChkT115.UseVisualStyleBackColor = True
        '
        'lblM115
        '
        Me.lblM115.AutoEllipsis = True
        Me.lblM115.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM115.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM115.Location = New System.Drawing.Point(660, 620)
        Me.lblM115.Name = "lblM115"
        Me.lblM115.Size = New System.Drawing.Size(90, 16)
        Me.lblM115.TabIndex = 505
        Me.lblM115.Tag = "0"
        Me.lblM115.Text = "名称 :"
        Me.lblM115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC126
        '
        Me.txtC126.Location = New System.Drawing.Point(941, 378)
        Me.txtC126.MaxLength = 3
        Me.txtC126.Name = "txtC126"
        Me.txtC126.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC126.NnsDecimal = 0
        Me.txtC126.NnsDefault = ""
        Me.txtC126.NnsErrValue = False
        Me.txtC126.NnsExitCheck = True
        Me.txtC126.NnsFormat = ""
        Me.txtC126.NnsMaxByte = 3
        Me.txtC126.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC126.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC126.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC126.NnsMsg = ""
        Me.txtC126.NnsNextFocus = True
        Me.txtC126.NnsOnlyChar = ""
        Me.txtC126.NnsSelAll = True
        Me.txtC126.Nnsﾏｲﾅｽ = False
        Me.txtC126.Size = New System.Drawing.Size(26, 19)
        Me.txtC126.TabIndex = 547
        Me.txtC126.Tag = "0"
        Me.txtC126.Text = "123"
        Me.txtC126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC126.Visible = False
        '
        'ChkM126
        '
        Me.ChkM126.AutoSize = True
        Me.ChkM126.Location = New System.Drawing.Point(973, 383)
        Me.ChkM126.Name = "ChkM126"
        Me.ChkM126.Size = New System.Drawing.Size(15, 14)
        Me.ChkM126.TabIndex = 548
        Me.ChkM126.Tag = "0"
        Me.ChkM126.UseVisualStyleBackColor = True
        Me.ChkM126.Visible = False
        '
        'ChkT126
        '
        Me.ChkT126.AutoSize = True
        Me.ChkT126.Location = New System.Drawing.Point(921, 383)
        Me.ChkT126.Name = "ChkT126"
        Me.ChkT126.Size = New System.Drawing.Size(15, 14)
        Me.ChkT126.TabIndex = 546
        Me.ChkT126.Tag = "0"
        Me.ChkT126.UseVisualStyleBackColor = True
        Me.ChkT126.Visible = False
        '
        'lblM126
        '
        Me.lblM126.AutoEllipsis = True
        Me.lblM126.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM126.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM126.Location = New System.Drawing.Point(823, 381)
        Me.lblM126.Name = "lblM126"
        Me.lblM126.Size = New System.Drawing.Size(90, 16)
        Me.lblM126.TabIndex = 549
        Me.lblM126.Tag = "0"
        Me.lblM126.Text = "名称 :"
        Me.lblM126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM126.Visible = False
        '
        'txtC125
        '
        Me.txtC125.Location = New System.Drawing.Point(941, 358)
        Me.txtC125.MaxLength = 3
        Me.txtC125.Name = "txtC125"
        Me.txtC125.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC125.NnsDecimal = 0
        Me.txtC125.NnsDefault = ""
        Me.txtC125.NnsErrValue = False
        Me.txtC125.NnsExitCheck = True
        Me.txtC125.NnsFormat = ""
        Me.txtC125.NnsMaxByte = 3
        Me.txtC125.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC125.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC125.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC125.NnsMsg = ""
        Me.txtC125.NnsNextFocus = True
        Me.txtC125.NnsOnlyChar = ""
        Me.txtC125.NnsSelAll = True
        Me.txtC125.Nnsﾏｲﾅｽ = False
        Me.txtC125.Size = New System.Drawing.Size(26, 19)
        Me.txtC125.TabIndex = 543
        Me.txtC125.Tag = "0"
        Me.txtC125.Text = "123"
        Me.txtC125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC125.Visible = False
        '
        'ChkM125
        '
        Me.ChkM125.AutoSize = True
        Me.ChkM125.Location = New System.Drawing.Point(973, 363)
        Me.ChkM125.Name = "ChkM125"
        Me.ChkM125.Size = New System.Drawing.Size(15, 14)
        Me.ChkM125.TabIndex = 544
        Me.ChkM125.Tag = "0"
        Me.ChkM125.UseVisualStyleBackColor = True
        Me.ChkM125.Visible = False
        '
        'ChkT125
        '
        Me.ChkT125.AutoSize = True
        Me.ChkT125.Location = New System.Drawing.Point(921, 363)
        Me.ChkT125.Name = "ChkT125"
        Me.ChkT125.Size = New System.Drawing.Size(15, 14)
        Me.ChkT125.TabIndex = 542
        Me.ChkT125.Tag = "0"
        Me.ChkT125.UseVisualStyleBackColor = True
        Me.ChkT125.Visible = False
        '
        'lblM125
        '
        Me.lblM125.AutoEllipsis = True
        Me.lblM125.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM125.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM125.Location = New System.Drawing.Point(823, 361)
        Me.lblM125.Name = "lblM125"
        Me.lblM125.Size = New System.Drawing.Size(90, 16)
        Me.lblM125.TabIndex = 545
        Me.lblM125.Tag = "0"
        Me.lblM125.Text = "名称 :"
        Me.lblM125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM125.Visible = False
        '
        'txtC124
        '
        Me.txtC124.Location = New System.Drawing.Point(941, 338)
        Me.txtC124.MaxLength = 3
        Me.txtC124.Name = "txtC124"
        Me.txtC124.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC124.NnsDecimal = 0
        Me.txtC124.NnsDefault = ""
        Me.txtC124.NnsErrValue = False
        Me.txtC124.NnsExitCheck = True
        Me.txtC124.NnsFormat = ""
        Me.txtC124.NnsMaxByte = 3
        Me.txtC124.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC124.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC124.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC124.NnsMsg = ""
        Me.txtC124.NnsNextFocus = True
        Me.txtC124.NnsOnlyChar = ""
        Me.txtC124.NnsSelAll = True
        Me.txtC124.Nnsﾏｲﾅｽ = False
        Me.txtC124.Size = New System.Drawing.Size(26, 19)
        Me.txtC124.TabIndex = 539
        Me.txtC124.Tag = "0"
        Me.txtC124.Text = "123"
        Me.txtC124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC124.Visible = False
        '
        'ChkM124
        '
        Me.ChkM124.AutoSize = True
        Me.ChkM124.Location = New System.Drawing.Point(973, 342)
        Me.ChkM124.Name = "ChkM124"
        Me.ChkM124.Size = New System.Drawing.Size(15, 14)
        Me.ChkM124.TabIndex = 540
        Me.ChkM124.Tag = "0"
        Me.ChkM124.UseVisualStyleBackColor = True
        Me.ChkM124.Visible = False
        '
        'ChkT124
        '
        Me.ChkT124.AutoSize = True
        Me.ChkT124.Location = New System.Drawing.Point(921, 342)
        Me.ChkT124.Name = "ChkT124"
        Me.ChkT124.Size = New System.Drawing.Size(15, 14)
        Me.ChkT124.TabIndex = 538
        Me.ChkT124.Tag = "0"
        Me.ChkT124.UseVisualStyleBackColor = True
        Me.ChkT124.Visible = False
        '
        'lblM124
        '
        Me.lblM124.AutoEllipsis = True
        Me.lblM124.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM124.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM124.Location = New System.Drawing.Point(823, 340)
        Me.lblM124.Name = "lblM124"
        Me.lblM124.Size = New System.Drawing.Size(90, 16)
        Me.lblM124.TabIndex = 541
        Me.lblM124.Tag = "0"
        Me.lblM124.Text = "名称 :"
        Me.lblM124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM124.Visible = False
        '
        'txtC123
        '
        Me.txtC123.Location = New System.Drawing.Point(941, 318)
        Me.txtC123.MaxLength = 3
        Me.txtC123.Name = "txtC123"
        Me.txtC123.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC123.NnsDecimal = 0
        Me.txtC123.NnsDefault = ""
        Me.txtC123.NnsErrValue = False
        Me.txtC123.NnsExitCheck = True
        Me.txtC123.NnsFormat = ""
        Me.txtC123.NnsMaxByte = 3
        Me.txtC123.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC123.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC123.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC123.NnsMsg = ""
        Me.txtC123.NnsNextFocus = True
        Me.txtC123.NnsOnlyChar = ""
        Me.txtC123.NnsSelAll = True
        Me.txtC123.Nnsﾏｲﾅｽ = False
        Me.txtC123.Size = New System.Drawing.Size(26, 19)
        Me.txtC123.TabIndex = 535
        Me.txtC123.Tag = "0"
        Me.txtC123.Text = "123"
        Me.txtC123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM123
        '
        Me.ChkM123.AutoSize = True
        Me.ChkM123.Location = New System.Drawing.Point(973, 323)
        Me.ChkM123.Name = "ChkM123"
        Me.ChkM123.Size = New System.Drawing.Size(15, 14)
        Me.ChkM123.TabIndex = 536
        Me.ChkM123.Tag = "0"
        Me.ChkM123.UseVisualStyleBackColor = True
        Me.ChkM123.Visible = False
        '
        'ChkT123
        '
        Me.ChkT123.AutoSize = True
        Me.ChkT123.Location = New System.Drawing.Point(921, 323)
        Me.ChkT123.Name = "ChkT123"
        Me.ChkT123.Size = New System.Drawing.Size(15, 14)
        Me.ChkT123.TabIndex = 534
        Me.ChkT123.Tag = "0"
        Me.ChkT123.UseVisualStyleBackColor = True
        '
        'lblM123
        '
        Me.lblM123.AutoEllipsis = True
        Me.lblM123.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM123.Location = New System.Drawing.Point(823, 321)
        Me.lblM123.Name = "lblM123"
        Me.lblM123.Size = New System.Drawing.Size(90, 16)
        Me.lblM123.TabIndex = 537
        Me.lblM123.Tag = "0"
        Me.lblM123.Text = "名称 :"
        Me.lblM123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC122
        '
        Me.txtC122.Location = New System.Drawing.Point(941, 298)
        Me.txtC122.MaxLength = 3
        Me.txtC122.Name = "txtC122"
        Me.txtC122.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC122.NnsDecimal = 0
        Me.txtC122.NnsDefault = ""
        Me.txtC122.NnsErrValue = False
        Me.txtC122.NnsExitCheck = True
        Me.txtC122.NnsFormat = ""
        Me.txtC122.NnsMaxByte = 3
        Me.txtC122.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC122.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC122.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC122.NnsMsg = ""
        Me.txtC122.NnsNextFocus = True
        Me.txtC122.NnsOnlyChar = ""
        Me.txtC122.NnsSelAll = True
        Me.txtC122.Nnsﾏｲﾅｽ = False
        Me.txtC122.Size = New System.Drawing.Size(26, 19)
        Me.txtC122.TabIndex = 531
        Me.txtC122.Tag = "0"
        Me.txtC122.Text = "123"
        Me.txtC122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM122
        '
        Me.ChkM122.AutoSize = True
        Me.ChkM122.Location = New System.Drawing.Point(973, 303)
        Me.ChkM122.Name = "ChkM122"
        Me.ChkM122.Size = New System.Drawing.Size(15, 14)
        Me.ChkM122.TabIndex = 532
        Me.ChkM122.Tag = "0"
        Me.ChkM122.UseVisualStyleBackColor = True
        Me.ChkM122.Visible = False
        '
        'ChkT122
        '
        Me.ChkT122.AutoSize = True
        Me.ChkT122.Location = New System.Drawing.Point(921, 303)
        Me.ChkT122.Name = "ChkT122"
        Me.ChkT122.Size = New System.Drawing.Size(15, 14)
        Me.ChkT122.TabIndex = 530
        Me.ChkT122.Tag = "0"
        Me.ChkT122.UseVisualStyleBackColor = True
        '
        'lblM122
        '
        Me.lblM122.AutoEllipsis = True
        Me.lblM122.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM122.Location = New System.Drawing.Point(823, 301)
        Me.lblM122.Name = "lblM122"
        Me.lblM122.Size = New System.Drawing.Size(90, 16)
        Me.lblM122.TabIndex = 533
        Me.lblM122.Tag = "0"
        Me.lblM122.Text = "名称 :"
        Me.lblM122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC121
        '
        Me.txtC121.Location = New System.Drawing.Point(941, 278)
        Me.txtC121.MaxLength = 3
        Me.txtC121.Name = "txtC121"
        Me.txtC121.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC121.NnsDecimal = 0
        Me.txtC121.NnsDefault = ""
        Me.txtC121.NnsErrValue = False
        Me.txtC121.NnsExitCheck = True
        Me.txtC121.NnsFormat = ""
        Me.txtC121.NnsMaxByte = 3
        Me.txtC121.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC121.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC121.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC121.NnsMsg = ""
        Me.txtC121.NnsNextFocus = True
        Me.txtC121.NnsOnlyChar = ""
        Me.txtC121.NnsSelAll = True
        Me.txtC121.Nnsﾏｲﾅｽ = False
        Me.txtC121.Size = New System.Drawing.Size(26, 19)
        Me.txtC121.TabIndex = 527
        Me.txtC121.Tag = "0"
        Me.txtC121.Text = "123"
        Me.txtC121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM121
        '
        Me.ChkM121.AutoSize = True
        Me.ChkM121.Location = New System.Drawing.Point(973, 283)
        Me.ChkM121.Name = "ChkM121"
        Me.ChkM121.Size = New System.Drawing.Size(15, 14)
        Me.ChkM121.TabIndex = 528
        Me.ChkM121.Tag = "0"
        Me.ChkM121.UseVisualStyleBackColor = True
        Me.ChkM121.Visible = False
        '
        'ChkT121
        '
        Me.ChkT121.AutoSize = True
        Me.ChkT121.Location = New System.Drawing.Point(921, 283)
        Me.ChkT121.Name = "ChkT121"
        Me.ChkT121.Size = New System.Drawing.Size(15, 14)
        Me.ChkT121.TabIndex = 526
        Me.ChkT121.Tag = "0"
        Me.ChkT121.UseVisualStyleBackColor = True
        '
        'lblM121
        '
        Me.lblM121.AutoEllipsis = True
        Me.lblM121.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM121.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM121.Location = New System.Drawing.Point(823, 281)
        Me.lblM121.Name = "lblM121"
        Me.lblM121.Size = New System.Drawing.Size(90, 16)
        Me.lblM121.TabIndex = 529
        Me.lblM121.Tag = "0"
        Me.lblM121.Text = "名称 :"
        Me.lblM121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC120
        '
        Me.txtC120.Location = New System.Drawing.Point(941, 258)
        Me.txtC120.MaxLength = 3
        Me.txtC120.Name = "txtC120"
        Me.txtC120.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER
        Me.txtC120.NnsDecimal = 0
        Me.txtC120.NnsDefault = ""
        Me.txtC120.NnsErrValue = False
        Me.txtC120.NnsExitCheck = True
        Me.txtC120.NnsFormat = ""
        Me.txtC120.NnsMaxByte = 3
        Me.txtC120.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC120.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC120.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ANY_MODE
        Me.txtC120.NnsMsg = ""
    End Sub
End Class
