Partial Class FrmH1286MT_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'ChkT95
        '
        Me.ChkT95.Size = New System.Drawing.Size(15, 14)
        Me.ChkT95.TabIndex = 288
        Me.ChkT95.Tag = "0"
        Me.ChkT95.UseVisualStyleBackColor = True
        '
        'ChkM94
        '
        Me.ChkM94.AutoSize = True
        Me.ChkM94.Location = New System.Drawing.Point(958, 480)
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
        Me.ChkT94.Location = New System.Drawing.Point(902, 479)
        Me.ChkT94.Name = "ChkT94"
        Me.ChkT94.Size = New System.Drawing.Size(15, 14)
        Me.ChkT94.TabIndex = 285
        Me.ChkT94.Tag = "0"
        Me.ChkT94.UseVisualStyleBackColor = True
        '
        'ChkM93
        '
        Me.ChkM93.AutoSize = True
        Me.ChkM93.Location = New System.Drawing.Point(958, 460)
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
        Me.ChkT93.Location = New System.Drawing.Point(902, 459)
        Me.ChkT93.Name = "ChkT93"
        Me.ChkT93.Size = New System.Drawing.Size(15, 14)
        Me.ChkT93.TabIndex = 282
        Me.ChkT93.Tag = "0"
        Me.ChkT93.UseVisualStyleBackColor = True
        '
        'ChkM92
        '
        Me.ChkM92.AutoSize = True
        Me.ChkM92.Location = New System.Drawing.Point(958, 440)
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
        Me.ChkT92.Location = New System.Drawing.Point(902, 439)
        Me.ChkT92.Name = "ChkT92"
        Me.ChkT92.Size = New System.Drawing.Size(15, 14)
        Me.ChkT92.TabIndex = 279
        Me.ChkT92.Tag = "0"
        Me.ChkT92.UseVisualStyleBackColor = True
        '
        'ChkM91
        '
        Me.ChkM91.AutoSize = True
        Me.ChkM91.Location = New System.Drawing.Point(958, 420)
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
        Me.ChkT91.Location = New System.Drawing.Point(902, 419)
        Me.ChkT91.Name = "ChkT91"
        Me.ChkT91.Size = New System.Drawing.Size(15, 14)
        Me.ChkT91.TabIndex = 276
        Me.ChkT91.Tag = "0"
        Me.ChkT91.UseVisualStyleBackColor = True
        '
        'ChkM90
        '
        Me.ChkM90.AutoSize = True
        Me.ChkM90.Location = New System.Drawing.Point(958, 392)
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
        Me.ChkT90.Location = New System.Drawing.Point(902, 391)
        Me.ChkT90.Name = "ChkT90"
        Me.ChkT90.Size = New System.Drawing.Size(15, 14)
        Me.ChkT90.TabIndex = 273
        Me.ChkT90.Tag = "0"
        Me.ChkT90.UseVisualStyleBackColor = True
        '
        'ChkM89
        '
        Me.ChkM89.AutoSize = True
        Me.ChkM89.Location = New System.Drawing.Point(958, 372)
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
        Me.ChkT89.Location = New System.Drawing.Point(902, 371)
        Me.ChkT89.Name = "ChkT89"
        Me.ChkT89.Size = New System.Drawing.Size(15, 14)
        Me.ChkT89.TabIndex = 270
        Me.ChkT89.Tag = "0"
        Me.ChkT89.UseVisualStyleBackColor = True
        '
        'ChkM88
        '
        Me.ChkM88.AutoSize = True
        Me.ChkM88.Location = New System.Drawing.Point(958, 352)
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
        Me.ChkT88.Location = New System.Drawing.Point(902, 351)
        Me.ChkT88.Name = "ChkT88"
        Me.ChkT88.Size = New System.Drawing.Size(15, 14)
        Me.ChkT88.TabIndex = 267
        Me.ChkT88.Tag = "0"
        Me.ChkT88.UseVisualStyleBackColor = True
        '
        'ChkM87
        '
        Me.ChkM87.AutoSize = True
        Me.ChkM87.Location = New System.Drawing.Point(958, 332)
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
        Me.ChkT87.Location = New System.Drawing.Point(902, 331)
        Me.ChkT87.Name = "ChkT87"
        Me.ChkT87.Size = New System.Drawing.Size(15, 14)
        Me.ChkT87.TabIndex = 263
        Me.ChkT87.Tag = "0"
        Me.ChkT87.UseVisualStyleBackColor = True
        '
        'ChkM86
        '
        Me.ChkM86.AutoSize = True
        Me.ChkM86.Location = New System.Drawing.Point(958, 312)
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
        Me.ChkT86.Location = New System.Drawing.Point(902, 311)
        Me.ChkT86.Name = "ChkT86"
        Me.ChkT86.Size = New System.Drawing.Size(15, 14)
        Me.ChkT86.TabIndex = 260
        Me.ChkT86.Tag = "0"
        Me.ChkT86.UseVisualStyleBackColor = True
        '
        'ChkM85
        '
        Me.ChkM85.AutoSize = True
        Me.ChkM85.Location = New System.Drawing.Point(958, 292)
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
        Me.ChkT85.Location = New System.Drawing.Point(902, 291)
        Me.ChkT85.Name = "ChkT85"
        Me.ChkT85.Size = New System.Drawing.Size(15, 14)
        Me.ChkT85.TabIndex = 257
        Me.ChkT85.Tag = "0"
        Me.ChkT85.UseVisualStyleBackColor = True
        '
        'ChkM84
        '
        Me.ChkM84.AutoSize = True
        Me.ChkM84.Location = New System.Drawing.Point(958, 272)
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
        Me.ChkT84.Location = New System.Drawing.Point(902, 271)
        Me.ChkT84.Name = "ChkT84"
        Me.ChkT84.Size = New System.Drawing.Size(15, 14)
        Me.ChkT84.TabIndex = 254
        Me.ChkT84.Tag = "0"
        Me.ChkT84.UseVisualStyleBackColor = True
        '
        'ChkM83
        '
        Me.ChkM83.AutoSize = True
        Me.ChkM83.Location = New System.Drawing.Point(958, 252)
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
        Me.ChkT83.Location = New System.Drawing.Point(902, 251)
        Me.ChkT83.Name = "ChkT83"
        Me.ChkT83.Size = New System.Drawing.Size(15, 14)
        Me.ChkT83.TabIndex = 251
        Me.ChkT83.Tag = "0"
        Me.ChkT83.UseVisualStyleBackColor = True
        '
        'ChkM82
        '
        Me.ChkM82.AutoSize = True
        Me.ChkM82.Location = New System.Drawing.Point(958, 232)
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
        Me.ChkT82.Location = New System.Drawing.Point(902, 231)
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
        Me.lblM100.Location = New System.Drawing.Point(784, 598)
        Me.lblM100.Name = "lblM100"
        Me.lblM100.Size = New System.Drawing.Size(114, 17)
        Me.lblM100.TabIndex = 378
        Me.lblM100.Tag = "0"
        Me.lblM100.Text = "名称 :"
        Me.lblM100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM100.Visible = False
        '
        'lblM99
        '
        Me.lblM99.AutoEllipsis = True
        Me.lblM99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM99.Location = New System.Drawing.Point(784, 578)
        Me.lblM99.Name = "lblM99"
        Me.lblM99.Size = New System.Drawing.Size(114, 17)
        Me.lblM99.TabIndex = 377
        Me.lblM99.Tag = "0"
        Me.lblM99.Text = "名称 :"
        Me.lblM99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM99.Visible = False
        '
        'lblM98
        '
        Me.lblM98.AutoEllipsis = True
        Me.lblM98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM98.Location = New System.Drawing.Point(784, 558)
        Me.lblM98.Name = "lblM98"
        Me.lblM98.Size = New System.Drawing.Size(114, 17)
        Me.lblM98.TabIndex = 376
        Me.lblM98.Tag = "0"
        Me.lblM98.Text = "名称 :"
        Me.lblM98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblM98.Visible = False
        '
        'lblM97
        '
        Me.lblM97.AutoEllipsis = True
        Me.lblM97.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM97.Location = New System.Drawing.Point(784, 538)
        Me.lblM97.Name = "lblM97"
        Me.lblM97.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM96.Location = New System.Drawing.Point(784, 518)
        Me.lblM96.Name = "lblM96"
        Me.lblM96.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM95.Location = New System.Drawing.Point(784, 498)
        Me.lblM95.Name = "lblM95"
        Me.lblM95.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM94.Location = New System.Drawing.Point(784, 478)
        Me.lblM94.Name = "lblM94"
        Me.lblM94.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM93.Location = New System.Drawing.Point(784, 458)
        Me.lblM93.Name = "lblM93"
        Me.lblM93.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM92.Location = New System.Drawing.Point(784, 438)
        Me.lblM92.Name = "lblM92"
        Me.lblM92.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM91.Location = New System.Drawing.Point(784, 418)
        Me.lblM91.Name = "lblM91"
        Me.lblM91.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM90.Location = New System.Drawing.Point(784, 390)
        Me.lblM90.Name = "lblM90"
        Me.lblM90.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM89.Location = New System.Drawing.Point(784, 370)
        Me.lblM89.Name = "lblM89"
        Me.lblM89.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM88.Location = New System.Drawing.Point(784, 350)
        Me.lblM88.Name = "lblM88"
        Me.lblM88.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM87.Location = New System.Drawing.Point(784, 330)
        Me.lblM87.Name = "lblM87"
        Me.lblM87.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM86.Location = New System.Drawing.Point(784, 310)
        Me.lblM86.Name = "lblM86"
        Me.lblM86.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM85.Location = New System.Drawing.Point(784, 290)
        Me.lblM85.Name = "lblM85"
        Me.lblM85.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM84.Location = New System.Drawing.Point(784, 270)
        Me.lblM84.Name = "lblM84"
        Me.lblM84.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM83.Location = New System.Drawing.Point(784, 250)
        Me.lblM83.Name = "lblM83"
        Me.lblM83.Size = New System.Drawing.Size(114, 17)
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
        Me.lblM82.Location = New System.Drawing.Point(784, 230)
        Me.lblM82.Name = "lblM82"
        Me.lblM82.Size = New System.Drawing.Size(114, 17)
        Me.lblM82.TabIndex = 360
        Me.lblM82.Tag = "0"
        Me.lblM82.Text = "名称 :"
        Me.lblM82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkM81
        '
        Me.ChkM81.AutoSize = True
        Me.ChkM81.Location = New System.Drawing.Point(958, 212)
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
        Me.ChkT81.Location = New System.Drawing.Point(902, 213)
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
        Me.lblM81.Location = New System.Drawing.Point(784, 210)
        Me.lblM81.Name = "lblM81"
        Me.lblM81.Size = New System.Drawing.Size(114, 17)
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
        Me.chkSyohnAuto.Location = New System.Drawing.Point(100, 248)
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
        Me.lblSyohnAuto.Location = New System.Drawing.Point(118, 248)
        Me.lblSyohnAuto.Name = "lblSyohnAuto"
        Me.lblSyohnAuto.Size = New System.Drawing.Size(80, 16)
        Me.lblSyohnAuto.TabIndex = 442
        Me.lblSyohnAuto.Tag = "0"
        Me.lblSyohnAuto.Text = "商品自動発番"
        Me.lblSyohnAuto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(0, 66)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 443
        Me.lbl処理区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmH1286MT_変更
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl処理区分)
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
        Me.Controls.Add(Me.lblchk5)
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
        Me.Controls.Add(Me.txtSyubetu_Nm)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ChkHeder)
        Me.Controls.Add(Me.ChkSyobetu)
        Me.Controls.Add(Me.ChkM80)
        Me.Controls.Add(Me.ChkT80)
        Me.Controls.Add(Me.ChkM79)
        Me.Controls.Add(Me.ChkT79)
        Me.Controls.Add(Me.ChkM78)
        Me.Controls.Add(Me.ChkT78)
        Me.Controls.Add(Me.ChkM77)
        Me.Controls.Add(Me.ChkT77)
        Me.Controls.Add(Me.ChkM76)
        Me.Controls.Add(Me.ChkT76)
        Me.Controls.Add(Me.ChkM75)
        Me.Controls.Add(Me.ChkT75)
        Me.Controls.Add(Me.ChkM74)
        Me.Controls.Add(Me.ChkT74)
        Me.Controls.Add(Me.ChkM73)
        Me.Controls.Add(Me.ChkT73)
        Me.Controls.Add(Me.ChkM72)
        Me.Controls.Add(Me.ChkT72)
        Me.Controls.Add(Me.ChkM71)
        Me.Controls.Add(Me.ChkT71)
        Me.Controls.Add(Me.ChkM70)
        Me.Controls.Add(Me.ChkT70)
        Me.Controls.Add(Me.ChkM69)
        Me.Controls.Add(Me.ChkT69)
        Me.Controls.Add(Me.ChkM68)
        Me.Controls.Add(Me.ChkT68)
        Me.Controls.Add(Me.ChkM67)
        Me.Controls.Add(Me.ChkT67)
        Me.Controls.Add(Me.ChkM66)
        Me.Controls.Add(Me.ChkT66)
        Me.Controls.Add(Me.ChkM65)
        Me.Controls.Add(Me.ChkT65)
        Me.Controls.Add(Me.ChkM64)
        Me.Controls.Add(Me.ChkT64)
        Me.Controls.Add(Me.ChkM63)
        Me.Controls.Add(Me.ChkT63)
        Me.Controls.Add(Me.ChkM62)
        Me.Controls.Add(Me.ChkT62)
        Me.Controls.Add(Me.ChkM60)
        Me.Controls.Add(Me.ChkT60)
        Me.Controls.Add(Me.ChkM59)
    End Sub

End Class
