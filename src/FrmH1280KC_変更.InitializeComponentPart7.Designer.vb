Partial Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.ChkM98.Tag = "0"
        Me.ChkM98.UseVisualStyleBackColor = True
        Me.ChkM98.Visible = False
        '
        'ChkT98
        '
        Me.ChkT98.AutoSize = True
        Me.ChkT98.Location = New System.Drawing.Point(755, 282)
        Me.ChkT98.Name = "ChkT98"
        Me.ChkT98.Size = New System.Drawing.Size(15, 14)
        Me.ChkT98.TabIndex = 297
        Me.ChkT98.Tag = "0"
        Me.ChkT98.UseVisualStyleBackColor = True
        '
        'ChkM97
        '
        Me.ChkM97.AutoSize = True
        Me.ChkM97.Location = New System.Drawing.Point(806, 262)
        Me.ChkM97.Name = "ChkM97"
        Me.ChkM97.Size = New System.Drawing.Size(15, 14)
        Me.ChkM97.TabIndex = 296
        Me.ChkM97.Tag = "0"
        Me.ChkM97.UseVisualStyleBackColor = True
        '
        'ChkT97
        '
        Me.ChkT97.AutoSize = True
        Me.ChkT97.Location = New System.Drawing.Point(755, 262)
        Me.ChkT97.Name = "ChkT97"
        Me.ChkT97.Size = New System.Drawing.Size(15, 14)
        Me.ChkT97.TabIndex = 294
        Me.ChkT97.Tag = "0"
        Me.ChkT97.UseVisualStyleBackColor = True
        '
        'ChkM96
        '
        Me.ChkM96.AutoSize = True
        Me.ChkM96.Location = New System.Drawing.Point(806, 242)
        Me.ChkM96.Name = "ChkM96"
        Me.ChkM96.Size = New System.Drawing.Size(15, 14)
        Me.ChkM96.TabIndex = 293
        Me.ChkM96.Tag = "0"
        Me.ChkM96.UseVisualStyleBackColor = True
        '
        'ChkT96
        '
        Me.ChkT96.AutoSize = True
        Me.ChkT96.Location = New System.Drawing.Point(755, 242)
        Me.ChkT96.Name = "ChkT96"
        Me.ChkT96.Size = New System.Drawing.Size(15, 14)
        Me.ChkT96.TabIndex = 291
        Me.ChkT96.Tag = "0"
        Me.ChkT96.UseVisualStyleBackColor = True
        '
        'ChkM95
        '
        Me.ChkM95.AutoSize = True
        Me.ChkM95.Location = New System.Drawing.Point(806, 222)
        Me.ChkM95.Name = "ChkM95"
        Me.ChkM95.Size = New System.Drawing.Size(15, 14)
        Me.ChkM95.TabIndex = 290
        Me.ChkM95.Tag = "0"
        Me.ChkM95.UseVisualStyleBackColor = True
        Me.ChkM95.Visible = False
        '
        'ChkT95
        '
        Me.ChkT95.AutoSize = True
        Me.ChkT95.Location = New System.Drawing.Point(755, 222)
        Me.ChkT95.Name = "ChkT95"
        Me.ChkT95.Size = New System.Drawing.Size(15, 14)
        Me.ChkT95.TabIndex = 288
        Me.ChkT95.Tag = "0"
        Me.ChkT95.UseVisualStyleBackColor = True
        '
        'ChkM94
        '
        Me.ChkM94.AutoSize = True
        Me.ChkM94.Location = New System.Drawing.Point(806, 202)
        Me.ChkM94.Name = "ChkM94"
        Me.ChkM94.Size = New System.Drawing.Size(15, 14)
        Me.ChkM94.TabIndex = 287
        Me.ChkM94.Tag = "0"
        Me.ChkM94.UseVisualStyleBackColor = True
        Me.ChkM94.Visible = False
        '
        'ChkT94
        '
        Me.ChkT94.AutoSize = True
        Me.ChkT94.Location = New System.Drawing.Point(755, 202)
        Me.ChkT94.Name = "ChkT94"
        Me.ChkT94.Size = New System.Drawing.Size(15, 14)
        Me.ChkT94.TabIndex = 285
        Me.ChkT94.Tag = "0"
        Me.ChkT94.UseVisualStyleBackColor = True
        '
        'ChkM93
        '
        Me.ChkM93.AutoSize = True
        Me.ChkM93.Location = New System.Drawing.Point(806, 182)
        Me.ChkM93.Name = "ChkM93"
        Me.ChkM93.Size = New System.Drawing.Size(15, 14)
        Me.ChkM93.TabIndex = 284
        Me.ChkM93.Tag = "0"
        Me.ChkM93.UseVisualStyleBackColor = True
        Me.ChkM93.Visible = False
        '
        'ChkT93
        '
        Me.ChkT93.AutoSize = True
        Me.ChkT93.Location = New System.Drawing.Point(755, 182)
        Me.ChkT93.Name = "ChkT93"
        Me.ChkT93.Size = New System.Drawing.Size(15, 14)
        Me.ChkT93.TabIndex = 282
        Me.ChkT93.Tag = "0"
        Me.ChkT93.UseVisualStyleBackColor = True
        '
        'ChkM92
        '
        Me.ChkM92.AutoSize = True
        Me.ChkM92.Location = New System.Drawing.Point(641, 622)
        Me.ChkM92.Name = "ChkM92"
        Me.ChkM92.Size = New System.Drawing.Size(15, 14)
        Me.ChkM92.TabIndex = 281
        Me.ChkM92.Tag = "0"
        Me.ChkM92.UseVisualStyleBackColor = True
        Me.ChkM92.Visible = False
        '
        'ChkT92
        '
        Me.ChkT92.AutoSize = True
        Me.ChkT92.Location = New System.Drawing.Point(587, 622)
        Me.ChkT92.Name = "ChkT92"
        Me.ChkT92.Size = New System.Drawing.Size(15, 14)
        Me.ChkT92.TabIndex = 279
        Me.ChkT92.Tag = "0"
        Me.ChkT92.UseVisualStyleBackColor = True
        '
        'ChkM91
        '
        Me.ChkM91.AutoSize = True
        Me.ChkM91.Location = New System.Drawing.Point(641, 602)
        Me.ChkM91.Name = "ChkM91"
        Me.ChkM91.Size = New System.Drawing.Size(15, 14)
        Me.ChkM91.TabIndex = 278
        Me.ChkM91.Tag = "0"
        Me.ChkM91.UseVisualStyleBackColor = True
        Me.ChkM91.Visible = False
        '
        'ChkT91
        '
        Me.ChkT91.AutoSize = True
        Me.ChkT91.Location = New System.Drawing.Point(587, 602)
        Me.ChkT91.Name = "ChkT91"
        Me.ChkT91.Size = New System.Drawing.Size(15, 14)
        Me.ChkT91.TabIndex = 276
        Me.ChkT91.Tag = "0"
        Me.ChkT91.UseVisualStyleBackColor = True
        '
        'ChkM90
        '
        Me.ChkM90.AutoSize = True
        Me.ChkM90.Location = New System.Drawing.Point(641, 582)
        Me.ChkM90.Name = "ChkM90"
        Me.ChkM90.Size = New System.Drawing.Size(15, 14)
        Me.ChkM90.TabIndex = 275
        Me.ChkM90.Tag = "0"
        Me.ChkM90.UseVisualStyleBackColor = True
        Me.ChkM90.Visible = False
        '
        'ChkT90
        '
        Me.ChkT90.AutoSize = True
        Me.ChkT90.Location = New System.Drawing.Point(587, 582)
        Me.ChkT90.Name = "ChkT90"
        Me.ChkT90.Size = New System.Drawing.Size(15, 14)
        Me.ChkT90.TabIndex = 273
        Me.ChkT90.Tag = "0"
        Me.ChkT90.UseVisualStyleBackColor = True
        '
        'ChkM89
        '
        Me.ChkM89.AutoSize = True
        Me.ChkM89.Location = New System.Drawing.Point(641, 562)
        Me.ChkM89.Name = "ChkM89"
        Me.ChkM89.Size = New System.Drawing.Size(15, 14)
        Me.ChkM89.TabIndex = 272
        Me.ChkM89.Tag = "0"
        Me.ChkM89.UseVisualStyleBackColor = True
        Me.ChkM89.Visible = False
        '
        'ChkT89
        '
        Me.ChkT89.AutoSize = True
        Me.ChkT89.Location = New System.Drawing.Point(587, 562)
        Me.ChkT89.Name = "ChkT89"
        Me.ChkT89.Size = New System.Drawing.Size(15, 14)
        Me.ChkT89.TabIndex = 270
        Me.ChkT89.Tag = "0"
        Me.ChkT89.UseVisualStyleBackColor = True
        '
        'ChkM88
        '
        Me.ChkM88.AutoSize = True
        Me.ChkM88.Location = New System.Drawing.Point(641, 542)
        Me.ChkM88.Name = "ChkM88"
        Me.ChkM88.Size = New System.Drawing.Size(15, 14)
        Me.ChkM88.TabIndex = 269
        Me.ChkM88.Tag = "0"
        Me.ChkM88.UseVisualStyleBackColor = True
        Me.ChkM88.Visible = False
        '
        'ChkT88
        '
        Me.ChkT88.AutoSize = True
        Me.ChkT88.Location = New System.Drawing.Point(587, 542)
        Me.ChkT88.Name = "ChkT88"
        Me.ChkT88.Size = New System.Drawing.Size(15, 14)
        Me.ChkT88.TabIndex = 267
        Me.ChkT88.Tag = "0"
        Me.ChkT88.UseVisualStyleBackColor = True
        '
        'ChkM87
        '
        Me.ChkM87.AutoSize = True
        Me.ChkM87.Location = New System.Drawing.Point(641, 522)
        Me.ChkM87.Name = "ChkM87"
        Me.ChkM87.Size = New System.Drawing.Size(15, 14)
        Me.ChkM87.TabIndex = 265
        Me.ChkM87.Tag = "0"
        Me.ChkM87.UseVisualStyleBackColor = True
        Me.ChkM87.Visible = False
        '
        'ChkT87
        '
        Me.ChkT87.AutoSize = True
        Me.ChkT87.Location = New System.Drawing.Point(587, 522)
        Me.ChkT87.Name = "ChkT87"
        Me.ChkT87.Size = New System.Drawing.Size(15, 14)
        Me.ChkT87.TabIndex = 263
        Me.ChkT87.Tag = "0"
        Me.ChkT87.UseVisualStyleBackColor = True
        '
        'ChkM86
        '
        Me.ChkM86.AutoSize = True
        Me.ChkM86.Location = New System.Drawing.Point(641, 502)
        Me.ChkM86.Name = "ChkM86"
        Me.ChkM86.Size = New System.Drawing.Size(15, 14)
        Me.ChkM86.TabIndex = 262
        Me.ChkM86.Tag = "0"
        Me.ChkM86.UseVisualStyleBackColor = True
        Me.ChkM86.Visible = False
        '
        'ChkT86
        '
        Me.ChkT86.AutoSize = True
        Me.ChkT86.Location = New System.Drawing.Point(587, 502)
        Me.ChkT86.Name = "ChkT86"
        Me.ChkT86.Size = New System.Drawing.Size(15, 14)
        Me.ChkT86.TabIndex = 260
        Me.ChkT86.Tag = "0"
        Me.ChkT86.UseVisualStyleBackColor = True
        '
        'ChkM85
        '
        Me.ChkM85.AutoSize = True
        Me.ChkM85.Location = New System.Drawing.Point(641, 481)
        Me.ChkM85.Name = "ChkM85"
        Me.ChkM85.Size = New System.Drawing.Size(15, 14)
        Me.ChkM85.TabIndex = 259
        Me.ChkM85.Tag = "0"
        Me.ChkM85.UseVisualStyleBackColor = True
        Me.ChkM85.Visible = False
        '
        'ChkT85
        '
        Me.ChkT85.AutoSize = True
        Me.ChkT85.Location = New System.Drawing.Point(587, 481)
        Me.ChkT85.Name = "ChkT85"
        Me.ChkT85.Size = New System.Drawing.Size(15, 14)
        Me.ChkT85.TabIndex = 257
        Me.ChkT85.Tag = "0"
        Me.ChkT85.UseVisualStyleBackColor = True
        '
        'ChkM84
        '
        Me.ChkM84.AutoSize = True
        Me.ChkM84.Location = New System.Drawing.Point(641, 462)
        Me.ChkM84.Name = "ChkM84"
        Me.ChkM84.Size = New System.Drawing.Size(15, 14)
        Me.ChkM84.TabIndex = 256
        Me.ChkM84.Tag = "0"
        Me.ChkM84.UseVisualStyleBackColor = True
        Me.ChkM84.Visible = False
        '
        'ChkT84
        '
        Me.ChkT84.AutoSize = True
        Me.ChkT84.Location = New System.Drawing.Point(587, 462)
        Me.ChkT84.Name = "ChkT84"
        Me.ChkT84.Size = New System.Drawing.Size(15, 14)
        Me.ChkT84.TabIndex = 254
        Me.ChkT84.Tag = "0"
        Me.ChkT84.UseVisualStyleBackColor = True
        '
        'ChkM83
        '
        Me.ChkM83.AutoSize = True
        Me.ChkM83.Location = New System.Drawing.Point(641, 442)
        Me.ChkM83.Name = "ChkM83"
        Me.ChkM83.Size = New System.Drawing.Size(15, 14)
        Me.ChkM83.TabIndex = 253
        Me.ChkM83.Tag = "0"
        Me.ChkM83.UseVisualStyleBackColor = True
        Me.ChkM83.Visible = False
        '
        'ChkT83
        '
        Me.ChkT83.AutoSize = True
        Me.ChkT83.Location = New System.Drawing.Point(587, 442)
        Me.ChkT83.Name = "ChkT83"
        Me.ChkT83.Size = New System.Drawing.Size(15, 14)
        Me.ChkT83.TabIndex = 251
        Me.ChkT83.Tag = "0"
        Me.ChkT83.UseVisualStyleBackColor = True
        '
        'ChkM82
        '
        Me.ChkM82.AutoSize = True
        Me.ChkM82.Location = New System.Drawing.Point(641, 422)
        Me.ChkM82.Name = "ChkM82"
        Me.ChkM82.Size = New System.Drawing.Size(15, 14)
        Me.ChkM82.TabIndex = 250
        Me.ChkM82.Tag = "0"
        Me.ChkM82.UseVisualStyleBackColor = True
        Me.ChkM82.Visible = False
        '
        'ChkT82
        '
        Me.ChkT82.AutoSize = True
        Me.ChkT82.Location = New System.Drawing.Point(587, 422)
        Me.ChkT82.Name = "ChkT82"
        Me.ChkT82.Size = New System.Drawing.Size(15, 14)
        Me.ChkT82.TabIndex = 248
        Me.ChkT82.Tag = "0"
        Me.ChkT82.UseVisualStyleBackColor = True
        '
        'lblM100
        '
        Me.lblM100.AutoEllipsis = True
        Me.lblM100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM100.Location = New System.Drawing.Point(660, 320)
        Me.lblM100.Name = "lblM100"
        Me.lblM100.Size = New System.Drawing.Size(90, 16)
        Me.lblM100.TabIndex = 378
        Me.lblM100.Tag = "0"
        Me.lblM100.Text = "名称 :"
        Me.lblM100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM99
        '
        Me.lblM99.AutoEllipsis = True
        Me.lblM99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM99.Location = New System.Drawing.Point(660, 300)
        Me.lblM99.Name = "lblM99"
        Me.lblM99.Size = New System.Drawing.Size(90, 16)
        Me.lblM99.TabIndex = 377
        Me.lblM99.Tag = "0"
        Me.lblM99.Text = "名称 :"
        Me.lblM99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM98
        '
        Me.lblM98.AutoEllipsis = True
        Me.lblM98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM98.Location = New System.Drawing.Point(660, 280)
        Me.lblM98.Name = "lblM98"
        Me.lblM98.Size = New System.Drawing.Size(90, 16)
        Me.lblM98.TabIndex = 376
        Me.lblM98.Tag = "0"
        Me.lblM98.Text = "名称 :"
        Me.lblM98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM97
        '
        Me.lblM97.AutoEllipsis = True
        Me.lblM97.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM97.Location = New System.Drawing.Point(660, 260)
        Me.lblM97.Name = "lblM97"
        Me.lblM97.Size = New System.Drawing.Size(90, 16)
        Me.lblM97.TabIndex = 375
        Me.lblM97.Tag = "0"
        Me.lblM97.Text = "名称 :"
        Me.lblM97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM96
        '
        Me.lblM96.AutoEllipsis = True
        Me.lblM96.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM96.Location = New System.Drawing.Point(660, 240)
        Me.lblM96.Name = "lblM96"
        Me.lblM96.Size = New System.Drawing.Size(90, 16)
        Me.lblM96.TabIndex = 374
        Me.lblM96.Tag = "0"
        Me.lblM96.Text = "名称 :"
        Me.lblM96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM95
        '
        Me.lblM95.AutoEllipsis = True
        Me.lblM95.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM95.Location = New System.Drawing.Point(660, 220)
        Me.lblM95.Name = "lblM95"
        Me.lblM95.Size = New System.Drawing.Size(90, 16)
        Me.lblM95.TabIndex = 373
        Me.lblM95.Tag = "0"
        Me.lblM95.Text = "名称 :"
        Me.lblM95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM94
        '
        Me.lblM94.AutoEllipsis = True
        Me.lblM94.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM94.Location = New System.Drawing.Point(660, 200)
        Me.lblM94.Name = "lblM94"
        Me.lblM94.Size = New System.Drawing.Size(90, 16)
        Me.lblM94.TabIndex = 372
        Me.lblM94.Tag = "0"
        Me.lblM94.Text = "名称 :"
        Me.lblM94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM93
        '
        Me.lblM93.AutoEllipsis = True
        Me.lblM93.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM93.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM93.Location = New System.Drawing.Point(660, 180)
        Me.lblM93.Name = "lblM93"
        Me.lblM93.Size = New System.Drawing.Size(90, 16)
        Me.lblM93.TabIndex = 371
        Me.lblM93.Tag = "0"
        Me.lblM93.Text = "名称 :"
        Me.lblM93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM92
        '
        Me.lblM92.AutoEllipsis = True
        Me.lblM92.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM92.Location = New System.Drawing.Point(493, 620)
        Me.lblM92.Name = "lblM92"
        Me.lblM92.Size = New System.Drawing.Size(90, 16)
        Me.lblM92.TabIndex = 370
        Me.lblM92.Tag = "0"
        Me.lblM92.Text = "名称 :"
        Me.lblM92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM91
        '
        Me.lblM91.AutoEllipsis = True
        Me.lblM91.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM91.Location = New System.Drawing.Point(493, 600)
        Me.lblM91.Name = "lblM91"
        Me.lblM91.Size = New System.Drawing.Size(90, 16)
        Me.lblM91.TabIndex = 369
        Me.lblM91.Tag = "0"
        Me.lblM91.Text = "名称 :"
        Me.lblM91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM90
        '
        Me.lblM90.AutoEllipsis = True
        Me.lblM90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM90.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM90.Location = New System.Drawing.Point(493, 580)
        Me.lblM90.Name = "lblM90"
        Me.lblM90.Size = New System.Drawing.Size(90, 16)
        Me.lblM90.TabIndex = 368
        Me.lblM90.Tag = "0"
        Me.lblM90.Text = "名称 :"
        Me.lblM90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM89
        '
        Me.lblM89.AutoEllipsis = True
        Me.lblM89.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM89.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM89.Location = New System.Drawing.Point(493, 560)
        Me.lblM89.Name = "lblM89"
        Me.lblM89.Size = New System.Drawing.Size(90, 16)
        Me.lblM89.TabIndex = 367
        Me.lblM89.Tag = "0"
        Me.lblM89.Text = "名称 :"
        Me.lblM89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM88
        '
        Me.lblM88.AutoEllipsis = True
        Me.lblM88.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM88.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM88.Location = New System.Drawing.Point(493, 540)
        Me.lblM88.Name = "lblM88"
        Me.lblM88.Size = New System.Drawing.Size(90, 16)
        Me.lblM88.TabIndex = 366
        Me.lblM88.Tag = "0"
        Me.lblM88.Text = "名称 :"
        Me.lblM88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM87
        '
        Me.lblM87.AutoEllipsis = True
        Me.lblM87.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM87.Location = New System.Drawing.Point(493, 520)
        Me.lblM87.Name = "lblM87"
        Me.lblM87.Size = New System.Drawing.Size(90, 16)
        Me.lblM87.TabIndex = 365
        Me.lblM87.Tag = "0"
        Me.lblM87.Text = "名称 :"
        Me.lblM87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM86
        '
        Me.lblM86.AutoEllipsis = True
        Me.lblM86.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM86.Location = New System.Drawing.Point(493, 500)
        Me.lblM86.Name = "lblM86"
        Me.lblM86.Size = New System.Drawing.Size(90, 16)
        Me.lblM86.TabIndex = 364
        Me.lblM86.Tag = "0"
        Me.lblM86.Text = "名称 :"
        Me.lblM86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM85
        '
        Me.lblM85.AutoEllipsis = True
        Me.lblM85.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM85.Location = New System.Drawing.Point(493, 479)
        Me.lblM85.Name = "lblM85"
        Me.lblM85.Size = New System.Drawing.Size(90, 16)
        Me.lblM85.TabIndex = 363
        Me.lblM85.Tag = "0"
        Me.lblM85.Text = "名称 :"
        Me.lblM85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM84
        '
        Me.lblM84.AutoEllipsis = True
        Me.lblM84.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM84.Location = New System.Drawing.Point(493, 460)
        Me.lblM84.Name = "lblM84"
        Me.lblM84.Size = New System.Drawing.Size(90, 16)
        Me.lblM84.TabIndex = 362
        Me.lblM84.Tag = "0"
        Me.lblM84.Text = "名称 :"
        Me.lblM84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM83
        '
        Me.lblM83.AutoEllipsis = True
        Me.lblM83.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM83.Location = New System.Drawing.Point(493, 440)
        Me.lblM83.Name = "lblM83"
        Me.lblM83.Size = New System.Drawing.Size(90, 16)
        Me.lblM83.TabIndex = 361
        Me.lblM83.Tag = "0"
        Me.lblM83.Text = "名称 :"
        Me.lblM83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM82
        '
        Me.lblM82.AutoEllipsis = True
        Me.lblM82.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM82.Location = New System.Drawing.Point(493, 420)
        Me.lblM82.Name = "lblM82"
        Me.lblM82.Size = New System.Drawing.Size(90, 16)
        Me.lblM82.TabIndex = 360
        Me.lblM82.Tag = "0"
        Me.lblM82.Text = "名称 :"
        Me.lblM82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM81
        '
        Me.ChkM81.AutoSize = True
        Me.ChkM81.Location = New System.Drawing.Point(641, 402)
        Me.ChkM81.Name = "ChkM81"
        Me.ChkM81.Size = New System.Drawing.Size(15, 14)
        Me.ChkM81.TabIndex = 247
        Me.ChkM81.Tag = "0"
        Me.ChkM81.UseVisualStyleBackColor = True
        Me.ChkM81.Visible = False
        '
        'ChkT81
        '
        Me.ChkT81.AutoSize = True
        Me.ChkT81.Location = New System.Drawing.Point(587, 402)
        Me.ChkT81.Name = "ChkT81"
        Me.ChkT81.Size = New System.Drawing.Size(15, 14)
        Me.ChkT81.TabIndex = 245
        Me.ChkT81.Tag = "0"
        Me.ChkT81.UseVisualStyleBackColor = True
        '
        'lblM81
        '
        Me.lblM81.AutoEllipsis = True
        Me.lblM81.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM81.Location = New System.Drawing.Point(493, 400)
        Me.lblM81.Name = "lblM81"
        Me.lblM81.Size = New System.Drawing.Size(90, 16)
        Me.lblM81.TabIndex = 359
        Me.lblM81.Tag = "0"
        Me.lblM81.Text = "名称 :"
        Me.lblM81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkSyohnAuto
        '
        Me.chkSyohnAuto.AutoSize = True
        Me.chkSyohnAuto.CausesValidation = False
        Me.chkSyohnAuto.ForeColor = System.Drawing.Color.Red
        Me.chkSyohnAuto.Location = New System.Drawing.Point(64, 218)
        Me.chkSyohnAuto.Name = "chkSyohnAuto"
        Me.chkSyohnAuto.Size = New System.Drawing.Size(15, 14)
        Me.chkSyohnAuto.TabIndex = 441
        Me.chkSyohnAuto.Tag = "0"
        Me.chkSyohnAuto.UseVisualStyleBackColor = True
        '
        'lblSyohnAuto
        '
        Me.lblSyohnAuto.AutoEllipsis = True
        Me.lblSyohnAuto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSyohnAuto.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyohnAuto.ForeColor = System.Drawing.Color.Gray
        Me.lblSyohnAuto.Location = New System.Drawing.Point(82, 218)
        Me.lblSyohnAuto.Name = "lblSyohnAuto"
        Me.lblSyohnAuto.Size = New System.Drawing.Size(80, 16)
        Me.lblSyohnAuto.TabIndex = 442
        Me.lblSyohnAuto.Tag = "0"
        Me.lblSyohnAuto.Text = "商品自動発番"
        Me.lblSyohnAuto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC103
        '
        Me.TxtC103.Location = New System.Drawing.Point(775, 377)
        Me.TxtC103.MaxLength = 3
        Me.TxtC103.Name = "TxtC103"
        Me.TxtC103.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC103.NnsDecimal = 0
        Me.TxtC103.NnsDefault = ""
        Me.TxtC103.NnsErrValue = False
        Me.TxtC103.NnsExitCheck = True
        Me.TxtC103.NnsFormat = ""
        Me.TxtC103.NnsMaxByte = 3
        Me.TxtC103.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC103.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC103.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC103.NnsMsg = ""
        Me.TxtC103.NnsNextFocus = True
        Me.TxtC103.NnsOnlyChar = ""
        Me.TxtC103.NnsSelAll = True
        Me.TxtC103.Nnsﾏｲﾅｽ = False
        Me.TxtC103.Size = New System.Drawing.Size(26, 19)
        Me.TxtC103.TabIndex = 450
        Me.TxtC103.Tag = "0"
        Me.TxtC103.Text = "123"
        Me.TxtC103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC102
        '
        Me.TxtC102.Location = New System.Drawing.Point(775, 357)
        Me.TxtC102.MaxLength = 3
        Me.TxtC102.Name = "TxtC102"
        Me.TxtC102.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC102.NnsDecimal = 0
        Me.TxtC102.NnsDefault = ""
        Me.TxtC102.NnsErrValue = False
        Me.TxtC102.NnsExitCheck = True
        Me.TxtC102.NnsFormat = ""
        Me.TxtC102.NnsMaxByte = 3
        Me.TxtC102.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC102.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC102.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC102.NnsMsg = ""
        Me.TxtC102.NnsNextFocus = True
        Me.TxtC102.NnsOnlyChar = ""
        Me.TxtC102.NnsSelAll = True
        Me.TxtC102.Nnsﾏｲﾅｽ = False
        Me.TxtC102.Size = New System.Drawing.Size(26, 19)
        Me.TxtC102.TabIndex = 447
        Me.TxtC102.Tag = "0"
        Me.TxtC102.Text = "123"
        Me.TxtC102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC101
        '
        Me.TxtC101.Location = New System.Drawing.Point(775, 337)
        Me.TxtC101.MaxLength = 3
        Me.TxtC101.Name = "TxtC101"
        Me.TxtC101.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC101.NnsDecimal = 0
        Me.TxtC101.NnsDefault = ""
        Me.TxtC101.NnsErrValue = False
        Me.TxtC101.NnsExitCheck = True
        Me.TxtC101.NnsFormat = ""
        Me.TxtC101.NnsMaxByte = 3
        Me.TxtC101.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC101.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC101.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC101.NnsMsg = ""
        Me.TxtC101.NnsNextFocus = True
        Me.TxtC101.NnsOnlyChar = ""
        Me.TxtC101.NnsSelAll = True
        Me.TxtC101.Nnsﾏｲﾅｽ = False
        Me.TxtC101.Size = New System.Drawing.Size(26, 19)
        Me.TxtC101.TabIndex = 444
        Me.TxtC101.Tag = "0"
        Me.TxtC101.Text = "123"
        Me.TxtC101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM103
        '
        Me.ChkM103.AutoSize = True
        Me.ChkM103.Location = New System.Drawing.Point(806, 382)
        Me.ChkM103.Name = "ChkM103"
        Me.ChkM103.Size = New System.Drawing.Size(15, 14)
        Me.ChkM103.TabIndex = 451
        Me.ChkM103.Tag = "0"
        Me.ChkM103.UseVisualStyleBackColor = True
        '
        'ChkT103
        '
        Me.ChkT103.AutoSize = True
        Me.ChkT103.Location = New System.Drawing.Point(755, 382)
        Me.ChkT103.Name = "ChkT103"
        Me.ChkT103.Size = New System.Drawing.Size(15, 14)
        Me.ChkT103.TabIndex = 449
        Me.ChkT103.Tag = "0"
        Me.ChkT103.UseVisualStyleBackColor = True
        '
        'ChkM102
        '
        Me.ChkM102.AutoSize = True
        Me.ChkM102.Location = New System.Drawing.Point(806, 361)
        Me.ChkM102.Name = "ChkM102"
        Me.ChkM102.Size = New System.Drawing.Size(15, 14)
        Me.ChkM102.TabIndex = 448
        Me.ChkM102.Tag = "0"
        Me.ChkM102.UseVisualStyleBackColor = True
        Me.ChkM102.Visible = False
        '
        'ChkT102
        '
        Me.ChkT102.AutoSize = True
        Me.ChkT102.Location = New System.Drawing.Point(755, 361)
        Me.ChkT102.Name = "ChkT102"
        Me.ChkT102.Size = New System.Drawing.Size(15, 14)
        Me.ChkT102.TabIndex = 446
        Me.ChkT102.Tag = "0"
        Me.ChkT102.UseVisualStyleBackColor = True
        '
        'ChkM101
        '
        Me.ChkM101.AutoSize = True
        Me.ChkM101.Location = New System.Drawing.Point(806, 342)
        Me.ChkM101.Name = "ChkM101"
        Me.ChkM101.Size = New System.Drawing.Size(15, 14)
        Me.ChkM101.TabIndex = 445
        Me.ChkM101.Tag = "0"
        Me.ChkM101.UseVisualStyleBackColor = True
        Me.ChkM101.Visible = False
        '
        'ChkT101
        '
        Me.ChkT101.AutoSize = True
        Me.ChkT101.Location = New System.Drawing.Point(755, 342)
        Me.ChkT101.Name = "ChkT101"
        Me.ChkT101.Size = New System.Drawing.Size(15, 14)
        Me.ChkT101.TabIndex = 443
        Me.ChkT101.Tag = "0"
        Me.ChkT101.UseVisualStyleBackColor = True
        '
        'lblM103
        '
        Me.lblM103.AutoEllipsis = True
        Me.lblM103.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM103.Location = New System.Drawing.Point(660, 380)
        Me.lblM103.Name = "lblM103"
        Me.lblM103.Size = New System.Drawing.Size(90, 16)
        Me.lblM103.TabIndex = 454
        Me.lblM103.Tag = "0"
        Me.lblM103.Text = "名称 :"
        Me.lblM103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM102
        '
        Me.lblM102.AutoEllipsis = True
        Me.lblM102.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM102.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM102.Location = New System.Drawing.Point(660, 360)
        Me.lblM102.Name = "lblM102"
        Me.lblM102.Size = New System.Drawing.Size(90, 16)
        Me.lblM102.TabIndex = 453
        Me.lblM102.Tag = "0"
        Me.lblM102.Text = "名称 :"
        Me.lblM102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM101
        '
        Me.lblM101.AutoEllipsis = True
        Me.lblM101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM101.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM101.Location = New System.Drawing.Point(660, 340)
        Me.lblM101.Name = "lblM101"
        Me.lblM101.Size = New System.Drawing.Size(90, 16)
        Me.lblM101.TabIndex = 452
        Me.lblM101.Tag = "0"
        Me.lblM101.Text = "名称 :"
        Me.lblM101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC104
        '
        Me.TxtC104.Location = New System.Drawing.Point(775, 397)
        Me.TxtC104.MaxLength = 3
        Me.TxtC104.Name = "TxtC104"
        Me.TxtC104.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC104.NnsDecimal = 0
        Me.TxtC104.NnsDefault = ""
        Me.TxtC104.NnsErrValue = False
        Me.TxtC104.NnsExitCheck = True
        Me.TxtC104.NnsFormat = ""
        Me.TxtC104.NnsMaxByte = 3
        Me.TxtC104.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC104.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC104.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC104.NnsMsg = ""
        Me.TxtC104.NnsNextFocus = True
        Me.TxtC104.NnsOnlyChar = ""
        Me.TxtC104.NnsSelAll = True
        Me.TxtC104.Nnsﾏｲﾅｽ = False
        Me.TxtC104.Size = New System.Drawing.Size(26, 19)
        Me.TxtC104.TabIndex = 456
        Me.TxtC104.Tag = "0"
        Me.TxtC104.Text = "123"
        Me.TxtC104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM104
        '
        Me.ChkM104.AutoSize = True
        Me.ChkM104.Location = New System.Drawing.Point(806, 402)
        Me.ChkM104.Name = "ChkM104"
        Me.ChkM104.Size = New System.Drawing.Size(15, 14)
        Me.ChkM104.TabIndex = 457
        Me.ChkM104.Tag = "0"
        Me.ChkM104.UseVisualStyleBackColor = True
        Me.ChkM104.Visible = False
        '
        'ChkT104
        '
        Me.ChkT104.AutoSize = True
        Me.ChkT104.Location = New System.Drawing.Point(755, 402)
        Me.ChkT104.Name = "ChkT104"
        Me.ChkT104.Size = New System.Drawing.Size(15, 14)
        Me.ChkT104.TabIndex = 455
        Me.ChkT104.Tag = "0"
        Me.ChkT104.UseVisualStyleBackColor = True
        '
        'lblM104
        '
        Me.lblM104.AutoEllipsis = True
        Me.lblM104.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM104.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM104.Location = New System.Drawing.Point(660, 400)
        Me.lblM104.Name = "lblM104"
        Me.lblM104.Size = New System.Drawing.Size(90, 16)
        Me.lblM104.TabIndex = 458
        Me.lblM104.Tag = "0"
        Me.lblM104.Text = "名称 :"
        Me.lblM104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC105
        '
        Me.txtC105.Location = New System.Drawing.Point(775, 417)
        Me.txtC105.MaxLength = 3
        Me.txtC105.Name = "txtC105"
        Me.txtC105.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.txtC105.NnsDecimal = 0
        Me.txtC105.NnsDefault = ""
        Me.txtC105.NnsErrValue = False
        Me.txtC105.NnsExitCheck = True
        Me.txtC105.NnsFormat = ""
        Me.txtC105.NnsMaxByte = 3
        Me.txtC105.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC105.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC105.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.txtC105.NnsMsg = ""
        Me.txtC105.NnsNextFocus = True
        Me.txtC105.NnsOnlyChar = ""
        Me.txtC105.NnsSelAll = True
        Me.txtC105.Nnsﾏｲﾅｽ = False
        Me.txtC105.Size = New System.Drawing.Size(26, 19)
        Me.txtC105.TabIndex = 460
        Me.txtC105.Tag = "0"
        Me.txtC105.Text = "123"
        Me.txtC105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtC105.Visible = False
        '
        'ChkM105
        '
        Me.ChkM105.AutoSize = True
        Me.ChkM105.Location = New System.Drawing.Point(806, 422)
        Me.ChkM105.Name = "ChkM105"
        Me.ChkM105.Size = New System.Drawing.Size(15, 14)
        Me.ChkM105.TabIndex = 461
        Me.ChkM105.Tag = "0"
        Me.ChkM105.UseVisualStyleBackColor = True
        Me.ChkM105.Visible = False
        '
        'ChkT105
        '
        Me.ChkT105.AutoSize = True
        Me.ChkT105.Location = New System.Drawing.Point(755, 422)
        Me.ChkT105.Name = "ChkT105"
        Me.ChkT105.Size = New System.Drawing.Size(15, 14)
        Me.ChkT105.TabIndex = 459
        Me.ChkT105.Tag = "0"
        Me.ChkT105.UseVisualStyleBackColor = True
        Me.ChkT105.Visible = False
        '
        'lblM105
        '
        Me.lblM105.AutoEllipsis = True
        Me.lblM105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM105.Location = New System.Drawing.Point(660, 420)
        Me.lblM105.Name = "lblM105"
        Me.lblM105.Size = New System.Drawing.Size(90, 16)
        Me.lblM105.TabIndex = 462
        Me.lblM105.Tag = "0"
        Me.lblM105.Text = "名称 :"
        Me.lblM105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM105.Visible = False
        '
        'txtC106
        '
        Me.txtC106.Location = New System.Drawing.Point(775, 437)
        Me.txtC106.MaxLength = 3
        Me.txtC106.Name = "txtC106"
        Me.txtC106.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.txtC106.NnsDecimal = 0
        Me.txtC106.NnsDefault = ""
        Me.txtC106.NnsErrValue = False
        Me.txtC106.NnsExitCheck = True
        Me.txtC106.NnsFormat = ""
        Me.txtC106.NnsMaxByte = 3
        Me.txtC106.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC106.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC106.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.txtC106.NnsMsg = ""
        Me.txtC106.NnsNextFocus = True
        Me.txtC106.NnsOnlyChar = ""
        Me.txtC106.NnsSelAll = True
        Me.txtC106.Nnsﾏｲﾅｽ = False
        Me.txtC106.Size = New System.Drawing.Size(26, 19)
        Me.txtC106.TabIndex = 464
        Me.txtC106.Tag = "0"
        Me.txtC106.Text = "123"
        Me.txtC106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM106
        '
        Me.ChkM106.AutoSize = True
        Me.ChkM106.Location = New System.Drawing.Point(806, 442)
        Me.ChkM106.Name = "ChkM106"
        Me.ChkM106.Size = New System.Drawing.Size(15, 14)
        Me.ChkM106.TabIndex = 465
        Me.ChkM106.Tag = "0"
        Me.ChkM106.UseVisualStyleBackColor = True
        Me.ChkM106.Visible = False
        '
        'ChkT106
        '
        Me.ChkT106.AutoSize = True
        Me.ChkT106.Location = New System.Drawing.Point(755, 442)
        Me.ChkT106.Name = "ChkT106"
        Me.ChkT106.Size = New System.Drawing.Size(15, 14)
        Me.ChkT106.TabIndex = 463
        Me.ChkT106.Tag = "0"
        Me.ChkT106.UseVisualStyleBackColor = True
        '
        'lblM106
        '
        Me.lblM106.AutoEllipsis = True
        Me.lblM106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM106.Location = New System.Drawing.Point(660, 440)
        Me.lblM106.Name = "lblM106"
        Me.lblM106.Size = New System.Drawing.Size(90, 16)
        Me.lblM106.TabIndex = 466
        Me.lblM106.Tag = "0"
        Me.lblM106.Text = "名称 :"
        Me.lblM106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC107
        '
        Me.TxtC107.Location = New System.Drawing.Point(775, 457)
        Me.TxtC107.MaxLength = 3
        Me.TxtC107.Name = "TxtC107"
        Me.TxtC107.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC107.NnsDecimal = 0
        Me.TxtC107.NnsDefault = ""
        Me.TxtC107.NnsErrValue = False
        Me.TxtC107.NnsExitCheck = True
        Me.TxtC107.NnsFormat = ""
        Me.TxtC107.NnsMaxByte = 3
        Me.TxtC107.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC107.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC107.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC107.NnsMsg = ""
        Me.TxtC107.NnsNextFocus = True
        Me.TxtC107.NnsOnlyChar = ""
        Me.TxtC107.NnsSelAll = True
        Me.TxtC107.Nnsﾏｲﾅｽ = False
        Me.TxtC107.Size = New System.Drawing.Size(26, 19)
        Me.TxtC107.TabIndex = 468
        Me.TxtC107.Tag = "0"
        Me.TxtC107.Text = "123"
        Me.TxtC107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM107
        '
        Me.ChkM107.AutoSize = True
        Me.ChkM107.Location = New System.Drawing.Point(806, 461)
        Me.ChkM107.Name = "ChkM107"
        Me.ChkM107.Size = New System.Drawing.Size(15, 14)
        Me.ChkM107.TabIndex = 469
        Me.ChkM107.Tag = "0"
        Me.ChkM107.UseVisualStyleBackColor = True
        Me.ChkM107.Visible = False
        '
        'ChkT107
        '
        Me.ChkT107.AutoSize = True
        Me.ChkT107.Location = New System.Drawing.Point(755, 461)
        Me.ChkT107.Name = "ChkT107"
        Me.ChkT107.Size = New System.Drawing.Size(15, 14)
        Me.ChkT107.TabIndex = 467
        Me.ChkT107.Tag = "0"
        Me.ChkT107.UseVisualStyleBackColor = True
        '
        'lblM107
        '
        Me.lblM107.AutoEllipsis = True
        Me.lblM107.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM107.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM107.Location = New System.Drawing.Point(660, 459)
        Me.lblM107.Name = "lblM107"
        Me.lblM107.Size = New System.Drawing.Size(90, 16)
        Me.lblM107.TabIndex = 470
        Me.lblM107.Tag = "0"
        Me.lblM107.Text = "名称 :"
        Me.lblM107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC108
        '
        Me.TxtC108.Location = New System.Drawing.Point(775, 477)
        Me.TxtC108.MaxLength = 3
        Me.TxtC108.Name = "TxtC108"
        Me.TxtC108.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.BYTE_MODE
        Me.TxtC108.NnsDecimal = 0
        Me.TxtC108.NnsDefault = ""
        Me.TxtC108.NnsErrValue = False
        Me.TxtC108.NnsExitCheck = True
        Me.TxtC108.NnsFormat = ""
        Me.TxtC108.NnsMaxByte = 3
        Me.TxtC108.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC108.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC108.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM_MODE
        Me.TxtC108.NnsMsg = ""
        Me.TxtC108.NnsNextFocus = True
        Me.TxtC108.NnsOnlyChar = ""
        Me.TxtC108.NnsSelAll = True
        Me.TxtC108.Nnsﾏｲﾅｽ = False
        Me.TxtC108.Size = New System.Drawing.Size(26, 19)
        Me.TxtC108.TabIndex = 472
        Me.TxtC108.Tag = "0"
        Me.TxtC108.Text = "123"
        Me.TxtC108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM108
        '
        Me.ChkM108.AutoSize = True
        Me.ChkM108.Location = New System.Drawing.Point(806, 482)
        Me.ChkM108.Name = "ChkM108"
        Me.ChkM108.Size = New System.Drawing.Size(15, 14)
        Me.ChkM108.TabIndex = 473
        Me.ChkM108.Tag = "0"
        Me.ChkM108.UseVisualStyleBackColor = True
        '
        'ChkT108
        '
        Me.ChkT108.AutoSize = True
        Me.ChkT108.Location = New System.Drawing.Point(755, 482)
        Me.ChkT108.Name = "ChkT108"
        Me.ChkT108.Size = New System.Drawing.Size(15, 14)
        Me.ChkT108.TabIndex = 471
        Me.ChkT108.Tag = "0"
        Me.ChkT108.UseVisualStyleBackColor = True
        '
        'lblM108
        '
        Me.lblM108.AutoEllipsis = True
    End Sub

End Class
