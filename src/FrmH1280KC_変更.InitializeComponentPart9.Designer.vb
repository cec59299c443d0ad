Partial Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
    txtC120.NnsNextFocus = True
    txtC120.NnsOnlyChar = ""
    txtC120.NnsSelAll = True
    txtC120.Nnsﾏｲﾅｽ = False
    Me.txtC120.Size = New System.Drawing.Size(26, 19)
    Me.txtC120.TabIndex = 523
    Me.txtC120.Tag = "0"
    Me.txtC120.Text = "123"
    Me.txtC120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'ChkM120
    '
    Me.ChkM120.AutoSize = True
    Me.ChkM120.Location = New System.Drawing.Point(973, 263)
    Me.ChkM120.Name = "ChkM120"
    Me.ChkM120.Size = New System.Drawing.Size(15, 14)
    Me.ChkM120.TabIndex = 524
    Me.ChkM120.Tag = "0"
    Me.ChkM120.UseVisualStyleBackColor = True
    Me.ChkM120.Visible = False
    '
    'ChkT120
    '
    Me.ChkT120.AutoSize = True
    Me.ChkT120.Location = New System.Drawing.Point(921, 263)
    Me.ChkT120.Name = "ChkT120"
    Me.ChkT120.Size = New System.Drawing.Size(15, 14)
    Me.ChkT120.TabIndex = 522
    Me.ChkT120.Tag = "0"
    Me.ChkT120.UseVisualStyleBackColor = True
    '
    'lblM120
    '
    Me.lblM120.AutoEllipsis = True
    Me.lblM120.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM120.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM120.Location = New System.Drawing.Point(823, 261)
    Me.lblM120.Name = "lblM120"
    Me.lblM120.Size = New System.Drawing.Size(90, 16)
    Me.lblM120.TabIndex = 525
    Me.lblM120.Tag = "0"
    Me.lblM120.Text = "名称 :"
    Me.lblM120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtC119
    '
    Me.txtC119.Location = New System.Drawing.Point(941, 238)
    Me.txtC119.MaxLength = 3
    Me.txtC119.Name = "txtC119"
    Me.txtC119.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC119.NnsDecimal = 0
    Me.txtC119.NnsDefault = ""
    Me.txtC119.NnsErrValue = False
    Me.txtC119.NnsExitCheck = True
    Me.txtC119.NnsFormat = ""
    Me.txtC119.NnsMaxByte = 3
    Me.txtC119.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC119.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC119.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC119.NnsMsg = ""
    Me.txtC119.NnsNextFocus = True
    Me.txtC119.NnsOnlyChar = ""
    Me.txtC119.NnsSelAll = True
    Me.txtC119.Nnsﾏｲﾅｽ = False
    Me.txtC119.Size = New System.Drawing.Size(26, 19)
    Me.txtC119.TabIndex = 519
    Me.txtC119.Tag = "0"
    Me.txtC119.Text = "123"
    Me.txtC119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'ChkM119
    '
    Me.ChkM119.AutoSize = True
    Me.ChkM119.Location = New System.Drawing.Point(973, 243)
    Me.ChkM119.Name = "ChkM119"
    Me.ChkM119.Size = New System.Drawing.Size(15, 14)
    Me.ChkM119.TabIndex = 520
    Me.ChkM119.Tag = "0"
    Me.ChkM119.UseVisualStyleBackColor = True
    Me.ChkM119.Visible = False
    '
    'ChkT119
    '
    Me.ChkT119.AutoSize = True
    Me.ChkT119.Location = New System.Drawing.Point(921, 243)
    Me.ChkT119.Name = "ChkT119"
    Me.ChkT119.Size = New System.Drawing.Size(15, 14)
    Me.ChkT119.TabIndex = 518
    Me.ChkT119.Tag = "0"
    Me.ChkT119.UseVisualStyleBackColor = True
    '
    'lblM119
    '
    Me.lblM119.AutoEllipsis = True
    Me.lblM119.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM119.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM119.Location = New System.Drawing.Point(823, 241)
    Me.lblM119.Name = "lblM119"
    Me.lblM119.Size = New System.Drawing.Size(90, 16)
    Me.lblM119.TabIndex = 521
    Me.lblM119.Tag = "0"
    Me.lblM119.Text = "名称 :"
    Me.lblM119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtC132
    '
    Me.txtC132.Location = New System.Drawing.Point(941, 498)
    Me.txtC132.MaxLength = 3
    Me.txtC132.Name = "txtC132"
    Me.txtC132.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC132.NnsDecimal = 0
    Me.txtC132.NnsDefault = ""
    Me.txtC132.NnsErrValue = False
    Me.txtC132.NnsExitCheck = True
    Me.txtC132.NnsFormat = ""
    Me.txtC132.NnsMaxByte = 3
    Me.txtC132.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC132.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC132.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC132.NnsMsg = ""
    Me.txtC132.NnsNextFocus = True
    Me.txtC132.NnsOnlyChar = ""
    Me.txtC132.NnsSelAll = True
    Me.txtC132.Nnsﾏｲﾅｽ = False
    Me.txtC132.Size = New System.Drawing.Size(26, 19)
    Me.txtC132.TabIndex = 571
    Me.txtC132.Tag = "0"
    Me.txtC132.Text = "123"
    Me.txtC132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC132.Visible = False
    '
    'ChkM132
    '
    Me.ChkM132.AutoSize = True
    Me.ChkM132.Location = New System.Drawing.Point(973, 503)
    Me.ChkM132.Name = "ChkM132"
    Me.ChkM132.Size = New System.Drawing.Size(15, 14)
    Me.ChkM132.TabIndex = 572
    Me.ChkM132.Tag = "0"
    Me.ChkM132.UseVisualStyleBackColor = True
    Me.ChkM132.Visible = False
    '
    'ChkT132
    '
    Me.ChkT132.AutoSize = True
    Me.ChkT132.Location = New System.Drawing.Point(921, 503)
    Me.ChkT132.Name = "ChkT132"
    Me.ChkT132.Size = New System.Drawing.Size(15, 14)
    Me.ChkT132.TabIndex = 570
    Me.ChkT132.Tag = "0"
    Me.ChkT132.UseVisualStyleBackColor = True
    Me.ChkT132.Visible = False
    '
    'lblM132
    '
    Me.lblM132.AutoEllipsis = True
    Me.lblM132.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM132.Location = New System.Drawing.Point(823, 501)
    Me.lblM132.Name = "lblM132"
    Me.lblM132.Size = New System.Drawing.Size(90, 16)
    Me.lblM132.TabIndex = 573
    Me.lblM132.Tag = "0"
    Me.lblM132.Text = "名称 :"
    Me.lblM132.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM132.Visible = False
    '
    'txtC131
    '
    Me.txtC131.Location = New System.Drawing.Point(941, 478)
    Me.txtC131.MaxLength = 3
    Me.txtC131.Name = "txtC131"
    Me.txtC131.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC131.NnsDecimal = 0
    Me.txtC131.NnsDefault = ""
    Me.txtC131.NnsErrValue = False
    Me.txtC131.NnsExitCheck = True
    Me.txtC131.NnsFormat = ""
    Me.txtC131.NnsMaxByte = 3
    Me.txtC131.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC131.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC131.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC131.NnsMsg = ""
    Me.txtC131.NnsNextFocus = True
    Me.txtC131.NnsOnlyChar = ""
    Me.txtC131.NnsSelAll = True
    Me.txtC131.Nnsﾏｲﾅｽ = False
    Me.txtC131.Size = New System.Drawing.Size(26, 19)
    Me.txtC131.TabIndex = 567
    Me.txtC131.Tag = "0"
    Me.txtC131.Text = "123"
    Me.txtC131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC131.Visible = False
    '
    'ChkM131
    '
    Me.ChkM131.AutoSize = True
    Me.ChkM131.Location = New System.Drawing.Point(973, 483)
    Me.ChkM131.Name = "ChkM131"
    Me.ChkM131.Size = New System.Drawing.Size(15, 14)
    Me.ChkM131.TabIndex = 568
    Me.ChkM131.Tag = "0"
    Me.ChkM131.UseVisualStyleBackColor = True
    Me.ChkM131.Visible = False
    '
    'ChkT131
    '
    Me.ChkT131.AutoSize = True
    Me.ChkT131.Location = New System.Drawing.Point(921, 483)
    Me.ChkT131.Name = "ChkT131"
    Me.ChkT131.Size = New System.Drawing.Size(15, 14)
    Me.ChkT131.TabIndex = 566
    Me.ChkT131.Tag = "0"
    Me.ChkT131.UseVisualStyleBackColor = True
    Me.ChkT131.Visible = False
    '
    'lblM131
    '
    Me.lblM131.AutoEllipsis = True
    Me.lblM131.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM131.Location = New System.Drawing.Point(823, 481)
    Me.lblM131.Name = "lblM131"
    Me.lblM131.Size = New System.Drawing.Size(90, 16)
    Me.lblM131.TabIndex = 569
    Me.lblM131.Tag = "0"
    Me.lblM131.Text = "名称 :"
    Me.lblM131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM131.Visible = False
    '
    'txtC130
    '
    Me.txtC130.Location = New System.Drawing.Point(941, 458)
    Me.txtC130.MaxLength = 3
    Me.txtC130.Name = "txtC130"
    Me.txtC130.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC130.NnsDecimal = 0
    Me.txtC130.NnsDefault = ""
    Me.txtC130.NnsErrValue = False
    Me.txtC130.NnsExitCheck = True
    Me.txtC130.NnsFormat = ""
    Me.txtC130.NnsMaxByte = 3
    Me.txtC130.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC130.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC130.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC130.NnsMsg = ""
    Me.txtC130.NnsNextFocus = True
    Me.txtC130.NnsOnlyChar = ""
    Me.txtC130.NnsSelAll = True
    Me.txtC130.Nnsﾏｲﾅｽ = False
    Me.txtC130.Size = New System.Drawing.Size(26, 19)
    Me.txtC130.TabIndex = 563
    Me.txtC130.Tag = "0"
    Me.txtC130.Text = "123"
    Me.txtC130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC130.Visible = False
    '
    'ChkM130
    '
    Me.ChkM130.AutoSize = True
    Me.ChkM130.Location = New System.Drawing.Point(973, 463)
    Me.ChkM130.Name = "ChkM130"
    Me.ChkM130.Size = New System.Drawing.Size(15, 14)
    Me.ChkM130.TabIndex = 564
    Me.ChkM130.Tag = "0"
    Me.ChkM130.UseVisualStyleBackColor = True
    Me.ChkM130.Visible = False
    '
    'ChkT130
    '
    Me.ChkT130.AutoSize = True
    Me.ChkT130.Location = New System.Drawing.Point(921, 463)
    Me.ChkT130.Name = "ChkT130"
    Me.ChkT130.Size = New System.Drawing.Size(15, 14)
    Me.ChkT130.TabIndex = 562
    Me.ChkT130.Tag = "0"
    Me.ChkT130.UseVisualStyleBackColor = True
    Me.ChkT130.Visible = False
    '
    'lblM130
    '
    Me.lblM130.AutoEllipsis = True
    Me.lblM130.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM130.Location = New System.Drawing.Point(823, 461)
    Me.lblM130.Name = "lblM130"
    Me.lblM130.Size = New System.Drawing.Size(90, 16)
    Me.lblM130.TabIndex = 565
    Me.lblM130.Tag = "0"
    Me.lblM130.Text = "名称 :"
    Me.lblM130.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM130.Visible = False
    '
    'txtC129
    '
    Me.txtC129.Location = New System.Drawing.Point(941, 438)
    Me.txtC129.MaxLength = 3
    Me.txtC129.Name = "txtC129"
    Me.txtC129.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC129.NnsDecimal = 0
    Me.txtC129.NnsDefault = ""
    Me.txtC129.NnsErrValue = False
    Me.txtC129.NnsExitCheck = True
    Me.txtC129.NnsFormat = ""
    Me.txtC129.NnsMaxByte = 3
    Me.txtC129.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC129.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC129.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC129.NnsMsg = ""
    Me.txtC129.NnsNextFocus = True
    Me.txtC129.NnsOnlyChar = ""
    Me.txtC129.NnsSelAll = True
    Me.txtC129.Nnsﾏｲﾅｽ = False
    Me.txtC129.Size = New System.Drawing.Size(26, 19)
    Me.txtC129.TabIndex = 559
    Me.txtC129.Tag = "0"
    Me.txtC129.Text = "123"
    Me.txtC129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC129.Visible = False
    '
    'ChkM129
    '
    Me.ChkM129.AutoSize = True
    Me.ChkM129.Location = New System.Drawing.Point(973, 442)
    Me.ChkM129.Name = "ChkM129"
    Me.ChkM129.Size = New System.Drawing.Size(15, 14)
    Me.ChkM129.TabIndex = 560
    Me.ChkM129.Tag = "0"
    Me.ChkM129.UseVisualStyleBackColor = True
    Me.ChkM129.Visible = False
    '
    'ChkT129
    '
    Me.ChkT129.AutoSize = True
    Me.ChkT129.Location = New System.Drawing.Point(921, 442)
    Me.ChkT129.Name = "ChkT129"
    Me.ChkT129.Size = New System.Drawing.Size(15, 14)
    Me.ChkT129.TabIndex = 558
    Me.ChkT129.Tag = "0"
    Me.ChkT129.UseVisualStyleBackColor = True
    Me.ChkT129.Visible = False
    '
    'lblM129
    '
    Me.lblM129.AutoEllipsis = True
    Me.lblM129.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM129.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM129.Location = New System.Drawing.Point(823, 440)
    Me.lblM129.Name = "lblM129"
    Me.lblM129.Size = New System.Drawing.Size(90, 16)
    Me.lblM129.TabIndex = 561
    Me.lblM129.Tag = "0"
    Me.lblM129.Text = "名称 :"
    Me.lblM129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM129.Visible = False
    '
    'txtC128
    '
    Me.txtC128.Location = New System.Drawing.Point(941, 418)
    Me.txtC128.MaxLength = 3
    Me.txtC128.Name = "txtC128"
    Me.txtC128.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC128.NnsDecimal = 0
    Me.txtC128.NnsDefault = ""
    Me.txtC128.NnsErrValue = False
    Me.txtC128.NnsExitCheck = True
    Me.txtC128.NnsFormat = ""
    Me.txtC128.NnsMaxByte = 3
    Me.txtC128.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC128.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC128.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC128.NnsMsg = ""
    Me.txtC128.NnsNextFocus = True
    Me.txtC128.NnsOnlyChar = ""
    Me.txtC128.NnsSelAll = True
    Me.txtC128.Nnsﾏｲﾅｽ = False
    Me.txtC128.Size = New System.Drawing.Size(26, 19)
    Me.txtC128.TabIndex = 555
    Me.txtC128.Tag = "0"
    Me.txtC128.Text = "123"
    Me.txtC128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC128.Visible = False
    '
    'ChkM128
    '
    Me.ChkM128.AutoSize = True
    Me.ChkM128.Location = New System.Drawing.Point(973, 423)
    Me.ChkM128.Name = "ChkM128"
    Me.ChkM128.Size = New System.Drawing.Size(15, 14)
    Me.ChkM128.TabIndex = 556
    Me.ChkM128.Tag = "0"
    Me.ChkM128.UseVisualStyleBackColor = True
    Me.ChkM128.Visible = False
    '
    'ChkT128
    '
    Me.ChkT128.AutoSize = True
    Me.ChkT128.Location = New System.Drawing.Point(921, 423)
    Me.ChkT128.Name = "ChkT128"
    Me.ChkT128.Size = New System.Drawing.Size(15, 14)
    Me.ChkT128.TabIndex = 554
    Me.ChkT128.Tag = "0"
    Me.ChkT128.UseVisualStyleBackColor = True
    Me.ChkT128.Visible = False
    '
    'lblM128
    '
    Me.lblM128.AutoEllipsis = True
    Me.lblM128.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM128.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM128.Location = New System.Drawing.Point(823, 421)
    Me.lblM128.Name = "lblM128"
    Me.lblM128.Size = New System.Drawing.Size(90, 16)
    Me.lblM128.TabIndex = 557
    Me.lblM128.Tag = "0"
    Me.lblM128.Text = "名称 :"
    Me.lblM128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM128.Visible = False
    '
    'txtC127
    '
    Me.txtC127.Location = New System.Drawing.Point(941, 398)
    Me.txtC127.MaxLength = 3
    Me.txtC127.Name = "txtC127"
    Me.txtC127.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC127.NnsDecimal = 0
    Me.txtC127.NnsDefault = ""
    Me.txtC127.NnsErrValue = False
    Me.txtC127.NnsExitCheck = True
    Me.txtC127.NnsFormat = ""
    Me.txtC127.NnsMaxByte = 3
    Me.txtC127.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC127.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC127.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC127.NnsMsg = ""
    Me.txtC127.NnsNextFocus = True
    Me.txtC127.NnsOnlyChar = ""
    Me.txtC127.NnsSelAll = True
    Me.txtC127.Nnsﾏｲﾅｽ = False
    Me.txtC127.Size = New System.Drawing.Size(26, 19)
    Me.txtC127.TabIndex = 551
    Me.txtC127.Tag = "0"
    Me.txtC127.Text = "123"
    Me.txtC127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC127.Visible = False
    '
    'ChkM127
    '
    Me.ChkM127.AutoSize = True
    Me.ChkM127.Location = New System.Drawing.Point(973, 403)
    Me.ChkM127.Name = "ChkM127"
    Me.ChkM127.Size = New System.Drawing.Size(15, 14)
    Me.ChkM127.TabIndex = 552
    Me.ChkM127.Tag = "0"
    Me.ChkM127.UseVisualStyleBackColor = True
    Me.ChkM127.Visible = False
    '
    'ChkT127
    '
    Me.ChkT127.AutoSize = True
    Me.ChkT127.Location = New System.Drawing.Point(921, 403)
    Me.ChkT127.Name = "ChkT127"
    Me.ChkT127.Size = New System.Drawing.Size(15, 14)
    Me.ChkT127.TabIndex = 550
    Me.ChkT127.Tag = "0"
    Me.ChkT127.UseVisualStyleBackColor = True
    Me.ChkT127.Visible = False
    '
    'lblM127
    '
    Me.lblM127.AutoEllipsis = True
    Me.lblM127.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM127.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM127.Location = New System.Drawing.Point(823, 401)
    Me.lblM127.Name = "lblM127"
    Me.lblM127.Size = New System.Drawing.Size(90, 16)
    Me.lblM127.TabIndex = 553
    Me.lblM127.Tag = "0"
    Me.lblM127.Text = "名称 :"
    Me.lblM127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM127.Visible = False
    '
    'txtC133
    '
    Me.txtC133.Location = New System.Drawing.Point(941, 518)
    Me.txtC133.MaxLength = 3
    Me.txtC133.Name = "txtC133"
    Me.txtC133.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC133.NnsDecimal = 0
    Me.txtC133.NnsDefault = ""
    Me.txtC133.NnsErrValue = False
    Me.txtC133.NnsExitCheck = True
    Me.txtC133.NnsFormat = ""
    Me.txtC133.NnsMaxByte = 3
    Me.txtC133.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC133.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC133.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC133.NnsMsg = ""
    Me.txtC133.NnsNextFocus = True
    Me.txtC133.NnsOnlyChar = ""
    Me.txtC133.NnsSelAll = True
    Me.txtC133.Nnsﾏｲﾅｽ = False
    Me.txtC133.Size = New System.Drawing.Size(26, 19)
    Me.txtC133.TabIndex = 575
    Me.txtC133.Tag = "0"
    Me.txtC133.Text = "123"
    Me.txtC133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC133.Visible = False
    '
    'ChkM133
    '
    Me.ChkM133.AutoSize = True
    Me.ChkM133.Location = New System.Drawing.Point(973, 523)
    Me.ChkM133.Name = "ChkM133"
    Me.ChkM133.Size = New System.Drawing.Size(15, 14)
    Me.ChkM133.TabIndex = 576
    Me.ChkM133.Tag = "0"
    Me.ChkM133.UseVisualStyleBackColor = True
    Me.ChkM133.Visible = False
    '
    'ChkT133
    '
    Me.ChkT133.AutoSize = True
    Me.ChkT133.Location = New System.Drawing.Point(921, 523)
    Me.ChkT133.Name = "ChkT133"
    Me.ChkT133.Size = New System.Drawing.Size(15, 14)
    Me.ChkT133.TabIndex = 574
    Me.ChkT133.Tag = "0"
    Me.ChkT133.UseVisualStyleBackColor = True
    Me.ChkT133.Visible = False
    '
    'lblM133
    '
    Me.lblM133.AutoEllipsis = True
    Me.lblM133.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM133.Location = New System.Drawing.Point(823, 521)
    Me.lblM133.Name = "lblM133"
    Me.lblM133.Size = New System.Drawing.Size(90, 16)
    Me.lblM133.TabIndex = 577
    Me.lblM133.Tag = "0"
    Me.lblM133.Text = "名称 :"
    Me.lblM133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM133.Visible = False
    '
    'txtC134
    '
    Me.txtC134.Location = New System.Drawing.Point(941, 538)
    Me.txtC134.MaxLength = 3
    Me.txtC134.Name = "txtC134"
    Me.txtC134.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC134.NnsDecimal = 0
    Me.txtC134.NnsDefault = ""
    Me.txtC134.NnsErrValue = False
    Me.txtC134.NnsExitCheck = True
    Me.txtC134.NnsFormat = ""
    Me.txtC134.NnsMaxByte = 3
    Me.txtC134.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC134.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC134.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC134.NnsMsg = ""
    Me.txtC134.NnsNextFocus = True
    Me.txtC134.NnsOnlyChar = ""
    Me.txtC134.NnsSelAll = True
    Me.txtC134.Nnsﾏｲﾅｽ = False
    Me.txtC134.Size = New System.Drawing.Size(26, 19)
    Me.txtC134.TabIndex = 579
    Me.txtC134.Tag = "0"
    Me.txtC134.Text = "123"
    Me.txtC134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC134.Visible = False
    '
    'ChkM134
    '
    Me.ChkM134.AutoSize = True
    Me.ChkM134.Location = New System.Drawing.Point(973, 543)
    Me.ChkM134.Name = "ChkM134"
    Me.ChkM134.Size = New System.Drawing.Size(15, 14)
    Me.ChkM134.TabIndex = 580
    Me.ChkM134.Tag = "0"
    Me.ChkM134.UseVisualStyleBackColor = True
    Me.ChkM134.Visible = False
    '
    'ChkT134
    '
    Me.ChkT134.AutoSize = True
    Me.ChkT134.Location = New System.Drawing.Point(921, 543)
    Me.ChkT134.Name = "ChkT134"
    Me.ChkT134.Size = New System.Drawing.Size(15, 14)
    Me.ChkT134.TabIndex = 578
    Me.ChkT134.Tag = "0"
    Me.ChkT134.UseVisualStyleBackColor = True
    Me.ChkT134.Visible = False
    '
    'lblM134
    '
    Me.lblM134.AutoEllipsis = True
    Me.lblM134.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM134.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM134.Location = New System.Drawing.Point(823, 541)
    Me.lblM134.Name = "lblM134"
    Me.lblM134.Size = New System.Drawing.Size(90, 16)
    Me.lblM134.TabIndex = 581
    Me.lblM134.Tag = "0"
    Me.lblM134.Text = "名称 :"
    Me.lblM134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM134.Visible = False
    '
    'txtC135
    '
    Me.txtC135.Location = New System.Drawing.Point(941, 558)
    Me.txtC135.MaxLength = 3
    Me.txtC135.Name = "txtC135"
    Me.txtC135.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字
    Me.txtC135.NnsDecimal = 0
    Me.txtC135.NnsDefault = ""
    Me.txtC135.NnsErrValue = False
    Me.txtC135.NnsExitCheck = True
    Me.txtC135.NnsFormat = ""
    Me.txtC135.NnsMaxByte = 3
    Me.txtC135.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    Me.txtC135.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtC135.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.印字有
    Me.txtC135.NnsMsg = ""
    Me.txtC135.NnsNextFocus = True
    Me.txtC135.NnsOnlyChar = ""
    Me.txtC135.NnsSelAll = True
    Me.txtC135.Nnsﾏｲﾅｽ = False
    Me.txtC135.Size = New System.Drawing.Size(26, 19)
    Me.txtC135.TabIndex = 583
    Me.txtC135.Tag = "0"
    Me.txtC135.Text = "123"
    Me.txtC135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtC135.Visible = False
    '
    'ChkM135
    '
    Me.ChkM135.AutoSize = True
    Me.ChkM135.Location = New System.Drawing.Point(973, 563)
    Me.ChkM135.Name = "ChkM135"
    Me.ChkM135.Size = New System.Drawing.Size(15, 14)
    Me.ChkM135.TabIndex = 584
    Me.ChkM135.Tag = "0"
    Me.ChkM135.UseVisualStyleBackColor = True
    Me.ChkM135.Visible = False
    '
    'ChkT135
    '
    Me.ChkT135.AutoSize = True
    Me.ChkT135.Location = New System.Drawing.Point(921, 563)
    Me.ChkT135.Name = "ChkT135"
    Me.ChkT135.Size = New System.Drawing.Size(15, 14)
    Me.ChkT135.TabIndex = 582
    Me.ChkT135.Tag = "0"
    Me.ChkT135.UseVisualStyleBackColor = True
    Me.ChkT135.Visible = False
    '
    'lblM135
    '
    Me.lblM135.AutoEllipsis = True
    Me.lblM135.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.lblM135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblM135.Location = New System.Drawing.Point(823, 561)
    Me.lblM135.Name = "lblM135"
    Me.lblM135.Size = New System.Drawing.Size(90, 16)
    Me.lblM135.TabIndex = 585
    Me.lblM135.Tag = "0"
    Me.lblM135.Text = "名称 :"
    Me.lblM135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblM135.Visible = False
    '
    'FrmH1280KC_変更
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ClientSize = New System.Drawing.Size(1011, 732)
    Me.ControlBox = False
    Me.Controls.Add(Me.txtC135)
    Me.Controls.Add(Me.ChkM135)
    Me.Controls.Add(Me.ChkT135)
    Me.Controls.Add(Me.lblM135)
    Me.Controls.Add(Me.txtC134)
    Me.Controls.Add(Me.ChkM134)
    Me.Controls.Add(Me.ChkT134)
    Me.Controls.Add(Me.lblM134)
    Me.Controls.Add(Me.txtC133)
    Me.Controls.Add(Me.ChkM133)
    Me.Controls.Add(Me.ChkT133)
    Me.Controls.Add(Me.lblM133)
    Me.Controls.Add(Me.txtC132)
    Me.Controls.Add(Me.ChkM132)
    Me.Controls.Add(Me.ChkT132)
    Me.Controls.Add(Me.lblM132)
    Me.Controls.Add(Me.txtC131)
    Me.Controls.Add(Me.ChkM131)
    Me.Controls.Add(Me.ChkT131)
    Me.Controls.Add(Me.lblM131)
    Me.Controls.Add(Me.txtC130)
    Me.Controls.Add(Me.ChkM130)
    Me.Controls.Add(Me.ChkT130)
    Me.Controls.Add(Me.lblM130)
    Me.Controls.Add(Me.txtC129)
    Me.Controls.Add(Me.ChkM129)
    Me.Controls.Add(Me.ChkT129)
    Me.Controls.Add(Me.lblM129)
    Me.Controls.Add(Me.txtC128)
    Me.Controls.Add(Me.ChkM128)
    Me.Controls.Add(Me.ChkT128)
    Me.Controls.Add(Me.lblM128)
    Me.Controls.Add(Me.txtC127)
    Me.Controls.Add(Me.ChkM127)
    Me.Controls.Add(Me.ChkT127)
    Me.Controls.Add(Me.lblM127)
    Me.Controls.Add(Me.txtC126)
    Me.Controls.Add(Me.ChkM126)
    Me.Controls.Add(Me.ChkT126)
    Me.Controls.Add(Me.lblM126)
    Me.Controls.Add(Me.txtC125)
    Me.Controls.Add(Me.ChkM125)
    Me.Controls.Add(Me.ChkT125)
    Me.Controls.Add(Me.lblM125)
    Me.Controls.Add(Me.txtC124)
    Me.Controls.Add(Me.ChkM124)
    Me.Controls.Add(Me.ChkT124)
    Me.Controls.Add(Me.lblM124)
    Me.Controls.Add(Me.txtC123)
    Me.Controls.Add(Me.ChkM123)
    Me.Controls.Add(Me.ChkT123)
    Me.Controls.Add(Me.lblM123)
    Me.Controls.Add(Me.txtC122)
    Me.Controls.Add(Me.ChkM122)
    Me.Controls.Add(Me.ChkT122)
    Me.Controls.Add(Me.lblM122)
    Me.Controls.Add(Me.txtC121)
    Me.Controls.Add(Me.ChkM121)
    Me.Controls.Add(Me.ChkT121)
    Me.Controls.Add(Me.lblM121)
    Me.Controls.Add(Me.txtC120)
    Me.Controls.Add(Me.ChkM120)
    Me.Controls.Add(Me.ChkT120)
    Me.Controls.Add(Me.lblM120)
    Me.Controls.Add(Me.txtC119)
    Me.Controls.Add(Me.ChkM119)
    Me.Controls.Add(Me.ChkT119)
    Me.Controls.Add(Me.lblM119)
    Me.Controls.Add(Me.txtC118)
    Me.Controls.Add(Me.ChkM118)
    Me.Controls.Add(Me.ChkT118)
    Me.Controls.Add(Me.lblM118)
    Me.Controls.Add(Me.txtC117)
    Me.Controls.Add(Me.ChkM117)
    Me.Controls.Add(Me.ChkT117)
    Me.Controls.Add(Me.lblM117)
    Me.Controls.Add(Me.txtC116)
    Me.Controls.Add(Me.ChkM116)
    Me.Controls.Add(Me.ChkT116)
    Me.Controls.Add(Me.lblM116)
    Me.Controls.Add(Me.txtC115)
    Me.Controls.Add(Me.ChkM115)
    Me.Controls.Add(Me.ChkT115)
    Me.Controls.Add(Me.lblM115)
    Me.Controls.Add(Me.txtC114)
    Me.Controls.Add(Me.ChkM114)
    Me.Controls.Add(Me.ChkT114)
    Me.Controls.Add(Me.lblM114)
    Me.Controls.Add(Me.txtC113)
    Me.Controls.Add(Me.ChkM113)
    Me.Controls.Add(Me.ChkT113)
    Me.Controls.Add(Me.lblM113)
    Me.Controls.Add(Me.txtC112)
    Me.Controls.Add(Me.ChkM112)
    Me.Controls.Add(Me.ChkT112)
    Me.Controls.Add(Me.lblM112)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.txtC111)
    Me.Controls.Add(Me.ChkM111)
    Me.Controls.Add(Me.ChkT111)
    Me.Controls.Add(Me.lblM111)
    Me.Controls.Add(Me.txtC110)
    Me.Controls.Add(Me.ChkM110)
    Me.Controls.Add(Me.ChkT110)
    Me.Controls.Add(Me.lblM110)
    Me.Controls.Add(Me.txtC109)
    Me.Controls.Add(Me.ChkM109)
    Me.Controls.Add(Me.ChkT109)
    Me.Controls.Add(Me.lblM109)
    Me.Controls.Add(Me.TxtC108)
    Me.Controls.Add(Me.ChkM108)
    Me.Controls.Add(Me.ChkT108)
    Me.Controls.Add(Me.lblM108)
    Me.Controls.Add(Me.TxtC107)
    Me.Controls.Add(Me.ChkM107)
    Me.Controls.Add(Me.ChkT107)
    Me.Controls.Add(Me.lblM107)
    Me.Controls.Add(Me.txtC106)
    Me.Controls.Add(Me.ChkM106)
    Me.Controls.Add(Me.ChkT106)
    Me.Controls.Add(Me.lblM106)
    Me.Controls.Add(Me.txtC105)
    Me.Controls.Add(Me.ChkM105)
    Me.Controls.Add(Me.ChkT105)
    Me.Controls.Add(Me.lblM105)
    Me.Controls.Add(Me.TxtC104)
    Me.Controls.Add(Me.ChkM104)
    Me.Controls.Add(Me.ChkT104)
    Me.Controls.Add(Me.lblM104)
    Me.Controls.Add(Me.TxtC103)
    Me.Controls.Add(Me.TxtC102)
    Me.Controls.Add(Me.TxtC101)
    Me.Controls.Add(Me.ChkM103)
    Me.Controls.Add(Me.ChkT103)
    Me.Controls.Add(Me.ChkM102)
    Me.Controls.Add(Me.ChkT102)
    Me.Controls.Add(Me.ChkM101)
    Me.Controls.Add(Me.ChkT101)
    Me.Controls.Add(Me.lblM103)
    Me.Controls.Add(Me.lblM102)
    Me.Controls.Add(Me.lblM101)
    Me.Controls.Add(Me.lblSyohnAuto)
    Me.Controls.Add(Me.chkSyohnAuto)
    Me.Controls.Add(Me.TxtC100)
    Me.Controls.Add(Me.TxtC99)
    Me.Controls.Add(Me.TxtC98)
    Me.Controls.Add(Me.TxtC97)
    Me.Controls.Add(Me.TxtC96)
    Me.Controls.Add(Me.TxtC95)
    Me.Controls.Add(Me.TxtC94)
    Me.Controls.Add(Me.TxtC93)
    Me.Controls.Add(Me.TxtC92)
    Me.Controls.Add(Me.TxtC91)
    Me.Controls.Add(Me.TxtC90)
    Me.Controls.Add(Me.TxtC89)
    Me.Controls.Add(Me.TxtC88)
    Me.Controls.Add(Me.TxtC87)
    Me.Controls.Add(Me.TxtC86)
    Me.Controls.Add(Me.TxtC85)
    Me.Controls.Add(Me.TxtC84)
    Me.Controls.Add(Me.TxtC83)
    Me.Controls.Add(Me.TxtC82)
    Me.Controls.Add(Me.TxtC81)
    Me.Controls.Add(Me.ChkM100)
    Me.Controls.Add(Me.ChkT100)
    Me.Controls.Add(Me.ChkM99)
    Me.Controls.Add(Me.ChkT99)
    Me.Controls.Add(Me.ChkM98)
    Me.Controls.Add(Me.ChkT98)
    Me.Controls.Add(Me.ChkM97)
    Me.Controls.Add(Me.ChkT97)
    Me.Controls.Add(Me.ChkM96)
    Me.Controls.Add(Me.ChkT96)
    Me.Controls.Add(Me.ChkM95)
    Me.Controls.Add(Me.ChkT95)
    Me.Controls.Add(Me.ChkM94)
    Me.Controls.Add(Me.ChkT94)
    Me.Controls.Add(Me.ChkM93)
    Me.Controls.Add(Me.ChkT93)
    Me.Controls.Add(Me.ChkM92)
    Me.Controls.Add(Me.ChkT92)
    Me.Controls.Add(Me.ChkM91)
    Me.Controls.Add(Me.ChkT91)
    Me.Controls.Add(Me.ChkM90)
    Me.Controls.Add(Me.ChkT90)
    Me.Controls.Add(Me.ChkM89)
    Me.Controls.Add(Me.ChkT89)
    Me.Controls.Add(Me.ChkM88)
    Me.Controls.Add(Me.ChkT88)
    Me.Controls.Add(Me.ChkM87)
    Me.Controls.Add(Me.ChkT87)
    Me.Controls.Add(Me.ChkM86)
    Me.Controls.Add(Me.ChkT86)
    Me.Controls.Add(Me.ChkM85)
    Me.Controls.Add(Me.ChkT85)
    Me.Controls.Add(Me.ChkM84)
    Me.Controls.Add(Me.ChkT84)
    Me.Controls.Add(Me.ChkM83)
    Me.Controls.Add(Me.ChkT83)
    Me.Controls.Add(Me.ChkM82)
    Me.Controls.Add(Me.ChkT82)
    Me.Controls.Add(Me.lblM100)
    Me.Controls.Add(Me.lblM99)
    Me.Controls.Add(Me.lblM98)
    Me.Controls.Add(Me.lblM97)
    Me.Controls.Add(Me.lblM96)
    Me.Controls.Add(Me.lblM95)
    Me.Controls.Add(Me.lblM94)
    Me.Controls.Add(Me.lblM93)
    Me.Controls.Add(Me.lblM92)
    Me.Controls.Add(Me.lblM91)
    Me.Controls.Add(Me.lblM90)
    Me.Controls.Add(Me.lblM89)
    Me.Controls.Add(Me.lblM88)
    Me.Controls.Add(Me.lblM87)
    Me.Controls.Add(Me.lblM86)
    Me.Controls.Add(Me.lblM85)
    Me.Controls.Add(Me.lblM84)
    Me.Controls.Add(Me.lblM83)
    Me.Controls.Add(Me.lblM82)
    Me.Controls.Add(Me.ChkM81)
    Me.Controls.Add(Me.ChkT81)
    Me.Controls.Add(Me.lblM81)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.CntHP)
    Me.Controls.Add(Me.CntFP)
    Me.Controls.Add(Me.TxtC80)
    Me.Controls.Add(Me.TxtC79)
    Me.Controls.Add(Me.TxtC78)
    Me.Controls.Add(Me.TxtC77)
    Me.Controls.Add(Me.TxtC76)
    Me.Controls.Add(Me.TxtC75)
    Me.Controls.Add(Me.TxtC74)
    Me.Controls.Add(Me.TxtC73)
    Me.Controls.Add(Me.TxtC72)
    Me.Controls.Add(Me.TxtC71)
    Me.Controls.Add(Me.TxtC70)
    Me.Controls.Add(Me.TxtC69)
    Me.Controls.Add(Me.TxtC68)
    Me.Controls.Add(Me.TxtC67)
    Me.Controls.Add(Me.TxtC66)
    Me.Controls.Add(Me.TxtC65)
    Me.Controls.Add(Me.TxtC64)
    Me.Controls.Add(Me.TxtC63)
    Me.Controls.Add(Me.TxtC62)
    Me.Controls.Add(Me.TxtC61)
    Me.Controls.Add(Me.TxtC20)
    Me.Controls.Add(Me.TxtC19)
    Me.Controls.Add(Me.TxtC18)
    Me.Controls.Add(Me.TxtC17)
    Me.Controls.Add(Me.TxtC16)
    Me.Controls.Add(Me.TxtC15)
    Me.Controls.Add(Me.TxtC14)
    Me.Controls.Add(Me.TxtC13)
    Me.Controls.Add(Me.TxtC12)
    Me.Controls.Add(Me.TxtC11)
    Me.Controls.Add(Me.TxtC10)
    Me.Controls.Add(Me.TxtC09)
    Me.Controls.Add(Me.TxtC08)
    Me.Controls.Add(Me.TxtC07)
    Me.Controls.Add(Me.TxtC06)
    Me.Controls.Add(Me.TxtC05)
    Me.Controls.Add(Me.TxtC04)
    Me.Controls.Add(Me.TxtC03)
    Me.Controls.Add(Me.TxtC02)
    Me.Controls.Add(Me.TxtC01)
    Me.Controls.Add(Me.TxtC60)
    Me.Controls.Add(Me.TxtC59)
    Me.Controls.Add(Me.TxtC58)
    Me.Controls.Add(Me.TxtC57)
    Me.Controls.Add(Me.TxtC56)
    Me.Controls.Add(Me.TxtC55)
    Me.Controls.Add(Me.TxtC54)
    Me.Controls.Add(Me.TxtC53)
    Me.Controls.Add(Me.TxtC52)
    Me.Controls.Add(Me.TxtC51)
    Me.Controls.Add(Me.TxtC50)
    Me.Controls.Add(Me.TxtC49)
    Me.Controls.Add(Me.TxtC48)
    Me.Controls.Add(Me.TxtC47)
    Me.Controls.Add(Me.TxtC46)
    Me.Controls.Add(Me.TxtC45)
    Me.Controls.Add(Me.TxtC44)
    Me.Controls.Add(Me.TxtC43)
    Me.Controls.Add(Me.TxtC42)
    Me.Controls.Add(Me.TxtC41)
    Me.Controls.Add(Me.TxtC40)
    Me.Controls.Add(Me.TxtC39)
    Me.Controls.Add(Me.TxtC38)
    Me.Controls.Add(Me.TxtC37)
    Me.Controls.Add(Me.TxtC36)
    Me.Controls.Add(Me.TxtC35)
    Me.Controls.Add(Me.TxtC34)
    Me.Controls.Add(Me.TxtC33)
    Me.Controls.Add(Me.TxtC32)
    Me.Controls.Add(Me.TxtC31)
    Me.Controls.Add(Me.TxtC30)
    Me.Controls.Add(Me.TxtC29)
    Me.Controls.Add(Me.TxtC28)
    Me.Controls.Add(Me.TxtC27)
    Me.Controls.Add(Me.TxtC26)
    Me.Controls.Add(Me.TxtC25)
    Me.Controls.Add(Me.TxtC24)
    Me.Controls.Add(Me.TxtC23)
    Me.Controls.Add(Me.TxtC22)
    Me.Controls.Add(Me.TxtC21)
    End Sub

End Class
