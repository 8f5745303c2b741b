Partial Class FrmH8202MT_Item
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.txtData01.NnsErrValue = False
        Me.txtData01.NnsExitCheck = True
        Me.txtData01.NnsFormat = "0"
        Me.txtData01.NnsMaxByte = 3
        Me.txtData01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData01.NnsMsg = ""
        Me.txtData01.NnsNextFocus = True
        Me.txtData01.NnsOnlyChar = ""
        Me.txtData01.NnsSelAll = True
        Me.txtData01.Nnsﾏｲﾅｽ = False
        Me.txtData01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData01.Size = New System.Drawing.Size(40, 20)
        Me.txtData01.TabIndex = 0
        Me.txtData01.Text = "1"
        '
        'lblData15
        '
        Me.lblData15.BackColor = System.Drawing.Color.Thistle
        Me.lblData15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData15.Location = New System.Drawing.Point(562, 194)
        Me.lblData15.Name = "lblData15"
        Me.lblData15.Size = New System.Drawing.Size(40, 25)
        Me.lblData15.TabIndex = 67
        Me.lblData15.Text = "1"
        Me.lblData15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData15
        '
        Me.txtData15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData15.Location = New System.Drawing.Point(562, 219)
        Me.txtData15.MaxLength = 3
        Me.txtData15.Name = "txtData15"
        Me.txtData15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData15.NnsDecimal = 0
        Me.txtData15.NnsDefault = "0"
        Me.txtData15.NnsErrValue = False
        Me.txtData15.NnsExitCheck = True
        Me.txtData15.NnsFormat = "0"
        Me.txtData15.NnsMaxByte = 3
        Me.txtData15.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData15.NnsMsg = ""
        Me.txtData15.NnsNextFocus = True
        Me.txtData15.NnsOnlyChar = ""
        Me.txtData15.NnsSelAll = True
        Me.txtData15.Nnsﾏｲﾅｽ = False
        Me.txtData15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData15.Size = New System.Drawing.Size(40, 20)
        Me.txtData15.TabIndex = 14
        Me.txtData15.Text = "1"
        '
        'lblData14
        '
        Me.lblData14.BackColor = System.Drawing.Color.Thistle
        Me.lblData14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData14.Location = New System.Drawing.Point(522, 194)
        Me.lblData14.Name = "lblData14"
        Me.lblData14.Size = New System.Drawing.Size(40, 25)
        Me.lblData14.TabIndex = 65
        Me.lblData14.Text = "1"
        Me.lblData14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData14
        '
        Me.txtData14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData14.Location = New System.Drawing.Point(522, 219)
        Me.txtData14.MaxLength = 3
        Me.txtData14.Name = "txtData14"
        Me.txtData14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData14.NnsDecimal = 0
        Me.txtData14.NnsDefault = "0"
        Me.txtData14.NnsErrValue = False
        Me.txtData14.NnsExitCheck = True
        Me.txtData14.NnsFormat = "0"
        Me.txtData14.NnsMaxByte = 3
        Me.txtData14.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData14.NnsMsg = ""
        Me.txtData14.NnsNextFocus = True
        Me.txtData14.NnsOnlyChar = ""
        Me.txtData14.NnsSelAll = True
        Me.txtData14.Nnsﾏｲﾅｽ = False
        Me.txtData14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData14.Size = New System.Drawing.Size(40, 20)
        Me.txtData14.TabIndex = 13
        Me.txtData14.Text = "1"
        '
        'lblData13
        '
        Me.lblData13.BackColor = System.Drawing.Color.Thistle
        Me.lblData13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData13.Location = New System.Drawing.Point(482, 194)
        Me.lblData13.Name = "lblData13"
        Me.lblData13.Size = New System.Drawing.Size(40, 25)
        Me.lblData13.TabIndex = 63
        Me.lblData13.Text = "1"
        Me.lblData13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData13
        '
        Me.txtData13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData13.Location = New System.Drawing.Point(482, 219)
        Me.txtData13.MaxLength = 3
        Me.txtData13.Name = "txtData13"
        Me.txtData13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData13.NnsDecimal = 0
        Me.txtData13.NnsDefault = "0"
        Me.txtData13.NnsErrValue = False
        Me.txtData13.NnsExitCheck = True
        Me.txtData13.NnsFormat = "0"
        Me.txtData13.NnsMaxByte = 3
        Me.txtData13.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData13.NnsMsg = ""
        Me.txtData13.NnsNextFocus = True
        Me.txtData13.NnsOnlyChar = ""
        Me.txtData13.NnsSelAll = True
        Me.txtData13.Nnsﾏｲﾅｽ = False
        Me.txtData13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData13.Size = New System.Drawing.Size(40, 20)
        Me.txtData13.TabIndex = 12
        Me.txtData13.Text = "1"
        '
        'lblData12
        '
        Me.lblData12.BackColor = System.Drawing.Color.Thistle
        Me.lblData12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData12.Location = New System.Drawing.Point(442, 194)
        Me.lblData12.Name = "lblData12"
        Me.lblData12.Size = New System.Drawing.Size(40, 25)
        Me.lblData12.TabIndex = 61
        Me.lblData12.Text = "1"
        Me.lblData12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData12
        '
        Me.txtData12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData12.Location = New System.Drawing.Point(442, 219)
        Me.txtData12.MaxLength = 3
        Me.txtData12.Name = "txtData12"
        Me.txtData12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData12.NnsDecimal = 0
        Me.txtData12.NnsDefault = "0"
        Me.txtData12.NnsErrValue = False
        Me.txtData12.NnsExitCheck = True
        Me.txtData12.NnsFormat = "0"
        Me.txtData12.NnsMaxByte = 3
        Me.txtData12.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData12.NnsMsg = ""
        Me.txtData12.NnsNextFocus = True
        Me.txtData12.NnsOnlyChar = ""
        Me.txtData12.NnsSelAll = True
        Me.txtData12.Nnsﾏｲﾅｽ = False
        Me.txtData12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData12.Size = New System.Drawing.Size(40, 20)
        Me.txtData12.TabIndex = 11
        Me.txtData12.Text = "1"
        '
        'lblData11
        '
        Me.lblData11.BackColor = System.Drawing.Color.Thistle
        Me.lblData11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData11.Location = New System.Drawing.Point(402, 194)
        Me.lblData11.Name = "lblData11"
        Me.lblData11.Size = New System.Drawing.Size(40, 25)
        Me.lblData11.TabIndex = 59
        Me.lblData11.Text = "1"
        Me.lblData11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData11
        '
        Me.txtData11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData11.Location = New System.Drawing.Point(402, 219)
        Me.txtData11.MaxLength = 3
        Me.txtData11.Name = "txtData11"
        Me.txtData11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData11.NnsDecimal = 0
        Me.txtData11.NnsDefault = "0"
        Me.txtData11.NnsErrValue = False
        Me.txtData11.NnsExitCheck = True
        Me.txtData11.NnsFormat = "0"
        Me.txtData11.NnsMaxByte = 3
        Me.txtData11.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData11.NnsMsg = ""
        Me.txtData11.NnsNextFocus = True
        Me.txtData11.NnsOnlyChar = ""
        Me.txtData11.NnsSelAll = True
        Me.txtData11.Nnsﾏｲﾅｽ = False
        Me.txtData11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData11.Size = New System.Drawing.Size(40, 20)
        Me.txtData11.TabIndex = 10
        Me.txtData11.Text = "1"
        '
        'lblData20
        '
        Me.lblData20.BackColor = System.Drawing.Color.Thistle
        Me.lblData20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData20.Location = New System.Drawing.Point(760, 194)
        Me.lblData20.Name = "lblData20"
        Me.lblData20.Size = New System.Drawing.Size(40, 25)
        Me.lblData20.TabIndex = 57
        Me.lblData20.Text = "1"
        Me.lblData20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData20
        '
        Me.txtData20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData20.Location = New System.Drawing.Point(760, 219)
        Me.txtData20.MaxLength = 3
        Me.txtData20.Name = "txtData20"
        Me.txtData20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData20.NnsDecimal = 0
        Me.txtData20.NnsDefault = "0"
        Me.txtData20.NnsErrValue = False
        Me.txtData20.NnsExitCheck = True
        Me.txtData20.NnsFormat = "0"
        Me.txtData20.NnsMaxByte = 3
        Me.txtData20.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData20.NnsMsg = ""
        Me.txtData20.NnsNextFocus = True
        Me.txtData20.NnsOnlyChar = ""
        Me.txtData20.NnsSelAll = True
        Me.txtData20.Nnsﾏｲﾅｽ = False
        Me.txtData20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData20.Size = New System.Drawing.Size(40, 20)
        Me.txtData20.TabIndex = 19
        Me.txtData20.Text = "1"
        '
        'lblData19
        '
        Me.lblData19.BackColor = System.Drawing.Color.Thistle
        Me.lblData19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData19.Location = New System.Drawing.Point(720, 194)
        Me.lblData19.Name = "lblData19"
        Me.lblData19.Size = New System.Drawing.Size(40, 25)
        Me.lblData19.TabIndex = 55
        Me.lblData19.Text = "1"
        Me.lblData19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData19
        '
        Me.txtData19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData19.Location = New System.Drawing.Point(720, 219)
        Me.txtData19.MaxLength = 3
        Me.txtData19.Name = "txtData19"
        Me.txtData19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData19.NnsDecimal = 0
        Me.txtData19.NnsDefault = "0"
        Me.txtData19.NnsErrValue = False
        Me.txtData19.NnsExitCheck = True
        Me.txtData19.NnsFormat = "0"
        Me.txtData19.NnsMaxByte = 3
        Me.txtData19.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData19.NnsMsg = ""
        Me.txtData19.NnsNextFocus = True
        Me.txtData19.NnsOnlyChar = ""
        Me.txtData19.NnsSelAll = True
        Me.txtData19.Nnsﾏｲﾅｽ = False
        Me.txtData19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData19.Size = New System.Drawing.Size(40, 20)
        Me.txtData19.TabIndex = 18
        Me.txtData19.Text = "1"
        '
        'lblData18
        '
        Me.lblData18.BackColor = System.Drawing.Color.Thistle
        Me.lblData18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData18.Location = New System.Drawing.Point(680, 194)
        Me.lblData18.Name = "lblData18"
        Me.lblData18.Size = New System.Drawing.Size(40, 25)
        Me.lblData18.TabIndex = 53
        Me.lblData18.Text = "1"
        Me.lblData18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData18
        '
        Me.txtData18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData18.Location = New System.Drawing.Point(680, 219)
        Me.txtData18.MaxLength = 3
        Me.txtData18.Name = "txtData18"
        Me.txtData18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData18.NnsDecimal = 0
        Me.txtData18.NnsDefault = "0"
        Me.txtData18.NnsErrValue = False
        Me.txtData18.NnsExitCheck = True
        Me.txtData18.NnsFormat = "0"
        Me.txtData18.NnsMaxByte = 3
        Me.txtData18.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData18.NnsMsg = ""
        Me.txtData18.NnsNextFocus = True
        Me.txtData18.NnsOnlyChar = ""
        Me.txtData18.NnsSelAll = True
        Me.txtData18.Nnsﾏｲﾅｽ = False
        Me.txtData18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData18.Size = New System.Drawing.Size(40, 20)
        Me.txtData18.TabIndex = 17
        Me.txtData18.Text = "1"
        '
        'lblData17
        '
        Me.lblData17.BackColor = System.Drawing.Color.Thistle
        Me.lblData17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData17.Location = New System.Drawing.Point(640, 194)
        Me.lblData17.Name = "lblData17"
        Me.lblData17.Size = New System.Drawing.Size(40, 25)
        Me.lblData17.TabIndex = 51
        Me.lblData17.Text = "1"
        Me.lblData17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData17
        '
        Me.txtData17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData17.Location = New System.Drawing.Point(640, 219)
        Me.txtData17.MaxLength = 3
        Me.txtData17.Name = "txtData17"
        Me.txtData17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData17.NnsDecimal = 0
        Me.txtData17.NnsDefault = "0"
        Me.txtData17.NnsErrValue = False
        Me.txtData17.NnsExitCheck = True
        Me.txtData17.NnsFormat = "0"
        Me.txtData17.NnsMaxByte = 3
        Me.txtData17.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData17.NnsMsg = ""
        Me.txtData17.NnsNextFocus = True
        Me.txtData17.NnsOnlyChar = ""
        Me.txtData17.NnsSelAll = True
        Me.txtData17.Nnsﾏｲﾅｽ = False
        Me.txtData17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData17.Size = New System.Drawing.Size(40, 20)
        Me.txtData17.TabIndex = 16
        Me.txtData17.Text = "1"
        '
        'lblData16
        '
        Me.lblData16.BackColor = System.Drawing.Color.Thistle
        Me.lblData16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData16.Location = New System.Drawing.Point(600, 194)
        Me.lblData16.Name = "lblData16"
        Me.lblData16.Size = New System.Drawing.Size(40, 25)
        Me.lblData16.TabIndex = 49
        Me.lblData16.Text = "1"
        Me.lblData16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData16
        '
        Me.txtData16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData16.Location = New System.Drawing.Point(600, 219)
        Me.txtData16.MaxLength = 3
        Me.txtData16.Name = "txtData16"
        Me.txtData16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData16.NnsDecimal = 0
        Me.txtData16.NnsDefault = "0"
        Me.txtData16.NnsErrValue = False
        Me.txtData16.NnsExitCheck = True
        Me.txtData16.NnsFormat = "0"
        Me.txtData16.NnsMaxByte = 3
        Me.txtData16.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData16.NnsMsg = ""
        Me.txtData16.NnsNextFocus = True
        Me.txtData16.NnsOnlyChar = ""
        Me.txtData16.NnsSelAll = True
        Me.txtData16.Nnsﾏｲﾅｽ = False
        Me.txtData16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData16.Size = New System.Drawing.Size(40, 20)
        Me.txtData16.TabIndex = 15
        Me.txtData16.Text = "1"
        '
        'lblData35
        '
        Me.lblData35.BackColor = System.Drawing.Color.Thistle
        Me.lblData35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData35.Location = New System.Drawing.Point(562, 245)
        Me.lblData35.Name = "lblData35"
        Me.lblData35.Size = New System.Drawing.Size(40, 25)
        Me.lblData35.TabIndex = 107
        Me.lblData35.Text = "1"
        Me.lblData35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData35
        '
        Me.txtData35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData35.Location = New System.Drawing.Point(562, 270)
        Me.txtData35.MaxLength = 3
        Me.txtData35.Name = "txtData35"
        Me.txtData35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData35.NnsDecimal = 0
        Me.txtData35.NnsDefault = "0"
        Me.txtData35.NnsErrValue = False
        Me.txtData35.NnsExitCheck = True
        Me.txtData35.NnsFormat = "0"
        Me.txtData35.NnsMaxByte = 3
        Me.txtData35.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData35.NnsMsg = ""
        Me.txtData35.NnsNextFocus = True
        Me.txtData35.NnsOnlyChar = ""
        Me.txtData35.NnsSelAll = True
        Me.txtData35.Nnsﾏｲﾅｽ = False
        Me.txtData35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData35.Size = New System.Drawing.Size(40, 20)
        Me.txtData35.TabIndex = 34
        Me.txtData35.Text = "1"
        '
        'lblData34
        '
        Me.lblData34.BackColor = System.Drawing.Color.Thistle
        Me.lblData34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData34.Location = New System.Drawing.Point(522, 245)
        Me.lblData34.Name = "lblData34"
        Me.lblData34.Size = New System.Drawing.Size(40, 25)
        Me.lblData34.TabIndex = 105
        Me.lblData34.Text = "1"
        Me.lblData34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData34
        '
        Me.txtData34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData34.Location = New System.Drawing.Point(522, 270)
        Me.txtData34.MaxLength = 3
        Me.txtData34.Name = "txtData34"
        Me.txtData34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData34.NnsDecimal = 0
        Me.txtData34.NnsDefault = "0"
        Me.txtData34.NnsErrValue = False
        Me.txtData34.NnsExitCheck = True
        Me.txtData34.NnsFormat = "0"
        Me.txtData34.NnsMaxByte = 3
        Me.txtData34.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData34.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData34.NnsMsg = ""
        Me.txtData34.NnsNextFocus = True
        Me.txtData34.NnsOnlyChar = ""
        Me.txtData34.NnsSelAll = True
        Me.txtData34.Nnsﾏｲﾅｽ = False
        Me.txtData34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData34.Size = New System.Drawing.Size(40, 20)
        Me.txtData34.TabIndex = 33
        Me.txtData34.Text = "1"
        '
        'lblData33
        '
        Me.lblData33.BackColor = System.Drawing.Color.Thistle
        Me.lblData33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData33.Location = New System.Drawing.Point(482, 245)
        Me.lblData33.Name = "lblData33"
        Me.lblData33.Size = New System.Drawing.Size(40, 25)
        Me.lblData33.TabIndex = 103
        Me.lblData33.Text = "1"
        Me.lblData33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData33
        '
        Me.txtData33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData33.Location = New System.Drawing.Point(482, 270)
        Me.txtData33.MaxLength = 3
        Me.txtData33.Name = "txtData33"
        Me.txtData33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData33.NnsDecimal = 0
        Me.txtData33.NnsDefault = "0"
        Me.txtData33.NnsErrValue = False
        Me.txtData33.NnsExitCheck = True
        Me.txtData33.NnsFormat = "0"
        Me.txtData33.NnsMaxByte = 3
        Me.txtData33.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData33.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData33.NnsMsg = ""
        Me.txtData33.NnsNextFocus = True
        Me.txtData33.NnsOnlyChar = ""
        Me.txtData33.NnsSelAll = True
        Me.txtData33.Nnsﾏｲﾅｽ = False
        Me.txtData33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData33.Size = New System.Drawing.Size(40, 20)
        Me.txtData33.TabIndex = 32
        Me.txtData33.Text = "1"
        '
        'lblData32
        '
        Me.lblData32.BackColor = System.Drawing.Color.Thistle
        Me.lblData32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData32.Location = New System.Drawing.Point(442, 245)
        Me.lblData32.Name = "lblData32"
        Me.lblData32.Size = New System.Drawing.Size(40, 25)
        Me.lblData32.TabIndex = 101
        Me.lblData32.Text = "1"
        Me.lblData32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData32
        '
        Me.txtData32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData32.Location = New System.Drawing.Point(442, 270)
        Me.txtData32.MaxLength = 3
        Me.txtData32.Name = "txtData32"
        Me.txtData32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData32.NnsDecimal = 0
        Me.txtData32.NnsDefault = "0"
        Me.txtData32.NnsErrValue = False
        Me.txtData32.NnsExitCheck = True
        Me.txtData32.NnsFormat = "0"
        Me.txtData32.NnsMaxByte = 3
        Me.txtData32.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData32.NnsMsg = ""
        Me.txtData32.NnsNextFocus = True
        Me.txtData32.NnsOnlyChar = ""
        Me.txtData32.NnsSelAll = True
        Me.txtData32.Nnsﾏｲﾅｽ = False
        Me.txtData32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData32.Size = New System.Drawing.Size(40, 20)
        Me.txtData32.TabIndex = 31
        Me.txtData32.Text = "1"
        '
        'lblData31
        '
        Me.lblData31.BackColor = System.Drawing.Color.Thistle
        Me.lblData31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData31.Location = New System.Drawing.Point(402, 245)
        Me.lblData31.Name = "lblData31"
        Me.lblData31.Size = New System.Drawing.Size(40, 25)
        Me.lblData31.TabIndex = 99
        Me.lblData31.Text = "1"
        Me.lblData31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData31
        '
        Me.txtData31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData31.Location = New System.Drawing.Point(402, 270)
        Me.txtData31.MaxLength = 3
        Me.txtData31.Name = "txtData31"
        Me.txtData31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData31.NnsDecimal = 0
        Me.txtData31.NnsDefault = "0"
        Me.txtData31.NnsErrValue = False
        Me.txtData31.NnsExitCheck = True
        Me.txtData31.NnsFormat = "0"
        Me.txtData31.NnsMaxByte = 3
        Me.txtData31.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData31.NnsMsg = ""
        Me.txtData31.NnsNextFocus = True
        Me.txtData31.NnsOnlyChar = ""
        Me.txtData31.NnsSelAll = True
        Me.txtData31.Nnsﾏｲﾅｽ = False
        Me.txtData31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData31.Size = New System.Drawing.Size(40, 20)
        Me.txtData31.TabIndex = 30
        Me.txtData31.Text = "1"
        '
        'lblData40
        '
        Me.lblData40.BackColor = System.Drawing.Color.Thistle
        Me.lblData40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData40.Location = New System.Drawing.Point(760, 245)
        Me.lblData40.Name = "lblData40"
        Me.lblData40.Size = New System.Drawing.Size(40, 25)
        Me.lblData40.TabIndex = 97
        Me.lblData40.Text = "1"
        Me.lblData40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData40
        '
        Me.txtData40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData40.Location = New System.Drawing.Point(760, 270)
        Me.txtData40.MaxLength = 3
        Me.txtData40.Name = "txtData40"
        Me.txtData40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData40.NnsDecimal = 0
        Me.txtData40.NnsDefault = "0"
        Me.txtData40.NnsErrValue = False
        Me.txtData40.NnsExitCheck = True
        Me.txtData40.NnsFormat = "0"
        Me.txtData40.NnsMaxByte = 3
        Me.txtData40.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData40.NnsMsg = ""
        Me.txtData40.NnsNextFocus = True
        Me.txtData40.NnsOnlyChar = ""
        Me.txtData40.NnsSelAll = True
        Me.txtData40.Nnsﾏｲﾅｽ = False
        Me.txtData40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData40.Size = New System.Drawing.Size(40, 20)
        Me.txtData40.TabIndex = 39
        Me.txtData40.Text = "1"
        '
        'lblData39
        '
        Me.lblData39.BackColor = System.Drawing.Color.Thistle
        Me.lblData39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData39.Location = New System.Drawing.Point(720, 245)
        Me.lblData39.Name = "lblData39"
        Me.lblData39.Size = New System.Drawing.Size(40, 25)
        Me.lblData39.TabIndex = 95
        Me.lblData39.Text = "1"
        Me.lblData39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData39
        '
        Me.txtData39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData39.Location = New System.Drawing.Point(720, 270)
        Me.txtData39.MaxLength = 3
        Me.txtData39.Name = "txtData39"
        Me.txtData39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData39.NnsDecimal = 0
        Me.txtData39.NnsDefault = "0"
        Me.txtData39.NnsErrValue = False
        Me.txtData39.NnsExitCheck = True
        Me.txtData39.NnsFormat = "0"
        Me.txtData39.NnsMaxByte = 3
        Me.txtData39.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData39.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData39.NnsMsg = ""
        Me.txtData39.NnsNextFocus = True
        Me.txtData39.NnsOnlyChar = ""
        Me.txtData39.NnsSelAll = True
        Me.txtData39.Nnsﾏｲﾅｽ = False
        Me.txtData39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData39.Size = New System.Drawing.Size(40, 20)
        Me.txtData39.TabIndex = 38
        Me.txtData39.Text = "1"
        '
        'lblData38
        '
        Me.lblData38.BackColor = System.Drawing.Color.Thistle
        Me.lblData38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData38.Location = New System.Drawing.Point(680, 245)
        Me.lblData38.Name = "lblData38"
        Me.lblData38.Size = New System.Drawing.Size(40, 25)
        Me.lblData38.TabIndex = 93
        Me.lblData38.Text = "1"
        Me.lblData38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData38
        '
        Me.txtData38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData38.Location = New System.Drawing.Point(680, 270)
        Me.txtData38.MaxLength = 3
        Me.txtData38.Name = "txtData38"
        Me.txtData38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData38.NnsDecimal = 0
        Me.txtData38.NnsDefault = "0"
        Me.txtData38.NnsErrValue = False
        Me.txtData38.NnsExitCheck = True
        Me.txtData38.NnsFormat = "0"
        Me.txtData38.NnsMaxByte = 3
        Me.txtData38.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData38.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData38.NnsMsg = ""
        Me.txtData38.NnsNextFocus = True
        Me.txtData38.NnsOnlyChar = ""
        Me.txtData38.NnsSelAll = True
        Me.txtData38.Nnsﾏｲﾅｽ = False
        Me.txtData38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData38.Size = New System.Drawing.Size(40, 20)
        Me.txtData38.TabIndex = 37
        Me.txtData38.Text = "1"
        '
        'lblData37
        '
        Me.lblData37.BackColor = System.Drawing.Color.Thistle
        Me.lblData37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData37.Location = New System.Drawing.Point(640, 245)
        Me.lblData37.Name = "lblData37"
        Me.lblData37.Size = New System.Drawing.Size(40, 25)
        Me.lblData37.TabIndex = 91
        Me.lblData37.Text = "1"
        Me.lblData37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData37
        '
        Me.txtData37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData37.Location = New System.Drawing.Point(640, 270)
        Me.txtData37.MaxLength = 3
        Me.txtData37.Name = "txtData37"
        Me.txtData37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData37.NnsDecimal = 0
        Me.txtData37.NnsDefault = "0"
        Me.txtData37.NnsErrValue = False
        Me.txtData37.NnsExitCheck = True
        Me.txtData37.NnsFormat = "0"
        Me.txtData37.NnsMaxByte = 3
        Me.txtData37.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData37.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData37.NnsMsg = ""
        Me.txtData37.NnsNextFocus = True
        Me.txtData37.NnsOnlyChar = ""
        Me.txtData37.NnsSelAll = True
        Me.txtData37.Nnsﾏｲﾅｽ = False
        Me.txtData37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData37.Size = New System.Drawing.Size(40, 20)
        Me.txtData37.TabIndex = 36
        Me.txtData37.Text = "1"
        '
        'lblData36
        '
        Me.lblData36.BackColor = System.Drawing.Color.Thistle
        Me.lblData36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData36.Location = New System.Drawing.Point(600, 245)
        Me.lblData36.Name = "lblData36"
        Me.lblData36.Size = New System.Drawing.Size(40, 25)
        Me.lblData36.TabIndex = 89
        Me.lblData36.Text = "1"
        Me.lblData36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData36
        '
        Me.txtData36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData36.Location = New System.Drawing.Point(600, 270)
        Me.txtData36.MaxLength = 3
        Me.txtData36.Name = "txtData36"
        Me.txtData36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData36.NnsDecimal = 0
        Me.txtData36.NnsDefault = "0"
        Me.txtData36.NnsErrValue = False
        Me.txtData36.NnsExitCheck = True
        Me.txtData36.NnsFormat = "0"
        Me.txtData36.NnsMaxByte = 3
        Me.txtData36.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData36.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData36.NnsMsg = ""
        Me.txtData36.NnsNextFocus = True
        Me.txtData36.NnsOnlyChar = ""
        Me.txtData36.NnsSelAll = True
        Me.txtData36.Nnsﾏｲﾅｽ = False
        Me.txtData36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData36.Size = New System.Drawing.Size(40, 20)
        Me.txtData36.TabIndex = 35
        Me.txtData36.Text = "1"
        '
        'lblData25
        '
        Me.lblData25.BackColor = System.Drawing.Color.Thistle
        Me.lblData25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData25.Location = New System.Drawing.Point(164, 245)
        Me.lblData25.Name = "lblData25"
        Me.lblData25.Size = New System.Drawing.Size(40, 25)
        Me.lblData25.TabIndex = 87
        Me.lblData25.Text = "1"
        Me.lblData25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData25
        '
        Me.txtData25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData25.Location = New System.Drawing.Point(164, 270)
        Me.txtData25.MaxLength = 3
        Me.txtData25.Name = "txtData25"
        Me.txtData25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData25.NnsDecimal = 0
        Me.txtData25.NnsDefault = "0"
        Me.txtData25.NnsErrValue = False
        Me.txtData25.NnsExitCheck = True
        Me.txtData25.NnsFormat = "0"
        Me.txtData25.NnsMaxByte = 3
        Me.txtData25.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData25.NnsMsg = ""
        Me.txtData25.NnsNextFocus = True
        Me.txtData25.NnsOnlyChar = ""
        Me.txtData25.NnsSelAll = True
        Me.txtData25.Nnsﾏｲﾅｽ = False
        Me.txtData25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData25.Size = New System.Drawing.Size(40, 20)
        Me.txtData25.TabIndex = 24
        Me.txtData25.Text = "1"
        '
        'lblData24
        '
        Me.lblData24.BackColor = System.Drawing.Color.Thistle
        Me.lblData24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData24.Location = New System.Drawing.Point(124, 245)
        Me.lblData24.Name = "lblData24"
        Me.lblData24.Size = New System.Drawing.Size(40, 25)
        Me.lblData24.TabIndex = 85
        Me.lblData24.Text = "1"
        Me.lblData24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData24
        '
        Me.txtData24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData24.Location = New System.Drawing.Point(124, 270)
        Me.txtData24.MaxLength = 3
        Me.txtData24.Name = "txtData24"
        Me.txtData24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData24.NnsDecimal = 0
        Me.txtData24.NnsDefault = "0"
        Me.txtData24.NnsErrValue = False
        Me.txtData24.NnsExitCheck = True
        Me.txtData24.NnsFormat = "0"
        Me.txtData24.NnsMaxByte = 3
        Me.txtData24.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtData24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtData24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Confirm
        Me.txtData24.NnsMsg = ""
        Me.txtData24.NnsNextFocus = True
        Me.txtData24.NnsOnlyChar = ""
        Me.txtData24.NnsSelAll = True
        Me.txtData24.Nnsﾏｲﾅｽ = False
        Me.txtData24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtData24.Size = New System.Drawing.Size(40, 20)
        Me.txtData24.TabIndex = 23
        Me.txtData24.Text = "1"
        '
        'lblData23
        '
        Me.lblData23.BackColor = System.Drawing.Color.Thistle
        Me.lblData23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblData23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblData23.Location = New System.Drawing.Point(84, 245)
        Me.lblData23.Name = "lblData23"
        Me.lblData23.Size = New System.Drawing.Size(40, 25)
        Me.lblData23.TabIndex = 83
        Me.lblData23.Text = "1"
        Me.lblData23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtData23
        '
        Me.txtData23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtData23.Location = New System.Drawing.Point(84, 270)
        Me.txtData23.MaxLength = 3
        Me.txtData23.Name = "txtData23"
        Me.txtData23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.None
        Me.txtData23.NnsDecimal = 0
        Me.txtData23.NnsDefault = "0"

    End Sub

End Class
