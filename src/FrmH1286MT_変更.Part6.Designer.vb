Partial Class FrmH1286MT_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'TxtC69
        '
        Me.TxtC69.Name = "TxtC69"
        Me.TxtC69.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC69.NnsDecimal = 0
        Me.TxtC69.NnsDefault = ""
        Me.TxtC69.NnsErrValue = False
        Me.TxtC69.NnsExitCheck = True
        Me.TxtC69.NnsFormat = ""
        Me.TxtC69.NnsMaxByte = 3
        Me.TxtC69.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC69.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC69.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC69.NnsMsg = ""
        Me.TxtC69.NnsNextFocus = True
        Me.TxtC69.NnsOnlyChar = ""
        Me.TxtC69.NnsSelAll = True
        Me.TxtC69.Nnsﾏｲﾅｽ = False
        Me.TxtC69.Size = New System.Drawing.Size(36, 19)
        Me.TxtC69.TabIndex = 210
        Me.TxtC69.Tag = "0"
        Me.TxtC69.Text = "123"
        Me.TxtC69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC68
        '
        Me.TxtC68.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC68.Location = New System.Drawing.Point(716, 348)
        Me.TxtC68.Name = "TxtC68"
        Me.TxtC68.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC68.NnsDecimal = 0
        Me.TxtC68.NnsDefault = ""
        Me.TxtC68.NnsErrValue = False
        Me.TxtC68.NnsExitCheck = True
        Me.TxtC68.NnsFormat = ""
        Me.TxtC68.NnsMaxByte = 3
        Me.TxtC68.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC68.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC68.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC68.NnsMsg = ""
        Me.TxtC68.NnsNextFocus = True
        Me.TxtC68.NnsOnlyChar = ""
        Me.TxtC68.NnsSelAll = True
        Me.TxtC68.Nnsﾏｲﾅｽ = False
        Me.TxtC68.Size = New System.Drawing.Size(36, 19)
        Me.TxtC68.TabIndex = 207
        Me.TxtC68.Tag = "0"
        Me.TxtC68.Text = "123"
        Me.TxtC68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC67
        '
        Me.TxtC67.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC67.Location = New System.Drawing.Point(716, 328)
        Me.TxtC67.Name = "TxtC67"
        Me.TxtC67.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC67.NnsDecimal = 0
        Me.TxtC67.NnsDefault = ""
        Me.TxtC67.NnsErrValue = False
        Me.TxtC67.NnsExitCheck = True
        Me.TxtC67.NnsFormat = ""
        Me.TxtC67.NnsMaxByte = 3
        Me.TxtC67.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC67.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC67.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC67.NnsMsg = ""
        Me.TxtC67.NnsNextFocus = True
        Me.TxtC67.NnsOnlyChar = ""
        Me.TxtC67.NnsSelAll = True
        Me.TxtC67.Nnsﾏｲﾅｽ = False
        Me.TxtC67.Size = New System.Drawing.Size(36, 19)
        Me.TxtC67.TabIndex = 204
        Me.TxtC67.Tag = "0"
        Me.TxtC67.Text = "123"
        Me.TxtC67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC66
        '
        Me.TxtC66.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC66.Location = New System.Drawing.Point(716, 308)
        Me.TxtC66.Name = "TxtC66"
        Me.TxtC66.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC66.NnsDecimal = 0
        Me.TxtC66.NnsDefault = ""
        Me.TxtC66.NnsErrValue = False
        Me.TxtC66.NnsExitCheck = True
        Me.TxtC66.NnsFormat = ""
        Me.TxtC66.NnsMaxByte = 3
        Me.TxtC66.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC66.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC66.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC66.NnsMsg = ""
        Me.TxtC66.NnsNextFocus = True
        Me.TxtC66.NnsOnlyChar = ""
        Me.TxtC66.NnsSelAll = True
        Me.TxtC66.Nnsﾏｲﾅｽ = False
        Me.TxtC66.Size = New System.Drawing.Size(36, 19)
        Me.TxtC66.TabIndex = 201
        Me.TxtC66.Tag = "0"
        Me.TxtC66.Text = "123"
        Me.TxtC66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC65
        '
        Me.TxtC65.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC65.Location = New System.Drawing.Point(716, 288)
        Me.TxtC65.Name = "TxtC65"
        Me.TxtC65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC65.NnsDecimal = 0
        Me.TxtC65.NnsDefault = ""
        Me.TxtC65.NnsErrValue = False
        Me.TxtC65.NnsExitCheck = True
        Me.TxtC65.NnsFormat = ""
        Me.TxtC65.NnsMaxByte = 3
        Me.TxtC65.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC65.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC65.NnsMsg = ""
        Me.TxtC65.NnsNextFocus = True
        Me.TxtC65.NnsOnlyChar = ""
        Me.TxtC65.NnsSelAll = True
        Me.TxtC65.Nnsﾏｲﾅｽ = False
        Me.TxtC65.Size = New System.Drawing.Size(36, 19)
        Me.TxtC65.TabIndex = 198
        Me.TxtC65.Tag = "0"
        Me.TxtC65.Text = "123"
        Me.TxtC65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC64
        '
        Me.TxtC64.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC64.Location = New System.Drawing.Point(716, 268)
        Me.TxtC64.Name = "TxtC64"
        Me.TxtC64.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC64.NnsDecimal = 0
        Me.TxtC64.NnsDefault = ""
        Me.TxtC64.NnsErrValue = False
        Me.TxtC64.NnsExitCheck = True
        Me.TxtC64.NnsFormat = ""
        Me.TxtC64.NnsMaxByte = 3
        Me.TxtC64.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC64.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC64.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC64.NnsMsg = ""
        Me.TxtC64.NnsNextFocus = True
        Me.TxtC64.NnsOnlyChar = ""
        Me.TxtC64.NnsSelAll = True
        Me.TxtC64.Nnsﾏｲﾅｽ = False
        Me.TxtC64.Size = New System.Drawing.Size(36, 19)
        Me.TxtC64.TabIndex = 195
        Me.TxtC64.Tag = "0"
        Me.TxtC64.Text = "123"
        Me.TxtC64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC63
        '
        Me.TxtC63.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC63.Location = New System.Drawing.Point(716, 248)
        Me.TxtC63.Name = "TxtC63"
        Me.TxtC63.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC63.NnsDecimal = 0
        Me.TxtC63.NnsDefault = ""
        Me.TxtC63.NnsErrValue = False
        Me.TxtC63.NnsExitCheck = True
        Me.TxtC63.NnsFormat = ""
        Me.TxtC63.NnsMaxByte = 3
        Me.TxtC63.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC63.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC63.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC63.NnsMsg = ""
        Me.TxtC63.NnsNextFocus = True
        Me.TxtC63.NnsOnlyChar = ""
        Me.TxtC63.NnsSelAll = True
        Me.TxtC63.Nnsﾏｲﾅｽ = False
        Me.TxtC63.Size = New System.Drawing.Size(36, 19)
        Me.TxtC63.TabIndex = 192
        Me.TxtC63.Tag = "0"
        Me.TxtC63.Text = "123"
        Me.TxtC63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC62
        '
        Me.TxtC62.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC62.Location = New System.Drawing.Point(716, 228)
        Me.TxtC62.Name = "TxtC62"
        Me.TxtC62.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC62.NnsDecimal = 0
        Me.TxtC62.NnsDefault = ""
        Me.TxtC62.NnsErrValue = False
        Me.TxtC62.NnsExitCheck = True
        Me.TxtC62.NnsFormat = ""
        Me.TxtC62.NnsMaxByte = 3
        Me.TxtC62.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC62.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC62.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC62.NnsMsg = ""
        Me.TxtC62.NnsNextFocus = True
        Me.TxtC62.NnsOnlyChar = ""
        Me.TxtC62.NnsSelAll = True
        Me.TxtC62.Nnsﾏｲﾅｽ = False
        Me.TxtC62.Size = New System.Drawing.Size(36, 19)
        Me.TxtC62.TabIndex = 189
        Me.TxtC62.Tag = "0"
        Me.TxtC62.Text = "123"
        Me.TxtC62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC61
        '
        Me.TxtC61.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC61.Location = New System.Drawing.Point(716, 208)
        Me.TxtC61.Name = "TxtC61"
        Me.TxtC61.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC61.NnsDecimal = 0
        Me.TxtC61.NnsDefault = ""
        Me.TxtC61.NnsErrValue = False
        Me.TxtC61.NnsExitCheck = True
        Me.TxtC61.NnsFormat = ""
        Me.TxtC61.NnsMaxByte = 3
        Me.TxtC61.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC61.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC61.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC61.NnsMsg = ""
        Me.TxtC61.NnsNextFocus = True
        Me.TxtC61.NnsOnlyChar = ""
        Me.TxtC61.NnsSelAll = True
        Me.TxtC61.Nnsﾏｲﾅｽ = False
        Me.TxtC61.Size = New System.Drawing.Size(36, 19)
        Me.TxtC61.TabIndex = 186
        Me.TxtC61.Tag = "0"
        Me.TxtC61.Text = "123"
        Me.TxtC61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 632)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1032, 100)
        Me.CntFP.TabIndex = 353
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 100)
        Me.CntHP.TabIndex = 354
        '
        'lblchk5
        '
        Me.lblchk5.AutoEllipsis = True
        Me.lblchk5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblchk5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblchk5.Location = New System.Drawing.Point(956, 186)
        Me.lblchk5.Name = "lblchk5"
        Me.lblchk5.Size = New System.Drawing.Size(52, 20)
        Me.lblchk5.TabIndex = 358
        Me.lblchk5.Text = "ＭＦﾁｪｯｸ"
        Me.lblchk5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(920, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 20)
        Me.Label5.TabIndex = 357
        Me.Label5.Text = "列"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(882, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 20)
        Me.Label6.TabIndex = 356
        Me.Label6.Text = "対象"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC100
        '
        Me.TxtC100.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC100.Location = New System.Drawing.Point(918, 597)
        Me.TxtC100.Name = "TxtC100"
        Me.TxtC100.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC100.NnsDecimal = 0
        Me.TxtC100.NnsDefault = ""
        Me.TxtC100.NnsErrValue = False
        Me.TxtC100.NnsExitCheck = True
        Me.TxtC100.NnsFormat = ""
        Me.TxtC100.NnsMaxByte = 3
        Me.TxtC100.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC100.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC100.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC100.NnsMsg = ""
        Me.TxtC100.NnsNextFocus = True
        Me.TxtC100.NnsOnlyChar = ""
        Me.TxtC100.NnsSelAll = True
        Me.TxtC100.Nnsﾏｲﾅｽ = False
        Me.TxtC100.Size = New System.Drawing.Size(36, 19)
        Me.TxtC100.TabIndex = 304
        Me.TxtC100.Tag = "0"
        Me.TxtC100.Text = "123"
        Me.TxtC100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtC100.Visible = False
        '
        'TxtC99
        '
        Me.TxtC99.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC99.Location = New System.Drawing.Point(918, 577)
        Me.TxtC99.Name = "TxtC99"
        Me.TxtC99.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC99.NnsDecimal = 0
        Me.TxtC99.NnsDefault = ""
        Me.TxtC99.NnsErrValue = False
        Me.TxtC99.NnsExitCheck = True
        Me.TxtC99.NnsFormat = ""
        Me.TxtC99.NnsMaxByte = 3
        Me.TxtC99.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC99.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC99.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC99.NnsMsg = ""
        Me.TxtC99.NnsNextFocus = True
        Me.TxtC99.NnsOnlyChar = ""
        Me.TxtC99.NnsSelAll = True
        Me.TxtC99.Nnsﾏｲﾅｽ = False
        Me.TxtC99.Size = New System.Drawing.Size(36, 19)
        Me.TxtC99.TabIndex = 301
        Me.TxtC99.Tag = "0"
        Me.TxtC99.Text = "123"
        Me.TxtC99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtC99.Visible = False
        '
        'TxtC98
        '
        Me.TxtC98.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC98.Location = New System.Drawing.Point(918, 557)
        Me.TxtC98.Name = "TxtC98"
        Me.TxtC98.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC98.NnsDecimal = 0
        Me.TxtC98.NnsDefault = ""
        Me.TxtC98.NnsErrValue = False
        Me.TxtC98.NnsExitCheck = True
        Me.TxtC98.NnsFormat = ""
        Me.TxtC98.NnsMaxByte = 3
        Me.TxtC98.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC98.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC98.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC98.NnsMsg = ""
        Me.TxtC98.NnsNextFocus = True
        Me.TxtC98.NnsOnlyChar = ""
        Me.TxtC98.NnsSelAll = True
        Me.TxtC98.Nnsﾏｲﾅｽ = False
        Me.TxtC98.Size = New System.Drawing.Size(36, 19)
        Me.TxtC98.TabIndex = 298
        Me.TxtC98.Tag = "0"
        Me.TxtC98.Text = "123"
        Me.TxtC98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtC98.Visible = False
        '
        'TxtC97
        '
        Me.TxtC97.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC97.Location = New System.Drawing.Point(918, 537)
        Me.TxtC97.Name = "TxtC97"
        Me.TxtC97.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC97.NnsDecimal = 0
        Me.TxtC97.NnsDefault = ""
        Me.TxtC97.NnsErrValue = False
        Me.TxtC97.NnsExitCheck = True
        Me.TxtC97.NnsFormat = ""
        Me.TxtC97.NnsMaxByte = 3
        Me.TxtC97.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC97.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC97.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC97.NnsMsg = ""
        Me.TxtC97.NnsNextFocus = True
        Me.TxtC97.NnsOnlyChar = ""
        Me.TxtC97.NnsSelAll = True
        Me.TxtC97.Nnsﾏｲﾅｽ = False
        Me.TxtC97.Size = New System.Drawing.Size(36, 19)
        Me.TxtC97.TabIndex = 295
        Me.TxtC97.Tag = "0"
        Me.TxtC97.Text = "123"
        Me.TxtC97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC96
        '
        Me.TxtC96.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC96.Location = New System.Drawing.Point(918, 517)
        Me.TxtC96.Name = "TxtC96"
        Me.TxtC96.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC96.NnsDecimal = 0
        Me.TxtC96.NnsDefault = ""
        Me.TxtC96.NnsErrValue = False
        Me.TxtC96.NnsExitCheck = True
        Me.TxtC96.NnsFormat = ""
        Me.TxtC96.NnsMaxByte = 3
        Me.TxtC96.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC96.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC96.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC96.NnsMsg = ""
        Me.TxtC96.NnsNextFocus = True
        Me.TxtC96.NnsOnlyChar = ""
        Me.TxtC96.NnsSelAll = True
        Me.TxtC96.Nnsﾏｲﾅｽ = False
        Me.TxtC96.Size = New System.Drawing.Size(36, 19)
        Me.TxtC96.TabIndex = 292
        Me.TxtC96.Tag = "0"
        Me.TxtC96.Text = "123"
        Me.TxtC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC95
        '
        Me.TxtC95.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC95.Location = New System.Drawing.Point(918, 497)
        Me.TxtC95.Name = "TxtC95"
        Me.TxtC95.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC95.NnsDecimal = 0
        Me.TxtC95.NnsDefault = ""
        Me.TxtC95.NnsErrValue = False
        Me.TxtC95.NnsExitCheck = True
        Me.TxtC95.NnsFormat = ""
        Me.TxtC95.NnsMaxByte = 3
        Me.TxtC95.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC95.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC95.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC95.NnsMsg = ""
        Me.TxtC95.NnsNextFocus = True
        Me.TxtC95.NnsOnlyChar = ""
        Me.TxtC95.NnsSelAll = True
        Me.TxtC95.Nnsﾏｲﾅｽ = False
        Me.TxtC95.Size = New System.Drawing.Size(36, 19)
        Me.TxtC95.TabIndex = 289
        Me.TxtC95.Tag = "0"
        Me.TxtC95.Text = "123"
        Me.TxtC95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC94
        '
        Me.TxtC94.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC94.Location = New System.Drawing.Point(918, 477)
        Me.TxtC94.Name = "TxtC94"
        Me.TxtC94.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC94.NnsDecimal = 0
        Me.TxtC94.NnsDefault = ""
        Me.TxtC94.NnsErrValue = False
        Me.TxtC94.NnsExitCheck = True
        Me.TxtC94.NnsFormat = ""
        Me.TxtC94.NnsMaxByte = 3
        Me.TxtC94.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC94.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC94.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC94.NnsMsg = ""
        Me.TxtC94.NnsNextFocus = True
        Me.TxtC94.NnsOnlyChar = ""
        Me.TxtC94.NnsSelAll = True
        Me.TxtC94.Nnsﾏｲﾅｽ = False
        Me.TxtC94.Size = New System.Drawing.Size(36, 19)
        Me.TxtC94.TabIndex = 286
        Me.TxtC94.Tag = "0"
        Me.TxtC94.Text = "123"
        Me.TxtC94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC93
        '
        Me.TxtC93.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC93.Location = New System.Drawing.Point(918, 457)
        Me.TxtC93.Name = "TxtC93"
        Me.TxtC93.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC93.NnsDecimal = 0
        Me.TxtC93.NnsDefault = ""
        Me.TxtC93.NnsErrValue = False
        Me.TxtC93.NnsExitCheck = True
        Me.TxtC93.NnsFormat = ""
        Me.TxtC93.NnsMaxByte = 3
        Me.TxtC93.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC93.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC93.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC93.NnsMsg = ""
        Me.TxtC93.NnsNextFocus = True
        Me.TxtC93.NnsOnlyChar = ""
        Me.TxtC93.NnsSelAll = True
        Me.TxtC93.Nnsﾏｲﾅｽ = False
        Me.TxtC93.Size = New System.Drawing.Size(36, 19)
        Me.TxtC93.TabIndex = 283
        Me.TxtC93.Tag = "0"
        Me.TxtC93.Text = "123"
        Me.TxtC93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC92
        '
        Me.TxtC92.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC92.Location = New System.Drawing.Point(918, 437)
        Me.TxtC92.Name = "TxtC92"
        Me.TxtC92.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC92.NnsDecimal = 0
        Me.TxtC92.NnsDefault = ""
        Me.TxtC92.NnsErrValue = False
        Me.TxtC92.NnsExitCheck = True
        Me.TxtC92.NnsFormat = ""
        Me.TxtC92.NnsMaxByte = 3
        Me.TxtC92.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC92.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC92.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC92.NnsMsg = ""
        Me.TxtC92.NnsNextFocus = True
        Me.TxtC92.NnsOnlyChar = ""
        Me.TxtC92.NnsSelAll = True
        Me.TxtC92.Nnsﾏｲﾅｽ = False
        Me.TxtC92.Size = New System.Drawing.Size(36, 19)
        Me.TxtC92.TabIndex = 280
        Me.TxtC92.Tag = "0"
        Me.TxtC92.Text = "123"
        Me.TxtC92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC91
        '
        Me.TxtC91.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC91.Location = New System.Drawing.Point(918, 417)
        Me.TxtC91.Name = "TxtC91"
        Me.TxtC91.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC91.NnsDecimal = 0
        Me.TxtC91.NnsDefault = ""
        Me.TxtC91.NnsErrValue = False
        Me.TxtC91.NnsExitCheck = True
        Me.TxtC91.NnsFormat = ""
        Me.TxtC91.NnsMaxByte = 3
        Me.TxtC91.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC91.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC91.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC91.NnsMsg = ""
        Me.TxtC91.NnsNextFocus = True
        Me.TxtC91.NnsOnlyChar = ""
        Me.TxtC91.NnsSelAll = True
        Me.TxtC91.Nnsﾏｲﾅｽ = False
        Me.TxtC91.Size = New System.Drawing.Size(36, 19)
        Me.TxtC91.TabIndex = 277
        Me.TxtC91.Tag = "0"
        Me.TxtC91.Text = "123"
        Me.TxtC91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC90
        '
        Me.TxtC90.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC90.Location = New System.Drawing.Point(918, 389)
        Me.TxtC90.Name = "TxtC90"
        Me.TxtC90.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC90.NnsDecimal = 0
        Me.TxtC90.NnsDefault = ""
        Me.TxtC90.NnsErrValue = False
        Me.TxtC90.NnsExitCheck = True
        Me.TxtC90.NnsFormat = ""
        Me.TxtC90.NnsMaxByte = 3
        Me.TxtC90.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC90.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC90.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC90.NnsMsg = ""
        Me.TxtC90.NnsNextFocus = True
        Me.TxtC90.NnsOnlyChar = ""
        Me.TxtC90.NnsSelAll = True
        Me.TxtC90.Nnsﾏｲﾅｽ = False
        Me.TxtC90.Size = New System.Drawing.Size(36, 19)
        Me.TxtC90.TabIndex = 274
        Me.TxtC90.Tag = "0"
        Me.TxtC90.Text = "123"
        Me.TxtC90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC89
        '
        Me.TxtC89.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC89.Location = New System.Drawing.Point(918, 369)
        Me.TxtC89.Name = "TxtC89"
        Me.TxtC89.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC89.NnsDecimal = 0
        Me.TxtC89.NnsDefault = ""
        Me.TxtC89.NnsErrValue = False
        Me.TxtC89.NnsExitCheck = True
        Me.TxtC89.NnsFormat = ""
        Me.TxtC89.NnsMaxByte = 3
        Me.TxtC89.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC89.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC89.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC89.NnsMsg = ""
        Me.TxtC89.NnsNextFocus = True
        Me.TxtC89.NnsOnlyChar = ""
        Me.TxtC89.NnsSelAll = True
        Me.TxtC89.Nnsﾏｲﾅｽ = False
        Me.TxtC89.Size = New System.Drawing.Size(36, 19)
        Me.TxtC89.TabIndex = 271
        Me.TxtC89.Tag = "0"
        Me.TxtC89.Text = "123"
        Me.TxtC89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC88
        '
        Me.TxtC88.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC88.Location = New System.Drawing.Point(918, 349)
        Me.TxtC88.Name = "TxtC88"
        Me.TxtC88.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC88.NnsDecimal = 0
        Me.TxtC88.NnsDefault = ""
        Me.TxtC88.NnsErrValue = False
        Me.TxtC88.NnsExitCheck = True
        Me.TxtC88.NnsFormat = ""
        Me.TxtC88.NnsMaxByte = 3
        Me.TxtC88.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC88.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC88.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC88.NnsMsg = ""
        Me.TxtC88.NnsNextFocus = True
        Me.TxtC88.NnsOnlyChar = ""
        Me.TxtC88.NnsSelAll = True
        Me.TxtC88.Nnsﾏｲﾅｽ = False
        Me.TxtC88.Size = New System.Drawing.Size(36, 19)
        Me.TxtC88.TabIndex = 268
        Me.TxtC88.Tag = "0"
        Me.TxtC88.Text = "123"
        Me.TxtC88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC87
        '
        Me.TxtC87.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC87.Location = New System.Drawing.Point(918, 329)
        Me.TxtC87.Name = "TxtC87"
        Me.TxtC87.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC87.NnsDecimal = 0
        Me.TxtC87.NnsDefault = ""
        Me.TxtC87.NnsErrValue = False
        Me.TxtC87.NnsExitCheck = True
        Me.TxtC87.NnsFormat = ""
        Me.TxtC87.NnsMaxByte = 3
        Me.TxtC87.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC87.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC87.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC87.NnsMsg = ""
        Me.TxtC87.NnsNextFocus = True
        Me.TxtC87.NnsOnlyChar = ""
        Me.TxtC87.NnsSelAll = True
        Me.TxtC87.Nnsﾏｲﾅｽ = False
        Me.TxtC87.Size = New System.Drawing.Size(36, 19)
        Me.TxtC87.TabIndex = 264
        Me.TxtC87.Tag = "0"
        Me.TxtC87.Text = "123"
        Me.TxtC87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC86
        '
        Me.TxtC86.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC86.Location = New System.Drawing.Point(918, 309)
        Me.TxtC86.Name = "TxtC86"
        Me.TxtC86.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC86.NnsDecimal = 0
        Me.TxtC86.NnsDefault = ""
        Me.TxtC86.NnsErrValue = False
        Me.TxtC86.NnsExitCheck = True
        Me.TxtC86.NnsFormat = ""
        Me.TxtC86.NnsMaxByte = 3
        Me.TxtC86.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC86.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC86.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC86.NnsMsg = ""
        Me.TxtC86.NnsNextFocus = True
        Me.TxtC86.NnsOnlyChar = ""
        Me.TxtC86.NnsSelAll = True
        Me.TxtC86.Nnsﾏｲﾅｽ = False
        Me.TxtC86.Size = New System.Drawing.Size(36, 19)
        Me.TxtC86.TabIndex = 261
        Me.TxtC86.Tag = "0"
        Me.TxtC86.Text = "123"
        Me.TxtC86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC85
        '
        Me.TxtC85.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC85.Location = New System.Drawing.Point(918, 289)
        Me.TxtC85.Name = "TxtC85"
        Me.TxtC85.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC85.NnsDecimal = 0
        Me.TxtC85.NnsDefault = ""
        Me.TxtC85.NnsErrValue = False
        Me.TxtC85.NnsExitCheck = True
        Me.TxtC85.NnsFormat = ""
        Me.TxtC85.NnsMaxByte = 3
        Me.TxtC85.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC85.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC85.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC85.NnsMsg = ""
        Me.TxtC85.NnsNextFocus = True
        Me.TxtC85.NnsOnlyChar = ""
        Me.TxtC85.NnsSelAll = True
        Me.TxtC85.Nnsﾏｲﾅｽ = False
        Me.TxtC85.Size = New System.Drawing.Size(36, 19)
        Me.TxtC85.TabIndex = 258
        Me.TxtC85.Tag = "0"
        Me.TxtC85.Text = "123"
        Me.TxtC85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC84
        '
        Me.TxtC84.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC84.Location = New System.Drawing.Point(918, 269)
        Me.TxtC84.Name = "TxtC84"
        Me.TxtC84.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC84.NnsDecimal = 0
        Me.TxtC84.NnsDefault = ""
        Me.TxtC84.NnsErrValue = False
        Me.TxtC84.NnsExitCheck = True
        Me.TxtC84.NnsFormat = ""
        Me.TxtC84.NnsMaxByte = 3
        Me.TxtC84.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC84.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC84.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC84.NnsMsg = ""
        Me.TxtC84.NnsNextFocus = True
        Me.TxtC84.NnsOnlyChar = ""
        Me.TxtC84.NnsSelAll = True
        Me.TxtC84.Nnsﾏｲﾅｽ = False
        Me.TxtC84.Size = New System.Drawing.Size(36, 19)
        Me.TxtC84.TabIndex = 255
        Me.TxtC84.Tag = "0"
        Me.TxtC84.Text = "123"
        Me.TxtC84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC83
        '
        Me.TxtC83.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC83.Location = New System.Drawing.Point(918, 249)
        Me.TxtC83.Name = "TxtC83"
        Me.TxtC83.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC83.NnsDecimal = 0
        Me.TxtC83.NnsDefault = ""
        Me.TxtC83.NnsErrValue = False
        Me.TxtC83.NnsExitCheck = True
        Me.TxtC83.NnsFormat = ""
        Me.TxtC83.NnsMaxByte = 3
        Me.TxtC83.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC83.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC83.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC83.NnsMsg = ""
        Me.TxtC83.NnsNextFocus = True
        Me.TxtC83.NnsOnlyChar = ""
        Me.TxtC83.NnsSelAll = True
        Me.TxtC83.Nnsﾏｲﾅｽ = False
        Me.TxtC83.Size = New System.Drawing.Size(36, 19)
        Me.TxtC83.TabIndex = 252
        Me.TxtC83.Tag = "0"
        Me.TxtC83.Text = "123"
        Me.TxtC83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC82
        '
        Me.TxtC82.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC82.Location = New System.Drawing.Point(918, 229)
        Me.TxtC82.Name = "TxtC82"
        Me.TxtC82.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC82.NnsDecimal = 0
        Me.TxtC82.NnsDefault = ""
        Me.TxtC82.NnsErrValue = False
        Me.TxtC82.NnsExitCheck = True
        Me.TxtC82.NnsFormat = ""
        Me.TxtC82.NnsMaxByte = 3
        Me.TxtC82.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC82.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC82.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC82.NnsMsg = ""
        Me.TxtC82.NnsNextFocus = True
        Me.TxtC82.NnsOnlyChar = ""
        Me.TxtC82.NnsSelAll = True
        Me.TxtC82.Nnsﾏｲﾅｽ = False
        Me.TxtC82.Size = New System.Drawing.Size(36, 19)
        Me.TxtC82.TabIndex = 249
        Me.TxtC82.Tag = "0"
        Me.TxtC82.Text = "123"
        Me.TxtC82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC81
        '
        Me.TxtC81.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC81.Location = New System.Drawing.Point(918, 208)
        Me.TxtC81.Name = "TxtC81"
        Me.TxtC81.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO
        Me.TxtC81.NnsDecimal = 0
        Me.TxtC81.NnsDefault = ""
        Me.TxtC81.NnsErrValue = False
        Me.TxtC81.NnsExitCheck = True
        Me.TxtC81.NnsFormat = ""
        Me.TxtC81.NnsMaxByte = 3
        Me.TxtC81.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC81.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC81.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NNS
        Me.TxtC81.NnsMsg = ""
        Me.TxtC81.NnsNextFocus = True
        Me.TxtC81.NnsOnlyChar = ""
        Me.TxtC81.NnsSelAll = True
        Me.TxtC81.Nnsﾏｲﾅｽ = False
        Me.TxtC81.Size = New System.Drawing.Size(36, 19)
        Me.TxtC81.TabIndex = 246
        Me.TxtC81.Tag = "0"
        Me.TxtC81.Text = "123"
        Me.TxtC81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM100
        '
        Me.ChkM100.AutoSize = True
        Me.ChkM100.Location = New System.Drawing.Point(958, 600)
        Me.ChkM100.Name = "ChkM100"
        Me.ChkM100.Size = New System.Drawing.Size(15, 14)
        Me.ChkM100.TabIndex = 438
        Me.ChkM100.Tag = "0"
        Me.ChkM100.UseVisualStyleBackColor = True
        Me.ChkM100.Visible = False
        '
        'ChkT100
        '
        Me.ChkT100.AutoSize = True
        Me.ChkT100.Location = New System.Drawing.Point(902, 599)
        Me.ChkT100.Name = "ChkT100"
        Me.ChkT100.Size = New System.Drawing.Size(15, 14)
        Me.ChkT100.TabIndex = 303
        Me.ChkT100.Tag = "0"
        Me.ChkT100.UseVisualStyleBackColor = True
        Me.ChkT100.Visible = False
        '
        'ChkM99
        '
        Me.ChkM99.AutoSize = True
        Me.ChkM99.Location = New System.Drawing.Point(958, 580)
        Me.ChkM99.Name = "ChkM99"
        Me.ChkM99.Size = New System.Drawing.Size(15, 14)
        Me.ChkM99.TabIndex = 302
        Me.ChkM99.Tag = "0"
        Me.ChkM99.UseVisualStyleBackColor = True
        Me.ChkM99.Visible = False
        '
        'ChkT99
        '
        Me.ChkT99.AutoSize = True
        Me.ChkT99.Location = New System.Drawing.Point(902, 579)
        Me.ChkT99.Name = "ChkT99"
        Me.ChkT99.Size = New System.Drawing.Size(15, 14)
        Me.ChkT99.TabIndex = 300
        Me.ChkT99.Tag = "0"
        Me.ChkT99.UseVisualStyleBackColor = True
        Me.ChkT99.Visible = False
        '
        'ChkM98
        '
        Me.ChkM98.AutoSize = True
        Me.ChkM98.Location = New System.Drawing.Point(958, 560)
        Me.ChkM98.Name = "ChkM98"
        Me.ChkM98.Size = New System.Drawing.Size(15, 14)
        Me.ChkM98.TabIndex = 299
        Me.ChkM98.Tag = "0"
        Me.ChkM98.UseVisualStyleBackColor = True
        Me.ChkM98.Visible = False
        '
        'ChkT98
        '
        Me.ChkT98.AutoSize = True
        Me.ChkT98.Location = New System.Drawing.Point(902, 559)
        Me.ChkT98.Name = "ChkT98"
        Me.ChkT98.Size = New System.Drawing.Size(15, 14)
        Me.ChkT98.TabIndex = 297
        Me.ChkT98.Tag = "0"
        Me.ChkT98.UseVisualStyleBackColor = True
        Me.ChkT98.Visible = False
        '
        'ChkM97
        '
        Me.ChkM97.AutoSize = True
        Me.ChkM97.Location = New System.Drawing.Point(958, 540)
        Me.ChkM97.Name = "ChkM97"
        Me.ChkM97.Size = New System.Drawing.Size(15, 14)
        Me.ChkM97.TabIndex = 296
        Me.ChkM97.Tag = "0"
        Me.ChkM97.UseVisualStyleBackColor = True
        '
        'ChkT97
        '
        Me.ChkT97.AutoSize = True
        Me.ChkT97.Location = New System.Drawing.Point(902, 539)
        Me.ChkT97.Name = "ChkT97"
        Me.ChkT97.Size = New System.Drawing.Size(15, 14)
        Me.ChkT97.TabIndex = 294
        Me.ChkT97.Tag = "0"
        Me.ChkT97.UseVisualStyleBackColor = True
        '
        'ChkM96
        '
        Me.ChkM96.AutoSize = True
        Me.ChkM96.Location = New System.Drawing.Point(958, 520)
        Me.ChkM96.Name = "ChkM96"
        Me.ChkM96.Size = New System.Drawing.Size(15, 14)
        Me.ChkM96.TabIndex = 293
        Me.ChkM96.Tag = "0"
        Me.ChkM96.UseVisualStyleBackColor = True
        '
        'ChkT96
        '
        Me.ChkT96.AutoSize = True
        Me.ChkT96.Location = New System.Drawing.Point(902, 519)
        Me.ChkT96.Name = "ChkT96"
        Me.ChkT96.Size = New System.Drawing.Size(15, 14)
        Me.ChkT96.TabIndex = 291
        Me.ChkT96.Tag = "0"
        Me.ChkT96.UseVisualStyleBackColor = True
        '
        'ChkM95
        '
        Me.ChkM95.AutoSize = True
        Me.ChkM95.Location = New System.Drawing.Point(958, 500)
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
        Me.ChkT95.Location = New System.Drawing.Point(902, 499)
        Me.ChkT95.Name = "ChkT95"
    End Sub

End Class
