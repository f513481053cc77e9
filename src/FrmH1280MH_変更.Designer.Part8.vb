Partial Class FrmH1280MH_変更
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.lblM114.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM114.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM114.Location = New System.Drawing.Point(784, 477)
        Me.lblM114.Name = "lblM114"
        Me.lblM114.Size = New System.Drawing.Size(100, 17)
        Me.lblM114.TabIndex = 486
        Me.lblM114.Tag = "0"
        Me.lblM114.Text = "名称 :"
        Me.lblM114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM115
        '
        Me.lblM115.AutoEllipsis = True
        Me.lblM115.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM115.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM115.Location = New System.Drawing.Point(784, 497)
        Me.lblM115.Name = "lblM115"
        Me.lblM115.Size = New System.Drawing.Size(100, 17)
        Me.lblM115.TabIndex = 487
        Me.lblM115.Tag = "0"
        Me.lblM115.Text = "名称 :"
        Me.lblM115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM116
        '
        Me.lblM116.AutoEllipsis = True
        Me.lblM116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM116.Location = New System.Drawing.Point(784, 517)
        Me.lblM116.Name = "lblM116"
        Me.lblM116.Size = New System.Drawing.Size(100, 17)
        Me.lblM116.TabIndex = 488
        Me.lblM116.Tag = "0"
        Me.lblM116.Text = "名称 :"
        Me.lblM116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM117
        '
        Me.lblM117.AutoEllipsis = True
        Me.lblM117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM117.Location = New System.Drawing.Point(784, 537)
        Me.lblM117.Name = "lblM117"
        Me.lblM117.Size = New System.Drawing.Size(100, 17)
        Me.lblM117.TabIndex = 489
        Me.lblM117.Tag = "0"
        Me.lblM117.Text = "名称 :"
        Me.lblM117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkT111
        '
        Me.ChkT111.AutoSize = True
        Me.ChkT111.Location = New System.Drawing.Point(888, 419)
        Me.ChkT111.Name = "ChkT111"
        Me.ChkT111.Size = New System.Drawing.Size(15, 14)
        Me.ChkT111.TabIndex = 333
        Me.ChkT111.Tag = "0"
        Me.ChkT111.UseVisualStyleBackColor = True
        '
        'ChkT112
        '
        Me.ChkT112.AutoSize = True
        Me.ChkT112.Location = New System.Drawing.Point(888, 439)
        Me.ChkT112.Name = "ChkT112"
        Me.ChkT112.Size = New System.Drawing.Size(15, 14)
        Me.ChkT112.TabIndex = 336
        Me.ChkT112.Tag = "0"
        Me.ChkT112.UseVisualStyleBackColor = True
        '
        'ChkT113
        '
        Me.ChkT113.AutoSize = True
        Me.ChkT113.Location = New System.Drawing.Point(888, 459)
        Me.ChkT113.Name = "ChkT113"
        Me.ChkT113.Size = New System.Drawing.Size(15, 14)
        Me.ChkT113.TabIndex = 339
        Me.ChkT113.Tag = "0"
        Me.ChkT113.UseVisualStyleBackColor = True
        '
        'ChkT114
        '
        Me.ChkT114.AutoSize = True
        Me.ChkT114.Location = New System.Drawing.Point(888, 479)
        Me.ChkT114.Name = "ChkT114"
        Me.ChkT114.Size = New System.Drawing.Size(15, 14)
        Me.ChkT114.TabIndex = 342
        Me.ChkT114.Tag = "0"
        Me.ChkT114.UseVisualStyleBackColor = True
        '
        'ChkT115
        '
        Me.ChkT115.AutoSize = True
        Me.ChkT115.Location = New System.Drawing.Point(888, 499)
        Me.ChkT115.Name = "ChkT115"
        Me.ChkT115.Size = New System.Drawing.Size(15, 14)
        Me.ChkT115.TabIndex = 345
        Me.ChkT115.Tag = "0"
        Me.ChkT115.UseVisualStyleBackColor = True
        '
        'ChkT116
        '
        Me.ChkT116.AutoSize = True
        Me.ChkT116.Location = New System.Drawing.Point(888, 519)
        Me.ChkT116.Name = "ChkT116"
        Me.ChkT116.Size = New System.Drawing.Size(15, 14)
        Me.ChkT116.TabIndex = 348
        Me.ChkT116.Tag = "0"
        Me.ChkT116.UseVisualStyleBackColor = True
        '
        'ChkT117
        '
        Me.ChkT117.AutoSize = True
        Me.ChkT117.Location = New System.Drawing.Point(888, 539)
        Me.ChkT117.Name = "ChkT117"
        Me.ChkT117.Size = New System.Drawing.Size(15, 14)
        Me.ChkT117.TabIndex = 351
        Me.ChkT117.Tag = "0"
        Me.ChkT117.UseVisualStyleBackColor = True
        '
        'txtC111
        '
        Me.txtC111.Location = New System.Drawing.Point(904, 414)
        Me.txtC111.Name = "txtC111"
        Me.txtC111.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC111.NnsDecimal = 0
        Me.txtC111.NnsDefault = ""
        Me.txtC111.NnsErrValue = False
        Me.txtC111.NnsExitCheck = True
        Me.txtC111.NnsFormat = ""
        Me.txtC111.NnsMaxByte = 3
        Me.txtC111.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC111.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC111.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC111.NnsMsg = ""
        Me.txtC111.NnsNextFocus = True
        Me.txtC111.NnsOnlyChar = ""
        Me.txtC111.NnsSelAll = True
        Me.txtC111.Nnsﾏｲﾅｽ = False
        Me.txtC111.Size = New System.Drawing.Size(36, 19)
        Me.txtC111.TabIndex = 334
        Me.txtC111.Tag = "0"
        Me.txtC111.Text = "123"
        Me.txtC111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC112
        '
        Me.txtC112.Location = New System.Drawing.Point(904, 434)
        Me.txtC112.Name = "txtC112"
        Me.txtC112.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC112.NnsDecimal = 0
        Me.txtC112.NnsDefault = ""
        Me.txtC112.NnsErrValue = False
        Me.txtC112.NnsExitCheck = True
        Me.txtC112.NnsFormat = ""
        Me.txtC112.NnsMaxByte = 3
        Me.txtC112.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC112.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC112.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC112.NnsMsg = ""
        Me.txtC112.NnsNextFocus = True
        Me.txtC112.NnsOnlyChar = ""
        Me.txtC112.NnsSelAll = True
        Me.txtC112.Nnsﾏｲﾅｽ = False
        Me.txtC112.Size = New System.Drawing.Size(36, 19)
        Me.txtC112.TabIndex = 337
        Me.txtC112.Tag = "0"
        Me.txtC112.Text = "123"
        Me.txtC112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC113
        '
        Me.txtC113.Location = New System.Drawing.Point(904, 454)
        Me.txtC113.Name = "txtC113"
        Me.txtC113.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC113.NnsDecimal = 0
        Me.txtC113.NnsDefault = ""
        Me.txtC113.NnsErrValue = False
        Me.txtC113.NnsExitCheck = True
        Me.txtC113.NnsFormat = ""
        Me.txtC113.NnsMaxByte = 3
        Me.txtC113.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC113.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC113.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC113.NnsMsg = ""
        Me.txtC113.NnsNextFocus = True
        Me.txtC113.NnsOnlyChar = ""
        Me.txtC113.NnsSelAll = True
        Me.txtC113.Nnsﾏｲﾅｽ = False
        Me.txtC113.Size = New System.Drawing.Size(36, 19)
        Me.txtC113.TabIndex = 340
        Me.txtC113.Tag = "0"
        Me.txtC113.Text = "123"
        Me.txtC113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC114
        '
        Me.txtC114.Location = New System.Drawing.Point(904, 474)
        Me.txtC114.Name = "txtC114"
        Me.txtC114.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC114.NnsDecimal = 0
        Me.txtC114.NnsDefault = ""
        Me.txtC114.NnsErrValue = False
        Me.txtC114.NnsExitCheck = True
        Me.txtC114.NnsFormat = ""
        Me.txtC114.NnsMaxByte = 3
        Me.txtC114.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC114.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC114.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC114.NnsMsg = ""
        Me.txtC114.NnsNextFocus = True
        Me.txtC114.NnsOnlyChar = ""
        Me.txtC114.NnsSelAll = True
        Me.txtC114.Nnsﾏｲﾅｽ = False
        Me.txtC114.Size = New System.Drawing.Size(36, 19)
        Me.txtC114.TabIndex = 343
        Me.txtC114.Tag = "0"
        Me.txtC114.Text = "123"
        Me.txtC114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC115
        '
        Me.txtC115.Location = New System.Drawing.Point(904, 494)
        Me.txtC115.Name = "txtC115"
        Me.txtC115.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC115.NnsDecimal = 0
        Me.txtC115.NnsDefault = ""
        Me.txtC115.NnsErrValue = False
        Me.txtC115.NnsExitCheck = True
        Me.txtC115.NnsFormat = ""
        Me.txtC115.NnsMaxByte = 3
        Me.txtC115.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC115.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC115.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC115.NnsMsg = ""
        Me.txtC115.NnsNextFocus = True
        Me.txtC115.NnsOnlyChar = ""
        Me.txtC115.NnsSelAll = True
        Me.txtC115.Nnsﾏｲﾅｽ = False
        Me.txtC115.Size = New System.Drawing.Size(36, 19)
        Me.txtC115.TabIndex = 346
        Me.txtC115.Tag = "0"
        Me.txtC115.Text = "123"
        Me.txtC115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC116
        '
        Me.txtC116.Location = New System.Drawing.Point(904, 514)
        Me.txtC116.Name = "txtC116"
        Me.txtC116.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC116.NnsDecimal = 0
        Me.txtC116.NnsDefault = ""
        Me.txtC116.NnsErrValue = False
        Me.txtC116.NnsExitCheck = True
        Me.txtC116.NnsFormat = ""
        Me.txtC116.NnsMaxByte = 3
        Me.txtC116.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC116.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC116.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC116.NnsMsg = ""
        Me.txtC116.NnsNextFocus = True
        Me.txtC116.NnsOnlyChar = ""
        Me.txtC116.NnsSelAll = True
        Me.txtC116.Nnsﾏｲﾅｽ = False
        Me.txtC116.Size = New System.Drawing.Size(36, 19)
        Me.txtC116.TabIndex = 349
        Me.txtC116.Tag = "0"
        Me.txtC116.Text = "123"
        Me.txtC116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC117
        '
        Me.txtC117.Location = New System.Drawing.Point(904, 534)
        Me.txtC117.Name = "txtC117"
        Me.txtC117.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC117.NnsDecimal = 0
        Me.txtC117.NnsDefault = ""
        Me.txtC117.NnsErrValue = False
        Me.txtC117.NnsExitCheck = True
        Me.txtC117.NnsFormat = ""
        Me.txtC117.NnsMaxByte = 3
        Me.txtC117.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC117.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC117.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC117.NnsMsg = ""
        Me.txtC117.NnsNextFocus = True
        Me.txtC117.NnsOnlyChar = ""
        Me.txtC117.NnsSelAll = True
        Me.txtC117.Nnsﾏｲﾅｽ = False
        Me.txtC117.Size = New System.Drawing.Size(36, 19)
        Me.txtC117.TabIndex = 352
        Me.txtC117.Tag = "0"
        Me.txtC117.Text = "123"
        Me.txtC117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM111
        '
        Me.ChkM111.AutoSize = True
        Me.ChkM111.Location = New System.Drawing.Point(944, 419)
        Me.ChkM111.Name = "ChkM111"
        Me.ChkM111.Size = New System.Drawing.Size(15, 14)
        Me.ChkM111.TabIndex = 335
        Me.ChkM111.Tag = "0"
        Me.ChkM111.UseVisualStyleBackColor = True
        Me.ChkM111.Visible = False
        '
        'ChkM112
        '
        Me.ChkM112.AutoSize = True
        Me.ChkM112.Location = New System.Drawing.Point(944, 439)
        Me.ChkM112.Name = "ChkM112"
        Me.ChkM112.Size = New System.Drawing.Size(15, 14)
        Me.ChkM112.TabIndex = 338
        Me.ChkM112.Tag = "0"
        Me.ChkM112.UseVisualStyleBackColor = True
        Me.ChkM112.Visible = False
        '
        'ChkM113
        '
        Me.ChkM113.AutoSize = True
        Me.ChkM113.Location = New System.Drawing.Point(944, 459)
        Me.ChkM113.Name = "ChkM113"
        Me.ChkM113.Size = New System.Drawing.Size(15, 14)
        Me.ChkM113.TabIndex = 341
        Me.ChkM113.Tag = "0"
        Me.ChkM113.UseVisualStyleBackColor = True
        Me.ChkM113.Visible = False
        '
        'ChkM114
        '
        Me.ChkM114.AutoSize = True
        Me.ChkM114.Location = New System.Drawing.Point(944, 479)
        Me.ChkM114.Name = "ChkM114"
        Me.ChkM114.Size = New System.Drawing.Size(15, 14)
        Me.ChkM114.TabIndex = 344
        Me.ChkM114.Tag = "0"
        Me.ChkM114.UseVisualStyleBackColor = True
        Me.ChkM114.Visible = False
        '
        'ChkM115
        '
        Me.ChkM115.AutoSize = True
        Me.ChkM115.Location = New System.Drawing.Point(944, 499)
        Me.ChkM115.Name = "ChkM115"
        Me.ChkM115.Size = New System.Drawing.Size(15, 14)
        Me.ChkM115.TabIndex = 347
        Me.ChkM115.Tag = "0"
        Me.ChkM115.UseVisualStyleBackColor = True
        Me.ChkM115.Visible = False
        '
        'ChkM116
        '
        Me.ChkM116.AutoSize = True
        Me.ChkM116.Location = New System.Drawing.Point(944, 519)
        Me.ChkM116.Name = "ChkM116"
        Me.ChkM116.Size = New System.Drawing.Size(15, 14)
        Me.ChkM116.TabIndex = 350
        Me.ChkM116.Tag = "0"
        Me.ChkM116.UseVisualStyleBackColor = True
        Me.ChkM116.Visible = False
        '
        'ChkM117
        '
        Me.ChkM117.AutoSize = True
        Me.ChkM117.Location = New System.Drawing.Point(944, 539)
        Me.ChkM117.Name = "ChkM117"
        Me.ChkM117.Size = New System.Drawing.Size(15, 14)
        Me.ChkM117.TabIndex = 353
        Me.ChkM117.Tag = "0"
        Me.ChkM117.UseVisualStyleBackColor = True
        Me.ChkM117.Visible = False
        '
        'lblM118
        '
        Me.lblM118.AutoEllipsis = True
        Me.lblM118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM118.Location = New System.Drawing.Point(784, 557)
        Me.lblM118.Name = "lblM118"
        Me.lblM118.Size = New System.Drawing.Size(100, 17)
        Me.lblM118.TabIndex = 514
        Me.lblM118.Tag = "0"
        Me.lblM118.Text = "名称 :"
        Me.lblM118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM119
        '
        Me.lblM119.AutoEllipsis = True
        Me.lblM119.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM119.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM119.Location = New System.Drawing.Point(784, 577)
        Me.lblM119.Name = "lblM119"
        Me.lblM119.Size = New System.Drawing.Size(100, 17)
        Me.lblM119.TabIndex = 515
        Me.lblM119.Tag = "0"
        Me.lblM119.Text = "名称 :"
        Me.lblM119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM120
        '
        Me.lblM120.AutoEllipsis = True
        Me.lblM120.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM120.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM120.Location = New System.Drawing.Point(784, 597)
        Me.lblM120.Name = "lblM120"
        Me.lblM120.Size = New System.Drawing.Size(100, 17)
        Me.lblM120.TabIndex = 516
        Me.lblM120.Tag = "0"
        Me.lblM120.Text = "名称 :"
        Me.lblM120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkT118
        '
        Me.ChkT118.AutoSize = True
        Me.ChkT118.Location = New System.Drawing.Point(888, 559)
        Me.ChkT118.Name = "ChkT118"
        Me.ChkT118.Size = New System.Drawing.Size(15, 14)
        Me.ChkT118.TabIndex = 354
        Me.ChkT118.Tag = "0"
        Me.ChkT118.UseVisualStyleBackColor = True
        '
        'ChkT119
        '
        Me.ChkT119.AutoSize = True
        Me.ChkT119.Location = New System.Drawing.Point(888, 579)
        Me.ChkT119.Name = "ChkT119"
        Me.ChkT119.Size = New System.Drawing.Size(15, 14)
        Me.ChkT119.TabIndex = 357
        Me.ChkT119.Tag = "0"
        Me.ChkT119.UseVisualStyleBackColor = True
        '
        'ChkT120
        '
        Me.ChkT120.AutoSize = True
        Me.ChkT120.Location = New System.Drawing.Point(888, 599)
        Me.ChkT120.Name = "ChkT120"
        Me.ChkT120.Size = New System.Drawing.Size(15, 14)
        Me.ChkT120.TabIndex = 360
        Me.ChkT120.Tag = "0"
        Me.ChkT120.UseVisualStyleBackColor = True
        '
        'txtC118
        '
        Me.txtC118.Location = New System.Drawing.Point(904, 554)
        Me.txtC118.Name = "txtC118"
        Me.txtC118.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC118.NnsDecimal = 0
        Me.txtC118.NnsDefault = ""
        Me.txtC118.NnsErrValue = False
        Me.txtC118.NnsExitCheck = True
        Me.txtC118.NnsFormat = ""
        Me.txtC118.NnsMaxByte = 3
        Me.txtC118.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC118.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC118.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC118.NnsMsg = ""
        Me.txtC118.NnsNextFocus = True
        Me.txtC118.NnsOnlyChar = ""
        Me.txtC118.NnsSelAll = True
        Me.txtC118.Nnsﾏｲﾅｽ = False
        Me.txtC118.Size = New System.Drawing.Size(36, 19)
        Me.txtC118.TabIndex = 355
        Me.txtC118.Tag = "0"
        Me.txtC118.Text = "123"
        Me.txtC118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC119
        '
        Me.txtC119.Location = New System.Drawing.Point(904, 574)
        Me.txtC119.Name = "txtC119"
        Me.txtC119.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC119.NnsDecimal = 0
        Me.txtC119.NnsDefault = ""
        Me.txtC119.NnsErrValue = False
        Me.txtC119.NnsExitCheck = True
        Me.txtC119.NnsFormat = ""
        Me.txtC119.NnsMaxByte = 3
        Me.txtC119.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC119.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC119.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC119.NnsMsg = ""
        Me.txtC119.NnsNextFocus = True
        Me.txtC119.NnsOnlyChar = ""
        Me.txtC119.NnsSelAll = True
        Me.txtC119.Nnsﾏｲﾅｽ = False
        Me.txtC119.Size = New System.Drawing.Size(36, 19)
        Me.txtC119.TabIndex = 358
        Me.txtC119.Tag = "0"
        Me.txtC119.Text = "123"
        Me.txtC119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC120
        '
        Me.txtC120.Location = New System.Drawing.Point(904, 594)
        Me.txtC120.Name = "txtC120"
        Me.txtC120.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC120.NnsDecimal = 0
        Me.txtC120.NnsDefault = ""
        Me.txtC120.NnsErrValue = False
        Me.txtC120.NnsExitCheck = True
        Me.txtC120.NnsFormat = ""
        Me.txtC120.NnsMaxByte = 3
        Me.txtC120.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC120.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC120.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC120.NnsMsg = ""
        Me.txtC120.NnsNextFocus = True
        Me.txtC120.NnsOnlyChar = ""
        Me.txtC120.NnsSelAll = True
        Me.txtC120.Nnsﾏｲﾅｽ = False
        Me.txtC120.Size = New System.Drawing.Size(36, 19)
        Me.txtC120.TabIndex = 361
        Me.txtC120.Tag = "0"
        Me.txtC120.Text = "123"
        Me.txtC120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM118
        '
        Me.ChkM118.AutoSize = True
        Me.ChkM118.Location = New System.Drawing.Point(944, 559)
        Me.ChkM118.Name = "ChkM118"
        Me.ChkM118.Size = New System.Drawing.Size(15, 14)
        Me.ChkM118.TabIndex = 356
        Me.ChkM118.Tag = "0"
        Me.ChkM118.UseVisualStyleBackColor = True
        Me.ChkM118.Visible = False
        '
        'ChkM119
        '
        Me.ChkM119.AutoSize = True
        Me.ChkM119.Location = New System.Drawing.Point(944, 579)
        Me.ChkM119.Name = "ChkM119"
        Me.ChkM119.Size = New System.Drawing.Size(15, 14)
        Me.ChkM119.TabIndex = 359
        Me.ChkM119.Tag = "0"
        Me.ChkM119.UseVisualStyleBackColor = True
        Me.ChkM119.Visible = False
        '
        'ChkM120
        '
        Me.ChkM120.AutoSize = True
        Me.ChkM120.Location = New System.Drawing.Point(944, 599)
        Me.ChkM120.Name = "ChkM120"
        Me.ChkM120.Size = New System.Drawing.Size(15, 14)
        Me.ChkM120.TabIndex = 362
        Me.ChkM120.Tag = "0"
        Me.ChkM120.UseVisualStyleBackColor = True
        Me.ChkM120.Visible = False
        '
        'lblM121
        '
        Me.lblM121.AutoEllipsis = True
        Me.lblM121.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblM121.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblM121.Location = New System.Drawing.Point(784, 617)
        Me.lblM121.Name = "lblM121"
        Me.lblM121.Size = New System.Drawing.Size(100, 17)
        Me.lblM121.TabIndex = 526
        Me.lblM121.Tag = "0"
        Me.lblM121.Text = "名称 :"
        Me.lblM121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkT121
        '
        Me.ChkT121.AutoSize = True
        Me.ChkT121.Location = New System.Drawing.Point(888, 619)
        Me.ChkT121.Name = "ChkT121"
        Me.ChkT121.Size = New System.Drawing.Size(15, 14)
        Me.ChkT121.TabIndex = 363
        Me.ChkT121.Tag = "0"
        Me.ChkT121.UseVisualStyleBackColor = True
        '
        'txtC121
        '
        Me.txtC121.Location = New System.Drawing.Point(904, 614)
        Me.txtC121.Name = "txtC121"
        Me.txtC121.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM_ONLY
        Me.txtC121.NnsDecimal = 0
        Me.txtC121.NnsDefault = ""
        Me.txtC121.NnsErrValue = False
        Me.txtC121.NnsExitCheck = True
        Me.txtC121.NnsFormat = ""
        Me.txtC121.NnsMaxByte = 3
        Me.txtC121.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtC121.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC121.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI
        Me.txtC121.NnsMsg = ""
        Me.txtC121.NnsNextFocus = True
        Me.txtC121.NnsOnlyChar = ""
        Me.txtC121.NnsSelAll = True
        Me.txtC121.Nnsﾏｲﾅｽ = False
        Me.txtC121.Size = New System.Drawing.Size(36, 19)
        Me.txtC121.TabIndex = 364
        Me.txtC121.Tag = "0"
        Me.txtC121.Text = "123"
        Me.txtC121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkM121
        '
        Me.ChkM121.AutoSize = True
        Me.ChkM121.Location = New System.Drawing.Point(944, 619)
        Me.ChkM121.Name = "ChkM121"
        Me.ChkM121.Size = New System.Drawing.Size(15, 14)
        Me.ChkM121.TabIndex = 365
        Me.ChkM121.Tag = "0"
        Me.ChkM121.UseVisualStyleBackColor = True
        Me.ChkM121.Visible = False
        '
        'FrmH1280MH_変更
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.ChkM121)
        Me.Controls.Add(Me.txtC121)
        Me.Controls.Add(Me.ChkT121)
        Me.Controls.Add(Me.lblM121)
        Me.Controls.Add(Me.ChkM120)
        Me.Controls.Add(Me.ChkM119)
        Me.Controls.Add(Me.ChkM118)
        Me.Controls.Add(Me.txtC120)
        Me.Controls.Add(Me.txtC119)
        Me.Controls.Add(Me.txtC118)
        Me.Controls.Add(Me.ChkT120)
        Me.Controls.Add(Me.ChkT119)
        Me.Controls.Add(Me.ChkT118)
        Me.Controls.Add(Me.lblM120)
        Me.Controls.Add(Me.lblM119)
        Me.Controls.Add(Me.lblM118)
        Me.Controls.Add(Me.ChkM117)
        Me.Controls.Add(Me.ChkM116)
        Me.Controls.Add(Me.ChkM115)
        Me.Controls.Add(Me.ChkM114)
        Me.Controls.Add(Me.ChkM113)
        Me.Controls.Add(Me.ChkM112)
        Me.Controls.Add(Me.ChkM111)
        Me.Controls.Add(Me.txtC117)
        Me.Controls.Add(Me.txtC116)
        Me.Controls.Add(Me.txtC115)
        Me.Controls.Add(Me.txtC114)
        Me.Controls.Add(Me.txtC113)
        Me.Controls.Add(Me.txtC112)
        Me.Controls.Add(Me.txtC111)
        Me.Controls.Add(Me.ChkT117)
        Me.Controls.Add(Me.ChkT116)
        Me.Controls.Add(Me.ChkT115)
        Me.Controls.Add(Me.ChkT114)
        Me.Controls.Add(Me.ChkT113)
        Me.Controls.Add(Me.ChkT112)
        Me.Controls.Add(Me.ChkT111)
        Me.Controls.Add(Me.lblM117)
        Me.Controls.Add(Me.lblM116)
        Me.Controls.Add(Me.lblM115)
        Me.Controls.Add(Me.lblM114)
        Me.Controls.Add(Me.lblM113)
        Me.Controls.Add(Me.lblM112)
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
        Me.Controls.Add(Me.CheckBox1)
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
    End Sub

End Class
