Partial Class FrmH1286MT_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ChkT36
        '
        Me.ChkT36.Tag = "0"
        Me.ChkT36.UseVisualStyleBackColor = True
        '
        'ChkM35
        '
        Me.ChkM35.AutoSize = True
        Me.ChkM35.Location = New System.Drawing.Point(356, 498)
        Me.ChkM35.Name = "ChkM35"
        Me.ChkM35.Size = New System.Drawing.Size(15, 14)
        Me.ChkM35.TabIndex = 108
        Me.ChkM35.Tag = "0"
        Me.ChkM35.UseVisualStyleBackColor = True
        Me.ChkM35.Visible = False
        '
        'ChkT35
        '
        Me.ChkT35.AutoSize = True
        Me.ChkT35.Location = New System.Drawing.Point(298, 500)
        Me.ChkT35.Name = "ChkT35"
        Me.ChkT35.Size = New System.Drawing.Size(15, 14)
        Me.ChkT35.TabIndex = 106
        Me.ChkT35.Tag = "0"
        Me.ChkT35.UseVisualStyleBackColor = True
        '
        'ChkM34
        '
        Me.ChkM34.AutoSize = True
        Me.ChkM34.Location = New System.Drawing.Point(356, 478)
        Me.ChkM34.Name = "ChkM34"
        Me.ChkM34.Size = New System.Drawing.Size(15, 14)
        Me.ChkM34.TabIndex = 105
        Me.ChkM34.Tag = "0"
        Me.ChkM34.UseVisualStyleBackColor = True
        Me.ChkM34.Visible = False
        '
        'ChkT34
        '
        Me.ChkT34.AutoSize = True
        Me.ChkT34.Location = New System.Drawing.Point(298, 480)
        Me.ChkT34.Name = "ChkT34"
        Me.ChkT34.Size = New System.Drawing.Size(15, 14)
        Me.ChkT34.TabIndex = 103
        Me.ChkT34.Tag = "0"
        Me.ChkT34.UseVisualStyleBackColor = True
        '
        'ChkM33
        '
        Me.ChkM33.AutoSize = True
        Me.ChkM33.Location = New System.Drawing.Point(356, 458)
        Me.ChkM33.Name = "ChkM33"
        Me.ChkM33.Size = New System.Drawing.Size(15, 14)
        Me.ChkM33.TabIndex = 102
        Me.ChkM33.Tag = "0"
        Me.ChkM33.UseVisualStyleBackColor = True
        Me.ChkM33.Visible = False
        '
        'ChkT33
        '
        Me.ChkT33.AutoSize = True
        Me.ChkT33.Location = New System.Drawing.Point(298, 460)
        Me.ChkT33.Name = "ChkT33"
        Me.ChkT33.Size = New System.Drawing.Size(15, 14)
        Me.ChkT33.TabIndex = 100
        Me.ChkT33.Tag = "0"
        Me.ChkT33.UseVisualStyleBackColor = True
        '
        'ChkM32
        '
        Me.ChkM32.AutoSize = True
        Me.ChkM32.Location = New System.Drawing.Point(356, 438)
        Me.ChkM32.Name = "ChkM32"
        Me.ChkM32.Size = New System.Drawing.Size(15, 14)
        Me.ChkM32.TabIndex = 99
        Me.ChkM32.Tag = "0"
        Me.ChkM32.UseVisualStyleBackColor = True
        '
        'ChkT32
        '
        Me.ChkT32.AutoSize = True
        Me.ChkT32.Location = New System.Drawing.Point(298, 440)
        Me.ChkT32.Name = "ChkT32"
        Me.ChkT32.Size = New System.Drawing.Size(15, 14)
        Me.ChkT32.TabIndex = 97
        Me.ChkT32.Tag = "0"
        Me.ChkT32.UseVisualStyleBackColor = True
        '
        'ChkM31
        '
        Me.ChkM31.AutoSize = True
        Me.ChkM31.Location = New System.Drawing.Point(356, 418)
        Me.ChkM31.Name = "ChkM31"
        Me.ChkM31.Size = New System.Drawing.Size(15, 14)
        Me.ChkM31.TabIndex = 96
        Me.ChkM31.Tag = "0"
        Me.ChkM31.UseVisualStyleBackColor = True
        Me.ChkM31.Visible = False
        '
        'ChkT31
        '
        Me.ChkT31.AutoSize = True
        Me.ChkT31.Location = New System.Drawing.Point(298, 420)
        Me.ChkT31.Name = "ChkT31"
        Me.ChkT31.Size = New System.Drawing.Size(15, 14)
        Me.ChkT31.TabIndex = 94
        Me.ChkT31.Tag = "0"
        Me.ChkT31.UseVisualStyleBackColor = True
        '
        'ChkM30
        '
        Me.ChkM30.AutoSize = True
        Me.ChkM30.Location = New System.Drawing.Point(356, 390)
        Me.ChkM30.Name = "ChkM30"
        Me.ChkM30.Size = New System.Drawing.Size(15, 14)
        Me.ChkM30.TabIndex = 93
        Me.ChkM30.Tag = "0"
        Me.ChkM30.UseVisualStyleBackColor = True
        Me.ChkM30.Visible = False
        '
        'ChkT30
        '
        Me.ChkT30.AutoSize = True
        Me.ChkT30.Location = New System.Drawing.Point(298, 392)
        Me.ChkT30.Name = "ChkT30"
        Me.ChkT30.Size = New System.Drawing.Size(15, 14)
        Me.ChkT30.TabIndex = 91
        Me.ChkT30.Tag = "0"
        Me.ChkT30.UseVisualStyleBackColor = True
        '
        'ChkM29
        '
        Me.ChkM29.AutoSize = True
        Me.ChkM29.Location = New System.Drawing.Point(356, 370)
        Me.ChkM29.Name = "ChkM29"
        Me.ChkM29.Size = New System.Drawing.Size(15, 14)
        Me.ChkM29.TabIndex = 90
        Me.ChkM29.Tag = "0"
        Me.ChkM29.UseVisualStyleBackColor = True
        Me.ChkM29.Visible = False
        '
        'ChkT29
        '
        Me.ChkT29.AutoSize = True
        Me.ChkT29.Location = New System.Drawing.Point(298, 372)
        Me.ChkT29.Name = "ChkT29"
        Me.ChkT29.Size = New System.Drawing.Size(15, 14)
        Me.ChkT29.TabIndex = 88
        Me.ChkT29.Tag = "0"
        Me.ChkT29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(356, 350)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 87
        Me.CheckBox28.Tag = "0"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox28.Visible = False
        '
        'ChkT28
        '
        Me.ChkT28.AutoSize = True
        Me.ChkT28.Location = New System.Drawing.Point(298, 352)
        Me.ChkT28.Name = "ChkT28"
        Me.ChkT28.Size = New System.Drawing.Size(15, 14)
        Me.ChkT28.TabIndex = 85
        Me.ChkT28.Tag = "0"
        Me.ChkT28.UseVisualStyleBackColor = True
        '
        'ChkM27
        '
        Me.ChkM27.AutoSize = True
        Me.ChkM27.Location = New System.Drawing.Point(356, 330)
        Me.ChkM27.Name = "ChkM27"
        Me.ChkM27.Size = New System.Drawing.Size(15, 14)
        Me.ChkM27.TabIndex = 84
        Me.ChkM27.Tag = "0"
        Me.ChkM27.UseVisualStyleBackColor = True
        '
        'ChkT27
        '
        Me.ChkT27.AutoSize = True
        Me.ChkT27.Location = New System.Drawing.Point(298, 332)
        Me.ChkT27.Name = "ChkT27"
        Me.ChkT27.Size = New System.Drawing.Size(15, 14)
        Me.ChkT27.TabIndex = 82
        Me.ChkT27.Tag = "0"
        Me.ChkT27.UseVisualStyleBackColor = True
        '
        'ChkM26
        '
        Me.ChkM26.AutoSize = True
        Me.ChkM26.Location = New System.Drawing.Point(356, 310)
        Me.ChkM26.Name = "ChkM26"
        Me.ChkM26.Size = New System.Drawing.Size(15, 14)
        Me.ChkM26.TabIndex = 81
        Me.ChkM26.Tag = "0"
        Me.ChkM26.UseVisualStyleBackColor = True
        Me.ChkM26.Visible = False
        '
        'ChkT26
        '
        Me.ChkT26.AutoSize = True
        Me.ChkT26.Location = New System.Drawing.Point(298, 312)
        Me.ChkT26.Name = "ChkT26"
        Me.ChkT26.Size = New System.Drawing.Size(15, 14)
        Me.ChkT26.TabIndex = 79
        Me.ChkT26.Tag = "0"
        Me.ChkT26.UseVisualStyleBackColor = True
        '
        'ChkM25
        '
        Me.ChkM25.AutoSize = True
        Me.ChkM25.Location = New System.Drawing.Point(356, 290)
        Me.ChkM25.Name = "ChkM25"
        Me.ChkM25.Size = New System.Drawing.Size(15, 14)
        Me.ChkM25.TabIndex = 78
        Me.ChkM25.Tag = "0"
        Me.ChkM25.UseVisualStyleBackColor = True
        '
        'ChkT25
        '
        Me.ChkT25.AutoSize = True
        Me.ChkT25.Location = New System.Drawing.Point(298, 292)
        Me.ChkT25.Name = "ChkT25"
        Me.ChkT25.Size = New System.Drawing.Size(15, 14)
        Me.ChkT25.TabIndex = 76
        Me.ChkT25.Tag = "0"
        Me.ChkT25.UseVisualStyleBackColor = True
        '
        'ChkM24
        '
        Me.ChkM24.AutoSize = True
        Me.ChkM24.Location = New System.Drawing.Point(356, 270)
        Me.ChkM24.Name = "ChkM24"
        Me.ChkM24.Size = New System.Drawing.Size(15, 14)
        Me.ChkM24.TabIndex = 75
        Me.ChkM24.Tag = "0"
        Me.ChkM24.UseVisualStyleBackColor = True
        '
        'ChkT24
        '
        Me.ChkT24.AutoSize = True
        Me.ChkT24.Location = New System.Drawing.Point(298, 272)
        Me.ChkT24.Name = "ChkT24"
        Me.ChkT24.Size = New System.Drawing.Size(15, 14)
        Me.ChkT24.TabIndex = 73
        Me.ChkT24.Tag = "0"
        Me.ChkT24.UseVisualStyleBackColor = True
        '
        'ChkM23
        '
        Me.ChkM23.AutoSize = True
        Me.ChkM23.Location = New System.Drawing.Point(356, 250)
        Me.ChkM23.Name = "ChkM23"
        Me.ChkM23.Size = New System.Drawing.Size(15, 14)
        Me.ChkM23.TabIndex = 72
        Me.ChkM23.Tag = "0"
        Me.ChkM23.UseVisualStyleBackColor = True
        Me.ChkM23.Visible = False
        '
        'ChkT23
        '
        Me.ChkT23.AutoSize = True
        Me.ChkT23.Location = New System.Drawing.Point(298, 252)
        Me.ChkT23.Name = "ChkT23"
        Me.ChkT23.Size = New System.Drawing.Size(15, 14)
        Me.ChkT23.TabIndex = 70
        Me.ChkT23.Tag = "0"
        Me.ChkT23.UseVisualStyleBackColor = True
        '
        'ChkM22
        '
        Me.ChkM22.AutoSize = True
        Me.ChkM22.Location = New System.Drawing.Point(356, 230)
        Me.ChkM22.Name = "ChkM22"
        Me.ChkM22.Size = New System.Drawing.Size(15, 14)
        Me.ChkM22.TabIndex = 69
        Me.ChkM22.Tag = "0"
        Me.ChkM22.UseVisualStyleBackColor = True
        Me.ChkM22.Visible = False
        '
        'ChkT22
        '
        Me.ChkT22.AutoSize = True
        Me.ChkT22.Location = New System.Drawing.Point(298, 232)
        Me.ChkT22.Name = "ChkT22"
        Me.ChkT22.Size = New System.Drawing.Size(15, 14)
        Me.ChkT22.TabIndex = 67
        Me.ChkT22.Tag = "0"
        Me.ChkT22.UseVisualStyleBackColor = True
        '
        'ChkM60
        '
        Me.ChkM60.AutoSize = True
        Me.ChkM60.Location = New System.Drawing.Point(556, 598)
        Me.ChkM60.Name = "ChkM60"
        Me.ChkM60.Size = New System.Drawing.Size(15, 14)
        Me.ChkM60.TabIndex = 183
        Me.ChkM60.Tag = "0"
        Me.ChkM60.UseVisualStyleBackColor = True
        Me.ChkM60.Visible = False
        '
        'ChkT60
        '
        Me.ChkT60.AutoSize = True
        Me.ChkT60.Location = New System.Drawing.Point(500, 598)
        Me.ChkT60.Name = "ChkT60"
        Me.ChkT60.Size = New System.Drawing.Size(15, 14)
        Me.ChkT60.TabIndex = 181
        Me.ChkT60.Tag = "0"
        Me.ChkT60.UseVisualStyleBackColor = True
        '
        'ChkM59
        '
        Me.ChkM59.AutoSize = True
        Me.ChkM59.Location = New System.Drawing.Point(556, 578)
        Me.ChkM59.Name = "ChkM59"
        Me.ChkM59.Size = New System.Drawing.Size(15, 14)
        Me.ChkM59.TabIndex = 180
        Me.ChkM59.Tag = "0"
        Me.ChkM59.UseVisualStyleBackColor = True
        '
        'ChkT59
        '
        Me.ChkT59.AutoSize = True
        Me.ChkT59.Location = New System.Drawing.Point(500, 578)
        Me.ChkT59.Name = "ChkT59"
        Me.ChkT59.Size = New System.Drawing.Size(15, 14)
        Me.ChkT59.TabIndex = 178
        Me.ChkT59.Tag = "0"
        Me.ChkT59.UseVisualStyleBackColor = True
        '
        'ChkM58
        '
        Me.ChkM58.AutoSize = True
        Me.ChkM58.Location = New System.Drawing.Point(556, 558)
        Me.ChkM58.Name = "ChkM58"
        Me.ChkM58.Size = New System.Drawing.Size(15, 14)
        Me.ChkM58.TabIndex = 177
        Me.ChkM58.Tag = "0"
        Me.ChkM58.UseVisualStyleBackColor = True
        '
        'ChkT58
        '
        Me.ChkT58.AutoSize = True
        Me.ChkT58.Location = New System.Drawing.Point(500, 558)
        Me.ChkT58.Name = "ChkT58"
        Me.ChkT58.Size = New System.Drawing.Size(15, 14)
        Me.ChkT58.TabIndex = 175
        Me.ChkT58.Tag = "0"
        Me.ChkT58.UseVisualStyleBackColor = True
        '
        'ChkM57
        '
        Me.ChkM57.AutoSize = True
        Me.ChkM57.Location = New System.Drawing.Point(556, 538)
        Me.ChkM57.Name = "ChkM57"
        Me.ChkM57.Size = New System.Drawing.Size(15, 14)
        Me.ChkM57.TabIndex = 174
        Me.ChkM57.Tag = "0"
        Me.ChkM57.UseVisualStyleBackColor = True
        '
        'ChkT57
        '
        Me.ChkT57.AutoSize = True
        Me.ChkT57.Location = New System.Drawing.Point(500, 538)
        Me.ChkT57.Name = "ChkT57"
        Me.ChkT57.Size = New System.Drawing.Size(15, 14)
        Me.ChkT57.TabIndex = 172
        Me.ChkT57.Tag = "0"
        Me.ChkT57.UseVisualStyleBackColor = True
        '
        'ChkM56
        '
        Me.ChkM56.AutoSize = True
        Me.ChkM56.Location = New System.Drawing.Point(556, 518)
        Me.ChkM56.Name = "ChkM56"
        Me.ChkM56.Size = New System.Drawing.Size(15, 14)
        Me.ChkM56.TabIndex = 171
        Me.ChkM56.Tag = "0"
        Me.ChkM56.UseVisualStyleBackColor = True
        '
        'ChkT56
        '
        Me.ChkT56.AutoSize = True
        Me.ChkT56.Location = New System.Drawing.Point(500, 518)
        Me.ChkT56.Name = "ChkT56"
        Me.ChkT56.Size = New System.Drawing.Size(15, 14)
        Me.ChkT56.TabIndex = 169
        Me.ChkT56.Tag = "0"
        Me.ChkT56.UseVisualStyleBackColor = True
        '
        'ChkM55
        '
        Me.ChkM55.AutoSize = True
        Me.ChkM55.Location = New System.Drawing.Point(556, 498)
        Me.ChkM55.Name = "ChkM55"
        Me.ChkM55.Size = New System.Drawing.Size(15, 14)
        Me.ChkM55.TabIndex = 168
        Me.ChkM55.Tag = "0"
        Me.ChkM55.UseVisualStyleBackColor = True
        '
        'ChkT55
        '
        Me.ChkT55.AutoSize = True
        Me.ChkT55.Location = New System.Drawing.Point(500, 498)
        Me.ChkT55.Name = "ChkT55"
        Me.ChkT55.Size = New System.Drawing.Size(15, 14)
        Me.ChkT55.TabIndex = 166
        Me.ChkT55.Tag = "0"
        Me.ChkT55.UseVisualStyleBackColor = True
        '
        'ChkM54
        '
        Me.ChkM54.AutoSize = True
        Me.ChkM54.Location = New System.Drawing.Point(556, 478)
        Me.ChkM54.Name = "ChkM54"
        Me.ChkM54.Size = New System.Drawing.Size(15, 14)
        Me.ChkM54.TabIndex = 165
        Me.ChkM54.Tag = "0"
        Me.ChkM54.UseVisualStyleBackColor = True
        '
        'ChkT54
        '
        Me.ChkT54.AutoSize = True
        Me.ChkT54.Location = New System.Drawing.Point(500, 478)
        Me.ChkT54.Name = "ChkT54"
        Me.ChkT54.Size = New System.Drawing.Size(15, 14)
        Me.ChkT54.TabIndex = 163
        Me.ChkT54.Tag = "0"
        Me.ChkT54.UseVisualStyleBackColor = True
        '
        'ChkM53
        '
        Me.ChkM53.AutoSize = True
        Me.ChkM53.Location = New System.Drawing.Point(556, 458)
        Me.ChkM53.Name = "ChkM53"
        Me.ChkM53.Size = New System.Drawing.Size(15, 14)
        Me.ChkM53.TabIndex = 162
        Me.ChkM53.Tag = "0"
        Me.ChkM53.UseVisualStyleBackColor = True
        Me.ChkM53.Visible = False
        '
        'ChkT53
        '
        Me.ChkT53.AutoSize = True
        Me.ChkT53.Location = New System.Drawing.Point(500, 458)
        Me.ChkT53.Name = "ChkT53"
        Me.ChkT53.Size = New System.Drawing.Size(15, 14)
        Me.ChkT53.TabIndex = 160
        Me.ChkT53.Tag = "0"
        Me.ChkT53.UseVisualStyleBackColor = True
        '
        'ChkM52
        '
        Me.ChkM52.AutoSize = True
        Me.ChkM52.Location = New System.Drawing.Point(556, 438)
        Me.ChkM52.Name = "ChkM52"
        Me.ChkM52.Size = New System.Drawing.Size(15, 14)
        Me.ChkM52.TabIndex = 159
        Me.ChkM52.Tag = "0"
        Me.ChkM52.UseVisualStyleBackColor = True
        Me.ChkM52.Visible = False
        '
        'ChkT52
        '
        Me.ChkT52.AutoSize = True
        Me.ChkT52.Location = New System.Drawing.Point(500, 438)
        Me.ChkT52.Name = "ChkT52"
        Me.ChkT52.Size = New System.Drawing.Size(15, 14)
        Me.ChkT52.TabIndex = 157
        Me.ChkT52.Tag = "0"
        Me.ChkT52.UseVisualStyleBackColor = True
        '
        'ChkM51
        '
        Me.ChkM51.AutoSize = True
        Me.ChkM51.Location = New System.Drawing.Point(556, 418)
        Me.ChkM51.Name = "ChkM51"
        Me.ChkM51.Size = New System.Drawing.Size(15, 14)
        Me.ChkM51.TabIndex = 156
        Me.ChkM51.Tag = "0"
        Me.ChkM51.UseVisualStyleBackColor = True
        Me.ChkM51.Visible = False
        '
        'ChkT51
        '
        Me.ChkT51.AutoSize = True
        Me.ChkT51.Location = New System.Drawing.Point(500, 418)
        Me.ChkT51.Name = "ChkT51"
        Me.ChkT51.Size = New System.Drawing.Size(15, 14)
        Me.ChkT51.TabIndex = 154
        Me.ChkT51.Tag = "0"
        Me.ChkT51.UseVisualStyleBackColor = True
        '
        'ChkM50
        '
        Me.ChkM50.AutoSize = True
        Me.ChkM50.Location = New System.Drawing.Point(556, 390)
        Me.ChkM50.Name = "ChkM50"
        Me.ChkM50.Size = New System.Drawing.Size(15, 14)
        Me.ChkM50.TabIndex = 153
        Me.ChkM50.Tag = "0"
        Me.ChkM50.UseVisualStyleBackColor = True
        Me.ChkM50.Visible = False
        '
        'ChkT50
        '
        Me.ChkT50.AutoSize = True
        Me.ChkT50.Location = New System.Drawing.Point(500, 390)
        Me.ChkT50.Name = "ChkT50"
        Me.ChkT50.Size = New System.Drawing.Size(15, 14)
        Me.ChkT50.TabIndex = 151
        Me.ChkT50.Tag = "0"
        Me.ChkT50.UseVisualStyleBackColor = True
        '
        'ChkM49
        '
        Me.ChkM49.AutoSize = True
        Me.ChkM49.Location = New System.Drawing.Point(556, 370)
        Me.ChkM49.Name = "ChkM49"
        Me.ChkM49.Size = New System.Drawing.Size(15, 14)
        Me.ChkM49.TabIndex = 150
        Me.ChkM49.Tag = "0"
        Me.ChkM49.UseVisualStyleBackColor = True
        Me.ChkM49.Visible = False
        '
        'ChkT49
        '
        Me.ChkT49.AutoSize = True
        Me.ChkT49.Location = New System.Drawing.Point(500, 370)
        Me.ChkT49.Name = "ChkT49"
        Me.ChkT49.Size = New System.Drawing.Size(15, 14)
        Me.ChkT49.TabIndex = 148
        Me.ChkT49.Tag = "0"
        Me.ChkT49.UseVisualStyleBackColor = True
        '
        'ChkM48
        '
        Me.ChkM48.AutoSize = True
        Me.ChkM48.Location = New System.Drawing.Point(556, 350)
        Me.ChkM48.Name = "ChkM48"
        Me.ChkM48.Size = New System.Drawing.Size(15, 14)
        Me.ChkM48.TabIndex = 147
        Me.ChkM48.Tag = "0"
        Me.ChkM48.UseVisualStyleBackColor = True
        Me.ChkM48.Visible = False
        '
        'ChkT48
        '
        Me.ChkT48.AutoSize = True
        Me.ChkT48.Location = New System.Drawing.Point(500, 350)
        Me.ChkT48.Name = "ChkT48"
        Me.ChkT48.Size = New System.Drawing.Size(15, 14)
        Me.ChkT48.TabIndex = 145
        Me.ChkT48.Tag = "0"
        Me.ChkT48.UseVisualStyleBackColor = True
        '
        'ChkM47
        '
        Me.ChkM47.AutoSize = True
        Me.ChkM47.Location = New System.Drawing.Point(556, 330)
        Me.ChkM47.Name = "ChkM47"
        Me.ChkM47.Size = New System.Drawing.Size(15, 14)
        Me.ChkM47.TabIndex = 144
        Me.ChkM47.Tag = "0"
        Me.ChkM47.UseVisualStyleBackColor = True
        Me.ChkM47.Visible = False
        '
        'ChkT47
        '
        Me.ChkT47.AutoSize = True
        Me.ChkT47.Location = New System.Drawing.Point(500, 330)
        Me.ChkT47.Name = "ChkT47"
        Me.ChkT47.Size = New System.Drawing.Size(15, 14)
        Me.ChkT47.TabIndex = 142
        Me.ChkT47.Tag = "0"
        Me.ChkT47.UseVisualStyleBackColor = True
        '
        'ChkM46
        '
        Me.ChkM46.AutoSize = True
        Me.ChkM46.Location = New System.Drawing.Point(556, 310)
        Me.ChkM46.Name = "ChkM46"
        Me.ChkM46.Size = New System.Drawing.Size(15, 14)
        Me.ChkM46.TabIndex = 141
        Me.ChkM46.Tag = "0"
        Me.ChkM46.UseVisualStyleBackColor = True
        '
        'ChkT46
        '
        Me.ChkT46.AutoSize = True
        Me.ChkT46.Location = New System.Drawing.Point(500, 310)
        Me.ChkT46.Name = "ChkT46"
        Me.ChkT46.Size = New System.Drawing.Size(15, 14)
        Me.ChkT46.TabIndex = 139
        Me.ChkT46.Tag = "0"
        Me.ChkT46.UseVisualStyleBackColor = True
        '
        'ChkM45
        '
        Me.ChkM45.AutoSize = True
        Me.ChkM45.Location = New System.Drawing.Point(556, 290)
        Me.ChkM45.Name = "ChkM45"
        Me.ChkM45.Size = New System.Drawing.Size(15, 14)
        Me.ChkM45.TabIndex = 138
        Me.ChkM45.Tag = "0"
        Me.ChkM45.UseVisualStyleBackColor = True
        Me.ChkM45.Visible = False
        '
        'ChkT45
        '
        Me.ChkT45.AutoSize = True
        Me.ChkT45.Location = New System.Drawing.Point(500, 290)
        Me.ChkT45.Name = "ChkT45"
        Me.ChkT45.Size = New System.Drawing.Size(15, 14)
        Me.ChkT45.TabIndex = 136
        Me.ChkT45.Tag = "0"
        Me.ChkT45.UseVisualStyleBackColor = True
        '
        'ChkM44
        '
        Me.ChkM44.AutoSize = True
        Me.ChkM44.Location = New System.Drawing.Point(556, 270)
        Me.ChkM44.Name = "ChkM44"
        Me.ChkM44.Size = New System.Drawing.Size(15, 14)
        Me.ChkM44.TabIndex = 135
        Me.ChkM44.Tag = "0"
        Me.ChkM44.UseVisualStyleBackColor = True
        Me.ChkM44.Visible = False
        '
        'ChkT44
        '
        Me.ChkT44.AutoSize = True
        Me.ChkT44.Location = New System.Drawing.Point(500, 270)
        Me.ChkT44.Name = "ChkT44"
        Me.ChkT44.Size = New System.Drawing.Size(15, 14)
        Me.ChkT44.TabIndex = 133
        Me.ChkT44.Tag = "0"
        Me.ChkT44.UseVisualStyleBackColor = True
        '
        'ChkM43
        '
        Me.ChkM43.AutoSize = True
        Me.ChkM43.Location = New System.Drawing.Point(556, 250)
        Me.ChkM43.Name = "ChkM43"
        Me.ChkM43.Size = New System.Drawing.Size(15, 14)
        Me.ChkM43.TabIndex = 132
        Me.ChkM43.Tag = "0"
        Me.ChkM43.UseVisualStyleBackColor = True
        Me.ChkM43.Visible = False
        '
        'ChkT43
        '
        Me.ChkT43.AutoSize = True
        Me.ChkT43.Location = New System.Drawing.Point(500, 250)
        Me.ChkT43.Name = "ChkT43"
        Me.ChkT43.Size = New System.Drawing.Size(15, 14)
        Me.ChkT43.TabIndex = 130
        Me.ChkT43.Tag = "0"
        Me.ChkT43.UseVisualStyleBackColor = True
        '
        'ChkM42
        '
        Me.ChkM42.AutoSize = True
        Me.ChkM42.Location = New System.Drawing.Point(556, 230)
        Me.ChkM42.Name = "ChkM42"
        Me.ChkM42.Size = New System.Drawing.Size(15, 14)
        Me.ChkM42.TabIndex = 129
        Me.ChkM42.Tag = "0"
        Me.ChkM42.UseVisualStyleBackColor = True
        Me.ChkM42.Visible = False
        '
        'ChkT42
        '
        Me.ChkT42.AutoSize = True
        Me.ChkT42.Location = New System.Drawing.Point(500, 230)
        Me.ChkT42.Name = "ChkT42"
        Me.ChkT42.Size = New System.Drawing.Size(15, 14)
        Me.ChkT42.TabIndex = 127
        Me.ChkT42.Tag = "0"
        Me.ChkT42.UseVisualStyleBackColor = True
        '
        'ChkM80
        '
        Me.ChkM80.AutoSize = True
        Me.ChkM80.Location = New System.Drawing.Point(756, 602)
        Me.ChkM80.Name = "ChkM80"
        Me.ChkM80.Size = New System.Drawing.Size(15, 14)
        Me.ChkM80.TabIndex = 244
        Me.ChkM80.Tag = "0"
        Me.ChkM80.UseVisualStyleBackColor = True
        Me.ChkM80.Visible = False
        '
        'ChkT80
        '
        Me.ChkT80.AutoSize = True
        Me.ChkT80.Location = New System.Drawing.Point(700, 600)
        Me.ChkT80.Name = "ChkT80"
        Me.ChkT80.Size = New System.Drawing.Size(15, 14)
        Me.ChkT80.TabIndex = 242
        Me.ChkT80.Tag = "0"
        Me.ChkT80.UseVisualStyleBackColor = True
        '
        'ChkM79
        '
        Me.ChkM79.AutoSize = True
        Me.ChkM79.Location = New System.Drawing.Point(756, 582)
        Me.ChkM79.Name = "ChkM79"
        Me.ChkM79.Size = New System.Drawing.Size(15, 14)
        Me.ChkM79.TabIndex = 241
        Me.ChkM79.Tag = "0"
        Me.ChkM79.UseVisualStyleBackColor = True
        Me.ChkM79.Visible = False
        '
        'ChkT79
        '
        Me.ChkT79.AutoSize = True
        Me.ChkT79.Location = New System.Drawing.Point(700, 580)
        Me.ChkT79.Name = "ChkT79"
        Me.ChkT79.Size = New System.Drawing.Size(15, 14)
        Me.ChkT79.TabIndex = 239
        Me.ChkT79.Tag = "0"
        Me.ChkT79.UseVisualStyleBackColor = True
        '
        'ChkM78
        '
        Me.ChkM78.AutoSize = True
        Me.ChkM78.Location = New System.Drawing.Point(756, 562)
        Me.ChkM78.Name = "ChkM78"
        Me.ChkM78.Size = New System.Drawing.Size(15, 14)
        Me.ChkM78.TabIndex = 238
        Me.ChkM78.Tag = "0"
        Me.ChkM78.UseVisualStyleBackColor = True
        Me.ChkM78.Visible = False
        '
        'ChkT78
        '
        Me.ChkT78.AutoSize = True
        Me.ChkT78.Location = New System.Drawing.Point(700, 560)
        Me.ChkT78.Name = "ChkT78"
        Me.ChkT78.Size = New System.Drawing.Size(15, 14)
        Me.ChkT78.TabIndex = 236
        Me.ChkT78.Tag = "0"
        Me.ChkT78.UseVisualStyleBackColor = True
        '
        'ChkM77
        '
        Me.ChkM77.AutoSize = True
        Me.ChkM77.Location = New System.Drawing.Point(756, 542)
        Me.ChkM77.Name = "ChkM77"
        Me.ChkM77.Size = New System.Drawing.Size(15, 14)
        Me.ChkM77.TabIndex = 235
        Me.ChkM77.Tag = "0"
        Me.ChkM77.UseVisualStyleBackColor = True
        Me.ChkM77.Visible = False
        '
        'ChkT77
        '
        Me.ChkT77.AutoSize = True
        Me.ChkT77.Location = New System.Drawing.Point(700, 540)
        Me.ChkT77.Name = "ChkT77"
        Me.ChkT77.Size = New System.Drawing.Size(15, 14)
        Me.ChkT77.TabIndex = 233
        Me.ChkT77.Tag = "0"
        Me.ChkT77.UseVisualStyleBackColor = True
        '
        'ChkM76
        '
        Me.ChkM76.AutoSize = True
        Me.ChkM76.Location = New System.Drawing.Point(756, 522)
        Me.ChkM76.Name = "ChkM76"
        Me.ChkM76.Size = New System.Drawing.Size(15, 14)
        Me.ChkM76.TabIndex = 232
        Me.ChkM76.Tag = "0"
        Me.ChkM76.UseVisualStyleBackColor = True
        Me.ChkM76.Visible = False
        '
        'ChkT76
        '
        Me.ChkT76.AutoSize = True
        Me.ChkT76.Location = New System.Drawing.Point(700, 520)
        Me.ChkT76.Name = "ChkT76"
        Me.ChkT76.Size = New System.Drawing.Size(15, 14)
        Me.ChkT76.TabIndex = 230
        Me.ChkT76.Tag = "0"
        Me.ChkT76.UseVisualStyleBackColor = True
        '
        'ChkM75
        '
        Me.ChkM75.AutoSize = True
        Me.ChkM75.Location = New System.Drawing.Point(756, 502)
        Me.ChkM75.Name = "ChkM75"
        Me.ChkM75.Size = New System.Drawing.Size(15, 14)
        Me.ChkM75.TabIndex = 229
        Me.ChkM75.Tag = "0"
        Me.ChkM75.UseVisualStyleBackColor = True
        '
        'ChkT75
        '
        Me.ChkT75.AutoSize = True
        Me.ChkT75.Location = New System.Drawing.Point(700, 500)
        Me.ChkT75.Name = "ChkT75"
        Me.ChkT75.Size = New System.Drawing.Size(15, 14)
        Me.ChkT75.TabIndex = 227
        Me.ChkT75.Tag = "0"
        Me.ChkT75.UseVisualStyleBackColor = True
        '
        'ChkM74
        '
        Me.ChkM74.AutoSize = True
        Me.ChkM74.Location = New System.Drawing.Point(756, 482)
        Me.ChkM74.Name = "ChkM74"
        Me.ChkM74.Size = New System.Drawing.Size(15, 14)
        Me.ChkM74.TabIndex = 226
        Me.ChkM74.Tag = "0"
        Me.ChkM74.UseVisualStyleBackColor = True
        Me.ChkM74.Visible = False
        '
        'ChkT74
        '
        Me.ChkT74.AutoSize = True
        Me.ChkT74.Location = New System.Drawing.Point(700, 480)
        Me.ChkT74.Name = "ChkT74"
        Me.ChkT74.Size = New System.Drawing.Size(15, 14)
        Me.ChkT74.TabIndex = 224
        Me.ChkT74.Tag = "0"
        Me.ChkT74.UseVisualStyleBackColor = True
        '
        'ChkM73
        '
        Me.ChkM73.AutoSize = True
        Me.ChkM73.Location = New System.Drawing.Point(756, 462)
        Me.ChkM73.Name = "ChkM73"
        Me.ChkM73.Size = New System.Drawing.Size(15, 14)
        Me.ChkM73.TabIndex = 223
        Me.ChkM73.Tag = "0"
        Me.ChkM73.UseVisualStyleBackColor = True
        Me.ChkM73.Visible = False
        '
        'ChkT73
        '
        Me.ChkT73.AutoSize = True
        Me.ChkT73.Location = New System.Drawing.Point(700, 460)
        Me.ChkT73.Name = "ChkT73"
        Me.ChkT73.Size = New System.Drawing.Size(15, 14)
        Me.ChkT73.TabIndex = 221
        Me.ChkT73.Tag = "0"
        Me.ChkT73.UseVisualStyleBackColor = True
        '
        'ChkM72
        '
        Me.ChkM72.AutoSize = True
        Me.ChkM72.Location = New System.Drawing.Point(756, 442)
        Me.ChkM72.Name = "ChkM72"
        Me.ChkM72.Size = New System.Drawing.Size(15, 14)
        Me.ChkM72.TabIndex = 220
        Me.ChkM72.Tag = "0"
        Me.ChkM72.UseVisualStyleBackColor = True
        Me.ChkM72.Visible = False
        '
        'ChkT72
        '
        Me.ChkT72.AutoSize = True
        Me.ChkT72.Location = New System.Drawing.Point(700, 440)
        Me.ChkT72.Name = "ChkT72"
        Me.ChkT72.Size = New System.Drawing.Size(15, 14)
        Me.ChkT72.TabIndex = 218
        Me.ChkT72.Tag = "0"
        Me.ChkT72.UseVisualStyleBackColor = True
        '
        'ChkM71
        '
        Me.ChkM71.AutoSize = True
        Me.ChkM71.Location = New System.Drawing.Point(756, 422)
        Me.ChkM71.Name = "ChkM71"
        Me.ChkM71.Size = New System.Drawing.Size(15, 14)
        Me.ChkM71.TabIndex = 217
        Me.ChkM71.Tag = "0"
        Me.ChkM71.UseVisualStyleBackColor = True
        Me.ChkM71.Visible = False
        '
        'ChkT71
        '
        Me.ChkT71.AutoSize = True
        Me.ChkT71.Location = New System.Drawing.Point(700, 420)
        Me.ChkT71.Name = "ChkT71"
        Me.ChkT71.Size = New System.Drawing.Size(15, 14)
        Me.ChkT71.TabIndex = 215
        Me.ChkT71.Tag = "0"
        Me.ChkT71.UseVisualStyleBackColor = True
        '
        'ChkM70
        '
        Me.ChkM70.AutoSize = True
        Me.ChkM70.Location = New System.Drawing.Point(756, 394)
        Me.ChkM70.Name = "ChkM70"
        Me.ChkM70.Size = New System.Drawing.Size(15, 14)
        Me.ChkM70.TabIndex = 214
        Me.ChkM70.Tag = "0"
        Me.ChkM70.UseVisualStyleBackColor = True
        Me.ChkM70.Visible = False
        '
        'ChkT70
        '
        Me.ChkT70.AutoSize = True
        Me.ChkT70.Location = New System.Drawing.Point(700, 392)
        Me.ChkT70.Name = "ChkT70"
        Me.ChkT70.Size = New System.Drawing.Size(15, 14)
        Me.ChkT70.TabIndex = 212
        Me.ChkT70.Tag = "0"
        Me.ChkT70.UseVisualStyleBackColor = True
        '
        'ChkM69
        '
        Me.ChkM69.AutoSize = True
        Me.ChkM69.Location = New System.Drawing.Point(756, 374)
        Me.ChkM69.Name = "ChkM69"
        Me.ChkM69.Size = New System.Drawing.Size(15, 14)
        Me.ChkM69.TabIndex = 211
        Me.ChkM69.Tag = "0"
        Me.ChkM69.UseVisualStyleBackColor = True
        '
        'ChkT69
        '
        Me.ChkT69.AutoSize = True
        Me.ChkT69.Location = New System.Drawing.Point(700, 372)
        Me.ChkT69.Name = "ChkT69"
        Me.ChkT69.Size = New System.Drawing.Size(15, 14)
        Me.ChkT69.TabIndex = 209
        Me.ChkT69.Tag = "0"
        Me.ChkT69.UseVisualStyleBackColor = True
        '
        'ChkM68
        '
        Me.ChkM68.AutoSize = True
        Me.ChkM68.Location = New System.Drawing.Point(756, 354)
        Me.ChkM68.Name = "ChkM68"
        Me.ChkM68.Size = New System.Drawing.Size(15, 14)
        Me.ChkM68.TabIndex = 208
        Me.ChkM68.Tag = "0"
        Me.ChkM68.UseVisualStyleBackColor = True
        Me.ChkM68.Visible = False
        '
        'ChkT68
        '
        Me.ChkT68.AutoSize = True
        Me.ChkT68.Location = New System.Drawing.Point(700, 352)
        Me.ChkT68.Name = "ChkT68"
        Me.ChkT68.Size = New System.Drawing.Size(15, 14)
        Me.ChkT68.TabIndex = 206
        Me.ChkT68.Tag = "0"
        Me.ChkT68.UseVisualStyleBackColor = True
        '
        'ChkM67
        '
        Me.ChkM67.AutoSize = True
        Me.ChkM67.Location = New System.Drawing.Point(756, 334)
        Me.ChkM67.Name = "ChkM67"
        Me.ChkM67.Size = New System.Drawing.Size(15, 14)
        Me.ChkM67.TabIndex = 205
        Me.ChkM67.Tag = "0"
        Me.ChkM67.UseVisualStyleBackColor = True
        '
        'ChkT67
        '
        Me.ChkT67.AutoSize = True
        Me.ChkT67.Location = New System.Drawing.Point(700, 332)
        Me.ChkT67.Name = "ChkT67"
        Me.ChkT67.Size = New System.Drawing.Size(15, 14)
        Me.ChkT67.TabIndex = 203
        Me.ChkT67.Tag = "0"
        Me.ChkT67.UseVisualStyleBackColor = True
        '
        'ChkM66
        '
        Me.ChkM66.AutoSize = True
        Me.ChkM66.Location = New System.Drawing.Point(756, 314)
        Me.ChkM66.Name = "ChkM66"
        Me.ChkM66.Size = New System.Drawing.Size(15, 14)
        Me.ChkM66.TabIndex = 202
        Me.ChkM66.Tag = "0"
        Me.ChkM66.UseVisualStyleBackColor = True
        '
        'ChkT66
        '
        Me.ChkT66.AutoSize = True
        Me.ChkT66.Location = New System.Drawing.Point(700, 312)
        Me.ChkT66.Name = "ChkT66"
        Me.ChkT66.Size = New System.Drawing.Size(15, 14)
        Me.ChkT66.TabIndex = 200
        Me.ChkT66.Tag = "0"
        Me.ChkT66.UseVisualStyleBackColor = True
        '
        'ChkM65
        '
        Me.ChkM65.AutoSize = True
        Me.ChkM65.Location = New System.Drawing.Point(756, 294)
        Me.ChkM65.Name = "ChkM65"
        Me.ChkM65.Size = New System.Drawing.Size(15, 14)
        Me.ChkM65.TabIndex = 199
        Me.ChkM65.Tag = "0"
        Me.ChkM65.UseVisualStyleBackColor = True
        '
        'ChkT65
        '
        Me.ChkT65.AutoSize = True
        Me.ChkT65.Location = New System.Drawing.Point(700, 292)
        Me.ChkT65.Name = "ChkT65"
        Me.ChkT65.Size = New System.Drawing.Size(15, 14)
        Me.ChkT65.TabIndex = 197
        Me.ChkT65.Tag = "0"
        Me.ChkT65.UseVisualStyleBackColor = True
        '
        'ChkM64
        '
        Me.ChkM64.AutoSize = True
        Me.ChkM64.Location = New System.Drawing.Point(756, 274)
        Me.ChkM64.Name = "ChkM64"
        Me.ChkM64.Size = New System.Drawing.Size(15, 14)
        Me.ChkM64.TabIndex = 196
        Me.ChkM64.Tag = "0"
        Me.ChkM64.UseVisualStyleBackColor = True
        '
        'ChkT64
        '
        Me.ChkT64.AutoSize = True
        Me.ChkT64.Location = New System.Drawing.Point(700, 272)
        Me.ChkT64.Name = "ChkT64"
        Me.ChkT64.Size = New System.Drawing.Size(15, 14)
        Me.ChkT64.TabIndex = 194
        Me.ChkT64.Tag = "0"
        Me.ChkT64.UseVisualStyleBackColor = True
        '
        'ChkM63
        '
        Me.ChkM63.AutoSize = True
        Me.ChkM63.Location = New System.Drawing.Point(756, 254)
        Me.ChkM63.Name = "ChkM63"
        Me.ChkM63.Size = New System.Drawing.Size(15, 14)
        Me.ChkM63.TabIndex = 193
        Me.ChkM63.Tag = "0"
        Me.ChkM63.UseVisualStyleBackColor = True
        '
        'ChkT63
        '
        Me.ChkT63.AutoSize = True
        Me.ChkT63.Location = New System.Drawing.Point(700, 252)
        Me.ChkT63.Name = "ChkT63"
        Me.ChkT63.Size = New System.Drawing.Size(15, 14)
        Me.ChkT63.TabIndex = 191
        Me.ChkT63.Tag = "0"
        Me.ChkT63.UseVisualStyleBackColor = True
        '
        'ChkM62
        '
        Me.ChkM62.AutoSize = True
        Me.ChkM62.Location = New System.Drawing.Point(756, 234)
        Me.ChkM62.Name = "ChkM62"
        Me.ChkM62.Size = New System.Drawing.Size(15, 14)
        Me.ChkM62.TabIndex = 190
        Me.ChkM62.Tag = "0"
        Me.ChkM62.UseVisualStyleBackColor = True
        '
        'ChkT62
        '
        Me.ChkT62.AutoSize = True
        Me.ChkT62.Location = New System.Drawing.Point(700, 232)
        Me.ChkT62.Name = "ChkT62"
        Me.ChkT62.Size = New System.Drawing.Size(15, 14)
        Me.ChkT62.TabIndex = 188
        Me.ChkT62.Tag = "0"
        Me.ChkT62.UseVisualStyleBackColor = True
        '
        'ChkHeder
        '
        Me.ChkHeder.AutoSize = True
        Me.ChkHeder.Location = New System.Drawing.Point(96, 148)
        Me.ChkHeder.Name = "ChkHeder"
        Me.ChkHeder.Size = New System.Drawing.Size(87, 16)
        Me.ChkHeder.TabIndex = 3
        Me.ChkHeder.Tag = "0"
        Me.ChkHeder.Text = " 行があります"
        Me.ChkHeder.UseVisualStyleBackColor = True
        '
        'ChkSyobetu
        '
        Me.ChkSyobetu.AutoSize = True
        Me.ChkSyobetu.Location = New System.Drawing.Point(96, 128)
        Me.ChkSyobetu.Name = "ChkSyobetu"
        Me.ChkSyobetu.Size = New System.Drawing.Size(87, 16)
        Me.ChkSyobetu.TabIndex = 1
        Me.ChkSyobetu.Tag = "0"
        Me.ChkSyobetu.Text = " 行があります"
        Me.ChkSyobetu.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 352
        Me.Label3.Tag = "0"
        Me.Label3.Text = "種別確認 :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(96, 108)
        Me.txtName.Name = "txtName"
        Me.txtName.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txtName.NnsDecimal = 0
        Me.txtName.NnsDefault = ""
        Me.txtName.NnsErrValue = False
        Me.txtName.NnsExitCheck = True
        Me.txtName.NnsFormat = ""
        Me.txtName.NnsMaxByte = 50
        Me.txtName.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtName.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtName.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txtName.NnsMsg = ""
        Me.txtName.NnsNextFocus = True
        Me.txtName.NnsOnlyChar = ""
        Me.txtName.NnsSelAll = True
        Me.txtName.Nnsﾏｲﾅｽ = False
        Me.txtName.Size = New System.Drawing.Size(300, 19)
        Me.txtName.TabIndex = 0
        Me.txtName.Tag = "0"
        Me.txtName.Text = "1234567890123456789012345678901234567890"
        '
        'txtSyubetu_Nm
        '
        Me.txtSyubetu_Nm.Location = New System.Drawing.Point(304, 128)
        Me.txtSyubetu_Nm.Name = "txtSyubetu_Nm"
        Me.txtSyubetu_Nm.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txtSyubetu_Nm.NnsDecimal = 0
        Me.txtSyubetu_Nm.NnsDefault = ""
        Me.txtSyubetu_Nm.NnsErrValue = False
        Me.txtSyubetu_Nm.NnsExitCheck = True
        Me.txtSyubetu_Nm.NnsFormat = ""
        Me.txtSyubetu_Nm.NnsMaxByte = 10
        Me.txtSyubetu_Nm.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSyubetu_Nm.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyubetu_Nm.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txtSyubetu_Nm.NnsMsg = ""
        Me.txtSyubetu_Nm.NnsNextFocus = True
        Me.txtSyubetu_Nm.NnsOnlyChar = ""
        Me.txtSyubetu_Nm.NnsSelAll = True
        Me.txtSyubetu_Nm.Nnsﾏｲﾅｽ = False
        Me.txtSyubetu_Nm.Size = New System.Drawing.Size(92, 19)
        Me.txtSyubetu_Nm.TabIndex = 2
        Me.txtSyubetu_Nm.Tag = "0"
        '
        'TxtC21
        '
        Me.TxtC21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC21.Location = New System.Drawing.Point(316, 208)
        Me.TxtC21.Name = "TxtC21"
        Me.TxtC21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtC21.NnsDecimal = 0
        Me.TxtC21.NnsDefault = ""
        Me.TxtC21.NnsErrValue = False
        Me.TxtC21.NnsExitCheck = True
        Me.TxtC21.NnsFormat = ""
        Me.TxtC21.NnsMaxByte = 3
        Me.TxtC21.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC21.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字
        Me.TxtC21.NnsMsg = ""
        Me.TxtC21.NnsNextFocus = True
        Me.TxtC21.NnsOnlyChar = ""
        Me.TxtC21.NnsSelAll = True
        Me.TxtC21.Nnsﾏｲﾅｽ = False
        Me.TxtC21.Size = New System.Drawing.Size(36, 19)
        Me.TxtC21.TabIndex = 65
        Me.TxtC21.Tag = "0"
        Me.TxtC21.Text = "123"
        Me.TxtC21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC22
        '
        Me.TxtC22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC22.Location = New System.Drawing.Point(316, 230)
        Me.TxtC22.Name = "TxtC22"
        Me.TxtC22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtC22.NnsDecimal = 0
        Me.TxtC22.NnsDefault = ""
        Me.TxtC22.NnsErrValue = False
        Me.TxtC22.NnsExitCheck = True
        Me.TxtC22.NnsFormat = ""
        Me.TxtC22.NnsMaxByte = 3
        Me.TxtC22.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC22.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字
        Me.TxtC22.NnsMsg = ""
        Me.TxtC22.NnsNextFocus = True
        Me.TxtC22.NnsOnlyChar = ""
        Me.TxtC22.NnsSelAll = True
        Me.TxtC22.Nnsﾏｲﾅｽ = False
        Me.TxtC22.Size = New System.Drawing.Size(36, 19)
        Me.TxtC22.TabIndex = 68
        Me.TxtC22.Tag = "0"
        Me.TxtC22.Text = "123"
        Me.TxtC22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC24
        '
        Me.TxtC24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC24.Location = New System.Drawing.Point(316, 270)
        Me.TxtC24.Name = "TxtC24"
        Me.TxtC24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtC24.NnsDecimal = 0
        Me.TxtC24.NnsDefault = ""
        Me.TxtC24.NnsErrValue = False
        Me.TxtC24.NnsExitCheck = True
        Me.TxtC24.NnsFormat = ""
        Me.TxtC24.NnsMaxByte = 3
        Me.TxtC24.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtC24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtC24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字
        Me.TxtC24.NnsMsg = ""
        Me.TxtC24.NnsNextFocus = True
        Me.TxtC24.NnsOnlyChar = ""
        Me.TxtC24.NnsSelAll = True
        Me.TxtC24.Nnsﾏｲﾅｽ = False
        Me.TxtC24.Size = New System.Drawing.Size(36, 19)
        Me.TxtC24.TabIndex = 74
        Me.TxtC24.Tag = "0"
        Me.TxtC24.Text = "123"
        Me.TxtC24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC23
        '
        Me.TxtC23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtC23.Location = New System.Drawing.Point(316, 250)
        Me.TxtC23.Name = "TxtC23"
        Me.TxtC23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtC23.NnsDecimal = 0
        Me.TxtC23.NnsDefault = ""
        Me.TxtC23.NnsErrValue = False
        Me.TxtC23.NnsExitCheck = True
        Me.TxtC23.NnsFormat = ""
        Me.TxtC23.NnsMaxByte = 3
        Me.TxtC23.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
    End Sub

End Class
